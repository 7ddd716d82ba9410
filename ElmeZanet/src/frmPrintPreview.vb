Imports C1.Win.C1Report

''' <summary>
''' Shows one report in a print preview, as frmCompany.ShowReport does on the dashboard, and
''' writes it as a PDF file into the data folder's Invoice Reports\ for the e-mail forms to attach.
''' </summary>
Public Class frmPrintPreview
    Inherits System.Windows.Forms.Form

    Friend WithEvents c1ppv As New C1.Win.C1PrintPreview.C1PrintPreview
    Friend WithEvents c1r As New C1Report

    Public Sub New()
        c1ppv.Dock = DockStyle.Fill
        Controls.Add(c1ppv)
        ClientSize = New Size(800, 700)
        StartPosition = FormStartPosition.CenterScreen
        Text = "Print Preview"
    End Sub

    ''' <summary>
    ''' Loads sReportName from the definition file sReportFile in Invoice Reports\, with dtData
    ''' as its rows, and saves it there as sPdfFile. sPrinter is not used.
    ''' </summary>
    Public Sub LoadReport(ByVal sReportFile As String, ByVal sReportName As String, ByVal dtData As DataTable, ByVal sPrinter As String, ByVal sPdfFile As String)
        Dim sReportDirectory As String = System.Environment.GetFolderPath(System.Environment.SpecialFolder.CommonApplicationData) & "\EvraTix\Invoice Reports\"

        c1r.Load(sReportDirectory & sReportFile, sReportName)
        c1r.DataSource.Recordset = dtData
        c1ppv.Document = c1r.Document
        c1r.RenderToFile(sReportDirectory & sPdfFile, FileFormatEnum.PDF)
        Text = sReportName
    End Sub

    ''' <summary>
    ''' Loads the report that the template row of this name and category names, as LoadReport
    ''' does; False, after showing why, when there is no such row.
    ''' </summary>
    Public Function LoadTemplate(ByVal sTemplateName As String, ByVal sCategory As String, ByVal dtData As DataTable, ByVal sPdfFile As String) As Boolean
        Dim cTemplate As New Templates.csTemplates
        cTemplate.Template_Name = sTemplateName
        cTemplate.Template_Category = sCategory
        cTemplate.SelectTemplates()
        If cTemplate.ErrorReturn <> "" Then
            MessageBox.Show(cTemplate.ErrorReturn)
            Return False
        End If
        LoadReport(cTemplate.Template_File_Name, cTemplate.Template_Contents, dtData, "", sPdfFile)
        Return True
    End Function

End Class
