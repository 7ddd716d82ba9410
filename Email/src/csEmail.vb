Imports System.Net.Mail

''' <summary>
''' An HTML e-mail sent over SMTP to sHost, on the port and with the SSL choice the settings
''' give. Set the fields, then NewEmail, AddAttachment and SendEmail. The first failure is kept in
''' sError and never thrown; "" means the message went.
''' </summary>
Public Class csEmail

    Public sHost As String = ""
    Public sUserName As String = ""
    Public sPassword As String = ""
    Public sEmailFrom As String = ""
    Public sEmailTo As String = ""
    Public sSubject As String = ""
    Public sBody As String = ""
    Public sError As String = ""

    Private mMessage As MailMessage

    Public Sub NewEmail()
        Try
            mMessage = New MailMessage(sEmailFrom, sEmailTo, sSubject, sBody)
            mMessage.IsBodyHtml = True
        Catch ex As Exception
            sError = ex.Message
        End Try
    End Sub

    Public Sub AddAttachment(ByVal sFile As String)
        If sError <> "" Then Exit Sub
        Try
            mMessage.Attachments.Add(New Attachment(sFile))
        Catch ex As Exception
            sError = ex.Message
        End Try
    End Sub

    Public Sub SendEmail()
        If sError <> "" Then Exit Sub
        Try
            Dim cSettings As New Settings.csSettings
            cSettings.SelectSettings()
            Dim client As New SmtpClient(sHost)
            If cSettings.Invoice_Email_Port > 0 Then client.Port = CInt(cSettings.Invoice_Email_Port)
            client.EnableSsl = cSettings.SMTP_SSL
            If sUserName <> "" Then client.Credentials = New System.Net.NetworkCredential(sUserName, sPassword)
            client.Send(mMessage)
        Catch ex As Exception
            sError = ex.Message
        Finally
            ' Mono's MailMessage.Dispose leaves the attachment files open, so each is closed here.
            For Each aAttachment As Attachment In mMessage.Attachments
                aAttachment.Dispose()
            Next
            mMessage.Dispose()
        End Try
    End Sub

End Class
