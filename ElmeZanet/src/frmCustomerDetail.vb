' Declares the controls of a customer detail window as Friend WithEvents fields: contact, bill-to
' and ship-to address boxes, billing preference checkboxes, tax, bank and card entry boxes, notes,
' toolbars, two tab controls, grids for invoices, payments, credits, refunds and quotes, and
' currency editors for a balance and four aging amounts. It also declares private state: a
' customer ID, a company form reference and one helper object for each business area. No
' declaration assigns a value, so the numeric ID starts at 0 and every reference field starts as
' Nothing until something assigns it. Because the fields are WithEvents, a handler bound with
' Handles attaches to whatever instance the field holds at the time.
Imports GarnoNex_Tools.GlobalFunctions

Imports Infragistics.Win
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinGrid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCustomerDetail
        Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' All five of these fields share the FormManagerStyle type, even though their names read as
    ''' labels, containers and an edit box, so treat them by that type and not by their names.
    ''' </summary>
    Friend WithEvents Wood_Label1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Ocean_Label2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Ocean_Container2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Rose_Container2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Rose_EditBox2 As PureComponents.EntrySet.Controls.FormManagerStyle
    ''' <summary>
    ''' These are plain layout panels. Their nesting comes from each control's Parent and Dock
    ''' settings, not from the order of these declarations.
    ''' </summary>
    Friend WithEvents pnMain As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents pnMenu As System.Windows.Forms.Panel
    ''' <summary>
    ''' The separator fields among the toolbar items are only dividers and need no handler. Each
    ''' ToolStripButton raises its own Click event.
    ''' </summary>
    Friend WithEvents tsFormMenu As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbReload As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' hdrCustomer is a Header control from the same PureComponents library as the style fields
    ''' above.
    ''' </summary>
    Friend WithEvents hdrCustomer As PureComponents.EntrySet.Controls.Header
    Friend WithEvents pnCustomerInfoTabs As System.Windows.Forms.Panel
    ''' <summary>
    ''' In the Infragistics tab control, the shared controls page hosts controls that appear on
    ''' every tab, while each UltraTabPageControl hosts the content of a single tab. Whether a
    ''' control shows on one tab or on all of them depends on which of these pages is its parent.
    ''' </summary>
    Friend WithEvents utcCustomers As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl4 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl5 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl6 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents lblCompanyName As System.Windows.Forms.Label
    Friend WithEvents txtCustConName As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The UltraGroupBox fields named only by number can be told apart only by the controls placed
    ''' inside them.
    ''' </summary>
    Friend WithEvents ugbCustomerInfo As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents txtCustConPhone As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtCustConEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtCustNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    ''' <summary>
    ''' The checked state of this checkbox is stored apart from the ship-to text boxes below. A
    ''' checkbox does not copy values into other controls or lock them by itself, so any link
    ''' between the two must be coded.
    ''' </summary>
    Friend WithEvents chkShipSameBill As System.Windows.Forms.CheckBox
    Friend WithEvents ugbShipToInformation As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtCustShipToName As System.Windows.Forms.TextBox
    Friend WithEvents txtCustShipToAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtCustShipToPostal As System.Windows.Forms.TextBox
    Friend WithEvents txtCustShipToState As System.Windows.Forms.TextBox
    Friend WithEvents txtCustShipToCity As System.Windows.Forms.TextBox
    Friend WithEvents txtCustShipToAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents UltraGroupBox4 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtCustContactFax As System.Windows.Forms.TextBox
    Friend WithEvents txtCustContactPhone2 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtCustContactTitle As System.Windows.Forms.TextBox
    Friend WithEvents txtCustContactName As System.Windows.Forms.TextBox
    Friend WithEvents UltraGroupBox1 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents UltraGroupBox2 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtTax2 As System.Windows.Forms.TextBox
    Friend WithEvents txtTax1 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each of these five checkboxes holds one independent Boolean through Checked, and none
    ''' excludes another. For example, paper invoicing and email invoicing can both be on at the
    ''' same time.
    ''' </summary>
    Friend WithEvents chkCustomerMailingList As System.Windows.Forms.CheckBox
    Friend WithEvents chkCustomerEmailInvoice As System.Windows.Forms.CheckBox
    Friend WithEvents chkCustomerAlwaysForwardBalances As System.Windows.Forms.CheckBox
    Friend WithEvents chkCustomerPenalizeBalanceForward As System.Windows.Forms.CheckBox
    Friend WithEvents chkCustomerPaperInvoice As System.Windows.Forms.CheckBox
    Friend WithEvents ugbBillToInformation As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents txtCustBillName As System.Windows.Forms.TextBox
    Friend WithEvents txtCustBillAddr2 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents txtCustBillPostal As System.Windows.Forms.TextBox
    Friend WithEvents txtCustBillState As System.Windows.Forms.TextBox
    Friend WithEvents txtCustBillCity As System.Windows.Forms.TextBox
    Friend WithEvents txtCustBillAddr1 As System.Windows.Forms.TextBox
    Friend WithEvents UltraGroupBox5 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    ''' <summary>
    ''' Routing and account numbers are held as text. That keeps leading zeros which a numeric type
    ''' would drop, for example a routing value that begins with 0.
    ''' </summary>
    Friend WithEvents txtCustCHKAccountNum As System.Windows.Forms.TextBox
    Friend WithEvents txtCustCHKRouting As System.Windows.Forms.TextBox
    Friend WithEvents UltraGroupBox3 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Expiry month and year are separate TextBoxes, so their values arrive as strings. Any date
    ''' comparison needs both converted, and Integer.Parse throws when a box is empty.
    ''' </summary>
    Friend WithEvents txtCustCCExpMonth As System.Windows.Forms.TextBox
    Friend WithEvents txtCustCCExpYear As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents txtCustCCCardNumber As System.Windows.Forms.TextBox
    Friend WithEvents txtCustCCNameOnCard As System.Windows.Forms.TextBox
    Friend WithEvents txtCustCCCVV As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    ''' <summary>
    ''' cmdEmailCustomer is a form Button and tsbEmailCustomer is a toolbar button. They are two
    ''' controls with separate Click events, so an action meant to run from either one must be wired
    ''' to both.
    ''' </summary>
    Friend WithEvents cmdEmailCustomer As System.Windows.Forms.Button
    ''' <summary>
    ''' Clicking the main face of a ToolStripSplitButton raises ButtonClick. The arrow opens its
    ''' drop-down with the two print menu items, and each of those raises its own Click.
    ''' </summary>
    Friend WithEvents tssbCustomerPrint As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents tsmiPrintCustomerStatement As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiPrintCustomerInvoiceHistory As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbEmailCustomer As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' tsbAddInvoice and tsbAddInvoiceTab are distinct controls with distinct events, and so are
    ''' tsbAddQuote and tsbAddQuote1, so a change to one add command does not reach its twin.
    ''' </summary>
    Friend WithEvents tsbAddInvoice As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbAddQuote As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' UltraTabControl1 is a second, independent tab control with its own shared page and six page
    ''' controls. Selecting a tab in it does not change the selected tab of utcCustomers.
    ''' </summary>
    Friend WithEvents UltraTabControl1 As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage2 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl7 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl8 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl9 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl10 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl11 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl12 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    ''' <summary>
    ''' An UltraGrid shows whatever is bound to its DataSource, so the rows and columns of these
    ''' grids come from that data at run time.
    ''' </summary>
    Friend WithEvents ugCredits As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents ugRefunds As Infragistics.Win.UltraWinGrid.UltraGrid
    ''' <summary>
    ''' txtNotes is a RichTextBox, so its content can be read as plain Text or as formatted Rtf.
    ''' Assigning text that is not RTF to the Rtf property throws an ArgumentException, so saving
    ''' and loading must use the same property.
    ''' </summary>
    Friend WithEvents txtNotes As System.Windows.Forms.RichTextBox
    Friend WithEvents pnCustomerInvoices As System.Windows.Forms.Panel
    Friend WithEvents ugInvoices As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents pnCustomerInvoiceOptions As System.Windows.Forms.Panel
    Friend WithEvents tsInvoiceOptions As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbEditInvoiceTab As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbAddInvoiceTab As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' The payment toolbar holds separate edit, add and delete buttons. Each raises its own Click
    ''' event.
    ''' </summary>
    Friend WithEvents pnPaymentsLeft As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbEditPayment As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbAddPayment As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbDeletePayment As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents pnPayments As System.Windows.Forms.Panel
    Friend WithEvents ugPayments As Infragistics.Win.UltraWinGrid.UltraGrid
    ''' <summary>
    ''' Although these are named as labels, they are UltraCurrencyEditor controls, which hold a
    ''' numeric Value shown in currency format. Set them through Value, so that a value such as
    ''' 1234.5 appears as a formatted amount and not as raw text.
    ''' </summary>
    Friend WithEvents lblBalance As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents lbl120Days As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents lbl90Days As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents lbl60Days As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents lbl30Days As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents pnGrid As System.Windows.Forms.Panel
    ''' <summary>
    ''' ugQuoteResults is the quote grid, and ToolStrip2 carries its own edit and add quote buttons,
    ''' apart from the main menu's tsbAddQuote.
    ''' </summary>
    Friend WithEvents ugQuoteResults As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbEditQuote As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbAddQuote1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator

    ''' <summary>
    ''' Class-level Dim fields are Private to this class. lCustomerID is a Long and holds 0 until it
    ''' is assigned.
    ''' </summary>
    Dim lCustomerID As Long
    ''' <summary>
    ''' fComp holds a reference to a frmCompany instance and is Nothing until it is set.
    ''' </summary>
    Dim fComp As frmCompany

    ''' <summary>
    ''' Each of these ten helper fields is declared without New. A member call through one of them
    ''' before it is assigned raises a NullReferenceException.
    ''' </summary>
    Dim cCust As Customers.csCustomers
    Dim cTemplate As Templates.csTemplates
    Dim cSettings As Settings.csSettings
    Dim cInvoice As Invoices.csInvoice
    Dim cCustPay As InvoicePayments.csInvoicePayments
    ''' <summary>
    ''' cInvoice, cCustInv and cInvCalc all come from the Invoices namespace but are three distinct
    ''' types, so one cannot stand in for another.
    ''' </summary>
    Dim cCustInv As Invoices.csInvCustomers
    Dim cInvCalc As Invoices.csCalcInvoice
    Dim cCustCats As CustomerCategories.csCustomerCategories
    ''' <summary>
    ''' cQuotes and cCustQuotes are likewise two different types from the Quotes namespace.
    ''' </summary>
    Dim cQuotes As Quotes.csQuotes
    Dim cCustQuotes As Quotes.csQuoteCustomer

End Class
