Public Class VENTURA
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim S As Double
        Dim I As Double
        Dim T As Double
        ' Val reads unreadable text as 0.
        S = Val(TextBox1.Text) 'Superficie du BV en Km2
        I = Val(TextBox2.Text) 'Pente moyenne en m/m

        ' 0.1272 h = 7.632 minutes.
        If I > 0 Then
            T = 7.632 * Math.Sqrt(S / I)
            TextBox3.Text = T
        Else
            TextBox3.Text = ""
            MsgBox("La pente doit être supérieure à 0")
        End If
    End Sub
End Class
