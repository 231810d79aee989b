''' <summary>
''' Reads the Tc that each method window shows (the default instances that TC opens) and adopts
''' their mean; a method whose box is empty or 0 is left out. The boxes show the system's number
''' format, so a decimal comma is read as '.'.
''' </summary>
Public Class TCadopté
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim Somme As Double = 0
        Dim Nombre As Integer = 0
        KIR.Text = Val(KIRPICH.TextBox3.Text.Replace(",", "."))
        ESP.Text = Val(ESPAGNOLE.TextBox3.Text.Replace(",", "."))
        TUR.Text = Val(TURAZZA.TextBox3.Text.Replace(",", "."))
        VEN.Text = Val(VENTURA.TextBox3.Text.Replace(",", "."))
        CAL.Text = Val(CALIFORNIENNE.TextBox3.Text.Replace(",", "."))
        For Each Tc As TextBox In New TextBox() {KIR, ESP, TUR, VEN, CAL}
            If Val(Tc.Text.Replace(",", ".")) <> 0 Then
                Somme = Somme + Val(Tc.Text.Replace(",", "."))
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
