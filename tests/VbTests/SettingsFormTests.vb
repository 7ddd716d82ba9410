Imports System.IO
Imports ElmeZa.net

Public Class SettingsFormTests

    Public Sub New()
        TestDatabase.Fresh()
    End Sub

    Private Shared Function OpenSettings() As frmSettings
        Dim f As New frmSettings
        f.Show()
        ' DoEvents lets the form handle its pending load and paint messages before the test reads
        ' its controls.
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>
    ''' Runs the action while a timer closes the message box it shows (under Mono a message box is
    ''' a MessageBoxForm among the open forms).
    ''' </summary>
    Private Shared Sub CloseMessageBoxDuring(ByVal aAction As Action)
        Dim bClosed = False
        ' The action blocks on the form's modal box until a tick closes it; End Using then
        ' disposes the timer so it stops.
        Using t As New Timer With {.Interval = 50}
            AddHandler t.Tick, Sub()
                                   For Each f In Application.OpenForms.Cast(Of Form).ToList
                                       If f.GetType.Name = "MessageBoxForm" Then
                                           f.Close()
                                           ' Set inside the Tick handler; the assertion below
                                           ' fails when the action showed no message box.
                                           bClosed = True
                                       End If
                                   Next
                               End Sub
            t.Start()
            aAction()
        End Using
        Assert.True(bClosed)
    End Sub

    <Fact>
    Public Sub EditedSettingsAreKeptAfterSaveAndReopen()
        Dim f = OpenSettings()
        ' These are the fresh database's values before any edit.
        Assert.Equal("My Company", f.txtCompanyName.Text)
        Assert.Equal("Net - 30", f.cboDefaultPaymentTerms.Text)
        f.txtCompanyName.Text = "Evra Trading"
        f.txtNextInvoiceNumber.Text = "2500"
        f.chkConfirmExit.Checked = True
        f.cboDefaultPaymentTerms.Text = "Net - 60"
        ' Each kind of control is changed: text, a number kept as text, a check box, a combo and a
        ' radio button.
        f.rbTaxRoundDown.Checked = True
        ' tsbEdit saves, and tsbClose must dispose the form, so the one reopened below loads only
        ' from storage.
        f.tsbEdit.PerformClick()
        f.tsbClose.PerformClick()
        Assert.True(f.IsDisposed)

        f = OpenSettings()
        Assert.Equal("Evra Trading", f.txtCompanyName.Text)
        Assert.Equal("2500", f.txtNextInvoiceNumber.Text)
        Assert.True(f.chkConfirmExit.Checked)
        Assert.Equal("Net - 60", f.cboDefaultPaymentTerms.Text)
        Assert.True(f.rbTaxRoundDown.Checked)
        f.Close()

        ' csCalcInvoice reads 1 as "always round down".
        Dim cSettings As New Settings.csSettings
        cSettings.SelectSettings()
        Assert.Equal(1L, cSettings.Round_Setting)
    End Sub

    <Fact>
    Public Sub ReloadShowsTheSavedSettingsAgain()
        Dim f = OpenSettings()
        f.txtCompanyName.Text = "Not saved"
        f.chkConfirmExit.Checked = True
        ' Reload drops the unsaved edits and reads the stored values again.
        f.tsbReload.PerformClick()
        Assert.Equal("My Company", f.txtCompanyName.Text)
        Assert.False(f.chkConfirmExit.Checked)
        f.Close()
    End Sub

    <Fact>
    Public Sub EmailPresetFillsServerAndPort()
        Dim f = OpenSettings()
        ' The presets combo is Private to the form, so it is found by its name.
        Dim cboPresets = CType(f.Controls.Find("cboEmailPresets", True)(0), Infragistics.Win.UltraWinGrid.UltraCombo)
        ' Choosing a preset by its text fills both the server and the port boxes.
        cboPresets.Text = "Gmail"
        Assert.Equal("smtp.gmail.com", f.txtEmailSMTPServer.Text)
        Assert.Equal("587", f.txtEmailServerPort.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub BackupCopiesTheDataFile()
        ' The files already in the backup folder are recorded so the one new file can be picked
        ' out afterwards.
        Dim sBackups = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "EvraTix Backups")
        Directory.CreateDirectory(sBackups)
        Dim sBefore = Directory.GetFiles(sBackups)
        Dim f = OpenSettings()
        ' The backup shows a message box, which the timer closes so the click returns.
        CloseMessageBoxDuring(Sub() f.tsbBackup.PerformClick())
        f.Close()

        Dim sNew = Directory.GetFiles(sBackups).Except(sBefore).ToArray
        Assert.Single(sNew)
        Try
            ' The backup must match the data file byte for byte; Finally deletes it so the folder
            ' is left as it was.
            Assert.Equal(File.ReadAllBytes(Path.Combine(TestDatabase.Folder, "PCInvXE.vdb3")), File.ReadAllBytes(sNew(0)))
        Finally
            File.Delete(sNew(0))
        End Try
    End Sub

    <Fact>
    Public Sub TestEmailReachesTheSavedServer()
        Using smtp As New SmtpListener
            Dim f = OpenSettings()
            f.txtEmailSMTPServer.Text = "127.0.0.1"
            ' The listener's port is typed in and saved before the test button is pressed.
            f.txtEmailServerPort.Text = smtp.Port.ToString
            f.txtEmailInvoiceFrom.Text = "shop@example.com"
            f.tsbEdit.PerformClick()
            ' The test email button is on the third tab.
            f.utcCustomers.Tabs(2).Selected = True
            CloseMessageBoxDuring(Sub() f.cmdTestEmail.PerformClick())
            f.Close()

            Assert.Single(smtp.Messages)
            ' The test message is addressed to the invoice From address set above.
            Assert.Contains("Subject: Test Email from EvraTix XE", smtp.Messages(0))
            Assert.Contains("To: shop@example.com", smtp.Messages(0))
        End Using
    End Sub

End Class
