Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

''' <summary>
''' Starts the stand-in printer (stubs/printer) on 127.0.0.1:9100 for a test class and ends it
''' afterwards; a test reads and changes its table as another program would, over PJL.
''' </summary>
Public Class PrinterStandIn
    Implements IDisposable

    Private ReadOnly prcPrinter As Process
    ''' <summary>
    ''' A GUID gives each fixture its own jobs folder, so job files from other runs never mix in.
    ''' Tests read received jobs from this folder.
    ''' </summary>
    Public ReadOnly strJobs As String = Path.Combine(Path.GetTempPath(), "pwprinter-jobs-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Dim strExe As String = Path.Combine(Path.GetDirectoryName(GetType(PrinterStandIn).Assembly.Location), "printer.exe")
        ' printer.exe is expected beside the test assembly and is run under mono. Its two
        ' arguments are the port and the jobs folder, quoted so that paths with spaces survive.
        ' UseShellExecute must be False to start the process directly.
        prcPrinter = Process.Start(New ProcessStartInfo("mono", """" & strExe & """ 9100 """ & strJobs & """") With {.UseShellExecute = False})
        ' Retries a connection every 200 ms. The first accepted connection ends the wait, and
        ' after 20 seconds, about 100 tries, the assertion fails.
        Dim dtEnd As Date = Now.AddSeconds(20)
        Do
            Try
                ' The connection is closed at once; it only proves that the port accepts.
                Using client As New TcpClient("127.0.0.1", 9100)
                End Using
                Exit Do
            Catch ex As SocketException
                Assert.True(Now < dtEnd, "The stand-in printer did not start.")
                Thread.Sleep(200)
            End Try
        Loop
    End Sub

    ''' <summary>
    ''' Each call opens a new connection. The job is framed by the PJL Universal Exit Language
    ''' sequence on both sides, with CRLF ending the command.
    ''' </summary>
    Public Function Exchange(ByVal strJob As String) As String
        Using client As New TcpClient("127.0.0.1", 9100)
            Dim stream As NetworkStream = client.GetStream()
            Dim bJob As Byte() = Encoding.ASCII.GetBytes(ChrW(27) & "%-12345X" & strJob & vbCrLf & ChrW(27) & "%-12345X")
            stream.Write(bJob, 0, bJob.Length)
            ' Only INFO commands get a reply. SET and other commands return an empty string as
            ' soon as the bytes are written.
            If Not strJob.Contains("@PJL INFO") Then Return ""
            ' With a 5000 ms timeout, the Read below throws instead of blocking forever if no
            ' reply comes.
            client.ReceiveTimeout = 5000
            Dim buffer(65535) As Byte
            ' A single Read returns whatever has arrived, up to 65,536 bytes, decoded as ASCII.
            Return Encoding.ASCII.GetString(buffer, 0, stream.Read(buffer, 0, buffer.Length))
        End Using
    End Function

    Public Function Query(ByVal strCategory As String) As String
        Return Exchange("@PJL INFO " & strCategory)
    End Function

    Public Sub SetValue(ByVal strName As String, ByVal strValue As String)
        Exchange("@PJL SET " & strName & "=" & strValue)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' WaitForExit after Kill ensures port 9100 is free before another fixture starts a new
        ' process on it.
        prcPrinter.Kill()
        prcPrinter.WaitForExit()
    End Sub

End Class

''' <summary>
''' A printer at another loopback address on port 9100: it answers each connection's query with
''' the next of its SYSTEMINFO replies, then only takes connections, as a scan sees it.
''' </summary>
Public Class OtherPrinter
    Implements IDisposable

    Private ReadOnly listener As TcpListener

    Public Sub New(ByVal strAddress As String, ByVal ParamArray strReplies() As String)
        ' Binds a specific loopback address, so several instances can share port 9100 on different
        ' addresses.
        listener = New TcpListener(IPAddress.Parse(strAddress), 9100)
        listener.Start()
        Dim thrAnswer As New Thread(Sub()
                                        Try
                                            ' Replies go out in order, one per accepted
                                            ' connection. Once they run out, the thread ends, but
                                            ' the listener stays started, so later connections are
                                            ' still accepted yet never answered.
                                            For Each strReply As String In strReplies
                                                Using client As TcpClient = listener.AcceptTcpClient()
                                                    Dim buffer(4095) As Byte
                                                    ' The query's bytes are read only to consume them;
                                                    ' their content is ignored.
                                                    client.GetStream().Read(buffer, 0, buffer.Length)
                                                    Dim bReply As Byte() = Encoding.ASCII.GetBytes("@PJL INFO SYSTEMINFO" & vbCrLf & strReply)
                                                    client.GetStream().Write(bReply, 0, bReply.Length)
                                                End Using
                                            Next
                                        Catch ex As Exception
                                            ' Dispose stops the listener while it waits for a connection.
                                        End Try
                                    End Sub) With {.IsBackground = True}
        thrAnswer.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        listener.Stop()
    End Sub

End Class
