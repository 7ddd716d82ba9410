Option Explicit On
Imports Infragistics.UltraChart
Imports DashBoard.csCatTotals

Public Class ucCategoryTotals

    ''' <summary>
    ''' Runs through Handles MyBase.Load, so the chart's data is fetched once per Load event.
    ''' </summary>
    Private Sub ucCategoryTotals_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' A new report object is built on every Load, so no report state is shared between loads.
        Dim oReport As New DashBoard.csCatTotals

        oReport.DashCategoryReport()

        ' Bound only on Load, after DashCategoryReport has run.
        ucCategories.DataSource = oReport.ReportOut

    End Sub

End Class
