<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DOT = New System.Windows.Forms.TextBox()
        Me.N = New System.Windows.Forms.TextBox()
        Me.R = New System.Windows.Forms.TextBox()
        Me.CDEP = New System.Windows.Forms.TextBox()
        Me.QMD = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CPH = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.QPD = New System.Windows.Forms.TextBox()
        Me.CPJ = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TDILU = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.QECP = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.QEUI = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.QTS = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.QC = New System.Windows.Forms.TextBox()
        Me.VV = New System.Windows.Forms.TextBox()
        Me.VAU = New System.Windows.Forms.TextBox()
        Me.RV = New System.Windows.Forms.TextBox()
        Me.RQ = New System.Windows.Forms.TextBox()
        Me.VPS = New System.Windows.Forms.TextBox()
        Me.QPS = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.DN = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.DT = New System.Windows.Forms.TextBox()
        Me.K = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.I1 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.QMS = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(69, 281)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(179, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Débit moyen  en l/s : Qmd"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(69, 157)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(304, 18)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "La dotation moyenne par our en l/jour/hab : D"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(69, 186)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(347, 18)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Nombre d''habitant de la zone considérée en hab: N"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(69, 251)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(370, 18)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Consommation domestique en eau potable en l:s Cdep"
        '
        'DOT
        '
        Me.DOT.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DOT.Location = New System.Drawing.Point(533, 159)
        Me.DOT.Name = "DOT"
        Me.DOT.Size = New System.Drawing.Size(95, 24)
        Me.DOT.TabIndex = 2
        '
        'N
        '
        Me.N.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.N.Location = New System.Drawing.Point(533, 188)
        Me.N.Name = "N"
        Me.N.Size = New System.Drawing.Size(95, 24)
        Me.N.TabIndex = 2
        '
        'R
        '
        Me.R.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.R.Location = New System.Drawing.Point(533, 220)
        Me.R.Name = "R"
        Me.R.Size = New System.Drawing.Size(95, 24)
        Me.R.TabIndex = 2
        '
        'CDEP
        '
        Me.CDEP.BackColor = System.Drawing.Color.Yellow
        Me.CDEP.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CDEP.Location = New System.Drawing.Point(533, 251)
        Me.CDEP.Name = "CDEP"
        Me.CDEP.Size = New System.Drawing.Size(95, 24)
        Me.CDEP.TabIndex = 2
        '
        'QMD
        '
        Me.QMD.BackColor = System.Drawing.Color.Yellow
        Me.QMD.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QMD.Location = New System.Drawing.Point(533, 281)
        Me.QMD.Name = "QMD"
        Me.QMD.Size = New System.Drawing.Size(95, 24)
        Me.QMD.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(69, 220)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(145, 18)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Coefficient de rejet R"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(69, 346)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(223, 18)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Coefficient de pointe horaire Cph"
        '
        'CPH
        '
        Me.CPH.BackColor = System.Drawing.Color.Yellow
        Me.CPH.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CPH.Location = New System.Drawing.Point(533, 348)
        Me.CPH.Name = "CPH"
        Me.CPH.Size = New System.Drawing.Size(95, 24)
        Me.CPH.TabIndex = 2
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(69, 392)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(177, 18)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Débit de pointe Qpd en l/s"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(69, 122)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(240, 18)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Coefficient de pointe journalier : Cpj"
        '
        'QPD
        '
        Me.QPD.BackColor = System.Drawing.Color.Yellow
        Me.QPD.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QPD.Location = New System.Drawing.Point(533, 394)
        Me.QPD.Name = "QPD"
        Me.QPD.Size = New System.Drawing.Size(95, 24)
        Me.QPD.TabIndex = 2
        '
        'CPJ
        '
        Me.CPJ.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CPJ.Location = New System.Drawing.Point(533, 124)
        Me.CPJ.Name = "CPJ"
        Me.CPJ.Size = New System.Drawing.Size(95, 24)
        Me.CPJ.TabIndex = 2
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.LightCoral
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label11.Location = New System.Drawing.Point(286, 93)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(457, 18)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "Calcul du Débit  de pointe des eaux usées Domestiques en l/s :Qeud"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.LightCoral
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label12.Location = New System.Drawing.Point(86, 430)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(440, 18)
        Me.Label12.TabIndex = 27
        Me.Label12.Text = "Calcul du Débit  de pointe des eaux claires parasites  en l/s : Qecp"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(69, 464)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(193, 18)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Taux de Dilution en %:  Tdilu"
        '
        'TDILU
        '
        Me.TDILU.BackColor = System.Drawing.Color.Yellow
        Me.TDILU.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TDILU.Location = New System.Drawing.Point(533, 466)
        Me.TDILU.Name = "TDILU"
        Me.TDILU.Size = New System.Drawing.Size(95, 24)
        Me.TDILU.TabIndex = 2
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(69, 500)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(295, 18)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Débit des eaux claires parasite en l/s : Qecp"
        '
        'QECP
        '
        Me.QECP.BackColor = System.Drawing.Color.Yellow
        Me.QECP.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QECP.Location = New System.Drawing.Point(533, 502)
        Me.QECP.Name = "QECP"
        Me.QECP.Size = New System.Drawing.Size(95, 24)
        Me.QECP.TabIndex = 2
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.LightCoral
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label15.Location = New System.Drawing.Point(76, 552)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(445, 18)
        Me.Label15.TabIndex = 27
        Me.Label15.Text = "Calcul du Débit  de pointe des eaux usées industrielles en l/s : Qeui"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(140, 597)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(276, 18)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Débit des eaux  industrielles  en l/s : Qeui"
        '
        'QEUI
        '
        Me.QEUI.BackColor = System.Drawing.Color.White
        Me.QEUI.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QEUI.Location = New System.Drawing.Point(533, 594)
        Me.QEUI.Name = "QEUI"
        Me.QEUI.Size = New System.Drawing.Size(95, 24)
        Me.QEUI.TabIndex = 2
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(69, 697)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(276, 18)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Calcul du débit de temps sec en l/s :  Qts"
        '
        'QTS
        '
        Me.QTS.BackColor = System.Drawing.Color.Yellow
        Me.QTS.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QTS.Location = New System.Drawing.Point(533, 697)
        Me.QTS.Name = "QTS"
        Me.QTS.Size = New System.Drawing.Size(95, 24)
        Me.QTS.TabIndex = 2
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label18.Location = New System.Drawing.Point(151, 653)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(276, 18)
        Me.Label18.TabIndex = 27
        Me.Label18.Text = "Calcul du débit de temps sec en l/s :  Qts"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label19.Location = New System.Drawing.Point(383, 64)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(276, 18)
        Me.Label19.TabIndex = 27
        Me.Label19.Text = "Calcul du débit de temps sec en l/s :  Qts"
        '
        'QC
        '
        Me.QC.Location = New System.Drawing.Point(1070, 122)
        Me.QC.Name = "QC"
        Me.QC.Size = New System.Drawing.Size(95, 20)
        Me.QC.TabIndex = 60
        '
        'VV
        '
        Me.VV.BackColor = System.Drawing.Color.Yellow
        Me.VV.Location = New System.Drawing.Point(1070, 579)
        Me.VV.Name = "VV"
        Me.VV.Size = New System.Drawing.Size(95, 20)
        Me.VV.TabIndex = 51
        '
        'VAU
        '
        Me.VAU.BackColor = System.Drawing.Color.Yellow
        Me.VAU.Location = New System.Drawing.Point(1073, 511)
        Me.VAU.Name = "VAU"
        Me.VAU.Size = New System.Drawing.Size(95, 20)
        Me.VAU.TabIndex = 53
        '
        'RV
        '
        Me.RV.BackColor = System.Drawing.Color.White
        Me.RV.Location = New System.Drawing.Point(1073, 469)
        Me.RV.Name = "RV"
        Me.RV.Size = New System.Drawing.Size(95, 20)
        Me.RV.TabIndex = 58
        '
        'RQ
        '
        Me.RQ.BackColor = System.Drawing.Color.Yellow
        Me.RQ.Location = New System.Drawing.Point(1073, 433)
        Me.RQ.Name = "RQ"
        Me.RQ.Size = New System.Drawing.Size(95, 20)
        Me.RQ.TabIndex = 55
        '
        'VPS
        '
        Me.VPS.BackColor = System.Drawing.Color.Yellow
        Me.VPS.Location = New System.Drawing.Point(1073, 398)
        Me.VPS.Name = "VPS"
        Me.VPS.Size = New System.Drawing.Size(95, 20)
        Me.VPS.TabIndex = 56
        '
        'QPS
        '
        Me.QPS.BackColor = System.Drawing.Color.Yellow
        Me.QPS.Location = New System.Drawing.Point(1070, 323)
        Me.QPS.Name = "QPS"
        Me.QPS.Size = New System.Drawing.Size(95, 20)
        Me.QPS.TabIndex = 57
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(647, 576)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(321, 20)
        Me.Label21.TabIndex = 41
        Me.Label21.Text = "Vérifecation de la vitesse d'autocurage"
        '
        'DN
        '
        Me.DN.BackColor = System.Drawing.Color.Yellow
        Me.DN.Location = New System.Drawing.Point(1070, 253)
        Me.DN.Name = "DN"
        Me.DN.Size = New System.Drawing.Size(95, 20)
        Me.DN.TabIndex = 48
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(646, 509)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(315, 20)
        Me.Label22.TabIndex = 42
        Me.Label22.Text = " V _auto :Vitesse d'autocurage en m/s"
        '
        'DT
        '
        Me.DT.BackColor = System.Drawing.Color.Yellow
        Me.DT.Location = New System.Drawing.Point(1070, 223)
        Me.DT.Name = "DT"
        Me.DT.Size = New System.Drawing.Size(95, 20)
        Me.DT.TabIndex = 47
        '
        'K
        '
        Me.K.Location = New System.Drawing.Point(1070, 192)
        Me.K.Name = "K"
        Me.K.Size = New System.Drawing.Size(95, 20)
        Me.K.TabIndex = 46
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(646, 462)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(185, 20)
        Me.Label24.TabIndex = 39
        Me.Label24.Text = "rv: Fraction de vitesse"
        '
        'I1
        '
        Me.I1.Location = New System.Drawing.Point(1070, 157)
        Me.I1.Name = "I1"
        Me.I1.Size = New System.Drawing.Size(95, 20)
        Me.I1.TabIndex = 61
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(647, 421)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(179, 20)
        Me.Label25.TabIndex = 38
        Me.Label25.Text = "rQ : Fraction du débit"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(647, 385)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(304, 20)
        Me.Label26.TabIndex = 37
        Me.Label26.Text = "Vps : Vitesse à pleine section en m/s"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(644, 126)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(332, 20)
        Me.Label27.TabIndex = 44
        Me.Label27.Text = "Débit  capable de l'ouvrage en m3/s : Qc"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(647, 321)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(293, 20)
        Me.Label28.TabIndex = 36
        Me.Label28.Text = "Débit  à pleine section Qps en m3/s"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(644, 229)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(221, 20)
        Me.Label32.TabIndex = 33
        Me.Label32.Text = "Diamétre théorique en mm"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(644, 161)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(154, 20)
        Me.Label34.TabIndex = 31
        Me.Label34.Text = "La pente I en m/m"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(644, 198)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(292, 20)
        Me.Label36.TabIndex = 45
        Me.Label36.Text = "Coefficient de Manning-Strickler : K"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(644, 259)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(217, 20)
        Me.Label37.TabIndex = 29
        Me.Label37.Text = "Diamétre nominale en mm"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.LightCoral
        Me.Label20.Font = New System.Drawing.Font("Microsoft YaHei UI", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label20.Location = New System.Drawing.Point(268, 23)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(429, 22)
        Me.Label20.TabIndex = 64
        Me.Label20.Text = "Dimensionnement des canalisations des eaux  usées"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Green
        Me.Button2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button2.Location = New System.Drawing.Point(717, 614)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(204, 43)
        Me.Button2.TabIndex = 65
        Me.Button2.Text = "Calculer"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'QMS
        '
        Me.QMS.BackColor = System.Drawing.Color.Yellow
        Me.QMS.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QMS.Location = New System.Drawing.Point(533, 317)
        Me.QMS.Name = "QMS"
        Me.QMS.Size = New System.Drawing.Size(95, 24)
        Me.QMS.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(69, 317)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(276, 18)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Débit moyen en temps sec   en l/s : Qms"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(695, 681)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(226, 23)
        Me.Button1.TabIndex = 66
        Me.Button1.Text = "Vérification de la vitesse d'autocurage"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Form3
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1301, 749)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.QC)
        Me.Controls.Add(Me.VV)
        Me.Controls.Add(Me.VAU)
        Me.Controls.Add(Me.RV)
        Me.Controls.Add(Me.RQ)
        Me.Controls.Add(Me.VPS)
        Me.Controls.Add(Me.QPS)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.DN)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.DT)
        Me.Controls.Add(Me.K)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.I1)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.CPJ)
        Me.Controls.Add(Me.QTS)
        Me.Controls.Add(Me.CPH)
        Me.Controls.Add(Me.QEUI)
        Me.Controls.Add(Me.QECP)
        Me.Controls.Add(Me.TDILU)
        Me.Controls.Add(Me.QPD)
        Me.Controls.Add(Me.QMS)
        Me.Controls.Add(Me.QMD)
        Me.Controls.Add(Me.CDEP)
        Me.Controls.Add(Me.R)
        Me.Controls.Add(Me.N)
        Me.Controls.Add(Me.DOT)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form3"
        Me.Text = "EU"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents DOT As TextBox
    Friend WithEvents N As TextBox
    Friend WithEvents R As TextBox
    Friend WithEvents CDEP As TextBox
    Friend WithEvents QMD As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents CPH As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents QPD As TextBox
    Friend WithEvents CPJ As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents TDILU As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents QECP As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents QEUI As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents QTS As TextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents QC As TextBox
    Friend WithEvents VV As TextBox
    Friend WithEvents VAU As TextBox
    Friend WithEvents RV As TextBox
    Friend WithEvents RQ As TextBox
    Friend WithEvents VPS As TextBox
    Friend WithEvents QPS As TextBox
    Friend WithEvents Label21 As Label
    Friend WithEvents DN As TextBox
    Friend WithEvents Label22 As Label
    Friend WithEvents DT As TextBox
    Friend WithEvents K As TextBox
    Friend WithEvents Label24 As Label
    Friend WithEvents I1 As TextBox
    Friend WithEvents Label25 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents QMS As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Button1 As Button
End Class
