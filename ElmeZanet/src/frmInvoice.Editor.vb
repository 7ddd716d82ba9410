Imports Customers
Imports Settings
Imports Templates
Imports Invoices
Imports InvoicePayments
Imports InvoiceReports
Imports InvoiceItems
Imports Email

Partial Public Class frmInvoice
    Inherits System.Windows.Forms.Form

#Region "Entry"

    ''' <summary>
    ''' The dashboard that opened this form; its invoice list is searched again after each save.
    ''' </summary>
    Public WriteOnly Property Company() As frmCompany
        Set(ByVal value As frmCompany)
            fCompany = value
        End Set
    End Property

    ''' <summary>
    ''' The customer form that opened this one as a dialog; it lists its invoices again itself.
    ''' </summary>
    Public WriteOnly Property Customer() As frmCustomerDetail
        Set(ByVal value As frmCustomerDetail)
            fCustomer = value
        End Set
    End Property

    ''' <summary>
    ''' The customer of a new invoice: fills bill-to, ship-to, e-mail, tax rates and terms. Set
    ''' before SetDefaults, it is filled by SetDefaults.
    ''' </summary>
    Public WriteOnly Property CustomerID() As Long
        Set(ByVal value As Long)
            lCustomerID = value
            If bDefaultsSet AndAlso value <> 0 Then LoadCustomer(value)
        End Set
    End Property

    ''' <summary>
    ''' The invoice to show, 0 for a new one. Set before SetDefaults, it is loaded by SetDefaults.
    ''' </summary>
    Public WriteOnly Property InvoiceID() As Long
        Set(ByVal value As Long)
            lInvoiceID = value
            If bDefaultsSet AndAlso value <> 0 Then LoadInvoice()
        End Set
    End Property

    ''' <summary>
    ''' Makes the form's objects, fills the drop-downs and puts the settings' defaults in the
    ''' controls. lblStatus keeps what the caller set. An invoice or customer given before this
    ''' call is loaded at its end.
    ''' </summary>
    Public Sub SetDefaults()
        cSettings = New csSettings
        cCust = New csCustomers
        cInv = New csInvoice
        cInvItems = New csInvLists
        cPayments = New csInvoicePayments
        cTemplate = New csTemplates
        cShip = New csShipping
        cTotals = New csCalcInvoice
        cCustInv = New csInvCustomers

        ' Every default below comes from this call, so it stays first.
        cSettings.SelectSettings()
        LoadDropDowns()
        ApplyDefaults()
        bDefaultsSet = True

        If lInvoiceID <> 0 Then
            LoadInvoice()
        Else
            If lCustomerID <> 0 Then LoadCustomer(lCustomerID)
            LoadInvoiceItems()
            LoadPayments()
            CalculateTotals()
        End If
    End Sub

    Private Sub LoadDropDowns()
        bLoading = True
        cboPaymentTerms.DataSource = PaymentTerms()

        cShip.SelectShippingAll()
        If cShip.ErrorReturn <> "" Then MessageBox.Show(cShip.ErrorReturn)
        cboShipBy.DataSource = cShip.Shipping

        cTemplate.Template_Category = "'Invoice'"
        cTemplate.SelectTemplatesAll()
        If cTemplate.ErrorReturn <> "" Then MessageBox.Show(cTemplate.ErrorReturn)
        cboInvoiceTemplate.DataSource = cTemplate.Templates

        cCust.SelectCustomersDropDown()
        If cCust.ErrorReturn <> "" Then MessageBox.Show(cCust.ErrorReturn)
        ugAllCustomers.DataSource = cCust.CustomerDrop
        bLoading = False
    End Sub

    ''' <summary>
    ''' The settings' defaults for a new invoice: dated today, due by the default terms, with the
    ''' default tax rates, template, shipping and note.
    ''' </summary>
    Private Sub ApplyDefaults()
        bLoading = True
        With cSettings
            dtInvoiceDate.Value = Today
            dtDateDue.Value = Today
            cboPaymentTerms.Value = .Default_Payment_terms
            SetDueDate()
            chkPrintDueDate.Checked = .Print_Due_Dates
            txtTax1.Text = .Tax_Rate.ToString
            txtTax2.Text = .Tax_Rate2.ToString
            cboInvoiceTemplate.Value = .Default_Invoice_Template
            cboShipBy.Text = .Default_Ship_Option
            txtShipCosts.Value = CDec(.Default_Ship_Rate)
            txtNotes.Text = .Invoice_Note
        End With
        chkShipSameBill.Checked = True
        bLoading = False
    End Sub

#End Region

#Region "Load"

    ''' <summary>
    ''' Shows the invoice lInvoiceID with its lines, payments and totals.
    ''' </summary>
    Private Sub LoadInvoice()
        cInv = New csInvoice
        cInv.Invoice_ID = lInvoiceID
        cInv.SelectInvoices()
        If cInv.ErrorReturn <> "" Then
            MessageBox.Show(cInv.ErrorReturn)
            Exit Sub
        End If

        bLoading = True
        With cInv
            lCustomerID = .Customer_ID
            ugAllCustomers.Value = .Customer_ID
            txtInvoiceNumber.Text = .Invoice_Number
            lblStatus.Text = .Status
            dtInvoiceDate.Value = .Invoice_Date
            dtDateDue.Value = .Date_Due
            chkPrintDueDate.Checked = .Print_Due_Date
            txtPONumber.Text = .PO_Number
            cboPaymentTerms.Value = .Payment_Terms
            cboInvoiceTemplate.Value = .Template
            cboShipBy.Value = .Ship_ID
            txtShipOther.Text = .Ship_Other
            txtShipCosts.Value = .Shipping
            txtCustConName.Text = .Customer_Name
            txtCustomer_Email.Text = .Customer_Email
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
            txtNotes.Text = .Notes
            If .Printed_On.HasValue Then
                txtPrintedOn.Text = .Printed_On.Value.ToShortDateString
            Else
                txtPrintedOn.Text = ""
            End If
            If .Emailed_On.HasValue Then
                txtEmailedOn.Text = .Emailed_On.Value.ToShortDateString
            Else
                txtEmailedOn.Text = ""
            End If
            ' The invoice keeps no flag of its own: ship-to is the same when it reads the same.
            chkShipSameBill.Checked = .Ship_Name = .Bill_Name AndAlso .Ship_Street1 = .Bill_Street1 AndAlso .Ship_Street2 = .Bill_Street2 _
                AndAlso .Ship_City = .Bill_City AndAlso .Ship_State = .Bill_State AndAlso .Ship_Zip = .Bill_Zip
        End With
        ' The rates stored on the invoice apply, whatever the customer's are now.
        bTaxExempt = False
        bLoading = False

        LoadInvoiceItems()
        LoadPayments()
        CalculateTotals()
    End Sub

    ''' <summary>
    ''' Fills the customer part of the invoice from the customer lID: names, addresses, e-mail,
    ''' tax rates (none when exempt), terms and template.
    ''' </summary>
    Private Sub LoadCustomer(ByVal lID As Long)
        cCust = New csCustomers
        cCust.Customer_ID = lID
        cCust.SelectCustomers()
        If cCust.ErrorReturn <> "" Then
            MessageBox.Show(cCust.ErrorReturn)
            Exit Sub
        End If

        lCustomerID = lID
        bLoading = True
        With cCust
            ugAllCustomers.Value = lID
            sCustomerNum = .Customer_Number
            txtCustConName.Text = .Customer_Name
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
            chkShipSameBill.Checked = .Ship_Same_Bill
            bTaxExempt = .Tax_Exempt
            If bTaxExempt Then
                txtTax1.Text = "0"
                txtTax2.Text = "0"
            Else
                txtTax1.Text = .Tax_Rate.ToString
                txtTax2.Text = .Tax_Rate2.ToString
            End If
            If .Payment_Terms <> "" Then cboPaymentTerms.Value = .Payment_Terms
            If .Invoice_Template <> "" Then cboInvoiceTemplate.Value = .Invoice_Template
        End With
        SetDueDate()
        If chkShipSameBill.Checked Then CopyBillToShip()
        bLoading = False
        CalculateTotals()
    End Sub

    Private Sub LoadInvoiceItems()
        cInvItems = New csInvLists
        cInvItems.Invoice_ID = lInvoiceID
        cInvItems.SelectInvoiceItems()
        If cInvItems.ErrorReturn <> "" Then MessageBox.Show(cInvItems.ErrorReturn)
        ugItems.DataSource = cInvItems.InvoiceItems
    End Sub

    Private Sub LoadPayments()
        cPayments = New csInvoicePayments
        cPayments.Invoice_ID = lInvoiceID
        cPayments.SelectAllPaymentsListInvoice()
        If cPayments.ErrorReturn <> "" Then MessageBox.Show(cPayments.ErrorReturn)
        ugPayments.DataSource = cPayments.Payments
    End Sub

    ''' <summary>
    ''' Works the totals out from the saved lines and payments with the rates and shipping on the
    ''' form, and shows them.
    ''' </summary>
    Private Sub CalculateTotals()
        cTotals = New csCalcInvoice
        cTotals.Invoice_ID = lInvoiceID
        cTotals.Tax_Rate = ReadRate(txtTax1)
        cTotals.Tax_Rate2 = ReadRate(txtTax2)
        cTotals.Shipping = txtShipCosts.Value
        lblSubTotal.Value = cTotals.SubTotal
        lblTax.Value = cTotals.Tax
        lblTax2.Value = cTotals.Tax2
        lblShipping.Value = cTotals.Shipping
        lblTotal.Value = cTotals.Total
        lblPayments.Value = cTotals.Payments
        lblBalance.Value = cTotals.BalanceDue
        If cTotals.ErrorReturn <> "" Then MessageBox.Show(cTotals.ErrorReturn)
    End Sub

    ''' <summary>A tax box as a percent; empty or unreadable text counts as 0.</summary>
    Private Shared Function ReadRate(ByVal txt As TextBox) As Double
        Dim dRate As Double
        Double.TryParse(txt.Text, dRate)
        Return dRate
    End Function

    ''' <summary>
    ''' Terms that give days ("Net - 30") put the due date that many days after the invoice date;
    ''' "On Receipt" and "COD" on the invoice date. Other terms leave it as it is.
    ''' </summary>
    Private Sub SetDueDate()
        Dim sTerms As String = cboPaymentTerms.Text
        Dim iDays As Integer
        If sTerms = "On Receipt" OrElse sTerms = "COD" Then
            dtDateDue.Value = dtInvoiceDate.Value.Date
        ElseIf sTerms.StartsWith("Net - ") AndAlso Integer.TryParse(sTerms.Substring(6), iDays) Then
            dtDateDue.Value = dtInvoiceDate.Value.Date.AddDays(iDays)
        End If
    End Sub

    Private Sub CopyBillToShip()
        txtCustShipToName.Text = txtCustBillName.Text
        txtCustShipToAddress1.Text = txtCustBillAddr1.Text
        txtCustShipToAddress2.Text = txtCustBillAddr2.Text
        txtCustShipToCity.Text = txtCustBillCity.Text
        txtCustShipToState.Text = txtCustBillState.Text
        txtCustShipToPostal.Text = txtCustBillPostal.Text
    End Sub

#End Region

#Region "Save"

    Private Function CustomerPicked() As Boolean
        If lCustomerID <> 0 Then Return True
        MessageBox.Show("Please pick the customer of this invoice.", "Customer", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Return False
    End Function

    ''' <summary>
    ''' Inserts a new invoice (numbered by NewInvoiceNumber when the number is empty) or updates
    ''' this one, then works out its totals, balance and status, saves them and lists the
    ''' invoices again on the dashboard. False when nothing could be saved.
    ''' </summary>
    Private Function SaveInvoice() As Boolean
        If Not CustomerPicked() Then Return False
        If lInvoiceID = 0 Then
            cInv = New csInvoice
            If txtInvoiceNumber.Text.Trim = "" Then txtInvoiceNumber.Text = NewInvoiceNumber()
        End If
        If chkShipSameBill.Checked Then CopyBillToShip()

        With cInv
            .Invoice_Number = txtInvoiceNumber.Text.Trim
            .Customer_ID = lCustomerID
            .Customer_Name = txtCustConName.Text
            .Customer_Email = txtCustomer_Email.Text
            .Invoice_Date = dtInvoiceDate.Value.Date
            .Date_Due = dtDateDue.Value.Date
            .Print_Due_Date = chkPrintDueDate.Checked
            .PO_Number = txtPONumber.Text
            .Payment_Terms = cboPaymentTerms.Text
            .Template = cboInvoiceTemplate.Text
            If cboShipBy.Value Is Nothing OrElse IsDBNull(cboShipBy.Value) Then
                .Ship_ID = 0
            Else
                .Ship_ID = CLng(cboShipBy.Value)
            End If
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
            .Tax_Rate = ReadRate(txtTax1)
            .Tax_Rate2 = ReadRate(txtTax2)
            .Shipping = txtShipCosts.Value
            .Notes = txtNotes.Text
            If lInvoiceID = 0 Then
                .Status = lblStatus.Text
                .InsertInvoices()
                If .ErrorReturn <> "" Then
                    MessageBox.Show(.ErrorReturn)
                    Return False
                End If
                lInvoiceID = .Invoice_ID
            End If
        End With

        CalculateTotals()
        With cInv
            .SubTotal = lblSubTotal.Value
            .Tax = lblTax.Value
            .Tax2 = lblTax2.Value
            .Total = lblTotal.Value
            .Payments = lblPayments.Value
            .BalanceDue = lblBalance.Value
            .Status = frmInvoicePayment.InvoiceStatus(lblStatus.Text, .Payments, .BalanceDue)
            .UpdateInvoices()
            If .ErrorReturn <> "" Then
                MessageBox.Show(.ErrorReturn)
                Return False
            End If
            lblStatus.Text = .Status
        End With

        Text = txtInvoiceNumber.Text & " - Invoice Details"
        hdrInvoice.Text = Text
        If fCompany IsNot Nothing Then fCompany.LoadAllInvoices()
        Return True
    End Function

#End Region

#Region "Toolbar"

    Private Sub tsbEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbEdit.Click
        SaveInvoice()
    End Sub

    ''' <summary>
    ''' A saved invoice is read again; a new one goes back to the defaults and its customer.
    ''' </summary>
    Private Sub tsbReload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbReload.Click
        If lInvoiceID <> 0 Then
            LoadInvoice()
        Else
            cSettings.SelectSettings()
            ApplyDefaults()
            If lCustomerID <> 0 Then LoadCustomer(lCustomerID)
            CalculateTotals()
        End If
    End Sub

    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Close()
    End Sub

    Private Sub tsbVoidInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbVoidInvoice.Click
        Dim sStatus As String = lblStatus.Text
        lblStatus.Text = "Voided"
        If Not SaveInvoice() Then lblStatus.Text = sStatus
    End Sub

    ''' <summary>
    ''' The invoice's report with the template of this name and category, written as sPdfFile into
    ''' the data folder's Invoice Reports\. Nothing when the data or the template can't be had.
    ''' </summary>
    Private Function CreateInvoiceReport(ByVal sTemplateName As String, ByVal sCategory As String, ByVal sPdfFile As String) As frmPrintPreview
        Dim cReport As New csInvoiceDataSet
        cReport.Invoice_ID = lInvoiceID
        cReport.SelectInvoiceReport()
        If cReport.ErrorReturn <> "" Then
            MessageBox.Show(cReport.ErrorReturn)
            Return Nothing
        End If

        Dim lfrmPrintPreview As New frmPrintPreview
        If Not lfrmPrintPreview.LoadTemplate(sTemplateName, sCategory, cReport.ReportOut, sPdfFile) Then Return Nothing
        Return lfrmPrintPreview
    End Function

    Private Sub tssbCustomerPrint_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tssbCustomerPrint.ButtonClick
        tssbCustomerPrint.ShowDropDown()
    End Sub

    ''' <summary>
    ''' Saves, then shows the invoice's report and notes the day it was printed.
    ''' </summary>
    Private Sub tsmiPrintInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiPrintInvoice.Click
        If Not SaveInvoice() Then Exit Sub
        Dim lfrmPrintPreview As frmPrintPreview = CreateInvoiceReport(cboInvoiceTemplate.Text, "Invoice", txtInvoiceNumber.Text & ".pdf")
        If lfrmPrintPreview Is Nothing Then Exit Sub
        lfrmPrintPreview.Show()

        cInv.Printed_On = Today
        cInv.UpdateInvoices()
        txtPrintedOn.Text = Today.ToShortDateString
    End Sub

    ''' <summary>
    ''' Saves, then shows the invoice's packing slip: what is shipped, without prices.
    ''' </summary>
    Private Sub tsmiPrintPackingSlip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiPrintPackingSlip.Click
        If Not SaveInvoice() Then Exit Sub
        Dim lfrmPrintPreview As frmPrintPreview = CreateInvoiceReport("Packing Slip", "Packing Slip", txtInvoiceNumber.Text & " Packing Slip.pdf")
        If lfrmPrintPreview IsNot Nothing Then lfrmPrintPreview.Show()
    End Sub

    ''' <summary>
    ''' Saves, makes the invoice's PDF and opens the e-mail form with it attached, addressed to
    ''' the invoice's customer e-mail.
    ''' </summary>
    Private Sub tsbEmailCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbEmailCustomer.Click
        If Not SaveInvoice() Then Exit Sub
        If CreateInvoiceReport(cboInvoiceTemplate.Text, "Invoice", txtInvoiceNumber.Text & ".pdf") Is Nothing Then Exit Sub

        Dim lfrmEmail As New frmEmailInvoice
        lfrmEmail.Attachment = System.Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\EvraTix\Invoice Reports\" & txtInvoiceNumber.Text & ".pdf"
        lfrmEmail.EMailTo = txtCustomer_Email.Text
        ' SetProperties copies the two values above into the form, so it comes after them.
        lfrmEmail.SetProperties(txtCustConName.Text, dtDateDue.Value.ToShortDateString, lblBalance.Text, txtInvoiceNumber.Text)
        lfrmEmail.Show()
    End Sub

#End Region

#Region "Customer"

    Private Sub ugAllCustomers_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ugAllCustomers.ValueChanged
        If bLoading OrElse ugAllCustomers.Value Is Nothing OrElse IsDBNull(ugAllCustomers.Value) Then Exit Sub
        LoadCustomer(CLng(ugAllCustomers.Value))
    End Sub

    Private Sub chkShipSameBill_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShipSameBill.CheckedChanged
        ' While shipping matches billing, the ship-to fields are a copy and can't be edited.
        ugbShipToInformation.Enabled = Not chkShipSameBill.Checked
        If chkShipSameBill.Checked Then CopyBillToShip()
    End Sub

    Private Sub cboPaymentTerms_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPaymentTerms.ValueChanged, dtInvoiceDate.ValueChanged
        If Not bLoading Then SetDueDate()
    End Sub

    Private Sub txtTax_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTax1.Validated, txtTax2.Validated, txtShipCosts.Validated
        If bDefaultsSet AndAlso Not bLoading Then CalculateTotals()
    End Sub

    ''' <summary>
    ''' Opens the invoice's customer, as the dashboard's EditCustomer does.
    ''' </summary>
    Private Sub cmdViewCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdViewCustomer.Click
        If Not CustomerPicked() Then Exit Sub
        cCust = New csCustomers
        cCust.Customer_ID = lCustomerID
        cCust.SelectCustomers()
        If SelectForms(cCust.Customer_Name & " - Customer Details") = True Then Exit Sub

        Dim fCustData As New frmCustomerDetail
        fCustData.Company = fCompany
        fCustData.Text = cCust.Customer_Name & " - Customer Details"
        fCustData.hdrCustomer.Text = cCust.Customer_Name & " - Customer Details"
        fCustData.CustomerID = lCustomerID
        fCustData.Show()
        If fCompany IsNot Nothing AndAlso fCompany.fMain IsNot Nothing Then fCompany.fMain.ChildFormsList()
    End Sub

    ''' <summary>
    ''' Shows the customer's statement, as the customer form's Print Customer Statement does.
    ''' </summary>
    Private Sub cmdViewStatement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdViewStatement.Click
        If Not CustomerPicked() Then Exit Sub
        Dim lcCustomer As New csCustomerStatement
        Dim lfrmPrintPreview As New frmPrintPreview

        lcCustomer.Customer_ID = lCustomerID
        lcCustomer.SelectCustomerStatement()
        If lcCustomer.ErrorReturn <> "" Then
            MessageBox.Show(lcCustomer.ErrorReturn)
            Exit Sub
        End If
        lfrmPrintPreview.LoadReport("Customer Statement.xml", "Customer Statement", lcCustomer.ReportOut, "", "report.pdf")
        lfrmPrintPreview.Show()
    End Sub

#End Region

#Region "Items"

    Private Sub tsbAddInvoiceItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAddInvoiceItem.Click
        If Not CustomerPicked() Then Exit Sub
        Using fItem As New frmInvoiceItem
            If fItem.ShowDialog(Me) = DialogResult.OK Then SaveInvoiceItem(fItem, 0)
        End Using
    End Sub

    Private Sub tsbEditInvoiceItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbEditInvoiceItem.Click, ugItems.DoubleClick
        If ugItems.Selected.Rows.Count = 0 Then
            MessageBox.Show("Please select the item you would like to edit from the list.", "Select Item", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' Hidden column 0 holds the line's Item_ID.
        Dim lItemID As Long = CLng(ugItems.Selected.Rows(0).Cells(0).Value)
        cInvItems = New csInvLists
        cInvItems.Item_ID = lItemID
        cInvItems.SelectInvoiceItem()

        Using fItem As New frmInvoiceItem
            With cInvItems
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
            If fItem.ShowDialog(Me) = DialogResult.OK Then SaveInvoiceItem(fItem, lItemID)
        End Using
    End Sub

    ''' <summary>
    ''' Saves the line the item form holds (lItemID 0 adds it) on this invoice, saving a new
    ''' invoice first so the line has its Invoice_ID; the totals then follow.
    ''' </summary>
    Private Sub SaveInvoiceItem(ByVal fItem As frmInvoiceItem, ByVal lItemID As Long)
        If lInvoiceID = 0 AndAlso Not SaveInvoice() Then Exit Sub
        cInvItems = New csInvLists
        With cInvItems
            .Item_ID = lItemID
            .Invoice_ID = lInvoiceID
            .Product_ID = fItem.Product_ID
            .SKU = fItem.SKU
            .Product_Name = fItem.Product_Name
            .Description = fItem.Description
            .Quantity = fItem.Quantity
            .Price = fItem.Price
            .Cost = fItem.Cost
            .Taxable = fItem.Taxable
            .Taxable2 = fItem.Taxable2
            If lItemID = 0 Then .InsertInvoiceItem() Else .UpdateInvoiceItem()
            If .ErrorReturn <> "" Then MessageBox.Show(.ErrorReturn)
        End With
        LoadInvoiceItems()
        SaveInvoice()
    End Sub

    Private Sub tsbDeleteInvoiceItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbDeleteInvoiceItem.Click
        If ugItems.Selected.Rows.Count = 0 Then
            MessageBox.Show("Please select the item you would like to delete from the list.", "Select Item", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        If MessageBox.Show("Delete the item " & ugItems.Selected.Rows(0).Cells(2).Text & " from this invoice?", "Delete Item", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) <> DialogResult.Yes Then Exit Sub

        cInvItems = New csInvLists
        cInvItems.Item_ID = CLng(ugItems.Selected.Rows(0).Cells(0).Value)
        cInvItems.DeleteInvoiceItem()
        If cInvItems.ErrorReturn <> "" Then MessageBox.Show(cInvItems.ErrorReturn)
        LoadInvoiceItems()
        SaveInvoice()
    End Sub

    Private Sub ugItems_InitializeLayout(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ugItems.InitializeLayout
        With e.Layout
            .Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
            .Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
            .AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
            ' Column 0 is the Item_ID and column 9 the Product_ID; 5 and 6 are price and line total.
            .Bands(0).Columns(0).Hidden = True
            .Bands(0).Columns(9).Hidden = True
            .Bands(0).Columns(5).Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Currency
            .Bands(0).Columns(6).Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Currency
        End With
    End Sub

#End Region

#Region "Payments"

    ''' <summary>
    ''' Takes a payment on this invoice, saving a new one first so it has its Invoice_ID.
    ''' </summary>
    Private Sub tsbAddPayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAddPayment.Click
        If lInvoiceID = 0 AndAlso Not SaveInvoice() Then Exit Sub
        Using frmPayment As New frmInvoicePayment
            frmPayment.Customer_ID = lCustomerID
            frmPayment.Invoice_ID = lInvoiceID
            frmPayment.PaymentTypes = PaymentTypes()
            frmPayment.AmountDue = lblBalance.Value
            If frmPayment.ShowDialog(Me) = DialogResult.OK Then PaymentsChanged()
        End Using
    End Sub

    Private Sub tsbEditPayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbEditPayment.Click, ugPayments.DoubleClick
        If ugPayments.Selected.Rows.Count = 0 Then
            MessageBox.Show("Please select the payment you would like to edit from the list.", "Select Payment", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Using frmPayment As New frmInvoicePayment
            frmPayment.PaymentTypes = PaymentTypes()
            ' Hidden column 0 of the payments grid holds the Payment_ID.
            frmPayment.Payment_ID = CLng(ugPayments.Selected.Rows(0).Cells(0).Value)
            frmPayment.AmountDue = lblBalance.Value
            If frmPayment.ShowDialog(Me) = DialogResult.OK Then PaymentsChanged()
        End Using
    End Sub

    Private Sub tsbDeletePayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbDeletePayment.Click
        If ugPayments.Selected.Rows.Count = 0 Then
            MessageBox.Show("Please select the payment you would like to delete from the list.", "Select Payment", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        If MessageBox.Show("Delete this payment of " & ugPayments.Selected.Rows(0).Cells(5).Text & "?", "Delete Payment", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) <> DialogResult.Yes Then Exit Sub

        cPayments = New csInvoicePayments
        cPayments.Payment_ID = CLng(ugPayments.Selected.Rows(0).Cells(0).Value)
        cPayments.DeletePayments()
        If cPayments.ErrorReturn <> "" Then MessageBox.Show(cPayments.ErrorReturn)
        PaymentsChanged()
    End Sub

    ''' <summary>
    ''' The payments list, balance and status follow a payment added, changed or deleted.
    ''' </summary>
    Private Sub PaymentsChanged()
        LoadPayments()
        SaveInvoice()
    End Sub

    Private Sub ugPayments_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ugPayments.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        ' Payment_ID, Invoice_ID, Customer_ID and the invoice number are this invoice's own.
        e.Layout.Bands(0).Columns(0).Hidden = True
        e.Layout.Bands(0).Columns(1).Hidden = True
        e.Layout.Bands(0).Columns(2).Hidden = True
        e.Layout.Bands(0).Columns(3).Hidden = True
        e.Layout.Bands(0).Columns(5).Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Currency
        e.Layout.Bands(0).Columns(7).Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Date
    End Sub

#End Region

#Region "Drop-down layouts"

    Private Sub cboInvoiceTemplate_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboInvoiceTemplate.InitializeLayout
        e.Layout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        e.Layout.Bands(0).ColHeadersVisible = False
        ' Only column 1, the Template_Name, stays visible.
        e.Layout.Bands(0).Columns(0).Hidden = True
        e.Layout.Bands(0).Columns(2).Hidden = True
        e.Layout.Bands(0).Columns(3).Hidden = True
        e.Layout.Bands(0).Columns(4).Hidden = True
        e.Layout.Bands(0).Columns(5).Hidden = True
    End Sub

    Private Sub ugAllCustomers_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ugAllCustomers.InitializeLayout, cboShipBy.InitializeLayout
        ' Column 0 is the Customer_ID or Ship_ID; the name beside it is what shows.
        e.Layout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        e.Layout.Bands(0).ColHeadersVisible = False
        e.Layout.Bands(0).Columns(0).Hidden = True
    End Sub

    Private Sub cboPaymentTerms_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboPaymentTerms.InitializeLayout
        e.Layout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        e.Layout.Bands(0).ColHeadersVisible = False
    End Sub

#End Region

End Class
