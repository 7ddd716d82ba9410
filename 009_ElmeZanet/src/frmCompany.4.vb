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

    Private WithEvents cboReport As Infragistics.Win.UltraWinGrid.UltraCombo

    ''' <summary>
    ''' Each call replaces cInv, cCust and cInvItems, so these fields always hold the invoice last
    ''' shown in the details pane.
    ''' </summary>
    Private Sub LoadInvoice(ByVal lInvoiceID As Long)
        cInv = New csInvoice
        cInv.Invoice_ID = lInvoiceID
        cInv.SelectInvoices()

        ' Clears the pane after the lookup and before filling it, so no value from the previously
        ' selected invoice stays on screen.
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

            If .Customer_ID <> 0 Then
                cCust = New csCustomers
                cCust.Customer_ID = CLng(.Customer_ID)
                cCust.SelectCustomers()
                ' Customer balance is the sum of the four past-due buckets, e.g. 100 + 50 + 0 + 25
                ' shows 175.
                lblInvoiceCustomerBalance.Value = cCust.Past_Due_30 + cCust.Past_Due_60 + cCust.Past_Due_90 + cCust.Past_Due_120
            Else
                ' Customer_ID 0 means the invoice has no linked customer, so no customer lookup is
                ' made.
                lblInvoiceCustomerBalance.Value = 0
            End If

            cInvItems = New csInvItemSearch
            cInvItems.SearchOperator = "="
            cInvItems.SearchBy = "Invoice_ID"
            cInvItems.SearchText = cInv.Invoice_ID.ToString
            cInvItems.SearchInvItem()
            ' The item grid is still bound after an error is shown, so it may show whatever
            ' InvItemResults holds.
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
    ''' Only the first selected row is loaded. Cell 0 must hold the numeric invoice ID, or CInt
    ''' throws.
    ''' </summary>
    Private Sub ugInvoiceResults_AfterSelectChange(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.AfterSelectChangeEventArgs) Handles ugInvoiceResults.AfterSelectChange
        If ugInvoiceResults.Selected.Rows.Count <> 0 Then
            LoadInvoice(CInt(ugInvoiceResults.Selected.Rows(0).Cells(0).Text.ToString))
        End If
    End Sub
    Private Sub ugInvoiceItemsResults_InitializeLayout(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ugInvoiceItemsResults.InitializeLayout
        With e.Layout
            .Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
            .Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
            .AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns

            ' Column 0 is hidden; in ugInvoiceResults the same position holds the invoice ID.
            .Bands(0).Columns(0).Hidden = True

            ' Columns 5 and 6 are shown as currency, so the item column order must keep them
            ' there.
            .Bands(0).Columns(5).Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Currency
            .Bands(0).Columns(6).Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Currency
        End With
    End Sub
    Private Sub EditInvoice()
        If ugInvoiceResults.Selected.Rows.Count <> 0 Then
            ' The window title is the duplicate check: if SelectForms returns True for this title,
            ' no second editor is created. The title set below must stay identical to this string.
            If SelectForms(ugInvoiceResults.Selected.Rows(0).Cells(4).Text.ToString & " - Invoice Details") = True Then

            Else
                Dim finvData As New frmInvoice
                finvData.Company = Me
                finvData.SetDefaults()
                finvData.Text = ugInvoiceResults.Selected.Rows(0).Cells(4).Text.ToString & " - Invoice Details"
                finvData.hdrInvoice.Text = ugInvoiceResults.Selected.Rows(0).Cells(4).Text.ToString & " - Invoice Details"
                ' Cell 0 holds the invoice ID and cell 4 holds the text used in the title.
                finvData.InvoiceID = CInt(ugInvoiceResults.Selected.Rows(0).Cells(0).Text.ToString)
                finvData.Show()
                fMain.ChildFormsList()
                finvData = Nothing
            End If
        End If
    End Sub
    Public Sub AddNewInvoice()
        Dim finvData As New frmInvoice
        finvData.Company = Me
        ' InvoiceID 0 is the value passed for a new invoice; EditInvoice passes a real ID.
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
    Private Sub utcCustomers_SelectedTabChanged(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs) Handles utcDashboard.SelectedTabChanged
        ' Cases match the tab captions exactly, so renaming a tab stops its initializer from
        ' running.
        Select Case utcDashboard.SelectedTab.Text.ToString
            Case "Customers"
                ' Each flag makes its tab's initializer run only the first time the tab is shown
                ' in this form's lifetime. The colon keeps both statements inside the If.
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
    ''' <summary>
    ''' Runs both initializers regardless of bCustomers and bProducts, and leaves the invoice tab
    ''' alone.
    ''' </summary>
    Private Sub tsbReload_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        'Reload Settings
        cSettings.SelectSettings()
        CustomerInitialize()
        ProductInitialize()
    End Sub
    Private Sub cboReport_InitializeLayout(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboReport.InitializeLayout
        With e.Layout
            .Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
            .Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
            .AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns

            ' Only column 1 stays visible; its text is what cmdRunReport and ShowReport match on.
            .Bands(0).ColHeadersVisible = False
            .Bands(0).Columns(0).Hidden = True
            .Bands(0).Columns(2).Hidden = True
            .Bands(0).Columns(3).Hidden = True
            .Bands(0).Columns(4).Hidden = True
            .Bands(0).Columns(5).Hidden = True
        End With
    End Sub
    Private Sub cmdRunReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRunReport.Click
        ' Matching is on the exact combo text. Names with no Case, and Cases with no body, do
        ' nothing.
        Select Case cboReport.Text
            Case "Balance Forward"
                MessageBox.Show("Hide Me")
            Case "Category Sales"

            Case "Customer Balance"
                ' Several reports share one data class; the output differs only through the
                ' template that ShowReport picks by cboReport.Text.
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
                Dim rpt As New csInvoiceSummary
                ' Dates are passed as culture-formatted strings from the calendar values.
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
    Private Sub ShowReport(ByVal dtReportData As DataTable)
        Dim ctl As New csTemplates
        Dim index As Integer
        Dim sDataDirectory As String
        sDataDirectory = System.Environment.GetFolderPath(System.Environment.SpecialFolder.CommonApplicationData) & "\EvraTix\"

        ' If the path contains "\bin", everything from there on is cut off, e.g. "X\bin\Debug"
        ' becomes "X".
        index = sDataDirectory.IndexOf("\bin")
        If index > -1 Then
            sDataDirectory = sDataDirectory.Substring(0, index)
        End If

        ' The template is found by the combo text plus the category "Report", so each report name
        ' needs a matching template row.
        ctl.Template_Name = cboReport.Text
        ctl.Template_Category = "Report"
        ctl.SelectTemplates()
        ' On a lookup error the method returns before loading, and the preview keeps its previous
        ' document.
        If ctl.ErrorReturn <> "" Then
            MessageBox.Show(ctl.ErrorReturn.ToString)
            Exit Sub
        End If
        sDataDirectory = sDataDirectory + "\"
        ' The template row supplies both the file name and the second Load argument.
        c1r.Load(sDataDirectory & "Invoice Reports\" & ctl.Template_File_Name, ctl.Template_Contents)
        ' The data table is assigned after Load, because loading a definition replaces the
        ' report's data source settings.
        c1r.DataSource.Recordset = dtReportData
        ' The preview is given the document last, once the report has both its layout and its
        ' data.
        c1ppv.Document = c1r.Document

        ctl = Nothing
    End Sub
    Private Function GetNewCompanyID() As String
        Dim sHostName As String
        sHostName = System.Net.Dns.GetHostName()
        Dim client As New com.evratix.www.Service
        Dim User As String = "YOUR_SERVICE_USER"

        ' The service result is returned as a string built from the user name, this machine's
        ' first address and its host name.
        Return client.InstalledInvExp(User, GetIPAddress, sHostName).ToString
    End Function
    Private Function GetIPAddress() As String
        'Return the first IP Address of the machine

        Dim strHostName As String
        strHostName = System.Net.Dns.GetHostName()

        Dim ipEntry As System.Net.IPHostEntry

        ipEntry = System.Net.Dns.GetHostEntry(strHostName)

        Dim strAddress As String

        ' AddressList(0) is the first entry in the resolver's order and may be an IPv6 or loopback
        ' address. An empty list throws here.
        strAddress = ipEntry.AddressList(0).ToString()

        Return strAddress

    End Function
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' The import form is opened modeless with no owner, so it stays open independently of this
        ' form.
        Dim fCustomer As New ImportCustomers.frmImportCustomers
        fCustomer.Show()


    End Sub

    Private Sub Label29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblQuoteAddress2.Click

    End Sub

    Private Sub cmdSearchQuotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSearchQuotes.Click
        LoadAllQuotes()
    End Sub
End Class
