' Shows the application's log file in a rich text box and lets the user reload it, save a copy as
' a text file, or attach it to an email to tech support. Each handler rebuilds the log path itself
' from the roaming application data folder, the company and app name resources, a LogFile
' subfolder and the log file name resource. Load, the Refresh button and the timer each reload the
' whole file as plain text and move the caret to the end. Form events and failures are recorded
' through WriteMessage.
Imports System.IO
Imports System.Net.Mail
Imports System.Environment
Imports System.Runtime.InteropServices

Public Class frmViewLogFile

#Region "Control Move Windows API Function Declarations..."
    ''' <summary>
    ''' LockWindowUpdate stops the given window from repainting until it is called again with a zero
    ''' handle; the timer uses it to hide the reload from view.
    ''' </summary>
    <DllImport("user32.dll")> _
    Public Shared Function LockWindowUpdate(ByVal hWndLock As IntPtr) As Boolean
    End Function
#End Region

    Private Sub frmViewLogFile_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Application.ProductName & " - View Log File"
        Me.Icon = My.Resources.Icon_Company
        WriteMessage("Informational", "View Log File Form Opened", "")

        'Update the Rich Textbox with the information contained within the Log File
        Dim strDirectory, strSubDirectory, strLogFile As String

        ' The resulting path is ApplicationData\<company>\<app>, and the subfolder string carries
        ' both of its slashes, giving ...\<app>\LogFile\<log name>.
        strDirectory = GetFolderPath(SpecialFolder.ApplicationData) & "\" & My.Resources.strCompanyName & "\" & My.Resources.strAppName
        strSubDirectory = "\LogFile\"
        strLogFile = My.Resources.strLogFileName

        If File.Exists(strDirectory & strSubDirectory & strLogFile) Then
            ' Loading as PlainText replaces whatever the box held with the raw file contents,
            ' without treating them as RTF.
            rtbViewLogFile.LoadFile(strDirectory & strSubDirectory & strLogFile, RichTextBoxStreamType.PlainText)
            rtbViewLogFile.Focus()
            ' The caret is placed after the last character so the newest log entries sit at the
            ' caret.
            rtbViewLogFile.SelectionStart = Len(rtbViewLogFile.Text) + 1
            strDirectory = Nothing
            strSubDirectory = Nothing
            strLogFile = Nothing
        Else
            ' When the file is missing, the box keeps its current contents, which is empty on
            ' first load.
            WriteMessage("Error", "Log File cannot be found.", "")
            MessageBox.Show("We are sorry, but the file cannot be found.", Me.Text)
        End If
    End Sub

    Private Sub frmViewLogFile_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The timer is stopped first so that no tick reloads the box while the form is closing.
        tmrRefresh.Enabled = False
        WriteMessage("Informational", "View Log File Form Closed", "")
    End Sub

    Private Sub frmViewLogFile_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

#Region "   WriteMessage Method..."
    ''' <summary>
    ''' A new logger is created for each call and given an empty fourth argument. A failure while
    ''' logging goes only to the debug output, so logging never interrupts the action that called
    ''' it.
    ''' </summary>
    Private Sub WriteMessage(ByVal TitleType As String, ByVal Message As String, ByVal StackTrace As String)
        Try
            Dim objErrorLogger As New clsErrorLogger
            objErrorLogger.WriteToErrorLog(TitleType, Message, StackTrace, "")
        Catch ex As Exception
            System.Diagnostics.Debug.WriteLine("WriteMessage: " & ex.Message)
        End Try
    End Sub
#End Region

#Region "   Button Events..."
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnSaveLogFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveLogFile.Click
        Try
            Dim fsFileStream As FileStream
            With sfdViewLogFile
                .InitialDirectory = GetFolderPath(SpecialFolder.MyComputer)
                ' The dialog suggests the log's own file name, saved as .txt.
                .FileName = My.Resources.strLogFileName
                .DefaultExt = "txt"
                .Filter = "Text File (*.txt)|*.txt"
                If .ShowDialog = DialogResult.OK Then
                    fsFileStream = Nothing

                    Dim fiTextFile As New FileInfo(.FileName)
                    Dim swStreamWriter As StreamWriter = Nothing
                    ' CreateText creates or overwrites the chosen file. It writes the text the box
                    ' currently shows, not a fresh read of the log.
                    swStreamWriter = fiTextFile.CreateText
                    Try
                        swStreamWriter.Write(rtbViewLogFile.Text)
                    Finally
                        ' Closing in Finally releases the file even if the write throws.
                        swStreamWriter.Close()
                    End Try
                    WriteMessage("Informational", "View Log File - File Successfully Saved", "")
                End If
                ' FileName is reset to a different default resource whether the user saved or
                ' cancelled.
                .FileName = My.Resources.strFileSaveDefFileName
            End With
        Catch ex As Exception
            ' Any failure, including from the dialog or file creation, is logged with its stack
            ' trace and shown to the user.
            WriteMessage("Error", "ViewLogFileSave: " & ex.Message, ex.StackTrace)
            MessageBox.Show(ex.Message, Me.Text)
        End Try
    End Sub

    Private Sub btnEmailLogFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEmailLogFile.Click
        Try
            Dim strSubDirectory, strDirectory, strLogFile, strTechSupportEmail As String

            strDirectory = GetFolderPath(SpecialFolder.ApplicationData) & "\" & My.Resources.strCompanyName & "\" & My.Resources.strAppName
            strSubDirectory = "\LogFile\"
            strLogFile = My.Resources.strLogFileName
            strTechSupportEmail = My.Resources.strTechSupportEmail

            Dim _sendMAPI As New SendEmailTo.MAPI

            ' The attachment is the same log path that the viewer reads, and the recipient is the
            ' tech support address resource.
            _sendMAPI.AddAttachment(strDirectory & strSubDirectory & strLogFile)
            _sendMAPI.AddRecipientTo(strTechSupportEmail)
            _sendMAPI.SendMailPopup("Log File To Send", "Attached is the Config Utility Log File.")
        Catch ex As Exception
            WriteMessage("Error", "ViewLogFileEmail: " & ex.Message, ex.StackTrace)
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    'Makes it easier to retrieve log updates while the textbox is viewable
    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        Dim strSubDirectory, strDirectory, strLogFile As String

        strDirectory = GetFolderPath(SpecialFolder.ApplicationData) & "\" & My.Resources.strCompanyName & "\" & My.Resources.strAppName
        strSubDirectory = "\LogFile\"
        strLogFile = My.Resources.strLogFileName
        If File.Exists(strDirectory & strSubDirectory & strLogFile) Then
            rtbViewLogFile.LoadFile(strDirectory & strSubDirectory & strLogFile, RichTextBoxStreamType.PlainText)
            rtbViewLogFile.Focus()
            rtbViewLogFile.SelectionStart = Len(rtbViewLogFile.Text) + 1
        Else
            WriteMessage("Error", "Log File cannot be found.", "")
            MessageBox.Show("We are sorry, but the screen cannont be refreshed due to the file cannot be found.", Me.Text)
        End If
    End Sub

    ''' <summary>
    ''' Unlike Load, this path does not call Focus, so a timed reload does not pull focus to the
    ''' box.
    ''' </summary>
    Private Sub tmrRefresh_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrRefresh.Tick
        Try
            'Lock the window and disable repaint event
            LockWindowUpdate(rtbViewLogFile.Handle)

            'Update the Rich Textbox with the information contained within the Log File
            Dim strSubDirectory, strDirectory, strLogFile As String

            strDirectory = GetFolderPath(SpecialFolder.ApplicationData) & "\" & My.Resources.strCompanyName & "\" & My.Resources.strAppName
            strSubDirectory = "\LogFile\"
            strLogFile = My.Resources.strLogFileName

            If File.Exists(strDirectory & strSubDirectory & strLogFile) Then
                rtbViewLogFile.LoadFile(strDirectory & strSubDirectory & strLogFile, RichTextBoxStreamType.PlainText)
                rtbViewLogFile.SelectionStart = Len(rtbViewLogFile.Text) + 1
                strDirectory = Nothing
                strSubDirectory = Nothing
                strLogFile = Nothing
            Else
                WriteMessage("Error", "Log File cannot be found.", "")
                ' The timer is stopped before the message box because the box keeps processing
                ' messages, and further ticks would otherwise open more dialogs.
                tmrRefresh.Enabled = False
                MessageBox.Show("We are sorry, but the screen cannont be refreshed due to the file cannot be found.", Me.Text)
            End If
        Finally
            ' Re-paint the window
            ' Unlock the Window updating, restores the updating ...
            LockWindowUpdate(IntPtr.Zero)
        End Try
    End Sub
#End Region

End Class
