<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.Label11 = New System.Windows.Forms.Label()
        Me.QC = New System.Windows.Forms.TextBox()
        Me.QPS = New System.Windows.Forms.TextBox()
        Me.DN = New System.Windows.Forms.TextBox()
        Me.DT = New System.Windows.Forms.TextBox()
        Me.K = New System.Windows.Forms.TextBox()
        Me.I1 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.VPS = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.RV = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.VAU = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.RQ = New System.Windows.Forms.TextBox()
        Me.VV = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.LightCoral
        Me.Label11.Font = New System.Drawing.Font("Microsoft YaHei UI", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label11.Location = New System.Drawing.Point(457, 36)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(461, 22)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "Dimensionnement des canalisations des eaux  pluviales "
        '
        'QC
        '
        Me.QC.Location = New System.Drawing.Point(540, 93)
        Me.QC.Name = "QC"
        Me.QC.Size = New System.Drawing.Size(95, 20)
        Me.QC.TabIndex = 24
        '
        'QPS
        '
        Me.QPS.BackColor = System.Drawing.Color.Yellow
        Me.QPS.Location = New System.Drawing.Point(1124, 99)
        Me.QPS.Name = "QPS"
        Me.QPS.Size = New System.Drawing.Size(95, 20)
        Me.QPS.TabIndex = 22
        '
        'DN
        '
        Me.DN.BackColor = System.Drawing.Color.White
        Me.DN.Location = New System.Drawing.Point(540, 237)
        Me.DN.Name = "DN"
        Me.DN.Size = New System.Drawing.Size(95, 20)
        Me.DN.TabIndex = 19
        '
        'DT
        '
        Me.DT.BackColor = System.Drawing.Color.Yellow
        Me.DT.Location = New System.Drawing.Point(540, 207)
        Me.DT.Name = "DT"
        Me.DT.Size = New System.Drawing.Size(95, 20)
        Me.DT.TabIndex = 18
        '
        'K
        '
        Me.K.Location = New System.Drawing.Point(540, 176)
        Me.K.Name = "K"
        Me.K.Size = New System.Drawing.Size(95, 20)
        Me.K.TabIndex = 17
        '
        'I1
        '
        Me.I1.Location = New System.Drawing.Point(540, 128)
        Me.I1.Name = "I1"
        Me.I1.Size = New System.Drawing.Size(95, 20)
        Me.I1.TabIndex = 25
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(76, 91)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(332, 20)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "Débit  capable de l'ouvrage en m3/s : Qc"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(76, 207)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(221, 20)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Diamétre théorique en mm"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(76, 126)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(154, 20)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "La pente I en m/m"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(76, 176)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(292, 20)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Coefficient de Manning-Strickler : K"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(76, 237)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(217, 20)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Diamétre nominale en mm"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(659, 97)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(293, 20)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "Débit  à pleine section Qps en m3/s"
        '
        'VPS
        '
        Me.VPS.BackColor = System.Drawing.Color.Yellow
        Me.VPS.Location = New System.Drawing.Point(1124, 145)
        Me.VPS.Name = "VPS"
        Me.VPS.Size = New System.Drawing.Size(95, 20)
        Me.VPS.TabIndex = 22
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(660, 176)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(179, 20)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "rQ : Fraction du débit"
        '
        'RV
        '
        Me.RV.BackColor = System.Drawing.Color.White
        Me.RV.Location = New System.Drawing.Point(1124, 216)
        Me.RV.Name = "RV"
        Me.RV.Size = New System.Drawing.Size(95, 20)
        Me.RV.TabIndex = 22
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(659, 217)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(185, 20)
        Me.Label14.TabIndex = 10
        Me.Label14.Text = "rv: Fraction de vitesse"
        '
        'VAU
        '
        Me.VAU.BackColor = System.Drawing.Color.Yellow
        Me.VAU.Location = New System.Drawing.Point(1124, 256)
        Me.VAU.Name = "VAU"
        Me.VAU.Size = New System.Drawing.Size(95, 20)
        Me.VAU.TabIndex = 22
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(660, 262)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(315, 20)
        Me.Label16.TabIndex = 10
        Me.Label16.Text = " V _auto :Vitesse d'autocurage en m/s"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(660, 140)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(304, 20)
        Me.Label18.TabIndex = 10
        Me.Label18.Text = "Vps : Vitesse à pleine section en m/s"
        '
        'RQ
        '
        Me.RQ.BackColor = System.Drawing.Color.Yellow
        Me.RQ.Location = New System.Drawing.Point(1124, 180)
        Me.RQ.Name = "RQ"
        Me.RQ.Size = New System.Drawing.Size(95, 20)
        Me.RQ.TabIndex = 22
        '
        'VV
        '
        Me.VV.BackColor = System.Drawing.Color.Yellow
        Me.VV.Location = New System.Drawing.Point(540, 284)
        Me.VV.Name = "VV"
        Me.VV.Size = New System.Drawing.Size(95, 20)
        Me.VV.TabIndex = 22
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(76, 282)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(321, 20)
        Me.Label21.TabIndex = 10
        Me.Label21.Text = "Vérifecation de la vitesse d'autocurage"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(570, 382)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 36)
        Me.Button1.TabIndex = 28
        Me.Button1.Text = "Calculer"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1240, 442)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.QC)
        Me.Controls.Add(Me.VV)
        Me.Controls.Add(Me.VAU)
        Me.Controls.Add(Me.RV)
        Me.Controls.Add(Me.RQ)
        Me.Controls.Add(Me.VPS)
        Me.Controls.Add(Me.QPS)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.DN)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.DT)
        Me.Controls.Add(Me.K)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.I1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form4"
        Me.Text = "EP"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label11 As Label
    Friend WithEvents QC As TextBox
    Friend WithEvents QPS As TextBox
    Friend WithEvents DN As TextBox
    Friend WithEvents DT As TextBox
    Friend WithEvents K As TextBox
    Friend WithEvents I1 As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents VPS As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents RV As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents VAU As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents RQ As TextBox
    Friend WithEvents VV As TextBox
    Friend WithEvents Label21 As Label
    Friend WithEvents Button1 As Button
End Class
