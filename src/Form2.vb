Public Class Form2

    Private Sub AA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AA.TextChanged, K1.TextChanged, VV1.TextChanged

    End Sub

    Private Sub Label36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label36.Click

    End Sub

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        '  Calcul du débit d'assamblage  QC des apports du bassin1 et bassin 2
        ' déclaration des variables
        Dim c1, i1, s1, l1, c2, i2, s2, l2 As Double
        ' Calcul des modules

        ' Calcul des coeffients pour  bassin  1 Q11
        Dim q1 As Double
        ' Calcul des coeffients pour  bassin  2 QC22
        Dim q2 As Double
        Dim u, w, v, k As Double
        Dim amontana As Double = Val(AA.Text)
        Dim bmontana As Double = Val(BB.Text)
        ' Exponents derived from Montana b. Example: b = 0.5 gives u ≈ -0.179, v ≈ 0.875, w ≈
        ' 1.052.
        u = -0.41 * bmontana / (1 + 0.287 * bmontana)
        v = 1 / (1 + 0.287 * bmontana)
        w = (0.507 * bmontana + 0.95) / (1 + 0.287 * bmontana)

        k = ((amontana * (0.5 ^ bmontana) / 6.6) ^ v)

        U1.Text = u
        W1.Text = w
        VV1.Text = v
        K1.Text = k
        '   module fin
        Dim m1, mm1, q1c As Double
        '   bassin 1
        i1 = Val(I11.Text)
        s1 = Val(S11.Text)
        l1 = Val(L11.Text)
        c1 = Val(C11.Text)
        '   bassin 2
        Dim m2, mm2, q2c As Double
        i2 = Val(I22.Text)
        s2 = Val(S22.Text)
        l2 = Val(L22.Text)
        c2 = Val(C22.Text)
        '   Calcul des elements m1 mm1  Q1 bassin 1
        m1 = l1 / Math.Sqrt(s1)
        mm1 = (m1 / 2) ^ (0.84 * bmontana / (1 + 0.287 * bmontana))
        '   Calcul de debit q1c  retise par le bass 1
        q1 = (k * ((i1 ^ u) * (c1 ^ v) * (s1 ^ w)))
        q1c = q1 * mm1

        M11.Text = m1
        MM11.Text = mm1
        Q11.Text = q1
        QC11.Text = q1c
        '   Calcul des elements m2 mm2  Q2 bassin 2
        m2 = l2 / Math.Sqrt(s2)
        mm2 = (m2 / 2) ^ (0.84 * bmontana / (1 + 0.287 * bmontana))

        '   Calcul de debit Q2 et q2c  retise par le bass 2

        q2 = (k * ((i2 ^ u) * (c2 ^ v) * (s2 ^ w)))

        q2c = q2 * mm2
        M22.Text = m2
        MM22.Text = mm2
        Q22.Text = q2
        QC22.Text = q2c
        '   Calcul du debit equevalant Qeq pour les bassins en série ou bien  en paralléle
        Dim meq, mmeq, qeq, qceq, leq, ceq, aeq, ieq As Double

        ' The text must match a list item exactly. Otherwise no equivalent is computed and the
        ' result boxes keep their old values.
        If ComboBox1.Text = "En série" Then
            aeq = Val(A11.Text) + Val(A22.Text)
            ceq = (Val(C11.Text) * Val(A11.Text) + Val(C22.Text) * Val(A22.Text)) / aeq
            ' Length-weighted slope. Example: l1 = l2 = 1, i1 = 0.04, i2 = 0.01 gives (2 / (5 +
            ' 10))^2 ≈ 0.0178.
            ieq = ((l1 + l2) / (l1 / Math.Sqrt(i1) + l2 / Math.Sqrt(i2))) ^ 2
            meq = (l1 + l2) / (Math.Sqrt(aeq))
            leq = l1 + l2
            mmeq = (meq / 2) ^ (0.84 * bmontana / (1 + 0.287 * bmontana))
            qeq = k * ((ieq ^ u) * (ceq ^ v) * (aeq ^ w))
            qceq = qeq * mmeq

            AQ.Text = aeq

            CQ.Text = ceq
            IQ.Text = ieq
            MQ.Text = meq
            LQ.Text = leq
            MMQ.Text = mmeq
            QQQ.Text = qeq
            QCC.Text = qceq

        ElseIf ComboBox1.Text = "En paralléle" Then

            aeq = Val(A11.Text) + Val(A22.Text)
            ceq = (Val(C11.Text) * Val(A11.Text) + Val(C22.Text) * Val(A22.Text)) / aeq
            ' The weights are the corrected flows read back from QC11 and QC22, so those boxes
            ' must be written before this line. If both flows are 0, the slope is NaN.
            ieq = (Val(I11.Text) * NombreAffiché(QC11) + Val(I22.Text) * NombreAffiché(QC22)) / (NombreAffiché(QC11) + NombreAffiché(QC22))
            ' The length comes from the basin with the larger corrected flow. On a tie, basin 2 is
            ' used.
            If NombreAffiché(QC11) > NombreAffiché(QC22) Then
                leq = Val(L11.Text)
            Else
                leq = Val(L22.Text)
            End If
            LQ.Text = leq

            meq = leq / (Math.Sqrt(aeq))
            mmeq = (meq / 2) ^ (0.84 * bmontana / (1 + 0.287 * bmontana))
            qeq = k * ((ieq ^ u) * (ceq ^ v) * (aeq ^ w))
            qceq = qeq * mmeq

            AQ.Text = aeq

            CQ.Text = ceq
            IQ.Text = ieq
            MQ.Text = meq
            LQ.Text = leq
            MMQ.Text = mmeq
            QQQ.Text = qeq
            QCC.Text = qceq

        End If
    End Sub

    ''' <summary>
    ''' Bounds the equivalent flow between the larger single-basin flow and the sum of both flows.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Verification
        If NombreAffiché(QCC) < Math.Max(NombreAffiché(QC11), NombreAffiché(QC22)) Then
            QV.Text = Math.Max(NombreAffiché(QC11), NombreAffiché(QC22))
        ElseIf NombreAffiché(QCC) > NombreAffiché(QC11) + NombreAffiché(QC22) Then
            QV.Text = NombreAffiché(QC11) + NombreAffiché(QC22)
        ElseIf Math.Max(NombreAffiché(QC11), NombreAffiché(QC22)) <= NombreAffiché(QCC) And (NombreAffiché(QCC) <= NombreAffiché(QC11) + NombreAffiché(QC22)) Then
            QV.Text = NombreAffiché(QCC)
        Else
            QV.Text = NombreAffiché(QCC)
        End If
    End Sub

    ''' <summary>
    ''' Note de calcul: the values that the boxes show after Calculer and Vérification.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        MsgBox("Note de calcul" & vbCrLf _
            & "Montana : a = " & AA.Text & " ; b = " & BB.Text & vbCrLf _
            & "U = " & U1.Text & " ; V = " & VV1.Text & " ; W = " & W1.Text & " ; K = " & K1.Text & vbCrLf _
            & "Bassin 1 : A = " & A11.Text & " ha ; C = " & C11.Text & " ; I = " & I11.Text & " m/m ; L = " & L11.Text & " hm ; M = " & M11.Text & " ; m = " & MM11.Text & " ; Q = " & Q11.Text & " m3/s ; Qc = " & QC11.Text & " m3/s" & vbCrLf _
            & "Bassin 2 : A = " & A22.Text & " ha ; C = " & C22.Text & " ; I = " & I22.Text & " m/m ; L = " & L22.Text & " hm ; M = " & M22.Text & " ; m = " & MM22.Text & " ; Q = " & Q22.Text & " m3/s ; Qc = " & QC22.Text & " m3/s" & vbCrLf _
            & "Type d'assemblage : " & ComboBox1.Text & vbCrLf _
            & "Equivalent : A éq = " & AQ.Text & " ha ; C éq = " & CQ.Text & " ; I éq = " & IQ.Text & " m/m ; L éq = " & LQ.Text & " hm ; M éq = " & MQ.Text & " ; m éq = " & MMQ.Text & " ; Q éq = " & QQQ.Text & " m3/s ; Qc éq = " & QCC.Text & " m3/s" & vbCrLf _
            & "Débit corrigé après vérification : Q = " & QV.Text & " m3/s")
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs)

    End Sub

End Class
