''' <summary>
''' Sizes a pipe when the button is clicked. It inverts a full-section flow formula to get a
''' theoretical diameter, then computes full-section velocity and flow for the entered DN. Finally
''' it scales that velocity by the entered RV ratio and checks the result against 0.6–4.
''' </summary>
Public Class Form4
    Private Sub K_TextChanged(sender As Object, e As EventArgs) Handles K.TextChanged

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim pente_I1, debit_Qc, coef_K As Double
        pente_I1 = Val(I1.Text)
        coef_K = Val(K.Text)
        debit_Qc = Val(QC.Text)
        ' Inverts the full-section formula below, Q = K·π·√I·D^2.75/4^1.75, and
        ' 1000 turns metres into mm.
        Dim diam_DT As Double = 1000 * (4 ^ 1.75 * (debit_Qc) / (coef_K * Math.PI * pente_I1 ^ 0.5)) ^ (1 / 2.75)
        DT.Text = diam_DT
        Dim vitesse_Vps, debit_Qps As Double
        ' Full-section velocity uses hydraulic radius D/4, with DN read in mm.
        vitesse_Vps = coef_K * (Val(DN.Text) * 0.001 / 4) ^ 0.75 * pente_I1 ^ 0.5
        debit_Qps = vitesse_Vps * Math.PI * (Val(DN.Text) * 0.001 / 2) ^ 2
        QPS.Text = debit_Qps
        VPS.Text = vitesse_Vps
        RQ.Text = debit_Qc / debit_Qps
        Dim vitesse_Vau As Double
        ' RV is typed in by the user, not computed here.
        vitesse_Vau = vitesse_Vps * Val(RV.Text)
        VAU.Text = vitesse_Vau
        ' Both bounds are inclusive, so exactly 0.6 or 4 counts as verified.
        If (0.6 <= vitesse_Vau And vitesse_Vau <= 4) Then

            VV.Text = "Verifié"
        Else
            VV.Text = "Non verifié"

        End If

    End Sub


End Class
