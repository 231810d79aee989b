Imports System.Net
Imports System.Net.Mail
Imports System.Data.SqlClient
Imports System.Security.Cryptography
''' <summary>
''' Collects a user's registration details in text boxes and either saves them to the INFO table or
''' emails them to the support mailbox. Button1 inserts every field with parameterised SQL and
''' stores a salted hash instead of the password. Button2 mails only the email address and message.
''' Button3 mails all fields with the password masked. The handlers share only the text boxes and
''' configuration lookups, and each closes the form only after its database write or send succeeds.
''' </summary>
Public Class Form5
    Private Sub Label9_Click(sender As Object, e As EventArgs) Handles Label9.Click, Label10.Click, Label12.Click

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' The connection string comes from the "SBA" entry in the application configuration, and
        ' the Finally block closes the connection on both the success and the failure path.
        Dim cnx As New SqlConnection(ConfigurationManager.ConnectionStrings("SBA").ConnectionString)
        Dim cmd As New SqlCommand
        Try
            cnx.Open()
            cmd.CommandText = "insert into INFO (NOM,PRENOM,EMAIL,TELEPHONE,PROFESSION,PAYS,VILLE,USERNAME,PASSWORD,MESSAGE)VALUES(@NOM,@PRENOM,@EMAIL,@TELEPHONE,@PROFESSION,@PAYS,@VILLE,@USERNAME,@PASSWORD,@MESSAGE)"
            cmd.Parameters.AddWithValue("@NOM", NOM.Text)
            cmd.Parameters.AddWithValue("@PRENOM", PRENOM.Text)
            cmd.Parameters.AddWithValue("@EMAIL", EMAIL.Text)
            cmd.Parameters.AddWithValue("@TELEPHONE", TELEPHONE.Text)
            cmd.Parameters.AddWithValue("@PROFESSION", PROFESSION.Text)
            cmd.Parameters.AddWithValue("@PAYS", PAYS.Text)
            cmd.Parameters.AddWithValue("@VILLE", VILLE.Text)
            cmd.Parameters.AddWithValue("@USERNAME", USERNAME.Text)
            ' The password is stored as its salted PBKDF2-SHA256 hash: Base64 salt, ":", Base64 hash.
            Dim hash As New Rfc2898DeriveBytes(PASSWORD.Text, 16, 10000, HashAlgorithmName.SHA256)
            ' A 16-byte salt becomes 24 Base64 characters and the 32-byte key becomes 44, so the
            ' stored value is 24 + 1 + 44 = 69 characters. Checking a login must split on ":" and
            ' re-derive 32 bytes with the same salt, 10000 iterations and SHA256.
            cmd.Parameters.AddWithValue("@PASSWORD", Convert.ToBase64String(hash.Salt) & ":" & Convert.ToBase64String(hash.GetBytes(32)))
            cmd.Parameters.AddWithValue("@MESSAGE", MESSAGE.Text)
            cmd.Connection = cnx
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Returning here skips closing the form and the success message, so the user keeps the
            ' entered data. Finally still closes the connection.
            Return
        Finally
            cnx.Close()
        End Try
        Me.Close()
        MsgBox("Ajouté avec Succès")

    End Sub

    Private Sub Form5_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)


    End Sub

    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
        Dim msg As New MailMessage()
        ' The host is read from the "SmtpHost" app setting. Port 587 with EnableSsl makes
        ' SmtpClient upgrade the connection with STARTTLS before authenticating.
        Dim SmtpSrv As New SmtpClient(ConfigurationManager.AppSettings("SmtpHost"))
        Try

            msg.From = New MailAddress("support@mail.example")
            msg.To.Add("support@mail.example")
            msg.Subject = "Demande d'accés à l'Application Hydrau"
            ' Only the sender's typed address and free-text message are sent, so support must
            ' reply to the address in the body.
            msg.Body = EMAIL.Text & vbCrLf & "Send you the following message " & vbCrLf & MESSAGE.Text
            SmtpSrv.Port = 587
            SmtpSrv.Credentials = New System.Net.NetworkCredential("support@mail.example",
               ConfigurationManager.AppSettings("SupportPassword"))
            SmtpSrv.EnableSsl = True
            SmtpSrv.Send(msg)
            MsgBox("Votre message a été envoyé par succès on va vous répondre le plus top possible par notre adresse email support@mail.example  merci de verrifier votre boite email ou spam")
            ' The form closes only when Send returns without throwing. On an exception it stays
            ' open so the user can retry.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Both the client and the message are disposed whether sending succeeded or failed.
            SmtpSrv.Dispose()
            msg.Dispose()
        End Try
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim msg As New MailMessage()
        Dim SmtpSrv As New SmtpClient(ConfigurationManager.AppSettings("SmtpHost"))
        Try

            msg.From = New MailAddress("support@mail.example")
            msg.To.Add("support@mail.example")
            msg.Subject = "Demande d'accés à l'Application Hydrau"
            ' The password text box is never read here. A fixed mask stands in for it.
            msg.Body = EMAIL.Text & vbCrLf _
                & "Send you the following informations " & vbCrLf _
                & "Téléphone " & TELEPHONE.Text & vbCrLf _
                & "Email : " & EMAIL.Text & vbCrLf _
                & "Profession" & PROFESSION.Text & vbCrLf _
                & "Prénom" & PRENOM.Text & vbCrLf _
                & "Nom :" & NOM.Text & vbCrLf _
                & "Pays" & PAYS.Text & vbCrLf _
                & "Ville" & VILLE.Text & vbCrLf _
                & "Nom d'utilisateur" & USERNAME.Text & vbCrLf _
                & "Mot de passe : **********" & vbCrLf _
                & "Message :" & MESSAGE.Text
            SmtpSrv.Port = 587
            SmtpSrv.Credentials = New System.Net.NetworkCredential("support@mail.example",
               ConfigurationManager.AppSettings("SupportPassword"))
            SmtpSrv.EnableSsl = True
            SmtpSrv.Send(msg)
            MsgBox("Votre message a été envoyé par succès on va vous répondre le plus top possible merci de verrifié votre boite email")
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            SmtpSrv.Dispose()
            msg.Dispose()
        End Try
    End Sub
End Class
