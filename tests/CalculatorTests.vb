''' <summary>
''' Each calculator opened from the main window, fed through its boxes; the expected values are
''' worked out by hand from the formulas of the code.
''' </summary>
Public Class CalculatorTests

    ''' <summary>
    ''' Shows the main window, clicks its button at index (0 for Button1 up to 6 for Button7) and
    ''' takes the newest open form as the window that click opened, so each test's cast names the
    ''' form that button shows.
    ''' </summary>
    Private Shared Function Open(index As Integer) As Form
        Dim main = Forms.Calcul_HydrauHydro
        main.Show()
        Dim buttons = {main.Button1, main.Button2, main.Button3, main.Button4, main.Button5, main.Button6, main.Button7}
        buttons(index).PerformClick()
        Return Application.OpenForms.Cast(Of Form)().Last()
    End Function

    <Fact>
    Public Sub AepGivesTheWaterSupplyFlows()
        Run(Sub()
                Dim f = DirectCast(Open(0), Global.Hydrau.AEP)
                f.DOT.Text = "150" : f.N.Text = "10000" : f.A.Text = "1.5" : f.B.Text = "1.2"
                f.KJ.Text = "1.3" : f.PJ.Text = "1.5" : f.PH.Text = "2" : f.R.Text = "80"
                f.Button1.PerformClick()
                ' The expected values relate as 17.3611 = 150 × 10000 / 86400, 1.8 = 1.5 × 1.2,
                ' 22.5694 = 17.3611 × 1.3 (KJ) and 40.625 = 22.5694 × 1.8 (KMAX).
                Near(17.361111111, f.QM)
                Near(1.8, f.KMAX)
                Near(22.569444444, f.QMAX)
                Near(40.625, f.TextBox1)
                Near(52.083333333, f.QPTE)
                Near(65.104166667, f.QN)
            End Sub)
    End Sub

    <Fact>
    Public Sub EuSizesThePipeAndChecksSelfCleaning()
        Run(Sub()
                DecimalComma()
                Dim f = DirectCast(Open(1), Global.Hydrau.Form3)
                f.DOT.Text = "150" : f.N.Text = "10000" : f.R.Text = "0.8" : f.CPJ.Text = "1.3" : f.CPH.Text = "1"
                f.TDILU.Text = "10" : f.QEUI.Text = "2" : f.I1.Text = "0.01" : f.K.Text = "70" : f.DN.Text = "300" : f.RV.Text = "0.9"
                f.Button2.PerformClick()
                Near(17.361111111, f.CDEP)
                Near(18.055555556, f.QMS)
                Near(2.0883484054, f.CPH)
                Near(41.095179542, f.QTS)
                Near(225.4841961, f.DT)
                Near(1.2449126566, f.VPS)
                Near(0.46700293403, f.RQ)
                ' Button1 is clicked only after Button2 has filled the result boxes; a VAU of
                ' 1.1204 must read "Verifié".
                f.Button1.PerformClick()
                Near(1.1204213909, f.VAU)
                Assert.Equal("Verifié", f.VV.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub EuCapsThePeakFactorAtFourAndFailsSlowFlow()
        Run(Sub()
                Dim f = DirectCast(Open(1), Global.Hydrau.Form3)
                f.DOT.Text = "150" : f.N.Text = "300" : f.R.Text = "0.8" : f.CPJ.Text = "1.3"
                f.TDILU.Text = "10" : f.QEUI.Text = "2" : f.I1.Text = "0.01" : f.K.Text = "70" : f.DN.Text = "300" : f.RV.Text = "0.2"
                f.Button2.PerformClick()
                ' With N at 300 instead of 10000 the peak factor comes out as exactly "4",
                ' compared as text, and RV at 0.2 turns the check to "Non verifié".
                Assert.Equal("4", f.CPH.Text)
                Near(4.2083333333, f.QTS)
                f.Button1.PerformClick()
                Assert.Equal("Non verifié", f.VV.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub EpSizesThePipe()
        Run(Sub()
                Dim f = DirectCast(Open(2), Global.Hydrau.Form4)
                f.I1.Text = "0.01" : f.K.Text = "70" : f.QC.Text = "0.1" : f.DN.Text = "400" : f.RV.Text = "0.9"
                f.Button1.PerformClick()
                Near(339.94023608, f.DT)
                Near(1.244795587, f.VPS)
                Near(0.15642562686, f.QPS)
                Near(0.63928144006, f.RQ)
                Near(1.1203160283, f.VAU)
                Assert.Equal("Verifié", f.VV.Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' Both basins share the AA and BB inputs; each test sets ComboBox1 to the mode before it
    ''' clicks Button1.
    ''' </summary>
    Private Shared Function Basins() As Global.Hydrau.Form2
        Dim f = DirectCast(Open(3), Global.Hydrau.Form2)
        f.AA.Text = "6" : f.BB.Text = "-0.5"
        f.S11.Text = "10" : f.A11.Text = "10" : f.C11.Text = "0.6" : f.I11.Text = "0.04" : f.L11.Text = "5"
        f.S22.Text = "20" : f.A22.Text = "20" : f.C22.Text = "0.5" : f.I22.Text = "0.01" : f.L22.Text = "8"
        Return f
    End Function

    <Fact>
    Public Sub BasinsInSeriesKeepTheEquivalentFlowAndTheNoteShowsIt()
        Run(Sub()
                Dim f = Basins()
                f.ComboBox1.Text = "En série"
                f.Button1.PerformClick()
                Near(1.3409263298, f.K1)
                Near(2.4947996666, f.QC11)
                Near(2.3932984598, f.QC22)
                Near(0.015328798186, f.IQ)
                Near(3.4601705185, f.QCC)
                f.Button3.PerformClick()
                ' In series Button3 copies QCC into QV unchanged; the note from Button2 must
                ' contain every result box's text and the mode.
                Assert.Equal(f.QCC.Text, f.QV.Text)
                f.Button2.PerformClick()
                Dim note = Messages.Single()
                For Each shown In {f.AA, f.BB, f.K1, f.QC11, f.QC22, f.IQ, f.QCC, f.QV}
                    Assert.Contains(shown.Text, note)
                Next
                Assert.Contains("En série", note)
            End Sub)
    End Sub

    <Fact>
    Public Sub BasinsInParallelAreBoundedByTheSumOfTheFlows()
        Run(Sub()
                DecimalComma()
                Dim f = Basins()
                f.ComboBox1.Text = "En paralléle"
                f.Button1.PerformClick()
                Near(0.025311474537, f.IQ)
                ' In parallel LQ shows 5, the value of L11, and the expected QV, 4.8881, is below
                ' QCC, 6.2333.
                Assert.Equal("5", f.LQ.Text)
                Near(6.2333123777, f.QCC)
                f.Button3.PerformClick()
                Near(4.8880981264, f.QV)
            End Sub)
    End Sub

    <Fact>
    Public Sub DrGivesTheTrenchVolumes()
        Run(Sub()
                Dim f = DirectCast(Open(4), Global.Hydrau.DR)
                f.AM.Text = "1.2" : f.AV.Text = "1.6" : f.D.Text = "0.5" : f.LP.Text = "0.1" : f.LT.Text = "100"
                f.Button1.PerformClick()
                Near(1.55, f.P)
                Near(1.0, f.LART)
                Near(28.274333882, f.VC)
                ' The expected volume is P × LART × LT = 1.55 × 1.0 × 100 = 155.
                Near(155, f.V)
                Near(61.725666118, f.RP)
                Near(55, f.RS)
            End Sub)
    End Sub

    <Fact>
    Public Sub MalletGauthierGivesTheFloodOrRefusesLowRain()
        Run(Sub()
                Dim f = DirectCast(Open(5), Global.Hydrau.MATTEL_GAUTHIER)
                f.TextBox4.Text = "0.5" : f.TextBox1.Text = "600" : f.TextBox6.Text = "100"
                f.TextBox2.Text = "2" : f.TextBox3.Text = "100" : f.TextBox7.Text = "2"
                f.Button1.PerformClick()
                Near(8119.9039753, f.TextBox5)
                Assert.Empty(Messages)
                ' TextBox5 is emptied before the second click so that an empty box proves this
                ' click wrote nothing; with TextBox1 at 9 the method must refuse and show exactly
                ' one message.
                f.TextBox1.Text = "9"
                f.TextBox5.Text = ""
                f.Button1.PerformClick()
                Assert.Equal("", f.TextBox5.Text)
                Assert.Single(Messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub EachTcMethodGivesItsTimeAndTcAdoptedTakesTheMean()
        Run(Sub()
                ' The method windows are default instances, reached through Forms, which are the
                ' ones TCadopté reads.
                Dim tc = DirectCast(Open(6), Global.Hydrau.TC)
                tc.Button2.PerformClick()
                ' Kirpich: 0.01947 × 1000^0.77 × 0.01^-0.385 = 0.01947 × 204.17 × 5.888 = 23.408.
                Forms.KIRPICH.TextBox1.Text = "1000" : Forms.KIRPICH.TextBox2.Text = "0.01"
                Forms.KIRPICH.Button1.PerformClick()
                Near(23.408088542, Forms.KIRPICH.TextBox3)
                tc.Button3.PerformClick()
                ' Spanish: 18 × (2 / 0.01^0.25)^0.76 = 18 × 6.3246^0.76 = 18 × 4.0624 = 73.123.
                Forms.ESPAGNOLE.TextBox1.Text = "2" : Forms.ESPAGNOLE.TextBox2.Text = "0.01"
                Forms.ESPAGNOLE.Button1.PerformClick()
                Near(73.123219056, Forms.ESPAGNOLE.TextBox3)
                tc.Button4.PerformClick()
                Forms.TURAZZA.TextBox1.Text = "2" : Forms.TURAZZA.TextBox2.Text = "4" : Forms.TURAZZA.TextBox4.Text = "0.04"
                Forms.TURAZZA.Button1.PerformClick()
                Near(64.755099626, Forms.TURAZZA.TextBox3)
                tc.Button6.PerformClick()
                ' Ventura: 7.632 × √(4 / 0.01) = 7.632 × 20 = 152.64.
                Forms.VENTURA.TextBox1.Text = "4" : Forms.VENTURA.TextBox2.Text = "0.01"
                Forms.VENTURA.Button1.PerformClick()
                Near(152.64, Forms.VENTURA.TextBox3)
                tc.Button5.PerformClick()
                ' Californian: 3.978 × 2^0.77 × 0.01^-0.385 = 3.978 × 1.7053 × 5.888 = 39.945.
                Forms.CALIFORNIENNE.TextBox1.Text = "2" : Forms.CALIFORNIENNE.TextBox2.Text = "0.01"
                Forms.CALIFORNIENNE.Button1.PerformClick()
                Near(39.944581504, Forms.CALIFORNIENNE.TextBox3)
            End Sub)
    End Sub

    <Fact>
    Public Sub TcAdoptedLeavesOutTheMethodsNotComputed()
        Run(Sub()
                DecimalComma()
                Dim tc = DirectCast(Open(6), Global.Hydrau.TC)
                tc.Button2.PerformClick()
                Forms.KIRPICH.TextBox1.Text = "1000" : Forms.KIRPICH.TextBox2.Text = "0.01"
                Forms.KIRPICH.Button1.PerformClick()
                tc.Button6.PerformClick()
                Forms.VENTURA.TextBox1.Text = "4" : Forms.VENTURA.TextBox2.Text = "0.01"
                Forms.VENTURA.Button1.PerformClick()
                tc.Button1.PerformClick()
                Dim adopted = Forms.TCadopté
                adopted.Button1.PerformClick()
                ' ESPAGNOLE's result box was never filled, so NombreAffiché gives 0 and ESP shows
                ' "0", which keeps it out of the mean: (23.408 + 152.64) / 2 = 88.024.
                Assert.Equal("0", adopted.ESP.Text)
                Near(152.64, adopted.VEN)
                Near((23.408088542 + 152.64) / 2, adopted.TCA)
            End Sub)
    End Sub

    <Fact>
    Public Sub EachTcMethodRefusesAZeroSlope()
        Run(Sub()
                Dim tc = DirectCast(Open(6), Global.Hydrau.TC)
                For Each button In {tc.Button2, tc.Button3, tc.Button4, tc.Button5, tc.Button6}
                    button.PerformClick()
                Next
                ' TURAZZA also gets its TextBox2; in KIRPICH, ESPAGNOLE, VENTURA and CALIFORNIENNE
                ' the slope is TextBox2, left empty here, which Val reads as 0.
                Forms.TURAZZA.TextBox2.Text = "4"
                For Each method In New Form() {Forms.KIRPICH, Forms.ESPAGNOLE, Forms.TURAZZA, Forms.VENTURA, Forms.CALIFORNIENNE}
                    ' Controls finds a name only among the form's direct children, so these boxes
                    ' and the button must sit on the form itself.
                    method.Controls("TextBox1").Text = "2"
                    ' TextBox3 is preset to 50 so that the assert sees the method clear it; one
                    ' message per method makes five.
                    method.Controls("TextBox3").Text = "50"
                    DirectCast(method.Controls("Button1"), Button).PerformClick()
                    Assert.Equal("", method.Controls("TextBox3").Text)
                Next
                Assert.Equal(5, Messages.Count)
            End Sub)
    End Sub
End Class
