Public Class frmMain

#Region "Drop Shipper Calculator"
    ''' <summary>
    ''' Selecting all on focus lets a new value replace the old one instead of being appended to it.
    ''' </summary>
    Sub txtVendor_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVendor.GotFocus
        txtVendor.SelectAll()
    End Sub
    Private Sub txtVendor_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtVendor.KeyDown
        If e.KeyCode = Keys.Enter Then ChashevRevach()
    End Sub
    Private Sub txtVendor_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtVendor.KeyPress
        ' Only digits, '.', Enter and Backspace get through, so a minus sign cannot be
        ' typed. The same filter is repeated for the other two price boxes.
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = ChrW(Keys.Enter) Or e.KeyChar = ChrW(Keys.Back))
    End Sub

    Private Sub txtDropshipper_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDropshipper.TextChanged

    End Sub
    Sub txtDropshipper_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDropshipper.GotFocus
        txtDropshipper.SelectAll()
    End Sub
    Private Sub txtDropshipper_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDropshipper.KeyDown
        If e.KeyCode = Keys.Enter Then ChashevRevach()
    End Sub
    Private Sub txtDropshipper_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDropshipper.KeyPress
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = ChrW(Keys.Enter) Or e.KeyChar = ChrW(Keys.Back))
    End Sub

    Private Sub txtFees_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFees.TextChanged

    End Sub
    Private Sub txtFees_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFees.GotFocus
        txtFees.SelectAll()
    End Sub
    Private Sub txtFees_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtFees.KeyDown
        If e.KeyCode = Keys.Enter Then ChashevRevach()
    End Sub
    Private Sub txtFees_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFees.KeyPress
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = ChrW(Keys.Enter) Or e.KeyChar = ChrW(Keys.Back))
    End Sub
    ''' <summary>
    ''' Profit is the selling price minus the fee share of that price minus the supplier price. The
    ''' fee is a fraction, not a percent. Example: 20 sell, 12 supplier, 0.17 fee gives a 3.40 fee
    ''' cost and 4.60 profit.
    ''' </summary>
    Private Sub ChashevRevach()
        ' Val reads up to the first character it cannot parse and uses '.' as the decimal
        ' separator in every culture. An empty box counts as 0.
        Dim DecimalDropShipper As Double = Val(txtDropshipper.Text)
        Dim DecimalVendor As Double = Val(txtVendor.Text)
        Dim DecimalDropShipperFeeCost As Double
        Dim DecimalDropShipperFee As Double = Val(txtFees.Text)
        Dim DecimalDropShipperProfit As Double
        DecimalDropShipperFeeCost = DecimalDropShipper * DecimalDropShipperFee
        DecimalDropShipperProfit = DecimalDropShipper - DecimalDropShipperFeeCost - DecimalVendor
        lblProfit.Text = DecimalDropShipperProfit.ToString("N2")

        ' Colour bands: exactly 0 through 3 is black, above 3 is light green, below 0 is red. Each
        ' band is tested separately, so every value matches exactly one of them.
        If DecimalDropShipperProfit >= 0 And DecimalDropShipperProfit <= 3 Then lblProfit.ForeColor = Color.Black
        If DecimalDropShipperProfit > 3 Then lblProfit.ForeColor = Color.LightGreen
        If DecimalDropShipperProfit < 0 Then lblProfit.ForeColor = Color.Red

        ' Peilut collects every action during the session and is sent as one block when the form
        ' closes.
        Peilut += "Calculate: Vendor - " & DecimalVendor & " | Dropshipper - " _
            & DecimalDropShipper & " | Fee - " & DecimalDropShipperFee _
            & " | Total - " & lblProfit.Text _
            & vbNewLine
    End Sub

    Private Sub btnCalculate_Click(sender As Object, e As EventArgs) Handles btnCalculate.Click
        ChashevRevach()
    End Sub
#End Region

#Region "Search"
    Private Sub txtSearch_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearch.GotFocus
        txtSearch.SelectAll()
    End Sub
    Private Sub txtSearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearch.KeyDown
        If e.KeyCode = Keys.Enter Then btnSearch.PerformClick()
    End Sub

    Private Sub picEbay_Click(sender As Object, e As EventArgs) Handles picEbay.Click
        If chkEbay.CheckState = CheckState.Checked Then
            chkEbay.CheckState = CheckState.Unchecked
        Else
            chkEbay.CheckState = CheckState.Checked
        End If
    End Sub
    Private Sub picEbay_MouseLeave(sender As Object, e As EventArgs) Handles picEbay.MouseLeave
        picEbay.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    Private Sub picEbay_MouseMove(sender As Object, e As MouseEventArgs) Handles picEbay.MouseMove
        picEbay.Cursor = Cursors.Hand
    End Sub

    Private Sub picAmazon_Click(sender As Object, e As EventArgs) Handles picAmazon.Click
        If chkAmazon.CheckState = CheckState.Checked Then
            chkAmazon.CheckState = CheckState.Unchecked
        Else
            chkAmazon.CheckState = CheckState.Checked
        End If
    End Sub
    Private Sub picAmazon_MouseLeave(sender As Object, e As EventArgs) Handles picAmazon.MouseLeave
        picAmazon.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    Private Sub picAmazon_MouseMove(sender As Object, e As MouseEventArgs) Handles picAmazon.MouseMove
        picAmazon.Cursor = Cursors.Hand
    End Sub

    Private Sub picAliExpress_Click(sender As Object, e As EventArgs) Handles picAliExpress.Click
        If chkAliexpress.CheckState = CheckState.Checked Then
            chkAliexpress.CheckState = CheckState.Unchecked
        Else
            chkAliexpress.CheckState = CheckState.Checked
        End If
    End Sub
    Private Sub picAliExpress_MouseLeave(sender As Object, e As EventArgs) Handles picAliExpress.MouseLeave
        picAliExpress.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    Private Sub picAliExpress_MouseMove(sender As Object, e As MouseEventArgs) Handles picAliExpress.MouseMove
        picAliExpress.Cursor = Cursors.Hand
    End Sub

    Private Sub picGearBest_Click(sender As Object, e As EventArgs) Handles picGearBest.Click
        If chkGearBest.CheckState = CheckState.Checked Then
            chkGearBest.CheckState = CheckState.Unchecked
        Else
            chkGearBest.CheckState = CheckState.Checked
        End If
    End Sub
    Private Sub picGearBest_MouseLeave(sender As Object, e As EventArgs) Handles picGearBest.MouseLeave
        picGearBest.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    Private Sub picGearBest_MouseMove(sender As Object, e As MouseEventArgs) Handles picGearBest.MouseMove
        picGearBest.Cursor = Cursors.Hand
    End Sub

    Private Sub picWalmart_Click(sender As Object, e As EventArgs) Handles picWalmart.Click
        If chkWalmart.CheckState = CheckState.Checked Then
            chkWalmart.CheckState = CheckState.Unchecked
        Else
            chkWalmart.CheckState = CheckState.Checked
        End If
    End Sub
    Private Sub picWalmart_MouseLeave(sender As Object, e As EventArgs) Handles picWalmart.MouseLeave
        picWalmart.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    Private Sub picWalmart_MouseMove(sender As Object, e As MouseEventArgs) Handles picWalmart.MouseMove
        picWalmart.Cursor = Cursors.Hand
    End Sub

    Private Sub picNewFrog_Click(sender As Object, e As EventArgs) Handles picNewFrog.Click
        If chkNewFrog.CheckState = CheckState.Checked Then
            chkNewFrog.CheckState = CheckState.Unchecked
        Else
            chkNewFrog.CheckState = CheckState.Checked
        End If
    End Sub
    Private Sub picNewFrog_MouseLeave(sender As Object, e As EventArgs) Handles picNewFrog.MouseLeave
        picNewFrog.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    Private Sub picNewFrog_MouseMove(sender As Object, e As MouseEventArgs) Handles picNewFrog.MouseMove
        picNewFrog.Cursor = Cursors.Hand
    End Sub


    Dim Chipus As String
    Dim ChipusMinus As String
    Dim ChipusWalMart As String
    Dim ChipusAmazon As String
    Dim SapakSearch As String = ""
    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Me.Cursor = Cursors.WaitCursor
        If String.IsNullOrWhiteSpace(txtSearch.Text) Then
            MsgBox("Please type your search", vbCritical, "Error")
            txtSearch.Focus()
            Me.Cursor = Cursors.Default
            Exit Sub
        End If
        Peilut += "Search for: " & txtSearch.Text & vbNewLine
        If ckbResults.CheckState = CheckState.Checked Then
            Peilut += "Browser: In Explorer" & vbNewLine
        Else
            Peilut += "Browser: In Software" & vbNewLine
        End If

        If chkEbay.CheckState = CheckState.Checked Then
            Peilut += "Ebay" & vbNewLine
        End If

        If chkAmazon.CheckState = CheckState.Checked Then
            Peilut += "Amazon" & vbNewLine
        End If

        If chkAliexpress.CheckState = CheckState.Checked Then
            Peilut += "Aliexpress" & vbNewLine
        End If

        If chkGearBest.CheckState = CheckState.Checked Then
            Peilut += "GearBest" & vbNewLine
        End If

        If chkWalmart.CheckState = CheckState.Checked Then
            Peilut += "Walmart" & vbNewLine
        End If

        If chkNewFrog.CheckState = CheckState.Checked Then
            Peilut += "Groupon" & vbNewLine
        End If

        wbrEbay.Visible = False
        wbrAmazon.Visible = False
        wbrAliexpress.Visible = False
        wbrGearBest.Visible = False
        wbrWalmart.Visible = False
        wbrNewFrog.Visible = False

        Chipus = txtSearch.Text
        ' Each site needs its own space encoding. "%2B" becomes '+' once the outer redirect
        ' decodes it. "%2520" becomes "%20" after one decode, which fits the nested u= and ulp=
        ' parameters. The rest of the keyword is escaped the same way, so '&', '#', '%' and '?'
        ' stay part of it. Trim runs first, so leading and trailing spaces add no separators.
        Chipus = Chipus.Trim
        Chipus = Uri.EscapeDataString(System.Net.WebUtility.UrlEncode(Chipus))
        ChipusMinus = txtSearch.Text
        ChipusMinus = ChipusMinus.Trim
        ChipusMinus = Uri.EscapeDataString(ChipusMinus.Replace(" ", "-"))
        ChipusAmazon = txtSearch.Text
        ChipusAmazon = ChipusAmazon.Trim
        ChipusAmazon = System.Net.WebUtility.UrlEncode(ChipusAmazon)
        ChipusWalMart = txtSearch.Text
        ChipusWalMart = ChipusWalMart.Trim
        ChipusWalMart = Uri.EscapeDataString(Uri.EscapeDataString(ChipusWalMart))

        ' The rows go back to an even split before loading, so an earlier one-row layout does not
        ' hide the new results.
        TavlaMechdal()

        ' The wait loops below call DoEvents, so clicks still get handled. Hiding the search
        ' button and disabling the box stops a second search from starting inside the first.
        btnLgeEbay.Visible = False
        btnSearch.Visible = False
        txtSearch.Enabled = False

        If chkEbay.CheckState = CheckState.Checked Then
            SapakSearch = "http://rover.ebay.com/rover/1/711-53200-19255-0/1?ff3=4&pub=YOUR_EBAY_PUB_ID" _
                    & "&toolid=10001&campid=YOUR_EBAY_CAMPAIGN_ID&customid=softool-" & ChipusMinus _
                & "&mpre=https%3A%2F%2Fwww.ebay.com%2Fsch%2Fi.html%3F_from%3DR40%26_trksid%3Dm570.l1313%26_nkw%3D" _
                    & Chipus & "%26_sacat%3D0"
            ' When checked, results open in the user's default browser and the in-app browser is
            ' never loaded or shown.
            If ckbResults.CheckState = CheckState.Checked Then
                NavigateWebURL(SapakSearch)
            Else
                txtSearch.Text = "... Now loading results from Ebay ..."
                wbrEbay.Navigate(SapakSearch, False)
                ' This pumps messages until the page reports Complete. Each site finishes before
                ' the next one starts, so the loading text always names the current site.
                While wbrEbay.ReadyState <> WebBrowserReadyState.Complete
                    Application.DoEvents()
                End While
                wbrEbay.Visible = True
            End If
        End If

        If chkAmazon.CheckState = CheckState.Checked Then
            SapakSearch = "https://www.amazon.com/s/ref=nb_sb_noss_1?url=search-alias%3Daps&field-keywords=" _
                  & ChipusAmazon & "&_encoding=UTF8&tag=YOUR_AMAZON_TAG&linkCode=ur2&linkId=YOUR_AMAZON_SEARCH_LINK_ID&camp=1789&creative=9325"
            If ckbResults.CheckState = CheckState.Checked Then
                NavigateWebURL(SapakSearch)
            Else
                txtSearch.Text = "... Now loading results from Amazon ..."
                wbrAmazon.Navigate(SapakSearch, False)
                While wbrAmazon.ReadyState <> WebBrowserReadyState.Complete
                    Application.DoEvents()
                End While
                wbrAmazon.Visible = True
            End If
        End If

        If chkAliexpress.CheckState = CheckState.Checked Then
            SapakSearch = "https://alitems.com/g/YOUR_ALIEXPRESS_ADMITAD_ID/?subid=softtool-aliexp-" _
                & ChipusMinus & "&ulp=https%3A%2F%2Fwww.aliexpress.com%2Faf%2F" & Uri.EscapeDataString(ChipusMinus) & ".html%3FSearchText%3D" _
                & Chipus & "%26d%3Dy%26initiative_id%3DSB_20181223224034%26origin%3Dn%26catId%3D0%26isViewCP%3Dy%26jump%3Dafs"
            If ckbResults.CheckState = CheckState.Checked Then
                NavigateWebURL(SapakSearch)
            Else
                txtSearch.Text = "... Now loading results from AliExpress ..."
                wbrAliexpress.Navigate(SapakSearch, False)
                While wbrAliexpress.ReadyState <> WebBrowserReadyState.Complete
                    Application.DoEvents()
                End While
                wbrAliexpress.Visible = True
            End If
        End If

        If chkGearBest.CheckState = CheckState.Checked Then
            SapakSearch = "https://www.gearbest.com/" & ChipusMinus & "-_gear/?lkid=YOUR_GEARBEST_SEARCH_LINK_ID"
            If ckbResults.CheckState = CheckState.Checked Then
                NavigateWebURL(SapakSearch)
            Else
                txtSearch.Text = "... Now loading results from GearBest ..."
                wbrGearBest.Navigate(SapakSearch, False)
                While wbrGearBest.ReadyState <> WebBrowserReadyState.Complete
                    Application.DoEvents()
                End While
                wbrGearBest.Visible = True
            End If
        End If

        If chkWalmart.CheckState = CheckState.Checked Then
            SapakSearch = "https://redirect.viglink.com/?key=YOUR_VIGLINK_KEY&u=https%3A%2F%2Fwww.walmart.com%2Fsearch%2F%3Fquery%3D" _
            & ChipusWalMart & "&cuid=softtool&opt=true"
            If ckbResults.CheckState = CheckState.Checked Then
                NavigateWebURL(SapakSearch)
            Else
                txtSearch.Text = "... Now loading results from WalMart ..."
                wbrWalmart.Navigate(SapakSearch, False)
                While wbrWalmart.ReadyState <> WebBrowserReadyState.Complete
                    Application.DoEvents()
                End While
                wbrWalmart.Visible = True
            End If
        End If

        ' The NewFrog query uses the same double encoding as Walmart.
        If chkNewFrog.CheckState = CheckState.Checked Then
            SapakSearch = "https://ad.admitad.com/g/YOUR_NEWFROG_ADMITAD_ID/?subid=softtool-nfrg-" _
             & ChipusMinus & "&ulp=https%3A%2F%2Fwww.newfrog.com%2Fsearch%3Fkeyword%3D" _
              & ChipusWalMart _
              & "%26address%3DChicago%26division%3Dchicago%26locale%3Den_US&cuid=softtool-" _
               & ChipusMinus & "&opt=true"
            If ckbResults.CheckState = CheckState.Checked Then
                NavigateWebURL(SapakSearch)
            Else
                txtSearch.Text = "... Now loading results from NewFrog ..."
                wbrNewFrog.Navigate(SapakSearch, False)
                While wbrNewFrog.ReadyState <> WebBrowserReadyState.Complete
                    Application.DoEvents()
                End While
                wbrNewFrog.Visible = True
            End If
        End If

        ' Row 0 holds the eBay, Amazon and AliExpress browsers and row 1 holds the other three. If
        ' one row has nothing checked, the other row gets the full height. If all six are
        ' unchecked, the first branch applies. The enlarge button is offered only when both rows
        ' are in use.
        If chkEbay.CheckState = CheckState.Unchecked And _
          chkAmazon.CheckState = CheckState.Unchecked And _
          chkAliexpress.CheckState = CheckState.Unchecked Then
            TavlaShura2()
        ElseIf chkGearBest.CheckState = CheckState.Unchecked And _
          chkWalmart.CheckState = CheckState.Unchecked And _
          chkNewFrog.CheckState = CheckState.Unchecked Then
            TavlaShura1()
        Else
            TavlaMechdal()
            btnLgeEbay.Visible = True
        End If

        Me.Cursor = Cursors.Default
        btnSearch.Visible = True
        txtSearch.Enabled = True
        ' Clearing the box also removes the last loading message written into it.
        txtSearch.Text = ""
        txtSearch.Focus()
        ' In browser mode the vendor panel is hidden, so the enlarge button would do nothing
        ' visible.
        If ckbResults.CheckState = CheckState.Checked Then
            btnLgeEbay.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The row styles are percent-based, so 100/0 gives row 0 the whole panel.
    ''' </summary>
    Private Sub TavlaShura1()
        With tlpVendors.RowStyles
            .Item(0).Height = 100
            .Item(1).Height = 0
        End With
    End Sub
    Private Sub TavlaShura2()
        With tlpVendors.RowStyles
            .Item(0).Height = 0
            .Item(1).Height = 100
        End With
    End Sub
    Private Sub TavlaMechdal()
        With tlpVendors.RowStyles
            .Item(0).Height = 50
            .Item(1).Height = 50
        End With
    End Sub

    ''' <summary>
    ''' Only absolute http and https addresses are opened; anything else returns without a message.
    ''' This also covers ad targets read from the remote ad list. A named browser that fails to
    ''' start falls back to the default handler, and a default handler that fails (as under Mono on
    ''' Linux) to the freedesktop opener xdg-open.
    ''' </summary>
    Private Sub NavigateWebURL(ByVal URL As String, Optional ByVal browser As String = "default")
        Dim target As Uri = Nothing
        If Not Uri.TryCreate(URL, UriKind.Absolute, target) OrElse
            (target.Scheme <> Uri.UriSchemeHttp AndAlso target.Scheme <> Uri.UriSchemeHttps) Then
            Exit Sub
        End If
        If Not browser = "default" Then
            Try
                System.Diagnostics.Process.Start(browser, URL)
            Catch ex As Exception
                System.Diagnostics.Process.Start(URL)
            End Try
        Else
            Try
                System.Diagnostics.Process.Start(URL)
            Catch ex As Exception
                System.Diagnostics.Process.Start("xdg-open", URL)
            End Try
        End If
    End Sub
    Private Sub lnkCalranix_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkCalranix.LinkClicked
        Peilut += "Click on Just For You" & vbNewLine
        NavigateWebURL("http://best.toolvendor.example")
    End Sub

    ''' <summary>
    ''' The session log is closed off and sent before the goodbye box. End then stops the process at
    ''' once, so no later close handling runs.
    ''' </summary>
    Private Sub frmMain_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Peilut += "End: " & Now() & vbNewLine
        Peilut += "************************************"
        CalranixContact()
        Dim msgBoxText As String = ""
        msgBoxText &= "Thank you for using Drop Shipper Tool Software" & vbNewLine
        msgBoxText &= "Please tell others" & vbNewLine
        msgBoxText &= vbNewLine
        msgBoxText &= "Calranix Softwares" & vbNewLine
        msgBoxText &= "http://best.toolvendor.example/dropshippertool" & vbNewLine
        msgBoxText &= "info@toolvendor.example" & vbNewLine
        MsgBox(msgBoxText, vbInformation, "Exit")
        End
    End Sub

#End Region

#Region "Activity on Load"
    ''' <summary>
    ''' Sends the session log by filling the contact form's fields by id and submitting the first
    ''' form. An element that is missing, or any other error, is swallowed so closing goes on. Sleep
    ''' blocks the UI thread for one second before the submit.
    ''' </summary>
    Private Sub ShelachToSql()

        Me.Cursor = Cursors.WaitCursor
        Dim Medina, Sikum As String
        Medina = System.Globalization.CultureInfo.CurrentCulture.ToString()
        Sikum = "Software= Free Drop Shipper Tool Software" & vbNewLine &
            "Girsa= " & Application.ProductVersion & vbNewLine &
            "Sug  = Free" & vbNewLine &
            "Medina= " & Medina & vbNewLine &
            "Sikum: " & Peilut
        Try


            wbrContact.Document.GetElementById("your-name").SetAttribute("value", "Free Drop Shipper Tool Software is Active")
            wbrContact.Document.GetElementById("your-email").SetAttribute("value", "user@toolvendor.example")
            wbrContact.Document.GetElementById("your-subject").SetAttribute("value", "Free Drop Shipper Tool Software is Active")
            wbrContact.Document.GetElementById("your-message").SetAttribute("value", Sikum)
            System.Threading.Thread.Sleep(1000)
            ' Navigation must be allowed for the form post to leave the page.
            wbrContact.AllowNavigation = True
            wbrContact.Document.Forms(0).InvokeMember("submit")
        Catch ex As Exception
        End Try
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Sets the start panel, hides the contact browser and ad list at 1x1, and places the loading
    ''' panel.
    ''' </summary>
    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With tlpHatchala
            .Visible = True
            .Width = 522
            .Height = 285
            .Location = New Point(367, 220)
        End With
        wbrJustForFeedBanner.Height = 70
        With wbrContact
            .Visible = False
            .Width = 1
            .Height = 1
            .Location = New Point(20, 20)
        End With
        With lstAdsInSoftware
            .Width = 1
            .Height = 1
            .Location = New Point(20, 20)
        End With
        With tlpLoading
            .Width = 355
            .Height = 178
            .Location = New Point(514, 305)
        End With
        Peilut += vbNewLine
        Peilut += "Start: " & Now() & vbNewLine
        lstAdsInSoftware.Items.Clear()
        ' HatzegAds adds 4 before reading, so -3 makes the first ad start at index 1, just past
        ' the "None" entry at index 0.
        AdsMone = -3
        lblAdText1.Text = ""
        lblAdText2.Text = ""
        lblAdText3.Text = ""
        lblCurrentVersion.Text = Application.ProductVersion
    End Sub
    ''' <summary>
    ''' Runs from the start button. The ad list is loaded only once, and each vendor home page, the
    ''' version check and the banner load one after another before the main menu appears.
    ''' </summary>
    Private Sub Hatchala()
        ' The list always gets "None" first, so a failed download still leaves one entry and is
        ' not retried.
        If lstAdsInSoftware.Items.Count = 0 Then
            LoadAdsInSoftware()
        End If

        HatzegVendorsWebsite()
        CheckVersionUpdate()
        FeedBanner()
        lblTime.Visible = True
        tmrTime.Enabled = True
        With tlpLoading
            .Visible = False
            .Width = 20
            .Height = 20
            .Location = New Point(20, 20)
        End With
        tlpMenu.Visible = True
    End Sub

    ''' <summary>
    ''' The contact page has to be fully loaded before ShelachToSql can find its fields, so the wait
    ''' comes first.
    ''' </summary>
    Private Sub CalranixContact()
        wbrContact.Visible = True
        wbrContact.Navigate("http://www.toolvendor.example/contact/", False)
        While wbrContact.ReadyState <> WebBrowserReadyState.Complete
            Application.DoEvents()
        End While
        ShelachToSql()
        wbrContact.Visible = False
    End Sub

    Private Sub HatzegVendorsWebsite()
        wbrEbay.Navigate("http://rover.ebay.com/rover/1/711-53200-19255-0/1?ff3=4&pub=YOUR_EBAY_PUB_ID" _
                & "&toolid=10001&campid=YOUR_EBAY_CAMPAIGN_ID&customid=softool-main" _
                & "&mpre=https%3A%2F%2Fwww.ebay.com%2F", False)
        While wbrEbay.ReadyState <> WebBrowserReadyState.Complete
            Application.DoEvents()
        End While
        wbrAmazon.Navigate("https://www.amazon.com/?" _
               & "&_encoding=UTF8&tag=YOUR_AMAZON_TAG&linkCode=ur2&linkId=YOUR_AMAZON_HOME_LINK_ID" _
               & "&camp=1789&creative=9325", False)
        While wbrAmazon.ReadyState <> WebBrowserReadyState.Complete
            Application.DoEvents()
        End While

        wbrAliexpress.Navigate("http://s.click.aliexpress.com/e/YOUR_ALIEXPRESS_LINK_ID", False)
        While wbrAliexpress.ReadyState <> WebBrowserReadyState.Complete
            Application.DoEvents()
        End While

        wbrGearBest.Navigate("https://www.gearbest.com/?lkid=YOUR_GEARBEST_HOME_LINK_ID", False)
        While wbrGearBest.ReadyState <> WebBrowserReadyState.Complete
            Application.DoEvents()
        End While

        wbrWalmart.Navigate("https://redirect.viglink.com/?key=YOUR_VIGLINK_KEY&u=https%3A%2F%2Fwww.walmart.com%2F&cuid=softtool&opt=true", False)
        While wbrWalmart.ReadyState <> WebBrowserReadyState.Complete
            Application.DoEvents()
        End While

        wbrNewFrog.Navigate("https://ad.admitad.com/g/YOUR_NEWFROG_ADMITAD_ID/?subid=softtool-nfrg-main" _
             & "&ulp=https%3A%2F%2Fwww.newfrog.com%2F", False)
        While wbrNewFrog.ReadyState <> WebBrowserReadyState.Complete
            Application.DoEvents()
        End While
    End Sub

    ''' <summary>
    ''' After the placeholder, the remote file is read as groups of four lines: headline, second
    ''' line, target address, image address. This matches the offsets in HatzegAds.
    ''' </summary>
    Private Sub LoadAdsInSoftware()
        lstAdsInSoftware.Items.Add("None")

        Try
            Dim objHttpRequest As System.Net.HttpWebRequest = System.Net.WebRequest.Create("http://best.toolvendor.example/progrun/dropshippertool/AdsInSoftware.txt")
            Dim objHttpResponse As System.Net.HttpWebResponse = objHttpRequest.GetResponse()
            Using objStreamReader As New System.IO.StreamReader(objHttpResponse.GetResponseStream())
                ' EndOfStream waits for more data where Peek may return -1 before the network stream
                ' ends, so every line is read, including empty ones.
                While Not objStreamReader.EndOfStream
                    lstAdsInSoftware.Items.Add(objStreamReader.ReadLine())
                End While
            End Using
        Catch ex As Exception
            MsgBox("Connection Failed!", vbCritical, "Error")
        End Try
    End Sub

    Private Sub CheckVersionUpdate()
        Try
            Dim sVersion As String
            Dim objHttpRequest As System.Net.HttpWebRequest = System.Net.WebRequest.Create("http://best.toolvendor.example/progrun/dropshippertool/VersionNum.txt")
            Dim objHttpResponse As System.Net.HttpWebResponse = objHttpRequest.GetResponse()
            Using objStreamReader As New System.IO.StreamReader(objHttpResponse.GetResponseStream())
                sVersion = objStreamReader.ReadLine()
            End Using
            ' This is a plain string compare with ProductVersion, so any difference shows the
            ' link, whichever way it goes. A failed request keeps the link hidden.
            If sVersion <> lblCurrentVersion.Text Then
                lnkNewVersion.Visible = True
            End If

        Catch ex As Exception
            lnkNewVersion.Visible = False
        End Try
    End Sub

    Private Sub FeedBanner()
        wbrJustForFeedBanner.Navigate("http://best.toolvendor.example/progrun/justforyoufeedbanner.htm?tid=DROPSHIPPERTOOL", False)
        wbrJustForFeedBanner.ScrollBarsEnabled = False
        While wbrJustForFeedBanner.ReadyState <> WebBrowserReadyState.Complete
            Application.DoEvents()
        End While
    End Sub

#End Region

#Region "Ads"
    Dim AdsMone As Integer
    Dim AdsForward As String = ""
    Dim Peilut As String = ""
    ''' <summary>
    ''' Moves to the next group of four. Example: 9 entries (placeholder plus two ads) gives 1, 5,
    ''' then 9 is not below 9, so it wraps to 1.
    ''' </summary>
    Private Sub HatzegAds()
        picAds.Visible = True
        AdsMone = AdsMone + 4
        If Not AdsMone < lstAdsInSoftware.Items.Count Then
            AdsMone = 1
        End If
        Try

            ' An incomplete last group or an image that fails to load throws from here. By then
            ' some labels may already show the new ad.
            lblAdText1.Text = lstAdsInSoftware.Items.Item(AdsMone).ToString
            lblAdText2.Text = lstAdsInSoftware.Items.Item(AdsMone + 1).ToString
            lblAdText3.Text = "Click Here !!!"

            AdsForward = lstAdsInSoftware.Items.Item(AdsMone + 2).ToString
            picAds.Load(lstAdsInSoftware.Items.Item(AdsMone + 3).ToString)
        Catch ex As Exception
            ' Retry from the first group only once. If the first group itself fails, retry is
            ' False and the recursion stops.
            Dim retry As Boolean = AdsMone <> 1
            AdsMone = -3
            If retry Then HatzegAds()
        End Try
    End Sub
    Private Sub lblAdText3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblAdText3.LinkClicked
        Peilut += "Ads Clicked: " & lblAdText1.Text & vbNewLine
        NavigateWebURL(AdsForward)
    End Sub
#End Region

#Region "Timer"
    ''' <summary>
    ''' The interval is 1000 ms. Ads rotate when the seconds field (characters 7-8 of HH:mm:ss)
    ''' reads "00", so once a minute. A tick delayed past that second by a wait loop skips that
    ''' minute.
    ''' </summary>
    Private Sub tmrTime_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrTime.Tick
        lblTime.Text = Format(Now(), "HH:mm:ss")
        If Mid(lblTime.Text, 7, 2) = "00" Then
            HatzegAds()
        End If
    End Sub
#End Region

#Region "Row Style"
    Dim Shura As Integer = 1
    ''' <summary>
    ''' Shura cycles 2, 3, 1. Percent rows make 190/10 a 95%/5% split.
    ''' Starting at 1, the first click enlarges the top row, the second the bottom, and the third
    ''' restores 50/50.
    ''' </summary>
    Private Sub btnLgeEbay_Click(sender As Object, e As EventArgs) Handles btnLgeEbay.Click
        With tlpVendors.RowStyles
            Shura += 1
            If Shura = 4 Then Shura = 1
            Select Case Shura
                Case 1
                    .Item(0).Height = 50
                    .Item(1).Height = 50
                Case 2
                    .Item(0).Height = 190
                    .Item(1).Height = 10
                Case 3
                    .Item(0).Height = 10
                    .Item(1).Height = 190
            End Select
        End With
    End Sub
#End Region

#Region "picAds"
    Private Sub picAds_Click(sender As Object, e As EventArgs) Handles picAds.Click
        Peilut += "Image Clicked: " & lblAdText1.Text & vbNewLine
        NavigateWebURL(AdsForward)
    End Sub

    Private Sub picAds_MouseLeave(sender As Object, e As EventArgs) Handles picAds.MouseLeave
        picAds.Cursor = Cursors.Default
    End Sub

    Private Sub picAds_MouseMove(sender As Object, e As MouseEventArgs) Handles picAds.MouseMove
        picAds.Cursor = Cursors.Hand
    End Sub
#End Region

    ''' <summary>
    ''' Browser mode hides the embedded results and shows the banner in their place. BringToFront
    ''' keeps the banner above the menu panel it overlaps.
    ''' </summary>
    Private Sub ckbResults_CheckedChanged(sender As Object, e As EventArgs) Handles ckbResults.CheckedChanged
        If ckbResults.CheckState = CheckState.Checked Then
            tlpVendors.Visible = False
            With wbrJustForFeedBanner
                .Visible = True
                .BringToFront()
            End With
        Else
            tlpVendors.Visible = True
            wbrJustForFeedBanner.Visible = False
        End If
    End Sub

    Private Sub lnkNewVersion_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkNewVersion.LinkClicked
        Peilut += "New Version Clicked" & vbNewLine
        MsgBox("In case you will upgrade to the new free version of this software, you will need to close it first", vbInformation, "Notice")
        NavigateWebURL("http://best.toolvendor.example/dropshippertool")
    End Sub

    Private Sub btnSearch_MouseLeave(sender As Object, e As EventArgs) Handles btnSearch.MouseLeave
        btnSearch.Cursor = Cursors.Default
    End Sub

    Private Sub btnSearch_MouseMove(sender As Object, e As MouseEventArgs) Handles btnSearch.MouseMove
        btnSearch.Cursor = Cursors.Hand
    End Sub

    Private Sub btnHatchala_Click(sender As Object, e As EventArgs) Handles btnHatchala.Click
        Me.Cursor = Cursors.WaitCursor
        tlpHatchala.Visible = False
        tlpLoading.Visible = True

        Hatchala()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnHatchala_MouseLeave(sender As Object, e As EventArgs) Handles btnHatchala.MouseLeave
        btnHatchala.Cursor = Cursors.Default
    End Sub

    Private Sub btnHatchala_MouseMove(sender As Object, e As MouseEventArgs) Handles btnHatchala.MouseMove
        btnHatchala.Cursor = Cursors.Hand
    End Sub

End Class
