Imports System.Diagnostics
Imports System.IO

Public Class StartAndCalculatorTests

    <Fact>
    Public Sub StartOpensTheWindowOnTheStartPanelWithThePlainVersion()
        Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DropShiperTool.exe")
        Using program = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False, .RedirectStandardError = True})
            ' The program should still be running after five seconds. If it ended early, its error
            ' output becomes the failure message; if not, it is killed.
            Dim ended = program.WaitForExit(5000)
            If Not ended Then program.Kill()
            Assert.False(ended, program.StandardError.ReadToEnd())
        End Using
        Using form = OpenForm()
            Assert.True(form.tlpHatchala.Visible)
            Assert.False(form.tlpMenu.Visible)
            ' This is the version that MakerServerTests compares with the server's version file.
            Assert.Equal("1.0.0.0", form.lblCurrentVersion.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CalculateGivesProfitAfterTheFeeToTwoDecimals()
        Using form = OpenMenu()
            form.txtVendor.Text = "12"
            form.txtDropshipper.Text = "20"
            form.txtFees.Text = "0.17"
            form.btnCalculate.PerformClick()
            ' 20 × (1 − 0.17) − 12 = 16.60 − 12 = 4.60, shown to two decimals.
            Assert.Equal("4.60", form.lblProfit.Text)
            Assert.Equal(Color.LightGreen, form.lblProfit.ForeColor)
        End Using
    End Sub

    ''' <summary>
    ''' The fee stays at 0.17, so 20 × 0.83 = 16.60. That gives 16.60 − 30 = −13.40 (red), 16.60 −
    ''' 15 = 1.60 (black), and an empty vendor box counted as 0 gives 16.60 (light green).
    ''' </summary>
    <Theory>
    <InlineData("30", "-13.40", "Red")>
    <InlineData("15", "1.60", "Black")>
    <InlineData("", "16.60", "LightGreen")>
    Public Sub ProfitColourFollowsItsBandAndAnEmptyBoxCountsAsZero(vendor As String, profit As String, colour As String)
        Using form = OpenMenu()
            form.txtVendor.Text = vendor
            form.txtDropshipper.Text = "20"
            form.btnCalculate.PerformClick()
            Assert.Equal(profit, form.lblProfit.Text)
            Assert.Equal(Color.FromName(colour), form.lblProfit.ForeColor)
        End Using
    End Sub

    <Fact>
    Public Sub EnterInEachPriceBoxCalculates()
        Using form = OpenMenu()
            form.txtVendor.Text = "12"
            form.txtDropshipper.Text = "20"
            For Each box In {form.txtVendor, form.txtDropshipper, form.txtFees}
                ' The label is cleared first so that the previous box's 4.60 cannot pass for this
                ' one.
                form.lblProfit.Text = ""
                PressEnter(box)
                Assert.Equal("4.60", form.lblProfit.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub PriceBoxesLetOnlyDigitsPointEnterAndBackspaceThrough()
        Using form = OpenMenu()
            For Each box In {form.txtVendor, form.txtDropshipper, form.txtFees}
                ' The accepted keys are a digit, the point, Enter (13) and Backspace (8).
                For Each typed In "7." & ChrW(13) & ChrW(8)
                    Assert.True(Accepts(box, typed))
                Next
                Assert.False(Accepts(box, "a"c))
                Assert.False(Accepts(box, "-"c))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ClickingAShopLogoTogglesItsCheckBox()
        Using form = OpenMenu()
            Dim pairs = {(form.picEbay, form.chkEbay), (form.picAmazon, form.chkAmazon), (form.picAliExpress, form.chkAliexpress),
                         (form.picGearBest, form.chkGearBest), (form.picWalmart, form.chkWalmart), (form.picNewFrog, form.chkNewFrog)}
            For Each pair In pairs
                Dim before = pair.Item2.Checked
                Click(pair.Item1)
                ' A single click flips the box. The second click must restore it, whatever its
                ' starting state.
                Assert.NotEqual(before, pair.Item2.Checked)
                Click(pair.Item1)
                Assert.Equal(before, pair.Item2.Checked)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub EnlargeCyclesTheRows()
        Using form = OpenMenu()
            Dim rows = form.tlpVendors.RowStyles
            ' Three clicks run the whole cycle: top row large, bottom row large, then back to the
            ' even split the menu starts with.
            For Each expected In {(190.0F, 10.0F), (10.0F, 190.0F), (50.0F, 50.0F)}
                Click(form.btnLgeEbay)
                Assert.Equal(expected, (rows(0).Height, rows(1).Height))
            Next
        End Using
    End Sub
End Class
