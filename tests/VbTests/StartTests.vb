Imports ElmeZa.net

Public Class StartTests

    <Fact>
    Public Sub StartShowsTheDashboardForCompanyZero()
        TestDatabase.Fresh()
        Dim licence = TestDatabase.StartLicenceService()
        Try
            ' frmCompany's Shown runs the loading steps in frmLoading, then CheckReg sets the title.
            Dim fMain = TestDatabase.StartDashboard()
            ' The maximized MDI child adds its own title after this.
            Assert.StartsWith("EvraTix XE Lite 0 - 2.93", fMain.Text)
            Assert.Equal(2, fMain.fmComp.utpDashBoard.Tiles.Count)

            fMain.tsbInvoices.PerformClick()
            Assert.Equal("Invoices", fMain.fmComp.utcDashboard.SelectedTab.Text)
            fMain.tsbCustomers.PerformClick()
            Assert.Equal("Customers", fMain.fmComp.hdrHeader.Text)
            ' Closing would show frmShowAds and End the process, so the window is only hidden.
            fMain.Hide()
        Finally
            licence.Kill()
        End Try
    End Sub

End Class
