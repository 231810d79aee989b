<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.L11 = New System.Windows.Forms.TextBox()
        Me.A11 = New System.Windows.Forms.TextBox()
        Me.C11 = New System.Windows.Forms.TextBox()
        Me.I11 = New System.Windows.Forms.TextBox()
        Me.S11 = New System.Windows.Forms.TextBox()
        Me.M11 = New System.Windows.Forms.TextBox()
        Me.MM11 = New System.Windows.Forms.TextBox()
        Me.Q11 = New System.Windows.Forms.TextBox()
        Me.QC11 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.L22 = New System.Windows.Forms.TextBox()
        Me.M22 = New System.Windows.Forms.TextBox()
        Me.MM22 = New System.Windows.Forms.TextBox()
        Me.Q22 = New System.Windows.Forms.TextBox()
        Me.QC22 = New System.Windows.Forms.TextBox()
        Me.A22 = New System.Windows.Forms.TextBox()
        Me.C22 = New System.Windows.Forms.TextBox()
        Me.I22 = New System.Windows.Forms.TextBox()
        Me.S22 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.U1 = New System.Windows.Forms.TextBox()
        Me.VV1 = New System.Windows.Forms.TextBox()
        Me.W1 = New System.Windows.Forms.TextBox()
        Me.BB = New System.Windows.Forms.TextBox()
        Me.AA = New System.Windows.Forms.TextBox()
        Me.K1 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.MQ = New System.Windows.Forms.TextBox()
        Me.LQ = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.CQ = New System.Windows.Forms.TextBox()
        Me.AQ = New System.Windows.Forms.TextBox()
        Me.IQ = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.QCC = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.MMQ = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.QQQ = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.QV = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(670, 693)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(105, 37)
        Me.Button3.TabIndex = 33
        Me.Button3.Text = "Vérifécation"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Yellow
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(479, 693)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(150, 37)
        Me.Button2.TabIndex = 32
        Me.Button2.Text = "Note de calcul"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Blue
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Button1.Location = New System.Drawing.Point(330, 693)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(114, 37)
        Me.Button1.TabIndex = 31
        Me.Button1.Text = "Calculer"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(242, 299)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(206, 16)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "A la surface du bassin en ha "
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(242, 232)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(122, 16)
        Me.Label8.TabIndex = 28
        Me.Label8.Text = "I : la pente (m/m)"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(242, 268)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(205, 16)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "C coefficient de ruissillement"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(795, 107)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(200, 16)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "K:Coefficient caractéristique"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(239, 475)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(134, 16)
        Me.Label14.TabIndex = 25
        Me.Label14.Text = "Débit corrigé m3/s"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(516, 146)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(17, 16)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "V"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(242, 437)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(111, 16)
        Me.Label13.TabIndex = 23
        Me.Label13.Text = "Débit brut m3/s"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(710, 145)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(21, 16)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "W"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(242, 399)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(174, 16)
        Me.Label12.TabIndex = 30
        Me.Label12.Text = "Coefficient correcteur  m"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(291, 145)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(18, 16)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "U"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(239, 332)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(240, 16)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "Longueur de chiminement L en hm"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(197, 104)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(176, 16)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "coefficient de montana b"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(242, 366)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(202, 16)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "Coefficient d'allongement  M"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(242, 201)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 16)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "La surface en ha"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(352, 168)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(66, 16)
        Me.Label15.TabIndex = 19
        Me.Label15.Text = "Bassin 1"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(499, 106)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(180, 16)
        Me.Label16.TabIndex = 19
        Me.Label16.Text = " coefficient de montana a"
        '
        'L11
        '
        Me.L11.Location = New System.Drawing.Point(502, 328)
        Me.L11.Name = "L11"
        Me.L11.Size = New System.Drawing.Size(127, 20)
        Me.L11.TabIndex = 34
        '
        'A11
        '
        Me.A11.Location = New System.Drawing.Point(502, 295)
        Me.A11.Name = "A11"
        Me.A11.Size = New System.Drawing.Size(127, 20)
        Me.A11.TabIndex = 34
        '
        'C11
        '
        Me.C11.Location = New System.Drawing.Point(502, 269)
        Me.C11.Name = "C11"
        Me.C11.Size = New System.Drawing.Size(127, 20)
        Me.C11.TabIndex = 34
        '
        'I11
        '
        Me.I11.Location = New System.Drawing.Point(502, 232)
        Me.I11.Name = "I11"
        Me.I11.Size = New System.Drawing.Size(127, 20)
        Me.I11.TabIndex = 34
        '
        'S11
        '
        Me.S11.Location = New System.Drawing.Point(502, 201)
        Me.S11.Name = "S11"
        Me.S11.Size = New System.Drawing.Size(127, 20)
        Me.S11.TabIndex = 34
        '
        'M11
        '
        Me.M11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.M11.Location = New System.Drawing.Point(502, 362)
        Me.M11.Name = "M11"
        Me.M11.Size = New System.Drawing.Size(127, 20)
        Me.M11.TabIndex = 34
        '
        'MM11
        '
        Me.MM11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MM11.Location = New System.Drawing.Point(502, 395)
        Me.MM11.Name = "MM11"
        Me.MM11.Size = New System.Drawing.Size(127, 20)
        Me.MM11.TabIndex = 34
        '
        'Q11
        '
        Me.Q11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Q11.Location = New System.Drawing.Point(502, 433)
        Me.Q11.Name = "Q11"
        Me.Q11.Size = New System.Drawing.Size(127, 20)
        Me.Q11.TabIndex = 34
        '
        'QC11
        '
        Me.QC11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.QC11.Location = New System.Drawing.Point(502, 471)
        Me.QC11.Name = "QC11"
        Me.QC11.Size = New System.Drawing.Size(127, 20)
        Me.QC11.TabIndex = 34
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(667, 202)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(121, 16)
        Me.Label17.TabIndex = 19
        Me.Label17.Text = "La surface en ha"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(667, 367)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(202, 16)
        Me.Label18.TabIndex = 21
        Me.Label18.Text = "Coefficient d'allongement  M"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(664, 333)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(240, 16)
        Me.Label19.TabIndex = 18
        Me.Label19.Text = "Longueur de chiminement L en hm"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(667, 400)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(174, 16)
        Me.Label20.TabIndex = 30
        Me.Label20.Text = "Coefficient correcteur  m"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(667, 438)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(111, 16)
        Me.Label21.TabIndex = 23
        Me.Label21.Text = "Débit brut m3/s"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(664, 476)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(134, 16)
        Me.Label22.TabIndex = 25
        Me.Label22.Text = "Débit corrigé m3/s"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(667, 269)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(205, 16)
        Me.Label23.TabIndex = 27
        Me.Label23.Text = "C coefficient de ruissillement"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(667, 233)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(122, 16)
        Me.Label24.TabIndex = 28
        Me.Label24.Text = "I : la pente (m/m)"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(667, 300)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(206, 16)
        Me.Label25.TabIndex = 29
        Me.Label25.Text = "A la surface du bassin en ha "
        '
        'L22
        '
        Me.L22.Location = New System.Drawing.Point(927, 329)
        Me.L22.Name = "L22"
        Me.L22.Size = New System.Drawing.Size(127, 20)
        Me.L22.TabIndex = 34
        '
        'M22
        '
        Me.M22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.M22.Location = New System.Drawing.Point(927, 363)
        Me.M22.Name = "M22"
        Me.M22.Size = New System.Drawing.Size(127, 20)
        Me.M22.TabIndex = 34
        '
        'MM22
        '
        Me.MM22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MM22.Location = New System.Drawing.Point(927, 396)
        Me.MM22.Name = "MM22"
        Me.MM22.Size = New System.Drawing.Size(127, 20)
        Me.MM22.TabIndex = 34
        '
        'Q22
        '
        Me.Q22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Q22.Location = New System.Drawing.Point(927, 434)
        Me.Q22.Name = "Q22"
        Me.Q22.Size = New System.Drawing.Size(127, 20)
        Me.Q22.TabIndex = 34
        '
        'QC22
        '
        Me.QC22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.QC22.Location = New System.Drawing.Point(927, 472)
        Me.QC22.Name = "QC22"
        Me.QC22.Size = New System.Drawing.Size(127, 20)
        Me.QC22.TabIndex = 34
        '
        'A22
        '
        Me.A22.Location = New System.Drawing.Point(927, 296)
        Me.A22.Name = "A22"
        Me.A22.Size = New System.Drawing.Size(127, 20)
        Me.A22.TabIndex = 34
        '
        'C22
        '
        Me.C22.Location = New System.Drawing.Point(927, 270)
        Me.C22.Name = "C22"
        Me.C22.Size = New System.Drawing.Size(127, 20)
        Me.C22.TabIndex = 34
        '
        'I22
        '
        Me.I22.Location = New System.Drawing.Point(927, 233)
        Me.I22.Name = "I22"
        Me.I22.Size = New System.Drawing.Size(127, 20)
        Me.I22.TabIndex = 34
        '
        'S22
        '
        Me.S22.Location = New System.Drawing.Point(927, 202)
        Me.S22.Name = "S22"
        Me.S22.Size = New System.Drawing.Size(127, 20)
        Me.S22.TabIndex = 34
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(817, 168)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(66, 16)
        Me.Label26.TabIndex = 19
        Me.Label26.Text = "Bassin 2"
        '
        'U1
        '
        Me.U1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.U1.Location = New System.Drawing.Point(333, 144)
        Me.U1.Name = "U1"
        Me.U1.Size = New System.Drawing.Size(127, 20)
        Me.U1.TabIndex = 34
        '
        'VV1
        '
        Me.VV1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.VV1.Location = New System.Drawing.Point(557, 141)
        Me.VV1.Name = "VV1"
        Me.VV1.Size = New System.Drawing.Size(127, 20)
        Me.VV1.TabIndex = 34
        '
        'W1
        '
        Me.W1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.W1.Location = New System.Drawing.Point(756, 141)
        Me.W1.Name = "W1"
        Me.W1.Size = New System.Drawing.Size(127, 20)
        Me.W1.TabIndex = 34
        '
        'BB
        '
        Me.BB.Location = New System.Drawing.Point(382, 103)
        Me.BB.Name = "BB"
        Me.BB.Size = New System.Drawing.Size(97, 20)
        Me.BB.TabIndex = 34
        '
        'AA
        '
        Me.AA.Location = New System.Drawing.Point(688, 104)
        Me.AA.Name = "AA"
        Me.AA.Size = New System.Drawing.Size(101, 20)
        Me.AA.TabIndex = 34
        '
        'K1
        '
        Me.K1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.K1.Location = New System.Drawing.Point(1001, 105)
        Me.K1.Name = "K1"
        Me.K1.Size = New System.Drawing.Size(101, 20)
        Me.K1.TabIndex = 34
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(242, 521)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(41, 16)
        Me.Label27.TabIndex = 25
        Me.Label27.Text = "M éq"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(531, 521)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(37, 16)
        Me.Label28.TabIndex = 25
        Me.Label28.Text = "L éq"
        '
        'MQ
        '
        Me.MQ.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MQ.Location = New System.Drawing.Point(382, 520)
        Me.MQ.Name = "MQ"
        Me.MQ.Size = New System.Drawing.Size(127, 20)
        Me.MQ.TabIndex = 34
        '
        'LQ
        '
        Me.LQ.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LQ.Location = New System.Drawing.Point(671, 521)
        Me.LQ.Name = "LQ"
        Me.LQ.Size = New System.Drawing.Size(127, 20)
        Me.LQ.TabIndex = 34
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(242, 562)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(39, 16)
        Me.Label30.TabIndex = 25
        Me.Label30.Text = "C éq"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(531, 562)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(43, 16)
        Me.Label31.TabIndex = 25
        Me.Label31.Text = "A éq "
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(817, 562)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(33, 16)
        Me.Label32.TabIndex = 25
        Me.Label32.Text = "I éq"
        '
        'CQ
        '
        Me.CQ.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CQ.Location = New System.Drawing.Point(382, 561)
        Me.CQ.Name = "CQ"
        Me.CQ.Size = New System.Drawing.Size(127, 20)
        Me.CQ.TabIndex = 34
        '
        'AQ
        '
        Me.AQ.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AQ.Location = New System.Drawing.Point(671, 562)
        Me.AQ.Name = "AQ"
        Me.AQ.Size = New System.Drawing.Size(127, 20)
        Me.AQ.TabIndex = 34
        '
        'IQ
        '
        Me.IQ.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.IQ.Location = New System.Drawing.Point(927, 562)
        Me.IQ.Name = "IQ"
        Me.IQ.Size = New System.Drawing.Size(127, 20)
        Me.IQ.TabIndex = 34
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(804, 614)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(178, 16)
        Me.Label34.TabIndex = 25
        Me.Label34.Text = "Le Débit équivalent Q éq"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(503, 65)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(146, 16)
        Me.Label35.TabIndex = 17
        Me.Label35.Text = "Type d'assemblage"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(203, 614)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(0, 16)
        Me.Label33.TabIndex = 25
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Tai Le", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label36.Location = New System.Drawing.Point(316, 9)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(738, 34)
        Me.Label36.TabIndex = 17
        Me.Label36.Text = "Calcul du débit d'assemblage de deux  bassins vesrsants "
        '
        'QCC
        '
        Me.QCC.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.QCC.Location = New System.Drawing.Point(988, 610)
        Me.QCC.Name = "QCC"
        Me.QCC.Size = New System.Drawing.Size(127, 20)
        Me.QCC.TabIndex = 34
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"En série", "En paralléle"})
        Me.ComboBox1.Location = New System.Drawing.Point(655, 60)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(164, 21)
        Me.ComboBox1.TabIndex = 35
        '
        'MMQ
        '
        Me.MMQ.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MMQ.Location = New System.Drawing.Point(927, 517)
        Me.MMQ.Name = "MMQ"
        Me.MMQ.Size = New System.Drawing.Size(127, 20)
        Me.MMQ.TabIndex = 34
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(817, 521)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(41, 16)
        Me.Label29.TabIndex = 25
        Me.Label29.Text = "m éq"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(319, 618)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(212, 16)
        Me.Label37.TabIndex = 25
        Me.Label37.Text = "Le Débit  brut équivalent Q éq"
        '
        'QQQ
        '
        Me.QQQ.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.QQQ.Location = New System.Drawing.Point(558, 614)
        Me.QQQ.Name = "QQQ"
        Me.QQQ.Size = New System.Drawing.Size(173, 20)
        Me.QQQ.TabIndex = 34
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(379, 660)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(332, 16)
        Me.Label39.TabIndex = 25
        Me.Label39.Text = "Le Débit  corrigé après vérifécation  Q  en m3/s"
        '
        'QV
        '
        Me.QV.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.QV.Location = New System.Drawing.Point(733, 656)
        Me.QV.Name = "QV"
        Me.QV.Size = New System.Drawing.Size(117, 20)
        Me.QV.TabIndex = 34
        '
        'Form2
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ClientSize = New System.Drawing.Size(1114, 749)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.S22)
        Me.Controls.Add(Me.W1)
        Me.Controls.Add(Me.BB)
        Me.Controls.Add(Me.K1)
        Me.Controls.Add(Me.AA)
        Me.Controls.Add(Me.VV1)
        Me.Controls.Add(Me.U1)
        Me.Controls.Add(Me.S11)
        Me.Controls.Add(Me.I22)
        Me.Controls.Add(Me.I11)
        Me.Controls.Add(Me.C22)
        Me.Controls.Add(Me.C11)
        Me.Controls.Add(Me.A22)
        Me.Controls.Add(Me.A11)
        Me.Controls.Add(Me.IQ)
        Me.Controls.Add(Me.MMQ)
        Me.Controls.Add(Me.QV)
        Me.Controls.Add(Me.QQQ)
        Me.Controls.Add(Me.QCC)
        Me.Controls.Add(Me.AQ)
        Me.Controls.Add(Me.LQ)
        Me.Controls.Add(Me.CQ)
        Me.Controls.Add(Me.MQ)
        Me.Controls.Add(Me.QC22)
        Me.Controls.Add(Me.QC11)
        Me.Controls.Add(Me.Q22)
        Me.Controls.Add(Me.Q11)
        Me.Controls.Add(Me.MM22)
        Me.Controls.Add(Me.MM11)
        Me.Controls.Add(Me.M22)
        Me.Controls.Add(Me.M11)
        Me.Controls.Add(Me.L22)
        Me.Controls.Add(Me.L11)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form2"
        Me.Text = "Assemblage des bassins"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button3 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents L11 As TextBox
    Friend WithEvents A11 As TextBox
    Friend WithEvents C11 As TextBox
    Friend WithEvents I11 As TextBox
    Friend WithEvents S11 As TextBox
    Friend WithEvents M11 As TextBox
    Friend WithEvents MM11 As TextBox
    Friend WithEvents Q11 As TextBox
    Friend WithEvents QC11 As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents L22 As TextBox
    Friend WithEvents M22 As TextBox
    Friend WithEvents MM22 As TextBox
    Friend WithEvents Q22 As TextBox
    Friend WithEvents QC22 As TextBox
    Friend WithEvents A22 As TextBox
    Friend WithEvents C22 As TextBox
    Friend WithEvents I22 As TextBox
    Friend WithEvents S22 As TextBox
    Friend WithEvents Label26 As Label
    Friend WithEvents U1 As TextBox
    Friend WithEvents VV1 As TextBox
    Friend WithEvents W1 As TextBox
    Friend WithEvents BB As TextBox
    Friend WithEvents AA As TextBox
    Friend WithEvents K1 As TextBox
    Friend WithEvents Label27 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents MQ As TextBox
    Friend WithEvents LQ As TextBox
    Friend WithEvents Label30 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents CQ As TextBox
    Friend WithEvents AQ As TextBox
    Friend WithEvents IQ As TextBox
    Friend WithEvents Label34 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents QCC As TextBox
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents MMQ As TextBox
    Friend WithEvents Label29 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents QQQ As TextBox
    Friend WithEvents Label39 As Label
    Friend WithEvents QV As TextBox
End Class
