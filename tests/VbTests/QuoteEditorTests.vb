Imports ElmeZa.net

''' <summary>
''' The class has no constructor, so each test makes its own fresh database; the dashboard tests
''' also start the licence service and kill it in Finally.
''' </summary>
Public Class QuoteEditorTests

    ''' <summary>The dashboard, listing quotes of every status (not only the Posted ones).</summary>
    Private Function OpenDashboard() As frmMain
        Dim fMain = TestDatabase.StartDashboard()
        ' The later lookups by number depend on this box being unchecked.
        fMain.fmComp.chkQuotePosted.Checked = False
        Return fMain
    End Function

    ''' <summary>The dashboard list's row whose number (column 4) is sNumber.</summary>
    Private Function ListedRow(ByVal ugList As Infragistics.Win.UltraWinGrid.UltraGrid, ByVal sNumber As String) As Infragistics.Win.UltraWinGrid.UltraGridRow
        ' The rows are read by index into a sequence so that Single can pick one; it throws unless
        ' exactly one row shows sNumber in column 4.
        Return Enumerable.Range(0, ugList.Rows.Count).Select(Function(i) ugList.Rows(i)).Single(Function(r) r.Cells(4).Text = sNumber)
    End Function

    ''' <summary>Opens the listed quote as the dashboard's Edit Quote does.</summary>
    Private Function EditListedQuote(ByVal fMain As frmMain, ByVal sNumber As String) As frmQuote
        ListedRow(fMain.fmComp.ugQuoteResults, sNumber).Selected = True
        fMain.fmComp.tsbEditQuote.PerformClick()
        ' The editor is found among the open forms by its title, which carries the quote number.
        Return Application.OpenForms.OfType(Of frmQuote).Single(Function(f) f.Text = sNumber & " - Quote Details")
    End Function

    ''' <summary>Adds a line through Add New Item, filling the item form as a user would.</summary>
    Private Shared Sub AddItem(ByVal fQuote As frmQuote, ByVal sName As String, ByVal decQuantity As Decimal, ByVal decPrice As Decimal, ByVal bTaxable As Boolean)
        ' The answer is armed before the click, since the item form is modal and the click returns
        ' only when it closes.
        TestDatabase.AnswerItem(sName, decQuantity, decPrice, bTaxable)
        fQuote.tsbAddItem.PerformClick()
        TestDatabase.Rethrow()
    End Sub

    <Fact>
    Public Sub AQuoteWithTwoLinesSavesAndReloadsWithItsTotal()
        TestDatabase.Fresh()
        TestDatabase.Customers()
        ' Started before the dashboard; Finally kills the process even when an assertion fails.
        Dim licence = TestDatabase.StartLicenceService()
        Try
            Dim fMain = OpenDashboard()
            fMain.fmComp.AddNewQuote()
            Dim fQuote = Application.OpenForms.OfType(Of frmQuote).Single()
            Assert.Equal("Pending", fQuote.lblStatus.Text)
            Assert.Equal("Professional 1", fQuote.cboQuoteTemplate.Text)
            Assert.Equal("Net - 30", fQuote.cboPaymentTerms.Text)

            ' Typing the customer's display text, the name followed by the customer number in
            ' brackets, selects it and fills the ship-to address.
            fQuote.ugAllCustomers.Text = "Acme Supplies (C-998)"
            Assert.Equal("12 Main Street", fQuote.txtCustShipToAddress1.Text)
            fQuote.txtTax1.Text = "10"
            ' Saving before any items are added assigns the first quote number.
            fQuote.tsbEdit.PerformClick()
            Assert.Equal("Q-1000", fQuote.txtQuoteNumber.Text)

            AddItem(fQuote, "Widget", 2D, 12.5D, True)
            AddItem(fQuote, "Fitting", 1D, 40D, False)
            ' 2 x 12.50 + 40.00 = 65.00, plus 10% of the taxable 25.00 = 2.50, gives 67.50.
            Assert.Equal(67.5D, fQuote.lblTotal.Value)
            fQuote.Close()

            ' Reopened from the dashboard list, so the values shown come from storage rather than
            ' from the closed form.
            fQuote = EditListedQuote(fMain, "Q-1000")
            Assert.Equal("Acme Supplies", fQuote.txtCustConName.Text)
            Assert.Equal(2, fQuote.ugItems1.Rows.Count)
            Assert.Equal(65D, fQuote.lblSubTotal.Value)
            Assert.Equal(2.5D, fQuote.lblTax.Value)
            Assert.Equal(67.5D, fQuote.lblTotal.Value)
            fQuote.Close()
            ' Closing would show frmShowAds and End the process, so the window is only hidden.
            fMain.Hide()
        Finally
            licence.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub ConvertingAQuoteMakesAnInvoiceWithTheSameLinesAndPostsTheQuote()
        TestDatabase.Fresh()
        TestDatabase.Customers()
        Dim licence = TestDatabase.StartLicenceService()
        Try
            ' The quote goes straight into storage with a 10% rate and 5.00 shipping; the lines
            ' inserted next use the Quote_ID the insert leaves on cQuote.
            Dim cQuote As New Quotes.csQuotes With {.Quote_Number = "Q-7", .Customer_ID = 2, .Customer_Name = "Blue Sky Traders", .Status = "Active",
                .Bill_Street1 = "4 Harbour Road", .Payment_Terms = "On Receipt", .Tax_Rate = 10, .Shipping = 5D}
            cQuote.InsertQuotes()
            For Each oLine In {New With {.Name = "Widget", .Quantity = 2D, .Price = 12.5D, .Taxable = True}, New With {.Name = "Fitting", .Quantity = 1D, .Price = 40D, .Taxable = False}}
                Dim cLine As New Quotes.csQuoteItemsList With {.Quote_ID = cQuote.Quote_ID, .Product_Name = oLine.Name, .Quantity = oLine.Quantity, .Price = oLine.Price, .Taxable = oLine.Taxable}
                cLine.InsertQuoteItem()
            Next

            Dim fMain = OpenDashboard()
            ' Reloading the quote list picks up the quote that was added outside the forms.
            fMain.fmComp.LoadAllQuotes()
            Dim fQuote = EditListedQuote(fMain, "Q-7")
            ' Converting opens the new invoice, which must be the only invoice form open.
            fQuote.tsbConvert.PerformClick()

            Dim fInvoice = Application.OpenForms.OfType(Of frmInvoice).Single()
            Assert.Equal("INV-1000 - Invoice Details", fInvoice.Text)
            Dim rowInvoice = ListedRow(fMain.fmComp.ugInvoiceResults, "INV-1000")
            ' Cell 0 of the listed row holds the invoice ID, which is used to load the stored
            ' invoice.
            Dim cInv As New Invoices.csInvoice With {.Invoice_ID = CLng(rowInvoice.Cells(0).Value)}
            cInv.SelectInvoices()
            Assert.Equal(2L, cInv.Customer_ID)
            Assert.Equal("4 Harbour Road", cInv.Bill_Street1)
            Assert.Equal("On Receipt", cInv.Payment_Terms)
            Assert.Equal("Pending", cInv.Status)
            ' 65.00 of lines, 10% tax on the taxable 25.00, 5.00 shipping.
            Assert.Equal(72.5D, cInv.Total)
            ' Nothing has been paid yet, so the balance equals the total.
            Assert.Equal(72.5D, cInv.BalanceDue)
            Dim cInvLines As New Invoices.csInvLists With {.Invoice_ID = cInv.Invoice_ID}
            ' The lines are compared in stored order as name, quantity and price text.
            Assert.Equal({"Widget 2 12.5", "Fitting 1 40"}, cInvLines.SelectInvoiceItems().Rows.Cast(Of DataRow).Select(Function(r) r("Product Name").ToString & " " & CDec(r("Quantity")).ToString & " " & CDec(r("Price")).ToString).ToArray)

            ' Reading the quote back from storage shows that converting posted it and stored its
            ' total.
            cQuote.SelectQuotes()
            Assert.Equal("Posted", cQuote.Status)
            Assert.Equal(72.5D, cQuote.Total)
            Assert.Equal("Posted", fQuote.lblStatus.Text)
            fInvoice.Close()
            fQuote.Close()
            fMain.Hide()
        Finally
            licence.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub ANewQuoteFromACustomerIsForThatCustomerAndItsTaxRates()
        TestDatabase.Fresh()
        TestDatabase.Customers()
        ' The settings rate of 7 and the customer's own rate of 8 are both set, so the 0 below
        ' shows that the exemption overrides either rate.
        Dim cSettings As New Settings.csSettings
        cSettings.SelectSettings()
        cSettings.Tax_Rate = 7
        cSettings.UpdateSettings()
        Dim cCust As New Customers.csCustomers With {.Customer_ID = 2}
        cCust.SelectCustomers()
        cCust.Tax_Rate = 8
        cCust.Tax_Exempt = True
        cCust.UpdateCustomers()
        ' The quote is started from the customer detail form, which fills in that customer.
        Dim fCustomer As New frmCustomerDetail
        fCustomer.CustomerID = 2
        fCustomer.Show()
        fCustomer.tsbAddQuote.PerformClick()

        Dim fQuote = Application.OpenForms.OfType(Of frmQuote).Single()
        ' The picker shows the customer's name with the customer number in brackets.
        Assert.Equal("Blue Sky Traders (C-999)", fQuote.ugAllCustomers.Text)
        Assert.Equal("Portland", fQuote.txtCustBillCity.Text)
        ' The customer is tax exempt: neither the quote nor the invoice made of it is taxed.
        Assert.Equal("0", fQuote.txtTax1.Text)
        fQuote.tsbEdit.PerformClick()
        AddItem(fQuote, "Widget", 2D, 12.5D, True)
        ' A taxable line still carries no tax on an exempt customer's quote.
        Assert.Equal(0D, fQuote.lblTax.Value)
        fQuote.tsbConvert.PerformClick()
        Dim fInvoice = Application.OpenForms.OfType(Of frmInvoice).Single()
        Assert.Equal(0D, fInvoice.lblTax.Value)
        ' 2 x 12.50, with no tax and no shipping, makes 25.00.
        Assert.Equal(25D, fInvoice.lblTotal.Value)
        fInvoice.Close()
        fQuote.Close()
        fCustomer.Close()
    End Sub

End Class
