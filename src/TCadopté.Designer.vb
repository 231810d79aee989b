<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TCadopté
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TCadopté))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.KIR = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ESP = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TUR = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.VEN = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CAL = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TCA = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label1.Location = New System.Drawing.Point(100, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Temps de concentration adopté"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "KIRPICH"
        '
        'KIR
        '
        Me.KIR.Location = New System.Drawing.Point(250, 60)
        Me.KIR.Name = "KIR"
        Me.KIR.Size = New System.Drawing.Size(115, 20)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 92)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "ESPAGNOLE"
        '
        'ESP
        '
        Me.ESP.Location = New System.Drawing.Point(250, 89)
        Me.ESP.Name = "ESP"
        Me.ESP.Size = New System.Drawing.Size(115, 20)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 121)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "TURAZZA"
        '
        'TUR
        '
        Me.TUR.Location = New System.Drawing.Point(250, 118)
        Me.TUR.Name = "TUR"
        Me.TUR.Size = New System.Drawing.Size(115, 20)
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 150)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "VENTURA"
        '
        'VEN
        '
        Me.VEN.Location = New System.Drawing.Point(250, 147)
        Me.VEN.Name = "VEN"
        Me.VEN.Size = New System.Drawing.Size(115, 20)
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 179)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "CALIFORNIENNE"
        '
        'CAL
        '
        Me.CAL.Location = New System.Drawing.Point(250, 176)
        Me.CAL.Name = "CAL"
        Me.CAL.Size = New System.Drawing.Size(115, 20)
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 208)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Tc adopté en minute"
        '
        'TCA
        '
        Me.TCA.BackColor = System.Drawing.Color.Yellow
        Me.TCA.Location = New System.Drawing.Point(250, 205)
        Me.TCA.Name = "TCA"
        Me.TCA.Size = New System.Drawing.Size(115, 20)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(150, 240)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.Text = "Calculer"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TCadopté
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 275)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.KIR)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ESP)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TUR)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.VEN)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.CAL)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TCA)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "TCadopté"
        Me.Text = "Tc adopté"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents KIR As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents ESP As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents TUR As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents VEN As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents CAL As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents TCA As TextBox
    Friend WithEvents Button1 As Button
End Class
