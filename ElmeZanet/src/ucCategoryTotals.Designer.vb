Option Strict Off
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucCategoryTotals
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim PaintElement1 As Infragistics.UltraChart.Resources.Appearance.PaintElement = New Infragistics.UltraChart.Resources.Appearance.PaintElement
        Dim GradientEffect1 As Infragistics.UltraChart.Resources.Appearance.GradientEffect = New Infragistics.UltraChart.Resources.Appearance.GradientEffect
        Dim PieChartAppearance1 As Infragistics.UltraChart.Resources.Appearance.PieChartAppearance = New Infragistics.UltraChart.Resources.Appearance.PieChartAppearance
        Dim ChartTextAppearance1 As Infragistics.UltraChart.Resources.Appearance.ChartTextAppearance = New Infragistics.UltraChart.Resources.Appearance.ChartTextAppearance
        Me.ucCategories = New Infragistics.Win.UltraWinChart.UltraChart
        CType(Me.ucCategories, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ucCategories
        '
        Me.ucCategories.ChartType = Infragistics.UltraChart.Shared.Styles.ChartType.PieChart
        Me.ucCategories.Axis.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(220, Byte), Integer))
        PaintElement1.ElementType = Infragistics.UltraChart.Shared.Styles.PaintElementType.None
        PaintElement1.Fill = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.ucCategories.Axis.PE = PaintElement1
        Me.ucCategories.Axis.X.Labels.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.ucCategories.Axis.X.Labels.FontColor = System.Drawing.Color.DimGray
        Me.ucCategories.Axis.X.Labels.HorizontalAlign = System.Drawing.StringAlignment.Near
        Me.ucCategories.Axis.X.Labels.ItemFormatString = "<ITEM_LABEL>"
        Me.ucCategories.Axis.X.Labels.Layout.Behavior = Infragistics.UltraChart.Shared.Styles.AxisLabelLayoutBehaviors.Auto
        Me.ucCategories.Axis.X.Labels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.Horizontal
        Me.ucCategories.Axis.X.Labels.SeriesLabels.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.ucCategories.Axis.X.Labels.SeriesLabels.FontColor = System.Drawing.Color.DimGray
        Me.ucCategories.Axis.X.Labels.SeriesLabels.FormatString = ""
        Me.ucCategories.Axis.X.Labels.SeriesLabels.HorizontalAlign = System.Drawing.StringAlignment.Near
        Me.ucCategories.Axis.X.Labels.SeriesLabels.Layout.Behavior = Infragistics.UltraChart.Shared.Styles.AxisLabelLayoutBehaviors.Auto
        Me.ucCategories.Axis.X.Labels.SeriesLabels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.Horizontal
        Me.ucCategories.Axis.X.Labels.SeriesLabels.VerticalAlign = System.Drawing.StringAlignment.Center
        Me.ucCategories.Axis.X.Labels.VerticalAlign = System.Drawing.StringAlignment.Center
        Me.ucCategories.Axis.X.LineThickness = 1
        Me.ucCategories.Axis.X.MajorGridLines.AlphaLevel = CType(255, Byte)
        Me.ucCategories.Axis.X.MajorGridLines.Color = System.Drawing.Color.Gainsboro
        Me.ucCategories.Axis.X.MajorGridLines.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Solid
        Me.ucCategories.Axis.X.MajorGridLines.Visible = True
        Me.ucCategories.Axis.X.MinorGridLines.AlphaLevel = CType(255, Byte)
        Me.ucCategories.Axis.X.MinorGridLines.Color = System.Drawing.Color.LightGray
        Me.ucCategories.Axis.X.MinorGridLines.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Solid
        Me.ucCategories.Axis.X.MinorGridLines.Visible = False
        Me.ucCategories.Axis.X.TickmarkStyle = Infragistics.UltraChart.Shared.Styles.AxisTickStyle.Smart
        Me.ucCategories.Axis.X.Visible = True
        Me.ucCategories.Axis.X2.Labels.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.ucCategories.Axis.X2.Labels.FontColor = System.Drawing.Color.Gray
        Me.ucCategories.Axis.X2.Labels.HorizontalAlign = System.Drawing.StringAlignment.Near
        Me.ucCategories.Axis.X2.Labels.ItemFormatString = ""
        Me.ucCategories.Axis.X2.Labels.Layout.Behavior = Infragistics.UltraChart.Shared.Styles.AxisLabelLayoutBehaviors.Auto
        Me.ucCategories.Axis.X2.Labels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.Horizontal
        Me.ucCategories.Axis.X2.Labels.SeriesLabels.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.ucCategories.Axis.X2.Labels.SeriesLabels.FontColor = System.Drawing.Color.Gray
        Me.ucCategories.Axis.X2.Labels.SeriesLabels.FormatString = ""
        Me.ucCategories.Axis.X2.Labels.SeriesLabels.HorizontalAlign = System.Drawing.StringAlignment.Near
        Me.ucCategories.Axis.X2.Labels.SeriesLabels.Layout.Behavior = Infragistics.UltraChart.Shared.Styles.AxisLabelLayoutBehaviors.Auto
        Me.ucCategories.Axis.X2.Labels.SeriesLabels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.Horizontal
        Me.ucCategories.Axis.X2.Labels.SeriesLabels.VerticalAlign = System.Drawing.StringAlignment.Center
        Me.ucCategories.Axis.X2.Labels.VerticalAlign = System.Drawing.StringAlignment.Center
        Me.ucCategories.Axis.X2.Labels.Visible = False
        Me.ucCategories.Axis.X2.LineThickness = 1
        Me.ucCategories.Axis.X2.MajorGridLines.AlphaLevel = CType(255, Byte)
        Me.ucCategories.Axis.X2.MajorGridLines.Color = System.Drawing.Color.Gainsboro
        Me.ucCategories.Axis.X2.MajorGridLines.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Solid
        Me.ucCategories.Axis.X2.MajorGridLines.Visible = True
        Me.ucCategories.Axis.X2.MinorGridLines.AlphaLevel = CType(255, Byte)
        Me.ucCategories.Axis.X2.MinorGridLines.Color = System.Drawing.Color.LightGray
        Me.ucCategories.Axis.X2.MinorGridLines.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Solid
        Me.ucCategories.Axis.X2.MinorGridLines.Visible = False
        Me.ucCategories.Axis.X2.TickmarkStyle = Infragistics.UltraChart.Shared.Styles.AxisTickStyle.Smart
        Me.ucCategories.Axis.X2.Visible = False
        Me.ucCategories.Axis.Y.Labels.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.ucCategories.Axis.Y.Labels.FontColor = System.Drawing.Color.DimGray
        Me.ucCategories.Axis.Y.Labels.HorizontalAlign = System.Drawing.StringAlignment.Near
        Me.ucCategories.Axis.Y.Labels.ItemFormatString = "<DATA_VALUE:00.##>"
        Me.ucCategories.Axis.Y.Labels.Layout.Behavior = Infragistics.UltraChart.Shared.Styles.AxisLabelLayoutBehaviors.Auto
        Me.ucCategories.Axis.Y.Labels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.Horizontal
        Me.ucCategories.Axis.Y.Labels.SeriesLabels.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.ucCategories.Axis.Y.Labels.SeriesLabels.FontColor = System.Drawing.Color.DimGray
        Me.ucCategories.Axis.Y.Labels.SeriesLabels.FormatString = ""
        Me.ucCategories.Axis.Y.Labels.SeriesLabels.HorizontalAlign = System.Drawing.StringAlignment.Near
        Me.ucCategories.Axis.Y.Labels.SeriesLabels.Layout.Behavior = Infragistics.UltraChart.Shared.Styles.AxisLabelLayoutBehaviors.Auto
        Me.ucCategories.Axis.Y.Labels.SeriesLabels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.Horizontal
        Me.ucCategories.Axis.Y.Labels.SeriesLabels.VerticalAlign = System.Drawing.StringAlignment.Center
        Me.ucCategories.Axis.Y.Labels.VerticalAlign = System.Drawing.StringAlignment.Center
        Me.ucCategories.Axis.Y.LineThickness = 1
        Me.ucCategories.Axis.Y.MajorGridLines.AlphaLevel = CType(255, Byte)
        Me.ucCategories.Axis.Y.MajorGridLines.Color = System.Drawing.Color.Gainsboro
        Me.ucCategories.Axis.Y.MajorGridLines.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Solid
        Me.ucCategories.Axis.Y.MajorGridLines.Visible = True
        Me.ucCategories.Axis.Y.MinorGridLines.AlphaLevel = CType(255, Byte)
        Me.ucCategories.Axis.Y.MinorGridLines.Color = System.Drawing.Color.LightGray
        Me.ucCategories.Axis.Y.MinorGridLines.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Solid
        Me.ucCategories.Axis.Y.MinorGridLines.Visible = False
        Me.ucCategories.Axis.Y.TickmarkInterval = 10
        Me.ucCategories.Axis.Y.TickmarkStyle = Infragistics.UltraChart.Shared.Styles.AxisTickStyle.Smart
        Me.ucCategories.Axis.Y.Visible = True
        Me.ucCategories.Axis.Y2.Labels.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.ucCategories.Axis.Y2.Labels.FontColor = System.Drawing.Color.Gray
        Me.ucCategories.Axis.Y2.Labels.HorizontalAlign = System.Drawing.StringAlignment.Near
        Me.ucCategories.Axis.Y2.Labels.ItemFormatString = ""
        Me.ucCategories.Axis.Y2.Labels.Layout.Behavior = Infragistics.UltraChart.Shared.Styles.AxisLabelLayoutBehaviors.Auto
        Me.ucCategories.Axis.Y2.Labels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.Horizontal
        Me.ucCategories.Axis.Y2.Labels.SeriesLabels.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.ucCategories.Axis.Y2.Labels.SeriesLabels.FontColor = System.Drawing.Color.Gray
        Me.ucCategories.Axis.Y2.Labels.SeriesLabels.FormatString = ""
        Me.ucCategories.Axis.Y2.Labels.SeriesLabels.HorizontalAlign = System.Drawing.StringAlignment.Near
        Me.ucCategories.Axis.Y2.Labels.SeriesLabels.Layout.Behavior = Infragistics.UltraChart.Shared.Styles.AxisLabelLayoutBehaviors.Auto
        Me.ucCategories.Axis.Y2.Labels.SeriesLabels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.Horizontal
        Me.ucCategories.Axis.Y2.Labels.SeriesLabels.VerticalAlign = System.Drawing.StringAlignment.Center
        Me.ucCategories.Axis.Y2.Labels.VerticalAlign = System.Drawing.StringAlignment.Center
        Me.ucCategories.Axis.Y2.Labels.Visible = False
        Me.ucCategories.Axis.Y2.LineThickness = 1
        Me.ucCategories.Axis.Y2.MajorGridLines.AlphaLevel = CType(255, Byte)
        Me.ucCategories.Axis.Y2.MajorGridLines.Color = System.Drawing.Color.Gainsboro
        Me.ucCategories.Axis.Y2.MajorGridLines.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Solid
        Me.ucCategories.Axis.Y2.MajorGridLines.Visible = True
        Me.ucCategories.Axis.Y2.MinorGridLines.AlphaLevel = CType(255, Byte)
        Me.ucCategories.Axis.Y2.MinorGridLines.Color = System.Drawing.Color.LightGray
        Me.ucCategories.Axis.Y2.MinorGridLines.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Solid
        Me.ucCategories.Axis.Y2.MinorGridLines.Visible = False
        Me.ucCategories.Axis.Y2.TickmarkInterval = 10
        Me.ucCategories.Axis.Y2.TickmarkStyle = Infragistics.UltraChart.Shared.Styles.AxisTickStyle.Smart
        Me.ucCategories.Axis.Y2.Visible = False
        Me.ucCategories.Axis.Z.Labels.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.ucCategories.Axis.Z.Labels.FontColor = System.Drawing.Color.DimGray
        Me.ucCategories.Axis.Z.Labels.HorizontalAlign = System.Drawing.StringAlignment.Near
        Me.ucCategories.Axis.Z.Labels.ItemFormatString = ""
        Me.ucCategories.Axis.Z.Labels.Layout.Behavior = Infragistics.UltraChart.Shared.Styles.AxisLabelLayoutBehaviors.Auto
        Me.ucCategories.Axis.Z.Labels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.Horizontal
        Me.ucCategories.Axis.Z.Labels.SeriesLabels.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.ucCategories.Axis.Z.Labels.SeriesLabels.FontColor = System.Drawing.Color.DimGray
        Me.ucCategories.Axis.Z.Labels.SeriesLabels.HorizontalAlign = System.Drawing.StringAlignment.Near
        Me.ucCategories.Axis.Z.Labels.SeriesLabels.Layout.Behavior = Infragistics.UltraChart.Shared.Styles.AxisLabelLayoutBehaviors.Auto
        Me.ucCategories.Axis.Z.Labels.SeriesLabels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.Horizontal
        Me.ucCategories.Axis.Z.Labels.SeriesLabels.VerticalAlign = System.Drawing.StringAlignment.Center
        Me.ucCategories.Axis.Z.Labels.VerticalAlign = System.Drawing.StringAlignment.Center
        Me.ucCategories.Axis.Z.Labels.Visible = False
        Me.ucCategories.Axis.Z.LineThickness = 1
        Me.ucCategories.Axis.Z.MajorGridLines.AlphaLevel = CType(255, Byte)
        Me.ucCategories.Axis.Z.MajorGridLines.Color = System.Drawing.Color.Gainsboro
        Me.ucCategories.Axis.Z.MajorGridLines.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Solid
        Me.ucCategories.Axis.Z.MajorGridLines.Visible = True
        Me.ucCategories.Axis.Z.MinorGridLines.AlphaLevel = CType(255, Byte)
        Me.ucCategories.Axis.Z.MinorGridLines.Color = System.Drawing.Color.LightGray
        Me.ucCategories.Axis.Z.MinorGridLines.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Solid
        Me.ucCategories.Axis.Z.MinorGridLines.Visible = False
        Me.ucCategories.Axis.Z.TickmarkStyle = Infragistics.UltraChart.Shared.Styles.AxisTickStyle.Smart
        Me.ucCategories.Axis.Z.Visible = False
        Me.ucCategories.Axis.Z2.Labels.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.ucCategories.Axis.Z2.Labels.FontColor = System.Drawing.Color.Gray
        Me.ucCategories.Axis.Z2.Labels.HorizontalAlign = System.Drawing.StringAlignment.Near
        Me.ucCategories.Axis.Z2.Labels.ItemFormatString = ""
        Me.ucCategories.Axis.Z2.Labels.Layout.Behavior = Infragistics.UltraChart.Shared.Styles.AxisLabelLayoutBehaviors.Auto
        Me.ucCategories.Axis.Z2.Labels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.Horizontal
        Me.ucCategories.Axis.Z2.Labels.SeriesLabels.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.ucCategories.Axis.Z2.Labels.SeriesLabels.FontColor = System.Drawing.Color.Gray
        Me.ucCategories.Axis.Z2.Labels.SeriesLabels.HorizontalAlign = System.Drawing.StringAlignment.Near
        Me.ucCategories.Axis.Z2.Labels.SeriesLabels.Layout.Behavior = Infragistics.UltraChart.Shared.Styles.AxisLabelLayoutBehaviors.Auto
        Me.ucCategories.Axis.Z2.Labels.SeriesLabels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.Horizontal
        Me.ucCategories.Axis.Z2.Labels.SeriesLabels.VerticalAlign = System.Drawing.StringAlignment.Center
        Me.ucCategories.Axis.Z2.Labels.VerticalAlign = System.Drawing.StringAlignment.Center
        Me.ucCategories.Axis.Z2.Labels.Visible = False
        Me.ucCategories.Axis.Z2.LineThickness = 1
        Me.ucCategories.Axis.Z2.MajorGridLines.AlphaLevel = CType(255, Byte)
        Me.ucCategories.Axis.Z2.MajorGridLines.Color = System.Drawing.Color.Gainsboro
        Me.ucCategories.Axis.Z2.MajorGridLines.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Solid
        Me.ucCategories.Axis.Z2.MajorGridLines.Visible = True
        Me.ucCategories.Axis.Z2.MinorGridLines.AlphaLevel = CType(255, Byte)
        Me.ucCategories.Axis.Z2.MinorGridLines.Color = System.Drawing.Color.LightGray
        Me.ucCategories.Axis.Z2.MinorGridLines.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Solid
        Me.ucCategories.Axis.Z2.MinorGridLines.Visible = False
        Me.ucCategories.Axis.Z2.TickmarkStyle = Infragistics.UltraChart.Shared.Styles.AxisTickStyle.Smart
        Me.ucCategories.Axis.Z2.Visible = False
        Me.ucCategories.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ucCategories.ColorModel.AlphaLevel = CType(150, Byte)
        Me.ucCategories.ColorModel.ColorBegin = System.Drawing.Color.Pink
        Me.ucCategories.ColorModel.ColorEnd = System.Drawing.Color.DarkRed
        Me.ucCategories.ColorModel.ModelStyle = Infragistics.UltraChart.Shared.Styles.ColorModels.CustomLinear
        Me.ucCategories.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucCategories.Effects.Effects.Add(GradientEffect1)
        Me.ucCategories.Legend.Location = Infragistics.UltraChart.Shared.Styles.LegendLocation.Right
        Me.ucCategories.Legend.Visible = True
        Me.ucCategories.Location = New System.Drawing.Point(0, 0)
        Me.ucCategories.Name = "ucCategories"
        ChartTextAppearance1.ChartTextFont = New System.Drawing.Font("Arial", 7.0!)
        ChartTextAppearance1.Column = -2
        ChartTextAppearance1.ItemFormatString = "<DATA_VALUE:00.00>"
        ChartTextAppearance1.Row = -2
        ChartTextAppearance1.Visible = True
        PieChartAppearance1.ChartText.Add(ChartTextAppearance1)
        Me.ucCategories.PieChart = PieChartAppearance1
        Me.ucCategories.Size = New System.Drawing.Size(294, 296)
        Me.ucCategories.TabIndex = 0
        Me.ucCategories.TitleTop.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ucCategories.TitleTop.HorizontalAlign = System.Drawing.StringAlignment.Center
        Me.ucCategories.TitleTop.Text = "Product Sales by Category"
        Me.ucCategories.Tooltips.HighlightFillColor = System.Drawing.Color.DimGray
        Me.ucCategories.Tooltips.HighlightOutlineColor = System.Drawing.Color.DarkGray
        '
        'ucCategoryTotals
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ucCategories)
        Me.Name = "ucCategoryTotals"
        Me.Size = New System.Drawing.Size(294, 296)
        CType(Me.ucCategories, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents ucCategories As Infragistics.Win.UltraWinChart.UltraChart

End Class
