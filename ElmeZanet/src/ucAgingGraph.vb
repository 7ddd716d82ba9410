Option Explicit On
Imports Infragistics.UltraChart

''' <summary>
''' The dashboard's aging tile: all customers' unpaid balances by the age of the invoice.
''' </summary>
Public Class ucAgingGraph

    Private Sub ucAgingGraph_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim oReport As New DashBoard.csDashAging

        oReport.DashAgingReport()

        ' Bound only on Load, after DashAgingReport has run.
        ucAging.DataSource = oReport.ReportOut

    End Sub

End Class
