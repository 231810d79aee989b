''' <summary>
''' Computes a chain of flows and sizes a pipe from numbers typed into text boxes, writing each
''' intermediate result back to its own box. Button2 goes from a per-day rate to a peak coefficient
''' clamped between 1.5 and 4, then to a total flow, a calculated diameter, and the full-pipe
''' velocity and flow for the diameter in DN. Later steps re-read earlier results from the boxes
''' through NombreAffiché rather than from local variables. Button1 reads the VPS box that Button2
''' fills, so Button2 is expected to run first.
''' </summary>
Public Class Form3
    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        'Calcul du débit moyen journalier'
        Dim debit_Cdep, debit_Qmd, debit_Qecp, coef_Cph, pente_I1, debit_Qc, diam_DT, coef_K, vitesse_Vps, debit_Qps, vitesse_Vau, debit_Qms, debit_Qpd As Double

        ' Val yields 0 for blank or non-numeric text, so an empty box gives a zero flow. Dividing
        ' by 86400, the seconds in a day, turns a daily figure into a per-second rate.
        debit_Cdep = Val(DOT.Text) * Val(N.Text) / 86400
        CDEP.Text = debit_Cdep
        'Calcul du débit moyen jour'
        debit_Qmd = debit_Cdep * Val(R.Text)
        QMD.Text = debit_Qmd
        'Calcul du débit moyen de temps sec'
        debit_Qms = debit_Qmd * Val(CPJ.Text)
        QMS.Text = debit_Qms
        'Calcul du débit de pointe horaire
        coef_Cph = 1.5 + 2.5 / Math.Sqrt(QMS.Text)
        debit_Qpd = NombreAffiché(QMD) * NombreAffiché(CPH) * Val(CPJ.Text)
        QPD.Text = debit_Qpd
        ' The three branches differ only in the value written to CPH. The steps after that are
        ' repeated in each branch, so any change must be made in all three.
        If coef_Cph > 4 Then
            CPH.Text = 4
            debit_Qpd = NombreAffiché(QMD) * NombreAffiché(CPH) * Val(CPJ.Text)
            QPD.Text = debit_Qpd
            ' TDILU is read as a percentage of the daily mean flow.
            debit_Qecp = NombreAffiché(QMD) * Val(TDILU.Text) / 100
            QECP.Text = debit_Qecp
            QTS.Text = debit_Qecp + debit_Qpd + Val(QEUI.Text)
            QC.Text = (debit_Qecp + debit_Qpd + Val(QEUI.Text)) * 0.001
            'Dimensionnement du réseaux
            pente_I1 = Val(I1.Text)
            coef_K = Val(K.Text)
            debit_Qc = NombreAffiché(QC)
            ' Solves the full-pipe relation used below, Q = K·(D/4)^(2/3)·√I·πD²/4, for D in
            ' metres, then multiplies by 1000. If QC equals the QPS of a given DN, DT comes out
            ' equal to that DN.
            diam_DT = 1000 * (4 ^ (5 / 3) * debit_Qc / (coef_K * Math.PI * pente_I1 ^ (1 / 2))) ^ (3 / 8)
            DT.Text = diam_DT
            ' DN is scaled by 0.001, the inverse of the factor applied to DT.
            vitesse_Vps = coef_K * (Val(DN.Text) * 0.001 / 4) ^ (2 / 3) * pente_I1 ^ (1 / 2)
            debit_Qps = vitesse_Vps * Math.PI * (Val(DN.Text) * 0.001 / 2) ^ 2
            QPS.Text = debit_Qps
            VPS.Text = vitesse_Vps
            ' Double division does not throw, so a zero QPS leaves infinity or NaN in RQ.
            RQ.Text = debit_Qc / debit_Qps
            vitesse_Vau = vitesse_Vps * Val(RV.Text)
            VAU.Text = vitesse_Vau
        ElseIf coef_Cph < 1.5 Then
            CPH.Text = 1.5
            debit_Qpd = NombreAffiché(QMD) * NombreAffiché(CPH) * Val(CPJ.Text)
            QPD.Text = debit_Qpd
            debit_Qecp = NombreAffiché(QMD) * Val(TDILU.Text) / 100
            QECP.Text = debit_Qecp
            QTS.Text = debit_Qecp + debit_Qpd + Val(QEUI.Text)
            QC.Text = (debit_Qecp + debit_Qpd + Val(QEUI.Text)) * 0.001
            'Dimensionnement du réseaux
            pente_I1 = Val(I1.Text)
            coef_K = Val(K.Text)
            debit_Qc = NombreAffiché(QC)
            diam_DT = 1000 * (4 ^ (5 / 3) * debit_Qc / (coef_K * Math.PI * pente_I1 ^ (1 / 2))) ^ (3 / 8)
            DT.Text = diam_DT
            vitesse_Vps = coef_K * (Val(DN.Text) * 0.001 / 4) ^ (2 / 3) * pente_I1 ^ (1 / 2)
            debit_Qps = vitesse_Vps * Math.PI * (Val(DN.Text) * 0.001 / 2) ^ 2
            QPS.Text = debit_Qps
            VPS.Text = vitesse_Vps
            RQ.Text = debit_Qc / debit_Qps
            vitesse_Vau = vitesse_Vps * Val(RV.Text)
            VAU.Text = vitesse_Vau
        ElseIf (1.5 <= coef_Cph) And (coef_Cph <= 4) Then
            CPH.Text = coef_Cph
            debit_Qpd = NombreAffiché(QMD) * NombreAffiché(CPH) * Val(CPJ.Text)
            QPD.Text = debit_Qpd
            debit_Qecp = NombreAffiché(QMD) * Val(TDILU.Text) / 100
            QECP.Text = debit_Qecp
            QTS.Text = debit_Qecp + debit_Qpd + Val(QEUI.Text)
            QC.Text = (debit_Qecp + debit_Qpd + Val(QEUI.Text)) * 0.001
            'Dimensionnement du réseaux'
            pente_I1 = Val(I1.Text)
            coef_K = Val(K.Text)
            debit_Qc = NombreAffiché(QC)
            diam_DT = 1000 * (4 ^ (5 / 3) * debit_Qc / (coef_K * Math.PI * pente_I1 ^ (1 / 2))) ^ (3 / 8)
            DT.Text = diam_DT
            vitesse_Vps = coef_K * (Val(DN.Text) * 0.001 / 4) ^ (2 / 3) * pente_I1 ^ (1 / 2)
            debit_Qps = vitesse_Vps * Math.PI * (Val(DN.Text) * 0.001 / 2) ^ 2
            QPS.Text = debit_Qps
            VPS.Text = vitesse_Vps
            RQ.Text = debit_Qc / debit_Qps
            vitesse_Vau = vitesse_Vps * Val(RV.Text)
            VAU.Text = vitesse_Vau
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim VA As Double

        VA = NombreAffiché(VPS) * Val(RV.Text)
        VAU.Text = VA

        ' The check passes only for 0.3 to 4 inclusive. For example, VPS 2 with RV 0.1 gives 0.2,
        ' which is "Non verifié".
        If (0.3 <= VA) And (VA <= 4) Then
            VV.Text = "Verifié"
        Else
            VV.Text = "Non verifié"
        End If

    End Sub
End Class
