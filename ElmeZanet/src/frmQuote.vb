<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmQuote
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents, so any handler in this class that names the control in a Handles clause
    ''' is attached automatically when the field is assigned and detached from the control it held
    ''' before; this holds for every field down to hdrQuote.
    ''' </summary>
    Friend WithEvents utcItems As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents pnCustomerQuotes As System.Windows.Forms.Panel
    ''' <summary>
    ''' ugItems, ugPayments, ugDocuments, ugEmailLog and the numbered UltraGrid fields are full
    ''' grids, while ugAllCustomers further down shares the prefix but is an UltraCombo, so code
    ''' cannot treat it as one of these grids.
    ''' </summary>
    Friend WithEvents ugItems As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents pnQuoteItemsLeft As System.Windows.Forms.Panel
    ''' <summary>
    ''' tsQuoteOptions holds an edit, an add and a delete button, each followed by its own
    ''' separator; ToolStrip2 and ToolStrip1 repeat exactly this button and separator layout.
    ''' </summary>
    Friend WithEvents tsQuoteOptions As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbEditQuoteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbAddQuoteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbDeleteQuoteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' UltraTabPageControl is the content page type behind one tab of an UltraTabControl; every
    ''' field of this type here is such a page.
    ''' </summary>
    Friend WithEvents utcPayments As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents pnPayments As System.Windows.Forms.Panel
    Friend WithEvents ugPayments As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents pnPaymentsLeft As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbEditPayment As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbAddPayment As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbDeletePayment As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents utcAttachedDocs As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents ugDocuments As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents utcEmailLog As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents ugEmailLog As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents utcNotes As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    ''' <summary>
    ''' txtNotes is a RichTextBox rather than a TextBox, so formatted content lives in its Rtf
    ''' property while Text returns only the plain characters.
    ''' </summary>
    Friend WithEvents txtNotes As System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' UltraTabPageControl1 through RichTextBox1 repeat, under generic names, the same control
    ''' types in the same order as the items, attached documents, email log and notes groups above;
    ''' handlers for these controls must use these names, since the named fields are separate
    ''' instances.
    ''' </summary>
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents ugItems1 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbEditItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbAddItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraGrid3 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents UltraTabPageControl4 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraGrid4 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents UltraTabPageControl5 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents utcCustomerInfo As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Label17 As System.Windows.Forms.Label
    ''' <summary>
    ''' txtPrintedOn and txtEmailedOn are plain TextBox controls, not date pickers, so any date
    ''' shown in them is text that whoever fills or reads them has to format and parse.
    ''' </summary>
    Friend WithEvents txtPrintedOn As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtEmailedOn As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtCustomer_Email As System.Windows.Forms.TextBox
    Friend WithEvents cmdViewStatement As System.Windows.Forms.Button
    Friend WithEvents cmdViewCustomer As System.Windows.Forms.Button
    ''' <summary>
    ''' Despite its grid prefix this is an UltraCombo, a drop-down rather than a grid.
    ''' </summary>
    Friend WithEvents ugAllCustomers As Infragistics.Win.UltraWinGrid.UltraCombo
    ''' <summary>
    ''' cboQuoteTemplate, cboShipBy and cboPaymentTerms are UltraCombo controls too, so their
    ''' display text and value come from columns of the rows bound to them rather than from a plain
    ''' item list.
    ''' </summary>
    Friend WithEvents cboQuoteTemplate As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' ugbBillToInformation and ugbShipToInformation are group boxes; the bill-to and ship-to text
    ''' boxes are separate fields, so copying one address to the other means assigning each box by
    ''' hand.
    ''' </summary>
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
    Friend WithEvents lblCompanyName As System.Windows.Forms.Label
    Friend WithEvents txtCustConName As System.Windows.Forms.TextBox
    Friend WithEvents utcShipTo As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    ''' <summary>
    ''' txtShipCosts is a currency editor, not a TextBox, so its amount is read from the editor's
    ''' value instead of by parsing text.
    ''' </summary>
    Friend WithEvents txtShipCosts As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtShipOther As System.Windows.Forms.TextBox
    Friend WithEvents cboShipBy As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Label4 As System.Windows.Forms.Label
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
    Friend WithEvents utcQuoteSettings As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraGroupBox2 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtPONumber As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    ''' <summary>
    ''' txtTax1 and txtTax2 are plain TextBox controls, unlike the currency editors on this form, so
    ''' any arithmetic on them needs an explicit conversion from their text.
    ''' </summary>
    Friend WithEvents txtTax2 As System.Windows.Forms.TextBox
    Friend WithEvents txtTax1 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cboPaymentTerms As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents pnMain As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents pnMainBottom As System.Windows.Forms.Panel
    ''' <summary>
    ''' UltraTabControl1, utcCustomers, UltraTabControl2 and UltraTabControl3 are four separate tab
    ''' controls, each declared next to its own shared controls page.
    ''' </summary>
    Friend WithEvents UltraTabControl1 As Infragistics.Win.UltraWinTabControl.UltraTabControl
    ''' <summary>
    ''' Controls placed on an UltraTabSharedControlsPage show on every tab of its tab control
    ''' instead of on a single page.
    ''' </summary>
    Friend WithEvents UltraTabSharedControlsPage2 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents pnCustomerInfoTabs As System.Windows.Forms.Panel
    Friend WithEvents utcCustomers As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents UltraTabControl2 As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage3 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents UltraTabControl3 As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage4 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents pnRight As System.Windows.Forms.Panel
    Friend WithEvents pnQuoteStatus As System.Windows.Forms.Panel
    ''' <summary>
    ''' Although named like labels, lblBalance through lblSubTotal are currency editors, so amounts
    ''' go in and out through their numeric value rather than a caption.
    ''' </summary>
    Friend WithEvents lblBalance As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents lblTotal As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents lblShipping As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents lblTax2 As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents lblTax As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents lblSubTotal As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents chkPrintDueDate As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' dtDateDue and dtQuoteDate are calendar drop-downs whose value is a date rather than text.
    ''' </summary>
    Friend WithEvents dtDateDue As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents dtQuoteDate As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtQuoteNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents nRightMenu As System.Windows.Forms.Panel
    Friend WithEvents tsFormMenu As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbReload As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' A ToolStripSplitButton raises ButtonClick for its main face and a separate event for items
    ''' such as tsmiPrintQuote, so each needs its own handler.
    ''' </summary>
    Friend WithEvents tssbCustomerPrint As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents tsmiPrintQuote As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbEmailCustomer As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbConvert As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbVoidQuote As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents pnQuoteHeader As System.Windows.Forms.Panel
    ''' <summary>
    ''' hdrQuote is a third-party header control rather than a WinForms Label.
    ''' </summary>
    Friend WithEvents hdrQuote As PureComponents.EntrySet.Controls.Header

    ''' <summary>
    ''' The fields above are declared without New, so they stay Nothing until assigned; any
    ''' constructor code that uses them belongs after InitializeComponent.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only when disposing is True does this touch components, because Dispose(False) comes
        ' from finalization, where other managed objects may already be gone; the Nothing check
        ' covers a form whose component container was never created.
        If disposing AndAlso components IsNot Nothing Then
            ' Disposing the container disposes each component that was added to it, so components
            ' registered there need no separate cleanup here.
            components.Dispose()
        End If
        ' The base call runs whether or not components existed, and Form's own Dispose releases
        ' the window handle and the child controls, so it must not be skipped or moved into the
        ' If.
        MyBase.Dispose(disposing)
    End Sub

End Class
