<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form5))
        Me.Button3 = New System.Windows.Forms.Button()
        Me.OBJET = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.MESSAGE = New System.Windows.Forms.TextBox()
        Me.PASSWORD = New System.Windows.Forms.TextBox()
        Me.VILLE = New System.Windows.Forms.TextBox()
        Me.USERNAME = New System.Windows.Forms.TextBox()
        Me.PAYS = New System.Windows.Forms.TextBox()
        Me.PROFESSION = New System.Windows.Forms.TextBox()
        Me.TELEPHONE = New System.Windows.Forms.TextBox()
        Me.EMAIL = New System.Windows.Forms.TextBox()
        Me.PRENOM = New System.Windows.Forms.TextBox()
        Me.NOM = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(223, 443)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(138, 23)
        Me.Button3.TabIndex = 34
        Me.Button3.Text = "Envoyer une demande "
        Me.Button3.UseVisualStyleBackColor = False
        '
        'OBJET
        '
        Me.OBJET.Location = New System.Drawing.Point(146, 378)
        Me.OBJET.Name = "OBJET"
        Me.OBJET.Size = New System.Drawing.Size(302, 20)
        Me.OBJET.TabIndex = 33
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(223, 404)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(138, 25)
        Me.Button2.TabIndex = 32
        Me.Button2.Text = "Envoyer un message"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button1.Location = New System.Drawing.Point(184, 472)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(244, 22)
        Me.Button1.TabIndex = 31
        Me.Button1.Text = "Envoyer La demande"
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'MESSAGE
        '
        Me.MESSAGE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MESSAGE.Location = New System.Drawing.Point(146, 275)
        Me.MESSAGE.Multiline = True
        Me.MESSAGE.Name = "MESSAGE"
        Me.MESSAGE.Size = New System.Drawing.Size(306, 97)
        Me.MESSAGE.TabIndex = 29
        '
        'PASSWORD
        '
        Me.PASSWORD.Location = New System.Drawing.Point(146, 240)
        Me.PASSWORD.Name = "PASSWORD"
        Me.PASSWORD.UseSystemPasswordChar = True
        Me.PASSWORD.Size = New System.Drawing.Size(305, 20)
        Me.PASSWORD.TabIndex = 28
        '
        'VILLE
        '
        Me.VILLE.Location = New System.Drawing.Point(143, 178)
        Me.VILLE.Name = "VILLE"
        Me.VILLE.Size = New System.Drawing.Size(305, 20)
        Me.VILLE.TabIndex = 27
        '
        'USERNAME
        '
        Me.USERNAME.Location = New System.Drawing.Point(146, 214)
        Me.USERNAME.Name = "USERNAME"
        Me.USERNAME.Size = New System.Drawing.Size(305, 20)
        Me.USERNAME.TabIndex = 26
        '
        'PAYS
        '
        Me.PAYS.Location = New System.Drawing.Point(143, 152)
        Me.PAYS.Name = "PAYS"
        Me.PAYS.Size = New System.Drawing.Size(305, 20)
        Me.PAYS.TabIndex = 25
        '
        'PROFESSION
        '
        Me.PROFESSION.Location = New System.Drawing.Point(143, 125)
        Me.PROFESSION.Name = "PROFESSION"
        Me.PROFESSION.Size = New System.Drawing.Size(305, 20)
        Me.PROFESSION.TabIndex = 24
        '
        'TELEPHONE
        '
        Me.TELEPHONE.Location = New System.Drawing.Point(143, 99)
        Me.TELEPHONE.Name = "TELEPHONE"
        Me.TELEPHONE.Size = New System.Drawing.Size(305, 20)
        Me.TELEPHONE.TabIndex = 23
        '
        'EMAIL
        '
        Me.EMAIL.Location = New System.Drawing.Point(143, 73)
        Me.EMAIL.Name = "EMAIL"
        Me.EMAIL.Size = New System.Drawing.Size(305, 20)
        Me.EMAIL.TabIndex = 22
        '
        'PRENOM
        '
        Me.PRENOM.Location = New System.Drawing.Point(143, 47)
        Me.PRENOM.Name = "PRENOM"
        Me.PRENOM.Size = New System.Drawing.Size(305, 20)
        Me.PRENOM.TabIndex = 21
        '
        'NOM
        '
        Me.NOM.Location = New System.Drawing.Point(143, 22)
        Me.NOM.Name = "NOM"
        Me.NOM.Size = New System.Drawing.Size(305, 20)
        Me.NOM.TabIndex = 30
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(290, 497)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(27, 17)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Ou"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(209, 583)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(173, 18)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "support@mail.example"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(126, 549)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(340, 18)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "les informations ci dessus à l'adresse Mail suivant:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(127, 514)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(335, 18)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Vous pouvez nous envoyez un message contient "
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(80, 381)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(32, 13)
        Me.Label15.TabIndex = 15
        Me.Label15.Text = "&Objet"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(74, 275)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(50, 13)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "&Message"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(56, 243)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(71, 13)
        Me.Label14.TabIndex = 13
        Me.Label14.Text = "&Mot de passe"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(52, 221)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(84, 13)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "&Nom d'utilisateur"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(72, 185)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(26, 13)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "&Ville"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(71, 159)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(30, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "&Pays"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(69, 132)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "&Profession"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(69, 106)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "&Téléphone"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(69, 76)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "&Email"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(69, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 13)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "&Prénom"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(69, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 13)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "&Nom"
        '
        'Form5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(507, 628)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.OBJET)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.MESSAGE)
        Me.Controls.Add(Me.PASSWORD)
        Me.Controls.Add(Me.VILLE)
        Me.Controls.Add(Me.USERNAME)
        Me.Controls.Add(Me.PAYS)
        Me.Controls.Add(Me.PROFESSION)
        Me.Controls.Add(Me.TELEPHONE)
        Me.Controls.Add(Me.EMAIL)
        Me.Controls.Add(Me.PRENOM)
        Me.Controls.Add(Me.NOM)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form5"
        Me.Text = "Demande de connexion"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button3 As Button
    Friend WithEvents OBJET As TextBox
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents MESSAGE As TextBox
    Friend WithEvents PASSWORD As TextBox
    Friend WithEvents VILLE As TextBox
    Friend WithEvents USERNAME As TextBox
    Friend WithEvents PAYS As TextBox
    Friend WithEvents PROFESSION As TextBox
    Friend WithEvents TELEPHONE As TextBox
    Friend WithEvents EMAIL As TextBox
    Friend WithEvents PRENOM As TextBox
    Friend WithEvents NOM As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
End Class
