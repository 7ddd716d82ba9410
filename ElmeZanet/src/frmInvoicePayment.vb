Imports Invoices
Imports InvoicePayments

''' <summary>
''' Adds or edits one payment. For a new payment give Customer_ID (and Invoice_ID when the
''' invoice is known); to edit one give Payment_ID. The user picks the invoice, type, date, amount
''' and reference; on save the payment goes through csInvoicePayments and the invoice's payments
''' and balance follow.
''' </summary>
Public Class frmInvoicePayment
    Inherits System.Windows.Forms.Form

    Private lCustomerID As Long
    Private lInvoiceID As Long
    Private cPayment As New csInvoicePayments

    Friend WithEvents cboInvoice As New Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cboPaymentType As New Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents dtPaymentDate As New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents txtAmount As New Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents txtReference As New TextBox
    Friend WithEvents cmdSave As New Button
    Friend WithEvents cmdCancel As New Button

    Public Sub New()
        Dim sLabels() As String = {"Invoice", "Payment Type", "Date", "Amount", "Reference"}
        Dim ctlFields() As Control = {cboInvoice, cboPaymentType, dtPaymentDate, txtAmount, txtReference}
        For i As Integer = 0 To ctlFields.Length - 1
            Controls.Add(New Label With {.Text = sLabels(i), .Location = New Point(12, 15 + i * 30), .Size = New Size(90, 20)})
            ctlFields(i).Location = New Point(105, 12 + i * 30)
            ctlFields(i).Size = New Size(200, 21)
            Controls.Add(ctlFields(i))
        Next
        cmdSave.Text = "Save Payment"
        cmdSave.Location = New Point(105, 170)
        cmdSave.Size = New Size(95, 25)
        cmdCancel.Text = "Cancel"
        cmdCancel.Location = New Point(210, 170)
        cmdCancel.DialogResult = DialogResult.Cancel
        Controls.Add(cmdSave)
        Controls.Add(cmdCancel)
        AcceptButton = cmdSave
        CancelButton = cmdCancel
        ClientSize = New Size(320, 210)
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterParent
        Text = "Payment"
        dtPaymentDate.Value = Today
    End Sub

    Public WriteOnly Property Customer_ID() As Long
        Set(ByVal value As Long)
            lCustomerID = value
        End Set
    End Property

    Public WriteOnly Property Invoice_ID() As Long
        Set(ByVal value As Long)
            lInvoiceID = value
        End Set
    End Property

    ''' <summary>
    ''' Loads the payment to edit, with its customer and invoice.
    ''' </summary>
    Public WriteOnly Property Payment_ID() As Long
        Set(ByVal value As Long)
            cPayment = New csInvoicePayments
            cPayment.Payment_ID = value
            cPayment.SelectPayments()
            lCustomerID = cPayment.Customer_ID
            lInvoiceID = cPayment.Invoice_ID
            dtPaymentDate.Value = cPayment.Payment_Date
            txtReference.Text = cPayment.Reference
            Text = "Edit Payment"
        End Set
    End Property

    ''' <summary>
    ''' The amount offered for a new payment; an edited payment shows its own amount.
    ''' </summary>
    Public WriteOnly Property AmountDue() As Decimal
        Set(ByVal value As Decimal)
            If cPayment.Payment_ID = 0 Then
                txtAmount.Value = value
            Else
                txtAmount.Value = cPayment.Amount
            End If
        End Set
    End Property

    Public WriteOnly Property PaymentTypes() As DataTable
        Set(ByVal value As DataTable)
            cboPaymentType.DataSource = value
        End Set
    End Property

    Private Sub frmInvoicePayment_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The customer's invoices to choose from; the one given is preselected.
        Dim cCustInv As New csInvCustomers
        cCustInv.CustomerID = lCustomerID
        cCustInv.SelectAllCustomerInvoices()
        cboInvoice.DisplayMember = "Invoice Number"
        cboInvoice.ValueMember = "Invoice_ID"
        cboInvoice.DataSource = cCustInv.CustInvOut
        If lInvoiceID <> 0 Then cboInvoice.Value = lInvoiceID
        If cPayment.Payment_ID <> 0 Then
            cboPaymentType.Value = cPayment.Payment_Type
            txtAmount.Value = cPayment.Amount
        End If
    End Sub

    Private Sub cboInvoice_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboInvoice.InitializeLayout
        e.Layout.Bands(0).Columns(0).Hidden = True
        e.Layout.Bands(0).Columns(1).Hidden = True
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        If cboInvoice.Value Is Nothing OrElse txtAmount.Value <= 0 Then
            MessageBox.Show("Please pick the invoice and enter the amount of the payment.", "Payment", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        With cPayment
            .Customer_ID = lCustomerID
            .Invoice_ID = CLng(cboInvoice.Value)
            .Payment_Type = cboPaymentType.Text
            .Payment_Date = CDate(dtPaymentDate.Value)
            .Amount = txtAmount.Value
            .Reference = txtReference.Text
            If .Payment_ID = 0 Then .InsertPayments() Else .UpdatePayments()
            If .ErrorReturn <> "" Then
                MessageBox.Show(.ErrorReturn)
                Exit Sub
            End If
        End With
        UpdateInvoiceBalance(cPayment.Invoice_ID)
        ' A payment moved to another invoice leaves the first one to be worked out again too.
        If lInvoiceID <> 0 AndAlso lInvoiceID <> cPayment.Invoice_ID Then UpdateInvoiceBalance(lInvoiceID)
        DialogResult = DialogResult.OK
        Close()
    End Sub

    ''' <summary>
    ''' Works out the invoice's payments and balance from its lines and payments and saves them, with
    ''' the status InvoiceStatus gives.
    ''' </summary>
    Friend Shared Sub UpdateInvoiceBalance(ByVal lInvoiceID As Long)
        Dim cInvoice As New csInvoice
        cInvoice.Invoice_ID = lInvoiceID
        cInvoice.SelectInvoices()
        Dim cInvCalc As New csCalcInvoice
        cInvCalc.Tax_Rate = cInvoice.Tax_Rate
        cInvCalc.Tax_Rate2 = cInvoice.Tax_Rate2
        cInvCalc.Shipping = cInvoice.Shipping
        cInvCalc.Invoice_ID = lInvoiceID
        cInvoice.Payments = cInvCalc.Payments
        cInvoice.BalanceDue = cInvCalc.BalanceDue
        cInvoice.Status = InvoiceStatus(cInvoice.Status, cInvoice.Payments, cInvoice.BalanceDue)
        cInvoice.UpdateInvoices()
    End Sub

    ''' <summary>
    ''' An invoice that is not voided is Paid once payments leave nothing to pay, else Pending.
    ''' </summary>
    Friend Shared Function InvoiceStatus(ByVal sStatus As String, ByVal decPayments As Decimal, ByVal decBalanceDue As Decimal) As String
        If sStatus = "Voided" Then Return sStatus
        If decPayments > 0 AndAlso decBalanceDue <= 0 Then
            Return "Paid"
        Else
            Return "Pending"
        End If
    End Function

End Class
