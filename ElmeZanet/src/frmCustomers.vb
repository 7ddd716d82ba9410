' Declares a customer form as a Windows Forms Form whose fields are the controls and components it
' shows, plus four public business objects created with each form instance. The constructor calls
' InitializeComponent before anything else, so the Friend WithEvents fields get their controls
' there, and any handlers bound with Handles clauses attach as each field is assigned. Dispose
' releases the components container only when called with disposing True, then always lets the
' base Form release its own resources. Because the class is Partial, its members can be spread
' over several source files that share these fields.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCustomers
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The twenty-three FormManagerStyle fields run through Sunset_Label. Each is declared
    ''' WithEvents, so assigning a new instance to one of them detaches any Handles-bound handlers
    ''' from the old object and attaches them to the new one.
    ''' </summary>
    Friend WithEvents Forest_Container As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Silver_Container As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Silver_EditBox As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Forest_Label1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Forest_EditBox1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Forest_Container1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Gold_Container1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Gold_EditBox1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Gold_Label1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Rose_Container1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Ocean_Label1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Ocean_EditBox1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Ocean_Container1 As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sky_Label As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sky_EditBox As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sky_Container As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Silver_Label As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sunset_Container As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sunset_EditBox As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Wood_Label As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Wood_EditBox As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Wood_Container As PureComponents.EntrySet.Controls.FormManagerStyle
    Friend WithEvents Sunset_Label As PureComponents.EntrySet.Controls.FormManagerStyle
    ''' <summary>
    ''' An ImageList supplies images by index or key to any control that is pointed at it, so
    ''' reordering its images changes what those controls show.
    ''' </summary>
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    ''' <summary>
    ''' The exporter writes an UltraGrid's rows to an Excel workbook only when its Export method is
    ''' called with a grid, so this one field is not tied to any single grid below.
    ''' </summary>
    Friend WithEvents UltraGridExcelExporter1 As Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Header1 As PureComponents.EntrySet.Controls.Header
    Friend WithEvents pnMenu As System.Windows.Forms.Panel
    ''' <summary>
    ''' The toolstrip buttons and separators below are items on this ToolStrip; the separators only
    ''' space the buttons visually and carry no events of their own.
    ''' </summary>
    Friend WithEvents tsFormMenu As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbReload As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbSearch As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbProfile As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    ''' <summary>
    ''' In an UltraTabControl, controls on the shared controls page appear on every tab, while each
    ''' UltraTabPageControl holds the controls of one tab only.
    ''' </summary>
    Friend WithEvents utcCustomers As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents ugCustomerSearch As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents lblContactLastName As System.Windows.Forms.Label
    Friend WithEvents lblContactFirstName As System.Windows.Forms.Label
    Friend WithEvents txtCustConLast As System.Windows.Forms.TextBox
    Friend WithEvents txtCustConFirst As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtCustConWebsite As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A MaskedTextBox's Text may or may not include the mask's literal characters, depending on
    ''' its TextMaskFormat, so code reading these phone fields must match that setting.
    ''' </summary>
    Friend WithEvents txtCustConCell As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtCustConOffice As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtCustConPhone As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents txtCustConEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtCustBillPostal As System.Windows.Forms.TextBox
    Friend WithEvents txtCustBillState As System.Windows.Forms.TextBox
    Friend WithEvents txtCustBillCity As System.Windows.Forms.TextBox
    Friend WithEvents txtCustBillAddr1 As System.Windows.Forms.TextBox
    Friend WithEvents lblCompanyName As System.Windows.Forms.Label
    Friend WithEvents txtCustConCompany As System.Windows.Forms.TextBox
    Friend WithEvents UltraTabPageControl4 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtCustConNotes As System.Windows.Forms.TextBox
    Friend WithEvents UltraTabPageControl5 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ugCustomerInvoices As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents pnMain As System.Windows.Forms.Panel
    Friend WithEvents UltraTabPageControl6 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl7 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents ugCustomerPayments As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents ugCustomerQuotes As Infragistics.Win.UltraWinGrid.UltraGrid
    ''' <summary>
    ''' The labels inside this group box only display whatever text is assigned to their Text
    ''' property; nothing in this class calculates the balance or the amounts in the day-count
    ''' labels.
    ''' </summary>
    Friend WithEvents UltraGroupBox1 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents lblBalance As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lbl120Days As System.Windows.Forms.Label
    Friend WithEvents lbl90Days As System.Windows.Forms.Label
    Friend WithEvents lbl60Days As System.Windows.Forms.Label
    Friend WithEvents lbl30Days As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label

    ''' <summary>
    ''' Initializers with New run when each form instance is constructed, before the rest of the
    ''' constructor body, so all four objects exist before InitializeComponent. Being Public fields,
    ''' other code can read or replace them on any instance.
    ''' </summary>
    Public cCust As New Customers.csCustomers
    Public cCustInv As New Invoices.csInvCustomers
    Public cCustPay As New InvoicePayments.csInvoicePayments
    Public cCustSearch As New Customers.csCustomerSearch

    ''' <summary>
    ''' InitializeComponent must come first, because every control field stays Nothing until it
    ''' runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Contained components are released only on an explicit Dispose, where disposing is True;
        ' components can be Nothing when no component was added to a container, hence the check.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs whether or not disposing is True, so the Form can release its window
        ' handle in every case.
        MyBase.Dispose(disposing)
    End Sub

End Class
