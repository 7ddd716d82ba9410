#Region " Imports "

Imports System
Imports System.Drawing
Imports System.Drawing.Color
Imports System.Diagnostics
Imports System.Windows.Forms
Imports System.ComponentModel.Component
Imports System.ComponentModel.Design
Imports System.Data.SqlClient
Imports System.Environment
Imports Microsoft.VisualBasic
Imports Microsoft.Win32

Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.Printing
Imports Infragistics.Win.UltraWinEditors

Imports C1.C1PrintDocument
Imports C1.Win.C1Report
Imports C1.Win.C1PrintPreview

Imports PureComponents.EntrySet
Imports PureComponents.ActionSet

Imports GarnoNex

#End Region

Partial Public Class frmSettings
    Inherits System.Windows.Forms.Form

#Region "    Initalization   "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance384 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance385 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance386 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.chkEmailUseSSL.Size = New System.Drawing.Size(93, 17)
        Me.chkEmailUseSSL.TabIndex = 90
        Me.chkEmailUseSSL.Text = "Use SSL/TLS"
        Me.chkEmailUseSSL.UseVisualStyleBackColor = True
        '
        'chkEmailUseCRAM
        '
        Me.chkEmailUseCRAM.AutoSize = True
        Me.chkEmailUseCRAM.Location = New System.Drawing.Point(362, 66)
        Me.chkEmailUseCRAM.Name = "chkEmailUseCRAM"
        Me.chkEmailUseCRAM.Size = New System.Drawing.Size(79, 17)
        Me.chkEmailUseCRAM.TabIndex = 89
        Me.chkEmailUseCRAM.Text = "Use CRAM"
        Me.chkEmailUseCRAM.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(183, 66)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(173, 16)
        Me.Label14.TabIndex = 57
        Me.Label14.Text = "Password"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(6, 66)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(152, 16)
        Me.Label15.TabIndex = 56
        Me.Label15.Text = "Username"
        '
        'txtEmailPassword
        '
        Me.txtEmailPassword.BackColor = System.Drawing.Color.White
        Me.txtEmailPassword.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmailPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmailPassword.Location = New System.Drawing.Point(183, 82)
        Me.txtEmailPassword.Name = "txtEmailPassword"
        Me.txtEmailPassword.Size = New System.Drawing.Size(173, 23)
        Me.txtEmailPassword.TabIndex = 55
        '
        'txtEmailUserName
        '
        Me.txtEmailUserName.BackColor = System.Drawing.Color.White
        Me.txtEmailUserName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmailUserName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmailUserName.Location = New System.Drawing.Point(6, 82)
        Me.txtEmailUserName.Name = "txtEmailUserName"
        Me.txtEmailUserName.Size = New System.Drawing.Size(171, 23)
        Me.txtEmailUserName.TabIndex = 54
        '
        'lblContactLastName
        '
        Me.lblContactLastName.BackColor = System.Drawing.Color.Transparent
        Me.lblContactLastName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContactLastName.ForeColor = System.Drawing.Color.Black
        Me.lblContactLastName.Location = New System.Drawing.Point(362, 23)
        Me.lblContactLastName.Name = "lblContactLastName"
        Me.lblContactLastName.Size = New System.Drawing.Size(70, 16)
        Me.lblContactLastName.TabIndex = 53
        Me.lblContactLastName.Text = "Port"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(6, 23)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(152, 16)
        Me.Label13.TabIndex = 52
        Me.Label13.Text = "SMTP Server"
        '
        'txtEmailServerPort
        '
        Me.txtEmailServerPort.BackColor = System.Drawing.Color.White
        Me.txtEmailServerPort.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmailServerPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmailServerPort.Location = New System.Drawing.Point(362, 39)
        Me.txtEmailServerPort.Name = "txtEmailServerPort"
        Me.txtEmailServerPort.Size = New System.Drawing.Size(93, 23)
        Me.txtEmailServerPort.TabIndex = 51
        '
        'txtEmailSMTPServer
        '
        Me.txtEmailSMTPServer.BackColor = System.Drawing.Color.White
        Me.txtEmailSMTPServer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmailSMTPServer.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmailSMTPServer.Location = New System.Drawing.Point(6, 39)
        Me.txtEmailSMTPServer.Name = "txtEmailSMTPServer"
        Me.txtEmailSMTPServer.Size = New System.Drawing.Size(350, 23)
        Me.txtEmailSMTPServer.TabIndex = 50
        '
        'UltraTabPageControl5
        '
        Me.UltraTabPageControl5.Controls.Add(Me.UltraGroupBox16)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraGroupBox15)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraGroupBox14)
        Me.UltraTabPageControl5.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl5.Name = "UltraTabPageControl5"
        Me.UltraTabPageControl5.Padding = New System.Windows.Forms.Padding(5)
        Me.UltraTabPageControl5.Size = New System.Drawing.Size(730, 449)
        '
        'UltraGroupBox16
        '
        Appearance384.BackColor = System.Drawing.Color.Transparent
        Appearance384.FontData.BoldAsString = "True"
        Appearance384.FontData.SizeInPoints = 10.0!
        Me.UltraGroupBox16.Appearance = Appearance384
        Me.UltraGroupBox16.Location = New System.Drawing.Point(183, 196)
        Me.UltraGroupBox16.Name = "UltraGroupBox16"
        Me.UltraGroupBox16.Size = New System.Drawing.Size(232, 66)
        Me.UltraGroupBox16.TabIndex = 4
        Me.UltraGroupBox16.Text = "Your Company Information"
        '
        'UltraGroupBox15
        '
        Appearance385.BackColor = System.Drawing.Color.Transparent
        Appearance385.FontData.BoldAsString = "True"
        Appearance385.FontData.SizeInPoints = 10.0!
        Me.UltraGroupBox15.Appearance = Appearance385
        Me.UltraGroupBox15.Location = New System.Drawing.Point(183, 124)
        Me.UltraGroupBox15.Name = "UltraGroupBox15"
        Me.UltraGroupBox15.Size = New System.Drawing.Size(232, 66)
        Me.UltraGroupBox15.TabIndex = 3
        Me.UltraGroupBox15.Text = "Your Company Information"
        '
        'UltraGroupBox14
        '
        Appearance386.BackColor = System.Drawing.Color.Transparent
        Appearance386.FontData.BoldAsString = "True"
        Appearance386.FontData.SizeInPoints = 10.0!
        Me.UltraGroupBox14.Appearance = Appearance386
        Me.UltraGroupBox14.Location = New System.Drawing.Point(183, 52)
        Me.UltraGroupBox14.Name = "UltraGroupBox14"
        Me.UltraGroupBox14.Size = New System.Drawing.Size(232, 66)
        Me.UltraGroupBox14.TabIndex = 2
        Me.UltraGroupBox14.Text = "Your Company Information"
        '
        'UltraTabPageControl6
        '
        Me.UltraTabPageControl6.Controls.Add(Me.UltraGroupBox5)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraGroupBox43)
        Me.UltraTabPageControl6.Controls.Add(Me.Label78)
        Me.UltraTabPageControl6.Controls.Add(Me.txtCustConWebsite)
        Me.UltraTabPageControl6.Controls.Add(Me.txtCustConCell)
        Me.UltraTabPageControl6.Controls.Add(Me.Label79)
        Me.UltraTabPageControl6.Controls.Add(Me.txtCustConOffice)
        Me.UltraTabPageControl6.Controls.Add(Me.txtCustConPhone)
        Me.UltraTabPageControl6.Controls.Add(Me.Label80)
        Me.UltraTabPageControl6.Controls.Add(Me.Label81)
        Me.UltraTabPageControl6.Controls.Add(Me.Label82)
        Me.UltraTabPageControl6.Controls.Add(Me.Label83)
        Me.UltraTabPageControl6.Controls.Add(Me.Label84)
        Me.UltraTabPageControl6.Controls.Add(Me.Label85)
        Me.UltraTabPageControl6.Controls.Add(Me.Label86)
        Me.UltraTabPageControl6.Controls.Add(Me.txtCustConEmail)
        Me.UltraTabPageControl6.Controls.Add(Me.txtCustBillPostal)
        Me.UltraTabPageControl6.Controls.Add(Me.txtCustBillState)
        Me.UltraTabPageControl6.Controls.Add(Me.txtCustBillCity)
        Me.UltraTabPageControl6.Controls.Add(Me.txtCustBillAddr1)
        Me.UltraTabPageControl6.Controls.Add(Me.Label87)
        Me.UltraTabPageControl6.Controls.Add(Me.txtCustConCompany)
        Me.UltraTabPageControl6.Controls.Add(Me.Label88)
        Me.UltraTabPageControl6.Controls.Add(Me.Label89)
        Me.UltraTabPageControl6.Controls.Add(Me.txtCustConLast)
        Me.UltraTabPageControl6.Controls.Add(Me.txtCustConFirst)
        Me.UltraTabPageControl6.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl6.Name = "UltraTabPageControl6"
        Me.UltraTabPageControl6.Padding = New System.Windows.Forms.Padding(5)
        Me.UltraTabPageControl6.Size = New System.Drawing.Size(730, 449)
        '
        'UltraGroupBox5
        '
        Me.UltraGroupBox5.Controls.Add(Me.Label65)
        Me.UltraGroupBox5.Controls.Add(Me.Label66)
        Me.UltraGroupBox5.Controls.Add(Me.cboExempt)
        Me.UltraGroupBox5.Controls.Add(Me.txtTax2)
        Me.UltraGroupBox5.Controls.Add(Me.txtTax1)
        Me.UltraGroupBox5.Controls.Add(Me.Label67)
        Me.UltraGroupBox5.Controls.Add(Me.Label68)
        Me.UltraGroupBox5.Controls.Add(Me.Label69)
        Me.UltraGroupBox5.Controls.Add(Me.cboPaymentType)
        Me.UltraGroupBox5.Controls.Add(Me.Label70)
        Me.UltraGroupBox5.Controls.Add(Me.cboPaymentTerms)
        Me.UltraGroupBox5.Controls.Add(Me.Label71)
        Me.UltraGroupBox5.Controls.Add(Me.cboInvoiceTemplate)
        Me.UltraGroupBox5.Controls.Add(Me.Label72)
        Me.UltraGroupBox5.Location = New System.Drawing.Point(454, 216)
        Me.UltraGroupBox5.Name = "UltraGroupBox5"
        Me.UltraGroupBox5.Size = New System.Drawing.Size(254, 193)
        Me.UltraGroupBox5.TabIndex = 138
        Me.UltraGroupBox5.Text = "Customer Settings"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(117, 139)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(15, 13)
        Me.Label65.TabIndex = 100
        Me.Label65.Text = "%"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(49, 139)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(15, 13)
        Me.Label66.TabIndex = 99
        Me.Label66.Text = "%"
        '
        'cboExempt
        '
        Me.cboExempt.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cboExempt.CheckedListSettings.CheckStateMember = ""
        Me.cboExempt.Cursor = System.Windows.Forms.Cursors.IBeam
        Appearance1.BackColor = System.Drawing.Color.White
        Me.cboExempt.DisplayLayout.Appearance = Appearance1
        Me.cboExempt.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.cboExempt.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cboExempt.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboExempt.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance8.BackColor = System.Drawing.Color.Transparent
        Me.cboExempt.DisplayLayout.Override.CardAreaAppearance = Appearance8
        Me.cboExempt.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboExempt.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance32.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance32.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance32.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance32.FontData.BoldAsString = "True"
        Appearance32.FontData.Name = "Arial"
        Appearance32.FontData.SizeInPoints = 10.0!
        Appearance32.ForeColor = System.Drawing.Color.White
        Appearance32.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cboExempt.DisplayLayout.Override.HeaderAppearance = Appearance32
        Me.cboExempt.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance9.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboExempt.DisplayLayout.Override.RowSelectorAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance10.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboExempt.DisplayLayout.Override.SelectedRowAppearance = Appearance10
        Me.cboExempt.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboExempt.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboExempt.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cboExempt.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cboExempt.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboExempt.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboExempt.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboExempt.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboExempt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboExempt.Location = New System.Drawing.Point(143, 136)
        Me.cboExempt.Name = "cboExempt"
        Me.cboExempt.Size = New System.Drawing.Size(105, 23)
        Me.cboExempt.TabIndex = 98
        '
        'txtTax2
        '
        Me.txtTax2.BackColor = System.Drawing.Color.White
        Me.txtTax2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTax2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTax2.Location = New System.Drawing.Point(72, 136)
        Me.txtTax2.Name = "txtTax2"
        Me.txtTax2.Size = New System.Drawing.Size(42, 23)
        Me.txtTax2.TabIndex = 97
        '
        'txtTax1
        '
        Me.txtTax1.BackColor = System.Drawing.Color.White
        Me.txtTax1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTax1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTax1.Location = New System.Drawing.Point(6, 136)
        Me.txtTax1.Name = "txtTax1"
        Me.txtTax1.Size = New System.Drawing.Size(42, 23)
        Me.txtTax1.TabIndex = 96
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(143, 116)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(68, 17)
        Me.Label67.TabIndex = 9
        Me.Label67.Text = "Exempt"
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(69, 116)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(68, 17)
        Me.Label68.TabIndex = 8
        Me.Label68.Text = "Tax 2"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(6, 116)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(25, 13)
        Me.Label69.TabIndex = 7
        Me.Label69.Text = "Tax"
        '
        'cboPaymentType
        '
        Me.cboPaymentType.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cboPaymentType.CheckedListSettings.CheckStateMember = ""
        Me.cboPaymentType.Cursor = System.Windows.Forms.Cursors.IBeam
        Appearance13.BackColor = System.Drawing.Color.White
        Me.cboPaymentType.DisplayLayout.Appearance = Appearance13
        Me.cboPaymentType.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.cboPaymentType.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cboPaymentType.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboPaymentType.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance14.BackColor = System.Drawing.Color.Transparent
        Me.cboPaymentType.DisplayLayout.Override.CardAreaAppearance = Appearance14
        Me.cboPaymentType.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboPaymentType.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance27.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance27.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance27.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance27.FontData.BoldAsString = "True"
        Appearance27.FontData.Name = "Arial"
        Appearance27.FontData.SizeInPoints = 10.0!
        Appearance27.ForeColor = System.Drawing.Color.White
        Appearance27.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cboPaymentType.DisplayLayout.Override.HeaderAppearance = Appearance27
        Me.cboPaymentType.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance15.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboPaymentType.DisplayLayout.Override.RowSelectorAppearance = Appearance15
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance16.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboPaymentType.DisplayLayout.Override.SelectedRowAppearance = Appearance16
        Me.cboPaymentType.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboPaymentType.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboPaymentType.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cboPaymentType.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cboPaymentType.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboPaymentType.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboPaymentType.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboPaymentType.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboPaymentType.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPaymentType.Location = New System.Drawing.Point(127, 90)
        Me.cboPaymentType.Name = "cboPaymentType"
        Me.cboPaymentType.Size = New System.Drawing.Size(121, 23)
        Me.cboPaymentType.TabIndex = 6
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(127, 70)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(121, 17)
        Me.Label70.TabIndex = 5
        Me.Label70.Text = "Payment Type"
        '
        'cboPaymentTerms
        '
        Me.cboPaymentTerms.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cboPaymentTerms.CheckedListSettings.CheckStateMember = ""
        Me.cboPaymentTerms.Cursor = System.Windows.Forms.Cursors.IBeam
        Appearance48.BackColor = System.Drawing.Color.White
        Me.cboPaymentTerms.DisplayLayout.Appearance = Appearance48
        Me.cboPaymentTerms.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.cboPaymentTerms.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cboPaymentTerms.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboPaymentTerms.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance50.BackColor = System.Drawing.Color.Transparent
        Me.cboPaymentTerms.DisplayLayout.Override.CardAreaAppearance = Appearance50
        Me.cboPaymentTerms.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboPaymentTerms.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance54.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance54.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance54.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance54.FontData.BoldAsString = "True"
        Appearance54.FontData.Name = "Arial"
        Appearance54.FontData.SizeInPoints = 10.0!
        Appearance54.ForeColor = System.Drawing.Color.White
        Appearance54.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cboPaymentTerms.DisplayLayout.Override.HeaderAppearance = Appearance54
        Me.cboPaymentTerms.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance51.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance51.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance51.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboPaymentTerms.DisplayLayout.Override.RowSelectorAppearance = Appearance51
        Appearance52.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance52.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance52.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboPaymentTerms.DisplayLayout.Override.SelectedRowAppearance = Appearance52
        Me.cboPaymentTerms.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboPaymentTerms.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboPaymentTerms.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cboPaymentTerms.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cboPaymentTerms.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboPaymentTerms.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboPaymentTerms.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboPaymentTerms.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboPaymentTerms.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPaymentTerms.Location = New System.Drawing.Point(6, 90)
        Me.cboPaymentTerms.Name = "cboPaymentTerms"
        Me.cboPaymentTerms.Size = New System.Drawing.Size(115, 23)
        Me.cboPaymentTerms.TabIndex = 4
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(6, 70)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(80, 13)
        Me.Label71.TabIndex = 3
        Me.Label71.Text = "Payment Terms"
        '
        'cboInvoiceTemplate
        '
        Me.cboInvoiceTemplate.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cboInvoiceTemplate.CheckedListSettings.CheckStateMember = ""
        Me.cboInvoiceTemplate.Cursor = System.Windows.Forms.Cursors.IBeam
        Appearance37.BackColor = System.Drawing.Color.White
        Me.cboInvoiceTemplate.DisplayLayout.Appearance = Appearance37
        Me.cboInvoiceTemplate.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.cboInvoiceTemplate.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cboInvoiceTemplate.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cboInvoiceTemplate.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Appearance38.BackColor = System.Drawing.Color.Transparent
        Me.cboInvoiceTemplate.DisplayLayout.Override.CardAreaAppearance = Appearance38
        Me.cboInvoiceTemplate.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cboInvoiceTemplate.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance42.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance42.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance42.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance42.FontData.BoldAsString = "True"
        Appearance42.FontData.Name = "Arial"
        Appearance42.FontData.SizeInPoints = 10.0!
        Appearance42.ForeColor = System.Drawing.Color.White
        Appearance42.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cboInvoiceTemplate.DisplayLayout.Override.HeaderAppearance = Appearance42
        Me.cboInvoiceTemplate.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance39.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(191, Byte), Integer))
        Appearance39.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(145, Byte), Integer))
        Appearance39.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboInvoiceTemplate.DisplayLayout.Override.RowSelectorAppearance = Appearance39
        Appearance40.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance40.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance40.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.cboInvoiceTemplate.DisplayLayout.Override.SelectedRowAppearance = Appearance40
        Me.cboInvoiceTemplate.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboInvoiceTemplate.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cboInvoiceTemplate.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.cboInvoiceTemplate.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cboInvoiceTemplate.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboInvoiceTemplate.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.cboInvoiceTemplate.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cboInvoiceTemplate.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeXP
        Me.cboInvoiceTemplate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboInvoiceTemplate.Location = New System.Drawing.Point(6, 43)
        Me.cboInvoiceTemplate.Name = "cboInvoiceTemplate"
        Me.cboInvoiceTemplate.Size = New System.Drawing.Size(242, 23)
        Me.cboInvoiceTemplate.TabIndex = 2
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(6, 23)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(89, 13)
        Me.Label72.TabIndex = 0
        Me.Label72.Text = "Invoice Template"
        '
        'UltraGroupBox43
        '
        Me.UltraGroupBox43.Controls.Add(Me.lblBalance)
        Me.UltraGroupBox43.Controls.Add(Me.Label73)
        Me.UltraGroupBox43.Controls.Add(Me.lbl120Days)
        Me.UltraGroupBox43.Controls.Add(Me.lbl90Days)
        Me.UltraGroupBox43.Controls.Add(Me.lbl60Days)
        Me.UltraGroupBox43.Controls.Add(Me.lbl30Days)
        Me.UltraGroupBox43.Controls.Add(Me.Label74)
        Me.UltraGroupBox43.Controls.Add(Me.Label75)
        Me.UltraGroupBox43.Controls.Add(Me.Label76)
        Me.UltraGroupBox43.Controls.Add(Me.Label77)
        Me.UltraGroupBox43.Location = New System.Drawing.Point(454, 78)
        Me.UltraGroupBox43.Name = "UltraGroupBox43"
        Me.UltraGroupBox43.Size = New System.Drawing.Size(254, 132)
        Me.UltraGroupBox43.TabIndex = 137
        Me.UltraGroupBox43.Text = "Account Status"
        '
        'lblBalance
        '
        Me.lblBalance.Location = New System.Drawing.Point(58, 104)
        Me.lblBalance.Name = "lblBalance"
        Me.lblBalance.Size = New System.Drawing.Size(190, 17)
        Me.lblBalance.TabIndex = 9
        Me.lblBalance.Text = "$0.00"
        Me.lblBalance.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(9, 104)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(52, 17)
        Me.Label73.TabIndex = 8
        Me.Label73.Text = "BAL:"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl120Days
        '
        Me.lbl120Days.Location = New System.Drawing.Point(58, 84)
        Me.lbl120Days.Name = "lbl120Days"
        Me.lbl120Days.Size = New System.Drawing.Size(190, 17)
        Me.lbl120Days.TabIndex = 7
        Me.lbl120Days.Text = "$0.00"
        Me.lbl120Days.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl90Days
        '
        Me.lbl90Days.Location = New System.Drawing.Point(58, 63)
        Me.lbl90Days.Name = "lbl90Days"
        Me.lbl90Days.Size = New System.Drawing.Size(190, 17)
        Me.lbl90Days.TabIndex = 6
        Me.lbl90Days.Text = "$0.00"
        Me.lbl90Days.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl60Days
        '
        Me.lbl60Days.Location = New System.Drawing.Point(58, 42)
        Me.lbl60Days.Name = "lbl60Days"
        Me.lbl60Days.Size = New System.Drawing.Size(190, 17)
        Me.lbl60Days.TabIndex = 5
        Me.lbl60Days.Text = "$0.00"
        Me.lbl60Days.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl30Days
        '
        Me.lbl30Days.Location = New System.Drawing.Point(58, 22)
        Me.lbl30Days.Name = "lbl30Days"
        Me.lbl30Days.Size = New System.Drawing.Size(190, 17)
        Me.lbl30Days.TabIndex = 4
        Me.lbl30Days.Text = "$0.00"
        Me.lbl30Days.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(9, 84)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(52, 17)
        Me.Label74.TabIndex = 3
        Me.Label74.Text = "90+:"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(6, 63)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(55, 17)
        Me.Label75.TabIndex = 2
        Me.Label75.Text = "60-90:"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(6, 42)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(55, 17)
        Me.Label76.TabIndex = 1
        Me.Label76.Text = "30-60:"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(9, 22)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(52, 17)
        Me.Label77.TabIndex = 0
        Me.Label77.Text = "1-30:"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(22, 370)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(96, 16)
        Me.Label78.TabIndex = 136
        Me.Label78.Text = "Website"
        '
        'txtCustConWebsite
        '
        Me.txtCustConWebsite.BackColor = System.Drawing.Color.White
        Me.txtCustConWebsite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustConWebsite.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustConWebsite.Location = New System.Drawing.Point(22, 386)
        Me.txtCustConWebsite.Name = "txtCustConWebsite"
        Me.txtCustConWebsite.Size = New System.Drawing.Size(426, 23)
        Me.txtCustConWebsite.TabIndex = 135
        '
        'txtCustConCell
        '
        Me.txtCustConCell.BackColor = System.Drawing.Color.White
        Me.txtCustConCell.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustConCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustConCell.Location = New System.Drawing.Point(296, 296)
        Me.txtCustConCell.Mask = "(999) 000-0000"
        Me.txtCustConCell.Name = "txtCustConCell"
        Me.txtCustConCell.Size = New System.Drawing.Size(152, 23)
        Me.txtCustConCell.TabIndex = 133
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.Black
        Me.Label79.Location = New System.Drawing.Point(296, 280)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(96, 16)
        Me.Label79.TabIndex = 134
        Me.Label79.Text = "Cell Number"
        '
        'txtCustConOffice
        '
        Me.txtCustConOffice.BackColor = System.Drawing.Color.White
        Me.txtCustConOffice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustConOffice.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustConOffice.Location = New System.Drawing.Point(160, 296)
        Me.txtCustConOffice.Mask = "(999) 000-0000"
        Me.txtCustConOffice.Name = "txtCustConOffice"
        Me.txtCustConOffice.Size = New System.Drawing.Size(132, 23)
        Me.txtCustConOffice.TabIndex = 124
        '
        'txtCustConPhone
        '
        Me.txtCustConPhone.BackColor = System.Drawing.Color.White
        Me.txtCustConPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustConPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustConPhone.Location = New System.Drawing.Point(22, 296)
        Me.txtCustConPhone.Mask = "(999) 000-0000"
        Me.txtCustConPhone.Name = "txtCustConPhone"
        Me.txtCustConPhone.Size = New System.Drawing.Size(132, 23)
        Me.txtCustConPhone.TabIndex = 123
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Black
        Me.Label80.Location = New System.Drawing.Point(160, 280)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(96, 16)
        Me.Label80.TabIndex = 132
        Me.Label80.Text = "Office Number"
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Black
        Me.Label81.Location = New System.Drawing.Point(24, 280)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(96, 16)
        Me.Label81.TabIndex = 131
        Me.Label81.Text = "Phone Number"
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.Black
        Me.Label82.Location = New System.Drawing.Point(22, 326)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(96, 16)
        Me.Label82.TabIndex = 130
        Me.Label82.Text = "Email Addr"
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.Black
        Me.Label83.Location = New System.Drawing.Point(360, 234)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(96, 16)
        Me.Label83.TabIndex = 129
        Me.Label83.Text = "Postal"
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Black
        Me.Label84.Location = New System.Drawing.Point(296, 234)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(40, 16)
        Me.Label84.TabIndex = 128
        Me.Label84.Text = "State"
        '
        'Label85
        '
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Black
        Me.Label85.Location = New System.Drawing.Point(22, 234)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(96, 16)
        Me.Label85.TabIndex = 127
        Me.Label85.Text = "City"
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.Black
        Me.Label86.Location = New System.Drawing.Point(22, 167)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(192, 16)
        Me.Label86.TabIndex = 126
        Me.Label86.Text = "Address"
        '
        'txtCustConEmail
        '
        Me.txtCustConEmail.BackColor = System.Drawing.Color.White
        Me.txtCustConEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustConEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustConEmail.Location = New System.Drawing.Point(22, 342)
        Me.txtCustConEmail.Name = "txtCustConEmail"
        Me.txtCustConEmail.Size = New System.Drawing.Size(426, 23)
        Me.txtCustConEmail.TabIndex = 125
        '
        'txtCustBillPostal
        '
        Me.txtCustBillPostal.BackColor = System.Drawing.Color.White
        Me.txtCustBillPostal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustBillPostal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustBillPostal.Location = New System.Drawing.Point(360, 250)
        Me.txtCustBillPostal.Name = "txtCustBillPostal"
        Me.txtCustBillPostal.Size = New System.Drawing.Size(88, 23)
        Me.txtCustBillPostal.TabIndex = 122
        '
        'txtCustBillState
        '
        Me.txtCustBillState.BackColor = System.Drawing.Color.White
        Me.txtCustBillState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustBillState.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustBillState.Location = New System.Drawing.Point(296, 250)
        Me.txtCustBillState.Name = "txtCustBillState"
        Me.txtCustBillState.Size = New System.Drawing.Size(56, 23)
        Me.txtCustBillState.TabIndex = 121
        '
        'txtCustBillCity
        '
        Me.txtCustBillCity.BackColor = System.Drawing.Color.White
        Me.txtCustBillCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustBillCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustBillCity.Location = New System.Drawing.Point(22, 250)
        Me.txtCustBillCity.Name = "txtCustBillCity"
        Me.txtCustBillCity.Size = New System.Drawing.Size(270, 23)
    End Sub

#End Region

End Class
