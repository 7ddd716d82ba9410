Partial Class frmCompany
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'ugCustomerCategories
        '
        Appearance32.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugCustomerCategories.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance32
        Me.ugCustomerCategories.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance33.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance33.BackColor2 = System.Drawing.SystemColors.Control
        Appearance33.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance33.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugCustomerCategories.DisplayLayout.GroupByBox.PromptAppearance = Appearance33
        Me.ugCustomerCategories.DisplayLayout.MaxColScrollRegions = 1
        Me.ugCustomerCategories.DisplayLayout.MaxRowScrollRegions = 1
        Appearance34.BackColor = System.Drawing.SystemColors.Window
        Appearance34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ugCustomerCategories.DisplayLayout.Override.ActiveCellAppearance = Appearance34
        Appearance35.BackColor = System.Drawing.SystemColors.Highlight
        Appearance35.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ugCustomerCategories.DisplayLayout.Override.ActiveRowAppearance = Appearance35
        Me.ugCustomerCategories.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.ugCustomerCategories.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.ugCustomerCategories.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.True
        Me.ugCustomerCategories.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ugCustomerCategories.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance36.BackColor = System.Drawing.Color.Transparent
        Me.ugCustomerCategories.DisplayLayout.Override.CardAreaAppearance = Appearance36
        Appearance37.BorderColor = System.Drawing.Color.Silver
        Appearance37.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ugCustomerCategories.DisplayLayout.Override.CellAppearance = Appearance37
        Me.ugCustomerCategories.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.ugCustomerCategories.DisplayLayout.Override.CellPadding = 0
        Me.ugCustomerCategories.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance38.BackColor = System.Drawing.SystemColors.Control
        Appearance38.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance38.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance38.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance38.BorderColor = System.Drawing.SystemColors.Window
        Me.ugCustomerCategories.DisplayLayout.Override.GroupByRowAppearance = Appearance38
        Appearance39.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance39.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance39.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance39.FontData.BoldAsString = "True"
        Appearance39.FontData.Name = "Arial"
        Appearance39.FontData.SizeInPoints = 10.0!
        Appearance39.ForeColor = System.Drawing.Color.White
        Appearance39.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.ugCustomerCategories.DisplayLayout.Override.HeaderAppearance = Appearance39
        Me.ugCustomerCategories.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ugCustomerCategories.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.XPThemed
        Appearance40.BackColor = System.Drawing.SystemColors.Window
        Appearance40.BorderColor = System.Drawing.Color.Silver
        Me.ugCustomerCategories.DisplayLayout.Override.RowAppearance = Appearance40
        Appearance41.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance41.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance41.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugCustomerCategories.DisplayLayout.Override.RowSelectorAppearance = Appearance41
        Me.ugCustomerCategories.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.False
        Appearance42.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance42.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance42.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugCustomerCategories.DisplayLayout.Override.SelectedRowAppearance = Appearance42
        Me.ugCustomerCategories.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugCustomerCategories.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance43.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ugCustomerCategories.DisplayLayout.Override.TemplateAddRowAppearance = Appearance43
        Me.ugCustomerCategories.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.ugCustomerCategories.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ugCustomerCategories.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.ugCustomerCategories.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ugCustomerCategories.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ugCustomerCategories.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ugCustomerCategories.Location = New System.Drawing.Point(0, 0)
        Me.ugCustomerCategories.Name = "ugCustomerCategories"
        Me.ugCustomerCategories.Size = New System.Drawing.Size(168, 210)
        Me.ugCustomerCategories.TabIndex = 4
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.cmdCustomerCategoryEdit)
        Me.Panel6.Controls.Add(Me.cmdCustomerCategoryNew)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(3, 16)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(168, 74)
        Me.Panel6.TabIndex = 0
        '
        'cmdCustomerCategoryEdit
        '
        Me.cmdCustomerCategoryEdit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCustomerCategoryEdit.Location = New System.Drawing.Point(3, 38)
        Me.cmdCustomerCategoryEdit.Name = "cmdCustomerCategoryEdit"
        Me.cmdCustomerCategoryEdit.Size = New System.Drawing.Size(162, 29)
        Me.cmdCustomerCategoryEdit.TabIndex = 118
        Me.cmdCustomerCategoryEdit.Text = "Edit Category"
        Me.cmdCustomerCategoryEdit.UseVisualStyleBackColor = True
        '
        'cmdCustomerCategoryNew
        '
        Me.cmdCustomerCategoryNew.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCustomerCategoryNew.Location = New System.Drawing.Point(3, 3)
        Me.cmdCustomerCategoryNew.Name = "cmdCustomerCategoryNew"
        Me.cmdCustomerCategoryNew.Size = New System.Drawing.Size(162, 29)
        Me.cmdCustomerCategoryNew.TabIndex = 117
        Me.cmdCustomerCategoryNew.Text = "Add New Category"
        Me.cmdCustomerCategoryNew.UseVisualStyleBackColor = True
        '
        'pnCustomersTop
        '
        Me.pnCustomersTop.BackColor = System.Drawing.Color.Transparent
        Me.pnCustomersTop.Controls.Add(Me.UltraGroupBox4)
        Me.pnCustomersTop.Controls.Add(Me.UltraGroupBox3)
        Me.pnCustomersTop.Controls.Add(Me.UltraGroupBox2)
        Me.pnCustomersTop.Controls.Add(Me.UltraGroupBox1)
        Me.pnCustomersTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnCustomersTop.Location = New System.Drawing.Point(0, 0)
        Me.pnCustomersTop.Name = "pnCustomersTop"
        Me.pnCustomersTop.Size = New System.Drawing.Size(808, 220)
        Me.pnCustomersTop.TabIndex = 1
        '
        'UltraGroupBox4
        '
        Me.UltraGroupBox4.Controls.Add(Me.Label1)
        Me.UltraGroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraGroupBox4.Location = New System.Drawing.Point(584, 107)
        Me.UltraGroupBox4.Name = "UltraGroupBox4"
        Me.UltraGroupBox4.Size = New System.Drawing.Size(217, 104)
        Me.UltraGroupBox4.TabIndex = 4
        Me.UltraGroupBox4.Text = "Customer Search Statistics"
        Me.UltraGroupBox4.Visible = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label1.Location = New System.Drawing.Point(6, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(205, 23)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Label1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraGroupBox3
        '
        Me.UltraGroupBox3.Controls.Add(Me.cmdRunCustomerBatch)
        Me.UltraGroupBox3.Controls.Add(Me.UltraCombo1)
        Me.UltraGroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraGroupBox3.Location = New System.Drawing.Point(584, 8)
        Me.UltraGroupBox3.Name = "UltraGroupBox3"
        Me.UltraGroupBox3.Size = New System.Drawing.Size(217, 95)
        Me.UltraGroupBox3.TabIndex = 3
        Me.UltraGroupBox3.Text = "Customer Batch Operations"
        Me.UltraGroupBox3.Visible = False
        '
        'cmdRunCustomerBatch
        '
        Me.cmdRunCustomerBatch.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdRunCustomerBatch.Location = New System.Drawing.Point(6, 52)
        Me.cmdRunCustomerBatch.Name = "cmdRunCustomerBatch"
        Me.cmdRunCustomerBatch.Size = New System.Drawing.Size(205, 28)
        Me.cmdRunCustomerBatch.TabIndex = 117
        Me.cmdRunCustomerBatch.Text = "Run Customer Batch"
        Me.cmdRunCustomerBatch.UseVisualStyleBackColor = True
        '
        'UltraCombo1
        '
        Me.UltraCombo1.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraCombo1.CheckedListSettings.CheckStateMember = ""
        Me.UltraCombo1.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance3.BackColor = System.Drawing.Color.White
        Me.UltraCombo1.DisplayLayout.Appearance = Appearance3
        Me.UltraCombo1.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.UltraCombo1.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.UltraCombo1.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.UltraCombo1.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Appearance4.BackColor = System.Drawing.Color.Transparent
        Me.UltraCombo1.DisplayLayout.Override.CardAreaAppearance = Appearance4
        Me.UltraCombo1.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.UltraCombo1.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance44.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance44.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance44.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance44.FontData.BoldAsString = "True"
        Appearance44.FontData.Name = "Arial"
        Appearance44.FontData.SizeInPoints = 10.0!
        Appearance44.ForeColor = System.Drawing.Color.White
        Appearance44.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.UltraCombo1.DisplayLayout.Override.HeaderAppearance = Appearance44
        Me.UltraCombo1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance45.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance45.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance45.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.UltraCombo1.DisplayLayout.Override.RowSelectorAppearance = Appearance45
        Appearance46.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance46.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance46.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.UltraCombo1.DisplayLayout.Override.SelectedRowAppearance = Appearance46
        Me.UltraCombo1.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraCombo1.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.UltraCombo1.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.UltraCombo1.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.UltraCombo1.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraCombo1.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.UltraCombo1.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.UltraCombo1.DisplayMember = "DisplayAs"
        Me.UltraCombo1.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.UltraCombo1.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.UltraCombo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraCombo1.Location = New System.Drawing.Point(6, 25)
        Me.UltraCombo1.Name = "UltraCombo1"
        Me.UltraCombo1.Size = New System.Drawing.Size(205, 23)
        Me.UltraCombo1.TabIndex = 8
        Me.UltraCombo1.ValueMember = "DisplayAs"
        '
        'UltraGroupBox2
        '
        Me.UltraGroupBox2.Controls.Add(Me.lblBalance)
        Me.UltraGroupBox2.Controls.Add(Me.lbl120Days)
        Me.UltraGroupBox2.Controls.Add(Me.lbl90Days)
        Me.UltraGroupBox2.Controls.Add(Me.lbl60Days)
        Me.UltraGroupBox2.Controls.Add(Me.lbl30Days)
        Me.UltraGroupBox2.Controls.Add(Me.cmdImportCustomers)
        Me.UltraGroupBox2.Controls.Add(Me.lblCustomerName)
        Me.UltraGroupBox2.Controls.Add(Me.lblCustomerFax)
        Me.UltraGroupBox2.Controls.Add(Me.Label9)
        Me.UltraGroupBox2.Controls.Add(Me.lblCustomerPhone)
        Me.UltraGroupBox2.Controls.Add(Me.Label11)
        Me.UltraGroupBox2.Controls.Add(Me.lblCustomerAddress)
        Me.UltraGroupBox2.Controls.Add(Me.lblCustomerStatus)
        Me.UltraGroupBox2.Controls.Add(Me.lblCustomerNumber)
        Me.UltraGroupBox2.Controls.Add(Me.Label8)
        Me.UltraGroupBox2.Controls.Add(Me.Label6)
        Me.UltraGroupBox2.Controls.Add(Me.Label5)
        Me.UltraGroupBox2.Controls.Add(Me.Label4)
        Me.UltraGroupBox2.Controls.Add(Me.Label3)
        Me.UltraGroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraGroupBox2.Location = New System.Drawing.Point(218, 3)
        Me.UltraGroupBox2.Name = "UltraGroupBox2"
        Me.UltraGroupBox2.Size = New System.Drawing.Size(360, 208)
        Me.UltraGroupBox2.TabIndex = 2
        Me.UltraGroupBox2.Text = "Customer Information"
        '
        'lblBalance
        '
        Appearance16.BackColor = System.Drawing.Color.Transparent
        Me.lblBalance.Appearance = Appearance16
        Me.lblBalance.BackColor = System.Drawing.Color.Transparent
        Me.lblBalance.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.lblBalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBalance.Location = New System.Drawing.Point(276, 95)
        Me.lblBalance.Name = "lblBalance"
        Me.lblBalance.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.lblBalance.ReadOnly = True
        Me.lblBalance.Size = New System.Drawing.Size(78, 20)
        Me.lblBalance.TabIndex = 33
        '
        'lbl120Days
        '
        Appearance17.BackColor = System.Drawing.Color.Transparent
        Me.lbl120Days.Appearance = Appearance17
        Me.lbl120Days.BackColor = System.Drawing.Color.Transparent
        Me.lbl120Days.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl120Days.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl120Days.Location = New System.Drawing.Point(276, 75)
        Me.lbl120Days.Name = "lbl120Days"
        Me.lbl120Days.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.lbl120Days.ReadOnly = True
        Me.lbl120Days.Size = New System.Drawing.Size(78, 20)
        Me.lbl120Days.TabIndex = 32
        '
        'lbl90Days
        '
        Appearance18.BackColor = System.Drawing.Color.Transparent
        Me.lbl90Days.Appearance = Appearance18
        Me.lbl90Days.BackColor = System.Drawing.Color.Transparent
        Me.lbl90Days.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl90Days.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl90Days.Location = New System.Drawing.Point(276, 55)
        Me.lbl90Days.Name = "lbl90Days"
        Me.lbl90Days.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.lbl90Days.ReadOnly = True
        Me.lbl90Days.Size = New System.Drawing.Size(78, 20)
        Me.lbl90Days.TabIndex = 31
        '
        'lbl60Days
        '
        Appearance19.BackColor = System.Drawing.Color.Transparent
        Me.lbl60Days.Appearance = Appearance19
        Me.lbl60Days.BackColor = System.Drawing.Color.Transparent
        Me.lbl60Days.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl60Days.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl60Days.Location = New System.Drawing.Point(276, 35)
        Me.lbl60Days.Name = "lbl60Days"
        Me.lbl60Days.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.lbl60Days.ReadOnly = True
        Me.lbl60Days.Size = New System.Drawing.Size(78, 20)
        Me.lbl60Days.TabIndex = 30
        '
        'lbl30Days
        '
        Appearance20.BackColor = System.Drawing.Color.Transparent
        Me.lbl30Days.Appearance = Appearance20
        Me.lbl30Days.BackColor = System.Drawing.Color.Transparent
        Me.lbl30Days.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl30Days.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl30Days.Location = New System.Drawing.Point(276, 14)
        Me.lbl30Days.Name = "lbl30Days"
        Me.lbl30Days.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.lbl30Days.ReadOnly = True
        Me.lbl30Days.Size = New System.Drawing.Size(78, 20)
        Me.lbl30Days.TabIndex = 29
        '
        'cmdImportCustomers
        '
        Me.cmdImportCustomers.Location = New System.Drawing.Point(112, 105)
        Me.cmdImportCustomers.Name = "cmdImportCustomers"
        Me.cmdImportCustomers.Size = New System.Drawing.Size(75, 23)
        Me.cmdImportCustomers.TabIndex = 28
        Me.cmdImportCustomers.Text = "Button3"
        Me.cmdImportCustomers.UseVisualStyleBackColor = True
        Me.cmdImportCustomers.Visible = False
        '
        'lblCustomerName
        '
        Me.lblCustomerName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustomerName.Location = New System.Drawing.Point(6, 62)
        Me.lblCustomerName.Name = "lblCustomerName"
        Me.lblCustomerName.Size = New System.Drawing.Size(221, 23)
        Me.lblCustomerName.TabIndex = 27
        Me.lblCustomerName.Text = "lblCustomerName"
        Me.lblCustomerName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCustomerFax
        '
        Me.lblCustomerFax.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustomerFax.Location = New System.Drawing.Point(55, 182)
        Me.lblCustomerFax.Name = "lblCustomerFax"
        Me.lblCustomerFax.Size = New System.Drawing.Size(126, 17)
        Me.lblCustomerFax.TabIndex = 26
        Me.lblCustomerFax.Text = "lblCustomerFax"
        Me.lblCustomerFax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 182)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(52, 17)
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "Fax:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCustomerPhone
        '
        Me.lblCustomerPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustomerPhone.Location = New System.Drawing.Point(55, 162)
        Me.lblCustomerPhone.Name = "lblCustomerPhone"
        Me.lblCustomerPhone.Size = New System.Drawing.Size(126, 17)
        Me.lblCustomerPhone.TabIndex = 24
        Me.lblCustomerPhone.Text = "lblCustomerPhone"
        Me.lblCustomerPhone.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 162)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(52, 17)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "Phone:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCustomerAddress
        '
        Me.lblCustomerAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustomerAddress.Location = New System.Drawing.Point(6, 86)
        Me.lblCustomerAddress.Name = "lblCustomerAddress"
        Me.lblCustomerAddress.Size = New System.Drawing.Size(224, 77)
        Me.lblCustomerAddress.TabIndex = 22
        Me.lblCustomerAddress.Text = "lblCustomerAddress"
        '
        'lblCustomerStatus
        '
        Me.lblCustomerStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustomerStatus.Location = New System.Drawing.Point(6, 40)
        Me.lblCustomerStatus.Name = "lblCustomerStatus"
        Me.lblCustomerStatus.Size = New System.Drawing.Size(221, 23)
        Me.lblCustomerStatus.TabIndex = 21
        Me.lblCustomerStatus.Text = "lblCustomerStatus"
        Me.lblCustomerStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCustomerNumber
        '
        Me.lblCustomerNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustomerNumber.ForeColor = System.Drawing.SystemColors.Desktop
        Me.lblCustomerNumber.Location = New System.Drawing.Point(6, 18)
        Me.lblCustomerNumber.Name = "lblCustomerNumber"
        Me.lblCustomerNumber.Size = New System.Drawing.Size(221, 23)
        Me.lblCustomerNumber.TabIndex = 20
        Me.lblCustomerNumber.Text = "lblCustomerNumber"
        Me.lblCustomerNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(226, 97)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(52, 17)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "BAL:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(226, 77)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(52, 17)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "90+:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(223, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 17)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "60-90:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(223, 35)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 17)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "30-60:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(226, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 17)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "1-30:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UltraGroupBox1
        '
        Me.UltraGroupBox1.Controls.Add(Me.cmdCustomerSearchReset)
        Me.UltraGroupBox1.Controls.Add(Me.cmdSearchCustomers)
        Me.UltraGroupBox1.Controls.Add(Me.chkCustomerSearchInActive)
        Me.UltraGroupBox1.Controls.Add(Me.chkCustomerSearchActive)
        Me.UltraGroupBox1.Controls.Add(Me.lblContactLastName)
        Me.UltraGroupBox1.Controls.Add(Me.cboCustomerResults)
        Me.UltraGroupBox1.Controls.Add(Me.txtCustomerSearchText)
        Me.UltraGroupBox1.Controls.Add(Me.cboCustomerSearchType)
        Me.UltraGroupBox1.Controls.Add(Me.cboCustomerSearchField)
        Me.UltraGroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraGroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        Me.UltraGroupBox1.Size = New System.Drawing.Size(209, 208)
        Me.UltraGroupBox1.TabIndex = 1
        Me.UltraGroupBox1.Text = "Customer Search"
        '
        'cmdCustomerSearchReset
        '
        Me.cmdCustomerSearchReset.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCustomerSearchReset.Location = New System.Drawing.Point(110, 158)
        Me.cmdCustomerSearchReset.Name = "cmdCustomerSearchReset"
        Me.cmdCustomerSearchReset.Size = New System.Drawing.Size(86, 41)
        Me.cmdCustomerSearchReset.TabIndex = 116
        Me.cmdCustomerSearchReset.Text = "Reset"
        Me.cmdCustomerSearchReset.UseVisualStyleBackColor = True
        '
        'cmdSearchCustomers
        '
        Me.cmdSearchCustomers.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdSearchCustomers.Location = New System.Drawing.Point(8, 158)
        Me.cmdSearchCustomers.Name = "cmdSearchCustomers"
        Me.cmdSearchCustomers.Size = New System.Drawing.Size(86, 41)
        Me.cmdSearchCustomers.TabIndex = 115
        Me.cmdSearchCustomers.Text = "Search Customers"
        Me.cmdSearchCustomers.UseVisualStyleBackColor = True
        '
        'chkCustomerSearchInActive
        '
        Me.chkCustomerSearchInActive.AutoSize = True
        Me.chkCustomerSearchInActive.Location = New System.Drawing.Point(103, 135)
        Me.chkCustomerSearchInActive.Name = "chkCustomerSearchInActive"
        Me.chkCustomerSearchInActive.Size = New System.Drawing.Size(77, 17)
        Me.chkCustomerSearchInActive.TabIndex = 114
        Me.chkCustomerSearchInActive.Text = "In-Active"
        Me.chkCustomerSearchInActive.UseVisualStyleBackColor = True
        '
        'chkCustomerSearchActive
        '
        Me.chkCustomerSearchActive.AutoSize = True
        Me.chkCustomerSearchActive.Checked = True
        Me.chkCustomerSearchActive.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCustomerSearchActive.Location = New System.Drawing.Point(33, 135)
        Me.chkCustomerSearchActive.Name = "chkCustomerSearchActive"
        Me.chkCustomerSearchActive.Size = New System.Drawing.Size(62, 17)
        Me.chkCustomerSearchActive.TabIndex = 113
        Me.chkCustomerSearchActive.Text = "Active"
        Me.chkCustomerSearchActive.UseVisualStyleBackColor = True
        '
        'lblContactLastName
        '
        Me.lblContactLastName.BackColor = System.Drawing.Color.Transparent
        Me.lblContactLastName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContactLastName.ForeColor = System.Drawing.Color.Black
        Me.lblContactLastName.Location = New System.Drawing.Point(74, 110)
        Me.lblContactLastName.Name = "lblContactLastName"
        Me.lblContactLastName.Size = New System.Drawing.Size(122, 16)
        Me.lblContactLastName.TabIndex = 112
        Me.lblContactLastName.Text = "Results at a Time"
        '
        'cboCustomerResults
        '
        Me.cboCustomerResults.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cboCustomerResults.CheckedListSettings.CheckStateMember = ""
        Me.cboCustomerResults.Cursor = System.Windows.Forms.Cursors.IBeam
        Appearance22.BackColor = System.Drawing.Color.White
        Me.cboCustomerResults.DisplayLayout.Appearance = Appearance22
        Me.cboCustomerResults.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.cboCustomerResults.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.cboCustomerResults.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.cboCustomerResults.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Appearance1.BackColor = System.Drawing.Color.Transparent
        Me.cboCustomerResults.DisplayLayout.Override.CardAreaAppearance = Appearance1
        Me.cboCustomerResults.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboCustomerResults.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance47.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance47.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance47.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance47.FontData.BoldAsString = "True"
        Appearance47.FontData.Name = "Arial"
        Appearance47.FontData.SizeInPoints = 10.0!
        Appearance47.ForeColor = System.Drawing.Color.White
        Appearance47.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.cboCustomerResults.DisplayLayout.Override.HeaderAppearance = Appearance47
        Me.cboCustomerResults.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance48.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance48.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance48.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboCustomerResults.DisplayLayout.Override.RowSelectorAppearance = Appearance48
        Appearance49.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance49.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance49.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboCustomerResults.DisplayLayout.Override.SelectedRowAppearance = Appearance49
        Me.cboCustomerResults.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboCustomerResults.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboCustomerResults.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cboCustomerResults.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboCustomerResults.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboCustomerResults.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboCustomerResults.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboCustomerResults.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboCustomerResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCustomerResults.Location = New System.Drawing.Point(8, 106)
        Me.cboCustomerResults.Name = "cboCustomerResults"
        Me.cboCustomerResults.Size = New System.Drawing.Size(62, 23)
        Me.cboCustomerResults.TabIndex = 111
        Me.cboCustomerResults.Text = "25"
        '
        'txtCustomerSearchText
        '
        Me.txtCustomerSearchText.BackColor = System.Drawing.Color.White
        Me.txtCustomerSearchText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustomerSearchText.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustomerSearchText.Location = New System.Drawing.Point(8, 77)
        Me.txtCustomerSearchText.Name = "txtCustomerSearchText"
        Me.txtCustomerSearchText.Size = New System.Drawing.Size(189, 23)
        Me.txtCustomerSearchText.TabIndex = 110
        '
        'cboCustomerSearchType
        '
        Me.cboCustomerSearchType.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cboCustomerSearchType.CheckedListSettings.CheckStateMember = ""
        Me.cboCustomerSearchType.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance23.BackColor = System.Drawing.Color.White
        Me.cboCustomerSearchType.DisplayLayout.Appearance = Appearance23
        Me.cboCustomerSearchType.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.cboCustomerSearchType.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.cboCustomerSearchType.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.cboCustomerSearchType.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Appearance50.BackColor = System.Drawing.Color.Transparent
        Me.cboCustomerSearchType.DisplayLayout.Override.CardAreaAppearance = Appearance50
        Me.cboCustomerSearchType.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboCustomerSearchType.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance51.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance51.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance51.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance51.FontData.BoldAsString = "True"
        Appearance51.FontData.Name = "Arial"
        Appearance51.FontData.SizeInPoints = 10.0!
        Appearance51.ForeColor = System.Drawing.Color.White
        Appearance51.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.cboCustomerSearchType.DisplayLayout.Override.HeaderAppearance = Appearance51
        Me.cboCustomerSearchType.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance52.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance52.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance52.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboCustomerSearchType.DisplayLayout.Override.RowSelectorAppearance = Appearance52
        Appearance53.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance53.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance53.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboCustomerSearchType.DisplayLayout.Override.SelectedRowAppearance = Appearance53
        Me.cboCustomerSearchType.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboCustomerSearchType.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboCustomerSearchType.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cboCustomerSearchType.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboCustomerSearchType.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboCustomerSearchType.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboCustomerSearchType.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboCustomerSearchType.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboCustomerSearchType.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboCustomerSearchType.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCustomerSearchType.Location = New System.Drawing.Point(8, 48)
        Me.cboCustomerSearchType.Name = "cboCustomerSearchType"
        Me.cboCustomerSearchType.Size = New System.Drawing.Size(189, 23)
        Me.cboCustomerSearchType.TabIndex = 8
        '
        'cboCustomerSearchField
        '
        Me.cboCustomerSearchField.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cboCustomerSearchField.CheckedListSettings.CheckStateMember = ""
        Me.cboCustomerSearchField.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance25.BackColor = System.Drawing.Color.White
        Me.cboCustomerSearchField.DisplayLayout.Appearance = Appearance25
        Me.cboCustomerSearchField.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.cboCustomerSearchField.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.cboCustomerSearchField.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.cboCustomerSearchField.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Appearance54.BackColor = System.Drawing.Color.Transparent
        Me.cboCustomerSearchField.DisplayLayout.Override.CardAreaAppearance = Appearance54
        Me.cboCustomerSearchField.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboCustomerSearchField.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
    End Sub

End Class
