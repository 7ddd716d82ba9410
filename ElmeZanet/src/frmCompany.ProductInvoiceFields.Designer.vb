Imports Infragistics.Win.UltraWinGrid

Partial Class frmCompany
    Inherits System.Windows.Forms.Form

    Private WithEvents cboProductSearchType As UltraCombo
    Private WithEvents cboProductSearchField As UltraCombo
    Friend WithEvents pnProductsMenu As System.Windows.Forms.Panel
    Friend WithEvents tsProducts As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbAddProduct As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbEditProduct As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton14 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents cboCustomerSearchField As UltraCombo
    Friend WithEvents chkProductsProduct As System.Windows.Forms.CheckBox
    Friend WithEvents lblProductType As System.Windows.Forms.Label
    Friend WithEvents lblProductStatus As System.Windows.Forms.Label
    Friend WithEvents lblProductCategory As System.Windows.Forms.Label
    Friend WithEvents lblProductName As System.Windows.Forms.Label
    Friend WithEvents lblProductSKU As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblProductLow As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblProductStock As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblProductLocation As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents pnInvoiceMain As System.Windows.Forms.Panel
    Friend WithEvents pnInvoiceFooter As System.Windows.Forms.Panel
    Friend WithEvents pnInvoiceHeader As System.Windows.Forms.Panel
    Friend WithEvents UltraGroupBox6 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Private WithEvents UltraCombo3 As UltraCombo
    Friend WithEvents UltraGroupBox8 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents lblInvoiceAddressCSZ As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents lblInvoiceAddressLine2 As System.Windows.Forms.Label
    Friend WithEvents lblInvoiceAddressLine1 As System.Windows.Forms.Label
    Friend WithEvents lblInvoiceCustomer As System.Windows.Forms.Label
    Friend WithEvents lblInvoiceStatus As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents lblInvoiceDateCreated As System.Windows.Forms.Label
    Friend WithEvents UltraGroupBox9 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents chkInvPaid As System.Windows.Forms.CheckBox
    Friend WithEvents cmdResetInvoices As System.Windows.Forms.Button
    Friend WithEvents cmdSearchInvoices As System.Windows.Forms.Button
    Friend WithEvents chkInvPending As System.Windows.Forms.CheckBox
    Friend WithEvents chkInvVoid As System.Windows.Forms.CheckBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Private WithEvents cboInvoiceResults As UltraCombo
    Friend WithEvents txtInvoiceSearchText As System.Windows.Forms.TextBox
    Private WithEvents cboInvoiceSearchType As UltraCombo
    Private WithEvents cboInvoiceSearchField As UltraCombo
    Friend WithEvents pnInvoiceMenu As System.Windows.Forms.Panel
    Friend WithEvents tsInvoice As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbAddInvoice As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbEditInvoice As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbHelpInvoice As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator

End Class
