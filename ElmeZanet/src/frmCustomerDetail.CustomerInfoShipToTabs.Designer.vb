Partial Class frmCustomerDetail
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance

        '
        'UltraTabPageControl11
        '
        Me.UltraTabPageControl11.Name = "UltraTabPageControl11"
        Me.UltraTabPageControl11.Padding = New System.Windows.Forms.Padding(3)
        Me.UltraTabPageControl11.Size = New System.Drawing.Size(781, 273)
        '
        'ugRefunds
        '
        Me.ugRefunds.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance83.BackColor = System.Drawing.Color.White
        Me.ugRefunds.DisplayLayout.Appearance = Appearance83
        Me.ugRefunds.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.ugRefunds.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.ugRefunds.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Appearance84.BackColor = System.Drawing.Color.Transparent
        Me.ugRefunds.DisplayLayout.Override.CardAreaAppearance = Appearance84
        Me.ugRefunds.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.ugRefunds.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance85.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance85.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance85.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance85.FontData.BoldAsString = "True"
        Appearance85.FontData.Name = "Arial"
        Appearance85.FontData.SizeInPoints = 10.0!
        Appearance85.ForeColor = System.Drawing.Color.White
        Appearance85.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.ugRefunds.DisplayLayout.Override.HeaderAppearance = Appearance85
        Me.ugRefunds.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance86.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance86.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance86.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugRefunds.DisplayLayout.Override.RowSelectorAppearance = Appearance86
        Appearance87.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance87.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance87.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.ugRefunds.DisplayLayout.Override.SelectedRowAppearance = Appearance87
        Me.ugRefunds.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugRefunds.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugRefunds.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.ugRefunds.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ugRefunds.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ugRefunds.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.ugRefunds.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ugRefunds.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ugRefunds.Location = New System.Drawing.Point(3, 3)
        Me.ugRefunds.Name = "ugRefunds"
        Me.ugRefunds.Size = New System.Drawing.Size(775, 267)
        Me.ugRefunds.TabIndex = 5
        '
        'UltraTabPageControl12
        '
        Me.UltraTabPageControl12.Controls.Add(Me.txtNotes)
        Me.UltraTabPageControl12.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl12.Name = "UltraTabPageControl12"
        Me.UltraTabPageControl12.Padding = New System.Windows.Forms.Padding(3)
        Me.UltraTabPageControl12.Size = New System.Drawing.Size(781, 273)
        '
        'txtNotes
        '
        Me.txtNotes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNotes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNotes.Location = New System.Drawing.Point(3, 3)
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Size = New System.Drawing.Size(775, 267)
        Me.txtNotes.TabIndex = 0
        Me.txtNotes.Text = ""
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.ugbBillToInformation)
        Me.UltraTabPageControl2.Controls.Add(Me.ugbCustomerInfo)
        Me.UltraTabPageControl2.Controls.Add(Me.lblCompanyName)
        Me.UltraTabPageControl2.Controls.Add(Me.txtCustConName)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(1, 38)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Padding = New System.Windows.Forms.Padding(5)
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(781, 251)
        '
        'ugbBillToInformation
        '
        Appearance107.BackColor = System.Drawing.Color.Transparent
        Me.ugbBillToInformation.Appearance = Appearance107
        Me.ugbBillToInformation.Controls.Add(Me.Label53)
        Me.ugbBillToInformation.Controls.Add(Me.txtCustBillName)
        Me.ugbBillToInformation.Controls.Add(Me.txtCustBillAddr2)
        Me.ugbBillToInformation.Controls.Add(Me.Label29)
        Me.ugbBillToInformation.Controls.Add(Me.Label38)
        Me.ugbBillToInformation.Controls.Add(Me.Label39)
        Me.ugbBillToInformation.Controls.Add(Me.Label40)
        Me.ugbBillToInformation.Controls.Add(Me.txtCustBillPostal)
        Me.ugbBillToInformation.Controls.Add(Me.txtCustBillState)
        Me.ugbBillToInformation.Controls.Add(Me.txtCustBillCity)
        Me.ugbBillToInformation.Controls.Add(Me.txtCustBillAddr1)
        Me.ugbBillToInformation.Location = New System.Drawing.Point(8, 57)
        Me.ugbBillToInformation.Name = "ugbBillToInformation"
        Me.ugbBillToInformation.Size = New System.Drawing.Size(426, 181)
        Me.ugbBillToInformation.TabIndex = 1
        Me.ugbBillToInformation.Text = "Bill To Information"
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(6, 23)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(192, 16)
        Me.Label53.TabIndex = 134
        Me.Label53.Text = "Billing To Name"
        '
        'txtCustBillName
        '
        Me.txtCustBillName.BackColor = System.Drawing.Color.White
        Me.txtCustBillName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustBillName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustBillName.Location = New System.Drawing.Point(6, 39)
        Me.txtCustBillName.Multiline = True
        Me.txtCustBillName.Name = "txtCustBillName"
        Me.txtCustBillName.Size = New System.Drawing.Size(414, 23)
        Me.txtCustBillName.TabIndex = 0
        '
        'txtCustBillAddr2
        '
        Me.txtCustBillAddr2.BackColor = System.Drawing.Color.White
        Me.txtCustBillAddr2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustBillAddr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustBillAddr2.Location = New System.Drawing.Point(6, 103)
        Me.txtCustBillAddr2.Multiline = True
        Me.txtCustBillAddr2.Name = "txtCustBillAddr2"
        Me.txtCustBillAddr2.Size = New System.Drawing.Size(414, 23)
        Me.txtCustBillAddr2.TabIndex = 2
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(332, 132)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(88, 16)
        Me.Label29.TabIndex = 131
        Me.Label29.Text = "Postal"
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(270, 132)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(40, 16)
        Me.Label38.TabIndex = 130
        Me.Label38.Text = "State"
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(6, 132)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(96, 16)
        Me.Label39.TabIndex = 129
        Me.Label39.Text = "City"
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(6, 65)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(192, 16)
        Me.Label40.TabIndex = 128
        Me.Label40.Text = "Billing Address"
        '
        'txtCustBillPostal
        '
        Me.txtCustBillPostal.BackColor = System.Drawing.Color.White
        Me.txtCustBillPostal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustBillPostal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustBillPostal.Location = New System.Drawing.Point(332, 148)
        Me.txtCustBillPostal.Name = "txtCustBillPostal"
        Me.txtCustBillPostal.Size = New System.Drawing.Size(88, 23)
        Me.txtCustBillPostal.TabIndex = 5
        '
        'txtCustBillState
        '
        Me.txtCustBillState.BackColor = System.Drawing.Color.White
        Me.txtCustBillState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustBillState.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustBillState.Location = New System.Drawing.Point(270, 148)
        Me.txtCustBillState.Name = "txtCustBillState"
        Me.txtCustBillState.Size = New System.Drawing.Size(56, 23)
        Me.txtCustBillState.TabIndex = 4
        '
        'txtCustBillCity
        '
        Me.txtCustBillCity.BackColor = System.Drawing.Color.White
        Me.txtCustBillCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustBillCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustBillCity.Location = New System.Drawing.Point(6, 148)
        Me.txtCustBillCity.Name = "txtCustBillCity"
        Me.txtCustBillCity.Size = New System.Drawing.Size(258, 23)
        Me.txtCustBillCity.TabIndex = 3
        '
        'txtCustBillAddr1
        '
        Me.txtCustBillAddr1.BackColor = System.Drawing.Color.White
        Me.txtCustBillAddr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustBillAddr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustBillAddr1.Location = New System.Drawing.Point(6, 81)
        Me.txtCustBillAddr1.Multiline = True
        Me.txtCustBillAddr1.Name = "txtCustBillAddr1"
        Me.txtCustBillAddr1.Size = New System.Drawing.Size(414, 23)
        Me.txtCustBillAddr1.TabIndex = 1
        '
        'ugbCustomerInfo
        '
        Appearance61.BackColor = System.Drawing.Color.Transparent
        Appearance61.FontData.BoldAsString = "True"
        Me.ugbCustomerInfo.Appearance = Appearance61
        Me.ugbCustomerInfo.Controls.Add(Me.cmdEmailCustomer)
        Me.ugbCustomerInfo.Controls.Add(Me.cboCustomerCategory)
        Me.ugbCustomerInfo.Controls.Add(Me.cboCustomerStatus)
        Me.ugbCustomerInfo.Controls.Add(Me.Label16)
        Me.ugbCustomerInfo.Controls.Add(Me.Label17)
        Me.ugbCustomerInfo.Controls.Add(Me.txtCustNumber)
        Me.ugbCustomerInfo.Controls.Add(Me.Label1)
        Me.ugbCustomerInfo.Controls.Add(Me.txtCustConPhone)
        Me.ugbCustomerInfo.Controls.Add(Me.Label26)
        Me.ugbCustomerInfo.Controls.Add(Me.Label23)
        Me.ugbCustomerInfo.Controls.Add(Me.txtCustConEmail)
        Me.ugbCustomerInfo.Location = New System.Drawing.Point(440, 14)
        Me.ugbCustomerInfo.Name = "ugbCustomerInfo"
        Me.ugbCustomerInfo.Size = New System.Drawing.Size(332, 224)
        Me.ugbCustomerInfo.TabIndex = 2
        Me.ugbCustomerInfo.Text = "Customer Info"
        '
        'cmdEmailCustomer
        '
        Me.cmdEmailCustomer.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdEmailCustomer.Location = New System.Drawing.Point(278, 191)
        Me.cmdEmailCustomer.Name = "cmdEmailCustomer"
        Me.cmdEmailCustomer.Size = New System.Drawing.Size(48, 23)
        Me.cmdEmailCustomer.TabIndex = 5
        Me.cmdEmailCustomer.Text = "Email"
        Me.cmdEmailCustomer.UseVisualStyleBackColor = True
        '
        'cboCustomerCategory
        '
        Me.cboCustomerCategory.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cboCustomerCategory.CheckedListSettings.CheckStateMember = ""
        Me.cboCustomerCategory.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance62.BackColor = System.Drawing.Color.White
        Me.cboCustomerCategory.DisplayLayout.Appearance = Appearance62
        Me.cboCustomerCategory.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.cboCustomerCategory.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cboCustomerCategory.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.cboCustomerCategory.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Appearance70.BackColor = System.Drawing.Color.Transparent
        Me.cboCustomerCategory.DisplayLayout.Override.CardAreaAppearance = Appearance70
        Me.cboCustomerCategory.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboCustomerCategory.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance80.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance80.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance80.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance80.FontData.BoldAsString = "True"
        Appearance80.FontData.Name = "Arial"
        Appearance80.FontData.SizeInPoints = 10.0!
        Appearance80.ForeColor = System.Drawing.Color.White
        Appearance80.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.cboCustomerCategory.DisplayLayout.Override.HeaderAppearance = Appearance80
        Me.cboCustomerCategory.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance88.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance88.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance88.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboCustomerCategory.DisplayLayout.Override.RowSelectorAppearance = Appearance88
        Appearance89.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance89.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance89.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboCustomerCategory.DisplayLayout.Override.SelectedRowAppearance = Appearance89
        Me.cboCustomerCategory.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboCustomerCategory.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboCustomerCategory.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cboCustomerCategory.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cboCustomerCategory.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboCustomerCategory.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboCustomerCategory.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboCustomerCategory.DisplayMember = "Category Name"
        Me.cboCustomerCategory.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboCustomerCategory.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboCustomerCategory.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCustomerCategory.Location = New System.Drawing.Point(6, 83)
        Me.cboCustomerCategory.Name = "cboCustomerCategory"
        Me.cboCustomerCategory.Size = New System.Drawing.Size(320, 23)
        Me.cboCustomerCategory.TabIndex = 2
        Me.cboCustomerCategory.ValueMember = "Category_ID"
        '
        'cboCustomerStatus
        '
        Me.cboCustomerStatus.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cboCustomerStatus.CheckedListSettings.CheckStateMember = ""
        Me.cboCustomerStatus.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance90.BackColor = System.Drawing.Color.White
        Me.cboCustomerStatus.DisplayLayout.Appearance = Appearance90
        Me.cboCustomerStatus.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.cboCustomerStatus.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cboCustomerStatus.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.cboCustomerStatus.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Appearance91.BackColor = System.Drawing.Color.Transparent
        Me.cboCustomerStatus.DisplayLayout.Override.CardAreaAppearance = Appearance91
        Me.cboCustomerStatus.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboCustomerStatus.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance92.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance92.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance92.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance92.FontData.BoldAsString = "True"
        Appearance92.FontData.Name = "Arial"
        Appearance92.FontData.SizeInPoints = 10.0!
        Appearance92.ForeColor = System.Drawing.Color.White
        Appearance92.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.cboCustomerStatus.DisplayLayout.Override.HeaderAppearance = Appearance92
        Me.cboCustomerStatus.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance93.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance93.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance93.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboCustomerStatus.DisplayLayout.Override.RowSelectorAppearance = Appearance93
        Appearance94.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance94.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance94.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboCustomerStatus.DisplayLayout.Override.SelectedRowAppearance = Appearance94
        Me.cboCustomerStatus.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboCustomerStatus.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboCustomerStatus.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cboCustomerStatus.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cboCustomerStatus.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboCustomerStatus.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboCustomerStatus.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboCustomerStatus.DisplayMember = "IsActive"
        Me.cboCustomerStatus.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboCustomerStatus.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboCustomerStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCustomerStatus.Location = New System.Drawing.Point(163, 39)
        Me.cboCustomerStatus.Name = "cboCustomerStatus"
        Me.cboCustomerStatus.Size = New System.Drawing.Size(163, 23)
        Me.cboCustomerStatus.TabIndex = 1
        Me.cboCustomerStatus.ValueMember = "IsActive"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(6, 64)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(137, 16)
        Me.Label16.TabIndex = 147
        Me.Label16.Text = "Category"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(164, 20)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(96, 16)
        Me.Label17.TabIndex = 146
        Me.Label17.Text = "Status"
        '
        'txtCustNumber
        '
        Me.txtCustNumber.BackColor = System.Drawing.Color.White
        Me.txtCustNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustNumber.Location = New System.Drawing.Point(6, 39)
        Me.txtCustNumber.Name = "txtCustNumber"
        Me.txtCustNumber.Size = New System.Drawing.Size(152, 23)
        Me.txtCustNumber.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(6, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(126, 16)
        Me.Label1.TabIndex = 142
        Me.Label1.Text = "Customer Number"
        '
        'txtCustConPhone
        '
        Me.txtCustConPhone.BackColor = System.Drawing.Color.White
        Me.txtCustConPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustConPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustConPhone.Location = New System.Drawing.Point(6, 146)
        Me.txtCustConPhone.Name = "txtCustConPhone"
        Me.txtCustConPhone.Size = New System.Drawing.Size(152, 23)
        Me.txtCustConPhone.TabIndex = 3
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(6, 127)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(96, 16)
        Me.Label26.TabIndex = 135
        Me.Label26.Text = "Phone Number"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(6, 175)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(151, 16)
        Me.Label23.TabIndex = 134
        Me.Label23.Text = "Email Address"
        '
        'txtCustConEmail
        '
        Me.txtCustConEmail.BackColor = System.Drawing.Color.White
        Me.txtCustConEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustConEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustConEmail.Location = New System.Drawing.Point(6, 191)
        Me.txtCustConEmail.Name = "txtCustConEmail"
        Me.txtCustConEmail.Size = New System.Drawing.Size(266, 23)
        Me.txtCustConEmail.TabIndex = 4
        '
        'lblCompanyName
        '
        Me.lblCompanyName.BackColor = System.Drawing.Color.Transparent
        Me.lblCompanyName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompanyName.ForeColor = System.Drawing.Color.Black
        Me.lblCompanyName.Location = New System.Drawing.Point(8, 14)
        Me.lblCompanyName.Name = "lblCompanyName"
        Me.lblCompanyName.Size = New System.Drawing.Size(96, 16)
        Me.lblCompanyName.TabIndex = 112
        Me.lblCompanyName.Text = "Customer Name"
        '
        'txtCustConName
        '
        Me.txtCustConName.BackColor = System.Drawing.Color.White
        Me.txtCustConName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustConName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustConName.Location = New System.Drawing.Point(8, 30)
        Me.txtCustConName.Name = "txtCustConName"
        Me.txtCustConName.Size = New System.Drawing.Size(426, 23)
        Me.txtCustConName.TabIndex = 0
        '
        'UltraTabPageControl4
        '
        Me.UltraTabPageControl4.Controls.Add(Me.chkShipSameBill)
        Me.UltraTabPageControl4.Controls.Add(Me.ugbShipToInformation)
        Me.UltraTabPageControl4.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Padding = New System.Windows.Forms.Padding(5)
        Me.UltraTabPageControl4.Size = New System.Drawing.Size(781, 251)
        '
        'chkShipSameBill
        '
        Me.chkShipSameBill.AutoSize = True
        Me.chkShipSameBill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkShipSameBill.Location = New System.Drawing.Point(289, 9)
        Me.chkShipSameBill.Name = "chkShipSameBill"
        Me.chkShipSameBill.Size = New System.Drawing.Size(189, 17)
        Me.chkShipSameBill.TabIndex = 0
        Me.chkShipSameBill.Text = "Same and Bill To Information"
        Me.chkShipSameBill.UseVisualStyleBackColor = True
        '
        'ugbShipToInformation
        '
        Appearance98.BackColor = System.Drawing.Color.Transparent
        Me.ugbShipToInformation.Appearance = Appearance98
        Me.ugbShipToInformation.Controls.Add(Me.Label18)
        Me.ugbShipToInformation.Controls.Add(Me.txtCustShipToName)
        Me.ugbShipToInformation.Controls.Add(Me.txtCustShipToAddress2)
        Me.ugbShipToInformation.Controls.Add(Me.Label19)
        Me.ugbShipToInformation.Controls.Add(Me.Label20)
        Me.ugbShipToInformation.Controls.Add(Me.Label21)
        Me.ugbShipToInformation.Controls.Add(Me.Label22)
        Me.ugbShipToInformation.Controls.Add(Me.txtCustShipToPostal)
        Me.ugbShipToInformation.Controls.Add(Me.txtCustShipToState)
        Me.ugbShipToInformation.Controls.Add(Me.txtCustShipToCity)
        Me.ugbShipToInformation.Controls.Add(Me.txtCustShipToAddress1)
        Me.ugbShipToInformation.Location = New System.Drawing.Point(175, 31)
        Me.ugbShipToInformation.Name = "ugbShipToInformation"
        Me.ugbShipToInformation.Size = New System.Drawing.Size(431, 212)
        Me.ugbShipToInformation.TabIndex = 1
        Me.ugbShipToInformation.Text = "Ship To Information"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(6, 29)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(192, 16)
        Me.Label18.TabIndex = 134
        Me.Label18.Text = "Ship To Name"
        '
        'txtCustShipToName
        '
        Me.txtCustShipToName.BackColor = System.Drawing.Color.White
        Me.txtCustShipToName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustShipToName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustShipToName.Location = New System.Drawing.Point(6, 45)
        Me.txtCustShipToName.Multiline = True
        Me.txtCustShipToName.Name = "txtCustShipToName"
        Me.txtCustShipToName.Size = New System.Drawing.Size(414, 23)
        Me.txtCustShipToName.TabIndex = 0
        '
        'txtCustShipToAddress2
        '
        Me.txtCustShipToAddress2.BackColor = System.Drawing.Color.White
        Me.txtCustShipToAddress2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustShipToAddress2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustShipToAddress2.Location = New System.Drawing.Point(6, 109)
        Me.txtCustShipToAddress2.Multiline = True
        Me.txtCustShipToAddress2.Name = "txtCustShipToAddress2"
        Me.txtCustShipToAddress2.Size = New System.Drawing.Size(414, 23)
        Me.txtCustShipToAddress2.TabIndex = 2
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(332, 138)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(88, 16)
        Me.Label19.TabIndex = 131
        Me.Label19.Text = "Postal"
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(270, 138)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(40, 16)
        Me.Label20.TabIndex = 130
        Me.Label20.Text = "State"
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(6, 138)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(96, 16)
        Me.Label21.TabIndex = 129
        Me.Label21.Text = "City"
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(6, 71)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(192, 16)
        Me.Label22.TabIndex = 128
        Me.Label22.Text = "Ship Address"
        '
        'txtCustShipToPostal
        '
        Me.txtCustShipToPostal.BackColor = System.Drawing.Color.White
        Me.txtCustShipToPostal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustShipToPostal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustShipToPostal.Location = New System.Drawing.Point(332, 154)
        Me.txtCustShipToPostal.Name = "txtCustShipToPostal"
        Me.txtCustShipToPostal.Size = New System.Drawing.Size(88, 23)
        Me.txtCustShipToPostal.TabIndex = 5
        '
        'txtCustShipToState
        '
        Me.txtCustShipToState.BackColor = System.Drawing.Color.White
        Me.txtCustShipToState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustShipToState.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustShipToState.Location = New System.Drawing.Point(270, 154)
        Me.txtCustShipToState.Name = "txtCustShipToState"
        Me.txtCustShipToState.Size = New System.Drawing.Size(56, 23)
        Me.txtCustShipToState.TabIndex = 4
        '
        'txtCustShipToCity
        '
        Me.txtCustShipToCity.BackColor = System.Drawing.Color.White
        Me.txtCustShipToCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustShipToCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustShipToCity.Location = New System.Drawing.Point(6, 154)
        Me.txtCustShipToCity.Name = "txtCustShipToCity"
        Me.txtCustShipToCity.Size = New System.Drawing.Size(258, 23)
        Me.txtCustShipToCity.TabIndex = 3
        '
        'txtCustShipToAddress1
        '
        Me.txtCustShipToAddress1.BackColor = System.Drawing.Color.White
        Me.txtCustShipToAddress1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustShipToAddress1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustShipToAddress1.Location = New System.Drawing.Point(6, 87)
        Me.txtCustShipToAddress1.Multiline = True
        Me.txtCustShipToAddress1.Name = "txtCustShipToAddress1"
        Me.txtCustShipToAddress1.Size = New System.Drawing.Size(414, 23)
        Me.txtCustShipToAddress1.TabIndex = 1
        '
        'UltraTabPageControl5
        '
        Me.UltraTabPageControl5.Controls.Add(Me.UltraGroupBox1)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraGroupBox2)
        Me.UltraTabPageControl5.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl5.Name = "UltraTabPageControl5"
        Me.UltraTabPageControl5.Size = New System.Drawing.Size(781, 251)
        '
        'UltraGroupBox1
        '
        Appearance99.BackColor = System.Drawing.Color.Transparent
        Appearance99.FontData.BoldAsString = "True"
        Me.UltraGroupBox1.Appearance = Appearance99
        Me.UltraGroupBox1.Controls.Add(Me.lblBalance)
        Me.UltraGroupBox1.Controls.Add(Me.lbl120Days)
        Me.UltraGroupBox1.Controls.Add(Me.lbl90Days)
        Me.UltraGroupBox1.Controls.Add(Me.lbl60Days)
        Me.UltraGroupBox1.Controls.Add(Me.lbl30Days)
        Me.UltraGroupBox1.Controls.Add(Me.Label8)
        Me.UltraGroupBox1.Controls.Add(Me.Label6)
        Me.UltraGroupBox1.Controls.Add(Me.Label5)
        Me.UltraGroupBox1.Controls.Add(Me.Label4)
        Me.UltraGroupBox1.Controls.Add(Me.Label3)
        Me.UltraGroupBox1.Location = New System.Drawing.Point(6, 8)
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        Me.UltraGroupBox1.Size = New System.Drawing.Size(217, 238)
        Me.UltraGroupBox1.TabIndex = 116
        Me.UltraGroupBox1.Text = "Account Status"
        '
        'lblBalance
        '
        Appearance95.BackColor = System.Drawing.Color.Transparent
        Me.lblBalance.Appearance = Appearance95
        Me.lblBalance.BackColor = System.Drawing.Color.Transparent
        Me.lblBalance.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.lblBalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBalance.Location = New System.Drawing.Point(67, 102)
        Me.lblBalance.Name = "lblBalance"
        Me.lblBalance.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.lblBalance.ReadOnly = True
        Me.lblBalance.Size = New System.Drawing.Size(115, 20)
        Me.lblBalance.TabIndex = 14
        '
        'lbl120Days
        '
        Appearance96.BackColor = System.Drawing.Color.Transparent
        Me.lbl120Days.Appearance = Appearance96
        Me.lbl120Days.BackColor = System.Drawing.Color.Transparent
        Me.lbl120Days.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl120Days.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl120Days.Location = New System.Drawing.Point(67, 82)
        Me.lbl120Days.Name = "lbl120Days"
        Me.lbl120Days.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.lbl120Days.ReadOnly = True
        Me.lbl120Days.Size = New System.Drawing.Size(115, 20)
        Me.lbl120Days.TabIndex = 13
        '
        'lbl90Days
        '
        Appearance97.BackColor = System.Drawing.Color.Transparent
        Me.lbl90Days.Appearance = Appearance97
        Me.lbl90Days.BackColor = System.Drawing.Color.Transparent
        Me.lbl90Days.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl90Days.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl90Days.Location = New System.Drawing.Point(67, 62)
        Me.lbl90Days.Name = "lbl90Days"
        Me.lbl90Days.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.lbl90Days.ReadOnly = True
        Me.lbl90Days.Size = New System.Drawing.Size(115, 20)
        Me.lbl90Days.TabIndex = 12
        '
        'lbl60Days
        '
        Appearance100.BackColor = System.Drawing.Color.Transparent
        Me.lbl60Days.Appearance = Appearance100
        Me.lbl60Days.BackColor = System.Drawing.Color.Transparent
        Me.lbl60Days.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl60Days.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl60Days.Location = New System.Drawing.Point(67, 42)
        Me.lbl60Days.Name = "lbl60Days"
        Me.lbl60Days.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.lbl60Days.ReadOnly = True
        Me.lbl60Days.Size = New System.Drawing.Size(115, 20)
        Me.lbl60Days.TabIndex = 11
        '
        'lbl30Days
        '
        Appearance101.BackColor = System.Drawing.Color.Transparent
        Me.lbl30Days.Appearance = Appearance101
        Me.lbl30Days.BackColor = System.Drawing.Color.Transparent
        Me.lbl30Days.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl30Days.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl30Days.Location = New System.Drawing.Point(67, 21)
        Me.lbl30Days.Name = "lbl30Days"
        Me.lbl30Days.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
    End Sub

End Class
