Imports ElmeZa.net

''' <summary>
''' Each test gets a freshly created database holding the two customers, an inactive third customer,
''' and an unpaid invoice of 80 for the second customer, and then starts the dashboard. Every test
''' acts on its company pane and hides the main window at the end.
''' </summary>
Public Class DashboardTests

    Private ReadOnly fMain As frmMain
    Private ReadOnly fComp As frmCompany

    Public Sub New()
        TestDatabase.Fresh()
        TestDatabase.Customers()
        ' Marked InActive so the customer search leaves it out until the inactive box is checked.
        Dim cCust As New Customers.csCustomers With {.Customer_Number = "C-500", .Customer_Name = "Sky Diving Club", .Customer_Status = "InActive", .Category_ID = 1}
        cCust.InsertCustomers()
        ' Dated 45 days back, so its 80 lands in the 60-day bucket checked below.
        Dim cInv As New Invoices.csInvoice With {.Invoice_Number = "INV-9", .Customer_ID = 2, .Customer_Name = "Blue Sky Traders", .Invoice_Date = Today.AddDays(-45), .Total = 80, .BalanceDue = 80}
        cInv.InsertInvoices()
        fMain = TestDatabase.StartDashboard()
        fComp = fMain.fmComp
    End Sub

    ''' <summary>
    ''' Reads the grid's DataTable rather than the drawn rows, so it shows exactly what the last
    ''' search or reset returned.
    ''' </summary>
    Private Shared Function Column(ByVal ug As Infragistics.Win.UltraWinGrid.UltraGrid, ByVal sColumn As String) As String()
        Return CType(ug.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) r(sColumn).ToString).ToArray
    End Function

    <Fact>
    Public Sub CustomerSearchFiltersAndTheSelectedCustomerFillsThePane()
        fMain.tsbCustomers.PerformClick()
        ' Only active customers are listed at first.
        fComp.txtCustomerSearchText.Text = "Sky"
        ' "Sky" matches two names, but only the active one is listed.
        fComp.cmdSearchCustomers.PerformClick()
        Assert.Equal({"Blue Sky Traders"}, Column(fComp.ugCustomerSearch, "Customer Name"))
        fComp.chkCustomerSearchInActive.Checked = True
        fComp.cmdSearchCustomers.PerformClick()
        Assert.Equal({"Blue Sky Traders", "Sky Diving Club"}, Column(fComp.ugCustomerSearch, "Customer Name"))

        fComp.ugCustomerSearch.Rows(0).Selected = True
        ' DoEvents lets the selection handlers fill the pane before the asserts run.
        Application.DoEvents()
        Assert.Equal("Blue Sky Traders", fComp.lblCustomerName.Text)
        Assert.Equal("C-999", fComp.lblCustomerNumber.Text)
        Assert.Equal(80D, fComp.lbl60Days.Value)
        Assert.Equal(80D, fComp.lblBalance.Value)

        fComp.cmdCustomerSearchReset.PerformClick()
        Assert.Equal("", fComp.lblCustomerName.Text)
        ' Reset clears the pane and lists all three customers again.
        Assert.Equal(3, Column(fComp.ugCustomerSearch, "Customer Name").Length)
        fMain.Hide()
    End Sub

    <Fact>
    Public Sub ProductAddedInTheEditorIsFoundBySearchAndFillsThePane()
        fMain.tsbInventory.PerformClick()
        fComp.tsbAddProduct.PerformClick()
        Dim fProduct = Application.OpenForms.OfType(Of Products.frmProductDetails).Single
        fProduct.txtProductName.Text = "Garden Hose"
        fProduct.txtProductNumber.Text = "P-77"
        fProduct.txtProductStock.Text = "12"
        Using TestDatabase.CloseMessageBoxes()
            ' Saving shows a message box, which is closed. Pump then waits until the editor has
            ' gone, since closing it runs the product search again.
            fProduct.tsbEdit.PerformClick()
            TestDatabase.Pump(Function() Not Application.OpenForms.OfType(Of Products.frmProductDetails).Any)
        End Using

        ' Closing the editor searched again.
        Assert.Equal({"Garden Hose"}, Column(fComp.ugProductResults, "Product Name"))
        fComp.txtProductSearchText.Text = "Rake"
        fComp.cmdSearchProducts.PerformClick()
        ' Nothing matches "Rake", so the search leaves an empty table.
        Assert.Empty(Column(fComp.ugProductResults, "Product Name"))
        fComp.cmdProductReset.PerformClick()

        fComp.ugProductResults.Rows(0).Selected = True
        Application.DoEvents()
        Assert.Equal("P-77", fComp.lblProductNumber.Text)
        ' A new product takes the first category.
        Assert.Equal("General", fComp.lblProductCategory.Text)
        Assert.Equal("12", fComp.lblProductStock.Text)
        fMain.Hide()
    End Sub

    ''' <summary>Clicks the button, answering the InputBox it shows with sName.</summary>
    Private Shared Sub ClickAndName(ByVal cmdButton As Button, ByVal sTitle As String, ByVal sName As String)
        ' The answer is keyed by the InputBox title and must be registered before the click that
        ' shows the box.
        TestDatabase.AnswerInputBox(sTitle, sName)
        cmdButton.PerformClick()
        TestDatabase.Rethrow()
    End Sub

    <Fact>
    Public Sub CategoriesAreAddedAndRenamed()
        fMain.tsbCustomers.PerformClick()
        ClickAndName(fComp.cmdCustomerCategoryNew, "New Category", "Schools")
        Assert.Contains("Schools", Column(fComp.ugCustomerCategories, "Category Name"))
        fComp.ugCustomerCategories.Rows(0).Selected = True
        ' The old name is read before renaming, so the test can show it was replaced rather than a
        ' new category added.
        Dim sOld = fComp.ugCustomerCategories.Rows(0).Cells(1).Text
        ClickAndName(fComp.cmdCustomerCategoryEdit, "Rename Category", "Colleges")
        Assert.Contains("Colleges", Column(fComp.ugCustomerCategories, "Category Name"))
        Assert.DoesNotContain(sOld, Column(fComp.ugCustomerCategories, "Category Name"))

        fMain.tsbInventory.PerformClick()
        ClickAndName(fComp.cmdProductAddCategory, "New Category", "Garden")
        Assert.Contains("Garden", Column(fComp.ugProductCategories, "Category Name"))
        fComp.ugProductCategories.Rows(0).Selected = True
        ClickAndName(fComp.cmdProductEditCategory, "Rename Category", "Outdoor")
        Assert.Contains("Outdoor", Column(fComp.ugProductCategories, "Category Name"))
        fMain.Hide()
    End Sub

    <Fact>
    Public Sub SelectedQuoteFillsThePaneAndItsItems()
        ' The quote search lists posted quotes at first, so this Active quote shows up only once
        ' the Active box is checked.
        Dim cQuote As New Quotes.csQuotes With {.Quote_Number = "Q-5", .Customer_Name = "Acme Supplies", .Status = "Active", .Bill_City = "Springfield", .Total = 30}
        cQuote.InsertQuotes()
        ' Three items at 10 each give the quote Total of 30.
        Dim cLine As New Quotes.csQuoteItemsList With {.Quote_ID = cQuote.Quote_ID, .Product_Name = "Bolt", .Quantity = 3, .Price = 10}
        cLine.InsertQuoteItem()
        fMain.tsbQuotes.PerformClick()
        ' Posted quotes are listed at first.
        fComp.cmdSearchQuotes.PerformClick()
        Assert.Empty(Column(fComp.ugQuoteResults, "Quote Number"))
        fComp.chkQuoteActive.Checked = True
        fComp.cmdSearchQuotes.PerformClick()

        fComp.ugQuoteResults.Rows(0).Selected = True
        Application.DoEvents()
        Assert.Equal("Acme Supplies", fComp.lblQuoteCustomer.Text)
        Assert.Equal("Active", fComp.lblQuoteStatus.Text)
        Assert.Equal(30D, fComp.lblQuoteTotal.Value)
        Assert.Equal({"Bolt"}, Column(fComp.ugQuoteItemsResults, "Product Name"))
        fMain.Hide()
    End Sub

End Class
