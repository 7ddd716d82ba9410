Partial Public Class frmInvoice
    Inherits System.Windows.Forms.Form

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

    Public WriteOnly Property CustomerID() As Long
        Set(ByVal value As Long)
            lCustomerID = value
        End Set
    End Property

    Public WriteOnly Property InvoiceID() As Long
        Set(ByVal value As Long)
            lInvoiceID = value
        End Set
    End Property

    Public Sub SetDefaults()

    End Sub

End Class
