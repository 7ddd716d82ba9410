Option Explicit On


Imports System.String
Imports System.IO.Path
Imports System.IO.Directory


Module modTools

    ''' <summary>
    ''' Compares each open form's caption exactly to sForm and brings only the first match forward,
    ''' returning True; if no caption matches, it returns False.
    ''' </summary>
    Public Function SelectForms(ByVal sForm As String) As Boolean
        For Each frm As Form In My.Application.OpenForms
            If frm.Text = sForm Then
                frm.Select()
                SelectForms = True
                Exit Function
            End If

        Next
        SelectForms = False
    End Function

    ''' <summary>
    ''' Each of these list builders returns a new one-column table with its rows in a fixed order,
    ''' so a caller may change its copy without affecting the next caller.
    ''' </summary>
    Public Function IsActive() As DataTable
        Dim dt As New DataTable

        dt.Columns.Add("IsActive")

        dt.Rows.Add("Active")
        dt.Rows.Add("InActive")

        IsActive = dt
    End Function
    Public Function SearchResults() As DataTable
        Dim dt As New DataTable

        dt.Columns.Add("SearchResults")

        ' Every row is stored as text, including "All", which is not a number, so any code that
        ' reads this value has to handle "All" on its own.
        dt.Rows.Add("25")
        dt.Rows.Add("50")
        dt.Rows.Add("100")
        dt.Rows.Add("All")


        SearchResults = dt
    End Function

    ''' <summary>
    ''' These row texts must match the Case labels in ReturnSearchTypesOperator exactly, since any
    ''' text that does not match there falls back to the Contains form.
    ''' </summary>
    Public Function SearchTypes() As DataTable
        Dim dt As New DataTable

        dt.Columns.Add("SearchTypes")

        dt.Rows.Add("Contains")
        dt.Rows.Add("Equals")
        dt.Rows.Add("Starts With")
        dt.Rows.Add("Ends With")
        dt.Rows.Add("Is Greater Than")
        dt.Rows.Add("Is Less Than")

        SearchTypes = dt

    End Function

    Public Function ProductSortOrder() As DataTable
        Dim dt As New DataTable

        dt.Columns.Add("SortOrder")

        dt.Rows.Add("Sort by Product Number")
        dt.Rows.Add("Sort by Product Name")
        dt.Rows.Add("Sort by Product SKU")

        ProductSortOrder = dt

    End Function

    ''' <summary>
    ''' Turns the display text from ProductSortOrder back into a column name; any other text,
    ''' including an empty string, gives Product_Name.
    ''' </summary>
    Public Function ReturnProductSortOrder(ByVal sType As String) As String
        Select Case sType
            Case "Sort by Product Number"
                Return "Product_Number"
            Case "Sort by Product Name"
                Return "Product_Name"
            Case "Sort by Product SKU"
                Return "SKU"
            Case Else
                Return "Product_Name"

        End Select
    End Function

    ''' <summary>
    ''' Returns an operator fragment holding a &lt;value&gt; placeholder for the caller to replace;
    ''' for example, "Starts With" gives " Like '&lt;value&gt;%'", so abc would become " Like
    ''' 'abc%'". The two comparison forms are not quoted and include the bound itself (&gt;= and
    ''' &lt;=).
    ''' </summary>
    Public Function ReturnSearchTypesOperator(ByVal sSearchType As String) As String

        Select Case sSearchType

            Case "Contains"
                Return " Like '%<value>%'"
            Case "Equals"
                Return " = '<value>'"
            Case "Starts With"
                Return " Like '<value>%'"
            Case "Ends With"
                Return " Like '%<value>'"

            Case "Is Greater Than"
                Return " >= <value>"
            Case "Is Less Than"
                Return " <= <value>"

            Case Else
                Return " Like '%<value>%'"

        End Select

    End Function

    Public Function PaymentTypes() As DataTable
        Dim dt As New DataTable

        dt.Columns.Add("PaymentType")

        dt.Rows.Add("American Express")
        dt.Rows.Add("Bank Deposit")
        dt.Rows.Add("Bank Wire")
        dt.Rows.Add("Cash")
        dt.Rows.Add("Check")
        dt.Rows.Add("Cheque")
        dt.Rows.Add("Credit Card")
        dt.Rows.Add("Debit Card")
        dt.Rows.Add("Discover")
        dt.Rows.Add("Gift Certificate")
        dt.Rows.Add("MasterCard")
        dt.Rows.Add("Money Order")
        dt.Rows.Add("Other")
        dt.Rows.Add("Paypal")
        dt.Rows.Add("Visa")

        Return dt

    End Function
    Public Function PaymentTerms() As DataTable
        Dim dt As New DataTable

        dt.Columns.Add("PaymentType")
        dt.Rows.Add("None")
        dt.Rows.Add("On Receipt")
        dt.Rows.Add("COD")
        dt.Rows.Add("1st Month")
        dt.Rows.Add("15th Month")
        dt.Rows.Add("Net - 7")
        dt.Rows.Add("Net - 15")
        dt.Rows.Add("Net - 20")
        dt.Rows.Add("Net - 30")
        dt.Rows.Add("Net - 60")
        dt.Rows.Add("Net - 90")

        Return dt

    End Function
    Public Function YesNo() As DataTable
        Dim dt As New DataTable

        dt.Columns.Add("YesNo")
        dt.Rows.Add("Yes")
        dt.Rows.Add("No")

        Return dt
    End Function

    ''' <summary>
    ''' Returns True only for DBNull.Value itself, so Nothing or an empty string gives False.
    ''' </summary>
    Public Function IsDBNull(ByVal dbvalue As Object) As Boolean

        If dbvalue Is DBNull.Value Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Adds one row for each installed printer name, and the table stays empty when none are
    ''' installed.
    ''' </summary>
    Public Function SystemPrinters() As DataTable
        Dim value As String = ""
        Dim dt As New DataTable("Printers")
        dt.Columns.Add("Printer Name")

        For Each value In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            dt.Rows.Add(value)

        Next

        SystemPrinters = dt

    End Function
    ''' <summary>
    ''' The number for a new invoice: the settings' prefix and next number, which then advances.
    ''' </summary>
    Public Function NewInvoiceNumber() As String
        Dim cSettings As New Settings.csSettings
        cSettings.SelectSettings()
        ' The number is read before the counter advances; with prefix INV and next number 1001,
        ' the result is INV1001 and 1002 is written back.
        NewInvoiceNumber = cSettings.Invoice_Prefix & cSettings.Next_Invoice_Number.ToString
        cSettings.Next_Invoice_Number += 1
        cSettings.UpdateSettings()
    End Function

    Public Function NewCustomerNumber() As String
        Dim cSettings As New Settings.csSettings
        cSettings.SelectSettings()
        ' Same read, build, advance and save pattern as the invoice number, using the customer
        ' prefix and counter.
        NewCustomerNumber = cSettings.Customer_Prefix & cSettings.Next_Customer_Number.ToString
        cSettings.Next_Customer_Number += 1
        cSettings.UpdateSettings()
    End Function

    Public Function NewQuoteNumber() As String
        Dim cSettings As New Settings.csSettings
        cSettings.SelectSettings()
        ' Same read, build, advance and save pattern, using the quote prefix and counter; each
        ' call loads the settings fresh before incrementing.
        NewQuoteNumber = cSettings.Quote_Prefix & cSettings.Next_Quote_Number.ToString
        cSettings.Next_Quote_Number += 1
        cSettings.UpdateSettings()
    End Function
End Module
