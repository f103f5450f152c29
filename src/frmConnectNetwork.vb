' Lets the user find a printer on the local network and confirm it before making it the main
' configuration form's TCP/IP target. A range scan over the last octet of one subnet is handed to
' clsIPScanner. Its IPfound, PerformPBStep and ScanFinished events can arrive off the UI thread
' and are marshalled back with Invoke to fill the list and the progress bar. The send button pings
' the chosen address, then opens port 9100, sends a PJL INFO SYSTEMINFO job and parses the
' KEY=VALUE; reply into strPrinterModelcheck. Only a model matching a product-name resource
' enables the update button, which copies HostIPAddress and the model into frmConfigUtil and
' closes the form.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Net.NetworkInformation
Imports System.Management

Public Class frmConnectNetwork

    ''' <summary>
    ''' Set by PrintViaNetwork just before it connects and read by btnUpdate_Click, so it holds
    ''' whatever address was last tested; it stays Nothing until a test has run.
    ''' </summary>
    Dim HostIPAddress As System.Net.IPAddress

    Private WithEvents IPScan As clsIPScanner
    Private WithEvents IPScanThread As MultiThreadedTimedOutOperation

    ''' <summary>
    ''' Hand-off buffer between the scanner's IPfound event and the UI-thread handler; it holds one
    ''' or more addresses, each ending in ";", and is cleared once the list has taken them.
    ''' </summary>
    Private strIPsFound As String

    Private StartProgBarEvent As Thread
    Private StartIPsFoundEvent As Thread
    Private StartOnScanCompleteEvent As Thread

    ''' <summary>
    ''' A PJL job header wrapped in the ESC%-12345X escape sequence that printers on port 9100
    ''' accept.
    ''' </summary>
    Dim strPrintDataBegin As String = Chr(27) & "%-12345X@PJL JOB " & vbCrLf & "@PJL PERFORM CONFIGURATION" & vbCrLf
    ''' <summary>
    ''' Payload that PrintViaNetwork and SendToPrinterViaNetwork send as ASCII; when it is Nothing,
    ''' both methods skip the connection entirely.
    ''' </summary>
    Dim strPrintData As String = ""
    ''' <summary>
    ''' A complete PJL job that asks for INFO SYSTEMINFO and closes with the same escape sequence;
    ''' btnSendData_Click copies it into strPrintData before calling PrintViaNetwork.
    ''' </summary>
    Dim strGetStatInfo As String = Chr(27) & "%-12345X@PJL JOB " & vbCrLf & "@PJL INFO SYSTEMINFO" & vbCrLf & Chr(27) & "%-12345X" 'vbcrlf is the same as: chr(13) & chr(10)
    Dim strPrinterModelcheck As String
    Dim strPrinterSerialNum As String
    Dim strPrintDataReceived As String
    Dim strOSVersion As String
    ''' <summary>
    ''' Passed through to clsIPScanner in btnStartIPScan_Click; callers may set it before a scan,
    ''' and it stays 0 otherwise.
    ''' </summary>
    Public Timeout As Integer
    ''' <summary>
    ''' Set True by the Catch blocks of both send methods when a network exchange fails.
    ''' </summary>
    Dim EndOfComm As Boolean = False

    Private Sub frmConnectNetwork_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Text = Application.ProductName & " - Network Connectivity"
            Me.Icon = My.Resources.Resources.Icon_Company

            ToolTip1.SetToolTip(btnSendData, "Checks to ensure that the selected IP is for a " + My.Resources.Resources.strCompanyName + " printer.")

            'Put data passed from 1st form into text box on 2nd form.
            If frmConfigUtil.TCPIPAddress <> Nothing Then
                txtIPAddress.Text = frmConfigUtil.TCPIPAddress
            Else
                txtIPAddress.Text = "0.0.0.0"
            End If
            txtIPAddress.Focus()

        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text)

            WriteMessage("Error", "TCPIPFormLoading: " & ex.Message, ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Maps Environment.OSVersion to a short label. Every 6.x version gives the same label, and a
    ''' 5.x minor above 2 or an unlisted platform leaves every Select unmatched, so the function
    ''' returns Nothing.
    ''' </summary>
    Public Function GetOSVersion() As String
        Select Case System.Environment.OSVersion.Platform
            Case System.PlatformID.Win32NT
                Select Case System.Environment.OSVersion.Version.Major
                    Case 3
                        Return "NT 3.51"
                    Case 4
                        Return "NT 4.0"
                    Case 5
                        Select Case System.Environment.OSVersion.Version.Minor
                            Case 0
                                Return "Win2000"
                            Case 1
                                Return "WinXP"
                            Case 2
                                Return "Win2003"
                        End Select
                    Case 6
                        Return "Vista/Win2008Server"
                    Case Else
                        Return "Unknown"
                End Select
            Case System.PlatformID.Win32S
                Return "Win 3.1"
            Case System.PlatformID.Win32Windows
                Select Case System.Environment.OSVersion.Version.Minor
                    Case 0
                        Return "Win95"
                    Case 10
                        Return "Win98"
                    Case 90
                        Return "WinME"
                    Case Else
                        Return "Unknown"
                End Select
            Case System.PlatformID.WinCE
                Return "Win CE"
        End Select
    End Function

    Private Sub frmConnectNetwork_FormClosing(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.FormClosing
        Try
            ' The form is disposed while it is closing; any exception is shown and then logged.
            Me.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text)

            WriteMessage("Error", "TCPIPFormClosing: " & ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Dim FormerConnectivitySetting As String

        lblTCPIPReturnedData.Text = ""
        btnUpdate.Enabled = False

        ' The main form's connectivity label decides which menu item is checked again; only "USB"
        ' and "TCP/IP" are handled, and any other text leaves the menu as it is.
        FormerConnectivitySetting = frmConfigUtil.lblConnectivityResult.Text

        If FormerConnectivitySetting = "USB" Then
            frmConfigUtil.tsmiConnectivityUSB.Checked = True
        ElseIf FormerConnectivitySetting = "TCP/IP" Then
            frmConfigUtil.tsmiConnectivityTCPIP.Checked = True
        End If

        Me.Close()
    End Sub

    ''' <summary>
    ''' Every failure path in this form logs through here; an exception inside the logger goes only
    ''' to Debug output, so a logging failure never reaches the calling handler.
    ''' </summary>
    Private Sub WriteMessage(ByVal TitleType As String, ByVal Message As String, ByVal StackTrace As String)
        Try
            Dim clsErrorLoggerObj As New clsErrorLogger

            clsErrorLoggerObj.WriteToErrorLog(TitleType, Message, StackTrace, "")

        Catch ex As Exception
            System.Diagnostics.Debug.WriteLine("WriteMessage: " & ex.Message)
        End Try
    End Sub

    Private Sub txtIPAddress_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIPAddress.TextChanged
        If txtIPAddress.Text = "" Then
            btnSendData.Enabled = False
        ElseIf txtIPAddress.Text = "0.0.0.0" Then
            txtIPAddress.ForeColor = Color.Red
            btnSendData.Enabled = False
        Else
            Dim objRexExPattern As New Regex("^(([01]?\d\d?|2[0-4]\d|25[0-5])\.){3}([01]?\d\d?|25[0-5]|2[0-4]\d)$")
            If objRexExPattern.IsMatch(txtIPAddress.Text) Then
                txtIPAddress.ForeColor = Color.Green
                btnSendData.Enabled = True
                AcceptButton = btnSendData
            Else
                txtIPAddress.ForeColor = Color.Red
                btnSendData.Enabled = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' The scan button is enabled only when both boxes hold a valid address, and IPCheck can then
    ''' disable it again; txtEndScanIP_TextChanged mirrors this logic for the other box.
    ''' </summary>
    Private Sub txtStartScanIP_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStartScanIP.TextChanged
        If txtStartScanIP.Text = "" Then
            If txtEndScanIP.Text = "" Then
                btnStartIPScan.Enabled = False
            Else
                btnStartIPScan.Enabled = False
            End If
        Else
            Dim objRexExPattern As New Regex("^(([01]?\d\d?|2[0-4]\d|25[0-5])\.){3}([01]?\d\d?|25[0-5]|2[0-4]\d)$")
            If objRexExPattern.IsMatch(txtStartScanIP.Text) Then
                txtStartScanIP.ForeColor = Color.Green
                If txtEndScanIP.Text = "" Then
                    btnStartIPScan.Enabled = False
                Else
                    btnStartIPScan.Enabled = True
                    ' Only a valid start with a non-empty end gets here; the end box's own
                    ' validation is not repeated.
                    IPCheck()
                End If
            Else
                txtStartScanIP.ForeColor = Color.Red
                btnStartIPScan.Enabled = False
            End If
        End If
    End Sub

    Private Sub txtEndScanIP_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEndScanIP.TextChanged
        If txtEndScanIP.Text = "" Then
            If txtStartScanIP.Text = "" Then
                btnStartIPScan.Enabled = False
            Else
                btnStartIPScan.Enabled = False
            End If
        Else
            Dim objRexExPattern As New Regex("^(([01]?\d\d?|2[0-4]\d|25[0-5])\.){3}([01]?\d\d?|25[0-5]|2[0-4]\d)$")
            If objRexExPattern.IsMatch(txtEndScanIP.Text) Then
                txtEndScanIP.ForeColor = Color.Green
                If txtStartScanIP.Text = "" Then
                    btnStartIPScan.Enabled = False
                Else
                    btnStartIPScan.Enabled = True
                    IPCheck()
                End If
            Else
                txtEndScanIP.ForeColor = Color.Red
                btnStartIPScan.Enabled = False
            End If
        End If
    End Sub

    Public Sub IPCheck()
        Dim EndNumber As Integer
        Dim StartNumber As Integer = 0

        EndNumber = 0

        StartNumber = Val(txtStartScanIP.Text.Substring(txtStartScanIP.Text.LastIndexOf(".") + 1))
        EndNumber = Val(txtEndScanIP.Text.Substring(txtEndScanIP.Text.LastIndexOf(".") + 1))

        If StartNumber <= EndNumber Then
            btnStartIPScan.Enabled = True
        Else
            btnStartIPScan.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' The list also holds the start and end marker lines, which must not be copied into the
    ''' address box. Setting the box's text fires its validation, and that enables the send button
    ''' for a chosen address.
    ''' </summary>
    Private Sub lbScannedIPs_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbScannedIPs.SelectedIndexChanged
        If lbScannedIPs.SelectedItem = "Scan started" Or _
           lbScannedIPs.SelectedItem = "Scan completed" Then
            Exit Sub
        End If

        txtIPAddress.Text = lbScannedIPs.SelectedItem
    End Sub

    Private Sub btnStartIPScan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartIPScan.Click
        Dim intStartIP As Integer = 0
        Dim intEndIP As Integer = 0
        Dim NumOfEndIPPieces As String
        Dim NumOfStartIPPieces As String
        Dim strStartIPaddress As String = txtStartScanIP.Text
        ' The string literals are converted to Integer implicitly; 9100 is the raw printing port
        ' that the send methods also use.
        Dim port As Integer = "9100"
        Dim connectTimeOut As Integer = "15"

        Try
            txtIPAddress.Text = "" 'Clears txtIPAddress since this button starts a new IP Scan.
            lblTCPIPReturnedData.Text = "" 'Clears lblTCPIP since this button starts a new IP Scan.
            btnUpdate.Enabled = False 'This prevents the "Connect" button to work and set the IP address to a ip that may no longer be in use.

            WriteMessage("Informational", "TCP/IP Scanning Started (" + txtStartScanIP.Text + "-" + txtEndScanIP.Text + ")", "")
            intStartIP = Val(txtStartScanIP.Text.Substring(txtStartScanIP.Text.LastIndexOf(".") + 1))
            intEndIP = Val(txtEndScanIP.Text.Substring(txtEndScanIP.Text.LastIndexOf(".") + 1))
            NumOfStartIPPieces = txtStartScanIP.Text.Substring(0, txtStartScanIP.Text.LastIndexOf("."))
            NumOfEndIPPieces = txtEndScanIP.Text.Substring(0, txtEndScanIP.Text.LastIndexOf("."))

            If NumOfStartIPPieces = NumOfEndIPPieces Then
                If intStartIP <= intEndIP Then
                    Me.Cursor = Cursors.WaitCursor

                    ' One progress step per address, so the bar is full when the last
                    ' PerformPBStep event arrives; 20 to 50 gives 50 - 20 + 1 = 31.
                    ProgressBarIPScan.Maximum = intEndIP - intStartIP + 1

                    StartProgBarEvent = New Thread(AddressOf OnPBEvent)
                    StartIPsFoundEvent = New Thread(AddressOf OnIPFound)
                    StartOnScanCompleteEvent = New Thread(AddressOf OnScanComplete)

                    ' The events this object raises are wired through the WithEvents field to
                    ' OnIPFound, OnPBEvent and OnScanComplete.
                    IPScan = New clsIPScanner(strStartIPaddress, port, intStartIP, intEndIP, connectTimeOut, Timeout, True, 1)
                    lbScannedIPs.Items.Clear()
                    lbScannedIPs.Refresh()

                    lbScannedIPs.Items.Add("Scan started")
                    lbScannedIPs.Refresh()

                    ' These controls stay locked until OnScanCompleteThreadOK unlocks them; the
                    ' send button is turned back on only by choosing an address from the list.
                    btnStartIPScan.Enabled = False
                    btnSendData.Enabled = False
                    btnCancel.Enabled = False
                    btnResetStartingIP.Enabled = False
                    txtStartScanIP.Enabled = False
                    txtEndScanIP.Enabled = False
                    txtIPAddress.Enabled = False

                    IPScan.StartScan() 'this is a separate thread and therefore "hangs".

                    Me.Cursor = Cursors.Default
                Else
                    MessageBox.Show("The Ending IP is less than that of the Start.", Me.Text)
                    txtEndScanIP.Focus()
                End If
            Else
                ' Only the last octet is scanned, so both ends must share the first three octets.
                MessageBox.Show("First 3 quartets of Starting IP and Ending IP must equal." & vbCrLf & vbCrLf & _
                                "Start IP: " & NumOfStartIPPieces & vbCrLf & _
                                "End IP: " & NumOfEndIPPieces, _
                                Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtStartScanIP.Focus()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text)

        End Try
    End Sub

    ''' <summary>
    ''' Invoke blocks until the UI thread has run the handler, so the buffer has been read before it
    ''' is cleared here.
    ''' </summary>
    Private Sub OnIPFound(ByVal IP As String) Handles IPScan.IPfound
        strIPsFound = IP

        OnIPFoundThreadOK()

        strIPsFound = Nothing
    End Sub

    Private Sub OnIPFoundThreadOK()
        If Me.InvokeRequired = True Then
            Me.Invoke(New MethodInvoker(AddressOf OnIPFoundThreadOK))
        Else
            Try
                Do While strIPsFound <> ""
                    Dim strTempIPFound As String
                    strTempIPFound = strIPsFound.Substring(0, strIPsFound.IndexOf(";"))
                    lbScannedIPs.Items.Add(strTempIPFound)
                    strTempIPFound = ""
                    strIPsFound = strIPsFound.Remove(0, (strIPsFound.IndexOf(";") + 1))
                    lbScannedIPs.Refresh()
                Loop
            Catch ex As Exception
                MessageBox.Show(ex.Message, Me.Text)
            End Try
        End If
    End Sub

    Private Sub OnPBEvent() Handles IPScan.PerformPBStep
        OnPBEventThreadOK()
    End Sub

    ''' <summary>
    ''' Same Invoke pattern: the progress bar is advanced by its Step, and the percentage text on
    ''' the scan button is refreshed.
    ''' </summary>
    Private Sub OnPBEventThreadOK()
        If Me.InvokeRequired = True Then
            Me.Invoke(New MethodInvoker(AddressOf OnPBEventThreadOK))
        Else
            ProgressBarIPScan.PerformStep()

            UpdateProgressBarLabel()
        End If
    End Sub

    Private Sub OnScanComplete() Handles IPScan.ScanFinished
        OnScanCompleteThreadOK()
    End Sub

    ''' <summary>
    ''' Clearing IPScan also drops the WithEvents handlers from that scanner. The progress bar and
    ''' button caption are reset, and the controls locked in btnStartIPScan_Click are unlocked
    ''' again.
    ''' </summary>
    Private Sub OnScanCompleteThreadOK()
        If Me.InvokeRequired = True Then
            Me.Invoke(New MethodInvoker(AddressOf OnScanCompleteThreadOK))
        Else
            Application.DoEvents()

            IPScan = Nothing

            lbScannedIPs.Items.Add("Scan completed")
            lbScannedIPs.Refresh()

            ProgressBarIPScan.Value = 0
            btnStartIPScan.Text = "Start IP Scan"
            btnStartIPScan.Enabled = True
            btnCancel.Enabled = True
            btnResetStartingIP.Enabled = True
            txtStartScanIP.Enabled = True
            txtEndScanIP.Enabled = True
            txtIPAddress.Enabled = True
            lbScannedIPs.Focus()

            WriteMessage("Informational", "TCP/IP Scanning Finished", "")

            Application.DoEvents()
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        NewIPScannerCode()

    End Sub

    ''' <summary>
    ''' Scans the same range without the scanner class, one blocking connect on port 9100 after
    ''' another on the UI thread. It first shows the parsed last octets and the prefix in message
    ''' boxes, and lists each address that accepts the connection.
    ''' </summary>
    Private Sub NewIPScannerCode()
        Dim NumOfEndIPPieces As String
        Dim NumOfStartIPPieces As String
        Dim client As New System.Net.Sockets.TcpClient()
        Dim i As Int16
        Dim scanAddress As System.Net.IPAddress
        Dim ipRangeStart As String

        ' Val yields a number that is stored as a String; the For loop converts both back to
        ' Int16.
        NumOfStartIPPieces = Val(txtStartScanIP.Text.Substring(txtStartScanIP.Text.LastIndexOf(".") + 1))
        NumOfEndIPPieces = Val(txtEndScanIP.Text.Substring(txtEndScanIP.Text.LastIndexOf(".") + 1))
        MessageBox.Show(NumOfStartIPPieces & vbCrLf & NumOfEndIPPieces)
        ipRangeStart = txtStartScanIP.Text.Substring(0, (txtStartScanIP.Text.LastIndexOf(".") + 1))
        MessageBox.Show(ipRangeStart)

        For i = NumOfStartIPPieces To NumOfEndIPPieces
            scanAddress = System.Net.IPAddress.Parse(ipRangeStart & i.ToString)
            ' A client for each address: a closed one can't connect again, and an address that
            ' refuses the connection is not a printer.
            client = New System.Net.Sockets.TcpClient()
            Try
                client.Connect(scanAddress, 9100)
            Catch ex As SocketException
            End Try
            If client.Connected = True Then
                lbScannedIPs.Items.Add(scanAddress.ToString)
                client.Close()
            End If
        Next

    End Sub

    ''' <summary>
    ''' Value over Maximum gives the fraction done: 10 of 40 is 0.25, times 100 is 25, and "##0"
    ''' formats it as "25% Scanned" on the scan button.
    ''' </summary>
    Private Sub UpdateProgressBarLabel()
        Dim intPercent As Double
        Dim strPercentDone As String
        Dim dbPercent As Double
        Dim strText As String

        intPercent = ProgressBarIPScan.Value / ProgressBarIPScan.Maximum 'gives %
        dbPercent = intPercent * 100

        strPercentDone = Format(dbPercent, "##0")
        strText = strPercentDone & "% Scanned"

        btnStartIPScan.Text = strText
    End Sub

    Private Sub btnResetStartingIP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResetStartingIP.Click
        'This is how to get THIS computer's IP address in Visual Basic 2008
        Dim HostInfo As IPHostEntry = Dns.GetHostByName(Dns.GetHostName)
        Dim ThisComputerIP As String

        ThisComputerIP = HostInfo.AddressList.GetValue(0).ToString

        txtStartScanIP.Text = ThisComputerIP.Substring(0, ThisComputerIP.LastIndexOf(".") + 1) & 1
        txtEndScanIP.Text = ThisComputerIP.Substring(0, ThisComputerIP.LastIndexOf(".") + 1) & 254
    End Sub

    ''' <summary>
    ''' Pings first so that an address nobody answers fails within 75 ms instead of waiting on a TCP
    ''' connect. Only a successful reply leads to the PJL status query through PrintViaNetwork.
    ''' </summary>
    Private Sub btnSendData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendData.Click
        Try
            WriteMessage("Informational", "TCP/IP Connectivity Test Started", "")

            lblTCPIPReturnedData.Text = "" 'Clears lblTCPIP since this button starts a new start connecting.
            ' The update button stays off unless PrintViaNetwork recognises a supported model.
            btnUpdate.Enabled = False 'This prevents the "Connect" button to work and set the IP address to a ip that may no longer be in use.

            'This Ping Connectivity Test will work for BOTH IPv4 and IPv6.  All you need to do is make ipAddress variable below an "IPAddress" variable and ensure your IPv6 address for the printer is correct.
            Dim hostAddress As IPAddress
            Dim buffer As Byte()
            Dim packetData As String
            Dim pingSender As New Ping
            Dim reply As PingReply
            Dim options As PingOptions = Nothing

            packetData = ""
            buffer = System.Text.Encoding.ASCII.GetBytes(packetData)
            Dim pingTimeout As Integer = 75 'This is in "miliseconds".

            ' An address that does not parse throws here, and the outer Catch shows and logs it.
            hostAddress = IPAddress.Parse(txtIPAddress.Text)
            Try
                reply = pingSender.Send(hostAddress, pingTimeout, buffer)
            Finally
                pingSender.Dispose()
            End Try

            If reply.Status = IPStatus.Success Then
                strPrintData = strGetStatInfo
                PrintViaNetwork()

                WriteMessage("Informational", "TCP/IP Connectivity Test Finished - " & lblTCPIPReturnedData.Text, "")
            Else
                lblTCPIPReturnedData.Text = "We are sorry but we were unable to connect to anything at the selected IP Address (" & txtIPAddress.Text & ")."

                WriteMessage("Warning", "TCP/IP Connectivity Test Fail - " & reply.Status, "")
            End If


        Catch ex As Exception
            MessageBox.Show("Test IP Connectivity: " & ex.ToString, Me.Text)

            WriteMessage("Error", "ConnectivityTest: " & ex.Message, ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Sends strPrintData to port 9100 without reading any reply; a ReceiveTimeout of 0 means reads
    ''' have no timeout. The local HostIPAddress hides the field, so btnUpdate_Click does not see
    ''' this address, and Finally always clears strPrintData.
    ''' </summary>
    Private Sub SendToPrinterViaNetwork()
        Dim client As New System.Net.Sockets.TcpClient()
        Dim print_data As Byte()
        Dim HostIPAddress As System.Net.IPAddress

        If client.Connected = True Then client.Close()

        Try
            If strPrintData IsNot Nothing Then
                print_data = System.Text.Encoding.ASCII.GetBytes(strPrintData)
                HostIPAddress = System.Net.IPAddress.Parse(txtIPAddress.Text)
                client.SendTimeout = "2000"
                client.Connect(HostIPAddress, 9100)
                client.ReceiveTimeout = "0"

                Dim network As System.Net.Sockets.NetworkStream
                network = client.GetStream()
                If network.CanWrite = True Then
                    network.Write(print_data, 0, print_data.Length)
                Else
                    If network.CanRead = False Then
                        MessageBox.Show("Cannot read data to this stream.", Me.Text)
                        client.Close()
                    ElseIf network.CanWrite = False Then
                        MessageBox.Show("Cannot write data to this stream.", Me.Text)
                        client.Close()
                    End If
                End If
                network.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text)
            client.Close()
            strPrintData = ""
            EndOfComm = True
        Finally
            client.Close()
            strPrintData = ""
        End Try
    End Sub

    ''' <summary>
    ''' Sends strPrintData, reads the reply through ReadPrinterReply and parses it with DataParsing,
    ''' which sets strPrinterModelcheck. The model then decides the result text and whether Connect
    ''' is enabled, and it is also pushed into frmConfigUtil along with model-specific defaults.
    ''' </summary>
    Public Sub PrintViaNetwork()
        Dim client As New System.Net.Sockets.TcpClient()
        Dim print_data As Byte()

        Try

            If strPrintData IsNot Nothing Then
                btnCancel.Enabled = False
                btnSendData.Enabled = False

                print_data = System.Text.Encoding.ASCII.GetBytes(strPrintData)
                ' The field is set before connecting, so btnUpdate_Click later uses this address.
                HostIPAddress = System.Net.IPAddress.Parse(txtIPAddress.Text)
                client.SendTimeout = "2000"
                ' Two-second limits on sending and receiving make a silent device end in the Catch
                ' below instead of blocking the UI thread.
                client.ReceiveTimeout = "2000"
                client.Connect(HostIPAddress, 9100)

                Dim network As System.Net.Sockets.NetworkStream
                network = client.GetStream()
                If network.CanWrite = True And network.CanRead = True Then
                    'Establishing Comms.
                    network.Write(print_data, 0, print_data.Length)

                    Dim strResponseData As String

                    ' Lets the form repaint before the blocking read of the reply.
                    Application.DoEvents()

                    strResponseData = ReadPrinterReply(client)

                    ' strPrinterModelcheck is set only when the reply holds a PRINTERMODEL field.
                    ' Without one it stays Nothing, which makes StartsWith throw into the Catch
                    ' below.
                    strPrinterModelcheck = Nothing
                    DataParsing(strResponseData)

                    ' Strips a leading "ST" and every dot, so "ST12.3" becomes "123" before it is
                    ' compared.
                    If strPrinterModelcheck.StartsWith("ST") = True Then strPrinterModelcheck = strPrinterModelcheck.Remove(0, 2)

                    strPrinterModelcheck = strPrinterModelcheck.Replace(".", "")

                    ' Each supported model enables Connect and makes it the Enter button. Any
                    ' other model text keeps Connect disabled, though it is still stored and reset
                    ' below.
                    Select Case strPrinterModelcheck
                        Case My.Resources.strPrt1ProductNameShort
                            lblTCPIPReturnedData.Text = "You may click the Connect button now." & vbCrLf & "Printer Model = " & strPrinterModelcheck
                            btnCancel.Enabled = True
                            btnSendData.Enabled = True
                            btnUpdate.Enabled = True
                            Me.AcceptButton = btnUpdate
                        Case My.Resources.strPrt2ProductNameShort
                            lblTCPIPReturnedData.Text = "You may click the Connect button now." & vbCrLf & "Printer Model = " & strPrinterModelcheck
                            btnCancel.Enabled = True
                            btnSendData.Enabled = True
                            btnUpdate.Enabled = True
                            Me.AcceptButton = btnUpdate
                        Case My.Resources.strPrt3ProductNameShort
                            lblTCPIPReturnedData.Text = "You may click the Connect button now." & vbCrLf & "Printer Model = " & strPrinterModelcheck
                            btnCancel.Enabled = True
                            btnSendData.Enabled = True
                            btnUpdate.Enabled = True
                            Me.AcceptButton = btnUpdate
                        Case My.Resources.strPrt4ProductNameShort
                            lblTCPIPReturnedData.Text = "You may click the Connect button now." & vbCrLf & "Printer Model = " & strPrinterModelcheck
                            btnCancel.Enabled = True
                            btnSendData.Enabled = True
                            btnUpdate.Enabled = True
                            Me.AcceptButton = btnUpdate
                        Case My.Resources.strPrt5ProductNameShort
                            lblTCPIPReturnedData.Text = "You may click the Connect button now." & vbCrLf & "Printer Model = " & strPrinterModelcheck
                            btnCancel.Enabled = True
                            btnSendData.Enabled = True
                            btnUpdate.Enabled = True
                            Me.AcceptButton = btnUpdate
                        Case My.Resources.strPrt6ProductNameShort
                            lblTCPIPReturnedData.Text = "You may click the Connect button now." & vbCrLf & "Printer Model = " & strPrinterModelcheck
                            btnCancel.Enabled = True
                            btnSendData.Enabled = True
                            btnUpdate.Enabled = True
                            Me.AcceptButton = btnUpdate
                        Case My.Resources.strPrt7ProductNameShort
                            lblTCPIPReturnedData.Text = "You may click the Connect button now." & vbCrLf & "Printer Model = " & strPrinterModelcheck
                            btnCancel.Enabled = True
                            btnSendData.Enabled = True
                            btnUpdate.Enabled = True
                            Me.AcceptButton = btnUpdate
                        Case Else
                            lblTCPIPReturnedData.Text = "We are sorry but the Printer Model (" & strPrinterModelcheck & ") does not match that of a supported printer model."
                            btnCancel.Enabled = True
                            btnSendData.Enabled = True
                            btnUpdate.Enabled = False
                            Me.AcceptButton = btnUpdate
                    End Select

                    print_data = Nothing
                    strResponseData = Nothing

                    'Setting printer model.
                    frmConfigUtil.strSelectedPrinterModel = strPrinterModelcheck

                    'Resetting default values.
                    frmConfigUtil.ResetDefaults()
                    frmConfigUtil.LoadDataSetDefaultValues()

                    'Setting defaults by printer model.
                    Select Case strPrinterModelcheck
                        ' Unlike the first Select, dots are removed from the resource names here
                        ' before they are compared.
                        Case My.Resources.strPrt1ProductNameShort.Replace(".", "")
                            frmConfigUtil.SetSTpPrinterModelSettings(strPrinterModelcheck)

                            frmConfigUtil.ddlBasicPrintMediaPaperType.SelectedIndex = 5
                            frmConfigUtil.ddlBasicPrintMediaRibbonType.SelectedIndex = 1
                            frmConfigUtil.ddlBasicPrintMediaRibbonMode.SelectedIndex = 1
                        Case My.Resources.strPrt2ProductNameShort.Replace(".", "")
                            frmConfigUtil.SetSTpPrinterModelSettings(strPrinterModelcheck)

                            frmConfigUtil.ddlBasicPrintMediaPaperType.SelectedIndex = 5
                            frmConfigUtil.ddlBasicPrintMediaRibbonType.SelectedIndex = 1
                            frmConfigUtil.ddlBasicPrintMediaRibbonMode.SelectedIndex = 1
                        Case My.Resources.strPrt3ProductNameShort.Replace(".", "")
                            frmConfigUtil.SetSTpPrinterModelSettings(strPrinterModelcheck)

                            frmConfigUtil.ddlBasicPrintMediaPaperType.SelectedIndex = 5
                            frmConfigUtil.ddlBasicPrintMediaRibbonType.SelectedIndex = 0
                            frmConfigUtil.ddlBasicPrintMediaRibbonMode.SelectedIndex = 1
                        Case My.Resources.strPrt4ProductNameShort.Replace(".", "")
                            frmConfigUtil.SetSTpPrinterModelSettings(strPrinterModelcheck)

                            frmConfigUtil.ddlBasicPrintMediaPaperType.SelectedIndex = 5
                            frmConfigUtil.ddlBasicPrintMediaRibbonType.SelectedIndex = 1
                            frmConfigUtil.ddlBasicPrintMediaRibbonMode.SelectedIndex = 1
                        Case My.Resources.strPrt5ProductNameShort.Replace(".", "")
                            frmConfigUtil.SetSTpPrinterModelSettings(strPrinterModelcheck)

                            frmConfigUtil.ddlBasicPrintMediaPaperType.SelectedIndex = 5
                            frmConfigUtil.ddlBasicPrintMediaRibbonType.SelectedIndex = 1
                            frmConfigUtil.ddlBasicPrintMediaRibbonMode.SelectedIndex = 1
                        Case My.Resources.strPrt6ProductNameShort.Replace(".", "")
                            frmConfigUtil.SetSTpPrinterModelSettings(strPrinterModelcheck)

                            frmConfigUtil.ddlBasicPrintMediaPaperType.SelectedIndex = 1
                            frmConfigUtil.ddlBasicPrintMediaRibbonType.SelectedIndex = 0
                            frmConfigUtil.ddlBasicPrintMediaRibbonMode.SelectedIndex = 0
                        Case My.Resources.strPrt7ProductNameShort.Replace(".", "")
                            frmConfigUtil.SetSTpPrinterModelSettings(strPrinterModelcheck)

                            frmConfigUtil.ddlBasicPrintMediaPaperType.SelectedIndex = 5
                            frmConfigUtil.ddlBasicPrintMediaRibbonType.SelectedIndex = 1
                            frmConfigUtil.ddlBasicPrintMediaRibbonMode.SelectedIndex = 1
                    End Select
                Else
                    ' Runs when the stream cannot both read and write: a message is shown and the
                    ' controls locked at the start are re-enabled.
                    If network.CanRead = False Then
                        lblTCPIPReturnedData.Text = ""
                        lblTCPIPReturnedData.Text = "Cannot not write data to this stream."
                        client.Close()
                        btnCancel.Enabled = True
                        btnSendData.Enabled = True
                        btnStartIPScan.Enabled = True
                    ElseIf network.CanWrite = False Then
                        lblTCPIPReturnedData.Text = ""
                        lblTCPIPReturnedData.Text = "Cannot read data from this stream."
                        client.Close()
                        btnCancel.Enabled = True
                        btnSendData.Enabled = True
                        btnStartIPScan.Enabled = True
                    End If
                End If
                network.Close()
            End If

        Catch ex As Exception 'if form is accidently closed.
            lblTCPIPReturnedData.Text = ""
            lblTCPIPReturnedData.Text = ex.Message
            btnCancel.Enabled = True
            btnSendData.Enabled = True
            btnStartIPScan.Enabled = True
            client.Close()
            strPrintData = ""
            EndOfComm = True
        Finally
            client.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Parses a reply of the form "KEY=VALUE;" and skips "pass;" entries.
    ''' "PRINTERMODEL=AB1;pass;PRINTERSERIALNUM=9;" hands both pairs to DataValuePlacement. The
    ''' parameter hides the field of the same name, so the field is never changed here.
    ''' </summary>
    Public Sub DataParsing(ByVal strPrintDataReceived As String)
        Dim strPrintDataReceivedChunk As String = Nothing
        Dim strPrintDataReceivedValue As String = Nothing

        Try
            ' The echoed command and the CR, LF and NUL characters are removed, leaving one run of
            ' ";"-separated entries.
            strPrintDataReceived = strPrintDataReceived.Replace("@PJL INFO SYSTEMINFO", "")
            strPrintDataReceived = strPrintDataReceived.Replace(vbCr, "")
            strPrintDataReceived = strPrintDataReceived.Replace(vbLf, "")
            strPrintDataReceived = strPrintDataReceived.Replace(vbNullChar, "")

            Do Until strPrintDataReceived = ""
                ' Every entry must end in ";" and every non-pass entry must contain "="; otherwise
                ' IndexOf returns -1, Substring throws, and the Catch shows and logs the unparsed
                ' remainder.
                If strPrintDataReceived.Substring(0, strPrintDataReceived.IndexOf(";")) <> "pass" Then
                    strPrintDataReceivedChunk = strPrintDataReceived.Substring(0, strPrintDataReceived.IndexOf("="))
                    strPrintDataReceivedValue = strPrintDataReceived.Remove(0, (strPrintDataReceived.IndexOf("=") + 1))
                    strPrintDataReceivedValue = strPrintDataReceivedValue.Substring(0, strPrintDataReceivedValue.IndexOf(";"))

                    DataValuePlacement(strPrintDataReceivedChunk, strPrintDataReceivedValue.Trim)
                End If
                ' Drops the entry just handled, up to and including its ";"; the loop ends once
                ' nothing is left.
                strPrintDataReceived = strPrintDataReceived.Remove(0, (strPrintDataReceived.IndexOf(";") + 1))
            Loop

            strPrintDataReceived = Nothing

        Catch ex As Exception
            MessageBox.Show("DataParsingFunction: " & ex.Message, Me.Text)

            WriteMessage("Error", "DataParsingFunction: " & ex.Message & vbCrLf & "(" & strPrintDataReceived & ")", ex.StackTrace)

            strPrintDataReceived = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Only PRINTERMODEL is stored. The PRINTERSERIALNUM case does nothing, and any other key is
    ''' ignored.
    ''' </summary>
    Public Sub DataValuePlacement(ByVal strDataVariable As String, ByVal strDataValue As String)
        Try
            Select Case strDataVariable
                Case "PRINTERMODEL"
                    strPrinterModelcheck = strDataValue
                Case "PRINTERSERIALNUM"
            End Select
        Catch ex As Exception
            MessageBox.Show("TCPIPConnectParsingValuePlacement: " & ex.Message)
            WriteMessage("Error", "TCPIPConnectParsingValuePlacement: " & ex.Message, ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the address and model confirmed by PrintViaNetwork into the main form. The product
    ''' family is the model's first three characters, so the model must be at least that long for
    ''' Substring to succeed.
    ''' </summary>
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        'Here is where you set the attached main forms status with values from this form.
        frmConfigUtil.tsmiConnectivityTCPIP.Checked = True
        frmConfigUtil.lblConnectivityResult.Text = "TCP/IP"
        frmConfigUtil.sstlConnectivity.Text = "Connectivity = " + HostIPAddress.ToString
        frmConfigUtil.TCPIPAddress = HostIPAddress.ToString

        lblTCPIPReturnedData.Text = ""

        Application.DoEvents()

        frmConfigUtil.strProductFamily = strPrinterModelcheck.Substring(0, 3)
        frmConfigUtil.strSelectedPrinterModel = strPrinterModelcheck
        Application.DoEvents()

        WriteMessage("Informational", "TCP/IP Connectivity Started", "")

        Me.Close()
    End Sub

    Private Sub btnConnectivityTCPIPHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConnectivityTCPIPHelp.Click
        OpenHelpFile("htmfiles/CUMenuBar/Connectivity.htm")
    End Sub

    ''' <summary>
    ''' Starts the help program found under the application folder, using the resource path and file
    ''' name, and passes "page" plus the page ID as its arguments.
    ''' </summary>
    Private Sub OpenHelpFile(ByVal strHelpMapIDString As String)
        Try
            Dim ProgInfo As New ProcessStartInfo

            ProgInfo.FileName = Application.StartupPath & "\" & My.Resources.strHelpFileExecutablePath & My.Resources.strHelpFileExecutableFilename
            ProgInfo.Arguments = "page " & strHelpMapIDString

            Process.Start(ProgInfo)

            strHelpMapIDString = Nothing
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)

            WriteMessage("Error", "TCPIPFormHelp: " & ex.Message, ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Starts a fixed external program with all three standard streams redirected and no window. It
    ''' reads standard output to the end, kills the process if it is still running, then closes the
    ''' streams and shows the captured text.
    ''' </summary>
    Public Sub GetSNMPData()
        Dim prcA As New Process
        Dim outlist As String
        Dim dataIN As IO.StreamWriter
        Dim dataOUT As IO.StreamReader
        Dim dataERR As IO.StreamReader

        prcA.StartInfo.FileName = "C:\123\snmp_demo\snmpget.exe"
        prcA.StartInfo.UseShellExecute = False
        prcA.StartInfo.CreateNoWindow = True
        prcA.StartInfo.RedirectStandardInput = True
        prcA.StartInfo.RedirectStandardOutput = True
        prcA.StartInfo.RedirectStandardError = True
        prcA.Start()

        dataIN = prcA.StandardInput
        dataIN.AutoFlush = True
        dataOUT = prcA.StandardOutput
        dataERR = prcA.StandardError
        ' ReadToEnd returns only when the program closes its output, so the check below rarely
        ' finds it still running.
        outlist = dataOUT.ReadToEnd
        If Not prcA.HasExited Then
            prcA.Kill()
        End If
        dataIN.Close()
        dataOUT.Close()
        dataERR.Close()
        prcA.Close()

        MessageBox.Show(outlist)
    End Sub
End Class
