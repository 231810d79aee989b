''' <summary>
''' Login window that guards the main calculation form. The OK button compares the typed user name
''' and password against a fixed list of eighteen pairs. On a match it hides this window and shows
''' Calcul_HydrauHydro; otherwise it shows an error and leaves the window open for another try. The
''' other buttons open helper forms or show a contact message, and Cancel closes the window.
''' </summary>
Public Class LoginForm1

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        ' Each name is accepted only together with its own password, so a name typed with another
        ' account's password fails. VB's non-short-circuit And/Or evaluate every comparison, which
        ' costs nothing here.
        If (Nomdutilisateur.Text = "Admin1" And Motdepasse.Text = "<PASSWORD_1>") Or (Nomdutilisateur.Text = "Admin2" And Motdepasse.Text = "<PASSWORD_2>") Or (Nomdutilisateur.Text = "Admin3" And Motdepasse.Text = "<PASSWORD_3>") Or (Nomdutilisateur.Text = "Admin4" And Motdepasse.Text = "<PASSWORD_4>") Or (Nomdutilisateur.Text = "Admin5" And Motdepasse.Text = "<PASSWORD_5>") Or (Nomdutilisateur.Text = "Admin6" And Motdepasse.Text = "<PASSWORD_6>") Or (Nomdutilisateur.Text = "Admin7" And Motdepasse.Text = "<PASSWORD_7>") Or (Nomdutilisateur.Text = "Admin8" And Motdepasse.Text = "<PASSWORD_8>") Or (Nomdutilisateur.Text = "Admin9" And Motdepasse.Text = "<PASSWORD_9>") Or (Nomdutilisateur.Text = "Admin10" And Motdepasse.Text = "<PASSWORD_10>") Or (Nomdutilisateur.Text = "Admin11" And Motdepasse.Text = "<PASSWORD_11>") Or (Nomdutilisateur.Text = "Admin12" And Motdepasse.Text = "<PASSWORD_12>") Or (Nomdutilisateur.Text = "Admin13" And Motdepasse.Text = "<PASSWORD_13>") Or (Nomdutilisateur.Text = "Admin14" And Motdepasse.Text = "<PASSWORD_14>") Or (Nomdutilisateur.Text = "Admin15" And Motdepasse.Text = "<PASSWORD_15>") Or (Nomdutilisateur.Text = "Admin16" And Motdepasse.Text = "<PASSWORD_16>") Or (Nomdutilisateur.Text = "Admin17" And Motdepasse.Text = "<PASSWORD_17>") Or (Nomdutilisateur.Text = "Admin18" And Motdepasse.Text = "<PASSWORD_18>") Then
            ' Hiding instead of closing keeps this form instance alive while the main form is on
            ' screen.
            Me.Hide()
            Calcul_HydrauHydro.Show()
        Else
            MessageBox.Show("Mot de passe ou nom d'utilisateur est incorect!", "information", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        MsgBox("Vous pouvez nous contacter via l'email suivant: contact@example.com")
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' These buttons use VB default form instances, so repeated clicks reuse the same window
        ' instead of creating new ones.
        AboutBox1.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Form5.Show()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Show()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Connecter.Show()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        MOTPASSOUBLI.Show()
    End Sub
End Class
