Public Class ESPAGNOLE
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim L As Double
        Dim I As Double
        Dim T As Double
        ' Val reads unreadable text as 0.
        L = Val(TextBox1.Text) 'Longueur du thalweg en Km
        I = Val(TextBox2.Text) 'Pente moyenne en m/m

        ' 0.3 h = 18 minutes.
        If I > 0 Then
            T = 18 * ((L / (I ^ 0.25)) ^ 0.76)
            TextBox3.Text = T
        Else
            TextBox3.Text = ""
            MsgBox("La pente doit être supérieure à 0")
        End If
    End Sub
End Class
