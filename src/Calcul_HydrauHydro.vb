''' <summary>
''' Main window after login. Each button shows the default instance of one calculator's form.
''' </summary>
Public Class Calcul_HydrauHydro
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        AEP.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form3.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Form4.Show()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Form2.Show()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        DR.Show()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        MATTEL_GAUTHIER.Show()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        TC.Show()
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        NAVBAR.Show()
    End Sub

    ' The login window stays hidden while this one is open; closing it, the application's main
    ' form, ends the program.
    Private Sub Calcul_HydrauHydro_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        LoginForm1.Close()
    End Sub
End Class
