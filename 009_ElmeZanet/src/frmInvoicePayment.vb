Public Class frmInvoicePayment
    Inherits System.Windows.Forms.Form

    Private lCustomerID As Long
    Private lPaymentID As Long
    Private decAmountDue As Decimal
    Private dtPaymentTypes As DataTable

    Public WriteOnly Property Customer_ID() As Long
        Set(ByVal value As Long)
            lCustomerID = value
        End Set
    End Property

    Public WriteOnly Property Payment_ID() As Long
        Set(ByVal value As Long)
            lPaymentID = value
        End Set
    End Property

    Public WriteOnly Property AmountDue() As Decimal
        Set(ByVal value As Decimal)
            decAmountDue = value
        End Set
    End Property

    Public WriteOnly Property PaymentTypes() As DataTable
        Set(ByVal value As DataTable)
            dtPaymentTypes = value
        End Set
    End Property

End Class
