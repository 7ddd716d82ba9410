''' <summary>
''' A form that composes and sends a quote email with one attachment. The caller sets EMailTo and
''' Attachment, then calls SetProperties, which loads settings, fills placeholders in the body and
''' copies the recipient and attachment into the text boxes. Load later adds the sender, subject and
''' filled body, so SetProperties must run before the form is shown. The send button builds the
''' message from the current text boxes, so user edits are what gets sent.
''' </summary>
Public Class frmEmailQuote
    ''' <summary>
    ''' Replaced and loaded in SetProperties; Load and the send handler both read this instance.
    ''' </summary>
    Dim cSettings As New Settings.csSettings
    Dim sEMailTo As String = ""
    Dim sAttachment As String = ""
    Dim sBody As String = ""
    ''' <summary>
    ''' Stays empty until SetProperties runs, so a form shown without that call opens with an empty
    ''' body.
    ''' </summary>
    Dim sBodyOut As String = ""
    Public WriteOnly Property EMailTo() As String
        Set(ByVal value As String)
            sEMailTo = value
        End Set
    End Property
    Public WriteOnly Property Attachment() As String
        Set(ByVal value As String)
            sAttachment = value
        End Set
    End Property
    Private Sub frmEmailQuote_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With cSettings
            txtEmailQuoteFrom.Text = .Quote_Email_From
            txtEmailQuoteSubject.Text = .Quote_Email_Subject
            txtEmailQuoteBody.HTMLText = sBodyOut
        End With
    End Sub
    Public Sub SetProperties(ByVal sCustomerName As String, ByVal sDateDue As String, ByVal sBalance As String, ByVal sInvNumber As String)
        cSettings = New Settings.csSettings
        cSettings.SelectSettings()
        sBody = cSettings.Quote_Email_Body
        ' Replace is case-sensitive and leaves unmatched tokens as they are, e.g. "Dear
        ' {Customer_Name}, quote {Quote_Number}" with "A. Buyer" and "1042" gives "Dear A. Buyer,
        ' quote 1042". A Nothing argument throws on ToString.
        sBodyOut = sBody.Replace("{Customer_Name}", sCustomerName.ToString()).ToString().Replace("{Date_Due}", sDateDue.ToString()).ToString().Replace("{Balance_Due}", sBalance.ToString()).ToString().Replace("{Quote_Number}", sInvNumber.ToString()).ToString()
        ' Copies the field values at this moment, so EMailTo or Attachment set after this call
        ' never reach the text boxes.
        txtEmailQuoteTo.Text = sEMailTo
        txtEmailQuoteAttachment.Text = sAttachment
        Me.Text = "Email Quote to " & sEMailTo & ""
    End Sub
    Private Sub cmdPreviewQuote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPreviewQuote.Click
        ' Opens the attachment path with whatever program is associated with that file.
        Process.Start(txtEmailQuoteAttachment.Text)
    End Sub
    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub
    Private Sub tsbEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbEdit.Click
        ' Settings supply the server and credentials; the text boxes supply the rest. Success is
        ' judged only by sError being empty.
        Dim cEmail As New Email.csEmail
        With cEmail
            .sHost = cSettings.Invoice_Email_Server
            .sUserName = cSettings.Email_Username
            .sPassword = cSettings.Email_Password
            .sEmailFrom = txtEmailQuoteFrom.Text
            .sEmailTo = txtEmailQuoteTo.Text
            .sSubject = txtEmailQuoteSubject.Text
            .sBody = txtEmailQuoteBody.HTMLText
            .NewEmail()
            .AddAttachment(txtEmailQuoteAttachment.Text)
            .SendEmail()
            ' Any non-empty sError sends the whole message again through the configured server.
            ' Only the second attempt's result is shown.
            If .sError <> "" Then
                Dim cEmail2 As New Email.csEmail
                cEmail2.sHost = cSettings.Invoice_Email_Server
                cEmail2.sUserName = cSettings.Email_Username
                cEmail2.sPassword = cSettings.Email_Password
                cEmail2.sEmailFrom = txtEmailQuoteFrom.Text
                cEmail2.sEmailTo = txtEmailQuoteTo.Text
                cEmail2.sSubject = txtEmailQuoteSubject.Text
                cEmail2.sBody = txtEmailQuoteBody.HTMLText
                cEmail2.NewEmail()
                cEmail2.AddAttachment(txtEmailQuoteAttachment.Text)
                cEmail2.SendEmail()
                If cEmail2.sError <> "" Then
                    MessageBox.Show(cEmail2.sError.ToString)
                Else
                    MessageBox.Show("Email sent.")
                End If
            Else
                MessageBox.Show("Email sent.")
            End If
        End With
    End Sub
End Class
