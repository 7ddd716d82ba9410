Imports PureComponents.EntrySet


Partial Public Class frmSettings
    Inherits System.Windows.Forms.Form

    ' ############################################################################################################
    ' ###
    ' ### TAB 8: TAX
    ' ###
    ' ############################################################################################################

#Region " Designer - Tab 8: tax "

    ' ############################################################################################################
    ' ###
    ' ### designer
    ' ###
    ' ############################################################################################################

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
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
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.cboDefaultEnvelopeAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDefaultEnvelopeAddress.Location = New System.Drawing.Point(6, 435)
        Me.cboDefaultEnvelopeAddress.Name = "cboDefaultEnvelopeAddress"
        Me.cboDefaultEnvelopeAddress.Size = New System.Drawing.Size(267, 23)
        Me.cboDefaultEnvelopeAddress.TabIndex = 100
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(6, 417)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(93, 13)
        Me.Label56.TabIndex = 99
        Me.Label56.Text = "Envelope Address"
        '
        'cboDefaultEnvelopePrinter
        '
        Me.cboDefaultEnvelopePrinter.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cboDefaultEnvelopePrinter.CheckedListSettings.CheckStateMember = ""
        Me.cboDefaultEnvelopePrinter.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance29.BackColor = System.Drawing.Color.White
        Me.cboDefaultEnvelopePrinter.DisplayLayout.Appearance = Appearance29
        Me.cboDefaultEnvelopePrinter.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.cboDefaultEnvelopePrinter.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cboDefaultEnvelopePrinter.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboDefaultEnvelopePrinter.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance30.BackColor = System.Drawing.Color.Transparent
        Me.cboDefaultEnvelopePrinter.DisplayLayout.Override.CardAreaAppearance = Appearance30
        Me.cboDefaultEnvelopePrinter.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboDefaultEnvelopePrinter.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance31.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance31.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance31.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance31.FontData.BoldAsString = "True"
        Appearance31.FontData.Name = "Arial"
        Appearance31.FontData.SizeInPoints = 10.0!
        Appearance31.ForeColor = System.Drawing.Color.White
        Appearance31.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.cboDefaultEnvelopePrinter.DisplayLayout.Override.HeaderAppearance = Appearance31
        Me.cboDefaultEnvelopePrinter.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance32.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance32.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance32.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboDefaultEnvelopePrinter.DisplayLayout.Override.RowSelectorAppearance = Appearance32
        Appearance33.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance33.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance33.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboDefaultEnvelopePrinter.DisplayLayout.Override.SelectedRowAppearance = Appearance33
        Me.cboDefaultEnvelopePrinter.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboDefaultEnvelopePrinter.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboDefaultEnvelopePrinter.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.cboDefaultEnvelopePrinter.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboDefaultEnvelopePrinter.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboDefaultEnvelopePrinter.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboDefaultEnvelopePrinter.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboDefaultEnvelopePrinter.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboDefaultEnvelopePrinter.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDefaultEnvelopePrinter.Location = New System.Drawing.Point(6, 388)
        Me.cboDefaultEnvelopePrinter.Name = "cboDefaultEnvelopePrinter"
        Me.cboDefaultEnvelopePrinter.Size = New System.Drawing.Size(267, 23)
        Me.cboDefaultEnvelopePrinter.TabIndex = 98
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(6, 370)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(85, 13)
        Me.Label57.TabIndex = 97
        Me.Label57.Text = "Envelope Printer"
        '
        'cboDefaultStatementPrinter
        '
        Me.cboDefaultStatementPrinter.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cboDefaultStatementPrinter.CheckedListSettings.CheckStateMember = ""
        Me.cboDefaultStatementPrinter.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance34.BackColor = System.Drawing.Color.White
        Me.cboDefaultStatementPrinter.DisplayLayout.Appearance = Appearance34
        Me.cboDefaultStatementPrinter.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.cboDefaultStatementPrinter.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cboDefaultStatementPrinter.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboDefaultStatementPrinter.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance35.BackColor = System.Drawing.Color.Transparent
        Me.cboDefaultStatementPrinter.DisplayLayout.Override.CardAreaAppearance = Appearance35
        Me.cboDefaultStatementPrinter.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboDefaultStatementPrinter.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance36.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance36.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance36.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance36.FontData.BoldAsString = "True"
        Appearance36.FontData.Name = "Arial"
        Appearance36.FontData.SizeInPoints = 10.0!
        Appearance36.ForeColor = System.Drawing.Color.White
        Appearance36.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.cboDefaultStatementPrinter.DisplayLayout.Override.HeaderAppearance = Appearance36
        Me.cboDefaultStatementPrinter.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance37.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance37.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance37.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboDefaultStatementPrinter.DisplayLayout.Override.RowSelectorAppearance = Appearance37
        Appearance38.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance38.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance38.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboDefaultStatementPrinter.DisplayLayout.Override.SelectedRowAppearance = Appearance38
        Me.cboDefaultStatementPrinter.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboDefaultStatementPrinter.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboDefaultStatementPrinter.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.cboDefaultStatementPrinter.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboDefaultStatementPrinter.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboDefaultStatementPrinter.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboDefaultStatementPrinter.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboDefaultStatementPrinter.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboDefaultStatementPrinter.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDefaultStatementPrinter.Location = New System.Drawing.Point(6, 341)
        Me.cboDefaultStatementPrinter.Name = "cboDefaultStatementPrinter"
        Me.cboDefaultStatementPrinter.Size = New System.Drawing.Size(267, 23)
        Me.cboDefaultStatementPrinter.TabIndex = 96
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(6, 323)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(88, 13)
        Me.Label58.TabIndex = 95
        Me.Label58.Text = "Statement Printer"
        '
        'chkEmailAfterPayment
        '
        Me.chkEmailAfterPayment.AutoSize = True
        Me.chkEmailAfterPayment.Location = New System.Drawing.Point(125, 164)
        Me.chkEmailAfterPayment.Name = "chkEmailAfterPayment"
        Me.chkEmailAfterPayment.Size = New System.Drawing.Size(119, 17)
        Me.chkEmailAfterPayment.TabIndex = 94
        Me.chkEmailAfterPayment.Text = "Email after Payment"
        Me.chkEmailAfterPayment.UseVisualStyleBackColor = True
        '
        'chkPrintDueDates
        '
        Me.chkPrintDueDates.AutoSize = True
        Me.chkPrintDueDates.Location = New System.Drawing.Point(6, 233)
        Me.chkPrintDueDates.Name = "chkPrintDueDates"
        Me.chkPrintDueDates.Size = New System.Drawing.Size(154, 17)
        Me.chkPrintDueDates.TabIndex = 92
        Me.chkPrintDueDates.Text = "Print due dates on invoices"
        Me.chkPrintDueDates.UseVisualStyleBackColor = True
        '
        'chkUpdateCustomerFromInvoice
        '
        Me.chkUpdateCustomerFromInvoice.AutoSize = True
        Me.chkUpdateCustomerFromInvoice.Location = New System.Drawing.Point(6, 210)
        Me.chkUpdateCustomerFromInvoice.Name = "chkUpdateCustomerFromInvoice"
        Me.chkUpdateCustomerFromInvoice.Size = New System.Drawing.Size(265, 17)
        Me.chkUpdateCustomerFromInvoice.TabIndex = 91
        Me.chkUpdateCustomerFromInvoice.Text = "Create / Update customers from invoices /  quotes"
        Me.chkUpdateCustomerFromInvoice.UseVisualStyleBackColor = True
        '
        'chkLinkAddresses
        '
        Me.chkLinkAddresses.AutoSize = True
        Me.chkLinkAddresses.Location = New System.Drawing.Point(6, 187)
        Me.chkLinkAddresses.Name = "chkLinkAddresses"
        Me.chkLinkAddresses.Size = New System.Drawing.Size(98, 17)
        Me.chkLinkAddresses.TabIndex = 90
        Me.chkLinkAddresses.Text = "Link Addresses"
        Me.chkLinkAddresses.UseVisualStyleBackColor = True
        '
        'chkPrintAfterPayment
        '
        Me.chkPrintAfterPayment.AutoSize = True
        Me.chkPrintAfterPayment.Location = New System.Drawing.Point(6, 164)
        Me.chkPrintAfterPayment.Name = "chkPrintAfterPayment"
        Me.chkPrintAfterPayment.Size = New System.Drawing.Size(115, 17)
        Me.chkPrintAfterPayment.TabIndex = 89
        Me.chkPrintAfterPayment.Text = "Print after Payment"
        Me.chkPrintAfterPayment.UseVisualStyleBackColor = True
        '
        'cboDefaultPaymentTerms
        '
        Me.cboDefaultPaymentTerms.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cboDefaultPaymentTerms.CheckedListSettings.CheckStateMember = ""
        Me.cboDefaultPaymentTerms.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance39.BackColor = System.Drawing.Color.White
        Me.cboDefaultPaymentTerms.DisplayLayout.Appearance = Appearance39
        Me.cboDefaultPaymentTerms.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.cboDefaultPaymentTerms.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cboDefaultPaymentTerms.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboDefaultPaymentTerms.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance40.BackColor = System.Drawing.Color.Transparent
        Me.cboDefaultPaymentTerms.DisplayLayout.Override.CardAreaAppearance = Appearance40
        Me.cboDefaultPaymentTerms.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboDefaultPaymentTerms.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance41.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance41.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance41.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance41.FontData.BoldAsString = "True"
        Appearance41.FontData.Name = "Arial"
        Appearance41.FontData.SizeInPoints = 10.0!
        Appearance41.ForeColor = System.Drawing.Color.White
        Appearance41.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.cboDefaultPaymentTerms.DisplayLayout.Override.HeaderAppearance = Appearance41
        Me.cboDefaultPaymentTerms.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance42.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance42.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance42.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboDefaultPaymentTerms.DisplayLayout.Override.RowSelectorAppearance = Appearance42
        Appearance43.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance43.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance43.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboDefaultPaymentTerms.DisplayLayout.Override.SelectedRowAppearance = Appearance43
        Me.cboDefaultPaymentTerms.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboDefaultPaymentTerms.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboDefaultPaymentTerms.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.cboDefaultPaymentTerms.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboDefaultPaymentTerms.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboDefaultPaymentTerms.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboDefaultPaymentTerms.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboDefaultPaymentTerms.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboDefaultPaymentTerms.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDefaultPaymentTerms.Location = New System.Drawing.Point(6, 136)
        Me.cboDefaultPaymentTerms.Name = "cboDefaultPaymentTerms"
        Me.cboDefaultPaymentTerms.Size = New System.Drawing.Size(208, 23)
        Me.cboDefaultPaymentTerms.TabIndex = 12
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(6, 118)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(112, 13)
        Me.Label55.TabIndex = 11
        Me.Label55.Text = "Default payment terms"
        '
        'cboDefaultPaymentType
        '
        Me.cboDefaultPaymentType.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cboDefaultPaymentType.CheckedListSettings.CheckStateMember = ""
        Me.cboDefaultPaymentType.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance44.BackColor = System.Drawing.Color.White
        Me.cboDefaultPaymentType.DisplayLayout.Appearance = Appearance44
        Me.cboDefaultPaymentType.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.cboDefaultPaymentType.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cboDefaultPaymentType.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboDefaultPaymentType.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance45.BackColor = System.Drawing.Color.Transparent
        Me.cboDefaultPaymentType.DisplayLayout.Override.CardAreaAppearance = Appearance45
        Me.cboDefaultPaymentType.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboDefaultPaymentType.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance46.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance46.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance46.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance46.FontData.BoldAsString = "True"
        Appearance46.FontData.Name = "Arial"
        Appearance46.FontData.SizeInPoints = 10.0!
        Appearance46.ForeColor = System.Drawing.Color.White
        Appearance46.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.cboDefaultPaymentType.DisplayLayout.Override.HeaderAppearance = Appearance46
        Me.cboDefaultPaymentType.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance47.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance47.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance47.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboDefaultPaymentType.DisplayLayout.Override.RowSelectorAppearance = Appearance47
        Appearance48.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance48.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance48.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboDefaultPaymentType.DisplayLayout.Override.SelectedRowAppearance = Appearance48
        Me.cboDefaultPaymentType.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboDefaultPaymentType.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboDefaultPaymentType.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.cboDefaultPaymentType.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboDefaultPaymentType.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboDefaultPaymentType.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboDefaultPaymentType.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboDefaultPaymentType.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboDefaultPaymentType.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDefaultPaymentType.Location = New System.Drawing.Point(6, 89)
        Me.cboDefaultPaymentType.Name = "cboDefaultPaymentType"
        Me.cboDefaultPaymentType.Size = New System.Drawing.Size(208, 23)
        Me.cboDefaultPaymentType.TabIndex = 10
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(6, 71)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(107, 13)
        Me.Label53.TabIndex = 9
        Me.Label53.Text = "Default payment type"
        '
        'cboDefaultInvoiceTemplate
        '
        Me.cboDefaultInvoiceTemplate.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cboDefaultInvoiceTemplate.CheckedListSettings.CheckStateMember = ""
        Me.cboDefaultInvoiceTemplate.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance49.BackColor = System.Drawing.Color.White
        Me.cboDefaultInvoiceTemplate.DisplayLayout.Appearance = Appearance49
        Me.cboDefaultInvoiceTemplate.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.cboDefaultInvoiceTemplate.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cboDefaultInvoiceTemplate.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboDefaultInvoiceTemplate.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance50.BackColor = System.Drawing.Color.Transparent
        Me.cboDefaultInvoiceTemplate.DisplayLayout.Override.CardAreaAppearance = Appearance50
        Me.cboDefaultInvoiceTemplate.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboDefaultInvoiceTemplate.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance51.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance51.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance51.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance51.FontData.BoldAsString = "True"
        Appearance51.FontData.Name = "Arial"
        Appearance51.FontData.SizeInPoints = 10.0!
        Appearance51.ForeColor = System.Drawing.Color.White
        Appearance51.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.cboDefaultInvoiceTemplate.DisplayLayout.Override.HeaderAppearance = Appearance51
        Me.cboDefaultInvoiceTemplate.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance52.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance52.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance52.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboDefaultInvoiceTemplate.DisplayLayout.Override.RowSelectorAppearance = Appearance52
        Appearance53.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance53.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance53.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboDefaultInvoiceTemplate.DisplayLayout.Override.SelectedRowAppearance = Appearance53
        Me.cboDefaultInvoiceTemplate.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboDefaultInvoiceTemplate.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboDefaultInvoiceTemplate.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.[Single]
        Me.cboDefaultInvoiceTemplate.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboDefaultInvoiceTemplate.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboDefaultInvoiceTemplate.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboDefaultInvoiceTemplate.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboDefaultInvoiceTemplate.DisplayMember = "Template_Name"
        Me.cboDefaultInvoiceTemplate.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboDefaultInvoiceTemplate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDefaultInvoiceTemplate.Location = New System.Drawing.Point(6, 42)
        Me.cboDefaultInvoiceTemplate.Name = "cboDefaultInvoiceTemplate"
        Me.cboDefaultInvoiceTemplate.Size = New System.Drawing.Size(208, 23)
        Me.cboDefaultInvoiceTemplate.TabIndex = 8
        Me.cboDefaultInvoiceTemplate.ValueMember = "Template_Name"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(6, 24)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(121, 13)
        Me.Label54.TabIndex = 7
        Me.Label54.Text = "Default invoice template"
        '
        'UltraTabPageControl8
        '
        Me.UltraTabPageControl8.Controls.Add(Me.UltraGroupBox29)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraGroupBox28)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraGroupBox27)
        Me.UltraTabPageControl8.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl8.Name = "UltraTabPageControl8"
        Me.UltraTabPageControl8.Padding = New System.Windows.Forms.Padding(10)
        Me.UltraTabPageControl8.Size = New System.Drawing.Size(730, 449)
        '
        'UltraGroupBox29
        '
        Appearance54.BackColor = System.Drawing.Color.Transparent
        Appearance54.FontData.BoldAsString = "True"
        Appearance54.FontData.SizeInPoints = 10.0!
        Me.UltraGroupBox29.Appearance = Appearance54
        Me.UltraGroupBox29.Controls.Add(Me.rbTaxNearest100)
        Me.UltraGroupBox29.Controls.Add(Me.rbTaxRoundDown)
        Me.UltraGroupBox29.Controls.Add(Me.rbTaxRoundUp)
        Me.UltraGroupBox29.Location = New System.Drawing.Point(10, 351)
        Me.UltraGroupBox29.Name = "UltraGroupBox29"
        Me.UltraGroupBox29.Size = New System.Drawing.Size(710, 129)
        Me.UltraGroupBox29.TabIndex = 2
        Me.UltraGroupBox29.Text = "Tax and Price Rounding"
        Me.UltraGroupBox29.Visible = False
        '
        'rbTaxNearest100
        '
        Me.rbTaxNearest100.AutoSize = True
        Me.rbTaxNearest100.Location = New System.Drawing.Point(11, 74)
        Me.rbTaxNearest100.Name = "rbTaxNearest100"
        Me.rbTaxNearest100.Size = New System.Drawing.Size(237, 17)
        Me.rbTaxNearest100.TabIndex = 2
        Me.rbTaxNearest100.TabStop = True
        Me.rbTaxNearest100.Text = "Round taxes and prices to the nearest 1/100"
        Me.rbTaxNearest100.UseVisualStyleBackColor = True
        '
        'rbTaxRoundDown
        '
        Me.rbTaxRoundDown.AutoSize = True
        Me.rbTaxRoundDown.Location = New System.Drawing.Point(11, 51)
        Me.rbTaxRoundDown.Name = "rbTaxRoundDown"
        Me.rbTaxRoundDown.Size = New System.Drawing.Size(197, 17)
        Me.rbTaxRoundDown.TabIndex = 1
        Me.rbTaxRoundDown.TabStop = True
        Me.rbTaxRoundDown.Text = "Always round taxes and prices down"
        Me.rbTaxRoundDown.UseVisualStyleBackColor = True
        '
        'rbTaxRoundUp
        '
        Me.rbTaxRoundUp.AutoSize = True
        Me.rbTaxRoundUp.Location = New System.Drawing.Point(11, 28)
        Me.rbTaxRoundUp.Name = "rbTaxRoundUp"
        Me.rbTaxRoundUp.Size = New System.Drawing.Size(183, 17)
        Me.rbTaxRoundUp.TabIndex = 0
        Me.rbTaxRoundUp.TabStop = True
        Me.rbTaxRoundUp.Text = "Always round taxes and prices up"
        Me.rbTaxRoundUp.UseVisualStyleBackColor = True
        '
        'UltraGroupBox28
        '
        Appearance55.BackColor = System.Drawing.Color.Transparent
        Appearance55.FontData.BoldAsString = "True"
        Appearance55.FontData.SizeInPoints = 10.0!
        Me.UltraGroupBox28.Appearance = Appearance55
        Me.UltraGroupBox28.Controls.Add(Me.chkTaxProductsTaxRate2)
        Me.UltraGroupBox28.Controls.Add(Me.chkTaxProductsTaxRate1)
        Me.UltraGroupBox28.Location = New System.Drawing.Point(10, 270)
        Me.UltraGroupBox28.Name = "UltraGroupBox28"
        Me.UltraGroupBox28.Size = New System.Drawing.Size(710, 75)
        Me.UltraGroupBox28.TabIndex = 3
        Me.UltraGroupBox28.Text = "Default Tax Settings"
        '
        'chkTaxProductsTaxRate2
        '
        Me.chkTaxProductsTaxRate2.AutoSize = True
        Me.chkTaxProductsTaxRate2.Location = New System.Drawing.Point(11, 46)
        Me.chkTaxProductsTaxRate2.Name = "chkTaxProductsTaxRate2"
        Me.chkTaxProductsTaxRate2.Size = New System.Drawing.Size(184, 17)
        Me.chkTaxProductsTaxRate2.TabIndex = 103
        Me.chkTaxProductsTaxRate2.Text = "Set new produts taxable by Tax 2"
        Me.chkTaxProductsTaxRate2.UseVisualStyleBackColor = True
        '
        'chkTaxProductsTaxRate1
        '
        Me.chkTaxProductsTaxRate1.AutoSize = True
        Me.chkTaxProductsTaxRate1.Location = New System.Drawing.Point(11, 23)
        Me.chkTaxProductsTaxRate1.Name = "chkTaxProductsTaxRate1"
        Me.chkTaxProductsTaxRate1.Size = New System.Drawing.Size(184, 17)
        Me.chkTaxProductsTaxRate1.TabIndex = 102
        Me.chkTaxProductsTaxRate1.Text = "Set new produts taxable by Tax 1"
        Me.chkTaxProductsTaxRate1.UseVisualStyleBackColor = True
        '
        'UltraGroupBox27
        '
        Appearance56.BackColor = System.Drawing.Color.Transparent
        Appearance56.FontData.BoldAsString = "True"
        Appearance56.FontData.SizeInPoints = 10.0!
        Me.UltraGroupBox27.Appearance = Appearance56
        Me.UltraGroupBox27.Controls.Add(Me.Label64)
        Me.UltraGroupBox27.Controls.Add(Me.chkTaxTotal)
        Me.UltraGroupBox27.Controls.Add(Me.chkTax2IncShipping)
        Me.UltraGroupBox27.Controls.Add(Me.chkTax1IncShipping)
        Me.UltraGroupBox27.Controls.Add(Me.chkTaxApplyTax2IncTax1)
        Me.UltraGroupBox27.Controls.Add(Me.chkTaxShowTax2)
        Me.UltraGroupBox27.Controls.Add(Me.Label60)
        Me.UltraGroupBox27.Controls.Add(Me.txtTax2Description)
        Me.UltraGroupBox27.Controls.Add(Me.Label61)
        Me.UltraGroupBox27.Controls.Add(Me.txtTaxRate2)
        Me.UltraGroupBox27.Controls.Add(Me.Label62)
        Me.UltraGroupBox27.Controls.Add(Me.txtTax1Description)
        Me.UltraGroupBox27.Controls.Add(Me.Label63)
        Me.UltraGroupBox27.Controls.Add(Me.txtTaxRate1)
        Me.UltraGroupBox27.Dock = System.Windows.Forms.DockStyle.Top
        Me.UltraGroupBox27.Location = New System.Drawing.Point(10, 10)
        Me.UltraGroupBox27.Name = "UltraGroupBox27"
        Me.UltraGroupBox27.Size = New System.Drawing.Size(710, 254)
        Me.UltraGroupBox27.TabIndex = 2
        Me.UltraGroupBox27.Text = "Taxing Settings"
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Location = New System.Drawing.Point(28, 228)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(262, 16)
        Me.Label64.TabIndex = 103
        Me.Label64.Text = "* if not checked, taxes are calculated per line item"
        '
        'chkTaxTotal
        '
        Me.chkTaxTotal.AutoSize = True
        Me.chkTaxTotal.Location = New System.Drawing.Point(11, 208)
        Me.chkTaxTotal.Name = "chkTaxTotal"
        Me.chkTaxTotal.Size = New System.Drawing.Size(227, 17)
        Me.chkTaxTotal.TabIndex = 102
        Me.chkTaxTotal.Text = "Calculate tax by the ""taxable total"" method"
        Me.chkTaxTotal.UseVisualStyleBackColor = True
        '
        'chkTax2IncShipping
        '
        Me.chkTax2IncShipping.AutoSize = True
        Me.chkTax2IncShipping.Location = New System.Drawing.Point(11, 185)
        Me.chkTax2IncShipping.Name = "chkTax2IncShipping"
        Me.chkTax2IncShipping.Size = New System.Drawing.Size(138, 17)
        Me.chkTax2IncShipping.TabIndex = 101
        Me.chkTax2IncShipping.Text = "Apply Tax 2 to Shipping"
        Me.chkTax2IncShipping.UseVisualStyleBackColor = True
        '
        'chkTax1IncShipping
        '
        Me.chkTax1IncShipping.AutoSize = True
        Me.chkTax1IncShipping.Location = New System.Drawing.Point(11, 162)
        Me.chkTax1IncShipping.Name = "chkTax1IncShipping"
        Me.chkTax1IncShipping.Size = New System.Drawing.Size(138, 17)
        Me.chkTax1IncShipping.TabIndex = 100
        Me.chkTax1IncShipping.Text = "Apply Tax 1 to Shipping"
        Me.chkTax1IncShipping.UseVisualStyleBackColor = True
        '
        'chkTaxApplyTax2IncTax1
        '
        Me.chkTaxApplyTax2IncTax1.AutoSize = True
        Me.chkTaxApplyTax2IncTax1.Location = New System.Drawing.Point(11, 139)
        Me.chkTaxApplyTax2IncTax1.Name = "chkTaxApplyTax2IncTax1"
        Me.chkTaxApplyTax2IncTax1.Size = New System.Drawing.Size(161, 17)
        Me.chkTaxApplyTax2IncTax1.TabIndex = 99
        Me.chkTaxApplyTax2IncTax1.Text = "Apply tax 2 including of tax 1"
        Me.chkTaxApplyTax2IncTax1.UseVisualStyleBackColor = True
        '
        'chkTaxShowTax2
        '
        Me.chkTaxShowTax2.AutoSize = True
        Me.chkTaxShowTax2.Location = New System.Drawing.Point(11, 116)
        Me.chkTaxShowTax2.Name = "chkTaxShowTax2"
        Me.chkTaxShowTax2.Size = New System.Drawing.Size(170, 17)
        Me.chkTaxShowTax2.TabIndex = 98
        Me.chkTaxShowTax2.Text = "Always show tax 2 on invoices"
        Me.chkTaxShowTax2.UseVisualStyleBackColor = True
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(130, 71)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(138, 16)
        Me.Label60.TabIndex = 97
        Me.Label60.Text = "Tax 2 Printed Description"
        '
        'txtTax2Description
        '
        Me.txtTax2Description.BackColor = System.Drawing.Color.White
        Me.txtTax2Description.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTax2Description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTax2Description.Location = New System.Drawing.Point(130, 87)
        Me.txtTax2Description.Name = "txtTax2Description"
        Me.txtTax2Description.Size = New System.Drawing.Size(138, 23)
        Me.txtTax2Description.TabIndex = 96
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Location = New System.Drawing.Point(11, 71)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(113, 16)
        Me.Label61.TabIndex = 95
        Me.Label61.Text = "Default Tax Rate 2"
        '
        'txtTaxRate2
        '
        Me.txtTaxRate2.BackColor = System.Drawing.Color.White
        Me.txtTaxRate2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTaxRate2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTaxRate2.Location = New System.Drawing.Point(11, 87)
        Me.txtTaxRate2.Name = "txtTaxRate2"
        Me.txtTaxRate2.Size = New System.Drawing.Size(109, 23)
        Me.txtTaxRate2.TabIndex = 94
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Location = New System.Drawing.Point(130, 27)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(138, 16)
        Me.Label62.TabIndex = 93
        Me.Label62.Text = "Tax 1 Printed Description"
        '
        'txtTax1Description
        '
        Me.txtTax1Description.BackColor = System.Drawing.Color.White
        Me.txtTax1Description.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTax1Description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTax1Description.Location = New System.Drawing.Point(130, 43)
        Me.txtTax1Description.Name = "txtTax1Description"
        Me.txtTax1Description.Size = New System.Drawing.Size(138, 23)
        Me.txtTax1Description.TabIndex = 92
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.Location = New System.Drawing.Point(11, 27)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(109, 16)
        Me.Label63.TabIndex = 91
        Me.Label63.Text = "Default Tax Rate 1"
        '
        'txtTaxRate1
        '
        Me.txtTaxRate1.BackColor = System.Drawing.Color.White
        Me.txtTaxRate1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTaxRate1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTaxRate1.Location = New System.Drawing.Point(11, 43)
        Me.txtTaxRate1.Name = "txtTaxRate1"
        Me.txtTaxRate1.Size = New System.Drawing.Size(109, 23)
        Me.txtTaxRate1.TabIndex = 90
        '
        'UltraTabPageControl9
        '
        Me.UltraTabPageControl9.Controls.Add(Me.UltraGroupBox30)
        Me.UltraTabPageControl9.Controls.Add(Me.UltraGroupBox31)
        Me.UltraTabPageControl9.Controls.Add(Me.UltraGroupBox32)
        Me.UltraTabPageControl9.Controls.Add(Me.UltraGroupBox33)
        Me.UltraTabPageControl9.Controls.Add(Me.UltraGroupBox34)
        Me.UltraTabPageControl9.Controls.Add(Me.UltraGroupBox35)
        Me.UltraTabPageControl9.Controls.Add(Me.UltraGroupBox36)
        Me.UltraTabPageControl9.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl9.Name = "UltraTabPageControl9"
        Me.UltraTabPageControl9.Size = New System.Drawing.Size(730, 449)
        '
        'UltraGroupBox30
        '
        Appearance57.BackColor = System.Drawing.Color.Transparent
        Appearance57.FontData.BoldAsString = "True"
        Appearance57.FontData.SizeInPoints = 10.0!
        Me.UltraGroupBox30.Appearance = Appearance57
        Me.UltraGroupBox30.Location = New System.Drawing.Point(326, 101)
        Me.UltraGroupBox30.Name = "UltraGroupBox30"
        Me.UltraGroupBox30.Size = New System.Drawing.Size(232, 66)
        Me.UltraGroupBox30.TabIndex = 14
        Me.UltraGroupBox30.Text = "Your Company Information"
        '
        'UltraGroupBox31
        '
        Appearance58.BackColor = System.Drawing.Color.Transparent
        Appearance58.FontData.BoldAsString = "True"
        Appearance58.FontData.SizeInPoints = 10.0!
        Me.UltraGroupBox31.Appearance = Appearance58
        Me.UltraGroupBox31.Location = New System.Drawing.Point(326, 29)
        Me.UltraGroupBox31.Name = "UltraGroupBox31"
        Me.UltraGroupBox31.Size = New System.Drawing.Size(232, 66)
        Me.UltraGroupBox31.TabIndex = 13
        Me.UltraGroupBox31.Text = "Your Company Information"
        '
        'UltraGroupBox32
        '
        Appearance59.BackColor = System.Drawing.Color.Transparent
        Appearance59.FontData.BoldAsString = "True"
        Appearance59.FontData.SizeInPoints = 10.0!
        Me.UltraGroupBox32.Appearance = Appearance59
        Me.UltraGroupBox32.Location = New System.Drawing.Point(88, 317)
        Me.UltraGroupBox32.Name = "UltraGroupBox32"
        Me.UltraGroupBox32.Size = New System.Drawing.Size(232, 66)
        Me.UltraGroupBox32.TabIndex = 12
        Me.UltraGroupBox32.Text = "Your Company Information"
        '
        'UltraGroupBox33
        '
        Appearance60.BackColor = System.Drawing.Color.Transparent
        Appearance60.FontData.BoldAsString = "True"
        Appearance60.FontData.SizeInPoints = 10.0!
        Me.UltraGroupBox33.Appearance = Appearance60
        Me.UltraGroupBox33.Location = New System.Drawing.Point(88, 245)
        Me.UltraGroupBox33.Name = "UltraGroupBox33"
        Me.UltraGroupBox33.Size = New System.Drawing.Size(232, 66)
        Me.UltraGroupBox33.TabIndex = 11
        Me.UltraGroupBox33.Text = "Your Company Information"
        '
        'UltraGroupBox34
        '
        Appearance61.BackColor = System.Drawing.Color.Transparent
        Appearance61.FontData.BoldAsString = "True"
        Appearance61.FontData.SizeInPoints = 10.0!
        Me.UltraGroupBox34.Appearance = Appearance61
        Me.UltraGroupBox34.Location = New System.Drawing.Point(88, 173)
        Me.UltraGroupBox34.Name = "UltraGroupBox34"
        Me.UltraGroupBox34.Size = New System.Drawing.Size(232, 66)
        Me.UltraGroupBox34.TabIndex = 10
        Me.UltraGroupBox34.Text = "Your Company Information"
        '
        'UltraGroupBox35
        '
        Appearance62.BackColor = System.Drawing.Color.Transparent
        Appearance62.FontData.BoldAsString = "True"
        Appearance62.FontData.SizeInPoints = 10.0!
        Me.UltraGroupBox35.Appearance = Appearance62
        Me.UltraGroupBox35.Location = New System.Drawing.Point(88, 101)
        Me.UltraGroupBox35.Name = "UltraGroupBox35"
        Me.UltraGroupBox35.Size = New System.Drawing.Size(232, 66)
        Me.UltraGroupBox35.TabIndex = 9
        Me.UltraGroupBox35.Text = "Your Company Information"
        '
        'UltraGroupBox36
        '
        Appearance63.BackColor = System.Drawing.Color.Transparent
        Appearance63.FontData.BoldAsString = "True"
        Appearance63.FontData.SizeInPoints = 10.0!
        Me.UltraGroupBox36.Appearance = Appearance63
    End Sub

#End Region

End Class
