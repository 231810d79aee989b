Imports System.Data.SqlClient
Imports System.Diagnostics
Imports System.Security.Cryptography

''' <summary>
''' Form5 "Envoyer La demande" against the SQL Server stand-in of stubs/ (stubs/sql.sh start); the
''' stored rows are read back from its SQLite file with sqlite3.
''' </summary>
Public Class AccessRequestTests
    ''' <summary>
    ''' Dumps every INFO row of SBA.db under Stubs through the sqlite3 tool, with fields joined by
    ''' "|" and rows ended by line feeds, read as UTF-8 so the accented values compare as typed.
    ''' </summary>
    Private Shared Function Rows() As String
        Dim start As New ProcessStartInfo("sqlite3", "-separator ""|"" """ & Path.Combine(Stubs, "data", "SBA.db") & """ ""select * from INFO""") With {
            .RedirectStandardOutput = True, .UseShellExecute = False, .StandardOutputEncoding = New Text.UTF8Encoding(False)}
        Using sqlite = Process.Start(start)
            Dim text = sqlite.StandardOutput.ReadToEnd()
            sqlite.WaitForExit()
            Return text
        End Using
    End Function

    ''' <summary>
    ''' Opens Form5 through the login window's Button3 and fills every field; the Ticks make the
    ''' message unique so one row can be picked by it, and the 4100 "é" push it past 4000
    ''' characters, the longest NVARCHAR(n).
    ''' </summary>
    Private Shared Function Filled() As Global.Hydrau.Form5
        Forms.LoginForm1.Show()
        Forms.LoginForm1.Button3.PerformClick()
        Dim f = Forms.Form5
        f.NOM.Text = "Zeroual" : f.PRENOM.Text = "Chérif" : f.EMAIL.Text = "cherif@example.org" : f.TELEPHONE.Text = "0770 11 22 33"
        f.PROFESSION.Text = "Ingénieur" : f.PAYS.Text = "Algérie" : f.VILLE.Text = "Sétif" : f.USERNAME.Text = "czeroual" : f.PASSWORD.Text = "mot-clé"
        f.MESSAGE.Text = "Demande d'accès " & DateTime.Now.Ticks & " " & New String("é"c, 4100)
        ' The designer hides this button, as it does Connecter's Button1.
        f.Button1.Visible = True
        Return f
    End Function

    <Fact>
    Public Sub SendRequestStoresTheRowAndClosesTheWindow()
        Run(Sub()
                SqlConnection.ClearAllPools()
                Dim f = Filled()
                Dim message = f.MESSAGE.Text
                f.Button1.PerformClick()
                ' Single fails if the click stored no row, or two rows, with this message.
                Dim row = Rows().Split(ChrW(10)).Single(Function(line) line.EndsWith(message))
                Assert.StartsWith("Zeroual|Chérif|cherif@example.org|0770 11 22 33|Ingénieur|Algérie|Sétif|czeroual|", row)
                Assert.DoesNotContain("mot-clé", row)
                ' The ninth field holds a Base64 salt and hash split by a colon; recomputing
                ' PBKDF2-SHA256 over "mot-clé" with 10000 iterations and 32 bytes must give the
                ' stored hash.
                Dim stored = row.Split("|"c)(8).Split(":"c)
                Dim hash As New Rfc2898DeriveBytes("mot-clé", Convert.FromBase64String(stored(0)), 10000, HashAlgorithmName.SHA256)
                Assert.Equal(stored(1), Convert.ToBase64String(hash.GetBytes(32)))
                Assert.Equal({"Ajouté avec Succès"}, Messages)
                Assert.True(f.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub SendRequestWithTheServerStoppedFailsAndStoresNothing()
        Dim before = Rows()
        ' Rows are taken before the server is stopped, and Finally starts it again whether Run
        ' passes or throws, so the last compare and later tests find it up.
        Process.Start("bash", """" & Path.Combine(Stubs, "sql.sh") & """ stop").WaitForExit()
        Try
            Run(Sub()
                    ' The pools are cleared so that the click has to open a new connection to the
                    ' stopped server.
                    SqlConnection.ClearAllPools()
                    Dim f = Filled()
                    f.Button1.PerformClick()
                    Assert.False(f.IsDisposed)
                    Assert.NotEqual("Ajouté avec Succès", Messages.Single())
                End Sub)
        Finally
            Process.Start("bash", """" & Path.Combine(Stubs, "sql.sh") & """ start").WaitForExit()
        End Try
        Assert.Equal(before, Rows())
    End Sub
End Class
