Partial Class frmSettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSettings))
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab7 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab8 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab9 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab10 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim HeaderStyle1 As PureComponents.EntrySet.Controls.HeaderStyle = New PureComponents.EntrySet.Controls.HeaderStyle
        Dim HeaderBorderStyle1 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle
        Dim HeaderBorderStyle2 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle
        Dim HeaderBorderStyle3 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle
        Dim HeaderBorderStyle4 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle
        Me.UltraGroupBox36.Location = New System.Drawing.Point(88, 29)
        Me.UltraGroupBox36.Name = "UltraGroupBox36"
        Me.UltraGroupBox36.Size = New System.Drawing.Size(232, 66)
        Me.UltraGroupBox36.TabIndex = 8
        Me.UltraGroupBox36.Text = "Your Company Information"
        Me.UltraTabPageControl10.Controls.Add(Me.UltraGroupBox38)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraGroupBox37)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraGroupBox19)
        Me.UltraTabPageControl10.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl10.Name = "UltraTabPageControl10"
        Me.UltraTabPageControl10.Padding = New System.Windows.Forms.Padding(5)
        Me.UltraTabPageControl10.Size = New System.Drawing.Size(730, 449)
        Appearance42.BackColor = System.Drawing.Color.Transparent
        Appearance42.FontData.BoldAsString = "True"
        Appearance42.FontData.SizeInPoints = 10.0!
        Me.UltraGroupBox38.Appearance = Appearance42
        Me.UltraGroupBox38.Controls.Add(Me.Label93)
        Me.UltraGroupBox38.Controls.Add(Me.txtQuoteDisplayAccountNumbe)
        Me.UltraGroupBox38.Controls.Add(Me.Label92)
        Me.UltraGroupBox38.Controls.Add(Me.txtQuoteDisplayDateValidUntil)
        Me.UltraGroupBox38.Controls.Add(Me.Label94)
        Me.UltraGroupBox38.Controls.Add(Me.txtQuoteDisplayQuoteNumber)
        Me.UltraGroupBox38.Controls.Add(Me.Label97)
        Me.UltraGroupBox38.Controls.Add(Me.txtQuoteDisplayTotal)
        Me.UltraGroupBox38.Controls.Add(Me.Label100)
        Me.UltraGroupBox38.Controls.Add(Me.txtQuoteDisplayDate)
        Me.UltraGroupBox38.Controls.Add(Me.Label101)
        Me.UltraGroupBox38.Controls.Add(Me.txtQuoteDisplayLineTotal)
        Me.UltraGroupBox38.Controls.Add(Me.Label102)
        Me.UltraGroupBox38.Controls.Add(Me.txtQuoteDisplayLinePrice)
        Me.UltraGroupBox38.Controls.Add(Me.Label108)
        Me.UltraGroupBox38.Controls.Add(Me.txtQuoteDisplaySubTotal)
        Me.UltraGroupBox38.Controls.Add(Me.Label111)
        Me.UltraGroupBox38.Controls.Add(Me.txtQuoteDisplayQuantity)
        Me.UltraGroupBox38.Controls.Add(Me.Label112)
        Me.UltraGroupBox38.Controls.Add(Me.txtQuoteDisplayDescription)
        Me.UltraGroupBox38.Controls.Add(Me.Label113)
        Me.UltraGroupBox38.Controls.Add(Me.txtQuoteDisplaySKU)
        Me.UltraGroupBox38.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UltraGroupBox38.Location = New System.Drawing.Point(5, 299)
        Me.UltraGroupBox38.Name = "UltraGroupBox38"
        Me.UltraGroupBox38.Size = New System.Drawing.Size(720, 145)
        Me.UltraGroupBox38.TabIndex = 5
        Me.UltraGroupBox38.Text = "Quote Display Texts"
        Me.Label93.BackColor = System.Drawing.Color.Transparent
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.Black
        Me.Label93.Location = New System.Drawing.Point(426, 84)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(108, 13)
        Me.Label93.TabIndex = 124
        Me.Label93.Text = "Account # Show As:"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.txtQuoteDisplayAccountNumbe.BackColor = System.Drawing.Color.White
        Me.txtQuoteDisplayAccountNumbe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQuoteDisplayAccountNumbe.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuoteDisplayAccountNumbe.Location = New System.Drawing.Point(540, 80)
        Me.txtQuoteDisplayAccountNumbe.Name = "txtQuoteDisplayAccountNumbe"
        Me.txtQuoteDisplayAccountNumbe.Size = New System.Drawing.Size(100, 23)
        Me.txtQuoteDisplayAccountNumbe.TabIndex = 123
        Me.Label92.BackColor = System.Drawing.Color.Transparent
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.Black
        Me.Label92.Location = New System.Drawing.Point(438, 55)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(99, 13)
        Me.Label92.TabIndex = 122
        Me.Label92.Text = "Valid Until Show As:"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.txtQuoteDisplayDateValidUntil.BackColor = System.Drawing.Color.White
        Me.txtQuoteDisplayDateValidUntil.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQuoteDisplayDateValidUntil.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuoteDisplayDateValidUntil.Location = New System.Drawing.Point(540, 51)
        Me.txtQuoteDisplayDateValidUntil.Name = "txtQuoteDisplayDateValidUntil"
        Me.txtQuoteDisplayDateValidUntil.Size = New System.Drawing.Size(100, 23)
        Me.txtQuoteDisplayDateValidUntil.TabIndex = 121
        Me.Label94.BackColor = System.Drawing.Color.Transparent
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.Black
        Me.Label94.Location = New System.Drawing.Point(438, 26)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(99, 13)
        Me.Label94.TabIndex = 118
        Me.Label94.Text = "Quote # Show As:"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.txtQuoteDisplayQuoteNumber.BackColor = System.Drawing.Color.White
        Me.txtQuoteDisplayQuoteNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQuoteDisplayQuoteNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuoteDisplayQuoteNumber.Location = New System.Drawing.Point(540, 22)
        Me.txtQuoteDisplayQuoteNumber.Name = "txtQuoteDisplayQuoteNumber"
        Me.txtQuoteDisplayQuoteNumber.Size = New System.Drawing.Size(100, 23)
        Me.txtQuoteDisplayQuoteNumber.TabIndex = 117
        Me.Label97.BackColor = System.Drawing.Color.Transparent
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.Black
        Me.Label97.Location = New System.Drawing.Point(223, 113)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(99, 13)
        Me.Label97.TabIndex = 114
        Me.Label97.Text = "Total Show As:"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.txtQuoteDisplayTotal.BackColor = System.Drawing.Color.White
        Me.txtQuoteDisplayTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQuoteDisplayTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuoteDisplayTotal.Location = New System.Drawing.Point(325, 109)
        Me.txtQuoteDisplayTotal.Name = "txtQuoteDisplayTotal"
        Me.txtQuoteDisplayTotal.Size = New System.Drawing.Size(100, 23)
        Me.txtQuoteDisplayTotal.TabIndex = 113
        Me.Label100.BackColor = System.Drawing.Color.Transparent
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.Black
        Me.Label100.Location = New System.Drawing.Point(223, 84)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(99, 13)
        Me.Label100.TabIndex = 108
        Me.Label100.Text = "Date Show As:"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.txtQuoteDisplayDate.BackColor = System.Drawing.Color.White
        Me.txtQuoteDisplayDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQuoteDisplayDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuoteDisplayDate.Location = New System.Drawing.Point(325, 80)
        Me.txtQuoteDisplayDate.Name = "txtQuoteDisplayDate"
        Me.txtQuoteDisplayDate.Size = New System.Drawing.Size(100, 23)
        Me.txtQuoteDisplayDate.TabIndex = 107
        Me.Label101.BackColor = System.Drawing.Color.Transparent
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.Black
        Me.Label101.Location = New System.Drawing.Point(223, 55)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(99, 13)
        Me.Label101.TabIndex = 106
        Me.Label101.Text = "Lint Total Show As:"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.txtQuoteDisplayLineTotal.BackColor = System.Drawing.Color.White
        Me.txtQuoteDisplayLineTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQuoteDisplayLineTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuoteDisplayLineTotal.Location = New System.Drawing.Point(325, 51)
        Me.txtQuoteDisplayLineTotal.Name = "txtQuoteDisplayLineTotal"
        Me.txtQuoteDisplayLineTotal.Size = New System.Drawing.Size(100, 23)
        Me.txtQuoteDisplayLineTotal.TabIndex = 105
        Me.Label102.AutoSize = True
        Me.Label102.BackColor = System.Drawing.Color.Transparent
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.Black
        Me.Label102.Location = New System.Drawing.Point(220, 26)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(102, 13)
        Me.Label102.TabIndex = 104
        Me.Label102.Text = "Line Price Show As:"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.txtQuoteDisplayLinePrice.BackColor = System.Drawing.Color.White
        Me.txtQuoteDisplayLinePrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQuoteDisplayLinePrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuoteDisplayLinePrice.Location = New System.Drawing.Point(325, 22)
        Me.txtQuoteDisplayLinePrice.Name = "txtQuoteDisplayLinePrice"
        Me.txtQuoteDisplayLinePrice.Size = New System.Drawing.Size(100, 23)
        Me.txtQuoteDisplayLinePrice.TabIndex = 103
        Me.Label108.BackColor = System.Drawing.Color.Transparent
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.Black
        Me.Label108.Location = New System.Drawing.Point(6, 113)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(108, 13)
        Me.Label108.TabIndex = 92
        Me.Label108.Text = "Subtotal Show As:"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.txtQuoteDisplaySubTotal.BackColor = System.Drawing.Color.White
        Me.txtQuoteDisplaySubTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQuoteDisplaySubTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuoteDisplaySubTotal.Location = New System.Drawing.Point(120, 109)
        Me.txtQuoteDisplaySubTotal.Name = "txtQuoteDisplaySubTotal"
        Me.txtQuoteDisplaySubTotal.Size = New System.Drawing.Size(100, 23)
        Me.txtQuoteDisplaySubTotal.TabIndex = 91
        Me.Label111.BackColor = System.Drawing.Color.Transparent
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.Black
        Me.Label111.Location = New System.Drawing.Point(6, 84)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(107, 13)
        Me.Label111.TabIndex = 86
        Me.Label111.Text = "Quantity Show As:"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.txtQuoteDisplayQuantity.BackColor = System.Drawing.Color.White
        Me.txtQuoteDisplayQuantity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQuoteDisplayQuantity.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuoteDisplayQuantity.Location = New System.Drawing.Point(120, 80)
        Me.txtQuoteDisplayQuantity.Name = "txtQuoteDisplayQuantity"
        Me.txtQuoteDisplayQuantity.Size = New System.Drawing.Size(100, 23)
        Me.txtQuoteDisplayQuantity.TabIndex = 85
        Me.Label112.BackColor = System.Drawing.Color.Transparent
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.Black
        Me.Label112.Location = New System.Drawing.Point(6, 55)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(108, 13)
        Me.Label112.TabIndex = 84
        Me.Label112.Text = "Description Show As:"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.txtQuoteDisplayDescription.BackColor = System.Drawing.Color.White
        Me.txtQuoteDisplayDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQuoteDisplayDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuoteDisplayDescription.Location = New System.Drawing.Point(120, 51)
        Me.txtQuoteDisplayDescription.Name = "txtQuoteDisplayDescription"
        Me.txtQuoteDisplayDescription.Size = New System.Drawing.Size(100, 23)
        Me.txtQuoteDisplayDescription.TabIndex = 83
        Me.Label113.BackColor = System.Drawing.Color.Transparent
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.Black
        Me.Label113.Location = New System.Drawing.Point(6, 26)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(107, 13)
        Me.Label113.TabIndex = 82
        Me.Label113.Text = "SKU/Code Show As:"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.txtQuoteDisplaySKU.BackColor = System.Drawing.Color.White
        Me.txtQuoteDisplaySKU.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQuoteDisplaySKU.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuoteDisplaySKU.Location = New System.Drawing.Point(120, 22)
        Me.txtQuoteDisplaySKU.Name = "txtQuoteDisplaySKU"
        Me.txtQuoteDisplaySKU.Size = New System.Drawing.Size(100, 23)
        Me.txtQuoteDisplaySKU.TabIndex = 81
        Appearance43.BackColor = System.Drawing.Color.Transparent
        Appearance43.FontData.BoldAsString = "True"
        Appearance43.FontData.SizeInPoints = 10.0!
        Me.UltraGroupBox37.Appearance = Appearance43
        Me.UltraGroupBox37.Controls.Add(Me.Button5)
        Me.UltraGroupBox37.Controls.Add(Me.txtDefaultQuoteNote)
        Me.UltraGroupBox37.Controls.Add(Me.Label91)
        Me.UltraGroupBox37.Location = New System.Drawing.Point(291, 3)
        Me.UltraGroupBox37.Name = "UltraGroupBox37"
        Me.UltraGroupBox37.Size = New System.Drawing.Size(431, 129)
        Me.UltraGroupBox37.TabIndex = 4
        Me.UltraGroupBox37.Text = "Default Quote Note"
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button5.Location = New System.Drawing.Point(373, 36)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(52, 67)
        Me.Button5.TabIndex = 79
        Me.Button5.Text = "Global Note Update"
        Me.Button5.UseVisualStyleBackColor = True
        Me.txtDefaultQuoteNote.BackColor = System.Drawing.Color.White
        Me.txtDefaultQuoteNote.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDefaultQuoteNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDefaultQuoteNote.Location = New System.Drawing.Point(6, 36)
        Me.txtDefaultQuoteNote.Multiline = True
        Me.txtDefaultQuoteNote.Name = "txtDefaultQuoteNote"
        Me.txtDefaultQuoteNote.Size = New System.Drawing.Size(360, 78)
        Me.txtDefaultQuoteNote.TabIndex = 78
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.Black
        Me.Label91.Location = New System.Drawing.Point(3, 20)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(192, 13)
        Me.Label91.TabIndex = 77
        Me.Label91.Text = "Include on the last page of every quote"
        Appearance44.BackColor = System.Drawing.Color.Transparent
        Appearance44.FontData.BoldAsString = "True"
        Appearance44.FontData.SizeInPoints = 10.0!
        Me.UltraGroupBox19.Appearance = Appearance44
        Me.UltraGroupBox19.Controls.Add(Me.Button7)
        Me.UltraGroupBox19.Controls.Add(Me.cboDefaultQuotePrinter)
        Me.UltraGroupBox19.Controls.Add(Me.Label90)
        Me.UltraGroupBox19.Controls.Add(Me.cboDefaultQuoteTemplate)
        Me.UltraGroupBox19.Controls.Add(Me.Label96)
        Me.UltraGroupBox19.Location = New System.Drawing.Point(6, 3)
        Me.UltraGroupBox19.Name = "UltraGroupBox19"
        Me.UltraGroupBox19.Size = New System.Drawing.Size(279, 129)
        Me.UltraGroupBox19.TabIndex = 3
        Me.UltraGroupBox19.Text = "Quote Settings"
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button7.Location = New System.Drawing.Point(220, 24)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(52, 41)
        Me.Button7.TabIndex = 103
        Me.Button7.Text = "Set All"
        Me.Button7.UseVisualStyleBackColor = True
        Me.cboDefaultQuotePrinter.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cboDefaultQuotePrinter.CheckedListSettings.CheckStateMember = ""
        Me.cboDefaultQuotePrinter.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance4.BackColor = System.Drawing.Color.White
        Me.cboDefaultQuotePrinter.DisplayLayout.Appearance = Appearance4
        Me.cboDefaultQuotePrinter.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.cboDefaultQuotePrinter.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cboDefaultQuotePrinter.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.cboDefaultQuotePrinter.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Appearance7.BackColor = System.Drawing.Color.Transparent
        Me.cboDefaultQuotePrinter.DisplayLayout.Override.CardAreaAppearance = Appearance7
        Me.cboDefaultQuotePrinter.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboDefaultQuotePrinter.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance8.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 10.0!
        Appearance8.ForeColor = System.Drawing.Color.White
        Appearance8.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.cboDefaultQuotePrinter.DisplayLayout.Override.HeaderAppearance = Appearance8
        Me.cboDefaultQuotePrinter.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance9.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboDefaultQuotePrinter.DisplayLayout.Override.RowSelectorAppearance = Appearance9
        Appearance68.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance68.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance68.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboDefaultQuotePrinter.DisplayLayout.Override.SelectedRowAppearance = Appearance68
        Me.cboDefaultQuotePrinter.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboDefaultQuotePrinter.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboDefaultQuotePrinter.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cboDefaultQuotePrinter.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboDefaultQuotePrinter.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Deferred
        Me.cboDefaultQuotePrinter.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboDefaultQuotePrinter.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboDefaultQuotePrinter.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboDefaultQuotePrinter.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDefaultQuotePrinter.Location = New System.Drawing.Point(6, 91)
        Me.cboDefaultQuotePrinter.Name = "cboDefaultQuotePrinter"
        Me.cboDefaultQuotePrinter.Size = New System.Drawing.Size(267, 23)
        Me.cboDefaultQuotePrinter.TabIndex = 102
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(6, 75)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(69, 13)
        Me.Label90.TabIndex = 101
        Me.Label90.Text = "Quote Printer"
        Me.cboDefaultQuoteTemplate.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cboDefaultQuoteTemplate.CheckedListSettings.CheckStateMember = ""
        Me.cboDefaultQuoteTemplate.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance1.BackColor = System.Drawing.Color.White
        Me.cboDefaultQuoteTemplate.DisplayLayout.Appearance = Appearance1
        Me.cboDefaultQuoteTemplate.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.cboDefaultQuoteTemplate.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cboDefaultQuoteTemplate.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.cboDefaultQuoteTemplate.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Appearance2.BackColor = System.Drawing.Color.Transparent
        Me.cboDefaultQuoteTemplate.DisplayLayout.Override.CardAreaAppearance = Appearance2
        Me.cboDefaultQuoteTemplate.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboDefaultQuoteTemplate.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance3.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Arial"
        Appearance3.FontData.SizeInPoints = 10.0!
        Appearance3.ForeColor = System.Drawing.Color.White
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.cboDefaultQuoteTemplate.DisplayLayout.Override.HeaderAppearance = Appearance3
        Me.cboDefaultQuoteTemplate.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboDefaultQuoteTemplate.DisplayLayout.Override.RowSelectorAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance6.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboDefaultQuoteTemplate.DisplayLayout.Override.SelectedRowAppearance = Appearance6
        Me.cboDefaultQuoteTemplate.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboDefaultQuoteTemplate.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboDefaultQuoteTemplate.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cboDefaultQuoteTemplate.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboDefaultQuoteTemplate.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Deferred
        Me.cboDefaultQuoteTemplate.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboDefaultQuoteTemplate.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboDefaultQuoteTemplate.DisplayMember = "Template_Name"
        Me.cboDefaultQuoteTemplate.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboDefaultQuoteTemplate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDefaultQuoteTemplate.Location = New System.Drawing.Point(6, 42)
        Me.cboDefaultQuoteTemplate.Name = "cboDefaultQuoteTemplate"
        Me.cboDefaultQuoteTemplate.Size = New System.Drawing.Size(208, 23)
        Me.cboDefaultQuoteTemplate.TabIndex = 8
        Me.cboDefaultQuoteTemplate.ValueMember = "Template_Name"
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(6, 24)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(120, 13)
        Me.Label96.TabIndex = 7
        Me.Label96.Text = "Default Quote Template"
        Me.pnMain.BackColor = System.Drawing.Color.Gray
        Me.pnMain.Controls.Add(Me.Panel3)
        Me.pnMain.Controls.Add(Me.Panel2)
        Me.pnMain.Controls.Add(Me.Panel1)
        Me.pnMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnMain.Location = New System.Drawing.Point(0, 0)
        Me.pnMain.Name = "pnMain"
        Me.pnMain.Size = New System.Drawing.Size(842, 633)
        Me.pnMain.TabIndex = 2
        Me.Panel3.Controls.Add(Me.utcCustomers)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 61)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel3.Size = New System.Drawing.Size(742, 572)
        Me.Panel3.TabIndex = 2
        Me.utcCustomers.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.utcCustomers.Controls.Add(Me.UltraTabPageControl1)
        Me.utcCustomers.Controls.Add(Me.UltraTabPageControl2)
        Me.utcCustomers.Controls.Add(Me.UltraTabPageControl4)
        Me.utcCustomers.Controls.Add(Me.UltraTabPageControl5)
        Me.utcCustomers.Controls.Add(Me.UltraTabPageControl6)
        Me.utcCustomers.Controls.Add(Me.UltraTabPageControl7)
        Me.utcCustomers.Controls.Add(Me.UltraTabPageControl3)
        Me.utcCustomers.Controls.Add(Me.UltraTabPageControl8)
        Me.utcCustomers.Controls.Add(Me.UltraTabPageControl9)
        Me.utcCustomers.Controls.Add(Me.UltraTabPageControl10)
        Me.utcCustomers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.utcCustomers.ImageSize = New System.Drawing.Size(32, 32)
        Me.utcCustomers.Location = New System.Drawing.Point(5, 5)
        Me.utcCustomers.Name = "utcCustomers"
        Me.utcCustomers.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.utcCustomers.Size = New System.Drawing.Size(732, 562)
        Me.utcCustomers.Style = Infragistics.Win.UltraWinTabControl.UltraTabControlStyle.VisualStudio2005
        Me.utcCustomers.TabIndex = 0
        Me.utcCustomers.TabLayoutStyle = Infragistics.Win.UltraWinTabs.TabLayoutStyle.SingleRowFixedWithScrollButtons
        Me.utcCustomers.TabOrientation = Infragistics.Win.UltraWinTabs.TabOrientation.TopLeft
        Appearance10.Image = "binoculars.png"
        Appearance10.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        UltraTab1.Appearance = Appearance10
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Company Information"
        Appearance11.Image = "phone.png"
        UltraTab3.ActiveAppearance = Appearance11
        Appearance12.Image = "phone.png"
        UltraTab3.Appearance = Appearance12
        UltraTab3.TabPage = Me.UltraTabPageControl2
        UltraTab3.Text = "System Options"
        Appearance13.Image = "message.png"
        UltraTab4.Appearance = Appearance13
        UltraTab4.TabPage = Me.UltraTabPageControl4
        UltraTab4.Text = "Email Settings"
        Appearance14.Image = "shopping_cart.png"
        UltraTab5.Appearance = Appearance14
        UltraTab5.TabPage = Me.UltraTabPageControl5
        UltraTab5.Text = "Credit Cards"
        UltraTab5.Visible = False
        Appearance15.Image = "credit_card.png"
        UltraTab2.Appearance = Appearance15
        UltraTab2.TabPage = Me.UltraTabPageControl6
        UltraTab2.Text = "Shipping Otions"
        UltraTab2.Visible = False
        Appearance16.Image = "fax.png"
        UltraTab6.Appearance = Appearance16
        UltraTab6.TabPage = Me.UltraTabPageControl7
        UltraTab6.Text = "Search Settings"
        UltraTab7.TabPage = Me.UltraTabPageControl3
        UltraTab7.Text = "Invoice Defaults"
        UltraTab8.TabPage = Me.UltraTabPageControl8
        UltraTab8.Text = "Tax Settings"
        UltraTab9.TabPage = Me.UltraTabPageControl9
        UltraTab9.Text = "Templates"
        UltraTab9.Visible = False
        UltraTab10.TabPage = Me.UltraTabPageControl10
        UltraTab10.Text = "Quote Settings"
        Me.utcCustomers.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab3, UltraTab4, UltraTab5, UltraTab2, UltraTab6, UltraTab7, UltraTab8, UltraTab9, UltraTab10})
        Me.utcCustomers.TabsPerRow = 4
        Me.utcCustomers.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Standard
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(730, 449)
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.tsFormMenu)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Location = New System.Drawing.Point(742, 61)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel2.Size = New System.Drawing.Size(100, 572)
        Me.Panel2.TabIndex = 1
        Me.tsFormMenu.BackColor = System.Drawing.Color.Transparent
        Me.tsFormMenu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tsFormMenu.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsFormMenu.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.tsFormMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbEdit, Me.ToolStripSeparator2, Me.tsbReload, Me.ToolStripSeparator4, Me.tsbBackup, Me.ToolStripSeparator1, Me.tsbRestoreBackup, Me.tsbClose, Me.ToolStripSeparator8, Me.tsbHelp})
        Me.tsFormMenu.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.tsFormMenu.Location = New System.Drawing.Point(3, 3)
        Me.tsFormMenu.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.tsFormMenu.Name = "tsFormMenu"
        Me.tsFormMenu.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.tsFormMenu.Size = New System.Drawing.Size(92, 564)
        Me.tsFormMenu.TabIndex = 2
        Me.tsFormMenu.Text = "ToolStrip1"
        Me.tsbEdit.Image = CType(resources.GetObject("tsbEdit.Image"), System.Drawing.Image)
        Me.tsbEdit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbEdit.Name = "tsbEdit"
        Me.tsbEdit.Size = New System.Drawing.Size(90, 65)
        Me.tsbEdit.Text = "Update Settings"
        Me.tsbEdit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbEdit.ToolTipText = "Update System Settings"
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(90, 6)
        Me.tsbReload.Image = CType(resources.GetObject("tsbReload.Image"), System.Drawing.Image)
        Me.tsbReload.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbReload.Name = "tsbReload"
        Me.tsbReload.Size = New System.Drawing.Size(90, 65)
        Me.tsbReload.Text = "Reload Settings"
        Me.tsbReload.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbReload.ToolTipText = "Reload System Settings"
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(90, 6)
        Me.tsbBackup.Image = My.Resources.Resources.upload
        Me.tsbBackup.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbBackup.Name = "tsbBackup"
        Me.tsbBackup.Size = New System.Drawing.Size(90, 65)
        Me.tsbBackup.Text = "Backup Database"
        Me.tsbBackup.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbBackup.ToolTipText = "Backup EvraTix"
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(90, 6)
        Me.tsbRestoreBackup.Image = My.Resources.Resources.download
        Me.tsbRestoreBackup.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbRestoreBackup.Name = "tsbRestoreBackup"
        Me.tsbRestoreBackup.Size = New System.Drawing.Size(90, 65)
        Me.tsbRestoreBackup.Text = "Restore Backup"
        Me.tsbRestoreBackup.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbRestoreBackup.ToolTipText = "Restore Backup"
        Me.tsbClose.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbClose.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbClose.Image = My.Resources.Resources._exit
        Me.tsbClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Size = New System.Drawing.Size(90, 52)
        Me.tsbClose.Text = "ToolStripButton10"
        Me.tsbClose.ToolTipText = "Close Form"
        Me.ToolStripSeparator8.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(90, 6)
        Me.tsbHelp.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbHelp.Image = My.Resources.Resources.info
        Me.tsbHelp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbHelp.Name = "tsbHelp"
        Me.tsbHelp.Size = New System.Drawing.Size(90, 52)
        Me.tsbHelp.Text = "ToolStripButton9"
        Me.tsbHelp.ToolTipText = "Help"
        Me.Panel1.Controls.Add(Me.Header1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(842, 61)
        Me.Panel1.TabIndex = 0
        Me.Header1.BackColor = System.Drawing.Color.Transparent
        Me.Header1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Header1.Image = My.Resources.Resources.profile
        Me.Header1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Header1.Location = New System.Drawing.Point(0, 0)
        Me.Header1.Name = "Header1"
        Me.Header1.Size = New System.Drawing.Size(842, 61)
        HeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        HeaderBorderStyle1.Width = 3
        HeaderStyle1.BorderBottom = HeaderBorderStyle1
        HeaderBorderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle2.LineColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle2.Width = 0
        HeaderStyle1.BorderLeft = HeaderBorderStyle2
        HeaderBorderStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle3.LineColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle3.Width = 0
        HeaderStyle1.BorderRight = HeaderBorderStyle3
        HeaderBorderStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle4.LineColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle4.Width = 0
        HeaderStyle1.BorderTop = HeaderBorderStyle4
        HeaderStyle1.FadeColor = System.Drawing.Color.Gray
        HeaderStyle1.FillStyle = PureComponents.EntrySet.FillStyle.RainBow
        HeaderStyle1.Font = New System.Drawing.Font("Verdana", 12.75!, System.Drawing.FontStyle.Bold)
        HeaderStyle1.FontSubstring = New System.Drawing.Font("Verdana", 8.25!)
        Me.Header1.Style = HeaderStyle1
        Me.Header1.TabIndex = 0
        Me.Header1.Text = "EvraTix XE Settings"
        Me.Header1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UltraTabPageControl13.Controls.Add(Me.txtEmailQuoteBody)
        Me.UltraTabPageControl13.Controls.Add(Me.Label95)
        Me.UltraTabPageControl13.Controls.Add(Me.Label98)
        Me.UltraTabPageControl13.Controls.Add(Me.Label99)
        Me.UltraTabPageControl13.Controls.Add(Me.txtEmailQuoteSubject)
        Me.UltraTabPageControl13.Controls.Add(Me.txtEmailQuoteFrom)
        Me.UltraTabPageControl13.Location = New System.Drawing.Point(2, 24)
        Me.UltraTabPageControl13.Name = "UltraTabPageControl13"
        Me.UltraTabPageControl13.Size = New System.Drawing.Size(700, 229)
        Me.txtEmailQuoteBody.HTMLText = resources.GetString("txtEmailQuoteBody.HTMLText")
        Me.txtEmailQuoteBody.Location = New System.Drawing.Point(3, 69)
        Me.txtEmailQuoteBody.Name = "txtEmailQuoteBody"
    End Sub

End Class
