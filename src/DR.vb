Public Class DR

    Private Sub Label11_Click(sender As Object, e As EventArgs) Handles Label11.Click

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Val never throws: blank or non-numeric text gives 0, and only '.' separates decimals.
        Dim AMont As Double = Val(AM.Text)
        Dim AVal As Double = Val(AV.Text)
        Dim M As Double = (AMont + AVal) / 2
        HM.Text = M     'calcul de la moyenne

        Dim EcLitP As Double = Val(D.Text) * 0.1
        EA.Text = EcLitP 'Calcul de l'epais

        P.Text = M + Val(LP.Text) + EcLitP 'calcul de la profeur 

        ' Example: D = 0.5 gives wall 0.05 and width 0.4 + 0.1 + 0.5 = 1.0.
        Dim LART As Double = 0.4 + 2 * EcLitP + Val(D.Text)
        Me.LART.Text = LART 'calcul de la largeur  de terrasse

        Dim VC As Double = (Math.PI / 4) * (Val(D.Text) + 2 * EcLitP) ^ 2 * Val(LT.Text)
        Me.VC.Text = VC 'calcul de volume de la conduite


        Dim V As Double = (M + Val(LP.Text) + EcLitP) * LART * Val(LT.Text)
        Me.V.Text = V
        'calcul du volume de terrassement 

        Dim VLP As Double = LART * Val(LT.Text) * Val(LP.Text)
        Me.VLP.Text = VLP
        'calcul de volume de du lit de pose

        Dim RP As Double = ((Val(D.Text) + 2 * EcLitP + 0.3) * Val(LT.Text) * LART) - VC
        Me.RP.Text = RP
        'calcul de volume de premier remblais 

        Dim RS As Double = V - VC - RP - VLP
        ' RS is what remains after pipe, primary backfill and bedding; negative when those exceed
        ' V.
        Me.RS.Text = RS
        'calcul de volume du second remblais 


    End Sub
End Class
