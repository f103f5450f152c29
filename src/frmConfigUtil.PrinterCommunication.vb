Imports System.ComponentModel
Imports System.Net.Sockets
Imports System.IO.Ports
Imports System.Security.Cryptography
Imports System.Threading
Imports System.Management


Partial Public Class frmConfigUtil
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

#Region " Printer Communication "

    ''' <summary>
    ''' Frames the commands; each query is a job that asks for one category of values.
    ''' </summary>
    Private Sub SetPrinterCommands()
        ' Every job opens with strUEL and a JOB line and closes with an EOJ line and strUEL again.
        ' SendValues and SendPrinterCommand put their own lines between strPrintDataBegin and
        ' strPrintDataEnd, so changing these two strings changes the framing of every setting and
        ' command the program sends.
        strPrintDataBegin = strUEL & "@PJL JOB" & vbCrLf
        strPrintDataEnd = "@PJL EOJ" & vbCrLf & strUEL
        ' This frame has no JOB or EOJ line and ends with strUEL alone. The two control-mode
        ' strings below are complete commands built inside it and can be sent as they are.
        strPrintDataBeginPJL = strUEL & "@PJL" & vbCrLf
        strPrintDataEndPJL = strUEL
        strControlModeON = strPrintDataBeginPJL & "@PJL SET CONTROLMODE=ON" & vbCrLf & strPrintDataEndPJL
        strControlModeOFF = strPrintDataBeginPJL & "@PJL SET CONTROLMODE=OFF" & vbCrLf & strPrintDataEndPJL

        ' Each query string must contain "@PJL INFO " followed by its category and a carriage
        ' return. ReadPrinterValues takes the category from exactly that text and then looks for
        ' the same heading in the answer.
        strGetDateTime = PJLInfoQuery("DATETIME")
        strGetStatInfo = PJLInfoQuery("SYSTEMINFO")
        strGetModelInfo = PJLInfoQuery("MODELINFO")
        strGetStatSystem = PJLInfoQuery("STATUS")
        strGetStatSensors = PJLInfoQuery("SENSORS")
        strGetLanguages = PJLInfoQuery("LANGUAGEFILES")
        strGetMediaFiles = PJLInfoQuery("MEDIAFILES")
        strGetNetCommInfo = PJLInfoQuery("NETWORK")
        strGetSerCommInfo = PJLInfoQuery("SERIAL")
        strGetStatCInfo = PJLInfoQuery("CONFIG")
        strGetFontInfo = PJLInfoQuery("FONTS")
        strGetSymSetInfo = PJLInfoQuery("SYMSETS")
        strGetServiceInfo = PJLInfoQuery("SERVICE")
        ' VARIABLES carries the settings themselves. GetPrinterValues sends it in a pass of its
        ' own, after the other categories and the file lists.
        strGetPrinterValues = PJLInfoQuery("VARIABLES")
        strGetGPIOValues = PJLInfoQuery("GPIO")
    End Sub

    ''' <summary>
    ''' Sends strData over the connection in use and, when blReply is True, returns what the
    ''' printer answers.
    ''' </summary>
    Private Function PrinterExchange(ByVal strData As String, Optional ByVal blReply As Boolean = True) As String
        ' Encoding.ASCII turns any character outside the ASCII range into a question mark.
        ' Settings text such as an SSID or a key therefore reaches the printer changed if it holds
        ' such characters.
        Dim bData As Byte() = System.Text.Encoding.ASCII.GetBytes(strData)

        ' The label text picks the transport. Only "TCP/IP" and "USB" are handled; any other text
        ' throws before anything is sent.
        Select Case lblConnectivityResult.Text
            Case "TCP/IP"
                ' Each exchange opens a new TCP connection. The Using block closes it on every way
                ' out, including the early Return when no reply is wanted, so no socket stays open
                ' between exchanges.
                Using tcpPrinter As New TcpClient
                    ' Timeouts are in milliseconds: two seconds for a write and five for each read
                    ' on this client.
                    tcpPrinter.SendTimeout = 2000
                    tcpPrinter.ReceiveTimeout = 5000
                    ' IPAddress.Parse accepts only a numeric IPv4 or IPv6 address and throws
                    ' FormatException for anything else, so TCPIPAddress must hold an address, not
                    ' a host name. The connection goes to port 9100.
                    tcpPrinter.Connect(System.Net.IPAddress.Parse(TCPIPAddress), 9100)

                    Dim netStream As NetworkStream = tcpPrinter.GetStream()
                    netStream.Write(bData, 0, bData.Length)
                    ' With blReply False the data is written and the empty string is returned at
                    ' once. The caller learns only that the write did not throw.
                    If Not blReply Then Return ""

                    ' The pause gives the printer a quarter second to begin its answer before
                    ' ReadPrinterReply reads from the same client.
                    Thread.Sleep(250)
                    Return ReadPrinterReply(tcpPrinter)
                End Using

            Case "USB"
                ' A USB write opens the device by the handle chosen in tsmiConnectivityUSB_Click,
                ' writes the whole buffer and closes the device again. The read below opens the
                ' device separately.
                usbConn.OpenUSBdevicehandle(strUSBHandle)
                usbConn.OpenUSBdeviceWrite(bData, bData.Length)
                usbConn.CloseUSBdevice()
                If Not blReply Then Return ""

                Thread.Sleep(250)
                ' USBDataRead is filled by usbConn_USBDataReceived. Clearing it first keeps an
                ' answer from an earlier exchange from being returned when this read brings
                ' nothing within its 5000 ms.
                USBDataRead = Nothing
                usbConn.OpenUSBdeviceRead(strUSBHandle, 5000)
                ' Appending "" turns a Nothing reply into the empty string, so callers can use
                ' Contains on the result without a null check. An empty answer then simply fails
                ' the heading test in ReadPrinterValues.
                Return USBDataRead & ""

            Case Else
                ' Reached when no connectivity option has been selected yet, so nothing is sent.
                Throw New System.Exception("We are sorry, but there is no Connectivity Option Selected.")
        End Select
    End Function

    ''' <summary>
    ''' Sends each query in turn (intGetPrinterValuesPass) and places the values of its answer. A
    ''' query whose answer lacks its "@PJL INFO" heading is sent again, three times at the most
    ''' (intGetPrinterValuesRetry).
    ''' </summary>
    Private Sub ReadPrinterValues(ByVal ParamArray strQueries() As String)
        ' The pass counter and the other loop fields are members of the form, not locals. They are
        ' reset here so that each call starts at its first query.
        intGetPrinterValuesPass = 0
        Do While intGetPrinterValuesPass < strQueries.Length
            ' Takes the text after "@PJL INFO " up to the next carriage return as the category:
            ' for a query holding "@PJL INFO DATETIME" and CR LF, strGetValueType becomes
            ' "DATETIME". DataParsingPrinterValues reads this same field to strip the heading and
            ' choose where values go, so it must be set before parsing. A query without "@PJL INFO
            ' " makes index 1 out of range and throws.
            strGetValueType = strQueries(intGetPrinterValuesPass).Split(New String() {"@PJL INFO "}, StringSplitOptions.None)(1).Split(CChar(vbCr))(0)
            ' The retry count restarts for each query, so every query gets its own three attempts.
            intGetPrinterValuesRetry = 0
            Do
                ' The loop body runs at least once. An exception from PrinterExchange, such as a
                ' timeout, is not retried and leaves ReadPrinterValues at once.
                strGetPrinterValuesDataReceived = PrinterExchange(strQueries(intGetPrinterValuesPass))
                ' An answer is accepted only if it contains the heading of the category asked for.
                ' An answer to another query, or an empty one, counts as a failure and the query
                ' is sent again.
                blGetPrintValuesRedo = Not strGetPrinterValuesDataReceived.Contains("@PJL INFO " & strGetValueType)
                intGetPrinterValuesRetry += 1
            Loop While blGetPrintValuesRedo And intGetPrinterValuesRetry < 3

            ' After the third failed attempt the last answer is logged and an exception is thrown.
            ' The queries after this one are not sent, and values placed by earlier passes stay on
            ' the form.
            If blGetPrintValuesRedo Then
                WriteMessage("Error", "PrinterValuesFail: " & "(" & strGetPrinterValuesDataReceived & ")", "")
                Throw New System.Exception("Failed to retrieve " & strGetValueType & " values.")
            End If

            ' Parsing happens only after the heading check, so DataParsingPrinterValues can rely
            ' on strGetValueType matching the answer it receives.
            DataParsingPrinterValues(strGetPrinterValuesDataReceived)
            intGetPrinterValuesPass += 1
        Loop
    End Sub

    ''' <summary>
    ''' Reads every value of the printer into the window: its model, settings and status, its
    ''' media files and its languages. The settings come last, once the lists that they select from
    ''' are filled.
    ''' </summary>
    Private Sub GetPrinterValues()
        ' This first pass sends twelve queries, each with its own retries, starting with
        ' MODELINFO. Its FONTS and SYMSETS answers fill the font and symbol-set lists that the
        ' FONT and SYMSET settings later select from.
        ReadPrinterValues(strGetModelInfo, strGetStatInfo, strGetStatSystem, strGetDateTime, strGetStatSensors, strGetStatCInfo, _
                          strGetNetCommInfo, strGetSerCommInfo, strGetFontInfo, strGetSymSetInfo, strGetServiceInfo, strGetGPIOValues)
        GetMediaFiles()
        GetLanguages()
        ' The settings pass comes after the media files and languages are read.
        ' PrinterValuePlacement selects a MEDIAFILE only when the list already contains it.
        ReadPrinterValues(strGetPrinterValues)
        ' Logged only when every pass above has returned. A failure anywhere leaves through an
        ' exception, skips this line and keeps whatever was placed so far.
        WriteMessage("Informational", "Get Printer Values was Successful", "")
    End Sub

    ''' <summary>
    ''' Parses an answer of NAME=value; pairs as frmConnectNetwork.DataParsing does, and places each
    ''' value. The handlers stay quiet meanwhile, so placing a value writes nothing back.
    ''' </summary>
    Private Sub DataParsingPrinterValues(ByVal strData As String)
        ' At 0, intUnitsOfMeasureEnabled keeps the controls' change handlers from acting while
        ' values are placed. The old value is saved so that it, not 0, is in force afterwards.
        Dim intUnitsOfMeasureEnabledWas As Integer = intUnitsOfMeasureEnabled
        intUnitsOfMeasureEnabled = 0

        Try
            ' Removing the heading leaves only the pairs: "@PJL INFO DATETIME", CR LF,
            ' "DATETIME=...;" becomes CR LF, "DATETIME=...;".
            strData = strData.Replace("@PJL INFO " & strGetValueType, "")
            ' With carriage returns, line feeds and NUL characters gone, the semicolon is the only
            ' separator left. This holds whether the printer put one pair on each line or several
            ' pairs on one.
            strData = strData.Replace(vbCr, "").Replace(vbLf, "").Replace(vbNullChar, "")

            ' The fonts and symbol sets are answered as a list of names.
            Dim ddlNames As ComboBox = If(strGetValueType = "FONTS", ddlAdvPageFormatFont, If(strGetValueType = "SYMSETS", ddlAdvPageFormatSymbolSet, Nothing))
            ' The list is cleared only when the answer has something in it, so an empty FONTS or
            ' SYMSETS answer keeps the names already listed.
            If ddlNames IsNot Nothing AndAlso strData <> "" Then ddlNames.Items.Clear()
            ' The sensors are read into the Test page's grid.
            If strGetValueType = "SENSORS" Then dgvTestDiagnosticsSensorReadings.Rows.Clear()

            ' Each piece must end with a semicolon. If text remains without one, IndexOf returns
            ' -1 and Substring throws; the Finally below still restores the handler flag. For
            ' example, "DARKNESS=10;CUTTER=OFF;" is read as "DARKNESS=10" and then "CUTTER=OFF",
            ' after which the text is empty and the loop ends.
            Do Until strData = ""
                Dim strPiece As String = strData.Substring(0, strData.IndexOf(";"))
                If ddlNames IsNot Nothing Then
                    ' In the font and symbol-set answers each piece is a whole name. It is added
                    ' as it is, even if it contains an equals sign.
                    ddlNames.Items.Add(strPiece.Trim)
                ElseIf strPiece.Contains("=") Then
                    ' Splits at the first equals sign, so a value may itself contain "=":
                    ' "SSID=A=B" gives the name "SSID" and the value "A=B". Both sides are
                    ' trimmed, and pieces with no "=" are skipped.
                    Dim strName As String = strPiece.Substring(0, strPiece.IndexOf("=")).Trim
                    Dim strValue As String = strPiece.Substring(strPiece.IndexOf("=") + 1).Trim
                    ' MODELINFO pairs go to ModelInfoValuePlacement and SENSORS pairs become grid
                    ' rows of name and value. Every other category, VARIABLES included, goes
                    ' through PrinterValuePlacement.
                    If strGetValueType = "MODELINFO" Then
                        ModelInfoValuePlacement(strName, strValue)
                    ElseIf strGetValueType = "SENSORS" Then
                        dgvTestDiagnosticsSensorReadings.Rows.Add(strName, strValue)
                    Else
                        PrinterValuePlacement(strName, strValue)
                    End If
                End If
                ' Removes the piece and its semicolon, so each turn shortens the text until the
                ' loop reaches the empty string.
                strData = strData.Remove(0, strData.IndexOf(";") + 1)
            Loop
        Finally
            ' Runs even when parsing throws, so a failed answer never leaves the handlers
            ' silenced.
            intUnitsOfMeasureEnabled = intUnitsOfMeasureEnabledWas
        End Try
    End Sub

    ''' <summary>
    ''' Puts one value of the printer where the window shows it, and into its strDefault value.
    ''' </summary>
    Private Sub PrinterValuePlacement(ByVal strDataVariable As String, ByVal strDataValue As String)
        ' A name with no matching Case is ignored. The Dashboard and Test labels only display what
        ' the printer reports and have no strDefault value, so PrinterSettings never sends them
        ' back.
        Select Case strDataVariable
            ' Dashboard
            Case "PRINTERMODEL" : lblDashBoardInfoPrinterModelData.Text = strDataValue
            Case "PRINTERSERIALNUM" : lblDashBoardInfoSerialNumberData.Text = strDataValue
            Case "PRINTHEADMODEL" : lblDashBoardInfoPrintheadModelData.Text = strDataValue
            Case "PRINTHEADSERIALNUM" : lblDashBoardInfoPrintheadSerialNumberData.Text = strDataValue
            Case "FIRMWAREVERSION" : lblDashBoardInfoFirmwareVersionData.Text = strDataValue
            Case "SOFTWAREVERSION" : lblDashBoardInfoSoftwareVersionData.Text = strDataValue
            Case "BOOTVERSION" : lblDashBoardInfoBootVersionData.Text = strDataValue
            Case "RIBVERSION" : lblDashBoardInfoRIBVersionData.Text = strDataValue
            Case "RAMSIZE" : lblDashBoardInfoRAMSizeData.Text = strDataValue
            Case "FLASHSIZE" : lblDashBoardInfoFlashSizeData.Text = strDataValue
            Case "SECURITYKEY" : lblDashBoardInfoSecurityKey.Text = strDataValue
            Case "OPTIONS" : lblDashBoardInfoDetectedOptions.Text = strDataValue
            ' The printer's date and time is shown as text in the label and also passed to
            ' ShowDateTime.
            Case "DATETIME" : lblDashBoardInfoPrintersDateTimeData.Text = strDataValue : ShowDateTime(strDataValue)
            Case "STATUS" : lblDashBoardSystemStatusData.Text = strDataValue
            Case "ERROR" : lblDashBoardSystemErrorData.Text = strDataValue
            Case "WARNING" : lblDashBoardSystemWarningData.Text = strDataValue
            Case "PAPERLEVEL" : lblDashBoardSystemPaperLevelData.Text = strDataValue
            Case "RIBBONLEVEL" : lblDashBoardSystemRibbonLevelData.Text = strDataValue
            ' The odometers are shown both on the Dashboard and on the Tools page.
            Case "ODOMETER" : lblDashBoardSystemOdometerData.Text = strDataValue : lblToolsOdometersPrinterData.Text = strDataValue
            Case "PRINTHEADODOMETER" : lblDashBoardSystemPrintheadOdometerData.Text = strDataValue : lblToolsOdometersPrintheadData.Text = strDataValue
            ' Test page
            Case "CUTTERTOTALCYCLES" : lblTestTestOptionsTestResultsCutterTotalCyclesData.Text = strDataValue
            Case "CUTTERERRORCOUNT" : lblTestTestOptionsTestResultsCutterErrorCountData.Text = strDataValue
            Case "PRESENTSENSORTOTALCYCLES" : lblTestTestOptionsTestResultsPresentSensorTotalCyclesData.Text = strDataValue
            Case "PRESENTSENSORERRORCOUNT" : lblTestTestOptionsTestResultsPresentSensorErrorCountData.Text = strDataValue
            Case "REWINDERTOTALCYCLES" : lblTestTestOptionsTestResultsRewinderTotalCyclesData.Text = strDataValue
            Case "REWINDERERRORCOUNT" : lblTestTestOptionsTestResultsRewinderErrorCountData.Text = strDataValue
            Case "RIBBONASMTOTALCYCLES" : lblTestTestOptionsTestResultsRibbonAsmTotalCyclesData.Text = strDataValue
            Case "RIBBONASMERRORCOUNT" : lblTestTestOptionsTestResultsRibbonAsmErrorCountData.Text = strDataValue
            ' Tools and Language pages
            Case "TIMEZONE" : ddlToolsDateTimeTimeZone.SelectedItem = ddlToolsDateTimeTimeZone.Items.Cast(Of clsTimeZoneInfo).FirstOrDefault(Function(z) z.Id = strDataValue)
            ' The printer's own offsets and DST rule, after the zone's (TIMEZONE comes first).
            Case "UTCSTDOFFSET" : txtToolsDateTimeUTCStdOffset.Text = strDataValue
            ' These time values, like the DST rule, maintenance distance, menu security and
            ' language below, are shown but have no entry in PrinterSettings, so Send To Printer
            ' does not send them.
            Case "UTCCUROFFSET" : txtToolsDateTimeUTCCurOffset.Text = strDataValue
            ' The check box states that DST is not observed. It is checked when the printer
            ' reports "OFF" and cleared for any other value.
            Case "DSTOBSERVED" : ckbToolsDateTimeTimeZoneDSTNotObserved.Checked = strDataValue = "OFF"
            Case "DSTBEGIN" : ShowDSTChangeValue(DSTBeginLists, strDataValue)
            Case "DSTEND" : ShowDSTChangeValue(DSTEndLists, strDataValue)
            Case "MAINTALARMDISTANCE" : ShowLength(nudToolsMaintenanceMaintAlarmDist, strDataValue)
            ' Any value other than NONE, PROTECTED or ALL leaves all three buttons cleared, while
            ' strPrinterMenuSecurityMode still keeps the value as received.
            Case "MENUSECURITY"
                strPrinterMenuSecurityMode = strDataValue
                rbToolsSecuritySecurityLevelNone.Checked = strDataValue = "NONE"
                rbToolsSecuritySecurityLevelProtected.Checked = strDataValue = "PROTECTED"
                rbToolsSecuritySecurityLevelAll.Checked = strDataValue = "ALL"
            ' The passwords are kept only in these fields. A non-empty strPJLPassword makes
            ' SendValues ask the user for it before anything is sent.
            Case "MENUPASSWORD" : strPrinterMenuPassword = strDataValue
            Case "PJLPASSWORD" : strPJLPassword = strDataValue
            ' strDefaultLANGUAGE is kept here, but it is not among the settings that
            ' PrinterSettings returns.
            Case "LANGUAGE" : strDefaultLANGUAGE = strDataValue : SelectItemValue(ddlLanguageMenuLanguage, strDataValue)

            ' Settings
            Case "REWINDER"
                ' The value is "OFF" or a rewind method. Any other value checks both rewinder
                ' boxes and selects that method in both lists; "OFF" clears the boxes and leaves
                ' the method lists as they were.
                strDefaultREWINDER = strDataValue
                chkBasicPrinterRewinder.Checked = strDataValue <> "OFF"
                ckbAdvPrinterOptionsRewinder.Checked = strDataValue <> "OFF"
                If strDataValue <> "OFF" Then
                    SelectItemValue(ddlBasicPrinterRewindMethod, strDataValue)
                    SelectItemValue(ddlAdvPrinterOptionsRewindMethod, strDataValue)
                End If
            Case "KEYPROMPT"
                ' Only "ON" checks the prompt-mode boxes; every other value clears them.
                strDefaultKEYPROMPT = strDataValue
                chkBasicPrinterPromptMode.Checked = strDataValue = "ON"
                ckbAdvPrinterPresentationPromptMode.Checked = strDataValue = "ON"
            Case "GPIO"
                ' Unlike KEYPROMPT, any value but "OFF" counts as applicator mode on.
                strDefaultGPIO = strDataValue
                chkBasicPrinterApplicatorMode.Checked = strDataValue <> "OFF"
                ckbAdvPrinterOptions2Applicator.Checked = strDataValue <> "OFF"
            Case "PAPERID"
                strDefaultPAPERID = strDataValue
                ' The media ID's handler lists its ribbons.
                intUnitsOfMeasureEnabled = 1
                ' Only a paper ID already in the list is selected. An unknown ID leaves the
                ' selection as it was, but it is still kept in strDefaultPAPERID and sent by Send
                ' To Printer.
                If ddlBasicMediaPaperID.Items.Contains(strDataValue) Then ddlBasicMediaPaperID.SelectedItem = strDataValue
                ' The handlers go quiet again at once, so only this one change reaches a handler.
                ' The Finally in DataParsingPrinterValues restores the saved value when the whole
                ' answer is done.
                intUnitsOfMeasureEnabled = 0
            Case "RIBBONID"
                strDefaultRIBBONID = strDataValue
                ' As with PAPERID, an ID missing from the list is still kept in strDefaultRIBBONID
                ' without changing the selection.
                If ddlBasicMediaRibbonID.Items.Contains(strDataValue) Then ddlBasicMediaRibbonID.SelectedItem = strDataValue
            Case "CUTTER"
                strDefaultCUTTER = strDataValue
                chkBasicPrinterCutter.Checked = strDataValue <> "OFF"
                ckbAdvPrinterOptionsCutter.Checked = strDataValue <> "OFF"
                If strDataValue <> "OFF" Then
                    SelectItemValue(ddlBasicPrinterCutMethod, strDataValue)
                    SelectItemValue(ddlAdvPrinterOptionsCutMethod, strDataValue)
                End If
                ' PrinterOptionsDependents is called after CUTTER and again after PRESENTSENSOR,
                ' so it runs with the option boxes just as they were set.
                PrinterOptionsDependents()
            Case "PRESENTSENSOR"
                strDefaultPRESENTSENSOR = strDataValue
                ' Only "ON" checks the present-sensor boxes.
                chkBasicPrinterPresentSensor.Checked = strDataValue = "ON"
                ckbAdvPrinterOptionsPresentSensor.Checked = strDataValue = "ON"
                PrinterOptionsDependents()
            Case "MEDIATYPE"
                strDefaultMEDIATYPE = strDataValue
                SelectItemValue(ddlBasicPrintMediaPaperType, strDataValue)
            Case "PAPERSENSOR"
                strDefaultPAPERSENSOR = strDataValue
                SelectItemValue(ddlBasicPrintMediaPaperSensorType, strDataValue)
                SelectItemValue(ddlAdvPrintMediaPaperSensorType, strDataValue)
                ' When the printer chooses the sensor type itself (AUTO), both lists show AUTO and
                ' are disabled so no other type can be picked. Any other value enables them.
                ddlBasicPrintMediaPaperSensorType.Enabled = strDataValue <> "AUTO"
                ddlAdvPrintMediaPaperSensorType.Enabled = strDataValue <> "AUTO"
            Case "SENSORSIDE"
                strDefaultSENSORSIDE = strDataValue
                ' Any value other than INSIDE or OUTSIDE clears all four buttons.
                rbBasicPrintMediaPaperSensorSideInside.Checked = strDataValue = "INSIDE"
                rbBasicPrintMediaPaperSensorSideOutside.Checked = strDataValue = "OUTSIDE"
                rbAdvPrintMediaPaperSensorSideInside.Checked = strDataValue = "INSIDE"
                rbAdvPrintMediaPaperSensorSideOutside.Checked = strDataValue = "OUTSIDE"
            Case "RIBBONTYPE"
                strDefaultRIBBONTYPE = strDataValue
                SelectItemValue(ddlBasicPrintMediaRibbonType, strDataValue)
            Case "RIBBONMODE"
                strDefaultRIBBONMODE = strDataValue
                SelectItemValue(ddlBasicPrintMediaRibbonMode, strDataValue)
                SelectItemValue(ddlAdvPrintMediaRibbonMode, strDataValue)
                ' The ribbon mode follows the same AUTO rule as the sensor type.
                ddlBasicPrintMediaRibbonMode.Enabled = strDataValue <> "AUTO"
                ddlAdvPrintMediaRibbonMode.Enabled = strDataValue <> "AUTO"
            Case "MEDIAFILE"
                strDefaultMEDIAFILE = strDataValue
                ' Only a media file already in the list is selected. The list must therefore be
                ' filled before the settings pass, as GetPrinterValues does.
                If ddlBasicMediaUserMediaMediaFile.Items.Contains(strDataValue) Then ddlBasicMediaUserMediaMediaFile.SelectedItem = strDataValue
            Case "DARKNESS"
                strDefaultDARKNESS = strDataValue
                ' CInt rounds numeric text to an integer and throws InvalidCastException on text
                ' that is not a number. TrackBar.Value throws ArgumentOutOfRangeException outside
                ' Minimum to Maximum. Either exception leaves DataParsingPrinterValues, so later
                ' pairs of the same answer are not placed.
                tbBasicPrintAdjustDarkness.Value = CInt(strDataValue)
            Case "SHARPNESS"
                strDefaultSHARPNESS = strDataValue
                tbBasicPrintAdjustSharpness.Value = CInt(strDataValue)
            Case "HORIZONTALADJ"
                strDefaultHORIZONTALADJ = strDataValue
                ' NumericUpDown.Value likewise throws for a value outside its Minimum and Maximum.
                nudBasicPrintAdjustHorizontalAdj.Value = CDec(strDataValue)
            Case "VERTICALADJ"
                strDefaultVERTICALADJ = strDataValue
                nudBasicPrintAdjustVerticalAdj.Value = CDec(strDataValue)
            ' Advanced page
            Case "PAPERWIDTH" : strDefaultPAPERWIDTH = strDataValue : ShowLength(nudAdvPageFormatPrintWidth, strDataValue)
            Case "PAPERLENGTH" : strDefaultPAPERLENGTH = strDataValue : ShowLength(nudAdvPageFormatPrintLength, strDataValue)
            Case "HORIZONTALOFFSET" : strDefaultHORIZONTALOFFSET = strDataValue : ShowLength(nudAdvPageFormatHorizontalOffset, strDataValue)
            Case "VERTICALOFFSET" : strDefaultVERTICALOFFSET = strDataValue : ShowLength(nudAdvPageFormatVerticalOffset, strDataValue)
            Case "ORIENTATION" : strDefaultORIENTATION = strDataValue : SelectItemValue(ddlAdvPageFormatPrintOrientation, strDataValue)
            Case "RASTERMODE"
                strDefaultRASTERMODE = strDataValue
                rbAdvPageFormatRasterModeOpaque.Checked = strDataValue = "OPAQUE"
                rbAdvPageFormatRasterModeTransparent.Checked = strDataValue = "TRANSPARENT"
            ' The font list was filled by the FONTS pass, which GetPrinterValues sends before
            ' VARIABLES.
            Case "FONT" : strDefaultFONT = strDataValue : SelectItemValue(ddlAdvPageFormatFont, strDataValue)
            Case "SYMSET" : strDefaultSYMSET = strDataValue : SelectItemValue(ddlAdvPageFormatSymbolSet, strDataValue)
            Case "POINTSIZE" : strDefaultPOINTSIZE = strDataValue : ShowNumber(nudAdvPageFormatPointSize, strDataValue)
            Case "PITCH" : strDefaultPITCH = strDataValue : ShowNumber(nudAdvPageFormatPitch, strDataValue)
            ' Only "ON" counts as on for these check boxes, here and in the Auto and alarm
            ' settings below.
            Case "PRINTONGAP" : strDefaultPRINTONGAP = strDataValue : ckbAdvPageFormatPrintOnGap.Checked = strDataValue = "ON"
            Case "TRUNCATION" : strDefaultTRUNCATION = strDataValue : ckbAdvPageFormatPrintTruncation.Checked = strDataValue = "ON"
            ' HEAT and the tension and pressure values after it may be "AUTO". The text goes to
            ' ShowNumber as received, and StoreShownValues then keeps AUTO rather than reading the
            ' box back.
            Case "HEAT" : strDefaultHEAT = strDataValue : ShowNumber(nudAdvPrintMediaHeat, strDataValue)
            Case "HEATBALANCE" : strDefaultHEATBALANCE = strDataValue : ShowNumber(nudAdvPrintMediaHeatBalance, strDataValue)
            Case "HEADPRESSURE" : strDefaultHEADPRESSURE = strDataValue : ShowNumber(nudAdvPrintMediaHeadPressure, strDataValue)
            Case "RIBBONTENSIONFRONT" : strDefaultRIBBONTENSIONFRONT = strDataValue : ShowNumber(nudAdvPrintMediaRibbonTensionFront, strDataValue)
            Case "RIBBONTENSIONREAR" : strDefaultRIBBONTENSIONREAR = strDataValue : ShowNumber(nudAdvPrintMediaRibbonTensionRear, strDataValue)
            Case "REWINDERTENSION" : strDefaultREWINDERTENSION = strDataValue : ShowNumber(nudAdvPrintMediaRewinderTension, strDataValue)
            Case "RIBBONLOWDIAMETER" : strDefaultRIBBONLOWDIAMETER = strDataValue : ShowLength(nudAdvPrintMediaRibbonLowDiameter, strDataValue)
            Case "GAPMARKOFFSET" : strDefaultGAPMARKOFFSET = strDataValue : ShowLength(nudAdvPrintMediaGapMarkOffset, strDataValue)
            Case "GAPMARKNOISE" : strDefaultGAPMARKNOISE = strDataValue : ShowNumber(nudAdvPrintMediaGapMarkNoise, strDataValue)
            Case "PRESENTDISTANCEADJ" : strDefaultPRESENTDISTANCEADJ = strDataValue : ShowNumber(nudAdvAdjustmentsPresentDistanceAdj, strDataValue)
            Case "RIBBONTENSIONFRONTADJ" : strDefaultRIBBONTENSIONFRONTADJ = strDataValue : ShowNumber(nudAdvAdjustmentsRibbonTensionFrontAdj, strDataValue)
            Case "RIBBONTENSIONREARADJ" : strDefaultRIBBONTENSIONREARADJ = strDataValue : ShowNumber(nudAdvAdjustmentsRibbonTensionRearAdj, strDataValue)
            Case "REWINDERTENSIONADJ" : strDefaultREWINDERTENSIONADJ = strDataValue : ShowNumber(nudAdvAdjustmentsRewinderTensionAdj, strDataValue)
            Case "CUTDISTANCEADJ" : strDefaultCUTDISTANCEADJ = strDataValue : ShowNumber(nudAdvAdjustmentsCutDistanceAdj, strDataValue)
            Case "HEADPRESSUREADJ" : strDefaultHEADPRESSUREADJ = strDataValue : ShowNumber(nudAdvAdjustmentsHeadPressureAdj, strDataValue)
            ' Advanced printer tabs
            Case "PRESENTTIMEOUT" : strDefaultPRESENTTIMEOUT = strDataValue : ShowNumber(nudAdvPrinterPresentationPresentTimeout, strDataValue)
            Case "PRESENTDISTANCE"
                strDefaultPRESENTDISTANCE = strDataValue
                ' "AUTO" is not a length, so it goes to ShowNumber, and StoreShownValues then
                ' leaves strDefaultPRESENTDISTANCE as AUTO. Any other value is a length for
                ' ShowLength.
                If strDataValue = "AUTO" Then ShowNumber(nudAdvPrinterPresentationLabelPresentDistance, strDataValue) Else ShowLength(nudAdvPrinterPresentationLabelPresentDistance, strDataValue)
            Case "AUTOCALIBRATE" : strDefaultAUTOCALIBRATE = strDataValue : ckbAdvPrinterAutoCalibrate.Checked = strDataValue = "ON"
            Case "AUTOLOAD" : strDefaultAUTOLOAD = strDataValue : ckbAdvPrinterAutoLoad.Checked = strDataValue = "ON"
            Case "AUTOOPTIONDETECT" : strDefaultAUTOOPTIONDETECT = strDataValue : ckbAdvPrinterAutoOptionDetect.Checked = strDataValue = "ON"
            Case "AUTOPRESENTDISTANCE" : strDefaultAUTOPRESENTDISTANCE = strDataValue : ckbAdvPrinterAutoPresentDistance.Checked = strDataValue = "ON"
            Case "AUTOPRESSURE" : strDefaultAUTOPRESSURE = strDataValue : ckbAdvPrinterAutoPressure.Checked = strDataValue = "ON"
            Case "AUTOSPEEDADJUST" : strDefaultAUTOSPEEDADJUST = strDataValue : ckbAdvPrinterAutoSpeedAdjust.Checked = strDataValue = "ON"
            Case "AUTOTENSION" : strDefaultAUTOTENSION = strDataValue : ckbAdvPrinterAutoTension.Checked = strDataValue = "ON"
            Case "PRINTSPEED"
                strDefaultPRINTSPEED = strDataValue
                SelectItemValue(ddlAdvPrinterSpeedPrintSpeed, strDataValue)
                ' Each speed follows the AUTO rule: it is selected in its list, and the list is
                ' disabled while the printer sets the speed itself.
                ddlAdvPrinterSpeedPrintSpeed.Enabled = strDataValue <> "AUTO"
            Case "FEEDSPEED"
                strDefaultFEEDSPEED = strDataValue
                SelectItemValue(ddlAdvPrinterSpeedFeedSpeed, strDataValue)
                ddlAdvPrinterSpeedFeedSpeed.Enabled = strDataValue <> "AUTO"
            Case "REVERSESPEED"
                strDefaultREVERSESPEED = strDataValue
                SelectItemValue(ddlAdvPrinterSpeedReverseSpeed, strDataValue)
                ddlAdvPrinterSpeedReverseSpeed.Enabled = strDataValue <> "AUTO"
            Case "ERRORBUZZER" : strDefaultERRORBUZZER = strDataValue : SelectItemValue(ddlAdvPrinterAlarmsError, strDataValue)
            Case "WARNINGBUZZER" : strDefaultWARNINGBUZZER = strDataValue : SelectItemValue(ddlAdvPrinterAlarmsWarning, strDataValue)
            Case "DISABLEPAPEROUT" : strDefaultDISABLEPAPEROUT = strDataValue : ckbAdvPrinterAlarmsDisablePaperOutWarning.Checked = strDataValue = "ON"
            Case "DISABLEPAPERLOW" : strDefaultDISABLEPAPERLOW = strDataValue : ckbAdvPrinterAlarmsDisablePaperLowWarning.Checked = strDataValue = "ON"
            Case "DISABLECOVEROPEN" : strDefaultDISABLECOVEROPEN = strDataValue : ckbAdvPrinterAlarmsDisableCoverOpenWarning.Checked = strDataValue = "ON"
            Case "DISABLEREPRINT" : strDefaultDISABLEREPRINT = strDataValue : ckbAdvPrinterAlarmsDisableReprintOnError.Checked = strDataValue = "ON"
            Case "CUTCOUNT" : strDefaultCUTCOUNT = strDataValue : ShowNumber(nudAdvPrinterOptionsCutByCount, strDataValue)
            ' Each of the eight applicator signals has a type and a function, each kept and
            ' selected on its own.
            Case "SIGTYPE1" : strDefaultSIGTYPE1 = strDataValue : SelectItemValue(ddlAdvPrinterOptions2ApplicatorSigType1, strDataValue)
            Case "SIGFUNCTION1" : strDefaultSIGFUNCTION1 = strDataValue : SelectItemValue(ddlAdvPrinterOptions2ApplicatorSigFunction1, strDataValue)
            Case "SIGTYPE2" : strDefaultSIGTYPE2 = strDataValue : SelectItemValue(ddlAdvPrinterOptions2ApplicatorSigType2, strDataValue)
            Case "SIGFUNCTION2" : strDefaultSIGFUNCTION2 = strDataValue : SelectItemValue(ddlAdvPrinterOptions2ApplicatorSigFunction2, strDataValue)
            Case "SIGTYPE3" : strDefaultSIGTYPE3 = strDataValue : SelectItemValue(ddlAdvPrinterOptions2ApplicatorSigType3, strDataValue)
            Case "SIGFUNCTION3" : strDefaultSIGFUNCTION3 = strDataValue : SelectItemValue(ddlAdvPrinterOptions2ApplicatorSigFunction3, strDataValue)
            Case "SIGTYPE4" : strDefaultSIGTYPE4 = strDataValue : SelectItemValue(ddlAdvPrinterOptions2ApplicatorSigType4, strDataValue)
            Case "SIGFUNCTION4" : strDefaultSIGFUNCTION4 = strDataValue : SelectItemValue(ddlAdvPrinterOptions2ApplicatorSigFunction4, strDataValue)
            Case "SIGTYPE5" : strDefaultSIGTYPE5 = strDataValue : SelectItemValue(ddlAdvPrinterOptions2ApplicatorSigType5, strDataValue)
            Case "SIGFUNCTION5" : strDefaultSIGFUNCTION5 = strDataValue : SelectItemValue(ddlAdvPrinterOptions2ApplicatorSigFunction5, strDataValue)
            Case "SIGTYPE6" : strDefaultSIGTYPE6 = strDataValue : SelectItemValue(ddlAdvPrinterOptions2ApplicatorSigType6, strDataValue)
            Case "SIGFUNCTION6" : strDefaultSIGFUNCTION6 = strDataValue : SelectItemValue(ddlAdvPrinterOptions2ApplicatorSigFunction6, strDataValue)
            Case "SIGTYPE7" : strDefaultSIGTYPE7 = strDataValue : SelectItemValue(ddlAdvPrinterOptions2ApplicatorSigType7, strDataValue)
            Case "SIGFUNCTION7" : strDefaultSIGFUNCTION7 = strDataValue : SelectItemValue(ddlAdvPrinterOptions2ApplicatorSigFunction7, strDataValue)
            Case "SIGTYPE8" : strDefaultSIGTYPE8 = strDataValue : SelectItemValue(ddlAdvPrinterOptions2ApplicatorSigType8, strDataValue)
            Case "SIGFUNCTION8" : strDefaultSIGFUNCTION8 = strDataValue : SelectItemValue(ddlAdvPrinterOptions2ApplicatorSigFunction8, strDataValue)
            Case "IOCONFIG12" : strDefaultIOCONFIG12 = strDataValue : SelectItemValue(ddlAdvPrinterOptions2IOConfigSig12, strDataValue)
            Case "IOCONFIG34" : strDefaultIOCONFIG34 = strDataValue : SelectItemValue(ddlAdvPrinterOptions2IOConfigSig34, strDataValue)
            Case "IOCONFIG56" : strDefaultIOCONFIG56 = strDataValue : SelectItemValue(ddlAdvPrinterOptions2IOConfigSig56, strDataValue)
            Case "IOCONFIG78" : strDefaultIOCONFIG78 = strDataValue : SelectItemValue(ddlAdvPrinterOptions2IOConfigSig78, strDataValue)
            Case "PULSEWIDTH" : strDefaultPULSEWIDTH = strDataValue : ShowNumber(nudAdvPrinterOptions2ApplicatorPulseWidth, strDataValue)
            Case "SLEWSPEED" : strDefaultSLEWSPEED = strDataValue : ShowNumber(nudAdvPrinterOptions2ApplicatorSlewSpeed, strDataValue)
            ' Communications
            Case "DHCP" : strDefaultDHCP = strDataValue : rbAdvCommEthernetDHCPEnable.Checked = strDataValue = "ON" : rbAdvCommEthernetDHCPDisable.Checked = strDataValue <> "ON"
            Case "IPADDRESS" : strDefaultIPADDRESS = strDataValue : txtAdvCommEthernetIPAddress.Text = strDataValue
            Case "SUBNETMASK" : strDefaultSUBNETMASK = strDataValue : txtAdvCommEthernetSubnetMask.Text = strDataValue
            Case "GATEWAY" : strDefaultGATEWAY = strDataValue : txtAdvCommEthernetGateway.Text = strDataValue
            Case "DNSAUTO" : strDefaultDNSAUTO = strDataValue : rbAdvCommEthernetDNSAutoEnable.Checked = strDataValue = "ON" : rbAdvCommEthernetDNSAutoDisable.Checked = strDataValue <> "ON"
            Case "PRIMARYDNS" : strDefaultPRIMARYDNS = strDataValue : txtAdvCommEthernetPrimaryDNS.Text = strDataValue
            Case "SECONDARYDNS" : strDefaultSECONDARYDNS = strDataValue : txtAdvCommEthernetSecondaryDNS.Text = strDataValue
            ' The host name is also saved in strHostNameInit, separately from the strDefault value
            ' that Send To Printer sends.
            Case "HOSTNAME" : strDefaultHOSTNAME = strDataValue : strHostNameInit = strDataValue : txtAdvCommGeneralNetworkID.Text = strDataValue
            Case "LPD" : strDefaultLPD = strDataValue : ckbAdvCommGeneralEnableLPD.Checked = strDataValue = "ON"
            Case "NTP" : strDefaultNTP = strDataValue : ckbAdvCommGeneralEnableNTP.Checked = strDataValue = "ON"
            Case "SNMP" : strDefaultSNMP = strDataValue : ckbAdvCommGeneralEnableSNMP.Checked = strDataValue = "ON"
            Case "SSH" : strDefaultSSH = strDataValue : ckbAdvCommGeneralEnableSSH.Checked = strDataValue = "ON"
            Case "WWW" : strDefaultWWW = strDataValue : ckbAdvCommGeneralEnableWWW.Checked = strDataValue = "ON"
            Case "HOSTIOTIMEOUT" : strDefaultHOSTIOTIMEOUT = strDataValue : ShowNumber(nudAdvCommGeneralHostIOTimeout, strDataValue)
            Case "BAUDRATE" : strDefaultBAUDRATE = strDataValue : SelectItemValue(ddlAdvCommSerialBaudRate, strDataValue)
            Case "DATABITS" : strDefaultDATABITS = strDataValue : SelectItemValue(ddlAdvCommSerialDataBits, strDataValue)
            Case "PARITY" : strDefaultPARITY = strDataValue : SelectItemValue(ddlAdvCommSerialParity, strDataValue)
            Case "STOPBITS" : strDefaultSTOPBITS = strDataValue : SelectItemValue(ddlAdvCommSerialStopBits, strDataValue)
            Case "FLOWCONTROL" : strDefaultFLOWCONTROL = strDataValue : SelectItemValue(ddlAdvCommSerialFlowControl, strDataValue)
            Case "WIRELESS" : strDefaultWIRELESS = strDataValue : rbAdvCommWirelessWirelessEnableEnable.Checked = strDataValue = "ON" : rbAdvCommWirelessWirelessEnableDisable.Checked = strDataValue <> "ON"
            Case "SSID" : strDefaultSSID = strDataValue : txtAdvCommWirelessSSID.Text = strDataValue
            Case "SECURITYTYPE" : strDefaultSECURITYTYPE = strDataValue : SelectItemValue(ddlAdvCommWirelessSecurityType, strDataValue)
            Case "ENCRYPTION" : strDefaultENCRYPTION = strDataValue : SelectItemValue(ddlAdvCommWirelessEncryptionType, strDataValue)
            ' The key goes into both the key box and its confirmation box, so the two match as
            ' placed.
            Case "WIRELESSKEY" : strDefaultWIRELESSKEY = strDataValue : txtAdvCommWirelessSecurityKey.Text = strDataValue : txtAdvCommWirelessSecurityKeyConfirm.Text = strDataValue
            Case "WPAUSERNAME" : strDefaultWPAUSERNAME = strDataValue : txtAdvCommWirelessWPAENTUserName.Text = strDataValue
            Case "WPAPASSWORD" : strDefaultWPAPASSWORD = strDataValue : txtAdvCommWirelessWPAENTPassword.Text = strDataValue
            Case "WIRELESSDHCP" : strDefaultWIRELESSDHCP = strDataValue : rbAdvCommWirelessDHCPEnable.Checked = strDataValue = "ON" : rbAdvCommWirelessDHCPDisable.Checked = strDataValue <> "ON"
            Case "WIRELESSIP" : strDefaultWIRELESSIP = strDataValue : txtAdvCommWirelessIPAddress.Text = strDataValue
            Case "WIRELESSSUBNET" : strDefaultWIRELESSSUBNET = strDataValue : txtAdvCommWirelessSubnetMask.Text = strDataValue
            Case "WIRELESSGATEWAY" : strDefaultWIRELESSGATEWAY = strDataValue : txtAdvCommWirelessGateway.Text = strDataValue
            ' The card values are not settings: "0" marks the card as absent and any other value
            ' as present. CommunicationsDependents runs after each one, so the communication pages
            ' follow what the printer reports.
            Case "WIREDCARD" : blWiredEnabled = strDataValue <> "0" : CommunicationsDependents()
            Case "WIRELESSCARD" : blWirelessEnabled = strDataValue <> "0" : CommunicationsDependents()
        End Select
    End Sub

    ''' <summary>
    ''' Stores the values that the track bars, number boxes and WPA boxes show, as each Submit and
    ''' Send To Printer send them; the twins of two pages show the same value. A setting left to
    ''' the printer (AUTO) stays so.
    ''' </summary>
    Private Sub StoreShownValues()
        ' Only the track bars, number boxes and WPA text boxes are read back here; lists, check
        ' boxes and radio buttons are not touched, so their strDefault values stay as last placed
        ' or set. The numeric control values become text on assignment, so a darkness of 10 is
        ' stored as "10".
        strDefaultDARKNESS = tbBasicPrintAdjustDarkness.Value
        strDefaultSHARPNESS = tbBasicPrintAdjustSharpness.Value
        strDefaultHORIZONTALADJ = nudBasicPrintAdjustHorizontalAdj.Value
        strDefaultVERTICALADJ = nudBasicPrintAdjustVerticalAdj.Value
        ' LengthValue pairs with ShowLength and NumberValue with ShowNumber, matching how
        ' PrinterValuePlacement showed each value.
        strDefaultPAPERWIDTH = LengthValue(nudAdvPageFormatPrintWidth)
        strDefaultPAPERLENGTH = LengthValue(nudAdvPageFormatPrintLength)
        strDefaultHORIZONTALOFFSET = LengthValue(nudAdvPageFormatHorizontalOffset)
        strDefaultVERTICALOFFSET = LengthValue(nudAdvPageFormatVerticalOffset)
        strDefaultPOINTSIZE = NumberValue(nudAdvPageFormatPointSize)
        strDefaultPITCH = NumberValue(nudAdvPageFormatPitch)
        ' If the printer reported AUTO, the box's number is ignored and "AUTO" is sent again. The
        ' number is taken only when the setting was not AUTO.
        If strDefaultHEAT <> "AUTO" Then strDefaultHEAT = NumberValue(nudAdvPrintMediaHeat)
        If strDefaultHEATBALANCE <> "AUTO" Then strDefaultHEATBALANCE = NumberValue(nudAdvPrintMediaHeatBalance)
        If strDefaultHEADPRESSURE <> "AUTO" Then strDefaultHEADPRESSURE = NumberValue(nudAdvPrintMediaHeadPressure)
        If strDefaultRIBBONTENSIONFRONT <> "AUTO" Then strDefaultRIBBONTENSIONFRONT = NumberValue(nudAdvPrintMediaRibbonTensionFront)
        If strDefaultRIBBONTENSIONREAR <> "AUTO" Then strDefaultRIBBONTENSIONREAR = NumberValue(nudAdvPrintMediaRibbonTensionRear)
        If strDefaultREWINDERTENSION <> "AUTO" Then strDefaultREWINDERTENSION = NumberValue(nudAdvPrintMediaRewinderTension)
        strDefaultRIBBONLOWDIAMETER = LengthValue(nudAdvPrintMediaRibbonLowDiameter)
        strDefaultGAPMARKOFFSET = LengthValue(nudAdvPrintMediaGapMarkOffset)
        strDefaultGAPMARKNOISE = NumberValue(nudAdvPrintMediaGapMarkNoise)
        strDefaultPRESENTDISTANCEADJ = NumberValue(nudAdvAdjustmentsPresentDistanceAdj)
        strDefaultRIBBONTENSIONFRONTADJ = NumberValue(nudAdvAdjustmentsRibbonTensionFrontAdj)
        strDefaultRIBBONTENSIONREARADJ = NumberValue(nudAdvAdjustmentsRibbonTensionRearAdj)
        strDefaultREWINDERTENSIONADJ = NumberValue(nudAdvAdjustmentsRewinderTensionAdj)
        strDefaultCUTDISTANCEADJ = NumberValue(nudAdvAdjustmentsCutDistanceAdj)
        strDefaultHEADPRESSUREADJ = NumberValue(nudAdvAdjustmentsHeadPressureAdj)
        strDefaultPULSEWIDTH = NumberValue(nudAdvPrinterOptions2ApplicatorPulseWidth)
        strDefaultSLEWSPEED = NumberValue(nudAdvPrinterOptions2ApplicatorSlewSpeed)
        strDefaultPRESENTTIMEOUT = NumberValue(nudAdvPrinterPresentationPresentTimeout)
        ' Present distance keeps the same AUTO rule as the heat and tension values.
        If strDefaultPRESENTDISTANCE <> "AUTO" Then strDefaultPRESENTDISTANCE = LengthValue(nudAdvPrinterPresentationLabelPresentDistance)
        strDefaultHOSTIOTIMEOUT = NumberValue(nudAdvCommGeneralHostIOTimeout)
        ' The WPA user name and password are copied as typed, empty text included.
        strDefaultWPAUSERNAME = txtAdvCommWirelessWPAENTUserName.Text
        strDefaultWPAPASSWORD = txtAdvCommWirelessWPAENTPassword.Text
        strDefaultCUTCOUNT = NumberValue(nudAdvPrinterOptionsCutByCount)
    End Sub

    ''' <summary>
    ''' The settings that Send To Printer sends, by their PJL names.
    ''' </summary>
    Private Function PrinterSettings() As Dictionary(Of String, String)
        ' A new dictionary is built from the fields on each call, so it holds their values as they
        ' stand at that moment. Its keys are the names PrinterValuePlacement matches, so a value
        ' read under a name goes back under the same name. A field that is still Nothing stays in
        ' the dictionary; SendSettings leaves it out.
        Return New Dictionary(Of String, String) From {
            {"REWINDER", strDefaultREWINDER},
            {"KEYPROMPT", strDefaultKEYPROMPT},
            {"GPIO", strDefaultGPIO},
            {"PAPERID", strDefaultPAPERID},
            {"RIBBONID", strDefaultRIBBONID},
            {"CUTTER", strDefaultCUTTER},
            {"PRESENTSENSOR", strDefaultPRESENTSENSOR},
            {"MEDIATYPE", strDefaultMEDIATYPE},
            {"PAPERSENSOR", strDefaultPAPERSENSOR},
            {"SENSORSIDE", strDefaultSENSORSIDE},
            {"RIBBONTYPE", strDefaultRIBBONTYPE},
            {"RIBBONMODE", strDefaultRIBBONMODE},
            {"MEDIAFILE", strDefaultMEDIAFILE},
            {"DARKNESS", strDefaultDARKNESS},
            {"SHARPNESS", strDefaultSHARPNESS},
            {"HORIZONTALADJ", strDefaultHORIZONTALADJ},
            {"VERTICALADJ", strDefaultVERTICALADJ},
            {"PAPERWIDTH", strDefaultPAPERWIDTH},
            {"PAPERLENGTH", strDefaultPAPERLENGTH},
            {"HORIZONTALOFFSET", strDefaultHORIZONTALOFFSET},
            {"VERTICALOFFSET", strDefaultVERTICALOFFSET},
            {"ORIENTATION", strDefaultORIENTATION},
            {"RASTERMODE", strDefaultRASTERMODE},
            {"FONT", strDefaultFONT},
            {"SYMSET", strDefaultSYMSET},
            {"POINTSIZE", strDefaultPOINTSIZE},
            {"PITCH", strDefaultPITCH},
            {"PRINTONGAP", strDefaultPRINTONGAP},
            {"TRUNCATION", strDefaultTRUNCATION},
            {"HEAT", strDefaultHEAT},
            {"HEATBALANCE", strDefaultHEATBALANCE},
            {"HEADPRESSURE", strDefaultHEADPRESSURE},
            {"RIBBONTENSIONFRONT", strDefaultRIBBONTENSIONFRONT},
            {"RIBBONTENSIONREAR", strDefaultRIBBONTENSIONREAR},
            {"REWINDERTENSION", strDefaultREWINDERTENSION},
            {"RIBBONLOWDIAMETER", strDefaultRIBBONLOWDIAMETER},
            {"GAPMARKOFFSET", strDefaultGAPMARKOFFSET},
            {"GAPMARKNOISE", strDefaultGAPMARKNOISE},
            {"PRESENTDISTANCEADJ", strDefaultPRESENTDISTANCEADJ},
            {"RIBBONTENSIONFRONTADJ", strDefaultRIBBONTENSIONFRONTADJ},
            {"RIBBONTENSIONREARADJ", strDefaultRIBBONTENSIONREARADJ},
            {"REWINDERTENSIONADJ", strDefaultREWINDERTENSIONADJ},
            {"CUTDISTANCEADJ", strDefaultCUTDISTANCEADJ},
            {"HEADPRESSUREADJ", strDefaultHEADPRESSUREADJ},
            {"PRESENTTIMEOUT", strDefaultPRESENTTIMEOUT},
            {"PRESENTDISTANCE", strDefaultPRESENTDISTANCE},
            {"AUTOCALIBRATE", strDefaultAUTOCALIBRATE},
            {"AUTOLOAD", strDefaultAUTOLOAD},
            {"AUTOOPTIONDETECT", strDefaultAUTOOPTIONDETECT},
            {"AUTOPRESENTDISTANCE", strDefaultAUTOPRESENTDISTANCE},
            {"AUTOPRESSURE", strDefaultAUTOPRESSURE},
            {"AUTOSPEEDADJUST", strDefaultAUTOSPEEDADJUST},
            {"AUTOTENSION", strDefaultAUTOTENSION},
            {"PRINTSPEED", strDefaultPRINTSPEED},
            {"FEEDSPEED", strDefaultFEEDSPEED},
            {"REVERSESPEED", strDefaultREVERSESPEED},
            {"ERRORBUZZER", strDefaultERRORBUZZER},
            {"WARNINGBUZZER", strDefaultWARNINGBUZZER},
            {"DISABLEPAPEROUT", strDefaultDISABLEPAPEROUT},
            {"DISABLEPAPERLOW", strDefaultDISABLEPAPERLOW},
            {"DISABLECOVEROPEN", strDefaultDISABLECOVEROPEN},
            {"DISABLEREPRINT", strDefaultDISABLEREPRINT},
            {"CUTCOUNT", strDefaultCUTCOUNT},
            {"SIGTYPE1", strDefaultSIGTYPE1},
            {"SIGTYPE2", strDefaultSIGTYPE2},
            {"SIGTYPE3", strDefaultSIGTYPE3},
            {"SIGTYPE4", strDefaultSIGTYPE4},
            {"SIGTYPE5", strDefaultSIGTYPE5},
            {"SIGTYPE6", strDefaultSIGTYPE6},
            {"SIGTYPE7", strDefaultSIGTYPE7},
            {"SIGTYPE8", strDefaultSIGTYPE8},
            {"SIGFUNCTION1", strDefaultSIGFUNCTION1},
            {"SIGFUNCTION2", strDefaultSIGFUNCTION2},
            {"SIGFUNCTION3", strDefaultSIGFUNCTION3},
            {"SIGFUNCTION4", strDefaultSIGFUNCTION4},
            {"SIGFUNCTION5", strDefaultSIGFUNCTION5},
            {"SIGFUNCTION6", strDefaultSIGFUNCTION6},
            {"SIGFUNCTION7", strDefaultSIGFUNCTION7},
            {"SIGFUNCTION8", strDefaultSIGFUNCTION8},
            {"IOCONFIG12", strDefaultIOCONFIG12},
            {"IOCONFIG34", strDefaultIOCONFIG34},
            {"IOCONFIG56", strDefaultIOCONFIG56},
            {"IOCONFIG78", strDefaultIOCONFIG78},
            {"PULSEWIDTH", strDefaultPULSEWIDTH},
            {"SLEWSPEED", strDefaultSLEWSPEED},
            {"DHCP", strDefaultDHCP},
            {"IPADDRESS", strDefaultIPADDRESS},
            {"SUBNETMASK", strDefaultSUBNETMASK},
            {"GATEWAY", strDefaultGATEWAY},
            {"DNSAUTO", strDefaultDNSAUTO},
            {"PRIMARYDNS", strDefaultPRIMARYDNS},
            {"SECONDARYDNS", strDefaultSECONDARYDNS},
            {"HOSTNAME", strDefaultHOSTNAME},
            {"LPD", strDefaultLPD},
            {"NTP", strDefaultNTP},
            {"SNMP", strDefaultSNMP},
            {"SSH", strDefaultSSH},
            {"WWW", strDefaultWWW},
            {"HOSTIOTIMEOUT", strDefaultHOSTIOTIMEOUT},
            {"BAUDRATE", strDefaultBAUDRATE},
            {"DATABITS", strDefaultDATABITS},
            {"PARITY", strDefaultPARITY},
            {"STOPBITS", strDefaultSTOPBITS},
            {"FLOWCONTROL", strDefaultFLOWCONTROL},
            {"WIRELESS", strDefaultWIRELESS},
            {"SSID", strDefaultSSID},
            {"SECURITYTYPE", strDefaultSECURITYTYPE},
            {"ENCRYPTION", strDefaultENCRYPTION},
            {"WIRELESSKEY", strDefaultWIRELESSKEY},
            {"WPAUSERNAME", strDefaultWPAUSERNAME},
            {"WPAPASSWORD", strDefaultWPAPASSWORD},
            {"WIRELESSDHCP", strDefaultWIRELESSDHCP},
            {"WIRELESSIP", strDefaultWIRELESSIP},
            {"WIRELESSSUBNET", strDefaultWIRELESSSUBNET},
            {"WIRELESSGATEWAY", strDefaultWIRELESSGATEWAY}}
    End Function

    ''' <summary>
    ''' Connects to the printer that the Connectivity menu chose and reads its values, or
    ''' disconnects from it.
    ''' </summary>
    Private Sub btnConnectivity_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnConnectivity.Click
        ' CanCancel is false for the whole exchange and is set back in the Finally, whatever
        ' happens.
        Try
            CanCancel = False

            ' Disconnecting only changes the state the form keeps; nothing is sent to the printer.
            If strConnectionStatus = "Connected" Then
                strConnectionStatus = "Disconnected"
                blConnected = False
                WriteMessage("Informational", lblConnectivityResult.Text & " Connectivity Ended" & If(blExitButtonInvoked, " on Exit", ""), "")
            Else
                ' A printer that does not answer with its system information is not connected.
                If Not PrinterExchange(strGetStatInfo).Contains("@PJL INFO SYSTEMINFO") Then
                    Throw New System.Exception("The printer did not answer.")
                End If

                ' The state is set to Connected before the values are read. A failure in
                ' GetPrinterValues therefore still leaves the printer marked as connected and the
                ' button offering Disconnect.
                strConnectionStatus = "Connected"
                blConnected = True
                GetPrinterValues()
                ' Records the time of the last full read, in the current culture's format.
                lblLastUpdateResult.Text = Now.ToString
                WriteMessage("Informational", lblConnectivityResult.Text & " Connectivity Started", "")
            End If

        Catch ex As Exception
            ' Failed connections and failed reads both end here, with the same message and a log
            ' entry.
            MessageBox.Show("Connectivity: We are sorry, but we were unable to connect to the printer. " & ex.Message, Me.Text)
            WriteMessage("Error", "Connectivity: " & ex.Message, ex.StackTrace)
        Finally
            CanCancel = True
        End Try

        ' The label and the button are updated after either branch, success or failure, from
        ' strConnectionStatus and blConnected.
        lblConnectionStatus.Text = strConnectionStatus
        btnConnectivity.Text = If(blConnected, "Disconnect", "Connect")
        btnConnectivity.BackColor = If(blConnected, Color.Red, Color.LimeGreen)
        ' Reruns the communications tab's handler so that tab reflects the new connection state.
        tcAdvancedCommunications_SelectedIndexChanged(sender, e)
        ' Cleared so that only the disconnect made on exit is logged with " on Exit".
        blExitButtonInvoked = False
    End Sub

    Private Sub tsmiConnectivityTCPIP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmiConnectivityTCPIP.Click
        Try
            ' An open connection is closed first through the button's own handler, so the
            ' disconnect is logged like any other.
            If strConnectionStatus = "Connected" Then btnConnectivity.PerformClick()
            ' Not modal: the dialog disposes itself as it closes, which ends no modal loop under Mono.
            Dim frmNetwork As New frmConnectNetwork
            frmNetwork.Show(Me)
        Catch ex As Exception
            MessageBox.Show("ConnectivityTCPIP: " & ex.Message, Me.Text)
            WriteMessage("Error", "ConnectivityTCPIP: " & ex.Message, ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Lists the USB printers of this program's models into ds.USBPrinters and connects to the
    ''' one found, or to the one the user picks when there are several.
    ''' </summary>
    Private Sub tsmiConnectivityUSB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmiConnectivityUSB.Click
        Try
            ' As with TCP/IP, an open connection is ended through the button before a new printer
            ' is looked for.
            If strConnectionStatus = "Connected" Then btnConnectivity.PerformClick()

            ' usbConn has a Handles clause below, so it is declared WithEvents, and assigning a
            ' new object moves usbConn_USBDataReceived to that object.
            usbConn = New USBConnection
            ' A device matches if its path contains any of the seven VID/PID strings, compared
            ' without regard to case.
            Dim strVIDPIDs() As String = {My.Resources.strPrt1VIDPID, My.Resources.strPrt2VIDPID, My.Resources.strPrt3VIDPID, My.Resources.strPrt4VIDPID, _
                                          My.Resources.strPrt5VIDPID, My.Resources.strPrt6VIDPID, My.Resources.strPrt7VIDPID}
            ' The device information set covers present USB device interfaces. It is used only for
            ' device names and is released after the loop.
            Dim DevInfoSet As IntPtr = USBConnection.SetupDiGetClassDevs(New Guid(USBConnection.GUID_DEVINTERFACE_USB_DEVICE_STRING), IntPtr.Zero, IntPtr.Zero, USBConnection.DIGCF_PRESENT Or USBConnection.DIGCF_DEVICEINTERFACE)
            Dim arrDevicePaths As ArrayList = usbConn.GetConnectedUSBDevices()

            ' The table is cleared so that using the menu again does not list a printer twice.
            ds.USBPrinters.Clear()
            ' The same index i is used for the device path and for GetDeviceNames, so both must
            ' list the devices in the same order.
            For i As Integer = 0 To arrDevicePaths.Count - 1
                Dim strDevicePath As String = arrDevicePaths(i)
                If strVIDPIDs.Any(Function(v) strDevicePath.ToLower.Contains(v.ToLower)) Then
                    Dim rowPrinter As DataRow = ds.USBPrinters.NewRow
                    rowPrinter("PrinterName") = usbConn.GetDeviceNames(DevInfoSet, i)
                    rowPrinter("PrtUSBHandle") = strDevicePath
                    ds.USBPrinters.Rows.Add(rowPrinter)
                End If
            Next
            USBConnection.SetupDiDestroyDeviceInfoList(DevInfoSet)

            Select Case ds.USBPrinters.Rows.Count
                ' With no match, the connectivity option is left as it was and nothing is
                ' selected.
                Case 0
                    MessageBox.Show("We are sorry, but no " & My.Resources.strProductModelSeries & " printer is connected by USB.", Me.Text)
                    Exit Sub
                Case 1
                    ' A single matching printer is taken without asking.
                    strUSBSelectedPrinterHandle = ds.USBPrinters.Rows(0)("PrtUSBHandle")
                Case Else
                    ' The dialog is modal, so the check below runs only after the user closes it.
                    Dim frmSelect As New frmUSBSelectPrt
                    frmSelect.ShowDialog(Me)
                    ' An empty handle after the dialog counts as no choice, and the connectivity
                    ' option stays unchanged.
                    If strUSBSelectedPrinterHandle = "" Then Exit Sub
            End Select

            ' strUSBHandle is the handle PrinterExchange opens. The connection itself is made
            ' later by btnConnectivity_Click.
            strUSBHandle = strUSBSelectedPrinterHandle
            lblConnectivityResult.Text = "USB"
            tsmiConnectivityUSB.Checked = True
            tsmiConnectivityTCPIP.Checked = False
            sstlConnectivity.Text = "Connectivity = USB"
            WriteMessage("Informational", "USB Connectivity Selected", "")

            ' The removal watch starts only once a USB printer has been selected.
            WatchUSBPrinterRemoval()
        Catch ex As Exception
            MessageBox.Show("ConnectivityUSB: " & ex.Message, Me.Text)
            WriteMessage("Error", "ConnectivityUSB: " & ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub usbConn_USBDataReceived(ByVal DataString As String) Handles usbConn.USBDataReceived
        ' Stores each reply; the USB read routines read it after OpenUSBdeviceRead returns.
        USBDataRead = DataString
    End Sub

    ''' <summary>
    ''' Watches for a USB device being removed, so that a printer that is unplugged is
    ''' disconnected. Where WMI is missing (under Mono), the failure is logged and the
    ''' connection goes on without the watch.
    ''' </summary>
    Private Sub WatchUSBPrinterRemoval()
        Try
            ' The watcher is created once and reused, so selecting USB again adds neither a second
            ' watcher nor a second handler.
            If objUSBRemovalWatcher Is Nothing Then
                ' The query asks WMI every two seconds for deleted Win32_USBHub instances, so
                ' removing any such USB device raises the event, not only removing the printer.
                ' USBPrinterRemoved checks the connection before acting.
                objUSBRemovalWatcher = New ManagementEventWatcher(New WqlEventQuery("SELECT * FROM __InstanceDeletionEvent WITHIN 2 WHERE TargetInstance ISA 'Win32_USBHub'"))
                AddHandler objUSBRemovalWatcher.EventArrived, AddressOf USBPrinterRemoved
                objUSBRemovalWatcher.Start()
            End If
        Catch ex As Exception
            ' Clearing the field lets the next USB selection try to create the watcher again.
            objUSBRemovalWatcher = Nothing
            WriteMessage("Warning", "USBRemovalWatch: " & ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub USBPrinterRemoved(ByVal sender As Object, ByVal e As EventArrivedEventArgs)
        ' The watcher raises this on its own thread.
        Me.BeginInvoke(New MethodInvoker(Sub()
                                             ' Runs on the UI thread through BeginInvoke. Only an
                                             ' open USB connection is closed, through the button's
                                             ' handler, so a removal during a TCP/IP connection
                                             ' changes nothing.
                                             If lblConnectivityResult.Text = "USB" AndAlso strConnectionStatus = "Connected" Then btnConnectivity.PerformClick()
                                         End Sub))
    End Sub

    Private Sub tsmiFileGetPrinterValues_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmiFileGetPrinterValues.Click
        Try
            ' The menu reads values over whichever connectivity is selected, without checking
            ' strConnectionStatus.
            CanCancel = False
            GetPrinterValues()
            ' Updated only when every pass has succeeded.
            lblLastUpdateResult.Text = Now.ToString
        Catch ex As Exception
            MessageBox.Show("GetPrinterValues: " & ex.Message, Me.Text)
            WriteMessage("Error", "GetPrinterValues: " & ex.Message, ex.StackTrace)
        Finally
            CanCancel = True
        End Try
    End Sub

    ''' <summary>
    ''' Sends the settings as @PJL SET lines in one job.
    ''' </summary>
    Private Sub tsmiSendToPrinter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmiSendToPrinter.Click
        ' The shown values are stored first, so the boxes' current numbers are sent rather than
        ' older ones. SendSettings with no names sends every setting that has a value.
        StoreShownValues()
        SendSettings()
    End Sub

    ''' <summary>
    ''' Sends the named settings, or all of them when none is named, as @PJL SET lines in one job.
    ''' A setting that has no value yet is left out.
    ''' </summary>
    Private Sub SendSettings(ByVal ParamArray strNames() As String)
        ' Keeps a setting when its value is not Nothing and either no names were given or its name
        ' is among them. For example, SendSettings("DARKNESS", "CUTTER") sends just those two, if
        ' both have values. The True or False returned by SendValues is not used here.
        SendValues(PrinterSettings().Where(Function(kvSetting) kvSetting.Value IsNot Nothing And (strNames.Length = 0 Or strNames.Contains(kvSetting.Key))))
    End Sub

    ''' <summary>
    ''' Sends the values as @PJL SET lines in one job, and tells whether they were sent. A printer
    ''' whose PJL is protected by a password gets them only after the user gives it (frmSecurityCheck).
    ''' </summary>
    Private Function SendValues(ByVal kvSettings As IEnumerable(Of KeyValuePair(Of String, String))) As Boolean
        Try
            ' The prompt appears only when the printer reported a non-empty PJL password.
            ' Cancelling it returns False before anything is built or sent.
            If strPJLPassword <> "" Then
                Dim frmCheck As New frmSecurityCheck
                frmCheck.strSecurityType = "PJL Password"
                frmCheck.strPassword = strPJLPassword
                ' ShowDialog is modal, and any result other than OK counts as a refusal.
                If frmCheck.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then Return False
            End If

            ' One SET line is written per setting, in the order given: DARKNESS with "10" becomes
            ' "@PJL SET DARKNESS=10" and CR LF. The lines sit inside the JOB and EOJ frame from
            ' SetPrinterCommands.
            strPrintData = strPrintDataBegin
            For Each kvSetting As KeyValuePair(Of String, String) In kvSettings
                strPrintData &= "@PJL SET " & kvSetting.Key & "=" & kvSetting.Value & vbCrLf
            Next
            strPrintData &= strPrintDataEnd

            ' No answer is awaited, so True means the job was written without an exception, not
            ' that the printer accepted each setting.
            PrinterExchange(strPrintData, False)
            strPrintData = Nothing

            WriteMessage("Informational", "Send To Printer was Successful", "")
            Return True
        Catch ex As Exception
            MessageBox.Show("SendToPrinter: " & ex.Message, Me.Text)
            WriteMessage("Error", "SendToPrinter: " & ex.Message, ex.StackTrace)
            Return False
        End Try
    End Function

#End Region

#Region " Dashboard "

    Private Sub btnDashboardUpdateStatus_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDashboardUpdateStatus.Click
        Try
            ' Refreshes only the system information, status, and date and time, each with the
            ' retries of ReadPrinterValues. A failure stops the remaining queries and leaves the
            ' last-update time unchanged.
            ReadPrinterValues(strGetStatInfo, strGetStatSystem, strGetDateTime)
            lblLastUpdateResult.Text = Now.ToString
        Catch ex As Exception
            MessageBox.Show("DashboardUpdateStatus: " & ex.Message, Me.Text)
            WriteMessage("Error", "DashboardUpdateStatus: " & ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub btnDashboardFormFeed_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDashboardFormFeed.Click
        ' The form feed goes out as a job of its own, and no answer is awaited.
        SendPrinterCommand("FormFeed", "@PJL FORMFEED")
    End Sub

    Private Sub btnDashboardRebootPrinter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDashboardRebootPrinter.Click
        ' The reboot is sent the same way, and the connection state on the form is not changed by
        ' it.
        SendPrinterCommand("RebootPrinter", "@PJL REBOOT")
    End Sub

    Private Sub btnDashboardInfo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDashboardInfo.Click
        ShowPage(scpInfo, PanelInfoPrinterInfo)
    End Sub

    ''' <summary>
    ''' Sends one command line as a job of its own.
    ''' </summary>
    Private Sub SendPrinterCommand(ByVal strName As String, ByVal strCommand As String)
        Try
            ' The command becomes a single line inside the JOB and EOJ frame and is sent without
            ' waiting for an answer, so success means only that the write did not throw.
            PrinterExchange(strPrintDataBegin & strCommand & vbCrLf & strPrintDataEnd, False)
            WriteMessage("Informational", strName & " was Sent", "")
        Catch ex As Exception
            MessageBox.Show(strName & ": " & ex.Message, Me.Text)
            WriteMessage("Error", strName & ": " & ex.Message, ex.StackTrace)
        End Try
    End Sub

#End Region


End Class
