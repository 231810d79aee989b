''' <summary>
''' The number that a box filled by this program shows. A Double written to a box takes the system's
''' number format, so a decimal comma is read as '.'; empty or unreadable text gives 0, as with Val.
''' </summary>
Module Affichage
    Function NombreAffiché(box As TextBox) As Double
        Return Val(box.Text.Replace(",", "."))
    End Function
End Module
