' Appends one error record to a log file under the user's application-data folder, then keeps the
' file small by moving it to a single backup once it grows past 2,000,000 bytes. Each record
' combines the caller's title, message and stack trace with the application version, an optional
' printer model, two version labels read from frmConfigUtil, and OS details from OSVersionInfo.
' Any exception raised while logging is shown in a message box rather than rethrown.
#Region " Imports "

Imports System.IO
Imports System.Windows.Forms

#End Region

''' <summary>
''' This class will log all the execption and error occured in the application.
''' </summary>
<CLSCompliant(True)> _
Public Class clsErrorLogger

#Region "WriteToErrorLog - Write error details to log file."
    Public Sub WriteToErrorLog(ByVal title As String, ByVal msg As String, ByVal stkTrace As String, _
                                Optional ByVal strSelectedPrinterModel As String = "")
        Dim objFS As FileStream
        Dim objSW As StreamWriter
        Dim strOSBitType, strAppDataPath, strLogFilePath, strLogFileName, _
        strBackupLogFileName, strOSPlatform, strOSVersion, strOSServicePack As String
        Dim fInfo As FileInfo

        Try

            'Check/create directory
            strAppDataPath = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & _
                        "\" & My.Resources.strCompanyName & "\" & My.Resources.strAppName
            strLogFilePath = "\LogFile\"
            strLogFileName = My.Resources.strLogFileName
            strBackupLogFileName = My.Resources.strLogFileNameBackup

            strOSPlatform = OSVersionInfo.Name & " " & OSVersionInfo.Edition

            ' Only the two listed values are mapped; any other value leaves strOSBitType unset, so
            ' the architecture line is written with nothing after the label.
            Select Case OSVersionInfo.OSBits.ToString
                Case "Bit32"
                    strOSBitType = "32 Bit"
                Case "Bit64"
                    strOSBitType = "64 Bit"
            End Select

            strOSVersion = OSVersionInfo.VersionString
            strOSServicePack = OSVersionInfo.ServicePack


            ' CreateDirectory also creates any missing parent folders, such as the company and
            ' application folders.
            If Not (Directory.Exists(strAppDataPath & strLogFilePath)) Then Directory.CreateDirectory(strAppDataPath & strLogFilePath)

            ' OpenOrCreate creates an empty log file when none exists and leaves an existing
            ' file's content as it is.
            objFS = New FileStream(strAppDataPath & strLogFilePath & strLogFileName, FileMode.OpenOrCreate, FileAccess.ReadWrite)
            objSW = New StreamWriter(objFS)
            objSW.Close()
            objFS.Close()

            'Open file to record errors in append mode 
            objFS = New FileStream(strAppDataPath & strLogFilePath & strLogFileName, FileMode.Append, FileAccess.Write)
            objSW = New StreamWriter(objFS)
            objSW.Write("Date/Time: " & DateTime.Now.ToString & vbNewLine)
            objSW.Write("Util Version: " & My.Application.Info.Version.ToString & vbNewLine)
            objSW.Write("Printer Model: " & strSelectedPrinterModel & vbNewLine)
            objSW.Write("Boot Version: " & frmConfigUtil.lblDashBoardInfoBootVersionData.Text & vbNewLine)
            objSW.Write("Firmware Version: " & frmConfigUtil.lblDashBoardInfoSoftwareVersionData.Text & vbNewLine)
            objSW.Write("OS Platform: " & strOSPlatform & vbNewLine)
            objSW.Write("OS Version: " & strOSVersion & vbNewLine)
            objSW.Write("OS Service Pack: " & strOSServicePack & vbNewLine)
            objSW.Write("OS Architecture: " & strOSBitType & vbNewLine)
            objSW.Write("Title: " & title & vbNewLine)
            objSW.Write("Message: " & msg & vbNewLine)
            objSW.Write("StackTrace: " & stkTrace & vbNewLine)


            ' A separator line marks the end of each record.
            objSW.Write("=============================================================================================================================" + vbNewLine)
            objSW.Close()
            objFS.Close()

            ' Check whether the file's size exceeds 2MB.
            If File.Exists(strAppDataPath & strLogFilePath & strLogFileName) Then
                fInfo = New FileInfo(strAppDataPath & strLogFilePath & strLogFileName)
            Else
                Exit Sub
            End If

            Dim lgFileWritten As Long = fInfo.Length

            'Move log file to backup
            If lgFileWritten > 2000000 Then

                ' File.Move throws if the destination already exists, so the old backup is deleted
                ' first. As a result, only one backup is ever kept.
                If File.Exists(strAppDataPath & strLogFilePath & strBackupLogFileName) Then
                    File.Delete(strAppDataPath & strLogFilePath & strBackupLogFileName)
                End If

                File.Move(strAppDataPath & strLogFilePath & strLogFileName, strAppDataPath & strLogFilePath & strBackupLogFileName)

            End If

        Catch ex As Exception
            ' The second argument of MessageBox.Show is the caption, so the stack trace appears in
            ' the title bar.
            MessageBox.Show(ex.Message, ex.StackTrace)
        End Try
    End Sub

#End Region

End Class
