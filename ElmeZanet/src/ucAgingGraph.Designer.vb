Option Strict Off
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAgingGraph
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.ucAging = New Infragistics.Win.UltraWinChart.UltraChart
        CType(Me.ucAging, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ucAging
        '
        Me.ucAging.ChartType = Infragistics.UltraChart.Shared.Styles.ChartType.PieChart
        Me.ucAging.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucAging.Legend.Location = Infragistics.UltraChart.Shared.Styles.LegendLocation.Right
        Me.ucAging.Legend.Visible = True
        Me.ucAging.Location = New System.Drawing.Point(0, 0)
        Me.ucAging.Name = "ucAging"
        Me.ucAging.Size = New System.Drawing.Size(294, 296)
        Me.ucAging.TabIndex = 0
        Me.ucAging.TitleTop.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ucAging.TitleTop.HorizontalAlign = System.Drawing.StringAlignment.Center
        Me.ucAging.TitleTop.Text = "Customer Balances by Age"
        '
        'ucAgingGraph
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ucAging)
        Me.Name = "ucAgingGraph"
        Me.Size = New System.Drawing.Size(294, 296)
        CType(Me.ucAging, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents ucAging As Infragistics.Win.UltraWinChart.UltraChart

End Class
