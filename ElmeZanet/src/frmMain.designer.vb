<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.pnLeft = New System.Windows.Forms.Panel
        Me.pnLeftForms = New System.Windows.Forms.Panel
        Me.pnAds = New System.Windows.Forms.Panel
        Me.wbAds = New System.Windows.Forms.WebBrowser
        Me.pnLeftFormsHeader = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.pnLeftToday = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.pnLeftTodayHeader = New System.Windows.Forms.Panel
        Me.lblToday = New System.Windows.Forms.Label
        Me.pnLeftTip = New System.Windows.Forms.Panel
        Me.pnLeftWelcomeAll = New System.Windows.Forms.Panel
        Me.pnLeftLastLogin = New System.Windows.Forms.Panel
        Me.pnLeftWelcome = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.img1616 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.pnHeader = New System.Windows.Forms.Panel
        Me.tsMain = New System.Windows.Forms.ToolStrip
        Me.tsbCompanyInfo = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbCustomers = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbInventory = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbInvoices = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbQuotes = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbReporting = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbTools = New System.Windows.Forms.ToolStripDropDownButton
        Me.tsbCheckforUpdate = New System.Windows.Forms.ToolStripMenuItem
        Me.CheckForUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImportCustomersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImportProductsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExportCustomersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExportProductsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SwitchCompanyFilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tsbExit = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbHelp = New System.Windows.Forms.ToolStripButton
        Me.pnLeft.SuspendLayout()
        Me.pnLeftForms.SuspendLayout()
        Me.pnAds.SuspendLayout()
        Me.pnLeftFormsHeader.SuspendLayout()
        Me.pnLeftToday.SuspendLayout()
        Me.pnLeftTodayHeader.SuspendLayout()
        Me.pnLeftWelcomeAll.SuspendLayout()
        Me.pnLeftWelcome.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.pnHeader.SuspendLayout()
        Me.tsMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnLeft
        '
        Me.pnLeft.BackColor = System.Drawing.Color.DimGray
        Me.pnLeft.Controls.Add(Me.pnLeftForms)
        Me.pnLeft.Controls.Add(Me.pnLeftToday)
        Me.pnLeft.Controls.Add(Me.pnLeftTip)
        Me.pnLeft.Controls.Add(Me.pnLeftWelcomeAll)
        Me.pnLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnLeft.Location = New System.Drawing.Point(0, 79)
        Me.pnLeft.Name = "pnLeft"
        Me.pnLeft.Padding = New System.Windows.Forms.Padding(5)
        Me.pnLeft.Size = New System.Drawing.Size(200, 506)
        Me.pnLeft.TabIndex = 2
        Me.pnLeft.Visible = False
        '
        'pnLeftForms
        '
        Me.pnLeftForms.Controls.Add(Me.pnAds)
        Me.pnLeftForms.Controls.Add(Me.pnLeftFormsHeader)
        Me.pnLeftForms.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnLeftForms.Location = New System.Drawing.Point(5, 212)
        Me.pnLeftForms.Name = "pnLeftForms"
        Me.pnLeftForms.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.pnLeftForms.Size = New System.Drawing.Size(190, 259)
        Me.pnLeftForms.TabIndex = 3
        '
        'pnAds
        '
        Me.pnAds.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnAds.Controls.Add(Me.wbAds)
        Me.pnAds.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnAds.Location = New System.Drawing.Point(0, 36)
        Me.pnAds.Name = "pnAds"
        Me.pnAds.Size = New System.Drawing.Size(190, 223)
        Me.pnAds.TabIndex = 2
        '
        'wbAds
        '
        Me.wbAds.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbAds.Location = New System.Drawing.Point(0, 0)
        Me.wbAds.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbAds.Name = "wbAds"
        Me.wbAds.Size = New System.Drawing.Size(190, 223)
        Me.wbAds.TabIndex = 0
        Me.wbAds.Url = New System.Uri("http://w", System.UriKind.Absolute)
        '
        'pnLeftFormsHeader
        '
        Me.pnLeftFormsHeader.BackgroundImage = CType(resources.GetObject("pnLeftFormsHeader.BackgroundImage"), System.Drawing.Image)
        Me.pnLeftFormsHeader.Controls.Add(Me.Label3)
        Me.pnLeftFormsHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnLeftFormsHeader.Location = New System.Drawing.Point(0, 5)
        Me.pnLeftFormsHeader.Name = "pnLeftFormsHeader"
        Me.pnLeftFormsHeader.Size = New System.Drawing.Size(190, 31)
        Me.pnLeftFormsHeader.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(35, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 20)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Supporters"
        '
        'pnLeftToday
        '
        Me.pnLeftToday.Controls.Add(Me.Panel2)
        Me.pnLeftToday.Controls.Add(Me.pnLeftTodayHeader)
        Me.pnLeftToday.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnLeftToday.Location = New System.Drawing.Point(5, 118)
        Me.pnLeftToday.Name = "pnLeftToday"
        Me.pnLeftToday.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.pnLeftToday.Size = New System.Drawing.Size(190, 94)
        Me.pnLeftToday.TabIndex = 2
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 36)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(190, 58)
        Me.Panel2.TabIndex = 1
        '
        'pnLeftTodayHeader
        '
        Me.pnLeftTodayHeader.BackgroundImage = CType(resources.GetObject("pnLeftTodayHeader.BackgroundImage"), System.Drawing.Image)
        Me.pnLeftTodayHeader.Controls.Add(Me.lblToday)
        Me.pnLeftTodayHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnLeftTodayHeader.Location = New System.Drawing.Point(0, 5)
        Me.pnLeftTodayHeader.Name = "pnLeftTodayHeader"
        Me.pnLeftTodayHeader.Size = New System.Drawing.Size(190, 31)
        Me.pnLeftTodayHeader.TabIndex = 0
        '
        'lblToday
        '
        Me.lblToday.AutoSize = True
        Me.lblToday.BackColor = System.Drawing.Color.Transparent
        Me.lblToday.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblToday.ForeColor = System.Drawing.Color.White
        Me.lblToday.Location = New System.Drawing.Point(35, 5)
        Me.lblToday.Name = "lblToday"
        Me.lblToday.Size = New System.Drawing.Size(52, 20)
        Me.lblToday.TabIndex = 0
        Me.lblToday.Text = "Today"
        '
        'pnLeftTip
        '
        Me.pnLeftTip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnLeftTip.Location = New System.Drawing.Point(5, 471)
        Me.pnLeftTip.Name = "pnLeftTip"
        Me.pnLeftTip.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.pnLeftTip.Size = New System.Drawing.Size(190, 30)
        Me.pnLeftTip.TabIndex = 1
        '
        'pnLeftWelcomeAll
        '
        Me.pnLeftWelcomeAll.BackColor = System.Drawing.Color.Transparent
        Me.pnLeftWelcomeAll.Controls.Add(Me.pnLeftLastLogin)
        Me.pnLeftWelcomeAll.Controls.Add(Me.pnLeftWelcome)
        Me.pnLeftWelcomeAll.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnLeftWelcomeAll.Location = New System.Drawing.Point(5, 5)
        Me.pnLeftWelcomeAll.Name = "pnLeftWelcomeAll"
        Me.pnLeftWelcomeAll.Size = New System.Drawing.Size(190, 113)
        Me.pnLeftWelcomeAll.TabIndex = 0
        '
        'pnLeftLastLogin
        '
        Me.pnLeftLastLogin.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnLeftLastLogin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnLeftLastLogin.Location = New System.Drawing.Point(0, 53)
        Me.pnLeftLastLogin.Name = "pnLeftLastLogin"
        Me.pnLeftLastLogin.Size = New System.Drawing.Size(190, 60)
        Me.pnLeftLastLogin.TabIndex = 1
        '
        'pnLeftWelcome
        '
        Me.pnLeftWelcome.BackColor = System.Drawing.Color.Transparent
        Me.pnLeftWelcome.BackgroundImage = CType(resources.GetObject("pnLeftWelcome.BackgroundImage"), System.Drawing.Image)
        Me.pnLeftWelcome.Controls.Add(Me.Label1)
        Me.pnLeftWelcome.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnLeftWelcome.Location = New System.Drawing.Point(0, 0)
        Me.pnLeftWelcome.Name = "pnLeftWelcome"
        Me.pnLeftWelcome.Size = New System.Drawing.Size(190, 53)
        Me.pnLeftWelcome.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(3, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 26)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Welcome"
        '
        'img1616
        '
        Me.img1616.ImageStream = CType(resources.GetObject("img1616.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.img1616.TransparentColor = System.Drawing.Color.Transparent
        Me.img1616.Images.SetKeyName(0, "folder.ico")
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Home.ico")
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Controls.Add(Me.Label2)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel5.Location = New System.Drawing.Point(200, 550)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(564, 35)
        Me.Panel5.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(0, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 17)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Label2"
        '
        'pnHeader
        '
        Me.pnHeader.BackgroundImage = CType(resources.GetObject("pnHeader.BackgroundImage"), System.Drawing.Image)
        Me.pnHeader.Controls.Add(Me.tsMain)
        Me.pnHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnHeader.Location = New System.Drawing.Point(0, 0)
        Me.pnHeader.Name = "pnHeader"
        Me.pnHeader.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.pnHeader.Size = New System.Drawing.Size(764, 79)
        Me.pnHeader.TabIndex = 1
        '
        'tsMain
        '
        Me.tsMain.BackColor = System.Drawing.Color.Transparent
        Me.tsMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tsMain.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsMain.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.tsMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbCompanyInfo, Me.ToolStripSeparator1, Me.tsbCustomers, Me.ToolStripSeparator2, Me.tsbInventory, Me.ToolStripSeparator3, Me.tsbInvoices, Me.ToolStripSeparator4, Me.tsbQuotes, Me.ToolStripSeparator5, Me.tsbReporting, Me.ToolStripSeparator6, Me.tsbTools, Me.tsbExit, Me.ToolStripSeparator8, Me.tsbHelp})
        Me.tsMain.Location = New System.Drawing.Point(5, 0)
        Me.tsMain.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.tsMain.Name = "tsMain"
        Me.tsMain.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.tsMain.Size = New System.Drawing.Size(754, 79)
        Me.tsMain.TabIndex = 1
        Me.tsMain.Text = "w"
        '
        'tsbCompanyInfo
        '
        Me.tsbCompanyInfo.ForeColor = System.Drawing.Color.White
        Me.tsbCompanyInfo.Image = Global.ElmeZa.net.My.Resources.Resources.configuration
        Me.tsbCompanyInfo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCompanyInfo.Name = "tsbCompanyInfo"
        Me.tsbCompanyInfo.Size = New System.Drawing.Size(115, 76)
        Me.tsbCompanyInfo.Text = "Company Information"
        Me.tsbCompanyInfo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbCompanyInfo.ToolTipText = "Company Information"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 79)
        '
        'tsbCustomers
        '
        Me.tsbCustomers.ForeColor = System.Drawing.Color.White
        Me.tsbCustomers.Image = CType(resources.GetObject("tsbCustomers.Image"), System.Drawing.Image)
        Me.tsbCustomers.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCustomers.Name = "tsbCustomers"
        Me.tsbCustomers.Size = New System.Drawing.Size(62, 76)
        Me.tsbCustomers.Text = "Customers"
        Me.tsbCustomers.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbCustomers.ToolTipText = "Customers"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 79)
        '
        'tsbInventory
        '
        Me.tsbInventory.ForeColor = System.Drawing.Color.White
        Me.tsbInventory.Image = CType(resources.GetObject("tsbInventory.Image"), System.Drawing.Image)
        Me.tsbInventory.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbInventory.Name = "tsbInventory"
        Me.tsbInventory.Size = New System.Drawing.Size(59, 76)
        Me.tsbInventory.Text = "Inventory"
        Me.tsbInventory.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbInventory.ToolTipText = "Inventory"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 79)
        '
        'tsbInvoices
        '
        Me.tsbInvoices.ForeColor = System.Drawing.Color.White
        Me.tsbInvoices.Image = CType(resources.GetObject("tsbInvoices.Image"), System.Drawing.Image)
        Me.tsbInvoices.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbInvoices.Name = "tsbInvoices"
        Me.tsbInvoices.Size = New System.Drawing.Size(52, 76)
        Me.tsbInvoices.Text = "Invoices"
        Me.tsbInvoices.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbInvoices.ToolTipText = "Invoices"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 79)
        '
        'tsbQuotes
        '
        Me.tsbQuotes.ForeColor = System.Drawing.Color.White
        Me.tsbQuotes.Image = Global.ElmeZa.net.My.Resources.Resources.notice_board
        Me.tsbQuotes.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbQuotes.Name = "tsbQuotes"
        Me.tsbQuotes.Size = New System.Drawing.Size(52, 76)
        Me.tsbQuotes.Text = "Quotes"
        Me.tsbQuotes.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbQuotes.ToolTipText = "Quotes"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 79)
        '
        'tsbReporting
        '
        Me.tsbReporting.ForeColor = System.Drawing.Color.White
        Me.tsbReporting.Image = CType(resources.GetObject("tsbReporting.Image"), System.Drawing.Image)
        Me.tsbReporting.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbReporting.Name = "tsbReporting"
        Me.tsbReporting.Size = New System.Drawing.Size(58, 76)
        Me.tsbReporting.Text = "Reporting"
        Me.tsbReporting.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbReporting.ToolTipText = "Reporting"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 79)
        '
        'tsbTools
        '
        Me.tsbTools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbCheckforUpdate, Me.CheckForUpdateToolStripMenuItem, Me.ImportCustomersToolStripMenuItem, Me.ImportProductsToolStripMenuItem, Me.ExportCustomersToolStripMenuItem, Me.ExportProductsToolStripMenuItem, Me.SwitchCompanyFilesToolStripMenuItem})
        Me.tsbTools.ForeColor = System.Drawing.Color.White
        Me.tsbTools.Image = Global.ElmeZa.net.My.Resources.Resources.database
        Me.tsbTools.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbTools.Name = "tsbTools"
        Me.tsbTools.Size = New System.Drawing.Size(83, 76)
        Me.tsbTools.Text = "System Tools"
        Me.tsbTools.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbTools.Visible = False
        '
        'tsbCheckforUpdate
        '
        Me.tsbCheckforUpdate.Name = "tsbCheckforUpdate"
        Me.tsbCheckforUpdate.Size = New System.Drawing.Size(199, 22)
        Me.tsbCheckforUpdate.Text = "Upgrade EvraTix"
        '
        'CheckForUpdateToolStripMenuItem
        '
        Me.CheckForUpdateToolStripMenuItem.Name = "CheckForUpdateToolStripMenuItem"
        Me.CheckForUpdateToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.CheckForUpdateToolStripMenuItem.Text = "Check for Update"
        '
        'ImportCustomersToolStripMenuItem
        '
        Me.ImportCustomersToolStripMenuItem.Name = "ImportCustomersToolStripMenuItem"
        Me.ImportCustomersToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.ImportCustomersToolStripMenuItem.Text = "Import Customers"
        '
        'ImportProductsToolStripMenuItem
        '
        Me.ImportProductsToolStripMenuItem.Name = "ImportProductsToolStripMenuItem"
        Me.ImportProductsToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.ImportProductsToolStripMenuItem.Text = "Import Products"
        '
        'ExportCustomersToolStripMenuItem
        '
        Me.ExportCustomersToolStripMenuItem.Name = "ExportCustomersToolStripMenuItem"
        Me.ExportCustomersToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.ExportCustomersToolStripMenuItem.Text = "Export Customers"
        '
        'ExportProductsToolStripMenuItem
        '
        Me.ExportProductsToolStripMenuItem.Name = "ExportProductsToolStripMenuItem"
        Me.ExportProductsToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.ExportProductsToolStripMenuItem.Text = "Export Products"
        '
        'SwitchCompanyFilesToolStripMenuItem
        '
        Me.SwitchCompanyFilesToolStripMenuItem.Name = "SwitchCompanyFilesToolStripMenuItem"
        Me.SwitchCompanyFilesToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.SwitchCompanyFilesToolStripMenuItem.Text = "Switch Company Files"
        '
        'tsbExit
        '
        Me.tsbExit.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbExit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbExit.Image = CType(resources.GetObject("tsbExit.Image"), System.Drawing.Image)
        Me.tsbExit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbExit.Name = "tsbExit"
        Me.tsbExit.Size = New System.Drawing.Size(52, 76)
        Me.tsbExit.Text = "ToolStripButton9"
        Me.tsbExit.ToolTipText = "Exit EvraTix XE"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 79)
        '
        'tsbHelp
        '
        Me.tsbHelp.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbHelp.Image = CType(resources.GetObject("tsbHelp.Image"), System.Drawing.Image)
        Me.tsbHelp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbHelp.Name = "tsbHelp"
        Me.tsbHelp.Size = New System.Drawing.Size(52, 76)
        Me.tsbHelp.Text = "ToolStripButton10"
        Me.tsbHelp.ToolTipText = "EvraTix XE Help"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(764, 585)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.pnLeft)
        Me.Controls.Add(Me.pnHeader)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "frmMain"
        Me.Text = "EvraTix XE Lite"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pnLeft.ResumeLayout(False)
        Me.pnLeftForms.ResumeLayout(False)
        Me.pnAds.ResumeLayout(False)
        Me.pnLeftFormsHeader.ResumeLayout(False)
        Me.pnLeftFormsHeader.PerformLayout()
        Me.pnLeftToday.ResumeLayout(False)
        Me.pnLeftTodayHeader.ResumeLayout(False)
        Me.pnLeftTodayHeader.PerformLayout()
        Me.pnLeftWelcomeAll.ResumeLayout(False)
        Me.pnLeftWelcome.ResumeLayout(False)
        Me.pnLeftWelcome.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.pnHeader.ResumeLayout(False)
        Me.pnHeader.PerformLayout()
        Me.tsMain.ResumeLayout(False)
        Me.tsMain.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnHeader As System.Windows.Forms.Panel
    Friend WithEvents pnLeft As System.Windows.Forms.Panel
    Friend WithEvents pnLeftWelcomeAll As System.Windows.Forms.Panel
    Friend WithEvents pnLeftWelcome As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pnLeftLastLogin As System.Windows.Forms.Panel
    Friend WithEvents pnLeftForms As System.Windows.Forms.Panel
    Friend WithEvents pnLeftToday As System.Windows.Forms.Panel
    Friend WithEvents pnLeftTip As System.Windows.Forms.Panel
    Friend WithEvents pnLeftFormsHeader As System.Windows.Forms.Panel
    Friend WithEvents pnLeftTodayHeader As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblToday As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents pnAds As System.Windows.Forms.Panel
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents img1616 As System.Windows.Forms.ImageList
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents tsMain As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbCompanyInfo As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbCustomers As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbInventory As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbInvoices As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbQuotes As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbReporting As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents wbAds As System.Windows.Forms.WebBrowser
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbTools As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents tsbCheckforUpdate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CheckForUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportCustomersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportProductsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportCustomersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportProductsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SwitchCompanyFilesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
