Partial Class frmSettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSettings))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.UltraTabPageControl11 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.txtEmailInvoiceBody = New HTML_Editor.HTMLEditor
        Me.cmdTestEmail = New System.Windows.Forms.Button
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtEmailInvoiceSubject = New System.Windows.Forms.TextBox
        Me.txtEmailInvoiceFrom = New System.Windows.Forms.TextBox
        Me.UltraTabPageControl12 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.txtEmailStatementBody = New HTML_Editor.HTMLEditor
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtEmailStatementSubject = New System.Windows.Forms.TextBox
        Me.txtEmailStatementFrom = New System.Windows.Forms.TextBox
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox
        Me.UltraGroupBox18 = New Infragistics.Win.Misc.UltraGroupBox
        Me.pbLogo = New System.Windows.Forms.PictureBox
        Me.UltraGroupBox17 = New Infragistics.Win.Misc.UltraGroupBox
        Me.cmdSelectImage = New System.Windows.Forms.Button
        Me.txtLogoLocation = New System.Windows.Forms.TextBox
        Me.UltraGroupBox42 = New Infragistics.Win.Misc.UltraGroupBox
        Me.txtEnvelopeAddress = New System.Windows.Forms.TextBox
        Me.UltraGroupBox41 = New Infragistics.Win.Misc.UltraGroupBox
        Me.txtBannerPhone = New System.Windows.Forms.TextBox
        Me.txtBannerAddress = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.chkIncludeOnInvoice = New System.Windows.Forms.CheckBox
        Me.lblCompanyName = New System.Windows.Forms.Label
        Me.txtCompanyName = New System.Windows.Forms.TextBox
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraGroupBox10 = New Infragistics.Win.Misc.UltraGroupBox
        Me.cboDefaultProductsSortOrder = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label12 = New System.Windows.Forms.Label
        Me.chkDisableProductsInDropDowns = New System.Windows.Forms.CheckBox
        Me.UltraGroupBox9 = New Infragistics.Win.Misc.UltraGroupBox
        Me.chkStateAutoSave = New System.Windows.Forms.CheckBox
        Me.UltraGroupBox8 = New Infragistics.Win.Misc.UltraGroupBox
        Me.chkCustomerMailingList = New System.Windows.Forms.CheckBox
        Me.chkCustomerEmailInvoice = New System.Windows.Forms.CheckBox
        Me.chkCustomerUpdateFromInvoiceAndQuotes = New System.Windows.Forms.CheckBox
        Me.chkCustomerTaxExempt = New System.Windows.Forms.CheckBox
        Me.chkCustomerAlwaysForwardBalances = New System.Windows.Forms.CheckBox
        Me.chkCustomerPenalizeBalanceForward = New System.Windows.Forms.CheckBox
        Me.chkCustomerPaperInvoice = New System.Windows.Forms.CheckBox
        Me.UltraGroupBox7 = New Infragistics.Win.Misc.UltraGroupBox
        Me.txtDefaultCountryDefault = New System.Windows.Forms.TextBox
        Me.UltraGroupBox6 = New Infragistics.Win.Misc.UltraGroupBox
        Me.chkShowPaidInvOnStatements = New System.Windows.Forms.CheckBox
        Me.chkShowUnpaidInvOnStatements = New System.Windows.Forms.CheckBox
        Me.chkShowInvItemOnStatement = New System.Windows.Forms.CheckBox
        Me.UltraGroupBox4 = New Infragistics.Win.Misc.UltraGroupBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtDateFormat = New System.Windows.Forms.TextBox
        Me.UltraGroupBox3 = New Infragistics.Win.Misc.UltraGroupBox
        Me.chkRandomQuoteNumbers = New System.Windows.Forms.CheckBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtCustomerNumberPrefix = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtQuoteNumberPrefix = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtInvoiceNumberPrefix = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtNextCustomerNumber = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtNextQuoteNumber = New System.Windows.Forms.TextBox
        Me.lblContactFirstName = New System.Windows.Forms.Label
        Me.txtNextInvoiceNumber = New System.Windows.Forms.TextBox
        Me.chkRandomCustomerNumbers = New System.Windows.Forms.CheckBox
        Me.chkRandomInvoiceNumbers = New System.Windows.Forms.CheckBox
        Me.UltraGroupBox2 = New Infragistics.Win.Misc.UltraGroupBox
        Me.chkDontNotifyUpdates = New System.Windows.Forms.CheckBox
        Me.chkConfirmExit = New System.Windows.Forms.CheckBox
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraGroupBox13 = New Infragistics.Win.Misc.UltraGroupBox
        Me.UltraTabControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.UltraGroupBox12 = New Infragistics.Win.Misc.UltraGroupBox
        Me.chkEmailAttachImageInvoice = New System.Windows.Forms.CheckBox
        Me.chkEmailAttachTextInvoice = New System.Windows.Forms.CheckBox
        Me.chkEmailAttachPDFInvoice = New System.Windows.Forms.CheckBox
        Me.chkEmailSendInvoiceAsEmail = New System.Windows.Forms.CheckBox
        Me.UltraGroupBox11 = New Infragistics.Win.Misc.UltraGroupBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.cboEmailPresets = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.chkEmailUseSSL = New System.Windows.Forms.CheckBox
        Me.chkEmailUseCRAM = New System.Windows.Forms.CheckBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtEmailPassword = New System.Windows.Forms.TextBox
        Me.txtEmailUserName = New System.Windows.Forms.TextBox
        Me.lblContactLastName = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtEmailServerPort = New System.Windows.Forms.TextBox
        Me.txtEmailSMTPServer = New System.Windows.Forms.TextBox
        Me.UltraTabPageControl5 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraGroupBox16 = New Infragistics.Win.Misc.UltraGroupBox
        Me.UltraGroupBox15 = New Infragistics.Win.Misc.UltraGroupBox
        Me.UltraGroupBox14 = New Infragistics.Win.Misc.UltraGroupBox
        Me.UltraTabPageControl6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraGroupBox5 = New Infragistics.Win.Misc.UltraGroupBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.cboExempt = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.txtTax2 = New System.Windows.Forms.TextBox
        Me.txtTax1 = New System.Windows.Forms.TextBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.cboPaymentType = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label70 = New System.Windows.Forms.Label
        Me.cboPaymentTerms = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label71 = New System.Windows.Forms.Label
        Me.cboInvoiceTemplate = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label72 = New System.Windows.Forms.Label
        Me.UltraGroupBox43 = New Infragistics.Win.Misc.UltraGroupBox
        Me.lblBalance = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.lbl120Days = New System.Windows.Forms.Label
        Me.lbl90Days = New System.Windows.Forms.Label
        Me.lbl60Days = New System.Windows.Forms.Label
        Me.lbl30Days = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.txtCustConWebsite = New System.Windows.Forms.TextBox
        Me.txtCustConCell = New System.Windows.Forms.MaskedTextBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.txtCustConOffice = New System.Windows.Forms.MaskedTextBox
        Me.txtCustConPhone = New System.Windows.Forms.MaskedTextBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.txtCustConEmail = New System.Windows.Forms.TextBox
        Me.txtCustBillPostal = New System.Windows.Forms.TextBox
        Me.txtCustBillState = New System.Windows.Forms.TextBox
        Me.txtCustBillCity = New System.Windows.Forms.TextBox
        Me.txtCustBillAddr1 = New System.Windows.Forms.TextBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.txtCustConCompany = New System.Windows.Forms.TextBox
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.txtCustConLast = New System.Windows.Forms.TextBox
        Me.txtCustConFirst = New System.Windows.Forms.TextBox
        Me.UltraTabPageControl7 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraGroupBox23 = New Infragistics.Win.Misc.UltraGroupBox
        Me.cboQuoteSearchType = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label29 = New System.Windows.Forms.Label
        Me.cboQuoteSearchField = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label30 = New System.Windows.Forms.Label
        Me.UltraGroupBox22 = New Infragistics.Win.Misc.UltraGroupBox
        Me.cboInvoiceSearchType = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label27 = New System.Windows.Forms.Label
        Me.cboInvoiceSearchField = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label28 = New System.Windows.Forms.Label
        Me.UltraGroupBox21 = New Infragistics.Win.Misc.UltraGroupBox
        Me.cboProductSearchType = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label25 = New System.Windows.Forms.Label
        Me.cboProductSearchField = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label26 = New System.Windows.Forms.Label
        Me.UltraGroupBox20 = New Infragistics.Win.Misc.UltraGroupBox
        Me.cboCustomerSearchType = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label24 = New System.Windows.Forms.Label
        Me.cboCustomerSearchField = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label23 = New System.Windows.Forms.Label
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraGroupBox26 = New Infragistics.Win.Misc.UltraGroupBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.txtInvoiceDisplayPastDue = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.txtInvoiceDisplayPO = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.txtInvoiceDisplayInvoiceNumber = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.txtInvoiceDisplayPayment = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.txtInvoiceDisplayTotal = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.txtInvoiceDisplayShipTo = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.txtInvoiceDisplayBillTo = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.txtInvoiceDisplayDate = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.txtInvoiceDisplayLineTotal = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.txtInvoiceDisplayLinePrice = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.txtInvoiceDisplayLocation = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.txtInvoiceDisplayShipping = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.txtInvoiceDisplaySalesRep = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.txtInvoiceDisplayTerms = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.txtInvoiceDisplayBalance = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.txtInvoiceDisplaySubTotal = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.txtInvoiceDisplayDueDate = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.txtInvoiceDisplayAccountNumbe = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.txtInvoiceDisplayQuantity = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.txtInvoiceDisplayDescription = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.txtInvoiceDisplaySKU = New System.Windows.Forms.TextBox
        Me.UltraGroupBox25 = New Infragistics.Win.Misc.UltraGroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.txtDefaultInvoiceNote = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.UltraGroupBox24 = New Infragistics.Win.Misc.UltraGroupBox
        Me.chkDontCreditRecurringInvoice = New System.Windows.Forms.CheckBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.cboDefaultInvoicePrinter = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label59 = New System.Windows.Forms.Label
        Me.cboDefaultEnvelopeAddress = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label56 = New System.Windows.Forms.Label
        Me.cboDefaultEnvelopePrinter = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label57 = New System.Windows.Forms.Label
        Me.cboDefaultStatementPrinter = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label58 = New System.Windows.Forms.Label
        Me.chkEmailAfterPayment = New System.Windows.Forms.CheckBox
        Me.chkPrintDueDates = New System.Windows.Forms.CheckBox
        Me.chkUpdateCustomerFromInvoice = New System.Windows.Forms.CheckBox
        Me.chkLinkAddresses = New System.Windows.Forms.CheckBox
        Me.chkPrintAfterPayment = New System.Windows.Forms.CheckBox
        Me.cboDefaultPaymentTerms = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label55 = New System.Windows.Forms.Label
        Me.cboDefaultPaymentType = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label53 = New System.Windows.Forms.Label
        Me.cboDefaultInvoiceTemplate = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label54 = New System.Windows.Forms.Label
        Me.UltraTabPageControl8 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraGroupBox29 = New Infragistics.Win.Misc.UltraGroupBox
        Me.rbTaxNearest100 = New System.Windows.Forms.RadioButton
        Me.rbTaxRoundDown = New System.Windows.Forms.RadioButton
        Me.rbTaxRoundUp = New System.Windows.Forms.RadioButton
        Me.UltraGroupBox28 = New Infragistics.Win.Misc.UltraGroupBox
        Me.chkTaxProductsTaxRate2 = New System.Windows.Forms.CheckBox
        Me.chkTaxProductsTaxRate1 = New System.Windows.Forms.CheckBox
        Me.UltraGroupBox27 = New Infragistics.Win.Misc.UltraGroupBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.chkTaxTotal = New System.Windows.Forms.CheckBox
        Me.chkTax2IncShipping = New System.Windows.Forms.CheckBox
        Me.chkTax1IncShipping = New System.Windows.Forms.CheckBox
        Me.chkTaxApplyTax2IncTax1 = New System.Windows.Forms.CheckBox
        Me.chkTaxShowTax2 = New System.Windows.Forms.CheckBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.txtTax2Description = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.txtTaxRate2 = New System.Windows.Forms.TextBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.txtTax1Description = New System.Windows.Forms.TextBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.txtTaxRate1 = New System.Windows.Forms.TextBox
        Me.UltraTabPageControl9 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraGroupBox30 = New Infragistics.Win.Misc.UltraGroupBox
        Me.UltraGroupBox31 = New Infragistics.Win.Misc.UltraGroupBox
        Me.UltraGroupBox32 = New Infragistics.Win.Misc.UltraGroupBox
        Me.UltraGroupBox33 = New Infragistics.Win.Misc.UltraGroupBox
        Me.UltraGroupBox34 = New Infragistics.Win.Misc.UltraGroupBox
        Me.UltraGroupBox35 = New Infragistics.Win.Misc.UltraGroupBox
        Me.UltraGroupBox36 = New Infragistics.Win.Misc.UltraGroupBox
        Me.UltraTabPageControl10 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraGroupBox38 = New Infragistics.Win.Misc.UltraGroupBox
        Me.Label93 = New System.Windows.Forms.Label
        Me.txtQuoteDisplayAccountNumbe = New System.Windows.Forms.TextBox
        Me.Label92 = New System.Windows.Forms.Label
        Me.txtQuoteDisplayDateValidUntil = New System.Windows.Forms.TextBox
        Me.Label94 = New System.Windows.Forms.Label
        Me.txtQuoteDisplayQuoteNumber = New System.Windows.Forms.TextBox
        Me.Label97 = New System.Windows.Forms.Label
        Me.txtQuoteDisplayTotal = New System.Windows.Forms.TextBox
        Me.Label100 = New System.Windows.Forms.Label
        Me.txtQuoteDisplayDate = New System.Windows.Forms.TextBox
        Me.Label101 = New System.Windows.Forms.Label
        Me.txtQuoteDisplayLineTotal = New System.Windows.Forms.TextBox
        Me.Label102 = New System.Windows.Forms.Label
        Me.txtQuoteDisplayLinePrice = New System.Windows.Forms.TextBox
        Me.Label108 = New System.Windows.Forms.Label
        Me.txtQuoteDisplaySubTotal = New System.Windows.Forms.TextBox
        Me.Label111 = New System.Windows.Forms.Label
        Me.txtQuoteDisplayQuantity = New System.Windows.Forms.TextBox
        Me.Label112 = New System.Windows.Forms.Label
        Me.txtQuoteDisplayDescription = New System.Windows.Forms.TextBox
        Me.Label113 = New System.Windows.Forms.Label
        Me.txtQuoteDisplaySKU = New System.Windows.Forms.TextBox
        Me.UltraGroupBox37 = New Infragistics.Win.Misc.UltraGroupBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.txtDefaultQuoteNote = New System.Windows.Forms.TextBox
        Me.Label91 = New System.Windows.Forms.Label
        Me.UltraGroupBox19 = New Infragistics.Win.Misc.UltraGroupBox
        Me.Button7 = New System.Windows.Forms.Button
        Me.cboDefaultQuotePrinter = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label90 = New System.Windows.Forms.Label
        Me.cboDefaultQuoteTemplate = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Label96 = New System.Windows.Forms.Label
        Me.pnMain = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.utcCustomers = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.tsFormMenu = New System.Windows.Forms.ToolStrip
        Me.tsbEdit = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbReload = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbBackup = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbRestoreBackup = New System.Windows.Forms.ToolStripButton
        Me.tsbClose = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbHelp = New System.Windows.Forms.ToolStripButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Header1 = New PureComponents.EntrySet.Controls.Header
        Me.FileOpenDlg = New System.Windows.Forms.OpenFileDialog
        Me.UltraTabPageControl13 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.txtEmailQuoteBody = New HTML_Editor.HTMLEditor
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.txtEmailQuoteSubject = New System.Windows.Forms.TextBox
        Me.txtEmailQuoteFrom = New System.Windows.Forms.TextBox
        Me.UltraTabPageControl11.SuspendLayout()
        Me.UltraTabPageControl12.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        CType(Me.UltraGroupBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox18.SuspendLayout()
        CType(Me.pbLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox17.SuspendLayout()
        CType(Me.UltraGroupBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox42.SuspendLayout()
        CType(Me.UltraGroupBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox41.SuspendLayout()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.UltraGroupBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox10.SuspendLayout()
        CType(Me.cboDefaultProductsSortOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox9.SuspendLayout()
        CType(Me.UltraGroupBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox8.SuspendLayout()
        CType(Me.UltraGroupBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox7.SuspendLayout()
        CType(Me.UltraGroupBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox6.SuspendLayout()
        CType(Me.UltraGroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox4.SuspendLayout()
        CType(Me.UltraGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox3.SuspendLayout()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox2.SuspendLayout()
        Me.UltraTabPageControl4.SuspendLayout()
        CType(Me.UltraGroupBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox13.SuspendLayout()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl1.SuspendLayout()
        CType(Me.UltraGroupBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox12.SuspendLayout()
        CType(Me.UltraGroupBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox11.SuspendLayout()
        CType(Me.cboEmailPresets, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl5.SuspendLayout()
        CType(Me.UltraGroupBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl6.SuspendLayout()
        CType(Me.UltraGroupBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox5.SuspendLayout()
        CType(Me.cboExempt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPaymentType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPaymentTerms, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboInvoiceTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox43.SuspendLayout()
        Me.UltraTabPageControl7.SuspendLayout()
        CType(Me.UltraGroupBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox23.SuspendLayout()
        CType(Me.cboQuoteSearchType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboQuoteSearchField, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox22.SuspendLayout()
        CType(Me.cboInvoiceSearchType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboInvoiceSearchField, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox21.SuspendLayout()
        CType(Me.cboProductSearchType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboProductSearchField, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox20.SuspendLayout()
        CType(Me.cboCustomerSearchType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCustomerSearchField, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl3.SuspendLayout()
        CType(Me.UltraGroupBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox26.SuspendLayout()
        CType(Me.UltraGroupBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox25.SuspendLayout()
        CType(Me.UltraGroupBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox24.SuspendLayout()
        CType(Me.cboDefaultInvoicePrinter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboDefaultEnvelopeAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboDefaultEnvelopePrinter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboDefaultStatementPrinter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboDefaultPaymentTerms, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboDefaultPaymentType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboDefaultInvoiceTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl8.SuspendLayout()
        CType(Me.UltraGroupBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox29.SuspendLayout()
        CType(Me.UltraGroupBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox28.SuspendLayout()
        CType(Me.UltraGroupBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox27.SuspendLayout()
        Me.UltraTabPageControl9.SuspendLayout()
        CType(Me.UltraGroupBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl10.SuspendLayout()
        CType(Me.UltraGroupBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox38.SuspendLayout()
        CType(Me.UltraGroupBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox37.SuspendLayout()
        CType(Me.UltraGroupBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox19.SuspendLayout()
        CType(Me.cboDefaultQuotePrinter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboDefaultQuoteTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnMain.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.utcCustomers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utcCustomers.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.tsFormMenu.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.UltraTabPageControl13.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl11
        '
        Me.UltraTabPageControl11.Controls.Add(Me.txtEmailInvoiceBody)
        Me.UltraTabPageControl11.Controls.Add(Me.cmdTestEmail)
        Me.UltraTabPageControl11.Controls.Add(Me.Label19)
        Me.UltraTabPageControl11.Controls.Add(Me.Label17)
        Me.UltraTabPageControl11.Controls.Add(Me.Label18)
        Me.UltraTabPageControl11.Controls.Add(Me.txtEmailInvoiceSubject)
        Me.UltraTabPageControl11.Controls.Add(Me.txtEmailInvoiceFrom)
        Me.UltraTabPageControl11.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl11.Name = "UltraTabPageControl11"
        Me.UltraTabPageControl11.Size = New System.Drawing.Size(700, 229)
        '
        'txtEmailInvoiceBody
        '
        Me.txtEmailInvoiceBody.HTMLText = resources.GetString("txtEmailInvoiceBody.HTMLText")
        Me.txtEmailInvoiceBody.Location = New System.Drawing.Point(2, 69)
        Me.txtEmailInvoiceBody.Name = "txtEmailInvoiceBody"
        Me.txtEmailInvoiceBody.Size = New System.Drawing.Size(695, 157)
        Me.txtEmailInvoiceBody.TabIndex = 118
        '
        'cmdTestEmail
        '
        Me.cmdTestEmail.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdTestEmail.Location = New System.Drawing.Point(600, 3)
        Me.cmdTestEmail.Name = "cmdTestEmail"
        Me.cmdTestEmail.Size = New System.Drawing.Size(97, 41)
        Me.cmdTestEmail.TabIndex = 117
        Me.cmdTestEmail.Text = "Send Test Email"
        Me.cmdTestEmail.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(2, 50)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(152, 16)
        Me.Label19.TabIndex = 110
        Me.Label19.Text = "Invoice Email Body"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(179, 6)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(173, 16)
        Me.Label17.TabIndex = 108
        Me.Label17.Text = "Invoice Subject"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(2, 6)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(152, 16)
        Me.Label18.TabIndex = 107
        Me.Label18.Text = "Invoice From"
        '
        'txtEmailInvoiceSubject
        '
        Me.txtEmailInvoiceSubject.BackColor = System.Drawing.Color.White
        Me.txtEmailInvoiceSubject.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmailInvoiceSubject.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmailInvoiceSubject.Location = New System.Drawing.Point(179, 22)
        Me.txtEmailInvoiceSubject.Name = "txtEmailInvoiceSubject"
        Me.txtEmailInvoiceSubject.Size = New System.Drawing.Size(415, 23)
        Me.txtEmailInvoiceSubject.TabIndex = 106
        '
        'txtEmailInvoiceFrom
        '
        Me.txtEmailInvoiceFrom.BackColor = System.Drawing.Color.White
        Me.txtEmailInvoiceFrom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmailInvoiceFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmailInvoiceFrom.Location = New System.Drawing.Point(2, 22)
        Me.txtEmailInvoiceFrom.Name = "txtEmailInvoiceFrom"
        Me.txtEmailInvoiceFrom.Size = New System.Drawing.Size(171, 23)
        Me.txtEmailInvoiceFrom.TabIndex = 105
        '
        'UltraTabPageControl12
        '
        Me.UltraTabPageControl12.Controls.Add(Me.txtEmailStatementBody)
        Me.UltraTabPageControl12.Controls.Add(Me.Label20)
        Me.UltraTabPageControl12.Controls.Add(Me.Label21)
        Me.UltraTabPageControl12.Controls.Add(Me.Label22)
        Me.UltraTabPageControl12.Controls.Add(Me.txtEmailStatementSubject)
        Me.UltraTabPageControl12.Controls.Add(Me.txtEmailStatementFrom)
        Me.UltraTabPageControl12.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl12.Name = "UltraTabPageControl12"
        Me.UltraTabPageControl12.Size = New System.Drawing.Size(700, 229)
        '
        'txtEmailStatementBody
        '
        Me.txtEmailStatementBody.HTMLText = resources.GetString("txtEmailStatementBody.HTMLText")
        Me.txtEmailStatementBody.Location = New System.Drawing.Point(4, 72)
        Me.txtEmailStatementBody.Name = "txtEmailStatementBody"
        Me.txtEmailStatementBody.Size = New System.Drawing.Size(695, 154)
        Me.txtEmailStatementBody.TabIndex = 123
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(1, 53)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(152, 16)
        Me.Label20.TabIndex = 122
        Me.Label20.Text = "Statement Email Body"
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(180, 11)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(173, 16)
        Me.Label21.TabIndex = 120
        Me.Label21.Text = "Statement Subject"
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(3, 11)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(152, 16)
        Me.Label22.TabIndex = 119
        Me.Label22.Text = "Statement From"
        '
        'txtEmailStatementSubject
        '
        Me.txtEmailStatementSubject.BackColor = System.Drawing.Color.White
        Me.txtEmailStatementSubject.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmailStatementSubject.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmailStatementSubject.Location = New System.Drawing.Point(180, 27)
        Me.txtEmailStatementSubject.Name = "txtEmailStatementSubject"
        Me.txtEmailStatementSubject.Size = New System.Drawing.Size(518, 23)
        Me.txtEmailStatementSubject.TabIndex = 118
        '
        'txtEmailStatementFrom
        '
        Me.txtEmailStatementFrom.BackColor = System.Drawing.Color.White
        Me.txtEmailStatementFrom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmailStatementFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmailStatementFrom.Location = New System.Drawing.Point(3, 27)
        Me.txtEmailStatementFrom.Name = "txtEmailStatementFrom"
        Me.txtEmailStatementFrom.Size = New System.Drawing.Size(171, 23)
        Me.txtEmailStatementFrom.TabIndex = 117
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.UltraGroupBox1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Padding = New System.Windows.Forms.Padding(10)
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(730, 449)
        '
        'UltraGroupBox1
        '
        Appearance1.BackColor = System.Drawing.Color.Transparent
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.SizeInPoints = 10.0!
        Me.UltraGroupBox1.Appearance = Appearance1
        Me.UltraGroupBox1.Controls.Add(Me.UltraGroupBox18)
        Me.UltraGroupBox1.Controls.Add(Me.UltraGroupBox17)
        Me.UltraGroupBox1.Controls.Add(Me.UltraGroupBox42)
        Me.UltraGroupBox1.Controls.Add(Me.UltraGroupBox41)
        Me.UltraGroupBox1.Controls.Add(Me.chkIncludeOnInvoice)
        Me.UltraGroupBox1.Controls.Add(Me.lblCompanyName)
        Me.UltraGroupBox1.Controls.Add(Me.txtCompanyName)
        Me.UltraGroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGroupBox1.Location = New System.Drawing.Point(10, 10)
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        Me.UltraGroupBox1.Size = New System.Drawing.Size(710, 429)
        Me.UltraGroupBox1.TabIndex = 0
        Me.UltraGroupBox1.Text = "Your Company Information"
        '
        'UltraGroupBox18
        '
        Appearance17.BackColor = System.Drawing.Color.Transparent
        Appearance17.FontData.BoldAsString = "True"
        Appearance17.FontData.SizeInPoints = 10.0!
        Me.UltraGroupBox18.Appearance = Appearance17
        Me.UltraGroupBox18.Controls.Add(Me.pbLogo)
        Me.UltraGroupBox18.Location = New System.Drawing.Point(532, 22)
        Me.UltraGroupBox18.Name = "UltraGroupBox18"
        Me.UltraGroupBox18.Size = New System.Drawing.Size(161, 226)
        Me.UltraGroupBox18.TabIndex = 79
        Me.UltraGroupBox18.Text = "Logo"
        '
        'pbLogo
        '
        Me.pbLogo.Location = New System.Drawing.Point(6, 27)
        Me.pbLogo.Name = "pbLogo"
        Me.pbLogo.Size = New System.Drawing.Size(149, 188)
        Me.pbLogo.TabIndex = 0
        Me.pbLogo.TabStop = False
        '
        'UltraGroupBox17
        '
        Appearance18.BackColor = System.Drawing.Color.Transparent
        Appearance18.FontData.BoldAsString = "True"
        Appearance18.FontData.SizeInPoints = 10.0!
        Me.UltraGroupBox17.Appearance = Appearance18
        Me.UltraGroupBox17.Controls.Add(Me.cmdSelectImage)
        Me.UltraGroupBox17.Controls.Add(Me.txtLogoLocation)
        Me.UltraGroupBox17.Location = New System.Drawing.Point(281, 254)
        Me.UltraGroupBox17.Name = "UltraGroupBox17"
        Me.UltraGroupBox17.Size = New System.Drawing.Size(412, 133)
        Me.UltraGroupBox17.TabIndex = 78
        Me.UltraGroupBox17.Text = "Select Ompany Logo"
        '
        'cmdSelectImage
        '
        Me.cmdSelectImage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdSelectImage.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdSelectImage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSelectImage.ForeColor = System.Drawing.Color.Blue
        Me.cmdSelectImage.Location = New System.Drawing.Point(278, 51)
        Me.cmdSelectImage.Name = "cmdSelectImage"
        Me.cmdSelectImage.Size = New System.Drawing.Size(128, 48)
        Me.cmdSelectImage.TabIndex = 75
        Me.cmdSelectImage.Text = "Select Image"
        Me.cmdSelectImage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSelectImage.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'txtLogoLocation
        '
        Me.txtLogoLocation.BackColor = System.Drawing.Color.White
        Me.txtLogoLocation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLogoLocation.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLogoLocation.Location = New System.Drawing.Point(6, 22)
        Me.txtLogoLocation.Name = "txtLogoLocation"
        Me.txtLogoLocation.Size = New System.Drawing.Size(400, 23)
        Me.txtLogoLocation.TabIndex = 74
        '
        'UltraGroupBox42
        '
        Appearance20.BackColor = System.Drawing.Color.Transparent
        Appearance20.FontData.BoldAsString = "True"
        Appearance20.FontData.SizeInPoints = 10.0!
        Me.UltraGroupBox42.Appearance = Appearance20
        Me.UltraGroupBox42.Controls.Add(Me.txtEnvelopeAddress)
        Me.UltraGroupBox42.Location = New System.Drawing.Point(9, 254)
        Me.UltraGroupBox42.Name = "UltraGroupBox42"
        Me.UltraGroupBox42.Size = New System.Drawing.Size(266, 133)
        Me.UltraGroupBox42.TabIndex = 77
        Me.UltraGroupBox42.Text = "Envelope Return Address"
        '
        'txtEnvelopeAddress
        '
        Me.txtEnvelopeAddress.BackColor = System.Drawing.Color.White
        Me.txtEnvelopeAddress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEnvelopeAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnvelopeAddress.Location = New System.Drawing.Point(9, 25)
        Me.txtEnvelopeAddress.Multiline = True
        Me.txtEnvelopeAddress.Name = "txtEnvelopeAddress"
        Me.txtEnvelopeAddress.Size = New System.Drawing.Size(241, 97)
        Me.txtEnvelopeAddress.TabIndex = 76
        '
        'UltraGroupBox41
        '
        Appearance29.BackColor = System.Drawing.Color.Transparent
        Appearance29.FontData.BoldAsString = "True"
        Appearance29.FontData.SizeInPoints = 10.0!
        Me.UltraGroupBox41.Appearance = Appearance29
        Me.UltraGroupBox41.Controls.Add(Me.txtBannerPhone)
        Me.UltraGroupBox41.Controls.Add(Me.txtBannerAddress)
        Me.UltraGroupBox41.Controls.Add(Me.Label1)
        Me.UltraGroupBox41.Location = New System.Drawing.Point(9, 82)
        Me.UltraGroupBox41.Name = "UltraGroupBox41"
        Me.UltraGroupBox41.Size = New System.Drawing.Size(517, 166)
        Me.UltraGroupBox41.TabIndex = 76
        Me.UltraGroupBox41.Text = "Company Banners"
        '
        'txtBannerPhone
        '
        Me.txtBannerPhone.BackColor = System.Drawing.Color.White
        Me.txtBannerPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBannerPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBannerPhone.Location = New System.Drawing.Point(261, 59)
        Me.txtBannerPhone.Multiline = True
        Me.txtBannerPhone.Name = "txtBannerPhone"
        Me.txtBannerPhone.Size = New System.Drawing.Size(241, 97)
        Me.txtBannerPhone.TabIndex = 77
        '
        'txtBannerAddress
        '
        Me.txtBannerAddress.BackColor = System.Drawing.Color.White
        Me.txtBannerAddress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBannerAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBannerAddress.Location = New System.Drawing.Point(9, 59)
        Me.txtBannerAddress.Multiline = True
        Me.txtBannerAddress.Name = "txtBannerAddress"
        Me.txtBannerAddress.Size = New System.Drawing.Size(241, 97)
        Me.txtBannerAddress.TabIndex = 76
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(6, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(496, 33)
        Me.Label1.TabIndex = 75
        Me.Label1.Text = "The company banners are displayed below the company anme and invoice image. Use th" & _
            "ese areas to detail YOUR company phone numbers, email addresses, etc."
        '
        'chkIncludeOnInvoice
        '
        Me.chkIncludeOnInvoice.AutoSize = True
        Me.chkIncludeOnInvoice.Location = New System.Drawing.Point(124, 59)
        Me.chkIncludeOnInvoice.Name = "chkIncludeOnInvoice"
        Me.chkIncludeOnInvoice.Size = New System.Drawing.Size(199, 17)
        Me.chkIncludeOnInvoice.TabIndex = 75
        Me.chkIncludeOnInvoice.Text = "Include Company Name On Invoices"
        Me.chkIncludeOnInvoice.UseVisualStyleBackColor = True
        '
        'lblCompanyName
        '
        Me.lblCompanyName.BackColor = System.Drawing.Color.Transparent
        Me.lblCompanyName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompanyName.ForeColor = System.Drawing.Color.Black
        Me.lblCompanyName.Location = New System.Drawing.Point(22, 33)
        Me.lblCompanyName.Name = "lblCompanyName"
        Me.lblCompanyName.Size = New System.Drawing.Size(85, 16)
        Me.lblCompanyName.TabIndex = 74
        Me.lblCompanyName.Text = "Company Name"
        '
        'txtCompanyName
        '
        Me.txtCompanyName.BackColor = System.Drawing.Color.White
        Me.txtCompanyName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCompanyName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompanyName.Location = New System.Drawing.Point(113, 29)
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.Size = New System.Drawing.Size(387, 23)
        Me.txtCompanyName.TabIndex = 73
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.UltraGroupBox10)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraGroupBox9)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraGroupBox8)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraGroupBox7)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraGroupBox6)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraGroupBox4)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraGroupBox3)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraGroupBox2)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Padding = New System.Windows.Forms.Padding(5)
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(730, 449)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
    End Sub

End Class
