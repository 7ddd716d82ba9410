' Runs the company form's startup steps behind a loading screen, and holds routines that maintain
' the local database. The Shown handler calls fComp's initializers in a fixed order, setting a
' status label before each one. The maintenance routines each build csData objects on csGlobal's
' Conn string and detect failure through a non-empty ErrorReturn rather than exceptions. FillProcs
' fills dtProcs and DropProcs reads it, so FillProcs must run first. FillDataTable reaches a
' separate SQL Server database through sConnection.
Imports TaltaTia
Imports GarnoNex
Imports System.Data.SqlClient

Public Class frmLoading
    ''' <summary>
    ''' Read only by FillDataTable, which goes straight to SQL Server through SqlClient instead of
    ''' through csData.
    ''' </summary>
    Dim sConnection As String = "Data Source=203.0.113.10,8933;Initial Catalog=Emp2005Anno;Persist Security Info=True;User ID=sa;Password=<password>"
    ''' <summary>
    ''' Empty until FillProcs replaces it with csData's DataOut, holding one procedure name per row
    ''' in column 0.
    ''' </summary>
    Private dtProcs As New DataTable("Procs")
    Private cDataProcs As New csData
    ''' <summary>
    ''' Must be assigned before the form is shown, because the Shown handler calls into it without a
    ''' Nothing check.
    ''' </summary>
    Public fComp As frmCompany
    ''' <summary>
    ''' All steps run on the UI thread, so the form cannot repaint by itself between them. The order
    ''' is dashboard, customers, invoices, products, quotes, then CheckReg.
    ''' </summary>
    Private Sub frmLoading_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        Label2.Text = "Loading Dashboard"
        ' Forces the new label text to paint before the next blocking call starts.
        Me.Refresh()

        fComp.LoadDashboard()

        Label2.Text = "Loading Customers"
        Me.Refresh()

        fComp.CustomerInitialize()

        Label2.Text = "Loading Invoices"
        Me.Refresh()

        fComp.InvoiceInitialize()

        Label2.Text = "Loading Products"
        Me.Refresh()

        fComp.ProductInitialize()

        Label2.Text = "Loading Quotes"
        Me.Refresh()

        fComp.QuoteInitialize()

        Label2.Text = "Completing Load"
        Me.Refresh()

        fComp.CheckReg()

        ' Reached only if every step returns normally; an exception in any step leaves the loading
        ' form open.
        Me.Close()

    End Sub

    ''' <summary>
    ''' Each table in the XML schema is probed with one query naming all its columns. If that query
    ''' fails, each column is queried alone, and each failing column is added with ALTER TABLE. For
    ''' table T with columns A and B, the first probe is "Select Top 1 A, B From T". The result is
    ''' False when any column was missing, even if adding it then succeeded.
    ''' </summary>
    Private Function CheckDatabase() As Boolean
        Dim blnReturn As Boolean = True
        Dim cGlobal As New csGlobal
        Dim cData As csData
        Dim dtVistaDB As DataTable
        Dim dsXML As DataSet
        Dim drXML As DataRow = Nothing
        Dim iTable, iCol As Int32
        Dim sField, sWhere As String
        Dim sStart As String = "Select Top 1 "

        sField = ""
        sWhere = ""
        iTable = 0
        iCol = 0
        cData = New csData
        dtVistaDB = New DataTable("")
        dsXML = New DataSet("Schema")

        ' The schema file path is built from the application's base directory; ReadXml is not
        ' inside a Try, so a missing file throws out of the method.
        dsXML.ReadXml(AppDomain.CurrentDomain.BaseDirectory.ToString & "\Data\PCInvXE.xml")
        While iTable < dsXML.Tables.Count
            'Run through the tables to check contents.


            dtVistaDB = New DataTable(dsXML.Tables(iTable).TableName.ToString)
            cData = New csData

            cData.ConnVistaDB = cGlobal.Conn.ToString
            iCol = 0
            sField = ""
            sWhere = ""
            Label2.Text = "Checking " & dsXML.Tables(iTable).TableName.ToString
            Me.Refresh()
            While iCol < dsXML.Tables(iTable).Columns.Count
                sField += dsXML.Tables(iTable).Columns(iCol).ColumnName.ToString & ", "
                iCol = iCol + 1
            End While
            ' Removes the trailing ", "; "A, B, " becomes "A, B". For a table with no columns
            ' sField is empty and Substring throws.
            sField = sField.Substring(0, sField.Length - 2)
            sWhere = " From " & dsXML.Tables(iTable).TableName.ToString
            cData.SQL = sStart & sField & sWhere
            cData.FillDataTableVistaDB()
            ' A non-empty ErrorReturn here means at least one listed column or the table itself
            ' could not be read.
            If cData.ErrorReturn <> "" Then
                iCol = 0
                sField = ""
                While iCol < dsXML.Tables(iTable).Columns.Count
                    ' A new csData for each probe keeps an earlier probe's ErrorReturn from
                    ' carrying over.
                    cData = New csData
                    cData.ConnVistaDB = cGlobal.Conn.ToString
                    sField = dsXML.Tables(iTable).Columns(iCol).ColumnName.ToString
                    cData.SQL = sStart & sField & sWhere
                    cData.FillDataTableVistaDB()

                    If cData.ErrorReturn <> "" Then
                        blnReturn = False
                        Console.WriteLine(dsXML.Tables(iTable).Columns(iCol).DataType.ToString)
                        Console.WriteLine(dsXML.Tables(iTable).Columns(iCol).MaxLength)

                        cData = New csData
                        cData.ConnVistaDB = cGlobal.Conn.ToString()
                        ' The column's .NET type picks the SQL type. A type outside these six
                        ' cases assigns no SQL before UpdateDataVistaDB runs.
                        Select Case dsXML.Tables(iTable).Columns(iCol).DataType.ToString
                            Case "System.Int32"
                                ' Each added column allows nulls, so rows already in the table
                                ' need no value for it.
                                cData.SQL = "ALTER TABLE " & dsXML.Tables(iTable).TableName.ToString & " ADD " & dsXML.Tables(iTable).Columns(iCol).ColumnName.ToString & " Int Null"
                            Case "System.String"
                                cData.SQL = "ALTER TABLE " & dsXML.Tables(iTable).TableName.ToString & " ADD " & dsXML.Tables(iTable).Columns(iCol).ColumnName.ToString & " NTEXT Null"
                            Case "System.Decimal"
                                cData.SQL = "ALTER TABLE " & dsXML.Tables(iTable).TableName.ToString & " ADD " & dsXML.Tables(iTable).Columns(iCol).ColumnName.ToString & " Decimal Null"
                            Case "System.Double"
                                cData.SQL = "ALTER TABLE " & dsXML.Tables(iTable).TableName.ToString & " ADD " & dsXML.Tables(iTable).Columns(iCol).ColumnName.ToString & " Float Null"
                            Case "System.DateTime"
                                cData.SQL = "ALTER TABLE " & dsXML.Tables(iTable).TableName.ToString & " ADD " & dsXML.Tables(iTable).Columns(iCol).ColumnName.ToString & " DateTime Null"
                            Case "System.Boolean"
                                cData.SQL = "ALTER TABLE " & dsXML.Tables(iTable).TableName.ToString & " ADD " & dsXML.Tables(iTable).Columns(iCol).ColumnName.ToString & " Bit Null"
                        End Select

                        cData.UpdateDataVistaDB()
                        If cData.ErrorReturn <> "" Then
                            ' A failed ALTER is shown to the user, but the loop still goes on to
                            ' the remaining columns and tables.
                            MessageBox.Show(cData.ErrorReturn)
                        End If
                    End If

                    iCol = iCol + 1
                End While

            End If

            iTable = iTable + 1
        End While

        Return blnReturn
    End Function
    Private Sub FillProcs()

        Dim cGlobal As New csGlobal
        cDataProcs.ConnVistaDB = cGlobal.Conn.ToString
        ' TypeID 14 selects the rows of the schema table that DropProcs treats as procedure names.
        cDataProcs.SQL = "Select Name from [database schema] Where TypeID = 14"
        cDataProcs.FillDataTableVistaDBClean()
        dtProcs = cDataProcs.DataOut


    End Sub
    ''' <summary>
    ''' With an empty dtProcs, iMax is -1 and the loop does not run. A failed DROP is not reported,
    ''' and the loop moves on.
    ''' </summary>
    Private Sub DropProcs()
        Dim cData As New csData
        Dim cGlobal As New csGlobal
        Dim drRow As DataRow = Nothing
        Dim i, iMax As Int32
        i = 0
        iMax = dtProcs.Rows.Count - 1
        While (i <= iMax)
            'Run through and drop the procedures, as the follow will be shortly re-created.
            drRow = dtProcs.Rows(i)
            cData = New csData
            cData.ConnVistaDB = cGlobal.Conn.ToString
            cData.SQL = "DROP PROCEDURE " & drRow(0).ToString
            cData.UpdateDataVistaDB()
            cData = Nothing
            i = i + 1
        End While
    End Sub
    ''' <summary>
    ''' The script path is the Conn string with the file name appended. GetFileContents strips "Data
    ''' Source = " and collapses doubled backslashes, so "Data Source = C:\\App\\" becomes
    ''' "C:\App\Create_Procs.vsql3". The whole file runs as one batch.
    ''' </summary>
    Private Sub CreateProcs()
        Dim sFileName As String = "Create_Procs.vsql3"
        Dim cGlobal As New csGlobal
        Dim sErr As String = ""
        Dim sFileContents As String = GetFileContents(cGlobal.Conn.ToString & sFileName, sErr)
        Dim cData As New csData
        If sErr <> "" Then
            MessageBox.Show(sErr)
            Exit Sub
        End If

        cData.ConnVistaDB = cGlobal.Conn.ToString
        cData.SQL = sFileContents
        cData.UpdateDataVistaDB()
        cData = Nothing
    End Sub
    Public Function GetFileContents(ByVal FullPath As String, _
                          Optional ByRef ErrInfo As String = "") As String
        Dim strContents As String
        Dim reader As System.IO.StreamReader
        Try
            ' Any exception while opening or reading ends up in the Catch block.
            reader = New System.IO.StreamReader(FullPath.Replace("\\", "\").Replace("Data Source = ", ""))
            strContents = reader.ReadToEnd()
            reader.Close()
            Return strContents
        Catch e As Exception
            ' An empty file also returns "", so callers must test ErrInfo to tell a read failure
            ' apart.
            ErrInfo = e.Message
            Return ""
        End Try

    End Function
    ''' <summary>
    ''' If tblSystem cannot be read, it is created with both versions set to 2.90 and UpdateSystem
    ''' runs. Otherwise the first column of the first row is shown. The result is True in every
    ''' path.
    ''' </summary>
    Private Function VerifyVersion() As Boolean
        Dim blnReturn As Boolean = True
        Dim drSystem As DataRow = Nothing
        Dim dtRegSystem As DataTable = Nothing
        Dim cData As New csData
        Dim cGlobal As New csGlobal
        Dim sSQL As String = ""

        cData.ConnVistaDB = cGlobal.Conn.ToString()
        cData.SQL = "Select Top 1 * From tblSystem"
        cData.FillDataTableVistaDB()
        If cData.ErrorReturn <> "" Then
            'Not here, need to add the table, close down, and run update.
            cData = New csData
            cData.ConnVistaDB = cGlobal.Conn.ToString
            sSQL += "CREATE TABLE [tblSystem]" & vbNewLine
            sSQL += "(" & vbNewLine
            sSQL += "[DatabaseVersion] DECIMAL," & vbNewLine
            sSQL += "[ApplicationVersion] DECIMAL" & vbNewLine
            sSQL += ");" & vbNewLine
            sSQL += "INSERT [tblSystem]  VALUES (2.90,2.90);" & vbNewLine
            cData.SQL = sSQL
            cData.UpdateDataVistaDB()
            UpdateSystem()

        Else
            dtRegSystem = cData.DataOut
            ' If tblSystem exists but has no rows, Rows(0) throws.
            drSystem = dtRegSystem.Rows(0)
            MessageBox.Show(drSystem(0).ToString)

        End If
        Return blnReturn
    End Function
    Private Sub UpdateSystem()
        Dim cGlobal As New csGlobal
        Dim cData As New csData
        Dim dtUpdates As New DataTable("FromServer")
        Dim drUpdate As DataRow = Nothing
        dtUpdates = FillDataTable("Select * From tblIE_Updates")

        ' FillDataTable returns Nothing when the query fails, so this check skips the loop instead
        ' of failing.
        If dtUpdates IsNot Nothing Then
            For iRow As Integer = 0 To dtUpdates.Rows.Count - 1
                drUpdate = dtUpdates.Rows(iRow)
                ' Writes the second column of each update row to the console; nothing is applied
                ' to the database.
                Console.WriteLine(drUpdate(1).ToString)

            Next
        End If

    End Sub


    ''' <summary>
    ''' SqlDataAdapter.Fill opens the closed connection and closes it again itself. Any error leaves
    ''' dtX as Nothing, and callers must test for that.
    ''' </summary>
    Public Function FillDataTable(ByVal sSQL As String) As DataTable
        Dim dtX As DataTable = Nothing
        Try

            Dim cMgr As New ManageEncryption
            Dim conn As New SqlConnection(sConnection)

            Dim adp As New SqlDataAdapter(sSQL, conn)
            Dim ds As New DataSet

            adp.Fill(ds, "DataTableFill")
            dtX = ds.Tables(0)
        Catch
            Err.Clear()

        End Try
        Return dtX
    End Function
End Class
