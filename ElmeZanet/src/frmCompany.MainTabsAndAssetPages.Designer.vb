Partial Class frmCompany
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()

        Dim UltraTab40 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab7 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab41 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab42 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab43 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab39 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab44 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab45 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim HeaderStyle19 As PureComponents.EntrySet.Controls.HeaderStyle = New PureComponents.EntrySet.Controls.HeaderStyle
        Dim HeaderBorderStyle73 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle
        Dim HeaderBorderStyle74 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle
        Dim HeaderBorderStyle75 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle
        Dim HeaderBorderStyle76 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle
        Dim TabControlStyle12 As PureComponents.EntrySet.Controls.TabControlStyle = New PureComponents.EntrySet.Controls.TabControlStyle
        Dim TabButtonStyle16 As PureComponents.EntrySet.Controls.TabButtonStyle = New PureComponents.EntrySet.Controls.TabButtonStyle
        Dim MarkStyle153 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle177 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip117 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel177 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle88 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle87 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle155 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle159 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip123 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel170 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle93 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle88 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle157 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle161 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip125 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel176 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle94 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle89 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle163 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle149 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip126 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel173 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle95 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle90 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle175 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle179 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip128 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel174 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle96 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle91 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim TabControlStyle14 As PureComponents.EntrySet.Controls.TabControlStyle = New PureComponents.EntrySet.Controls.TabControlStyle
        Dim TabButtonStyle17 As PureComponents.EntrySet.Controls.TabButtonStyle = New PureComponents.EntrySet.Controls.TabButtonStyle
        Dim MarkStyle181 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle187 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip130 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel184 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle98 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle93 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim Mark21 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle185 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim Mark22 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle189 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip132 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel187 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim DatePickerStyle37 As PureComponents.EntrySet.Controls.DatePickerStyle = New PureComponents.EntrySet.Controls.DatePickerStyle
        Dim DatePickerCalendarStyle19 As PureComponents.EntrySet.Controls.DatePickerCalendarStyle = New PureComponents.EntrySet.Controls.DatePickerCalendarStyle
        Dim ControlProgressStyle92 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle183 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle191 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip133 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel188 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle99 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle95 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim Mark23 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle193 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim Mark24 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle195 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip134 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel189 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim DatePickerStyle38 As PureComponents.EntrySet.Controls.DatePickerStyle = New PureComponents.EntrySet.Controls.DatePickerStyle
        Dim DatePickerCalendarStyle20 As PureComponents.EntrySet.Controls.DatePickerCalendarStyle = New PureComponents.EntrySet.Controls.DatePickerCalendarStyle
        Dim ControlProgressStyle94 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle197 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Me.Panel3.Size = New System.Drawing.Size(892, 562)
        Me.Panel3.TabIndex = 2
        '
        'utcDashboard
        '
        Me.utcDashboard.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.utcDashboard.Controls.Add(Me.UltraTabPageControl1)
        Me.utcDashboard.Controls.Add(Me.UltraTabPageControl2)
        Me.utcDashboard.Controls.Add(Me.UltraTabPageControl4)
        Me.utcDashboard.Controls.Add(Me.UltraTabPageControl5)
        Me.utcDashboard.Controls.Add(Me.UltraTabPageControl6)
        Me.utcDashboard.Controls.Add(Me.UltraTabPageControl7)
        Me.utcDashboard.Controls.Add(Me.UltraTabPageControl3)
        Me.utcDashboard.Controls.Add(Me.UltraTabPageControl8)
        Me.utcDashboard.Dock = System.Windows.Forms.DockStyle.Fill
        Me.utcDashboard.ImageSize = New System.Drawing.Size(32, 32)
        Me.utcDashboard.Location = New System.Drawing.Point(0, 0)
        Me.utcDashboard.Name = "utcDashboard"
        Me.utcDashboard.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.utcDashboard.Size = New System.Drawing.Size(892, 562)
        Me.utcDashboard.Style = Infragistics.Win.UltraWinTabControl.UltraTabControlStyle.VisualStudio2005
        Me.utcDashboard.TabIndex = 1
        Me.utcDashboard.TabLayoutStyle = Infragistics.Win.UltraWinTabs.TabLayoutStyle.MultiRowTabsPerRow
        Me.utcDashboard.TabOrientation = Infragistics.Win.UltraWinTabs.TabOrientation.TopLeft
        Appearance40.Image = My.Resources.Resources.graph
        UltraTab40.Appearance = Appearance40
        UltraTab40.Key = "Dashboard"
        UltraTab40.TabPage = Me.UltraTabPageControl8
        UltraTab40.Text = "Dashboard"
        Appearance43.Image = My.Resources.Resources.profile
        Appearance43.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        UltraTab7.Appearance = Appearance43
        UltraTab7.Key = "Customers"
        UltraTab7.TabPage = Me.UltraTabPageControl1
        UltraTab7.Text = "Customers"
        Appearance2.Image = My.Resources.Resources.open
        UltraTab41.Appearance = Appearance2
        UltraTab41.Key = "Products"
        UltraTab41.TabPage = Me.UltraTabPageControl2
        UltraTab41.Text = "Products / Services"
        Appearance17.Image = My.Resources.Resources.minimize
        UltraTab42.Appearance = Appearance17
        UltraTab42.TabPage = Me.UltraTabPageControl3
        UltraTab42.Text = "Product Kits"
        UltraTab42.Visible = False
        Appearance18.Image = My.Resources.Resources.shopping_cart
        UltraTab43.Appearance = Appearance18
        UltraTab43.Key = "Invoices"
        UltraTab43.TabPage = Me.UltraTabPageControl4
        UltraTab43.Text = "Invoices"
        Appearance56.Image = My.Resources.Resources.to_do_list
        UltraTab39.Appearance = Appearance56
        UltraTab39.Key = "Quotes / Proposals"
        UltraTab39.TabPage = Me.UltraTabPageControl5
        UltraTab39.Text = "Quotes / Proposals"
        Appearance6.Image = My.Resources.Resources.notice_board
        UltraTab44.Appearance = Appearance6
        UltraTab44.TabPage = Me.UltraTabPageControl6
        UltraTab44.Text = "Recurring Invoices"
        UltraTab44.Visible = False
        Appearance7.Image = My.Resources.Resources.graph
        UltraTab45.Appearance = Appearance7
        UltraTab45.Key = "Reporting"
        UltraTab45.TabPage = Me.UltraTabPageControl7
        UltraTab45.Text = "Reporting"
        Me.utcDashboard.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab40, UltraTab7, UltraTab41, UltraTab42, UltraTab43, UltraTab39, UltraTab44, UltraTab45})
        Me.utcDashboard.TabsPerRow = 6
        Me.utcDashboard.TextOrientation = Infragistics.Win.UltraWinTabs.TextOrientation.Horizontal
        Me.utcDashboard.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Office2003
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(890, 523)
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.hdrHeader)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(892, 61)
        Me.Panel1.TabIndex = 0
        '
        'hdrHeader
        '
        Me.hdrHeader.BackColor = System.Drawing.Color.Transparent
        Me.hdrHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.hdrHeader.Image = My.Resources.Resources.home1
        Me.hdrHeader.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.hdrHeader.Location = New System.Drawing.Point(0, 0)
        Me.hdrHeader.Name = "hdrHeader"
        Me.hdrHeader.Size = New System.Drawing.Size(892, 61)
        HeaderStyle19.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        HeaderBorderStyle73.Width = 3
        HeaderStyle19.BorderBottom = HeaderBorderStyle73
        HeaderBorderStyle74.FadeColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle74.LineColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle74.Width = 0
        HeaderStyle19.BorderLeft = HeaderBorderStyle74
        HeaderBorderStyle75.FadeColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle75.LineColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle75.Width = 0
        HeaderStyle19.BorderRight = HeaderBorderStyle75
        HeaderBorderStyle76.FadeColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle76.LineColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle76.Width = 0
        HeaderStyle19.BorderTop = HeaderBorderStyle76
        HeaderStyle19.FadeColor = System.Drawing.Color.Gray
        HeaderStyle19.FillStyle = PureComponents.EntrySet.FillStyle.XP
        HeaderStyle19.Font = New System.Drawing.Font("Verdana", 12.75!, System.Drawing.FontStyle.Bold)
        HeaderStyle19.FontSubstring = New System.Drawing.Font("Verdana", 8.25!)
        Me.hdrHeader.Style = HeaderStyle19
        Me.hdrHeader.TabIndex = 0
        Me.hdrHeader.Text = "Dashboard"
        Me.hdrHeader.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Forest_Container1
        '
        Me.Forest_Container1.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.Forest_Container1.BorderColor = System.Drawing.Color.DarkGreen
        Me.Forest_Container1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(126, Byte), Integer))
        Me.Forest_Container1.FillStyle = PureComponents.EntrySet.FillStyle.Gradient_Horizontal
        Me.Forest_Container1.ForeColor = System.Drawing.Color.Black
        Me.Forest_Container1.Name = "Forest_Container1"
        '
        'Forest_EditBox1
        '
        Me.Forest_EditBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.Forest_EditBox1.BorderColor = System.Drawing.Color.ForestGreen
        Me.Forest_EditBox1.FadeColor = System.Drawing.Color.White
        Me.Forest_EditBox1.ForeColor = System.Drawing.Color.Black
        Me.Forest_EditBox1.Name = "Forest_EditBox1"
        '
        'Forest_Label1
        '
        Me.Forest_Label1.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.Forest_Label1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Forest_Label1.FadeColor = System.Drawing.Color.DarkGreen
        Me.Forest_Label1.ForeColor = System.Drawing.Color.White
        Me.Forest_Label1.Name = "Forest_Label1"
        '
        'Gold_Container1
        '
        Me.Gold_Container1.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Gold_Container1.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Gold_Container1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.Gold_Container1.FillStyle = PureComponents.EntrySet.FillStyle.Gradient_Horizontal
        Me.Gold_Container1.ForeColor = System.Drawing.Color.Black
        Me.Gold_Container1.Name = "Gold_Container1"
        '
        'Gold_EditBox1
        '
        Me.Gold_EditBox1.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Gold_EditBox1.BorderColor = System.Drawing.Color.Goldenrod
        Me.Gold_EditBox1.FadeColor = System.Drawing.Color.White
        Me.Gold_EditBox1.ForeColor = System.Drawing.Color.Black
        Me.Gold_EditBox1.Name = "Gold_EditBox1"
        '
        'Gold_Label1
        '
        Me.Gold_Label1.BackColor = System.Drawing.Color.Goldenrod
        Me.Gold_Label1.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Gold_Label1.FadeColor = System.Drawing.Color.SaddleBrown
        Me.Gold_Label1.ForeColor = System.Drawing.Color.White
        Me.Gold_Label1.Name = "Gold_Label1"
        '
        'Ocean_Container1
        '
        Me.Ocean_Container1.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Ocean_Container1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.Ocean_Container1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(137, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.Ocean_Container1.FillStyle = PureComponents.EntrySet.FillStyle.Gradient_Horizontal
        Me.Ocean_Container1.ForeColor = System.Drawing.Color.Black
        Me.Ocean_Container1.Name = "Ocean_Container1"
        '
        'Ocean_EditBox1
        '
        Me.Ocean_EditBox1.BackColor = System.Drawing.Color.LightCyan
        Me.Ocean_EditBox1.BorderColor = System.Drawing.Color.CadetBlue
        Me.Ocean_EditBox1.FadeColor = System.Drawing.Color.White
        Me.Ocean_EditBox1.ForeColor = System.Drawing.Color.Black
        Me.Ocean_EditBox1.Name = "Ocean_EditBox1"
        '
        'Ocean_Label1
        '
        Me.Ocean_Label1.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Ocean_Label1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.Ocean_Label1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.Ocean_Label1.ForeColor = System.Drawing.Color.White
        Me.Ocean_Label1.Name = "Ocean_Label1"
        '
        'Rose_Container1
        '
        Me.Rose_Container1.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.Rose_Container1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Rose_Container1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.Rose_Container1.FillStyle = PureComponents.EntrySet.FillStyle.Gradient_Horizontal
        Me.Rose_Container1.ForeColor = System.Drawing.Color.Black
        Me.Rose_Container1.Name = "Rose_Container1"
        '
        'Rose_EditBox1
        '
        Me.Rose_EditBox1.BackColor = System.Drawing.Color.MistyRose
        Me.Rose_EditBox1.BorderColor = System.Drawing.Color.Red
        Me.Rose_EditBox1.FadeColor = System.Drawing.Color.White
        Me.Rose_EditBox1.ForeColor = System.Drawing.Color.Black
        Me.Rose_EditBox1.Name = "Rose_EditBox1"
        '
        'Rose_Label1
        '
        Me.Rose_Label1.BackColor = System.Drawing.Color.Red
        Me.Rose_Label1.BorderColor = System.Drawing.Color.Maroon
        Me.Rose_Label1.FadeColor = System.Drawing.Color.DarkRed
        Me.Rose_Label1.ForeColor = System.Drawing.Color.White
        Me.Rose_Label1.Name = "Rose_Label1"
        '
        'Silver_Container1
        '
        Me.Silver_Container1.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.Silver_Container1.BorderColor = System.Drawing.Color.Gray
        Me.Silver_Container1.FadeColor = System.Drawing.Color.LightGray
        Me.Silver_Container1.FillStyle = PureComponents.EntrySet.FillStyle.Gradient_Horizontal
        Me.Silver_Container1.ForeColor = System.Drawing.Color.Black
        Me.Silver_Container1.Name = "Silver_Container1"
        '
        'Silver_EditBox1
        '
        Me.Silver_EditBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Silver_EditBox1.BorderColor = System.Drawing.Color.DarkGray
        Me.Silver_EditBox1.FadeColor = System.Drawing.Color.White
        Me.Silver_EditBox1.ForeColor = System.Drawing.Color.Black
        Me.Silver_EditBox1.Name = "Silver_EditBox1"
        '
        'Silver_Label1
        '
        Me.Silver_Label1.BackColor = System.Drawing.Color.Gainsboro
        Me.Silver_Label1.BorderColor = System.Drawing.Color.DarkGray
        Me.Silver_Label1.FadeColor = System.Drawing.Color.DimGray
        Me.Silver_Label1.ForeColor = System.Drawing.Color.White
        Me.Silver_Label1.Name = "Silver_Label1"
        '
        'Sky_Container1
        '
        Me.Sky_Container1.BackColor = System.Drawing.Color.LightBlue
        Me.Sky_Container1.BorderColor = System.Drawing.Color.Blue
        Me.Sky_Container1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.Sky_Container1.FillStyle = PureComponents.EntrySet.FillStyle.Gradient_Horizontal
        Me.Sky_Container1.ForeColor = System.Drawing.Color.Black
        Me.Sky_Container1.Name = "Sky_Container1"
        '
        'Sky_EditBox1
        '
        Me.Sky_EditBox1.BackColor = System.Drawing.Color.LightBlue
        Me.Sky_EditBox1.BorderColor = System.Drawing.Color.Blue
        Me.Sky_EditBox1.FadeColor = System.Drawing.Color.White
        Me.Sky_EditBox1.ForeColor = System.Drawing.Color.Black
        Me.Sky_EditBox1.Name = "Sky_EditBox1"
        '
        'Sky_Label1
        '
        Me.Sky_Label1.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Sky_Label1.BorderColor = System.Drawing.Color.RoyalBlue
        Me.Sky_Label1.FadeColor = System.Drawing.Color.MediumBlue
        Me.Sky_Label1.ForeColor = System.Drawing.Color.White
        Me.Sky_Label1.Name = "Sky_Label1"
        '
        'Sunset_Container1
        '
        Me.Sunset_Container1.BackColor = System.Drawing.Color.NavajoWhite
        Me.Sunset_Container1.BorderColor = System.Drawing.Color.Firebrick
        Me.Sunset_Container1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Sunset_Container1.FillStyle = PureComponents.EntrySet.FillStyle.Gradient_Horizontal
        Me.Sunset_Container1.ForeColor = System.Drawing.Color.Black
        Me.Sunset_Container1.Name = "Sunset_Container1"
        '
        'Sunset_EditBox1
        '
        Me.Sunset_EditBox1.BackColor = System.Drawing.Color.NavajoWhite
        Me.Sunset_EditBox1.BorderColor = System.Drawing.Color.Chocolate
        Me.Sunset_EditBox1.FadeColor = System.Drawing.Color.White
        Me.Sunset_EditBox1.ForeColor = System.Drawing.Color.Black
        Me.Sunset_EditBox1.Name = "Sunset_EditBox1"
        '
        'Sunset_Label1
        '
        Me.Sunset_Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Sunset_Label1.BorderColor = System.Drawing.Color.DarkRed
        Me.Sunset_Label1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Sunset_Label1.ForeColor = System.Drawing.Color.White
        Me.Sunset_Label1.Name = "Sunset_Label1"
        '
        'Wood_Container1
        '
        Me.Wood_Container1.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Wood_Container1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Wood_Container1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.Wood_Container1.FillStyle = PureComponents.EntrySet.FillStyle.Gradient_Horizontal
        Me.Wood_Container1.ForeColor = System.Drawing.Color.Black
        Me.Wood_Container1.Name = "Wood_Container1"
        '
        'Wood_EditBox1
        '
        Me.Wood_EditBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Wood_EditBox1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Wood_EditBox1.FadeColor = System.Drawing.Color.White
        Me.Wood_EditBox1.ForeColor = System.Drawing.Color.Black
        Me.Wood_EditBox1.Name = "Wood_EditBox1"
        '
        'Wood_Label1
        '
        Me.Wood_Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(157, Byte), Integer))
        Me.Wood_Label1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Wood_Label1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(79, Byte), Integer))
        Me.Wood_Label1.ForeColor = System.Drawing.Color.White
        Me.Wood_Label1.Name = "Wood_Label1"
        '
        'Forest_Container2
        '
        Me.Forest_Container2.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.Forest_Container2.BorderColor = System.Drawing.Color.DarkGreen
        Me.Forest_Container2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(126, Byte), Integer))
        Me.Forest_Container2.FillStyle = PureComponents.EntrySet.FillStyle.Gradient_Horizontal
        Me.Forest_Container2.ForeColor = System.Drawing.Color.Black
        Me.Forest_Container2.Name = "Forest_Container2"
        '
        'Forest_EditBox2
        '
        Me.Forest_EditBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.Forest_EditBox2.BorderColor = System.Drawing.Color.ForestGreen
        Me.Forest_EditBox2.FadeColor = System.Drawing.Color.White
        Me.Forest_EditBox2.ForeColor = System.Drawing.Color.Black
        Me.Forest_EditBox2.Name = "Forest_EditBox2"
        '
        'Forest_Label2
        '
        Me.Forest_Label2.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.Forest_Label2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Forest_Label2.FadeColor = System.Drawing.Color.DarkGreen
        Me.Forest_Label2.ForeColor = System.Drawing.Color.White
        Me.Forest_Label2.Name = "Forest_Label2"
        '
        'Gold_Container2
        '
        Me.Gold_Container2.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Gold_Container2.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Gold_Container2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.Gold_Container2.FillStyle = PureComponents.EntrySet.FillStyle.Gradient_Horizontal
        Me.Gold_Container2.ForeColor = System.Drawing.Color.Black
        Me.Gold_Container2.Name = "Gold_Container2"
        '
        'Gold_EditBox2
        '
        Me.Gold_EditBox2.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Gold_EditBox2.BorderColor = System.Drawing.Color.Goldenrod
        Me.Gold_EditBox2.FadeColor = System.Drawing.Color.White
        Me.Gold_EditBox2.ForeColor = System.Drawing.Color.Black
        Me.Gold_EditBox2.Name = "Gold_EditBox2"
        '
        'Gold_Label2
        '
        Me.Gold_Label2.BackColor = System.Drawing.Color.Goldenrod
        Me.Gold_Label2.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Gold_Label2.FadeColor = System.Drawing.Color.SaddleBrown
        Me.Gold_Label2.ForeColor = System.Drawing.Color.White
        Me.Gold_Label2.Name = "Gold_Label2"
        '
        'Ocean_Container2
        '
        Me.Ocean_Container2.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Ocean_Container2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.Ocean_Container2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(137, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.Ocean_Container2.FillStyle = PureComponents.EntrySet.FillStyle.Gradient_Horizontal
        Me.Ocean_Container2.ForeColor = System.Drawing.Color.Black
        Me.Ocean_Container2.Name = "Ocean_Container2"
        '
        'Ocean_EditBox2
        '
        Me.Ocean_EditBox2.BackColor = System.Drawing.Color.LightCyan
        Me.Ocean_EditBox2.BorderColor = System.Drawing.Color.CadetBlue
        Me.Ocean_EditBox2.FadeColor = System.Drawing.Color.White
        Me.Ocean_EditBox2.ForeColor = System.Drawing.Color.Black
        Me.Ocean_EditBox2.Name = "Ocean_EditBox2"
        '
        'Ocean_Label2
        '
        Me.Ocean_Label2.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Ocean_Label2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.Ocean_Label2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.Ocean_Label2.ForeColor = System.Drawing.Color.White
        Me.Ocean_Label2.Name = "Ocean_Label2"
        '
        'Rose_Container2
        '
        Me.Rose_Container2.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.Rose_Container2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Rose_Container2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.Rose_Container2.FillStyle = PureComponents.EntrySet.FillStyle.Gradient_Horizontal
        Me.Rose_Container2.ForeColor = System.Drawing.Color.Black
        Me.Rose_Container2.Name = "Rose_Container2"
        '
        'Rose_EditBox2
        '
        Me.Rose_EditBox2.BackColor = System.Drawing.Color.MistyRose
        Me.Rose_EditBox2.BorderColor = System.Drawing.Color.Red
        Me.Rose_EditBox2.FadeColor = System.Drawing.Color.White
        Me.Rose_EditBox2.ForeColor = System.Drawing.Color.Black
        Me.Rose_EditBox2.Name = "Rose_EditBox2"
        '
        'Rose_Label2
        '
        Me.Rose_Label2.BackColor = System.Drawing.Color.Red
        Me.Rose_Label2.BorderColor = System.Drawing.Color.Maroon
        Me.Rose_Label2.FadeColor = System.Drawing.Color.DarkRed
        Me.Rose_Label2.ForeColor = System.Drawing.Color.White
        Me.Rose_Label2.Name = "Rose_Label2"
        '
        'Silver_Container2
        '
        Me.Silver_Container2.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.Silver_Container2.BorderColor = System.Drawing.Color.Gray
        Me.Silver_Container2.FadeColor = System.Drawing.Color.LightGray
        Me.Silver_Container2.FillStyle = PureComponents.EntrySet.FillStyle.Gradient_Horizontal
        Me.Silver_Container2.ForeColor = System.Drawing.Color.Black
        Me.Silver_Container2.Name = "Silver_Container2"
        '
        'Silver_EditBox2
        '
        Me.Silver_EditBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Silver_EditBox2.BorderColor = System.Drawing.Color.DarkGray
        Me.Silver_EditBox2.FadeColor = System.Drawing.Color.White
        Me.Silver_EditBox2.ForeColor = System.Drawing.Color.Black
        Me.Silver_EditBox2.Name = "Silver_EditBox2"
        '
        'Silver_Label2
        '
        Me.Silver_Label2.BackColor = System.Drawing.Color.Gainsboro
        Me.Silver_Label2.BorderColor = System.Drawing.Color.DarkGray
        Me.Silver_Label2.FadeColor = System.Drawing.Color.DimGray
        Me.Silver_Label2.ForeColor = System.Drawing.Color.White
        Me.Silver_Label2.Name = "Silver_Label2"
        '
        'Sky_Container2
        '
        Me.Sky_Container2.BackColor = System.Drawing.Color.LightBlue
        Me.Sky_Container2.BorderColor = System.Drawing.Color.Blue
        Me.Sky_Container2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.Sky_Container2.FillStyle = PureComponents.EntrySet.FillStyle.Gradient_Horizontal
        Me.Sky_Container2.ForeColor = System.Drawing.Color.Black
        Me.Sky_Container2.Name = "Sky_Container2"
        '
        'Sky_EditBox2
        '
        Me.Sky_EditBox2.BackColor = System.Drawing.Color.LightBlue
        Me.Sky_EditBox2.BorderColor = System.Drawing.Color.Blue
        Me.Sky_EditBox2.FadeColor = System.Drawing.Color.White
        Me.Sky_EditBox2.ForeColor = System.Drawing.Color.Black
        Me.Sky_EditBox2.Name = "Sky_EditBox2"
        '
        'Sky_Label2
        '
        Me.Sky_Label2.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Sky_Label2.BorderColor = System.Drawing.Color.RoyalBlue
        Me.Sky_Label2.FadeColor = System.Drawing.Color.MediumBlue
        Me.Sky_Label2.ForeColor = System.Drawing.Color.White
        Me.Sky_Label2.Name = "Sky_Label2"
        '
        'Sunset_Container2
        '
        Me.Sunset_Container2.BackColor = System.Drawing.Color.NavajoWhite
        Me.Sunset_Container2.BorderColor = System.Drawing.Color.Firebrick
        Me.Sunset_Container2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Sunset_Container2.FillStyle = PureComponents.EntrySet.FillStyle.Gradient_Horizontal
        Me.Sunset_Container2.ForeColor = System.Drawing.Color.Black
        Me.Sunset_Container2.Name = "Sunset_Container2"
        '
        'Sunset_EditBox2
        '
        Me.Sunset_EditBox2.BackColor = System.Drawing.Color.NavajoWhite
        Me.Sunset_EditBox2.BorderColor = System.Drawing.Color.Chocolate
        Me.Sunset_EditBox2.FadeColor = System.Drawing.Color.White
        Me.Sunset_EditBox2.ForeColor = System.Drawing.Color.Black
        Me.Sunset_EditBox2.Name = "Sunset_EditBox2"
        '
        'Sunset_Label2
        '
        Me.Sunset_Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Sunset_Label2.BorderColor = System.Drawing.Color.DarkRed
        Me.Sunset_Label2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Sunset_Label2.ForeColor = System.Drawing.Color.White
        Me.Sunset_Label2.Name = "Sunset_Label2"
        '
        'Wood_Container2
        '
        Me.Wood_Container2.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Wood_Container2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Wood_Container2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.Wood_Container2.FillStyle = PureComponents.EntrySet.FillStyle.Gradient_Horizontal
        Me.Wood_Container2.ForeColor = System.Drawing.Color.Black
        Me.Wood_Container2.Name = "Wood_Container2"
        '
        'Wood_EditBox2
        '
        Me.Wood_EditBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Wood_EditBox2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Wood_EditBox2.FadeColor = System.Drawing.Color.White
        Me.Wood_EditBox2.ForeColor = System.Drawing.Color.Black
        Me.Wood_EditBox2.Name = "Wood_EditBox2"
        '
        'Wood_Label2
        '
        Me.Wood_Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(157, Byte), Integer))
        Me.Wood_Label2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Wood_Label2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(79, Byte), Integer))
        Me.Wood_Label2.ForeColor = System.Drawing.Color.White
        Me.Wood_Label2.Name = "Wood_Label2"
        '
        'TabPageDepreciated
        '
        Me.TabPageDepreciated.Controls.Add(Me.editBoxDepreciation)
        Me.TabPageDepreciated.Controls.Add(Me.editBoxBookValue)
        Me.TabPageDepreciated.Controls.Add(Me.editBoxCost2)
        Me.TabPageDepreciated.Controls.Add(Me.editBoxRemainingLife)
        Me.TabPageDepreciated.Controls.Add(Me.editBoxDepreciationLife)
        Me.TabPageDepreciated.Controls.Add(Me.labelDepreciationLife)
        Me.TabPageDepreciated.Controls.Add(Me.labelRemainingLife)
        Me.TabPageDepreciated.Controls.Add(Me.labelCost2)
        Me.TabPageDepreciated.Controls.Add(Me.labelBookValue)
        Me.TabPageDepreciated.Controls.Add(Me.labelDepreciation)
        Me.TabPageDepreciated.Location = New System.Drawing.Point(1, 22)
        Me.TabPageDepreciated.Name = "TabPageDepreciated"
        Me.TabPageDepreciated.Size = New System.Drawing.Size(494, 113)
        TabControlStyle12.TabButtonStyle = TabButtonStyle16
        Me.TabPageDepreciated.Style = TabControlStyle12
        Me.TabPageDepreciated.TabIndex = 0
        Me.TabPageDepreciated.Text = "Depreciated"
        '
        'editBoxDepreciation
        '
        Me.editBoxDepreciation.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.editBoxDepreciation.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.editBoxDepreciation.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.editBoxDepreciation.Description = Nothing
        Me.editBoxDepreciation.HintText = ""
        Me.editBoxDepreciation.LeftMark.Style = MarkStyle153
        Me.editBoxDepreciation.Location = New System.Drawing.Point(384, 60)
        Me.editBoxDepreciation.Name = "editBoxDepreciation"
        Me.editBoxDepreciation.ReadOnly = True
        Me.editBoxDepreciation.RightMark.Style = MarkStyle177
        Me.editBoxDepreciation.RightToLeft = System.Windows.Forms.RightToLeft.No
        ScreenTip117.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip117.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip117.FadeColor = System.Drawing.Color.White
        ScreenTip117.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip117.ForeColor = System.Drawing.Color.Black
        Me.editBoxDepreciation.ScreenTip = ScreenTip117
        Me.editBoxDepreciation.Size = New System.Drawing.Size(96, 20)
        StickyLabel177.LabelControl = Me.labelDepreciation
        Me.editBoxDepreciation.StickyLabel = StickyLabel177
        EditBoxStyle88.FadeColor = System.Drawing.Color.AliceBlue
        EditBoxStyle88.FillStyle = PureComponents.EntrySet.FillStyle.Gradient_Vertical
        EditBoxStyle88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle87.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle87.FadeColor = System.Drawing.Color.White
        EditBoxStyle88.ProgressStyle = ControlProgressStyle87
        Me.editBoxDepreciation.Style = EditBoxStyle88
        Me.editBoxDepreciation.TabIndex = 4
        '
        'editBoxBookValue
        '
        Me.editBoxBookValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.editBoxBookValue.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.editBoxBookValue.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.editBoxBookValue.Description = Nothing
        Me.editBoxBookValue.HintText = ""
        Me.editBoxBookValue.LeftMark.Style = MarkStyle155
        Me.editBoxBookValue.Location = New System.Drawing.Point(384, 36)
        Me.editBoxBookValue.Name = "editBoxBookValue"
        Me.editBoxBookValue.ReadOnly = True
        Me.editBoxBookValue.RightMark.Style = MarkStyle159
        Me.editBoxBookValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        ScreenTip123.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip123.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip123.FadeColor = System.Drawing.Color.White
        ScreenTip123.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip123.ForeColor = System.Drawing.Color.Black
        Me.editBoxBookValue.ScreenTip = ScreenTip123
        Me.editBoxBookValue.Size = New System.Drawing.Size(96, 20)
        StickyLabel170.LabelControl = Me.labelBookValue
        Me.editBoxBookValue.StickyLabel = StickyLabel170
        EditBoxStyle93.FadeColor = System.Drawing.Color.AliceBlue
        EditBoxStyle93.FillStyle = PureComponents.EntrySet.FillStyle.Flat
        EditBoxStyle93.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle88.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle88.FadeColor = System.Drawing.Color.White
        EditBoxStyle93.ProgressStyle = ControlProgressStyle88
        Me.editBoxBookValue.Style = EditBoxStyle93
        Me.editBoxBookValue.TabIndex = 3
        '
        'editBoxCost2
        '
        Me.editBoxCost2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.editBoxCost2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.editBoxCost2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.editBoxCost2.Description = Nothing
        Me.editBoxCost2.HintText = ""
        Me.editBoxCost2.LeftMark.Style = MarkStyle157
        Me.editBoxCost2.Location = New System.Drawing.Point(384, 12)
        Me.editBoxCost2.Name = "editBoxCost2"
        Me.editBoxCost2.RightMark.Style = MarkStyle161
        Me.editBoxCost2.RightToLeft = System.Windows.Forms.RightToLeft.No
        ScreenTip125.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip125.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip125.FadeColor = System.Drawing.Color.White
        ScreenTip125.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip125.ForeColor = System.Drawing.Color.Black
        Me.editBoxCost2.ScreenTip = ScreenTip125
        Me.editBoxCost2.Size = New System.Drawing.Size(96, 20)
        StickyLabel176.LabelControl = Me.labelCost2
        Me.editBoxCost2.StickyLabel = StickyLabel176
        EditBoxStyle94.BackColor = System.Drawing.Color.White
        EditBoxStyle94.BorderColor = System.Drawing.Color.SteelBlue
        EditBoxStyle94.FadeColor = System.Drawing.Color.AliceBlue
        EditBoxStyle94.FillStyle = PureComponents.EntrySet.FillStyle.Gradient_Vertical
        EditBoxStyle94.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle89.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle89.FadeColor = System.Drawing.Color.White
        EditBoxStyle94.ProgressStyle = ControlProgressStyle89
        Me.editBoxCost2.Style = EditBoxStyle94
        Me.editBoxCost2.TabIndex = 2
        '
        'editBoxRemainingLife
        '
        Me.editBoxRemainingLife.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.editBoxRemainingLife.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.editBoxRemainingLife.Description = Nothing
        Me.editBoxRemainingLife.HintText = ""
        Me.editBoxRemainingLife.LeftMark.Style = MarkStyle163
        Me.editBoxRemainingLife.Location = New System.Drawing.Point(140, 36)
        Me.editBoxRemainingLife.Name = "editBoxRemainingLife"
        Me.editBoxRemainingLife.ReadOnly = True
        Me.editBoxRemainingLife.RightMark.Style = MarkStyle149
        Me.editBoxRemainingLife.RightToLeft = System.Windows.Forms.RightToLeft.No
        ScreenTip126.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip126.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip126.FadeColor = System.Drawing.Color.White
        ScreenTip126.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip126.ForeColor = System.Drawing.Color.Black
        Me.editBoxRemainingLife.ScreenTip = ScreenTip126
        Me.editBoxRemainingLife.Size = New System.Drawing.Size(60, 20)
        StickyLabel173.LabelControl = Me.labelRemainingLife
        Me.editBoxRemainingLife.StickyLabel = StickyLabel173
        EditBoxStyle95.FadeColor = System.Drawing.Color.AliceBlue
        EditBoxStyle95.FillStyle = PureComponents.EntrySet.FillStyle.Flat
        EditBoxStyle95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle90.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle90.FadeColor = System.Drawing.Color.White
        EditBoxStyle95.ProgressStyle = ControlProgressStyle90
        Me.editBoxRemainingLife.Style = EditBoxStyle95
        Me.editBoxRemainingLife.TabIndex = 1
        '
        'editBoxDepreciationLife
        '
        Me.editBoxDepreciationLife.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.editBoxDepreciationLife.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.editBoxDepreciationLife.Description = Nothing
        Me.editBoxDepreciationLife.HintText = ""
        Me.editBoxDepreciationLife.LeftMark.Style = MarkStyle175
        Me.editBoxDepreciationLife.Location = New System.Drawing.Point(140, 12)
        Me.editBoxDepreciationLife.Name = "editBoxDepreciationLife"
        Me.editBoxDepreciationLife.RightMark.Style = MarkStyle179
        Me.editBoxDepreciationLife.RightToLeft = System.Windows.Forms.RightToLeft.No
        ScreenTip128.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip128.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip128.FadeColor = System.Drawing.Color.White
        ScreenTip128.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip128.ForeColor = System.Drawing.Color.Black
        Me.editBoxDepreciationLife.ScreenTip = ScreenTip128
        Me.editBoxDepreciationLife.Size = New System.Drawing.Size(60, 20)
        StickyLabel174.LabelControl = Me.labelDepreciationLife
        Me.editBoxDepreciationLife.StickyLabel = StickyLabel174
        EditBoxStyle96.BackColor = System.Drawing.Color.White
        EditBoxStyle96.BorderColor = System.Drawing.Color.SteelBlue
        EditBoxStyle96.FadeColor = System.Drawing.Color.AliceBlue
        EditBoxStyle96.FillStyle = PureComponents.EntrySet.FillStyle.Gradient_Vertical
        EditBoxStyle96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle91.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle91.FadeColor = System.Drawing.Color.White
        EditBoxStyle96.ProgressStyle = ControlProgressStyle91
        Me.editBoxDepreciationLife.Style = EditBoxStyle96
        Me.editBoxDepreciationLife.TabIndex = 0
        '
        'TabPageLoanedTo
        '
        Me.TabPageLoanedTo.Controls.Add(Me.editBoxDateDue)
        Me.TabPageLoanedTo.Controls.Add(Me.datePickerCheckInDate)
        Me.TabPageLoanedTo.Controls.Add(Me.editBoxDaysUntilDue)
        Me.TabPageLoanedTo.Controls.Add(Me.datePickerCheckOutDate)
        Me.TabPageLoanedTo.Controls.Add(Me.editBoxLocation)
        Me.TabPageLoanedTo.Controls.Add(Me.editBox15)
        Me.TabPageLoanedTo.Controls.Add(Me.labelAssignedTo)
        Me.TabPageLoanedTo.Controls.Add(Me.labelLocation)
        Me.TabPageLoanedTo.Controls.Add(Me.labelCheckOutDate)
        Me.TabPageLoanedTo.Controls.Add(Me.labelDaysUntilDue)
        Me.TabPageLoanedTo.Controls.Add(Me.labelCheckInDate)
        Me.TabPageLoanedTo.Controls.Add(Me.labelDateDue)
        Me.TabPageLoanedTo.Location = New System.Drawing.Point(1, 22)
        Me.TabPageLoanedTo.Name = "TabPageLoanedTo"
        Me.TabPageLoanedTo.Size = New System.Drawing.Size(494, 113)
        TabControlStyle14.TabButtonStyle = TabButtonStyle17
        Me.TabPageLoanedTo.Style = TabControlStyle14
        Me.TabPageLoanedTo.TabIndex = 0
        Me.TabPageLoanedTo.Text = "Loaned To"
        '
        'editBoxDateDue
        '
        Me.editBoxDateDue.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.editBoxDateDue.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.editBoxDateDue.Description = Nothing
        Me.editBoxDateDue.HintText = ""
        Me.editBoxDateDue.LeftMark.Style = MarkStyle181
        Me.editBoxDateDue.Location = New System.Drawing.Point(384, 84)
        Me.editBoxDateDue.Name = "editBoxDateDue"
        Me.editBoxDateDue.ReadOnly = True
        Me.editBoxDateDue.RightMark.Style = MarkStyle187
        ScreenTip130.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip130.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip130.FadeColor = System.Drawing.Color.White
        ScreenTip130.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip130.ForeColor = System.Drawing.Color.Black
        Me.editBoxDateDue.ScreenTip = ScreenTip130
        Me.editBoxDateDue.Size = New System.Drawing.Size(96, 20)
        StickyLabel184.LabelControl = Me.labelDateDue
        Me.editBoxDateDue.StickyLabel = StickyLabel184
        EditBoxStyle98.FillStyle = PureComponents.EntrySet.FillStyle.Flat
        EditBoxStyle98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle93.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle93.FadeColor = System.Drawing.Color.White
        EditBoxStyle98.ProgressStyle = ControlProgressStyle93
        Me.editBoxDateDue.Style = EditBoxStyle98
        Me.editBoxDateDue.TabIndex = 5
        '
        'datePickerCheckInDate
        '
        Me.datePickerCheckInDate.Description = Nothing
        Mark21.Style = MarkStyle185
        Me.datePickerCheckInDate.LeftMark = Mark21
        Me.datePickerCheckInDate.Location = New System.Drawing.Point(384, 60)
        Me.datePickerCheckInDate.Name = "datePickerCheckInDate"
        Mark22.Style = MarkStyle189
        Me.datePickerCheckInDate.RightMark = Mark22
        ScreenTip132.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip132.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip132.FadeColor = System.Drawing.Color.White
        ScreenTip132.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip132.ForeColor = System.Drawing.Color.Black
        Me.datePickerCheckInDate.ScreenTip = ScreenTip132
        Me.datePickerCheckInDate.Size = New System.Drawing.Size(96, 20)
        StickyLabel187.LabelControl = Me.labelCheckInDate
        Me.datePickerCheckInDate.StickyLabel = StickyLabel187
        DatePickerStyle37.BackColor = System.Drawing.Color.White
        DatePickerStyle37.BorderColor = System.Drawing.Color.SteelBlue
        DatePickerCalendarStyle19.BackColor = System.Drawing.SystemColors.Window
        DatePickerCalendarStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DatePickerStyle37.CalendarStyle = DatePickerCalendarStyle19
        DatePickerStyle37.FadeColor = System.Drawing.Color.AliceBlue
        DatePickerStyle37.FillStyle = PureComponents.EntrySet.FillStyle.Gradient_Vertical
        ControlProgressStyle92.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle92.FadeColor = System.Drawing.Color.White
        DatePickerStyle37.ProgressStyle = ControlProgressStyle92
        Me.datePickerCheckInDate.Style = DatePickerStyle37
        Me.datePickerCheckInDate.TabIndex = 4
        Me.datePickerCheckInDate.Value = New Date(CType(0, Long))
        '
        'editBoxDaysUntilDue
        '
        Me.editBoxDaysUntilDue.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.editBoxDaysUntilDue.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.editBoxDaysUntilDue.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.editBoxDaysUntilDue.Description = Nothing
        Me.editBoxDaysUntilDue.HintText = ""
        Me.editBoxDaysUntilDue.LeftMark.Style = MarkStyle183
        Me.editBoxDaysUntilDue.Location = New System.Drawing.Point(384, 36)
        Me.editBoxDaysUntilDue.Name = "editBoxDaysUntilDue"
        Me.editBoxDaysUntilDue.RightMark.Style = MarkStyle191
        Me.editBoxDaysUntilDue.RightToLeft = System.Windows.Forms.RightToLeft.No
        ScreenTip133.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip133.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip133.FadeColor = System.Drawing.Color.White
        ScreenTip133.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip133.ForeColor = System.Drawing.Color.Black
        Me.editBoxDaysUntilDue.ScreenTip = ScreenTip133
        Me.editBoxDaysUntilDue.Size = New System.Drawing.Size(96, 20)
        StickyLabel188.LabelControl = Me.labelDaysUntilDue
        Me.editBoxDaysUntilDue.StickyLabel = StickyLabel188
        EditBoxStyle99.BackColor = System.Drawing.Color.White
        EditBoxStyle99.BorderColor = System.Drawing.Color.SteelBlue
        EditBoxStyle99.FadeColor = System.Drawing.Color.AliceBlue
        EditBoxStyle99.FillStyle = PureComponents.EntrySet.FillStyle.Gradient_Vertical
        EditBoxStyle99.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ControlProgressStyle95.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle95.FadeColor = System.Drawing.Color.White
        EditBoxStyle99.ProgressStyle = ControlProgressStyle95
        Me.editBoxDaysUntilDue.Style = EditBoxStyle99
        Me.editBoxDaysUntilDue.TabIndex = 3
        '
        'datePickerCheckOutDate
        '
        Me.datePickerCheckOutDate.Description = Nothing
        Mark23.Style = MarkStyle193
        Me.datePickerCheckOutDate.LeftMark = Mark23
        Me.datePickerCheckOutDate.Location = New System.Drawing.Point(384, 12)
        Me.datePickerCheckOutDate.Name = "datePickerCheckOutDate"
        Mark24.Style = MarkStyle195
        Me.datePickerCheckOutDate.RightMark = Mark24
        ScreenTip134.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip134.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip134.FadeColor = System.Drawing.Color.White
        ScreenTip134.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip134.ForeColor = System.Drawing.Color.Black
        Me.datePickerCheckOutDate.ScreenTip = ScreenTip134
        Me.datePickerCheckOutDate.Size = New System.Drawing.Size(96, 20)
        StickyLabel189.LabelControl = Me.labelCheckOutDate
        Me.datePickerCheckOutDate.StickyLabel = StickyLabel189
        DatePickerStyle38.BackColor = System.Drawing.Color.White
        DatePickerStyle38.BorderColor = System.Drawing.Color.SteelBlue
        DatePickerCalendarStyle20.BackColor = System.Drawing.SystemColors.Window
        DatePickerCalendarStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DatePickerStyle38.CalendarStyle = DatePickerCalendarStyle20
        DatePickerStyle38.FadeColor = System.Drawing.Color.AliceBlue
        DatePickerStyle38.FillStyle = PureComponents.EntrySet.FillStyle.Gradient_Vertical
        ControlProgressStyle94.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle94.FadeColor = System.Drawing.Color.White
        DatePickerStyle38.ProgressStyle = ControlProgressStyle94
        Me.datePickerCheckOutDate.Style = DatePickerStyle38
        Me.datePickerCheckOutDate.TabIndex = 2
        Me.datePickerCheckOutDate.Value = New Date(CType(0, Long))
        '
        'editBoxLocation
        '
        Me.editBoxLocation.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.editBoxLocation.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.editBoxLocation.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.editBoxLocation.Description = Nothing
        Me.editBoxLocation.HintText = ""
        Me.editBoxLocation.LeftMark.Style = MarkStyle197
        Me.editBoxLocation.Location = New System.Drawing.Point(76, 36)
        Me.editBoxLocation.Name = "editBoxLocation"
    End Sub
End Class
