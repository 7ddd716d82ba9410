Partial Class frmInvoice
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Dim DateButton2 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInvoice))
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab7 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab8 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab13 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim HeaderStyle3 As PureComponents.EntrySet.Controls.HeaderStyle = New PureComponents.EntrySet.Controls.HeaderStyle()
        Dim ActiveBottomBorder3 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle()
        Dim ActiveLeftBorder3 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle()
        Dim ActiveRightBorder3 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle()
        Dim ActiveTopBorder3 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.utcCustomerInfo = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtPrintedOn = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtEmailedOn = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtCustomer_Email = New System.Windows.Forms.TextBox()
        Me.cmdViewStatement = New System.Windows.Forms.Button()
        Me.cmdViewCustomer = New System.Windows.Forms.Button()
        Me.ugAllCustomers = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.cboInvoiceTemplate = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ugbBillToInformation = New Infragistics.Win.Misc.UltraGroupBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.txtCustBillName = New System.Windows.Forms.TextBox()
        Me.txtCustBillAddr2 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txtCustBillPostal = New System.Windows.Forms.TextBox()
        Me.txtCustBillState = New System.Windows.Forms.TextBox()
        Me.txtCustBillCity = New System.Windows.Forms.TextBox()
        Me.txtCustBillAddr1 = New System.Windows.Forms.TextBox()
        Me.lblCompanyName = New System.Windows.Forms.Label()
        Me.txtCustConName = New System.Windows.Forms.TextBox()
        Me.utcShipTo = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.txtShipCosts = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtShipOther = New System.Windows.Forms.TextBox()
        Me.cboShipBy = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.chkShipSameBill = New System.Windows.Forms.CheckBox()
        Me.ugbShipToInformation = New Infragistics.Win.Misc.UltraGroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtCustShipToName = New System.Windows.Forms.TextBox()
        Me.txtCustShipToAddress2 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtCustShipToPostal = New System.Windows.Forms.TextBox()
        Me.txtCustShipToState = New System.Windows.Forms.TextBox()
        Me.txtCustShipToCity = New System.Windows.Forms.TextBox()
        Me.txtCustShipToAddress1 = New System.Windows.Forms.TextBox()
        Me.utcInvoiceSettings = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraGroupBox2 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtPONumber = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtTax2 = New System.Windows.Forms.TextBox()
        Me.txtTax1 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cboPaymentTerms = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.utcRecurring = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.utcItems = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.pnCustomerInvoices = New System.Windows.Forms.Panel()
        Me.ugItems = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.pnInvoiceItemsLeft = New System.Windows.Forms.Panel()
        Me.tsInvoiceOptions = New System.Windows.Forms.ToolStrip()
        Me.tsbEditInvoiceItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbAddInvoiceItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbDeleteInvoiceItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.utcPayments = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.pnPayments = New System.Windows.Forms.Panel()
        Me.ugPayments = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.pnPaymentsLeft = New System.Windows.Forms.Panel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsbEditPayment = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbAddPayment = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbDeletePayment = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.utcAttachedDocs = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.ugDocuments = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.utcEmailLog = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.ugEmailLog = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.utcNotes = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.txtNotes = New System.Windows.Forms.RichTextBox()
        Me.Sunset_EditBox2 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Rose_EditBox1 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Sunset_Label2 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Sunset_Container2 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Sky_Label2 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Rose_Label1 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Silver_EditBox2 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Gold_Label = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Wood_Label2 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Sky_Container2 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Silver_Label2 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Wood_Container2 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Gold_Label1 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Ocean_Container1 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Ocean_EditBox1 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Sky_Label = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Sky_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Wood_Label = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Wood_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Wood_Container = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Wood_EditBox2 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Rose_Container1 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Ocean_Label1 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Sunset_Label = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Sky_EditBox2 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Silver_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Ocean_Container = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Gold_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Ocean_Label = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Gold_Container = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Rose_Label = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Ocean_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Forest_Label = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Rose_Container = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Forest_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Forest_EditBox1 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Silver_Container = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Forest_Label1 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Gold_EditBox1 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Gold_Container1 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Forest_Container = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Forest_Container1 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Sunset_Container = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Sunset_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Sky_Container = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.pnRight = New System.Windows.Forms.Panel()
        Me.pnInvoiceStatus = New System.Windows.Forms.Panel()
        Me.lblBalance = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor()
        Me.lblPayments = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor()
        Me.lblTotal = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor()
        Me.lblShipping = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor()
        Me.lblTax2 = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor()
        Me.lblTax = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor()
        Me.lblSubTotal = New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.chkPrintDueDate = New System.Windows.Forms.CheckBox()
        Me.dtDateDue = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.dtInvoiceDate = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtInvoiceNumber = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.nRightMenu = New System.Windows.Forms.Panel()
        Me.tsFormMenu = New System.Windows.Forms.ToolStrip()
        Me.tsbEdit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbReload = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.tssbCustomerPrint = New System.Windows.Forms.ToolStripSplitButton()
        Me.tsmiPrintInvoice = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiPrintPackingSlip = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbEmailCustomer = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbVoidInvoice = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbDiscount = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbClose = New System.Windows.Forms.ToolStripButton()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.utcCustomers = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.UltraTabPageControl6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.pnMain = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.pnMainBottom = New System.Windows.Forms.Panel()
        Me.UltraTabControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.pnCustomerInfoTabs = New System.Windows.Forms.Panel()
        Me.pnInvoiceHeader = New System.Windows.Forms.Panel()
        Me.hdrInvoice = New PureComponents.EntrySet.Controls.Header()
        Me.Rose_EditBox2 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Rose_Container2 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Ocean_Container2 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Silver_Container1 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Sunset_EditBox1 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Silver_EditBox1 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Sunset_Container1 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Silver_Label1 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Sky_EditBox1 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Sunset_Label1 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Silver_Label = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Wood_Container1 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Sky_Label1 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Rose_Label2 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Sky_Container1 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Gold_Label2 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Ocean_EditBox2 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Wood_Label1 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Ocean_Label2 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Forest_Container2 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Forest_EditBox2 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Forest_Label2 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Silver_Container2 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Gold_EditBox2 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Wood_EditBox1 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.Gold_Container2 = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.ugCustomerSearch = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.Rose_EditBox = New PureComponents.EntrySet.Controls.FormManagerStyle()
        Me.utcCustomerInfo.SuspendLayout()
        CType(Me.ugAllCustomers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboInvoiceTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ugbBillToInformation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ugbBillToInformation.SuspendLayout()
        Me.utcShipTo.SuspendLayout()
        CType(Me.txtShipCosts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboShipBy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ugbShipToInformation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ugbShipToInformation.SuspendLayout()
        Me.utcInvoiceSettings.SuspendLayout()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox2.SuspendLayout()
        CType(Me.cboPaymentTerms, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utcItems.SuspendLayout()
        Me.pnCustomerInvoices.SuspendLayout()
        CType(Me.ugItems, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnInvoiceItemsLeft.SuspendLayout()
        Me.tsInvoiceOptions.SuspendLayout()
        Me.utcPayments.SuspendLayout()
        Me.pnPayments.SuspendLayout()
        CType(Me.ugPayments, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnPaymentsLeft.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.utcAttachedDocs.SuspendLayout()
        CType(Me.ugDocuments, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utcEmailLog.SuspendLayout()
        CType(Me.ugEmailLog, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utcNotes.SuspendLayout()
        Me.pnRight.SuspendLayout()
        Me.pnInvoiceStatus.SuspendLayout()
        CType(Me.lblBalance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPayments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShipping, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTax2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSubTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateDue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInvoiceDate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.nRightMenu.SuspendLayout()
        Me.tsFormMenu.SuspendLayout()
        CType(Me.utcCustomers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utcCustomers.SuspendLayout()
        Me.pnMain.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.pnMainBottom.SuspendLayout()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl1.SuspendLayout()
        Me.pnCustomerInfoTabs.SuspendLayout()
        Me.pnInvoiceHeader.SuspendLayout()
        CType(Me.ugCustomerSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'utcCustomerInfo
        '
        Me.utcCustomerInfo.Controls.Add(Me.Label17)
        Me.utcCustomerInfo.Controls.Add(Me.txtPrintedOn)
        Me.utcCustomerInfo.Controls.Add(Me.Label16)
        Me.utcCustomerInfo.Controls.Add(Me.txtEmailedOn)
        Me.utcCustomerInfo.Controls.Add(Me.Label2)
        Me.utcCustomerInfo.Controls.Add(Me.txtCustomer_Email)
        Me.utcCustomerInfo.Controls.Add(Me.cmdViewStatement)
        Me.utcCustomerInfo.Controls.Add(Me.cmdViewCustomer)
        Me.utcCustomerInfo.Controls.Add(Me.ugAllCustomers)
        Me.utcCustomerInfo.Controls.Add(Me.cboInvoiceTemplate)
        Me.utcCustomerInfo.Controls.Add(Me.Label1)
        Me.utcCustomerInfo.Controls.Add(Me.ugbBillToInformation)
        Me.utcCustomerInfo.Controls.Add(Me.lblCompanyName)
        Me.utcCustomerInfo.Controls.Add(Me.txtCustConName)
        Me.utcCustomerInfo.Location = New System.Drawing.Point(-10000, -10000)
        Me.utcCustomerInfo.Name = "utcCustomerInfo"
        Me.utcCustomerInfo.Padding = New System.Windows.Forms.Padding(5)
        Me.utcCustomerInfo.Size = New System.Drawing.Size(645, 278)
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(166, 218)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(96, 16)
        Me.Label17.TabIndex = 133
        Me.Label17.Text = "Printed"
        '
        'txtPrintedOn
        '
        Me.txtPrintedOn.BackColor = System.Drawing.Color.Blue
        Me.txtPrintedOn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPrintedOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrintedOn.ForeColor = System.Drawing.Color.White
        Me.txtPrintedOn.Location = New System.Drawing.Point(166, 234)
        Me.txtPrintedOn.Name = "txtPrintedOn"
        Me.txtPrintedOn.Size = New System.Drawing.Size(144, 23)
        Me.txtPrintedOn.TabIndex = 132
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(6, 218)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(96, 16)
        Me.Label16.TabIndex = 131
        Me.Label16.Text = "Emailed"
        '
        'txtEmailedOn
        '
        Me.txtEmailedOn.BackColor = System.Drawing.Color.Blue
        Me.txtEmailedOn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmailedOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmailedOn.ForeColor = System.Drawing.Color.White
        Me.txtEmailedOn.Location = New System.Drawing.Point(6, 234)
        Me.txtEmailedOn.Name = "txtEmailedOn"
        Me.txtEmailedOn.Size = New System.Drawing.Size(154, 23)
        Me.txtEmailedOn.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(4, 122)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 16)
        Me.Label2.TabIndex = 120
        Me.Label2.Text = "Contact Email"
        '
        'txtCustomer_Email
        '
        Me.txtCustomer_Email.BackColor = System.Drawing.Color.White
        Me.txtCustomer_Email.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustomer_Email.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustomer_Email.Location = New System.Drawing.Point(6, 140)
        Me.txtCustomer_Email.Name = "txtCustomer_Email"
        Me.txtCustomer_Email.Size = New System.Drawing.Size(304, 23)
        Me.txtCustomer_Email.TabIndex = 2
        '
        'cmdViewStatement
        '
        Me.cmdViewStatement.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdViewStatement.Location = New System.Drawing.Point(180, 8)
        Me.cmdViewStatement.Name = "cmdViewStatement"
        Me.cmdViewStatement.Size = New System.Drawing.Size(130, 35)
        Me.cmdViewStatement.TabIndex = 118
        Me.cmdViewStatement.Text = "View Statement"
        Me.cmdViewStatement.UseVisualStyleBackColor = True
        '
        'cmdViewCustomer
        '
        Me.cmdViewCustomer.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdViewCustomer.Location = New System.Drawing.Point(6, 8)
        Me.cmdViewCustomer.Name = "cmdViewCustomer"
        Me.cmdViewCustomer.Size = New System.Drawing.Size(130, 35)
        Me.cmdViewCustomer.TabIndex = 117
        Me.cmdViewCustomer.Text = "View Customer"
        Me.cmdViewCustomer.UseVisualStyleBackColor = True
        '
        'ugAllCustomers
        '
        Me.ugAllCustomers.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ugAllCustomers.CheckedListSettings.CheckStateMember = ""
        Me.ugAllCustomers.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ugAllCustomers.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.ugAllCustomers.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ugAllCustomers.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugAllCustomers.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.ugAllCustomers.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.ugAllCustomers.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance14.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugAllCustomers.DisplayLayout.Override.RowSelectorAppearance = Appearance14
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance12.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugAllCustomers.DisplayLayout.Override.SelectedRowAppearance = Appearance12
        Me.ugAllCustomers.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugAllCustomers.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugAllCustomers.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.ugAllCustomers.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ugAllCustomers.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ugAllCustomers.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.ugAllCustomers.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ugAllCustomers.DisplayMember = "Customer"
        Me.ugAllCustomers.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.ugAllCustomers.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.ugAllCustomers.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ugAllCustomers.Location = New System.Drawing.Point(6, 49)
        Me.ugAllCustomers.Name = "ugAllCustomers"
        Me.ugAllCustomers.Size = New System.Drawing.Size(304, 23)
        Me.ugAllCustomers.TabIndex = 0
        Me.ugAllCustomers.ValueMember = "Customer_ID"
        '
        'cboInvoiceTemplate
        '
        Me.cboInvoiceTemplate.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cboInvoiceTemplate.CheckedListSettings.CheckStateMember = ""
        Me.cboInvoiceTemplate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cboInvoiceTemplate.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.cboInvoiceTemplate.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cboInvoiceTemplate.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboInvoiceTemplate.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboInvoiceTemplate.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Me.cboInvoiceTemplate.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance13.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboInvoiceTemplate.DisplayLayout.Override.RowSelectorAppearance = Appearance13
        Appearance42.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance42.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance42.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboInvoiceTemplate.DisplayLayout.Override.SelectedRowAppearance = Appearance42
        Me.cboInvoiceTemplate.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboInvoiceTemplate.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboInvoiceTemplate.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.cboInvoiceTemplate.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cboInvoiceTemplate.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboInvoiceTemplate.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboInvoiceTemplate.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboInvoiceTemplate.DisplayMember = "Template_Name"
        Me.cboInvoiceTemplate.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboInvoiceTemplate.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboInvoiceTemplate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboInvoiceTemplate.Location = New System.Drawing.Point(6, 188)
        Me.cboInvoiceTemplate.Name = "cboInvoiceTemplate"
        Me.cboInvoiceTemplate.Size = New System.Drawing.Size(304, 23)
        Me.cboInvoiceTemplate.TabIndex = 3
        Me.cboInvoiceTemplate.ValueMember = "Template_Name"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 171)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(133, 13)
        Me.Label1.TabIndex = 113
        Me.Label1.Text = "Email / Print Template"
        '
        'ugbBillToInformation
        '
        Appearance35.BackColor = System.Drawing.Color.Transparent
        Me.ugbBillToInformation.Appearance = Appearance35
        Me.ugbBillToInformation.Controls.Add(Me.Label53)
        Me.ugbBillToInformation.Controls.Add(Me.txtCustBillName)
        Me.ugbBillToInformation.Controls.Add(Me.txtCustBillAddr2)
        Me.ugbBillToInformation.Controls.Add(Me.Label29)
        Me.ugbBillToInformation.Controls.Add(Me.Label38)
        Me.ugbBillToInformation.Controls.Add(Me.Label39)
        Me.ugbBillToInformation.Controls.Add(Me.Label40)
        Me.ugbBillToInformation.Controls.Add(Me.txtCustBillPostal)
        Me.ugbBillToInformation.Controls.Add(Me.txtCustBillState)
        Me.ugbBillToInformation.Controls.Add(Me.txtCustBillCity)
        Me.ugbBillToInformation.Controls.Add(Me.txtCustBillAddr1)
        Me.ugbBillToInformation.Location = New System.Drawing.Point(318, 8)
        Me.ugbBillToInformation.Name = "ugbBillToInformation"
        Me.ugbBillToInformation.Size = New System.Drawing.Size(327, 249)
        Me.ugbBillToInformation.TabIndex = 1
        Me.ugbBillToInformation.Text = "Bill To Information"
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(6, 23)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(192, 16)
        Me.Label53.TabIndex = 134
        Me.Label53.Text = "Billing To Name"
        '
        'txtCustBillName
        '
        Me.txtCustBillName.BackColor = System.Drawing.Color.White
        Me.txtCustBillName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustBillName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustBillName.Location = New System.Drawing.Point(6, 39)
        Me.txtCustBillName.Multiline = True
        Me.txtCustBillName.Name = "txtCustBillName"
        Me.txtCustBillName.Size = New System.Drawing.Size(310, 23)
        Me.txtCustBillName.TabIndex = 0
        '
        'txtCustBillAddr2
        '
        Me.txtCustBillAddr2.BackColor = System.Drawing.Color.White
        Me.txtCustBillAddr2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustBillAddr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustBillAddr2.Location = New System.Drawing.Point(6, 103)
        Me.txtCustBillAddr2.Multiline = True
        Me.txtCustBillAddr2.Name = "txtCustBillAddr2"
        Me.txtCustBillAddr2.Size = New System.Drawing.Size(310, 23)
        Me.txtCustBillAddr2.TabIndex = 2
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(228, 132)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(88, 16)
        Me.Label29.TabIndex = 131
        Me.Label29.Text = "Postal"
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(166, 132)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(40, 16)
        Me.Label38.TabIndex = 130
        Me.Label38.Text = "State"
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(6, 132)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(96, 16)
        Me.Label39.TabIndex = 129
        Me.Label39.Text = "City"
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(6, 65)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(192, 16)
        Me.Label40.TabIndex = 128
        Me.Label40.Text = "Billing Address"
        '
        'txtCustBillPostal
        '
        Me.txtCustBillPostal.BackColor = System.Drawing.Color.White
        Me.txtCustBillPostal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustBillPostal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustBillPostal.Location = New System.Drawing.Point(228, 148)
        Me.txtCustBillPostal.Name = "txtCustBillPostal"
        Me.txtCustBillPostal.Size = New System.Drawing.Size(88, 23)
        Me.txtCustBillPostal.TabIndex = 5
        '
        'txtCustBillState
        '
        Me.txtCustBillState.BackColor = System.Drawing.Color.White
        Me.txtCustBillState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustBillState.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustBillState.Location = New System.Drawing.Point(166, 148)
        Me.txtCustBillState.Name = "txtCustBillState"
        Me.txtCustBillState.Size = New System.Drawing.Size(56, 23)
        Me.txtCustBillState.TabIndex = 4
        '
        'txtCustBillCity
        '
        Me.txtCustBillCity.BackColor = System.Drawing.Color.White
        Me.txtCustBillCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustBillCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustBillCity.Location = New System.Drawing.Point(6, 148)
        Me.txtCustBillCity.Name = "txtCustBillCity"
        Me.txtCustBillCity.Size = New System.Drawing.Size(154, 23)
        Me.txtCustBillCity.TabIndex = 3
        '
        'txtCustBillAddr1
        '
        Me.txtCustBillAddr1.BackColor = System.Drawing.Color.White
        Me.txtCustBillAddr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustBillAddr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustBillAddr1.Location = New System.Drawing.Point(6, 81)
        Me.txtCustBillAddr1.Multiline = True
        Me.txtCustBillAddr1.Name = "txtCustBillAddr1"
        Me.txtCustBillAddr1.Size = New System.Drawing.Size(310, 23)
        Me.txtCustBillAddr1.TabIndex = 1
        '
        'lblCompanyName
        '
        Me.lblCompanyName.BackColor = System.Drawing.Color.Transparent
        Me.lblCompanyName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompanyName.ForeColor = System.Drawing.Color.Black
        Me.lblCompanyName.Location = New System.Drawing.Point(5, 76)
        Me.lblCompanyName.Name = "lblCompanyName"
        Me.lblCompanyName.Size = New System.Drawing.Size(96, 16)
        Me.lblCompanyName.TabIndex = 112
        Me.lblCompanyName.Text = "Customer Name"
        '
        'txtCustConName
        '
        Me.txtCustConName.BackColor = System.Drawing.Color.White
        Me.txtCustConName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustConName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustConName.Location = New System.Drawing.Point(6, 94)
        Me.txtCustConName.Name = "txtCustConName"
        Me.txtCustConName.Size = New System.Drawing.Size(304, 23)
        Me.txtCustConName.TabIndex = 1
        '
        'utcShipTo
        '
        Me.utcShipTo.Controls.Add(Me.txtShipCosts)
        Me.utcShipTo.Controls.Add(Me.Label5)
        Me.utcShipTo.Controls.Add(Me.Label3)
        Me.utcShipTo.Controls.Add(Me.txtShipOther)
        Me.utcShipTo.Controls.Add(Me.cboShipBy)
        Me.utcShipTo.Controls.Add(Me.Label4)
        Me.utcShipTo.Controls.Add(Me.chkShipSameBill)
        Me.utcShipTo.Controls.Add(Me.ugbShipToInformation)
        Me.utcShipTo.Location = New System.Drawing.Point(-10000, -10000)
        Me.utcShipTo.Name = "utcShipTo"
        Me.utcShipTo.Padding = New System.Windows.Forms.Padding(5)
        Me.utcShipTo.Size = New System.Drawing.Size(645, 278)
        '
        'txtShipCosts
        '
        Me.txtShipCosts.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtShipCosts.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.txtShipCosts.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtShipCosts.Location = New System.Drawing.Point(450, 152)
        Me.txtShipCosts.Margin = New System.Windows.Forms.Padding(0)
        Me.txtShipCosts.MaskDisplayMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.IncludeLiterals
        Me.txtShipCosts.Name = "txtShipCosts"
        Me.txtShipCosts.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtShipCosts.Size = New System.Drawing.Size(178, 22)
        Me.txtShipCosts.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(447, 133)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 16)
        Me.Label5.TabIndex = 128
        Me.Label5.Text = "Ship Costs"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(447, 83)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 16)
        Me.Label3.TabIndex = 126
        Me.Label3.Text = "Ship Other"
        '
        'txtShipOther
        '
        Me.txtShipOther.BackColor = System.Drawing.Color.White
        Me.txtShipOther.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtShipOther.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtShipOther.Location = New System.Drawing.Point(450, 102)
        Me.txtShipOther.Name = "txtShipOther"
        Me.txtShipOther.Size = New System.Drawing.Size(178, 23)
        Me.txtShipOther.TabIndex = 2
        '
        'cboShipBy
        '
        Me.cboShipBy.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cboShipBy.CheckedListSettings.CheckStateMember = ""
        Me.cboShipBy.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance22.BackColor = System.Drawing.Color.White
        Me.cboShipBy.DisplayLayout.Appearance = Appearance22
        Me.cboShipBy.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.cboShipBy.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cboShipBy.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboShipBy.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance11.BackColor = System.Drawing.Color.Transparent
        Me.cboShipBy.DisplayLayout.Override.CardAreaAppearance = Appearance11
        Me.cboShipBy.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboShipBy.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance23.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance23.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance23.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance23.FontData.BoldAsString = "True"
        Appearance23.FontData.Name = "Arial"
        Appearance23.FontData.SizeInPoints = 10.0!
        Appearance23.ForeColor = System.Drawing.Color.White
        Appearance23.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cboShipBy.DisplayLayout.Override.HeaderAppearance = Appearance23
        Me.cboShipBy.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance19.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance19.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboShipBy.DisplayLayout.Override.RowSelectorAppearance = Appearance19
        Appearance21.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance21.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance21.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboShipBy.DisplayLayout.Override.SelectedRowAppearance = Appearance21
        Me.cboShipBy.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboShipBy.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboShipBy.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.cboShipBy.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cboShipBy.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboShipBy.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboShipBy.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboShipBy.DisplayMember = "Option_Name"
        Me.cboShipBy.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboShipBy.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboShipBy.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboShipBy.Location = New System.Drawing.Point(450, 54)
        Me.cboShipBy.Name = "cboShipBy"
        Me.cboShipBy.Size = New System.Drawing.Size(178, 23)
        Me.cboShipBy.TabIndex = 1
        Me.cboShipBy.ValueMember = "Ship_ID"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(447, 38)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 13)
        Me.Label4.TabIndex = 124
        Me.Label4.Text = "Ship By"
        '
        'chkShipSameBill
        '
        Me.chkShipSameBill.AutoSize = True
        Me.chkShipSameBill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkShipSameBill.Location = New System.Drawing.Point(121, 9)
        Me.chkShipSameBill.Name = "chkShipSameBill"
        Me.chkShipSameBill.Size = New System.Drawing.Size(189, 17)
        Me.chkShipSameBill.TabIndex = 0
        Me.chkShipSameBill.Text = "Same and Bill To Information"
        Me.chkShipSameBill.UseVisualStyleBackColor = True
        '
        'ugbShipToInformation
        '
        Appearance25.BackColor = System.Drawing.Color.Transparent
        Me.ugbShipToInformation.Appearance = Appearance25
        Me.ugbShipToInformation.Controls.Add(Me.Label18)
        Me.ugbShipToInformation.Controls.Add(Me.txtCustShipToName)
        Me.ugbShipToInformation.Controls.Add(Me.txtCustShipToAddress2)
        Me.ugbShipToInformation.Controls.Add(Me.Label19)
        Me.ugbShipToInformation.Controls.Add(Me.Label20)
        Me.ugbShipToInformation.Controls.Add(Me.Label21)
        Me.ugbShipToInformation.Controls.Add(Me.Label22)
        Me.ugbShipToInformation.Controls.Add(Me.txtCustShipToPostal)
        Me.ugbShipToInformation.Controls.Add(Me.txtCustShipToState)
        Me.ugbShipToInformation.Controls.Add(Me.txtCustShipToCity)
        Me.ugbShipToInformation.Controls.Add(Me.txtCustShipToAddress1)
        Me.ugbShipToInformation.Location = New System.Drawing.Point(13, 32)
        Me.ugbShipToInformation.Name = "ugbShipToInformation"
        Me.ugbShipToInformation.Size = New System.Drawing.Size(431, 212)
        Me.ugbShipToInformation.TabIndex = 1
        Me.ugbShipToInformation.Text = "Ship To Information"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(6, 29)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(192, 16)
        Me.Label18.TabIndex = 134
        Me.Label18.Text = "Ship To Name"
        '
        'txtCustShipToName
        '
        Me.txtCustShipToName.BackColor = System.Drawing.Color.White
        Me.txtCustShipToName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustShipToName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustShipToName.Location = New System.Drawing.Point(6, 45)
        Me.txtCustShipToName.Multiline = True
        Me.txtCustShipToName.Name = "txtCustShipToName"
        Me.txtCustShipToName.Size = New System.Drawing.Size(414, 23)
        Me.txtCustShipToName.TabIndex = 0
        '
        'txtCustShipToAddress2
        '
        Me.txtCustShipToAddress2.BackColor = System.Drawing.Color.White
        Me.txtCustShipToAddress2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustShipToAddress2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustShipToAddress2.Location = New System.Drawing.Point(6, 109)
        Me.txtCustShipToAddress2.Multiline = True
        Me.txtCustShipToAddress2.Name = "txtCustShipToAddress2"
        Me.txtCustShipToAddress2.Size = New System.Drawing.Size(414, 23)
        Me.txtCustShipToAddress2.TabIndex = 2
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(332, 138)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(88, 16)
        Me.Label19.TabIndex = 131
        Me.Label19.Text = "Postal"
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(270, 138)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(40, 16)
        Me.Label20.TabIndex = 130
        Me.Label20.Text = "State"
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(6, 138)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(96, 16)
        Me.Label21.TabIndex = 129
        Me.Label21.Text = "City"
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(6, 71)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(192, 16)
        Me.Label22.TabIndex = 128
        Me.Label22.Text = "Ship Address"
        '
        'txtCustShipToPostal
        '
        Me.txtCustShipToPostal.BackColor = System.Drawing.Color.White
        Me.txtCustShipToPostal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustShipToPostal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustShipToPostal.Location = New System.Drawing.Point(332, 154)
        Me.txtCustShipToPostal.Name = "txtCustShipToPostal"
        Me.txtCustShipToPostal.Size = New System.Drawing.Size(88, 23)
        Me.txtCustShipToPostal.TabIndex = 5
        '
        'txtCustShipToState
        '
        Me.txtCustShipToState.BackColor = System.Drawing.Color.White
        Me.txtCustShipToState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustShipToState.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustShipToState.Location = New System.Drawing.Point(270, 154)
        Me.txtCustShipToState.Name = "txtCustShipToState"
        Me.txtCustShipToState.Size = New System.Drawing.Size(56, 23)
        Me.txtCustShipToState.TabIndex = 4
        '
        'txtCustShipToCity
        '
        Me.txtCustShipToCity.BackColor = System.Drawing.Color.White
        Me.txtCustShipToCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustShipToCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustShipToCity.Location = New System.Drawing.Point(6, 154)
        Me.txtCustShipToCity.Name = "txtCustShipToCity"
        Me.txtCustShipToCity.Size = New System.Drawing.Size(258, 23)
        Me.txtCustShipToCity.TabIndex = 3
        '
        'txtCustShipToAddress1
        '
        Me.txtCustShipToAddress1.BackColor = System.Drawing.Color.White
        Me.txtCustShipToAddress1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustShipToAddress1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustShipToAddress1.Location = New System.Drawing.Point(6, 87)
        Me.txtCustShipToAddress1.Multiline = True
        Me.txtCustShipToAddress1.Name = "txtCustShipToAddress1"
        Me.txtCustShipToAddress1.Size = New System.Drawing.Size(414, 23)
        Me.txtCustShipToAddress1.TabIndex = 1
        '
        'utcInvoiceSettings
        '
        Me.utcInvoiceSettings.Controls.Add(Me.UltraGroupBox2)
        Me.utcInvoiceSettings.Location = New System.Drawing.Point(1, 38)
        Me.utcInvoiceSettings.Name = "utcInvoiceSettings"
        Me.utcInvoiceSettings.Size = New System.Drawing.Size(645, 278)
        '
        'UltraGroupBox2
        '
        Appearance74.BackColor = System.Drawing.Color.Transparent
        Appearance74.FontData.BoldAsString = "True"
        Me.UltraGroupBox2.Appearance = Appearance74
        Me.UltraGroupBox2.Controls.Add(Me.Label7)
        Me.UltraGroupBox2.Controls.Add(Me.txtPONumber)
        Me.UltraGroupBox2.Controls.Add(Me.Label15)
        Me.UltraGroupBox2.Controls.Add(Me.Label14)
        Me.UltraGroupBox2.Controls.Add(Me.txtTax2)
        Me.UltraGroupBox2.Controls.Add(Me.txtTax1)
        Me.UltraGroupBox2.Controls.Add(Me.Label11)
        Me.UltraGroupBox2.Controls.Add(Me.Label12)
        Me.UltraGroupBox2.Controls.Add(Me.cboPaymentTerms)
        Me.UltraGroupBox2.Controls.Add(Me.Label9)
        Me.UltraGroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraGroupBox2.Location = New System.Drawing.Point(148, 12)
        Me.UltraGroupBox2.Name = "UltraGroupBox2"
        Me.UltraGroupBox2.Size = New System.Drawing.Size(362, 238)
        Me.UltraGroupBox2.TabIndex = 0
        Me.UltraGroupBox2.Text = "Invoice Settings"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(10, 73)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 16)
        Me.Label7.TabIndex = 122
        Me.Label7.Text = "PO Number"
        '
        'txtPONumber
        '
        Me.txtPONumber.BackColor = System.Drawing.Color.White
        Me.txtPONumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPONumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPONumber.Location = New System.Drawing.Point(109, 69)
        Me.txtPONumber.Name = "txtPONumber"
        Me.txtPONumber.Size = New System.Drawing.Size(178, 23)
        Me.txtPONumber.TabIndex = 1
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(220, 121)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(16, 13)
        Me.Label15.TabIndex = 100
        Me.Label15.Text = "%"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(152, 121)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(16, 13)
        Me.Label14.TabIndex = 99
        Me.Label14.Text = "%"
        '
        'txtTax2
        '
        Me.txtTax2.BackColor = System.Drawing.Color.White
        Me.txtTax2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTax2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTax2.Location = New System.Drawing.Point(175, 118)
        Me.txtTax2.Name = "txtTax2"
        Me.txtTax2.Size = New System.Drawing.Size(42, 23)
        Me.txtTax2.TabIndex = 3
        '
        'txtTax1
        '
        Me.txtTax1.BackColor = System.Drawing.Color.White
        Me.txtTax1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTax1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTax1.Location = New System.Drawing.Point(109, 118)
        Me.txtTax1.Name = "txtTax1"
        Me.txtTax1.Size = New System.Drawing.Size(42, 23)
        Me.txtTax1.TabIndex = 2
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(177, 101)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(39, 13)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "Tax 2"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(112, 101)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(28, 13)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "Tax"
        '
        'cboPaymentTerms
        '
        Me.cboPaymentTerms.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cboPaymentTerms.CheckedListSettings.CheckStateMember = ""
        Me.cboPaymentTerms.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance17.BackColor = System.Drawing.Color.White
        Me.cboPaymentTerms.DisplayLayout.Appearance = Appearance17
        Me.cboPaymentTerms.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.cboPaymentTerms.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cboPaymentTerms.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboPaymentTerms.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance16.BackColor = System.Drawing.Color.Transparent
        Me.cboPaymentTerms.DisplayLayout.Override.CardAreaAppearance = Appearance16
        Me.cboPaymentTerms.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboPaymentTerms.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance1.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 10.0!
        Appearance1.ForeColor = System.Drawing.Color.White
        Appearance1.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cboPaymentTerms.DisplayLayout.Override.HeaderAppearance = Appearance1
        Me.cboPaymentTerms.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance18.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance18.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance18.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboPaymentTerms.DisplayLayout.Override.RowSelectorAppearance = Appearance18
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance2.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboPaymentTerms.DisplayLayout.Override.SelectedRowAppearance = Appearance2
        Me.cboPaymentTerms.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboPaymentTerms.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboPaymentTerms.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.cboPaymentTerms.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cboPaymentTerms.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboPaymentTerms.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboPaymentTerms.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboPaymentTerms.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboPaymentTerms.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboPaymentTerms.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPaymentTerms.Location = New System.Drawing.Point(109, 40)
        Me.cboPaymentTerms.Name = "cboPaymentTerms"
        Me.cboPaymentTerms.Size = New System.Drawing.Size(178, 23)
        Me.cboPaymentTerms.TabIndex = 0
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(10, 42)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(93, 13)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "Payment Terms"
        '
        'utcRecurring
        '
        Me.utcRecurring.Location = New System.Drawing.Point(-10000, -10000)
        Me.utcRecurring.Name = "utcRecurring"
        Me.utcRecurring.Size = New System.Drawing.Size(645, 278)
        '
        'utcItems
        '
        Me.utcItems.Controls.Add(Me.pnCustomerInvoices)
        Me.utcItems.Controls.Add(Me.pnInvoiceItemsLeft)
        Me.utcItems.Location = New System.Drawing.Point(1, 38)
        Me.utcItems.Name = "utcItems"
        Me.utcItems.Padding = New System.Windows.Forms.Padding(5)
        Me.utcItems.Size = New System.Drawing.Size(645, 246)
        '
        'pnCustomerInvoices
        '
        Me.pnCustomerInvoices.BackColor = System.Drawing.Color.Transparent
        Me.pnCustomerInvoices.Controls.Add(Me.ugItems)
        Me.pnCustomerInvoices.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnCustomerInvoices.Location = New System.Drawing.Point(80, 5)
        Me.pnCustomerInvoices.Name = "pnCustomerInvoices"
        Me.pnCustomerInvoices.Size = New System.Drawing.Size(560, 236)
        Me.pnCustomerInvoices.TabIndex = 7
        '
        'ugItems
        '
        Me.ugItems.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance7.BackColor = System.Drawing.Color.White
        Me.ugItems.DisplayLayout.Appearance = Appearance7
        Me.ugItems.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ugItems.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugItems.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance15.BackColor = System.Drawing.Color.Transparent
        Me.ugItems.DisplayLayout.Override.CardAreaAppearance = Appearance15
        Me.ugItems.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.ugItems.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance39.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance39.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance39.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance39.FontData.BoldAsString = "True"
        Appearance39.FontData.Name = "Arial"
        Appearance39.FontData.SizeInPoints = 10.0!
        Appearance39.ForeColor = System.Drawing.Color.White
        Appearance39.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ugItems.DisplayLayout.Override.HeaderAppearance = Appearance39
        Me.ugItems.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance40.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance40.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance40.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugItems.DisplayLayout.Override.RowSelectorAppearance = Appearance40
        Appearance41.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance41.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance41.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugItems.DisplayLayout.Override.SelectedRowAppearance = Appearance41
        Me.ugItems.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugItems.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugItems.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.ugItems.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ugItems.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ugItems.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.ugItems.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ugItems.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ugItems.Location = New System.Drawing.Point(0, 0)
        Me.ugItems.Name = "ugItems"
        Me.ugItems.Size = New System.Drawing.Size(560, 236)
        Me.ugItems.TabIndex = 6
        '
        'pnInvoiceItemsLeft
        '
        Me.pnInvoiceItemsLeft.BackColor = System.Drawing.Color.Transparent
        Me.pnInvoiceItemsLeft.Controls.Add(Me.tsInvoiceOptions)
        Me.pnInvoiceItemsLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnInvoiceItemsLeft.Location = New System.Drawing.Point(5, 5)
        Me.pnInvoiceItemsLeft.Name = "pnInvoiceItemsLeft"
        Me.pnInvoiceItemsLeft.Size = New System.Drawing.Size(75, 236)
        Me.pnInvoiceItemsLeft.TabIndex = 6
        '
        'tsInvoiceOptions
        '
        Me.tsInvoiceOptions.BackColor = System.Drawing.Color.Transparent
        Me.tsInvoiceOptions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tsInvoiceOptions.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsInvoiceOptions.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.tsInvoiceOptions.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbEditInvoiceItem, Me.ToolStripSeparator7, Me.tsbAddInvoiceItem, Me.ToolStripSeparator11, Me.tsbDeleteInvoiceItem, Me.ToolStripSeparator8})
        Me.tsInvoiceOptions.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.tsInvoiceOptions.Location = New System.Drawing.Point(0, 0)
        Me.tsInvoiceOptions.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.tsInvoiceOptions.Name = "tsInvoiceOptions"
        Me.tsInvoiceOptions.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.tsInvoiceOptions.Size = New System.Drawing.Size(75, 236)
        Me.tsInvoiceOptions.TabIndex = 3
        Me.tsInvoiceOptions.Text = "tsInvoiceOptions"
        '
        'tsbEditInvoiceItem
        '
        Me.tsbEditInvoiceItem.Image = My.Resources.Resources.folder
        Me.tsbEditInvoiceItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbEditInvoiceItem.Name = "tsbEditInvoiceItem"
        Me.tsbEditInvoiceItem.Size = New System.Drawing.Size(73, 65)
        Me.tsbEditInvoiceItem.Text = "Edit Item"
        Me.tsbEditInvoiceItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbEditInvoiceItem.ToolTipText = "Edit Item"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(73, 6)
        '
        'tsbAddInvoiceItem
        '
        Me.tsbAddInvoiceItem.Image = My.Resources.Resources.folder_add
        Me.tsbAddInvoiceItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAddInvoiceItem.Name = "tsbAddInvoiceItem"
        Me.tsbAddInvoiceItem.Size = New System.Drawing.Size(73, 65)
        Me.tsbAddInvoiceItem.Text = "Add New Item"
        Me.tsbAddInvoiceItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbAddInvoiceItem.ToolTipText = "Add New Item"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(73, 6)
        '
        'tsbDeleteInvoiceItem
        '
        Me.tsbDeleteInvoiceItem.Image = My.Resources.Resources.folder_remove
        Me.tsbDeleteInvoiceItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbDeleteInvoiceItem.Name = "tsbDeleteInvoiceItem"
        Me.tsbDeleteInvoiceItem.Size = New System.Drawing.Size(73, 65)
        Me.tsbDeleteInvoiceItem.Text = "Delete Item"
        Me.tsbDeleteInvoiceItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbDeleteInvoiceItem.ToolTipText = "Delete Item"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(73, 6)
        '
        'utcPayments
        '
        Me.utcPayments.Controls.Add(Me.pnPayments)
        Me.utcPayments.Controls.Add(Me.pnPaymentsLeft)
        Me.utcPayments.Location = New System.Drawing.Point(-10000, -10000)
        Me.utcPayments.Name = "utcPayments"
        Me.utcPayments.Padding = New System.Windows.Forms.Padding(5)
        Me.utcPayments.Size = New System.Drawing.Size(645, 246)
        '
        'pnPayments
        '
        Me.pnPayments.BackColor = System.Drawing.Color.Transparent
        Me.pnPayments.Controls.Add(Me.ugPayments)
        Me.pnPayments.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnPayments.Location = New System.Drawing.Point(80, 5)
        Me.pnPayments.Name = "pnPayments"
        Me.pnPayments.Size = New System.Drawing.Size(560, 236)
        Me.pnPayments.TabIndex = 1
        '
        'ugPayments
        '
        Me.ugPayments.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance20.BackColor = System.Drawing.Color.White
        Me.ugPayments.DisplayLayout.Appearance = Appearance20
        Me.ugPayments.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ugPayments.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugPayments.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance27.BackColor = System.Drawing.Color.Transparent
        Me.ugPayments.DisplayLayout.Override.CardAreaAppearance = Appearance27
        Me.ugPayments.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.ugPayments.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance28.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance28.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance28.FontData.BoldAsString = "True"
        Appearance28.FontData.Name = "Arial"
        Appearance28.FontData.SizeInPoints = 10.0!
        Appearance28.ForeColor = System.Drawing.Color.White
        Appearance28.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ugPayments.DisplayLayout.Override.HeaderAppearance = Appearance28
        Me.ugPayments.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance29.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance29.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance29.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugPayments.DisplayLayout.Override.RowSelectorAppearance = Appearance29
        Appearance30.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance30.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance30.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugPayments.DisplayLayout.Override.SelectedRowAppearance = Appearance30
        Me.ugPayments.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugPayments.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugPayments.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.ugPayments.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ugPayments.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ugPayments.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.ugPayments.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ugPayments.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ugPayments.Location = New System.Drawing.Point(0, 0)
        Me.ugPayments.Name = "ugPayments"
        Me.ugPayments.Size = New System.Drawing.Size(560, 236)
        Me.ugPayments.TabIndex = 6
        '
        'pnPaymentsLeft
        '
        Me.pnPaymentsLeft.BackColor = System.Drawing.Color.Transparent
        Me.pnPaymentsLeft.Controls.Add(Me.ToolStrip1)
        Me.pnPaymentsLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnPaymentsLeft.Location = New System.Drawing.Point(5, 5)
        Me.pnPaymentsLeft.Name = "pnPaymentsLeft"
        Me.pnPaymentsLeft.Size = New System.Drawing.Size(75, 236)
        Me.pnPaymentsLeft.TabIndex = 0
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
        Me.ToolStrip1.Size = New System.Drawing.Size(75, 236)
        Me.ToolStrip1.TabIndex = 4
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsbEditPayment
        '
        Me.tsbEditPayment.Image = My.Resources.Resources.bar_chart
        Me.tsbEditPayment.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbEditPayment.Name = "tsbEditPayment"
        Me.tsbEditPayment.Size = New System.Drawing.Size(73, 65)
        Me.tsbEditPayment.Text = "Edit Payment"
        Me.tsbEditPayment.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbEditPayment.ToolTipText = "Edit Payment"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(73, 6)
        '
        'tsbAddPayment
        '
        Me.tsbAddPayment.Image = My.Resources.Resources.bar_chart_add
        Me.tsbAddPayment.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAddPayment.Name = "tsbAddPayment"
        Me.tsbAddPayment.Size = New System.Drawing.Size(73, 65)
        Me.tsbAddPayment.Text = "Add Payment"
        Me.tsbAddPayment.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbAddPayment.ToolTipText = "Add New Payment"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(73, 6)
        '
        'tsbDeletePayment
        '
        Me.tsbDeletePayment.Image = My.Resources.Resources.bar_chart_remove
        Me.tsbDeletePayment.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbDeletePayment.Name = "tsbDeletePayment"
        Me.tsbDeletePayment.Size = New System.Drawing.Size(73, 65)
        Me.tsbDeletePayment.Text = "Delete Payment"
        Me.tsbDeletePayment.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbDeletePayment.ToolTipText = "Delete Payment"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(73, 6)
        '
        'utcAttachedDocs
        '
        Me.utcAttachedDocs.Controls.Add(Me.ugDocuments)
        Me.utcAttachedDocs.Location = New System.Drawing.Point(-10000, -10000)
        Me.utcAttachedDocs.Name = "utcAttachedDocs"
        Me.utcAttachedDocs.Padding = New System.Windows.Forms.Padding(3)
        Me.utcAttachedDocs.Size = New System.Drawing.Size(645, 246)
        '
        'ugDocuments
        '
        Me.ugDocuments.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance8.BackColor = System.Drawing.Color.White
        Me.ugDocuments.DisplayLayout.Appearance = Appearance8
        Me.ugDocuments.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ugDocuments.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugDocuments.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance31.BackColor = System.Drawing.Color.Transparent
        Me.ugDocuments.DisplayLayout.Override.CardAreaAppearance = Appearance31
        Me.ugDocuments.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.ugDocuments.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance32.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance32.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance32.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance32.FontData.BoldAsString = "True"
        Appearance32.FontData.Name = "Arial"
        Appearance32.FontData.SizeInPoints = 10.0!
        Appearance32.ForeColor = System.Drawing.Color.White
        Appearance32.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ugDocuments.DisplayLayout.Override.HeaderAppearance = Appearance32
        Me.ugDocuments.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance33.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance33.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance33.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugDocuments.DisplayLayout.Override.RowSelectorAppearance = Appearance33
        Appearance34.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance34.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance34.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugDocuments.DisplayLayout.Override.SelectedRowAppearance = Appearance34
        Me.ugDocuments.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugDocuments.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugDocuments.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.ugDocuments.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ugDocuments.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ugDocuments.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.ugDocuments.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ugDocuments.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ugDocuments.Location = New System.Drawing.Point(3, 3)
        Me.ugDocuments.Name = "ugDocuments"
        Me.ugDocuments.Size = New System.Drawing.Size(639, 240)
        Me.ugDocuments.TabIndex = 5
        '
        'utcEmailLog
        '
        Me.utcEmailLog.Controls.Add(Me.ugEmailLog)
        Me.utcEmailLog.Location = New System.Drawing.Point(-10000, -10000)
        Me.utcEmailLog.Name = "utcEmailLog"
        Me.utcEmailLog.Padding = New System.Windows.Forms.Padding(3)
        Me.utcEmailLog.Size = New System.Drawing.Size(645, 246)
        '
        'ugEmailLog
        '
        Me.ugEmailLog.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance9.BackColor = System.Drawing.Color.White
        Me.ugEmailLog.DisplayLayout.Appearance = Appearance9
        Me.ugEmailLog.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ugEmailLog.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugEmailLog.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance36.BackColor = System.Drawing.Color.Transparent
        Me.ugEmailLog.DisplayLayout.Override.CardAreaAppearance = Appearance36
        Me.ugEmailLog.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.ugEmailLog.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance37.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance37.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance37.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance37.FontData.BoldAsString = "True"
        Appearance37.FontData.Name = "Arial"
        Appearance37.FontData.SizeInPoints = 10.0!
        Appearance37.ForeColor = System.Drawing.Color.White
        Appearance37.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ugEmailLog.DisplayLayout.Override.HeaderAppearance = Appearance37
        Me.ugEmailLog.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance38.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance38.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance38.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugEmailLog.DisplayLayout.Override.RowSelectorAppearance = Appearance38
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugEmailLog.DisplayLayout.Override.SelectedRowAppearance = Appearance4
        Me.ugEmailLog.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugEmailLog.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugEmailLog.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.ugEmailLog.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ugEmailLog.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ugEmailLog.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.ugEmailLog.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ugEmailLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ugEmailLog.Location = New System.Drawing.Point(3, 3)
        Me.ugEmailLog.Name = "ugEmailLog"
        Me.ugEmailLog.Size = New System.Drawing.Size(639, 240)
        Me.ugEmailLog.TabIndex = 5
        '
        'utcNotes
        '
        Me.utcNotes.Controls.Add(Me.txtNotes)
        Me.utcNotes.Location = New System.Drawing.Point(-10000, -10000)
        Me.utcNotes.Name = "utcNotes"
        Me.utcNotes.Padding = New System.Windows.Forms.Padding(3)
        Me.utcNotes.Size = New System.Drawing.Size(645, 246)
        '
        'txtNotes
        '
        Me.txtNotes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNotes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNotes.Location = New System.Drawing.Point(3, 3)
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Size = New System.Drawing.Size(639, 240)
        Me.txtNotes.TabIndex = 0
        Me.txtNotes.Text = ""
        '
        'Sunset_EditBox2
        '
        Me.Sunset_EditBox2.BackColor = System.Drawing.Color.NavajoWhite
        Me.Sunset_EditBox2.BorderColor = System.Drawing.Color.Chocolate
        Me.Sunset_EditBox2.FadeColor = System.Drawing.Color.White
        Me.Sunset_EditBox2.ForeColor = System.Drawing.Color.Black
        Me.Sunset_EditBox2.Name = "Sunset_EditBox2"
        '
        'Rose_EditBox1
        '
        Me.Rose_EditBox1.BackColor = System.Drawing.Color.MistyRose
        Me.Rose_EditBox1.BorderColor = System.Drawing.Color.Red
        Me.Rose_EditBox1.FadeColor = System.Drawing.Color.White
        Me.Rose_EditBox1.ForeColor = System.Drawing.Color.Black
        Me.Rose_EditBox1.Name = "Rose_EditBox1"
        '
        'Sunset_Label2
        '
        Me.Sunset_Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Sunset_Label2.BorderColor = System.Drawing.Color.DarkRed
        Me.Sunset_Label2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Sunset_Label2.ForeColor = System.Drawing.Color.White
        Me.Sunset_Label2.Name = "Sunset_Label2"
        '
        'Sunset_Container2
        '
        Me.Sunset_Container2.BackColor = System.Drawing.Color.NavajoWhite
        Me.Sunset_Container2.BorderColor = System.Drawing.Color.Firebrick
        Me.Sunset_Container2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Sunset_Container2.FillStyle = PureComponents.EntrySet.FillStyle.Plaid
        Me.Sunset_Container2.ForeColor = System.Drawing.Color.Black
        Me.Sunset_Container2.Name = "Sunset_Container2"
        '
        'Sky_Label2
        '
        Me.Sky_Label2.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Sky_Label2.BorderColor = System.Drawing.Color.RoyalBlue
        Me.Sky_Label2.FadeColor = System.Drawing.Color.MediumBlue
        Me.Sky_Label2.ForeColor = System.Drawing.Color.White
        Me.Sky_Label2.Name = "Sky_Label2"
        '
        'Rose_Label1
        '
        Me.Rose_Label1.BackColor = System.Drawing.Color.Red
        Me.Rose_Label1.BorderColor = System.Drawing.Color.Maroon
        Me.Rose_Label1.FadeColor = System.Drawing.Color.DarkRed
        Me.Rose_Label1.ForeColor = System.Drawing.Color.White
        Me.Rose_Label1.Name = "Rose_Label1"
        '
        'Silver_EditBox2
        '
        Me.Silver_EditBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Silver_EditBox2.BorderColor = System.Drawing.Color.DarkGray
        Me.Silver_EditBox2.FadeColor = System.Drawing.Color.White
        Me.Silver_EditBox2.ForeColor = System.Drawing.Color.Black
        Me.Silver_EditBox2.Name = "Silver_EditBox2"
        '
        'Gold_Label
        '
        Me.Gold_Label.BackColor = System.Drawing.Color.Goldenrod
        Me.Gold_Label.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Gold_Label.FadeColor = System.Drawing.Color.SaddleBrown
        Me.Gold_Label.ForeColor = System.Drawing.Color.White
        Me.Gold_Label.Name = "Gold_Label"
        '
        'Wood_Label2
        '
        Me.Wood_Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(157, Byte), Integer))
        Me.Wood_Label2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Wood_Label2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(79, Byte), Integer))
        Me.Wood_Label2.ForeColor = System.Drawing.Color.White
        Me.Wood_Label2.Name = "Wood_Label2"
        '
        'Sky_Container2
        '
        Me.Sky_Container2.BackColor = System.Drawing.Color.LightBlue
        Me.Sky_Container2.BorderColor = System.Drawing.Color.Blue
        Me.Sky_Container2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.Sky_Container2.FillStyle = PureComponents.EntrySet.FillStyle.Plaid
        Me.Sky_Container2.ForeColor = System.Drawing.Color.Black
        Me.Sky_Container2.Name = "Sky_Container2"
        '
        'Silver_Label2
        '
        Me.Silver_Label2.BackColor = System.Drawing.Color.Gainsboro
        Me.Silver_Label2.BorderColor = System.Drawing.Color.DarkGray
        Me.Silver_Label2.FadeColor = System.Drawing.Color.DimGray
        Me.Silver_Label2.ForeColor = System.Drawing.Color.White
        Me.Silver_Label2.Name = "Silver_Label2"
        '
        'Wood_Container2
        '
        Me.Wood_Container2.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Wood_Container2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Wood_Container2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.Wood_Container2.FillStyle = PureComponents.EntrySet.FillStyle.Plaid
        Me.Wood_Container2.ForeColor = System.Drawing.Color.Black
        Me.Wood_Container2.Name = "Wood_Container2"
        '
        'Gold_Label1
        '
        Me.Gold_Label1.BackColor = System.Drawing.Color.Goldenrod
        Me.Gold_Label1.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Gold_Label1.FadeColor = System.Drawing.Color.SaddleBrown
        Me.Gold_Label1.ForeColor = System.Drawing.Color.White
        Me.Gold_Label1.Name = "Gold_Label1"
        '
        'Ocean_Container1
        '
        Me.Ocean_Container1.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Ocean_Container1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.Ocean_Container1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(137, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.Ocean_Container1.FillStyle = PureComponents.EntrySet.FillStyle.Plaid
        Me.Ocean_Container1.ForeColor = System.Drawing.Color.Black
        Me.Ocean_Container1.Name = "Ocean_Container1"
        '
        'Ocean_EditBox1
        '
        Me.Ocean_EditBox1.BackColor = System.Drawing.Color.LightCyan
        Me.Ocean_EditBox1.BorderColor = System.Drawing.Color.CadetBlue
        Me.Ocean_EditBox1.FadeColor = System.Drawing.Color.White
        Me.Ocean_EditBox1.ForeColor = System.Drawing.Color.Black
        Me.Ocean_EditBox1.Name = "Ocean_EditBox1"
        '
        'Sky_Label
        '
        Me.Sky_Label.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Sky_Label.BorderColor = System.Drawing.Color.RoyalBlue
        Me.Sky_Label.FadeColor = System.Drawing.Color.MediumBlue
        Me.Sky_Label.ForeColor = System.Drawing.Color.White
        Me.Sky_Label.Name = "Sky_Label"
        '
        'Sky_EditBox
        '
        Me.Sky_EditBox.BackColor = System.Drawing.Color.LightBlue
        Me.Sky_EditBox.BorderColor = System.Drawing.Color.Blue
        Me.Sky_EditBox.FadeColor = System.Drawing.Color.White
        Me.Sky_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Sky_EditBox.Name = "Sky_EditBox"
        '
        'Wood_Label
        '
        Me.Wood_Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(157, Byte), Integer))
        Me.Wood_Label.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Wood_Label.FadeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(79, Byte), Integer))
        Me.Wood_Label.ForeColor = System.Drawing.Color.White
        Me.Wood_Label.Name = "Wood_Label"
        '
        'Wood_EditBox
        '
        Me.Wood_EditBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Wood_EditBox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Wood_EditBox.FadeColor = System.Drawing.Color.White
        Me.Wood_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Wood_EditBox.Name = "Wood_EditBox"
        '
        'Wood_Container
        '
        Me.Wood_Container.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Wood_Container.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Wood_Container.FadeColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.Wood_Container.FillStyle = PureComponents.EntrySet.FillStyle.Plaid
        Me.Wood_Container.ForeColor = System.Drawing.Color.Black
        Me.Wood_Container.Name = "Wood_Container"
        '
        'Wood_EditBox2
        '
        Me.Wood_EditBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Wood_EditBox2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Wood_EditBox2.FadeColor = System.Drawing.Color.White
        Me.Wood_EditBox2.ForeColor = System.Drawing.Color.Black
        Me.Wood_EditBox2.Name = "Wood_EditBox2"
        '
        'Rose_Container1
        '
        Me.Rose_Container1.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.Rose_Container1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Rose_Container1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.Rose_Container1.FillStyle = PureComponents.EntrySet.FillStyle.Plaid
        Me.Rose_Container1.ForeColor = System.Drawing.Color.Black
        Me.Rose_Container1.Name = "Rose_Container1"
        '
        'Ocean_Label1
        '
        Me.Ocean_Label1.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Ocean_Label1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.Ocean_Label1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.Ocean_Label1.ForeColor = System.Drawing.Color.White
        Me.Ocean_Label1.Name = "Ocean_Label1"
        '
        'Sunset_Label
        '
        Me.Sunset_Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Sunset_Label.BorderColor = System.Drawing.Color.DarkRed
        Me.Sunset_Label.FadeColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Sunset_Label.ForeColor = System.Drawing.Color.White
        Me.Sunset_Label.Name = "Sunset_Label"
        '
        'Sky_EditBox2
        '
        Me.Sky_EditBox2.BackColor = System.Drawing.Color.LightBlue
        Me.Sky_EditBox2.BorderColor = System.Drawing.Color.Blue
        Me.Sky_EditBox2.FadeColor = System.Drawing.Color.White
        Me.Sky_EditBox2.ForeColor = System.Drawing.Color.Black
        Me.Sky_EditBox2.Name = "Sky_EditBox2"
        '
        'Silver_EditBox
        '
        Me.Silver_EditBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Silver_EditBox.BorderColor = System.Drawing.Color.DarkGray
        Me.Silver_EditBox.FadeColor = System.Drawing.Color.White
        Me.Silver_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Silver_EditBox.Name = "Silver_EditBox"
        '
        'Ocean_Container
        '
        Me.Ocean_Container.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Ocean_Container.BorderColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.Ocean_Container.FadeColor = System.Drawing.Color.FromArgb(CType(CType(137, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.Ocean_Container.FillStyle = PureComponents.EntrySet.FillStyle.Plaid
        Me.Ocean_Container.ForeColor = System.Drawing.Color.Black
        Me.Ocean_Container.Name = "Ocean_Container"
        '
        'Gold_EditBox
        '
        Me.Gold_EditBox.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Gold_EditBox.BorderColor = System.Drawing.Color.Goldenrod
        Me.Gold_EditBox.FadeColor = System.Drawing.Color.White
        Me.Gold_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Gold_EditBox.Name = "Gold_EditBox"
        '
        'Ocean_Label
        '
        Me.Ocean_Label.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Ocean_Label.BorderColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.Ocean_Label.FadeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.Ocean_Label.ForeColor = System.Drawing.Color.White
        Me.Ocean_Label.Name = "Ocean_Label"
        '
        'Gold_Container
        '
        Me.Gold_Container.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Gold_Container.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Gold_Container.FadeColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.Gold_Container.FillStyle = PureComponents.EntrySet.FillStyle.Plaid
        Me.Gold_Container.ForeColor = System.Drawing.Color.Black
        Me.Gold_Container.Name = "Gold_Container"
        '
        'Rose_Label
        '
        Me.Rose_Label.BackColor = System.Drawing.Color.Red
        Me.Rose_Label.BorderColor = System.Drawing.Color.Maroon
        Me.Rose_Label.FadeColor = System.Drawing.Color.DarkRed
        Me.Rose_Label.ForeColor = System.Drawing.Color.White
        Me.Rose_Label.Name = "Rose_Label"
        '
        'Ocean_EditBox
        '
        Me.Ocean_EditBox.BackColor = System.Drawing.Color.LightCyan
        Me.Ocean_EditBox.BorderColor = System.Drawing.Color.CadetBlue
        Me.Ocean_EditBox.FadeColor = System.Drawing.Color.White
        Me.Ocean_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Ocean_EditBox.Name = "Ocean_EditBox"
        '
        'Forest_Label
        '
        Me.Forest_Label.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.Forest_Label.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Forest_Label.FadeColor = System.Drawing.Color.DarkGreen
        Me.Forest_Label.ForeColor = System.Drawing.Color.White
        Me.Forest_Label.Name = "Forest_Label"
        '
        'Rose_Container
        '
        Me.Rose_Container.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.Rose_Container.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Rose_Container.FadeColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.Rose_Container.FillStyle = PureComponents.EntrySet.FillStyle.Plaid
        Me.Rose_Container.ForeColor = System.Drawing.Color.Black
        Me.Rose_Container.Name = "Rose_Container"
        '
        'Forest_EditBox
        '
        Me.Forest_EditBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.Forest_EditBox.BorderColor = System.Drawing.Color.ForestGreen
        Me.Forest_EditBox.FadeColor = System.Drawing.Color.White
        Me.Forest_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Forest_EditBox.Name = "Forest_EditBox"
        '
        'Forest_EditBox1
        '
        Me.Forest_EditBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.Forest_EditBox1.BorderColor = System.Drawing.Color.ForestGreen
        Me.Forest_EditBox1.FadeColor = System.Drawing.Color.White
        Me.Forest_EditBox1.ForeColor = System.Drawing.Color.Black
        Me.Forest_EditBox1.Name = "Forest_EditBox1"
        '
        'Silver_Container
        '
        Me.Silver_Container.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.Silver_Container.BorderColor = System.Drawing.Color.Gray
        Me.Silver_Container.FadeColor = System.Drawing.Color.LightGray
        Me.Silver_Container.FillStyle = PureComponents.EntrySet.FillStyle.Plaid
        Me.Silver_Container.ForeColor = System.Drawing.Color.Black
        Me.Silver_Container.Name = "Silver_Container"
        '
        'Forest_Label1
        '
        Me.Forest_Label1.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.Forest_Label1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Forest_Label1.FadeColor = System.Drawing.Color.DarkGreen
        Me.Forest_Label1.ForeColor = System.Drawing.Color.White
        Me.Forest_Label1.Name = "Forest_Label1"
        '
        'Gold_EditBox1
        '
        Me.Gold_EditBox1.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Gold_EditBox1.BorderColor = System.Drawing.Color.Goldenrod
        Me.Gold_EditBox1.FadeColor = System.Drawing.Color.White
        Me.Gold_EditBox1.ForeColor = System.Drawing.Color.Black
        Me.Gold_EditBox1.Name = "Gold_EditBox1"
        '
        'Gold_Container1
        '
        Me.Gold_Container1.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Gold_Container1.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Gold_Container1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.Gold_Container1.FillStyle = PureComponents.EntrySet.FillStyle.Plaid
        Me.Gold_Container1.ForeColor = System.Drawing.Color.Black
        Me.Gold_Container1.Name = "Gold_Container1"
        '
        'Forest_Container
        '
        Me.Forest_Container.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.Forest_Container.BorderColor = System.Drawing.Color.DarkGreen
        Me.Forest_Container.FadeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(126, Byte), Integer))
        Me.Forest_Container.FillStyle = PureComponents.EntrySet.FillStyle.Plaid
        Me.Forest_Container.ForeColor = System.Drawing.Color.Black
        Me.Forest_Container.Name = "Forest_Container"
        '
        'Forest_Container1
        '
        Me.Forest_Container1.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.Forest_Container1.BorderColor = System.Drawing.Color.DarkGreen
        Me.Forest_Container1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(126, Byte), Integer))
        Me.Forest_Container1.FillStyle = PureComponents.EntrySet.FillStyle.Plaid
        Me.Forest_Container1.ForeColor = System.Drawing.Color.Black
        Me.Forest_Container1.Name = "Forest_Container1"
        '
        'Sunset_Container
        '
        Me.Sunset_Container.BackColor = System.Drawing.Color.NavajoWhite
        Me.Sunset_Container.BorderColor = System.Drawing.Color.Firebrick
        Me.Sunset_Container.FadeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Sunset_Container.FillStyle = PureComponents.EntrySet.FillStyle.Plaid
        Me.Sunset_Container.ForeColor = System.Drawing.Color.Black
        Me.Sunset_Container.Name = "Sunset_Container"
        '
        'Sunset_EditBox
        '
        Me.Sunset_EditBox.BackColor = System.Drawing.Color.NavajoWhite
        Me.Sunset_EditBox.BorderColor = System.Drawing.Color.Chocolate
        Me.Sunset_EditBox.FadeColor = System.Drawing.Color.White
        Me.Sunset_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Sunset_EditBox.Name = "Sunset_EditBox"
        '
        'Sky_Container
        '
        Me.Sky_Container.BackColor = System.Drawing.Color.LightBlue
        Me.Sky_Container.BorderColor = System.Drawing.Color.Blue
        Me.Sky_Container.FadeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.Sky_Container.FillStyle = PureComponents.EntrySet.FillStyle.Plaid
        Me.Sky_Container.ForeColor = System.Drawing.Color.Black
        Me.Sky_Container.Name = "Sky_Container"
        '
        'pnRight
        '
        Me.pnRight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnRight.Controls.Add(Me.pnInvoiceStatus)
        Me.pnRight.Controls.Add(Me.nRightMenu)
        Me.pnRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnRight.Location = New System.Drawing.Point(657, 61)
        Me.pnRight.Name = "pnRight"
        Me.pnRight.Padding = New System.Windows.Forms.Padding(3)
        Me.pnRight.Size = New System.Drawing.Size(263, 612)
        Me.pnRight.TabIndex = 1
        '
        'pnInvoiceStatus
        '
        Me.pnInvoiceStatus.BackColor = System.Drawing.SystemColors.Control
        Me.pnInvoiceStatus.Controls.Add(Me.lblBalance)
        Me.pnInvoiceStatus.Controls.Add(Me.lblPayments)
        Me.pnInvoiceStatus.Controls.Add(Me.lblTotal)
        Me.pnInvoiceStatus.Controls.Add(Me.lblShipping)
        Me.pnInvoiceStatus.Controls.Add(Me.lblTax2)
        Me.pnInvoiceStatus.Controls.Add(Me.lblTax)
        Me.pnInvoiceStatus.Controls.Add(Me.lblSubTotal)
        Me.pnInvoiceStatus.Controls.Add(Me.Label25)
        Me.pnInvoiceStatus.Controls.Add(Me.Label36)
        Me.pnInvoiceStatus.Controls.Add(Me.Label34)
        Me.pnInvoiceStatus.Controls.Add(Me.Label30)
        Me.pnInvoiceStatus.Controls.Add(Me.Label32)
        Me.pnInvoiceStatus.Controls.Add(Me.Label26)
        Me.pnInvoiceStatus.Controls.Add(Me.Label24)
        Me.pnInvoiceStatus.Controls.Add(Me.chkPrintDueDate)
        Me.pnInvoiceStatus.Controls.Add(Me.dtDateDue)
        Me.pnInvoiceStatus.Controls.Add(Me.Label23)
        Me.pnInvoiceStatus.Controls.Add(Me.dtInvoiceDate)
        Me.pnInvoiceStatus.Controls.Add(Me.Label13)
        Me.pnInvoiceStatus.Controls.Add(Me.txtInvoiceNumber)
        Me.pnInvoiceStatus.Controls.Add(Me.Label10)
        Me.pnInvoiceStatus.Controls.Add(Me.lblStatus)
        Me.pnInvoiceStatus.Controls.Add(Me.Label6)
        Me.pnInvoiceStatus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnInvoiceStatus.Location = New System.Drawing.Point(3, 3)
        Me.pnInvoiceStatus.Name = "pnInvoiceStatus"
        Me.pnInvoiceStatus.Size = New System.Drawing.Size(143, 604)
        Me.pnInvoiceStatus.TabIndex = 102
        '
        'lblBalance
        '
        Appearance24.BackColor = System.Drawing.Color.Transparent
        Appearance24.ForeColor = System.Drawing.Color.Blue
        Me.lblBalance.Appearance = Appearance24
        Me.lblBalance.BackColor = System.Drawing.Color.Transparent
        Me.lblBalance.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.lblBalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBalance.Location = New System.Drawing.Point(21, 376)
        Me.lblBalance.Name = "lblBalance"
        Me.lblBalance.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.lblBalance.ReadOnly = True
        Me.lblBalance.Size = New System.Drawing.Size(100, 20)
        Me.lblBalance.TabIndex = 160
        '
        'lblPayments
        '
        Appearance26.BackColor = System.Drawing.Color.Transparent
        Me.lblPayments.Appearance = Appearance26
        Me.lblPayments.BackColor = System.Drawing.Color.Transparent
        Me.lblPayments.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.lblPayments.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPayments.Location = New System.Drawing.Point(58, 323)
        Me.lblPayments.Name = "lblPayments"
        Me.lblPayments.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.lblPayments.ReadOnly = True
        Me.lblPayments.Size = New System.Drawing.Size(80, 17)
        Me.lblPayments.TabIndex = 159
        '
        'lblTotal
        '
        Appearance43.BackColor = System.Drawing.Color.Transparent
        Me.lblTotal.Appearance = Appearance43
        Me.lblTotal.BackColor = System.Drawing.Color.Transparent
        Me.lblTotal.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.Location = New System.Drawing.Point(58, 307)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.lblTotal.ReadOnly = True
        Me.lblTotal.Size = New System.Drawing.Size(80, 17)
        Me.lblTotal.TabIndex = 158
        '
        'lblShipping
        '
        Appearance44.BackColor = System.Drawing.Color.Transparent
        Me.lblShipping.Appearance = Appearance44
        Me.lblShipping.BackColor = System.Drawing.Color.Transparent
        Me.lblShipping.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShipping.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShipping.Location = New System.Drawing.Point(58, 291)
        Me.lblShipping.Name = "lblShipping"
        Me.lblShipping.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.lblShipping.ReadOnly = True
        Me.lblShipping.Size = New System.Drawing.Size(80, 17)
        Me.lblShipping.TabIndex = 157
        '
        'lblTax2
        '
        Appearance45.BackColor = System.Drawing.Color.Transparent
        Me.lblTax2.Appearance = Appearance45
        Me.lblTax2.BackColor = System.Drawing.Color.Transparent
        Me.lblTax2.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTax2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTax2.Location = New System.Drawing.Point(58, 275)
        Me.lblTax2.Name = "lblTax2"
        Me.lblTax2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.lblTax2.ReadOnly = True
        Me.lblTax2.Size = New System.Drawing.Size(80, 17)
        Me.lblTax2.TabIndex = 156
        '
        'lblTax
        '
        Appearance49.BackColor = System.Drawing.Color.Transparent
        Me.lblTax.Appearance = Appearance49
        Me.lblTax.BackColor = System.Drawing.Color.Transparent
        Me.lblTax.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTax.Location = New System.Drawing.Point(58, 259)
        Me.lblTax.Name = "lblTax"
        Me.lblTax.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.lblTax.ReadOnly = True
        Me.lblTax.Size = New System.Drawing.Size(80, 17)
        Me.lblTax.TabIndex = 155
        '
        'lblSubTotal
        '
        Appearance50.BackColor = System.Drawing.Color.Transparent
        Me.lblSubTotal.Appearance = Appearance50
        Me.lblSubTotal.BackColor = System.Drawing.Color.Transparent
        Me.lblSubTotal.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSubTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubTotal.Location = New System.Drawing.Point(58, 243)
        Me.lblSubTotal.Name = "lblSubTotal"
        Me.lblSubTotal.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.lblSubTotal.ReadOnly = True
        Me.lblSubTotal.Size = New System.Drawing.Size(80, 17)
        Me.lblSubTotal.TabIndex = 154
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(5, 277)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(60, 16)
        Me.Label25.TabIndex = 153
        Me.Label25.Text = "Tax 2"
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(8, 357)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(130, 16)
        Me.Label36.TabIndex = 151
        Me.Label36.Text = "Balance"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(5, 325)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(60, 16)
        Me.Label34.TabIndex = 149
        Me.Label34.Text = "Payments"
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(5, 309)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(60, 16)
        Me.Label30.TabIndex = 147
        Me.Label30.Text = "Total"
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(5, 293)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(60, 16)
        Me.Label32.TabIndex = 145
        Me.Label32.Text = "Shipping"
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(5, 261)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(60, 16)
        Me.Label26.TabIndex = 143
        Me.Label26.Text = "Tax"
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(5, 245)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(60, 16)
        Me.Label24.TabIndex = 141
        Me.Label24.Text = "Sub Total"
        '
        'chkPrintDueDate
        '
        Me.chkPrintDueDate.AutoSize = True
        Me.chkPrintDueDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPrintDueDate.Location = New System.Drawing.Point(8, 207)
        Me.chkPrintDueDate.Name = "chkPrintDueDate"
        Me.chkPrintDueDate.Size = New System.Drawing.Size(110, 17)
        Me.chkPrintDueDate.TabIndex = 140
        Me.chkPrintDueDate.Text = "Print Due Date"
        Me.chkPrintDueDate.UseVisualStyleBackColor = True
        '
        'dtDateDue
        '
        Me.dtDateDue.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.dtDateDue.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3DOldStyle
        Me.dtDateDue.DateButtons.Add(DateButton1)
        Me.dtDateDue.Location = New System.Drawing.Point(8, 174)
        Me.dtDateDue.Name = "dtDateDue"
        Me.dtDateDue.NonAutoSizeHeight = 21
        Me.dtDateDue.Size = New System.Drawing.Size(132, 21)
        Me.dtDateDue.TabIndex = 139
        Me.dtDateDue.Value = New Date(2009, 11, 5, 0, 0, 0, 0)
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(5, 155)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(96, 16)
        Me.Label23.TabIndex = 138
        Me.Label23.Text = "Date Due"
        '
        'dtInvoiceDate
        '
        Me.dtInvoiceDate.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.dtInvoiceDate.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3DOldStyle
        Me.dtInvoiceDate.DateButtons.Add(DateButton2)
        Me.dtInvoiceDate.Location = New System.Drawing.Point(6, 126)
        Me.dtInvoiceDate.Name = "dtInvoiceDate"
        Me.dtInvoiceDate.NonAutoSizeHeight = 21
        Me.dtInvoiceDate.Size = New System.Drawing.Size(132, 21)
        Me.dtInvoiceDate.TabIndex = 137
        Me.dtInvoiceDate.Value = New Date(2009, 11, 5, 0, 0, 0, 0)
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(3, 107)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(96, 16)
        Me.Label13.TabIndex = 136
        Me.Label13.Text = "Invoice Date"
        '
        'txtInvoiceNumber
        '
        Me.txtInvoiceNumber.BackColor = System.Drawing.Color.White
        Me.txtInvoiceNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInvoiceNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvoiceNumber.Location = New System.Drawing.Point(6, 77)
        Me.txtInvoiceNumber.Name = "txtInvoiceNumber"
        Me.txtInvoiceNumber.Size = New System.Drawing.Size(132, 23)
        Me.txtInvoiceNumber.TabIndex = 135
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(3, 58)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(96, 16)
        Me.Label10.TabIndex = 134
        Me.Label10.Text = "Invoice #"
        '
        'lblStatus
        '
        Me.lblStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.ForeColor = System.Drawing.Color.Blue
        Me.lblStatus.Location = New System.Drawing.Point(3, 26)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(96, 19)
        Me.lblStatus.TabIndex = 133
        Me.lblStatus.Text = "Status"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(3, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 16)
        Me.Label6.TabIndex = 132
        Me.Label6.Text = "Status"
        '
        'nRightMenu
        '
        Me.nRightMenu.Controls.Add(Me.tsFormMenu)
        Me.nRightMenu.Dock = System.Windows.Forms.DockStyle.Right
        Me.nRightMenu.Location = New System.Drawing.Point(146, 3)
        Me.nRightMenu.Name = "nRightMenu"
        Me.nRightMenu.Size = New System.Drawing.Size(112, 604)
        Me.nRightMenu.TabIndex = 0
        '
        'tsFormMenu
        '
        Me.tsFormMenu.BackColor = System.Drawing.Color.Transparent
        Me.tsFormMenu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tsFormMenu.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsFormMenu.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.tsFormMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbEdit, Me.ToolStripSeparator2, Me.tsbReload, Me.ToolStripSeparator4, Me.tssbCustomerPrint, Me.ToolStripSeparator1, Me.tsbEmailCustomer, Me.ToolStripSeparator3, Me.tsbVoidInvoice, Me.ToolStripSeparator5, Me.tsbDiscount, Me.ToolStripSeparator6, Me.tsbClose})
        Me.tsFormMenu.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.tsFormMenu.Location = New System.Drawing.Point(0, 0)
        Me.tsFormMenu.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.tsFormMenu.Name = "tsFormMenu"
        Me.tsFormMenu.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.tsFormMenu.Size = New System.Drawing.Size(112, 604)
        Me.tsFormMenu.TabIndex = 3
        Me.tsFormMenu.Text = "ToolStrip1"
        '
        'tsbEdit
        '
        Me.tsbEdit.Image = CType(resources.GetObject("tsbEdit.Image"), System.Drawing.Image)
        Me.tsbEdit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbEdit.Name = "tsbEdit"
        Me.tsbEdit.Size = New System.Drawing.Size(110, 65)
        Me.tsbEdit.Text = "Add / Update Invoice"
        Me.tsbEdit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbEdit.ToolTipText = "Add / Update Invoice"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(110, 6)
        '
        'tsbReload
        '
        Me.tsbReload.Image = CType(resources.GetObject("tsbReload.Image"), System.Drawing.Image)
        Me.tsbReload.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbReload.Name = "tsbReload"
        Me.tsbReload.Size = New System.Drawing.Size(110, 65)
        Me.tsbReload.Text = "Reload Invoice"
        Me.tsbReload.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbReload.ToolTipText = "Reload Invoice"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(110, 6)
        '
        'tssbCustomerPrint
        '
        Me.tssbCustomerPrint.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiPrintInvoice, Me.tsmiPrintPackingSlip})
        Me.tssbCustomerPrint.Image = My.Resources.Resources.printer
        Me.tssbCustomerPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tssbCustomerPrint.Name = "tssbCustomerPrint"
        Me.tssbCustomerPrint.Size = New System.Drawing.Size(110, 65)
        Me.tssbCustomerPrint.Text = "Print"
        Me.tssbCustomerPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tssbCustomerPrint.ToolTipText = "Print"
        '
        'tsmiPrintInvoice
        '
        Me.tsmiPrintInvoice.Name = "tsmiPrintInvoice"
        Me.tsmiPrintInvoice.Size = New System.Drawing.Size(165, 22)
        Me.tsmiPrintInvoice.Text = "Print Invoice"
        '
        'tsmiPrintPackingSlip
        '
        Me.tsmiPrintPackingSlip.Name = "tsmiPrintPackingSlip"
        Me.tsmiPrintPackingSlip.Size = New System.Drawing.Size(165, 22)
        Me.tsmiPrintPackingSlip.Text = "Print Packing Slip"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(110, 6)
        '
        'tsbEmailCustomer
        '
        Me.tsbEmailCustomer.Image = My.Resources.Resources.email
        Me.tsbEmailCustomer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbEmailCustomer.Name = "tsbEmailCustomer"
        Me.tsbEmailCustomer.Size = New System.Drawing.Size(110, 65)
        Me.tsbEmailCustomer.Text = "Email Invoice"
        Me.tsbEmailCustomer.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbEmailCustomer.ToolTipText = "Email Invoice"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(110, 6)
        '
        'tsbVoidInvoice
        '
        Me.tsbVoidInvoice.Image = My.Resources.Resources.recycle_bin
        Me.tsbVoidInvoice.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbVoidInvoice.Name = "tsbVoidInvoice"
        Me.tsbVoidInvoice.Size = New System.Drawing.Size(110, 65)
        Me.tsbVoidInvoice.Text = "Void Invoice"
        Me.tsbVoidInvoice.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbVoidInvoice.ToolTipText = "Void Invoice"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(110, 6)
        '
        'tsbDiscount
        '
        Me.tsbDiscount.Image = My.Resources.Resources.calculator
        Me.tsbDiscount.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbDiscount.Name = "tsbDiscount"
        Me.tsbDiscount.Size = New System.Drawing.Size(110, 65)
        Me.tsbDiscount.Text = "Discount"
        Me.tsbDiscount.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbDiscount.ToolTipText = "Discount"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(110, 6)
        '
        'tsbClose
        '
        Me.tsbClose.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbClose.Image = My.Resources.Resources._exit
        Me.tsbClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Size = New System.Drawing.Size(110, 65)
        Me.tsbClose.Text = "Close"
        Me.tsbClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbClose.ToolTipText = "Close"
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(645, 278)
        '
        'utcCustomers
        '
        Me.utcCustomers.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.utcCustomers.Controls.Add(Me.utcCustomerInfo)
        Me.utcCustomers.Controls.Add(Me.utcShipTo)
        Me.utcCustomers.Controls.Add(Me.utcInvoiceSettings)
        Me.utcCustomers.Controls.Add(Me.utcRecurring)
        Me.utcCustomers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.utcCustomers.ImageList = Me.ImageList1
        Me.utcCustomers.ImageSize = New System.Drawing.Size(32, 32)
        Me.utcCustomers.Location = New System.Drawing.Point(0, 0)
        Me.utcCustomers.Name = "utcCustomers"
        Me.utcCustomers.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.utcCustomers.Size = New System.Drawing.Size(647, 317)
        Me.utcCustomers.Style = Infragistics.Win.UltraWinTabControl.UltraTabControlStyle.VisualStudio2005Toolbox
        Me.utcCustomers.TabIndex = 1
        Me.utcCustomers.TabLayoutStyle = Infragistics.Win.UltraWinTabs.TabLayoutStyle.MultiRowSizeToFit
        Me.utcCustomers.TabOrientation = Infragistics.Win.UltraWinTabs.TabOrientation.TopLeft
        Appearance51.Image = "profile.png"
        UltraTab1.ActiveAppearance = Appearance51
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.Image = My.Resources.Resources.profile
        UltraTab1.Appearance = Appearance3
        UltraTab1.TabPage = Me.utcCustomerInfo
        UltraTab1.Text = "Customer Information"
        Appearance52.Image = My.Resources.Resources.archive
        UltraTab2.Appearance = Appearance52
        UltraTab2.TabPage = Me.utcShipTo
        UltraTab2.Text = "Ship To"
        Appearance53.Image = My.Resources.Resources.bar_chart
        UltraTab3.Appearance = Appearance53
        UltraTab3.TabPage = Me.utcInvoiceSettings
        UltraTab3.Text = "Invoice Settings"
        Appearance54.Image = "chart.png"
        UltraTab4.Appearance = Appearance54
        UltraTab4.TabPage = Me.utcRecurring
        UltraTab4.Text = "Recurring Settings"
        UltraTab4.Visible = False
        Me.utcCustomers.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4})
        Me.utcCustomers.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Standard
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "binoculars.png")
        Me.ImageList1.Images.SetKeyName(1, "home.png")
        Me.ImageList1.Images.SetKeyName(2, "phone.png")
        Me.ImageList1.Images.SetKeyName(3, "message.png")
        Me.ImageList1.Images.SetKeyName(4, "shopping_cart.png")
        Me.ImageList1.Images.SetKeyName(5, "fax.png")
        Me.ImageList1.Images.SetKeyName(6, "credit_card.png")
        Me.ImageList1.Images.SetKeyName(7, "archive.png")
        Me.ImageList1.Images.SetKeyName(8, "chart.png")
        Me.ImageList1.Images.SetKeyName(9, "credit_card.png")
        Me.ImageList1.Images.SetKeyName(10, "ipod.png")
        Me.ImageList1.Images.SetKeyName(11, "profile.png")
        '
        'UltraTabPageControl6
        '
        Me.UltraTabPageControl6.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl6.Name = "UltraTabPageControl6"
        Me.UltraTabPageControl6.Size = New System.Drawing.Size(653, 251)
        '
        'pnMain
        '
        Me.pnMain.BackColor = System.Drawing.Color.Gray
        Me.pnMain.Controls.Add(Me.Panel3)
        Me.pnMain.Controls.Add(Me.pnRight)
        Me.pnMain.Controls.Add(Me.pnInvoiceHeader)
        Me.pnMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnMain.Location = New System.Drawing.Point(0, 0)
        Me.pnMain.Name = "pnMain"
        Me.pnMain.Size = New System.Drawing.Size(920, 673)
        Me.pnMain.TabIndex = 53
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.pnMainBottom)
        Me.Panel3.Controls.Add(Me.pnCustomerInfoTabs)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 61)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel3.Size = New System.Drawing.Size(657, 612)
        Me.Panel3.TabIndex = 2
        '
        'pnMainBottom
        '
        Me.pnMainBottom.BackColor = System.Drawing.Color.Transparent
        Me.pnMainBottom.Controls.Add(Me.UltraTabControl1)
        Me.pnMainBottom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnMainBottom.Location = New System.Drawing.Point(5, 322)
        Me.pnMainBottom.Name = "pnMainBottom"
        Me.pnMainBottom.Size = New System.Drawing.Size(647, 285)
        Me.pnMainBottom.TabIndex = 1
        '
        'UltraTabControl1
        '
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage2)
        Me.UltraTabControl1.Controls.Add(Me.utcItems)
        Me.UltraTabControl1.Controls.Add(Me.utcPayments)
        Me.UltraTabControl1.Controls.Add(Me.utcAttachedDocs)
        Me.UltraTabControl1.Controls.Add(Me.utcEmailLog)
        Me.UltraTabControl1.Controls.Add(Me.utcNotes)
        Me.UltraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTabControl1.ImageList = Me.ImageList1
        Me.UltraTabControl1.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage2
        Me.UltraTabControl1.Size = New System.Drawing.Size(647, 285)
        Me.UltraTabControl1.Style = Infragistics.Win.UltraWinTabControl.UltraTabControlStyle.VisualStudio2005Toolbox
        Me.UltraTabControl1.TabIndex = 3
        Me.UltraTabControl1.TabLayoutStyle = Infragistics.Win.UltraWinTabs.TabLayoutStyle.MultiRowSizeToFit
        Me.UltraTabControl1.TabOrientation = Infragistics.Win.UltraWinTabs.TabOrientation.TopLeft
        Appearance46.Image = My.Resources.Resources.import
        UltraTab5.ActiveAppearance = Appearance46
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.Image = My.Resources.Resources.import
        UltraTab5.Appearance = Appearance5
        UltraTab5.TabPage = Me.utcItems
        UltraTab5.Text = "Items"
        Appearance59.Image = My.Resources.Resources.bar_chart
        UltraTab6.Appearance = Appearance59
        UltraTab6.TabPage = Me.utcPayments
        UltraTab6.Text = "Payments"
        Appearance6.Image = My.Resources.Resources.attachment
        UltraTab7.Appearance = Appearance6
        UltraTab7.TabPage = Me.utcAttachedDocs
        UltraTab7.Text = "Attached Documents"
        UltraTab7.Visible = False
        Appearance60.Image = My.Resources.Resources.network
        UltraTab8.Appearance = Appearance60
        UltraTab8.TabPage = Me.utcEmailLog
        UltraTab8.Text = "Email Log"
        UltraTab8.Visible = False
        Appearance62.Image = My.Resources.Resources.message
        UltraTab13.Appearance = Appearance62
        UltraTab13.TabPage = Me.utcNotes
        UltraTab13.Text = "Notes"
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab5, UltraTab6, UltraTab7, UltraTab8, UltraTab13})
        Me.UltraTabControl1.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Standard
        '
        'UltraTabSharedControlsPage2
        '
        Me.UltraTabSharedControlsPage2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage2.Name = "UltraTabSharedControlsPage2"
        Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(645, 246)
        '
        'pnCustomerInfoTabs
        '
        Me.pnCustomerInfoTabs.BackColor = System.Drawing.Color.Transparent
        Me.pnCustomerInfoTabs.Controls.Add(Me.utcCustomers)
        Me.pnCustomerInfoTabs.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnCustomerInfoTabs.Location = New System.Drawing.Point(5, 5)
        Me.pnCustomerInfoTabs.Name = "pnCustomerInfoTabs"
        Me.pnCustomerInfoTabs.Size = New System.Drawing.Size(647, 317)
        Me.pnCustomerInfoTabs.TabIndex = 0
        '
        'pnInvoiceHeader
        '
        Me.pnInvoiceHeader.Controls.Add(Me.hdrInvoice)
        Me.pnInvoiceHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnInvoiceHeader.Location = New System.Drawing.Point(0, 0)
        Me.pnInvoiceHeader.Name = "pnInvoiceHeader"
        Me.pnInvoiceHeader.Size = New System.Drawing.Size(920, 61)
        Me.pnInvoiceHeader.TabIndex = 0
        '
        'hdrInvoice
        '
        Me.hdrInvoice.BackColor = System.Drawing.Color.Transparent
        Me.hdrInvoice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.hdrInvoice.Image = My.Resources.Resources.shopping_cart
        Me.hdrInvoice.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.hdrInvoice.Location = New System.Drawing.Point(0, 0)
        Me.hdrInvoice.Name = "hdrInvoice"
        Me.hdrInvoice.Size = New System.Drawing.Size(920, 61)
        HeaderStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ActiveBottomBorder3.Width = 3
        HeaderStyle3.BorderBottom = ActiveBottomBorder3
        ActiveLeftBorder3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        ActiveLeftBorder3.LineColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        ActiveLeftBorder3.Width = 0
        HeaderStyle3.BorderLeft = ActiveLeftBorder3
        ActiveRightBorder3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        ActiveRightBorder3.LineColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        ActiveRightBorder3.Width = 0
        HeaderStyle3.BorderRight = ActiveRightBorder3
        ActiveTopBorder3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        ActiveTopBorder3.LineColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        ActiveTopBorder3.Width = 0
        HeaderStyle3.BorderTop = ActiveTopBorder3
        HeaderStyle3.FadeColor = System.Drawing.Color.Gray
        HeaderStyle3.FillStyle = PureComponents.EntrySet.FillStyle.Glass
        HeaderStyle3.Font = New System.Drawing.Font("Verdana", 12.75!, System.Drawing.FontStyle.Bold)
        HeaderStyle3.FontSubstring = New System.Drawing.Font("Verdana", 8.25!)
        Me.hdrInvoice.Style = HeaderStyle3
        Me.hdrInvoice.TabIndex = 1
        Me.hdrInvoice.Text = "Invoice Detail"
        Me.hdrInvoice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Rose_EditBox2
        '
        Me.Rose_EditBox2.BackColor = System.Drawing.Color.MistyRose
        Me.Rose_EditBox2.BorderColor = System.Drawing.Color.Red
        Me.Rose_EditBox2.FadeColor = System.Drawing.Color.White
        Me.Rose_EditBox2.ForeColor = System.Drawing.Color.Black
        Me.Rose_EditBox2.Name = "Rose_EditBox2"
        '
        'Rose_Container2
        '
        Me.Rose_Container2.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.Rose_Container2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Rose_Container2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.Rose_Container2.FillStyle = PureComponents.EntrySet.FillStyle.Plaid
        Me.Rose_Container2.ForeColor = System.Drawing.Color.Black
        Me.Rose_Container2.Name = "Rose_Container2"
        '
        'Ocean_Container2
        '
        Me.Ocean_Container2.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Ocean_Container2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.Ocean_Container2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(137, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.Ocean_Container2.FillStyle = PureComponents.EntrySet.FillStyle.Plaid
        Me.Ocean_Container2.ForeColor = System.Drawing.Color.Black
        Me.Ocean_Container2.Name = "Ocean_Container2"
        '
        'Silver_Container1
        '
        Me.Silver_Container1.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.Silver_Container1.BorderColor = System.Drawing.Color.Gray
        Me.Silver_Container1.FadeColor = System.Drawing.Color.LightGray
        Me.Silver_Container1.FillStyle = PureComponents.EntrySet.FillStyle.Plaid
        Me.Silver_Container1.ForeColor = System.Drawing.Color.Black
        Me.Silver_Container1.Name = "Silver_Container1"
        '
        'Sunset_EditBox1
        '
        Me.Sunset_EditBox1.BackColor = System.Drawing.Color.NavajoWhite
        Me.Sunset_EditBox1.BorderColor = System.Drawing.Color.Chocolate
        Me.Sunset_EditBox1.FadeColor = System.Drawing.Color.White
        Me.Sunset_EditBox1.ForeColor = System.Drawing.Color.Black
        Me.Sunset_EditBox1.Name = "Sunset_EditBox1"
        '
        'Silver_EditBox1
        '
        Me.Silver_EditBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Silver_EditBox1.BorderColor = System.Drawing.Color.DarkGray
        Me.Silver_EditBox1.FadeColor = System.Drawing.Color.White
        Me.Silver_EditBox1.ForeColor = System.Drawing.Color.Black
        Me.Silver_EditBox1.Name = "Silver_EditBox1"
        '
        'Sunset_Container1
        '
        Me.Sunset_Container1.BackColor = System.Drawing.Color.NavajoWhite
        Me.Sunset_Container1.BorderColor = System.Drawing.Color.Firebrick
        Me.Sunset_Container1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Sunset_Container1.FillStyle = PureComponents.EntrySet.FillStyle.Plaid
        Me.Sunset_Container1.ForeColor = System.Drawing.Color.Black
        Me.Sunset_Container1.Name = "Sunset_Container1"
        '
        'Silver_Label1
        '
        Me.Silver_Label1.BackColor = System.Drawing.Color.Gainsboro
        Me.Silver_Label1.BorderColor = System.Drawing.Color.DarkGray
        Me.Silver_Label1.FadeColor = System.Drawing.Color.DimGray
        Me.Silver_Label1.ForeColor = System.Drawing.Color.White
        Me.Silver_Label1.Name = "Silver_Label1"
        '
        'Sky_EditBox1
        '
        Me.Sky_EditBox1.BackColor = System.Drawing.Color.LightBlue
        Me.Sky_EditBox1.BorderColor = System.Drawing.Color.Blue
        Me.Sky_EditBox1.FadeColor = System.Drawing.Color.White
        Me.Sky_EditBox1.ForeColor = System.Drawing.Color.Black
        Me.Sky_EditBox1.Name = "Sky_EditBox1"
        '
        'Sunset_Label1
        '
        Me.Sunset_Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Sunset_Label1.BorderColor = System.Drawing.Color.DarkRed
        Me.Sunset_Label1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Sunset_Label1.ForeColor = System.Drawing.Color.White
        Me.Sunset_Label1.Name = "Sunset_Label1"
        '
        'Silver_Label
        '
        Me.Silver_Label.BackColor = System.Drawing.Color.Gainsboro
        Me.Silver_Label.BorderColor = System.Drawing.Color.DarkGray
        Me.Silver_Label.FadeColor = System.Drawing.Color.DimGray
        Me.Silver_Label.ForeColor = System.Drawing.Color.White
        Me.Silver_Label.Name = "Silver_Label"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(920, 673)
        Me.GroupBox1.TabIndex = 52
        Me.GroupBox1.TabStop = False
        '
        'Wood_Container1
        '
        Me.Wood_Container1.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Wood_Container1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Wood_Container1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.Wood_Container1.FillStyle = PureComponents.EntrySet.FillStyle.Plaid
        Me.Wood_Container1.ForeColor = System.Drawing.Color.Black
        Me.Wood_Container1.Name = "Wood_Container1"
        '
        'Sky_Label1
        '
        Me.Sky_Label1.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Sky_Label1.BorderColor = System.Drawing.Color.RoyalBlue
        Me.Sky_Label1.FadeColor = System.Drawing.Color.MediumBlue
        Me.Sky_Label1.ForeColor = System.Drawing.Color.White
        Me.Sky_Label1.Name = "Sky_Label1"
        '
        'Rose_Label2
        '
        Me.Rose_Label2.BackColor = System.Drawing.Color.Red
        Me.Rose_Label2.BorderColor = System.Drawing.Color.Maroon
        Me.Rose_Label2.FadeColor = System.Drawing.Color.DarkRed
        Me.Rose_Label2.ForeColor = System.Drawing.Color.White
        Me.Rose_Label2.Name = "Rose_Label2"
        '
        'Sky_Container1
        '
        Me.Sky_Container1.BackColor = System.Drawing.Color.LightBlue
        Me.Sky_Container1.BorderColor = System.Drawing.Color.Blue
        Me.Sky_Container1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.Sky_Container1.FillStyle = PureComponents.EntrySet.FillStyle.Plaid
        Me.Sky_Container1.ForeColor = System.Drawing.Color.Black
        Me.Sky_Container1.Name = "Sky_Container1"
        '
        'Gold_Label2
        '
        Me.Gold_Label2.BackColor = System.Drawing.Color.Goldenrod
        Me.Gold_Label2.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Gold_Label2.FadeColor = System.Drawing.Color.SaddleBrown
        Me.Gold_Label2.ForeColor = System.Drawing.Color.White
        Me.Gold_Label2.Name = "Gold_Label2"
        '
        'Ocean_EditBox2
        '
        Me.Ocean_EditBox2.BackColor = System.Drawing.Color.LightCyan
        Me.Ocean_EditBox2.BorderColor = System.Drawing.Color.CadetBlue
        Me.Ocean_EditBox2.FadeColor = System.Drawing.Color.White
        Me.Ocean_EditBox2.ForeColor = System.Drawing.Color.Black
        Me.Ocean_EditBox2.Name = "Ocean_EditBox2"
        '
        'Wood_Label1
        '
        Me.Wood_Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(157, Byte), Integer))
        Me.Wood_Label1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Wood_Label1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(79, Byte), Integer))
        Me.Wood_Label1.ForeColor = System.Drawing.Color.White
        Me.Wood_Label1.Name = "Wood_Label1"
        '
        'Ocean_Label2
        '
        Me.Ocean_Label2.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Ocean_Label2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.Ocean_Label2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.Ocean_Label2.ForeColor = System.Drawing.Color.White
        Me.Ocean_Label2.Name = "Ocean_Label2"
        '
        'Forest_Container2
        '
        Me.Forest_Container2.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.Forest_Container2.BorderColor = System.Drawing.Color.DarkGreen
        Me.Forest_Container2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(126, Byte), Integer))
        Me.Forest_Container2.FillStyle = PureComponents.EntrySet.FillStyle.Plaid
        Me.Forest_Container2.ForeColor = System.Drawing.Color.Black
        Me.Forest_Container2.Name = "Forest_Container2"
        '
        'Forest_EditBox2
        '
        Me.Forest_EditBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.Forest_EditBox2.BorderColor = System.Drawing.Color.ForestGreen
        Me.Forest_EditBox2.FadeColor = System.Drawing.Color.White
        Me.Forest_EditBox2.ForeColor = System.Drawing.Color.Black
        Me.Forest_EditBox2.Name = "Forest_EditBox2"
        '
        'Forest_Label2
        '
        Me.Forest_Label2.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.Forest_Label2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Forest_Label2.FadeColor = System.Drawing.Color.DarkGreen
        Me.Forest_Label2.ForeColor = System.Drawing.Color.White
        Me.Forest_Label2.Name = "Forest_Label2"
        '
        'Silver_Container2
        '
        Me.Silver_Container2.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.Silver_Container2.BorderColor = System.Drawing.Color.Gray
        Me.Silver_Container2.FadeColor = System.Drawing.Color.LightGray
        Me.Silver_Container2.FillStyle = PureComponents.EntrySet.FillStyle.Plaid
        Me.Silver_Container2.ForeColor = System.Drawing.Color.Black
        Me.Silver_Container2.Name = "Silver_Container2"
        '
        'Gold_EditBox2
        '
        Me.Gold_EditBox2.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Gold_EditBox2.BorderColor = System.Drawing.Color.Goldenrod
        Me.Gold_EditBox2.FadeColor = System.Drawing.Color.White
        Me.Gold_EditBox2.ForeColor = System.Drawing.Color.Black
        Me.Gold_EditBox2.Name = "Gold_EditBox2"
        '
        'Wood_EditBox1
        '
        Me.Wood_EditBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Wood_EditBox1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Wood_EditBox1.FadeColor = System.Drawing.Color.White
        Me.Wood_EditBox1.ForeColor = System.Drawing.Color.Black
        Me.Wood_EditBox1.Name = "Wood_EditBox1"
        '
        'Gold_Container2
        '
        Me.Gold_Container2.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Gold_Container2.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Gold_Container2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.Gold_Container2.FillStyle = PureComponents.EntrySet.FillStyle.Plaid
        Me.Gold_Container2.ForeColor = System.Drawing.Color.Black
        Me.Gold_Container2.Name = "Gold_Container2"
        '
        'ugCustomerSearch
        '
        Me.ugCustomerSearch.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance73.BackColor = System.Drawing.Color.White
        Me.ugCustomerSearch.DisplayLayout.Appearance = Appearance73
        Me.ugCustomerSearch.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ugCustomerSearch.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance56.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance56.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance56.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance56.BorderColor = System.Drawing.SystemColors.Window
        Me.ugCustomerSearch.DisplayLayout.GroupByBox.Appearance = Appearance56
        Appearance10.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugCustomerSearch.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance10
        Me.ugCustomerSearch.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance57.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance57.BackColor2 = System.Drawing.SystemColors.Control
        Appearance57.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance57.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugCustomerSearch.DisplayLayout.GroupByBox.PromptAppearance = Appearance57
        Me.ugCustomerSearch.DisplayLayout.MaxColScrollRegions = 1
        Me.ugCustomerSearch.DisplayLayout.MaxRowScrollRegions = 1
        Appearance58.BackColor = System.Drawing.SystemColors.Window
        Appearance58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ugCustomerSearch.DisplayLayout.Override.ActiveCellAppearance = Appearance58
        Appearance61.BackColor = System.Drawing.SystemColors.Highlight
        Appearance61.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ugCustomerSearch.DisplayLayout.Override.ActiveRowAppearance = Appearance61
        Me.ugCustomerSearch.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ugCustomerSearch.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugCustomerSearch.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugCustomerSearch.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ugCustomerSearch.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance63.BackColor = System.Drawing.Color.Transparent
        Me.ugCustomerSearch.DisplayLayout.Override.CardAreaAppearance = Appearance63
        Appearance47.BorderColor = System.Drawing.Color.Silver
        Appearance47.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ugCustomerSearch.DisplayLayout.Override.CellAppearance = Appearance47
        Me.ugCustomerSearch.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.ugCustomerSearch.DisplayLayout.Override.CellPadding = 0
        Me.ugCustomerSearch.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance65.BackColor = System.Drawing.SystemColors.Control
        Appearance65.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance65.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance65.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance65.BorderColor = System.Drawing.SystemColors.Window
        Me.ugCustomerSearch.DisplayLayout.Override.GroupByRowAppearance = Appearance65
        Appearance55.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance55.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance55.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance55.FontData.BoldAsString = "True"
        Appearance55.FontData.Name = "Arial"
        Appearance55.FontData.SizeInPoints = 10.0!
        Appearance55.ForeColor = System.Drawing.Color.White
        Appearance55.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ugCustomerSearch.DisplayLayout.Override.HeaderAppearance = Appearance55
        Me.ugCustomerSearch.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ugCustomerSearch.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance48.BackColor = System.Drawing.SystemColors.Window
        Appearance48.BorderColor = System.Drawing.Color.Silver
        Me.ugCustomerSearch.DisplayLayout.Override.RowAppearance = Appearance48
        Appearance64.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance64.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance64.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugCustomerSearch.DisplayLayout.Override.RowSelectorAppearance = Appearance64
        Me.ugCustomerSearch.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance66.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance66.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance66.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugCustomerSearch.DisplayLayout.Override.SelectedRowAppearance = Appearance66
        Me.ugCustomerSearch.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugCustomerSearch.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance67.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ugCustomerSearch.DisplayLayout.Override.TemplateAddRowAppearance = Appearance67
        Me.ugCustomerSearch.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ugCustomerSearch.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ugCustomerSearch.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.ugCustomerSearch.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ugCustomerSearch.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.Horizontal
        Me.ugCustomerSearch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ugCustomerSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ugCustomerSearch.Location = New System.Drawing.Point(0, 0)
        Me.ugCustomerSearch.Name = "ugCustomerSearch"
        Me.ugCustomerSearch.Size = New System.Drawing.Size(582, 444)
        Me.ugCustomerSearch.TabIndex = 1
        '
        'Rose_EditBox
        '
        Me.Rose_EditBox.BackColor = System.Drawing.Color.MistyRose
        Me.Rose_EditBox.BorderColor = System.Drawing.Color.Red
        Me.Rose_EditBox.FadeColor = System.Drawing.Color.White
        Me.Rose_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Rose_EditBox.Name = "Rose_EditBox"
        '
        'frmInvoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(920, 673)
        Me.Controls.Add(Me.pnMain)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frmInvoice"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Invoice Detail"
        Me.utcCustomerInfo.ResumeLayout(False)
        Me.utcCustomerInfo.PerformLayout()
        CType(Me.ugAllCustomers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboInvoiceTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ugbBillToInformation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ugbBillToInformation.ResumeLayout(False)
        Me.ugbBillToInformation.PerformLayout()
        Me.utcShipTo.ResumeLayout(False)
        Me.utcShipTo.PerformLayout()
        CType(Me.txtShipCosts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboShipBy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ugbShipToInformation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ugbShipToInformation.ResumeLayout(False)
        Me.ugbShipToInformation.PerformLayout()
        Me.utcInvoiceSettings.ResumeLayout(False)
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox2.ResumeLayout(False)
        Me.UltraGroupBox2.PerformLayout()
        CType(Me.cboPaymentTerms, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utcItems.ResumeLayout(False)
        Me.pnCustomerInvoices.ResumeLayout(False)
        CType(Me.ugItems, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnInvoiceItemsLeft.ResumeLayout(False)
        Me.pnInvoiceItemsLeft.PerformLayout()
        Me.tsInvoiceOptions.ResumeLayout(False)
        Me.tsInvoiceOptions.PerformLayout()
        Me.utcPayments.ResumeLayout(False)
        Me.pnPayments.ResumeLayout(False)
        CType(Me.ugPayments, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnPaymentsLeft.ResumeLayout(False)
        Me.pnPaymentsLeft.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.utcAttachedDocs.ResumeLayout(False)
        CType(Me.ugDocuments, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utcEmailLog.ResumeLayout(False)
        CType(Me.ugEmailLog, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utcNotes.ResumeLayout(False)
        Me.pnRight.ResumeLayout(False)
        Me.pnInvoiceStatus.ResumeLayout(False)
        Me.pnInvoiceStatus.PerformLayout()
        CType(Me.lblBalance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPayments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShipping, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTax2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSubTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateDue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInvoiceDate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.nRightMenu.ResumeLayout(False)
        Me.nRightMenu.PerformLayout()
        Me.tsFormMenu.ResumeLayout(False)
        Me.tsFormMenu.PerformLayout()
        CType(Me.utcCustomers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utcCustomers.ResumeLayout(False)
        Me.pnMain.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.pnMainBottom.ResumeLayout(False)
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControl1.ResumeLayout(False)
        Me.pnCustomerInfoTabs.ResumeLayout(False)
        Me.pnInvoiceHeader.ResumeLayout(False)
        CType(Me.ugCustomerSearch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
