Partial Public Class frmQuote
    Inherits System.Windows.Forms.Form

    Private fCompany As frmCompany
    Private fCustomer As frmCustomerDetail
    Private lQuoteID As Long

    Public WriteOnly Property Company() As frmCompany
        Set(ByVal value As frmCompany)
            fCompany = value
        End Set
    End Property

    Public WriteOnly Property Customer() As frmCustomerDetail
        Set(ByVal value As frmCustomerDetail)
            fCustomer = value
        End Set
    End Property

    Public WriteOnly Property QuoteID() As Long
        Set(ByVal value As Long)
            lQuoteID = value
        End Set
    End Property

    Public Sub SetDefaults()

    End Sub

End Class
