''' <summary>
''' Acts as the main window that hosts the company dashboard as an MDI child. On load it migrates
''' data from the install folder to the shared application-data folder when an upgrade is detected,
''' makes sure the backup and data folders exist, and then creates and maximizes the single company
''' form. Most toolbar buttons only select a tab on that form's dashboard control by its key. Load
''' must therefore run before any of those buttons. Settings and the exit screen open as modal
''' dialogs, while the import tools open as modeless windows.
''' </summary>
Public Class frmMain

    Public fmComp As frmCompany
    Public fmCust As frmCustomers
    Public sVersion As String = "2.93"
    Public bCustomer As Boolean = False

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PureComponents.ActionSet.Licensing.RunTimeLicenseKey = "YOUR-LICENSE-KEY"
        PureComponents.EntrySet.Licensing.RunTimeLicenseKey = "YOUR-LICENSE-KEY"

        pnLeft.BackColor = Color.FromArgb(120, 120, 120)

        ' A marker file beside the executable, with no copy under common application data, signals
        ' the older install layout. The database, the marker and invexp.txt are then copied with
        ' overwrite, the upgrade program is started, and End stops the process before the rest of
        ' Load runs.
        If System.IO.File.Exists(System.AppDomain.CurrentDomain.BaseDirectory.ToString & "EvraTix.txt") = True Then
            If System.IO.File.Exists(System.Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\EvraTix\EvraTix.txt") = False Then
                MessageBox.Show("EvraTix has detected an upgrade from version 2.90 or lower. EvraTix needs to close to complete the upgrade.")
                System.IO.Directory.CreateDirectory(System.Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\EvraTix")
                System.IO.File.Copy(System.AppDomain.CurrentDomain.BaseDirectory.ToString & "Data\PCInvXE.vdb3", System.Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\EvraTix\PCInvXE.vdb3", True)
                System.IO.File.Copy(System.AppDomain.CurrentDomain.BaseDirectory.ToString & "EvraTix.txt", System.Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\EvraTix\EvraTix.txt", True)
                System.IO.File.Copy(System.AppDomain.CurrentDomain.BaseDirectory.ToString & "invexp.txt", System.Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\EvraTix\invexp.txt", True)
                System.Diagnostics.Process.Start(System.AppDomain.CurrentDomain.BaseDirectory.ToString & "Inv_Exp_Database_Upgrade.exe")
                End
            End If

        End If

        If System.IO.Directory.Exists(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\EvraTix Backups") = False Then
            System.IO.Directory.CreateDirectory(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\EvraTix Backups")
        End If

        ' This only runs when the folder is absent, and the copy does not overwrite. An existing
        ' database is never replaced here, and a folder without the database gets no copy.
        If System.IO.Directory.Exists(System.Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\EvraTix") = False Then
            System.IO.Directory.CreateDirectory(System.Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\EvraTix")
            System.IO.File.Copy(System.AppDomain.CurrentDomain.BaseDirectory.ToString & "Data\PCInvXE.vdb3", System.Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\EvraTix\PCInvXE.vdb3")
        End If

        ' The existing company form is reused if one is already set. A new one becomes a child of
        ' this window through MdiParent.
        If IsNothing(fmComp) = True Then
            fmComp = New frmCompany
            fmComp.MdiParent = Me
        End If

        ' The child gets a reference back to this form before it is shown.
        fmComp.fMain = Me
        fmComp.Show()
        fmComp.WindowState = FormWindowState.Maximized
        fmComp.WindowState = FormWindowState.Normal
        fmComp.WindowState = FormWindowState.Maximized

        Dim cG As New GarnoNex.csGlobal

        ' The label is derived by collapsing doubled backslashes, stripping the "Data Source = "
        ' prefix and appending the database file name. For example, "Data Source = C:\\Data\\"
        ' becomes "C:\Data\PCInvXE.vdb3". Conn is therefore expected to end with a path separator.
        Me.Label2.Text = "Current Data File = " & cG.Conn.Replace("\\", "\").Replace("Data Source = ", "").ToString & "PCInvXE.vdb3"
        Call ChildFormsList()

    End Sub

    Private Sub cmdCompany_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub tsbCompanyInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCompanyInfo.Click

        ' ShowDialog blocks until the settings window closes.
        Dim cf As New frmSettings
        cf.ShowDialog()
        cf = Nothing

    End Sub

    ''' <summary>
    ''' End runs only after the modal dialog closes. It terminates the process without raising the
    ''' usual form closing events.
    ''' </summary>
    Private Sub ToolStripButton9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbExit.Click

        Dim f As New frmShowAds
        f.ShowDialog()
        End

    End Sub

    Private Sub tsbCustomers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCustomers.Click
        ' The tab is found by its key on the company form's dashboard. This depends on fmComp
        ' having been created in Load.
        Me.fmComp.utcDashboard.Tabs("Customers").Selected = True
    End Sub

    Private Sub fMdiChildren(ByVal sForm As String)

    End Sub


    Public Sub ChildFormsList()

    End Sub

    Private Sub tsCompanySettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim cf As New frmSettings
        cf.ShowDialog()
        cf = Nothing
    End Sub

    Private Sub lvActiveForms_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
        Catch ex As Exception

        End Try
    End Sub

    Private Sub tsbInventory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbInventory.Click
        Me.fmComp.utcDashboard.Tabs("Products").Selected = True
    End Sub

    Private Sub tsbInvoices_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbInvoices.Click
        Me.fmComp.utcDashboard.Tabs("Invoices").Selected = True
    End Sub

    Private Sub tsbReporting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbReporting.Click

        fmComp.utcDashboard.Tabs("Reporting").Selected = True
    End Sub

    ''' <summary>
    ''' Builds the window title from a fixed prefix, the company ID and sVersion. For example,
    ''' company ID 42 gives a title ending in "42 - 2.93".
    ''' </summary>
    Sub CheckRegistration()

        Dim clR As New csRegistration
        Dim bNew As Boolean = False
        Dim iCompanyId As Long = 0
        ' The ID is turned into text and then implicitly converted back to Long. A non-numeric ID
        ' throws here.
        iCompanyId = clR.GetCompanyID.ToString
        Me.Text = "EvraTix XE Lite " & iCompanyId.ToString & " - " & sVersion
        bNew = clR.IsNew

    End Sub

    Private Sub tsbHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbHelp.Click
        Process.Start("http://forum.example")
    End Sub

    Private Sub tsbQuotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbQuotes.Click

        fmComp.utcDashboard.Tabs("Quotes / Proposals").Selected = True

    End Sub

    Private Sub tsbCheckforUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCheckforUpdate.Click

        MessageBox.Show("Here we would check for an update.")

    End Sub

    ''' <summary>
    ''' The import form is shown modeless and without an owner, so it stays open independently of
    ''' this window.
    ''' </summary>
    Private Sub ImportCustomersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportCustomersToolStripMenuItem.Click

        Dim f As New ImportCustomers.frmImportCustomers
        f.Show()

    End Sub

    ''' <summary>
    ''' As with customers, the product import runs in its own modeless window.
    ''' </summary>
    Private Sub ImportProductsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportProductsToolStripMenuItem.Click

        Dim f As New ImportProducts.frmImportProducts
        f.Show()

    End Sub
End Class
