Imports Customers
Imports Templates
Imports Settings
Imports Quotes
Imports Invoices
Imports InvoiceItems
Imports QuoteReports
Imports Email

Partial Public Class frmQuote
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Dashboard form that opened this quote. It may be Nothing: it is checked before the quote and
    ''' invoice lists are refreshed, and it is passed on to the customer and invoice forms opened
    ''' from here.
    ''' </summary>
    Private fCompany As frmCompany
    ''' <summary>
    ''' Customer form this quote was opened from, if any. SetDefaults uses it to pick the customer
    ''' of a new quote, and the convert handler hands it to the new invoice form.
    ''' </summary>
    Private fCustomer As frmCustomerDetail
    ''' <summary>
    ''' Id of the quote shown. 0 means not yet inserted; it becomes non-zero through the QuoteID
    ''' property or after the first successful insert in SaveQuote.
    ''' </summary>
    Private lQuoteID As Long
    ''' <summary>
    ''' Holds the quote's values from the last load or save. SaveQuote writes the screen into it,
    ''' and ConvertToInvoice reads the saved quote back out of it.
    ''' </summary>
    Private cQuote As New csQuotes

    ''' <summary>
    ''' Set before the form is used, so that saves can refresh the dashboard lists.
    ''' </summary>
    Public WriteOnly Property Company() As frmCompany
        Set(ByVal value As frmCompany)
            fCompany = value
        End Set
    End Property

    Public WriteOnly Property Customer() As frmCustomerDetail
        Set(ByVal value As frmCustomerDetail)
            fCustomer = value
        End Set
    End Property

    ''' <summary>
    ''' The quote to show: 0 for a new one. A quote is loaded at once; set before SetDefaults, it
    ''' is loaded again once the combos are bound.
    ''' </summary>
    Public WriteOnly Property QuoteID() As Long
        Set(ByVal value As Long)
            lQuoteID = value
            ' Setting 0 loads nothing and leaves the controls as they are.
            If lQuoteID <> 0 Then LoadQuote()
        End Set
    End Property

#Region "Defaults and loading"

    ''' <summary>
    ''' Binds the combos and, for a new quote, puts in the settings' quote defaults and, when
    ''' opened from a customer, that customer. lblStatus keeps what the caller set.
    ''' </summary>
    Public Sub SetDefaults()
        Dim cSettings As New csSettings
        Dim cTemplate As New csTemplates
        Dim cShip As New csShipping
        Dim cCust As New csCustomers

        cSettings.SelectSettings()

        cTemplate.Template_Category = "'Quote'"
        cTemplate.SelectTemplatesAll()
        ' All combos are bound before any value is put in them, which is why a quote already
        ' loaded is loaded again below.
        cboQuoteTemplate.DataSource = cTemplate.Templates
        cboPaymentTerms.DataSource = PaymentTerms()
        cShip.SelectShippingAll()
        cboShipBy.DataSource = cShip.Shipping
        cCust.SelectCustomersDropDown()
        ugAllCustomers.DataSource = cCust.CustomerDrop

        If lQuoteID <> 0 Then
            ' A quote loaded before the combos were bound is put in again.
            LoadQuote()
            Exit Sub
        End If

        ' The settings' defaults apply only to a new quote; an existing quote keeps its own values
        ' from LoadQuote.
        cboQuoteTemplate.Value = cSettings.Default_Quote_Template
        RichTextBox1.Text = cSettings.Default_Quote_Note
        txtTax1.Text = cSettings.Tax_Rate.ToString
        txtTax2.Text = cSettings.Tax_Rate2.ToString
        cboPaymentTerms.Value = cSettings.Default_Payment_terms
        ' A new quote is dated today and is valid until today until the user changes the dates.
        dtQuoteDate.Value = Today
        dtDateDue.Value = Today

        If fCustomer IsNot Nothing Then
            ' The customer form shows its customer's number; the quote is for that customer.
            Dim cSearch As New csCustomerSearch
            cSearch.SearchBy = "Customer_Number"
            ' An exact match on the customer number shown on the customer form.
            cSearch.SearchOperator = ReturnSearchTypesOperator("Equals")
            cSearch.SearchText = fCustomer.txtCustNumber.Text
            cSearch.Active = True
            cSearch.SearchBuyers()
            ' Only the first matching row is used. With no match or a search error, no customer is
            ' picked and the user must choose one before saving.
            If cSearch.ErrorReturn = "" AndAlso cSearch.DataOut.Rows.Count > 0 Then
                ' Setting the value raises ugAllCustomers_ValueChanged, which fills the contact,
                ' addresses and tax rates from that customer.
                ugAllCustomers.Value = CLng(cSearch.DataOut.Rows(0)("Customer_ID"))
            End If
        End If
    End Sub

    Private Sub LoadQuote()
        ' A fresh object, so nothing left from an earlier load or save carries into this one.
        cQuote = New csQuotes
        cQuote.Quote_ID = lQuoteID
        cQuote.SelectQuotes()
        ' On a failed read, the form keeps whatever it showed and the lines are not reloaded.
        If cQuote.ErrorReturn <> "" Then
            MessageBox.Show(cQuote.ErrorReturn)
            Exit Sub
        End If

        With cQuote
            ' Picking the customer fills the addresses and tax rates from the customer, so the
            ' quote's own are put in after it.
            ugAllCustomers.Value = .Customer_ID
            txtQuoteNumber.Text = .Quote_Number
            lblStatus.Text = .Status
            txtCustConName.Text = .Customer_Name
            txtCustomer_Email.Text = .Customer_Email
            dtQuoteDate.Value = .Quote_Date
            dtDateDue.Value = .Valid_Until
            txtPONumber.Text = .PO_Number
            cboPaymentTerms.Value = .Payment_Terms
            cboQuoteTemplate.Value = .Template
            cboShipBy.Value = .Ship_ID
            txtShipOther.Text = .Ship_Other
            txtCustBillName.Text = .Bill_Name
            txtCustBillAddr1.Text = .Bill_Street1
            txtCustBillAddr2.Text = .Bill_Street2
            txtCustBillCity.Text = .Bill_City
            txtCustBillState.Text = .Bill_State
            txtCustBillPostal.Text = .Bill_Zip
            txtCustShipToName.Text = .Ship_Name
            txtCustShipToAddress1.Text = .Ship_Street1
            txtCustShipToAddress2.Text = .Ship_Street2
            txtCustShipToCity.Text = .Ship_City
            txtCustShipToState.Text = .Ship_State
            txtCustShipToPostal.Text = .Ship_Zip
            txtTax1.Text = .Tax_Rate.ToString
            txtTax2.Text = .Tax_Rate2.ToString
            txtShipCosts.Value = .Shipping
            ' The totals shown are the ones saved with the quote and are not worked out again
            ' here. CalculateTotals runs only on save.
            lblSubTotal.Value = .SubTotal
            lblTax.Value = .Tax
            lblTax2.Value = .Tax2
            lblShipping.Value = .Shipping
            lblTotal.Value = .Total
            RichTextBox1.Text = .Notes
        End With

        LoadQuoteItems()
    End Sub

    Private Sub LoadQuoteItems()
        Dim cQuoteItems As New csQuoteItemsList
        cQuoteItems.Quote_ID = lQuoteID
        cQuoteItems.SelectQuoteItems()
        ' The grid is bound to the result even after an error is shown.
        If cQuoteItems.ErrorReturn <> "" Then MessageBox.Show(cQuoteItems.ErrorReturn)
        ugItems1.DataSource = cQuoteItems.QuoteItems
    End Sub

    Private Sub ugItems1_InitializeLayout(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ugItems1.InitializeLayout
        ' Column 0 holds the line's Item_ID; columns 5 and 6 are the price and line total.
        e.Layout.Bands(0).Columns(0).Hidden = True
        e.Layout.Bands(0).Columns(5).Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Currency
        e.Layout.Bands(0).Columns(6).Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Currency
    End Sub

    Private Sub ugAllCustomers_InitializeLayout(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ugAllCustomers.InitializeLayout, cboShipBy.InitializeLayout
        ' Column 0 holds the customer's or shipping option's id.
        e.Layout.Bands(0).Columns(0).Hidden = True
    End Sub

    Private Sub cboQuoteTemplate_InitializeLayout(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboQuoteTemplate.InitializeLayout
        ' Only the template name (column 1) is shown.
        For i As Integer = 0 To e.Layout.Bands(0).Columns.Count - 1
            ' Column 1 is shown and every other column is hidden, whatever the column count.
            e.Layout.Bands(0).Columns(i).Hidden = (i <> 1)
        Next
    End Sub

#End Region

#Region "Customer"

    Private Sub ugAllCustomers_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ugAllCustomers.ValueChanged
        ' With no matching row, for example when the value is cleared, the contact and address
        ' fields keep their text.
        If ugAllCustomers.SelectedRow Is Nothing Then Exit Sub

        Dim cCust As New csCustomers
        ' The control's value is the customer id, taken from the hidden column 0.
        cCust.Customer_ID = CLng(ugAllCustomers.Value)
        cCust.SelectCustomers()
        With cCust
            txtCustConName.Text = .Customer_Name
            ' The quote's e-mail comes from the customer's contact e-mail.
            txtCustomer_Email.Text = .Contact_Email
            txtCustBillName.Text = .Bill_Name
            txtCustBillAddr1.Text = .Bill_Street1
            txtCustBillAddr2.Text = .Bill_Street2
            txtCustBillCity.Text = .Bill_City
            txtCustBillState.Text = .Bill_State
            txtCustBillPostal.Text = .Bill_Zip
            txtCustShipToName.Text = .Ship_Name
            txtCustShipToAddress1.Text = .Ship_Street1
            txtCustShipToAddress2.Text = .Ship_Street2
            txtCustShipToCity.Text = .Ship_City
            txtCustShipToState.Text = .Ship_State
            txtCustShipToPostal.Text = .Ship_Zip
            ' As in the invoice editor: the customer's rates, none when the customer is tax exempt.
            If .Tax_Exempt Then
                txtTax1.Text = "0"
                txtTax2.Text = "0"
            Else
                txtTax1.Text = .Tax_Rate.ToString
                txtTax2.Text = .Tax_Rate2.ToString
            End If
        End With
    End Sub

    Private Sub chkShipSameBill_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShipSameBill.CheckedChanged
        ' This is a one-time copy when the box is checked. Later edits to the billing fields are
        ' not mirrored, and unchecking leaves the shipping fields as they are.
        If chkShipSameBill.Checked Then
            txtCustShipToName.Text = txtCustBillName.Text
            txtCustShipToAddress1.Text = txtCustBillAddr1.Text
            txtCustShipToAddress2.Text = txtCustBillAddr2.Text
            txtCustShipToCity.Text = txtCustBillCity.Text
            txtCustShipToState.Text = txtCustBillState.Text
            txtCustShipToPostal.Text = txtCustBillPostal.Text
        End If
    End Sub

    Private Sub cmdViewCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdViewCustomer.Click
        ' No customer is picked, so there is nothing to show.
        If ugAllCustomers.SelectedRow Is Nothing Then Exit Sub
        ' As on the dashboard, the window title is the duplicate check.
        If SelectForms(txtCustConName.Text & " - Customer Details") = True Then Exit Sub

        Dim fCustData As New frmCustomerDetail
        fCustData.Company = fCompany
        fCustData.Text = txtCustConName.Text & " - Customer Details"
        fCustData.hdrCustomer.Text = txtCustConName.Text & " - Customer Details"
        fCustData.CustomerID = CLng(ugAllCustomers.Value)
        fCustData.Show()
        ' This only drops the local reference; the modeless form stays open.
        fCustData = Nothing
    End Sub

#End Region

#Region "Save, reload, void, close"

    ''' <summary>
    ''' Works out the totals from the saved lines and the tax rates and shipping on screen.
    ''' </summary>
    Private Sub CalculateTotals()
        Dim cCalc As New csCalcInvoice
        cCalc.Quote_ID = lQuoteID
        ' Val reads the leading number of the text, so "7.5%" gives 7.5 and an empty box gives 0.
        cCalc.Tax_Rate = Val(txtTax1.Text)
        cCalc.Tax_Rate2 = Val(txtTax2.Text)
        ' Only lines already saved under lQuoteID count toward the subtotal, which is why line
        ' changes are saved before SaveQuote runs.
        cCalc.Shipping = txtShipCosts.Value
        lblSubTotal.Value = cCalc.SubTotal
        lblTax.Value = cCalc.Tax
        lblTax2.Value = cCalc.Tax2
        lblShipping.Value = cCalc.Shipping
        lblTotal.Value = cCalc.Total
    End Sub

    ''' <summary>
    ''' Saves the quote as it is on screen, with its totals; a new quote gets the next quote
    ''' number. The dashboard's quote list follows.
    ''' </summary>
    Friend Sub SaveQuote()
        ' A quote cannot be saved without a customer. Callers that need an id, such as adding a
        ' line or converting, check lQuoteID afterwards.
        If ugAllCustomers.SelectedRow Is Nothing Then
            MessageBox.Show("Please pick the customer of the quote.", "Quote", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' The number is taken only for a quote not yet inserted; an existing quote keeps its
        ' number.
        If lQuoteID = 0 Then txtQuoteNumber.Text = NewQuoteNumber()
        ' Totals are recalculated first, so the labels copied below hold current values.
        CalculateTotals()

        With cQuote
            .Quote_Number = txtQuoteNumber.Text
            .Customer_ID = CLng(ugAllCustomers.Value)
            .Customer_Name = txtCustConName.Text
            .Customer_Email = txtCustomer_Email.Text
            .Status = lblStatus.Text
            .Quote_Date = CDate(dtQuoteDate.Value)
            .Valid_Until = CDate(dtDateDue.Value)
            .PO_Number = txtPONumber.Text
            .Payment_Terms = cboPaymentTerms.Text
            .Template = cboQuoteTemplate.Text
            .Ship_ID = CLng(cboShipBy.Value)
            .Ship_Other = txtShipOther.Text
            .Bill_Name = txtCustBillName.Text
            .Bill_Street1 = txtCustBillAddr1.Text
            .Bill_Street2 = txtCustBillAddr2.Text
            .Bill_City = txtCustBillCity.Text
            .Bill_State = txtCustBillState.Text
            .Bill_Zip = txtCustBillPostal.Text
            .Ship_Name = txtCustShipToName.Text
            .Ship_Street1 = txtCustShipToAddress1.Text
            .Ship_Street2 = txtCustShipToAddress2.Text
            .Ship_City = txtCustShipToCity.Text
            .Ship_State = txtCustShipToState.Text
            .Ship_Zip = txtCustShipToPostal.Text
            .Tax_Rate = Val(txtTax1.Text)
            .Tax_Rate2 = Val(txtTax2.Text)
            .Shipping = txtShipCosts.Value
            .SubTotal = lblSubTotal.Value
            .Tax = lblTax.Value
            .Tax2 = lblTax2.Value
            .Total = lblTotal.Value
            .Notes = RichTextBox1.Text

            If lQuoteID = 0 Then
                .InsertQuotes()
                ' The insert fills Quote_ID on cQuote. Keeping it in lQuoteID makes later saves
                ' update this quote instead of inserting another.
                lQuoteID = .Quote_ID
            Else
                .UpdateQuotes()
            End If
            If .ErrorReturn <> "" Then
                MessageBox.Show(.ErrorReturn)
                ' Cleared because cQuote is reused. Otherwise the next save would report the same
                ' error again.
                .ErrorReturn = ""
                Exit Sub
            End If
        End With

        ' The title follows the quote number because open forms are found by their titles.
        Text = txtQuoteNumber.Text & " - Quote Details"
        hdrQuote.Text = txtQuoteNumber.Text & " - Quote Details"
        ' Refreshes the dashboard's quote list so it shows the saved status and totals.
        If fCompany IsNot Nothing Then fCompany.LoadAllQuotes()
    End Sub

    Private Sub tsbEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbEdit.Click
        SaveQuote()
    End Sub

    Private Sub tsbReload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbReload.Click
        ' Reloads from the data file and discards unsaved edits. A quote never saved is left as it
        ' is.
        If lQuoteID <> 0 Then LoadQuote()
    End Sub

    Private Sub tsbVoidQuote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbVoidQuote.Click
        ' The status is saved with the rest of the screen. If the save stops for want of a
        ' customer, the label still reads Voided.
        lblStatus.Text = "Voided"
        SaveQuote()
    End Sub

    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        ' Closes without saving.
        Me.Close()
    End Sub

#End Region

#Region "Items"

    Private Sub tsbAddItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAddItem.Click
        ' A line needs its quote, so a new quote is saved first.
        If lQuoteID = 0 Then SaveQuote()
        ' Checked again because SaveQuote stops without inserting when no customer is picked.
        If lQuoteID = 0 Then Exit Sub

        Dim fItem As New frmInvoiceItem
        fItem.Text = "Quote Item"
        ' A cancelled dialog saves nothing.
        If fItem.ShowDialog(Me) = DialogResult.OK Then SaveQuoteItem(0, fItem)
        fItem.Dispose()
    End Sub

    Private Sub tsbEditItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbEditItem.Click, ugItems1.DoubleClick
        ' Only the first selected row is edited; the double-click on the grid leads here too.
        If ugItems1.Selected.Rows.Count = 0 Then Exit Sub

        Dim cItem As New csQuoteItemsList
        cItem.Item_ID = CLng(ugItems1.Selected.Rows(0).Cells(0).Value)
        ' The line is read again by its id, so the dialog gets every field of the line, not just
        ' the grid's columns.
        cItem.SelectQuoteItem()

        Dim fItem As New frmInvoiceItem
        fItem.Text = "Quote Item"
        With cItem
            fItem.Product_ID = .Product_ID
            fItem.SKU = .SKU
            fItem.Product_Name = .Product_Name
            fItem.Description = .Description
            fItem.Quantity = .Quantity
            fItem.Price = .Price
            fItem.Cost = .Cost
            fItem.Taxable = .Taxable
            fItem.Taxable2 = .Taxable2
        End With
        If fItem.ShowDialog(Me) = DialogResult.OK Then SaveQuoteItem(cItem.Item_ID, fItem)
        fItem.Dispose()
    End Sub

    Private Sub tsbDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbDeleteItem.Click
        If ugItems1.Selected.Rows.Count = 0 Then Exit Sub

        Dim cItem As New csQuoteItemsList
        cItem.Item_ID = CLng(ugItems1.Selected.Rows(0).Cells(0).Value)
        ' The line is deleted at once, without asking.
        cItem.DeleteQuoteItem()
        If cItem.ErrorReturn <> "" Then MessageBox.Show(cItem.ErrorReturn)
        ' After the delete, the grid is reloaded and the quote is saved, so its totals drop the
        ' removed line.
        LoadQuoteItems()
        SaveQuote()
    End Sub

    ''' <summary>
    ''' Saves the line the item form holds (a new one when lItemID is 0) to this quote, then the
    ''' quote with its new totals.
    ''' </summary>
    Private Sub SaveQuoteItem(ByVal lItemID As Long, ByVal fItem As frmInvoiceItem)
        Dim cItem As New csQuoteItemsList
        With cItem
            .Quote_ID = lQuoteID
            .Item_ID = lItemID
            .Product_ID = fItem.Product_ID
            .SKU = fItem.SKU
            .Product_Name = fItem.Product_Name
            .Description = fItem.Description
            .Quantity = fItem.Quantity
            .Price = fItem.Price
            .Cost = fItem.Cost
            .Taxable = fItem.Taxable
            .Taxable2 = fItem.Taxable2
            ' Item id 0 inserts a new line under lQuoteID; any other id updates that line.
            If lItemID = 0 Then .InsertQuoteItem() Else .UpdateQuoteItem()
            If .ErrorReturn <> "" Then
                MessageBox.Show(.ErrorReturn)
                ' On failure, the grid and totals are left as they were.
                Exit Sub
            End If
        End With
        LoadQuoteItems()
        SaveQuote()
    End Sub

#End Region

#Region "Print, e-mail, convert"

    ''' <summary>
    ''' The quote's report with its template in a preview (not yet shown); its PDF is written to
    ''' the data folder's Invoice Reports\ under the quote number.
    ''' </summary>
    Private Function CreateQuoteReport() As frmPrintPreview
        Dim cReport As New csQuoteDataSet

        cReport.Quote_ID = lQuoteID
        ' The report's rows come from the saved quote. Unsaved edits on screen are not printed.
        cReport.SelectQuoteReport()
        If cReport.ErrorReturn <> "" Then
            MessageBox.Show(cReport.ErrorReturn)
            Return Nothing
        End If

        Dim lfrmPrintPreview As New frmPrintPreview
        ' LoadTemplate both finds the template and writes the PDF, so the file exists once this
        ' returns True. Example: quote number Q-1001 gives Q-1001.pdf in Invoice Reports.
        If Not lfrmPrintPreview.LoadTemplate(cboQuoteTemplate.Text, "Quote", cReport.ReportOut, txtQuoteNumber.Text & ".pdf") Then Return Nothing
        Return lfrmPrintPreview
    End Function

    Private Sub tssbCustomerPrint_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tssbCustomerPrint.ButtonClick
        ' The main part of the split button only opens its menu; printing happens from the menu
        ' items.
        tssbCustomerPrint.ShowDropDown()
    End Sub

    Private Sub tsmiPrintQuote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiPrintQuote.Click
        Dim lfrmPrintPreview As frmPrintPreview = CreateQuoteReport()
        ' The preview opens modeless; its PDF was already written while it was built.
        If lfrmPrintPreview IsNot Nothing Then lfrmPrintPreview.Show()
    End Sub

    Private Sub tsbEmailCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbEmailCustomer.Click
        ' The e-mail attaches the PDF the report writes.
        Dim lfrmPrintPreview As frmPrintPreview = CreateQuoteReport()
        If lfrmPrintPreview Is Nothing Then Exit Sub
        ' Only the written file is needed here, so the preview is discarded without being shown.
        lfrmPrintPreview.Dispose()

        Dim lfrmEmail As New frmEmailQuote
        ' This path must match the folder and name the report used, that is, Invoice Reports under
        ' the shared data folder, plus the quote number and ".pdf".
        lfrmEmail.Attachment = System.Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\EvraTix\Invoice Reports\" & txtQuoteNumber.Text & ".pdf"
        lfrmEmail.EMailTo = txtCustomer_Email.Text
        ' The e-mail text gets the customer name, the valid-until date, the total as shown on
        ' screen and the quote number.
        lfrmEmail.SetProperties(txtCustConName.Text, CDate(dtDateDue.Value).ToShortDateString, lblTotal.Text, txtQuoteNumber.Text)
        lfrmEmail.Show()
        lfrmEmail = Nothing
    End Sub

    ''' <summary>
    ''' Saves the quote, makes a Pending invoice of it (customer, addresses, terms, tax rates,
    ''' shipping and lines) and posts the quote. Returns the new invoice's id, or 0 when nothing
    ''' was made.
    ''' </summary>
    Friend Function ConvertToInvoice() As Long
        ' Saving first puts the screen values into cQuote, and the invoice is built from there.
        SaveQuote()
        ' lQuoteID stays 0 only when a new quote could not be inserted, for example with no
        ' customer, and then no invoice is made.
        If lQuoteID = 0 Then Return 0

        Dim cSettings As New csSettings
        cSettings.SelectSettings()

        Dim cInv As New csInvoice
        With cInv
            .Invoice_Number = NewInvoiceNumber()
            .Status = "Pending"
            .Customer_ID = cQuote.Customer_ID
            .Customer_Name = cQuote.Customer_Name
            .Customer_Email = cQuote.Customer_Email
            .PO_Number = cQuote.PO_Number
            .Payment_Terms = cQuote.Payment_Terms
            ' The invoice uses the default invoice template from the settings, not the quote's
            ' template, since templates are chosen by category.
            .Template = cSettings.Default_Invoice_Template
            .Ship_ID = cQuote.Ship_ID
            .Ship_Other = cQuote.Ship_Other
            .Bill_Name = cQuote.Bill_Name
            .Bill_Street1 = cQuote.Bill_Street1
            .Bill_Street2 = cQuote.Bill_Street2
            .Bill_City = cQuote.Bill_City
            .Bill_State = cQuote.Bill_State
            .Bill_Zip = cQuote.Bill_Zip
            .Ship_Name = cQuote.Ship_Name
            .Ship_Street1 = cQuote.Ship_Street1
            .Ship_Street2 = cQuote.Ship_Street2
            .Ship_City = cQuote.Ship_City
            .Ship_State = cQuote.Ship_State
            .Ship_Zip = cQuote.Ship_Zip
            .Tax_Rate = cQuote.Tax_Rate
            .Tax_Rate2 = cQuote.Tax_Rate2
            .Shipping = cQuote.Shipping
            ' The same lines, rates and shipping give the invoice the quote's totals.
            .SubTotal = cQuote.SubTotal
            .Tax = cQuote.Tax
            .Tax2 = cQuote.Tax2
            .Total = cQuote.Total
            ' The insert fills Invoice_ID, which ties each line below to this invoice.
            .InsertInvoices()
            If .ErrorReturn <> "" Then
                MessageBox.Show(.ErrorReturn)
                Return 0
            End If
        End With

        Dim cQuoteItems As New csQuoteItemsList
        cQuoteItems.Quote_ID = lQuoteID
        cQuoteItems.SelectQuoteItems()
        ' Each quote line is read again by its id, so all of its fields are copied to the invoice
        ' line.
        For Each drLine As DataRow In cQuoteItems.QuoteItems.Rows
            Dim cItem As New csQuoteItemsList
            cItem.Item_ID = CLng(drLine("Item_ID"))
            cItem.SelectQuoteItem()

            Dim cInvItem As New csInvLists
            With cInvItem
                .Invoice_ID = cInv.Invoice_ID
                .Product_ID = cItem.Product_ID
                .SKU = cItem.SKU
                .Product_Name = cItem.Product_Name
                .Description = cItem.Description
                .Quantity = cItem.Quantity
                .Price = cItem.Price
                .Cost = cItem.Cost
                .Taxable = cItem.Taxable
                .Taxable2 = cItem.Taxable2
                .InsertInvoiceItem()
                ' A failed line is reported and the loop goes on with the next one, so the invoice
                ' may end up with fewer lines.
                If .ErrorReturn <> "" Then MessageBox.Show(.ErrorReturn)
            End With
        Next
        ' The balance is updated only after every line has been inserted.
        frmInvoicePayment.UpdateInvoiceBalance(cInv.Invoice_ID)

        ' The quote is then saved as Posted. Because lQuoteID is now set, this second save updates
        ' the quote rather than inserting a new one.
        lblStatus.Text = "Posted"
        SaveQuote()
        If fCompany IsNot Nothing Then fCompany.LoadAllInvoices()
        Return cInv.Invoice_ID
    End Function

    Private Sub tsbConvert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbConvert.Click
        Dim lInvoiceID As Long = ConvertToInvoice()
        ' 0 means no invoice was made, and the reason has already been shown.
        If lInvoiceID = 0 Then Exit Sub

        Dim cInv As New csInvoice
        cInv.Invoice_ID = lInvoiceID
        ' The invoice is read back to get its number for the window title.
        cInv.SelectInvoices()

        Dim finvData As New frmInvoice
        finvData.Company = fCompany
        finvData.Customer = fCustomer
        ' The defaults are set before InvoiceID, the same order used for this quote form, so the
        ' id is applied after the combos are bound.
        finvData.SetDefaults()
        finvData.Text = cInv.Invoice_Number & " - Invoice Details"
        finvData.hdrInvoice.Text = cInv.Invoice_Number & " - Invoice Details"
        finvData.InvoiceID = lInvoiceID
        finvData.Show()
        finvData = Nothing
    End Sub

#End Region

End Class
