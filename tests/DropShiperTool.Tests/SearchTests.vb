''' <summary>
''' Tests how a search spreads over the six shop panes and how the form splits the height between
''' its two rows. Panes pairs each shop's check box with its browser pane in the order the shops
''' load, so a load recorded by a Navigating handler can be matched to its pane by index. The loads
''' are captured as they happen, together with the search box text at that moment, which shows which
''' shop the form was announcing.
''' </summary>
Public Class SearchTests

    Private Shared Function Panes(form As DropShiperTool.frmMain) As (Check As CheckBox, Pane As WebBrowser)()
        Return {(form.chkEbay, form.wbrEbay), (form.chkAmazon, form.wbrAmazon), (form.chkAliexpress, form.wbrAliexpress),
                (form.chkGearBest, form.wbrGearBest), (form.chkWalmart, form.wbrWalmart), (form.chkNewFrog, form.wbrNewFrog)}
    End Function

    <Fact>
    Public Sub SearchLoadsEachCheckedShopInTurnThenSharesTheHeight()
        Using form = OpenMenu()
            Dim loads As New List(Of String)
            For Each shop In Panes(form)
                shop.Check.Checked = True
                ' While a shop loads, the search box shows its "Now loading results from …" line,
                ' so the recorded text names the shop whose page is starting.
                AddHandler shop.Pane.Navigating, Sub(s, e) loads.Add(form.txtSearch.Text & " " & e.Url.OriginalString)
            Next
            form.txtSearch.Text = "red shoes"
            PressEnter(form.txtSearch)

            ' Each shop encodes the keyword its own way: "=" and "+" are escaped for eBay and
            ' AliExpress, a space becomes "%2520" for Walmart and NewFrog, and GearBest puts it in
            ' a hyphenated path.
            Dim expected = {("Ebay", "_nkw%3Dred%2Bshoes"), ("Amazon", "field-keywords=red+shoes"), ("AliExpress", "SearchText%3Dred%2Bshoes"),
                            ("GearBest", "red-shoes-_gear"), ("WalMart", "query%3Dred%2520shoes"), ("NewFrog", "keyword%3Dred%2520shoes")}
            Assert.Equal(expected.Length, loads.Count)
            For i = 0 To expected.Length - 1
                Assert.StartsWith("... Now loading results from " & expected(i).Item1 & " ... ", loads(i))
                Assert.Contains(expected(i).Item2, loads(i))
                Dim pane = Panes(form)(i).Pane
                Assert.True(pane.Visible)
                Assert.Equal(WebBrowserReadyState.Complete, pane.ReadyState)
                ' The address is the last space-separated part of the record. The pane must end on
                ' the same address it began loading.
                Assert.Equal(loads(i).Substring(loads(i).LastIndexOf(" ") + 1), pane.Url.OriginalString)
            Next
            ' Both rows had checked shops, so they split the height evenly. Afterwards the search
            ' box is cleared.
            Assert.Equal((50.0F, 50.0F), (form.tlpVendors.RowStyles(0).Height, form.tlpVendors.RowStyles(1).Height))
            Assert.True(form.btnLgeEbay.Visible)
            Assert.Equal("", form.txtSearch.Text)
        End Using
    End Sub

    <Theory>
    <InlineData(True, 100.0F, 0.0F)>
    <InlineData(False, 0.0F, 100.0F)>
    Public Sub ARowWithNothingCheckedGivesTheOtherTheWholeHeight(topRow As Boolean, top As Single, bottom As Single)
        Using form = OpenMenu()
            Dim shops = Panes(form)
            For i = 0 To shops.Length - 1
                ' When topRow is True, the first three shops (the top row) are checked and the
                ' rest unchecked; when it is False, the opposite.
                shops(i).Check.Checked = (i < 3) = topRow
            Next
            form.txtSearch.Text = "red shoes"
            form.btnSearch.PerformClick()
            Assert.Equal((top, bottom), (form.tlpVendors.RowStyles(0).Height, form.tlpVendors.RowStyles(1).Height))
            ' With only one row showing, the enlarge button stays hidden.
            Assert.False(form.btnLgeEbay.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub AnEmptyKeywordAsksForOneAndLoadsNothing()
        Using form = OpenMenu()
            Dim loads = 0
            For Each shop In Panes(form)
                AddHandler shop.Pane.Navigating, Sub(s, e) loads += 1
            Next
            ' No keyword was typed, so the only result must be the prompt, with no pane
            ' navigating.
            Dim messages = ClosingMessages(Sub() form.btnSearch.PerformClick())
            Assert.Equal({"Please type your search"}, messages)
            Assert.Equal(0, loads)
        End Using
    End Sub
End Class
