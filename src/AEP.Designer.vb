<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AEP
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AEP))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.DOT = New System.Windows.Forms.TextBox()
        Me.N = New System.Windows.Forms.TextBox()
        Me.QM = New System.Windows.Forms.TextBox()
        Me.KJ = New System.Windows.Forms.TextBox()
        Me.QMAX = New System.Windows.Forms.TextBox()
        Me.B = New System.Windows.Forms.TextBox()
        Me.A = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PJ = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PH = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.QPTE = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.KMAX = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.R = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.QN = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(268, 537)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Calculer"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(25, 75)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(159, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Dotation d’habitant  en( l/j/hab)."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(25, 113)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "N : Nombre d'habitant"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(25, 150)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(173, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Qmoyj Débit moyen journalier en l/s"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(25, 186)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(243, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Kj : Coefficient max journalier varie entre 1.1 et 1.4"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(25, 218)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(179, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Q max j :Débit maximum journalier l/s"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(25, 246)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(436, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "α max : Coefficient tenant compte du niveau de confort et des équipements l’agglo" &
    "mération"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(25, 278)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(349, 13)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "βmax : Coefficient lié à l'accroissement de la population. entre [1.8 – 1.6] "
        '
        'DOT
        '
        Me.DOT.Location = New System.Drawing.Point(492, 64)
        Me.DOT.Name = "DOT"
        Me.DOT.Size = New System.Drawing.Size(124, 20)
        Me.DOT.TabIndex = 2
        '
        'N
        '
        Me.N.Location = New System.Drawing.Point(492, 102)
        Me.N.Name = "N"
        Me.N.Size = New System.Drawing.Size(124, 20)
        Me.N.TabIndex = 2
        '
        'QM
        '
        Me.QM.BackColor = System.Drawing.Color.Yellow
        Me.QM.Location = New System.Drawing.Point(492, 139)
        Me.QM.Name = "QM"
        Me.QM.Size = New System.Drawing.Size(124, 20)
        Me.QM.TabIndex = 2
        '
        'KJ
        '
        Me.KJ.BackColor = System.Drawing.Color.White
        Me.KJ.Location = New System.Drawing.Point(492, 175)
        Me.KJ.Name = "KJ"
        Me.KJ.Size = New System.Drawing.Size(124, 20)
        Me.KJ.TabIndex = 2
        '
        'QMAX
        '
        Me.QMAX.BackColor = System.Drawing.Color.Yellow
        Me.QMAX.Location = New System.Drawing.Point(492, 215)
        Me.QMAX.Name = "QMAX"
        Me.QMAX.Size = New System.Drawing.Size(124, 20)
        Me.QMAX.TabIndex = 2
        '
        'B
        '
        Me.B.Location = New System.Drawing.Point(492, 275)
        Me.B.Name = "B"
        Me.B.Size = New System.Drawing.Size(124, 20)
        Me.B.TabIndex = 2
        '
        'A
        '
        Me.A.Location = New System.Drawing.Point(492, 246)
        Me.A.Name = "A"
        Me.A.Size = New System.Drawing.Size(124, 20)
        Me.A.TabIndex = 2
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Red
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(167, 21)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(274, 24)
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "&Alimentation en Eau Potable"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(25, 373)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(105, 13)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Pj : pointe journalière"
        '
        'PJ
        '
        Me.PJ.Location = New System.Drawing.Point(492, 370)
        Me.PJ.Name = "PJ"
        Me.PJ.Size = New System.Drawing.Size(124, 20)
        Me.PJ.TabIndex = 2
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(25, 407)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(93, 13)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Ph : pointe horaire"
        '
        'PH
        '
        Me.PH.Location = New System.Drawing.Point(492, 404)
        Me.PH.Name = "PH"
        Me.PH.Size = New System.Drawing.Size(124, 20)
        Me.PH.TabIndex = 2
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(26, 488)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(135, 13)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Débit de pointe Qpte en l/s"
        '
        'QPTE
        '
        Me.QPTE.BackColor = System.Drawing.Color.Yellow
        Me.QPTE.Location = New System.Drawing.Point(492, 481)
        Me.QPTE.Name = "QPTE"
        Me.QPTE.Size = New System.Drawing.Size(124, 20)
        Me.QPTE.TabIndex = 2
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(25, 335)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(136, 13)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Qpte Débit de Pointe en l/s"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Yellow
        Me.TextBox1.Location = New System.Drawing.Point(492, 332)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(124, 20)
        Me.TextBox1.TabIndex = 2
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(25, 305)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(42, 13)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "Kmax h"
        '
        'KMAX
        '
        Me.KMAX.BackColor = System.Drawing.Color.Yellow
        Me.KMAX.Location = New System.Drawing.Point(492, 305)
        Me.KMAX.Name = "KMAX"
        Me.KMAX.Size = New System.Drawing.Size(124, 20)
        Me.KMAX.TabIndex = 2
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(25, 430)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(167, 13)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "Rendement de distribution R en %"
        '
        'R
        '
        Me.R.BackColor = System.Drawing.Color.White
        Me.R.Location = New System.Drawing.Point(492, 430)
        Me.R.Name = "R"
        Me.R.Size = New System.Drawing.Size(124, 20)
        Me.R.TabIndex = 2
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(25, 455)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(110, 13)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "Débit de noued en l/s"
        '
        'QN
        '
        Me.QN.BackColor = System.Drawing.Color.Yellow
        Me.QN.Location = New System.Drawing.Point(492, 455)
        Me.QN.Name = "QN"
        Me.QN.Size = New System.Drawing.Size(124, 20)
        Me.QN.TabIndex = 2
        '
        'AEP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(643, 575)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.A)
        Me.Controls.Add(Me.KMAX)
        Me.Controls.Add(Me.B)
        Me.Controls.Add(Me.PH)
        Me.Controls.Add(Me.QN)
        Me.Controls.Add(Me.R)
        Me.Controls.Add(Me.QPTE)
        Me.Controls.Add(Me.PJ)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.QMAX)
        Me.Controls.Add(Me.KJ)
        Me.Controls.Add(Me.QM)
        Me.Controls.Add(Me.N)
        Me.Controls.Add(Me.DOT)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "AEP"
        Me.Text = "AEP"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button1 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents DOT As TextBox
    Friend WithEvents N As TextBox
    Friend WithEvents QM As TextBox
    Friend WithEvents KJ As TextBox
    Friend WithEvents QMAX As TextBox
    Friend WithEvents B As TextBox
    Friend WithEvents A As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents PJ As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents PH As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents QPTE As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents KMAX As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents R As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents QN As TextBox
End Class
