Imports System.IO
Imports ElmeZa.net

''' <summary>
''' xUnit builds a new instance for each Fact, so this constructor gives every test a freshly
''' created database holding the two customers the asserts use. The first customer's number is
''' C-998, the second's is C-999, and the next customer number is 1000.
''' </summary>
Public Class CustomerEditorTests

    Public Sub New()
        TestDatabase.Fresh()
        TestDatabase.Customers()
    End Sub

    ''' <summary>
    ''' As the tests use it, an ID of 0 opens an empty form for a new customer, and a stored ID
    ''' opens that customer. The ID is set before Show.
    ''' </summary>
    Private Shared Function Open(ByVal lCustomerID As Long) As frmCustomerDetail
        Dim frm As New frmCustomerDetail
        frm.CustomerID = lCustomerID
        frm.Show()
        Return frm
    End Function

    ''' <summary>
    ''' Reads back from the database rather than from the form, so the asserts check what the save
    ''' actually wrote.
    ''' </summary>
    Private Shared Function ReadCustomer(ByVal lCustomerID As Long) As Customers.csCustomers
        Dim cCust As New Customers.csCustomers
        cCust.Customer_ID = lCustomerID
        cCust.SelectCustomers()
        Return cCust
    End Function

    Private Shared Function ReadInvoice(ByVal lInvoiceID As Long) As Invoices.csInvoice
        Dim cInvoice As New Invoices.csInvoice
        cInvoice.Invoice_ID = lInvoiceID
        cInvoice.SelectInvoices()
        Return cInvoice
    End Function

    ''' <summary>
    ''' Reads the settings fresh on each call, so it sees the counter after a save has advanced it.
    ''' </summary>
    Private Shared Function NextCustomerNumber() As Long
        Dim cSettings As New Settings.csSettings
        cSettings.SelectSettings()
        Return cSettings.Next_Customer_Number
    End Function

    ''' <summary>A pending invoice of today for customer 1 (Acme Supplies): 100.00 of shipping, no lines.</summary>
    Private Shared Function NewInvoice() As Long
        ' The invoice has no lines, so its 100 of shipping is the whole Total and BalanceDue.
        Dim cInvoice As New Invoices.csInvoice With {.Invoice_Number = "INV-1", .Customer_ID = 1, .Customer_Name = "Acme Supplies", .Status = "Pending",
            .Date_Created = Today, .Invoice_Date = Today, .Date_Due = Today.AddDays(30), .Shipping = 100D, .Total = 100D, .BalanceDue = 100D}
        cInvoice.InsertInvoices()
        Return cInvoice.Invoice_ID
    End Function

    ''' <summary>
    ''' Writes the payment directly and then recomputes the invoice. With a 40 payment this leaves
    ''' the invoice at 40 paid and 60 due before the form opens.
    ''' </summary>
    Private Shared Sub NewPayment(ByVal lInvoiceID As Long, ByVal decAmount As Decimal)
        Dim cPayment As New InvoicePayments.csInvoicePayments With {.Invoice_ID = lInvoiceID, .Customer_ID = 1, .Payment_Date = Today, .Payment_Type = "Check", .Amount = decAmount}
        cPayment.InsertPayments()
        frmInvoicePayment.UpdateInvoiceBalance(lInvoiceID)
    End Sub

    ''' <summary>Runs the button; the payment dialog it opens gets the amount (and invoice) and is saved.</summary>
    Private Shared Sub PayThroughDialog(ByVal tsbButton As ToolStripButton, ByVal lInvoiceID As Long, ByVal decAmount As Decimal)
        ' The answer is registered before the click, because the click is what opens the payment
        ' dialog.
        TestDatabase.Answer(Of frmInvoicePayment)(
            Sub(fPay)
                fPay.cboInvoice.Value = lInvoiceID
                fPay.txtAmount.Value = decAmount
                fPay.cmdSave.PerformClick()
            End Sub)
        tsbButton.PerformClick()
        TestDatabase.Rethrow()
    End Sub

    <Fact>
    Public Sub NewCustomerIsSavedWithTheNextCustomerNumberAndShownAgain()
        Dim frm = Open(0)
        frm.txtCustConName.Text = "Corner Shop"
        frm.txtCustBillName.Text = "Corner Shop Ltd"
        frm.txtCustBillAddr1.Text = "1 High Street"
        frm.txtCustBillCity.Text = "Leeds"
        frm.txtCustConEmail.Text = "shop@corner.example"
        frm.txtTax1.Text = "7.25"
        frm.chkCustomerMailingList.Checked = True
        frm.txtNotes.Text = "Deliver mornings"
        ' For a new customer tsbEdit saves the record. With no number typed, it takes the next
        ' number, 1000, as C-1000 and names the window after the contact name.
        frm.tsbEdit.PerformClick()
        Assert.Equal("C-1000", frm.txtCustNumber.Text)
        Assert.Equal("Corner Shop - Customer Details", frm.Text)
        frm.Close()

        ' The third customer of the fresh database, with the settings' defaults for what was not typed.
        Dim cCust = ReadCustomer(3)
        ' The ship city repeats the bill city because Ship_Same_Bill is true. The tax rate is
        ' parsed from the typed "7.25".
        Assert.Equal(New Object() {"C-1000", "Corner Shop", "Active", 1L, "Leeds", True, "Leeds", 7.25, False},
                     New Object() {cCust.Customer_Number, cCust.Customer_Name, cCust.Customer_Status, cCust.Category_ID, cCust.Bill_City, cCust.Ship_Same_Bill, cCust.Ship_City, cCust.Tax_Rate, cCust.Tax_Exempt})
        Assert.Equal(New Object() {"Check", "Net - 30", "Professional 1", "Professional 1", True, True, True, False},
                     New Object() {cCust.Payment_Type, cCust.Payment_Terms, cCust.Invoice_Template, cCust.Quote_Template, cCust.Mailing_List, cCust.Email_Invoice, cCust.Paper_Invoice, cCust.Penalize_Forward})
        ' Taking the number advanced the counter from 1000 to 1001.
        Assert.Equal(1001L, NextCustomerNumber())

        Dim frmAgain = Open(3)
        ' The ship-to group is disabled because shipping is the same as billing.
        Assert.Equal(New Object() {"C-1000", "Corner Shop Ltd", "shop@corner.example", "7.25", "Deliver mornings", True, False},
                     New Object() {frmAgain.txtCustNumber.Text, frmAgain.txtCustBillName.Text, frmAgain.txtCustConEmail.Text, frmAgain.txtTax1.Text, frmAgain.txtNotes.Text, frmAgain.chkCustomerMailingList.Checked, frmAgain.ugbShipToInformation.Enabled})
        frmAgain.Close()
    End Sub

    <Fact>
    Public Sub NewCustomerKeepsATypedNumber()
        Dim frm = Open(0)
        frm.txtCustNumber.Text = "VIP-1"
        frm.txtCustConName.Text = "Corner Shop"
        frm.tsbEdit.PerformClick()
        frm.Close()
        Assert.Equal("VIP-1", ReadCustomer(3).Customer_Number)
        ' A typed number is kept and does not use up the counter, which stays at 1000.
        Assert.Equal(1000L, NextCustomerNumber())
    End Sub

    <Fact>
    Public Sub CustomerEditedFromTheDashboardIsSavedAndListed()
        Dim fMain = TestDatabase.StartDashboard()
        Dim fComp = fMain.fmComp
        ' Row 1 of the search grid is the second customer, C-999, and the detail form it opens is
        ' found by its title.
        fComp.ugCustomerSearch.Rows(1).Selected = True
        fComp.tsbEdit.PerformClick()
        Dim frm = Application.OpenForms.OfType(Of frmCustomerDetail).Single(Function(f) f.Text = "Blue Sky Traders - Customer Details")
        Assert.Equal(New Object() {"C-999", "Blue Sky Traders", "4 Harbour Road", "bob@bluesky.example"},
                     New Object() {frm.txtCustNumber.Text, frm.txtCustConName.Text, frm.txtCustBillAddr1.Text, frm.txtCustConEmail.Text})

        frm.txtCustConName.Text = "Blue Sky Trading"
        frm.txtCustContactTitle.Text = "Buyer"
        frm.chkCustomerPenalizeBalanceForward.Checked = True
        frm.tsbEdit.PerformClick()
        frm.Close()

        ' The combos keep what was read: the customer's own payment type, terms and category.
        Dim cCust = ReadCustomer(2)
        Assert.Equal(New Object() {"C-999", "Blue Sky Trading", "Buyer", True, "Cash", "On Receipt", 2L, "United States"},
                     New Object() {cCust.Customer_Number, cCust.Customer_Name, cCust.Contact_Title, cCust.Penalize_Forward, cCust.Payment_Type, cCust.Payment_Terms, cCust.Category_ID, cCust.Bill_Country})
        ' Saving an existing customer takes no new number.
        Assert.Equal(1000L, NextCustomerNumber())
        Dim dtCustomers = CType(fComp.ugCustomerSearch.DataSource, DataTable)
        ' The new name appears in the dashboard's search table, so the save refreshed that list.
        Assert.Contains("Blue Sky Trading", dtCustomers.Rows.Cast(Of DataRow).Select(Function(r) r("Customer Name").ToString))
        ' Closing would show frmShowAds and End the process, so the window is only hidden.
        fMain.Hide()
    End Sub

    <Fact>
    Public Sub PaymentAddedFromTheCustomerLowersItsInvoiceBalance()
        Dim lInvoiceID = NewInvoice()
        Dim frm = Open(1)
        ' An invoice dated today with 100 due counts in the 30-day bucket and in the balance.
        Assert.Equal(New Decimal() {100D, 100D}, New Decimal() {frm.lbl30Days.Value, frm.lblBalance.Value})

        ' Paying 40 of 100 leaves 60 due, so the invoice stays Pending.
        PayThroughDialog(frm.tsbAddPayment, lInvoiceID, 40D)

        Dim cInvoice = ReadInvoice(lInvoiceID)
        Assert.Equal(New Object() {40D, 60D, "Pending"}, New Object() {cInvoice.Payments, cInvoice.BalanceDue, cInvoice.Status})
        Assert.Equal(1, frm.ugPayments.Rows.Count)
        frm.Close()
    End Sub

    <Fact>
    Public Sub PaymentEditedFromTheCustomerKeepsTheInvoiceStatusItGave()
        Dim lInvoiceID = NewInvoice()
        NewPayment(lInvoiceID, 40D)
        Dim frm = Open(1)
        frm.ugPayments.Rows(0).Selected = True

        ' The edited payment replaces the 40 rather than adding to it: payments become 100, not
        ' 140, and the balance of 0 marks the invoice Paid.
        PayThroughDialog(frm.tsbEditPayment, lInvoiceID, 100D)

        Dim cInvoice = ReadInvoice(lInvoiceID)
        Assert.Equal(New Object() {100D, 0D, "Paid"}, New Object() {cInvoice.Payments, cInvoice.BalanceDue, cInvoice.Status})
        frm.Close()
    End Sub

    <Fact>
    Public Sub PaymentDeletedFromTheCustomerGivesTheBalanceBack()
        Dim lInvoiceID = NewInvoice()
        NewPayment(lInvoiceID, 40D)
        Dim frm = Open(1)
        frm.ugPayments.Rows(0).Selected = True
        ' Deleting the 40 gives it back, so payments return to 0, the balance to 100, and the grid
        ' is empty.
        frm.tsbDeletePayment.PerformClick()

        Dim cInvoice = ReadInvoice(lInvoiceID)
        Assert.Equal(New Object() {0D, 100D}, New Object() {cInvoice.Payments, cInvoice.BalanceDue})
        Assert.Equal(0, frm.ugPayments.Rows.Count)
        frm.Close()
    End Sub

    <Fact>
    Public Sub PrintedStatementWritesItsPdf()
        NewInvoice()
        Dim frm = Open(1)
        ' Clicking the split button's main part only opens its drop-down, and the statement is
        ' printed from the menu item.
        frm.tssbCustomerPrint.PerformButtonClick()
        Assert.True(frm.tssbCustomerPrint.DropDown.Visible)
        frm.tsmiPrintCustomerStatement.PerformClick()

        Dim fPreview = Application.OpenForms.OfType(Of frmPrintPreview).Single()
        Assert.Equal("Customer Statement", fPreview.Text)
        ' The PDF is read as text, and the customer and invoice numbers are found in it as plain
        ' strings.
        Dim sPdf = File.ReadAllText(Path.Combine(TestDatabase.Folder, "Invoice Reports", "report.pdf"))
        Assert.Contains("C-998", sPdf)
        Assert.Contains("INV-1", sPdf)
        fPreview.Close()
        frm.Close()
    End Sub

    <Fact>
    Public Sub EmailedStatementGoesOutWithThePdfOfTheCustomerNumberEachTime()
        ' The settings are saved before the form opens because SetProperties and csEmail.SendEmail
        ' each reload them, and this points both at the local listener's port.
        Using smtp As New SmtpListener
            Dim cSettings As New Settings.csSettings
            cSettings.SelectSettings()
            cSettings.Invoice_Email_Server = "127.0.0.1"
            cSettings.Invoice_Email_Port = smtp.Port
            cSettings.Statement_Email_From = "shop@example.com"
            cSettings.UpdateSettings()
            NewInvoice()
            Dim frm = Open(1)
            ' The second time, the statement's PDF is written again over the one just sent.
            For iSent = 1 To 2
                frm.tsbEmailCustomer.PerformClick()
                ' Single() also proves the previous loop's statement window was closed.
                Dim fEmail = Application.OpenForms.OfType(Of Email.frmEmailStatement).Single()
                Assert.Equal("Email Statement to ann@acme.example", fEmail.Text)
                Assert.Contains("INV-1", File.ReadAllText(Path.Combine(TestDatabase.Folder, "Invoice Reports", "C-998.pdf")))
                Using TestDatabase.CloseMessageBoxes()
                    ' The send button is found by name through the form's tool strip.
                    ' CloseMessageBoxes dismisses the "Email sent." or error box that the handler
                    ' shows.
                    CType(fEmail.Controls.Find("tsFormMenu", True).Single, ToolStrip).Items("tsbEdit").PerformClick()
                End Using
                ' Exactly one message arrives per send. The second send works because csEmail
                ' disposes its attachments, which frees the PDF to be written again.
                Assert.Equal(iSent, smtp.Messages.Count)
                Assert.Contains("Subject: Your statement", smtp.Messages(iSent - 1))
                Assert.Contains("C-998.pdf", smtp.Messages(iSent - 1))
                fEmail.Close()
            Next
            frm.Close()
        End Using
    End Sub

End Class
