Imports System.IO

Public Class EmailTests

    Public Sub New()
        TestDatabase.Fresh()
    End Sub

    <Fact>
    Public Sub FailuresGoToErrorNotToTheCallerAndTheFirstOneIsKept()
        Using smtp As New SmtpListener
            Dim cSettings As New Settings.csSettings
            cSettings.SelectSettings()
            cSettings.Invoice_Email_Port = smtp.Port
            cSettings.UpdateSettings()
            Dim sAttachment = Path.Combine(TestDatabase.Folder, "no-such-file.pdf")

            Dim mail As New Email.csEmail With {.sHost = "127.0.0.1", .sEmailFrom = "shop@example.com", .sEmailTo = "buyer@example.com"}
            mail.NewEmail()
            mail.AddAttachment(sAttachment)
            mail.SendEmail()
            Assert.NotEqual("", mail.sError)

            ' No From address: the message can't be made, and that is the error shown.
            Dim noFrom As New Email.csEmail With {.sHost = "127.0.0.1", .sEmailTo = "buyer@example.com"}
            noFrom.NewEmail()
            Dim sFirst = noFrom.sError
            Assert.NotEqual("", sFirst)
            noFrom.AddAttachment(sAttachment)
            noFrom.SendEmail()
            Assert.Equal(sFirst, noFrom.sError)
            Assert.Empty(smtp.Messages)
        End Using
    End Sub

End Class
