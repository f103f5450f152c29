#Region " Imports "

Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

#End Region

Partial Public Class frmConfigUtil
    Inherits System.Windows.Forms.Form

#Region "------------------Printer Data Variable Value Controls-------------------------"

    ''' <summary>
    ''' Applies one model capability reported by the printer. It sets the matching blModel flag and
    ''' enables or disables the controls for that hardware, and ignores keys not listed. For most
    ''' keys any value other than "0" means present. TOFSENSOR and PRESENTSENSOR test for "2"
    ''' instead, so "1" counts as absent for those two.
    ''' </summary>
    Public Sub ModelInfoValuePlacement(ByVal strDataVariable As String, ByVal strDataValue As String)

        Try

            Select Case strDataVariable
                ' RIBPIC sets blModelAutoTension and blModelRibbonMode, and the REWINDER and
                ' RIBBONSENSOR cases below read those flags. The final state therefore depends on
                ' the order the keys arrive. RIBPIC must be handled before those two keys for them
                ' to see its value, and a later RIBPIC does not redo their controls.
                Case "RIBPIC"
                    If strDataValue = "0" Then
                        blModelRibbonController = False
                        blModelAutoTension = False
                        blModelRibbonMode = False
                        'Advanced Forms
                        lblAdvPrintMediaRibbonTensionFront.Enabled = False
                        lblAdvAdjustmentsRibbonTensionFrontAdj.Enabled = False
                        lblAdvPrintMediaRibbonTensionRear.Enabled = False
                        lblAdvAdjustmentsRibbonTensionRearAdj.Enabled = False
                        nudAdvAdjustmentsRibbonTensionFrontAdj.Enabled = False
                        nudAdvAdjustmentsRibbonTensionRearAdj.Enabled = False
                        nudAdvPrintMediaRibbonTensionFront.Enabled = False
                        nudAdvPrintMediaRibbonTensionRear.Enabled = False
                        pbAdvPrintMediaAutoRibbonTensionFront.Hide()
                        pbAdvPrintMediaAutoRibbonTensionRear.Hide()
                        'Test Root
                        btnTestTestOptionsRibbonAsmViewResults.Enabled = False
                        btnTestTestOptionsRibbonAsmStart.Enabled = False
                    Else
                        blModelRibbonController = True
                        blModelAutoTension = True
                        blModelRibbonMode = True
                        'Advanced Forms
                        lblAdvPrintMediaRibbonTensionFront.Enabled = True
                        lblAdvAdjustmentsRibbonTensionFrontAdj.Enabled = True
                        lblAdvPrintMediaRibbonTensionRear.Enabled = True
                        lblAdvAdjustmentsRibbonTensionRearAdj.Enabled = True
                        nudAdvAdjustmentsRibbonTensionFrontAdj.Enabled = True
                        nudAdvAdjustmentsRibbonTensionRearAdj.Enabled = True
                        nudAdvPrintMediaRibbonTensionFront.Enabled = True
                        nudAdvPrintMediaRibbonTensionRear.Enabled = True
                        pbAdvPrintMediaAutoRibbonTensionFront.Show()
                        pbAdvPrintMediaAutoRibbonTensionRear.Show()
                        'Test Root
                        btnTestTestOptionsRibbonAsmViewResults.Enabled = True
                        btnTestTestOptionsRibbonAsmStart.Enabled = True
                    End If
                Case "TOFSENSOR"
                    ' Only "2" (dual sensor) lets the user pick the inside or outside side. Any
                    ' other value, including "1", disables that choice on both the Basic and
                    ' Advanced tabs.
                    If strDataValue = "2" Then
                        blModelTOFSensorDual = True
                        ' - Basic
                        rbBasicPrintMediaPaperSensorSideInside.Enabled = True
                        ' - Advanced
                        rbAdvPrintMediaPaperSensorSideInside.Enabled = True
                        ' - Basic
                        rbBasicPrintMediaPaperSensorSideOutside.Enabled = True
                        ' - Advanced
                        rbAdvPrintMediaPaperSensorSideOutside.Enabled = True
                        ' Labels
                        ' - Basic
                        lblBasicPrintMediaPaperSensorSide.Enabled = True
                        ' - Advanced
                        lblAdvPrintMediaPaperSensorSide.Enabled = True
                    Else
                        blModelTOFSensorDual = False
                        ' - Basic
                        rbBasicPrintMediaPaperSensorSideInside.Enabled = False
                        ' - Advanced
                        rbAdvPrintMediaPaperSensorSideInside.Enabled = False
                        ' - Basic
                        rbBasicPrintMediaPaperSensorSideOutside.Enabled = False
                        ' - Advanced
                        rbAdvPrintMediaPaperSensorSideOutside.Enabled = False
                        ' Labels
                        ' - Basic
                        lblBasicPrintMediaPaperSensorSide.Enabled = False
                        ' - Advanced
                        lblAdvPrintMediaPaperSensorSide.Enabled = False
                    End If
                Case "AUTOLOADSENSOR"
                    If strDataValue = "0" Then
                        blModelAutoLoadSensor = False
                        'Advanced Forms
                        ckbAdvPrinterAutoLoad.Enabled = False
                        ckbAdvPrinterAutoCalibrate.Enabled = False
                    Else
                        blModelAutoLoadSensor = True
                        'Advanced Forms
                        ckbAdvPrinterAutoLoad.Enabled = True
                        ckbAdvPrinterAutoCalibrate.Enabled = True
                    End If
                Case "AUDIOALARM"
                    If strDataValue = "0" Then
                        blModelAudioAlarm = False
                        'Advanced Forms
                        lblAdvPrinterAlarmErrorBuzzer.Enabled = False
                        btnAdvPrinterAlarmsErrorPlay.Enabled = False
                        ddlAdvPrinterAlarmsError.Enabled = False
                        lblAdvPrinterAlarmWarningBuzzer.Enabled = False
                        btnAdvPrinterAlarmsWarningPlay.Enabled = False
                        ddlAdvPrinterAlarmsWarning.Enabled = False
                    Else
                        blModelAudioAlarm = True
                        'Advanced Forms
                        lblAdvPrinterAlarmErrorBuzzer.Enabled = True
                        btnAdvPrinterAlarmsErrorPlay.Enabled = True
                        ddlAdvPrinterAlarmsError.Enabled = True
                        lblAdvPrinterAlarmWarningBuzzer.Enabled = True
                        btnAdvPrinterAlarmsWarningPlay.Enabled = True
                        ddlAdvPrinterAlarmsWarning.Enabled = True
                    End If
                Case "PAPERLOWSENSOR"
                    If strDataValue = "0" Then
                        blModelPaperLowSensor = False
                        'Advanced Forms
                        ckbAdvPrinterAlarmsDisablePaperLowWarning.Enabled = False
                    Else
                        blModelPaperLowSensor = True
                        'Advanced Forms
                        ckbAdvPrinterAlarmsDisablePaperLowWarning.Enabled = True
                    End If
                Case "COVEROPENSENSOR"
                    If strDataValue = "0" Then
                        blModelCoverOpenSensor = False
                        'Advanced Forms
                        ckbAdvPrinterAlarmsDisableCoverOpenWarning.Enabled = False
                    Else
                        blModelCoverOpenSensor = True
                        'Advanced Forms
                        ckbAdvPrinterAlarmsDisableCoverOpenWarning.Enabled = True
                    End If
                Case "HEADPRESSURESENSOR"
                    If strDataValue = "0" Then
                        blModelHeadPressureSensor = False
                        ckbAdvPrinterAutoPressure.Enabled = False
                        lblAdvPrintMediaHeadPressure.Enabled = False
                        nudAdvAdjustmentsHeadPressureAdj.Enabled = False
                        lblAdvAdjustmentsHeadPressureAdj.Enabled = False
                        nudAdvPrintMediaHeadPressure.Enabled = False
                        pbAdvPrintMediaAutoHeadPressure.Hide()
                    Else
                        blModelHeadPressureSensor = True
                        ckbAdvPrinterAutoPressure.Enabled = True
                        lblAdvPrintMediaHeadPressure.Enabled = True
                        nudAdvAdjustmentsHeadPressureAdj.Enabled = True
                        lblAdvAdjustmentsHeadPressureAdj.Enabled = True
                        nudAdvPrintMediaHeadPressure.Enabled = True
                        pbAdvPrintMediaAutoHeadPressure.Show()
                    End If
                Case "PAPERWIDTHSENSOR"
                    If strDataValue = "0" Then
                        blModelPaperWidthSensor = False
                    Else
                        blModelPaperWidthSensor = True
                    End If
                Case "MOTORTEMPSENSOR"
                    If strDataValue = "0" Then
                        blModelMotorTempSensor = False
                    Else
                        blModelMotorTempSensor = True
                    End If
                Case "PRESENTSENSOR"
                    If strDataValue = "2" Then
                        blModelPresentSensorADC = True
                    Else
                        blModelPresentSensorADC = False
                    End If
                Case "REWINDER"
                    If strDataValue = "0" Then
                        blModelRewinder = False
                        'Basic Forms
                        chkBasicPrinterRewinder.Enabled = False
                        'Advanced Forms
                        ckbAdvPrinterOptionsRewinder.Enabled = False
                        lblAdvPrinterOptionsRewinderTensionAdj.Enabled = False
                        lblAdvPrintMediaRewinderTension.Enabled = False
                        lblAdvAdjustmentsRewinderTensionAdj.Enabled = False
                        'Test Base
                        tpTestTestOptionsRewinder.Enabled = False
                        nudAdvAdjustmentsRewinderTensionAdj.Enabled = False
                        nudAdvPrinterOptionsRewinderTensionAdj.Enabled = False
                        nudAdvPrintMediaRewinderTension.Enabled = False
                        pbAdvPrintMediaAutoRewinderTension.Hide()
                    Else
                        blModelRewinder = True
                        ' A rewinder also turns auto tension on. When REWINDER is "0" the flag
                        ' keeps whatever RIBPIC set, so the auto tension checkbox is enabled if
                        ' either the ribbon controller or the rewinder is present.
                        blModelAutoTension = True
                        'Basic Forms
                        chkBasicPrinterRewinder.Enabled = True
                        'Advanced Forms
                        ckbAdvPrinterOptionsRewinder.Enabled = True
                        lblAdvPrinterOptionsRewinderTensionAdj.Enabled = True
                        lblAdvPrintMediaRewinderTension.Enabled = True
                        lblAdvAdjustmentsRewinderTensionAdj.Enabled = True
                        'Test Base
                        tpTestTestOptionsRewinder.Enabled = True
                        nudAdvAdjustmentsRewinderTensionAdj.Enabled = True
                        nudAdvPrinterOptionsRewinderTensionAdj.Enabled = True
                        nudAdvPrintMediaRewinderTension.Enabled = True
                        pbAdvPrintMediaAutoRewinderTension.Show()
                    End If
                    If blModelAutoTension = True Then
                        ckbAdvPrinterAutoTension.Enabled = True
                    Else
                        ckbAdvPrinterAutoTension.Enabled = False
                    End If
                Case "GPIOAPPLICATOR"
                    If strDataValue = "0" Then
                        blModelGpio = False
                        'Advanced Forms
                        ckbAdvPrinterOptions2Applicator.Enabled = False
                        'Basic Forms
                        chkBasicPrinterApplicatorMode.Enabled = False
                        'Advanced Forms
                        tpAdvancedPrinterOptions2.Enabled = False
                        'Info Forms
                        btnInfoApplicatorReport.Enabled = False
                    Else
                        blModelGpio = True
                        'Advanced Forms
                        ckbAdvPrinterOptions2Applicator.Enabled = True
                        'Basic Forms
                        chkBasicPrinterApplicatorMode.Enabled = True
                        'Advanced Forms
                        tpAdvancedPrinterOptions2.Enabled = True
                        'Info Forms
                        btnInfoApplicatorReport.Enabled = True
                    End If
                Case "CUTTER"
                    If strDataValue = "0" Then
                        blModelCutter = False
                        'Basic Forms
                        chkBasicPrinterCutter.Enabled = False
                        'Advanced Forms
                        ckbAdvPrinterOptionsCutter.Enabled = False
                        'Test Base
                        tpTestTestOptionsCutter.Enabled = False
                        btnTestTestOptionsCutterStart.Enabled = False
                        'Advanced Forms
                        ddlAdvPrinterOptionsCutMethod.Enabled = False
                        ddlBasicPrinterCutMethod.Enabled = False
                        lblAdvPrinterOptionsCutterModeCutByCount.Enabled = False
                        nudBasicPrinterCutByCount.Enabled = False
                        nudAdvPrinterOptionsCutByCount.Enabled = False
                        lblBasicPrinterModeCutterModeCutByCount.Enabled = False
                        lblAdvPrinterOptionsCutDistanceAdj.Enabled = False
                        lblAdvAdjustmentsCutDistanceAdj.Enabled = False
                        nudAdvPrinterOptionsCutDistanceAdj.Enabled = False
                        nudAdvAdjustmentsCutDistanceAdj.Enabled = False
                        lblAdvAdjustmentsCutDistAdjDots.Enabled = False
                        lblAdvAdjustmentsPrinterCutDistAdjDots.Enabled = False
                    Else
                        blModelCutter = True
                        'Basic Forms
                        chkBasicPrinterCutter.Enabled = True
                        'Advanced Forms
                        ckbAdvPrinterOptionsCutter.Enabled = True
                        'Test Base
                        tpTestTestOptionsCutter.Enabled = True
                        btnTestTestOptionsCutterStart.Enabled = True
                        'Advanced Forms
                        ddlAdvPrinterOptionsCutMethod.Enabled = True
                        ddlBasicPrinterCutMethod.Enabled = True
                        lblAdvPrinterOptionsCutterModeCutByCount.Enabled = True
                        nudBasicPrinterCutByCount.Enabled = True
                        nudAdvPrinterOptionsCutByCount.Enabled = True
                        lblBasicPrinterModeCutterModeCutByCount.Enabled = True
                        lblAdvPrinterOptionsCutDistanceAdj.Enabled = True
                        lblAdvAdjustmentsCutDistanceAdj.Enabled = True
                        nudAdvPrinterOptionsCutDistanceAdj.Enabled = True
                        nudAdvAdjustmentsCutDistanceAdj.Enabled = True
                        lblAdvAdjustmentsCutDistAdjDots.Enabled = True
                        lblAdvAdjustmentsPrinterCutDistAdjDots.Enabled = True
                    End If
                Case "RIBBONSENSOR"
                    ' A "0" leaves blModelRibbonMode unchanged, so the ribbon mode and type
                    ' controls stay enabled if RIBPIC already turned ribbon mode on. They are
                    ' disabled only when neither key set the flag.
                    If strDataValue = "0" Then
                        'Changes to Printer Status and Settings tab and used to verify if the printer has an installed ribbon if the
                        '   printer has a ribbon controller/sensor.
                    Else
                        blModelRibbonMode = True
                    End If
                    If blModelRibbonMode = True Then
                        lblAdvPrintMediaRibbonMode.Enabled = True
                        ddlAdvPrintMediaRibbonMode.Enabled = True
                        lblAdvPrintMediaRibbonLowDiameter.Enabled = True
                        nudAdvPrintMediaRibbonLowDiameter.Enabled = True
                        lblAdvPrintMediaRibbonLowDiameterUnits.Enabled = True
                        lblBasicPrintMediaRibbonMode.Enabled = True
                        ddlBasicPrintMediaRibbonMode.Enabled = True
                        lblBasicPrintMediaRibbonType.Enabled = True
                        ddlBasicPrintMediaRibbonType.Enabled = True
                    Else
                        lblAdvPrintMediaRibbonMode.Enabled = False
                        ddlAdvPrintMediaRibbonMode.Enabled = False
                        lblAdvPrintMediaRibbonLowDiameter.Enabled = False
                        nudAdvPrintMediaRibbonLowDiameter.Enabled = False
                        lblAdvPrintMediaRibbonLowDiameterUnits.Enabled = False
                        lblBasicPrintMediaRibbonMode.Enabled = False
                        ddlBasicPrintMediaRibbonMode.Enabled = False
                        lblBasicPrintMediaRibbonType.Enabled = False
                        ddlBasicPrintMediaRibbonType.Enabled = False
                    End If
            End Select

            ' Lets the form repaint the new enabled state before the next key is processed.
            Application.DoEvents()

        Catch ex As Exception

            ' Errors are shown and logged but not rethrown, so the caller goes on with the next
            ' key.
            MessageBox.Show("ModelInfoValuePlacement: " & ex.Message)
            WriteMessage("Error", "ModelInfoValuePlacement: " & ex.Message, ex.StackTrace)

        End Try

    End Sub

#End Region

#Region "-------------------Media Files Options/Controls-----------------------------"

    ''' <summary>
    ''' Sends the media file request over the transport named in lblConnectivityResult, whose text
    ''' must be exactly "USB" or "TCP/IP". The transport methods read the request from strPrintData,
    ''' so it is set before each call. Exceptions from either path reach the caller.
    ''' </summary>
    Public Sub GetMediaFiles()

        Select Case lblConnectivityResult.Text
            Case "USB"

                Try

                    strPrintData = strGetMediaFiles
                    GetMediaFilesViaUSB()
                    Application.DoEvents()

                Catch ex As Exception

                    Throw ex

                End Try

            Case "TCP/IP"

                Try

                    strPrintData = strGetMediaFiles
                    GetMediaFilesViaNetwork()
                    Application.DoEvents()

                Catch ex As Exception

                    Throw ex

                End Try

            Case Else

                MessageBox.Show("We are sorry, but there is no Connectivity Option Selected.", Me.Text)

        End Select

        Me.TopLevel = True

    End Sub

    ''' <summary>
    ''' Writes strPrintData to the USB handle, then reopens the device and reads the reply from
    ''' USBDataRead. If the reply lacks the media files header, it is drained and the whole request
    ''' is sent again, once, by calling this method; a second reply without it is reported as a
    ''' failure.
    ''' </summary>
    Public Sub GetMediaFilesViaUSB()

        Try

            ' Comparing a String to Nothing with <> treats Nothing as empty, so an empty handle
            ' also takes the message branch.
            If strUSBHandle <> Nothing Then

                'USB Communications
                Dim bData As Byte()

                'write the data to the device USB
                bData = System.Text.Encoding.ASCII.GetBytes(strPrintData)
                Application.DoEvents()

                'Open the connection to the USB Device
                usbConn.OpenUSBdevicehandle(strUSBHandle)
                Application.DoEvents()
                'Write the data to the USB Device
                usbConn.OpenUSBdeviceWrite(bData, bData.Length)
                Application.DoEvents()
                'Close the USB Device
                usbConn.CloseUSBdevice()
                Application.DoEvents()
                'Open the connection to the USB Device for reading
                Thread.Sleep(250)
                ' The write handle is closed and reopened for reading after a 250 ms pause. The
                ' first read waits up to 5000 ms.
                usbConn.OpenUSBdeviceRead(strUSBHandle, 5000)
                Application.DoEvents()

                'Parse data that has been received
                strPrintDataReceived = USBDataRead.Trim()
                ' Trim does not remove null characters, so they are stripped separately.
                strPrintDataReceived = strPrintDataReceived.Replace(vbNullChar, "")

                ' With EndOfComm set, the reply is dropped without parsing, but the shared buffers
                ' below are still cleared.
                If EndOfComm = True Then
                    'Stop all communications and processing data 
                Else

                    If strPrintDataReceived.Contains("@PJL INFO MEDIAFILES") Then
                        'Stop reading, parse data, translate data, pass data to grid
                        Call DataParsingMediaFiles()
                    Else
                        ' Drains leftover output with 1000 ms reads until a read yields only
                        ' whitespace or nulls (a String = Nothing test is also true for ""). This
                        ' keeps stale data out of the reply to the resent request.
                        usbConn.OpenUSBdeviceRead(strUSBHandle, 1000)

                        Do Until strPrintDataReceived = Nothing
                            usbConn.OpenUSBdeviceRead(strUSBHandle, 1000)
                            Application.DoEvents()
                            strPrintDataReceived = USBDataRead.Trim()
                            strPrintDataReceived = strPrintDataReceived.Replace(vbNullChar, "")
                        Loop

                        ' strPrintData still holds the request here because it is cleared only
                        ' after a successful pass. The resend depends on that, so it must not be
                        ' cleared before this call.
                        If blMediaFilesResent Then
                            Call DataParsingMediaFiles()
                        Else
                            blMediaFilesResent = True
                            Try
                                Call GetMediaFilesViaUSB()
                            Finally
                                blMediaFilesResent = False
                            End Try
                        End If
                        Exit Sub
                    End If
                End If

                ' Clearing USBDataRead keeps the next request from parsing this reply again.
                strPrintDataReceived = Nothing

                strPrintData = Nothing
                USBDataRead = Nothing

            Else
                MessageBox.Show("There is no USB Device Handle available.", Me.Text)
            End If

        Catch ex As Exception

            Throw ex

        End Try

    End Sub

    ' Set while the single resend of a media files request is in progress.
    Private blMediaFilesResent As Boolean = False

    ''' <summary>
    ''' Sends the same request over a raw socket to port 9100 at TCPIPAddress. Each attempt opens a
    ''' new connection and closes it before parsing or retrying. If strPrintData is Nothing, the
    ''' method returns without doing anything.
    ''' </summary>
    Public Sub GetMediaFilesViaNetwork()

        Dim tcpPrinter = New TcpClient

        Try

            If strPrintData Is Nothing Then
            Else
                'TCP/IP Socket and network communications
                Dim bData As Byte()
                Dim ipPrinter As IPAddress

                'write the data to the device network
                bData = System.Text.Encoding.ASCII.GetBytes(strPrintData)
                ipPrinter = System.Net.IPAddress.Parse(TCPIPAddress)

                ' These strings convert to Integer milliseconds: 2000 for send and 5000 for
                ' receive.
                tcpPrinter.SendTimeout = "2000"
                tcpPrinter.ReceiveTimeout = "5000"

                tcpPrinter.Connect(ipPrinter, 9100)

                'network stream for communication
                Dim netStream As NetworkStream = tcpPrinter.GetStream()

                If netStream.CanWrite And netStream.CanRead Then

                    'Write to the stream
                    netStream.Write(bData, 0, bData.Length)
                    Thread.Sleep(250)

                    'Get our Data Relay Setting and read this value
                    Dim returndata As String = ReadPrinterReply(tcpPrinter)
                    Thread.Sleep(250)

                    'Parse data that has been received
                    strPrintDataReceived = returndata.Trim()
                    strPrintDataReceived = strPrintDataReceived.TrimStart()

                    If EndOfComm = True Then
                        'Stop all communications and processing data 
                        'Call to close the connection to the printer
                        tcpPrinter.Close()
                    Else

                        ' The socket is closed before parsing or retrying, so the recursive call
                        ' opens a fresh connection and sends the request again.
                        If strPrintDataReceived.Contains("@PJL INFO MEDIAFILES") Then
                            'Stop reading, parse data, translate data, pass data to grid

                            'Call to close the connection to the printer
                            tcpPrinter.Close()

                            Call DataParsingMediaFiles()

                        Else
                            'Call to close the connection to the printer
                            tcpPrinter.Close()

                            If blMediaFilesResent Then
                                Call DataParsingMediaFiles()
                            Else
                                blMediaFilesResent = True
                                Try
                                    Call GetMediaFilesViaNetwork()
                                Finally
                                    blMediaFilesResent = False
                                End Try
                            End If
                        End If

                    End If

                ElseIf Not netStream.CanRead Then
                    MessageBox.Show("Cannot not write data to this stream.", Me.Text)
                    'Call to close the connection to the printer
                    tcpPrinter.Close()
                ElseIf Not netStream.CanWrite Then
                    MessageBox.Show("Cannot read data from this stream.", Me.Text)
                    'Call to close the connection to the printer
                    tcpPrinter.Close()
                Else
                    ' Kick out of the IF statement and end the processing
                End If
            End If

        Catch ex As Exception

            WriteMessage("Error", "STGetMediaFilesViaTCPIP: " & ex.Message, ex.StackTrace)

            'Call to close the connection to the printer
            tcpPrinter.Close()

            Throw ex

        End Try

    End Sub

    Public Sub DataParsingMediaFiles()

        Try

            Dim strMediaID As String = Nothing
            Dim strRibbonID As String = Nothing
            Dim shtRows As Short = 0
            Dim shtRowCount As Short = 0
            Dim shtMediaIDCount As Short

            'Saves the three (3) pieces of information we need 
            '   "@PJL INFO MEDIAFILES\r\nMedia File 0=test;Media File 1=test1;"
            '"@PJL INFO MEDIAFILES\r\nST.MEDIA.381.stm=381;ST.MEDIA.382.stm=382;"
            'Do we have any data to parse 
            If strPrintDataReceived.Contains("@PJL INFO MEDIAFILES") Then
                ' The header is removed only when CRLF follows it. A header followed by a bare LF
                ' stays in the data and is parsed as a piece without "=".
                strPrintDataReceived = strPrintDataReceived.Replace("@PJL INFO MEDIAFILES" & vbCrLf, "")
                strPrintDataReceived = strPrintDataReceived.Replace(vbNullChar, "")
            Else
                'There is no data to parse
                '   Stop execution and display a message.
                WriteMessage("Error", "MediaIDValuesFail: " & "(" & strPrintDataReceived & ")", "")
                Throw New System.Exception("Failed to retrieve Media ID values.")
            End If

            ' A reply that holds only the header leaves the grid and lists as they were and logs
            ' no success message.
            If strPrintDataReceived = Nothing Or strPrintDataReceived = "" Then
            Else
                'Parse through the print data
                'this contains the PJL command and the media File name "ST.MEDIA.FILE_NAME.stm"
                strPrintDataReceived = strPrintDataReceived.Replace(vbCr, "")
                ' Each reply line becomes a piece ending in ";", so line-separated and
                ' semicolon-separated lists parse the same way.
                strPrintDataReceived = strPrintDataReceived.Replace(vbLf, ";")
                strPrintDataReceived = strPrintDataReceived.Replace(vbNullChar, "")
                ' Every occurrence of "ST." and ".stm" is removed, not only the prefix and suffix,
                ' so names that contain them elsewhere are changed too.
                strPrintDataReceived = strPrintDataReceived.Replace("ST.", "")
                strPrintDataReceived = strPrintDataReceived.Replace(".stm", "")
                Application.DoEvents()

                'Reset the Data Grid
                If ds.Tables("MediaTable").Rows.Count > 0 Then
                    ' Precondition: MediaTable must already hold a row 0, because the first record
                    ' writes Rows(0) without adding a row. This block keeps one empty row when the
                    ' table had rows; if the table starts empty, there is no row 0 and the first
                    ' assignment throws.
                    ds.Tables("MediaTable").Clear()
                    With ds.MediaTable
                        Dim newRow As DataRow = .NewRow()
                        .Rows.Add(newRow)
                        .Dispose()
                    End With
                End If

                ddlBasicPrintMediaPaperType.SelectedIndex = 0

                ddlBasicMediaPaperID.Items.Clear()
                ddlBasicMediaPaperID.Items.Add("Select Media ID")
                ddlBasicMediaRibbonID.Items.Clear()
                ddlBasicMediaRibbonID.Items.Add("Select Ribbon ID")
                ddlBasicMediaUserMediaMediaFile.Items.Clear()
                ' Each list starts with a placeholder at index 0, which the SelectedIndex = 0
                ' assignments below rely on.
                ddlBasicMediaUserMediaMediaFile.Items.Add("Select Media file")

                'ParsingData Into Columns
                Do Until strPrintDataReceived = ""
                    'Parse multiple records until there is no other "=" [Media ID] and value,
                    '   so, while we find the "=" we will continue to build records. When we reach the end
                    '   where the string ends with a piece of data that does not have the "=" then we will
                    '   exit the data parsing routine.
                    If strPrintDataReceived.Substring(0, strPrintDataReceived.IndexOf(";")).Contains("=") Then
                        'Parse out Media File Name and Media ID
                        If shtRowCount > 0 Then
                            'Every time we collect the first piece of media information for an ID, we
                            '   need to add a new record "row".
                            With ds.MediaTable
                                ' A row is added for every record after the first. shtRows is a
                                ' Short, so more than 32767 records overflow and throw.
                                Dim newRow As DataRow = .NewRow()
                                .Rows.Add(newRow)
                                .Dispose()
                            End With

                            'Increase the [next] file we are adding to the utility grid
                            shtRows = shtRows + 1
                        End If

                        strMediaID = strPrintDataReceived.Substring(0, strPrintDataReceived.IndexOf("="))
                        strRibbonID = strPrintDataReceived.Remove(0, strPrintDataReceived.IndexOf("=") + 1)
                        strRibbonID = strRibbonID.Substring(0, strRibbonID.IndexOf(";"))

                        'Populate our Media ID information
                        ds.Tables("MediaTable").Rows(shtRows)("MediaID") = strMediaID
                        ' The text before "=" is the media ID; the text after it, up to ";", is
                        ' the ribbon ID.
                        ds.Tables("MediaTable").Rows(shtRows)("RibbonID") = strRibbonID

                        'Mark the record creation
                        shtRowCount = shtRowCount + 1
                    Else
                        'Parse out Media File Name
                        strRibbonID = strPrintDataReceived.Substring(0, strPrintDataReceived.IndexOf(";"))
                        ' Pieces without "=" are file names. An empty piece, as produced by ";;",
                        ' is added as a blank item.
                        ddlBasicMediaUserMediaMediaFile.Items.Add(strRibbonID)
                        strRibbonID = Nothing
                    End If

                    ' Each pass consumes one piece ending in ";", and the loop stops only when the
                    ' string is empty, so the data must end with ";". If the last piece has no
                    ' ";", IndexOf returns -1 and the Substring at the top of the loop throws; the
                    ' Catch logs that and rethrows it.
                    strPrintDataReceived = strPrintDataReceived.Remove(0, strPrintDataReceived.IndexOf(";") + 1)

                    Application.DoEvents()
                Loop

                'Set the Row Count for Paper ID's
                shtMediaIDCount = CType(ds.Tables("MediaTable").Rows.Count, Short)
                shtRows = 0

                'Add the Media ID's to the drop down list
                '   This is primity to the User Defined Media ID
                '   if there are Nothing ID's then lock to the ddlBasicPrintMediaPaperType.SelectedIndex = 0
                Application.DoEvents()

                Do Until shtRows = shtMediaIDCount
                    ' Each media ID is listed once, even when several rows share it.
                    If ddlBasicMediaPaperID.Items.Contains(ds.Tables("MediaTable").Rows(shtRows)("MediaID")) Then
                    Else
                        ddlBasicMediaPaperID.Items.Add(ds.Tables("MediaTable").Rows(shtRows)("MediaID"))
                    End If

                    shtRows = shtRows + 1
                    Application.DoEvents()
                Loop

                'Enable the Ribbon ID select
                ddlBasicMediaPaperID.SelectedIndex = 0
                ddlBasicMediaPaperID.Enabled = True
                ddlBasicMediaRibbonID.SelectedIndex = 0
                ' The ribbon list holds only its placeholder at this point and stays disabled.
                ddlBasicMediaRibbonID.Enabled = False
                ddlBasicMediaUserMediaMediaFile.SelectedIndex = 0
                ddlBasicMediaUserMediaMediaFile.Enabled = True

                'Clear our variables
                strMediaID = Nothing
                strRibbonID = Nothing
                strPrintDataReceived = Nothing
                shtRows = 0

                WriteMessage("Informational", "Get Media Files was Successful", "")
            End If

        Catch ex As Exception

            WriteMessage("Error", "DataParsingMediaFilesFunction: " & ex.Message & vbCrLf & "(" & strPrintDataReceived & ")", ex.StackTrace)

            Throw ex

        End Try

    End Sub

#End Region

#Region "-------------------Language Files Options/Controls-----------------------------"

    ''' <summary>
    ''' Same dispatch as GetMediaFiles, using strGetLanguages as the request. It is followed by a
    ''' 500 ms pause that blocks the UI thread after the reply has been handled.
    ''' </summary>
    Public Sub GetLanguages()

        Select Case lblConnectivityResult.Text
            Case "USB"

                Try

                    strPrintData = strGetLanguages
                    GetLanguagesViaUSB()
                    Application.DoEvents()
                    Thread.Sleep(500)

                Catch ex As Exception

                    Throw ex

                End Try

            Case "TCP/IP"

                Try

                    strPrintData = strGetLanguages
                    GetLanguagesViaNetwork()
                    Application.DoEvents()
                    Thread.Sleep(500)

                Catch ex As Exception

                    Throw ex

                End Try

            Case Else

                MessageBox.Show("We are sorry, but there is no Connectivity Option Selected.", Me.Text)

        End Select

        Me.TopLevel = True

    End Sub

    Public Sub GetLanguagesViaNetwork()

        Dim tcpPrinter = New TcpClient

        Try

            If strPrintData Is Nothing Then
            Else
                'TCP/IP Socket and network communications
                Dim bData As Byte()
                Dim ipPrinter As IPAddress

                'write the data to the device network
                bData = System.Text.Encoding.ASCII.GetBytes(strPrintData)
                ipPrinter = System.Net.IPAddress.Parse(TCPIPAddress)

                tcpPrinter.SendTimeout = "2000"
                tcpPrinter.ReceiveTimeout = "5000"

                tcpPrinter.Connect(ipPrinter, 9100)

                'network stream for communication
                Dim netStream As NetworkStream = tcpPrinter.GetStream()

                If netStream.CanWrite And netStream.CanRead Then

                    'Write to the stream
                    netStream.Write(bData, 0, bData.Length)
                    Thread.Sleep(250)

                    'Get our Data Relay Setting and read this value
                    Dim returndata As String = ReadPrinterReply(tcpPrinter)
                    Thread.Sleep(250)

                    'Parse data that has been received
                    strPrintDataReceived = returndata.Trim()
                    strPrintDataReceived = strPrintDataReceived.TrimStart()

                    If EndOfComm = True Then
                        'Stop all communications and processing data 
                        'Call to close the connection to the printer
                        tcpPrinter.Close()
                    Else
                        'Call to close the connection to the printer
                        tcpPrinter.Close()

                        ' DataParsingLanguage parses the reply, or reports one that lacks its heading.
                        Call DataParsingLanguage()
                    End If

                ElseIf Not netStream.CanRead Then
                    MessageBox.Show("Cannot not write data to this stream.", Me.Text)
                    'Call to close the connection to the printer
                    tcpPrinter.Close()
                ElseIf Not netStream.CanWrite Then
                    MessageBox.Show("Cannot read data from this stream.", Me.Text)
                    'Call to close the connection to the printer
                    tcpPrinter.Close()
                Else
                    ' Kick out of the IF statement and end the processing
                End If
            End If

        Catch ex As Exception

            WriteMessage("Error", "STGetLanguagesViaTCPIP: " & ex.Message, ex.StackTrace)

            'Call to close the connection to the printer
            tcpPrinter.Close()

            Throw ex

        End Try

    End Sub

    ''' <summary>
    ''' The USB path of GetLanguages: the request goes through the USB exchange that every query
    ''' uses, and a reply without its heading is reported by DataParsingLanguage.
    ''' </summary>
    Public Sub GetLanguagesViaUSB()

        If strUSBHandle <> Nothing Then

            strPrintDataReceived = PrinterExchange(strPrintData).Replace(vbNullChar, "").Trim

            If EndOfComm = True Then
                'Stop all communications and processing data
            Else
                Call DataParsingLanguage()
            End If

            strPrintData = Nothing

        Else
            MessageBox.Show("There is no USB Device Handle available.", Me.Text)
        End If

    End Sub

    ''' <summary>
    ''' Fills the menu language list from the reply "@PJL INFO LANGUAGEFILES" CR LF followed by
    ''' "file=language;" pieces, or by plain language names one a piece.
    ''' </summary>
    Public Sub DataParsingLanguage()

        Try

            If strPrintDataReceived.Contains("@PJL INFO LANGUAGEFILES") Then
                strPrintDataReceived = strPrintDataReceived.Replace("@PJL INFO LANGUAGEFILES", "").Replace(vbCr, "").Replace(vbLf, ";").Replace(vbNullChar, "")
            Else
                WriteMessage("Error", "LanguageValuesFail: " & "(" & strPrintDataReceived & ")", "")
                Throw New System.Exception("Failed to retrieve Language values.")
            End If

            ddlLanguageMenuLanguage.Items.Clear()

            For Each strLanguage As String In strPrintDataReceived.Split(";"c)
                If strLanguage.Trim <> "" Then
                    ddlLanguageMenuLanguage.Items.Add(strLanguage.Substring(strLanguage.IndexOf("=") + 1).Trim)
                End If
            Next

            ' The printer's own menu language, else the first.
            SelectItemValue(ddlLanguageMenuLanguage, strDefaultLANGUAGE)
            If ddlLanguageMenuLanguage.SelectedIndex < 0 And ddlLanguageMenuLanguage.Items.Count > 0 Then ddlLanguageMenuLanguage.SelectedIndex = 0

            strPrintDataReceived = Nothing

            WriteMessage("Informational", "Get Languages was Successful", "")

        Catch ex As Exception

            WriteMessage("Error", "DataParsingLanguageFunction: " & ex.Message & vbCrLf & "(" & strPrintDataReceived & ")", ex.StackTrace)

            Throw ex

        End Try

    End Sub

#End Region

End Class
