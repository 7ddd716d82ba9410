Imports Templates
Imports Settings

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' An IContainer lets a group of components be disposed together; the field starts as Nothing,
    ''' and anything added to it shares the form's lifetime only if the form disposes the container.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These four are Private and not WithEvents, so no Handles clause can bind to their events,
    ''' and each one stays Nothing until it is assigned.
    ''' </summary>
    Private cTemplate As csTemplates
    Private cSettings As csSettings
    Private cEmailHosts As csEmailHosts
    Private cSearchField As csSearchFields

    ''' <summary>
    ''' WithEvents means each assignment to one of these fields unhooks any Handles methods from the
    ''' old control and hooks them to the new one, and a field left as Nothing raises nothing to
    ''' those handlers. Friend access lets any code in the same assembly reach these controls
    ''' directly, so changing a name or a type here can break code outside this class.
    ''' </summary>
    Friend WithEvents pnMain As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    ''' <summary>
    ''' An UltraTabControl shows one page control at a time; a control appears on a single tab only
    ''' when its parent is that tab's UltraTabPageControl.
    ''' </summary>
    Friend WithEvents utcCustomers As Infragistics.Win.UltraWinTabControl.UltraTabControl
    ''' <summary>
    ''' Controls placed on a shared-controls page show on every tab of its tab control instead of on
    ''' a single page.
    ''' </summary>
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    ''' <summary>
    ''' Each UltraTabPageControl is the parent container of one tab's controls, so moving a control
    ''' to another page control also moves it to that other tab.
    ''' </summary>
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl4 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl5 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl6 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl7 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents tsFormMenu As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Its Click handler calls LoadSettings at once, with no confirmation and no check for unsaved
    ''' edits, so whatever LoadSettings writes into the controls replaces what the user typed.
    ''' </summary>
    Friend WithEvents tsbReload As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Its Click handler passes a fixed web address to Process.Start, which opens it with the
    ''' system's default handler for that kind of address; nothing is shown inside this form.
    ''' </summary>
    Friend WithEvents tsbHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Header1 As PureComponents.EntrySet.Controls.Header
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl8 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl9 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl10 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraGroupBox1 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox10 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox9 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox8 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox7 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox6 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox4 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox3 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox2 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox13 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox12 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox11 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox16 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox15 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox14 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox23 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox22 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox21 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox20 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox26 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox25 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox24 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox29 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox28 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox27 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox30 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox31 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox32 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox33 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox34 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox35 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox36 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents chkIncludeOnInvoice As System.Windows.Forms.CheckBox
    Friend WithEvents lblCompanyName As System.Windows.Forms.Label
    Friend WithEvents txtCompanyName As System.Windows.Forms.TextBox
    Friend WithEvents UltraGroupBox41 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents UltraGroupBox42 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents txtEnvelopeAddress As System.Windows.Forms.TextBox
    Friend WithEvents txtBannerPhone As System.Windows.Forms.TextBox
    Friend WithEvents txtBannerAddress As System.Windows.Forms.TextBox
    Friend WithEvents chkDontNotifyUpdates As System.Windows.Forms.CheckBox
    Friend WithEvents chkConfirmExit As System.Windows.Forms.CheckBox
    Friend WithEvents chkRandomCustomerNumbers As System.Windows.Forms.CheckBox
    Friend WithEvents chkRandomInvoiceNumbers As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtCustomerNumberPrefix As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtQuoteNumberPrefix As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtInvoiceNumberPrefix As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtNextCustomerNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtNextQuoteNumber As System.Windows.Forms.TextBox
    Friend WithEvents lblContactFirstName As System.Windows.Forms.Label
    ''' <summary>
    ''' As plain TextBoxes, the three next-number fields accept any characters. The control places
    ''' no numeric or range limit on what is typed.
    ''' </summary>
    Friend WithEvents txtNextInvoiceNumber As System.Windows.Forms.TextBox
    Friend WithEvents chkShowPaidInvOnStatements As System.Windows.Forms.CheckBox
    Friend WithEvents chkShowUnpaidInvOnStatements As System.Windows.Forms.CheckBox
    Friend WithEvents chkShowInvItemOnStatement As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' As a plain TextBox it accepts any text, and the box itself does not check that the entry is
    ''' a usable date format string.
    ''' </summary>
    Friend WithEvents txtDateFormat As System.Windows.Forms.TextBox
    Friend WithEvents chkCustomerMailingList As System.Windows.Forms.CheckBox
    Friend WithEvents chkCustomerEmailInvoice As System.Windows.Forms.CheckBox
    Friend WithEvents chkCustomerUpdateFromInvoiceAndQuotes As System.Windows.Forms.CheckBox
    Friend WithEvents chkCustomerTaxExempt As System.Windows.Forms.CheckBox
    Friend WithEvents chkCustomerAlwaysForwardBalances As System.Windows.Forms.CheckBox
    Friend WithEvents chkCustomerPenalizeBalanceForward As System.Windows.Forms.CheckBox
    Friend WithEvents chkCustomerPaperInvoice As System.Windows.Forms.CheckBox
    Friend WithEvents txtDefaultCountryDefault As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents chkDisableProductsInDropDowns As System.Windows.Forms.CheckBox
    Friend WithEvents cboDefaultProductsSortOrder As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents chkStateAutoSave As System.Windows.Forms.CheckBox
    Friend WithEvents chkEmailAttachImageInvoice As System.Windows.Forms.CheckBox
    Friend WithEvents chkEmailAttachTextInvoice As System.Windows.Forms.CheckBox
    Friend WithEvents chkEmailAttachPDFInvoice As System.Windows.Forms.CheckBox
    Friend WithEvents chkEmailSendInvoiceAsEmail As System.Windows.Forms.CheckBox
    Friend WithEvents lblContactLastName As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' A TCP port has to fit in 1 to 65535, and this TextBox enforces neither digits nor that
    ''' range.
    ''' </summary>
    Friend WithEvents txtEmailServerPort As System.Windows.Forms.TextBox
    ''' <summary>
    ''' cboEmailPresets_ValueChanged overwrites this box whenever the picked preset has a non-blank
    ''' server, and cmdTestEmail_Click_1 reads it trimmed as the SMTP host. A preset pick therefore
    ''' replaces a server typed here by hand, while a preset with a blank server keeps it.
    ''' </summary>
    Friend WithEvents txtEmailSMTPServer As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The test-email handler sets host, user name, password, sender, recipient, subject and body
    ''' on csEmail. Neither this box, chkEmailUseCRAM nor txtEmailServerPort is passed to it, so
    ''' their values play no part in that test send.
    ''' </summary>
    Friend WithEvents chkEmailUseSSL As System.Windows.Forms.CheckBox
    Friend WithEvents chkEmailUseCRAM As System.Windows.Forms.CheckBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    ''' <summary>
    ''' cmdTestEmail_Click_1 trims this text before handing it to csEmail, so a password that starts
    ''' or ends with spaces is sent without them during the test.
    ''' </summary>
    Friend WithEvents txtEmailPassword As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The user name is also trimmed before the test send, so "  name " reaches csEmail as "name".
    ''' </summary>
    Friend WithEvents txtEmailUserName As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents cboCustomerSearchField As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents cboQuoteSearchType As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents cboQuoteSearchField As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents cboInvoiceSearchType As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents cboInvoiceSearchField As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents cboProductSearchType As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents cboProductSearchField As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtDefaultInvoiceNote As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents txtInvoiceDisplayLocation As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents txtInvoiceDisplayShipping As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents txtInvoiceDisplaySalesRep As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents txtInvoiceDisplayTerms As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents txtInvoiceDisplayBalance As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents txtInvoiceDisplaySubTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents txtInvoiceDisplayDueDate As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtInvoiceDisplayAccountNumbe As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents txtInvoiceDisplayQuantity As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents txtInvoiceDisplayDescription As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtInvoiceDisplaySKU As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents txtInvoiceDisplayPastDue As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents txtInvoiceDisplayPO As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents txtInvoiceDisplayInvoiceNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents txtInvoiceDisplayPayment As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents txtInvoiceDisplayTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents txtInvoiceDisplayShipTo As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents txtInvoiceDisplayBillTo As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents txtInvoiceDisplayDate As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents txtInvoiceDisplayLineTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents txtInvoiceDisplayLinePrice As System.Windows.Forms.TextBox
    Friend WithEvents chkDontCreditRecurringInvoice As System.Windows.Forms.CheckBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    ''' <summary>
    ''' Its InitializeLayout handler makes it a one-row picker: a click anywhere selects the whole
    ''' row, columns are resized to fill the width, and band 0 shows no headers. The envelope,
    ''' statement and quote printer combos get the same four settings from their own handlers.
    ''' </summary>
    Friend WithEvents cboDefaultInvoicePrinter As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Label59 As System.Windows.Forms.Label
    ''' <summary>
    ''' Its layout handler sets only the four picker settings and hides no columns, so every column
    ''' in band 0 stays visible in the dropdown.
    ''' </summary>
    Friend WithEvents cboDefaultEnvelopeAddress As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents cboDefaultEnvelopePrinter As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents cboDefaultStatementPrinter As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents chkEmailAfterPayment As System.Windows.Forms.CheckBox
    Friend WithEvents chkPrintDueDates As System.Windows.Forms.CheckBox
    Friend WithEvents chkUpdateCustomerFromInvoice As System.Windows.Forms.CheckBox
    Friend WithEvents chkLinkAddresses As System.Windows.Forms.CheckBox
    Friend WithEvents chkPrintAfterPayment As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The payment terms and payment type combos here get the same single-row, header-free,
    ''' auto-fit layout as the printer combos, each from its own Handles-bound handler.
    ''' </summary>
    Friend WithEvents cboDefaultPaymentTerms As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents cboDefaultPaymentType As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Label53 As System.Windows.Forms.Label
    ''' <summary>
    ''' Hidden columns stay in the band, so code that reads the selected row can still use cells 0
    ''' and 2 to 5 even though the user sees only cell 1.
    ''' </summary>
    Friend WithEvents cboDefaultInvoiceTemplate As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents chkTaxTotal As System.Windows.Forms.CheckBox
    Friend WithEvents chkTax2IncShipping As System.Windows.Forms.CheckBox
    Friend WithEvents chkTax1IncShipping As System.Windows.Forms.CheckBox
    Friend WithEvents chkTaxApplyTax2IncTax1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkTaxShowTax2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents txtTax2Description As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents txtTaxRate2 As System.Windows.Forms.TextBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents txtTax1Description As System.Windows.Forms.TextBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    ''' <summary>
    ''' Both tax rates are entered as free text, and neither box limits the input to a number.
    ''' </summary>
    Friend WithEvents txtTaxRate1 As System.Windows.Forms.TextBox
    Friend WithEvents chkTaxProductsTaxRate2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkTaxProductsTaxRate1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    ''' <summary>
    ''' Only radio buttons with the same parent container clear each other when one is checked, so
    ''' these three rounding options must share one container for exactly one of them to stay
    ''' selected.
    ''' </summary>
    Friend WithEvents rbTaxNearest100 As System.Windows.Forms.RadioButton
    Friend WithEvents rbTaxRoundDown As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Handles clauses and other code bind to a field by its exact name, so renaming this or any
    ''' other field here means changing every reference at the same time.
    ''' </summary>
    Friend WithEvents rbTaxRoundUp As System.Windows.Forms.RadioButton
    Friend WithEvents cboCustomerSearchType As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents chkRandomQuoteNumbers As System.Windows.Forms.CheckBox
    Friend WithEvents UltraGroupBox5 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents cboExempt As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents txtTax2 As System.Windows.Forms.TextBox
    Friend WithEvents txtTax1 As System.Windows.Forms.TextBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    ''' <summary>
    ''' This is a separate control from cboDefaultPaymentType. The layout handler named for that
    ''' combo is bound by its Handles clause to cboDefaultPaymentType alone, so a change made there
    ''' does not reach this one.
    ''' </summary>
    Friend WithEvents cboPaymentType As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents cboPaymentTerms As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Label71 As System.Windows.Forms.Label
    ''' <summary>
    ''' This combo is not the default invoice template picker. The six-column handler that hides
    ''' columns 0 and 2 to 5 is bound only to cboDefaultInvoiceTemplate, so a change to that handler
    ''' leaves this combo's layout as it was.
    ''' </summary>
    Friend WithEvents cboInvoiceTemplate As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents UltraGroupBox43 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents lblBalance As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents lbl120Days As System.Windows.Forms.Label
    Friend WithEvents lbl90Days As System.Windows.Forms.Label
    Friend WithEvents lbl60Days As System.Windows.Forms.Label
    Friend WithEvents lbl30Days As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents txtCustConWebsite As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A MaskedTextBox returns Text shaped by its TextMaskFormat setting. Whether mask literals and
    ''' prompt characters end up in the phone values read from this field, the office field and the
    ''' phone field depends on that property, not on the mask alone.
    ''' </summary>
    Friend WithEvents txtCustConCell As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents txtCustConOffice As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtCustConPhone As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents txtCustConEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtCustBillPostal As System.Windows.Forms.TextBox
    Friend WithEvents txtCustBillState As System.Windows.Forms.TextBox
    Friend WithEvents txtCustBillCity As System.Windows.Forms.TextBox
    Friend WithEvents txtCustBillAddr1 As System.Windows.Forms.TextBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents txtCustConCompany As System.Windows.Forms.TextBox
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents txtCustConLast As System.Windows.Forms.TextBox
    Friend WithEvents txtCustConFirst As System.Windows.Forms.TextBox
    Friend WithEvents UltraGroupBox18 As Infragistics.Win.Misc.UltraGroupBox
    ''' <summary>
    ''' cmdSelectImage_Click sets txtLogoLocation first and then this box's ImageLocation, both from
    ''' the same FileName. Right after a pick, the text box and the picture refer to the same file.
    ''' </summary>
    Friend WithEvents pbLogo As System.Windows.Forms.PictureBox
    Friend WithEvents UltraGroupBox17 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents cmdSelectImage As System.Windows.Forms.Button
    ''' <summary>
    ''' cmdSelectImage_Click writes the picked logo path here only when the dialog returns OK.
    ''' Cancelling the dialog leaves the earlier text in place.
    ''' </summary>
    Friend WithEvents txtLogoLocation As System.Windows.Forms.TextBox
    ''' <summary>
    ''' FileName holds a selected file only when ShowDialog returned DialogResult.OK.
    ''' </summary>
    Friend WithEvents FileOpenDlg As System.Windows.Forms.OpenFileDialog
    Friend WithEvents UltraTabControl1 As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage2 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl11 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    ''' <summary>
    ''' Its Click handler builds a csEmail from the trimmed server, user name, password and
    ''' invoice-from address, then calls NewEmail and SendEmail on that same object in that order.
    ''' Afterwards it reads sError to choose which message box to show.
    ''' </summary>
    Friend WithEvents cmdTestEmail As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    ''' <summary>
    ''' The test email uses its own fixed subject and body strings. Text in this box and in
    ''' txtEmailInvoiceBody has no effect on the test message.
    ''' </summary>
    Friend WithEvents txtEmailInvoiceSubject As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This address is copied into both sEmailFrom and sEmailTo for the test send. If the box is
    ''' empty or holds only spaces, both addresses reach csEmail as an empty string.
    ''' </summary>
    Friend WithEvents txtEmailInvoiceFrom As System.Windows.Forms.TextBox
    Friend WithEvents UltraTabPageControl12 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtEmailStatementSubject As System.Windows.Forms.TextBox
    Friend WithEvents txtEmailStatementFrom As System.Windows.Forms.TextBox
    Friend WithEvents txtEmailInvoiceBody As HTML_Editor.HTMLEditor
    Friend WithEvents txtEmailStatementBody As HTML_Editor.HTMLEditor
    ''' <summary>
    ''' Its handler calls BackupDatabase and shows the returned path. Neither method has a Try
    ''' block, so a File.Copy failure, such as a missing live database or a path that is already
    ''' taken, is raised straight out of the click.
    ''' </summary>
    Friend WithEvents tsbBackup As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Its handler makes a backup before the dialog opens, whatever the user picks afterwards. A
    ''' file ending in ".vdb3" then replaces the live database, and the process ends. Any other
    ''' extension only shows a message, and the live database stays in place.
    ''' </summary>
    Friend WithEvents tsbRestoreBackup As System.Windows.Forms.ToolStripButton
    Friend WithEvents UltraGroupBox37 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents txtDefaultQuoteNote As System.Windows.Forms.TextBox
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents UltraGroupBox19 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    ''' <summary>
    ''' The quote printer combo gets the same single-row, auto-fit, header-free layout as the
    ''' invoice printer combo, and no column is hidden.
    ''' </summary>
    Friend WithEvents cboDefaultQuotePrinter As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Label90 As System.Windows.Forms.Label
    ''' <summary>
    ''' A rename here must be matched in the Handles clause of
    ''' cboDefaultQuoteTemplate_InitializeLayout, because that clause binds to this field by name;
    ''' otherwise the six-column layout is no longer applied.
    ''' </summary>
    Friend WithEvents cboDefaultQuoteTemplate As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents UltraGroupBox38 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents txtQuoteDisplayDateValidUntil As System.Windows.Forms.TextBox
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents txtQuoteDisplayQuoteNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents txtQuoteDisplayTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents txtQuoteDisplayDate As System.Windows.Forms.TextBox
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents txtQuoteDisplayLineTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents txtQuoteDisplayLinePrice As System.Windows.Forms.TextBox
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents txtQuoteDisplaySubTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents txtQuoteDisplayQuantity As System.Windows.Forms.TextBox
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents txtQuoteDisplayDescription As System.Windows.Forms.TextBox
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents txtQuoteDisplaySKU As System.Windows.Forms.TextBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents txtQuoteDisplayAccountNumbe As System.Windows.Forms.TextBox
    Friend WithEvents UltraTabPageControl13 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents txtEmailQuoteBody As HTML_Editor.HTMLEditor
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents txtEmailQuoteSubject As System.Windows.Forms.TextBox
    Friend WithEvents txtEmailQuoteFrom As System.Windows.Forms.TextBox

End Class
