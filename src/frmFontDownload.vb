' Lets the user pick a TrueType font, either from the Windows font registry or from a chosen file,
' and download it to a printer over USB or raw TCP port 9100 with PJL. The same commands also list
' the printer's resident fonts and downloaded font files, and delete a downloaded font. Each query
' sets strPrintData, dispatches on strConnectivityType to a transport method, stores the trimmed
' reply in strPrintDataReceived, checks that it echoes the query line, and hands it to a parser
' that fills a combo box. SelectedFontInfo must run before a download, because
' btnDownloadFont_Click uses the name, path and size it stores. The caller must set the public
' connectivity fields before the form loads, since Load reads them and queries the printer
' straight away.
Imports System.IO
Imports Microsoft.Win32
Imports System.Security.AccessControl
Imports System.Text.RegularExpressions

Public Class frmFontDownload

    ''' <summary>
    ''' Picks the branch SelectedFontInfo takes. Only the tab change handler sets it, and the
    ''' default "SystemFont" matches tab 0.
    ''' </summary>
    Dim strSelectedFontType As String = "SystemFont"
    ''' <summary>
    ''' Device handle given to USBConnection before each USB write and read. When it is Nothing or
    ''' empty, the USB query methods show a message instead of sending.
    ''' </summary>
    Public strUSBHandle As String
    ''' <summary>
    ''' Declared WithEvents so that OnUSBDataReceived receives USBDataReceived and can store the
    ''' printer's reply.
    ''' </summary>
    Private WithEvents usbConn As New USBConnection() 'create a USB connection
    ''' <summary>
    ''' Written by OnUSBDataReceived. The USB query methods read it straight after OpenUSBdeviceRead
    ''' returns, so the reply is expected to be stored by then.
    ''' </summary>
    Public USBDataRead As String
    ''' <summary>
    ''' Outgoing payload shared by the transport methods. Callers fill it first, and the send
    ''' methods clear it once they finish.
    ''' </summary>
    Public strPrintData As String
    ''' <summary>
    ''' Reply text after trimming. The parsers strip the echoed query line from it and read the rest
    ''' line by line.
    ''' </summary>
    Private strPrintDataReceived As String
    ''' <summary>
    ''' Compared with "Connected" to decide whether the query and download buttons can be enabled.
    ''' </summary>
    Public strConnectivityStatus As String
    ''' <summary>
    ''' Expected to be "USB" or "TCP/IP". Any other value makes the query and delete paths show a
    ''' "no Connectivity Option" message.
    ''' </summary>
    Public strConnectivityType As String
    ''' <summary>
    ''' Passed to IPAddress.Parse, so it must be a literal IP address; a host name makes Parse
    ''' throw.
    ''' </summary>
    Public TCPIPAddress As String

    Dim strGetPrinterFonts As String = Chr(27) & "%-12345X@PJL JOB " & vbCrLf & _
                                    "@PJL INFO RESIDENTFONTS" & vbCrLf & _
                                    Chr(27) & "%-12345X"

    Dim strGetFontFiles As String = Chr(27) & "%-12345X@PJL JOB " & vbCrLf & _
                                "@PJL INFO FONTFILES" & vbCrLf & _
                                Chr(27) & "%-12345X"

    ''' <summary>
    ''' Set by SelectedFontInfo and used by btnDownloadFont_Click; intFontFileSize is the file
    ''' length in bytes, sent as SIZE.
    ''' </summary>
    Dim strFontName As String
    Dim strFontFileName As String
    Dim strFontPath As String
    Dim intFontFileSize As Integer

    ''' <summary>
    ''' Enables the printer query button from the connection status and fills the font list from the
    ''' registry. It then queries both printer lists in order; a failure in the first query skips
    ''' the second and propagates out of Load.
    ''' </summary>
    Private Sub frmFontDownload_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Application.ProductName & " - Font Download"
        Me.Icon = My.Resources.Icon_Company

        If strConnectivityStatus = "Connected" Then
            btnGetCurrentPrinterFonts.Enabled = True
        Else
            btnGetCurrentPrinterFonts.Enabled = False
        End If

        ' Opened for value queries only. Value names are font display names, and each value holds
        ' the file name or path that SelectedFontInfo resolves.
        Dim keyRegFonts As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows NT\CurrentVersion\Fonts", RegistryKeyPermissionCheck.Default, RegistryRights.QueryValues)
        For Each strFontValue As String In keyRegFonts.GetValueNames()
            ' Names containing "OpenType" are skipped; every other entry is listed.
            If strFontValue.Contains("OpenType") Then
                'Nothing
            Else
                ddlFontList.Items.Add(strFontValue)
            End If
        Next
        keyRegFonts.Close()
        ' Setting the index raises SelectedIndexChanged, so SelectedFontInfo runs here and fills
        ' the download fields for the first font.
        ddlFontList.SelectedIndex = 0

        ' The Finally disposes the wait form whether or not a query throws.
        Dim pw As New PleaseWait
        Try
            GetPrinterFonts()
            GetPrinterDownloadedFonts()
        Finally
            pw.Dispose()
            pw = Nothing
        End Try
    End Sub

    Private Sub frmFontDownload_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Releases the form's resources as soon as it closes.
        Dispose()
    End Sub

    ''' <summary>
    ''' Logs through clsErrorLogger. A failure while logging only goes to Debug output, so error
    ''' handlers that call this do not throw a second time.
    ''' </summary>
    Private Sub WriteMessage(ByVal TitleType As String, ByVal Message As String, ByVal StackTrace As String)
        Try
            Dim objErrorLogger As New clsErrorLogger
            objErrorLogger.WriteToErrorLog(TitleType, Message, StackTrace, "")
        Catch exp As Exception
            System.Diagnostics.Debug.WriteLine("WriteMessage: " & exp.Message)
        End Try
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub tcSelectFont_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tcSelectFont.SelectedIndexChanged
        ' Tab 0 is the registry font list and tab 1 is a chosen file. Any other index leaves the
        ' mode unchanged.
        Select Case tcSelectFont.SelectedIndex
            Case 0
                'Installed System Font
                strSelectedFontType = "SystemFont"
                SelectedFontInfo()
            Case 1
                'Individually Defined Individual Font
                strSelectedFontType = "IndividualFont"
                SelectedFontInfo()
        End Select
    End Sub

    ''' <summary>
    ''' Shows the file dialog and copies an existing chosen file into the text box. SelectedFontInfo
    ''' then runs even if the dialog was cancelled, and it uses that text box only when the
    ''' individual font tab is active.
    ''' </summary>
    Private Sub btnSelectFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectFont.Click
        Dim dirFolder As DirectoryInfo = New DirectoryInfo(CStr(17))

        Try
            With ofdSelectFont
                .InitialDirectory = dirFolder.ToString
                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    Try
                        If File.Exists(.FileName) Then
                            txtSelectedFontFile.Text = .FileName
                        Else
                            MessageBox.Show("We are sorry, but that file " & .FileName & " does not exist.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End If
                    Catch ex As Exception
                        ' Rethrown to the outer Catch, which reports the error in a message box.
                        Throw ex
                    End Try
                End If

                .InitialDirectory = ""
            End With
            dirFolder = Nothing
            ' Recomputes the font fields, so a new file is picked up before any download.
            SelectedFontInfo()
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ddlFontList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ddlFontList.SelectedIndexChanged
        SelectedFontInfo()
    End Sub

    ''' <summary>
    ''' Fills strFontName (spaces removed, used as the PJL NAME), strFontFileName, strFontPath and
    ''' intFontFileSize for the active mode. With no source font it blanks all four and exits before
    ''' reading a file. Clearing txtTypefaceID first fires TextChanged, which disables the download
    ''' button until a new ID is typed.
    ''' </summary>
    Private Sub SelectedFontInfo()
        txtTypefaceID.Text = ""
        Select Case strSelectedFontType
            Case "SystemFont"
                If ddlFontList.Items.Count = 0 Then
                    strFontName = ""
                    strFontFileName = ""
                    strFontPath = ""
                    intFontFileSize = 0
                    txtTypefaceID.Text = ""
                    Exit Sub
                Else
                    ' "Arial Bold (TrueType)" becomes "Arial Bold" and then "ArialBold".
                    strFontName = ddlFontList.SelectedItem.ToString.Replace(" (TrueType)", "").Replace(" ", "")

                    Dim keyRegFonts As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows NT\CurrentVersion\Fonts\", RegistryKeyPermissionCheck.Default, RegistryRights.QueryValues)
                    ' Reads the value for the selected display name without expanding environment
                    ' variables. A missing value gives an empty string.
                    Dim strFontFileNameWithPath As String = keyRegFonts.GetValue(ddlFontList.SelectedItem, String.Empty, RegistryValueOptions.DoNotExpandEnvironmentNames)
                    keyRegFonts.Close()
                    ' Only values containing "c:\" or "C:\" are split. "C:\MyFonts\x.ttf" gives
                    ' file "x.ttf" and path "C:\MyFonts". Any other value, such as "arial.ttf", is
                    ' taken as a bare file name under "c:\windows\fonts\".
                    If strFontFileNameWithPath.Contains("c:\") Or strFontFileNameWithPath.Contains("C:\") Then
                        strFontFileName = strFontFileNameWithPath.Remove(0, strFontFileNameWithPath.LastIndexOf("\") + 1)
                        strFontPath = strFontFileNameWithPath.Substring(0, strFontFileNameWithPath.LastIndexOf("\")) 'Just want the path
                    Else
                        strFontFileName = strFontFileNameWithPath
                        strFontPath = "c:\windows\fonts\"
                    End If
                End If
            Case "IndividualFont"
                If txtSelectedFontFile.Text = "" Then
                    strFontName = ""
                    strFontFileName = ""
                    strFontPath = ""
                    intFontFileSize = 0
                    txtTypefaceID.Text = ""
                    Exit Sub
                End If

                'Get font name from particular selected Font file
                Dim myType As Type
                Dim myObject As Object
                ' Late-bound Windows Shell object. Its Folder and FolderItem give the file's
                ' detail values, which are searched for the font title.
                myObject = CreateObject("Shell.Application")
                Dim f As Shell32.Folder = myObject.NameSpace(System.IO.Path.GetDirectoryName(txtSelectedFontFile.Text))
                Dim f2 As Shell32.FolderItem = f.ParseName(System.IO.Path.GetFileName(txtSelectedFontFile.Text))

                Dim strbOutputResults As New System.Text.StringBuilder
                ' Puts an OS name line at the top of the text. That line holds no "Title:", so it
                ' does not change the parse below.
                Select Case Environment.OSVersion.Version.Major
                    Case 5
                        strbOutputResults.AppendLine("Windows XP")
                    Case 6
                        Select Case Environment.OSVersion.Version.Minor
                            Case 0
                                strbOutputResults.AppendLine("Windows Vista")
                            Case 1
                                strbOutputResults.AppendLine("Windows 7")
                        End Select
                End Select

                ' Each detail index from -1 to 300 becomes a line of the form "index: value". The
                ' StringReader below also splits any value that spans several lines.
                For i As Integer = -1 To 300 ' Based on Windows Shell
                    strbOutputResults.AppendLine(i & ": " & f.GetDetailsOf(f2, i))
                Next

                ' Any line containing "Title:" sets strFontName, and the last such line wins. If
                ' none matches, strFontName keeps its previous value.
                Dim objStringReader As StringReader = Nothing
                objStringReader = New StringReader(strbOutputResults.ToString)

                Dim strLineRead As String = Nothing
                strLineRead = objStringReader.ReadLine

                'Read through each line in the text
                Do Until strLineRead = Nothing
                    If strLineRead.Contains("Title:") Then
                        ' Everything up to the last ":" and the space after it is dropped, so
                        ' "Title: Arial Black" becomes "Arial Black" and then "ArialBlack" on the
                        ' next line.
                        strLineRead = strLineRead.Remove(0, strLineRead.LastIndexOf(":") + 2) 'Remove the ": "
                        strFontName = strLineRead.Replace(" ", "").Trim
                    End If

                    strLineRead = Nothing
                    strLineRead = objStringReader.ReadLine
                    ' Keeps the UI responsive while the detail lines are scanned.
                    Application.DoEvents()
                Loop

                ' "D:\fonts\my.ttf" gives file "my.ttf" and path "D:\fonts", and under Mono "/fonts/my.ttf"
                ' gives "my.ttf" and "/fonts"; they are joined again with "\" below.
                strFontFileName = System.IO.Path.GetFileName(txtSelectedFontFile.Text)
                strFontPath = System.IO.Path.GetDirectoryName(txtSelectedFontFile.Text) 'Just want the path
        End Select

        ' Both modes join path and file with "\". FileInfo.Length throws FileNotFoundException if
        ' that file does not exist, and the exception reaches whichever handler called this.
        Dim fileInfo As New FileInfo(strFontPath & "\" & strFontFileName)
        intFontFileSize = fileInfo.Length

        ' Moves the cursor to the typeface ID box, the next thing needed before a download.
        txtTypefaceID.Focus()
    End Sub

    Private Sub txtTypefaceID_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTypefaceID.TextChanged
        ' Download stays disabled with an empty ID or when not connected, so btnDownloadFont_Click
        ' only runs with an ID typed in.
        If txtTypefaceID.Text = "" Then
            btnDownloadFont.Enabled = False
        ElseIf strConnectivityStatus = "Connected" Then
            btnDownloadFont.Enabled = True
        Else
            btnDownloadFont.Enabled = False
        End If
    End Sub

    Private Sub btnGetCurrentPrinterFonts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetCurrentPrinterFonts.Click
        ' Asks for confirmation, then runs the resident font query. The wait form is disposed on
        ' both paths, and errors are logged and shown here instead of propagating.
        Dim iResponse As Integer = MessageBox.Show("Are you sure you want to get the current fonts from the printer?", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If iResponse = Windows.Forms.DialogResult.Yes Then
            Dim pw As New PleaseWait
            Try
                GetPrinterFonts()
                pw.Dispose()
                pw = Nothing
            Catch ex As Exception
                pw.Dispose()
                pw = Nothing
                Me.WriteMessage("Error", "GetResidentFonts: " & ex.Message, ex.StackTrace)
                MessageBox.Show("Get Resident Fonts: " & ex.Message, Me.Text)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Loads the resident font query into strPrintData and sends it over the chosen transport. The
    ''' 500 ms pause after each query spaces it from the next command. Errors are rethrown to the
    ''' caller, and an unknown connectivity type only shows a message.
    ''' </summary>
    Public Sub GetPrinterFonts()
        If strConnectivityType = "USB" Then
            Try
                strPrintData = strGetPrinterFonts

                GetPrinterFontsViaUSB()

                Application.DoEvents()
                System.Threading.Thread.Sleep(500)
            Catch exp As Exception
                Throw exp
            End Try
        ElseIf strConnectivityType = "TCP/IP" Then
            Try
                strPrintData = strGetPrinterFonts

                GetPrinterFontsViaNetwork()

                Application.DoEvents()
                System.Threading.Thread.Sleep(500)
            Catch exp As Exception
                Throw exp
            End Try
        Else
            MessageBox.Show("We are sorry, but there is no Connectivity Option Selected.", Me.Text)
        End If
        Me.TopLevel = True
    End Sub

    ''' <summary>
    ''' Sends the query as ASCII over TCP port 9100 and takes the reply text from ReadPrinterReply.
    ''' If the reply echoes the resident font query it is parsed; otherwise an exception is thrown.
    ''' The Finally closes the client on every path.
    ''' </summary>
    Public Sub GetPrinterFontsViaNetwork()
        Dim client As New Net.Sockets.TcpClient

        Try
            If strPrintData IsNot Nothing Then
                'Put the data ready to send
                Dim printData As Byte() = System.Text.ASCIIEncoding.ASCII.GetBytes(strPrintData)

                ' Parse the str into an System.Net.IPAddress.
                Dim prnIPAddress As System.Net.IPAddress = System.Net.IPAddress.Parse(TCPIPAddress)

                'Setting timeout if the printer does not respond within 2 seconds
                client.SendTimeout = "2000"
                ' The timeouts are assigned as strings and converted implicitly to milliseconds.
                ' The send timeout is set before connecting and the receive timeout after.
                client.Connect(prnIPAddress, 9100)

                'Setting timeout if the printer does not respond within 5 seconds
                client.ReceiveTimeout = "5000"
                Dim printerstream As System.Net.Sockets.NetworkStream = client.GetStream
                If printerstream.CanWrite And printerstream.CanRead Then
                    printerstream.Write(printData, 0, printData.Length)

                    ' The reply is read straight after the write on the same connection. The
                    ' one-second sleep then delays the parse.
                    Dim strReply As String = ReadPrinterReply(client)
                    System.Threading.Thread.Sleep(1000)

                    strPrintDataReceived = strReply.Trim
                    strPrintDataReceived = strPrintDataReceived.TrimStart()

                    ' In VB, comparing a string to Nothing is also true for an empty string, so a
                    ' blank reply shows a message here instead of throwing.
                    If strPrintDataReceived = Nothing Then
                        MessageBox.Show("We are sorry, but we are unable to read data via USB.  Please check the printer and ensure that it is at the Ready screen.", Me.Text)
                    Else
                        ' A reply without the echoed query line closes this connection, and the
                        ' query is reported as failed.
                        If strPrintDataReceived.Contains("@PJL INFO RESIDENTFONTS") Then
                            DataParsingPrinterFonts()
                        Else
                            client.Close()
                            Throw New Exception("Failed to retrieve Resident Font values.")
                        End If
                    End If
                Else
                    If (Not printerstream.CanRead) Then
                        MessageBox.Show("Cannot not write data to this stream.", Me.Text)
                        client.Close()
                    Else
                        If (Not printerstream.CanWrite) Then
                            MessageBox.Show("Cannot read data from this stream.", Me.Text)
                            client.Close()
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            client.Close()
            Throw ex
        Finally
            client.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Opens the handle, writes the ASCII query and closes the handle. It then reopens for a read,
    ''' and the reply arrives through OnUSBDataReceived into USBDataRead. On a good echo the reply
    ''' is parsed, and the three shared buffers are cleared afterwards.
    ''' </summary>
    Public Sub GetPrinterFontsViaUSB()
        Try
            If strUSBHandle <> Nothing Then
                'Write data to the Printer
                Dim printData As Byte() = System.Text.ASCIIEncoding.ASCII.GetBytes(strPrintData)
                Application.DoEvents()

                usbConn.OpenUSBdevicehandle(strUSBHandle)
                Application.DoEvents()

                usbConn.OpenUSBdeviceWrite(printData, printData.Length)
                Application.DoEvents()

                usbConn.CloseUSBdevice()
                Application.DoEvents()

                'Read data from the Printer
                usbConn.OpenUSBdeviceRead(strUSBHandle, 5000)
                Application.DoEvents()

                ' Trimmed and stripped of NUL characters before the echo check, so padding around
                ' the reply does not hide the query line.
                strPrintDataReceived = USBDataRead.Trim
                strPrintDataReceived = strPrintDataReceived.Replace(vbNullChar, "")

                If strPrintDataReceived = Nothing Then
                    MessageBox.Show("We are sorry, but we are unable to read data via USB.  Please check the printer and ensure that it is at the Ready screen.", Me.Text)
                Else
                    If strPrintDataReceived.Contains("@PJL INFO RESIDENTFONTS") Then
                        DataParsingPrinterFonts()
                    Else
                        ' For an unexpected reply, further reads with a 1000 timeout drain the
                        ' device until the handler leaves USBDataRead empty. Then the query is
                        ' reported as failed.
                        usbConn.OpenUSBdeviceRead(strUSBHandle, 1000)

                        Do Until USBDataRead = Nothing
                            usbConn.OpenUSBdeviceRead(strUSBHandle, 1000)
                            Application.DoEvents()
                        Loop

                        Throw New Exception("Failed to retrieve Resident Font values.")
                    End If
                End If
                ' Reset so the next query starts with empty buffers. These lines are skipped when
                ' an exception is thrown above.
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

    ''' <summary>
    ''' Rebuilds the resident font list from strPrintDataReceived. A line "12,Arial   Bold,x;" gives
    ''' typeface "12", name "Arial   Bold" and attributes "x", and is listed as "12 - Arial Bold".
    ''' Without a second comma the name runs up to ";". On any failure the reply buffer is cleared
    ''' and the exception rethrown.
    ''' </summary>
    Public Sub DataParsingPrinterFonts()
        Dim objStringReader As StringReader = Nothing

        Dim strLineRead As String = Nothing
        Dim strFontTypeface As String = Nothing
        ' This local shadows the field of the same name, so parsing the printer list never changes
        ' the name used for a download.
        Dim strFontName As String = Nothing
        Dim strFontAttributes As String = Nothing

        Try
            If strPrintDataReceived.Contains("@PJL INFO RESIDENTFONTS") Then
                ' The echo line is removed only when it is followed by CRLF.
                strPrintDataReceived = strPrintDataReceived.Replace("@PJL INFO RESIDENTFONTS" & vbCrLf, "")
                strPrintDataReceived = strPrintDataReceived.Replace(vbNullChar, "")
                objStringReader = New StringReader(strPrintDataReceived)

                ' The loop condition is also true for an empty string, so parsing stops at the
                ' first blank line as well as at the end of the text.
                strLineRead = objStringReader.ReadLine
                ddlCurrentPrinterFonts.Items.Clear()
                'Read through each line in the text and write out all of the available Fonts
                Do Until strLineRead = Nothing
                    ' A line with no comma, or with no ";" where one is searched for, makes
                    ' Substring throw. The Catch then clears the buffer and rethrows.
                    strFontTypeface = strLineRead.Substring(0, strLineRead.IndexOf(","))
                    strLineRead = strLineRead.Remove(0, strLineRead.IndexOf(",") + 1)
                    If strLineRead.Contains(",") Then
                        strFontName = strLineRead.Substring(0, strLineRead.IndexOf(","))
                        strLineRead = strLineRead.Remove(0, strLineRead.IndexOf(",") + 1)
                        strFontAttributes = strLineRead.Substring(0, strLineRead.IndexOf(";"))
                    Else
                        strFontName = strLineRead.Substring(0, strLineRead.IndexOf(";"))
                    End If

                    strFontName = Regex.Replace(strFontName, "\s{2,}", " ") 'Remove multiple spaces

                    ' btnDownloadFont_Click reads the typeface back as the text before the first
                    ' "-" minus one character, so this " - " separator has to stay.
                    ddlCurrentPrinterFonts.Items.Add(strFontTypeface & " - " & strFontName.Trim)

                    strLineRead = Nothing
                    strFontTypeface = Nothing
                    strFontName = Nothing
                    strFontAttributes = Nothing

                    'Read next line
                    strLineRead = objStringReader.ReadLine
                    Application.DoEvents()
                Loop
                ' Selects the first entry only when the list is not empty, since index 0 would be
                ' out of range otherwise.
                If ddlCurrentPrinterFonts.Items.Count > 0 Then
                    ddlCurrentPrinterFonts.SelectedIndex = 0
                End If
            Else
                Throw New Exception("Failed to retrieve Resident Font values.")
            End If
        Catch ex As Exception
            strPrintDataReceived = Nothing
            Throw ex
        End Try
    End Sub


    Private Sub btnGetCurrentDownloadedFonts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetCurrentDownloadedFonts.Click
        ' Same confirmation, wait form and error handling as the resident font button, but for the
        ' downloaded font file list.
        Dim iResponse As Integer = MessageBox.Show("Are you sure you want to get the current downloaded fonts from the printer?", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If iResponse = Windows.Forms.DialogResult.Yes Then
            Dim pw As New PleaseWait
            Try
                GetPrinterDownloadedFonts()
                pw.Dispose()
                pw = Nothing
            Catch ex As Exception
                pw.Dispose()
                pw = Nothing
                Me.WriteMessage("Error", "GetDownloadedFonts: " & ex.Message, ex.StackTrace)
                MessageBox.Show("Get Downloaded Fonts: " & ex.Message, Me.Text)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same dispatch as GetPrinterFonts, using the font file query and the font file transport
    ''' methods.
    ''' </summary>
    Public Sub GetPrinterDownloadedFonts()
        If strConnectivityType = "USB" Then
            Try
                strPrintData = strGetFontFiles

                GetPrinterDownloadedFontsViaUSB()

                Application.DoEvents()
                System.Threading.Thread.Sleep(500)
            Catch exp As Exception
                Throw exp
            End Try
        ElseIf strConnectivityType = "TCP/IP" Then
            Try
                strPrintData = strGetFontFiles

                GetPrinterDownloadedFontsViaNetwork()

                Application.DoEvents()
                System.Threading.Thread.Sleep(500)
            Catch exp As Exception
                Throw exp
            End Try
        Else
            MessageBox.Show("We are sorry, but there is no Connectivity Option Selected.", Me.Text)
        End If
        Me.TopLevel = True
    End Sub

    Public Sub GetPrinterDownloadedFontsViaNetwork()
        Dim client As New Net.Sockets.TcpClient

        Try
            If strPrintData IsNot Nothing Then
                'Put the data ready to send
                Dim printData As Byte() = System.Text.ASCIIEncoding.ASCII.GetBytes(strPrintData)

                ' Parse the str into an System.Net.IPAddress.
                Dim prnIPAddress As System.Net.IPAddress = System.Net.IPAddress.Parse(TCPIPAddress)

                'Setting timeout if the printer does not respond within 2 seconds
                client.SendTimeout = "2000"
                client.Connect(prnIPAddress, 9100)

                'Setting timeout if the printer does not respond within 5 seconds
                client.ReceiveTimeout = "5000"
                Dim printerstream As System.Net.Sockets.NetworkStream = client.GetStream
                If printerstream.CanWrite And printerstream.CanRead Then
                    printerstream.Write(printData, 0, printData.Length)

                    Dim strReply As String = ReadPrinterReply(client)
                    System.Threading.Thread.Sleep(1000)

                    strPrintDataReceived = strReply.Trim
                    strPrintDataReceived = strPrintDataReceived.TrimStart()

                    If strPrintDataReceived = Nothing Then
                        MessageBox.Show("We are sorry, but we are unable to read data via USB.  Please check the printer and ensure that it is at the Ready screen.", Me.Text)
                    Else
                        If strPrintDataReceived.Contains("@PJL INFO FONTFILES") Then
                            DataParsingPrinterDownloadedFonts()
                        Else
                            client.Close()
                            Throw New Exception("Failed to retrieve Font File values.")
                        End If
                    End If
                Else
                    If (Not printerstream.CanRead) Then
                        MessageBox.Show("Cannot not write data to this stream.", Me.Text)
                        client.Close()
                    Else
                        If (Not printerstream.CanWrite) Then
                            MessageBox.Show("Cannot read data from this stream.", Me.Text)
                            client.Close()
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            client.Close()
            Throw ex
        Finally
            client.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Same write, close and read sequence as GetPrinterFontsViaUSB, checking for the font file
    ''' echo. An unexpected reply is drained with further reads before the failure is thrown.
    ''' </summary>
    Public Sub GetPrinterDownloadedFontsViaUSB()
        Try
            If strUSBHandle <> Nothing Then
                'Write data to the Printer
                Dim printData As Byte() = System.Text.ASCIIEncoding.ASCII.GetBytes(strPrintData)
                Application.DoEvents()

                usbConn.OpenUSBdevicehandle(strUSBHandle)
                Application.DoEvents()

                usbConn.OpenUSBdeviceWrite(printData, printData.Length)
                Application.DoEvents()

                usbConn.CloseUSBdevice()
                Application.DoEvents()

                'Read data from the Printer
                usbConn.OpenUSBdeviceRead(strUSBHandle, 5000)
                Application.DoEvents()

                strPrintDataReceived = USBDataRead.Trim
                strPrintDataReceived = strPrintDataReceived.Replace(vbNullChar, "")

                If strPrintDataReceived = Nothing Then
                    MessageBox.Show("We are sorry, but we are unable to read data via USB.  Please check the printer and ensure that it is at the Ready screen.", Me.Text)
                Else
                    If strPrintDataReceived.Contains("@PJL INFO FONTFILES") Then
                        DataParsingPrinterDownloadedFonts()
                    Else
                        usbConn.OpenUSBdeviceRead(strUSBHandle, 1000)

                        Do Until USBDataRead = Nothing
                            usbConn.OpenUSBdeviceRead(strUSBHandle, 1000)
                            Application.DoEvents()
                        Loop

                        Throw New Exception("Failed to retrieve Font File values.")
                    End If
                End If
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

    ''' <summary>
    ''' Lists each line containing "=" as "typeface (file)", where the file part runs up to the
    ''' first ".". "Arial=00123.ttf" becomes "Arial (00123)". Lines without "=" are skipped. Unlike
    ''' the resident parser, this one logs the raw reply before rethrowing.
    ''' </summary>
    Public Sub DataParsingPrinterDownloadedFonts()
        Dim objStringReader As StringReader = Nothing

        Dim strLineRead As String = Nothing
        Dim strFontTypeface As String = Nothing
        Dim strFontFilePath As String = Nothing

        Try
            If strPrintDataReceived.Contains("@PJL INFO FONTFILES") Then
                strPrintDataReceived = strPrintDataReceived.Replace("@PJL INFO FONTFILES" & vbCrLf, "")
                strPrintDataReceived = strPrintDataReceived.Replace(vbNullChar, "")
                objStringReader = New StringReader(strPrintDataReceived)

                strLineRead = objStringReader.ReadLine
                ddlCurrentDownloadedFonts.Items.Clear()
                'Read through each line in the text and write out all of the available Fonts
                Do Until strLineRead = Nothing
                    If strLineRead.Contains("=") Then
                        strFontTypeface = strLineRead.Substring(0, strLineRead.IndexOf("="))
                        strLineRead = strLineRead.Remove(0, strLineRead.IndexOf("=") + 1)
                        ' A value after "=" with no "." makes Substring throw, and the whole list
                        ' load fails.
                        strFontFilePath = strLineRead.Substring(0, strLineRead.IndexOf("."))

                        ' btnDeleteCurrentDownloadedFont_Click parses this "typeface (file)" form
                        ' back, so both must change together.
                        ddlCurrentDownloadedFonts.Items.Add(strFontTypeface.Trim & " (" & strFontFilePath & ")")
                    End If

                    strLineRead = Nothing
                    strFontTypeface = Nothing
                    strFontFilePath = Nothing

                    'Read next line
                    strLineRead = objStringReader.ReadLine
                    Application.DoEvents()
                Loop
                If ddlCurrentDownloadedFonts.Items.Count > 0 Then
                    ddlCurrentDownloadedFonts.SelectedIndex = 0
                End If
            Else
                Throw New Exception("Failed to retrieve Font File values.")
            End If
        Catch ex As Exception
            Me.WriteMessage("Error", "DataParsingFontFilesFunction: " & ex.Message & vbCrLf & "(" & strPrintDataReceived & ")", ex.StackTrace)
            strPrintDataReceived = Nothing
            Throw ex
        End Try
    End Sub

    Private Sub ddlCurrentDownloadedFonts_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ddlCurrentDownloadedFonts.SelectedIndexChanged
        ' Items from the font file parser contain "(", so selecting one enables delete.
        If ddlCurrentDownloadedFonts.SelectedItem.ToString.Contains("(") Then
            btnDeleteCurrentDownloadedFont.Enabled = True
        Else
            btnDeleteCurrentDownloadedFont.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the typeface and file name from the selected item and sends a PJL FSDELETE for
    ''' "0:typeface=file.ttf". It then re-queries both lists so the combo boxes reflect the
    ''' deletion. Errors are logged and shown here.
    ''' </summary>
    Private Sub btnDeleteCurrentDownloadedFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteCurrentDownloadedFont.Click
        Dim iResponse As Integer = MessageBox.Show("Are you sure you want to delete the currently selected downloaded font from the printer?", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If iResponse = Windows.Forms.DialogResult.Yes Then
            Dim pw As New PleaseWait
            Try
                Dim strRemovedFont As String = CStr(ddlCurrentDownloadedFonts.SelectedItem)
                ' Takes the text before the character ahead of "(", which drops the space, so
                ' "ArialBlack (00123)" gives "ArialBlack".
                Dim strFontTypeface As String = strRemovedFont.Substring(0, strRemovedFont.IndexOf("(") - 1)
                strRemovedFont = strRemovedFont.Remove(0, strRemovedFont.IndexOf("(") + 1) 'Remove the first part up to the name of the Font window
                ' The text between the parentheses is kept as written, so "ArialBlack (00123)"
                ' deletes "00123.ttf". This local shadows the field of the same name.
                Dim strFontFileName As String = strRemovedFont.Substring(0, strRemovedFont.IndexOf(")"))

                ' For that item the command deletes NAME="0:ArialBlack=00123.ttf", with TYPE=5 to
                ' match the value used when downloading.
                strPrintData = Chr(27) & "%-12345X@PJL FSDELETE TYPE=5 NAME=" & Chr(34) & "0:" & strFontTypeface & "=" & strFontFileName & ".ttf" & Chr(34) & vbCrLf & Chr(27) & "%-12345X"

                If strConnectivityType = "USB" Then
                    Try
                        SendToPrinterViaUSB()

                        Application.DoEvents()
                        System.Threading.Thread.Sleep(500)
                    Catch exp As Exception
                        Throw exp
                    End Try
                ElseIf strConnectivityType = "TCP/IP" Then
                    Try
                        SendToPrinterViaNetwork()

                        Application.DoEvents()
                        System.Threading.Thread.Sleep(500)
                    Catch exp As Exception
                        Throw exp
                    End Try
                Else
                    MessageBox.Show("We are sorry, but there is no Connectivity Option Selected.", Me.Text)
                End If

                strRemovedFont = Nothing
                strFontTypeface = Nothing
                strFontFileName = Nothing

                ' Both lists are refreshed, and the delete button is disabled if no downloaded
                ' fonts remain.
                GetPrinterFonts()
                GetPrinterDownloadedFonts()
                If ddlCurrentDownloadedFonts.Items.Count > 0 Then
                    ddlCurrentDownloadedFonts.SelectedIndex = 0
                Else
                    btnDeleteCurrentDownloadedFont.Enabled = False
                End If
                pw.Dispose()
                pw = Nothing
            Catch ex As Exception
                pw.Dispose()
                pw = Nothing
                Me.WriteMessage("Error", "GetDownloadedFonts: " & ex.Message, ex.StackTrace)
                MessageBox.Show("Get Downloaded Fonts: " & ex.Message, Me.Text)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Refuses a typeface ID already in the resident list, then asks for confirmation. It builds a
    ''' PJL FSDOWNLOAD header from the fields set by SelectedFontInfo and sends the header followed
    ''' by the font file contents. Finally it refreshes both printer lists.
    ''' </summary>
    Private Sub btnDownloadFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDownloadFont.Click
        'Check to see if the Font Typeface ID currently exists on the printer
        'If so, alert the user to ask for a different Font Typeface ID
        'If not, ask the user if they really want to download the Font to the printer, and if so follow through with the process

        Dim bFound As Boolean = False
        ' Each item "12 - Arial Bold" yields the text before the first "-" minus one character,
        ' here "12", which is compared exactly with the typed ID.
        For Each itm In ddlCurrentPrinterFonts.Items
            Dim strEachFontTypeface As String = itm.ToString
            strEachFontTypeface = strEachFontTypeface.Substring(0, strEachFontTypeface.IndexOf("-") - 1)
            If strEachFontTypeface = txtTypefaceID.Text Then
                bFound = True
                strEachFontTypeface = Nothing
                Exit For
            End If
            strEachFontTypeface = Nothing
        Next

        If bFound Then
            bFound = False
            MessageBox.Show("The Typeface ID typed in is currently in use.  Please type in a new Typeface ID.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtTypefaceID.Focus()
            Exit Sub
        End If

        Dim iResponse As Integer = MessageBox.Show("Are you sure you want to download the current font to the printer?", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If iResponse = Windows.Forms.DialogResult.Yes Then
            Dim pw As New PleaseWait
            Try
                ' The file text is read with the windows-1250 encoding and sent encoded the same
                ' way, so it goes out as one string together with the header.
                Dim streamDownload As System.IO.StreamReader
                Dim strCallPrintStatement As String = Nothing

                ' Names of 16 characters or more are cut to their first 15, so a 20-character name
                ' keeps 15 and a 15-character name is unchanged.
                If strFontName.Length >= 16 Then
                    strFontName = strFontName.Substring(0, 15)
                End If

                ' SIZE must equal the number of font bytes appended after the CRLF. It comes from
                ' intFontFileSize, set in SelectedFontInfo, so the file must not change between
                ' selecting it and downloading it.
                strCallPrintStatement = Chr(27) & "%-12345X" & _
                                        "@PJL FSDOWNLOAD " & _
                                        "FORMAT:BINARY " & _
                                        "SIZE = " & intFontFileSize & " " & _
                                        "TYPE = 5 " & _
                                        "NAME=" & Chr(34) & "0:" & strFontName & "=" & _
                                        txtTypefaceID.Text & ".ttf" & Chr(34) & vbCrLf

                ' For font "ArialBlack" and ID "12", the header above names the file
                ' "0:ArialBlack=12.ttf". The whole font file is read into memory and appended
                ' after that header.
                streamDownload = New StreamReader(strFontPath & "\" & strFontFileName, System.Text.Encoding.GetEncoding("windows-1250"))
                Try
                    strPrintData = strCallPrintStatement & streamDownload.ReadToEnd

                    ' Only "USB" and "TCP/IP" send anything here. Any other type skips the send,
                    ' but the lists are still re-queried.
                    If strConnectivityType = "USB" Then
                        SendToPrinterViaUSB()
                    ElseIf strConnectivityType = "TCP/IP" Then
                        SendToPrinterViaNetwork()
                    End If
                Finally
                    ' Closing in Finally releases the font file even if the send throws.
                    streamDownload.Close()
                    streamDownload.Dispose()
                End Try
                strCallPrintStatement = Nothing

                ' The refresh makes the new typeface show up in the resident list, so a later
                ' download with the same ID is refused.
                GetPrinterFonts()
                GetPrinterDownloadedFonts()

                ' Clearing the ID fires TextChanged, which disables the download button again.
                txtTypefaceID.Text = ""
                pw.Dispose()
                pw = Nothing
            Catch ex As Exception
                pw.Dispose()
                pw = Nothing
                Me.WriteMessage("Error", "DownloadedFont: " & ex.Message, ex.StackTrace)
                MessageBox.Show("Downloaded Font: " & ex.Message, Me.Text)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' One-way send to port 9100; no reply is read. It encodes strPrintData with windows-1250,
    ''' matching the reader used for the font file. strPrintData is emptied on every exit. Errors
    ''' are logged before they are rethrown.
    ''' </summary>
    Private Sub SendToPrinterViaNetwork()
        Dim client As New Net.Sockets.TcpClient
        Try
            If strPrintData IsNot Nothing Then
                'Put the data ready to send
                Dim printData As Byte() = System.Text.Encoding.GetEncoding("windows-1250").GetBytes(strPrintData)

                'Parse the str into an IPAddress.
                Dim iPAddress As System.Net.IPAddress = System.Net.IPAddress.Parse(TCPIPAddress)

                ' Only the send timeout is set, because this method never reads from the printer.
                client.SendTimeout = "2000" 'Set the timeout to 2 seconds if there is no response

                client.Connect(iPAddress, 9100)

                Dim printerstream As System.Net.Sockets.NetworkStream = client.GetStream
                ' Only CanWrite is checked here, because this method never reads.
                If printerstream.CanWrite Then
                    Dim sendData As Byte() = printData
                    printerstream.Write(sendData, 0, sendData.Length)
                Else
                    If (Not printerstream.CanRead) Then
                        MessageBox.Show("Cannot not write data to this stream.", Me.Text)
                        client.Close()
                    Else
                        If (Not printerstream.CanWrite) Then
                            MessageBox.Show("Cannot read data from this stream.", Me.Text)
                            client.Close()
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            Me.WriteMessage("Error", "SendFontToPrinterViaTCPIP: " & ex.Message, ex.StackTrace)
            client.Close()
            strPrintData = ""
            Throw ex
        Finally
            client.Close()
            strPrintData = ""
        End Try
    End Sub

    Private Sub SendToPrinterViaUSB()
        ' Opens the USB handle, writes the whole payload and closes the handle, with 250 ms pauses
        ' between the steps. strPrintData is cleared on success and on failure, and errors are
        ' logged and rethrown.
        Try
            'Write data to the Printer
            Dim printData As Byte() = System.Text.Encoding.GetEncoding("windows-1250").GetBytes(strPrintData)

            usbConn.OpenUSBdevicehandle(strUSBHandle)
            System.Threading.Thread.Sleep(250)
            usbConn.OpenUSBdeviceWrite(printData, printData.Length)
            System.Threading.Thread.Sleep(250)
            usbConn.CloseUSBdevice()

            strPrintData = Nothing
        Catch ex As Exception
            Me.WriteMessage("Error", "SendFontToPrinterViaUSB: " & ex.Message, ex.StackTrace)
            strPrintData = Nothing
            Throw ex
        End Try
    End Sub

    'The following method handles the received data
    Private Sub OnUSBDataReceived(ByVal DataString As String) Handles usbConn.USBDataReceived
        ' Raised by usbConn during a read. The string is stored as it arrives, and the USB query
        ' methods trim it and strip NULs themselves.
        USBDataRead = DataString 'Read data back from printer
    End Sub
End Class
