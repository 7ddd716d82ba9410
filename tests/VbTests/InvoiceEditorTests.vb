' The invoice editor driven as the dashboard's AddNewInvoice and EditInvoice drive it, through
' its toolbar buttons. The item and payment dialogs are answered from the test while they are
' shown, through their own properties and buttons.
Imports System.IO
Imports ElmeZa.net

''' <summary>
''' xUnit calls Dispose after every fact, which releases each form the test opened plus the company
''' form, even when an assertion failed midway.
''' </summary>
Public Class InvoiceEditorTests
    Implements IDisposable

    Private ReadOnly fComp As New frmCompany
    ''' <summary>
    ''' Every invoice form opened through the helpers or the tests is added here so Dispose can
    ''' release it.
    ''' </summary>
    Private ReadOnly lstForms As New List(Of Form)

    Public Sub New()
        TestDatabase.Fresh()
        ' Customers 1 and 2 must exist before any invoice picks a customer by ID.
        TestDatabase.Customers()
        ' The dashboard's invoice list, as the loading steps fill it.
        fComp.InvoiceInitialize()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In lstForms
            f.Dispose()
        Next
        fComp.Dispose()
    End Sub

    ''' <summary>A new invoice, opened as frmCompany.AddNewInvoice opens it.</summary>
    Private Function NewInvoice() As frmInvoice
        Dim finvData As New frmInvoice
        ' Linking the dashboard is what lets the tests check its invoice list after a save.
        finvData.Company = fComp
        finvData.InvoiceID = 0
        finvData.lblStatus.Text = "Pending"
        finvData.SetDefaults()
        finvData.Show()
        lstForms.Add(finvData)
        Return finvData
    End Function

    ''' <summary>Adds a line through Add New Item, filling the item form as a user would.</summary>
    Private Sub AddItem(ByVal f As frmInvoice, ByVal sName As String, ByVal decQuantity As Decimal, ByVal decPrice As Decimal, ByVal bTaxable As Boolean)
        ' The answer is armed before the click because the click shows the item form modally and
        ' returns only once it closes; Rethrow then raises any failure caught inside the answer.
        AnswerItem(sName, decQuantity, decPrice, bTaxable)
        f.tsbAddInvoiceItem.PerformClick()
        Rethrow()
    End Sub

    ''' <summary>Takes a payment through Add Payment and the payment form's Save button.</summary>
    Private Sub AddPayment(ByVal f As frmInvoice, ByVal decAmount As Decimal)
        ' Save is clicked rather than DialogResult being set, so the payment form's own save path
        ' runs.
        Answer(Of frmInvoicePayment)(
            Sub(dlg)
                dlg.cboPaymentType.Text = "Cash"
                dlg.txtAmount.Value = decAmount
                dlg.cmdSave.PerformClick()
            End Sub)
        f.tsbAddPayment.PerformClick()
        Rethrow()
    End Sub

    ''' <summary>
    ''' Acme Supplies (customer 1, terms Net - 30) with 10% tax: 2 x 12.50 taxable and 1 x 30.00
    ''' not, so 55.00 + 2.50 tax = 57.50.
    ''' </summary>
    Private Function InvoiceWithTwoLines() As frmInvoice
        Dim f = NewInvoice()
        ' The customer picker's value is the customer ID, given as a Long.
        f.ugAllCustomers.Value = 1L
        f.txtTax1.Text = "10"
        AddItem(f, "Widget", 2D, 12.5D, True)
        AddItem(f, "Fitting", 1D, 30D, False)
        Return f
    End Function

    Private Shared Function SavedInvoice(ByVal sNumber As String) As Invoices.csInvoice
        Dim cFind As New Invoices.csInvCustomers
        cFind.CustomerID = 1
        cFind.SelectAllCustomerInvoices()
        ' The ID assigned on save is unknown to the test, so the invoice is found by number in
        ' customer 1's list; Single throws if the number is missing or repeated.
        Dim drRow = cFind.CustInvOut.Rows.Cast(Of DataRow).Single(Function(r) r("Invoice Number").ToString = sNumber)
        Dim cInvoice As New Invoices.csInvoice
        cInvoice.Invoice_ID = CLng(drRow("Invoice_ID"))
        cInvoice.SelectInvoices()
        ' An empty ErrorReturn means the load itself succeeded.
        Assert.Equal("", cInvoice.ErrorReturn)
        Return cInvoice
    End Function

    <Fact>
    Public Sub NewInvoiceTakesTheSettingsDefaultsAndTheCustomerPicked()
        Dim f = NewInvoice()
        Assert.Equal("Pending", f.lblStatus.Text)
        Assert.Equal(Today, f.dtInvoiceDate.Value.Date)
        Assert.Equal("Net - 30", f.cboPaymentTerms.Text)
        ' Net - 30 puts the due date 30 days after the invoice date, both taken as today.
        Assert.Equal(Today.AddDays(30), f.dtDateDue.Value.Date)
        Assert.Equal("Professional 1", f.cboInvoiceTemplate.Text)

        ' Picking customer 2 replaces the address, email and terms with that customer's stored
        ' values.
        f.ugAllCustomers.Value = 2L
        Assert.Equal("Blue Sky Traders", f.txtCustConName.Text)
        Assert.Equal("4 Harbour Road", f.txtCustBillAddr1.Text)
        Assert.Equal("4 Harbour Road", f.txtCustShipToAddress1.Text)
        Assert.Equal("bob@bluesky.example", f.txtCustomer_Email.Text)
        ' Blue Sky's own terms, On Receipt, make it due on the invoice date.
        Assert.Equal("On Receipt", f.cboPaymentTerms.Text)
        Assert.Equal(Today, f.dtDateDue.Value.Date)
    End Sub

    <Fact>
    Public Sub NewInvoiceWithTwoLinesSavesItsTotalsAndBalance()
        Dim f = InvoiceWithTwoLines()

        Assert.Equal(2, f.ugItems.Rows.Count)
        ' The order is subtotal, tax, second tax, shipping, total, payments and balance: 2 x 12.50
        ' + 30.00 = 55.00, tax is 10% of the taxable 25.00 = 2.50, and with nothing paid the
        ' balance equals the 57.50 total.
        Assert.Equal({55D, 2.5D, 0D, 0D, 57.5D, 0D, 57.5D}, {f.lblSubTotal.Value, f.lblTax.Value, f.lblTax2.Value, f.lblShipping.Value, f.lblTotal.Value, f.lblPayments.Value, f.lblBalance.Value})
        ' Save was never pressed, yet the invoice has a number and is found in storage below, so
        ' adding the lines has already saved it; INV-1000 is the first number a fresh database
        ' gives.
        Assert.Equal("INV-1000", f.txtInvoiceNumber.Text)
        Assert.Equal("INV-1000 - Invoice Details", f.Text)

        ' SavedInvoice reads the database, so these checks confirm the stored row, not just the
        ' labels.
        Dim cSaved = SavedInvoice("INV-1000")
        Assert.Equal({55D, 2.5D, 57.5D, 0D, 57.5D}, {cSaved.SubTotal, cSaved.Tax, cSaved.Total, cSaved.Payments, cSaved.BalanceDue})
        Assert.Equal("Pending", cSaved.Status)
        Assert.Equal("Acme Supplies", cSaved.Customer_Name)
        Assert.Equal("12 Main Street", cSaved.Ship_Street1)
        Assert.Equal(10.0, cSaved.Tax_Rate)
        Assert.Equal(Today.AddDays(30), cSaved.Date_Due.Date)

        ' The dashboard's invoice list shows it.
        Dim dtList = CType(fComp.ugInvoiceResults.DataSource, DataTable)
        Assert.Contains(dtList.Rows.Cast(Of DataRow), Function(r) r("Invoice Number").ToString = "INV-1000")

        ' Editing the first line (double click) to 4 x 12.50 and updating keeps the number.
        f.ugItems.Rows(0).Selected = True
        Answer(Of InvoiceItems.frmInvoiceItem)(
            Sub(dlg)
                Assert.Equal("Widget", dlg.Product_Name)
                dlg.Quantity = 4D
                ' Setting DialogResult closes the modal item form as OK would.
                dlg.DialogResult = DialogResult.OK
            End Sub)
        f.tsbEditInvoiceItem.PerformClick()
        Rethrow()
        f.tsbEdit.PerformClick()
        ' 4 x 12.50 + 30.00 = 80.00, plus 10% of the taxable 50.00 = 5.00, gives 85.00.
        Assert.Equal(85D, SavedInvoice("INV-1000").Total)
        Assert.Equal("INV-1000", f.txtInvoiceNumber.Text)
    End Sub

    <Fact>
    Public Sub PaymentsLowerTheBalanceUntilTheInvoiceIsPaid()
        Dim f = InvoiceWithTwoLines()

        ' 20.00 off 57.50 leaves 37.50, and the stored balance follows at once without pressing
        ' Save.
        AddPayment(f, 20D)
        Assert.Equal(1, f.ugPayments.Rows.Count)
        Assert.Equal(20D, f.lblPayments.Value)
        Assert.Equal(37.5D, f.lblBalance.Value)
        Assert.Equal(37.5D, SavedInvoice("INV-1000").BalanceDue)
        Assert.Equal("Pending", f.lblStatus.Text)

        ' The second payment covers the rest exactly; the zero balance turns the status to Paid,
        ' both on screen and in storage.
        AddPayment(f, 37.5D)
        Assert.Equal(0D, f.lblBalance.Value)
        Assert.Equal("Paid", f.lblStatus.Text)
        Assert.Equal("Paid", SavedInvoice("INV-1000").Status)
    End Sub

    <Fact>
    Public Sub VoidSetsTheStatusAndSaves()
        Dim f = InvoiceWithTwoLines()
        ' Voiding stores the status by itself; the stored value is read back without pressing
        ' Save.
        f.tsbVoidInvoice.PerformClick()
        Assert.Equal("Voided", f.lblStatus.Text)
        Assert.Equal("Voided", SavedInvoice("INV-1000").Status)

        ' Reloading reads the voided invoice back.
        f.tsbReload.PerformClick()
        Assert.Equal("Voided", f.lblStatus.Text)
    End Sub

    <Fact>
    Public Sub EachNewInvoiceTakesTheNextNumber()
        Dim fFirst = NewInvoice()
        fFirst.ugAllCustomers.Value = 1L
        ' Saving with only a customer chosen is enough to assign a number.
        fFirst.tsbEdit.PerformClick()
        Dim fSecond = NewInvoice()
        fSecond.ugAllCustomers.Value = 1L
        fSecond.tsbEdit.PerformClick()

        Assert.Equal("INV-1000", fFirst.txtInvoiceNumber.Text)
        Assert.Equal("INV-1001", fSecond.txtInvoiceNumber.Text)
        Dim cSettings As New Settings.csSettings
        cSettings.SelectSettings()
        ' Numbers 1000 and 1001 were used, so the stored next number is 1002.
        Assert.Equal(1002L, cSettings.Next_Invoice_Number)
    End Sub

    <Fact>
    Public Sub OpensASavedInvoiceWhicheverWayTheCallerSetsIt()
        ' Only the stored invoice is needed; the form that built it is closed.
        InvoiceWithTwoLines().Close()
        Dim lID = SavedInvoice("INV-1000").Invoice_ID

        ' frmCompany.EditInvoice: SetDefaults, then InvoiceID.
        Dim fEdit As New frmInvoice
        lstForms.Add(fEdit)
        fEdit.Company = fComp
        fEdit.SetDefaults()
        ' InvoiceID is set after SetDefaults and loads the saved invoice over the defaults.
        fEdit.InvoiceID = lID
        ' frmCustomerDetail.AddNewInvoice: InvoiceID 0 and SetDefaults, then CustomerID.
        Dim fNew As New frmInvoice
        lstForms.Add(fNew)
        fNew.InvoiceID = 0
        fNew.lblStatus.Text = "Pending"
        fNew.SetDefaults()
        ' Setting CustomerID fills the new invoice's customer fields.
        fNew.CustomerID = 1

        ' Neither form is shown; setting the properties alone fills them.
        Assert.Equal("INV-1000", fEdit.txtInvoiceNumber.Text)
        Assert.Equal("Pending", fEdit.lblStatus.Text)
        Assert.Equal("Acme Supplies", fEdit.txtCustConName.Text)
        Assert.Equal(2, fEdit.ugItems.Rows.Count)
        Assert.Equal(57.5D, fEdit.lblBalance.Value)
        Assert.Equal("10", fEdit.txtTax1.Text)

        Assert.Equal("Pending", fNew.lblStatus.Text)
        Assert.Equal("12 Main Street", fNew.txtCustBillAddr1.Text)
        Assert.Equal("ann@acme.example", fNew.txtCustomer_Email.Text)
        ' A new invoice has no number until it is saved.
        Assert.Equal("", fNew.txtInvoiceNumber.Text)
    End Sub

    <Fact>
    Public Sub PrintWritesTheInvoicePdfWithItsTemplateAndThePackingSlipWithoutPrices()
        ' Overwrites any Invoice.xml already in the data folder with the built copy.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Invoice Reports", "Invoice.xml"), Path.Combine(TestDatabase.Folder, "Invoice Reports", "Invoice.xml"), True)
        Dim sPdf = Path.Combine(TestDatabase.Folder, "Invoice Reports", "INV-1000.pdf")
        Dim sSlipPdf = Path.Combine(TestDatabase.Folder, "Invoice Reports", "INV-1000 Packing Slip.pdf")
        ' Deleted first so the checks below see only what this run writes; File.Delete does
        ' nothing when the file is absent.
        File.Delete(sPdf)
        File.Delete(sSlipPdf)

        Dim f = InvoiceWithTwoLines()
        ' Print opens its menu, whose Print Packing Slip shows the lines to ship, without prices,
        ' and leaves Printed On to the invoice's own print.
        f.tssbCustomerPrint.PerformButtonClick()
        Assert.True(f.tssbCustomerPrint.DropDown.Visible)
        f.tsmiPrintPackingSlip.PerformClick()
        ' Reading the PDF as text lets the address, line names and quantities be matched as they
        ' are written in the file.
        Dim sSlip = File.ReadAllText(sSlipPdf)
        Assert.Matches("12 Main Street .* Widget +2\)", sSlip)
        Assert.Matches("Fitting +1\)", sSlip)
        ' Neither the Price heading nor the 12.50 unit price may appear on the slip.
        Assert.DoesNotContain("Price", sSlip)
        Assert.DoesNotContain("12.5", sSlip)
        Assert.Equal("", f.txtPrintedOn.Text)
        f.tsmiPrintInvoice.PerformClick()
        Assert.True(File.Exists(sPdf))
        ' Printing the invoice itself sets Printed On to today in the short date form.
        Assert.Equal(Today.ToShortDateString, f.txtPrintedOn.Text)
        ' ToList copies the open forms first, because closing a preview changes
        ' Application.OpenForms while the loop runs.
        For Each fPreview In Application.OpenForms.OfType(Of frmPrintPreview)().ToList()
            fPreview.Close()
        Next
    End Sub

End Class
