Imports System.IO

Public Class EmailTests

    Public Sub New()
        TestDatabase.Fresh()
    End Sub

    Private Shared Sub UseSmtpPort(ByVal iPort As Integer)
        Dim cSettings As New Settings.csSettings
        cSettings.SelectSettings()
        cSettings.Invoice_Email_Port = iPort
        cSettings.UpdateSettings()
    End Sub

    <Fact>
    Public Sub EmailWithAttachmentReachesTheSmtpServerOfTheSettings()
        Using smtp As New SmtpListener
            UseSmtpPort(smtp.Port)
            Dim sAttachment = Path.Combine(TestDatabase.Folder, "Invoice Reports", "mail-test.txt")
            File.WriteAllText(sAttachment, "attached text")
            Dim mail As New Email.csEmail With {.sHost = "127.0.0.1", .sEmailFrom = "shop@example.com", .sEmailTo = "buyer@example.com", .sSubject = "Your invoice", .sBody = "<p>Invoice INV-1</p>"}
            mail.NewEmail()
            mail.AddAttachment(sAttachment)
            mail.SendEmail()
            Assert.Equal("", mail.sError)
            Assert.Single(smtp.Messages)
            Assert.Contains("Subject: Your invoice", smtp.Messages(0))
            Assert.Contains("text/html", smtp.Messages(0))
            Assert.Contains("mail-test.txt", smtp.Messages(0))
        End Using
    End Sub

    <Fact>
    Public Sub FailuresGoToErrorNotToTheCaller()
        Using smtp As New SmtpListener
            UseSmtpPort(smtp.Port)
            Dim mail As New Email.csEmail With {.sHost = "127.0.0.1", .sEmailFrom = "shop@example.com", .sEmailTo = "buyer@example.com"}
            mail.NewEmail()
            mail.AddAttachment(Path.Combine(TestDatabase.Folder, "no-such-file.pdf"))
            mail.SendEmail()
            Assert.NotEqual("", mail.sError)
            Assert.Empty(smtp.Messages)
        End Using
    End Sub

End Class
