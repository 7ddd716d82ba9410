#Region "Imports Statements"
Imports Settings
Imports System
#End Region

''' <summary>
''' E-mails a customer's statement, the sibling of frmEmailInvoice: it takes the settings'
''' Statement_Email_From, _Subject and _Body, whose {Customer_Name}, {Balance_Due} and
''' {Customer_Number} are filled by SetProperties, and sends through csEmail.
''' </summary>
Public Class frmEmailStatement
    Inherits System.Windows.Forms.Form

#Region "Declarations/Setup Region"

    Private cSettings As New csSettings
    Private sEMailTo As String = ""
    Private sAttachment As String = ""
    Private sBodyOut As String = ""

    ''' <summary>
    ''' Each form gets its own csSettings here, but SetProperties replaces it with one it has loaded
    ''' through SelectSettings, so Load and the send handler read the loaded values only when
    ''' SetProperties ran first.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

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

    ''' <summary>
    ''' Load fills From, Subject and the body from the settings and from sBodyOut. Anything typed
    ''' into these boxes afterwards is what tsbEdit_Click sends, so the settings only give the
    ''' starting text.
    ''' </summary>
    Private Sub frmEmailStatement_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With cSettings
            txtEmailStatementFrom.Text = .Statement_Email_From
            txtEmailStatementSubject.Text = .Statement_Email_Subject
            txtEmailStatementBody.HTMLText = sBodyOut
        End With
    End Sub

    ''' <summary>
    ''' Set EMailTo and Attachment before calling this, and call it before Show.
    ''' </summary>
    Public Sub SetProperties(ByVal sCustomerName As String, ByVal sBalance As String, ByVal sCustomerNumber As String)
        cSettings = New csSettings
        cSettings.SelectSettings()
        ' Each Replace swaps every occurrence and matches case exactly, so a placeholder spelled
        ' differently stays in the text. For example, "Dear {Customer_Name}, you owe
        ' {Balance_Due}" with a name of "X" and a balance of "12.50" becomes "Dear X, you owe
        ' 12.50".
        sBodyOut = cSettings.Statement_Email_Body.Replace("{Customer_Name}", sCustomerName).Replace("{Balance_Due}", sBalance).Replace("{Customer_Number}", sCustomerNumber)
        ' EMailTo and Attachment are copied into the boxes only here, so values set after this
        ' call never reach the form.
        txtEmailStatementTo.Text = sEMailTo
        txtEmailStatementAttachment.Text = sAttachment
        Me.Text = "Email Statement to " & sEMailTo
    End Sub

    Private Sub cmdPreviewStatement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPreviewStatement.Click
        ' The path is opened through the shell, so the file type's default program shows the
        ' statement.
        System.Diagnostics.Process.Start(txtEmailStatementAttachment.Text)
    End Sub

    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sends the statement. Server, user name and password come from the settings loaded in
    ''' SetProperties, and the rest comes from the boxes. The calls run in csEmail's order: NewEmail
    ''' builds the message, and AddAttachment and SendEmail do nothing once sError is set.
    ''' </summary>
    Private Sub tsbEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbEdit.Click
        Dim cEMAIL As New csEmail
        cEMAIL.sHost = cSettings.Invoice_Email_Server
        cEMAIL.sUserName = cSettings.Email_Username
        cEMAIL.sPassword = cSettings.Email_Password
        cEMAIL.sEmailFrom = txtEmailStatementFrom.Text
        cEMAIL.sEmailTo = txtEmailStatementTo.Text
        cEMAIL.sSubject = txtEmailStatementSubject.Text
        cEMAIL.sBody = txtEmailStatementBody.HTMLText
        cEMAIL.NewEmail()
        cEMAIL.AddAttachment(txtEmailStatementAttachment.Text)
        cEMAIL.SendEmail()
        ' Any failure while building, attaching or sending shows as its message, and the window
        ' stays open either way.
        If cEMAIL.sError <> "" Then
            MessageBox.Show(cEMAIL.sError.ToString)
        Else
            MessageBox.Show("Email sent.")
        End If
    End Sub

#End Region

End Class
