''' <summary>
''' Reads the Tc that each method window shows (the default instances that TC opens) and adopts
''' their mean; a method whose box is empty or 0 is left out.
''' </summary>
Public Class TCadopté
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim Somme As Double = 0
        Dim Nombre As Integer = 0
        KIR.Text = Val(KIRPICH.TextBox3.Text)
        ESP.Text = Val(ESPAGNOLE.TextBox3.Text)
        TUR.Text = Val(TURAZZA.TextBox3.Text)
        VEN.Text = Val(VENTURA.TextBox3.Text)
        CAL.Text = Val(CALIFORNIENNE.TextBox3.Text)
        For Each Tc As TextBox In New TextBox() {KIR, ESP, TUR, VEN, CAL}
            If Val(Tc.Text) <> 0 Then
                Somme = Somme + Val(Tc.Text)
                Nombre = Nombre + 1
            End If
        Next
        If Nombre > 0 Then
            TCA.Text = Somme / Nombre
        Else
            TCA.Text = ""
        End If
    End Sub
End Class
