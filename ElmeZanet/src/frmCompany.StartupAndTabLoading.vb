' Drives the main company form's startup and fills its customer, product, invoice, quote and
' dashboard views. After the form is shown, settings are loaded, a modal loading dialog runs with
' a reference back to this form, and the report template list is bound. Each data tab follows the
' same chain: an Initialize method fills the search-field, search-type and result-count combos
' from settings, clears the detail labels, then calls its LoadAll method. That LoadAll method
' reads those combos back to build and run a search object. The tabs all share one cSearchField
' instance, so each method sets its SearchTable before querying.
Imports System.Xml.XPath
Imports System.Xml.Xsl
Imports CustomerCategories
Imports Customers
Imports Invoices
Imports InvoiceItems
Imports InvoicePayments
Imports ProductCategories
Imports Products
Imports Quotes
Imports QuoteItems
Imports Templates
Imports Infragistics.Win
Imports Infragistics.Win.Misc
Imports Garvovan
Imports C1.C1PrintDocument
Imports C1.Win.C1Report
Imports System.Security.Permissions
Imports Settings

Partial Public Class frmCompany
    Inherits System.Windows.Forms.Form

    Private WithEvents UltraCombo4 As Infragistics.Win.UltraWinGrid.UltraCombo
    ''' <summary>
    ''' WithEvents is required because the shared InitializeLayout handlers below name these combos
    ''' in their Handles clauses.
    ''' </summary>
    Private WithEvents cboQuoteResults As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cboQuoteSearchType As Infragistics.Win.UltraWinGrid.UltraCombo
    Private WithEvents cboQuoteSearchField As Infragistics.Win.UltraWinGrid.UltraCombo

    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' The ads dialog is modal, so the process waits until it is dismissed. The End statement then
    ''' terminates the whole application at once, so closing this form always exits the program.
    ''' </summary>
    Private Sub frmCompany_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing


        Dim fshowads As New frmShowAds()
        fshowads.ShowDialog()

        End
    End Sub

    Private Sub frmCompany_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    ''' <summary>
    ''' Any user resize snaps the form back to maximized, so it never stays at a restored size.
    ''' </summary>
    Private Sub frmCompany_ResizeEnd(sender As System.Object, e As System.EventArgs) Handles Me.ResizeEnd
        If WindowState <> FormWindowState.Maximized Then WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' Runs once the form is visible. Refresh paints the maximized form before the modal loading
    ''' dialog blocks this thread.
    ''' </summary>
    Private Sub frmCompany_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        WindowState = FormWindowState.Maximized
        Me.Refresh()
        cSettings.SelectSettings()
        Dim f As New frmLoading
        ' The loading dialog gets this form through fComp. The lines after ShowDialog run only
        ' once that dialog has closed.
        f.fComp = Me
        f.ShowDialog()
        bCustomers = True
        bProducts = True
        bInvoices = True
        ' The category value carries its own single quotes, like the SearchTable values elsewhere
        ' in this file.
        cTemplate.Template_Category = "'Report'"

        cTemplate.SelectTemplatesAll()
        cboReport.DataSource = cTemplate.Templates
        ' Defaults the report date range to the month ending today.
        dtFromDate.Value = Today.AddMonths(-1)
        dtToDate.Value = Today

    End Sub

    Public Sub CheckReg()
        fMain.CheckRegistration()
    End Sub

    ''' <summary>
    ''' Adds two tiles: an aging graph and category totals. Their close buttons are hidden so the
    ''' tile count stays at two, which the reload handler depends on.
    ''' </summary>
    Public Sub LoadDashboard()

        Dim i As Integer = 0


        Dim ucdbc As New ucAgingGraph
        Dim ucdbp As New ucCategoryTotals
        Dim ttt As New UltraTile
        ttt = New UltraTile()
        ttt.Control = ucdbc
        ttt.Settings.ShowCloseButton = Infragistics.Win.DefaultableBoolean.False
        ttt.Settings.ShowStateChangeButton = Infragistics.Win.DefaultableBoolean.True
        utpDashBoard.Tiles.Add(ttt)


        ttt = New UltraTile()
        ttt.Control = ucdbp
        ttt.Settings.ShowCloseButton = Infragistics.Win.DefaultableBoolean.False

        ttt.Settings.ShowStateChangeButton = Infragistics.Win.DefaultableBoolean.True
        utpDashBoard.Tiles.Add(ttt)

    End Sub

    Private Sub tsbReload_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbReload.Click
        ' Removing index 0 twice clears both tiles, because the first removal shifts the second
        ' tile into index 0. If fewer than two tiles exist, the second lookup fails before the
        ' dashboard is rebuilt.
        utpDashBoard.Tiles.Remove(utpDashBoard.Tiles(0))
        utpDashBoard.Tiles.Remove(utpDashBoard.Tiles(0))
        LoadDashboard()

    End Sub

    Public Sub LoadCustomerCategories()

        cCustCats = New csCustomerCategories
        cCustCats.SelectCustomerCategoriesAll()
        ugCustomerCategories.DataSource = cCustCats.CustomerCategories


    End Sub

    ''' <summary>
    ''' The order matters. LoadAllCustomers reads the Text and Value of these combos, so they must
    ''' be bound and set from saved settings first.
    ''' </summary>
    Public Sub CustomerInitialize()
        ''SearchFields
        cSettings.SelectSettings()

        ' Reuses whatever cSearchField instance the previous LoadAll call left behind. Setting
        ' SearchTable here points it at the customer table before the field list is fetched.
        cSearchField.SearchTable = "'tblCustomers'"
        cSearchField.SelectSearchSettingsAll()
        cboCustomerSearchField.DataSource = cSearchField.SearchFields
        cboCustomerSearchField.Text = cSettings.C_Search_Field
        cboCustomerSearchType.DataSource = SearchTypes()
        cboCustomerSearchType.Text = cSettings.C_Search_Type
        cboCustomerResults.DataSource = SearchResults()
        LoadCustomerCategories()
        ResetCustomerFields()
        LoadAllCustomers()
    End Sub

    ''' <summary>
    ''' Shared layout for all four search-field combos. Only single-row selection is allowed, and
    ''' headers and the first three columns are hidden. The bound list must have at least three
    ''' columns, or the column lookups fail.
    ''' </summary>
    Private Sub cboCustomerSearchField_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboCustomerSearchField.InitializeLayout, cboInvoiceSearchField.InitializeLayout, cboProductSearchField.InitializeLayout, cboQuoteSearchField.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        e.Layout.Bands(0).ColHeadersVisible = False
        e.Layout.Bands(0).Columns(0).Hidden = True
        e.Layout.Bands(0).Columns(1).Hidden = True
        e.Layout.Bands(0).Columns(2).Hidden = True

    End Sub

    ''' <summary>
    ''' Shared by the result-count and search-type combos. It applies the same selection and fit
    ''' rules but leaves every column visible.
    ''' </summary>
    Private Sub cboCustomerResults_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboCustomerResults.InitializeLayout, cboCustomerSearchType.InitializeLayout, cboInvoiceSearchType.InitializeLayout, cboProductSearchType.InitializeLayout, cboQuoteSearchType.InitializeLayout
        e.Layout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        e.Layout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        e.Layout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        e.Layout.Bands(0).ColHeadersVisible = False

    End Sub

    Public Sub LoadAllCustomers()

        ' Creates a fresh search-field object. It resolves the field matching the combo's display
        ' text, which is wrapped in quotes, into the column name passed as SearchBy.
        cSearchField = New csSearchFields
        cSearchField.SearchTable = "'tblCustomers'"
        cSearchField.DisplayAs = "'" & cboCustomerSearchField.Text & "'"
        cSearchField.SelectSearchSettingsField()
        cCustSearch = New csCustomerSearch
        cCustSearch.Active = chkCustomerSearchActive.Checked
        cCustSearch.InActive = chkCustomerSearchInActive.Checked
        cCustSearch.SearchOperator = ReturnSearchTypesOperator(cboCustomerSearchType.Text)
        cCustSearch.SearchBy = cSearchField.SearchField
        cCustSearch.SearchText = txtCustomerSearchText.Text
        ' Value must be non-null here, which holds only after CustomerInitialize has bound the
        ' results combo.
        cCustSearch.Records = cboCustomerResults.Value.ToString

        cCustSearch.SearchBuyers()

        ' On a reported error, the message is shown and the grid keeps its previous rows.
        If cCustSearch.ErrorReturn <> "" Then
            MessageBox.Show(cCustSearch.ErrorReturn)
            Exit Sub
        End If
        ugCustomerSearch.DataSource = cCustSearch.DataOut

    End Sub

    Private Sub ResetCustomerFields()
        lblCustomerName.Text = ""
        lblCustomerNumber.Text = ""
        lblCustomerAddress.Text = ""
        lblCustomerStatus.Text = ""
        lblCustomerPhone.Text = ""
        lblCustomerFax.Text = ""
        ' The aging buckets and the balance are numeric controls, so they reset to zero rather
        ' than to empty text.
        lbl30Days.Value = 0
        lbl60Days.Value = 0

        lbl90Days.Value = 0
        lbl120Days.Value = 0
        lblBalance.Value = 0

    End Sub

    ''' <summary>
    ''' Same order as CustomerInitialize: the search combos are filled before LoadAllProducts reads
    ''' their Text.
    ''' </summary>
    Public Sub ProductInitialize()
        ' The product search-field combo gets its starting text from the P_ settings, just as the
        ' customer combo uses the C_ settings.
        cSettings.SelectSettings()

        cSearchField.SearchTable = "'tblProducts'"
        cSearchField.SelectSearchSettingsAll()
        cboProductSearchField.DataSource = cSearchField.SearchFields
        cboProductSearchField.Text = cSettings.P_Search_Field
        cboProductSearchType.DataSource = SearchTypes()
        cboProductSearchType.Text = cSettings.P_Search_Type
        cboProductResults.DataSource = SearchResults()
        LoadProductCategories()
        ResetProductFields()
        LoadAllProducts()
    End Sub

    Public Sub LoadProductCategories()

        cProdCats = New csProductCategories
        cProdCats.SelectProductCategoriesAll()
        ugProductCategories.DataSource = cProdCats.ProductCategories

    End Sub

    Public Sub LoadAllProducts()

        cSearchField = New csSearchFields
        cSearchField.SearchTable = "'tblProducts'"
        cSearchField.DisplayAs = "'" & cboProductSearchField.Text & "'"
        cSearchField.SelectSearchSettingsField()
        cProdSearch = New csProductSearch
        cProdSearch.Active = chkProductsActive.Checked
        cProdSearch.Service = chkProductsService.Checked
        cProdSearch.Product = chkProductsProduct.Checked
        cProdSearch.SearchOperator = ReturnSearchTypesOperator(cboProductSearchType.Text)
        cProdSearch.SearchBy = cSearchField.SearchField
        cProdSearch.SearchText = txtProductSearchText.Text
        ' Only the product search takes a sort order, taken from the saved product combo sort
        ' setting.
        cProdSearch.SearchOrderBy = ReturnProductSortOrder(cSettings.Product_Combo_Sort)
        cProdSearch.Records = cboProductResults.Value.ToString

        cProdSearch.SearchProducts()

        If cProdSearch.ErrorReturn <> "" Then
            MessageBox.Show(cProdSearch.ErrorReturn)
            Exit Sub
        End If
        ' Products bind ProductSearch, while the other searches bind DataOut.
        ugProductResults.DataSource = cProdSearch.ProductSearch

    End Sub

    Private Sub ResetProductFields()
        lblProductNumber.Text = ""
        lblProductName.Text = ""
        lblProductSKU.Text = ""
        lblProductCategory.Text = ""
        lblProductStatus.Text = ""
        lblProductType.Text = ""
        lblProductStock.Text = ""
        lblProductLow.Text = ""
        lblProductLocation.Text = ""
        lblProductCost.Value = 0
        lblProductPrice.Value = 0
    End Sub

    ''' <summary>
    ''' Unlike customers and products, the invoice tab has no category list to load before the
    ''' search.
    ''' </summary>
    Public Sub InvoiceInitialize()
        cSettings.SelectSettings()

        cSearchField.SearchTable = "'tblInvoices'"
        cSearchField.SelectSearchSettingsAll()
        cboInvoiceSearchField.DataSource = cSearchField.SearchFields
        cboInvoiceSearchField.Text = cSettings.I_Search_Field
        cboInvoiceSearchType.DataSource = SearchTypes()
        cboInvoiceSearchType.Text = cSettings.I_Search_Type
        cboInvoiceResults.DataSource = SearchResults()
        ResetInvoiceFields()
        LoadAllInvoices()
    End Sub

    Public Sub LoadAllInvoices()

        cSearchField = New csSearchFields
        cSearchField.SearchTable = "'tblInvoices'"
        cSearchField.DisplayAs = "'" & cboInvoiceSearchField.Text & "'"
        cSearchField.SelectSearchSettingsField()
        cInvSearch = New csInvoiceSearch
        ' Paid, Pending and Void come straight from the three status checkboxes on the invoice
        ' tab.
        cInvSearch.Paid = chkInvPaid.Checked
        cInvSearch.Pending = chkInvPending.Checked
        cInvSearch.Void = chkInvVoid.Checked
        cInvSearch.SearchOperator = ReturnSearchTypesOperator(cboInvoiceSearchType.Text)
        cInvSearch.SearchBy = cSearchField.SearchField
        cInvSearch.SearchText = txtInvoiceSearchText.Text
        cInvSearch.Records = cboInvoiceResults.Value.ToString

        cInvSearch.SearchInvoices()

        If cInvSearch.ErrorReturn <> "" Then
            MessageBox.Show(cInvSearch.ErrorReturn)
            Exit Sub
        End If
        ugInvoiceResults.DataSource = cInvSearch.DataOut

    End Sub

    ''' <summary>
    ''' Follows the same setup chain with the Q_ settings and the quotes table.
    ''' </summary>
    Public Sub QuoteInitialize()
        cSettings.SelectSettings()

        cSearchField.SearchTable = "'tblQuotes'"
        cSearchField.SelectSearchSettingsAll()
        cboQuoteSearchField.DataSource = cSearchField.SearchFields
        cboQuoteSearchField.Text = cSettings.Q_Search_Field
        cboQuoteSearchType.DataSource = SearchTypes()
        cboQuoteSearchType.Text = cSettings.Q_Search_Type
        cboQuoteResults.DataSource = SearchResults()
        ResetQuoteFields()
        LoadAllQuotes()
    End Sub

    Public Sub LoadAllQuotes()

        cSearchField = New csSearchFields
        cSearchField.SearchTable = "'tblQuotes'"
        cSearchField.DisplayAs = "'" & cboQuoteSearchField.Text & "'"
        cSearchField.SelectSearchSettingsField()
        cQuoteSearch = New csQuoteSearch
        cQuoteSearch.Active = chkQuoteActive.Checked
        ' The Active, Posted and Voided checkboxes become the status flags of the quote search.
        cQuoteSearch.Posted = chkQuotePosted.Checked
        cQuoteSearch.Voided = chkQuoteVoided.Checked
        cQuoteSearch.SearchOperator = ReturnSearchTypesOperator(cboQuoteSearchType.Text)
        cQuoteSearch.SearchBy = cSearchField.SearchField
        cQuoteSearch.SearchText = txtQuoteSearchText.Text
        cQuoteSearch.Records = cboQuoteResults.Value.ToString

        cQuoteSearch.SearchQuotes()

        If cQuoteSearch.ErrorReturn <> "" Then
            MessageBox.Show(cQuoteSearch.ErrorReturn)
            Exit Sub
        End If
        ugQuoteResults.DataSource = cQuoteSearch.DataOut

    End Sub

    ''' <summary>
    ''' Also unbinds the quote items grid, so no items from a previous quote remain shown.
    ''' </summary>
    Private Sub ResetQuoteFields()
        lblQuoteDateCreated.Text = ""
        lblQuoteStatus.Text = ""
        lblQuoteCustomer.Text = ""
        lblQuoteAddress1.Text = ""
        lblQuoteAddress2.Text = ""
        lblQuoteCSZ.Text = ""
        lblQuoteTotal.Value = 0
        ugQuoteItemsResults.DataSource = Nothing
    End Sub

End Class
