Public Class AEP
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim DOTh, QMOYJ As Double
        Dim N, A, B As Double
        DOTh = Val(Me.DOT.Text)
        N = Val(Me.N.Text)
        A = Val(Me.A.Text)
        B = Val(Me.B.Text)

        ' 86400 seconds per day turn litres per day into l/s, e.g. 150 × 10000 / 86400 ≈ 17.36.
        QMOYJ = DOTh * N / 86400
        Me.QM.Text = QMOYJ
        Me.KMAX.Text = A * B
        Me.QMAX.Text = Val(Me.KJ.Text) * QMOYJ
        Me.TextBox1.Text = A * B * QMOYJ * Val(Me.KJ.Text)

        Me.QPTE.Text = Val(Me.PJ.Text) * Val(Me.PH.Text) * DOTh * N / 86400
        ' R is typed in %, so 80 stands for 0.8. Empty R gives Val 0, so this shows Infinity or NaN.
        Me.QN.Text = Val(Me.PJ.Text) * Val(Me.PH.Text) * DOTh * N / (86400 * Val(Me.R.Text) / 100)
    End Sub

End Class
