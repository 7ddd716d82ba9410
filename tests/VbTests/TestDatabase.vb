' Test helpers: a fresh copy of the built database in the data folder that csGlobal.Conn names
' (with its Data\ and Invoice Reports\ subfolders), the customers the tests use, answers to the
' dialogs the forms show, and an SMTP listener on 127.0.0.1 that keeps the messages it is sent.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module TestDatabase

    Private oFailure As Exception

    Public ReadOnly Property Folder As String
        Get
            Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "EvraTix")
        End Get
    End Property

    Public Sub Fresh()
        Directory.CreateDirectory(Path.Combine(Folder, "Data"))
        Directory.CreateDirectory(Path.Combine(Folder, "Invoice Reports"))
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "PCInvXE.vdb3"), Path.Combine(Folder, "PCInvXE.vdb3"), True)
        ' The report definitions, as start.sh installs them.
        For Each sReport In Directory.GetFiles(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Invoice Reports"), "*.xml")
            File.Copy(sReport, Path.Combine(Folder, "Invoice Reports", Path.GetFileName(sReport)), True)
        Next
    End Sub

    ''' <summary>
    ''' Customer 1, Acme Supplies (C-998, Check, Net - 30, category 1) and customer 2, Blue Sky
    ''' Traders (C-999, Cash, On Receipt, in category 2, Trade).
    ''' </summary>
    Public Sub Customers()
        Dim cCategory As New CustomerCategories.csCustomerCategories With {.Category_Name = "Trade"}
        cCategory.InsertCustomerCategories()
        Customer(1, "C-998", "Acme Supplies", "12 Main Street", "Springfield", "ann@acme.example", "Check", "Net - 30")
        Customer(2, "C-999", "Blue Sky Traders", "4 Harbour Road", "Portland", "bob@bluesky.example", "Cash", "On Receipt")
    End Sub

    Private Sub Customer(ByVal lCategoryID As Long, ByVal sNumber As String, ByVal sName As String, ByVal sStreet As String, ByVal sCity As String, ByVal sEmail As String, ByVal sPaymentType As String, ByVal sTerms As String)
        Dim cCust As New Customers.csCustomers With {.Category_ID = lCategoryID, .Customer_Number = sNumber, .Customer_Name = sName, .Customer_Status = "Active",
            .Bill_Name = sName, .Bill_Street1 = sStreet, .Bill_City = sCity, .Bill_Country = "United States", .Ship_Same_Bill = True,
            .Ship_Name = sName, .Ship_Street1 = sStreet, .Ship_City = sCity, .Ship_Country = "United States", .Contact_Email = sEmail,
            .Payment_Type = sPaymentType, .Payment_Terms = sTerms, .Invoice_Template = "Professional 1", .Quote_Template = "Professional 1",
            .Email_Invoice = True, .Paper_Invoice = True}
        cCust.InsertCustomers()
    End Sub

    ''' <summary>
    ''' Answers the next dialog of type T (and title sTitle, when given) shown within 30 seconds
    ''' with fill; a failure closes the dialog and is thrown again by Rethrow, after the dialog's
    ''' ShowDialog has returned.
    ''' </summary>
    Public Sub Answer(Of T As Form)(ByVal fill As Action(Of T), Optional ByVal sTitle As String = Nothing)
        Dim timer As New Timer With {.Interval = 20}
        Dim dtEnd = Date.Now.AddSeconds(30)
        AddHandler timer.Tick,
            Sub()
                Dim dlg = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible AndAlso (sTitle Is Nothing OrElse x.Text = sTitle))
                If dlg Is Nothing AndAlso Date.Now < dtEnd Then Exit Sub
                timer.Stop()
                timer.Dispose()
                If dlg Is Nothing Then Exit Sub
                Try
                    fill(dlg)
                Catch ex As Exception
                    oFailure = ex
                    dlg.Close()
                End Try
            End Sub
        timer.Start()
    End Sub

    ''' <summary>Fills the next item form shown as a user would and closes it with OK.</summary>
    Public Sub AnswerItem(ByVal sName As String, ByVal decQuantity As Decimal, ByVal decPrice As Decimal, ByVal bTaxable As Boolean)
        Answer(Of InvoiceItems.frmInvoiceItem)(
            Sub(dlg)
                dlg.Product_Name = sName
                dlg.Quantity = decQuantity
                dlg.Price = decPrice
                dlg.Taxable = bTaxable
                dlg.DialogResult = DialogResult.OK
            End Sub)
    End Sub

    ''' <summary>Types sText into the next InputBox titled sTitle and presses its OK.</summary>
    Public Sub AnswerInputBox(ByVal sTitle As String, ByVal sText As String)
        Answer(Of Form)(
            Sub(dlg)
                dlg.Controls.OfType(Of TextBox).Single.Text = sText
                dlg.Controls.OfType(Of Button).Single(Function(b) b.Text = "OK").PerformClick()
            End Sub, sTitle)
    End Sub

    Public Sub Rethrow()
        Dim oLast = oFailure
        oFailure = Nothing
        If oLast IsNot Nothing Then Throw New Exception("Answering the dialog failed", oLast)
    End Sub

    ''' <summary>Runs the message loop until the condition holds (at most 30 seconds).</summary>
    Public Sub Pump(ByVal bDone As Func(Of Boolean))
        Dim dtEnd = Date.Now.AddSeconds(30)
        While Not bDone() AndAlso Date.Now < dtEnd
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>The main window as the program starts it, once its loading steps have run.</summary>
    Public Function StartDashboard() As ElmeZa.net.frmMain
        Dim fMain As New ElmeZa.net.frmMain
        fMain.Show()
        Pump(Function() fMain.Text.StartsWith("EvraTix XE Lite"))
        Return fMain
    End Function

    ''' <summary>Closes every message box the code under test shows, while the timer runs.</summary>
    Public Function CloseMessageBoxes() As Timer
        Dim tmr As New Timer With {.Interval = 100}
        AddHandler tmr.Tick, Sub()
                                 For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray
                                     If f.GetType.Name = "MessageBoxForm" Then f.Close()
                                 Next
                             End Sub
        tmr.Start()
        Return tmr
    End Function

    ''' <summary>The licence service stand-in on 127.0.0.1, as start.sh runs it.</summary>
    Public Function StartLicenceService() As Process
        Dim p = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "LicenceService.exe") & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        p.StandardOutput.ReadLine()
        Return p
    End Function

End Module

Public Class SmtpListener
    Implements IDisposable

    Private ReadOnly oListener As New TcpListener(IPAddress.Loopback, 0)
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>Set to refuse the next message, as a busy server does; it is accepted again after that.</summary>
    Public RefuseNext As Boolean

    Public Sub New()
        oListener.Start()
        Dim t As New Threading.Thread(AddressOf Serve)
        t.IsBackground = True
        t.Start()
    End Sub

    Public ReadOnly Property Port As Integer
        Get
            Return CType(oListener.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    Private Sub Serve()
        Try
            Do
                Using client = oListener.AcceptTcpClient(), stream = client.GetStream(), reader As New StreamReader(stream), writer As New StreamWriter(stream)
                    writer.NewLine = vbCrLf
                    writer.AutoFlush = True
                    writer.WriteLine("220 localhost")
                    Do
                        Dim sLine = reader.ReadLine()
                        If sLine Is Nothing Then Exit Do
                        If sLine.StartsWith("DATA", StringComparison.OrdinalIgnoreCase) Then
                            writer.WriteLine("354 go ahead")
                            Dim sb As New Text.StringBuilder
                            Do
                                sLine = reader.ReadLine()
                                If sLine Is Nothing OrElse sLine = "." Then Exit Do
                                sb.AppendLine(sLine)
                            Loop
                            SyncLock Messages
                                Messages.Add(sb.ToString())
                            End SyncLock
                            writer.WriteLine("250 queued")
                        ElseIf RefuseNext AndAlso sLine.StartsWith("MAIL", StringComparison.OrdinalIgnoreCase) Then
                            RefuseNext = False
                            writer.WriteLine("451 try again later")
                        ElseIf sLine.StartsWith("QUIT", StringComparison.OrdinalIgnoreCase) Then
                            writer.WriteLine("221 bye")
                            Exit Do
                        Else
                            writer.WriteLine("250 ok")
                        End If
                    Loop
                End Using
            Loop
        Catch
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        oListener.Stop()
    End Sub

End Class
