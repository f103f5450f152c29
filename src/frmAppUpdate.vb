Imports System.Net
Imports Microsoft.Win32
Imports System.Threading


''' <summary>
''' Checks for a newer version of the application and offers to save the new installer to a chosen
''' folder or to download it to the temp folder and run it. Load calls Web_update.Main, then
''' compares the text in strWebVersion with ProductVersion to choose the no-update, update-available
''' or no-connection panel; any exception shows the no-connection panel. Both download buttons
''' attach the same two handlers to the one shared WebClient and set CanCancel to False, which
''' blocks closing until the completion handler detaches the handlers and restores it. blAutoUpdate
''' tells the completion handler whether to launch the downloaded file and exit.
''' </summary>
Public Class frmAppUpdate

    ''' <summary>
    ''' While False, FormClosing cancels every close attempt, so the form stays open during a
    ''' download.
    ''' </summary>
    Private CanCancel As Boolean = True
    ''' <summary>
    ''' Set only by the Update path; read on completion to decide whether to run the downloaded
    ''' file.
    ''' </summary>
    Private blAutoUpdate As Boolean = False

    Public strWebVersion As String
    Private intCurrentVersion As Integer
    Private intWebVersion As Integer
    ''' <summary>
    ''' Handlers are added before each download and removed on completion, so repeated attempts do
    ''' not stack duplicate handlers.
    ''' </summary>
    Private webClient As New WebClient

    Private Sub frmAppUpdate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            Me.Icon = My.Resources.Icon_Company
            Web_update.Main()
            lblCurrentVersionData.Text = Application.ProductVersion
            lblNewVersionData.Text = strWebVersion

            'Eliminate the . and set to numeric
            intCurrentVersion = CInt(Application.ProductVersion.Replace(".", ""))
            ' If the version text has non-digit characters, CInt throws and the catch shows the
            ' no-connection panel.
            intWebVersion = CInt(lblNewVersionData.Text.Replace(".", ""))

            ' Version compares component by component, so 2.0 beats 1.10, whereas the digit-only
            ' integers would compare 20 against 110.
            If New Version(lblNewVersionData.Text) > New Version(Application.ProductVersion) Then
                PanelNoConnection.Visible = False
                PanelNoUpdate.Visible = False
                PanelUpdateAvailable.Visible = True
            Else
                PanelNoConnection.Visible = False
                PanelUpdateAvailable.Visible = False
                ' Appends to the label text; FormClosing resets it to the prefix so reopening the
                ' form does not repeat the version.
                lblNoUpdateCurrentVersion.Text &= Application.ProductVersion
                PanelNoUpdate.Visible = True
            End If

        Catch ex As Exception
            PanelNoConnection.Visible = True
        End Try

    End Sub

    Private Sub frmAppUpdate_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        If CanCancel = True Then
            lblNoUpdateCurrentVersion.Text = "Current Version:  "
            lblDownloadProgress.Visible = False
            Me.Dispose()
        Else
            ' Rejects the close while a download runs.
            e.Cancel = True
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDownload.Click

        Try
            Dim dRet As DialogResult = fbdAppUpdate.ShowDialog

            If dRet = DialogResult.OK Then
                PanelUpdateAvailable.Visible = False
                PanelDownloadProgress.Visible = True

                CanCancel = False
                btnCancel.Enabled = False

                AddHandler webClient.DownloadProgressChanged, AddressOf webClient_ProgressChanged
                AddHandler webClient.DownloadFileCompleted, AddressOf webClient_DownloadFileCompleted

                ' Saves the file into the chosen folder under the resource file name; this path
                ' never runs it.
                webClient.DownloadFileAsync(New Uri(Web_update.Downuri), fbdAppUpdate.SelectedPath.ToString & "\" & My.Resources.URIDownloadFileName)

            End If

        Catch ex As Exception
            CanCancel = True
            btnCancel.Enabled = True
            PanelUpdateAvailable.Visible = True
            PanelDownloadProgress.Visible = False

        End Try

    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click

        Try
            Dim drUpdateConfirm As DialogResult = MessageBox.Show("*** NOTE: Any configuration changes need to be saved or sent to the printer to avoid being lost." & vbCrLf & vbCrLf & _
                                                    "Are you sure you want to update your " & My.Resources.strAppName & "?", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            If drUpdateConfirm = Windows.Forms.DialogResult.Yes Then
                blAutoUpdate = True
                PanelUpdateAvailable.Visible = False
                PanelDownloadProgress.Visible = True

                CanCancel = False
                btnCancel.Enabled = False

                AddHandler webClient.DownloadProgressChanged, AddressOf webClient_ProgressChanged
                AddHandler webClient.DownloadFileCompleted, AddressOf webClient_DownloadFileCompleted

                ' Must match the path StartAutoUpdate rebuilds, or the launched file will not be
                ' the one just downloaded.
                webClient.DownloadFileAsync(New Uri(Web_update.Downuri), My.Computer.FileSystem.SpecialDirectories.Temp.ToString & "\" & My.Resources.URIDownloadFileName)

            End If

        Catch ex As Exception
            CanCancel = True
            btnCancel.Enabled = True
            blAutoUpdate = False
            PanelUpdateAvailable.Visible = True
            PanelDownloadProgress.Visible = False

        End Try

    End Sub

    Sub webClient_ProgressChanged(ByVal sender As Object, ByVal e As DownloadProgressChangedEventArgs)
        Dim dBytesDownloaded As Double = Double.Parse(e.BytesReceived.ToString)
        Dim dTotalBytesToDownload As Double = Double.Parse(e.TotalBytesToReceive.ToString)
        ' TotalBytesToReceive is -1 when the server sends no length, so skip the update rather
        ' than divide by it.
        If dTotalBytesToDownload <= 0 Then
            Return
        End If
        Dim dPercentage As Double = dBytesDownloaded / dTotalBytesToDownload * 100

        ' Truncates rather than rounds, e.g. 1023 of 1024 bytes gives 99.9 and shows 99.
        pbDownloadProgress.Value = Integer.Parse(Math.Truncate(dPercentage).ToString)
        lblDownloadProgress.Text = "Downloaded " & pbDownloadProgress.Value & "% of 100%"

    End Sub

    Sub webClient_DownloadFileCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

        RemoveHandler webClient.DownloadProgressChanged, AddressOf webClient_ProgressChanged
        RemoveHandler webClient.DownloadFileCompleted, AddressOf webClient_DownloadFileCompleted

        ' Restored before StartAutoUpdate calls Application.Exit, so FormClosing does not cancel
        ' that exit.
        CanCancel = True
        btnCancel.Enabled = True

        ' A failed or cancelled download returns the user to the update-available panel without
        ' running anything.
        If e.Error IsNot Nothing OrElse e.Cancelled Then
            blAutoUpdate = False
            PanelDownloadProgress.Visible = False
            PanelUpdateAvailable.Visible = True
            Return
        End If

        lblDownloadComplete.Visible = True

        If blAutoUpdate = True Then
            StartAutoUpdate()
        End If

    End Sub

    Private Sub StartAutoUpdate()
        ' Blocks the UI thread for one second before starting the downloaded file from the temp
        ' folder.
        Threading.Thread.Sleep(1000)
        Process.Start(My.Computer.FileSystem.SpecialDirectories.Temp.ToString & "\" & My.Resources.URIDownloadFileName)
        Application.Exit()

    End Sub

End Class
