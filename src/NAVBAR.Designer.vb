<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NAVBAR
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.AccueilToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DebutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FrjToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AccueilToolStripMenuItem, Me.FrjToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(800, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'AccueilToolStripMenuItem
        '
        Me.AccueilToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DebutToolStripMenuItem})
        Me.AccueilToolStripMenuItem.Name = "AccueilToolStripMenuItem"
        Me.AccueilToolStripMenuItem.Size = New System.Drawing.Size(58, 20)
        Me.AccueilToolStripMenuItem.Text = "Accueil"
        '
        'DebutToolStripMenuItem
        '
        Me.DebutToolStripMenuItem.Name = "DebutToolStripMenuItem"
        Me.DebutToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.DebutToolStripMenuItem.Text = "debut"
        '
        'FrjToolStripMenuItem
        '
        Me.FrjToolStripMenuItem.Name = "FrjToolStripMenuItem"
        Me.FrjToolStripMenuItem.Size = New System.Drawing.Size(30, 20)
        Me.FrjToolStripMenuItem.Text = "frj"
        '
        'NAVBAR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "NAVBAR"
        Me.Text = "NAVBAR"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents AccueilToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DebutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FrjToolStripMenuItem As ToolStripMenuItem
End Class
