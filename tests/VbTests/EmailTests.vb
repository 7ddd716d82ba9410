Imports System.IO

''' <summary>
''' Each fact starts from a fresh database copy, because xUnit builds a new instance of the class,
''' and so runs this constructor, for every test.
''' </summary>
Public Class EmailTests

    Public Sub New()
        TestDatabase.Fresh()
    End Sub

    <Fact>
    Public Sub FailuresGoToErrorNotToTheCallerAndTheFirstOneIsKept()
        Using smtp As New SmtpListener
            Dim cSettings As New Settings.csSettings
            cSettings.SelectSettings()
            ' The listener binds to any free port, so that port is saved into the settings before
            ' any mail is made.
            cSettings.Invoice_Email_Port = smtp.Port
            cSettings.UpdateSettings()
            ' Nothing in this test writes this path. The first send therefore fails, and getting
            ' past SendEmail to the assertion at all shows the failure was not thrown to the
            ' caller.
            Dim sAttachment = Path.Combine(TestDatabase.Folder, "no-such-file.pdf")

            Dim mail As New Email.csEmail With {.sHost = "127.0.0.1", .sEmailFrom = "shop@example.com", .sEmailTo = "buyer@example.com"}
            mail.NewEmail()
            mail.AddAttachment(sAttachment)
            mail.SendEmail()
            Assert.NotEqual("", mail.sError)

            ' No From address: the message can't be made, and that is the error shown.
            Dim noFrom As New Email.csEmail With {.sHost = "127.0.0.1", .sEmailTo = "buyer@example.com"}
            noFrom.NewEmail()
            ' Kept so the later steps can be checked not to overwrite the first error.
            Dim sFirst = noFrom.sError
            Assert.NotEqual("", sFirst)
            ' Attaching the missing file and sending would each fail as well, yet sError must
            ' still hold the From error captured above.
            noFrom.AddAttachment(sAttachment)
            noFrom.SendEmail()
            Assert.Equal(sFirst, noFrom.sError)
            ' The listener records a message only after the DATA step, so an empty list shows
            ' neither message got that far.
            Assert.Empty(smtp.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub AnInvoiceOrQuoteRefusedOnceIsSentAgainThroughTheConfiguredServer()
        Using smtp As New SmtpListener
            Dim cSettings As New Settings.csSettings
            cSettings.SelectSettings()
            ' Both forms get only a recipient and an attachment, so the server, port and From
            ' addresses they send with are the ones saved here.
            cSettings.Invoice_Email_Server = "127.0.0.1"
            cSettings.Invoice_Email_Port = smtp.Port
            cSettings.Invoice_Email_From = "shop@example.com"
            cSettings.Quote_Email_From = "shop@example.com"
            cSettings.UpdateSettings()
            Dim sAttachment = Path.Combine(TestDatabase.Folder, "INV-1.pdf")
            ' Written so the attachment is a real file, unlike the missing one in the first test.
            File.WriteAllText(sAttachment, "%PDF")
            Dim fInvoice As New Email.frmEmailInvoice With {.EMailTo = "buyer@example.com", .Attachment = sAttachment}
            fInvoice.SetProperties("Ann", "1/31/2027", "$10.00", "INV-1")
            Dim fQuote As New Email.frmEmailQuote With {.EMailTo = "buyer@example.com", .Attachment = sAttachment}
            fQuote.SetProperties("Ann", "1/31/2027", "$10.00", "Q-1")
            For Each fEmail As Form In {fInvoice, fQuote}
                ' The listener answers the next MAIL command with 451 and clears the flag, so each
                ' form's first attempt is refused and any retry is accepted.
                smtp.RefuseNext = True
                fEmail.Show()
                ' Until End Using disposes it, the timer closes every message box the send shows,
                ' so the click is not left waiting on a modal box.
                Using TestDatabase.CloseMessageBoxes()
                    CType(fEmail.Controls.Find("tsFormMenu", True).Single, ToolStrip).Items("tsbEdit").PerformClick()
                End Using
                fEmail.Close()
            Next
            ' One stored message per form shows that each refused attempt was followed by a retry
            ' that got through DATA.
            Assert.Equal(2, smtp.Messages.Count)
        End Using
    End Sub

End Class
