Partial Public Class frmCompany
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim DateButton2 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim DateButton3 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim LabelStyle1 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle2 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle3 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle4 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle5 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle6 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle7 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle8 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle9 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle10 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle11 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle

        '
        'c1pBtnStop1
        '
        Me.c1pBtnStop1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.[Stop]
        Me.c1pBtnStop1.ImageIndex = 5
        Me.c1pBtnStop1.Name = "c1pBtnStop1"
        Me.c1pBtnStop1.ToolTipText = "Stop"
        Me.c1pBtnStop1.Visible = False
        '
        'c1pBtnDocInfo1
        '
        Me.c1pBtnDocInfo1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.DocumentInformation
        Me.c1pBtnDocInfo1.Enabled = False
        Me.c1pBtnDocInfo1.ImageIndex = 26
        Me.c1pBtnDocInfo1.Name = "c1pBtnDocInfo1"
        Me.c1pBtnDocInfo1.ToolTipText = "Document information"
        '
        'c1pBtnSeparator1
        '
        Me.c1pBtnSeparator1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.None
        Me.c1pBtnSeparator1.Name = "c1pBtnSeparator1"
        Me.c1pBtnSeparator1.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'c1pBtnShowNavigationBar1
        '
        Me.c1pBtnShowNavigationBar1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.ShowNavigationBar
        Me.c1pBtnShowNavigationBar1.ImageIndex = 6
        Me.c1pBtnShowNavigationBar1.Name = "c1pBtnShowNavigationBar1"
        Me.c1pBtnShowNavigationBar1.Pushed = True
        Me.c1pBtnShowNavigationBar1.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.c1pBtnShowNavigationBar1.ToolTipText = "Show Navigation Bar"
        '
        'c1pBtnSeparator2
        '
        Me.c1pBtnSeparator2.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.None
        Me.c1pBtnSeparator2.Name = "c1pBtnSeparator2"
        Me.c1pBtnSeparator2.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'c1pBtnMouseHand1
        '
        Me.c1pBtnMouseHand1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.MouseHand
        Me.c1pBtnMouseHand1.Enabled = False
        Me.c1pBtnMouseHand1.ImageIndex = 7
        Me.c1pBtnMouseHand1.Name = "c1pBtnMouseHand1"
        Me.c1pBtnMouseHand1.Pushed = True
        Me.c1pBtnMouseHand1.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.c1pBtnMouseHand1.ToolTipText = "Hand Tool"
        '
        'c1pBtnMouseZoom1
        '
        Me.c1pBtnMouseZoom1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.MouseZoom
        Me.c1pBtnMouseZoom1.Enabled = False
        Me.c1pBtnMouseZoom1.ImageIndex = 8
        Me.c1pBtnMouseZoom1.Name = "c1pBtnMouseZoom1"
        Me.c1pBtnMouseZoom1.Style = System.Windows.Forms.ToolBarButtonStyle.DropDownButton
        Me.c1pBtnMouseZoom1.ToolTipText = "Zoom In Tool"
        '
        'c1pBtnMouseZoomOut1
        '
        Me.c1pBtnMouseZoomOut1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.MouseZoomOut
        Me.c1pBtnMouseZoomOut1.Enabled = False
        Me.c1pBtnMouseZoomOut1.ImageIndex = 25
        Me.c1pBtnMouseZoomOut1.Name = "c1pBtnMouseZoomOut1"
        Me.c1pBtnMouseZoomOut1.Style = System.Windows.Forms.ToolBarButtonStyle.DropDownButton
        Me.c1pBtnMouseZoomOut1.ToolTipText = "Zoom Out Tool"
        Me.c1pBtnMouseZoomOut1.Visible = False
        '
        'c1pBtnMouseSelect1
        '
        Me.c1pBtnMouseSelect1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.MouseSelect
        Me.c1pBtnMouseSelect1.Enabled = False
        Me.c1pBtnMouseSelect1.ImageIndex = 9
        Me.c1pBtnMouseSelect1.Name = "c1pBtnMouseSelect1"
        Me.c1pBtnMouseSelect1.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.c1pBtnMouseSelect1.ToolTipText = "Select Text"
        '
        'c1pBtnFindText1
        '
        Me.c1pBtnFindText1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.FindText
        Me.c1pBtnFindText1.Enabled = False
        Me.c1pBtnFindText1.ImageIndex = 10
        Me.c1pBtnFindText1.Name = "c1pBtnFindText1"
        Me.c1pBtnFindText1.ToolTipText = "Find Text"
        '
        'c1pBtnSeparator3
        '
        Me.c1pBtnSeparator3.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.None
        Me.c1pBtnSeparator3.Name = "c1pBtnSeparator3"
        Me.c1pBtnSeparator3.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'c1pBtnGoFirst1
        '
        Me.c1pBtnGoFirst1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.GoFirst
        Me.c1pBtnGoFirst1.Enabled = False
        Me.c1pBtnGoFirst1.ImageIndex = 11
        Me.c1pBtnGoFirst1.Name = "c1pBtnGoFirst1"
        Me.c1pBtnGoFirst1.ToolTipText = "First Page"
        '
        'c1pBtnGoPrev1
        '
        Me.c1pBtnGoPrev1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.GoPrev
        Me.c1pBtnGoPrev1.Enabled = False
        Me.c1pBtnGoPrev1.ImageIndex = 12
        Me.c1pBtnGoPrev1.Name = "c1pBtnGoPrev1"
        Me.c1pBtnGoPrev1.ToolTipText = "Previous Page"
        '
        'c1pBtnGoNext1
        '
        Me.c1pBtnGoNext1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.GoNext
        Me.c1pBtnGoNext1.Enabled = False
        Me.c1pBtnGoNext1.ImageIndex = 13
        Me.c1pBtnGoNext1.Name = "c1pBtnGoNext1"
        Me.c1pBtnGoNext1.ToolTipText = "Next Page"
        '
        'c1pBtnGoLast1
        '
        Me.c1pBtnGoLast1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.GoLast
        Me.c1pBtnGoLast1.Enabled = False
        Me.c1pBtnGoLast1.ImageIndex = 14
        Me.c1pBtnGoLast1.Name = "c1pBtnGoLast1"
        Me.c1pBtnGoLast1.ToolTipText = "Last Page"
        '
        'c1pBtnSeparator4
        '
        Me.c1pBtnSeparator4.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.None
        Me.c1pBtnSeparator4.Name = "c1pBtnSeparator4"
        Me.c1pBtnSeparator4.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'c1pBtnHistoryPrev1
        '
        Me.c1pBtnHistoryPrev1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.HistoryPrev
        Me.c1pBtnHistoryPrev1.Enabled = False
        Me.c1pBtnHistoryPrev1.ImageIndex = 15
        Me.c1pBtnHistoryPrev1.Name = "c1pBtnHistoryPrev1"
        Me.c1pBtnHistoryPrev1.Style = System.Windows.Forms.ToolBarButtonStyle.DropDownButton
        Me.c1pBtnHistoryPrev1.ToolTipText = "Previous View"
        '
        'c1pBtnHistoryNext1
        '
        Me.c1pBtnHistoryNext1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.HistoryNext
        Me.c1pBtnHistoryNext1.Enabled = False
        Me.c1pBtnHistoryNext1.ImageIndex = 16
        Me.c1pBtnHistoryNext1.Name = "c1pBtnHistoryNext1"
        Me.c1pBtnHistoryNext1.Style = System.Windows.Forms.ToolBarButtonStyle.DropDownButton
        Me.c1pBtnHistoryNext1.ToolTipText = "Next View"
        '
        'c1pBtnSeparator5
        '
        Me.c1pBtnSeparator5.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.None
        Me.c1pBtnSeparator5.Name = "c1pBtnSeparator5"
        Me.c1pBtnSeparator5.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.c1pBtnSeparator5.Visible = False
        '
        'c1pBtnZoomOut1
        '
        Me.c1pBtnZoomOut1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.ZoomOut
        Me.c1pBtnZoomOut1.Enabled = False
        Me.c1pBtnZoomOut1.ImageIndex = 17
        Me.c1pBtnZoomOut1.Name = "c1pBtnZoomOut1"
        Me.c1pBtnZoomOut1.ToolTipText = "Zoom Out"
        Me.c1pBtnZoomOut1.Visible = False
        '
        'c1pBtnZoomIn1
        '
        Me.c1pBtnZoomIn1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.ZoomIn
        Me.c1pBtnZoomIn1.Enabled = False
        Me.c1pBtnZoomIn1.ImageIndex = 18
        Me.c1pBtnZoomIn1.Name = "c1pBtnZoomIn1"
        Me.c1pBtnZoomIn1.ToolTipText = "Zoom In"
        Me.c1pBtnZoomIn1.Visible = False
        '
        'c1pBtnSeparator6
        '
        Me.c1pBtnSeparator6.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.None
        Me.c1pBtnSeparator6.Name = "c1pBtnSeparator6"
        Me.c1pBtnSeparator6.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.c1pBtnSeparator6.Visible = False
        '
        'c1pBtnViewActualSize1
        '
        Me.c1pBtnViewActualSize1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.ViewActualSize
        Me.c1pBtnViewActualSize1.Enabled = False
        Me.c1pBtnViewActualSize1.ImageIndex = 19
        Me.c1pBtnViewActualSize1.Name = "c1pBtnViewActualSize1"
        Me.c1pBtnViewActualSize1.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.c1pBtnViewActualSize1.ToolTipText = "Actual Size"
        '
        'c1pBtnViewFullPage1
        '
        Me.c1pBtnViewFullPage1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.ViewFullPage
        Me.c1pBtnViewFullPage1.Enabled = False
        Me.c1pBtnViewFullPage1.ImageIndex = 20
        Me.c1pBtnViewFullPage1.Name = "c1pBtnViewFullPage1"
        Me.c1pBtnViewFullPage1.Pushed = True
        Me.c1pBtnViewFullPage1.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.c1pBtnViewFullPage1.ToolTipText = "Full Page"
        '
        'c1pBtnViewPageWidth1
        '
        Me.c1pBtnViewPageWidth1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.ViewPageWidth
        Me.c1pBtnViewPageWidth1.Enabled = False
        Me.c1pBtnViewPageWidth1.ImageIndex = 21
        Me.c1pBtnViewPageWidth1.Name = "c1pBtnViewPageWidth1"
        Me.c1pBtnViewPageWidth1.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.c1pBtnViewPageWidth1.ToolTipText = "Page Width"
        '
        'c1pBtnViewTwoPages1
        '
        Me.c1pBtnViewTwoPages1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.ViewTwoPages
        Me.c1pBtnViewTwoPages1.Enabled = False
        Me.c1pBtnViewTwoPages1.ImageIndex = 22
        Me.c1pBtnViewTwoPages1.Name = "c1pBtnViewTwoPages1"
        Me.c1pBtnViewTwoPages1.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.c1pBtnViewTwoPages1.ToolTipText = "Two Pages"
        '
        'c1pBtnViewFourPages1
        '
        Me.c1pBtnViewFourPages1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.ViewFourPages
        Me.c1pBtnViewFourPages1.Enabled = False
        Me.c1pBtnViewFourPages1.ImageIndex = 23
        Me.c1pBtnViewFourPages1.Name = "c1pBtnViewFourPages1"
        Me.c1pBtnViewFourPages1.Style = System.Windows.Forms.ToolBarButtonStyle.DropDownButton
        Me.c1pBtnViewFourPages1.ToolTipText = "Four Pages"
        '
        'c1pBtnSeparator7
        '
        Me.c1pBtnSeparator7.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.None
        Me.c1pBtnSeparator7.Name = "c1pBtnSeparator7"
        Me.c1pBtnSeparator7.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.c1pBtnSeparator7.Visible = False
        '
        'c1pBtnHelp1
        '
        Me.c1pBtnHelp1.Action = C1.Win.C1PrintPreview.ToolBarButtonActionEnum.Help
        Me.c1pBtnHelp1.ImageIndex = 24
        Me.c1pBtnHelp1.Name = "c1pBtnHelp1"
        Me.c1pBtnHelp1.ToolTipText = "Help"
        Me.c1pBtnHelp1.Visible = False
        '
        'pnReportsTop
        '
        Me.pnReportsTop.BackColor = System.Drawing.Color.Transparent
        Me.pnReportsTop.Controls.Add(Me.UltraGroupBox12)
        Me.pnReportsTop.Controls.Add(Me.UltraGroupBox11)
        Me.pnReportsTop.Controls.Add(Me.UltraGroupBox10)
        Me.pnReportsTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnReportsTop.Location = New System.Drawing.Point(5, 5)
        Me.pnReportsTop.Name = "pnReportsTop"
        Me.pnReportsTop.Padding = New System.Windows.Forms.Padding(3)
        Me.pnReportsTop.Size = New System.Drawing.Size(880, 142)
        Me.pnReportsTop.TabIndex = 0
        '
        'UltraGroupBox12
        '
        Me.UltraGroupBox12.Controls.Add(Me.Label22)
        Me.UltraGroupBox12.Controls.Add(Me.cboReportCategory)
        Me.UltraGroupBox12.Controls.Add(Me.dtToDate)
        Me.UltraGroupBox12.Controls.Add(Me.Label10)
        Me.UltraGroupBox12.Controls.Add(Me.dtFromDate)
        Me.UltraGroupBox12.Controls.Add(Me.Label21)
        Me.UltraGroupBox12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraGroupBox12.Location = New System.Drawing.Point(313, 3)
        Me.UltraGroupBox12.Name = "UltraGroupBox12"
        Me.UltraGroupBox12.Size = New System.Drawing.Size(254, 136)
        Me.UltraGroupBox12.TabIndex = 2
        Me.UltraGroupBox12.Text = "Data Constraints"
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(17, 64)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(216, 16)
        Me.Label22.TabIndex = 145
        Me.Label22.Text = "Category"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label22.Visible = False
        '
        'cboReportCategory
        '
        Me.cboReportCategory.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cboReportCategory.CheckedListSettings.CheckStateMember = ""
        Me.cboReportCategory.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance71.BackColor = System.Drawing.Color.White
        Me.cboReportCategory.DisplayLayout.Appearance = Appearance71
        Me.cboReportCategory.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.cboReportCategory.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cboReportCategory.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboReportCategory.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance10.BackColor = System.Drawing.Color.Transparent
        Me.cboReportCategory.DisplayLayout.Override.CardAreaAppearance = Appearance10
        Me.cboReportCategory.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboReportCategory.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance11.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance11.FontData.BoldAsString = "True"
        Appearance11.FontData.Name = "Arial"
        Appearance11.FontData.SizeInPoints = 10.0!
        Appearance11.ForeColor = System.Drawing.Color.White
        Appearance11.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cboReportCategory.DisplayLayout.Override.HeaderAppearance = Appearance11
        Me.cboReportCategory.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance12.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboReportCategory.DisplayLayout.Override.RowSelectorAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance13.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboReportCategory.DisplayLayout.Override.SelectedRowAppearance = Appearance13
        Me.cboReportCategory.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboReportCategory.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboReportCategory.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.cboReportCategory.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboReportCategory.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboReportCategory.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboReportCategory.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboReportCategory.DisplayMember = "DisplayAs"
        Me.cboReportCategory.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboReportCategory.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboReportCategory.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboReportCategory.Location = New System.Drawing.Point(20, 83)
        Me.cboReportCategory.Name = "cboReportCategory"
        Me.cboReportCategory.Size = New System.Drawing.Size(213, 23)
        Me.cboReportCategory.TabIndex = 144
        Me.cboReportCategory.ValueMember = "DisplayAs"
        Me.cboReportCategory.Visible = False
        '
        'dtToDate
        '
        Me.dtToDate.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.dtToDate.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ButtonSoft
        Me.dtToDate.DateButtons.Add(DateButton2)
        Me.dtToDate.Location = New System.Drawing.Point(135, 38)
        Me.dtToDate.Name = "dtToDate"
        Me.dtToDate.NonAutoSizeHeight = 21
        Me.dtToDate.Size = New System.Drawing.Size(98, 21)
        Me.dtToDate.TabIndex = 143
        Me.dtToDate.Value = New Date(2009, 10, 30, 0, 0, 0, 0)
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(132, 19)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(96, 16)
        Me.Label10.TabIndex = 142
        Me.Label10.Text = "To Due"
        '
        'dtFromDate
        '
        Me.dtFromDate.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.dtFromDate.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ButtonSoft
        Me.dtFromDate.DateButtons.Add(DateButton3)
        Me.dtFromDate.Location = New System.Drawing.Point(20, 38)
        Me.dtFromDate.Name = "dtFromDate"
        Me.dtFromDate.NonAutoSizeHeight = 21
        Me.dtFromDate.Size = New System.Drawing.Size(100, 21)
        Me.dtFromDate.TabIndex = 141
        Me.dtFromDate.Value = New Date(2009, 10, 30, 0, 0, 0, 0)
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(17, 19)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(96, 16)
        Me.Label21.TabIndex = 140
        Me.Label21.Text = "From Date"
        '
        'UltraGroupBox11
        '
        Me.UltraGroupBox11.Controls.Add(Me.UltraButton1)
        Me.UltraGroupBox11.Dock = System.Windows.Forms.DockStyle.Right
        Me.UltraGroupBox11.Location = New System.Drawing.Point(567, 3)
        Me.UltraGroupBox11.Name = "UltraGroupBox11"
        Me.UltraGroupBox11.Size = New System.Drawing.Size(310, 136)
        Me.UltraGroupBox11.TabIndex = 1
        Me.UltraGroupBox11.Text = "Output Options"
        Me.UltraGroupBox11.Visible = False
        '
        'UltraButton1
        '
        Me.UltraButton1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ButtonSoft
        Me.UltraButton1.Location = New System.Drawing.Point(229, 19)
        Me.UltraButton1.Name = "UltraButton1"
        Me.UltraButton1.Size = New System.Drawing.Size(75, 23)
        Me.UltraButton1.TabIndex = 0
        Me.UltraButton1.Text = "UltraButton1"
        '
        'UltraGroupBox10
        '
        Me.UltraGroupBox10.Controls.Add(Me.cmdRunReport)
        Me.UltraGroupBox10.Controls.Add(Me.chkInActive)
        Me.UltraGroupBox10.Controls.Add(Me.chkActive)
        Me.UltraGroupBox10.Controls.Add(Me.cboReport)
        Me.UltraGroupBox10.Dock = System.Windows.Forms.DockStyle.Left
        Me.UltraGroupBox10.Location = New System.Drawing.Point(3, 3)
        Me.UltraGroupBox10.Name = "UltraGroupBox10"
        Me.UltraGroupBox10.Size = New System.Drawing.Size(310, 136)
        Me.UltraGroupBox10.TabIndex = 0
        Me.UltraGroupBox10.Text = "Available Reports"
        '
        'cmdRunReport
        '
        Me.cmdRunReport.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ButtonSoft
        Me.cmdRunReport.Location = New System.Drawing.Point(229, 57)
        Me.cmdRunReport.Name = "cmdRunReport"
        Me.cmdRunReport.Size = New System.Drawing.Size(75, 23)
        Me.cmdRunReport.TabIndex = 11
        Me.cmdRunReport.Text = "Run Report"
        '
        'chkInActive
        '
        Me.chkInActive.AutoSize = True
        Me.chkInActive.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkInActive.Location = New System.Drawing.Point(103, 63)
        Me.chkInActive.Name = "chkInActive"
        Me.chkInActive.Size = New System.Drawing.Size(73, 17)
        Me.chkInActive.TabIndex = 10
        Me.chkInActive.Text = "InActive"
        Me.chkInActive.UseVisualStyleBackColor = True
        Me.chkInActive.Visible = False
        '
        'chkActive
        '
        Me.chkActive.AutoSize = True
        Me.chkActive.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkActive.Location = New System.Drawing.Point(8, 63)
        Me.chkActive.Name = "chkActive"
        Me.chkActive.Size = New System.Drawing.Size(62, 17)
        Me.chkActive.TabIndex = 9
        Me.chkActive.Text = "Active"
        Me.chkActive.UseVisualStyleBackColor = True
        Me.chkActive.Visible = False
        '
        'cboReport
        '
        Me.cboReport.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cboReport.CheckedListSettings.CheckStateMember = ""
        Me.cboReport.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance1.BackColor = System.Drawing.Color.White
        Me.cboReport.DisplayLayout.Appearance = Appearance1
        Me.cboReport.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.cboReport.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cboReport.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboReport.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance2.BackColor = System.Drawing.Color.Transparent
        Me.cboReport.DisplayLayout.Override.CardAreaAppearance = Appearance2
        Me.cboReport.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboReport.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance3.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 10.0!
        Appearance3.ForeColor = System.Drawing.Color.White
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cboReport.DisplayLayout.Override.HeaderAppearance = Appearance3
        Me.cboReport.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboReport.DisplayLayout.Override.RowSelectorAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboReport.DisplayLayout.Override.SelectedRowAppearance = Appearance5
        Me.cboReport.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboReport.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboReport.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.cboReport.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboReport.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboReport.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboReport.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboReport.DisplayMember = "Template_Name"
        Me.cboReport.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboReport.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboReport.Location = New System.Drawing.Point(6, 28)
        Me.cboReport.Name = "cboReport"
        Me.cboReport.Size = New System.Drawing.Size(298, 23)
        Me.cboReport.TabIndex = 8
        Me.cboReport.ValueMember = "Template_ID"
        '
        'labelDepreciation
        '
        Me.labelDepreciation.BackColor = System.Drawing.Color.Transparent
        Me.labelDepreciation.ForeColor = System.Drawing.Color.Black
        Me.labelDepreciation.Location = New System.Drawing.Point(313, 60)
        Me.labelDepreciation.Name = "labelDepreciation"
        Me.labelDepreciation.Size = New System.Drawing.Size(167, 20)
        LabelStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle1.ForeColor = System.Drawing.Color.DimGray
        Me.labelDepreciation.Style = LabelStyle1
        Me.labelDepreciation.TabIndex = 40
        Me.labelDepreciation.TabStop = False
        Me.labelDepreciation.Text = "Depreciation:"
        Me.labelDepreciation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labelBookValue
        '
        Me.labelBookValue.BackColor = System.Drawing.Color.Transparent
        Me.labelBookValue.ForeColor = System.Drawing.Color.Black
        Me.labelBookValue.Location = New System.Drawing.Point(318, 36)
        Me.labelBookValue.Name = "labelBookValue"
        Me.labelBookValue.Size = New System.Drawing.Size(162, 20)
        LabelStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle2.ForeColor = System.Drawing.Color.DimGray
        Me.labelBookValue.Style = LabelStyle2
        Me.labelBookValue.TabIndex = 38
        Me.labelBookValue.TabStop = False
        Me.labelBookValue.Text = "Book Value:"
        Me.labelBookValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labelCost2
        '
        Me.labelCost2.BackColor = System.Drawing.Color.Transparent
        Me.labelCost2.ForeColor = System.Drawing.Color.Black
        Me.labelCost2.Location = New System.Drawing.Point(352, 12)
        Me.labelCost2.Name = "labelCost2"
        Me.labelCost2.Size = New System.Drawing.Size(128, 20)
        LabelStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle3.ForeColor = System.Drawing.Color.DimGray
        Me.labelCost2.Style = LabelStyle3
        Me.labelCost2.TabIndex = 36
        Me.labelCost2.TabStop = False
        Me.labelCost2.Text = "Cost:"
        Me.labelCost2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labelRemainingLife
        '
        Me.labelRemainingLife.BackColor = System.Drawing.Color.Transparent
        Me.labelRemainingLife.ForeColor = System.Drawing.Color.Black
        Me.labelRemainingLife.Location = New System.Drawing.Point(25, 36)
        Me.labelRemainingLife.Name = "labelRemainingLife"
        Me.labelRemainingLife.Size = New System.Drawing.Size(175, 20)
        LabelStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle4.ForeColor = System.Drawing.Color.DimGray
        Me.labelRemainingLife.Style = LabelStyle4
        Me.labelRemainingLife.TabIndex = 34
        Me.labelRemainingLife.TabStop = False
        Me.labelRemainingLife.Text = "Remaining Life (years):"
        Me.labelRemainingLife.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labelDepreciationLife
        '
        Me.labelDepreciationLife.BackColor = System.Drawing.Color.Transparent
        Me.labelDepreciationLife.ForeColor = System.Drawing.Color.Black
        Me.labelDepreciationLife.Location = New System.Drawing.Point(15, 12)
        Me.labelDepreciationLife.Name = "labelDepreciationLife"
        Me.labelDepreciationLife.Size = New System.Drawing.Size(185, 20)
        LabelStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle5.ForeColor = System.Drawing.Color.DimGray
        Me.labelDepreciationLife.Style = LabelStyle5
        Me.labelDepreciationLife.TabIndex = 32
        Me.labelDepreciationLife.TabStop = False
        Me.labelDepreciationLife.Text = "Depreciation Life (years):"
        Me.labelDepreciationLife.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labelDateDue
        '
        Me.labelDateDue.BackColor = System.Drawing.Color.Transparent
        Me.labelDateDue.ForeColor = System.Drawing.Color.Black
        Me.labelDateDue.Location = New System.Drawing.Point(327, 84)
        Me.labelDateDue.Name = "labelDateDue"
        Me.labelDateDue.Size = New System.Drawing.Size(153, 20)
        LabelStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle6.ForeColor = System.Drawing.Color.DimGray
        Me.labelDateDue.Style = LabelStyle6
        Me.labelDateDue.TabIndex = 47
        Me.labelDateDue.TabStop = False
        Me.labelDateDue.Text = "Date Due:"
        Me.labelDateDue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labelCheckInDate
        '
        Me.labelCheckInDate.BackColor = System.Drawing.Color.Transparent
        Me.labelCheckInDate.ForeColor = System.Drawing.Color.Black
        Me.labelCheckInDate.Location = New System.Drawing.Point(303, 60)
        Me.labelCheckInDate.Name = "labelCheckInDate"
        Me.labelCheckInDate.Size = New System.Drawing.Size(177, 20)
        LabelStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle7.ForeColor = System.Drawing.Color.DimGray
        Me.labelCheckInDate.Style = LabelStyle7
        Me.labelCheckInDate.TabIndex = 45
        Me.labelCheckInDate.TabStop = False
        Me.labelCheckInDate.Text = "Check In Date:"
        Me.labelCheckInDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labelDaysUntilDue
        '
        Me.labelDaysUntilDue.BackColor = System.Drawing.Color.Transparent
        Me.labelDaysUntilDue.ForeColor = System.Drawing.Color.Black
        Me.labelDaysUntilDue.Location = New System.Drawing.Point(302, 36)
        Me.labelDaysUntilDue.Name = "labelDaysUntilDue"
        Me.labelDaysUntilDue.Size = New System.Drawing.Size(178, 20)
        LabelStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle8.ForeColor = System.Drawing.Color.DimGray
        Me.labelDaysUntilDue.Style = LabelStyle8
        Me.labelDaysUntilDue.TabIndex = 43
        Me.labelDaysUntilDue.TabStop = False
        Me.labelDaysUntilDue.Text = "Days Until Due:"
        Me.labelDaysUntilDue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labelCheckOutDate
        '
        Me.labelCheckOutDate.BackColor = System.Drawing.Color.Transparent
        Me.labelCheckOutDate.ForeColor = System.Drawing.Color.Black
        Me.labelCheckOutDate.Location = New System.Drawing.Point(294, 12)
        Me.labelCheckOutDate.Name = "labelCheckOutDate"
        Me.labelCheckOutDate.Size = New System.Drawing.Size(186, 20)
        LabelStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle9.ForeColor = System.Drawing.Color.DimGray
        Me.labelCheckOutDate.Style = LabelStyle9
        Me.labelCheckOutDate.TabIndex = 41
        Me.labelCheckOutDate.TabStop = False
        Me.labelCheckOutDate.Text = "Check Out Date:"
        Me.labelCheckOutDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labelLocation
        '
        Me.labelLocation.BackColor = System.Drawing.Color.Transparent
        Me.labelLocation.ForeColor = System.Drawing.Color.Black
        Me.labelLocation.Location = New System.Drawing.Point(24, 36)
        Me.labelLocation.Name = "labelLocation"
        Me.labelLocation.Size = New System.Drawing.Size(236, 20)
        LabelStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle10.ForeColor = System.Drawing.Color.DimGray
        Me.labelLocation.Style = LabelStyle10
        Me.labelLocation.TabIndex = 39
        Me.labelLocation.TabStop = False
        Me.labelLocation.Text = "Location:"
        Me.labelLocation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labelAssignedTo
        '
        Me.labelAssignedTo.BackColor = System.Drawing.Color.Transparent
        Me.labelAssignedTo.ForeColor = System.Drawing.Color.Black
        Me.labelAssignedTo.Location = New System.Drawing.Point(6, 12)
        Me.labelAssignedTo.Name = "labelAssignedTo"
        Me.labelAssignedTo.Size = New System.Drawing.Size(254, 20)
        LabelStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        LabelStyle11.ForeColor = System.Drawing.Color.DimGray
        Me.labelAssignedTo.Style = LabelStyle11
        Me.labelAssignedTo.TabIndex = 37
        Me.labelAssignedTo.TabStop = False
        Me.labelAssignedTo.Text = "Assigned To:"
        Me.labelAssignedTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Forest_Container
        '
        Me.Forest_Container.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.Forest_Container.BorderColor = System.Drawing.Color.DarkGreen
        Me.Forest_Container.FadeColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(196, Byte), Integer), CType(CType(126, Byte), Integer))
        Me.Forest_Container.FillStyle = PureComponents.EntrySet.FillStyle.Diagonal2
        Me.Forest_Container.ForeColor = System.Drawing.Color.Black
        Me.Forest_Container.Name = "Forest_Container"
        '
        'Forest_EditBox
        '
        Me.Forest_EditBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.Forest_EditBox.BorderColor = System.Drawing.Color.ForestGreen
        Me.Forest_EditBox.FadeColor = System.Drawing.Color.White
        Me.Forest_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Forest_EditBox.Name = "Forest_EditBox"
        '
        'Forest_Label
        '
        Me.Forest_Label.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.Forest_Label.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Forest_Label.FadeColor = System.Drawing.Color.DarkGreen
        Me.Forest_Label.ForeColor = System.Drawing.Color.White
        Me.Forest_Label.Name = "Forest_Label"
        '
        'Gold_Container
        '
        Me.Gold_Container.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Gold_Container.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Gold_Container.FadeColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.Gold_Container.FillStyle = PureComponents.EntrySet.FillStyle.Diagonal2
        Me.Gold_Container.ForeColor = System.Drawing.Color.Black
        Me.Gold_Container.Name = "Gold_Container"
        '
        'Gold_EditBox
        '
        Me.Gold_EditBox.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Gold_EditBox.BorderColor = System.Drawing.Color.Goldenrod
        Me.Gold_EditBox.FadeColor = System.Drawing.Color.White
        Me.Gold_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Gold_EditBox.Name = "Gold_EditBox"
        '
        'Gold_Label
        '
        Me.Gold_Label.BackColor = System.Drawing.Color.Goldenrod
        Me.Gold_Label.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.Gold_Label.FadeColor = System.Drawing.Color.SaddleBrown
        Me.Gold_Label.ForeColor = System.Drawing.Color.White
        Me.Gold_Label.Name = "Gold_Label"
        '
        'Ocean_Container
        '
        Me.Ocean_Container.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Ocean_Container.BorderColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.Ocean_Container.FadeColor = System.Drawing.Color.FromArgb(CType(CType(137, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.Ocean_Container.FillStyle = PureComponents.EntrySet.FillStyle.Diagonal2
        Me.Ocean_Container.ForeColor = System.Drawing.Color.Black
        Me.Ocean_Container.Name = "Ocean_Container"
        '
        'Ocean_EditBox
        '
        Me.Ocean_EditBox.BackColor = System.Drawing.Color.LightCyan
        Me.Ocean_EditBox.BorderColor = System.Drawing.Color.CadetBlue
        Me.Ocean_EditBox.FadeColor = System.Drawing.Color.White
        Me.Ocean_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Ocean_EditBox.Name = "Ocean_EditBox"
        '
        'Ocean_Label
        '
        Me.Ocean_Label.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Ocean_Label.BorderColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(131, Byte), Integer), CType(CType(111, Byte), Integer))
        Me.Ocean_Label.FadeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.Ocean_Label.ForeColor = System.Drawing.Color.White
        Me.Ocean_Label.Name = "Ocean_Label"
        '
        'Rose_Container
        '
        Me.Rose_Container.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.Rose_Container.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Rose_Container.FadeColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.Rose_Container.FillStyle = PureComponents.EntrySet.FillStyle.Diagonal2
        Me.Rose_Container.ForeColor = System.Drawing.Color.Black
        Me.Rose_Container.Name = "Rose_Container"
        '
        'Rose_EditBox
        '
        Me.Rose_EditBox.BackColor = System.Drawing.Color.MistyRose
        Me.Rose_EditBox.BorderColor = System.Drawing.Color.Red
        Me.Rose_EditBox.FadeColor = System.Drawing.Color.White
        Me.Rose_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Rose_EditBox.Name = "Rose_EditBox"
        '
        'Rose_Label
        '
        Me.Rose_Label.BackColor = System.Drawing.Color.Red
        Me.Rose_Label.BorderColor = System.Drawing.Color.Maroon
        Me.Rose_Label.FadeColor = System.Drawing.Color.DarkRed
        Me.Rose_Label.ForeColor = System.Drawing.Color.White
        Me.Rose_Label.Name = "Rose_Label"
        '
        'Silver_Container
        '
        Me.Silver_Container.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.Silver_Container.BorderColor = System.Drawing.Color.Gray
        Me.Silver_Container.FadeColor = System.Drawing.Color.LightGray
        Me.Silver_Container.FillStyle = PureComponents.EntrySet.FillStyle.Diagonal2
        Me.Silver_Container.ForeColor = System.Drawing.Color.Black
        Me.Silver_Container.Name = "Silver_Container"
        '
        'Silver_EditBox
        '
        Me.Silver_EditBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Silver_EditBox.BorderColor = System.Drawing.Color.DarkGray
        Me.Silver_EditBox.FadeColor = System.Drawing.Color.White
        Me.Silver_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Silver_EditBox.Name = "Silver_EditBox"
        '
        'Silver_Label
        '
        Me.Silver_Label.BackColor = System.Drawing.Color.Gainsboro
        Me.Silver_Label.BorderColor = System.Drawing.Color.DarkGray
        Me.Silver_Label.FadeColor = System.Drawing.Color.DimGray
        Me.Silver_Label.ForeColor = System.Drawing.Color.White
        Me.Silver_Label.Name = "Silver_Label"
        '
        'Sky_Container
        '
        Me.Sky_Container.BackColor = System.Drawing.Color.LightBlue
        Me.Sky_Container.BorderColor = System.Drawing.Color.Blue
        Me.Sky_Container.FadeColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.Sky_Container.FillStyle = PureComponents.EntrySet.FillStyle.Diagonal2
        Me.Sky_Container.ForeColor = System.Drawing.Color.Black
        Me.Sky_Container.Name = "Sky_Container"
        '
        'Sky_EditBox
        '
        Me.Sky_EditBox.BackColor = System.Drawing.Color.LightBlue
        Me.Sky_EditBox.BorderColor = System.Drawing.Color.Blue
        Me.Sky_EditBox.FadeColor = System.Drawing.Color.White
        Me.Sky_EditBox.ForeColor = System.Drawing.Color.Black
        Me.Sky_EditBox.Name = "Sky_EditBox"
        '
        'Sky_Label
        '
        Me.Sky_Label.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Sky_Label.BorderColor = System.Drawing.Color.RoyalBlue
        Me.Sky_Label.FadeColor = System.Drawing.Color.MediumBlue
        Me.Sky_Label.ForeColor = System.Drawing.Color.White
        Me.Sky_Label.Name = "Sky_Label"
        '
        'Sunset_Container
        '
        Me.Sunset_Container.BackColor = System.Drawing.Color.NavajoWhite
        Me.Sunset_Container.BorderColor = System.Drawing.Color.Firebrick
        Me.Sunset_Container.FadeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(97, Byte), Integer))
        Me.Sunset_Container.FillStyle = PureComponents.EntrySet.FillStyle.Diagonal2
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
        Me.Wood_Container.FillStyle = PureComponents.EntrySet.FillStyle.Diagonal2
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
        'pnMain
        '
        Me.pnMain.BackColor = System.Drawing.Color.Gray
        Me.pnMain.Controls.Add(Me.Panel3)
        Me.pnMain.Controls.Add(Me.Panel1)
        Me.pnMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnMain.Location = New System.Drawing.Point(0, 0)
        Me.pnMain.Name = "pnMain"
        Me.pnMain.Size = New System.Drawing.Size(892, 623)
        Me.pnMain.TabIndex = 0
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.utcDashboard)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 61)
        Me.Panel3.Name = "Panel3"
    End Sub

End Class
