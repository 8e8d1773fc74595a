Public Class MakerServerTests
    Private Const Ads = "best.toolvendor.example/progrun/dropshippertool/AdsInSoftware.txt"
    Private Const Version = "best.toolvendor.example/progrun/dropshippertool/VersionNum.txt"

    Private Shared Function Start(form As DropShiperTool.frmMain) As List(Of String)
        Return ClosingMessages(Sub() form.btnHatchala.PerformClick())
    End Function

    <Fact>
    Public Sub StartButtonLoadsAdsShopsAndBannerThenShowsTheMenu()
        Using site As New MakerSite(), form = OpenForm()
            Assert.Empty(Start(form))
            Assert.Equal({"None"}.Concat(site.Lines(Ads)), form.lstAdsInSoftware.Items.Cast(Of String)())
            For Each pane In {form.wbrEbay, form.wbrAmazon, form.wbrAliexpress, form.wbrGearBest, form.wbrWalmart, form.wbrNewFrog, form.wbrJustForFeedBanner}
                Assert.Equal(WebBrowserReadyState.Complete, pane.ReadyState)
            Next
            Assert.False(form.lnkNewVersion.Visible)
            Assert.True(form.tmrTime.Enabled)
            Assert.True(form.tlpMenu.Visible)
            Assert.False(form.tlpLoading.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub AnotherVersionOnTheServerShowsTheNewVersionLink()
        Using site As New MakerSite(), form = OpenForm()
            site.Write(Version, "1.0.0.1")
            Start(form)
            Assert.True(form.lnkNewVersion.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub AnUnreachableServerKeepsOnlyNoneAndHidesTheLink()
        Using site As New MakerSite(), form = OpenForm()
            ' The proxy still points at the killed server's port, so every request fails instead
            ' of going anywhere else.
            site.StopAnswering()
            Assert.Equal({"Connection Failed!"}, Start(form))
            Assert.Equal({"None"}, form.lstAdsInSoftware.Items.Cast(Of String)())
            Assert.False(form.lnkNewVersion.Visible)
            Assert.True(form.tlpMenu.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub AdsRotateThroughTheListAndWrapToTheFirst()
        Using site As New MakerSite(), form = OpenForm()
            Start(form)
            ' Each entry pairs an ad's first line with its image width. The third entry shows the
            ' rotation wrapping back after the two ads.
            For Each expected In {("First ad", 30), ("Second ad", 40), ("First ad", 30)}
                Raise(form, "HatzegAds")
                Assert.Equal(expected.Item1, form.lblAdText1.Text)
                Assert.Equal(expected.Item1 & ", second line", form.lblAdText2.Text)
                Assert.Equal("Click Here !!!", form.lblAdText3.Text)
                Assert.Equal(expected.Item2, form.picAds.Image.Width)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub AnAdWhoseImageCannotLoadFallsBackToTheFirst()
        Using site As New MakerSite(), form = OpenForm()
            Dim lines = site.Lines(Ads)
            ' Index 7 is the second ad's image here. Without this change, the second Raise would
            ' show "Second ad" at width 40; with the image missing, it must fall back to the first
            ' ad at width 30.
            lines(7) = "http://best.toolvendor.example/progrun/dropshippertool/missing.png"
            site.Write(Ads, lines)
            Start(form)
            Raise(form, "HatzegAds")
            Raise(form, "HatzegAds")
            Assert.Equal("First ad", form.lblAdText1.Text)
            Assert.Equal(30, form.picAds.Image.Width)
        End Using
    End Sub

    <Fact>
    Public Sub ClosingSendsTheSessionLogThroughTheContactForm()
        Using site As New MakerSite(), form = OpenMenu()
            form.txtVendor.Text = "12"
            form.txtDropshipper.Text = "20"
            form.btnCalculate.PerformClick()
            form.chkWalmart.Checked = False
            form.txtSearch.Text = "red shoes"
            form.btnSearch.PerformClick()
            Raise(form, "CalranixContact")
            ' The contact page is fetched and its form posted in the background, so the test waits
            ' for the log. Posted stays "" until the server has created the log file.
            WaitFor(Function() site.Posted <> "")
            Dim posted = site.Posted
            ' The server logs each field as "name: value" on its own line after the POST line,
            ' hence the leading vbLf.
            For Each field In {"your-name: ", "your-email: ", "your-subject: ", "your-message: "}
                Assert.Contains(vbLf & field, posted)
            Next
            ' The session log records the calculation 20 × (1 − 0.17) − 12 = 4.60, and names each
            ' shop searched. Walmart was unchecked before the search, so it must be absent. The
            ' carriage returns are stripped because the decoded message keeps its own line ends.
            For Each entry In {"Start: ", "Calculate: Vendor - 12 | Dropshipper - 20 | Fee - 0.17 | Total - 4.60", "Search for: red shoes",
                               "Ebay", "Amazon", "Aliexpress", "GearBest", "Groupon"}
                Assert.Contains(vbLf & entry, posted.Replace(vbCr, ""))
            Next
            Assert.DoesNotContain("Walmart", posted)
        End Using
    End Sub
End Class
