' Two buttons each build and send one e-mail over SMTP, with the host and account password read
' from application settings and SSL on port 587. Button1 mails the address typed in TextBox2, then
' swaps this form for LoginForm1. Button2 mails the support account a body built from the contact
' fields, then closes the form. Both show any failure in a message box and dispose the client and
' message in Finally.
Imports System.Net.Mail

Public Class Connecter
    Private Sub Connecter_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim msg As MailMessage = New MailMessage()
        Dim client As SmtpClient = New SmtpClient()
        Try

            client.UseDefaultCredentials = False
            ' Default credentials are turned off on the line above, so this account is the one
            ' that authenticates.
            client.Credentials = New System.Net.NetworkCredential("appsupport@mail.example", ConfigurationManager.AppSettings("AppSupportPassword"))
            client.Port = 587
            client.EnableSsl = True
            client.Host = ConfigurationManager.AppSettings("SmtpHost")

            msg.From = New MailAddress("appsupport@mail.example")
            ' An empty or malformed address makes Add throw here. The Catch then shows the error
            ' and the form stays open.
            msg.To.Add(TextBox2.Text)
            msg.Subject = "Demande d'accés à l'Application Hydrau"
            msg.Body = "Hello " & TextBox2.Text & vbNewLine & "Nous avons vous envoyé cette message pour votre demande d'acces a notre application desktop  Hydrau"
            client.Send(msg)
            MsgBox("Ajouté avec Succès , Merci de verifier votre boite email nous avons déjè vous envoyé votre  mot de passe et votre nom d'utilisateur ")
            ' This form is only hidden and LoginForm1 only shown after Send has returned without
            ' an exception.
            Me.Hide()
            LoginForm1.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Finally runs on both success and failure, so the SMTP connection and message are
            ' always released.
            client.Dispose()
            msg.Dispose()
        End Try

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim client As SmtpClient = New SmtpClient()
        Dim msg As MailMessage = New MailMessage()
        Try

            client.UseDefaultCredentials = False
            client.Credentials = New System.Net.NetworkCredential("appsupport@mail.example", ConfigurationManager.AppSettings("AppSupportPassword"))
            client.Port = 587
            client.EnableSsl = True
            client.Host = ConfigurationManager.AppSettings("SmtpHost")

            msg.From = New MailAddress("appsupport@mail.example")
            msg.To.Add("appsupport@mail.example")
            msg.Subject = "Demande d'accés à l'Application Hydrau"
            ' TextBox1 is the phone and TextBox2 the e-mail.
            msg.Body = "Hello AppSupport " & vbNewLine & TextBox2.Text & vbNewLine & "send you the following message  " & vbNewLine & MESSAGE.Text & vbNewLine & "Nom :" & NOM.Text & vbNewLine & "Prénom :" & PRENOM.Text & vbNewLine & "Email :" & TextBox2.Text & vbNewLine & "Téléphone :" & TextBox1.Text

            client.Send(msg)
            MsgBox("Votre message a été envoyé par succès on va vous répondre le plus top possible par notre adresse email appsupport@mail.example  merci de verrifier votre boite email ou spam")
            ' Closing ends this form instead of moving to the login screen.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            client.Dispose()
            msg.Dispose()
        End Try
    End Sub
End Class
