' Shows a form for composing and sending an invoice email. The caller sets EMailTo and Attachment
' first, then calls SetProperties, which loads settings, fills the body template and copies the
' recipient and attachment into the form. Load then shows the sender, subject and filled body, so
' SetProperties must run before the form is shown. Sending builds a csEmail from the settings and
' the current field values, and retries once if the first send fails.
#Region "Imports Statements"
Imports Settings
Imports System
#End Region

Public Class frmEmailInvoice
    Inherits System.Windows.Forms.Form

#Region "Declarations/Setup Region"

    ''' <summary>
    ''' SetProperties replaces this instance with one that has called SelectSettings, and Load and
    ''' the send handler both read from whichever instance is current.
    ''' </summary>
    Private cSettings As New csSettings
    Private sEMailTo As String = ""
    Private sAttachment As String = ""
    Private sBody As String = ""
    ''' <summary>
    ''' Holds the body template with its placeholders filled in. It stays empty until SetProperties
    ''' runs.
    ''' </summary>
    Private sBodyOut As String = ""

    Public WriteOnly Property EMailTo() As String
        Set(ByVal Value As String)
            sEMailTo = Value
        End Set
    End Property

    Public WriteOnly Property Attachment() As String
        Set(ByVal Value As String)
            sAttachment = Value
        End Set
    End Property

#End Region

#Region "Form Control"

    Private Sub frmEmailInvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With cSettings
            txtEmailInvoiceFrom.Text = .Invoice_Email_From
            txtEmailInvoiceSubject.Text = .Invoice_Email_Subject
            txtEmailInvoiceBody.HTMLText = sBodyOut
        End With
    End Sub

    Public Sub SetProperties(ByVal sCustomerName As String, ByVal sDateDue As String, ByVal sBalance As String, ByVal sInvNumber As String)
        cSettings = New csSettings
        cSettings.SelectSettings()
        sBody = cSettings.Invoice_Email_Body
        ' Each Replace call swaps every exact, case-sensitive match in turn. For example, "Invoice
        ' {Invoice_Number}: {Balance_Due}" with "1001" and "150.00" becomes "Invoice 1001:
        ' 150.00".
        sBodyOut = sBody.Replace("{Customer_Name}", sCustomerName.ToString).ToString.Replace("{Date_Due}", sDateDue.ToString).ToString.Replace("{Balance_Due}", sBalance.ToString).ToString.Replace("{Invoice_Number}", sInvNumber.ToString).ToString
        ' Reads the values set through the write-only properties, so those must be assigned before
        ' this call.
        txtEmailInvoiceTo.Text = sEMailTo
        txtEmailInvoiceAttachment.Text = sAttachment
        Me.Text = "Email Invoice to " & sEMailTo
    End Sub

    Private Sub cmdPreviewInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPreviewInvoice.Click
        ' Opens the attachment path with the program the shell associates with that file type.
        System.Diagnostics.Process.Start(txtEmailInvoiceAttachment.Text)
    End Sub

    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub

    Private Sub tsbEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbEdit.Click
        ' Every field is read from the text boxes at click time, so the user's edits are what gets
        ' sent. NewEmail is called before AddAttachment and SendEmail.
        Dim cEMAIL As New csEmail
        cEMAIL.sHost = cSettings.Invoice_Email_Server
        cEMAIL.sUserName = cSettings.Email_Username
        cEMAIL.sPassword = cSettings.Email_Password
        cEMAIL.sEmailFrom = txtEmailInvoiceFrom.Text
        cEMAIL.sEmailTo = txtEmailInvoiceTo.Text
        cEMAIL.sSubject = txtEmailInvoiceSubject.Text
        cEMAIL.sBody = txtEmailInvoiceBody.HTMLText
        cEMAIL.NewEmail()
        cEMAIL.AddAttachment(txtEmailInvoiceAttachment.Text)
        cEMAIL.SendEmail()
        ' A non-empty sError marks a failed send. The retry uses a fresh csEmail so the first
        ' error does not carry over, and only the second attempt's error is shown.
        If cEMAIL.sError <> "" Then
            cEMAIL = New csEmail
            cEMAIL.sHost = cSettings.Invoice_Email_Server
            cEMAIL.sUserName = cSettings.Email_Username
            cEMAIL.sPassword = cSettings.Email_Password
            cEMAIL.sEmailFrom = txtEmailInvoiceFrom.Text
            cEMAIL.sEmailTo = txtEmailInvoiceTo.Text
            cEMAIL.sSubject = txtEmailInvoiceSubject.Text
            cEMAIL.sBody = txtEmailInvoiceBody.HTMLText
            cEMAIL.NewEmail()
            cEMAIL.AddAttachment(txtEmailInvoiceAttachment.Text)
            cEMAIL.SendEmail()
            If cEMAIL.sError <> "" Then
                MessageBox.Show(cEMAIL.sError.ToString)
            Else
                MessageBox.Show("Email sent.")
            End If
        Else
            MessageBox.Show("Email sent.")
        End If
    End Sub

#End Region

End Class
