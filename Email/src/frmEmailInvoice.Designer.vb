<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEmailInvoice
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEmailInvoice))
        Dim HeaderStyle1 As PureComponents.EntrySet.Controls.HeaderStyle = New PureComponents.EntrySet.Controls.HeaderStyle()
        Dim HeaderBorderStyle1 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle()
        Dim HeaderBorderStyle2 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle()
        Dim HeaderBorderStyle3 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle()
        Dim HeaderBorderStyle4 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle()
        Me.pnHeader = New System.Windows.Forms.Panel()
        Me.Header1 = New PureComponents.EntrySet.Controls.Header()
        Me.pnMenu = New System.Windows.Forms.Panel()
        Me.tsFormMenu = New System.Windows.Forms.ToolStrip()
        Me.tsbEdit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbClose = New System.Windows.Forms.ToolStripButton()
        Me.pnMain = New System.Windows.Forms.Panel()
        Me.txtEmailInvoiceBody = New HTML_Editor.HTMLEditor()
        Me.cmdPreviewInvoice = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtEmailInvoiceAttachment = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtEmailInvoiceTo = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtEmailInvoiceSubject = New System.Windows.Forms.TextBox()
        Me.txtEmailInvoiceFrom = New System.Windows.Forms.TextBox()
        Me.pnHeader.SuspendLayout()
        Me.pnMenu.SuspendLayout()
        Me.tsFormMenu.SuspendLayout()
        Me.pnMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnHeader
        '
        Me.pnHeader.Controls.Add(Me.Header1)
        Me.pnHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnHeader.Location = New System.Drawing.Point(0, 0)
        Me.pnHeader.Name = "pnHeader"
        Me.pnHeader.Size = New System.Drawing.Size(552, 62)
        Me.pnHeader.TabIndex = 0
        '
        'Header1
        '
        Me.Header1.BackColor = System.Drawing.Color.Transparent
        Me.Header1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Header1.Image = CType(resources.GetObject("Header1.Image"), System.Drawing.Image)
        Me.Header1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Header1.Location = New System.Drawing.Point(0, 0)
        Me.Header1.Name = "Header1"
        Me.Header1.Size = New System.Drawing.Size(552, 62)
        HeaderBorderStyle1.Width = 3
        HeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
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
        HeaderStyle1.FillStyle = PureComponents.EntrySet.FillStyle.glass
        HeaderStyle1.Font = New System.Drawing.Font("Verdana", 12.75!, System.Drawing.FontStyle.Bold)
        HeaderStyle1.FontSubstring = New System.Drawing.Font("Verdana", 8.25!)
        Me.Header1.Style = HeaderStyle1
        Me.Header1.TabIndex = 2
        Me.Header1.Text = "Email Invoice"
        Me.Header1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnMenu
        '
        Me.pnMenu.Controls.Add(Me.tsFormMenu)
        Me.pnMenu.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnMenu.Location = New System.Drawing.Point(458, 62)
        Me.pnMenu.Name = "pnMenu"
        Me.pnMenu.Size = New System.Drawing.Size(94, 504)
        Me.pnMenu.TabIndex = 1
        '
        'tsFormMenu
        '
        Me.tsFormMenu.BackColor = System.Drawing.Color.Transparent
        Me.tsFormMenu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tsFormMenu.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsFormMenu.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.tsFormMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbEdit, Me.ToolStripSeparator2, Me.tsbClose})
        Me.tsFormMenu.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.tsFormMenu.Location = New System.Drawing.Point(0, 0)
        Me.tsFormMenu.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.tsFormMenu.Name = "tsFormMenu"
        Me.tsFormMenu.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.tsFormMenu.Size = New System.Drawing.Size(94, 504)
        Me.tsFormMenu.TabIndex = 3
        Me.tsFormMenu.Text = "ToolStrip1"
        '
        'tsbEdit
        '
        Me.tsbEdit.Image = CType(resources.GetObject("tsbEdit.Image"), System.Drawing.Image)
        Me.tsbEdit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbEdit.Name = "tsbEdit"
        Me.tsbEdit.Size = New System.Drawing.Size(92, 65)
        Me.tsbEdit.Text = "Send Email"
        Me.tsbEdit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbEdit.ToolTipText = "Send Email"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(92, 6)
        '
        'tsbClose
        '
        Me.tsbClose.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbClose.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbClose.Image = CType(resources.GetObject("tsbClose.Image"), System.Drawing.Image)
        Me.tsbClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Size = New System.Drawing.Size(92, 52)
        Me.tsbClose.Text = "Close Product Information"
        Me.tsbClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbClose.ToolTipText = "Close Email Invoice"
        '
        'pnMain
        '
        Me.pnMain.Controls.Add(Me.txtEmailInvoiceBody)
        Me.pnMain.Controls.Add(Me.cmdPreviewInvoice)
        Me.pnMain.Controls.Add(Me.Label2)
        Me.pnMain.Controls.Add(Me.txtEmailInvoiceAttachment)
        Me.pnMain.Controls.Add(Me.Label1)
        Me.pnMain.Controls.Add(Me.txtEmailInvoiceTo)
        Me.pnMain.Controls.Add(Me.Label19)
        Me.pnMain.Controls.Add(Me.Label17)
        Me.pnMain.Controls.Add(Me.Label18)
        Me.pnMain.Controls.Add(Me.txtEmailInvoiceSubject)
        Me.pnMain.Controls.Add(Me.txtEmailInvoiceFrom)
        Me.pnMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnMain.Location = New System.Drawing.Point(0, 62)
        Me.pnMain.Name = "pnMain"
        Me.pnMain.Size = New System.Drawing.Size(458, 504)
        Me.pnMain.TabIndex = 2
        '
        'txtEmailInvoiceBody
        '
        Me.txtEmailInvoiceBody.HTMLText = resources.GetString("txtEmailInvoiceBody.HTMLText")
        Me.txtEmailInvoiceBody.Location = New System.Drawing.Point(12, 121)
        Me.txtEmailInvoiceBody.Name = "txtEmailInvoiceBody"
        Me.txtEmailInvoiceBody.Size = New System.Drawing.Size(431, 286)
        Me.txtEmailInvoiceBody.TabIndex = 129
        '
        'cmdPreviewInvoice
        '
        Me.cmdPreviewInvoice.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdPreviewInvoice.Location = New System.Drawing.Point(349, 455)
        Me.cmdPreviewInvoice.Name = "cmdPreviewInvoice"
        Me.cmdPreviewInvoice.Size = New System.Drawing.Size(97, 41)
        Me.cmdPreviewInvoice.TabIndex = 128
        Me.cmdPreviewInvoice.Text = "Preview Invoice"
        Me.cmdPreviewInvoice.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(15, 410)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(173, 16)
        Me.Label2.TabIndex = 127
        Me.Label2.Text = "Invoice Attachment"
        '
        'txtEmailInvoiceAttachment
        '
        Me.txtEmailInvoiceAttachment.BackColor = System.Drawing.Color.White
        Me.txtEmailInvoiceAttachment.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmailInvoiceAttachment.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmailInvoiceAttachment.Location = New System.Drawing.Point(15, 426)
        Me.txtEmailInvoiceAttachment.Name = "txtEmailInvoiceAttachment"
        Me.txtEmailInvoiceAttachment.ReadOnly = True
        Me.txtEmailInvoiceAttachment.Size = New System.Drawing.Size(431, 23)
        Me.txtEmailInvoiceAttachment.TabIndex = 126
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(231, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(152, 16)
        Me.Label1.TabIndex = 125
        Me.Label1.Text = "Invoice To"
        '
        'txtEmailInvoiceTo
        '
        Me.txtEmailInvoiceTo.BackColor = System.Drawing.Color.White
        Me.txtEmailInvoiceTo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmailInvoiceTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmailInvoiceTo.Location = New System.Drawing.Point(231, 33)
        Me.txtEmailInvoiceTo.Name = "txtEmailInvoiceTo"
        Me.txtEmailInvoiceTo.Size = New System.Drawing.Size(213, 23)
        Me.txtEmailInvoiceTo.TabIndex = 124
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(11, 102)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(152, 16)
        Me.Label19.TabIndex = 123
        Me.Label19.Text = "Invoice Email Body"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(12, 60)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(173, 16)
        Me.Label17.TabIndex = 121
        Me.Label17.Text = "Invoice Subject"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(12, 17)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(152, 16)
        Me.Label18.TabIndex = 120
        Me.Label18.Text = "Invoice From"
        '
        'txtEmailInvoiceSubject
        '
        Me.txtEmailInvoiceSubject.BackColor = System.Drawing.Color.White
        Me.txtEmailInvoiceSubject.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmailInvoiceSubject.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmailInvoiceSubject.Location = New System.Drawing.Point(12, 76)
        Me.txtEmailInvoiceSubject.Name = "txtEmailInvoiceSubject"
        Me.txtEmailInvoiceSubject.Size = New System.Drawing.Size(431, 23)
        Me.txtEmailInvoiceSubject.TabIndex = 119
        '
        'txtEmailInvoiceFrom
        '
        Me.txtEmailInvoiceFrom.BackColor = System.Drawing.Color.White
        Me.txtEmailInvoiceFrom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmailInvoiceFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmailInvoiceFrom.Location = New System.Drawing.Point(12, 33)
        Me.txtEmailInvoiceFrom.Name = "txtEmailInvoiceFrom"
        Me.txtEmailInvoiceFrom.Size = New System.Drawing.Size(213, 23)
        Me.txtEmailInvoiceFrom.TabIndex = 118
        '
        'frmEmailInvoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(552, 566)
        Me.Controls.Add(Me.pnMain)
        Me.Controls.Add(Me.pnMenu)
        Me.Controls.Add(Me.pnHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmEmailInvoice"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmEmailInvoice"
        Me.pnHeader.ResumeLayout(False)
        Me.pnMenu.ResumeLayout(False)
        Me.pnMenu.PerformLayout()
        Me.tsFormMenu.ResumeLayout(False)
        Me.tsFormMenu.PerformLayout()
        Me.pnMain.ResumeLayout(False)
        Me.pnMain.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnHeader As System.Windows.Forms.Panel
    Friend WithEvents pnMenu As System.Windows.Forms.Panel
    Friend WithEvents pnMain As System.Windows.Forms.Panel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtEmailInvoiceSubject As System.Windows.Forms.TextBox
    Friend WithEvents Header1 As PureComponents.EntrySet.Controls.Header
    Friend WithEvents tsFormMenu As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtEmailInvoiceAttachment As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdPreviewInvoice As System.Windows.Forms.Button
    Friend WithEvents txtEmailInvoiceFrom As System.Windows.Forms.TextBox
    Friend WithEvents txtEmailInvoiceTo As System.Windows.Forms.TextBox
    Friend WithEvents txtEmailInvoiceBody As HTML_Editor.HTMLEditor

End Class
