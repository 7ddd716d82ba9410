' Runs the company dashboard form's tabs and its report runner. Choosing a row in the invoice,
' customer, product or quote grid reads that record through its data class and fills the matching
' detail labels, while toolbar buttons and double-clicks open separate editor windows. Each grid
' keeps the record ID in hidden column 0, which the handlers parse back into a number; before an
' editor is built, SelectForms is asked whether a window with the same title already exists. The
' Customers, Products / Services and Invoices tabs load their data only the first time they are
' chosen, tracked by bCustomers, bProducts and bInvoices. A report runs in two steps:
' cmdRunReport_Click gets a DataTable from a report class, then ShowReport finds the template
' whose name matches the combo text and binds the table to it.
Imports System.Xml.Serialization
Imports GarnoNex.modGlobal
Imports Microsoft.Win32
Imports System.Runtime.Remoting
Imports PureComponents.ActionSet
Imports PureComponents.EntrySet
Imports PureComponents.EntrySet.modEntrySet
Imports Settings
Imports Customers
Imports Products
Imports Invoices
Imports InvoiceReports
Imports InvoicePayments
Imports QuoteReports
Imports InvoiceItems
Imports QuoteItems
Imports TaltaTia
Imports Quotes
Imports Reporting
Imports Templates

Partial Public Class frmCompany
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so cboReport_InitializeLayout can handle it. Its Text drives both the
    ''' choice of report class in cmdRunReport_Click and the template name looked up in ShowReport.
    ''' </summary>
    Private WithEvents cboReport As Infragistics.Win.UltraWinGrid.UltraCombo

    ''' <summary>
    ''' Replaces the shared cInv with a fresh record read by ID, then clears and refills the invoice
    ''' pane. The customer balance is taken from the customer record, not from the invoice, and the
    ''' line items come from a separate search.
    ''' </summary>
    Private Sub LoadInvoice(ByVal lInvoiceID As Long)
        cInv = New csInvoice
        cInv.Invoice_ID = lInvoiceID
        ' The record is read before the fields are cleared, so the labels are blank only for the
        ' short time it takes to refill them.
        cInv.SelectInvoices()

        ResetInvoiceFields()

        With cInv
            lblInvoiceDateCreated.Text = .Date_Created.ToShortDateString
            lblInvoiceStatus.Text = .Status.ToString
            lblInvoiceCustomer.Text = .Customer_Name.ToString
            lblInvoiceAddressLine1.Text = .Bill_Street1.ToString
            lblInvoiceAddressLine2.Text = .Bill_Street2.ToString
            lblInvoiceAddressCSZ.Text = .Bill_City.ToString & " " & .Bill_State.ToString & ", " & .Bill_Zip.ToString
            lblInvoiceTotal.Value = .Total
            lblInvoiceBalance.Value = .BalanceDue

            ' A Customer_ID of 0 means the invoice has no linked customer, so no customer lookup
            ' is made and the balance shows 0.
            If .Customer_ID <> 0 Then
                cCust = New csCustomers
                cCust.Customer_ID = CLng(.Customer_ID)
                cCust.SelectCustomers()
                ' Sums the four past-due buckets, in the same way LoadCustomer computes its
                ' balance; for example 10 + 20 + 0 + 5 shows 35.
                lblInvoiceCustomerBalance.Value = cCust.Past_Due_30 + cCust.Past_Due_60 + cCust.Past_Due_90 + cCust.Past_Due_120
            Else
                lblInvoiceCustomerBalance.Value = 0
            End If

            ' Builds an equality search on the Invoice_ID column; for invoice 42 this searches
            ' Invoice_ID = "42".
            cInvItems = New csInvItemSearch
            cInvItems.SearchOperator = "="
            cInvItems.SearchBy = "Invoice_ID"
            cInvItems.SearchText = cInv.Invoice_ID.ToString
            cInvItems.SearchInvItem()
            ' When the search reports an error, both the search's return text and the error are
            ' shown, and the grid is bound to whatever InvItemResults holds.
            If cInvItems.ErrorReturn <> "" Then
                MessageBox.Show(cInvItems.ReturnInvItemSearch)
                MessageBox.Show(cInvItems.ErrorReturn.ToString)
            End If
            ugInvoiceItemsResults.DataSource = cInvItems.InvItemResults
        End With
    End Sub
    Private Sub ResetInvoiceFields()
        lblInvoiceDateCreated.Text = ""
        lblInvoiceStatus.Text = ""
        lblInvoiceCustomer.Text = ""
        lblInvoiceAddressLine1.Text = ""
        lblInvoiceAddressLine2.Text = ""
        lblInvoiceAddressCSZ.Text = ""
        lblInvoiceTotal.Value = 0
        lblInvoiceBalance.Value = 0
        lblInvoiceCustomerBalance.Value = 0
        ugInvoiceItemsResults.DataSource = Nothing
    End Sub
    ''' <summary>
    ''' Column 0 of the invoice grid holds the invoice ID. It is parsed with CInt and widened to the
    ''' Long parameter of LoadInvoice.
    ''' </summary>
    Private Sub ugInvoiceResults_AfterSelectChange(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.AfterSelectChangeEventArgs) Handles ugInvoiceResults.AfterSelectChange
        If ugInvoiceResults.Selected.Rows.Count <> 0 Then
            LoadInvoice(CInt(ugInvoiceResults.Selected.Rows(0).Cells(0).Text.ToString))
        End If
    End Sub
    ''' <summary>
    ''' Shared by the invoice-item and quote-item grids, so both result tables must keep the ID in
    ''' column 0 and money values in columns 5 and 6.
    ''' </summary>
    Private Sub ugInvoiceItemsResults_InitializeLayout(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ugInvoiceItemsResults.InitializeLayout, ugQuoteItemsResults.InitializeLayout
        With e.Layout
            .Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
            .Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
            .AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns

            .Bands(0).Columns(0).Hidden = True

            .Bands(0).Columns(5).Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Currency
            .Bands(0).Columns(6).Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Currency
        End With
    End Sub
    ''' <summary>
    ''' Cell 4 of the selected row gives the text for the window title, and that title is also the
    ''' key SelectForms matches against open windows.
    ''' </summary>
    Private Sub EditInvoice()
        If ugInvoiceResults.Selected.Rows.Count <> 0 Then
            ' When SelectForms returns True, no new window is built.
            If SelectForms(ugInvoiceResults.Selected.Rows(0).Cells(4).Text.ToString & " - Invoice Details") = True Then

            Else
                Dim finvData As New frmInvoice
                finvData.Company = Me
                finvData.SetDefaults()
                finvData.Text = ugInvoiceResults.Selected.Rows(0).Cells(4).Text.ToString & " - Invoice Details"
                finvData.hdrInvoice.Text = ugInvoiceResults.Selected.Rows(0).Cells(4).Text.ToString & " - Invoice Details"
                finvData.InvoiceID = CInt(ugInvoiceResults.Selected.Rows(0).Cells(0).Text.ToString)
                finvData.Show()
                fMain.ChildFormsList()
                ' Clearing the local only drops this reference; the form that was shown stays
                ' open.
                finvData = Nothing
            End If
        End If
    End Sub
    ''' <summary>
    ''' An InvoiceID of 0 and a "Pending" status are set before SetDefaults runs, which marks the
    ''' editor as a new invoice. This is reached from the toolbar button and, being Public, can also
    ''' be called from other forms.
    ''' </summary>
    Public Sub AddNewInvoice()
        Dim finvData As New frmInvoice
        finvData.Company = Me
        finvData.InvoiceID = 0
        finvData.lblStatus.Text = "Pending"
        finvData.SetDefaults()
        finvData.Show()
        fMain.ChildFormsList()
        finvData = Nothing
    End Sub
    Private Sub tsbAddInvoice_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbAddInvoice.Click
        AddNewInvoice()
    End Sub
    ''' <summary>
    ''' Each flag is set before its initializer runs, so a tab's data loads only on its first
    ''' selection. Later visits keep the loaded data until a search refreshes it. Tab text must
    ''' match these strings exactly; any other tab only updates the header.
    ''' </summary>
    Private Sub utcDashboard_SelectedTabChanged(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs) Handles utcDashboard.SelectedTabChanged
        Select Case utcDashboard.SelectedTab.Text.ToString
            Case "Customers"
                If bCustomers = False Then bCustomers = True : CustomerInitialize()
            Case "Products / Services"
                If bProducts = False Then bProducts = True : ProductInitialize()
            Case "Invoices"
                If bInvoices = False Then bInvoices = True : InvoiceInitialize()
        End Select
        hdrHeader.Text = utcDashboard.SelectedTab.Text.ToString
    End Sub
    Private Sub cmdSearchInvoices_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSearchInvoices.Click
        LoadAllInvoices()
    End Sub
    Private Sub tsbEditInvoice_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbEditInvoice.Click
        EditInvoice()
    End Sub
    Private Sub tsbReload_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        'Reload Settings
        cSettings.SelectSettings()
        CustomerInitialize()
        ProductInitialize()
    End Sub
    ''' <summary>
    ''' Hides the header row and every column except column 1, so the drop-down shows only the
    ''' report name.
    ''' </summary>
    Private Sub cboReport_InitializeLayout(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboReport.InitializeLayout
        With e.Layout
            .Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
            .Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
            .AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns

            .Bands(0).ColHeadersVisible = False
            .Bands(0).Columns(0).Hidden = True
            .Bands(0).Columns(2).Hidden = True
            .Bands(0).Columns(3).Hidden = True
            .Bands(0).Columns(4).Hidden = True
            .Bands(0).Columns(5).Hidden = True
        End With
    End Sub
    ''' <summary>
    ''' The branch is chosen from the combo text. Several names share one report class, for example
    ''' "Customer Balance", "Customer List" and "Customer Ship List" all call CustomerList. Their
    ''' output differs only because ShowReport loads a different template for each name.
    ''' </summary>
    Private Sub cmdRunReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRunReport.Click
        Select Case cboReport.Text
            Case "Balance Forward"
                MessageBox.Show("Hide Me")
            Case "Category Sales"

            Case "Customer Balance"
                Dim rpt As New csCustomersList
                rpt.CustomerList()
                ShowReport(rpt.ReportOut)
            Case "Customer Credit"
                MessageBox.Show("Hide Me")
            Case "Customer List"
                Dim rpt As New csCustomersList
                rpt.CustomerList()
                ShowReport(rpt.ReportOut)
                rpt = Nothing
            Case "Customer Product Sales"
                MessageBox.Show("Hide Me")
            Case "Customer Ship List"
                Dim rpt As New csCustomersList
                rpt.CustomerList()
                ShowReport(rpt.ReportOut)
                rpt = Nothing
            Case "Customer Sales by Category"

            Case "Expired Credit Cards"
                MessageBox.Show("Hide Me")
            Case "Invoice Aging"

            Case "Invoice Aging by Customer"

            Case "Invoice Email History"
                MessageBox.Show("Hide Me")
            Case "Invoice Profit"
                ' Date-range reports get From and To as the date pickers' values converted to
                ' strings, so the text format follows the current culture settings.
                Dim rpt As New csInvoiceSummary
                rpt.FromDate = dtFromDate.Value.ToString
                rpt.ToDate = dtToDate.Value.ToString
                rpt.InvoiceSummary()
                ShowReport(rpt.ReportOut)
                rpt = Nothing
            Case "Invoices"
                Dim rpt As New csInvoiceSummary
                rpt.FromDate = dtFromDate.Value.ToString
                rpt.ToDate = dtToDate.Value.ToString
                rpt.InvoiceSummary()
                ShowReport(rpt.ReportOut)
                rpt = Nothing
            Case "Payments Received"
                Dim rpt As New csPaymentsReceived
                rpt.FromDate = dtFromDate.Value.ToString
                rpt.ToDate = dtToDate.Value.ToString
                rpt.PaymentsReceived()
                ShowReport(rpt.ReportOut)
                rpt = Nothing
            Case "Payments Received by Category"
                MessageBox.Show("Hide Me")
            ' "Price List", "Product List", "Stock Items" and "Stock Low Alerts" all use the same
            ' product data. Choosing "Price List" calls ProductList and then ShowReport, which
            ' loads the template named "Price List" in category "Report".
            Case "Price List"
                Dim rpt As New csProductList
                rpt.ProductList()
                ShowReport(rpt.ReportOut)
                rpt = Nothing
            Case "Product List"
                Dim rpt As New csProductList
                rpt.ProductList()
                ShowReport(rpt.ReportOut)
                rpt = Nothing
            Case "Product Sales"
                Dim rpt As New csProductSales
                rpt.FromDate = dtFromDate.Value.ToString
                rpt.ToDate = dtToDate.Value.ToString
                rpt.ProductSales()
                ShowReport(rpt.ReportOut)
                rpt = Nothing
            Case "Product Sales Alternate"
                Dim rpt As New csProductSalesAlt
                rpt.FromDate = dtFromDate.Value.ToString
                rpt.ToDate = dtToDate.Value.ToString
                rpt.ProductSalesAlt()
                ShowReport(rpt.ReportOut)
                rpt = Nothing
            Case "Product Sales by Customer"
                Dim rpt As New csProductSalesByCustomer
                rpt.FromDate = dtFromDate.Value.ToString
                rpt.ToDate = dtToDate.Value.ToString
                rpt.ProductSalesByCustomer()
                ShowReport(rpt.ReportOut)
                rpt = Nothing
            Case "Sales Tax by State"

            Case "Stock Items"
                Dim rpt As New csProductList
                rpt.ProductList()
                ShowReport(rpt.ReportOut)
                rpt = Nothing
            Case "Stock Low Alerts"
                Dim rpt As New csProductList
                rpt.ProductList()
                ShowReport(rpt.ReportOut)
                rpt = Nothing
        End Select
    End Sub
    ''' <summary>
    ''' Looks up the template by the report name currently in cboReport and category "Report". It
    ''' loads that template from the "Invoice Reports" folder under the common application-data
    ''' subfolder, uses the given table as its recordset, and passes the resulting document to
    ''' c1ppv.
    ''' </summary>
    Private Sub ShowReport(ByVal dtReportData As DataTable)
        Dim ctl As New csTemplates
        Dim index As Integer
        Dim sDataDirectory As String
        sDataDirectory = System.Environment.GetFolderPath(System.Environment.SpecialFolder.CommonApplicationData) & "\EvraTix\"

        ' When the path contains "\bin", everything from that point on is cut off, so the
        ' directory ends just before it.
        index = sDataDirectory.IndexOf("\bin")
        If index > -1 Then
            sDataDirectory = sDataDirectory.Substring(0, index)
        End If

        ctl.Template_Name = cboReport.Text
        ctl.Template_Category = "Report"
        ctl.SelectTemplates()
        ' When the template lookup fails, the error is shown and nothing is loaded, so the report
        ' stays as it was.
        If ctl.ErrorReturn <> "" Then
            MessageBox.Show(ctl.ErrorReturn.ToString)
            Exit Sub
        End If
        sDataDirectory = sDataDirectory + "\"
        ' Gets both the file name and the stored contents from the template record.
        c1r.Load(sDataDirectory & "Invoice Reports\" & ctl.Template_File_Name, ctl.Template_Contents)
        c1r.DataSource.Recordset = dtReportData
        c1ppv.Document = c1r.Document

        ctl = Nothing
    End Sub
    ''' <summary>
    ''' Sends the service user, this machine's first IP address and its host name to the
    ''' InstalledInvExp web method and returns the result as a string. Being Shared, it needs no
    ''' form instance.
    ''' </summary>
    Friend Shared Function GetNewCompanyID() As String
        Dim sHostName As String
        sHostName = System.Net.Dns.GetHostName()
        Dim client As New com.evratix.www.Service
        Dim User As String = "YOUR_SERVICE_USER"

        Return client.InstalledInvExp(User, GetIPAddress, sHostName).ToString
    End Function
    ''' <summary>
    ''' Resolves the local host name through DNS and returns entry 0 of the address list, which may
    ''' be an IPv4 or IPv6 address depending on the order DNS returns. If the list is empty,
    ''' indexing entry 0 throws IndexOutOfRangeException.
    ''' </summary>
    Private Shared Function GetIPAddress() As String
        'Return the first IP Address of the machine

        Dim strHostName As String
        strHostName = System.Net.Dns.GetHostName()

        Dim ipEntry As System.Net.IPHostEntry

        ipEntry = System.Net.Dns.GetHostEntry(strHostName)

        Dim strAddress As String

        strAddress = ipEntry.AddressList(0).ToString()

        Return strAddress

    End Function
    Private Sub cmdImportCustomers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImportCustomers.Click

        ' The import window is modeless, and the customer list is not searched again after it
        ' closes.
        Dim fCustomer As New ImportCustomers.frmImportCustomers
        fCustomer.Show()


    End Sub

    Private Sub lblQuoteAddress2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblQuoteAddress2.Click

    End Sub

    Private Sub cmdSearchQuotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSearchQuotes.Click
        LoadAllQuotes()
    End Sub
#Region "Customers"

    ''' <summary>
    ''' Lists customers with whatever field, type and text are currently in the search controls.
    ''' </summary>
    Private Sub cmdSearchCustomers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSearchCustomers.Click
        LoadAllCustomers()
    End Sub

    ''' <summary>
    ''' Puts the search back to the settings' field and type with no text and lists again.
    ''' </summary>
    Private Sub cmdCustomerSearchReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCustomerSearchReset.Click
        txtCustomerSearchText.Text = ""
        cboCustomerSearchField.Text = cSettings.C_Search_Field
        cboCustomerSearchType.Text = cSettings.C_Search_Type
        ResetCustomerFields()
        LoadAllCustomers()
    End Sub

    Private Sub ugCustomerSearch_InitializeLayout(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ugCustomerSearch.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        ' Column 0 holds the customer ID that LoadCustomer and EditCustomer read.
        e.Layout.Bands(0).Columns(0).Hidden = True
    End Sub

    Private Sub ugCustomerSearch_AfterSelectChange(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.AfterSelectChangeEventArgs) Handles ugCustomerSearch.AfterSelectChange
        If ugCustomerSearch.Selected.Rows.Count <> 0 Then
            ' Column 0 holds the customer ID, parsed with CLng; text that is not numeric throws
            ' before anything is loaded.
            LoadCustomer(CLng(ugCustomerSearch.Selected.Rows(0).Cells(0).Text.ToString))
        End If
    End Sub

    ''' <summary>
    ''' Fills the customer pane; the balance is the sum of the four past-due buckets.
    ''' </summary>
    Private Sub LoadCustomer(ByVal lCustomerID As Long)
        ' Replaces the shared cCust, which LoadInvoice also overwrites, so that field always holds
        ' the record that was read last.
        cCust = New csCustomers
        cCust.Customer_ID = lCustomerID
        cCust.SelectCustomers()

        ' Cleared after the read and before the fill, in the same order LoadInvoice uses.
        ResetCustomerFields()

        With cCust
            lblCustomerName.Text = .Customer_Name
            lblCustomerNumber.Text = .Customer_Number
            lblCustomerAddress.Text = .Bill_Street1 & " " & .Bill_City & " " & .Bill_State & ", " & .Bill_Zip
            lblCustomerStatus.Text = .Customer_Status
            lblCustomerPhone.Text = .Contact_Phone1
            lblCustomerFax.Text = .Contact_Fax
            lbl30Days.Value = .Past_Due_30
            lbl60Days.Value = .Past_Due_60
            lbl90Days.Value = .Past_Due_90
            lbl120Days.Value = .Past_Due_120
            lblBalance.Value = .Past_Due_30 + .Past_Due_60 + .Past_Due_90 + .Past_Due_120
        End With
    End Sub

    ''' <summary>
    ''' Uses the same title from cell 3 both as the window caption and as the key SelectForms checks
    ''' against open windows.
    ''' </summary>
    Private Sub EditCustomer()
        If ugCustomerSearch.Selected.Rows.Count <> 0 Then
            ' As for invoices, the window title is the duplicate check.
            If SelectForms(ugCustomerSearch.Selected.Rows(0).Cells(3).Text.ToString & " - Customer Details") = True Then

            Else
                Dim fCustData As New frmCustomerDetail
                fCustData.Company = Me
                fCustData.Text = ugCustomerSearch.Selected.Rows(0).Cells(3).Text.ToString & " - Customer Details"
                fCustData.hdrCustomer.Text = ugCustomerSearch.Selected.Rows(0).Cells(3).Text.ToString & " - Customer Details"
                fCustData.CustomerID = CLng(ugCustomerSearch.Selected.Rows(0).Cells(0).Text.ToString)
                fCustData.Show()
                fMain.ChildFormsList()
                fCustData = Nothing
            End If
        End If
    End Sub

    Public Sub AddNewCustomer()
        Dim fCustData As New frmCustomerDetail
        fCustData.Company = Me
        ' CustomerID 0 is the value passed for a new customer.
        fCustData.CustomerID = 0
        fCustData.Show()
        fMain.ChildFormsList()
        fCustData = Nothing
    End Sub

    Private Sub tsbAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAdd.Click
        AddNewCustomer()
    End Sub

    ''' <summary>
    ''' Also wired to the grid's DoubleClick, so a double-click edits the selected customer; with no
    ''' row selected it does nothing.
    ''' </summary>
    Private Sub tsbEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbEdit.Click, ugCustomerSearch.DoubleClick
        EditCustomer()
    End Sub

    ''' <summary>
    ''' Shared by the customer and product category grids, which must keep the same column layout,
    ''' with the ID in column 0 and the name in column 1.
    ''' </summary>
    Private Sub ugCustomerCategories_InitializeLayout(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ugCustomerCategories.InitializeLayout, ugProductCategories.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        ' Column 0 holds the category ID that the rename reads.
        e.Layout.Bands(0).Columns(0).Hidden = True
    End Sub

    Private Sub cmdCustomerCategoryNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCustomerCategoryNew.Click
        ' InputBox returns an empty string on Cancel, so after Trim both Cancel and an all-blank
        ' name end the handler without inserting anything.
        Dim sName As String = InputBox("Name of the new customer category:", "New Category").Trim
        If sName = "" Then Exit Sub
        cCustCats = New CustomerCategories.csCustomerCategories
        cCustCats.Category_Name = sName
        cCustCats.InsertCustomerCategories()
        ' An insert error is shown, but the category list is reloaded either way.
        If cCustCats.ErrorReturn <> "" Then MessageBox.Show(cCustCats.ErrorReturn)
        LoadCustomerCategories()
    End Sub

    Private Sub cmdCustomerCategoryEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCustomerCategoryEdit.Click, ugCustomerCategories.DoubleClick
        If ugCustomerCategories.Selected.Rows.Count = 0 Then Exit Sub
        ' The current name in cell 1 is offered as the default answer, so pressing OK without
        ' editing saves the same name again.
        Dim sName As String = InputBox("New name of the customer category:", "Rename Category", ugCustomerCategories.Selected.Rows(0).Cells(1).Text.ToString).Trim
        If sName = "" Then Exit Sub
        ' The customer list shows the new name.
        cCustCats = New CustomerCategories.csCustomerCategories
        cCustCats.Category_ID = CLng(ugCustomerCategories.Selected.Rows(0).Cells(0).Text.ToString)
        cCustCats.Category_Name = sName
        cCustCats.UpdateCustomerCategories()
        If cCustCats.ErrorReturn <> "" Then MessageBox.Show(cCustCats.ErrorReturn)
        LoadCustomerCategories()
        LoadAllCustomers()
    End Sub

#End Region

#Region "Products"

    ''' <summary>
    ''' Lists products with whatever field, type and text are currently in the search controls.
    ''' </summary>
    Private Sub cmdSearchProducts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSearchProducts.Click
        LoadAllProducts()
    End Sub

    ''' <summary>
    ''' Puts the product search back to the field and type stored in settings, with empty text,
    ''' clears the product pane and lists all products again.
    ''' </summary>
    Private Sub cmdProductReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProductReset.Click
        txtProductSearchText.Text = ""
        cboProductSearchField.Text = cSettings.P_Search_Field
        cboProductSearchType.Text = cSettings.P_Search_Type
        ResetProductFields()
        LoadAllProducts()
    End Sub

    Private Sub ugProductResults_InitializeLayout(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ugProductResults.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        ' Column 0 holds the product ID; column 8 is the price.
        e.Layout.Bands(0).Columns(0).Hidden = True
        e.Layout.Bands(0).Columns(8).Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Currency
    End Sub

    Private Sub ugProductResults_AfterSelectChange(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.AfterSelectChangeEventArgs) Handles ugProductResults.AfterSelectChange
        If ugProductResults.Selected.Rows.Count <> 0 Then
            ' Passes the ID from column 0 and the category text from column 6, so the category
            ' shown is the one in the search row.
            LoadProduct(CLng(ugProductResults.Selected.Rows(0).Cells(0).Text.ToString), ugProductResults.Selected.Rows(0).Cells(6).Text.ToString)
        End If
    End Sub

    ''' <summary>
    ''' Fills the product pane; the category name comes from the search row, which joins it.
    ''' </summary>
    Private Sub LoadProduct(ByVal lProductID As Long, ByVal sCategory As String)
        cProd = New csProducts
        cProd.Product_ID = lProductID
        cProd.SelectProducts()

        ResetProductFields()

        With cProd
            lblProductNumber.Text = .Product_Number
            lblProductName.Text = .Product_Name
            lblProductSKU.Text = .SKU
            lblProductCategory.Text = sCategory
            lblProductStatus.Text = .Status
            ' The Service flag alone decides the type label: True shows "Service" and anything
            ' else shows "Product".
            If .Service Then
                lblProductType.Text = "Service"
            Else
                lblProductType.Text = "Product"
            End If
            lblProductStock.Text = .Stock.ToString
            lblProductLow.Text = .Low_Limit.ToString
            lblProductLocation.Text = .Bin_Location
            lblProductCost.Value = .Cost
            lblProductPrice.Value = .Price
        End With
    End Sub

    ''' <summary>
    ''' The product editor has no link back to this form, so the list is searched again when it
    ''' closes.
    ''' </summary>
    Private Sub ShowProductEditor(ByVal fProduct As Products.frmProductDetails)
        ' A handler is added to each editor instance, so every product editor that closes, whether
        ' it added or edited, triggers one new search.
        AddHandler fProduct.FormClosed, AddressOf ProductEditor_FormClosed
        fProduct.Show()
        fMain.ChildFormsList()
    End Sub

    Private Sub ProductEditor_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs)
        LoadAllProducts()
    End Sub

    Private Sub tsbAddProduct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAddProduct.Click
        ' A new editor is created with no Product_ID set, which makes it an add form.
        ShowProductEditor(New Products.frmProductDetails)
    End Sub

    Private Sub tsbEditProduct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbEditProduct.Click, ugProductResults.DoubleClick
        If ugProductResults.Selected.Rows.Count = 0 Then Exit Sub
        ' The product editor titles itself "Edit" and the product's name when it loads one.
        If SelectForms("Edit " & ugProductResults.Selected.Rows(0).Cells(4).Text.ToString) = True Then Exit Sub
        Dim fProduct As New Products.frmProductDetails
        fProduct.Product_ID = CLng(ugProductResults.Selected.Rows(0).Cells(0).Text.ToString)
        ShowProductEditor(fProduct)
    End Sub

    Private Sub cmdProductAddCategory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProductAddCategory.Click
        ' As with customer categories, Cancel or a blank name ends the handler without inserting
        ' anything.
        Dim sName As String = InputBox("Name of the new product category:", "New Category").Trim
        If sName = "" Then Exit Sub
        cProdCats = New ProductCategories.csProductCategories
        cProdCats.Category_Name = sName
        cProdCats.InsertProductCategories()
        If cProdCats.ErrorReturn <> "" Then MessageBox.Show(cProdCats.ErrorReturn)
        LoadProductCategories()
    End Sub

    ''' <summary>
    ''' Also runs on double-click; with no category selected it does nothing.
    ''' </summary>
    Private Sub cmdProductEditCategory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProductEditCategory.Click, ugProductCategories.DoubleClick
        If ugProductCategories.Selected.Rows.Count = 0 Then Exit Sub
        Dim sName As String = InputBox("New name of the product category:", "Rename Category", ugProductCategories.Selected.Rows(0).Cells(1).Text.ToString).Trim
        If sName = "" Then Exit Sub
        ' The product list shows the new name.
        cProdCats = New ProductCategories.csProductCategories
        cProdCats.Category_ID = CLng(ugProductCategories.Selected.Rows(0).Cells(0).Text.ToString)
        cProdCats.Category_Name = sName
        ' The update is keyed on the ID from hidden column 0, and the new name comes from the
        ' trimmed input.
        cProdCats.UpdateProductCategories()
        If cProdCats.ErrorReturn <> "" Then MessageBox.Show(cProdCats.ErrorReturn)
        LoadProductCategories()
        LoadAllProducts()
    End Sub

#End Region

#Region "Quotes"

    Private Sub ugQuoteResults_InitializeLayout(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ugQuoteResults.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        ' Column 0 holds the quote ID and column 4 the text used in the title; column 6 is the total.
        e.Layout.Bands(0).Columns(0).Hidden = True
        e.Layout.Bands(0).Columns(6).Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Currency
    End Sub

    Private Sub ugQuoteResults_AfterSelectChange(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.AfterSelectChangeEventArgs) Handles ugQuoteResults.AfterSelectChange
        If ugQuoteResults.Selected.Rows.Count <> 0 Then
            LoadQuote(CLng(ugQuoteResults.Selected.Rows(0).Cells(0).Text.ToString))
        End If
    End Sub

    ''' <summary>
    ''' Reads the quote, clears the quote pane and fills it, then loads the quote's items through a
    ''' separate list class keyed on the same ID.
    ''' </summary>
    Private Sub LoadQuote(ByVal lQuoteID As Long)
        cQuote = New csQuotes
        cQuote.Quote_ID = lQuoteID
        cQuote.SelectQuotes()

        ResetQuoteFields()

        With cQuote
            lblQuoteDateCreated.Text = .Date_Created.ToShortDateString
            lblQuoteStatus.Text = .Status
            lblQuoteCustomer.Text = .Customer_Name
            lblQuoteAddress1.Text = .Bill_Street1
            lblQuoteAddress2.Text = .Bill_Street2
            lblQuoteCSZ.Text = .Bill_City & " " & .Bill_State & ", " & .Bill_Zip
            lblQuoteTotal.Value = .Total
        End With

        cQuoteItems = New csQuoteItemsList
        cQuoteItems.Quote_ID = lQuoteID
        cQuoteItems.SelectQuoteItems()
        ' The error is shown, but the grid is still bound to whatever QuoteItems holds.
        If cQuoteItems.ErrorReturn <> "" Then MessageBox.Show(cQuoteItems.ErrorReturn)
        ugQuoteItemsResults.DataSource = cQuoteItems.QuoteItems
    End Sub

    ''' <summary>
    ''' Follows the same pattern as EditInvoice: cell 4 gives the window title and duplicate key,
    ''' and column 0 gives the quote ID, parsed with CInt.
    ''' </summary>
    Private Sub EditQuote()
        If ugQuoteResults.Selected.Rows.Count <> 0 Then
            If SelectForms(ugQuoteResults.Selected.Rows(0).Cells(4).Text.ToString & " - Quote Details") = True Then

            Else
                Dim fQuoteData As New frmQuote
                fQuoteData.Company = Me
                fQuoteData.SetDefaults()
                fQuoteData.Text = ugQuoteResults.Selected.Rows(0).Cells(4).Text.ToString & " - Quote Details"
                fQuoteData.hdrQuote.Text = ugQuoteResults.Selected.Rows(0).Cells(4).Text.ToString & " - Quote Details"
                fQuoteData.QuoteID = CInt(ugQuoteResults.Selected.Rows(0).Cells(0).Text.ToString)
                fQuoteData.Show()
                fMain.ChildFormsList()
                fQuoteData = Nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' A QuoteID of 0 and a "Pending" status are set before SetDefaults runs, as in AddNewInvoice.
    ''' </summary>
    Public Sub AddNewQuote()
        Dim fQuoteData As New frmQuote
        fQuoteData.Company = Me
        fQuoteData.QuoteID = 0
        fQuoteData.lblStatus.Text = "Pending"
        fQuoteData.SetDefaults()
        fQuoteData.Show()
        fMain.ChildFormsList()
        fQuoteData = Nothing
    End Sub

    Private Sub tsbAddQuote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAddQuote.Click
        AddNewQuote()
    End Sub

    ''' <summary>
    ''' Also wired to the quote grid's DoubleClick; with no row selected it does nothing.
    ''' </summary>
    Private Sub tsbEditQuote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbEditQuote.Click, ugQuoteResults.DoubleClick
        EditQuote()
    End Sub

#End Region

End Class
