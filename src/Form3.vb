Public Class Form3
    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        'Calcul du débit moyen journalier'
        Dim Db, QE, ren, ki, V31, QCA, DTHE, kb, Sp, Vpsp, Vauto, qp, qpjk As Double

        ' 86400 seconds per day turns l/day into l/s, e.g. 150 × 10000 / 86400 ≈ 17.4 l/s.
        Db = Val(DOT.Text) * Val(N.Text) / 86400
        CDEP.Text = Db
        'Calcul du débit moyen jour'
        QE = Db * Val(R.Text)
        QMD.Text = QE
        'Calcul du débit moyen de temps sec'
        qp = QE * Val(CPJ.Text)
        QMS.Text = qp
        'Calcul du débit de pointe horaire
        ki = 1.5 + 2.5 / Math.Sqrt(QMS.Text)
        ' Provisional value; each branch below recomputes it after CPH is replaced.
        qpjk = NombreAffiché(QMD) * NombreAffiché(CPH) * Val(CPJ.Text)
        QPD.Text = qpjk
        ' The peak factor is kept within 1.5 to 4; it exceeds 4 whenever Qms is below 1 l/s. For
        ' example, Qms = 25 l/s gives 1.5 + 2.5/5 = 2.0.
        If ki > 4 Then
            CPH.Text = 4
            qpjk = NombreAffiché(QMD) * NombreAffiché(CPH) * Val(CPJ.Text)
            QPD.Text = qpjk
            ren = NombreAffiché(QMD) * Val(TDILU.Text) / 100
            QECP.Text = ren
            QTS.Text = ren + qpjk + Val(QEUI.Text)
            ' Converts l/s to m3/s.
            QC.Text = (ren + qpjk + Val(QEUI.Text)) * 0.001
            'Dimensionnement du réseaux
            V31 = Val(I1.Text)
            kb = Val(K.Text)
            QCA = NombreAffiché(QC)
            ' Manning full pipe, Q = K·πD²/4·(D/4)^(2/3)·√I, solved for D in metres, then times
            ' 1000 for mm.
            DTHE = 1000 * (4 ^ (5 / 3) * QCA / (kb * Math.PI * V31 ^ (1 / 2))) ^ (3 / 8)
            DT.Text = DTHE
            ' Uses the nominal DN typed by the user, not the computed DT, with hydraulic radius
            ' D/4.
            Sp = kb * (Val(DN.Text) * 0.001 / 4) ^ (2 / 3) * V31 ^ (1 / 2)
            Vpsp = Sp * Math.PI * (Val(DN.Text) * 0.001 / 2) ^ 2
            QPS.Text = Vpsp
            VPS.Text = Sp
            RQ.Text = QCA / Vpsp
            Vauto = Sp * Val(RV.Text)
            VAU.Text = Vauto
        ElseIf ki < 1.5 Then
            CPH.Text = 1.5
            qpjk = NombreAffiché(QMD) * NombreAffiché(CPH) * Val(CPJ.Text)
            QPD.Text = qpjk
            ren = NombreAffiché(QMD) * Val(TDILU.Text) / 100
            QECP.Text = ren
            QTS.Text = ren + qpjk + Val(QEUI.Text)
            QC.Text = (ren + qpjk + Val(QEUI.Text)) * 0.001
            'Dimensionnement du réseaux
            V31 = Val(I1.Text)
            kb = Val(K.Text)
            QCA = NombreAffiché(QC)
            DTHE = 1000 * (4 ^ (5 / 3) * QCA / (kb * Math.PI * V31 ^ (1 / 2))) ^ (3 / 8)
            DT.Text = DTHE
            Sp = kb * (Val(DN.Text) * 0.001 / 4) ^ (2 / 3) * V31 ^ (1 / 2)
            Vpsp = Sp * Math.PI * (Val(DN.Text) * 0.001 / 2) ^ 2
            QPS.Text = Vpsp
            VPS.Text = Sp
            RQ.Text = QCA / Vpsp
            Vauto = Sp * Val(RV.Text)
            VAU.Text = Vauto
        ElseIf (1.5 <= ki) And (ki <= 4) Then
            CPH.Text = ki
            qpjk = NombreAffiché(QMD) * NombreAffiché(CPH) * Val(CPJ.Text)
            QPD.Text = qpjk
            ren = NombreAffiché(QMD) * Val(TDILU.Text) / 100
            QECP.Text = ren
            QTS.Text = ren + qpjk + Val(QEUI.Text)
            QC.Text = (ren + qpjk + Val(QEUI.Text)) * 0.001
            'Dimensionnement du réseaux'
            V31 = Val(I1.Text)
            kb = Val(K.Text)
            QCA = NombreAffiché(QC)
            DTHE = 1000 * (4 ^ (5 / 3) * QCA / (kb * Math.PI * V31 ^ (1 / 2))) ^ (3 / 8)
            DT.Text = DTHE
            Sp = kb * (Val(DN.Text) * 0.001 / 4) ^ (2 / 3) * V31 ^ (1 / 2)
            Vpsp = Sp * Math.PI * (Val(DN.Text) * 0.001 / 2) ^ 2
            QPS.Text = Vpsp
            VPS.Text = Sp
            RQ.Text = QCA / Vpsp
            Vauto = Sp * Val(RV.Text)
            VAU.Text = Vauto
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim VA As Double

        VA = NombreAffiché(VPS) * Val(RV.Text)
        VAU.Text = VA

        ' Reads VPS as last shown by Calculer; both bounds are inclusive, in m/s.
        If (0.3 <= VA) And (VA <= 4) Then
            VV.Text = "Verifié"
        Else
            VV.Text = "Non verifié"
        End If

    End Sub
End Class
