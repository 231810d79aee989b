''' <summary>
''' Wires a menu item's Click event to a handler whose body is empty, so a click runs no code.
''' </summary>
Public Class NAVBAR
    Private Sub AccueilToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AccueilToolStripMenuItem.Click

    End Sub
End Class
