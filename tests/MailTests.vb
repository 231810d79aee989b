''' <summary>
''' The windows that mail, through their own buttons, with the SMTP stand-in of stubs/ running
''' (stubs/smtp.sh start); each delivered message is read back from the stand-in's folder.
''' </summary>
Public Class MailTests
    ''' <summary>
    ''' The folder is found from Stubs, which is resolved relative to the test binaries' directory.
    ''' </summary>
    Private Shared ReadOnly Folder As String = Path.Combine(Stubs, "mail")

    ''' <summary>
    ''' Counts only the files that appear while action runs, so files from earlier runs are ignored.
    ''' A message written after action returns is missed.
    ''' </summary>
    Private Shared Function Delivered(action As Action) As List(Of String)
        ' CreateDirectory does nothing when the folder already exists, so the first run also
        ' works.
        Directory.CreateDirectory(Folder)
        Dim before = Directory.GetFiles(Folder, "*.txt")
        action()
        ' Except compares full paths, and sorting them by name gives a stable order when one click
        ' delivers several messages.
        Return Directory.GetFiles(Folder, "*.txt").Except(before).OrderBy(Function(name) name).Select(Function(name) File.ReadAllText(name)).ToList()
    End Function

    <Fact>
    Public Sub CreateAccountMailsTheSupportAddress()
        Run(Sub()
                Forms.LoginForm1.Show()
                Forms.LoginForm1.Button5.PerformClick()
                Dim f = Forms.Connecter
                f.NOM.Text = "Benali" : f.PRENOM.Text = "Hélène" : f.TextBox2.Text = "helene@example.org"
                f.TextBox1.Text = "0555 12 34 56" : f.MESSAGE.Text = "Accès demandé"
                ' Single requires exactly one delivered message per click.
                Dim mail = Delivered(Sub() f.Button2.PerformClick()).Single()
                Assert.Contains("To: appsupport@mail.example", mail)
                Assert.Contains("Subject: Demande d'accés à l'Application Hydrau", mail)
                ' Each label is joined to its typed value with no space after the colon, so the
                ' body's layout is part of what is checked.
                For Each typed In {"Nom :Benali", "Prénom :Hélène", "Email :helene@example.org", "Téléphone :0555 12 34 56", "Accès demandé"}
                    Assert.Contains(typed, mail)
                Next
                ' A successful send must close the form.
                Assert.True(f.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub HiddenConnecterButtonMailsTheVisitorThenShowsLogin()
        Run(Sub()
                Dim f = Forms.Connecter
                f.Show()
                ' PerformClick does nothing on a hidden button, so the test makes Button1 visible
                ' first.
                f.Button1.Visible = True
                f.TextBox2.Text = "visiteur@example.org"
                Dim mail = Delivered(Sub() f.Button1.PerformClick()).Single()
                Assert.Contains("To: visiteur@example.org", mail)
                Assert.False(f.Visible)
                Assert.True(Forms.LoginForm1.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub ForgottenPasswordMailsTheCodeAndOpensReset()
        Run(Sub()
                Forms.LoginForm1.Show()
                Forms.LoginForm1.Button6.PerformClick()
                Dim f = Forms.MOTPASSOUBLI
                f.TextBox1.Text = "oubli@example.org"
                Dim mail = Delivered(Sub() f.Button1.PerformClick()).Single()
                Assert.Contains("To: oubli@example.org", mail)
                ' There are two spaces before the code, and Reset accepts this same code in
                ' LoginTests.
                Assert.Contains("Votre Code est :  1198", mail)
                Assert.True(Forms.Reset.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub ForgottenPasswordWithoutAddressSendsNothing()
        Run(Sub()
                Dim f = Forms.MOTPASSOUBLI
                f.Show()
                ' With no address, no mail is written and exactly one message box is shown. The
                ' form stays open and Reset does not open.
                Assert.Empty(Delivered(Sub() f.Button1.PerformClick()))
                Assert.Single(Messages)
                Assert.True(f.Visible)
                Assert.Equal(1, Application.OpenForms.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub AccessRequestWindowMailsTheMessageAndTheRequest()
        Run(Sub()
                Forms.LoginForm1.Show()
                Forms.LoginForm1.Button3.PerformClick()
                Dim f = Forms.Form5
                f.EMAIL.Text = "demandeur@example.org" : f.MESSAGE.Text = "Bonjour, accès svp"
                f.TELEPHONE.Text = "0661" : f.NOM.Text = "Mérabet" : f.VILLE.Text = "Béjaïa"
                Dim message = Delivered(Sub() f.Button2.PerformClick()).Single()
                Assert.Contains("To: support@mail.example", message)
                Assert.Contains("demandeur@example.org", message)
                Assert.Contains("Bonjour, accès svp", message)
                Assert.True(f.IsDisposed)
                ' The first send disposed Form5, so clicking Button3 again and reading Forms.Form5
                ' gives a new default instance.
                Forms.LoginForm1.Button3.PerformClick()
                f = Forms.Form5
                f.EMAIL.Text = "demandeur@example.org" : f.TELEPHONE.Text = "0661" : f.NOM.Text = "Mérabet" : f.VILLE.Text = "Béjaïa"
                Dim request = Delivered(Sub() f.Button3.PerformClick()).Single()
                ' The layouts differ: Téléphone has a space and no colon, and Ville has no
                ' separator at all.
                For Each typed In {"Téléphone 0661", "Email : demandeur@example.org", "Nom :Mérabet", "VilleBéjaïa"}
                    Assert.Contains(typed, request)
                Next
                Assert.True(f.IsDisposed)
            End Sub)
    End Sub
End Class
