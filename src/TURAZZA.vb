Public Class TURAZZA
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim L As Double
        Dim S As Double
        Dim T As Double
        Dim P As Double
        ' Val reads unreadable text as 0.
        L = Val(TextBox1.Text) 'Longeur de thalweg en Km 
        S = Val(TextBox2.Text) 'Superificie de BV en Km2 
        P = Val(TextBox4.Text)  'Pente moyenne en m/m

        ' L and S enter only as their product, so swapping them changes nothing. For example,
        ' L*S=8 and P=0.04 give about 64.8.
        If P > 0 Then
            T = 6.48 * ((L * S) ^ (0.333)) * (P ^ (-0.5))
            TextBox3.Text = T
        Else
            TextBox3.Text = ""
            MsgBox("La pente doit être supérieure à 0")
        End If
    End Sub


End Class
