Partial Public Class frmSettings
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'UltraGroupBox10
        '
        Appearance4.BackColor = System.Drawing.Color.Transparent
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.FontData.SizeInPoints = 10.0!
        Me.UltraGroupBox10.Appearance = Appearance4
        Me.UltraGroupBox10.Controls.Add(Me.cboDefaultProductsSortOrder)
        Me.UltraGroupBox10.Controls.Add(Me.Label12)
        Me.UltraGroupBox10.Controls.Add(Me.chkDisableProductsInDropDowns)
        Me.UltraGroupBox10.Location = New System.Drawing.Point(342, 336)
        Me.UltraGroupBox10.Name = "UltraGroupBox10"
        Me.UltraGroupBox10.Size = New System.Drawing.Size(344, 97)
        Me.UltraGroupBox10.TabIndex = 9
        Me.UltraGroupBox10.Text = "Product Drop-Down Behavior"
        '
        'cboDefaultProductsSortOrder
        '
        Me.cboDefaultProductsSortOrder.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cboDefaultProductsSortOrder.CheckedListSettings.CheckStateMember = ""
        Me.cboDefaultProductsSortOrder.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance5.BackColor = System.Drawing.Color.White
        Me.cboDefaultProductsSortOrder.DisplayLayout.Appearance = Appearance5
        Me.cboDefaultProductsSortOrder.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.cboDefaultProductsSortOrder.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cboDefaultProductsSortOrder.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboDefaultProductsSortOrder.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance6.BackColor = System.Drawing.Color.Transparent
        Me.cboDefaultProductsSortOrder.DisplayLayout.Override.CardAreaAppearance = Appearance6
        Me.cboDefaultProductsSortOrder.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboDefaultProductsSortOrder.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance2.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 10.0!
        Appearance2.ForeColor = System.Drawing.Color.White
        Appearance2.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cboDefaultProductsSortOrder.DisplayLayout.Override.HeaderAppearance = Appearance2
        Me.cboDefaultProductsSortOrder.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance7.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboDefaultProductsSortOrder.DisplayLayout.Override.RowSelectorAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance8.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboDefaultProductsSortOrder.DisplayLayout.Override.SelectedRowAppearance = Appearance8
        Me.cboDefaultProductsSortOrder.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboDefaultProductsSortOrder.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboDefaultProductsSortOrder.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cboDefaultProductsSortOrder.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cboDefaultProductsSortOrder.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboDefaultProductsSortOrder.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboDefaultProductsSortOrder.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboDefaultProductsSortOrder.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboDefaultProductsSortOrder.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.cboDefaultProductsSortOrder.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDefaultProductsSortOrder.Location = New System.Drawing.Point(6, 67)
        Me.cboDefaultProductsSortOrder.Name = "cboDefaultProductsSortOrder"
        Me.cboDefaultProductsSortOrder.Size = New System.Drawing.Size(332, 23)
        Me.cboDefaultProductsSortOrder.TabIndex = 91
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(4, 45)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(129, 16)
        Me.Label12.TabIndex = 90
        Me.Label12.Text = "Default Sort Order"
        '
        'chkDisableProductsInDropDowns
        '
        Me.chkDisableProductsInDropDowns.AutoSize = True
        Me.chkDisableProductsInDropDowns.Location = New System.Drawing.Point(6, 22)
        Me.chkDisableProductsInDropDowns.Name = "chkDisableProductsInDropDowns"
        Me.chkDisableProductsInDropDowns.Size = New System.Drawing.Size(247, 17)
        Me.chkDisableProductsInDropDowns.TabIndex = 80
        Me.chkDisableProductsInDropDowns.Text = "Disable loading of products into drop-down lists"
        Me.chkDisableProductsInDropDowns.UseVisualStyleBackColor = True
        '
        'UltraGroupBox9
        '
        Appearance9.BackColor = System.Drawing.Color.Transparent
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.FontData.SizeInPoints = 10.0!
        Me.UltraGroupBox9.Appearance = Appearance9
        Me.UltraGroupBox9.Controls.Add(Me.chkStateAutoSave)
        Me.UltraGroupBox9.Location = New System.Drawing.Point(342, 245)
        Me.UltraGroupBox9.Name = "UltraGroupBox9"
        Me.UltraGroupBox9.Size = New System.Drawing.Size(338, 85)
        Me.UltraGroupBox9.TabIndex = 8
        Me.UltraGroupBox9.Text = "State List Behavior"
        '
        'chkStateAutoSave
        '
        Me.chkStateAutoSave.AutoSize = True
        Me.chkStateAutoSave.Location = New System.Drawing.Point(7, 31)
        Me.chkStateAutoSave.Name = "chkStateAutoSave"
        Me.chkStateAutoSave.Size = New System.Drawing.Size(214, 17)
        Me.chkStateAutoSave.TabIndex = 81
        Me.chkStateAutoSave.Text = "Save new states to the list automatically"
        Me.chkStateAutoSave.UseVisualStyleBackColor = True
        '
        'UltraGroupBox8
        '
        Appearance10.BackColor = System.Drawing.Color.Transparent
        Appearance10.FontData.BoldAsString = "True"
        Appearance10.FontData.SizeInPoints = 10.0!
        Me.UltraGroupBox8.Appearance = Appearance10
        Me.UltraGroupBox8.Controls.Add(Me.chkCustomerMailingList)
        Me.UltraGroupBox8.Controls.Add(Me.chkCustomerEmailInvoice)
        Me.UltraGroupBox8.Controls.Add(Me.chkCustomerUpdateFromInvoiceAndQuotes)
        Me.UltraGroupBox8.Controls.Add(Me.chkCustomerTaxExempt)
        Me.UltraGroupBox8.Controls.Add(Me.chkCustomerAlwaysForwardBalances)
        Me.UltraGroupBox8.Controls.Add(Me.chkCustomerPenalizeBalanceForward)
        Me.UltraGroupBox8.Controls.Add(Me.chkCustomerPaperInvoice)
        Me.UltraGroupBox8.Location = New System.Drawing.Point(342, 65)
        Me.UltraGroupBox8.Name = "UltraGroupBox8"
        Me.UltraGroupBox8.Size = New System.Drawing.Size(344, 174)
        Me.UltraGroupBox8.TabIndex = 7
        Me.UltraGroupBox8.Text = "Customer Defaults"
        '
        'chkCustomerMailingList
        '
        Me.chkCustomerMailingList.AutoSize = True
        Me.chkCustomerMailingList.Location = New System.Drawing.Point(199, 26)
        Me.chkCustomerMailingList.Name = "chkCustomerMailingList"
        Me.chkCustomerMailingList.Size = New System.Drawing.Size(127, 17)
        Me.chkCustomerMailingList.TabIndex = 89
        Me.chkCustomerMailingList.Text = "Include in Mailing List"
        Me.chkCustomerMailingList.UseVisualStyleBackColor = True
        '
        'chkCustomerEmailInvoice
        '
        Me.chkCustomerEmailInvoice.AutoSize = True
        Me.chkCustomerEmailInvoice.Location = New System.Drawing.Point(104, 26)
        Me.chkCustomerEmailInvoice.Name = "chkCustomerEmailInvoice"
        Me.chkCustomerEmailInvoice.Size = New System.Drawing.Size(89, 17)
        Me.chkCustomerEmailInvoice.TabIndex = 88
        Me.chkCustomerEmailInvoice.Text = "Email Invoice"
        Me.chkCustomerEmailInvoice.UseVisualStyleBackColor = True
        '
        'chkCustomerUpdateFromInvoiceAndQuotes
        '
        Me.chkCustomerUpdateFromInvoiceAndQuotes.AutoSize = True
        Me.chkCustomerUpdateFromInvoiceAndQuotes.Location = New System.Drawing.Point(6, 118)
        Me.chkCustomerUpdateFromInvoiceAndQuotes.Name = "chkCustomerUpdateFromInvoiceAndQuotes"
        Me.chkCustomerUpdateFromInvoiceAndQuotes.Size = New System.Drawing.Size(278, 17)
        Me.chkCustomerUpdateFromInvoiceAndQuotes.TabIndex = 86
        Me.chkCustomerUpdateFromInvoiceAndQuotes.Text = "Update invoices and quotes during customer updates"
        Me.chkCustomerUpdateFromInvoiceAndQuotes.UseVisualStyleBackColor = True
        '
        'chkCustomerTaxExempt
        '
        Me.chkCustomerTaxExempt.AutoSize = True
        Me.chkCustomerTaxExempt.Location = New System.Drawing.Point(6, 95)
        Me.chkCustomerTaxExempt.Name = "chkCustomerTaxExempt"
        Me.chkCustomerTaxExempt.Size = New System.Drawing.Size(82, 17)
        Me.chkCustomerTaxExempt.TabIndex = 85
        Me.chkCustomerTaxExempt.Text = "Tax Exempt"
        Me.chkCustomerTaxExempt.UseVisualStyleBackColor = True
        '
        'chkCustomerAlwaysForwardBalances
        '
        Me.chkCustomerAlwaysForwardBalances.AutoSize = True
        Me.chkCustomerAlwaysForwardBalances.Location = New System.Drawing.Point(6, 72)
        Me.chkCustomerAlwaysForwardBalances.Name = "chkCustomerAlwaysForwardBalances"
        Me.chkCustomerAlwaysForwardBalances.Size = New System.Drawing.Size(181, 17)
        Me.chkCustomerAlwaysForwardBalances.TabIndex = 84
        Me.chkCustomerAlwaysForwardBalances.Text = "Always forward existing balances"
        Me.chkCustomerAlwaysForwardBalances.UseVisualStyleBackColor = True
        '
        'chkCustomerPenalizeBalanceForward
        '
        Me.chkCustomerPenalizeBalanceForward.AutoSize = True
        Me.chkCustomerPenalizeBalanceForward.Location = New System.Drawing.Point(6, 49)
        Me.chkCustomerPenalizeBalanceForward.Name = "chkCustomerPenalizeBalanceForward"
        Me.chkCustomerPenalizeBalanceForward.Size = New System.Drawing.Size(174, 17)
        Me.chkCustomerPenalizeBalanceForward.TabIndex = 83
        Me.chkCustomerPenalizeBalanceForward.Text = "Penalize for balance forwarding"
        Me.chkCustomerPenalizeBalanceForward.UseVisualStyleBackColor = True
        '
        'chkCustomerPaperInvoice
        '
        Me.chkCustomerPaperInvoice.AutoSize = True
        Me.chkCustomerPaperInvoice.Location = New System.Drawing.Point(6, 26)
        Me.chkCustomerPaperInvoice.Name = "chkCustomerPaperInvoice"
        Me.chkCustomerPaperInvoice.Size = New System.Drawing.Size(92, 17)
        Me.chkCustomerPaperInvoice.TabIndex = 82
        Me.chkCustomerPaperInvoice.Text = "Paper Invoice"
        Me.chkCustomerPaperInvoice.UseVisualStyleBackColor = True
        '
        'UltraGroupBox7
        '
        Appearance11.BackColor = System.Drawing.Color.Transparent
        Appearance11.FontData.BoldAsString = "True"
        Appearance11.FontData.SizeInPoints = 10.0!
        Me.UltraGroupBox7.Appearance = Appearance11
        Me.UltraGroupBox7.Controls.Add(Me.txtDefaultCountryDefault)
        Me.UltraGroupBox7.Location = New System.Drawing.Point(342, 8)
        Me.UltraGroupBox7.Name = "UltraGroupBox7"
        Me.UltraGroupBox7.Size = New System.Drawing.Size(344, 51)
        Me.UltraGroupBox7.TabIndex = 6
        Me.UltraGroupBox7.Text = "Default Invoice andCountry Default"
        '
        'txtDefaultCountryDefault
        '
        Me.txtDefaultCountryDefault.BackColor = System.Drawing.Color.White
        Me.txtDefaultCountryDefault.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDefaultCountryDefault.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDefaultCountryDefault.Location = New System.Drawing.Point(6, 21)
        Me.txtDefaultCountryDefault.Name = "txtDefaultCountryDefault"
        Me.txtDefaultCountryDefault.Size = New System.Drawing.Size(332, 23)
        Me.txtDefaultCountryDefault.TabIndex = 89
        '
        'UltraGroupBox6
        '
        Appearance12.BackColor = System.Drawing.Color.Transparent
        Appearance12.FontData.BoldAsString = "True"
        Appearance12.FontData.SizeInPoints = 10.0!
        Me.UltraGroupBox6.Appearance = Appearance12
        Me.UltraGroupBox6.Controls.Add(Me.chkShowPaidInvOnStatements)
        Me.UltraGroupBox6.Controls.Add(Me.chkShowUnpaidInvOnStatements)
        Me.UltraGroupBox6.Controls.Add(Me.chkShowInvItemOnStatement)
        Me.UltraGroupBox6.Location = New System.Drawing.Point(8, 336)
        Me.UltraGroupBox6.Name = "UltraGroupBox6"
        Me.UltraGroupBox6.Size = New System.Drawing.Size(328, 97)
        Me.UltraGroupBox6.TabIndex = 5
        Me.UltraGroupBox6.Text = "Statement Details"
        '
        'chkShowPaidInvOnStatements
        '
        Me.chkShowPaidInvOnStatements.AutoSize = True
        Me.chkShowPaidInvOnStatements.Location = New System.Drawing.Point(6, 68)
        Me.chkShowPaidInvOnStatements.Name = "chkShowPaidInvOnStatements"
        Me.chkShowPaidInvOnStatements.Size = New System.Drawing.Size(187, 17)
        Me.chkShowPaidInvOnStatements.TabIndex = 81
        Me.chkShowPaidInvOnStatements.Text = "Show paid invoices on statements"
        Me.chkShowPaidInvOnStatements.UseVisualStyleBackColor = True
        '
        'chkShowUnpaidInvOnStatements
        '
        Me.chkShowUnpaidInvOnStatements.AutoSize = True
        Me.chkShowUnpaidInvOnStatements.Location = New System.Drawing.Point(6, 45)
        Me.chkShowUnpaidInvOnStatements.Name = "chkShowUnpaidInvOnStatements"
        Me.chkShowUnpaidInvOnStatements.Size = New System.Drawing.Size(246, 17)
        Me.chkShowUnpaidInvOnStatements.TabIndex = 80
        Me.chkShowUnpaidInvOnStatements.Text = "Show unpaid (pending) invoices on statements"
        Me.chkShowUnpaidInvOnStatements.UseVisualStyleBackColor = True
        '
        'chkShowInvItemOnStatement
        '
        Me.chkShowInvItemOnStatement.AutoSize = True
        Me.chkShowInvItemOnStatement.Location = New System.Drawing.Point(6, 22)
        Me.chkShowInvItemOnStatement.Name = "chkShowInvItemOnStatement"
        Me.chkShowInvItemOnStatement.Size = New System.Drawing.Size(186, 17)
        Me.chkShowInvItemOnStatement.TabIndex = 79
        Me.chkShowInvItemOnStatement.Text = "Show invoice items on statements"
        Me.chkShowInvItemOnStatement.UseVisualStyleBackColor = True
        '
        'UltraGroupBox4
        '
        Appearance13.BackColor = System.Drawing.Color.Transparent
        Appearance13.FontData.BoldAsString = "True"
        Appearance13.FontData.SizeInPoints = 10.0!
        Me.UltraGroupBox4.Appearance = Appearance13
        Me.UltraGroupBox4.Controls.Add(Me.Label11)
        Me.UltraGroupBox4.Controls.Add(Me.Label10)
        Me.UltraGroupBox4.Controls.Add(Me.Label9)
        Me.UltraGroupBox4.Controls.Add(Me.Label8)
        Me.UltraGroupBox4.Controls.Add(Me.Label7)
        Me.UltraGroupBox4.Controls.Add(Me.txtDateFormat)
        Me.UltraGroupBox4.Location = New System.Drawing.Point(8, 245)
        Me.UltraGroupBox4.Name = "UltraGroupBox4"
        Me.UltraGroupBox4.Size = New System.Drawing.Size(328, 85)
        Me.UltraGroupBox4.TabIndex = 3
        Me.UltraGroupBox4.Text = "Date Format"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(159, 63)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(129, 16)
        Me.Label11.TabIndex = 93
        Me.Label11.Text = "Use any seperator (- or /)"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(159, 47)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(129, 16)
        Me.Label10.TabIndex = 92
        Me.Label10.Text = "Use YYYY for Year"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(159, 31)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(129, 16)
        Me.Label9.TabIndex = 91
        Me.Label9.Text = "Use DD for Day"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(159, 15)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(129, 16)
        Me.Label8.TabIndex = 90
        Me.Label8.Text = "Use MM for Month"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(6, 28)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(129, 16)
        Me.Label7.TabIndex = 89
        Me.Label7.Text = "Date Mask"
        '
        'txtDateFormat
        '
        Me.txtDateFormat.BackColor = System.Drawing.Color.White
        Me.txtDateFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDateFormat.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDateFormat.Location = New System.Drawing.Point(6, 44)
        Me.txtDateFormat.Name = "txtDateFormat"
        Me.txtDateFormat.Size = New System.Drawing.Size(147, 23)
        Me.txtDateFormat.TabIndex = 88
        '
        'UltraGroupBox3
        '
        Appearance14.BackColor = System.Drawing.Color.Transparent
        Appearance14.FontData.BoldAsString = "True"
        Appearance14.FontData.SizeInPoints = 10.0!
        Me.UltraGroupBox3.Appearance = Appearance14
        Me.UltraGroupBox3.Controls.Add(Me.chkRandomQuoteNumbers)
        Me.UltraGroupBox3.Controls.Add(Me.Label4)
        Me.UltraGroupBox3.Controls.Add(Me.txtCustomerNumberPrefix)
        Me.UltraGroupBox3.Controls.Add(Me.Label5)
        Me.UltraGroupBox3.Controls.Add(Me.txtQuoteNumberPrefix)
        Me.UltraGroupBox3.Controls.Add(Me.Label6)
        Me.UltraGroupBox3.Controls.Add(Me.txtInvoiceNumberPrefix)
        Me.UltraGroupBox3.Controls.Add(Me.Label3)
        Me.UltraGroupBox3.Controls.Add(Me.txtNextCustomerNumber)
        Me.UltraGroupBox3.Controls.Add(Me.Label2)
        Me.UltraGroupBox3.Controls.Add(Me.txtNextQuoteNumber)
        Me.UltraGroupBox3.Controls.Add(Me.lblContactFirstName)
        Me.UltraGroupBox3.Controls.Add(Me.txtNextInvoiceNumber)
        Me.UltraGroupBox3.Controls.Add(Me.chkRandomCustomerNumbers)
        Me.UltraGroupBox3.Controls.Add(Me.chkRandomInvoiceNumbers)
        Me.UltraGroupBox3.Location = New System.Drawing.Point(8, 65)
        Me.UltraGroupBox3.Name = "UltraGroupBox3"
        Me.UltraGroupBox3.Size = New System.Drawing.Size(328, 174)
        Me.UltraGroupBox3.TabIndex = 2
        Me.UltraGroupBox3.Text = "Invoice and Customer Numbers"
        '
        'chkRandomQuoteNumbers
        '
        Me.chkRandomQuoteNumbers.AutoSize = True
        Me.chkRandomQuoteNumbers.Location = New System.Drawing.Point(175, 26)
        Me.chkRandomQuoteNumbers.Name = "chkRandomQuoteNumbers"
        Me.chkRandomQuoteNumbers.Size = New System.Drawing.Size(143, 17)
        Me.chkRandomQuoteNumbers.TabIndex = 92
        Me.chkRandomQuoteNumbers.Text = "Random Quote Numbers"
        Me.chkRandomQuoteNumbers.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(218, 121)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 16)
        Me.Label4.TabIndex = 91
        Me.Label4.Text = "Customer # Prefix"
        '
        'txtCustomerNumberPrefix
        '
        Me.txtCustomerNumberPrefix.BackColor = System.Drawing.Color.White
        Me.txtCustomerNumberPrefix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustomerNumberPrefix.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustomerNumberPrefix.Location = New System.Drawing.Point(218, 137)
        Me.txtCustomerNumberPrefix.Name = "txtCustomerNumberPrefix"
        Me.txtCustomerNumberPrefix.Size = New System.Drawing.Size(100, 23)
        Me.txtCustomerNumberPrefix.TabIndex = 90
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(112, 121)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 16)
        Me.Label5.TabIndex = 89
        Me.Label5.Text = "Quote # Prefix"
        '
        'txtQuoteNumberPrefix
        '
        Me.txtQuoteNumberPrefix.BackColor = System.Drawing.Color.White
        Me.txtQuoteNumberPrefix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQuoteNumberPrefix.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuoteNumberPrefix.Location = New System.Drawing.Point(112, 137)
        Me.txtQuoteNumberPrefix.Name = "txtQuoteNumberPrefix"
        Me.txtQuoteNumberPrefix.Size = New System.Drawing.Size(100, 23)
        Me.txtQuoteNumberPrefix.TabIndex = 88
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(6, 121)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 16)
        Me.Label6.TabIndex = 87
        Me.Label6.Text = "Invoice # Prefix"
        '
        'txtInvoiceNumberPrefix
        '
        Me.txtInvoiceNumberPrefix.BackColor = System.Drawing.Color.White
        Me.txtInvoiceNumberPrefix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInvoiceNumberPrefix.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvoiceNumberPrefix.Location = New System.Drawing.Point(6, 137)
        Me.txtInvoiceNumberPrefix.Name = "txtInvoiceNumberPrefix"
        Me.txtInvoiceNumberPrefix.Size = New System.Drawing.Size(100, 23)
        Me.txtInvoiceNumberPrefix.TabIndex = 86
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(218, 77)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 16)
        Me.Label3.TabIndex = 85
        Me.Label3.Text = "Next Customer #"
        '
        'txtNextCustomerNumber
        '
        Me.txtNextCustomerNumber.BackColor = System.Drawing.Color.White
        Me.txtNextCustomerNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNextCustomerNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNextCustomerNumber.Location = New System.Drawing.Point(218, 93)
        Me.txtNextCustomerNumber.Name = "txtNextCustomerNumber"
        Me.txtNextCustomerNumber.Size = New System.Drawing.Size(100, 23)
        Me.txtNextCustomerNumber.TabIndex = 84
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(112, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.TabIndex = 83
        Me.Label2.Text = "Next Quote #"
        '
        'txtNextQuoteNumber
        '
        Me.txtNextQuoteNumber.BackColor = System.Drawing.Color.White
        Me.txtNextQuoteNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNextQuoteNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNextQuoteNumber.Location = New System.Drawing.Point(112, 93)
        Me.txtNextQuoteNumber.Name = "txtNextQuoteNumber"
        Me.txtNextQuoteNumber.Size = New System.Drawing.Size(100, 23)
        Me.txtNextQuoteNumber.TabIndex = 82
        '
        'lblContactFirstName
        '
        Me.lblContactFirstName.BackColor = System.Drawing.Color.Transparent
        Me.lblContactFirstName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContactFirstName.ForeColor = System.Drawing.Color.Black
        Me.lblContactFirstName.Location = New System.Drawing.Point(6, 77)
        Me.lblContactFirstName.Name = "lblContactFirstName"
        Me.lblContactFirstName.Size = New System.Drawing.Size(100, 16)
        Me.lblContactFirstName.TabIndex = 81
        Me.lblContactFirstName.Text = "Next Invoice #"
        '
        'txtNextInvoiceNumber
        '
        Me.txtNextInvoiceNumber.BackColor = System.Drawing.Color.White
        Me.txtNextInvoiceNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNextInvoiceNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNextInvoiceNumber.Location = New System.Drawing.Point(6, 93)
        Me.txtNextInvoiceNumber.Name = "txtNextInvoiceNumber"
        Me.txtNextInvoiceNumber.Size = New System.Drawing.Size(100, 23)
        Me.txtNextInvoiceNumber.TabIndex = 80
        '
        'chkRandomCustomerNumbers
        '
        Me.chkRandomCustomerNumbers.AutoSize = True
        Me.chkRandomCustomerNumbers.Location = New System.Drawing.Point(6, 49)
        Me.chkRandomCustomerNumbers.Name = "chkRandomCustomerNumbers"
        Me.chkRandomCustomerNumbers.Size = New System.Drawing.Size(158, 17)
        Me.chkRandomCustomerNumbers.TabIndex = 78
        Me.chkRandomCustomerNumbers.Text = "Random Customer Numbers"
        Me.chkRandomCustomerNumbers.UseVisualStyleBackColor = True
        '
        'chkRandomInvoiceNumbers
        '
        Me.chkRandomInvoiceNumbers.AutoSize = True
        Me.chkRandomInvoiceNumbers.Location = New System.Drawing.Point(6, 26)
        Me.chkRandomInvoiceNumbers.Name = "chkRandomInvoiceNumbers"
        Me.chkRandomInvoiceNumbers.Size = New System.Drawing.Size(149, 17)
        Me.chkRandomInvoiceNumbers.TabIndex = 77
        Me.chkRandomInvoiceNumbers.Text = "Random Invoice Numbers"
        Me.chkRandomInvoiceNumbers.UseVisualStyleBackColor = True
        '
        'UltraGroupBox2
        '
        Appearance15.BackColor = System.Drawing.Color.Transparent
        Appearance15.FontData.BoldAsString = "True"
        Appearance15.FontData.SizeInPoints = 10.0!
        Me.UltraGroupBox2.Appearance = Appearance15
        Me.UltraGroupBox2.Controls.Add(Me.chkDontNotifyUpdates)
        Me.UltraGroupBox2.Controls.Add(Me.chkConfirmExit)
        Me.UltraGroupBox2.Location = New System.Drawing.Point(8, 8)
        Me.UltraGroupBox2.Name = "UltraGroupBox2"
        Me.UltraGroupBox2.Size = New System.Drawing.Size(328, 51)
        Me.UltraGroupBox2.TabIndex = 1
        Me.UltraGroupBox2.Text = "Application Options"
        '
        'chkDontNotifyUpdates
        '
        Me.chkDontNotifyUpdates.AutoSize = True
        Me.chkDontNotifyUpdates.Location = New System.Drawing.Point(110, 24)
        Me.chkDontNotifyUpdates.Name = "chkDontNotifyUpdates"
        Me.chkDontNotifyUpdates.Size = New System.Drawing.Size(212, 17)
        Me.chkDontNotifyUpdates.TabIndex = 77
        Me.chkDontNotifyUpdates.Text = "Don't notify when updates are available"
        Me.chkDontNotifyUpdates.UseVisualStyleBackColor = True
        '
        'chkConfirmExit
        '
        Me.chkConfirmExit.AutoSize = True
        Me.chkConfirmExit.Location = New System.Drawing.Point(6, 24)
        Me.chkConfirmExit.Name = "chkConfirmExit"
        Me.chkConfirmExit.Size = New System.Drawing.Size(96, 17)
        Me.chkConfirmExit.TabIndex = 76
        Me.chkConfirmExit.Text = "Confirm on Exit"
        Me.chkConfirmExit.UseVisualStyleBackColor = True
        '
        'UltraTabPageControl4
        '
        Me.UltraTabPageControl4.Controls.Add(Me.UltraGroupBox13)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraGroupBox12)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraGroupBox11)
        Me.UltraTabPageControl4.Location = New System.Drawing.Point(1, 112)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Padding = New System.Windows.Forms.Padding(10)
        Me.UltraTabPageControl4.Size = New System.Drawing.Size(730, 449)
        '
        'UltraGroupBox13
        '
        Appearance16.BackColor = System.Drawing.Color.Transparent
        Appearance16.FontData.BoldAsString = "True"
        Appearance16.FontData.SizeInPoints = 10.0!
        Me.UltraGroupBox13.Appearance = Appearance16
        Me.UltraGroupBox13.Controls.Add(Me.UltraTabControl1)
        Me.UltraGroupBox13.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UltraGroupBox13.Location = New System.Drawing.Point(10, 162)
        Me.UltraGroupBox13.Name = "UltraGroupBox13"
        Me.UltraGroupBox13.Size = New System.Drawing.Size(710, 277)
        Me.UltraGroupBox13.TabIndex = 4
        Me.UltraGroupBox13.Text = "Default Email Settings for Statements and Invoices"
        '
        'UltraTabControl1
        '
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage2)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl11)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl12)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl13)
        Me.UltraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTabControl1.Location = New System.Drawing.Point(3, 19)
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage2
        Me.UltraTabControl1.Size = New System.Drawing.Size(704, 255)
        Me.UltraTabControl1.TabIndex = 0
        UltraTab1.TabPage = Me.UltraTabPageControl11
        UltraTab1.Text = "Invoice Settings"
        UltraTab3.TabPage = Me.UltraTabPageControl13
        UltraTab3.Text = "Quote Settings"
        UltraTab2.TabPage = Me.UltraTabPageControl12
        UltraTab2.Text = "Customer Statement Settings"
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab3, UltraTab2})
        Me.UltraTabControl1.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Standard
        '
        'UltraTabSharedControlsPage2
        '
        Me.UltraTabSharedControlsPage2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage2.Name = "UltraTabSharedControlsPage2"
        Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(700, 229)
        '
        'UltraGroupBox12
        '
        Appearance17.BackColor = System.Drawing.Color.Transparent
        Appearance17.FontData.BoldAsString = "True"
        Appearance17.FontData.SizeInPoints = 10.0!
        Me.UltraGroupBox12.Appearance = Appearance17
        Me.UltraGroupBox12.Controls.Add(Me.chkEmailAttachImageInvoice)
        Me.UltraGroupBox12.Controls.Add(Me.chkEmailAttachTextInvoice)
        Me.UltraGroupBox12.Controls.Add(Me.chkEmailAttachPDFInvoice)
        Me.UltraGroupBox12.Controls.Add(Me.chkEmailSendInvoiceAsEmail)
        Me.UltraGroupBox12.Location = New System.Drawing.Point(485, 13)
        Me.UltraGroupBox12.Name = "UltraGroupBox12"
        Me.UltraGroupBox12.Size = New System.Drawing.Size(232, 143)
        Me.UltraGroupBox12.TabIndex = 3
        Me.UltraGroupBox12.Text = "Default Email Format"
        '
        'chkEmailAttachImageInvoice
        '
        Me.chkEmailAttachImageInvoice.AutoSize = True
        Me.chkEmailAttachImageInvoice.Location = New System.Drawing.Point(12, 101)
        Me.chkEmailAttachImageInvoice.Name = "chkEmailAttachImageInvoice"
        Me.chkEmailAttachImageInvoice.Size = New System.Drawing.Size(172, 17)
        Me.chkEmailAttachImageInvoice.TabIndex = 90
        Me.chkEmailAttachImageInvoice.Text = "Attach Images Invoice to Email"
        Me.chkEmailAttachImageInvoice.UseVisualStyleBackColor = True
        '
        'chkEmailAttachTextInvoice
        '
        Me.chkEmailAttachTextInvoice.AutoSize = True
        Me.chkEmailAttachTextInvoice.Location = New System.Drawing.Point(12, 78)
        Me.chkEmailAttachTextInvoice.Name = "chkEmailAttachTextInvoice"
        Me.chkEmailAttachTextInvoice.Size = New System.Drawing.Size(159, 17)
        Me.chkEmailAttachTextInvoice.TabIndex = 89
        Me.chkEmailAttachTextInvoice.Text = "Attach Text Invoice to Email"
        Me.chkEmailAttachTextInvoice.UseVisualStyleBackColor = True
        '
        'chkEmailAttachPDFInvoice
        '
        Me.chkEmailAttachPDFInvoice.AutoSize = True
        Me.chkEmailAttachPDFInvoice.Location = New System.Drawing.Point(12, 55)
        Me.chkEmailAttachPDFInvoice.Name = "chkEmailAttachPDFInvoice"
        Me.chkEmailAttachPDFInvoice.Size = New System.Drawing.Size(159, 17)
        Me.chkEmailAttachPDFInvoice.TabIndex = 88
        Me.chkEmailAttachPDFInvoice.Text = "Attach PDF Invoice to Email"
        Me.chkEmailAttachPDFInvoice.UseVisualStyleBackColor = True
        '
        'chkEmailSendInvoiceAsEmail
        '
        Me.chkEmailSendInvoiceAsEmail.AutoSize = True
        Me.chkEmailSendInvoiceAsEmail.Location = New System.Drawing.Point(12, 32)
        Me.chkEmailSendInvoiceAsEmail.Name = "chkEmailSendInvoiceAsEmail"
        Me.chkEmailSendInvoiceAsEmail.Size = New System.Drawing.Size(136, 17)
        Me.chkEmailSendInvoiceAsEmail.TabIndex = 87
        Me.chkEmailSendInvoiceAsEmail.Text = "Send Invoices as Email"
        Me.chkEmailSendInvoiceAsEmail.UseVisualStyleBackColor = True
        '
        'UltraGroupBox11
        '
        Appearance18.BackColor = System.Drawing.Color.Transparent
        Appearance18.FontData.BoldAsString = "True"
        Appearance18.FontData.SizeInPoints = 10.0!
        Me.UltraGroupBox11.Appearance = Appearance18
        Me.UltraGroupBox11.Controls.Add(Me.Label16)
        Me.UltraGroupBox11.Controls.Add(Me.cboEmailPresets)
        Me.UltraGroupBox11.Controls.Add(Me.chkEmailUseSSL)
        Me.UltraGroupBox11.Controls.Add(Me.chkEmailUseCRAM)
        Me.UltraGroupBox11.Controls.Add(Me.Label14)
        Me.UltraGroupBox11.Controls.Add(Me.Label15)
        Me.UltraGroupBox11.Controls.Add(Me.txtEmailPassword)
        Me.UltraGroupBox11.Controls.Add(Me.txtEmailUserName)
        Me.UltraGroupBox11.Controls.Add(Me.lblContactLastName)
        Me.UltraGroupBox11.Controls.Add(Me.Label13)
        Me.UltraGroupBox11.Controls.Add(Me.txtEmailServerPort)
        Me.UltraGroupBox11.Controls.Add(Me.txtEmailSMTPServer)
        Me.UltraGroupBox11.Location = New System.Drawing.Point(10, 13)
        Me.UltraGroupBox11.Name = "UltraGroupBox11"
        Me.UltraGroupBox11.Size = New System.Drawing.Size(469, 143)
        Me.UltraGroupBox11.TabIndex = 2
        Me.UltraGroupBox11.Text = "Server Settings"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(6, 113)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(88, 16)
        Me.Label16.TabIndex = 93
        Me.Label16.Text = "Preset Settings"
        '
        'cboEmailPresets
        '
        Me.cboEmailPresets.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cboEmailPresets.CheckedListSettings.CheckStateMember = ""
        Me.cboEmailPresets.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance19.BackColor = System.Drawing.Color.White
        Me.cboEmailPresets.DisplayLayout.Appearance = Appearance19
        Me.cboEmailPresets.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.cboEmailPresets.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cboEmailPresets.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboEmailPresets.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance20.BackColor = System.Drawing.Color.Transparent
        Me.cboEmailPresets.DisplayLayout.Override.CardAreaAppearance = Appearance20
        Me.cboEmailPresets.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboEmailPresets.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance21.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance21.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance21.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance21.FontData.BoldAsString = "True"
        Appearance21.FontData.Name = "Arial"
        Appearance21.FontData.SizeInPoints = 10.0!
        Appearance21.ForeColor = System.Drawing.Color.White
        Appearance21.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cboEmailPresets.DisplayLayout.Override.HeaderAppearance = Appearance21
        Me.cboEmailPresets.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance22.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance22.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance22.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboEmailPresets.DisplayLayout.Override.RowSelectorAppearance = Appearance22
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance1.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboEmailPresets.DisplayLayout.Override.SelectedRowAppearance = Appearance1
        Me.cboEmailPresets.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboEmailPresets.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboEmailPresets.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cboEmailPresets.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cboEmailPresets.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboEmailPresets.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboEmailPresets.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboEmailPresets.DisplayMember = "EmailHostsName"
        Me.cboEmailPresets.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboEmailPresets.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboEmailPresets.Location = New System.Drawing.Point(100, 111)
        Me.cboEmailPresets.Name = "cboEmailPresets"
        Me.cboEmailPresets.Size = New System.Drawing.Size(355, 23)
        Me.cboEmailPresets.TabIndex = 92
        Me.cboEmailPresets.ValueMember = "EmailHostsName"
        '
        'chkEmailUseSSL
        '
        Me.chkEmailUseSSL.AutoSize = True
        Me.chkEmailUseSSL.Location = New System.Drawing.Point(362, 89)
        Me.chkEmailUseSSL.Name = "chkEmailUseSSL"

    End Sub

End Class
