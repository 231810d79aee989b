''' <summary>
''' Computes a flow value Q from six text-box inputs when Button1 is clicked. Val turns any
''' non-numeric text into 0. Only when h is at least 10 is Q =
''' 2·a·ln(1+L·A_superficie)·h/√K·√(1+4·ln(Tr)−ln(h)) calculated and written to TextBox5; otherwise
''' an information box appears and nothing is computed.
''' </summary>
Public Class MATTEL_GAUTHIER
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim a As Double
        Dim h As Double
        Dim A_superficie As Double
        Dim K As Double
        Dim Tr As Double
        Dim L As Double
        Dim Q As Double
        a = Val(TextBox4.Text)
        h = Val(TextBox1.Text)
        A_superficie = Val(TextBox6.Text)
        K = Val(TextBox2.Text)
        Tr = Val(TextBox3.Text)
        L = Val(TextBox7.Text)
        If h >= 10 Then
            Q = (2 * a * Math.Log(1 + L * A_superficie) * h / (Math.Sqrt(K))) * (Math.Sqrt(1 + 4 * Math.Log(Tr) - Math.Log(h)))
            TextBox5.Text = Q
        Else
            MessageBox.Show("Il faut que la surface du BV versant doit etre S<=1 Km²", "information", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub
End Class
