''' <summary>
''' Computes a Kirpich concentration time from thalweg length and mean slope, writing it to
''' TextBox3, where TCadopté reads it.
''' </summary>
Public Class KIRPICH
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim L As Double
        Dim I As Double
        Dim T As Double
        L = Val(TextBox1.Text) 'Longueur du thalweg en m
        I = Val(TextBox2.Text) 'Pente moyenne en m/m

        ' A zero slope would make I^-0.385 infinite, so the box is cleared instead; TCadopté then
        ' reads it as 0 and leaves this method out.
        If I > 0 Then
            T = 0.01947 * (L ^ 0.77) * (I ^ (-0.385))
            TextBox3.Text = T
        Else
            TextBox3.Text = ""
            MsgBox("La pente doit être supérieure à 0")
        End If
    End Sub
End Class
