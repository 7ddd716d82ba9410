' Declares the controls and working state of a Windows Forms invoice window. The controls include
' plain and rich text boxes, check boxes, drop-down grids, calendar drop-downs, currency editors,
' grids, two tab controls with their pages, panels and tool strips. Each control field is Friend
' WithEvents, so handlers in the class with Handles clauses bind to whatever object the field
' currently holds. The private fields at the end hold helper objects, two Long identifiers, a tax
' flag and a customer number string, plus two Boolean flags that coordinate loading. The
' DesignerGenerated attribute ties the class to the Windows Forms designer, which rewrites its own
' declarations when the form is edited there.
Imports PureComponents.EntrySet

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmInvoice
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds components that are not controls. It stays Nothing until assigned, so any code that
    ''' disposes it must test for Nothing first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' This is the only Header on the form. Like every WithEvents field here, it is a property
    ''' underneath, so assigning a new object detaches the Handles-clause handlers from the old one
    ''' and attaches them to the new.
    ''' </summary>
    Friend WithEvents hdrInvoice As PureComponents.EntrySet.Controls.Header
    ''' <summary>
    ''' There are 72 FormManagerStyle fields: 8 colour prefixes (Sunset, Rose, Sky, Silver, Gold,
    ''' Wood, Ocean, Forest) times 3 roles (Label, EditBox, Container) times 3 suffixes (none, 1,
    ''' 2). They are scattered rather than grouped, so find one by its full name, not by its
    ''' position.
    ''' </summary>
    Friend WithEvents Sunset_EditBox2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Rose_EditBox1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sunset_Label2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sunset_Container2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sky_Label2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Rose_Label1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Silver_EditBox2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Gold_Label As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Wood_Label2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sky_Container2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Silver_Label2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Wood_Container2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Gold_Label1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Ocean_Container1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Ocean_EditBox1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sky_Label As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sky_EditBox As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Wood_Label As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Wood_EditBox As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Wood_Container As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Wood_EditBox2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Rose_Container1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Ocean_Label1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sunset_Label As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sky_EditBox2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Silver_EditBox As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Ocean_Container As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Gold_EditBox As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Ocean_Label As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Gold_Container As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Rose_Label As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Ocean_EditBox As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Forest_Label As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Rose_Container As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Forest_EditBox As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Forest_EditBox1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Silver_Container As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Forest_Label1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Gold_EditBox1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Gold_Container1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Forest_Container As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Forest_Container1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sunset_Container As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sunset_EditBox As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sky_Container As PureComponents.EntrySet.Controls.FormManagerStyle
    ''' <summary>
    ''' With docked panels, the z-order within the parent decides which panel claims its edge first,
    ''' so reordering panels in a parent's Controls collection changes the layout even when no size
    ''' changes.
    ''' </summary>
    Friend WithEvents pnRight As System.Windows.Forms.Panel
    ''' <summary>
    ''' A shared controls page holds controls that show on every tab of its UltraTabControl
    ''' whichever tab is selected. Each of the two tab controls here has its own shared page.
    ''' </summary>
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    ''' <summary>
    ''' The pages of an UltraTabControl keep their controls while hidden, so values set on an
    ''' unselected page can still be read from code.
    ''' </summary>
    Friend WithEvents utcCustomers As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents utcCustomerInfo As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents ugbBillToInformation As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    ''' <summary>
    ''' The bill-to boxes hold the address as separate strings. A TextBox does no format checking,
    ''' so a postal code or state is kept exactly as typed.
    ''' </summary>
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
    Friend WithEvents lblCompanyName As System.Windows.Forms.Label
    Friend WithEvents txtCustConName As System.Windows.Forms.TextBox
    Friend WithEvents utcShipTo As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    ''' <summary>
    ''' CheckedChanged fires whenever Checked changes, whether by a click or by code, so setting
    ''' this box while filling the form runs its handler just as a user's click would.
    ''' </summary>
    Friend WithEvents chkShipSameBill As System.Windows.Forms.CheckBox
    Friend WithEvents ugbShipToInformation As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    ''' <summary>
    ''' The ship-to boxes match the six bill-to boxes one for one (name, two address lines, city,
    ''' state, postal), so copying one block to the other is a direct six-field map. txtCustConName
    ''' has no ship-to counterpart.
    ''' </summary>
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
    Friend WithEvents utcInvoiceSettings As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraGroupBox2 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    ''' <summary>
    ''' The tax boxes are plain TextBoxes, so their Text is unchecked and arithmetic needs a parse
    ''' that copes with bad input. For example, Decimal.TryParse on "7.5" gives 7.5, while on empty
    ''' text it returns False.
    ''' </summary>
    Friend WithEvents txtTax2 As System.Windows.Forms.TextBox
    Friend WithEvents txtTax1 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ''' <summary>
    ''' An UltraCombo's Value is the ValueMember cell of the selected row and is Nothing while no
    ''' row is chosen, so code reading it must allow for that.
    ''' </summary>
    Friend WithEvents cboPaymentTerms As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents utcRecurring As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl6 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    ''' <summary>
    ''' An ImageList is a component rather than a control, so no parent's Controls collection
    ''' disposes it.
    ''' </summary>
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents pnMain As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents pnMainBottom As System.Windows.Forms.Panel
    Friend WithEvents pnCustomerInfoTabs As System.Windows.Forms.Panel
    Friend WithEvents pnInvoiceHeader As System.Windows.Forms.Panel
    Friend WithEvents Rose_EditBox2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Rose_Container2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Ocean_Container2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Silver_Container1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sunset_EditBox1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Silver_EditBox1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sunset_Container1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Silver_Label1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sky_EditBox1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sunset_Label1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Silver_Label As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Wood_Container1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sky_Label1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Rose_Label2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sky_Container1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Gold_Label2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Ocean_EditBox2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Wood_Label1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Ocean_Label2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Forest_Container2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Forest_EditBox2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Forest_Label2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Silver_Container2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Gold_EditBox2 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Wood_EditBox1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Gold_Container2 As PureComponents.EntrySet.Controls.FormManagerStyle
    ''' <summary>
    ''' Setting an UltraGrid's DataSource rebuilds its bands and raises InitializeLayout, so layout
    ''' code placed in that event runs again on every rebind.
    ''' </summary>
    Friend WithEvents ugCustomerSearch As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents Rose_EditBox As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents nRightMenu As System.Windows.Forms.Panel
    Friend WithEvents tsFormMenu As System.Windows.Forms.ToolStrip
    ''' <summary>
    ''' A ToolStripButton raises Click only while Enabled is True, so disabling a button blocks its
    ''' action without any check inside the handler.
    ''' </summary>
    Friend WithEvents tsbEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbReload As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' A split button raises ButtonClick for its main part and opens its drop-down only from the
    ''' arrow, so the main part and each drop-down item need their own handlers.
    ''' </summary>
    Friend WithEvents tssbCustomerPrint As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents tsmiPrintInvoice As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiPrintPackingSlip As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbEmailCustomer As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents pnInvoiceStatus As System.Windows.Forms.Panel
    ''' <summary>
    ''' Despite its prefix this is an UltraCombo, a drop-down grid, not an UltraGrid like
    ''' ugCustomerSearch. Its Value follows the selected row and is Nothing when no row is chosen.
    ''' </summary>
    Friend WithEvents ugAllCustomers As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cboInvoiceTemplate As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtCustomer_Email As System.Windows.Forms.TextBox
    Friend WithEvents cmdViewStatement As System.Windows.Forms.Button
    Friend WithEvents cmdViewCustomer As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    ''' <summary>
    ''' The printed-on and emailed-on boxes are TextBoxes, so any date they show is text and must be
    ''' parsed back to Date before it can be compared or sorted.
    ''' </summary>
    Friend WithEvents txtPrintedOn As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtEmailedOn As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This second tab control has its own shared page, UltraTabSharedControlsPage2. Its tabs are
    ''' separate from those of utcCustomers, so selecting a tab in one does not change the other.
    ''' </summary>
    Friend WithEvents UltraTabControl1 As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage2 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents utcItems As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents pnCustomerInvoices As System.Windows.Forms.Panel
    ''' <summary>
    ''' ActiveRow is Nothing when no row is active, which is always the case in an empty grid, so
    ''' any action on the current line item must check it first.
    ''' </summary>
    Friend WithEvents ugItems As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents pnInvoiceItemsLeft As System.Windows.Forms.Panel
    Friend WithEvents tsInvoiceOptions As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbEditInvoiceItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbAddInvoiceItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents utcPayments As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents utcAttachedDocs As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents ugDocuments As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents utcEmailLog As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents ugEmailLog As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents utcNotes As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    ''' <summary>
    ''' A RichTextBox's Text gives plain characters without formatting, while Rtf keeps the
    ''' formatting. Saving with one and loading with the other either loses the formatting or shows
    ''' raw markup.
    ''' </summary>
    Friend WithEvents txtNotes As System.Windows.Forms.RichTextBox
    Friend WithEvents tsbDeleteInvoiceItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtPONumber As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtShipOther As System.Windows.Forms.TextBox
    Friend WithEvents cboShipBy As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtInvoiceNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' An UltraCalendarCombo's Value is typed Object, so reading a date from it needs a check that
    ''' it holds a date, followed by a cast.
    ''' </summary>
    Friend WithEvents dtDateDue As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents dtInvoiceDate As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents chkPrintDueDate As System.Windows.Forms.CheckBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    ''' <summary>
    ''' A currency editor's Value is Decimal, so sums stay exact in base ten. For example, 0.10 +
    ''' 0.20 gives 0.30, where Double arithmetic gives 0.30000000000000004.
    ''' </summary>
    Friend WithEvents txtShipCosts As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents pnPayments As System.Windows.Forms.Panel
    Friend WithEvents ugPayments As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents pnPaymentsLeft As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbEditPayment As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbAddPayment As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbDeletePayment As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' The lbl amount fields are currency editors, not Labels, so they hold Decimal values and show
    ''' them as currency. Setting Value from code still raises ValueChanged.
    ''' </summary>
    Friend WithEvents lblSubTotal As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents lblBalance As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents lblPayments As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents lblTotal As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents lblShipping As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents lblTax2 As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents lblTax As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents tsbVoidInvoice As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbDiscount As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator

    ''' <summary>
    ''' The class-typed private fields start as Nothing, so any member used before it is assigned
    ''' throws a NullReferenceException.
    ''' </summary>
    Private cSettings As Settings.csSettings
    ''' <summary>
    ''' Closing a form shown modelessly with Show disposes it, so a kept reference can point to a
    ''' disposed form. Test IsDisposed before reusing one.
    ''' </summary>
    Private fCompany As frmCompany
    Private fCustomer As frmCustomerDetail
    Private cCust As Customers.csCustomers
    ''' <summary>
    ''' Both Long identifiers are 64-bit and read 0 until assigned, so any test that treats 0 as
    ''' "not set yet" depends on real identifiers never being 0.
    ''' </summary>
    Private lCustomerID As Long
    Private lInvoiceID As Long
    ''' <summary>
    ''' Starts as False, so it reads as not exempt until it is assigned.
    ''' </summary>
    Private bTaxExempt As Boolean
    ''' <summary>
    ''' Starts as Nothing, so sCustomerNum.Length throws before assignment, while Len(sCustomerNum)
    ''' returns 0.
    ''' </summary>
    Private sCustomerNum As String
    Private cInv As Invoices.csInvoice
    Private cInvItems As Invoices.csInvLists
    Private cPayments As InvoicePayments.csInvoicePayments
    Private cTemplate As Templates.csTemplates
    Private cShip As Settings.csShipping
    Private cTotals As Invoices.csCalcInvoice
    Private cCustInv As Invoices.csInvCustomers
    ''' <summary>
    ''' True once SetDefaults has made the objects above, so that InvoiceID and CustomerID can load
    ''' at once when they are set after it, or be loaded by SetDefaults when they are set before.
    ''' </summary>
    Private bDefaultsSet As Boolean
    ''' <summary>
    ''' True while code fills the controls, so that their change events do not act as a user's pick.
    ''' </summary>
    Private bLoading As Boolean

End Class
