' Test helpers: a fresh copy of the built database in the data folder that csGlobal.Conn names
' (with its Data\ and Invoice Reports\ subfolders), and an SMTP listener on 127.0.0.1 that keeps
' the messages it is sent.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module TestDatabase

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
