<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.tlpDropShipper = New System.Windows.Forms.TableLayoutPanel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtVendor = New System.Windows.Forms.TextBox()
        Me.txtDropshipper = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtFees = New System.Windows.Forms.TextBox()
        Me.btnCalculate = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblProfit = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtSearch = New System.Windows.Forms.TextBox()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.picEbay = New System.Windows.Forms.PictureBox()
        Me.chkEbay = New System.Windows.Forms.CheckBox()
        Me.chkAmazon = New System.Windows.Forms.CheckBox()
        Me.picAmazon = New System.Windows.Forms.PictureBox()
        Me.chkAliexpress = New System.Windows.Forms.CheckBox()
        Me.picAliExpress = New System.Windows.Forms.PictureBox()
        Me.chkGearBest = New System.Windows.Forms.CheckBox()
        Me.picGearBest = New System.Windows.Forms.PictureBox()
        Me.chkNewFrog = New System.Windows.Forms.CheckBox()
        Me.picNewFrog = New System.Windows.Forms.PictureBox()
        Me.chkWalmart = New System.Windows.Forms.CheckBox()
        Me.picWalmart = New System.Windows.Forms.PictureBox()
        Me.lnkCalranix = New System.Windows.Forms.LinkLabel()
        Me.wbrContact = New System.Windows.Forms.WebBrowser()
        Me.lblAdText2 = New System.Windows.Forms.Label()
        Me.lblAdText1 = New System.Windows.Forms.Label()
        Me.lblAdText3 = New System.Windows.Forms.LinkLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblCurrentVersion = New System.Windows.Forms.Label()
        Me.lstAdsInSoftware = New System.Windows.Forms.ListBox()
        Me.lblTime = New System.Windows.Forms.Label()
        Me.tmrTime = New System.Windows.Forms.Timer(Me.components)
        Me.wbrAmazon = New System.Windows.Forms.WebBrowser()
        Me.ckbResults = New System.Windows.Forms.CheckBox()
        Me.tlpVendors = New System.Windows.Forms.TableLayoutPanel()
        Me.wbrNewFrog = New System.Windows.Forms.WebBrowser()
        Me.wbrWalmart = New System.Windows.Forms.WebBrowser()
        Me.wbrGearBest = New System.Windows.Forms.WebBrowser()
        Me.wbrAliexpress = New System.Windows.Forms.WebBrowser()
        Me.wbrEbay = New System.Windows.Forms.WebBrowser()
        Me.btnLgeEbay = New System.Windows.Forms.Button()
        Me.picAds = New System.Windows.Forms.PictureBox()
        Me.wbrJustForFeedBanner = New System.Windows.Forms.WebBrowser()
        Me.lnkNewVersion = New System.Windows.Forms.LinkLabel()
        Me.btnHatchala = New System.Windows.Forms.Button()
        Me.picExciting = New System.Windows.Forms.PictureBox()
        Me.tlpHatchala = New System.Windows.Forms.TableLayoutPanel()
        Me.picSoftTitle = New System.Windows.Forms.PictureBox()
        Me.tlpTitle = New System.Windows.Forms.TableLayoutPanel()
        Me.tlpAd = New System.Windows.Forms.TableLayoutPanel()
        Me.picLoading = New System.Windows.Forms.PictureBox()
        Me.tlpLoading = New System.Windows.Forms.TableLayoutPanel()
        Me.picSmilly = New System.Windows.Forms.PictureBox()
        Me.tlpShoppers = New System.Windows.Forms.TableLayoutPanel()
        Me.tlpSearch = New System.Windows.Forms.TableLayoutPanel()
        Me.tlpMenu = New System.Windows.Forms.TableLayoutPanel()
        Me.tlpDropShipper.SuspendLayout()
        CType(Me.picEbay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAmazon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAliExpress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picGearBest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNewFrog, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picWalmart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tlpVendors.SuspendLayout()
        CType(Me.picAds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picExciting, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tlpHatchala.SuspendLayout()
        CType(Me.picSoftTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tlpTitle.SuspendLayout()
        Me.tlpAd.SuspendLayout()
        CType(Me.picLoading, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tlpLoading.SuspendLayout()
        CType(Me.picSmilly, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tlpShoppers.SuspendLayout()
        Me.tlpSearch.SuspendLayout()
        Me.tlpMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlpDropShipper
        '
        Me.tlpDropShipper.BackColor = System.Drawing.Color.SteelBlue
        Me.tlpDropShipper.ColumnCount = 2
        Me.tlpDropShipper.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.tlpDropShipper.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.tlpDropShipper.Controls.Add(Me.Label10, 0, 0)
        Me.tlpDropShipper.Controls.Add(Me.Label3, 0, 1)
        Me.tlpDropShipper.Controls.Add(Me.Label4, 0, 2)
        Me.tlpDropShipper.Controls.Add(Me.txtVendor, 1, 1)
        Me.tlpDropShipper.Controls.Add(Me.txtDropshipper, 1, 2)
        Me.tlpDropShipper.Controls.Add(Me.Label8, 0, 3)
        Me.tlpDropShipper.Controls.Add(Me.txtFees, 1, 3)
        Me.tlpDropShipper.Controls.Add(Me.btnCalculate, 0, 4)
        Me.tlpDropShipper.Controls.Add(Me.Label12, 0, 5)
        Me.tlpDropShipper.Controls.Add(Me.lblProfit, 1, 5)
        Me.tlpDropShipper.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpDropShipper.Location = New System.Drawing.Point(478, 83)
        Me.tlpDropShipper.Name = "tlpDropShipper"
        Me.tlpDropShipper.RowCount = 6
        Me.tlpMenu.SetRowSpan(Me.tlpDropShipper, 2)
        Me.tlpDropShipper.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tlpDropShipper.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tlpDropShipper.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tlpDropShipper.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tlpDropShipper.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tlpDropShipper.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tlpDropShipper.Size = New System.Drawing.Size(197, 210)
        Me.tlpDropShipper.TabIndex = 313
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.tlpDropShipper.SetColumnSpan(Me.Label10, 2)
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(3, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(191, 30)
        Me.Label10.TabIndex = 325
        Me.Label10.Text = "DropShipper Calculator"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(3, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 30)
        Me.Label3.TabIndex = 322
        Me.Label3.Text = "Vendor Price:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(3, 60)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 30)
        Me.Label4.TabIndex = 323
        Me.Label4.Text = "DropShipper Price:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtVendor
        '
        Me.txtVendor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtVendor.Location = New System.Drawing.Point(121, 33)
        Me.txtVendor.Name = "txtVendor"
        Me.txtVendor.Size = New System.Drawing.Size(73, 20)
        Me.txtVendor.TabIndex = 326
        '
        'txtDropshipper
        '
        Me.txtDropshipper.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDropshipper.Location = New System.Drawing.Point(121, 63)
        Me.txtDropshipper.Name = "txtDropshipper"
        Me.txtDropshipper.Size = New System.Drawing.Size(73, 20)
        Me.txtDropshipper.TabIndex = 327
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(3, 90)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(112, 30)
        Me.Label8.TabIndex = 324
        Me.Label8.Text = "Fees Cost %:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtFees
        '
        Me.txtFees.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFees.Location = New System.Drawing.Point(121, 93)
        Me.txtFees.Name = "txtFees"
        Me.txtFees.Size = New System.Drawing.Size(73, 20)
        Me.txtFees.TabIndex = 328
        Me.txtFees.Text = "0.17"
        '
        'btnCalculate
        '
        Me.btnCalculate.BackColor = System.Drawing.Color.RoyalBlue
        Me.tlpDropShipper.SetColumnSpan(Me.btnCalculate, 2)
        Me.btnCalculate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCalculate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnCalculate.ForeColor = System.Drawing.Color.PapayaWhip
        Me.btnCalculate.Location = New System.Drawing.Point(3, 123)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(191, 34)
        Me.btnCalculate.TabIndex = 323
        Me.btnCalculate.Text = "Calculate"
        Me.btnCalculate.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(3, 160)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(112, 50)
        Me.Label12.TabIndex = 329
        Me.Label12.Text = "Profit:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProfit
        '
        Me.lblProfit.AutoSize = True
        Me.lblProfit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProfit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblProfit.ForeColor = System.Drawing.Color.White
        Me.lblProfit.Location = New System.Drawing.Point(121, 160)
        Me.lblProfit.Name = "lblProfit"
        Me.lblProfit.Size = New System.Drawing.Size(73, 50)
        Me.lblProfit.TabIndex = 330
        Me.lblProfit.Text = "0.00"
        Me.lblProfit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(3, 33)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(188, 33)
        Me.Label2.TabIndex = 315
        Me.Label2.Text = "Keyword(s):"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtSearch
        '
        Me.txtSearch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.txtSearch.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txtSearch.Location = New System.Drawing.Point(197, 36)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(330, 23)
        Me.txtSearch.TabIndex = 316
        '
        'btnSearch
        '
        Me.btnSearch.BackColor = System.Drawing.Color.Transparent
        Me.btnSearch.BackgroundImage = My.Resources.Resources.Ball_search
        Me.btnSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnSearch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnSearch.ForeColor = System.Drawing.Color.Red
        Me.btnSearch.Location = New System.Drawing.Point(533, 36)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(138, 27)
        Me.btnSearch.TabIndex = 317
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'picEbay
        '
        Me.picEbay.BackColor = System.Drawing.Color.Transparent
        Me.picEbay.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picEbay.Image = My.Resources.Resources.ebay
        Me.picEbay.Location = New System.Drawing.Point(3, 3)
        Me.picEbay.Name = "picEbay"
        Me.picEbay.Size = New System.Drawing.Size(150, 74)
        Me.picEbay.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picEbay.TabIndex = 319
        Me.picEbay.TabStop = False
        '
        'chkEbay
        '
        Me.chkEbay.AutoSize = True
        Me.chkEbay.BackColor = System.Drawing.Color.Transparent
        Me.chkEbay.Checked = True
        Me.chkEbay.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkEbay.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkEbay.ForeColor = System.Drawing.Color.White
        Me.chkEbay.Location = New System.Drawing.Point(3, 83)
        Me.chkEbay.Name = "chkEbay"
        Me.chkEbay.Size = New System.Drawing.Size(150, 19)
        Me.chkEbay.TabIndex = 320
        Me.chkEbay.Text = "Ebay"
        Me.chkEbay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkEbay.UseVisualStyleBackColor = False
        '
        'chkAmazon
        '
        Me.chkAmazon.AutoSize = True
        Me.chkAmazon.BackColor = System.Drawing.Color.Transparent
        Me.chkAmazon.Checked = True
        Me.chkAmazon.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAmazon.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAmazon.ForeColor = System.Drawing.Color.White
        Me.chkAmazon.Location = New System.Drawing.Point(159, 83)
        Me.chkAmazon.Name = "chkAmazon"
        Me.chkAmazon.Size = New System.Drawing.Size(150, 19)
        Me.chkAmazon.TabIndex = 322
        Me.chkAmazon.Text = "Amazon"
        Me.chkAmazon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAmazon.UseVisualStyleBackColor = False
        '
        'picAmazon
        '
        Me.picAmazon.BackColor = System.Drawing.Color.Transparent
        Me.picAmazon.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picAmazon.Image = My.Resources.Resources.amazon
        Me.picAmazon.Location = New System.Drawing.Point(159, 3)
        Me.picAmazon.Name = "picAmazon"
        Me.picAmazon.Size = New System.Drawing.Size(150, 74)
        Me.picAmazon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picAmazon.TabIndex = 321
        Me.picAmazon.TabStop = False
        '
        'chkAliexpress
        '
        Me.chkAliexpress.AutoSize = True
        Me.chkAliexpress.BackColor = System.Drawing.Color.Transparent
        Me.chkAliexpress.Checked = True
        Me.chkAliexpress.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAliexpress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAliexpress.ForeColor = System.Drawing.Color.White
        Me.chkAliexpress.Location = New System.Drawing.Point(315, 83)
        Me.chkAliexpress.Name = "chkAliexpress"
        Me.chkAliexpress.Size = New System.Drawing.Size(151, 19)
        Me.chkAliexpress.TabIndex = 324
        Me.chkAliexpress.Text = "AliExpress"
        Me.chkAliexpress.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAliexpress.UseVisualStyleBackColor = False
        '
        'picAliExpress
        '
        Me.picAliExpress.BackColor = System.Drawing.Color.Transparent
        Me.picAliExpress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picAliExpress.Image = My.Resources.Resources.aliexpress
        Me.picAliExpress.Location = New System.Drawing.Point(315, 3)
        Me.picAliExpress.Name = "picAliExpress"
        Me.picAliExpress.Size = New System.Drawing.Size(151, 74)
        Me.picAliExpress.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picAliExpress.TabIndex = 323
        Me.picAliExpress.TabStop = False
        '
        'chkGearBest
        '
        Me.chkGearBest.AutoSize = True
        Me.chkGearBest.BackColor = System.Drawing.Color.Transparent
        Me.chkGearBest.Checked = True
        Me.chkGearBest.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkGearBest.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkGearBest.ForeColor = System.Drawing.Color.White
        Me.chkGearBest.Location = New System.Drawing.Point(3, 188)
        Me.chkGearBest.Name = "chkGearBest"
        Me.chkGearBest.Size = New System.Drawing.Size(150, 19)
        Me.chkGearBest.TabIndex = 326
        Me.chkGearBest.Text = "GearBest"
        Me.chkGearBest.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkGearBest.UseVisualStyleBackColor = False
        '
        'picGearBest
        '
        Me.picGearBest.BackColor = System.Drawing.Color.Transparent
        Me.picGearBest.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picGearBest.Image = My.Resources.Resources.Gearbest
        Me.picGearBest.Location = New System.Drawing.Point(3, 108)
        Me.picGearBest.Name = "picGearBest"
        Me.picGearBest.Size = New System.Drawing.Size(150, 74)
        Me.picGearBest.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picGearBest.TabIndex = 325
        Me.picGearBest.TabStop = False
        '
        'chkNewFrog
        '
        Me.chkNewFrog.AutoSize = True
        Me.chkNewFrog.BackColor = System.Drawing.Color.Transparent
        Me.chkNewFrog.Checked = True
        Me.chkNewFrog.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkNewFrog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkNewFrog.ForeColor = System.Drawing.Color.White
        Me.chkNewFrog.Location = New System.Drawing.Point(315, 188)
        Me.chkNewFrog.Name = "chkNewFrog"
        Me.chkNewFrog.Size = New System.Drawing.Size(151, 19)
        Me.chkNewFrog.TabIndex = 332
        Me.chkNewFrog.Text = "NewFrog"
        Me.chkNewFrog.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkNewFrog.UseVisualStyleBackColor = False
        '
        'picNewFrog
        '
        Me.picNewFrog.BackColor = System.Drawing.Color.Transparent
        Me.picNewFrog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picNewFrog.Image = My.Resources.Resources.Frog
        Me.picNewFrog.Location = New System.Drawing.Point(315, 108)
        Me.picNewFrog.Name = "picNewFrog"
        Me.picNewFrog.Size = New System.Drawing.Size(151, 74)
        Me.picNewFrog.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picNewFrog.TabIndex = 331
        Me.picNewFrog.TabStop = False
        '
        'chkWalmart
        '
        Me.chkWalmart.AutoSize = True
        Me.chkWalmart.BackColor = System.Drawing.Color.Transparent
        Me.chkWalmart.Checked = True
        Me.chkWalmart.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkWalmart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkWalmart.ForeColor = System.Drawing.Color.White
        Me.chkWalmart.Location = New System.Drawing.Point(159, 188)
        Me.chkWalmart.Name = "chkWalmart"
        Me.chkWalmart.Size = New System.Drawing.Size(150, 19)
        Me.chkWalmart.TabIndex = 328
        Me.chkWalmart.Text = "Walmart"
        Me.chkWalmart.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkWalmart.UseVisualStyleBackColor = False
        '
        'picWalmart
        '
        Me.picWalmart.BackColor = System.Drawing.Color.Transparent
        Me.picWalmart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picWalmart.Image = My.Resources.Resources.walmart
        Me.picWalmart.Location = New System.Drawing.Point(159, 108)
        Me.picWalmart.Name = "picWalmart"
        Me.picWalmart.Size = New System.Drawing.Size(150, 74)
        Me.picWalmart.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picWalmart.TabIndex = 327
        Me.picWalmart.TabStop = False
        '
        'lnkCalranix
        '
        Me.lnkCalranix.AutoSize = True
        Me.lnkCalranix.BackColor = System.Drawing.Color.Transparent
        Me.lnkCalranix.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lnkCalranix.LinkColor = System.Drawing.Color.MintCream
        Me.lnkCalranix.Location = New System.Drawing.Point(1205, 0)
        Me.lnkCalranix.Name = "lnkCalranix"
        Me.lnkCalranix.Size = New System.Drawing.Size(144, 44)
        Me.lnkCalranix.TabIndex = 333
        Me.lnkCalranix.TabStop = True
        Me.lnkCalranix.Text = "Powerd by: Calranix Softwares"
        Me.lnkCalranix.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'wbrContact
        '
        Me.wbrContact.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.wbrContact.Location = New System.Drawing.Point(608, 21)
        Me.wbrContact.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbrContact.Name = "wbrContact"
        Me.wbrContact.ScriptErrorsSuppressed = True
        Me.wbrContact.Size = New System.Drawing.Size(45, 20)
        Me.wbrContact.TabIndex = 334
        '
        'lblAdText2
        '
        Me.lblAdText2.BackColor = System.Drawing.Color.Transparent
        Me.lblAdText2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAdText2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblAdText2.ForeColor = System.Drawing.Color.Black
        Me.lblAdText2.Location = New System.Drawing.Point(3, 59)
        Me.lblAdText2.Name = "lblAdText2"
        Me.lblAdText2.Size = New System.Drawing.Size(432, 59)
        Me.lblAdText2.TabIndex = 353
        Me.lblAdText2.Text = "Ad Text Line 2 ............................................."
        Me.lblAdText2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAdText1
        '
        Me.lblAdText1.BackColor = System.Drawing.Color.Transparent
        Me.lblAdText1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAdText1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblAdText1.ForeColor = System.Drawing.Color.PowderBlue
        Me.lblAdText1.Location = New System.Drawing.Point(3, 0)
        Me.lblAdText1.Name = "lblAdText1"
        Me.lblAdText1.Size = New System.Drawing.Size(432, 59)
        Me.lblAdText1.TabIndex = 352
        Me.lblAdText1.Text = "Ad Text Line 1"
        Me.lblAdText1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblAdText3
        '
        Me.lblAdText3.AutoSize = True
        Me.lblAdText3.BackColor = System.Drawing.Color.Transparent
        Me.lblAdText3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAdText3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblAdText3.Location = New System.Drawing.Point(3, 118)
        Me.lblAdText3.Name = "lblAdText3"
        Me.lblAdText3.Size = New System.Drawing.Size(432, 20)
        Me.lblAdText3.TabIndex = 351
        Me.lblAdText3.TabStop = True
        Me.lblAdText3.Text = "CLICK HERE!"
        Me.lblAdText3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Azure
        Me.Label1.Location = New System.Drawing.Point(3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 44)
        Me.Label1.TabIndex = 355
        Me.Label1.Text = "Version:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCurrentVersion
        '
        Me.lblCurrentVersion.AutoSize = True
        Me.lblCurrentVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblCurrentVersion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCurrentVersion.ForeColor = System.Drawing.Color.Azure
        Me.lblCurrentVersion.Location = New System.Drawing.Point(83, 0)
        Me.lblCurrentVersion.Name = "lblCurrentVersion"
        Me.lblCurrentVersion.Size = New System.Drawing.Size(74, 44)
        Me.lblCurrentVersion.TabIndex = 354
        Me.lblCurrentVersion.Text = "0.0.0.0"
        Me.lblCurrentVersion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lstAdsInSoftware
        '
        Me.lstAdsInSoftware.FormattingEnabled = True
        Me.lstAdsInSoftware.Location = New System.Drawing.Point(738, 24)
        Me.lstAdsInSoftware.Name = "lstAdsInSoftware"
        Me.lstAdsInSoftware.Size = New System.Drawing.Size(38, 17)
        Me.lstAdsInSoftware.TabIndex = 356
        '
        'lblTime
        '
        Me.lblTime.AutoSize = True
        Me.lblTime.BackColor = System.Drawing.Color.Transparent
        Me.lblTime.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTime.ForeColor = System.Drawing.Color.Azure
        Me.lblTime.Location = New System.Drawing.Point(1205, 44)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(144, 30)
        Me.lblTime.TabIndex = 357
        Me.lblTime.Text = "00.00.00"
        Me.lblTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTime.Visible = False
        '
        'tmrTime
        '
        Me.tmrTime.Interval = 1000
        '
        'wbrAmazon
        '
        Me.wbrAmazon.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbrAmazon.Location = New System.Drawing.Point(453, 3)
        Me.wbrAmazon.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbrAmazon.Name = "wbrAmazon"
        Me.wbrAmazon.ScriptErrorsSuppressed = True
        Me.wbrAmazon.Size = New System.Drawing.Size(444, 243)
        Me.wbrAmazon.TabIndex = 358
        '
        'ckbResults
        '
        Me.ckbResults.AutoSize = True
        Me.ckbResults.BackColor = System.Drawing.Color.Transparent
        Me.ckbResults.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ckbResults.ForeColor = System.Drawing.Color.Red
        Me.ckbResults.Location = New System.Drawing.Point(3, 3)
        Me.ckbResults.Name = "ckbResults"
        Me.ckbResults.Size = New System.Drawing.Size(188, 27)
        Me.ckbResults.TabIndex = 359
        Me.ckbResults.Text = "Show Results In My Explorer Only!"
        Me.ckbResults.UseVisualStyleBackColor = False
        '
        'tlpVendors
        '
        Me.tlpVendors.BackColor = System.Drawing.Color.Transparent
        Me.tlpVendors.ColumnCount = 3
        Me.tlpMenu.SetColumnSpan(Me.tlpVendors, 3)
        Me.tlpVendors.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tlpVendors.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tlpVendors.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tlpVendors.Controls.Add(Me.wbrNewFrog, 2, 1)
        Me.tlpVendors.Controls.Add(Me.wbrWalmart, 1, 1)
        Me.tlpVendors.Controls.Add(Me.wbrGearBest, 0, 1)
        Me.tlpVendors.Controls.Add(Me.wbrAliexpress, 2, 0)
        Me.tlpVendors.Controls.Add(Me.wbrEbay, 0, 0)
        Me.tlpVendors.Controls.Add(Me.wbrAmazon, 1, 0)
        Me.tlpVendors.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpVendors.Location = New System.Drawing.Point(3, 299)
        Me.tlpVendors.Name = "tlpVendors"
        Me.tlpVendors.RowCount = 2
        Me.tlpVendors.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpVendors.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpVendors.Size = New System.Drawing.Size(1352, 499)
        Me.tlpVendors.TabIndex = 360
        '
        'wbrNewFrog
        '
        Me.wbrNewFrog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbrNewFrog.Location = New System.Drawing.Point(903, 252)
        Me.wbrNewFrog.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbrNewFrog.Name = "wbrNewFrog"
        Me.wbrNewFrog.ScriptErrorsSuppressed = True
        Me.wbrNewFrog.Size = New System.Drawing.Size(446, 244)
        Me.wbrNewFrog.TabIndex = 363
        '
        'wbrWalmart
        '
        Me.wbrWalmart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbrWalmart.Location = New System.Drawing.Point(453, 252)
        Me.wbrWalmart.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbrWalmart.Name = "wbrWalmart"
        Me.wbrWalmart.ScriptErrorsSuppressed = True
        Me.wbrWalmart.Size = New System.Drawing.Size(444, 244)
        Me.wbrWalmart.TabIndex = 362
        '
        'wbrGearBest
        '
        Me.wbrGearBest.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbrGearBest.Location = New System.Drawing.Point(3, 252)
        Me.wbrGearBest.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbrGearBest.Name = "wbrGearBest"
        Me.wbrGearBest.ScriptErrorsSuppressed = True
        Me.wbrGearBest.Size = New System.Drawing.Size(444, 244)
        Me.wbrGearBest.TabIndex = 361
        '
        'wbrAliexpress
        '
        Me.wbrAliexpress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbrAliexpress.Location = New System.Drawing.Point(903, 3)
        Me.wbrAliexpress.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbrAliexpress.Name = "wbrAliexpress"
        Me.wbrAliexpress.ScriptErrorsSuppressed = True
        Me.wbrAliexpress.Size = New System.Drawing.Size(446, 243)
        Me.wbrAliexpress.TabIndex = 360
        '
        'wbrEbay
        '
        Me.wbrEbay.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbrEbay.Location = New System.Drawing.Point(3, 3)
        Me.wbrEbay.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbrEbay.Name = "wbrEbay"
        Me.wbrEbay.ScriptErrorsSuppressed = True
        Me.wbrEbay.Size = New System.Drawing.Size(444, 243)
        Me.wbrEbay.TabIndex = 359
        '
        'btnLgeEbay
        '
        Me.btnLgeEbay.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLgeEbay.Location = New System.Drawing.Point(533, 3)
        Me.btnLgeEbay.Name = "btnLgeEbay"
        Me.btnLgeEbay.Size = New System.Drawing.Size(138, 27)
        Me.btnLgeEbay.TabIndex = 361
        Me.btnLgeEbay.Text = "Enlarge"
        Me.btnLgeEbay.UseVisualStyleBackColor = True
        Me.btnLgeEbay.Visible = False
        '
        'picAds
        '
        Me.picAds.BackColor = System.Drawing.Color.Transparent
        Me.picAds.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picAds.Location = New System.Drawing.Point(441, 3)
        Me.picAds.Name = "picAds"
        Me.tlpAd.SetRowSpan(Me.picAds, 3)
        Me.picAds.Size = New System.Drawing.Size(230, 132)
        Me.picAds.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picAds.TabIndex = 362
        Me.picAds.TabStop = False
        '
        'wbrJustForFeedBanner
        '
        Me.wbrJustForFeedBanner.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.wbrJustForFeedBanner.Location = New System.Drawing.Point(452, 733)
        Me.wbrJustForFeedBanner.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbrJustForFeedBanner.Name = "wbrJustForFeedBanner"
        Me.wbrJustForFeedBanner.ScriptErrorsSuppressed = True
        Me.wbrJustForFeedBanner.ScrollBarsEnabled = False
        Me.wbrJustForFeedBanner.Size = New System.Drawing.Size(443, 66)
        Me.wbrJustForFeedBanner.TabIndex = 363
        Me.wbrJustForFeedBanner.Visible = False
        '
        'lnkNewVersion
        '
        Me.lnkNewVersion.AutoSize = True
        Me.lnkNewVersion.BackColor = System.Drawing.Color.Transparent
        Me.lnkNewVersion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lnkNewVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lnkNewVersion.LinkColor = System.Drawing.Color.Yellow
        Me.lnkNewVersion.Location = New System.Drawing.Point(163, 44)
        Me.lnkNewVersion.Name = "lnkNewVersion"
        Me.lnkNewVersion.Size = New System.Drawing.Size(1036, 30)
        Me.lnkNewVersion.TabIndex = 364
        Me.lnkNewVersion.TabStop = True
        Me.lnkNewVersion.Text = "New Free Version Is Available Now - Click Here!"
        Me.lnkNewVersion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lnkNewVersion.Visible = False
        '
        'btnHatchala
        '
        Me.btnHatchala.BackColor = System.Drawing.Color.Transparent
        Me.btnHatchala.BackgroundImage = My.Resources.Resources.smillygif
        Me.btnHatchala.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnHatchala.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnHatchala.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnHatchala.ForeColor = System.Drawing.Color.Red
        Me.btnHatchala.Location = New System.Drawing.Point(40, 42)
        Me.btnHatchala.Name = "btnHatchala"
        Me.btnHatchala.Size = New System.Drawing.Size(31, 12)
        Me.btnHatchala.TabIndex = 365
        Me.btnHatchala.UseVisualStyleBackColor = False
        '
        'picExciting
        '
        Me.picExciting.BackgroundImage = My.Resources.Resources.exciting1
        Me.picExciting.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tlpHatchala.SetColumnSpan(Me.picExciting, 3)
        Me.picExciting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picExciting.Location = New System.Drawing.Point(3, 3)
        Me.picExciting.Name = "picExciting"
        Me.picExciting.Size = New System.Drawing.Size(106, 33)
        Me.picExciting.TabIndex = 366
        Me.picExciting.TabStop = False
        '
        'tlpHatchala
        '
        Me.tlpHatchala.BackColor = System.Drawing.Color.Transparent
        Me.tlpHatchala.ColumnCount = 3
        Me.tlpHatchala.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tlpHatchala.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.tlpHatchala.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.tlpHatchala.Controls.Add(Me.btnHatchala, 1, 1)
        Me.tlpHatchala.Controls.Add(Me.picExciting, 0, 0)
        Me.tlpHatchala.Location = New System.Drawing.Point(420, 12)
        Me.tlpHatchala.Name = "tlpHatchala"
        Me.tlpHatchala.RowCount = 2
        Me.tlpHatchala.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.tlpHatchala.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.tlpHatchala.Size = New System.Drawing.Size(112, 57)
        Me.tlpHatchala.TabIndex = 367
        '
        'picSoftTitle
        '
        Me.picSoftTitle.BackgroundImage = My.Resources.Resources.SoftTitle
        Me.picSoftTitle.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picSoftTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picSoftTitle.Location = New System.Drawing.Point(163, 3)
        Me.picSoftTitle.Name = "picSoftTitle"
        Me.picSoftTitle.Size = New System.Drawing.Size(1036, 38)
        Me.picSoftTitle.TabIndex = 368
        Me.picSoftTitle.TabStop = False
        '
        'tlpTitle
        '
        Me.tlpTitle.BackColor = System.Drawing.Color.Transparent
        Me.tlpTitle.ColumnCount = 4
        Me.tlpMenu.SetColumnSpan(Me.tlpTitle, 3)
        Me.tlpTitle.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.tlpTitle.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.tlpTitle.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpTitle.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tlpTitle.Controls.Add(Me.Label1, 0, 0)
        Me.tlpTitle.Controls.Add(Me.picSoftTitle, 2, 0)
        Me.tlpTitle.Controls.Add(Me.lnkNewVersion, 2, 1)
        Me.tlpTitle.Controls.Add(Me.lblCurrentVersion, 1, 0)
        Me.tlpTitle.Controls.Add(Me.lnkCalranix, 3, 0)
        Me.tlpTitle.Controls.Add(Me.lblTime, 3, 1)
        Me.tlpTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpTitle.Location = New System.Drawing.Point(3, 3)
        Me.tlpTitle.Name = "tlpTitle"
        Me.tlpTitle.RowCount = 2
        Me.tlpTitle.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.tlpTitle.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.tlpTitle.Size = New System.Drawing.Size(1352, 74)
        Me.tlpTitle.TabIndex = 369
        '
        'tlpAd
        '
        Me.tlpAd.BackColor = System.Drawing.Color.Transparent
        Me.tlpAd.ColumnCount = 2
        Me.tlpAd.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 65.0!))
        Me.tlpAd.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.tlpAd.Controls.Add(Me.lblAdText1, 0, 0)
        Me.tlpAd.Controls.Add(Me.lblAdText2, 0, 1)
        Me.tlpAd.Controls.Add(Me.lblAdText3, 0, 2)
        Me.tlpAd.Controls.Add(Me.picAds, 1, 0)
        Me.tlpAd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpAd.Location = New System.Drawing.Point(681, 83)
        Me.tlpAd.Name = "tlpAd"
        Me.tlpAd.RowCount = 3
        Me.tlpAd.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpAd.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpAd.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpAd.Size = New System.Drawing.Size(674, 138)
        Me.tlpAd.TabIndex = 370
        '
        'picLoading
        '
        Me.picLoading.BackColor = System.Drawing.Color.Transparent
        Me.picLoading.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picLoading.Image = My.Resources.Resources.loading14
        Me.picLoading.Location = New System.Drawing.Point(3, 3)
        Me.picLoading.Name = "picLoading"
        Me.picLoading.Size = New System.Drawing.Size(79, 11)
        Me.picLoading.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picLoading.TabIndex = 372
        Me.picLoading.TabStop = False
        '
        'tlpLoading
        '
        Me.tlpLoading.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpLoading.BackColor = System.Drawing.Color.Transparent
        Me.tlpLoading.ColumnCount = 1
        Me.tlpLoading.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpLoading.Controls.Add(Me.picSmilly, 0, 1)
        Me.tlpLoading.Controls.Add(Me.picLoading, 0, 0)
        Me.tlpLoading.Location = New System.Drawing.Point(259, 24)
        Me.tlpLoading.Name = "tlpLoading"
        Me.tlpLoading.RowCount = 2
        Me.tlpLoading.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpLoading.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpLoading.Size = New System.Drawing.Size(85, 34)
        Me.tlpLoading.TabIndex = 373
        Me.tlpLoading.Visible = False
        '
        'picSmilly
        '
        Me.picSmilly.BackColor = System.Drawing.Color.Transparent
        Me.picSmilly.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picSmilly.Image = My.Resources.Resources.smillygif
        Me.picSmilly.Location = New System.Drawing.Point(3, 20)
        Me.picSmilly.Name = "picSmilly"
        Me.picSmilly.Size = New System.Drawing.Size(79, 11)
        Me.picSmilly.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSmilly.TabIndex = 373
        Me.picSmilly.TabStop = False
        '
        'tlpShoppers
        '
        Me.tlpShoppers.BackColor = System.Drawing.Color.Transparent
        Me.tlpShoppers.ColumnCount = 3
        Me.tlpShoppers.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tlpShoppers.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.tlpShoppers.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.tlpShoppers.Controls.Add(Me.picEbay, 0, 0)
        Me.tlpShoppers.Controls.Add(Me.picAmazon, 1, 0)
        Me.tlpShoppers.Controls.Add(Me.picAliExpress, 2, 0)
        Me.tlpShoppers.Controls.Add(Me.chkEbay, 0, 1)
        Me.tlpShoppers.Controls.Add(Me.chkAmazon, 1, 1)
        Me.tlpShoppers.Controls.Add(Me.chkAliexpress, 2, 1)
        Me.tlpShoppers.Controls.Add(Me.picGearBest, 0, 2)
        Me.tlpShoppers.Controls.Add(Me.picWalmart, 1, 2)
        Me.tlpShoppers.Controls.Add(Me.chkNewFrog, 2, 3)
        Me.tlpShoppers.Controls.Add(Me.picNewFrog, 2, 2)
        Me.tlpShoppers.Controls.Add(Me.chkWalmart, 1, 3)
        Me.tlpShoppers.Controls.Add(Me.chkGearBest, 0, 3)
        Me.tlpShoppers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpShoppers.Location = New System.Drawing.Point(3, 83)
        Me.tlpShoppers.Name = "tlpShoppers"
        Me.tlpShoppers.RowCount = 4
        Me.tlpMenu.SetRowSpan(Me.tlpShoppers, 2)
        Me.tlpShoppers.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpShoppers.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpShoppers.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpShoppers.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpShoppers.Size = New System.Drawing.Size(469, 210)
        Me.tlpShoppers.TabIndex = 374
        '
        'tlpSearch
        '
        Me.tlpSearch.BackColor = System.Drawing.Color.Transparent
        Me.tlpSearch.ColumnCount = 3
        Me.tlpSearch.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpSearch.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.tlpSearch.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.tlpSearch.Controls.Add(Me.btnSearch, 2, 1)
        Me.tlpSearch.Controls.Add(Me.btnLgeEbay, 2, 0)
        Me.tlpSearch.Controls.Add(Me.ckbResults, 0, 0)
        Me.tlpSearch.Controls.Add(Me.txtSearch, 1, 1)
        Me.tlpSearch.Controls.Add(Me.Label2, 0, 1)
        Me.tlpSearch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpSearch.Location = New System.Drawing.Point(681, 227)
        Me.tlpSearch.Name = "tlpSearch"
        Me.tlpSearch.RowCount = 2
        Me.tlpSearch.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpSearch.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpSearch.Size = New System.Drawing.Size(674, 66)
        Me.tlpSearch.TabIndex = 375
        '
        'tlpMenu
        '
        Me.tlpMenu.BackColor = System.Drawing.Color.Transparent
        Me.tlpMenu.ColumnCount = 3
        Me.tlpMenu.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.tlpMenu.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.tlpMenu.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpMenu.Controls.Add(Me.tlpTitle, 0, 0)
        Me.tlpMenu.Controls.Add(Me.tlpSearch, 2, 2)
        Me.tlpMenu.Controls.Add(Me.tlpShoppers, 0, 1)
        Me.tlpMenu.Controls.Add(Me.tlpDropShipper, 1, 1)
        Me.tlpMenu.Controls.Add(Me.tlpAd, 2, 1)
        Me.tlpMenu.Controls.Add(Me.tlpVendors, 0, 3)
        Me.tlpMenu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpMenu.Location = New System.Drawing.Point(0, 0)
        Me.tlpMenu.Name = "tlpMenu"
        Me.tlpMenu.RowCount = 4
        Me.tlpMenu.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.tlpMenu.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpMenu.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.tlpMenu.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.tlpMenu.Size = New System.Drawing.Size(1358, 801)
        Me.tlpMenu.TabIndex = 376
        Me.tlpMenu.Visible = False
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.BckRnd
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1358, 801)
        Me.Controls.Add(Me.tlpMenu)
        Me.Controls.Add(Me.lstAdsInSoftware)
        Me.Controls.Add(Me.wbrContact)
        Me.Controls.Add(Me.tlpHatchala)
        Me.Controls.Add(Me.wbrJustForFeedBanner)
        Me.Controls.Add(Me.tlpLoading)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Free Drop Shipper Tool Software"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.tlpDropShipper.ResumeLayout(False)
        Me.tlpDropShipper.PerformLayout()
        CType(Me.picEbay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAmazon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAliExpress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picGearBest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNewFrog, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWalmart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpVendors.ResumeLayout(False)
        CType(Me.picAds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picExciting, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpHatchala.ResumeLayout(False)
        CType(Me.picSoftTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpTitle.ResumeLayout(False)
        Me.tlpTitle.PerformLayout()
        Me.tlpAd.ResumeLayout(False)
        Me.tlpAd.PerformLayout()
        CType(Me.picLoading, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpLoading.ResumeLayout(False)
        CType(Me.picSmilly, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpShoppers.ResumeLayout(False)
        Me.tlpShoppers.PerformLayout()
        Me.tlpSearch.ResumeLayout(False)
        Me.tlpSearch.PerformLayout()
        Me.tlpMenu.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tlpDropShipper As TableLayoutPanel
    Friend WithEvents btnCalculate As Button
    Friend WithEvents lblProfit As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents txtFees As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents txtVendor As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents txtDropshipper As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents txtSearch As TextBox
    Friend WithEvents btnSearch As Button
    Friend WithEvents picEbay As PictureBox
    Friend WithEvents chkEbay As CheckBox
    Friend WithEvents chkAmazon As CheckBox
    Friend WithEvents picAmazon As PictureBox
    Friend WithEvents chkAliexpress As CheckBox
    Friend WithEvents picAliExpress As PictureBox
    Friend WithEvents chkGearBest As CheckBox
    Friend WithEvents picGearBest As PictureBox
    Friend WithEvents chkNewFrog As CheckBox
    Friend WithEvents picNewFrog As PictureBox
    Friend WithEvents chkWalmart As CheckBox
    Friend WithEvents picWalmart As PictureBox
    Friend WithEvents lnkCalranix As LinkLabel
    Friend WithEvents wbrContact As WebBrowser
    Friend WithEvents lblAdText2 As Label
    Friend WithEvents lblAdText1 As Label
    Friend WithEvents lblAdText3 As LinkLabel
    Friend WithEvents Label1 As Label
    Friend WithEvents lblCurrentVersion As Label
    Friend WithEvents lstAdsInSoftware As ListBox
    Friend WithEvents lblTime As Label
    Friend WithEvents tmrTime As Timer
    Friend WithEvents wbrAmazon As WebBrowser
    Friend WithEvents ckbResults As CheckBox
    Friend WithEvents tlpVendors As TableLayoutPanel
    Friend WithEvents wbrNewFrog As WebBrowser
    Friend WithEvents wbrWalmart As WebBrowser
    Friend WithEvents wbrGearBest As WebBrowser
    Friend WithEvents wbrAliexpress As WebBrowser
    Friend WithEvents wbrEbay As WebBrowser
    Friend WithEvents btnLgeEbay As Button
    Friend WithEvents picAds As PictureBox
    Friend WithEvents wbrJustForFeedBanner As WebBrowser
    Friend WithEvents lnkNewVersion As LinkLabel
    Friend WithEvents btnHatchala As Button
    Friend WithEvents picExciting As PictureBox
    Friend WithEvents tlpHatchala As TableLayoutPanel
    Friend WithEvents picSoftTitle As PictureBox
    Friend WithEvents tlpTitle As TableLayoutPanel
    Friend WithEvents tlpAd As TableLayoutPanel
    Friend WithEvents picLoading As PictureBox
    Friend WithEvents tlpLoading As TableLayoutPanel
    Friend WithEvents picSmilly As PictureBox
    Friend WithEvents tlpMenu As TableLayoutPanel
    Friend WithEvents tlpSearch As TableLayoutPanel
    Friend WithEvents tlpShoppers As TableLayoutPanel
End Class
