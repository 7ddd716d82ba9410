Imports PureComponents.EntrySet

Partial Class frmCustomerDetail
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance121 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance123 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance124 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance125 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance126 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance127 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance128 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance129 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance130 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance131 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomerDetail))
        Dim UltraTab29 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance132 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance133 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab30 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance134 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab31 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance135 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab32 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance136 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab33 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance137 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab34 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance138 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab35 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance139 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance140 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab36 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance141 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab37 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance142 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab38 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance143 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab45 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance144 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.txtCustCCExpMonth.Location = New System.Drawing.Point(228, 91)
        Me.txtCustCCExpMonth.Name = "txtCustCCExpMonth"
        Me.txtCustCCExpMonth.Size = New System.Drawing.Size(39, 23)
        Me.txtCustCCExpMonth.TabIndex = 2
        '
        'txtCustCCExpYear
        '
        Me.txtCustCCExpYear.BackColor = System.Drawing.Color.White
        Me.txtCustCCExpYear.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustCCExpYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustCCExpYear.Location = New System.Drawing.Point(288, 91)
        Me.txtCustCCExpYear.Name = "txtCustCCExpYear"
        Me.txtCustCCExpYear.Size = New System.Drawing.Size(61, 23)
        Me.txtCustCCExpYear.TabIndex = 3
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(11, 75)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(144, 16)
        Me.Label32.TabIndex = 57
        Me.Label32.Text = "Credit Card Number"
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(11, 28)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(152, 16)
        Me.Label33.TabIndex = 56
        Me.Label33.Text = "Name on Credit Card"
        '
        'txtCustCCCardNumber
        '
        Me.txtCustCCCardNumber.BackColor = System.Drawing.Color.White
        Me.txtCustCCCardNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustCCCardNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustCCCardNumber.Location = New System.Drawing.Point(11, 91)
        Me.txtCustCCCardNumber.Name = "txtCustCCCardNumber"
        Me.txtCustCCCardNumber.Size = New System.Drawing.Size(212, 23)
        Me.txtCustCCCardNumber.TabIndex = 1
        '
        'txtCustCCNameOnCard
        '
        Me.txtCustCCNameOnCard.BackColor = System.Drawing.Color.White
        Me.txtCustCCNameOnCard.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustCCNameOnCard.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustCCNameOnCard.Location = New System.Drawing.Point(11, 44)
        Me.txtCustCCNameOnCard.Name = "txtCustCCNameOnCard"
        Me.txtCustCCNameOnCard.Size = New System.Drawing.Size(212, 23)
        Me.txtCustCCNameOnCard.TabIndex = 0
        '
        'Rose_EditBox
        '
        Me.Rose_EditBox.BackColor = System.Drawing.Color.MistyRose
        Me.Rose_EditBox.BorderColor = System.Drawing.Color.Red
        Me.Rose_EditBox.FadeColor = System.Drawing.Color.White
        Me.Rose_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Rose_EditBox.Name = "Rose_EditBox"
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.ugCustomerSearch)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(582, 444)
        '
        'ugCustomerSearch
        '
        Me.ugCustomerSearch.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance118.BackColor = System.Drawing.Color.White
        Me.ugCustomerSearch.DisplayLayout.Appearance = Appearance118
        Me.ugCustomerSearch.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ugCustomerSearch.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance119.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance119.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance119.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance119.BorderColor = System.Drawing.SystemColors.Window
        Me.ugCustomerSearch.DisplayLayout.GroupByBox.Appearance = Appearance119
        Appearance120.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugCustomerSearch.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance120
        Me.ugCustomerSearch.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance121.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance121.BackColor2 = System.Drawing.SystemColors.Control
        Appearance121.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance121.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugCustomerSearch.DisplayLayout.GroupByBox.PromptAppearance = Appearance121
        Me.ugCustomerSearch.DisplayLayout.MaxColScrollRegions = 1
        Me.ugCustomerSearch.DisplayLayout.MaxRowScrollRegions = 1
        Appearance122.BackColor = System.Drawing.SystemColors.Window
        Appearance122.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ugCustomerSearch.DisplayLayout.Override.ActiveCellAppearance = Appearance122
        Appearance123.BackColor = System.Drawing.SystemColors.Highlight
        Appearance123.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ugCustomerSearch.DisplayLayout.Override.ActiveRowAppearance = Appearance123
        Me.ugCustomerSearch.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ugCustomerSearch.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugCustomerSearch.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugCustomerSearch.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ugCustomerSearch.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance124.BackColor = System.Drawing.Color.Transparent
        Me.ugCustomerSearch.DisplayLayout.Override.CardAreaAppearance = Appearance124
        Appearance125.BorderColor = System.Drawing.Color.Silver
        Appearance125.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ugCustomerSearch.DisplayLayout.Override.CellAppearance = Appearance125
        Me.ugCustomerSearch.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.ugCustomerSearch.DisplayLayout.Override.CellPadding = 0
        Me.ugCustomerSearch.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance126.BackColor = System.Drawing.SystemColors.Control
        Appearance126.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance126.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance126.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance126.BorderColor = System.Drawing.SystemColors.Window
        Me.ugCustomerSearch.DisplayLayout.Override.GroupByRowAppearance = Appearance126
        Appearance127.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance127.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance127.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance127.FontData.BoldAsString = "True"
        Appearance127.FontData.Name = "Arial"
        Appearance127.FontData.SizeInPoints = 10.0!
        Appearance127.ForeColor = System.Drawing.Color.White
        Appearance127.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ugCustomerSearch.DisplayLayout.Override.HeaderAppearance = Appearance127
        Me.ugCustomerSearch.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ugCustomerSearch.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance128.BackColor = System.Drawing.SystemColors.Window
        Appearance128.BorderColor = System.Drawing.Color.Silver
        Me.ugCustomerSearch.DisplayLayout.Override.RowAppearance = Appearance128
        Appearance129.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance129.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance129.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugCustomerSearch.DisplayLayout.Override.RowSelectorAppearance = Appearance129
        Me.ugCustomerSearch.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance130.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance130.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance130.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugCustomerSearch.DisplayLayout.Override.SelectedRowAppearance = Appearance130
        Me.ugCustomerSearch.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugCustomerSearch.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance131.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ugCustomerSearch.DisplayLayout.Override.TemplateAddRowAppearance = Appearance131
        Me.ugCustomerSearch.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ugCustomerSearch.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ugCustomerSearch.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.ugCustomerSearch.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ugCustomerSearch.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ugCustomerSearch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ugCustomerSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ugCustomerSearch.Location = New System.Drawing.Point(0, 0)
        Me.ugCustomerSearch.Name = "ugCustomerSearch"
        Me.ugCustomerSearch.Size = New System.Drawing.Size(582, 444)
        Me.ugCustomerSearch.TabIndex = 1
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "binoculars.png")
        Me.ImageList1.Images.SetKeyName(1, "home.png")
        Me.ImageList1.Images.SetKeyName(2, "phone.png")
        Me.ImageList1.Images.SetKeyName(3, "message.png")
        Me.ImageList1.Images.SetKeyName(4, "shopping_cart.png")
        Me.ImageList1.Images.SetKeyName(5, "fax.png")
        Me.ImageList1.Images.SetKeyName(6, "credit_card.png")
        Me.ImageList1.Images.SetKeyName(7, "archive.png")
        Me.ImageList1.Images.SetKeyName(8, "chart.png")
        Me.ImageList1.Images.SetKeyName(9, "credit_card.png")
        Me.ImageList1.Images.SetKeyName(10, "ipod.png")
        Me.ImageList1.Images.SetKeyName(11, "profile.png")
        '
        'Rose_Label
        '
        Me.Rose_Label.BackColor = System.Drawing.Color.Red
        Me.Rose_Label.BorderColor = System.Drawing.Color.Maroon
        Me.Rose_Label.FadeColor = System.Drawing.Color.DarkRed
        Me.Rose_Label.ForeColor = System.Drawing.Color.White
        Me.Rose_Label.Name = "Rose_Label"
        '
        'Rose_Container
        '
        Me.Rose_Container.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.Rose_Container.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Rose_Container.FadeColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.Rose_Container.FillStyle = PureComponents.EntrySet.FillStyle.GradientUp
        Me.Rose_Container.ForeColor = System.Drawing.Color.Black
        Me.Rose_Container.Name = "Rose_Container"
        '
        'Ocean_EditBox
        '
        Me.Ocean_EditBox.BackColor = System.Drawing.Color.LightCyan
        Me.Ocean_EditBox.BorderColor = System.Drawing.Color.CadetBlue
        Me.Ocean_EditBox.FadeColor = System.Drawing.Color.White
        Me.Ocean_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Ocean_EditBox.Name = "Ocean_EditBox"
        '
        'Gold_Container
        '
        Me.Gold_Container.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Gold_Container.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Gold_Container.FadeColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.Gold_Container.FillStyle = PureComponents.EntrySet.FillStyle.GradientUp
        Me.Gold_Container.ForeColor = System.Drawing.Color.Black
        Me.Gold_Container.Name = "Gold_Container"
        '
        'Ocean_Container
        '
        Me.Ocean_Container.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Ocean_Container.BorderColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.Ocean_Container.FadeColor = System.Drawing.Color.FromArgb(CType(CType(137, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.Ocean_Container.FillStyle = PureComponents.EntrySet.FillStyle.GradientUp
        Me.Ocean_Container.ForeColor = System.Drawing.Color.Black
        Me.Ocean_Container.Name = "Ocean_Container"
        '
        'Ocean_Label
        '
        Me.Ocean_Label.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Ocean_Label.BorderColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.Ocean_Label.FadeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.Ocean_Label.ForeColor = System.Drawing.Color.White
        Me.Ocean_Label.Name = "Ocean_Label"
        '
        'Forest_Label
        '
        Me.Forest_Label.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.Forest_Label.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Forest_Label.FadeColor = System.Drawing.Color.DarkGreen
        Me.Forest_Label.ForeColor = System.Drawing.Color.White
        Me.Forest_Label.Name = "Forest_Label"
        '
        'Forest_EditBox
        '
        Me.Forest_EditBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.Forest_EditBox.BorderColor = System.Drawing.Color.ForestGreen
        Me.Forest_EditBox.FadeColor = System.Drawing.Color.White
        Me.Forest_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Forest_EditBox.Name = "Forest_EditBox"
        '
        'Gold_Container1
        '
        Me.Gold_Container1.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Gold_Container1.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Gold_Container1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.Gold_Container1.FillStyle = PureComponents.EntrySet.FillStyle.GradientUp
        Me.Gold_Container1.ForeColor = System.Drawing.Color.Black
        Me.Gold_Container1.Name = "Gold_Container1"
        '
        'Forest_Container
        '
        Me.Forest_Container.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.Forest_Container.BorderColor = System.Drawing.Color.DarkGreen
        Me.Forest_Container.FadeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(126, Byte), Integer))
        Me.Forest_Container.FillStyle = PureComponents.EntrySet.FillStyle.GradientUp
        Me.Forest_Container.ForeColor = System.Drawing.Color.Black
        Me.Forest_Container.Name = "Forest_Container"
        '
        'Forest_Container1
        '
        Me.Forest_Container1.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.Forest_Container1.BorderColor = System.Drawing.Color.DarkGreen
        Me.Forest_Container1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(126, Byte), Integer))
        Me.Forest_Container1.FillStyle = PureComponents.EntrySet.FillStyle.GradientUp
        Me.Forest_Container1.ForeColor = System.Drawing.Color.Black
        Me.Forest_Container1.Name = "Forest_Container1"
        '
        'Gold_EditBox1
        '
        Me.Gold_EditBox1.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Gold_EditBox1.BorderColor = System.Drawing.Color.Goldenrod
        Me.Gold_EditBox1.FadeColor = System.Drawing.Color.White
        Me.Gold_EditBox1.ForeColor = System.Drawing.Color.Black
        Me.Gold_EditBox1.Name = "Gold_EditBox1"
        '
        'Forest_EditBox1
        '
        Me.Forest_EditBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.Forest_EditBox1.BorderColor = System.Drawing.Color.ForestGreen
        Me.Forest_EditBox1.FadeColor = System.Drawing.Color.White
        Me.Forest_EditBox1.ForeColor = System.Drawing.Color.Black
        Me.Forest_EditBox1.Name = "Forest_EditBox1"
        '
        'Silver_Container
        '
        Me.Silver_Container.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.Silver_Container.BorderColor = System.Drawing.Color.Gray
        Me.Silver_Container.FadeColor = System.Drawing.Color.LightGray
        Me.Silver_Container.FillStyle = PureComponents.EntrySet.FillStyle.GradientUp
        Me.Silver_Container.ForeColor = System.Drawing.Color.Black
        Me.Silver_Container.Name = "Silver_Container"
        '
        'Forest_Label1
        '
        Me.Forest_Label1.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.Forest_Label1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Forest_Label1.FadeColor = System.Drawing.Color.DarkGreen
        Me.Forest_Label1.ForeColor = System.Drawing.Color.White
        Me.Forest_Label1.Name = "Forest_Label1"
        '
        'Gold_EditBox
        '
        Me.Gold_EditBox.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Gold_EditBox.BorderColor = System.Drawing.Color.Goldenrod
        Me.Gold_EditBox.FadeColor = System.Drawing.Color.White
        Me.Gold_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Gold_EditBox.Name = "Gold_EditBox"
        '
        'Silver_EditBox
        '
        Me.Silver_EditBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Silver_EditBox.BorderColor = System.Drawing.Color.DarkGray
        Me.Silver_EditBox.FadeColor = System.Drawing.Color.White
        Me.Silver_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Silver_EditBox.Name = "Silver_EditBox"
        '
        'Sky_EditBox2
        '
        Me.Sky_EditBox2.BackColor = System.Drawing.Color.LightBlue
        Me.Sky_EditBox2.BorderColor = System.Drawing.Color.Blue
        Me.Sky_EditBox2.FadeColor = System.Drawing.Color.White
        Me.Sky_EditBox2.ForeColor = System.Drawing.Color.Black
        Me.Sky_EditBox2.Name = "Sky_EditBox2"
        '
        'Gold_Label
        '
        Me.Gold_Label.BackColor = System.Drawing.Color.Goldenrod
        Me.Gold_Label.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Gold_Label.FadeColor = System.Drawing.Color.SaddleBrown
        Me.Gold_Label.ForeColor = System.Drawing.Color.White
        Me.Gold_Label.Name = "Gold_Label"
        '
        'Wood_Label2
        '
        Me.Wood_Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(157, Byte), Integer))
        Me.Wood_Label2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Wood_Label2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(79, Byte), Integer))
        Me.Wood_Label2.ForeColor = System.Drawing.Color.White
        Me.Wood_Label2.Name = "Wood_Label2"
        '
        'Sky_Container2
        '
        Me.Sky_Container2.BackColor = System.Drawing.Color.LightBlue
        Me.Sky_Container2.BorderColor = System.Drawing.Color.Blue
        Me.Sky_Container2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.Sky_Container2.FillStyle = PureComponents.EntrySet.FillStyle.GradientUp
        Me.Sky_Container2.ForeColor = System.Drawing.Color.Black
        Me.Sky_Container2.Name = "Sky_Container2"
        '
        'Silver_Label2
        '
        Me.Silver_Label2.BackColor = System.Drawing.Color.Gainsboro
        Me.Silver_Label2.BorderColor = System.Drawing.Color.DarkGray
        Me.Silver_Label2.FadeColor = System.Drawing.Color.DimGray
        Me.Silver_Label2.ForeColor = System.Drawing.Color.White
        Me.Silver_Label2.Name = "Silver_Label2"
        '
        'Silver_EditBox2
        '
        Me.Silver_EditBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Silver_EditBox2.BorderColor = System.Drawing.Color.DarkGray
        Me.Silver_EditBox2.FadeColor = System.Drawing.Color.White
        Me.Silver_EditBox2.ForeColor = System.Drawing.Color.Black
        Me.Silver_EditBox2.Name = "Silver_EditBox2"
        '
        'Rose_Label1
        '
        Me.Rose_Label1.BackColor = System.Drawing.Color.Red
        Me.Rose_Label1.BorderColor = System.Drawing.Color.Maroon
        Me.Rose_Label1.FadeColor = System.Drawing.Color.DarkRed
        Me.Rose_Label1.ForeColor = System.Drawing.Color.White
        Me.Rose_Label1.Name = "Rose_Label1"
        '
        'Sky_Label2
        '
        Me.Sky_Label2.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Sky_Label2.BorderColor = System.Drawing.Color.RoyalBlue
        Me.Sky_Label2.FadeColor = System.Drawing.Color.MediumBlue
        Me.Sky_Label2.ForeColor = System.Drawing.Color.White
        Me.Sky_Label2.Name = "Sky_Label2"
        '
        'Sunset_EditBox2
        '
        Me.Sunset_EditBox2.BackColor = System.Drawing.Color.NavajoWhite
        Me.Sunset_EditBox2.BorderColor = System.Drawing.Color.Chocolate
        Me.Sunset_EditBox2.FadeColor = System.Drawing.Color.White
        Me.Sunset_EditBox2.ForeColor = System.Drawing.Color.Black
        Me.Sunset_EditBox2.Name = "Sunset_EditBox2"
        '
        'Rose_EditBox1
        '
        Me.Rose_EditBox1.BackColor = System.Drawing.Color.MistyRose
        Me.Rose_EditBox1.BorderColor = System.Drawing.Color.Red
        Me.Rose_EditBox1.FadeColor = System.Drawing.Color.White
        Me.Rose_EditBox1.ForeColor = System.Drawing.Color.Black
        Me.Rose_EditBox1.Name = "Rose_EditBox1"
        '
        'Sunset_Label2
        '
        Me.Sunset_Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Sunset_Label2.BorderColor = System.Drawing.Color.DarkRed
        Me.Sunset_Label2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Sunset_Label2.ForeColor = System.Drawing.Color.White
        Me.Sunset_Label2.Name = "Sunset_Label2"
        '
        'Sunset_Container2
        '
        Me.Sunset_Container2.BackColor = System.Drawing.Color.NavajoWhite
        Me.Sunset_Container2.BorderColor = System.Drawing.Color.Firebrick
        Me.Sunset_Container2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Sunset_Container2.FillStyle = PureComponents.EntrySet.FillStyle.GradientUp
        Me.Sunset_Container2.ForeColor = System.Drawing.Color.Black
        Me.Sunset_Container2.Name = "Sunset_Container2"
        '
        'Wood_Container2
        '
        Me.Wood_Container2.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Wood_Container2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Wood_Container2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.Wood_Container2.FillStyle = PureComponents.EntrySet.FillStyle.GradientUp
        Me.Wood_Container2.ForeColor = System.Drawing.Color.Black
        Me.Wood_Container2.Name = "Wood_Container2"
        '
        'Gold_Label1
        '
        Me.Gold_Label1.BackColor = System.Drawing.Color.Goldenrod
        Me.Gold_Label1.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Gold_Label1.FadeColor = System.Drawing.Color.SaddleBrown
        Me.Gold_Label1.ForeColor = System.Drawing.Color.White
        Me.Gold_Label1.Name = "Gold_Label1"
        '
        'Wood_EditBox2
        '
        Me.Wood_EditBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Wood_EditBox2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Wood_EditBox2.FadeColor = System.Drawing.Color.White
        Me.Wood_EditBox2.ForeColor = System.Drawing.Color.Black
        Me.Wood_EditBox2.Name = "Wood_EditBox2"
        '
        'Rose_Container1
        '
        Me.Rose_Container1.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.Rose_Container1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Rose_Container1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.Rose_Container1.FillStyle = PureComponents.EntrySet.FillStyle.GradientUp
        Me.Rose_Container1.ForeColor = System.Drawing.Color.Black
        Me.Rose_Container1.Name = "Rose_Container1"
        '
        'Ocean_Label1
        '
        Me.Ocean_Label1.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Ocean_Label1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.Ocean_Label1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.Ocean_Label1.ForeColor = System.Drawing.Color.White
        Me.Ocean_Label1.Name = "Ocean_Label1"
        '
        'Sunset_Label
        '
        Me.Sunset_Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Sunset_Label.BorderColor = System.Drawing.Color.DarkRed
        Me.Sunset_Label.FadeColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Sunset_Label.ForeColor = System.Drawing.Color.White
        Me.Sunset_Label.Name = "Sunset_Label"
        '
        'Wood_Container
        '
        Me.Wood_Container.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Wood_Container.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Wood_Container.FadeColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.Wood_Container.FillStyle = PureComponents.EntrySet.FillStyle.GradientUp
        Me.Wood_Container.ForeColor = System.Drawing.Color.Black
        Me.Wood_Container.Name = "Wood_Container"
        '
        'Wood_EditBox
        '
        Me.Wood_EditBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Wood_EditBox.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Wood_EditBox.FadeColor = System.Drawing.Color.White
        Me.Wood_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Wood_EditBox.Name = "Wood_EditBox"
        '
        'Wood_Label
        '
        Me.Wood_Label.BackColor = System.Drawing.Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(157, Byte), Integer))
        Me.Wood_Label.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Wood_Label.FadeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(79, Byte), Integer))
        Me.Wood_Label.ForeColor = System.Drawing.Color.White
        Me.Wood_Label.Name = "Wood_Label"
        '
        'Ocean_Container1
        '
        Me.Ocean_Container1.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Ocean_Container1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.Ocean_Container1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(137, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.Ocean_Container1.FillStyle = PureComponents.EntrySet.FillStyle.GradientUp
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
        'Sky_Label
        '
        Me.Sky_Label.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Sky_Label.BorderColor = System.Drawing.Color.RoyalBlue
        Me.Sky_Label.FadeColor = System.Drawing.Color.MediumBlue
        Me.Sky_Label.ForeColor = System.Drawing.Color.White
        Me.Sky_Label.Name = "Sky_Label"
        '
        'Sky_EditBox
        '
        Me.Sky_EditBox.BackColor = System.Drawing.Color.LightBlue
        Me.Sky_EditBox.BorderColor = System.Drawing.Color.Blue
        Me.Sky_EditBox.FadeColor = System.Drawing.Color.White
        Me.Sky_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Sky_EditBox.Name = "Sky_EditBox"
        '
        'Sunset_Container
        '
        Me.Sunset_Container.BackColor = System.Drawing.Color.NavajoWhite
        Me.Sunset_Container.BorderColor = System.Drawing.Color.Firebrick
        Me.Sunset_Container.FadeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Sunset_Container.FillStyle = PureComponents.EntrySet.FillStyle.GradientUp
        Me.Sunset_Container.ForeColor = System.Drawing.Color.Black
        Me.Sunset_Container.Name = "Sunset_Container"
        '
        'Sunset_EditBox
        '
        Me.Sunset_EditBox.BackColor = System.Drawing.Color.NavajoWhite
        Me.Sunset_EditBox.BorderColor = System.Drawing.Color.Chocolate
        Me.Sunset_EditBox.FadeColor = System.Drawing.Color.White
        Me.Sunset_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Sunset_EditBox.Name = "Sunset_EditBox"
        '
        'Sky_Container
        '
        Me.Sky_Container.BackColor = System.Drawing.Color.LightBlue
        Me.Sky_Container.BorderColor = System.Drawing.Color.Blue
        Me.Sky_Container.FadeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.Sky_Container.FillStyle = PureComponents.EntrySet.FillStyle.GradientUp
        Me.Sky_Container.ForeColor = System.Drawing.Color.Black
        Me.Sky_Container.Name = "Sky_Container"
        '
        'Silver_Label
        '
        Me.Silver_Label.BackColor = System.Drawing.Color.Gainsboro
        Me.Silver_Label.BorderColor = System.Drawing.Color.DarkGray
        Me.Silver_Label.FadeColor = System.Drawing.Color.DimGray
        Me.Silver_Label.ForeColor = System.Drawing.Color.White
        Me.Silver_Label.Name = "Silver_Label"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(767, 520)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        '
        'Wood_Container1
        '
        Me.Wood_Container1.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Wood_Container1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Wood_Container1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.Wood_Container1.FillStyle = PureComponents.EntrySet.FillStyle.GradientUp
        Me.Wood_Container1.ForeColor = System.Drawing.Color.Black
        Me.Wood_Container1.Name = "Wood_Container1"
        '
        'Sky_Label1
        '
        Me.Sky_Label1.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Sky_Label1.BorderColor = System.Drawing.Color.RoyalBlue
        Me.Sky_Label1.FadeColor = System.Drawing.Color.MediumBlue
        Me.Sky_Label1.ForeColor = System.Drawing.Color.White
        Me.Sky_Label1.Name = "Sky_Label1"
        '
        'Sunset_Label1
        '
        Me.Sunset_Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Sunset_Label1.BorderColor = System.Drawing.Color.DarkRed
        Me.Sunset_Label1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Sunset_Label1.ForeColor = System.Drawing.Color.White
        Me.Sunset_Label1.Name = "Sunset_Label1"
        '
        'Sky_EditBox1
        '
        Me.Sky_EditBox1.BackColor = System.Drawing.Color.LightBlue
        Me.Sky_EditBox1.BorderColor = System.Drawing.Color.Blue
        Me.Sky_EditBox1.FadeColor = System.Drawing.Color.White
        Me.Sky_EditBox1.ForeColor = System.Drawing.Color.Black
        Me.Sky_EditBox1.Name = "Sky_EditBox1"
        '
        'Silver_Label1
        '
        Me.Silver_Label1.BackColor = System.Drawing.Color.Gainsboro
        Me.Silver_Label1.BorderColor = System.Drawing.Color.DarkGray
        Me.Silver_Label1.FadeColor = System.Drawing.Color.DimGray
        Me.Silver_Label1.ForeColor = System.Drawing.Color.White
        Me.Silver_Label1.Name = "Silver_Label1"
        '
        'Silver_Container1
        '
        Me.Silver_Container1.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.Silver_Container1.BorderColor = System.Drawing.Color.Gray
        Me.Silver_Container1.FadeColor = System.Drawing.Color.LightGray
        Me.Silver_Container1.FillStyle = PureComponents.EntrySet.FillStyle.GradientUp
        Me.Silver_Container1.ForeColor = System.Drawing.Color.Black
        Me.Silver_Container1.Name = "Silver_Container1"
        '
        'Sunset_EditBox1
        '
        Me.Sunset_EditBox1.BackColor = System.Drawing.Color.NavajoWhite
        Me.Sunset_EditBox1.BorderColor = System.Drawing.Color.Chocolate
        Me.Sunset_EditBox1.FadeColor = System.Drawing.Color.White
        Me.Sunset_EditBox1.ForeColor = System.Drawing.Color.Black
        Me.Sunset_EditBox1.Name = "Sunset_EditBox1"
        '
        'Silver_EditBox1
        '
        Me.Silver_EditBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Silver_EditBox1.BorderColor = System.Drawing.Color.DarkGray
        Me.Silver_EditBox1.FadeColor = System.Drawing.Color.White
        Me.Silver_EditBox1.ForeColor = System.Drawing.Color.Black
        Me.Silver_EditBox1.Name = "Silver_EditBox1"
        '
        'Sunset_Container1
        '
        Me.Sunset_Container1.BackColor = System.Drawing.Color.NavajoWhite
        Me.Sunset_Container1.BorderColor = System.Drawing.Color.Firebrick
        Me.Sunset_Container1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Sunset_Container1.FillStyle = PureComponents.EntrySet.FillStyle.GradientUp
        Me.Sunset_Container1.ForeColor = System.Drawing.Color.Black
        Me.Sunset_Container1.Name = "Sunset_Container1"
        '
        'Rose_Label2
        '
        Me.Rose_Label2.BackColor = System.Drawing.Color.Red
        Me.Rose_Label2.BorderColor = System.Drawing.Color.Maroon
        Me.Rose_Label2.FadeColor = System.Drawing.Color.DarkRed
        Me.Rose_Label2.ForeColor = System.Drawing.Color.White
        Me.Rose_Label2.Name = "Rose_Label2"
        '
        'Sky_Container1
        '
        Me.Sky_Container1.BackColor = System.Drawing.Color.LightBlue
        Me.Sky_Container1.BorderColor = System.Drawing.Color.Blue
        Me.Sky_Container1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.Sky_Container1.FillStyle = PureComponents.EntrySet.FillStyle.GradientUp
        Me.Sky_Container1.ForeColor = System.Drawing.Color.Black
        Me.Sky_Container1.Name = "Sky_Container1"
        '
        'Silver_Container2
        '
        Me.Silver_Container2.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.Silver_Container2.BorderColor = System.Drawing.Color.Gray
        Me.Silver_Container2.FadeColor = System.Drawing.Color.LightGray
        Me.Silver_Container2.FillStyle = PureComponents.EntrySet.FillStyle.GradientUp
        Me.Silver_Container2.ForeColor = System.Drawing.Color.Black
        Me.Silver_Container2.Name = "Silver_Container2"
        '
        'Gold_EditBox2
        '
        Me.Gold_EditBox2.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Gold_EditBox2.BorderColor = System.Drawing.Color.Goldenrod
        Me.Gold_EditBox2.FadeColor = System.Drawing.Color.White
        Me.Gold_EditBox2.ForeColor = System.Drawing.Color.Black
        Me.Gold_EditBox2.Name = "Gold_EditBox2"
        '
        'Wood_EditBox1
        '
        Me.Wood_EditBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Wood_EditBox1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Wood_EditBox1.FadeColor = System.Drawing.Color.White
        Me.Wood_EditBox1.ForeColor = System.Drawing.Color.Black
        Me.Wood_EditBox1.Name = "Wood_EditBox1"
        '
        'Gold_Container2
        '
        Me.Gold_Container2.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Gold_Container2.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Gold_Container2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.Gold_Container2.FillStyle = PureComponents.EntrySet.FillStyle.GradientUp
        Me.Gold_Container2.ForeColor = System.Drawing.Color.Black
        Me.Gold_Container2.Name = "Gold_Container2"
        '
        'Forest_Label2
        '
        Me.Forest_Label2.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.Forest_Label2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Forest_Label2.FadeColor = System.Drawing.Color.DarkGreen
        Me.Forest_Label2.ForeColor = System.Drawing.Color.White
        Me.Forest_Label2.Name = "Forest_Label2"
        '
        'Forest_EditBox2
        '
        Me.Forest_EditBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.Forest_EditBox2.BorderColor = System.Drawing.Color.ForestGreen
        Me.Forest_EditBox2.FadeColor = System.Drawing.Color.White
        Me.Forest_EditBox2.ForeColor = System.Drawing.Color.Black
        Me.Forest_EditBox2.Name = "Forest_EditBox2"
        '
        'Forest_Container2
        '
        Me.Forest_Container2.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.Forest_Container2.BorderColor = System.Drawing.Color.DarkGreen
        Me.Forest_Container2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(126, Byte), Integer))
        Me.Forest_Container2.FillStyle = PureComponents.EntrySet.FillStyle.GradientUp
        Me.Forest_Container2.ForeColor = System.Drawing.Color.Black
        Me.Forest_Container2.Name = "Forest_Container2"
        '
        'Gold_Label2
        '
        Me.Gold_Label2.BackColor = System.Drawing.Color.Goldenrod
        Me.Gold_Label2.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Gold_Label2.FadeColor = System.Drawing.Color.SaddleBrown
        Me.Gold_Label2.ForeColor = System.Drawing.Color.White
        Me.Gold_Label2.Name = "Gold_Label2"
        '
        'Ocean_EditBox2
        '
        Me.Ocean_EditBox2.BackColor = System.Drawing.Color.LightCyan
        Me.Ocean_EditBox2.BorderColor = System.Drawing.Color.CadetBlue
        Me.Ocean_EditBox2.FadeColor = System.Drawing.Color.White
        Me.Ocean_EditBox2.ForeColor = System.Drawing.Color.Black
        Me.Ocean_EditBox2.Name = "Ocean_EditBox2"
        '
        'Wood_Label1
        '
        Me.Wood_Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(157, Byte), Integer))
        Me.Wood_Label1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.Wood_Label1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(79, Byte), Integer))
        Me.Wood_Label1.ForeColor = System.Drawing.Color.White
        Me.Wood_Label1.Name = "Wood_Label1"
        '
        'Ocean_Label2
        '
        Me.Ocean_Label2.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Ocean_Label2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.Ocean_Label2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.Ocean_Label2.ForeColor = System.Drawing.Color.White
        Me.Ocean_Label2.Name = "Ocean_Label2"
        '
        'Ocean_Container2
        '
        Me.Ocean_Container2.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Ocean_Container2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.Ocean_Container2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(137, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.Ocean_Container2.FillStyle = PureComponents.EntrySet.FillStyle.GradientUp
        Me.Ocean_Container2.ForeColor = System.Drawing.Color.Black
        Me.Ocean_Container2.Name = "Ocean_Container2"
        '
        'Rose_Container2
        '
        Me.Rose_Container2.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.Rose_Container2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Rose_Container2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.Rose_Container2.FillStyle = PureComponents.EntrySet.FillStyle.GradientUp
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
        'pnMain
        '
        Me.pnMain.BackColor = System.Drawing.Color.Gray
        Me.pnMain.Controls.Add(Me.Panel3)
        Me.pnMain.Controls.Add(Me.pnMenu)
        Me.pnMain.Controls.Add(Me.Panel1)
        Me.pnMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnMain.Location = New System.Drawing.Point(0, 0)
        Me.pnMain.Name = "pnMain"
        Me.pnMain.Size = New System.Drawing.Size(930, 673)
        Me.pnMain.TabIndex = 51
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Panel7)
        Me.Panel3.Controls.Add(Me.pnCustomerInfoTabs)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 61)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel3.Size = New System.Drawing.Size(793, 612)
        Me.Panel3.TabIndex = 2
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.Controls.Add(Me.UltraTabControl1)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(5, 295)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(783, 312)
        Me.Panel7.TabIndex = 1
        '
        'UltraTabControl1
        '
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage2)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl7)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl8)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl9)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl10)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl11)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl12)
        Me.UltraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTabControl1.ImageList = Me.ImageList1
        Me.UltraTabControl1.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage2
        Me.UltraTabControl1.Size = New System.Drawing.Size(783, 312)
        Me.UltraTabControl1.Style = Infragistics.Win.UltraWinTabControl.UltraTabControlStyle.VisualStudio2005
        Me.UltraTabControl1.TabIndex = 2
        Me.UltraTabControl1.TabLayoutStyle = Infragistics.Win.UltraWinTabs.TabLayoutStyle.SingleRowButtons
        Me.UltraTabControl1.TabOrientation = Infragistics.Win.UltraWinTabs.TabOrientation.TopLeft
        Appearance132.Image = "shopping_cart.png"
        UltraTab29.ActiveAppearance = Appearance132
        Appearance133.BackColor = System.Drawing.Color.White
        Appearance133.Image = "shopping_cart.png"
        UltraTab29.Appearance = Appearance133
        UltraTab29.TabPage = Me.UltraTabPageControl7
        UltraTab29.Text = "Invoices"
        Appearance134.Image = My.Resources.Resources.bar_chart
        UltraTab30.Appearance = Appearance134
        UltraTab30.TabPage = Me.UltraTabPageControl9
        UltraTab30.Text = "Payments"
        Appearance135.Image = My.Resources.Resources.to_do_list
        UltraTab31.Appearance = Appearance135
        UltraTab31.TabPage = Me.UltraTabPageControl8
        UltraTab31.Text = "Quotes"
        Appearance136.Image = My.Resources.Resources.ipod
        UltraTab32.Appearance = Appearance136
        UltraTab32.TabPage = Me.UltraTabPageControl10
        UltraTab32.Text = "Credit"
        UltraTab32.Visible = False
        Appearance137.Image = My.Resources.Resources.credit_card
        UltraTab33.Appearance = Appearance137
        UltraTab33.TabPage = Me.UltraTabPageControl11
        UltraTab33.Text = "Refunds"
        UltraTab33.Visible = False
        Appearance138.Image = "message.png"
        UltraTab34.Appearance = Appearance138
        UltraTab34.TabPage = Me.UltraTabPageControl12
        UltraTab34.Text = "Notes"
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab29, UltraTab30, UltraTab31, UltraTab32, UltraTab33, UltraTab34})
        Me.UltraTabControl1.TabsPerRow = 4
        Me.UltraTabControl1.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Standard
        '
        'UltraTabSharedControlsPage2
        '
        Me.UltraTabSharedControlsPage2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage2.Name = "UltraTabSharedControlsPage2"
        Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(781, 273)
        '
        'pnCustomerInfoTabs
        '
        Me.pnCustomerInfoTabs.BackColor = System.Drawing.Color.Transparent
        Me.pnCustomerInfoTabs.Controls.Add(Me.utcCustomers)
        Me.pnCustomerInfoTabs.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnCustomerInfoTabs.Location = New System.Drawing.Point(5, 5)
        Me.pnCustomerInfoTabs.Name = "pnCustomerInfoTabs"
        Me.pnCustomerInfoTabs.Size = New System.Drawing.Size(783, 290)
        Me.pnCustomerInfoTabs.TabIndex = 0
        '
        'utcCustomers
        '
        Me.utcCustomers.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.utcCustomers.Controls.Add(Me.UltraTabPageControl2)
        Me.utcCustomers.Controls.Add(Me.UltraTabPageControl4)
        Me.utcCustomers.Controls.Add(Me.UltraTabPageControl5)
        Me.utcCustomers.Controls.Add(Me.UltraTabPageControl3)
        Me.utcCustomers.Controls.Add(Me.UltraTabPageControl6)
        Me.utcCustomers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.utcCustomers.ImageList = Me.ImageList1
        Me.utcCustomers.ImageSize = New System.Drawing.Size(32, 32)
        Me.utcCustomers.Location = New System.Drawing.Point(0, 0)
        Me.utcCustomers.Name = "utcCustomers"
        Me.utcCustomers.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.utcCustomers.Size = New System.Drawing.Size(783, 290)
        Me.utcCustomers.Style = Infragistics.Win.UltraWinTabControl.UltraTabControlStyle.VisualStudio2005
        Me.utcCustomers.TabIndex = 1
        Me.utcCustomers.TabLayoutStyle = Infragistics.Win.UltraWinTabs.TabLayoutStyle.SingleRowButtons
        Me.utcCustomers.TabOrientation = Infragistics.Win.UltraWinTabs.TabOrientation.TopLeft
        Appearance139.Image = "profile.png"
        UltraTab35.ActiveAppearance = Appearance139
        Appearance140.BackColor = System.Drawing.Color.White
        Appearance140.Image = My.Resources.Resources.profile
        UltraTab35.Appearance = Appearance140
        UltraTab35.TabPage = Me.UltraTabPageControl2
        UltraTab35.Text = "Customer Information"
        Appearance141.Image = My.Resources.Resources.archive
        UltraTab36.Appearance = Appearance141
        UltraTab36.TabPage = Me.UltraTabPageControl4
        UltraTab36.Text = "Ship To"
        Appearance142.Image = My.Resources.Resources.bar_chart
        UltraTab37.Appearance = Appearance142
        UltraTab37.TabPage = Me.UltraTabPageControl5
        UltraTab37.Text = "Account"
        Appearance143.Image = My.Resources.Resources.ipod
        UltraTab38.Appearance = Appearance143
        UltraTab38.TabPage = Me.UltraTabPageControl3
        UltraTab38.Text = "Contact"
        Appearance144.Image = My.Resources.Resources.credit_card
        UltraTab45.Appearance = Appearance144
        UltraTab45.TabPage = Me.UltraTabPageControl6
        UltraTab45.Text = "Cards and ACH"
        Me.utcCustomers.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab35, UltraTab36, UltraTab37, UltraTab38, UltraTab45})
        Me.utcCustomers.TabsPerRow = 5
        Me.utcCustomers.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Standard
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(781, 251)
        '
        'pnMenu
        '
        Me.pnMenu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnMenu.Controls.Add(Me.tsFormMenu)
        Me.pnMenu.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnMenu.Location = New System.Drawing.Point(793, 61)
        Me.pnMenu.Name = "pnMenu"
        Me.pnMenu.Padding = New System.Windows.Forms.Padding(3)
        Me.pnMenu.Size = New System.Drawing.Size(137, 612)
        Me.pnMenu.TabIndex = 1
        '
        'tsFormMenu
        '
        Me.tsFormMenu.BackColor = System.Drawing.Color.Transparent
        Me.tsFormMenu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tsFormMenu.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsFormMenu.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.tsFormMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbEdit, Me.ToolStripSeparator2, Me.tsbReload, Me.ToolStripSeparator4, Me.tssbCustomerPrint, Me.ToolStripSeparator1, Me.tsbEmailCustomer, Me.ToolStripSeparator3, Me.tsbAddInvoice, Me.ToolStripSeparator5, Me.tsbAddQuote, Me.ToolStripSeparator6, Me.tsbClose})
        Me.tsFormMenu.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.tsFormMenu.Location = New System.Drawing.Point(3, 3)
        Me.tsFormMenu.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.tsFormMenu.Name = "tsFormMenu"
        Me.tsFormMenu.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
    End Sub

End Class
