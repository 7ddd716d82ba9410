' Declares the controls and one form reference used by frmCompany, a Windows Forms form. The
' controls cover invoice and quote grids with their totals, a report area with a print preview and
' its toolbar buttons, date and category filters, and a dashboard tile panel. All controls are
' Friend WithEvents fields, so any method in the class that names one in a Handles clause is wired
' to its events, and assigning a new instance moves those handlers to it. No methods are declared
' here, so this part of the class holds only state.
Imports Infragistics.Win.UltraWinChart
Imports Infragistics.UltraChart.Core.Primitives
Imports Infragistics.UltraChart.Shared.Styles


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCompany
    Inherits System.Windows.Forms.Form

#Region "Methods"


#End Region

#Region "HouseKeeping"

#Region "Declarations"

    ''' <summary>
    ''' Holds the form's non-visual components; it has no initializer, so it stays Nothing until
    ''' something assigns it, and any code that disposes it must check for Nothing first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Invoice header grid; ugInvoiceItemsResults below is a second grid of the same type, so each
    ''' can be bound and have its events handled on its own.
    ''' </summary>
    Friend WithEvents ugInvoiceResults As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents ugInvoiceItemsResults As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents UltraTabPageControl8 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents pnReportPreview As System.Windows.Forms.Panel
    Friend WithEvents pnReportsTop As System.Windows.Forms.Panel
    ''' <summary>
    ''' Print preview control that the c1pBtn fields below belong to as toolbar buttons; c1r further
    ''' down is the report object of the same vendor library.
    ''' </summary>
    Friend WithEvents c1ppv As C1.Win.C1PrintPreview.C1PrintPreview
    ''' <summary>
    ''' Each toolbar entry, including the ones named as separators, is a PreviewToolBarButton rather
    ''' than a ToolStrip item, so these fields belong with c1ppv and not with the ToolStrips
    ''' declared later.
    ''' </summary>
    Friend WithEvents c1pBtnFileOpen1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnFileSave1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnFilePrint1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnPageSetup1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnReflow1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnStop1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnDocInfo1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnSeparator1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnShowNavigationBar1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnSeparator2 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnMouseHand1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnMouseZoom1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnMouseZoomOut1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnMouseSelect1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnFindText1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnSeparator3 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnGoFirst1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnGoPrev1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnGoNext1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnGoLast1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnSeparator4 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnHistoryPrev1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnHistoryNext1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnSeparator5 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnZoomOut1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnZoomIn1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnSeparator6 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnViewActualSize1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnViewFullPage1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnViewPageWidth1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnViewTwoPages1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnViewFourPages1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnSeparator7 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents c1pBtnHelp1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents UltraGroupBox11 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox10 As Infragistics.Win.Misc.UltraGroupBox
    ''' <summary>
    ''' Report object from the same library as c1ppv; it is a separate field, so setting one does
    ''' not set the other.
    ''' </summary>
    Friend WithEvents c1r As C1.Win.C1Report.C1Report
    Friend WithEvents UltraGroupBox12 As Infragistics.Win.Misc.UltraGroupBox
    ''' <summary>
    ''' Plain CheckBoxes, not RadioButtons, so active and inactive can both be checked, or neither,
    ''' and any code reading them must handle all four combinations.
    ''' </summary>
    Friend WithEvents chkInActive As System.Windows.Forms.CheckBox
    Friend WithEvents chkActive As System.Windows.Forms.CheckBox
    Friend WithEvents UltraButton1 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents cboReportCategory As Infragistics.Win.UltraWinGrid.UltraCombo
    ''' <summary>
    ''' The from and to dates are two separate calendar combos; nothing in these declarations keeps
    ''' dtFromDate at or before dtToDate.
    ''' </summary>
    Friend WithEvents dtToDate As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents dtFromDate As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents Label21 As System.Windows.Forms.Label
    ''' <summary>
    ''' Declared WithEvents like every control here, so a Click handler can bind to it by name with
    ''' a Handles clause.
    ''' </summary>
    Friend WithEvents cmdRunReport As Infragistics.Win.Misc.UltraButton
    Friend WithEvents pnDashRight As System.Windows.Forms.Panel
    Friend WithEvents tsDashGrids As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbReload As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents pnDashFill As System.Windows.Forms.Panel
    ''' <summary>
    ''' Tile panel that fills the dashboard area; tsbReload on the tsDashGrids strip sits beside it
    ''' in the same panel group.
    ''' </summary>
    Friend WithEvents utpDashBoard As Infragistics.Win.Misc.UltraTilePanel
    Friend WithEvents cmdImportCustomers As System.Windows.Forms.Button
    ''' <summary>
    ''' These money fields use the lbl prefix but are UltraCurrencyEditor controls, not Labels, so
    ''' they hold a numeric value instead of a text string.
    ''' </summary>
    Friend WithEvents lblBalance As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents lbl120Days As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents lbl90Days As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents lbl60Days As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents lbl30Days As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents lblProductCost As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents lblProductPrice As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    ''' <summary>
    ''' Same currency editor type as the fields above; renaming any of them means updating every
    ''' Handles clause and reference that uses the old name.
    ''' </summary>
    Friend WithEvents lblInvoiceCustomerBalance As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents lblInvoiceBalance As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents lblInvoiceTotal As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents pnQuoteMain As System.Windows.Forms.Panel
    ''' <summary>
    ''' Quote grids mirror the invoice grids above: ugQuoteResults and ugQuoteItemsResults are two
    ''' separate grids of the same type.
    ''' </summary>
    Friend WithEvents ugQuoteResults As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents pnQuoteFooter As System.Windows.Forms.Panel
    Friend WithEvents ugQuoteItemsResults As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents pnQuoteHeader As System.Windows.Forms.Panel
    Friend WithEvents UltraGroupBox13 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents UltraGroupBox14 As Infragistics.Win.Misc.UltraGroupBox
    ''' <summary>
    ''' Quote total is also a currency editor, while the quote address, customer, status and date
    ''' fields below are plain Labels that take text.
    ''' </summary>
    Friend WithEvents lblQuoteTotal As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents lblQuoteCSZ As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents lblQuoteAddress2 As System.Windows.Forms.Label
    Friend WithEvents lblQuoteAddress1 As System.Windows.Forms.Label
    Friend WithEvents lblQuoteCustomer As System.Windows.Forms.Label
    Friend WithEvents lblQuoteStatus As System.Windows.Forms.Label
    Friend WithEvents lblQuoteDateCreated As System.Windows.Forms.Label
    Friend WithEvents UltraGroupBox15 As Infragistics.Win.Misc.UltraGroupBox
    ''' <summary>
    ''' Three independent CheckBoxes, so active, posted and voided can be checked in any
    ''' combination, including all or none.
    ''' </summary>
    Friend WithEvents chkQuoteActive As System.Windows.Forms.CheckBox
    Friend WithEvents cmdResetQuotes As System.Windows.Forms.Button
    Friend WithEvents cmdSearchQuotes As System.Windows.Forms.Button
    Friend WithEvents chkQuotePosted As System.Windows.Forms.CheckBox
    Friend WithEvents chkQuoteVoided As System.Windows.Forms.CheckBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    ''' <summary>
    ''' Free text box beside cmdSearchQuotes and cmdResetQuotes; an empty string is a valid value,
    ''' so code reading it must handle that case.
    ''' </summary>
    Friend WithEvents txtQuoteSearchText As System.Windows.Forms.TextBox
    Friend WithEvents pnQuoteMenu As System.Windows.Forms.Panel
    Friend WithEvents tsQuote As System.Windows.Forms.ToolStrip
    ''' <summary>
    ''' Quote toolbar buttons are ToolStripButtons on tsQuote, unlike the preview buttons above, so
    ''' they raise standard ToolStrip item events.
    ''' </summary>
    Friend WithEvents tsbAddQuote As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbEditQuote As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton11 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator18 As System.Windows.Forms.ToolStripSeparator

    'public variables
    Public fMain As ElmeZa.net.frmMain

    'objects

#End Region

#End Region

End Class
