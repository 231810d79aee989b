''' <summary>
''' Reads the Tc that each method window shows (the default instances that TC opens) and adopts
''' their mean; a method whose box is empty or 0 is left out.
''' </summary>
Public Class TCadopté
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim Somme As Double = 0
        Dim Nombre As Integer = 0
        KIR.Text = NombreAffiché(KIRPICH.TextBox3)
        ESP.Text = NombreAffiché(ESPAGNOLE.TextBox3)
        TUR.Text = NombreAffiché(TURAZZA.TextBox3)
        VEN.Text = NombreAffiché(VENTURA.TextBox3)
        CAL.Text = NombreAffiché(CALIFORNIENNE.TextBox3)
        For Each Tc As TextBox In New TextBox() {KIR, ESP, TUR, VEN, CAL}
            If NombreAffiché(Tc) <> 0 Then
                Somme = Somme + NombreAffiché(Tc)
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
