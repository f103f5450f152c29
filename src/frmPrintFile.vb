' Sends the raw bytes of a user-chosen file to a printer, either over TCP port 9100 or through a
' USB device handle. The caller fills the public connectivity fields before the form loads, and
' Load uses them to decide whether a file can be picked. Picking a file shows its name and size
' and enables sending. The send click then dispatches on the connectivity type to one of two
' loops. Each loop reads 1024-byte chunks, writes them out, and updates the bytes-sent label, the
' progress bar and the percentage on the send button. Send failures are logged, the controls are
' restored, and the error is rethrown to the click handler, which shows it.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Public Class frmPrintFile
    ''' <summary>
    ''' Read by IPAddress.Parse in SendFileToNetwork, so it must hold a literal address; a host name
    ''' makes Parse throw, and the send fails.
    ''' </summary>
    Public TCPIPAddress As String
    ''' <summary>
    ''' Passed unchanged to usbConn.OpenUSBdevicehandle at the start of every USB send.
    ''' </summary>
    Public strUSBHandle As String
    Private strSerialPortDataReceived As String
    ''' <summary>
    ''' One connection object shared by all USB sends; SendFileToUSB opens and closes it around each
    ''' transfer.
    ''' </summary>
    Private WithEvents usbConn As New USBConnection
    ''' <summary>
    ''' Compared with "Connected" on load and with "Disconnected" on send; any other value disables
    ''' file selection on load but does not block a send.
    ''' </summary>
    Public strConnectivityStatus As String
    ''' <summary>
    ''' Matched exactly against "USB" and "TCP/IP" when sending; any other value, "Serial" included,
    ''' sends nothing and reports no error.
    ''' </summary>
    Public strConnectivityType As String
    Public strSTPrinterUpgradeUtilPath As String
    ''' <summary>
    ''' True only while a send method runs. Both send loops call Application.DoEvents, so a close
    ''' request can arrive mid-transfer, and FormClosing reads this flag to refuse it.
    ''' </summary>
    Private blnSending As Boolean = False

    Private Sub frmPrintFile_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Display application information as title of the form.
        Me.Text = Application.ProductName & " - Print File"
        'Display company icon on the form.
        Me.Icon = My.Resources.Icon_Company

        lblConnectivityStatusData.Text = strConnectivityStatus
        lblConnectivityTypeData.Text = strConnectivityType
        ' Only the exact string "Connected" enables file selection.
        If strConnectivityStatus = "Connected" Then
            btnSelectFile.Enabled = True
        Else
            btnSelectFile.Enabled = False
        End If
        ' {0} inserts a line break and {1} the upgrade utility's product name from resources.
        lblInstructions.Text = String.Format("1. Ensure that you have connectivity to a printer.{0}2. Click ""Select File"" button to select the print file you'd like to send to the printer.{0}3. Click the ""Send to Printer"" button to send the selected file to the printer.{0}{0}* To upgrade the printer software/firmware, look under the menu bar Utilities section for {1} (only available if installed).", vbCrLf, My.Resources.strUpgradeUtilityProductName)
    End Sub

    Private Sub frmPrintFile_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Cancelling here keeps the form and its controls alive while a send loop is still writing
        ' through them.
        If blnSending Then
            e.Cancel = True
            Exit Sub
        End If
        'Dispose of form itself.
        Dispose()
        'Set Form as active form.
        frmConfigUtil.TopLevel = True
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Clearing the text raises TextChanged, which disables the send button before the form
        ' closes.
        txtSelectedPrintFile.Text = ""
        Me.Close()
    End Sub

    ''' <summary>
    ''' Logger failures are swallowed to debug output, so calling this from a Catch block cannot
    ''' raise a second exception.
    ''' </summary>
    Private Sub WriteMessage(ByVal TitleType As String, ByVal Message As String, ByVal StackTrace As String)
        Try
            Dim elogger As New clsErrorLogger
            elogger.WriteToErrorLog(TitleType, Message, StackTrace, "")
        Catch ex As Exception
            System.Diagnostics.Debug.WriteLine("WriteMessage: " & ex.Message)
        End Try
    End Sub

    Private Sub txtSelectedPrintFile_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSelectedPrintFile.TextChanged
        Try
            ' Only the empty case is handled here; a non-empty path is set together with its
            ' button state by btnSelectFile_Click.
            If txtSelectedPrintFile.Text = "" Then
                btnSendToPrinter.Enabled = False
                txtSelectedPrintFile.RightToLeft = Windows.Forms.RightToLeft.No
                Me.btnSelectFile.Focus()
            End If
        Catch err As Exception
            MessageBox.Show("PrintFileTXTChanged: " & err.Message, Me.Text)
            WriteMessage("Error", "PrintFileTXTChanged: " & err.Message, err.StackTrace)
        End Try
    End Sub

    Private Sub btnSelectFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectFile.Click
        Try
            With ofdPrintFile
                ' The extension, filter and folder are set before each dialog and cleared
                ' afterwards, whether or not the user pressed OK.
                .DefaultExt = My.Resources.strFileSaveFilenameExtension
                .Filter = "All Print Job Files (*.stc;*.pcl;*.pjl;*.prn)|*.stc;*.pcl;*.pjl;*.prn|EldaNix Config File (*.stc)|*.stc|Printer Command Language File (*.pcl)|*.pcl|Printer Job Language File (*.pjl)|*.pjl|All Files (*.*)|*.*"
                .InitialDirectory = ""
                If .ShowDialog() = DialogResult.OK Then
                    Application.DoEvents()

                    ' Paths longer than 56 characters switch the box to right-to-left layout, and
                    ' shorter paths switch it back.
                    If .FileName.Length > 56 Then
                        txtSelectedPrintFile.RightToLeft = Windows.Forms.RightToLeft.Yes
                    Else
                        txtSelectedPrintFile.RightToLeft = Windows.Forms.RightToLeft.No
                    End If
                    txtSelectedPrintFile.Text = .FileName
                    btnSendToPrinter.Enabled = True
                    btnSendToPrinter.Focus()

                    'Now show file information.
                    Dim thisFile As New System.IO.FileInfo(.FileName)
                    lblFileNameData.Text = thisFile.Name
                    Dim FileSize As Long = thisFile.Length
                    ' Picks the largest unit the size reaches. For example, 1536 bytes is not
                    ' below 1024 but is below 1024^2, so it shows 1536/1024 as "1.50 KB".
                    If FileSize < 1024 Then
                        lblFileSizeData.Text = Format(FileSize, "##0 B")
                    ElseIf FileSize < 1024 ^ 2 Then
                        lblFileSizeData.Text = Format(CDbl(FileSize / 1024), "###,###,##0.00 KB")
                    ElseIf FileSize < 1024 ^ 3 Then
                        lblFileSizeData.Text = Format(CDbl(FileSize / 1024 ^ 2), "###,###,##0.00 MB")
                    ElseIf FileSize < 1024 ^ 4 Then
                        lblFileSizeData.Text = Format(CDbl(FileSize / 1024 ^ 3), "###,###,##0.00 GB")
                    Else
                        lblFileSizeData.Text = Format(CDbl(FileSize / 1024 ^ 4), "###,###,###,##0.00 TB")
                    End If
                    ' Resets the sent counter so a previous transfer's total is not shown against
                    ' the new file.
                    lblBytesSentData.Text = "0 B"
                End If
                .DefaultExt = ""
                .Filter = ""
                .InitialDirectory = ""
            End With
        Catch err As Exception
            MessageBox.Show("SelectedPrintFile: " & err.Message, Me.Text)
            WriteMessage("Error", "SelectedPrintFile: " & err.Message, err.StackTrace)
        Finally
        End Try
    End Sub

    Private Sub btnSendToPrinter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendToPrinter.Click
        Try
            ' Only "Disconnected" stops the send; every other status goes on to the file check.
            If strConnectivityStatus = "Disconnected" Then
                'There is no connectivity setup, so warn the user and exit the procedure.
                MessageBox.Show("We are sorry, but there is no connectivity set up to print.", Me.Text)
                Exit Sub
            Else
                ' The file is checked again at send time, because it may have been moved or
                ' deleted since it was selected.
                If IO.File.Exists(Me.txtSelectedPrintFile.Text) Then
                    Dim PleaseForm As New PleaseWait
                    Try
                        ' The flag is cleared on both the success path and the failure path, so
                        ' the form can be closed again after a failed send.
                        blnSending = True
                        Select Case strConnectivityType
                            Case "Serial"
                            Case "USB"
                                SendFileToUSB()
                            Case "TCP/IP"
                                SendFileToNetwork()
                        End Select
                        blnSending = False
                        With PleaseForm
                            .Dispose()
                        End With
                        PleaseForm = Nothing
                    Catch ex As Exception
                        blnSending = False
                        With PleaseForm
                            .Dispose()
                        End With
                        PleaseForm = Nothing
                        ' Rethrows to the outer Catch, which shows the message. The send methods
                        ' have already logged the error, so a failure is logged twice with
                        ' different prefixes.
                        Throw ex
                    End Try
                Else
                    MessageBox.Show("We are sorry, but there was no file available for the selected print option.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If
        Catch err As Exception
            MessageBox.Show("FileUpload: " & err.Message, Me.Text)
            WriteMessage("Error", "FileUpload: " & err.Message, err.StackTrace)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Opens the file, connects to port 9100 at TCPIPAddress, and streams the file in chunks.
    ''' Controls are disabled during the send and restored on both success and failure.
    ''' </summary>
    Public Sub SendFileToNetwork()
        Dim TCPIPv4Address As IPAddress
        Dim client As New TcpClient()
        Dim infileStream As IO.FileStream = Nothing
        Try
            Dim thisFile As New System.IO.FileInfo(Me.txtSelectedPrintFile.Text)
            Dim inbufStream As IO.BufferedStream
            Dim fileBytes() As Byte
            Dim numberBytesRead As Long = 0
            ' Starting at 1 lets the loop's second test pass on the first pass. The loop then ends
            ' when fileLength bytes have gone or Read returns 0.
            Dim numberBytesActuallyRead As Long = 1
            '1024 is the Chunk Size. The chunk size should always be a power of 2 (as large as 65,536=64k)
            Dim chunkSize As Long = 1024
            ' Byte count at which an extra DoEvents runs; it rises by 10000 each time it is
            ' passed.
            Dim interval As Long = 10000
            infileStream = thisFile.OpenRead
            Dim fileLength As Long
            fileLength = infileStream.Length
            ' An upper bound of chunkSize - 1 gives exactly 1024 elements.
            fileBytes = New Byte(chunkSize - 1) {}
            inbufStream = New BufferedStream(infileStream)
            Me.Cursor = Cursors.WaitCursor
            btnSendToPrinter.Enabled = False
            btnSelectFile.Enabled = False
            lblBytesSentData.Text = "0 B"
            TCPIPv4Address = Net.IPAddress.Parse(Me.TCPIPAddress)

            ' The string converts implicitly to 2000 milliseconds; it bounds each write, not the
            ' Connect call.
            client.SendTimeout = "2000"
            ' Create a socket connection with the specified server and port.
            client.Connect(TCPIPv4Address, 9100)

            ' The +1 keeps Maximum above zero for an empty file and keeps Value, which never
            ' exceeds fileLength, at or below Maximum.
            pbSendFileToPrinter.Maximum = fileLength + 1
            pbSendFileToPrinter.Visible = True
            Dim stream As NetworkStream = client.GetStream()
            If stream.CanWrite Then
                While numberBytesRead < fileLength And numberBytesActuallyRead > 0
                    numberBytesActuallyRead = inbufStream.Read(fileBytes, 0, fileBytes.Length)
                    numberBytesRead = numberBytesRead + numberBytesActuallyRead
                    ' Only the count actually read is written, so a short final chunk does not
                    ' resend stale bytes left from the previous chunk.
                    stream.Write(fileBytes, 0, numberBytesActuallyRead)
                    If numberBytesRead < 1024 Then
                        lblBytesSentData.Text = Format(numberBytesRead, "### B")
                    ElseIf numberBytesRead < 1024 ^ 2 Then
                        lblBytesSentData.Text = Format(CDbl(numberBytesRead / 1024), "###,###,##0.00 KB")
                    ElseIf numberBytesRead < 1024 ^ 3 Then
                        lblBytesSentData.Text = Format(CDbl(numberBytesRead / 1024 ^ 2), "###,###,##0.00 MB")
                    ElseIf numberBytesRead < 1024 ^ 4 Then
                        lblBytesSentData.Text = Format(CDbl(numberBytesRead / 1024 ^ 3), "###,###,##0.00 GB")
                    Else
                        lblBytesSentData.Text = Format(CDbl(numberBytesRead / 1024 ^ 4), "###,###,###,##0.00 TB")
                    End If
                    ' The loop runs on the UI thread, so the label is repainted explicitly rather
                    ' than waiting for the next message pump.
                    lblBytesSentData.Refresh()
                    pbSendFileToPrinter.Value = CInt(numberBytesRead)
                    UpdateProgressBarLabel()
                    ' For example, after the tenth chunk 10240 bytes exceeds 10000, so DoEvents
                    ' runs and interval becomes 20000. The next pump comes at 20480 bytes, roughly
                    ' every ten chunks.
                    If numberBytesRead > interval Then
                        Application.DoEvents()
                        interval = interval + 10000
                    End If
                End While
            ElseIf Not stream.CanWrite Then
                MessageBox.Show("Cannot write data from this stream.", Me.Text)
                client.Close()
            End If
            client.Close()
            pbSendFileToPrinter.Visible = False
            Me.Cursor = Cursors.Default
            btnSendToPrinter.Enabled = True
            btnSendToPrinter.Text = "Send to Printer"
            btnSelectFile.Enabled = True
            interval = Nothing
            fileLength = Nothing
            thisFile = Nothing
            ' The BufferedStream wraps this FileStream, so disposing it here releases the file
            ' handle.
            infileStream.Dispose()
            infileStream = Nothing
        Catch err As Exception
            ' Restores the cursor, buttons and progress bar before rethrowing, so the form is
            ' usable again after a failed send.
            WriteMessage("Error", "PrintFileTCPIP: " & err.Message, err.StackTrace)
            client.Close()
            If infileStream IsNot Nothing Then infileStream.Dispose()
            pbSendFileToPrinter.Visible = False
            Me.Cursor = Cursors.Default
            btnSendToPrinter.Text = "Send to Printer"
            btnSendToPrinter.Enabled = True
            btnSelectFile.Enabled = True
            Throw err
        End Try
    End Sub

    ''' <summary>
    ''' Same chunked loop as SendFileToNetwork, but it writes through usbConn and pauses 250 ms
    ''' after opening the handle and again before closing it.
    ''' </summary>
    Public Sub SendFileToUSB()
        Dim infileStream As IO.FileStream = Nothing
        ' Records whether the handle was opened, so the Catch block closes it only in that case.
        Dim blnUSBOpen As Boolean = False
        Try
            Dim thisFile As New System.IO.FileInfo(Me.txtSelectedPrintFile.Text)
            Dim inbufStream As IO.BufferedStream
            Dim fileBytes() As Byte
            Dim numberBytesRead As Long = 0
            Dim numberBytesActuallyRead As Long = 1
            '1024 is the Chunk Size. The chunk size should always be a power of 2 (as large as 65,536=64k)
            Dim chunkSize As Long = 1024
            Dim interval As Long = 10000
            infileStream = thisFile.OpenRead
            Dim fileLength As Long
            fileLength = infileStream.Length
            fileBytes = New Byte(chunkSize - 1) {}
            inbufStream = New BufferedStream(infileStream)
            Me.Cursor = Cursors.WaitCursor
            btnSendToPrinter.Enabled = False
            btnSelectFile.Enabled = False
            lblBytesSentData.Text = "0 B"
            pbSendFileToPrinter.Maximum = fileLength + 1
            pbSendFileToPrinter.Visible = True
            usbConn.OpenUSBdevicehandle(strUSBHandle)
            blnUSBOpen = True
            Application.DoEvents()
            ' This sleep and the one after the loop block the UI thread, adding 500 ms to every
            ' USB send.
            Thread.Sleep(250)
            Do While numberBytesRead < fileLength And numberBytesActuallyRead > 0
                numberBytesActuallyRead = inbufStream.Read(fileBytes, 0, fileBytes.Length)
                numberBytesRead = numberBytesRead + numberBytesActuallyRead
                ' The whole buffer is passed along with the count of valid bytes in it for this
                ' chunk.
                usbConn.OpenUSBdeviceWrite(fileBytes, numberBytesActuallyRead)
                ' Unlike the network loop, this pumps messages after every chunk, so the form
                ' stays responsive every 1024 bytes.
                Application.DoEvents()
                If numberBytesRead < 1024 Then
                    lblBytesSentData.Text = Format(numberBytesRead, "### B")
                ElseIf numberBytesRead < 1024 ^ 2 Then
                    lblBytesSentData.Text = Format(CDbl(numberBytesRead / 1024), "###,###,##0.00 KB")
                ElseIf numberBytesRead < 1024 ^ 3 Then
                    lblBytesSentData.Text = Format(CDbl(numberBytesRead / 1024 ^ 2), "###,###,##0.00 MB")
                ElseIf numberBytesRead < 1024 ^ 4 Then
                    lblBytesSentData.Text = Format(CDbl(numberBytesRead / 1024 ^ 3), "###,###,##0.00 GB")
                Else
                    lblBytesSentData.Text = Format(CDbl(numberBytesRead / 1024 ^ 4), "###,###,###,##0.00 TB")
                End If
                lblBytesSentData.Refresh()
                pbSendFileToPrinter.Value = CInt(numberBytesRead)
                UpdateProgressBarLabel()
                If numberBytesRead > interval Then
                    Application.DoEvents()
                    interval = interval + 10000
                End If
            Loop
            Thread.Sleep(250)
            usbConn.CloseUSBdevice()
            blnUSBOpen = False
            Application.DoEvents()
            pbSendFileToPrinter.Visible = False
            Me.Cursor = Cursors.Default
            btnSendToPrinter.Enabled = True
            btnSendToPrinter.Text = "Send to Printer"
            btnSelectFile.Enabled = True
            interval = Nothing
            fileLength = Nothing
            thisFile = Nothing
            infileStream.Dispose()
            infileStream = Nothing
        Catch ex As Exception
            WriteMessage("Error", "PrintFileUSB: " & ex.Message, ex.StackTrace)
            If blnUSBOpen Then usbConn.CloseUSBdevice()
            If infileStream IsNot Nothing Then infileStream.Dispose()
            pbSendFileToPrinter.Visible = False
            Me.Cursor = Cursors.Default
            btnSendToPrinter.Text = "Send to Printer"
            btnSendToPrinter.Enabled = True
            btnSelectFile.Enabled = True
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Shows Value/Maximum as a whole percentage on the send button. For a 2048-byte file, Maximum
    ''' is 2049, so halfway gives 1024/2049, which shows "50". At the end, 2048/2049 × 100 = 99.95,
    ''' which the "##0" format rounds to "100". The send methods restore the button's caption when
    ''' they finish.
    ''' </summary>
    Private Sub UpdateProgressBarLabel()
        Dim i, v As Double
        Dim s As String
        v = pbSendFileToPrinter.Value
        i = pbSendFileToPrinter.Maximum
        i = v / i
        v = i * 100
        s = Format(v, "##0")
        s = s & "% Processed"
        btnSendToPrinter.Text = s
    End Sub

End Class
