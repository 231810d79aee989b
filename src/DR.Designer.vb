<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DR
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

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DR))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.AM = New System.Windows.Forms.TextBox()
        Me.AV = New System.Windows.Forms.TextBox()
        Me.HM = New System.Windows.Forms.TextBox()
        Me.D = New System.Windows.Forms.TextBox()
        Me.EA = New System.Windows.Forms.TextBox()
        Me.LP = New System.Windows.Forms.TextBox()
        Me.LT = New System.Windows.Forms.TextBox()
        Me.LART = New System.Windows.Forms.TextBox()
        Me.VC = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.V = New System.Windows.Forms.TextBox()
        Me.VLP = New System.Windows.Forms.TextBox()
        Me.RP = New System.Windows.Forms.TextBox()
        Me.RS = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.P = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label2.Location = New System.Drawing.Point(55, 241)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(285, 24)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Diamétre de la conduite en m"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label3.Location = New System.Drawing.Point(55, 283)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(295, 24)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Epaisseur de la conduite en m"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label4.Location = New System.Drawing.Point(61, 336)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(289, 24)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Epaisseur du lit de pose en m"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label5.Location = New System.Drawing.Point(610, 115)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(309, 24)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Longueur de terrassement en m"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label6.Location = New System.Drawing.Point(55, 142)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(216, 24)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Profondeur aval  en m"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label8.Location = New System.Drawing.Point(54, 190)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(152, 24)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "H_moyen en m"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label9.Location = New System.Drawing.Point(54, 110)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(239, 24)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Profondeur  Amont en m"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label10.Location = New System.Drawing.Point(609, 164)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(291, 24)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Largeur de terrassement en m"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label11.Location = New System.Drawing.Point(61, 380)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(173, 24)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Profondeur  en m"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label12.Location = New System.Drawing.Point(610, 204)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(285, 24)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Vulume de la conduite en m3"
        '
        'AM
        '
        Me.AM.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AM.Location = New System.Drawing.Point(369, 110)
        Me.AM.Name = "AM"
        Me.AM.Size = New System.Drawing.Size(224, 20)
        Me.AM.TabIndex = 1
        '
        'AV
        '
        Me.AV.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AV.Location = New System.Drawing.Point(369, 140)
        Me.AV.Name = "AV"
        Me.AV.Size = New System.Drawing.Size(224, 20)
        Me.AV.TabIndex = 1
        '
        'HM
        '
        Me.HM.BackColor = System.Drawing.Color.Yellow
        Me.HM.Location = New System.Drawing.Point(369, 188)
        Me.HM.Name = "HM"
        Me.HM.Size = New System.Drawing.Size(224, 20)
        Me.HM.TabIndex = 1
        '
        'D
        '
        Me.D.BackColor = System.Drawing.Color.WhiteSmoke
        Me.D.Location = New System.Drawing.Point(370, 241)
        Me.D.Name = "D"
        Me.D.Size = New System.Drawing.Size(224, 20)
        Me.D.TabIndex = 1
        '
        'EA
        '
        Me.EA.BackColor = System.Drawing.Color.Yellow
        Me.EA.Location = New System.Drawing.Point(370, 283)
        Me.EA.Name = "EA"
        Me.EA.Size = New System.Drawing.Size(224, 20)
        Me.EA.TabIndex = 1
        '
        'LP
        '
        Me.LP.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LP.Location = New System.Drawing.Point(370, 336)
        Me.LP.Name = "LP"
        Me.LP.Size = New System.Drawing.Size(224, 20)
        Me.LP.TabIndex = 1
        '
        'LT
        '
        Me.LT.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LT.Location = New System.Drawing.Point(947, 120)
        Me.LT.Name = "LT"
        Me.LT.Size = New System.Drawing.Size(224, 20)
        Me.LT.TabIndex = 1
        '
        'LART
        '
        Me.LART.BackColor = System.Drawing.Color.Yellow
        Me.LART.Location = New System.Drawing.Point(947, 163)
        Me.LART.Name = "LART"
        Me.LART.Size = New System.Drawing.Size(224, 20)
        Me.LART.TabIndex = 1
        '
        'VC
        '
        Me.VC.BackColor = System.Drawing.Color.Yellow
        Me.VC.Location = New System.Drawing.Point(947, 203)
        Me.VC.Name = "VC"
        Me.VC.Size = New System.Drawing.Size(224, 20)
        Me.VC.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(648, 483)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(122, 35)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Calculer"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label15.Location = New System.Drawing.Point(610, 286)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(279, 24)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Volume du lit de pose en m3"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label16.Location = New System.Drawing.Point(609, 254)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(302, 24)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Volume de terrassement en m3"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.White
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label17.Location = New System.Drawing.Point(610, 328)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(202, 24)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Remblai primaire m3"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.White
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label19.Location = New System.Drawing.Point(609, 366)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(230, 24)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "Remblai secondaire m3"
        '
        'V
        '
        Me.V.BackColor = System.Drawing.Color.Yellow
        Me.V.Location = New System.Drawing.Point(947, 253)
        Me.V.Name = "V"
        Me.V.Size = New System.Drawing.Size(224, 20)
        Me.V.TabIndex = 1
        '
        'VLP
        '
        Me.VLP.BackColor = System.Drawing.Color.Yellow
        Me.VLP.Location = New System.Drawing.Point(947, 283)
        Me.VLP.Name = "VLP"
        Me.VLP.Size = New System.Drawing.Size(224, 20)
        Me.VLP.TabIndex = 1
        '
        'RP
        '
        Me.RP.BackColor = System.Drawing.Color.Yellow
        Me.RP.Location = New System.Drawing.Point(947, 325)
        Me.RP.Name = "RP"
        Me.RP.Size = New System.Drawing.Size(224, 20)
        Me.RP.TabIndex = 1
        '
        'RS
        '
        Me.RS.BackColor = System.Drawing.Color.Yellow
        Me.RS.Location = New System.Drawing.Point(947, 363)
        Me.RS.Name = "RS"
        Me.RS.Size = New System.Drawing.Size(224, 20)
        Me.RS.TabIndex = 1
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Red
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(506, 38)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(279, 24)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Calcul du déblais et remblais"
        '
        'P
        '
        Me.P.BackColor = System.Drawing.Color.Yellow
        Me.P.Location = New System.Drawing.Point(370, 380)
        Me.P.Name = "P"
        Me.P.Size = New System.Drawing.Size(224, 20)
        Me.P.TabIndex = 1
        '
        'DR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1179, 589)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.VC)
        Me.Controls.Add(Me.LART)
        Me.Controls.Add(Me.LT)
        Me.Controls.Add(Me.P)
        Me.Controls.Add(Me.LP)
        Me.Controls.Add(Me.EA)
        Me.Controls.Add(Me.D)
        Me.Controls.Add(Me.RS)
        Me.Controls.Add(Me.HM)
        Me.Controls.Add(Me.RP)
        Me.Controls.Add(Me.VLP)
        Me.Controls.Add(Me.AV)
        Me.Controls.Add(Me.V)
        Me.Controls.Add(Me.AM)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "DR"
        Me.Text = "Calcul du Déblais et Remblais"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents AM As TextBox
    Friend WithEvents AV As TextBox
    Friend WithEvents HM As TextBox
    Friend WithEvents D As TextBox
    Friend WithEvents EA As TextBox
    Friend WithEvents LP As TextBox
    Friend WithEvents LT As TextBox
    Friend WithEvents LART As TextBox
    Friend WithEvents VC As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Label15 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents V As TextBox
    Friend WithEvents VLP As TextBox
    Friend WithEvents RP As TextBox
    Friend WithEvents RS As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents P As TextBox
End Class
