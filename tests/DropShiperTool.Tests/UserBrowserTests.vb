''' <summary>
''' Checks that the form's search, ads and links hand their addresses to the user's browser instead
''' of loading them inside the form. Each test creates a UserBrowser before the form, so BROWSER
''' already points at the recording script when the form acts. The Using block disposes in reverse
''' order, so the form closes before BROWSER is restored. BROWSER is process-wide, so these tests
''' depend on the assembly turning off test parallelization.
''' </summary>
Public Class UserBrowserTests

    <Fact>
    Public Sub SearchInTheUsersBrowserOpensEachCheckedShopInsteadOfItsPane()
        Using browser As New UserBrowser(), form = OpenMenu()
            form.ckbResults.Checked = True
            Assert.False(form.tlpVendors.Visible)
            Assert.True(form.wbrJustForFeedBanner.Visible)
            ' Counts Navigating events on every shop pane, so a final zero shows the search loaded
            ' none of them in the form.
            Dim loads = 0
            For Each pane In {form.wbrEbay, form.wbrAmazon, form.wbrAliexpress, form.wbrGearBest, form.wbrWalmart, form.wbrNewFrog}
                AddHandler pane.Navigating, Sub(s, e) loads += 1
            Next
            For Each box In {form.chkAmazon, form.chkAliexpress, form.chkGearBest, form.chkNewFrog}
                box.Checked = False
            Next
            form.chkEbay.Checked = True
            form.chkWalmart.Checked = True
            form.txtSearch.Text = "red shoes"
            form.btnSearch.PerformClick()

            Dim opened = browser.Opened(2)
            Assert.Equal(2, opened.Length)
            ' The query "red shoes" is escaped differently per shop: a plus then %2B in one
            ' address, and %20 then %2520 in the other.
            Assert.Single(opened, Function(a) a.StartsWith("http://rover.ebay.com/") AndAlso a.Contains("_nkw%3Dred%2Bshoes"))
            Assert.Single(opened, Function(a) a.StartsWith("https://redirect.viglink.com/") AndAlso a.Contains("query%3Dred%2520shoes"))
            Assert.Equal(0, loads)
            form.ckbResults.Checked = False
            Assert.True(form.tlpVendors.Visible)
            Assert.False(form.wbrJustForFeedBanner.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ClickingAnAdOpensItsTargetWhenItIsHttpOrHttps()
        Using site As New MakerSite(), browser As New UserBrowser(), form = OpenForm()
            Dim lines = site.Lines("best.toolvendor.example/progrun/dropshippertool/AdsInSoftware.txt")
            ' The seventh ad line becomes a file: address; the second round of clicks, after
            ' HatzegAds runs again, must add nothing to the record.
            lines(6) = "file:///etc/hostname"
            site.Write("best.toolvendor.example/progrun/dropshippertool/AdsInSoftware.txt", lines)
            ClosingMessages(Sub() form.btnHatchala.PerformClick())
            Raise(form, "HatzegAds")
            Click(form.picAds)
            ClickLink(form.lblAdText3)
            Assert.Equal({"http://best.toolvendor.example/first", "http://best.toolvendor.example/first"}, browser.Opened(2))
            Raise(form, "HatzegAds")
            Click(form.picAds)
            ClickLink(form.lblAdText3)
            Threading.Thread.Sleep(1000)
            ' Opened(3) waits the full ten seconds for a third address and returns only the two.
            Assert.Equal(2, browser.Opened(3).Length)
        End Using
    End Sub

    <Fact>
    Public Sub NewVersionLinkOpensTheDownloadPageAfterItsNotice()
        Using browser As New UserBrowser(), form = OpenForm()
            Dim notices = ClosingMessages(Sub() ClickLink(form.lnkNewVersion))
            Assert.Single(notices)
            Assert.Equal({"http://best.toolvendor.example/dropshippertool"}, browser.Opened(1))
        End Using
    End Sub

    <Fact>
    Public Sub PoweredByLinkOpensTheMakersSite()
        Using browser As New UserBrowser(), form = OpenForm()
            ClickLink(form.lnkCalranix)
            Assert.Equal({"http://best.toolvendor.example"}, browser.Opened(1))
        End Using
    End Sub
End Class
