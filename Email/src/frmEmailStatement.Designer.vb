<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEmailStatement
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Header1 = New PureComponents.EntrySet.Controls.Header()
        Me.tsFormMenu = New System.Windows.Forms.ToolStrip()
        Me.tsbEdit = New System.Windows.Forms.ToolStripButton()
        Me.tsbClose = New System.Windows.Forms.ToolStripButton()
        Me.pnMain = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtEmailStatementFrom = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtEmailStatementTo = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtEmailStatementSubject = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtEmailStatementBody = New HTML_Editor.HTMLEditor()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtEmailStatementAttachment = New System.Windows.Forms.TextBox()
        Me.cmdPreviewStatement = New System.Windows.Forms.Button()
        Me.tsFormMenu.SuspendLayout()
        Me.pnMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'Header1
        '
        Me.Header1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Header1.Name = "Header1"
        Me.Header1.Size = New System.Drawing.Size(458, 37)
        Me.Header1.Text = "Email Statement"
        '
        'tsFormMenu
        '
        Me.tsFormMenu.Dock = System.Windows.Forms.DockStyle.Right
        Me.tsFormMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbEdit, Me.tsbClose})
        Me.tsFormMenu.Name = "tsFormMenu"
        Me.tsFormMenu.Text = "ToolStrip1"
        '
        'tsbEdit
        '
        Me.tsbEdit.Name = "tsbEdit"
        Me.tsbEdit.Text = "Send Email"
        '
        'tsbClose
        '
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Text = "Close"
        '
        'pnMain
        '
        Me.pnMain.Controls.Add(Me.cmdPreviewStatement)
        Me.pnMain.Controls.Add(Me.txtEmailStatementAttachment)
        Me.pnMain.Controls.Add(Me.Label2)
        Me.pnMain.Controls.Add(Me.txtEmailStatementBody)
        Me.pnMain.Controls.Add(Me.Label19)
        Me.pnMain.Controls.Add(Me.txtEmailStatementSubject)
        Me.pnMain.Controls.Add(Me.Label17)
        Me.pnMain.Controls.Add(Me.txtEmailStatementTo)
        Me.pnMain.Controls.Add(Me.Label1)
        Me.pnMain.Controls.Add(Me.txtEmailStatementFrom)
        Me.pnMain.Controls.Add(Me.Label18)
        Me.pnMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnMain.Name = "pnMain"
        '
        Me.Label18.Location = New System.Drawing.Point(12, 17)
        Me.Label18.Size = New System.Drawing.Size(152, 16)
        Me.Label18.Text = "Statement From"
        Me.txtEmailStatementFrom.Location = New System.Drawing.Point(12, 33)
        Me.txtEmailStatementFrom.Name = "txtEmailStatementFrom"
        Me.txtEmailStatementFrom.Size = New System.Drawing.Size(213, 23)
        Me.Label1.Location = New System.Drawing.Point(231, 17)
        Me.Label1.Size = New System.Drawing.Size(152, 16)
        Me.Label1.Text = "Statement To"
        Me.txtEmailStatementTo.Location = New System.Drawing.Point(231, 33)
        Me.txtEmailStatementTo.Name = "txtEmailStatementTo"
        Me.txtEmailStatementTo.Size = New System.Drawing.Size(213, 23)
        Me.Label17.Location = New System.Drawing.Point(12, 60)
        Me.Label17.Size = New System.Drawing.Size(173, 16)
        Me.Label17.Text = "Statement Subject"
        Me.txtEmailStatementSubject.Location = New System.Drawing.Point(12, 76)
        Me.txtEmailStatementSubject.Name = "txtEmailStatementSubject"
        Me.txtEmailStatementSubject.Size = New System.Drawing.Size(431, 23)
        Me.Label19.Location = New System.Drawing.Point(11, 102)
        Me.Label19.Size = New System.Drawing.Size(152, 16)
        Me.Label19.Text = "Statement Email Body"
        Me.txtEmailStatementBody.Location = New System.Drawing.Point(12, 121)
        Me.txtEmailStatementBody.Name = "txtEmailStatementBody"
        Me.txtEmailStatementBody.Size = New System.Drawing.Size(431, 286)
        Me.Label2.Location = New System.Drawing.Point(15, 410)
        Me.Label2.Size = New System.Drawing.Size(173, 16)
        Me.Label2.Text = "Statement Attachment"
        Me.txtEmailStatementAttachment.Location = New System.Drawing.Point(15, 426)
        Me.txtEmailStatementAttachment.Name = "txtEmailStatementAttachment"
        Me.txtEmailStatementAttachment.ReadOnly = True
        Me.txtEmailStatementAttachment.Size = New System.Drawing.Size(431, 23)
        Me.cmdPreviewStatement.Location = New System.Drawing.Point(349, 455)
        Me.cmdPreviewStatement.Name = "cmdPreviewStatement"
        Me.cmdPreviewStatement.Size = New System.Drawing.Size(97, 41)
        Me.cmdPreviewStatement.Text = "Preview Statement"
        '
        'frmEmailStatement
        '
        Me.ClientSize = New System.Drawing.Size(552, 566)
        Me.Controls.Add(Me.pnMain)
        Me.Controls.Add(Me.tsFormMenu)
        Me.Controls.Add(Me.Header1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmEmailStatement"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmEmailStatement"
        Me.tsFormMenu.ResumeLayout(False)
        Me.tsFormMenu.PerformLayout()
        Me.pnMain.ResumeLayout(False)
        Me.pnMain.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents Header1 As PureComponents.EntrySet.Controls.Header
    Friend WithEvents tsFormMenu As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents pnMain As System.Windows.Forms.Panel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtEmailStatementFrom As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtEmailStatementTo As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtEmailStatementSubject As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtEmailStatementBody As HTML_Editor.HTMLEditor
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtEmailStatementAttachment As System.Windows.Forms.TextBox
    Friend WithEvents cmdPreviewStatement As System.Windows.Forms.Button
End Class
