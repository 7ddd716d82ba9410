Imports System.Windows.Forms
Imports Infragistics.Win.UltraWinGrid.ExcelExport
Imports ElmeZa.net.Invoices
Imports ElmeZa.net.Quotes
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win

Partial Class frmCustomerDetail
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomerDetail))
        Dim HeaderStyle2 As PureComponents.EntrySet.Controls.HeaderStyle = New PureComponents.EntrySet.Controls.HeaderStyle()
        Dim HeaderBorderStyle2 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle()
        Dim HeaderBorderStyle3 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle()
        Dim HeaderBorderStyle4 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle()
        Dim HeaderBorderStyle5 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle()
        Me.tsFormMenu.Size = New System.Drawing.Size(129, 604)
        Me.tsFormMenu.TabIndex = 2
        Me.tsFormMenu.Text = "ToolStrip1"
        '
        'tsbEdit
        '
        Me.tsbEdit.Image = CType(resources.GetObject("tsbEdit.Image"), System.Drawing.Image)
        Me.tsbEdit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbEdit.Name = "tsbEdit"
        Me.tsbEdit.Size = New System.Drawing.Size(127, 65)
        Me.tsbEdit.Text = "Add / Update Customer"
        Me.tsbEdit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbEdit.ToolTipText = "Add / Update Customer"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(127, 6)
        '
        'tsbReload
        '
        Me.tsbReload.Image = CType(resources.GetObject("tsbReload.Image"), System.Drawing.Image)
        Me.tsbReload.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbReload.Name = "tsbReload"
        Me.tsbReload.Size = New System.Drawing.Size(127, 65)
        Me.tsbReload.Text = "Reload Customer"
        Me.tsbReload.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbReload.ToolTipText = "Reload Customer"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(127, 6)
        '
        'tssbCustomerPrint
        '
        Me.tssbCustomerPrint.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiPrintCustomerStatement, Me.tsmiPrintCustomerInvoiceHistory})
        Me.tssbCustomerPrint.Image = Global.ElmeZa.net.My.Resources.Resources.printer
        Me.tssbCustomerPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tssbCustomerPrint.Name = "tssbCustomerPrint"
        Me.tssbCustomerPrint.Size = New System.Drawing.Size(127, 65)
        Me.tssbCustomerPrint.Text = "Customer Reporting"
        Me.tssbCustomerPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tssbCustomerPrint.ToolTipText = "Customer Reporting"
        '
        'tsmiPrintCustomerStatement
        '
        Me.tsmiPrintCustomerStatement.Name = "tsmiPrintCustomerStatement"
        Me.tsmiPrintCustomerStatement.Size = New System.Drawing.Size(209, 22)
        Me.tsmiPrintCustomerStatement.Text = "Print Customer Statement"
        '
        'tsmiPrintCustomerInvoiceHistory
        '
        Me.tsmiPrintCustomerInvoiceHistory.Name = "tsmiPrintCustomerInvoiceHistory"
        Me.tsmiPrintCustomerInvoiceHistory.Size = New System.Drawing.Size(209, 22)
        Me.tsmiPrintCustomerInvoiceHistory.Text = "Print Invoice History"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(127, 6)
        '
        'tsbEmailCustomer
        '
        Me.tsbEmailCustomer.Image = Global.ElmeZa.net.My.Resources.Resources.email
        Me.tsbEmailCustomer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbEmailCustomer.Name = "tsbEmailCustomer"
        Me.tsbEmailCustomer.Size = New System.Drawing.Size(127, 65)
        Me.tsbEmailCustomer.Text = "Email Customer"
        Me.tsbEmailCustomer.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbEmailCustomer.ToolTipText = "Email Customer"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(127, 6)
        '
        'tsbAddInvoice
        '
        Me.tsbAddInvoice.Image = Global.ElmeZa.net.My.Resources.Resources.shopping_cart_add
        Me.tsbAddInvoice.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAddInvoice.Name = "tsbAddInvoice"
        Me.tsbAddInvoice.Size = New System.Drawing.Size(127, 65)
        Me.tsbAddInvoice.Text = "Add New Invoice"
        Me.tsbAddInvoice.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbAddInvoice.ToolTipText = "Add New Invoice"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(127, 6)
        '
        'tsbAddQuote
        '
        Me.tsbAddQuote.Image = Global.ElmeZa.net.My.Resources.Resources.todo_list_add
        Me.tsbAddQuote.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAddQuote.Name = "tsbAddQuote"
        Me.tsbAddQuote.Size = New System.Drawing.Size(127, 65)
        Me.tsbAddQuote.Text = "Add New Quote"
        Me.tsbAddQuote.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbAddQuote.ToolTipText = "Add New Quote"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(127, 6)
        Me.ToolStripSeparator6.Visible = False
        '
        'tsbClose
        '
        Me.tsbClose.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbClose.Image = Global.ElmeZa.net.My.Resources.Resources._exit
        Me.tsbClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Size = New System.Drawing.Size(127, 65)
        Me.tsbClose.Text = "Close"
        Me.tsbClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbClose.ToolTipText = "Close"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.hdrCustomer)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(930, 61)
        Me.Panel1.TabIndex = 0
        '
        'hdrCustomer
        '
        Me.hdrCustomer.BackColor = System.Drawing.Color.Transparent
        Me.hdrCustomer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.hdrCustomer.Image = Global.ElmeZa.net.My.Resources.Resources.profile
        Me.hdrCustomer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.hdrCustomer.Location = New System.Drawing.Point(0, 0)
        Me.hdrCustomer.Name = "hdrCustomer"
        Me.hdrCustomer.Size = New System.Drawing.Size(930, 61)
        HeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        HeaderBorderStyle2.Width = 3
        HeaderStyle2.BorderBottom = HeaderBorderStyle2
        HeaderBorderStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle3.LineColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle3.Width = 0
        HeaderStyle2.BorderLeft = HeaderBorderStyle3
        HeaderBorderStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle4.LineColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle4.Width = 0
        HeaderStyle2.BorderRight = HeaderBorderStyle4
        HeaderBorderStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle5.LineColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle5.Width = 0
        HeaderStyle2.BorderTop = HeaderBorderStyle5
        HeaderStyle2.FadeColor = System.Drawing.Color.Gray
        HeaderStyle2.FillStyle = PureComponents.EntrySet.FillStyle.VerticalFade
        HeaderStyle2.Font = New System.Drawing.Font("Verdana", 12.75!, System.Drawing.FontStyle.Bold)
        HeaderStyle2.FontSubstring = New System.Drawing.Font("Verdana", 8.25!)
        Me.hdrCustomer.Style = HeaderStyle2
        Me.hdrCustomer.TabIndex = 1
        Me.hdrCustomer.Text = "Customer Detail"
        Me.hdrCustomer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmCustomerDetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(930, 673)
        Me.Controls.Add(Me.pnMain)
        Me.Name = "frmCustomerDetail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Customer Detail"
        Me.UltraTabPageControl7.ResumeLayout(False)
        Me.pnCustomerInvoices.ResumeLayout(False)
        CType(Me.ugInvoices, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnCustomerInvoiceOptions.ResumeLayout(False)
        Me.pnCustomerInvoiceOptions.PerformLayout()
        Me.tsInvoiceOptions.ResumeLayout(False)
        Me.tsInvoiceOptions.PerformLayout()
        Me.UltraTabPageControl9.ResumeLayout(False)
        Me.pnPayments.ResumeLayout(False)
        CType(Me.ugPayments, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnPaymentsLeft.ResumeLayout(False)
        Me.pnPaymentsLeft.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.UltraTabPageControl8.ResumeLayout(False)
        Me.pnGrid.ResumeLayout(False)
        CType(Me.ugQuoteResults, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.UltraTabPageControl10.ResumeLayout(False)
        CType(Me.ugCredits, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl11.ResumeLayout(False)
        CType(Me.ugRefunds, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl12.ResumeLayout(False)
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.UltraTabPageControl2.PerformLayout()
        CType(Me.ugbBillToInformation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ugbBillToInformation.ResumeLayout(False)
        Me.ugbBillToInformation.PerformLayout()
        CType(Me.ugbCustomerInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ugbCustomerInfo.ResumeLayout(False)
        Me.ugbCustomerInfo.PerformLayout()
        CType(Me.cboCustomerCategory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCustomerStatus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl4.ResumeLayout(False)
        Me.UltraTabPageControl4.PerformLayout()
        CType(Me.ugbShipToInformation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ugbShipToInformation.ResumeLayout(False)
        Me.ugbShipToInformation.PerformLayout()
        Me.UltraTabPageControl5.ResumeLayout(False)
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox1.ResumeLayout(False)
        Me.UltraGroupBox1.PerformLayout()
        CType(Me.lblBalance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl120Days, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl90Days, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl60Days, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl30Days, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox2.ResumeLayout(False)
        Me.UltraGroupBox2.PerformLayout()
        CType(Me.cboQuoteTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboExempt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPaymentType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPaymentTerms, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboInvoiceTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl3.ResumeLayout(False)
        CType(Me.UltraGroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox4.ResumeLayout(False)
        Me.UltraGroupBox4.PerformLayout()
        Me.UltraTabPageControl6.ResumeLayout(False)
        CType(Me.UltraGroupBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox5.ResumeLayout(False)
        Me.UltraGroupBox5.PerformLayout()
        CType(Me.UltraGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox3.ResumeLayout(False)
        Me.UltraGroupBox3.PerformLayout()
        Me.UltraTabPageControl1.ResumeLayout(False)
        CType(Me.ugCustomerSearch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnMain.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControl1.ResumeLayout(False)
        Me.pnCustomerInfoTabs.ResumeLayout(False)
        CType(Me.utcCustomers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utcCustomers.ResumeLayout(False)
        Me.pnMenu.ResumeLayout(False)
        Me.pnMenu.PerformLayout()
        Me.tsFormMenu.ResumeLayout(False)
        Me.tsFormMenu.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

End Class
