Partial Class frmCompany
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCompany))
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance127 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance128 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance129 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance134 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance135 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance46.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance46.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance46.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance46.FontData.BoldAsString = "True"
        Appearance46.FontData.Name = "Arial"
        Appearance46.FontData.SizeInPoints = 10.0!
        Appearance46.ForeColor = System.Drawing.Color.White
        Appearance46.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cboCustomerSearchField.DisplayLayout.Override.HeaderAppearance = Appearance46
        Me.cboCustomerSearchField.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance47.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance47.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance47.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboCustomerSearchField.DisplayLayout.Override.RowSelectorAppearance = Appearance47
        Appearance48.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance48.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance48.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboCustomerSearchField.DisplayLayout.Override.SelectedRowAppearance = Appearance48
        Me.cboCustomerSearchField.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboCustomerSearchField.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboCustomerSearchField.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cboCustomerSearchField.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cboCustomerSearchField.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboCustomerSearchField.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboCustomerSearchField.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboCustomerSearchField.DisplayMember = "DisplayAs"
        Me.cboCustomerSearchField.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboCustomerSearchField.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboCustomerSearchField.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCustomerSearchField.Location = New System.Drawing.Point(8, 19)
        Me.cboCustomerSearchField.Name = "cboCustomerSearchField"
        Me.cboCustomerSearchField.Size = New System.Drawing.Size(189, 23)
        Me.cboCustomerSearchField.TabIndex = 7
        Me.cboCustomerSearchField.ValueMember = "DisplayAs"
        '
        'pnCustomerMenu
        '
        Me.pnCustomerMenu.BackColor = System.Drawing.Color.Transparent
        Me.pnCustomerMenu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnCustomerMenu.Controls.Add(Me.tsFormMenu)
        Me.pnCustomerMenu.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnCustomerMenu.Location = New System.Drawing.Point(808, 0)
        Me.pnCustomerMenu.Name = "pnCustomerMenu"
        Me.pnCustomerMenu.Size = New System.Drawing.Size(82, 523)
        Me.pnCustomerMenu.TabIndex = 0
        '
        'tsFormMenu
        '
        Me.tsFormMenu.BackColor = System.Drawing.Color.Transparent
        Me.tsFormMenu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tsFormMenu.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsFormMenu.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.tsFormMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbAdd, Me.ToolStripSeparator1, Me.tsbEdit, Me.ToolStripSeparator2, Me.tsbHelp, Me.ToolStripSeparator8})
        Me.tsFormMenu.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.tsFormMenu.Location = New System.Drawing.Point(0, 0)
        Me.tsFormMenu.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.tsFormMenu.Name = "tsFormMenu"
        Me.tsFormMenu.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.tsFormMenu.Size = New System.Drawing.Size(80, 521)
        Me.tsFormMenu.TabIndex = 3
        Me.tsFormMenu.Text = "ToolStrip1"
        '
        'tsbAdd
        '
        Me.tsbAdd.Image = CType(resources.GetObject("tsbAdd.Image"), System.Drawing.Image)
        Me.tsbAdd.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAdd.Name = "tsbAdd"
        Me.tsbAdd.Size = New System.Drawing.Size(78, 65)
        Me.tsbAdd.Text = "Add Customer"
        Me.tsbAdd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbAdd.ToolTipText = "Add Customer"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(78, 6)
        '
        'tsbEdit
        '
        Me.tsbEdit.Image = CType(resources.GetObject("tsbEdit.Image"), System.Drawing.Image)
        Me.tsbEdit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbEdit.Name = "tsbEdit"
        Me.tsbEdit.Size = New System.Drawing.Size(78, 65)
        Me.tsbEdit.Text = "Edit Customer"
        Me.tsbEdit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbEdit.ToolTipText = "Edit Customer"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(78, 6)
        '
        'tsbHelp
        '
        Me.tsbHelp.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbHelp.Image = My.Resources.Resources.info
        Me.tsbHelp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbHelp.Name = "tsbHelp"
        Me.tsbHelp.Size = New System.Drawing.Size(78, 52)
        Me.tsbHelp.Text = "ToolStripButton9"
        Me.tsbHelp.ToolTipText = "Help"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(78, 6)
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.pnProductResults)
        Me.UltraTabPageControl2.Controls.Add(Me.pnProductCategories)
        Me.UltraTabPageControl2.Controls.Add(Me.pnProductDetails)
        Me.UltraTabPageControl2.Controls.Add(Me.pnProductsMenu)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Margin = New System.Windows.Forms.Padding(0)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(890, 523)
        '
        'pnProductResults
        '
        Me.pnProductResults.BackColor = System.Drawing.Color.Transparent
        Me.pnProductResults.Controls.Add(Me.ugProductResults)
        Me.pnProductResults.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnProductResults.Location = New System.Drawing.Point(0, 220)
        Me.pnProductResults.Name = "pnProductResults"
        Me.pnProductResults.Size = New System.Drawing.Size(628, 303)
        Me.pnProductResults.TabIndex = 6
        '
        'ugProductResults
        '
        Me.ugProductResults.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance21.BackColor = System.Drawing.Color.White
        Me.ugProductResults.DisplayLayout.Appearance = Appearance21
        Me.ugProductResults.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.ugProductResults.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ugProductResults.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance49.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance49.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance49.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance49.BorderColor = System.Drawing.SystemColors.Window
        Me.ugProductResults.DisplayLayout.GroupByBox.Appearance = Appearance49
        Appearance50.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugProductResults.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance50
        Me.ugProductResults.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance54.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance54.BackColor2 = System.Drawing.SystemColors.Control
        Appearance54.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance54.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugProductResults.DisplayLayout.GroupByBox.PromptAppearance = Appearance54
        Me.ugProductResults.DisplayLayout.MaxColScrollRegions = 1
        Me.ugProductResults.DisplayLayout.MaxRowScrollRegions = 1
        Appearance55.BackColor = System.Drawing.SystemColors.Window
        Appearance55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ugProductResults.DisplayLayout.Override.ActiveCellAppearance = Appearance55
        Appearance56.BackColor = System.Drawing.SystemColors.Highlight
        Appearance56.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ugProductResults.DisplayLayout.Override.ActiveRowAppearance = Appearance56
        Me.ugProductResults.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ugProductResults.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugProductResults.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.ugProductResults.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ugProductResults.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance58.BackColor = System.Drawing.Color.Transparent
        Me.ugProductResults.DisplayLayout.Override.CardAreaAppearance = Appearance58
        Appearance24.BorderColor = System.Drawing.Color.Silver
        Appearance24.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ugProductResults.DisplayLayout.Override.CellAppearance = Appearance24
        Me.ugProductResults.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ugProductResults.DisplayLayout.Override.CellPadding = 0
        Me.ugProductResults.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance63.BackColor = System.Drawing.SystemColors.Control
        Appearance63.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance63.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance63.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance63.BorderColor = System.Drawing.SystemColors.Window
        Me.ugProductResults.DisplayLayout.Override.GroupByRowAppearance = Appearance63
        Appearance64.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance64.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance64.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance64.FontData.BoldAsString = "True"
        Appearance64.FontData.Name = "Arial"
        Appearance64.FontData.SizeInPoints = 10.0!
        Appearance64.ForeColor = System.Drawing.Color.White
        Appearance64.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ugProductResults.DisplayLayout.Override.HeaderAppearance = Appearance64
        Me.ugProductResults.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ugProductResults.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance72.BackColor = System.Drawing.SystemColors.Window
        Appearance72.BorderColor = System.Drawing.Color.Silver
        Me.ugProductResults.DisplayLayout.Override.RowAppearance = Appearance72
        Appearance73.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance73.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance73.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugProductResults.DisplayLayout.Override.RowSelectorAppearance = Appearance73
        Me.ugProductResults.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance74.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance74.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance74.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugProductResults.DisplayLayout.Override.SelectedRowAppearance = Appearance74
        Me.ugProductResults.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugProductResults.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance75.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ugProductResults.DisplayLayout.Override.TemplateAddRowAppearance = Appearance75
        Me.ugProductResults.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ugProductResults.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ugProductResults.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.ugProductResults.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ugProductResults.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ugProductResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ugProductResults.Location = New System.Drawing.Point(0, 0)
        Me.ugProductResults.Name = "ugProductResults"
        Me.ugProductResults.Size = New System.Drawing.Size(628, 303)
        Me.ugProductResults.TabIndex = 3
        '
        'pnProductCategories
        '
        Me.pnProductCategories.BackColor = System.Drawing.Color.Transparent
        Me.pnProductCategories.Controls.Add(Me.ugbProductCategories)
        Me.pnProductCategories.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnProductCategories.Location = New System.Drawing.Point(628, 220)
        Me.pnProductCategories.Name = "pnProductCategories"
        Me.pnProductCategories.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.pnProductCategories.Size = New System.Drawing.Size(180, 303)
        Me.pnProductCategories.TabIndex = 5
        '
        'ugbProductCategories
        '
        Me.ugbProductCategories.Controls.Add(Me.Panel9)
        Me.ugbProductCategories.Controls.Add(Me.Panel10)
        Me.ugbProductCategories.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ugbProductCategories.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ugbProductCategories.Location = New System.Drawing.Point(3, 0)
        Me.ugbProductCategories.Name = "ugbProductCategories"
        Me.ugbProductCategories.Size = New System.Drawing.Size(174, 303)
        Me.ugbProductCategories.TabIndex = 0
        Me.ugbProductCategories.Text = "Product Categories"
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.ugProductCategories)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(3, 90)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(168, 210)
        Me.Panel9.TabIndex = 1
        '
        'ugProductCategories
        '
        Me.ugProductCategories.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance1.BackColor = System.Drawing.Color.White
        Me.ugProductCategories.DisplayLayout.Appearance = Appearance1
        Me.ugProductCategories.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.ugProductCategories.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ugProductCategories.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance2.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance2.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance2.BorderColor = System.Drawing.SystemColors.Window
        Me.ugProductCategories.DisplayLayout.GroupByBox.Appearance = Appearance2
        Appearance3.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugProductCategories.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance3
        Me.ugProductCategories.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance11.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance11.BackColor2 = System.Drawing.SystemColors.Control
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance11.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugProductCategories.DisplayLayout.GroupByBox.PromptAppearance = Appearance11
        Me.ugProductCategories.DisplayLayout.MaxColScrollRegions = 1
        Me.ugProductCategories.DisplayLayout.MaxRowScrollRegions = 1
        Appearance12.BackColor = System.Drawing.SystemColors.Window
        Appearance12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ugProductCategories.DisplayLayout.Override.ActiveCellAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.SystemColors.Highlight
        Appearance13.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ugProductCategories.DisplayLayout.Override.ActiveRowAppearance = Appearance13
        Me.ugProductCategories.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ugProductCategories.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugProductCategories.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.ugProductCategories.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ugProductCategories.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance14.BackColor = System.Drawing.Color.Transparent
        Me.ugProductCategories.DisplayLayout.Override.CardAreaAppearance = Appearance14
        Appearance15.BorderColor = System.Drawing.Color.Silver
        Appearance15.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ugProductCategories.DisplayLayout.Override.CellAppearance = Appearance15
        Me.ugProductCategories.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ugProductCategories.DisplayLayout.Override.CellPadding = 0
        Me.ugProductCategories.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance16.BackColor = System.Drawing.SystemColors.Control
        Appearance16.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance16.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance16.BorderColor = System.Drawing.SystemColors.Window
        Me.ugProductCategories.DisplayLayout.Override.GroupByRowAppearance = Appearance16
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance17.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance17.FontData.BoldAsString = "True"
        Appearance17.FontData.Name = "Arial"
        Appearance17.FontData.SizeInPoints = 10.0!
        Appearance17.ForeColor = System.Drawing.Color.White
        Appearance17.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ugProductCategories.DisplayLayout.Override.HeaderAppearance = Appearance17
        Me.ugProductCategories.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ugProductCategories.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance18.BackColor = System.Drawing.SystemColors.Window
        Appearance18.BorderColor = System.Drawing.Color.Silver
        Me.ugProductCategories.DisplayLayout.Override.RowAppearance = Appearance18
        Appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance19.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance19.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugProductCategories.DisplayLayout.Override.RowSelectorAppearance = Appearance19
        Me.ugProductCategories.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance20.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance20.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugProductCategories.DisplayLayout.Override.SelectedRowAppearance = Appearance20
        Me.ugProductCategories.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugProductCategories.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance109.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ugProductCategories.DisplayLayout.Override.TemplateAddRowAppearance = Appearance109
        Me.ugProductCategories.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ugProductCategories.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ugProductCategories.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.ugProductCategories.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ugProductCategories.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ugProductCategories.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ugProductCategories.Location = New System.Drawing.Point(0, 0)
        Me.ugProductCategories.Name = "ugProductCategories"
        Me.ugProductCategories.Size = New System.Drawing.Size(168, 210)
        Me.ugProductCategories.TabIndex = 4
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.cmdProductEditCategory)
        Me.Panel10.Controls.Add(Me.cmdProductAddCategory)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Location = New System.Drawing.Point(3, 16)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(168, 74)
        Me.Panel10.TabIndex = 0
        '
        'cmdProductEditCategory
        '
        Me.cmdProductEditCategory.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdProductEditCategory.Location = New System.Drawing.Point(3, 38)
        Me.cmdProductEditCategory.Name = "cmdProductEditCategory"
        Me.cmdProductEditCategory.Size = New System.Drawing.Size(162, 29)
        Me.cmdProductEditCategory.TabIndex = 118
        Me.cmdProductEditCategory.Text = "Edit Category"
        Me.cmdProductEditCategory.UseVisualStyleBackColor = True
        '
        'cmdProductAddCategory
        '
        Me.cmdProductAddCategory.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdProductAddCategory.Location = New System.Drawing.Point(3, 3)
        Me.cmdProductAddCategory.Name = "cmdProductAddCategory"
        Me.cmdProductAddCategory.Size = New System.Drawing.Size(162, 29)
        Me.cmdProductAddCategory.TabIndex = 117
        Me.cmdProductAddCategory.Text = "Add New Category"
        Me.cmdProductAddCategory.UseVisualStyleBackColor = True
        '
        'pnProductDetails
        '
        Me.pnProductDetails.BackColor = System.Drawing.Color.Transparent
        Me.pnProductDetails.Controls.Add(Me.UltraGroupBox7)
        Me.pnProductDetails.Controls.Add(Me.ugbProductDetails)
        Me.pnProductDetails.Controls.Add(Me.ugbProductSearch)
        Me.pnProductDetails.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnProductDetails.Location = New System.Drawing.Point(0, 0)
        Me.pnProductDetails.Name = "pnProductDetails"
        Me.pnProductDetails.Size = New System.Drawing.Size(808, 220)
        Me.pnProductDetails.TabIndex = 4
        '
        'UltraGroupBox7
        '
        Me.UltraGroupBox7.Controls.Add(Me.Button1)
        Me.UltraGroupBox7.Controls.Add(Me.UltraCombo2)
        Me.UltraGroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraGroupBox7.Location = New System.Drawing.Point(634, 8)
        Me.UltraGroupBox7.Name = "UltraGroupBox7"
        Me.UltraGroupBox7.Size = New System.Drawing.Size(167, 203)
        Me.UltraGroupBox7.TabIndex = 3
        Me.UltraGroupBox7.Text = "Customer Batch Operations"
        Me.UltraGroupBox7.Visible = False
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Location = New System.Drawing.Point(9, 46)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(115, 28)
        Me.Button1.TabIndex = 117
        Me.Button1.Text = "Run Customer Batch"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'UltraCombo2
        '
        Me.UltraCombo2.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraCombo2.CheckedListSettings.CheckStateMember = ""
        Me.UltraCombo2.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance127.BackColor = System.Drawing.Color.White
        Me.UltraCombo2.DisplayLayout.Appearance = Appearance127
        Me.UltraCombo2.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.UltraCombo2.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UltraCombo2.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraCombo2.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance128.BackColor = System.Drawing.Color.Transparent
        Me.UltraCombo2.DisplayLayout.Override.CardAreaAppearance = Appearance128
        Me.UltraCombo2.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.UltraCombo2.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance129.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance129.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance129.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance129.FontData.BoldAsString = "True"
        Appearance129.FontData.Name = "Arial"
        Appearance129.FontData.SizeInPoints = 10.0!
        Appearance129.ForeColor = System.Drawing.Color.White
        Appearance129.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraCombo2.DisplayLayout.Override.HeaderAppearance = Appearance129
        Me.UltraCombo2.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance134.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance134.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance134.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.UltraCombo2.DisplayLayout.Override.RowSelectorAppearance = Appearance134
        Appearance135.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance135.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance135.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.UltraCombo2.DisplayLayout.Override.SelectedRowAppearance = Appearance135
        Me.UltraCombo2.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraCombo2.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraCombo2.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.UltraCombo2.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraCombo2.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraCombo2.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.UltraCombo2.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraCombo2.DisplayMember = "DisplayAs"
        Me.UltraCombo2.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.UltraCombo2.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.UltraCombo2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraCombo2.Location = New System.Drawing.Point(9, 19)
        Me.UltraCombo2.Name = "UltraCombo2"
        Me.UltraCombo2.Size = New System.Drawing.Size(115, 23)
        Me.UltraCombo2.TabIndex = 8
        Me.UltraCombo2.ValueMember = "DisplayAs"
        '
        'ugbProductDetails
        '
        Me.ugbProductDetails.Controls.Add(Me.lblProductCost)
        Me.ugbProductDetails.Controls.Add(Me.lblProductPrice)
        Me.ugbProductDetails.Controls.Add(Me.lblProductLocation)
        Me.ugbProductDetails.Controls.Add(Me.Label20)
        Me.ugbProductDetails.Controls.Add(Me.Label13)
        Me.ugbProductDetails.Controls.Add(Me.lblProductLow)
        Me.ugbProductDetails.Controls.Add(Me.Label14)
        Me.ugbProductDetails.Controls.Add(Me.lblProductStock)
        Me.ugbProductDetails.Controls.Add(Me.Label12)
        Me.ugbProductDetails.Controls.Add(Me.lblProductType)
        Me.ugbProductDetails.Controls.Add(Me.lblProductStatus)
        Me.ugbProductDetails.Controls.Add(Me.lblProductCategory)
        Me.ugbProductDetails.Controls.Add(Me.lblProductName)
        Me.ugbProductDetails.Controls.Add(Me.lblProductSKU)
        Me.ugbProductDetails.Controls.Add(Me.Label19)
        Me.ugbProductDetails.Controls.Add(Me.Label18)
        Me.ugbProductDetails.Controls.Add(Me.Label2)
        Me.ugbProductDetails.Controls.Add(Me.Label7)
        Me.ugbProductDetails.Controls.Add(Me.lblProductNumber)
        Me.ugbProductDetails.Controls.Add(Me.Label15)
        Me.ugbProductDetails.Controls.Add(Me.Label16)
        Me.ugbProductDetails.Controls.Add(Me.Label17)
        Me.ugbProductDetails.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ugbProductDetails.Location = New System.Drawing.Point(238, 3)
        Me.ugbProductDetails.Name = "ugbProductDetails"
        Me.ugbProductDetails.Size = New System.Drawing.Size(390, 208)
        Me.ugbProductDetails.TabIndex = 2
        Me.ugbProductDetails.Text = "Product Information"
        '
        'lblProductCost
        '
        Appearance90.BackColor = System.Drawing.Color.Transparent
        Me.lblProductCost.Appearance = Appearance90
        Me.lblProductCost.BackColor = System.Drawing.Color.Transparent
        Me.lblProductCost.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.lblProductCost.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProductCost.Location = New System.Drawing.Point(258, 158)
        Me.lblProductCost.Name = "lblProductCost"
        Me.lblProductCost.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.lblProductCost.ReadOnly = True
        Me.lblProductCost.Size = New System.Drawing.Size(98, 20)
        Me.lblProductCost.TabIndex = 46
        '
        'lblProductPrice
        '
        Appearance76.BackColor = System.Drawing.Color.Transparent
        Me.lblProductPrice.Appearance = Appearance76
        Me.lblProductPrice.BackColor = System.Drawing.Color.Transparent
        Me.lblProductPrice.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.lblProductPrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProductPrice.Location = New System.Drawing.Point(100, 158)
        Me.lblProductPrice.Name = "lblProductPrice"
        Me.lblProductPrice.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.lblProductPrice.ReadOnly = True
        Me.lblProductPrice.Size = New System.Drawing.Size(98, 20)
        Me.lblProductPrice.TabIndex = 45
        '
        'lblProductLocation
        '
        Me.lblProductLocation.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProductLocation.Location = New System.Drawing.Point(97, 139)
        Me.lblProductLocation.Name = "lblProductLocation"
        Me.lblProductLocation.Size = New System.Drawing.Size(287, 17)
        Me.lblProductLocation.TabIndex = 44
        Me.lblProductLocation.Text = "lblProductLocation"
        Me.lblProductLocation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(6, 139)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(85, 17)
        Me.Label20.TabIndex = 43
        Me.Label20.Text = "Location:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(194, 160)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(58, 17)
        Me.Label13.TabIndex = 41
        Me.Label13.Text = "Cost:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProductLow
        '
        Me.lblProductLow.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProductLow.Location = New System.Drawing.Point(258, 180)
        Me.lblProductLow.Name = "lblProductLow"
        Me.lblProductLow.Size = New System.Drawing.Size(126, 17)
        Me.lblProductLow.TabIndex = 40
        Me.lblProductLow.Text = "0"
        Me.lblProductLow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(208, 180)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(44, 17)
        Me.Label14.TabIndex = 39
        Me.Label14.Text = "Low:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProductStock
        '
        Me.lblProductStock.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProductStock.Location = New System.Drawing.Point(97, 180)
        Me.lblProductStock.Name = "lblProductStock"
        Me.lblProductStock.Size = New System.Drawing.Size(112, 17)
        Me.lblProductStock.TabIndex = 38
        Me.lblProductStock.Text = "0"
        Me.lblProductStock.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(6, 180)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(85, 17)
        Me.Label12.TabIndex = 37
        Me.Label12.Text = "Stock:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProductType
        '
        Me.lblProductType.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProductType.Location = New System.Drawing.Point(97, 118)
        Me.lblProductType.Name = "lblProductType"
        Me.lblProductType.Size = New System.Drawing.Size(287, 17)
        Me.lblProductType.TabIndex = 35
        Me.lblProductType.Text = "lblProductType"
        Me.lblProductType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProductStatus
        '
        Me.lblProductStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProductStatus.Location = New System.Drawing.Point(97, 98)
        Me.lblProductStatus.Name = "lblProductStatus"
        Me.lblProductStatus.Size = New System.Drawing.Size(287, 17)
        Me.lblProductStatus.TabIndex = 34
        Me.lblProductStatus.Text = "lblProductStatus"
        Me.lblProductStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProductCategory
        '
        Me.lblProductCategory.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProductCategory.Location = New System.Drawing.Point(97, 79)
        Me.lblProductCategory.Name = "lblProductCategory"
        Me.lblProductCategory.Size = New System.Drawing.Size(287, 17)
        Me.lblProductCategory.TabIndex = 33
        Me.lblProductCategory.Text = "lblProductCategory"
        Me.lblProductCategory.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProductName
        '
        Me.lblProductName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProductName.Location = New System.Drawing.Point(97, 58)
        Me.lblProductName.Name = "lblProductName"
        Me.lblProductName.Size = New System.Drawing.Size(287, 17)
        Me.lblProductName.TabIndex = 32
        Me.lblProductName.Text = "lblProductName"
        Me.lblProductName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProductSKU
        '
        Me.lblProductSKU.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProductSKU.Location = New System.Drawing.Point(97, 38)
        Me.lblProductSKU.Name = "lblProductSKU"
        Me.lblProductSKU.Size = New System.Drawing.Size(287, 17)
        Me.lblProductSKU.TabIndex = 31
        Me.lblProductSKU.Text = "lblProductSKU"
        Me.lblProductSKU.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(6, 160)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(85, 17)
        Me.Label19.TabIndex = 30
        Me.Label19.Text = "Price:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(6, 118)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(85, 17)
        Me.Label18.TabIndex = 29
        Me.Label18.Text = "Type:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 98)
        Me.Label2.Name = "Label2"
    End Sub

End Class
