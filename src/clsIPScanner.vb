Imports System.Net.Sockets
Imports System.Threading

''' <summary>
''' Scans the host numbers intStartHost to intEndHost of the network that strIPAddress belongs to
''' for hosts that accept a connection on intPort. Each address raises PerformPBStep once;
''' the addresses found are raised by IPfound as "ip;" text, and ScanFinished ends the scan.
''' </summary>
Public Class clsIPScanner

    Public Event IPfound(ByVal IP As String)
    Public Event PerformPBStep()
    Public Event ScanFinished()

    Private ReadOnly strNetwork As String
    Private ReadOnly intPort As Integer
    Private ReadOnly intStartHost As Integer
    Private ReadOnly intEndHost As Integer
    Private ReadOnly intConnectTimeOut As Integer
    Private ReadOnly intScanTimeOut As Integer
    Private ReadOnly blReportEachIP As Boolean
    Private ReadOnly intThreads As Integer

    Private intNextHost As Integer
    Private strIPsFound As String = ""
    Private dtScanEnd As Date

    ''' <param name="intConnectTimeOut">Milliseconds to wait for each connection.</param>
    ''' <param name="intScanTimeOut">Milliseconds for the whole scan; 0 sets no limit.</param>
    ''' <param name="blReportEachIP">True raises IPfound for each address as it is found; False
    ''' raises it once, with all the addresses, when the scan ends.</param>
    ''' <param name="intThreads">How many addresses are tried at the same time.</param>
    Public Sub New(ByVal strIPAddress As String, ByVal intPort As Integer, ByVal intStartHost As Integer, ByVal intEndHost As Integer, _
                   ByVal intConnectTimeOut As Integer, ByVal intScanTimeOut As Integer, ByVal blReportEachIP As Boolean, ByVal intThreads As Integer)
        strNetwork = strIPAddress.Substring(0, strIPAddress.LastIndexOf(".") + 1)
        Me.intPort = intPort
        Me.intStartHost = intStartHost
        Me.intEndHost = intEndHost
        Me.intConnectTimeOut = intConnectTimeOut
        Me.intScanTimeOut = intScanTimeOut
        Me.blReportEachIP = blReportEachIP
        Me.intThreads = Math.Max(intThreads, 1)
    End Sub

    ''' <summary>
    ''' Starts the scan on its own thread and returns at once.
    ''' </summary>
    Public Sub StartScan()
        Dim t As New Thread(AddressOf Scan)
        t.IsBackground = True
        t.Start()
    End Sub

    Private Sub Scan()
        intNextHost = intStartHost
        dtScanEnd = If(intScanTimeOut > 0, Now.AddMilliseconds(intScanTimeOut), Date.MaxValue)

        Dim workers As New List(Of Thread)
        For i As Integer = 1 To intThreads
            Dim t As New Thread(AddressOf ScanHosts)
            t.IsBackground = True
            t.Start()
            workers.Add(t)
        Next
        For Each t As Thread In workers
            t.Join()
        Next

        If Not blReportEachIP AndAlso strIPsFound <> "" Then RaiseEvent IPfound(strIPsFound)
        RaiseEvent ScanFinished()
    End Sub

    Private Sub ScanHosts()
        Dim intHost As Integer = Interlocked.Increment(intNextHost) - 1
        Do While intHost <= intEndHost AndAlso Now < dtScanEnd
            Dim strIP As String = strNetwork & intHost
            Dim blFound As Boolean
            Using client As New TcpClient
                blFound = New MultiThreadedTimedOutOperation(Sub() client.Connect(strIP, intPort), intConnectTimeOut).Run()
            End Using

            If blFound Then
                If blReportEachIP Then
                    RaiseEvent IPfound(strIP & ";")
                Else
                    SyncLock Me
                        strIPsFound &= strIP & ";"
                    End SyncLock
                End If
            End If
            RaiseEvent PerformPBStep()

            intHost = Interlocked.Increment(intNextHost) - 1
        Loop
    End Sub

End Class
