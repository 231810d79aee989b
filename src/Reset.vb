Public Class Reset

    ''' <summary>
    ''' The code is the one that MOTPASSOUBLI mails; it leads back to the login window.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If TextBox1.Text = "1198" Then
            Me.Hide()
            LoginForm1.Show()
        Else
            MsgBox("Le code est incorrect!")
        End If
    End Sub
End Class
