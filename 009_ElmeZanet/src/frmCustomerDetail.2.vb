Imports Customers
Imports TaltaTia
Imports Templates
Imports Settings
Imports Quotes
Imports Invoices
Imports InvoicePayments
Imports CustomerCategories
Imports InvoiceReports
Imports Email

Partial Public Class frmCustomerDetail
    Inherits System.Windows.Forms.Form

    Private WithEvents cboExempt As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cboPaymentType As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cboPaymentTerms As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cboInvoiceTemplate As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cboQuoteTemplate As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cboCustomerCategory As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cboCustomerStatus As Infragistics.Win.UltraWinGrid.UltraCombo

    ''' <summary>
    ''' The customer to show: 0 for a new one. Set it after Company and before Show.
    ''' </summary>
    Public WriteOnly Property CustomerID() As Long
        Set(ByVal value As Long)
            lCustomerID = value
        End Set
    End Property

    ''' <summary>
    ''' The dashboard that opened this form; its customer list is searched again after a save.
    ''' </summary>
    Public WriteOnly Property Company() As frmCompany
        Set(ByVal value As frmCompany)
            fComp = value
        End Set
    End Property

    Private Sub txtTax1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Digits, control keys such as backspace, and the decimal point pass. Every other key is
        ' dropped.
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) And Not e.KeyChar = "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtTax2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Same key filter as the first tax rate box.
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) And Not e.KeyChar = "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub SetDefaults()

        ' Every default read below comes from this call, so it must stay first.
        cSettings.SelectSettings()

        'set combos
        cboCustomerStatus.Value = "Active"

        If cSettings.Default_Tax_Exempt Then
            ' "Yes" and "No" must match the values in the list bound from YesNo().
            cboExempt.Value = "Yes"
        Else
            cboExempt.Value = "No"
        End If

        ' The template name is matched against the values of the bound template list. If no row
        ' has it, no template is chosen.
        cboInvoiceTemplate.Value = "Professional 1"
        cboQuoteTemplate.Value = "Professional 1"
        chkCustomerEmailInvoice.Checked = cSettings.Cust_Default_Email_Invoice
        chkCustomerPaperInvoice.Checked = cSettings.Cust_Default_Paper_Invoice
        chkCustomerAlwaysForwardBalances.Checked = cSettings.Cust_Default_Always_Forward
        chkCustomerPenalizeBalanceForward.Checked = cSettings.Cust_Default_Always_Penalize
        chkCustomerMailingList.Checked = cSettings.Cust_Default_mailing_List
        cboPaymentTerms.Value = cSettings.Default_Payment_terms
        cboPaymentType.Value = cSettings.Default_Payment_Type
        txtTax1.Text = cSettings.Tax_Rate.ToString
        txtTax2.Text = cSettings.Tax_Rate2.ToString
        'select the first customer category
        cboCustomerCategory.Rows(0).Selected = True
        chkShipSameBill.Checked = True
    End Sub

    Private Sub LoadDropDowns()
        'Exempt
        cboExempt.DataSource = YesNo()
        'Status
        cboCustomerStatus.DataSource = IsActive()
        'Payment Type
        cboPaymentType.DataSource = PaymentTypes()
        'Payment Terms
        cboPaymentTerms.DataSource = PaymentTerms()

        'Templates
        cTemplate.Template_Category = "'Invoice'"
        ' SelectTemplatesAll reads Template_Category, so the category is set before each call. The
        ' same cTemplate object serves both template combos.
        cTemplate.SelectTemplatesAll()
        cboInvoiceTemplate.DataSource = cTemplate.Templates

        cTemplate.Template_Category = "'Quote'"
        cTemplate.SelectTemplatesAll()
        cboQuoteTemplate.DataSource = cTemplate.Templates

        'Customer category
        cCustCats.SelectCustomerCategoriesAll()
        cboCustomerCategory.DataSource = cCustCats.CustomerCategories
    End Sub

    Private Sub cboInvoiceTemplate_InitializeLayout_1(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs)
        'hide the column headers
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        e.Layout.Bands(0).ColHeadersVisible = False
        ' Columns are hidden by position, leaving column 1 as the only visible one. A change in
        ' the column order of Templates changes what shows.
        e.Layout.Bands(0).Columns(0).Hidden = True
        e.Layout.Bands(0).Columns(2).Hidden = True
        e.Layout.Bands(0).Columns(3).Hidden = True
        e.Layout.Bands(0).Columns(4).Hidden = True
        e.Layout.Bands(0).Columns(5).Hidden = True
    End Sub

    Private Sub cboQuoteTemplate_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs)
        'hide the column headers
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        e.Layout.Bands(0).ColHeadersVisible = False
        e.Layout.Bands(0).Columns(0).Hidden = True
        e.Layout.Bands(0).Columns(2).Hidden = True
        e.Layout.Bands(0).Columns(3).Hidden = True
        e.Layout.Bands(0).Columns(4).Hidden = True
        e.Layout.Bands(0).Columns(5).Hidden = True
    End Sub

    Private Sub cboPaymentTerms_InitializeLayout_1(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs)
        'hide the column headers
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        e.Layout.Bands(0).ColHeadersVisible = False
    End Sub

    Private Sub cboPaymentType_InitializeLayout_1(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs)
        'hide the column headers
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        e.Layout.Bands(0).ColHeadersVisible = False
    End Sub

    Private Sub cboExempt_InitializeLayout_1(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs)
        'hide the column headers
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        e.Layout.Bands(0).ColHeadersVisible = False
    End Sub

    Private Sub cboCustomerStatus_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs)
        'hide the column headers
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        e.Layout.Bands(0).ColHeadersVisible = False
    End Sub

    Private Sub cboCustomerCategory_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs)
        'hide the column headers
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        e.Layout.Bands(0).ColHeadersVisible = False
        ' Column 0 of the category list is hidden by position. The rest stay visible.
        e.Layout.Bands(0).Columns(0).Hidden = True
    End Sub

    Private Sub chkShipSameBill_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' When shipping matches billing, the ship-to fields are disabled rather than cleared.
        If chkShipSameBill.Checked Then
            ugbShipToInformation.Enabled = False
        Else
            ugbShipToInformation.Enabled = True
        End If
    End Sub

    Private Sub LoadCustomerInvoices()
        cCustInv = New csInvCustomers
        cCustInv.CustomerID = lCustomerID
        cCustInv.SelectAllCustomerInvoices()
        ugInvoices.DataSource = cCustInv.CustInvOut

        ' The grid is bound before the error check, so it is filled with whatever was returned
        ' even when an error message is shown.
        If cCustInv.ErrorReturn <> "" Then MessageBox.Show(cCustInv.ErrorReturn)
    End Sub

    Private Sub ugInvoices_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        EditInvoice()
    End Sub

    Private Sub ugInvoices_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs)
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns

        e.Layout.Bands(0).ColHeadersVisible = True

        ' Columns 0 and 1 are hidden but still read by position in EditInvoice, so their order
        ' must not change.
        e.Layout.Bands(0).Columns(0).Hidden = True
        e.Layout.Bands(0).Columns(1).Hidden = True
        e.Layout.Bands(0).Columns(5).Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Date
        e.Layout.Bands(0).Columns(6).Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Date

    End Sub

    Private Sub EditInvoice()
        If ugInvoices.Selected.Rows.Count = 0 Then Exit Sub
        ' When SelectForms returns True for this title, no new window is opened. The title is
        ' rebuilt in the same form at the two lines that set the captions, so all three must
        ' match.
        If SelectForms(ugInvoices.Selected.Rows(0).Cells(2).Text.ToString & " - Invoice Details") = True Then Exit Sub

        Dim frmInvoice As New frmInvoice
        frmInvoice.SetDefaults()
        'get customer
        frmInvoice.Customer = Me
        frmInvoice.Text = ugInvoices.Selected.Rows(0).Cells(2).Text.ToString & " - Invoice Details"
        frmInvoice.hdrInvoice.Text = ugInvoices.Selected.Rows(0).Cells(2).Text.ToString & " - Invoice Details"
        ' Hidden column 0 holds the invoice ID, and column 2 is the text used in the title. CInt
        ' throws on a non-numeric cell.
        frmInvoice.InvoiceID = CInt(ugInvoices.Selected.Rows(0).Cells(0).Text.ToString)
        ' ShowDialog blocks, so the invoice list is reloaded only after the invoice form closes.
        frmInvoice.ShowDialog()

        frmInvoice = Nothing

        LoadCustomerInvoices()
    End Sub

    Public Sub AddNewInvoice()
        Dim frmInvoice As New frmInvoice
        frmInvoice.InvoiceID = 0
        frmInvoice.lblStatus.Text = "Pending"
        frmInvoice.SetDefaults()
        'get customer ID
        frmInvoice.CustomerID = lCustomerID

        frmInvoice.ShowDialog()
        frmInvoice = Nothing
        LoadCustomerInvoices()
    End Sub

    Private Sub tsbEditInvoiceTab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        EditInvoice()
    End Sub

    Private Sub tsbAddInvoiceTab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AddNewInvoice()
    End Sub

    Private Sub tsbAddInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AddNewInvoice()
    End Sub

    Private Sub LoadCustomerPayments()
        ' This reads the ID from cCust rather than lCustomerID, so cCust must already hold the
        ' customer.
        cCustPay.Customer_ID = cCust.Customer_ID
        cCustPay.SelectAllPaymentsListCustomer()
        ugPayments.DataSource = cCustPay.Payments
    End Sub

    Private Sub LoadPaymentEditForm()
        'get full selected payment information, if something is selected
        If ugPayments.Selected.Rows.Count <> 0 Then
            'load form
            Dim frmPayment As New frmInvoicePayment
            ' A fresh invoice and calculator are made on every edit so nothing carries over from
            ' an earlier payment.
            cInvoice = New csInvoice
            cInvCalc = New csCalcInvoice
            ' Hidden column 1 of the payments grid holds the invoice ID and column 0 the payment
            ' ID. CInt throws if either cell text is not a whole number.
            cInvoice.Invoice_ID = CInt(ugPayments.Selected.Rows(0).Cells(1).Text.ToString)
            cInvoice.SelectInvoices()

            frmPayment.PaymentTypes = PaymentTypes()

            'adjust balance due by payment selected
            frmPayment.AmountDue = cInvoice.BalanceDue
            frmPayment.Payment_ID = CInt(ugPayments.Selected.Rows(0).Cells(0).Text.ToString)
            frmPayment.ShowDialog()
            'put invoice information in invoice calc form
            cInvCalc.Tax_Rate = cInvoice.Tax_Rate
            cInvCalc.Tax_Rate2 = cInvoice.Tax_Rate2
            cInvCalc.Shipping = cInvoice.Shipping
            cInvCalc.Invoice_ID = cInvoice.Invoice_ID

            'store balance due in invoices
            cInvoice.BalanceDue = cInvCalc.BalanceDue

            'update invoice
            cInvoice.UpdateInvoices()
            'update list
            LoadCustomerInvoices() : LoadCustomerPayments() : LoadCustomerQuotes()
            'destroy all objects
            frmPayment = Nothing
            cInvoice = Nothing
        Else
            MessageBox.Show("Please select the payment you would like to edit from the list.", "Select Payment", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub LoadPaymentAddForm()
        Dim frmPayment As New frmInvoicePayment
        frmPayment.Customer_ID = lCustomerID
        'set combo
        frmPayment.PaymentTypes = PaymentTypes()
        ' The amount due offered for a new payment is the customer-wide balance shown on this
        ' form, not one invoice's balance.
        frmPayment.AmountDue = lblBalance.Value

        frmPayment.ShowDialog()
        ' Only the payments list is reloaded here. The invoices list and the balance are left as
        ' they were.
        LoadCustomerPayments()
        frmPayment = Nothing
    End Sub

    Private Sub ugPayments_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadPaymentEditForm()
    End Sub

    Private Sub ugPayments_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs)
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns

        e.Layout.Bands(0).ColHeadersVisible = True

        ' Columns 0 to 2 are hidden. LoadPaymentEditForm still reads columns 0 and 1 by position.
        e.Layout.Bands(0).Columns(0).Hidden = True
        e.Layout.Bands(0).Columns(1).Hidden = True
        e.Layout.Bands(0).Columns(2).Hidden = True
        e.Layout.Bands(0).Columns(7).Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Date
    End Sub

    Private Sub tsbEditPayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadPaymentEditForm()
    End Sub

    Private Sub LoadCustomerQuotes()
        cCustQuotes = New csQuoteCustomer
        cCustQuotes.CustomerID = lCustomerID
        cCustQuotes.SelectAllCustomerQuotes()
        ugQuoteResults.DataSource = cCustQuotes.CustQuoteOut

        ' As with invoices, the grid is bound before any error text is shown.
        If cCustQuotes.ErrorReturn <> "" Then MessageBox.Show(cCustQuotes.ErrorReturn)
    End Sub

    Private Sub tsbAddQuote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AddNewQuote()
    End Sub

    Private Sub tsbEditQuote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        EditQuote()
    End Sub

    Public Sub EditQuote()
        If ugQuoteResults.Selected.Rows.Count = 0 Then Exit Sub
        ' Quote titles use column 4, not column 2 as invoices do, and the quote ID is in hidden
        ' column 0.
        If SelectForms(ugQuoteResults.Selected.Rows(0).Cells(4).Text.ToString & " - Quote Details") = True Then Exit Sub

        Dim frmQuote As New frmQuote
        frmQuote.Customer = Me
        frmQuote.SetDefaults()
        frmQuote.Text = ugQuoteResults.Selected.Rows(0).Cells(4).Text.ToString & " - Quote Details"
        frmQuote.hdrQuote.Text = ugQuoteResults.Selected.Rows(0).Cells(4).Text.ToString & " - Quote Details"
        frmQuote.QuoteID = CInt(ugQuoteResults.Selected.Rows(0).Cells(0).Text.ToString)
        ' Show returns at once, so this list is not reloaded when the quote form closes.
        frmQuote.Show()
        frmQuote = Nothing
    End Sub

    Public Sub AddNewQuote()
        Dim frmQuote As New frmQuote
        frmQuote.Customer = Me
        frmQuote.QuoteID = 0
        frmQuote.lblStatus.Text = "Pending"
        frmQuote.SetDefaults()
        frmQuote.Show()
        frmQuote = Nothing
    End Sub

    Private Sub ugQuoteResults_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        EditQuote()
    End Sub

    Private Sub ugQuoteResults_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs)
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns

        e.Layout.Bands(0).ColHeadersVisible = True

        e.Layout.Bands(0).Columns(0).Hidden = True
        e.Layout.Bands(0).Columns(1).Hidden = True
        e.Layout.Bands(0).Columns(5).Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Date
    End Sub

    Private Sub tsmiPrintCustomerDetail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub tsmiPrintCustomerStatement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim lcCustomer As New csCustomerStatement
        Dim lfrmPrintPreview As New frmPrintPreview

        lcCustomer.Customer_ID = lCustomerID
        lcCustomer.SelectCustomerStatement()
        ' The previewed statement is saved under a fixed file name, while the e-mailed copy uses
        ' the customer number.
        lfrmPrintPreview.LoadReport("Customer Statement.xml", "Customer Statement", lcCustomer.ReportOut, "", "report.pdf")
        lfrmPrintPreview.Show()
        lfrmPrintPreview = Nothing
        lcCustomer = Nothing
    End Sub
    Private Sub tsmiPrintCustomerInvoiceHistory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim lcCustomer As New csCustomerStatement
        Dim lfrmPrintPreview As New frmPrintPreview

        lcCustomer.Customer_ID = lCustomerID
        lcCustomer.SelectCustomerStatementAll()
        lfrmPrintPreview.LoadReport("Customer Statement All.xml", "Customer Statement All", lcCustomer.ReportOut, "", "report.pdf")
        lfrmPrintPreview.Show()
        lfrmPrintPreview = Nothing
        lcCustomer = Nothing
    End Sub

    Private Sub tsbEmailCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim lfrmEmail As New frmEmailStatement
        Dim lstr As String
        Dim l As Integer

        ' The folder path is cut at the first "\bin" it contains, if any, and a trailing backslash
        ' is then added. The result is the base folder for the statement attachment below.
        lstr = System.Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\EvraTix\"
        l = lstr.IndexOf("\bin")
        If l > -1 Then lstr = lstr.Substring(0, l)
        lstr = lstr & "\"

        ' This must run before the attachment is set. The attachment name below uses the same
        ' txtCustNumber text that CreatePaperStatement passes as the report file name, so the two
        ' must stay built the same way.
        CreatePaperStatement()

        lfrmEmail.Attachment = lstr & "Invoice Reports\" & txtCustNumber.Text & ".pdf"
        lfrmEmail.EMailTo = txtCustConEmail.Text

        ' The balance is passed as the editor's display text, not as a number.
        lfrmEmail.SetProperties(txtCustBillName.Text, lblBalance.Text, txtCustNumber.Text)

        lfrmEmail.Show()
        lfrmEmail = Nothing
    End Sub 'tsbEmailCustomer_Click

    ''' <summary>
    ''' Builds the statement under the customer number file name without showing the preview. Only
    ''' LoadReport is called on the preview form.
    ''' </summary>
    Private Sub CreatePaperStatement()
        Dim lCustomer As New csCustomerStatement
        Dim lfrmPrintPreview As New frmPrintPreview

        lCustomer.Customer_ID = lCustomerID
        lCustomer.SelectCustomerStatement()
        lfrmPrintPreview.LoadReport("Customer Statement.xml", "Customer Statement", lCustomer.ReportOut, "", txtCustNumber.Text & ".pdf")
        lfrmPrintPreview = Nothing
        lCustomer = Nothing
    End Sub

    Private Sub tsbAddQuote1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AddNewQuote()
    End Sub
End Class
