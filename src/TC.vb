''' <summary>
''' Serves as a menu form: each button's click handler opens another form through its Visual Basic
''' default instance with a non-modal Show, so the menu stays usable while that form is open.
''' </summary>
Public Class TC
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        TCadopté.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        KIRPICH.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ESPAGNOLE.Show()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        TURAZZA.Show()
    End Sub

    ''' <summary>
    ''' Each handler is bound to its button by the Handles clause, not by its place in the class, so
    ''' Button6 opens VENTURA even though it is listed before Button5.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        VENTURA.Show()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        CALIFORNIENNE.Show()
    End Sub
End Class
