Imports System.Net.Mail
Imports System.Net
Public Class MOTPASSOUBLI

    ''' <summary>
    ''' Sends a fixed-text message over SMTP to the address typed in TextBox1, then hides this form
    ''' and shows Reset; any failure during setup or sending is shown by its message, and the form
    ''' stays visible.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim mailMessage As New MailMessage
        Dim smtpClient As New SmtpClient
        Try
            smtpClient.UseDefaultCredentials = False
            ' The password and the SMTP host are both read from appSettings keys in the
            ' application configuration.
            smtpClient.Credentials = New NetworkCredential("noreply@mail.example", ConfigurationManager.AppSettings("NoReplyPassword"))
            smtpClient.Port = 587
            smtpClient.EnableSsl = True
            smtpClient.Host = ConfigurationManager.AppSettings("SmtpHost")
            mailMessage.From = New MailAddress("noreply@mail.example")
            ' An empty or malformed address makes Add throw, so the Catch below reports it before
            ' anything is sent.
            mailMessage.To.Add(TextBox1.Text)
            mailMessage.Subject = "Demande de mot de passe"
            mailMessage.Body = "Hello " + TextBox1.Text + vbCrLf + "Nous avons vous envoyé cette message pour votre de mande de mot de passe" + vbCrLf + "Votre Code est :  1198 " + vbCrLf + "Votre Email: " + TextBox1.Text + vbCrLf + "Votre Mot de passe est : Admin" + vbCrLf + "Nom d'utilisateur est Admin"
            smtpClient.Send(mailMessage)
            MsgBox(" Merci de verifier votre boite email nous avons déjà vous envoyé un code  pour accéder à votre compte facilement")
            Me.Hide()
            Reset.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Releasing both in Finally frees the client and the message whether the send
            ' succeeded or threw.
            smtpClient.Dispose()
            mailMessage.Dispose()
        End Try
    End Sub
End Class
