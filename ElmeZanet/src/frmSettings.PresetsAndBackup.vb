' Handles the settings form's dropdown layout events, e-mail preset and test actions, logo
' selection, and database backup and restore. Each InitializeLayout handler sets up single
' whole-row selection, auto-fit columns and hidden headers, and the template dropdowns also show
' only one column. BackupDatabase copies the shared application-data database into a backups
' folder under the user's documents, gives the copy a time-stamped name and returns that path. The
' backup button and the restore button both call it. Restore calls it before overwriting the live
' database and then ends the process.
Option Explicit On
Imports System.Windows.Forms
Imports System.IO
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinTabControl
Imports ElmeZa.net.TaltaTia

Partial Public Class frmSettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Through WithEvents, this dropdown raises ValueChanged into cboEmailPresets_ValueChanged.
    ''' That handler reads cells 2 and 3 of the selected row, so each preset row must hold the SMTP
    ''' server and port at those positions.
    ''' </summary>
    Private WithEvents cboEmailPresets As Infragistics.Win.UltraWinGrid.UltraCombo

#Region "Default Invoice Tab"

    ''' <summary>
    ''' Columns 0 and 2 to 5 are hidden, so only column 1 shows. The bound data must have at least
    ''' six columns, because a missing index makes the Columns lookup throw during layout.
    ''' </summary>
    Private Sub cboDefaultInvoiceTemplate_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboDefaultInvoiceTemplate.InitializeLayout
        e.Layout.Override.SelectTypeRow = SelectType.Single
        e.Layout.Override.CellClickAction = CellClickAction.RowSelect
        e.Layout.AutoFitStyle = AutoFitStyle.ResizeAllColumns
        e.Layout.Bands(0).ColHeadersVisible = False
        e.Layout.Bands(0).Columns(0).Hidden = True
        e.Layout.Bands(0).Columns(2).Hidden = True
        e.Layout.Bands(0).Columns(3).Hidden = True
        e.Layout.Bands(0).Columns(4).Hidden = True
        e.Layout.Bands(0).Columns(5).Hidden = True
    End Sub

    ''' <summary>
    ''' Uses the same row-select, auto-fit, headerless layout as the template dropdown but leaves
    ''' every column visible.
    ''' </summary>
    Private Sub cboDefaultPaymentType_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboDefaultPaymentType.InitializeLayout
        e.Layout.Override.SelectTypeRow = SelectType.Single
        e.Layout.Override.CellClickAction = CellClickAction.RowSelect
        e.Layout.AutoFitStyle = AutoFitStyle.ResizeAllColumns
        e.Layout.Bands(0).ColHeadersVisible = False
    End Sub

    Private Sub cboDefaultPaymentTerms_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboDefaultPaymentTerms.InitializeLayout
        e.Layout.Override.SelectTypeRow = SelectType.Single
        e.Layout.Override.CellClickAction = CellClickAction.RowSelect
        e.Layout.AutoFitStyle = AutoFitStyle.ResizeAllColumns
        e.Layout.Bands(0).ColHeadersVisible = False
    End Sub

    Private Sub cboDefaultInvoicePrinter_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboDefaultInvoicePrinter.InitializeLayout
        e.Layout.Override.SelectTypeRow = SelectType.Single
        e.Layout.Override.CellClickAction = CellClickAction.RowSelect
        e.Layout.AutoFitStyle = AutoFitStyle.ResizeAllColumns
        e.Layout.Bands(0).ColHeadersVisible = False
    End Sub

    Private Sub cboDefaultStatementPrinter_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboDefaultStatementPrinter.InitializeLayout
        e.Layout.Override.SelectTypeRow = SelectType.Single
        e.Layout.Override.CellClickAction = CellClickAction.RowSelect
        e.Layout.AutoFitStyle = AutoFitStyle.ResizeAllColumns
        e.Layout.Bands(0).ColHeadersVisible = False
    End Sub

    Private Sub cboDefaultEnvelopePrinter_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboDefaultEnvelopePrinter.InitializeLayout
        e.Layout.Override.SelectTypeRow = SelectType.Single
        e.Layout.Override.CellClickAction = CellClickAction.RowSelect
        e.Layout.AutoFitStyle = AutoFitStyle.ResizeAllColumns
        e.Layout.Bands(0).ColHeadersVisible = False
    End Sub

    Private Sub cboDefaultEnvelopeAddress_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboDefaultEnvelopeAddress.InitializeLayout
        e.Layout.Override.SelectTypeRow = SelectType.Single
        e.Layout.Override.CellClickAction = CellClickAction.RowSelect
        e.Layout.AutoFitStyle = AutoFitStyle.ResizeAllColumns
        e.Layout.Bands(0).ColHeadersVisible = False
    End Sub

#End Region

#Region "Default Quote Tab"

    ''' <summary>
    ''' Uses the same layout as the default invoice template dropdown, including the six-column
    ''' requirement, so only column 1 is shown.
    ''' </summary>
    Private Sub cboDefaultQuoteTemplate_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboDefaultQuoteTemplate.InitializeLayout
        e.Layout.Override.SelectTypeRow = SelectType.Single
        e.Layout.Override.CellClickAction = CellClickAction.RowSelect
        e.Layout.AutoFitStyle = AutoFitStyle.ResizeAllColumns
        e.Layout.Bands(0).ColHeadersVisible = False
        e.Layout.Bands(0).Columns(0).Hidden = True
        e.Layout.Bands(0).Columns(2).Hidden = True
        e.Layout.Bands(0).Columns(3).Hidden = True
        e.Layout.Bands(0).Columns(4).Hidden = True
        e.Layout.Bands(0).Columns(5).Hidden = True
    End Sub

    Private Sub cboDefaultQuotePrinter_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboDefaultQuotePrinter.InitializeLayout
        e.Layout.Override.SelectTypeRow = SelectType.Single
        e.Layout.Override.CellClickAction = CellClickAction.RowSelect
        e.Layout.AutoFitStyle = AutoFitStyle.ResizeAllColumns
        e.Layout.Bands(0).ColHeadersVisible = False
    End Sub
#End Region

    Private Sub cboEmailPresets_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboEmailPresets.ValueChanged
        Try
            ' A preset with a blank host changes nothing. Any exception is caught and cleared,
            ' such as one from having no selected row or a null cell, and both text boxes keep
            ' their current values.
            If Trim(cboEmailPresets.SelectedRow.Cells(2).Value.ToString) <> "" Then
                txtEmailSMTPServer.Text = cboEmailPresets.SelectedRow.Cells(2).Value.ToString
                txtEmailServerPort.Text = cboEmailPresets.SelectedRow.Cells(3).Value.ToString
            End If
        Catch
            Err.Clear()
        End Try
    End Sub

    Private Sub cmdSelectImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelectImage.Click
        ' Cancelling the dialog leaves both the path box and the preview unchanged.
        If FileOpenDlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim fileName = FileOpenDlg.FileName

            txtLogoLocation.Text = fileName
            ' Setting ImageLocation makes the PictureBox load the preview from the path itself.
            pbLogo.ImageLocation = fileName
        End If
    End Sub

    Private Sub tsbHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbHelp.Click
        Process.Start("http://help.example")
    End Sub


    Private Sub cmdTestEmail_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTestEmail.Click
        ' The message goes to the same address it is sent from, so the test lands in the
        ' configured invoice-from mailbox. Every field taken from the form is trimmed first.
        Dim newEmail As New Email.csEmail With {.sHost = txtEmailSMTPServer.Text.Trim, .sUserName = txtEmailUserName.Text.Trim, .sPassword = txtEmailPassword.Text.Trim, .sEmailFrom = txtEmailInvoiceFrom.Text.Trim, .sEmailTo = txtEmailInvoiceFrom.Text.Trim, .sSubject = "Test Email from EvraTix XE", .sBody = "If you are reading this the email system is working."}

        newEmail.NewEmail()
        newEmail.SendEmail()

        ' Success is judged only by sError being empty after SendEmail.
        If newEmail.sError <> "" Then
            MessageBox.Show(newEmail.sError.ToString)
        Else
            MessageBox.Show("The test email has been sent please check your inbox.")
        End If

        newEmail = Nothing
    End Sub

    Private Sub tsbReload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbReload.Click
        LoadSettings()
    End Sub

    Private Sub tsbBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbBackup.Click


        ' BackupDatabase returns the exact path it copied to, so the message shows the real file
        ' name. A failed copy is not caught here and propagates out of the click handler.
        Dim backupFile As String = BackupDatabase()

        MessageBox.Show("Backup complete - The backup file can be located here: " & backupFile)
    End Sub

    Private Sub tsbRestoreBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbRestoreBackup.Click


        ' These values are captured before BackupDatabase runs. They name the separate copy that
        ' File.Replace keeps of the live database it overwrites.
        Dim mydate As Date = Date.Now
        Dim unique As Long = Date.Now.ToFileTimeUtc
        ' The current database is copied before the file dialog opens, so a backup exists even if
        ' the user then cancels.
        BackupDatabase()


        Dim fileName As String

        If FileOpenDlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
            fileName = FileOpenDlg.FileName
            txtLogoLocation.Text = fileName
            ' The check looks at the file's extension only, so it must be ".vdb3".
            If Path.GetExtension(fileName) = ".vdb3" Then
                ' File.Replace moves the chosen file into place as the live database, so the file
                ' no longer exists at its original location. It also saves the previous live file
                ' under the backup name built from mydate and unique. The call throws if the live
                ' database file does not already exist.
                File.Replace(fileName, Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\EvraTix\PCInvXE.vdb3", Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\EvraTix Backups\PCInvXE_(" & Month(mydate) & "-" & mydate.Day & "-" & Year(mydate) & "_" & unique & ").vdb3")
                ' End stops the process at once, so the restored database is first opened on the
                ' next start.
                MessageBox.Show("Restore Complete, Invoice Export will now close for the changes to take affect.")
                End
            Else
                MessageBox.Show("The File you selected isn't a valid EvraTix database file.")
            End If
        End If

    End Sub

    Private Function BackupDatabase() As String
        Dim GarnoNex As New GarnoNex.csGlobal
        ' mydate and unique are read once and reused for both the copy and the returned path, so
        ' both refer to the same file. unique is the UTC file-time tick count, which keeps backups
        ' made on the same day from sharing a name.
        Dim mydate As Date = Date.Now
        Dim unique As Long = Date.Now.ToFileTimeUtc
        ' Both branches copy the file the same way; the only difference is that a missing folder
        ' is created first. File.Copy does not overwrite, so it throws if the name already exists
        ' or if the source database is missing.
        If Not IO.Directory.Exists(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\EvraTix Backups") Then

            IO.Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\EvraTix Backups")
            File.Copy(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\EvraTix\PCInvXE.vdb3", Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\EvraTix Backups\PCInvXE_(" & Month(mydate) & "-" & mydate.Day & "-" & Year(mydate) & "_" & unique & ").vdb3")
        Else
            File.Copy(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\EvraTix\PCInvXE.vdb3", Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\EvraTix Backups\PCInvXE_(" & Month(mydate) & "-" & mydate.Day & "-" & Year(mydate) & "_" & unique & ").vdb3")
        End If
        ' The name follows the pattern PCInvXE_(month-day-year_ticks).vdb3. Month and day come
        ' from Month and Day without zero padding, so their width varies.
        Return Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\EvraTix Backups\PCInvXE_(" & Month(mydate) & "-" & mydate.Day & "-" & Year(mydate) & "_" & unique & ").vdb3"
    End Function


    Private Sub Label96_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
