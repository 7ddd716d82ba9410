' Partial form that holds the shared helper objects for its customer, product, invoice and quote
' areas, plus one Boolean flag per area. Every helper is created by its field initializer as the
' form is constructed. The constructor then builds the designer layout, and Dispose releases the
' designer's component container before the base form cleans up.
Partial Public Class frmCompany
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

#Region "Objects"

#Region "Common Objects"

    ''' <summary>
    ''' Field initializers run before InitializeComponent, so these objects already exist when
    ''' designer-wired handlers fire.
    ''' </summary>
    Public cTemplate As New Templates.csTemplates
    Public cSettings As New Settings.csSettings
    Public cSearchField As New Settings.csSearchFields

#End Region

#Region "Customer Objects"

    Public cCustCats As New CustomerCategories.csCustomerCategories
    Public cCust As New Customers.csCustomers
    Public cCustSearch As New Customers.csCustomerSearch

#End Region

#Region "Product Objects"

    Public cProdCats As New ProductCategories.csProductCategories
    Public cProd As New Products.csProducts
    Public cProdSearch As New Products.csProductSearch

#End Region

#Region "Invoice Objects"

    Public cInv As New Invoices.csInvoice
    Public cInvSearch As New Invoices.csInvoiceSearch
    Public cInvItems As New Invoices.csInvItemSearch

#End Region

#Region "Quote Objects"

    Public cQuote As New Quotes.csQuotes
    Public cQuoteSearch As New Quotes.csQuoteSearch
    Public cQuoteItems As New Quotes.csQuoteItemsList

#End Region

#End Region

    ''' <summary>
    ''' Each area flag starts False for every new form instance.
    ''' </summary>
    Private bCustomers As Boolean = False
    Private bProducts As Boolean = False
    Private bInvoices As Boolean = False
    Private bQuotes As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container is disposed only on explicit disposal and only if it was
        ' created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs whatever disposing is, so the form still releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
