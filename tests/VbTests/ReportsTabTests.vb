Imports System.IO
Imports ElmeZa.net

''' <summary>
''' The class has no constructor; its one test makes its own fresh database.
''' </summary>
Public Class ReportsTabTests

    <Fact>
    Public Sub EveryReportRunsOnTheChosenDatesAndShowsInThePreview()
        TestDatabase.Fresh()
        ' One invoice falls inside the first date range, with a single line of 4 x 5.00 = 20.00,
        ' which is the sales figure checked below.
        Dim cInv As New Invoices.csInvoice With {.Invoice_Number = "INV-1", .Customer_ID = 1, .Customer_Name = "Acme Supplies", .Invoice_Date = New Date(2026, 3, 10), .Total = 20, .BalanceDue = 20}
        cInv.InsertInvoices()
        Dim cLine As New Invoices.csInvLists With {.Invoice_ID = cInv.Invoice_ID, .Product_Name = "Bolt", .Quantity = 4, .Price = 5}
        cLine.InsertInvoiceItem()
        ' Each product's stock is set against a low limit of 2: P-1 is above it, P-2 is at it, and
        ' P-3 is a service with none.
        For Each oProduct In {New With {.Number = "P-1", .Stock = 5, .Service = False}, New With {.Number = "P-2", .Stock = 2, .Service = False}, New With {.Number = "P-3", .Stock = 0, .Service = True}}
            Dim cProduct As New Products.csProducts With {.Product_Number = oProduct.Number, .Product_Name = "Product " & oProduct.Number, .Stock = oProduct.Stock, .Low_Limit = 2, .Service = oProduct.Service}
            cProduct.InsertProducts()
        Next
        Dim fMain = TestDatabase.StartDashboard()
        Dim fComp = fMain.fmComp
        ' The reporting button shows the tab whose date pickers and report combo are used below.
        fMain.tsbReporting.PerformClick()
        fComp.dtFromDate.Value = New Date(2026, 3, 1)
        fComp.dtToDate.Value = New Date(2026, 3, 31)
        Dim cboReport = CType(fComp.Controls.Find("cboReport", True).Single, Infragistics.Win.UltraWinGrid.UltraCombo)

        ' The report names come from the combo's data table, so every listed template is run; the
        ' count fixes how many there are.
        Dim sReports = CType(cboReport.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) r("Template_Name").ToString).ToArray
        Assert.Equal(13, sReports.Length)
        For Each sReport In sReports
            cboReport.Text = sReport
            fComp.cmdRunReport.PerformClick()
            ' Each run must load the chosen definition and hand a document to the preview.
            Assert.Equal(sReport, fComp.c1r.ReportName)
            Assert.NotNull(fComp.c1ppv.Document)
        Next

        ' The last report run is on screen with the rows of the chosen dates.
        cboReport.Text = "Product Sales"
        fComp.cmdRunReport.PerformClick()
        Dim dtShown = CType(fComp.c1r.DataSource.Recordset, DataTable)
        ' Rows in the Deleted state are left out before counting, since a deleted DataRow's values
        ' cannot be read.
        Dim rows = dtShown.Rows.Cast(Of DataRow).Where(Function(r) r.RowState <> DataRowState.Deleted).ToArray
        Assert.Single(rows)
        Assert.Equal(20.0, CDbl(rows(0)("Sales")))

        ' A range with no invoices leaves no live rows.
        fComp.dtFromDate.Value = New Date(2026, 4, 1)
        fComp.dtToDate.Value = New Date(2026, 4, 30)
        fComp.cmdRunReport.PerformClick()
        dtShown = CType(fComp.c1r.DataSource.Recordset, DataTable)
        Assert.Empty(dtShown.Rows.Cast(Of DataRow).Where(Function(r) r.RowState <> DataRowState.Deleted))

        ' Stock Low Alerts prints only the products (not services) at or below their low limit.
        cboReport.Text = "Stock Low Alerts"
        fComp.cmdRunReport.PerformClick()
        Dim sPdf = Path.Combine(TestDatabase.Folder, "Invoice Reports", "low.pdf")
        ' Rendered to PDF and read as text to see which product numbers were printed.
        fComp.c1r.RenderToFile(sPdf, C1.Win.C1Report.FileFormatEnum.PDF)
        Dim sPrinted = File.ReadAllText(sPdf)
        Assert.Contains("P-2", sPrinted)
        Assert.DoesNotContain("P-1", sPrinted)
        Assert.DoesNotContain("P-3", sPrinted)
        fMain.Hide()
    End Sub

End Class
