''' <summary>
''' Drives the login window and each window it opens by clicking real buttons with PerformClick
''' inside Run, which starts every test on a new STA thread with fresh default form instances and
''' keeps the text of any message box in Messages. After each click, a test checks which forms are
''' visible, hidden or disposed and which message texts appeared. The credential pairs, the reset
''' codes and the expected label texts are the values these tests assume the forms compare against
''' or display.
''' </summary>
Public Class LoginTests

    <Fact>
    Public Sub GoodPairOpensTheMainWindow()
        Run(Sub()
                ' Because Run uses a new thread, this default instance is a new window and not one
                ' left over from an earlier test.
                Dim login = Forms.LoginForm1
                login.Show()
                login.Nomdutilisateur.Text = "Admin1"
                login.Motdepasse.Text = "<PASSWORD_1>"
                login.OK.PerformClick()
                ' A good login hides the login form instead of closing it, and no message box may
                ' appear.
                Assert.False(login.Visible)
                Assert.True(Forms.Calcul_HydrauHydro.Visible)
                Assert.Empty(Messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub WrongPairShowsTheMessageAndOpensNothing()
        Run(Sub()
                Dim login = Forms.LoginForm1
                login.Show()
                login.Nomdutilisateur.Text = "Admin1"
                login.Motdepasse.Text = "<PASSWORD_2>"
                login.OK.PerformClick()
                ' The error text is matched exactly, spelling included, so any change to the
                ' wording breaks this test.
                Assert.Equal({"Mot de passe ou nom d'utilisateur est incorect!"}, Messages)
                Assert.True(login.Visible)
                ' Only the login window may still be open, so a failed check must open no other
                ' form.
                Assert.Equal(1, Application.OpenForms.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub CancelClosesTheLoginWindow()
        Run(Sub()
                Dim login = Forms.LoginForm1
                login.Show()
                ' Cancel must be the form's CancelButton, so pressing Escape takes the same path
                ' as clicking it.
                Assert.Same(login.Cancel, login.CancelButton)
                login.Cancel.PerformClick()
                ' Cancel has to close the form, not just hide it.
                Assert.True(login.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub ContactsShowsTheAddress()
        Run(Sub()
                Forms.LoginForm1.Show()
                Forms.LoginForm1.Button2.PerformClick()
                ' Single fails if the button shows no message box or more than one.
                Assert.Contains("contact@example.com", Messages.Single())
            End Sub)
    End Sub

    <Fact>
    Public Sub AboutShowsTheAssemblyTitleAndVersion()
        Run(Sub()
                Forms.LoginForm1.Show()
                Forms.LoginForm1.Button1.PerformClick()
                Dim about = Forms.AboutBox1
                Assert.True(about.Visible)
                Assert.Equal("Hydrau", about.LabelProductName.Text)
                Assert.Equal("Version 1.0.0.0", about.LabelVersion.Text)
                about.OKButton.PerformClick()
                Assert.True(about.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub LoginButtonsOpenTheirWindows()
        Run(Sub()
                Dim login = Forms.LoginForm1
                login.Show()
                ' In order, these three buttons are expected to open Form5, Connecter and
                ' MOTPASSOUBLI.
                login.Button3.PerformClick()
                login.Button5.PerformClick()
                login.Button6.PerformClick()
                Assert.True(Forms.Form5.Visible)
                Assert.True(Forms.Connecter.Visible)
                Assert.True(Forms.MOTPASSOUBLI.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub ResetLeadsBackToLoginOnlyWithTheMailedCode()
        Run(Sub()
                Dim reset = Forms.Reset
                reset.Show()
                ' The code 1111 is rejected and 1198 is accepted, and 1198 is the code that the
                ' forgotten-password mail sends.
                reset.TextBox1.Text = "1111"
                reset.Button1.PerformClick()
                Assert.Equal({"Le code est incorrect!"}, Messages)
                Assert.True(reset.Visible)
                ' A wrong code must leave the login window closed.
                Assert.False(Forms.LoginForm1.Visible)
                reset.TextBox1.Text = "1198"
                reset.Button1.PerformClick()
                Assert.False(reset.Visible)
                Assert.True(Forms.LoginForm1.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub MainWindowOpensEachWindowAndClosingItClosesLogin()
        Run(Sub()
                Dim login = Forms.LoginForm1
                login.Show()
                login.Nomdutilisateur.Text = "Admin18"
                login.Motdepasse.Text = "<PASSWORD_18>"
                login.OK.PerformClick()
                Dim main = Forms.Calcul_HydrauHydro
                ' Assert.All only checks that all eight windows end up visible, not which button
                ' opened which.
                For Each button In {main.Button1, main.Button2, main.Button3, main.Button4, main.Button5, main.Button6, main.Button7, main.Button8}
                    button.PerformClick()
                Next
                Dim windows As Form() = {Forms.AEP, Forms.Form3, Forms.Form4, Forms.Form2, Forms.DR, Forms.MATTEL_GAUTHIER, Forms.TC, Forms.NAVBAR}
                Assert.All(windows, Sub(window) Assert.True(window.Visible))
                main.Close()
                ' Closing the main window must also dispose the login form that was hidden at
                ' login.
                Assert.True(login.IsDisposed)
            End Sub)
    End Sub
End Class
