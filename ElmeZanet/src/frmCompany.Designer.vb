Partial Class frmCompany
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCompany))
        Dim Appearance162 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance163 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance164 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance115 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance271 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance272 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance

        Me.UltraTabPageControl8 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.pnDashFill = New System.Windows.Forms.Panel
        Me.utpDashBoard = New Infragistics.Win.Misc.UltraTilePanel
        Me.pnDashRight = New System.Windows.Forms.Panel
        Me.tsDashGrids = New System.Windows.Forms.ToolStrip
        Me.tsbReload = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.pnCustomersMain = New System.Windows.Forms.Panel
        Me.pnCustomerResults = New System.Windows.Forms.Panel
        Me.ugCustomerSearch = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.pnCustomerCategories = New System.Windows.Forms.Panel
        Me.UltraGroupBox5 = New Infragistics.Win.Misc.UltraGroupBox
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.ugCustomerCategories = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.cmdCustomerCategoryEdit = New System.Windows.Forms.Button
        Me.cmdCustomerCategoryNew = New System.Windows.Forms.Button
        Me.pnCustomersTop = New System.Windows.Forms.Panel
        Me.UltraGroupBox4 = New Infragistics.Win.Misc.UltraGroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.UltraGroupBox3 = New Infragistics.Win.Misc.UltraGroupBox
        Me.cmdRunCustomerBatch = New System.Windows.Forms.Button
        Me.UltraCombo1 = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.UltraGroupBox2 = New Infragistics.Win.Misc.UltraGroupBox
        Me.lblBalance = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.lbl120Days = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.lbl90Days = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.lbl60Days = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.lbl30Days = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.cmdImportCustomers = New System.Windows.Forms.Button
        Me.lblCustomerName = New System.Windows.Forms.Label
        Me.lblCustomerFax = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.lblCustomerPhone = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.lblCustomerAddress = New System.Windows.Forms.Label
        Me.lblCustomerStatus = New System.Windows.Forms.Label
        Me.lblCustomerNumber = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox
        Me.cmdCustomerSearchReset = New System.Windows.Forms.Button
        Me.cmdSearchCustomers = New System.Windows.Forms.Button
        Me.chkCustomerSearchInActive = New System.Windows.Forms.CheckBox
        Me.chkCustomerSearchActive = New System.Windows.Forms.CheckBox
        Me.lblContactLastName = New System.Windows.Forms.Label
        Me.cboCustomerResults = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.txtCustomerSearchText = New System.Windows.Forms.TextBox
        Me.cboCustomerSearchType = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cboCustomerSearchField = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.pnCustomerMenu = New System.Windows.Forms.Panel
        Me.tsFormMenu = New System.Windows.Forms.ToolStrip
        Me.tsbAdd = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbEdit = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbHelp = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.pnProductResults = New System.Windows.Forms.Panel
        Me.ugProductResults = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.pnProductCategories = New System.Windows.Forms.Panel
        Me.ugbProductCategories = New Infragistics.Win.Misc.UltraGroupBox
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.ugProductCategories = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.cmdProductEditCategory = New System.Windows.Forms.Button
        Me.cmdProductAddCategory = New System.Windows.Forms.Button
        Me.pnProductDetails = New System.Windows.Forms.Panel
        Me.UltraGroupBox7 = New Infragistics.Win.Misc.UltraGroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.UltraCombo2 = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.ugbProductDetails = New Infragistics.Win.Misc.UltraGroupBox
        Me.lblProductCost = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.lblProductPrice = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.lblProductLocation = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.lblProductLow = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.lblProductStock = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.lblProductType = New System.Windows.Forms.Label
        Me.lblProductStatus = New System.Windows.Forms.Label
        Me.lblProductCategory = New System.Windows.Forms.Label
        Me.lblProductName = New System.Windows.Forms.Label
        Me.lblProductSKU = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lblProductNumber = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.ugbProductSearch = New Infragistics.Win.Misc.UltraGroupBox
        Me.chkProductsProduct = New System.Windows.Forms.CheckBox
        Me.cmdProductReset = New System.Windows.Forms.Button
        Me.cmdSearchProducts = New System.Windows.Forms.Button
        Me.chkProductsService = New System.Windows.Forms.CheckBox
        Me.chkProductsActive = New System.Windows.Forms.CheckBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.cboProductResults = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.txtProductSearchText = New System.Windows.Forms.TextBox
        Me.cboProductSearchType = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cboProductSearchField = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.pnProductsMenu = New System.Windows.Forms.Panel
        Me.tsProducts = New System.Windows.Forms.ToolStrip
        Me.tsbAddProduct = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbEditProduct = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.pnInvoiceMain = New System.Windows.Forms.Panel
        Me.ugInvoiceResults = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.pnInvoiceFooter = New System.Windows.Forms.Panel
        Me.ugInvoiceItemsResults = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.pnInvoiceHeader = New System.Windows.Forms.Panel
        Me.UltraGroupBox6 = New Infragistics.Win.Misc.UltraGroupBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.UltraCombo3 = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.UltraGroupBox8 = New Infragistics.Win.Misc.UltraGroupBox
        Me.lblInvoiceCustomerBalance = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.lblInvoiceBalance = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.lblInvoiceTotal = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.Label25 = New System.Windows.Forms.Label
        Me.lblInvoiceAddressCSZ = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.lblInvoiceAddressLine2 = New System.Windows.Forms.Label
        Me.lblInvoiceAddressLine1 = New System.Windows.Forms.Label
        Me.lblInvoiceCustomer = New System.Windows.Forms.Label
        Me.lblInvoiceStatus = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.lblInvoiceDateCreated = New System.Windows.Forms.Label
        Me.UltraGroupBox9 = New Infragistics.Win.Misc.UltraGroupBox
        Me.chkInvPaid = New System.Windows.Forms.CheckBox
        Me.cmdResetInvoices = New System.Windows.Forms.Button
        Me.cmdSearchInvoices = New System.Windows.Forms.Button
        Me.chkInvPending = New System.Windows.Forms.CheckBox
        Me.chkInvVoid = New System.Windows.Forms.CheckBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.cboInvoiceResults = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.txtInvoiceSearchText = New System.Windows.Forms.TextBox
        Me.cboInvoiceSearchType = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cboInvoiceSearchField = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.pnInvoiceMenu = New System.Windows.Forms.Panel
        Me.tsInvoice = New System.Windows.Forms.ToolStrip
        Me.tsbAddInvoice = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbEditInvoice = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbHelpInvoice = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.UltraTabPageControl5 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.pnQuoteMain = New System.Windows.Forms.Panel
        Me.ugQuoteResults = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.pnQuoteFooter = New System.Windows.Forms.Panel
        Me.ugQuoteItemsResults = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.pnQuoteHeader = New System.Windows.Forms.Panel
        Me.UltraGroupBox13 = New Infragistics.Win.Misc.UltraGroupBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.UltraCombo4 = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.UltraGroupBox14 = New Infragistics.Win.Misc.UltraGroupBox
        Me.lblQuoteTotal = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.lblQuoteCSZ = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.lblQuoteAddress2 = New System.Windows.Forms.Label
        Me.lblQuoteAddress1 = New System.Windows.Forms.Label
        Me.lblQuoteCustomer = New System.Windows.Forms.Label
        Me.lblQuoteStatus = New System.Windows.Forms.Label
        Me.lblQuoteDateCreated = New System.Windows.Forms.Label
        Me.UltraGroupBox15 = New Infragistics.Win.Misc.UltraGroupBox
        Me.chkQuoteActive = New System.Windows.Forms.CheckBox
        Me.cmdResetQuotes = New System.Windows.Forms.Button
        Me.cmdSearchQuotes = New System.Windows.Forms.Button
        Me.chkQuotePosted = New System.Windows.Forms.CheckBox
        Me.chkQuoteVoided = New System.Windows.Forms.CheckBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.cboQuoteResults = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.txtQuoteSearchText = New System.Windows.Forms.TextBox
        Me.cboQuoteSearchType = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cboQuoteSearchField = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.pnQuoteMenu = New System.Windows.Forms.Panel
        Me.tsQuote = New System.Windows.Forms.ToolStrip
        Me.tsbAddQuote = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbEditQuote = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator
        Me.UltraTabPageControl6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraTabPageControl7 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.pnReportPreview = New System.Windows.Forms.Panel
        Me.c1ppv = New C1.Win.C1PrintPreview.C1PrintPreview
        Me.c1pBtnFileOpen1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnFileSave1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnFilePrint1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnPageSetup1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnReflow1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnStop1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnDocInfo1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnSeparator1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnShowNavigationBar1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnSeparator2 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnMouseHand1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnMouseZoom1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnMouseZoomOut1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnMouseSelect1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnFindText1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnSeparator3 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnGoFirst1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnGoPrev1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnGoNext1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnGoLast1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnSeparator4 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnHistoryPrev1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnHistoryNext1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnSeparator5 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnZoomOut1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnZoomIn1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnSeparator6 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnViewActualSize1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnViewFullPage1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnViewPageWidth1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnViewTwoPages1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnViewFourPages1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnSeparator7 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.c1pBtnHelp1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.pnReportsTop = New System.Windows.Forms.Panel
        Me.UltraGroupBox12 = New Infragistics.Win.Misc.UltraGroupBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.cboReportCategory = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.dtToDate = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.Label10 = New System.Windows.Forms.Label
        Me.dtFromDate = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.Label21 = New System.Windows.Forms.Label
        Me.UltraGroupBox11 = New Infragistics.Win.Misc.UltraGroupBox
        Me.UltraButton1 = New Infragistics.Win.Misc.UltraButton
        Me.UltraGroupBox10 = New Infragistics.Win.Misc.UltraGroupBox
        Me.cmdRunReport = New Infragistics.Win.Misc.UltraButton
        Me.chkInActive = New System.Windows.Forms.CheckBox
        Me.chkActive = New System.Windows.Forms.CheckBox
        Me.cboReport = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.labelDepreciation = New PureComponents.EntrySet.Controls.Label
        Me.labelBookValue = New PureComponents.EntrySet.Controls.Label
        Me.labelCost2 = New PureComponents.EntrySet.Controls.Label
        Me.labelRemainingLife = New PureComponents.EntrySet.Controls.Label
        Me.labelDepreciationLife = New PureComponents.EntrySet.Controls.Label
        Me.labelDateDue = New PureComponents.EntrySet.Controls.Label
        Me.labelCheckInDate = New PureComponents.EntrySet.Controls.Label
        Me.labelDaysUntilDue = New PureComponents.EntrySet.Controls.Label
        Me.labelCheckOutDate = New PureComponents.EntrySet.Controls.Label
        Me.labelLocation = New PureComponents.EntrySet.Controls.Label
        Me.labelAssignedTo = New PureComponents.EntrySet.Controls.Label
        Me.Forest_Container = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Forest_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Forest_Label = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Gold_Container = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Gold_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Gold_Label = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Ocean_Container = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Ocean_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Ocean_Label = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Rose_Container = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Rose_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Rose_Label = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Silver_Container = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Silver_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Silver_Label = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sky_Container = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sky_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sky_Label = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sunset_Container = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sunset_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sunset_Label = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Wood_Container = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Wood_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Wood_Label = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.pnMain = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.utcDashboard = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.hdrHeader = New PureComponents.EntrySet.Controls.Header
        Me.Forest_Container1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Forest_EditBox1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Forest_Label1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Gold_Container1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Gold_EditBox1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Gold_Label1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Ocean_Container1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Ocean_EditBox1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Ocean_Label1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Rose_Container1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Rose_EditBox1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Rose_Label1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Silver_Container1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Silver_EditBox1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Silver_Label1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sky_Container1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sky_EditBox1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sky_Label1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sunset_Container1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sunset_EditBox1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sunset_Label1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Wood_Container1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Wood_EditBox1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Wood_Label1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Forest_Container2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Forest_EditBox2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Forest_Label2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Gold_Container2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Gold_EditBox2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Gold_Label2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Ocean_Container2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Ocean_EditBox2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Ocean_Label2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Rose_Container2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Rose_EditBox2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Rose_Label2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Silver_Container2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Silver_EditBox2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Silver_Label2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sky_Container2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sky_EditBox2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sky_Label2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sunset_Container2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sunset_EditBox2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sunset_Label2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Wood_Container2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Wood_EditBox2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Wood_Label2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.TabPageDepreciated = New PureComponents.EntrySet.Controls.TabPage
        Me.editBoxDepreciation = New PureComponents.EntrySet.Controls.EditBox
        Me.editBoxBookValue = New PureComponents.EntrySet.Controls.EditBox
        Me.editBoxCost2 = New PureComponents.EntrySet.Controls.EditBox
        Me.editBoxRemainingLife = New PureComponents.EntrySet.Controls.EditBox
        Me.editBoxDepreciationLife = New PureComponents.EntrySet.Controls.EditBox
        Me.TabPageLoanedTo = New PureComponents.EntrySet.Controls.TabPage
        Me.editBoxDateDue = New PureComponents.EntrySet.Controls.EditBox
        Me.datePickerCheckInDate = New PureComponents.EntrySet.Controls.DatePicker
        Me.editBoxDaysUntilDue = New PureComponents.EntrySet.Controls.EditBox
        Me.datePickerCheckOutDate = New PureComponents.EntrySet.Controls.DatePicker
        Me.editBoxLocation = New PureComponents.EntrySet.Controls.EditBox
        Me.editBox15 = New PureComponents.EntrySet.Controls.EditBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.tsCustomers = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton
        Me.c1r = New C1.Win.C1Report.C1Report
        Me.UltraTabPageControl8.SuspendLayout()
        Me.pnDashFill.SuspendLayout()
        CType(Me.utpDashBoard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utpDashBoard.SuspendLayout()
        Me.pnDashRight.SuspendLayout()
        Me.tsDashGrids.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.pnCustomersMain.SuspendLayout()
        Me.pnCustomerResults.SuspendLayout()
        CType(Me.ugCustomerSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnCustomerCategories.SuspendLayout()
        CType(Me.UltraGroupBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox5.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.ugCustomerCategories, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.pnCustomersTop.SuspendLayout()
        CType(Me.UltraGroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox4.SuspendLayout()
        CType(Me.UltraGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox3.SuspendLayout()
        CType(Me.UltraCombo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox2.SuspendLayout()
        CType(Me.lblBalance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl120Days, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl90Days, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl60Days, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl30Days, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        CType(Me.cboCustomerResults, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCustomerSearchType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCustomerSearchField, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnCustomerMenu.SuspendLayout()
        Me.tsFormMenu.SuspendLayout()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.pnProductResults.SuspendLayout()
        CType(Me.ugProductResults, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnProductCategories.SuspendLayout()
        CType(Me.ugbProductCategories, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ugbProductCategories.SuspendLayout()
        Me.Panel9.SuspendLayout()
        CType(Me.ugProductCategories, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        Me.pnProductDetails.SuspendLayout()
        CType(Me.UltraGroupBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox7.SuspendLayout()
        CType(Me.UltraCombo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ugbProductDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ugbProductDetails.SuspendLayout()
        CType(Me.lblProductCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblProductPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ugbProductSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ugbProductSearch.SuspendLayout()
        CType(Me.cboProductResults, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboProductSearchType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboProductSearchField, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnProductsMenu.SuspendLayout()
        Me.tsProducts.SuspendLayout()
        Me.UltraTabPageControl4.SuspendLayout()
        Me.pnInvoiceMain.SuspendLayout()
        CType(Me.ugInvoiceResults, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnInvoiceFooter.SuspendLayout()
        CType(Me.ugInvoiceItemsResults, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnInvoiceHeader.SuspendLayout()
        CType(Me.UltraGroupBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox6.SuspendLayout()
        CType(Me.UltraCombo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox8.SuspendLayout()
        CType(Me.lblInvoiceCustomerBalance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblInvoiceBalance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblInvoiceTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox9.SuspendLayout()
        CType(Me.cboInvoiceResults, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboInvoiceSearchType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboInvoiceSearchField, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnInvoiceMenu.SuspendLayout()
        Me.tsInvoice.SuspendLayout()
        Me.UltraTabPageControl5.SuspendLayout()
        Me.pnQuoteMain.SuspendLayout()
        CType(Me.ugQuoteResults, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnQuoteFooter.SuspendLayout()
        CType(Me.ugQuoteItemsResults, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnQuoteHeader.SuspendLayout()
        CType(Me.UltraGroupBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox13.SuspendLayout()
        CType(Me.UltraCombo4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox14.SuspendLayout()
        CType(Me.lblQuoteTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox15.SuspendLayout()
        CType(Me.cboQuoteResults, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboQuoteSearchType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboQuoteSearchField, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnQuoteMenu.SuspendLayout()
        Me.tsQuote.SuspendLayout()
        Me.UltraTabPageControl7.SuspendLayout()
        Me.pnReportPreview.SuspendLayout()
        CType(Me.c1ppv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnReportsTop.SuspendLayout()
        CType(Me.UltraGroupBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox12.SuspendLayout()
        CType(Me.cboReportCategory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtToDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFromDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox11.SuspendLayout()
        CType(Me.UltraGroupBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox10.SuspendLayout()
        CType(Me.cboReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labelDepreciation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labelBookValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labelCost2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labelRemainingLife, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labelDepreciationLife, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labelDateDue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labelCheckInDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labelDaysUntilDue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labelCheckOutDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labelLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labelAssignedTo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnMain.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.utcDashboard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utcDashboard.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPageDepreciated.SuspendLayout()
        CType(Me.editBoxDepreciation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editBoxBookValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editBoxCost2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editBoxRemainingLife, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editBoxDepreciationLife, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageLoanedTo.SuspendLayout()
        CType(Me.editBoxDateDue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datePickerCheckInDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editBoxDaysUntilDue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datePickerCheckOutDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editBoxLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.tsCustomers.SuspendLayout()
        CType(Me.c1r, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraTabPageControl8
        '
        Me.UltraTabPageControl8.Controls.Add(Me.pnDashFill)
        Me.UltraTabPageControl8.Controls.Add(Me.pnDashRight)
        Me.UltraTabPageControl8.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl8.Name = "UltraTabPageControl8"
        Me.UltraTabPageControl8.Size = New System.Drawing.Size(890, 523)
        '
        'pnDashFill
        '
        Me.pnDashFill.BackColor = System.Drawing.Color.Transparent
        Me.pnDashFill.Controls.Add(Me.utpDashBoard)
        Me.pnDashFill.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnDashFill.Location = New System.Drawing.Point(0, 0)
        Me.pnDashFill.Name = "pnDashFill"
        Me.pnDashFill.Size = New System.Drawing.Size(797, 523)
        Me.pnDashFill.TabIndex = 2
        '
        'utpDashBoard
        '
        Me.utpDashBoard.Dock = System.Windows.Forms.DockStyle.Fill
        Me.utpDashBoard.Location = New System.Drawing.Point(0, 0)
        Me.utpDashBoard.Name = "utpDashBoard"
        Me.utpDashBoard.NormalModeDimensions = New System.Drawing.Size(0, 0)
        Me.utpDashBoard.Size = New System.Drawing.Size(797, 523)
        Me.utpDashBoard.TabIndex = 1
        '
        'pnDashRight
        '
        Me.pnDashRight.BackColor = System.Drawing.Color.Transparent
        Me.pnDashRight.Controls.Add(Me.tsDashGrids)
        Me.pnDashRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnDashRight.Location = New System.Drawing.Point(797, 0)
        Me.pnDashRight.Name = "pnDashRight"
        Me.pnDashRight.Size = New System.Drawing.Size(93, 523)
        Me.pnDashRight.TabIndex = 1
        '
        'tsDashGrids
        '
        Me.tsDashGrids.BackColor = System.Drawing.Color.Transparent
        Me.tsDashGrids.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tsDashGrids.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsDashGrids.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.tsDashGrids.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbReload, Me.ToolStripSeparator19})
        Me.tsDashGrids.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.tsDashGrids.Location = New System.Drawing.Point(0, 0)
        Me.tsDashGrids.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.tsDashGrids.Name = "tsDashGrids"
        Me.tsDashGrids.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.tsDashGrids.Size = New System.Drawing.Size(93, 523)
        Me.tsDashGrids.TabIndex = 3
        Me.tsDashGrids.Text = "ToolStrip1"
        '
        'tsbReload
        '
        Me.tsbReload.Image = CType(resources.GetObject("tsbReload.Image"), System.Drawing.Image)
        Me.tsbReload.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbReload.Name = "tsbReload"
        Me.tsbReload.Size = New System.Drawing.Size(91, 65)
        Me.tsbReload.Text = "Refresh Graphs"
        Me.tsbReload.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbReload.ToolTipText = "Refresh Graphs"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(91, 6)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.pnCustomersMain)
        Me.UltraTabPageControl1.Controls.Add(Me.pnCustomersTop)
        Me.UltraTabPageControl1.Controls.Add(Me.pnCustomerMenu)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 38)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(890, 523)
        '
        'pnCustomersMain
        '
        Me.pnCustomersMain.BackColor = System.Drawing.Color.Transparent
        Me.pnCustomersMain.Controls.Add(Me.pnCustomerResults)
        Me.pnCustomersMain.Controls.Add(Me.pnCustomerCategories)
        Me.pnCustomersMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnCustomersMain.Location = New System.Drawing.Point(0, 220)
        Me.pnCustomersMain.Name = "pnCustomersMain"
        Me.pnCustomersMain.Size = New System.Drawing.Size(808, 303)
        Me.pnCustomersMain.TabIndex = 2
        '
        'pnCustomerResults
        '
        Me.pnCustomerResults.Controls.Add(Me.ugCustomerSearch)
        Me.pnCustomerResults.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnCustomerResults.Location = New System.Drawing.Point(0, 0)
        Me.pnCustomerResults.Name = "pnCustomerResults"
        Me.pnCustomerResults.Size = New System.Drawing.Size(628, 303)
        Me.pnCustomerResults.TabIndex = 1
        '
        'ugCustomerSearch
        '
        Me.ugCustomerSearch.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance162.BackColor = System.Drawing.Color.White
        Me.ugCustomerSearch.DisplayLayout.Appearance = Appearance162
        Me.ugCustomerSearch.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.ugCustomerSearch.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ugCustomerSearch.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance163.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance163.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance163.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance163.BorderColor = System.Drawing.SystemColors.Window
        Me.ugCustomerSearch.DisplayLayout.GroupByBox.Appearance = Appearance163
        Appearance164.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugCustomerSearch.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance164
        Me.ugCustomerSearch.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance21.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance21.BackColor2 = System.Drawing.SystemColors.Control
        Appearance21.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance21.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugCustomerSearch.DisplayLayout.GroupByBox.PromptAppearance = Appearance21
        Me.ugCustomerSearch.DisplayLayout.MaxColScrollRegions = 1
        Me.ugCustomerSearch.DisplayLayout.MaxRowScrollRegions = 1
        Appearance107.BackColor = System.Drawing.SystemColors.Window
        Appearance107.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ugCustomerSearch.DisplayLayout.Override.ActiveCellAppearance = Appearance107
        Appearance108.BackColor = System.Drawing.SystemColors.Highlight
        Appearance108.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ugCustomerSearch.DisplayLayout.Override.ActiveRowAppearance = Appearance108
        Me.ugCustomerSearch.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ugCustomerSearch.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugCustomerSearch.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.ugCustomerSearch.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ugCustomerSearch.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance109.BackColor = System.Drawing.Color.Transparent
        Me.ugCustomerSearch.DisplayLayout.Override.CardAreaAppearance = Appearance109
        Appearance110.BorderColor = System.Drawing.Color.Silver
        Appearance110.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ugCustomerSearch.DisplayLayout.Override.CellAppearance = Appearance110
        Me.ugCustomerSearch.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.ugCustomerSearch.DisplayLayout.Override.CellPadding = 0
        Me.ugCustomerSearch.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance111.BackColor = System.Drawing.SystemColors.Control
        Appearance111.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance111.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance111.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance111.BorderColor = System.Drawing.SystemColors.Window
        Me.ugCustomerSearch.DisplayLayout.Override.GroupByRowAppearance = Appearance111
        Appearance112.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance112.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance112.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance112.FontData.BoldAsString = "True"
        Appearance112.FontData.Name = "Arial"
        Appearance112.FontData.SizeInPoints = 10.0!
        Appearance112.ForeColor = System.Drawing.Color.White
        Appearance112.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ugCustomerSearch.DisplayLayout.Override.HeaderAppearance = Appearance112
        Me.ugCustomerSearch.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ugCustomerSearch.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance113.BackColor = System.Drawing.SystemColors.Window
        Appearance113.BorderColor = System.Drawing.Color.Silver
        Me.ugCustomerSearch.DisplayLayout.Override.RowAppearance = Appearance113
        Appearance114.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance114.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance114.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugCustomerSearch.DisplayLayout.Override.RowSelectorAppearance = Appearance114
        Me.ugCustomerSearch.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance115.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance115.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance115.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugCustomerSearch.DisplayLayout.Override.SelectedRowAppearance = Appearance115
        Me.ugCustomerSearch.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugCustomerSearch.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance116.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ugCustomerSearch.DisplayLayout.Override.TemplateAddRowAppearance = Appearance116
        Me.ugCustomerSearch.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.ugCustomerSearch.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ugCustomerSearch.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.ugCustomerSearch.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ugCustomerSearch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ugCustomerSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ugCustomerSearch.Location = New System.Drawing.Point(0, 0)
        Me.ugCustomerSearch.Name = "ugCustomerSearch"
        Me.ugCustomerSearch.Size = New System.Drawing.Size(628, 303)
        Me.ugCustomerSearch.TabIndex = 3
        '
        'pnCustomerCategories
        '
        Me.pnCustomerCategories.Controls.Add(Me.UltraGroupBox5)
        Me.pnCustomerCategories.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnCustomerCategories.Location = New System.Drawing.Point(628, 0)
        Me.pnCustomerCategories.Name = "pnCustomerCategories"
        Me.pnCustomerCategories.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.pnCustomerCategories.Size = New System.Drawing.Size(180, 303)
        Me.pnCustomerCategories.TabIndex = 0
        '
        'UltraGroupBox5
        '
        Me.UltraGroupBox5.Controls.Add(Me.Panel7)
        Me.UltraGroupBox5.Controls.Add(Me.Panel6)
        Me.UltraGroupBox5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraGroupBox5.Location = New System.Drawing.Point(3, 0)
        Me.UltraGroupBox5.Name = "UltraGroupBox5"
        Me.UltraGroupBox5.Size = New System.Drawing.Size(174, 303)
        Me.UltraGroupBox5.TabIndex = 0
        Me.UltraGroupBox5.Text = "Customer Categories"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.ugCustomerCategories)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(3, 90)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(168, 210)
        Me.Panel7.TabIndex = 1
        '
        'ugCustomerCategories
        '
        Me.ugCustomerCategories.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance271.BackColor = System.Drawing.Color.White
        Me.ugCustomerCategories.DisplayLayout.Appearance = Appearance271
        Me.ugCustomerCategories.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.ugCustomerCategories.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ugCustomerCategories.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance272.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance272.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance272.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance272.BorderColor = System.Drawing.SystemColors.Window
        Me.ugCustomerCategories.DisplayLayout.GroupByBox.Appearance = Appearance272
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
    End Sub

End Class
