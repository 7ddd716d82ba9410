Partial Class frmCompany
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCompany))
        Dim markStyle1 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle()
        Dim screenTip1 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip()
        Dim stickyLabel1 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel()
        Dim editBoxStyle1 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle()
        Dim controlProgressStyle1 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle()
        Dim markStyle2 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle()
        Dim markStyle3 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle()
        Dim screenTip2 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip()
        Dim stickyLabel2 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel()
        Dim editBoxStyle2 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle()
        Dim controlProgressStyle2 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle()
        '
        'editBoxLocation
        '
        Me.editBoxLocation.RightMark.Style = markStyle1
        Me.editBoxLocation.RightToLeft = System.Windows.Forms.RightToLeft.No
        screenTip1.BackColor = System.Drawing.Color.WhiteSmoke
        screenTip1.BorderColor = System.Drawing.Color.DarkGray
        screenTip1.FadeColor = System.Drawing.Color.White
        screenTip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        screenTip1.ForeColor = System.Drawing.Color.Black
        Me.editBoxLocation.ScreenTip = screenTip1
        Me.editBoxLocation.Size = New System.Drawing.Size(184, 20)
        stickyLabel1.LabelControl = Me.labelLocation
        Me.editBoxLocation.StickyLabel = stickyLabel1
        editBoxStyle1.BackColor = System.Drawing.Color.White
        editBoxStyle1.BorderColor = System.Drawing.Color.SteelBlue
        editBoxStyle1.FadeColor = System.Drawing.Color.AliceBlue
        editBoxStyle1.FillStyle = PureComponents.EntrySet.FillStyle.GradientVertical
        editBoxStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        controlProgressStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        controlProgressStyle1.FadeColor = System.Drawing.Color.White
        editBoxStyle1.ProgressStyle = controlProgressStyle1
        Me.editBoxLocation.Style = editBoxStyle1
        Me.editBoxLocation.TabIndex = 1
        '
        'editBox15
        '
        Me.editBox15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.editBox15.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.editBox15.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.editBox15.Description = Nothing
        Me.editBox15.HintText = ""
        Me.editBox15.LeftMark.Style = markStyle2
        Me.editBox15.Location = New System.Drawing.Point(76, 12)
        Me.editBox15.Name = "editBox15"
        Me.editBox15.RightMark.Style = markStyle3
        Me.editBox15.RightToLeft = System.Windows.Forms.RightToLeft.No
        screenTip2.BackColor = System.Drawing.Color.WhiteSmoke
        screenTip2.BorderColor = System.Drawing.Color.DarkGray
        screenTip2.FadeColor = System.Drawing.Color.White
        screenTip2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        screenTip2.ForeColor = System.Drawing.Color.Black
        Me.editBox15.ScreenTip = screenTip2
        Me.editBox15.Size = New System.Drawing.Size(184, 20)
        stickyLabel2.LabelControl = Me.labelAssignedTo
        Me.editBox15.StickyLabel = stickyLabel2
        editBoxStyle2.BackColor = System.Drawing.Color.White
        editBoxStyle2.BorderColor = System.Drawing.Color.SteelBlue
        editBoxStyle2.FadeColor = System.Drawing.Color.AliceBlue
        editBoxStyle2.FillStyle = PureComponents.EntrySet.FillStyle.GradientVertical
        editBoxStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        controlProgressStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        controlProgressStyle2.FadeColor = System.Drawing.Color.White
        editBoxStyle2.ProgressStyle = controlProgressStyle2
        Me.editBox15.Style = editBoxStyle2
        Me.editBox15.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.tsCustomers)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Location = New System.Drawing.Point(526, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(82, 403)
        Me.Panel2.TabIndex = 0
        '
        'tsCustomers
        '
        Me.tsCustomers.BackColor = System.Drawing.Color.Transparent
        Me.tsCustomers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tsCustomers.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsCustomers.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.tsCustomers.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripSeparator6, Me.ToolStripButton2, Me.ToolStripSeparator7, Me.ToolStripButton3, Me.ToolStripSeparator9, Me.ToolStripButton4, Me.ToolStripSeparator10, Me.ToolStripButton5, Me.ToolStripSeparator11, Me.ToolStripButton6, Me.ToolStripButton7, Me.ToolStripSeparator12, Me.ToolStripButton8})
        Me.tsCustomers.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.tsCustomers.Location = New System.Drawing.Point(0, 0)
        Me.tsCustomers.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.tsCustomers.Name = "tsCustomers"
        Me.tsCustomers.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.tsCustomers.Size = New System.Drawing.Size(80, 401)
        Me.tsCustomers.TabIndex = 3
        Me.tsCustomers.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(78, 52)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        Me.ToolStripButton1.ToolTipText = "Add New Record"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(78, 6)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(78, 52)
        Me.ToolStripButton2.Text = "ToolStripButton2"
        Me.ToolStripButton2.ToolTipText = "Edit Record"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(78, 6)
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(78, 52)
        Me.ToolStripButton3.Text = "ToolStripButton3"
        Me.ToolStripButton3.ToolTipText = "Delete Record"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(78, 6)
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(78, 52)
        Me.ToolStripButton4.Text = "ToolStripButton4"
        Me.ToolStripButton4.ToolTipText = "Reload Records"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(78, 6)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(78, 52)
        Me.ToolStripButton5.Text = "ToolStripButton5"
        Me.ToolStripButton5.ToolTipText = "Search Records"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(78, 6)
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(78, 52)
        Me.ToolStripButton6.Text = "ToolStripButton6"
        Me.ToolStripButton6.ToolTipText = "View Profile"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.Image = Global.ElmeZa.net.My.Resources.Resources._exit
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(52, 52)
        Me.ToolStripButton7.Text = "ToolStripButton10"
        Me.ToolStripButton7.ToolTipText = "Close Form"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(90, 6)
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton8.Image = Global.ElmeZa.net.My.Resources.Resources.info
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(52, 52)
        Me.ToolStripButton8.Text = "ToolStripButton9"
        Me.ToolStripButton8.ToolTipText = "Help"
        '
        'c1r
        '
        Me.c1r.ReportDefinition = resources.GetString("c1r.ReportDefinition")
        Me.c1r.ReportName = ""
        '
        'frmCompany
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 623)
        Me.Controls.Add(Me.pnMain)
        Me.Name = "frmCompany"
        Me.Text = "Company Dashboard"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.UltraTabPageControl8.ResumeLayout(False)
        Me.pnDashFill.ResumeLayout(False)
        CType(Me.utpDashBoard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utpDashBoard.ResumeLayout(False)
        Me.pnDashRight.ResumeLayout(False)
        Me.pnDashRight.PerformLayout()
        Me.tsDashGrids.ResumeLayout(False)
        Me.tsDashGrids.PerformLayout()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.pnCustomersMain.ResumeLayout(False)
        Me.pnCustomerResults.ResumeLayout(False)
        CType(Me.ugCustomerSearch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnCustomerCategories.ResumeLayout(False)
        CType(Me.UltraGroupBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox5.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        CType(Me.ugCustomerCategories, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.pnCustomersTop.ResumeLayout(False)
        CType(Me.UltraGroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox4.ResumeLayout(False)
        CType(Me.UltraGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox3.ResumeLayout(False)
        Me.UltraGroupBox3.PerformLayout()
        CType(Me.UltraCombo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox2.ResumeLayout(False)
        Me.UltraGroupBox2.PerformLayout()
        CType(Me.lblBalance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl120Days, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl90Days, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl60Days, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl30Days, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox1.ResumeLayout(False)
        Me.UltraGroupBox1.PerformLayout()
        CType(Me.cboCustomerResults, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCustomerSearchType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCustomerSearchField, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnCustomerMenu.ResumeLayout(False)
        Me.pnCustomerMenu.PerformLayout()
        Me.tsFormMenu.ResumeLayout(False)
        Me.tsFormMenu.PerformLayout()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.pnProductResults.ResumeLayout(False)
        CType(Me.ugProductResults, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnProductCategories.ResumeLayout(False)
        CType(Me.ugbProductCategories, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ugbProductCategories.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        CType(Me.ugProductCategories, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.pnProductDetails.ResumeLayout(False)
        CType(Me.UltraGroupBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox7.ResumeLayout(False)
        Me.UltraGroupBox7.PerformLayout()
        CType(Me.UltraCombo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ugbProductDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ugbProductDetails.ResumeLayout(False)
        Me.ugbProductDetails.PerformLayout()
        CType(Me.lblProductCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblProductPrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ugbProductSearch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ugbProductSearch.ResumeLayout(False)
        Me.ugbProductSearch.PerformLayout()
        CType(Me.cboProductResults, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboProductSearchType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboProductSearchField, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnProductsMenu.ResumeLayout(False)
        Me.pnProductsMenu.PerformLayout()
        Me.tsProducts.ResumeLayout(False)
        Me.tsProducts.PerformLayout()
        Me.UltraTabPageControl4.ResumeLayout(False)
        Me.pnInvoiceMain.ResumeLayout(False)
        CType(Me.ugInvoiceResults, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnInvoiceFooter.ResumeLayout(False)
        CType(Me.ugInvoiceItemsResults, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnInvoiceHeader.ResumeLayout(False)
        CType(Me.UltraGroupBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox6.ResumeLayout(False)
        Me.UltraGroupBox6.PerformLayout()
        CType(Me.UltraCombo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox8.ResumeLayout(False)
        Me.UltraGroupBox8.PerformLayout()
        CType(Me.lblInvoiceCustomerBalance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblInvoiceBalance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblInvoiceTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox9.ResumeLayout(False)
        Me.UltraGroupBox9.PerformLayout()
        CType(Me.cboInvoiceResults, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboInvoiceSearchType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboInvoiceSearchField, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnInvoiceMenu.ResumeLayout(False)
        Me.pnInvoiceMenu.PerformLayout()
        Me.tsInvoice.ResumeLayout(False)
        Me.tsInvoice.PerformLayout()
        Me.UltraTabPageControl5.ResumeLayout(False)
        Me.pnQuoteMain.ResumeLayout(False)
        CType(Me.ugQuoteResults, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnQuoteFooter.ResumeLayout(False)
        CType(Me.ugQuoteItemsResults, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnQuoteHeader.ResumeLayout(False)
        CType(Me.UltraGroupBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox13.ResumeLayout(False)
        Me.UltraGroupBox13.PerformLayout()
        CType(Me.UltraCombo4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox14.ResumeLayout(False)
        Me.UltraGroupBox14.PerformLayout()
        CType(Me.lblQuoteTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox15.ResumeLayout(False)
        Me.UltraGroupBox15.PerformLayout()
        CType(Me.cboQuoteResults, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboQuoteSearchType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboQuoteSearchField, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnQuoteMenu.ResumeLayout(False)
        Me.pnQuoteMenu.PerformLayout()
        Me.tsQuote.ResumeLayout(False)
        Me.tsQuote.PerformLayout()
        Me.UltraTabPageControl7.ResumeLayout(False)
        Me.pnReportPreview.ResumeLayout(False)
        CType(Me.c1ppv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnReportsTop.ResumeLayout(False)
        CType(Me.UltraGroupBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox12.ResumeLayout(False)
        Me.UltraGroupBox12.PerformLayout()
        CType(Me.cboReportCategory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtToDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFromDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox11.ResumeLayout(False)
        CType(Me.UltraGroupBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox10.ResumeLayout(False)
        Me.UltraGroupBox10.PerformLayout()
        CType(Me.cboReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labelDepreciation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labelBookValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labelCost2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labelRemainingLife, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labelDepreciationLife, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labelDateDue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labelCheckInDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labelDaysUntilDue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labelCheckOutDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labelLocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labelAssignedTo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnMain.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.utcDashboard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utcDashboard.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TabPageDepreciated.ResumeLayout(False)
        CType(Me.editBoxDepreciation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editBoxBookValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editBoxCost2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editBoxRemainingLife, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editBoxDepreciationLife, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageLoanedTo.ResumeLayout(False)
        CType(Me.editBoxDateDue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datePickerCheckInDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editBoxDaysUntilDue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datePickerCheckOutDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editBoxLocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editBox15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.tsCustomers.ResumeLayout(False)
        Me.tsCustomers.PerformLayout()
        CType(Me.c1r, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
