Partial Class frmCustomerDetail
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance276 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance277 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance271 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance273 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance272 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance274 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.UltraTabPageControl7 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.pnCustomerInvoices = New System.Windows.Forms.Panel
        Me.ugInvoices = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.pnCustomerInvoiceOptions = New System.Windows.Forms.Panel
        Me.tsInvoiceOptions = New System.Windows.Forms.ToolStrip
        Me.tsbEditInvoiceTab = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbAddInvoiceTab = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.UltraTabPageControl9 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.pnPayments = New System.Windows.Forms.Panel
        Me.ugPayments = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.pnPaymentsLeft = New System.Windows.Forms.Panel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tsbEditPayment = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbAddPayment = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbDeletePayment = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.UltraTabPageControl8 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.pnGrid = New System.Windows.Forms.Panel
        Me.ugQuoteResults = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip
        Me.tsbEditQuote = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbAddQuote1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.UltraTabPageControl10 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.ugCredits = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.UltraTabPageControl11 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.ugRefunds = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.UltraTabPageControl12 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.txtNotes = New System.Windows.Forms.RichTextBox
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.ugbBillToInformation = New Infragistics.Win.Misc.UltraGroupBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.txtCustBillName = New System.Windows.Forms.TextBox
        Me.txtCustBillAddr2 = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.txtCustBillPostal = New System.Windows.Forms.TextBox
        Me.txtCustBillState = New System.Windows.Forms.TextBox
        Me.txtCustBillCity = New System.Windows.Forms.TextBox
        Me.txtCustBillAddr1 = New System.Windows.Forms.TextBox
        Me.ugbCustomerInfo = New Infragistics.Win.Misc.UltraGroupBox
        Me.cmdEmailCustomer = New System.Windows.Forms.Button
        Me.cboCustomerCategory = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cboCustomerStatus = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtCustNumber = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtCustConPhone = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtCustConEmail = New System.Windows.Forms.TextBox
        Me.lblCompanyName = New System.Windows.Forms.Label
        Me.txtCustConName = New System.Windows.Forms.TextBox
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.chkShipSameBill = New System.Windows.Forms.CheckBox
        Me.ugbShipToInformation = New Infragistics.Win.Misc.UltraGroupBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtCustShipToName = New System.Windows.Forms.TextBox
        Me.txtCustShipToAddress2 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtCustShipToPostal = New System.Windows.Forms.TextBox
        Me.txtCustShipToState = New System.Windows.Forms.TextBox
        Me.txtCustShipToCity = New System.Windows.Forms.TextBox
        Me.txtCustShipToAddress1 = New System.Windows.Forms.TextBox
        Me.UltraTabPageControl5 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox
        Me.lblBalance = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.lbl120Days = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.lbl90Days = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.lbl60Days = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.lbl30Days = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.UltraGroupBox2 = New Infragistics.Win.Misc.UltraGroupBox
        Me.chkCustomerMailingList = New System.Windows.Forms.CheckBox
        Me.chkCustomerEmailInvoice = New System.Windows.Forms.CheckBox
        Me.chkCustomerAlwaysForwardBalances = New System.Windows.Forms.CheckBox
        Me.chkCustomerPenalizeBalanceForward = New System.Windows.Forms.CheckBox
        Me.chkCustomerPaperInvoice = New System.Windows.Forms.CheckBox
        Me.cboQuoteTemplate = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.cboExempt = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.txtTax2 = New System.Windows.Forms.TextBox
        Me.txtTax1 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.cboPaymentType = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label10 = New System.Windows.Forms.Label
        Me.cboPaymentTerms = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label9 = New System.Windows.Forms.Label
        Me.cboInvoiceTemplate = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label7 = New System.Windows.Forms.Label
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraGroupBox4 = New Infragistics.Win.Misc.UltraGroupBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.txtCustContactFax = New System.Windows.Forms.TextBox
        Me.txtCustContactPhone2 = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.txtCustContactTitle = New System.Windows.Forms.TextBox
        Me.txtCustContactName = New System.Windows.Forms.TextBox
        Me.UltraTabPageControl6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraGroupBox5 = New Infragistics.Win.Misc.UltraGroupBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.txtCustCHKAccountNum = New System.Windows.Forms.TextBox
        Me.txtCustCHKRouting = New System.Windows.Forms.TextBox
        Me.UltraGroupBox3 = New Infragistics.Win.Misc.UltraGroupBox
        Me.txtCustCCCVV = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtCustCCExpMonth = New System.Windows.Forms.TextBox
        Me.txtCustCCExpYear = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.txtCustCCCardNumber = New System.Windows.Forms.TextBox
        Me.txtCustCCNameOnCard = New System.Windows.Forms.TextBox
        Me.Rose_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.ugCustomerSearch = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Rose_Label = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Rose_Container = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Ocean_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Gold_Container = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Ocean_Container = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Ocean_Label = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Forest_Label = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Forest_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Gold_Container1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Forest_Container = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Forest_Container1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Gold_EditBox1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Forest_EditBox1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Silver_Container = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Forest_Label1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Gold_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Silver_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sky_EditBox2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Gold_Label = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Wood_Label2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sky_Container2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Silver_Label2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Silver_EditBox2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Rose_Label1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sky_Label2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sunset_EditBox2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Rose_EditBox1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sunset_Label2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sunset_Container2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Wood_Container2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Gold_Label1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Wood_EditBox2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Rose_Container1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Ocean_Label1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sunset_Label = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Wood_Container = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Wood_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Wood_Label = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Ocean_Container1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Ocean_EditBox1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sky_Label = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sky_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sunset_Container = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sunset_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sky_Container = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Silver_Label = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Wood_Container1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sky_Label1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sunset_Label1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sky_EditBox1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Silver_Label1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Silver_Container1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sunset_EditBox1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Silver_EditBox1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sunset_Container1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Rose_Label2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Sky_Container1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Silver_Container2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Gold_EditBox2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Wood_EditBox1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Gold_Container2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Forest_Label2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Forest_EditBox2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Forest_Container2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Gold_Label2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Ocean_EditBox2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Wood_Label1 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Ocean_Label2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Ocean_Container2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Rose_Container2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.Rose_EditBox2 = New PureComponents.EntrySet.Controls.FormManagerStyle
        Me.pnMain = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.UltraTabControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.pnCustomerInfoTabs = New System.Windows.Forms.Panel
        Me.utcCustomers = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.pnMenu = New System.Windows.Forms.Panel
        Me.tsFormMenu = New System.Windows.Forms.ToolStrip
        Me.tsbEdit = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbReload = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.tssbCustomerPrint = New System.Windows.Forms.ToolStripSplitButton
        Me.tsmiPrintCustomerStatement = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiPrintCustomerInvoiceHistory = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbEmailCustomer = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbAddInvoice = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbAddQuote = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbClose = New System.Windows.Forms.ToolStripButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.hdrCustomer = New PureComponents.EntrySet.Controls.Header
        Me.UltraTabPageControl7.SuspendLayout()
        Me.pnCustomerInvoices.SuspendLayout()
        CType(Me.ugInvoices, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnCustomerInvoiceOptions.SuspendLayout()
        Me.tsInvoiceOptions.SuspendLayout()
        Me.UltraTabPageControl9.SuspendLayout()
        Me.pnPayments.SuspendLayout()
        CType(Me.ugPayments, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnPaymentsLeft.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.UltraTabPageControl8.SuspendLayout()
        Me.pnGrid.SuspendLayout()
        CType(Me.ugQuoteResults, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.UltraTabPageControl10.SuspendLayout()
        CType(Me.ugCredits, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl11.SuspendLayout()
        CType(Me.ugRefunds, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl12.SuspendLayout()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.ugbBillToInformation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ugbBillToInformation.SuspendLayout()
        CType(Me.ugbCustomerInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ugbCustomerInfo.SuspendLayout()
        CType(Me.cboCustomerCategory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCustomerStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl4.SuspendLayout()
        CType(Me.ugbShipToInformation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ugbShipToInformation.SuspendLayout()
        Me.UltraTabPageControl5.SuspendLayout()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        CType(Me.lblBalance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl120Days, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl90Days, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl60Days, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl30Days, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox2.SuspendLayout()
        CType(Me.cboQuoteTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboExempt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPaymentType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPaymentTerms, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboInvoiceTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl3.SuspendLayout()
        CType(Me.UltraGroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox4.SuspendLayout()
        Me.UltraTabPageControl6.SuspendLayout()
        CType(Me.UltraGroupBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox5.SuspendLayout()
        CType(Me.UltraGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox3.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.ugCustomerSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnMain.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl1.SuspendLayout()
        Me.pnCustomerInfoTabs.SuspendLayout()
        CType(Me.utcCustomers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utcCustomers.SuspendLayout()
        Me.pnMenu.SuspendLayout()
        Me.tsFormMenu.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl7
        '
        Me.UltraTabPageControl7.Controls.Add(Me.pnCustomerInvoices)
        Me.UltraTabPageControl7.Controls.Add(Me.pnCustomerInvoiceOptions)
        Me.UltraTabPageControl7.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl7.Name = "UltraTabPageControl7"
        Me.UltraTabPageControl7.Padding = New System.Windows.Forms.Padding(5)
        Me.UltraTabPageControl7.Size = New System.Drawing.Size(781, 273)
        '
        'pnCustomerInvoices
        '
        Me.pnCustomerInvoices.BackColor = System.Drawing.Color.Transparent
        Me.pnCustomerInvoices.Controls.Add(Me.ugInvoices)
        Me.pnCustomerInvoices.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnCustomerInvoices.Location = New System.Drawing.Point(104, 5)
        Me.pnCustomerInvoices.Name = "pnCustomerInvoices"
        Me.pnCustomerInvoices.Size = New System.Drawing.Size(672, 263)
        Me.pnCustomerInvoices.TabIndex = 7
        '
        'ugInvoices
        '
        Me.ugInvoices.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance276.BackColor = System.Drawing.Color.White
        Me.ugInvoices.DisplayLayout.Appearance = Appearance276
        Me.ugInvoices.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.ugInvoices.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugInvoices.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance277.BackColor = System.Drawing.Color.Transparent
        Me.ugInvoices.DisplayLayout.Override.CardAreaAppearance = Appearance277
        Me.ugInvoices.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.ugInvoices.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance271.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance271.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance271.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance271.FontData.BoldAsString = "True"
        Appearance271.FontData.Name = "Arial"
        Appearance271.FontData.SizeInPoints = 10.0!
        Appearance271.ForeColor = System.Drawing.Color.White
        Appearance271.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ugInvoices.DisplayLayout.Override.HeaderAppearance = Appearance271
        Me.ugInvoices.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance273.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance273.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance273.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugInvoices.DisplayLayout.Override.RowSelectorAppearance = Appearance273
        Appearance272.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance272.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance272.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugInvoices.DisplayLayout.Override.SelectedRowAppearance = Appearance272
        Me.ugInvoices.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugInvoices.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugInvoices.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.ugInvoices.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.ugInvoices.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ugInvoices.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.ugInvoices.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ugInvoices.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ugInvoices.Location = New System.Drawing.Point(0, 0)
        Me.ugInvoices.Name = "ugInvoices"
        Me.ugInvoices.Size = New System.Drawing.Size(672, 263)
        Me.ugInvoices.TabIndex = 6
        '
        'pnCustomerInvoiceOptions
        '
        Me.pnCustomerInvoiceOptions.BackColor = System.Drawing.Color.Transparent
        Me.pnCustomerInvoiceOptions.Controls.Add(Me.tsInvoiceOptions)
        Me.pnCustomerInvoiceOptions.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnCustomerInvoiceOptions.Location = New System.Drawing.Point(5, 5)
        Me.pnCustomerInvoiceOptions.Name = "pnCustomerInvoiceOptions"
        Me.pnCustomerInvoiceOptions.Size = New System.Drawing.Size(99, 263)
        Me.pnCustomerInvoiceOptions.TabIndex = 6
        '
        'tsInvoiceOptions
        '
        Me.tsInvoiceOptions.BackColor = System.Drawing.Color.Transparent
        Me.tsInvoiceOptions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tsInvoiceOptions.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsInvoiceOptions.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.tsInvoiceOptions.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbEditInvoiceTab, Me.ToolStripSeparator7, Me.tsbAddInvoiceTab, Me.ToolStripSeparator11})
        Me.tsInvoiceOptions.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.tsInvoiceOptions.Location = New System.Drawing.Point(0, 0)
        Me.tsInvoiceOptions.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.tsInvoiceOptions.Name = "tsInvoiceOptions"
        Me.tsInvoiceOptions.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.tsInvoiceOptions.Size = New System.Drawing.Size(99, 263)
        Me.tsInvoiceOptions.TabIndex = 3
        Me.tsInvoiceOptions.Text = "tsInvoiceOptions"
        '
        'tsbEditInvoiceTab
        '
        Me.tsbEditInvoiceTab.Image = My.Resources.Resources.shopping_cart
        Me.tsbEditInvoiceTab.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbEditInvoiceTab.Name = "tsbEditInvoiceTab"
        Me.tsbEditInvoiceTab.Size = New System.Drawing.Size(97, 65)
        Me.tsbEditInvoiceTab.Text = "Edit Invoice"
        Me.tsbEditInvoiceTab.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbEditInvoiceTab.ToolTipText = "Edit Invoice"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(97, 6)
        '
        'tsbAddInvoiceTab
        '
        Me.tsbAddInvoiceTab.Image = My.Resources.Resources.shopping_cart_add
        Me.tsbAddInvoiceTab.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAddInvoiceTab.Name = "tsbAddInvoiceTab"
        Me.tsbAddInvoiceTab.Size = New System.Drawing.Size(97, 65)
        Me.tsbAddInvoiceTab.Text = "Add New Invoice"
        Me.tsbAddInvoiceTab.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbAddInvoiceTab.ToolTipText = "Add New Invoice"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(97, 6)
        '
        'UltraTabPageControl9
        '
        Me.UltraTabPageControl9.Controls.Add(Me.pnPayments)
        Me.UltraTabPageControl9.Controls.Add(Me.pnPaymentsLeft)
        Me.UltraTabPageControl9.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl9.Name = "UltraTabPageControl9"
        Me.UltraTabPageControl9.Padding = New System.Windows.Forms.Padding(3)
        Me.UltraTabPageControl9.Size = New System.Drawing.Size(781, 273)
        '
        'pnPayments
        '
        Me.pnPayments.BackColor = System.Drawing.Color.Transparent
        Me.pnPayments.Controls.Add(Me.ugPayments)
        Me.pnPayments.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnPayments.Location = New System.Drawing.Point(102, 3)
        Me.pnPayments.Name = "pnPayments"
        Me.pnPayments.Size = New System.Drawing.Size(676, 267)
        Me.pnPayments.TabIndex = 2
        '
        'ugPayments
        '
        Me.ugPayments.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance274.BackColor = System.Drawing.Color.White
        Me.ugPayments.DisplayLayout.Appearance = Appearance274
        Me.ugPayments.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.ugPayments.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugPayments.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance11.BackColor = System.Drawing.Color.Transparent
        Me.ugPayments.DisplayLayout.Override.CardAreaAppearance = Appearance11
        Me.ugPayments.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.ugPayments.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance8.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 10.0!
        Appearance8.ForeColor = System.Drawing.Color.White
        Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ugPayments.DisplayLayout.Override.HeaderAppearance = Appearance8
        Me.ugPayments.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance1.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugPayments.DisplayLayout.Override.RowSelectorAppearance = Appearance1
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance3.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugPayments.DisplayLayout.Override.SelectedRowAppearance = Appearance3
        Me.ugPayments.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugPayments.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugPayments.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.ugPayments.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.ugPayments.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ugPayments.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.ugPayments.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ugPayments.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ugPayments.Location = New System.Drawing.Point(0, 0)
        Me.ugPayments.Name = "ugPayments"
        Me.ugPayments.Size = New System.Drawing.Size(676, 267)
        Me.ugPayments.TabIndex = 6
        '
        'pnPaymentsLeft
        '
        Me.pnPaymentsLeft.BackColor = System.Drawing.Color.Transparent
        Me.pnPaymentsLeft.Controls.Add(Me.ToolStrip1)
        Me.pnPaymentsLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnPaymentsLeft.Location = New System.Drawing.Point(3, 3)
        Me.pnPaymentsLeft.Name = "pnPaymentsLeft"
        Me.pnPaymentsLeft.Size = New System.Drawing.Size(99, 267)
        Me.pnPaymentsLeft.TabIndex = 1
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbEditPayment, Me.ToolStripSeparator9, Me.tsbAddPayment, Me.ToolStripSeparator10, Me.tsbDeletePayment, Me.ToolStripSeparator12})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(99, 267)
        Me.ToolStrip1.TabIndex = 4
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsbEditPayment
        '
        Me.tsbEditPayment.Image = My.Resources.Resources.bar_chart
        Me.tsbEditPayment.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbEditPayment.Name = "tsbEditPayment"
        Me.tsbEditPayment.Size = New System.Drawing.Size(97, 65)
        Me.tsbEditPayment.Text = "Edit Payment"
        Me.tsbEditPayment.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbEditPayment.ToolTipText = "Edit Payment"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(97, 6)
        '
        'tsbAddPayment
        '
        Me.tsbAddPayment.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbAddPayment.Image = My.Resources.Resources.bar_chart_add
        Me.tsbAddPayment.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAddPayment.Name = "tsbAddPayment"
        Me.tsbAddPayment.Size = New System.Drawing.Size(97, 52)
        Me.tsbAddPayment.Text = "ToolStripButton1"
        Me.tsbAddPayment.ToolTipText = "Add New Payment"
        Me.tsbAddPayment.Visible = False
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(97, 6)
        Me.ToolStripSeparator10.Visible = False
        '
        'tsbDeletePayment
        '
        Me.tsbDeletePayment.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbDeletePayment.Image = My.Resources.Resources.bar_chart_remove
        Me.tsbDeletePayment.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbDeletePayment.Name = "tsbDeletePayment"
        Me.tsbDeletePayment.Size = New System.Drawing.Size(97, 52)
        Me.tsbDeletePayment.Text = "tsbItemDelete"
        Me.tsbDeletePayment.ToolTipText = "Delete Payment"
        Me.tsbDeletePayment.Visible = False
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(97, 6)
        Me.ToolStripSeparator12.Visible = False
        '
        'UltraTabPageControl8
        '
        Me.UltraTabPageControl8.Controls.Add(Me.pnGrid)
        Me.UltraTabPageControl8.Controls.Add(Me.Panel2)
        Me.UltraTabPageControl8.Location = New System.Drawing.Point(1, 38)
        Me.UltraTabPageControl8.Name = "UltraTabPageControl8"
        Me.UltraTabPageControl8.Padding = New System.Windows.Forms.Padding(5)
        Me.UltraTabPageControl8.Size = New System.Drawing.Size(781, 273)
        '
        'pnGrid
        '
        Me.pnGrid.BackColor = System.Drawing.Color.Transparent
        Me.pnGrid.Controls.Add(Me.ugQuoteResults)
        Me.pnGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnGrid.Location = New System.Drawing.Point(104, 5)
        Me.pnGrid.Name = "pnGrid"
        Me.pnGrid.Size = New System.Drawing.Size(672, 263)
        Me.pnGrid.TabIndex = 8
        '
        'ugQuoteResults
        '
        Me.ugQuoteResults.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance2.BackColor = System.Drawing.Color.White
        Me.ugQuoteResults.DisplayLayout.Appearance = Appearance2
        Me.ugQuoteResults.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.ugQuoteResults.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugQuoteResults.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance7.BackColor = System.Drawing.Color.Transparent
        Me.ugQuoteResults.DisplayLayout.Override.CardAreaAppearance = Appearance7
        Me.ugQuoteResults.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.ugQuoteResults.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance9.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.FontData.Name = "Arial"
        Appearance9.FontData.SizeInPoints = 10.0!
        Appearance9.ForeColor = System.Drawing.Color.White
        Appearance9.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ugQuoteResults.DisplayLayout.Override.HeaderAppearance = Appearance9
        Me.ugQuoteResults.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance10.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugQuoteResults.DisplayLayout.Override.RowSelectorAppearance = Appearance10
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance6.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugQuoteResults.DisplayLayout.Override.SelectedRowAppearance = Appearance6
        Me.ugQuoteResults.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugQuoteResults.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugQuoteResults.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.ugQuoteResults.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.ugQuoteResults.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ugQuoteResults.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.ugQuoteResults.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ugQuoteResults.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ugQuoteResults.Location = New System.Drawing.Point(0, 0)
        Me.ugQuoteResults.Name = "ugQuoteResults"
        Me.ugQuoteResults.Size = New System.Drawing.Size(672, 263)
        Me.ugQuoteResults.TabIndex = 6
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.ToolStrip2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(5, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(99, 263)
        Me.Panel2.TabIndex = 7
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbEditQuote, Me.ToolStripSeparator8, Me.tsbAddQuote1, Me.ToolStripSeparator13})
        Me.ToolStrip2.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip2.Size = New System.Drawing.Size(99, 263)
        Me.ToolStrip2.TabIndex = 3
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'tsbEditQuote
        '
        Me.tsbEditQuote.Image = My.Resources.Resources.to_do_list
        Me.tsbEditQuote.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbEditQuote.Name = "tsbEditQuote"
        Me.tsbEditQuote.Size = New System.Drawing.Size(97, 65)
        Me.tsbEditQuote.Text = "Edit Quote"
        Me.tsbEditQuote.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbEditQuote.ToolTipText = "Edit Quote"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(97, 6)
        '
        'tsbAddQuote1
        '
        Me.tsbAddQuote1.Image = My.Resources.Resources.todo_list_add
        Me.tsbAddQuote1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAddQuote1.Name = "tsbAddQuote1"
        Me.tsbAddQuote1.Size = New System.Drawing.Size(97, 65)
        Me.tsbAddQuote1.Text = "Add New Quote"
        Me.tsbAddQuote1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbAddQuote1.ToolTipText = "Add New Quote"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(97, 6)
        '
        'UltraTabPageControl10
        '
        Me.UltraTabPageControl10.Controls.Add(Me.ugCredits)
        Me.UltraTabPageControl10.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl10.Name = "UltraTabPageControl10"
        Me.UltraTabPageControl10.Padding = New System.Windows.Forms.Padding(3)
        Me.UltraTabPageControl10.Size = New System.Drawing.Size(781, 273)
        '
        'ugCredits
        '
        Me.ugCredits.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance4.BackColor = System.Drawing.Color.White
        Me.ugCredits.DisplayLayout.Appearance = Appearance4
        Me.ugCredits.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.ugCredits.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugCredits.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance20.BackColor = System.Drawing.Color.Transparent
        Me.ugCredits.DisplayLayout.Override.CardAreaAppearance = Appearance20
        Me.ugCredits.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.ugCredits.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 10.0!
        Appearance5.ForeColor = System.Drawing.Color.White
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ugCredits.DisplayLayout.Override.HeaderAppearance = Appearance5
        Me.ugCredits.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance12.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugCredits.DisplayLayout.Override.RowSelectorAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance13.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugCredits.DisplayLayout.Override.SelectedRowAppearance = Appearance13
        Me.ugCredits.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugCredits.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugCredits.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.ugCredits.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.ugCredits.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ugCredits.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.ugCredits.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ugCredits.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ugCredits.Location = New System.Drawing.Point(3, 3)
        Me.ugCredits.Name = "ugCredits"
        Me.ugCredits.Size = New System.Drawing.Size(775, 267)
        Me.ugCredits.TabIndex = 5
        '
        'UltraTabPageControl11
        '
        Me.UltraTabPageControl11.Controls.Add(Me.ugRefunds)
        Me.UltraTabPageControl11.Location = New System.Drawing.Point(-10000, -10000)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
