Partial Class frmSettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance229 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance230 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance217 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance218 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance219 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance220 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance221 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance222 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance223 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance224 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance225 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance226 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance227 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'cboCustomerSearchField
        '
        Me.cboCustomerSearchField.Size = New System.Drawing.Size(242, 23)
        Me.cboCustomerSearchField.TabIndex = 4
        Me.cboCustomerSearchField.ValueMember = "SearchField"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(6, 23)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(66, 13)
        Me.Label23.TabIndex = 3
        Me.Label23.Text = "Search Field"
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.UltraGroupBox26)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraGroupBox25)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraGroupBox24)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Padding = New System.Windows.Forms.Padding(10)
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(730, 449)
        '
        'UltraGroupBox26
        '
        Appearance229.BackColor = System.Drawing.Color.Transparent
        Appearance229.FontData.BoldAsString = "True"
        Appearance229.FontData.SizeInPoints = 10.0!
        Me.UltraGroupBox26.Appearance = Appearance229
        Me.UltraGroupBox26.Controls.Add(Me.Label43)
        Me.UltraGroupBox26.Controls.Add(Me.txtInvoiceDisplayPastDue)
        Me.UltraGroupBox26.Controls.Add(Me.Label44)
        Me.UltraGroupBox26.Controls.Add(Me.txtInvoiceDisplayPO)
        Me.UltraGroupBox26.Controls.Add(Me.Label45)
        Me.UltraGroupBox26.Controls.Add(Me.txtInvoiceDisplayInvoiceNumber)
        Me.UltraGroupBox26.Controls.Add(Me.Label46)
        Me.UltraGroupBox26.Controls.Add(Me.txtInvoiceDisplayPayment)
        Me.UltraGroupBox26.Controls.Add(Me.Label47)
        Me.UltraGroupBox26.Controls.Add(Me.txtInvoiceDisplayTotal)
        Me.UltraGroupBox26.Controls.Add(Me.Label48)
        Me.UltraGroupBox26.Controls.Add(Me.txtInvoiceDisplayShipTo)
        Me.UltraGroupBox26.Controls.Add(Me.Label49)
        Me.UltraGroupBox26.Controls.Add(Me.txtInvoiceDisplayBillTo)
        Me.UltraGroupBox26.Controls.Add(Me.Label50)
        Me.UltraGroupBox26.Controls.Add(Me.txtInvoiceDisplayDate)
        Me.UltraGroupBox26.Controls.Add(Me.Label51)
        Me.UltraGroupBox26.Controls.Add(Me.txtInvoiceDisplayLineTotal)
        Me.UltraGroupBox26.Controls.Add(Me.Label52)
        Me.UltraGroupBox26.Controls.Add(Me.txtInvoiceDisplayLinePrice)
        Me.UltraGroupBox26.Controls.Add(Me.Label38)
        Me.UltraGroupBox26.Controls.Add(Me.txtInvoiceDisplayLocation)
        Me.UltraGroupBox26.Controls.Add(Me.Label39)
        Me.UltraGroupBox26.Controls.Add(Me.txtInvoiceDisplayShipping)
        Me.UltraGroupBox26.Controls.Add(Me.Label40)
        Me.UltraGroupBox26.Controls.Add(Me.txtInvoiceDisplaySalesRep)
        Me.UltraGroupBox26.Controls.Add(Me.Label41)
        Me.UltraGroupBox26.Controls.Add(Me.txtInvoiceDisplayTerms)
        Me.UltraGroupBox26.Controls.Add(Me.Label42)
        Me.UltraGroupBox26.Controls.Add(Me.txtInvoiceDisplayBalance)
        Me.UltraGroupBox26.Controls.Add(Me.Label37)
        Me.UltraGroupBox26.Controls.Add(Me.txtInvoiceDisplaySubTotal)
        Me.UltraGroupBox26.Controls.Add(Me.Label36)
        Me.UltraGroupBox26.Controls.Add(Me.txtInvoiceDisplayDueDate)
        Me.UltraGroupBox26.Controls.Add(Me.Label35)
        Me.UltraGroupBox26.Controls.Add(Me.txtInvoiceDisplayAccountNumbe)
        Me.UltraGroupBox26.Controls.Add(Me.Label34)
        Me.UltraGroupBox26.Controls.Add(Me.txtInvoiceDisplayQuantity)
        Me.UltraGroupBox26.Controls.Add(Me.Label33)
        Me.UltraGroupBox26.Controls.Add(Me.txtInvoiceDisplayDescription)
        Me.UltraGroupBox26.Controls.Add(Me.Label32)
        Me.UltraGroupBox26.Controls.Add(Me.txtInvoiceDisplaySKU)
        Me.UltraGroupBox26.Dock = System.Windows.Forms.DockStyle.Top
        Me.UltraGroupBox26.Location = New System.Drawing.Point(289, 119)
        Me.UltraGroupBox26.Name = "UltraGroupBox26"
        Me.UltraGroupBox26.Size = New System.Drawing.Size(431, 357)
        Me.UltraGroupBox26.TabIndex = 4
        Me.UltraGroupBox26.Text = "Invoice Display Texts"
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(223, 287)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(99, 13)
        Me.Label43.TabIndex = 122
        Me.Label43.Text = "Past Due Show As:"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtInvoiceDisplayPastDue
        '
        Me.txtInvoiceDisplayPastDue.BackColor = System.Drawing.Color.White
        Me.txtInvoiceDisplayPastDue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInvoiceDisplayPastDue.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvoiceDisplayPastDue.Location = New System.Drawing.Point(325, 283)
        Me.txtInvoiceDisplayPastDue.Name = "txtInvoiceDisplayPastDue"
        Me.txtInvoiceDisplayPastDue.Size = New System.Drawing.Size(100, 23)
        Me.txtInvoiceDisplayPastDue.TabIndex = 121
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(223, 258)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(99, 13)
        Me.Label44.TabIndex = 120
        Me.Label44.Text = "PO Show As:"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtInvoiceDisplayPO
        '
        Me.txtInvoiceDisplayPO.BackColor = System.Drawing.Color.White
        Me.txtInvoiceDisplayPO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInvoiceDisplayPO.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvoiceDisplayPO.Location = New System.Drawing.Point(325, 254)
        Me.txtInvoiceDisplayPO.Name = "txtInvoiceDisplayPO"
        Me.txtInvoiceDisplayPO.Size = New System.Drawing.Size(100, 23)
        Me.txtInvoiceDisplayPO.TabIndex = 119
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(223, 229)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(99, 13)
        Me.Label45.TabIndex = 118
        Me.Label45.Text = "Inv # Show As:"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtInvoiceDisplayInvoiceNumber
        '
        Me.txtInvoiceDisplayInvoiceNumber.BackColor = System.Drawing.Color.White
        Me.txtInvoiceDisplayInvoiceNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInvoiceDisplayInvoiceNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvoiceDisplayInvoiceNumber.Location = New System.Drawing.Point(325, 225)
        Me.txtInvoiceDisplayInvoiceNumber.Name = "txtInvoiceDisplayInvoiceNumber"
        Me.txtInvoiceDisplayInvoiceNumber.Size = New System.Drawing.Size(100, 23)
        Me.txtInvoiceDisplayInvoiceNumber.TabIndex = 117
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(223, 200)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(99, 13)
        Me.Label46.TabIndex = 116
        Me.Label46.Text = "Payment Show As:"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtInvoiceDisplayPayment
        '
        Me.txtInvoiceDisplayPayment.BackColor = System.Drawing.Color.White
        Me.txtInvoiceDisplayPayment.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInvoiceDisplayPayment.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvoiceDisplayPayment.Location = New System.Drawing.Point(325, 196)
        Me.txtInvoiceDisplayPayment.Name = "txtInvoiceDisplayPayment"
        Me.txtInvoiceDisplayPayment.Size = New System.Drawing.Size(100, 23)
        Me.txtInvoiceDisplayPayment.TabIndex = 115
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(223, 171)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(99, 13)
        Me.Label47.TabIndex = 114
        Me.Label47.Text = "Total Show As:"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtInvoiceDisplayTotal
        '
        Me.txtInvoiceDisplayTotal.BackColor = System.Drawing.Color.White
        Me.txtInvoiceDisplayTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInvoiceDisplayTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvoiceDisplayTotal.Location = New System.Drawing.Point(325, 167)
        Me.txtInvoiceDisplayTotal.Name = "txtInvoiceDisplayTotal"
        Me.txtInvoiceDisplayTotal.Size = New System.Drawing.Size(100, 23)
        Me.txtInvoiceDisplayTotal.TabIndex = 113
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(223, 142)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(99, 13)
        Me.Label48.TabIndex = 112
        Me.Label48.Text = "Ship To Show As:"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtInvoiceDisplayShipTo
        '
        Me.txtInvoiceDisplayShipTo.BackColor = System.Drawing.Color.White
        Me.txtInvoiceDisplayShipTo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInvoiceDisplayShipTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvoiceDisplayShipTo.Location = New System.Drawing.Point(325, 138)
        Me.txtInvoiceDisplayShipTo.Name = "txtInvoiceDisplayShipTo"
        Me.txtInvoiceDisplayShipTo.Size = New System.Drawing.Size(100, 23)
        Me.txtInvoiceDisplayShipTo.TabIndex = 111
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(223, 113)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(99, 13)
        Me.Label49.TabIndex = 110
        Me.Label49.Text = "Bill To Show As:"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtInvoiceDisplayBillTo
        '
        Me.txtInvoiceDisplayBillTo.BackColor = System.Drawing.Color.White
        Me.txtInvoiceDisplayBillTo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInvoiceDisplayBillTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvoiceDisplayBillTo.Location = New System.Drawing.Point(325, 109)
        Me.txtInvoiceDisplayBillTo.Name = "txtInvoiceDisplayBillTo"
        Me.txtInvoiceDisplayBillTo.Size = New System.Drawing.Size(100, 23)
        Me.txtInvoiceDisplayBillTo.TabIndex = 109
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(223, 84)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(99, 13)
        Me.Label50.TabIndex = 108
        Me.Label50.Text = "Date Show As:"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtInvoiceDisplayDate
        '
        Me.txtInvoiceDisplayDate.BackColor = System.Drawing.Color.White
        Me.txtInvoiceDisplayDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInvoiceDisplayDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvoiceDisplayDate.Location = New System.Drawing.Point(325, 80)
        Me.txtInvoiceDisplayDate.Name = "txtInvoiceDisplayDate"
        Me.txtInvoiceDisplayDate.Size = New System.Drawing.Size(100, 23)
        Me.txtInvoiceDisplayDate.TabIndex = 107
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(223, 55)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(99, 13)
        Me.Label51.TabIndex = 106
        Me.Label51.Text = "Lint Total Show As:"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtInvoiceDisplayLineTotal
        '
        Me.txtInvoiceDisplayLineTotal.BackColor = System.Drawing.Color.White
        Me.txtInvoiceDisplayLineTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInvoiceDisplayLineTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvoiceDisplayLineTotal.Location = New System.Drawing.Point(325, 51)
        Me.txtInvoiceDisplayLineTotal.Name = "txtInvoiceDisplayLineTotal"
        Me.txtInvoiceDisplayLineTotal.Size = New System.Drawing.Size(100, 23)
        Me.txtInvoiceDisplayLineTotal.TabIndex = 105
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(220, 26)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(102, 13)
        Me.Label52.TabIndex = 104
        Me.Label52.Text = "Line Price Show As:"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtInvoiceDisplayLinePrice
        '
        Me.txtInvoiceDisplayLinePrice.BackColor = System.Drawing.Color.White
        Me.txtInvoiceDisplayLinePrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInvoiceDisplayLinePrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvoiceDisplayLinePrice.Location = New System.Drawing.Point(325, 22)
        Me.txtInvoiceDisplayLinePrice.Name = "txtInvoiceDisplayLinePrice"
        Me.txtInvoiceDisplayLinePrice.Size = New System.Drawing.Size(100, 23)
        Me.txtInvoiceDisplayLinePrice.TabIndex = 103
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(6, 316)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(108, 13)
        Me.Label38.TabIndex = 102
        Me.Label38.Text = "Location Show As:"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtInvoiceDisplayLocation
        '
        Me.txtInvoiceDisplayLocation.BackColor = System.Drawing.Color.White
        Me.txtInvoiceDisplayLocation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInvoiceDisplayLocation.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvoiceDisplayLocation.Location = New System.Drawing.Point(120, 312)
        Me.txtInvoiceDisplayLocation.Name = "txtInvoiceDisplayLocation"
        Me.txtInvoiceDisplayLocation.Size = New System.Drawing.Size(100, 23)
        Me.txtInvoiceDisplayLocation.TabIndex = 101
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(6, 287)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(108, 13)
        Me.Label39.TabIndex = 100
        Me.Label39.Text = "Shipping Show As:"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtInvoiceDisplayShipping
        '
        Me.txtInvoiceDisplayShipping.BackColor = System.Drawing.Color.White
        Me.txtInvoiceDisplayShipping.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInvoiceDisplayShipping.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvoiceDisplayShipping.Location = New System.Drawing.Point(120, 283)
        Me.txtInvoiceDisplayShipping.Name = "txtInvoiceDisplayShipping"
        Me.txtInvoiceDisplayShipping.Size = New System.Drawing.Size(100, 23)
        Me.txtInvoiceDisplayShipping.TabIndex = 99
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(6, 258)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(108, 13)
        Me.Label40.TabIndex = 98
        Me.Label40.Text = "Sales Rep Show As:"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtInvoiceDisplaySalesRep
        '
        Me.txtInvoiceDisplaySalesRep.BackColor = System.Drawing.Color.White
        Me.txtInvoiceDisplaySalesRep.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInvoiceDisplaySalesRep.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvoiceDisplaySalesRep.Location = New System.Drawing.Point(120, 254)
        Me.txtInvoiceDisplaySalesRep.Name = "txtInvoiceDisplaySalesRep"
        Me.txtInvoiceDisplaySalesRep.Size = New System.Drawing.Size(100, 23)
        Me.txtInvoiceDisplaySalesRep.TabIndex = 97
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(6, 229)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(108, 13)
        Me.Label41.TabIndex = 96
        Me.Label41.Text = "Terms Show As:"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtInvoiceDisplayTerms
        '
        Me.txtInvoiceDisplayTerms.BackColor = System.Drawing.Color.White
        Me.txtInvoiceDisplayTerms.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInvoiceDisplayTerms.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvoiceDisplayTerms.Location = New System.Drawing.Point(120, 225)
        Me.txtInvoiceDisplayTerms.Name = "txtInvoiceDisplayTerms"
        Me.txtInvoiceDisplayTerms.Size = New System.Drawing.Size(100, 23)
        Me.txtInvoiceDisplayTerms.TabIndex = 95
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(6, 200)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(108, 13)
        Me.Label42.TabIndex = 94
        Me.Label42.Text = "Balance Show As:"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtInvoiceDisplayBalance
        '
        Me.txtInvoiceDisplayBalance.BackColor = System.Drawing.Color.White
        Me.txtInvoiceDisplayBalance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInvoiceDisplayBalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvoiceDisplayBalance.Location = New System.Drawing.Point(120, 196)
        Me.txtInvoiceDisplayBalance.Name = "txtInvoiceDisplayBalance"
        Me.txtInvoiceDisplayBalance.Size = New System.Drawing.Size(100, 23)
        Me.txtInvoiceDisplayBalance.TabIndex = 93
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(6, 171)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(108, 13)
        Me.Label37.TabIndex = 92
        Me.Label37.Text = "Subtotal Show As:"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtInvoiceDisplaySubTotal
        '
        Me.txtInvoiceDisplaySubTotal.BackColor = System.Drawing.Color.White
        Me.txtInvoiceDisplaySubTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInvoiceDisplaySubTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvoiceDisplaySubTotal.Location = New System.Drawing.Point(120, 167)
        Me.txtInvoiceDisplaySubTotal.Name = "txtInvoiceDisplaySubTotal"
        Me.txtInvoiceDisplaySubTotal.Size = New System.Drawing.Size(100, 23)
        Me.txtInvoiceDisplaySubTotal.TabIndex = 91
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(6, 142)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(108, 13)
        Me.Label36.TabIndex = 90
        Me.Label36.Text = "Due Date Show As:"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtInvoiceDisplayDueDate
        '
        Me.txtInvoiceDisplayDueDate.BackColor = System.Drawing.Color.White
        Me.txtInvoiceDisplayDueDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInvoiceDisplayDueDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvoiceDisplayDueDate.Location = New System.Drawing.Point(120, 138)
        Me.txtInvoiceDisplayDueDate.Name = "txtInvoiceDisplayDueDate"
        Me.txtInvoiceDisplayDueDate.Size = New System.Drawing.Size(100, 23)
        Me.txtInvoiceDisplayDueDate.TabIndex = 89
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(6, 113)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(108, 13)
        Me.Label35.TabIndex = 88
        Me.Label35.Text = "Account # Show As:"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtInvoiceDisplayAccountNumbe
        '
        Me.txtInvoiceDisplayAccountNumbe.BackColor = System.Drawing.Color.White
        Me.txtInvoiceDisplayAccountNumbe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInvoiceDisplayAccountNumbe.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvoiceDisplayAccountNumbe.Location = New System.Drawing.Point(120, 109)
        Me.txtInvoiceDisplayAccountNumbe.Name = "txtInvoiceDisplayAccountNumbe"
        Me.txtInvoiceDisplayAccountNumbe.Size = New System.Drawing.Size(100, 23)
        Me.txtInvoiceDisplayAccountNumbe.TabIndex = 87
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(6, 84)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(107, 13)
        Me.Label34.TabIndex = 86
        Me.Label34.Text = "Quantity Show As:"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtInvoiceDisplayQuantity
        '
        Me.txtInvoiceDisplayQuantity.BackColor = System.Drawing.Color.White
        Me.txtInvoiceDisplayQuantity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInvoiceDisplayQuantity.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvoiceDisplayQuantity.Location = New System.Drawing.Point(120, 80)
        Me.txtInvoiceDisplayQuantity.Name = "txtInvoiceDisplayQuantity"
        Me.txtInvoiceDisplayQuantity.Size = New System.Drawing.Size(100, 23)
        Me.txtInvoiceDisplayQuantity.TabIndex = 85
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(6, 55)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(108, 13)
        Me.Label33.TabIndex = 84
        Me.Label33.Text = "Description Show As:"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtInvoiceDisplayDescription
        '
        Me.txtInvoiceDisplayDescription.BackColor = System.Drawing.Color.White
        Me.txtInvoiceDisplayDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInvoiceDisplayDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvoiceDisplayDescription.Location = New System.Drawing.Point(120, 51)
        Me.txtInvoiceDisplayDescription.Name = "txtInvoiceDisplayDescription"
        Me.txtInvoiceDisplayDescription.Size = New System.Drawing.Size(100, 23)
        Me.txtInvoiceDisplayDescription.TabIndex = 83
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(6, 26)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(107, 13)
        Me.Label32.TabIndex = 82
        Me.Label32.Text = "SKU/Code Show As:"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtInvoiceDisplaySKU
        '
        Me.txtInvoiceDisplaySKU.BackColor = System.Drawing.Color.White
        Me.txtInvoiceDisplaySKU.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInvoiceDisplaySKU.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvoiceDisplaySKU.Location = New System.Drawing.Point(120, 22)
        Me.txtInvoiceDisplaySKU.Name = "txtInvoiceDisplaySKU"
        Me.txtInvoiceDisplaySKU.Size = New System.Drawing.Size(100, 23)
        Me.txtInvoiceDisplaySKU.TabIndex = 81
        '
        'UltraGroupBox25
        '
        Appearance230.BackColor = System.Drawing.Color.Transparent
        Appearance230.FontData.BoldAsString = "True"
        Appearance230.FontData.SizeInPoints = 10.0!
        Me.UltraGroupBox25.Appearance = Appearance230
        Me.UltraGroupBox25.Controls.Add(Me.Button1)
        Me.UltraGroupBox25.Controls.Add(Me.txtDefaultInvoiceNote)
        Me.UltraGroupBox25.Controls.Add(Me.Label31)
        Me.UltraGroupBox25.Dock = System.Windows.Forms.DockStyle.Top
        Me.UltraGroupBox25.Location = New System.Drawing.Point(289, 10)
        Me.UltraGroupBox25.Name = "UltraGroupBox25"
        Me.UltraGroupBox25.Size = New System.Drawing.Size(431, 109)
        Me.UltraGroupBox25.TabIndex = 3
        Me.UltraGroupBox25.Text = "Default Invoice Note"
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Location = New System.Drawing.Point(373, 36)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(52, 67)
        Me.Button1.TabIndex = 79
        Me.Button1.Text = "Global Note Update"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txtDefaultInvoiceNote
        '
        Me.txtDefaultInvoiceNote.BackColor = System.Drawing.Color.White
        Me.txtDefaultInvoiceNote.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDefaultInvoiceNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDefaultInvoiceNote.Location = New System.Drawing.Point(6, 36)
        Me.txtDefaultInvoiceNote.Multiline = True
        Me.txtDefaultInvoiceNote.Name = "txtDefaultInvoiceNote"
        Me.txtDefaultInvoiceNote.Size = New System.Drawing.Size(360, 67)
        Me.txtDefaultInvoiceNote.TabIndex = 78
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(3, 20)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(199, 13)
        Me.Label31.TabIndex = 77
        Me.Label31.Text = "Include on the last page of every invoice"
        '
        'UltraGroupBox24
        '
        Appearance217.BackColor = System.Drawing.Color.Transparent
        Appearance217.FontData.BoldAsString = "True"
        Appearance217.FontData.SizeInPoints = 10.0!
        Me.UltraGroupBox24.Appearance = Appearance217
        Me.UltraGroupBox24.Controls.Add(Me.chkDontCreditRecurringInvoice)
        Me.UltraGroupBox24.Controls.Add(Me.Button4)
        Me.UltraGroupBox24.Controls.Add(Me.Button3)
        Me.UltraGroupBox24.Controls.Add(Me.Button2)
        Me.UltraGroupBox24.Controls.Add(Me.cboDefaultInvoicePrinter)
        Me.UltraGroupBox24.Controls.Add(Me.Label59)
        Me.UltraGroupBox24.Controls.Add(Me.cboDefaultEnvelopeAddress)
        Me.UltraGroupBox24.Controls.Add(Me.Label56)
        Me.UltraGroupBox24.Controls.Add(Me.cboDefaultEnvelopePrinter)
        Me.UltraGroupBox24.Controls.Add(Me.Label57)
        Me.UltraGroupBox24.Controls.Add(Me.cboDefaultStatementPrinter)
        Me.UltraGroupBox24.Controls.Add(Me.Label58)
        Me.UltraGroupBox24.Controls.Add(Me.chkEmailAfterPayment)
        Me.UltraGroupBox24.Controls.Add(Me.chkPrintDueDates)
        Me.UltraGroupBox24.Controls.Add(Me.chkUpdateCustomerFromInvoice)
        Me.UltraGroupBox24.Controls.Add(Me.chkLinkAddresses)
        Me.UltraGroupBox24.Controls.Add(Me.chkPrintAfterPayment)
        Me.UltraGroupBox24.Controls.Add(Me.cboDefaultPaymentTerms)
        Me.UltraGroupBox24.Controls.Add(Me.Label55)
        Me.UltraGroupBox24.Controls.Add(Me.cboDefaultPaymentType)
        Me.UltraGroupBox24.Controls.Add(Me.Label53)
        Me.UltraGroupBox24.Controls.Add(Me.cboDefaultInvoiceTemplate)
        Me.UltraGroupBox24.Controls.Add(Me.Label54)
        Me.UltraGroupBox24.Dock = System.Windows.Forms.DockStyle.Left
        Me.UltraGroupBox24.Location = New System.Drawing.Point(10, 10)
        Me.UltraGroupBox24.Name = "UltraGroupBox24"
        Me.UltraGroupBox24.Size = New System.Drawing.Size(279, 429)
        Me.UltraGroupBox24.TabIndex = 2
        Me.UltraGroupBox24.Text = "Invoice Settings"
        '
        'chkDontCreditRecurringInvoice
        '
        Me.chkDontCreditRecurringInvoice.AutoSize = True
        Me.chkDontCreditRecurringInvoice.Location = New System.Drawing.Point(6, 256)
        Me.chkDontCreditRecurringInvoice.Name = "chkDontCreditRecurringInvoice"
        Me.chkDontCreditRecurringInvoice.Size = New System.Drawing.Size(206, 17)
        Me.chkDontCreditRecurringInvoice.TabIndex = 106
        Me.chkDontCreditRecurringInvoice.Text = "Don't use credits on recurring invoices"
        Me.chkDontCreditRecurringInvoice.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4.Location = New System.Drawing.Point(220, 118)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(52, 41)
        Me.Button4.TabIndex = 105
        Me.Button4.Text = "Set All"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.Location = New System.Drawing.Point(220, 71)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(52, 41)
        Me.Button3.TabIndex = 104
        Me.Button3.Text = "Set All"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Location = New System.Drawing.Point(220, 24)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(52, 41)
        Me.Button2.TabIndex = 103
        Me.Button2.Text = "Set All"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'cboDefaultInvoicePrinter
        '
        Me.cboDefaultInvoicePrinter.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cboDefaultInvoicePrinter.CheckedListSettings.CheckStateMember = ""
        Me.cboDefaultInvoicePrinter.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance218.BackColor = System.Drawing.Color.White
        Me.cboDefaultInvoicePrinter.DisplayLayout.Appearance = Appearance218
        Me.cboDefaultInvoicePrinter.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.cboDefaultInvoicePrinter.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cboDefaultInvoicePrinter.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.cboDefaultInvoicePrinter.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Appearance219.BackColor = System.Drawing.Color.Transparent
        Me.cboDefaultInvoicePrinter.DisplayLayout.Override.CardAreaAppearance = Appearance219
        Me.cboDefaultInvoicePrinter.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboDefaultInvoicePrinter.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance220.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance220.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance220.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance220.FontData.BoldAsString = "True"
        Appearance220.FontData.Name = "Arial"
        Appearance220.FontData.SizeInPoints = 10.0!
        Appearance220.ForeColor = System.Drawing.Color.White
        Appearance220.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.cboDefaultInvoicePrinter.DisplayLayout.Override.HeaderAppearance = Appearance220
        Me.cboDefaultInvoicePrinter.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance221.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance221.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance221.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboDefaultInvoicePrinter.DisplayLayout.Override.RowSelectorAppearance = Appearance221
        Appearance222.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance222.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance222.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboDefaultInvoicePrinter.DisplayLayout.Override.SelectedRowAppearance = Appearance222
        Me.cboDefaultInvoicePrinter.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboDefaultInvoicePrinter.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboDefaultInvoicePrinter.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cboDefaultInvoicePrinter.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboDefaultInvoicePrinter.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboDefaultInvoicePrinter.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboDefaultInvoicePrinter.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboDefaultInvoicePrinter.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboDefaultInvoicePrinter.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDefaultInvoicePrinter.Location = New System.Drawing.Point(6, 295)
        Me.cboDefaultInvoicePrinter.Name = "cboDefaultInvoicePrinter"
        Me.cboDefaultInvoicePrinter.Size = New System.Drawing.Size(267, 23)
        Me.cboDefaultInvoicePrinter.TabIndex = 102
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(6, 277)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(75, 13)
        Me.Label59.TabIndex = 101
        Me.Label59.Text = "Invoice Printer"
        '
        'cboDefaultEnvelopeAddress
        '
        Me.cboDefaultEnvelopeAddress.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cboDefaultEnvelopeAddress.CheckedListSettings.CheckStateMember = ""
        Me.cboDefaultEnvelopeAddress.Cursor = System.Windows.Forms.Cursors.Hand
        Appearance223.BackColor = System.Drawing.Color.White
        Me.cboDefaultEnvelopeAddress.DisplayLayout.Appearance = Appearance223
        Me.cboDefaultEnvelopeAddress.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.cboDefaultEnvelopeAddress.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cboDefaultEnvelopeAddress.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        Me.cboDefaultEnvelopeAddress.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
        Appearance224.BackColor = System.Drawing.Color.Transparent
        Me.cboDefaultEnvelopeAddress.DisplayLayout.Override.CardAreaAppearance = Appearance224
        Me.cboDefaultEnvelopeAddress.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboDefaultEnvelopeAddress.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance225.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance225.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance225.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance225.FontData.BoldAsString = "True"
        Appearance225.FontData.Name = "Arial"
        Appearance225.FontData.SizeInPoints = 10.0!
        Appearance225.ForeColor = System.Drawing.Color.White
        Appearance225.ThemedElementAlpha = Infragistics.Win.Alpha.Opaque
        Me.cboDefaultEnvelopeAddress.DisplayLayout.Override.HeaderAppearance = Appearance225
        Me.cboDefaultEnvelopeAddress.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance226.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance226.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance226.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboDefaultEnvelopeAddress.DisplayLayout.Override.RowSelectorAppearance = Appearance226
        Appearance227.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance227.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance227.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboDefaultEnvelopeAddress.DisplayLayout.Override.SelectedRowAppearance = Appearance227
        Me.cboDefaultEnvelopeAddress.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboDefaultEnvelopeAddress.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboDefaultEnvelopeAddress.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cboDefaultEnvelopeAddress.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cboDefaultEnvelopeAddress.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboDefaultEnvelopeAddress.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboDefaultEnvelopeAddress.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboDefaultEnvelopeAddress.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
    End Sub

End Class
