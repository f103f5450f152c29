<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAppUpdate
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblNewVersionData = New System.Windows.Forms.Label
        Me.lblCurrentVersionData = New System.Windows.Forms.Label
        Me.lblNewVersion = New System.Windows.Forms.Label
        Me.lblCurrentVersion = New System.Windows.Forms.Label
        Me.btnUpdate = New System.Windows.Forms.Button
        Me.btnDownload = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.fbdAppUpdate = New System.Windows.Forms.FolderBrowserDialog
        Me.lblVersionData = New System.Windows.Forms.Label
        Me.lblDownloadNewVersion = New System.Windows.Forms.Label
        Me.lblUpdateNewVersion = New System.Windows.Forms.Label
        Me.PanelNoUpdate = New System.Windows.Forms.Panel
        Me.lblNoUpdateCurrentVersion = New System.Windows.Forms.Label
        Me.pbAutoUpdateCheck = New System.Windows.Forms.PictureBox
        Me.lblNoUpdate = New System.Windows.Forms.Label
        Me.PanelUpdateAvailable = New System.Windows.Forms.Panel
        Me.pbUpdateAvailable = New System.Windows.Forms.PictureBox
        Me.PanelDownloadProgress = New System.Windows.Forms.Panel
        Me.lblDownloadComplete = New System.Windows.Forms.Label
        Me.pbDownloadProgress = New System.Windows.Forms.ProgressBar
        Me.lblDownloadProgress = New System.Windows.Forms.Label
        Me.PanelNoConnection = New System.Windows.Forms.Panel
        Me.lblNoConnection = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PanelNoUpdate.SuspendLayout()
        CType(Me.pbAutoUpdateCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelUpdateAvailable.SuspendLayout()
        CType(Me.pbUpdateAvailable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelDownloadProgress.SuspendLayout()
        Me.PanelNoConnection.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblNewVersionData
        '
        Me.lblNewVersionData.BackColor = System.Drawing.Color.Transparent
        Me.lblNewVersionData.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewVersionData.ForeColor = System.Drawing.Color.White
        Me.lblNewVersionData.Location = New System.Drawing.Point(176, 79)
        Me.lblNewVersionData.Name = "lblNewVersionData"
        Me.lblNewVersionData.Size = New System.Drawing.Size(158, 18)
        Me.lblNewVersionData.TabIndex = 22
        Me.lblNewVersionData.Text = "xxxx"
        '
        'lblCurrentVersionData
        '
        Me.lblCurrentVersionData.BackColor = System.Drawing.Color.Transparent
        Me.lblCurrentVersionData.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentVersionData.ForeColor = System.Drawing.Color.White
        Me.lblCurrentVersionData.Location = New System.Drawing.Point(176, 55)
        Me.lblCurrentVersionData.Name = "lblCurrentVersionData"
        Me.lblCurrentVersionData.Size = New System.Drawing.Size(158, 18)
        Me.lblCurrentVersionData.TabIndex = 21
        Me.lblCurrentVersionData.Text = "xxxx"
        '
        'lblNewVersion
        '
        Me.lblNewVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblNewVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewVersion.ForeColor = System.Drawing.Color.White
        Me.lblNewVersion.Location = New System.Drawing.Point(31, 79)
        Me.lblNewVersion.Name = "lblNewVersion"
        Me.lblNewVersion.Size = New System.Drawing.Size(124, 18)
        Me.lblNewVersion.TabIndex = 20
        Me.lblNewVersion.Text = "New Version:"
        '
        'lblCurrentVersion
        '
        Me.lblCurrentVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblCurrentVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentVersion.ForeColor = System.Drawing.Color.White
        Me.lblCurrentVersion.Location = New System.Drawing.Point(31, 55)
        Me.lblCurrentVersion.Name = "lblCurrentVersion"
        Me.lblCurrentVersion.Size = New System.Drawing.Size(124, 18)
        Me.lblCurrentVersion.TabIndex = 19
        Me.lblCurrentVersion.Text = "Current Version:"
        '
        'btnUpdate
        '
        Me.btnUpdate.BackColor = System.Drawing.SystemColors.Control
        Me.btnUpdate.FlatAppearance.BorderColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.btnUpdate.FlatAppearance.BorderSize = 2
        Me.btnUpdate.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.btnUpdate.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.InactiveCaption
        Me.btnUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdate.ForeColor = System.Drawing.Color.Black
        Me.btnUpdate.Location = New System.Drawing.Point(34, 183)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(121, 40)
        Me.btnUpdate.TabIndex = 18
        Me.btnUpdate.Text = "UPDATE"
        Me.btnUpdate.UseVisualStyleBackColor = False
        '
        'btnDownload
        '
        Me.btnDownload.BackColor = System.Drawing.SystemColors.Control
        Me.btnDownload.FlatAppearance.BorderColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.btnDownload.FlatAppearance.BorderSize = 2
        Me.btnDownload.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.btnDownload.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.InactiveCaption
        Me.btnDownload.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDownload.ForeColor = System.Drawing.Color.Black
        Me.btnDownload.Location = New System.Drawing.Point(34, 120)
        Me.btnDownload.Name = "btnDownload"
        Me.btnDownload.Size = New System.Drawing.Size(121, 40)
        Me.btnDownload.TabIndex = 15
        Me.btnDownload.Text = "Download"
        Me.btnDownload.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(289, 311)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(90, 32)
        Me.btnCancel.TabIndex = 12
        Me.btnCancel.Text = "Close"
        '
        'fbdAppUpdate
        '
        Me.fbdAppUpdate.Description = "Please select the folder in which you'd like to save the new application version" & _
            "."
        Me.fbdAppUpdate.RootFolder = System.Environment.SpecialFolder.MyComputer
        '
        'lblVersionData
        '
        Me.lblVersionData.BackColor = System.Drawing.Color.Transparent
        Me.lblVersionData.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersionData.ForeColor = System.Drawing.Color.White
        Me.lblVersionData.Location = New System.Drawing.Point(11, 16)
        Me.lblVersionData.Name = "lblVersionData"
        Me.lblVersionData.Size = New System.Drawing.Size(618, 24)
        Me.lblVersionData.TabIndex = 23
        Me.lblVersionData.Text = "There is a new version available."
        Me.lblVersionData.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblDownloadNewVersion
        '
        Me.lblDownloadNewVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblDownloadNewVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDownloadNewVersion.ForeColor = System.Drawing.Color.White
        Me.lblDownloadNewVersion.Location = New System.Drawing.Point(176, 126)
        Me.lblDownloadNewVersion.Name = "lblDownloadNewVersion"
        Me.lblDownloadNewVersion.Size = New System.Drawing.Size(158, 34)
        Me.lblDownloadNewVersion.TabIndex = 24
        Me.lblDownloadNewVersion.Text = "Download new version for later installation."
        '
        'lblUpdateNewVersion
        '
        Me.lblUpdateNewVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblUpdateNewVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUpdateNewVersion.ForeColor = System.Drawing.Color.White
        Me.lblUpdateNewVersion.Location = New System.Drawing.Point(176, 189)
        Me.lblUpdateNewVersion.Name = "lblUpdateNewVersion"
        Me.lblUpdateNewVersion.Size = New System.Drawing.Size(158, 34)
        Me.lblUpdateNewVersion.TabIndex = 25
        Me.lblUpdateNewVersion.Text = "Download and update to the new version."
        '
        'PanelNoUpdate
        '
        Me.PanelNoUpdate.BackColor = System.Drawing.Color.Transparent
        Me.PanelNoUpdate.Controls.Add(Me.lblNoUpdateCurrentVersion)
        Me.PanelNoUpdate.Controls.Add(Me.pbAutoUpdateCheck)
        Me.PanelNoUpdate.Controls.Add(Me.lblNoUpdate)
        Me.PanelNoUpdate.Location = New System.Drawing.Point(12, 12)
        Me.PanelNoUpdate.Name = "PanelNoUpdate"
        Me.PanelNoUpdate.Size = New System.Drawing.Size(650, 275)
        Me.PanelNoUpdate.TabIndex = 26
        Me.PanelNoUpdate.Visible = False
        '
        'lblNoUpdateCurrentVersion
        '
        Me.lblNoUpdateCurrentVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoUpdateCurrentVersion.ForeColor = System.Drawing.Color.White
        Me.lblNoUpdateCurrentVersion.Location = New System.Drawing.Point(7, 240)
        Me.lblNoUpdateCurrentVersion.Name = "lblNoUpdateCurrentVersion"
        Me.lblNoUpdateCurrentVersion.Size = New System.Drawing.Size(640, 23)
        Me.lblNoUpdateCurrentVersion.TabIndex = 2
        Me.lblNoUpdateCurrentVersion.Text = "Current Version:  "
        Me.lblNoUpdateCurrentVersion.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pbAutoUpdateCheck
        '
        Me.pbAutoUpdateCheck.Image = My.Resources.Resources.AutoUpdateCheck
        Me.pbAutoUpdateCheck.InitialImage = Nothing
        Me.pbAutoUpdateCheck.Location = New System.Drawing.Point(244, 64)
        Me.pbAutoUpdateCheck.Name = "pbAutoUpdateCheck"
        Me.pbAutoUpdateCheck.Size = New System.Drawing.Size(154, 154)
        Me.pbAutoUpdateCheck.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbAutoUpdateCheck.TabIndex = 1
        Me.pbAutoUpdateCheck.TabStop = False
        '
        'lblNoUpdate
        '
        Me.lblNoUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoUpdate.ForeColor = System.Drawing.Color.White
        Me.lblNoUpdate.Location = New System.Drawing.Point(3, 19)
        Me.lblNoUpdate.Name = "lblNoUpdate"
        Me.lblNoUpdate.Size = New System.Drawing.Size(644, 23)
        Me.lblNoUpdate.TabIndex = 0
        Me.lblNoUpdate.Text = "Currently, there are no updates available."
        Me.lblNoUpdate.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PanelUpdateAvailable
        '
        Me.PanelUpdateAvailable.BackColor = System.Drawing.Color.Transparent
        Me.PanelUpdateAvailable.Controls.Add(Me.pbUpdateAvailable)
        Me.PanelUpdateAvailable.Controls.Add(Me.btnDownload)
        Me.PanelUpdateAvailable.Controls.Add(Me.btnUpdate)
        Me.PanelUpdateAvailable.Controls.Add(Me.lblNewVersionData)
        Me.PanelUpdateAvailable.Controls.Add(Me.lblUpdateNewVersion)
        Me.PanelUpdateAvailable.Controls.Add(Me.lblCurrentVersionData)
        Me.PanelUpdateAvailable.Controls.Add(Me.lblCurrentVersion)
        Me.PanelUpdateAvailable.Controls.Add(Me.lblVersionData)
        Me.PanelUpdateAvailable.Controls.Add(Me.lblDownloadNewVersion)
        Me.PanelUpdateAvailable.Controls.Add(Me.lblNewVersion)
        Me.PanelUpdateAvailable.Location = New System.Drawing.Point(12, 12)
        Me.PanelUpdateAvailable.Name = "PanelUpdateAvailable"
        Me.PanelUpdateAvailable.Size = New System.Drawing.Size(650, 275)
        Me.PanelUpdateAvailable.TabIndex = 0
        Me.PanelUpdateAvailable.Visible = False
        '
        'pbUpdateAvailable
        '
        Me.pbUpdateAvailable.Image = My.Resources.Resources.AutoUpdateDownload
        Me.pbUpdateAvailable.Location = New System.Drawing.Point(434, 64)
        Me.pbUpdateAvailable.Name = "pbUpdateAvailable"
        Me.pbUpdateAvailable.Size = New System.Drawing.Size(154, 154)
        Me.pbUpdateAvailable.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbUpdateAvailable.TabIndex = 26
        Me.pbUpdateAvailable.TabStop = False
        '
        'PanelDownloadProgress
        '
        Me.PanelDownloadProgress.BackColor = System.Drawing.Color.Transparent
        Me.PanelDownloadProgress.Controls.Add(Me.lblDownloadComplete)
        Me.PanelDownloadProgress.Controls.Add(Me.pbDownloadProgress)
        Me.PanelDownloadProgress.Controls.Add(Me.lblDownloadProgress)
        Me.PanelDownloadProgress.Location = New System.Drawing.Point(12, 12)
        Me.PanelDownloadProgress.Name = "PanelDownloadProgress"
        Me.PanelDownloadProgress.Size = New System.Drawing.Size(650, 275)
        Me.PanelDownloadProgress.TabIndex = 27
        Me.PanelDownloadProgress.Visible = False
        '
        'lblDownloadComplete
        '
        Me.lblDownloadComplete.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDownloadComplete.ForeColor = System.Drawing.Color.White
        Me.lblDownloadComplete.Location = New System.Drawing.Point(5, 182)
        Me.lblDownloadComplete.Name = "lblDownloadComplete"
        Me.lblDownloadComplete.Size = New System.Drawing.Size(640, 23)
        Me.lblDownloadComplete.TabIndex = 2
        Me.lblDownloadComplete.Text = "Download Complete!"
        Me.lblDownloadComplete.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblDownloadComplete.Visible = False
        '
        'pbDownloadProgress
        '
        Me.pbDownloadProgress.Location = New System.Drawing.Point(85, 91)
        Me.pbDownloadProgress.Name = "pbDownloadProgress"
        Me.pbDownloadProgress.Size = New System.Drawing.Size(480, 23)
        Me.pbDownloadProgress.Step = 1
        Me.pbDownloadProgress.TabIndex = 1
        '
        'lblDownloadProgress
        '
        Me.lblDownloadProgress.ForeColor = System.Drawing.Color.White
        Me.lblDownloadProgress.Location = New System.Drawing.Point(85, 73)
        Me.lblDownloadProgress.Name = "lblDownloadProgress"
        Me.lblDownloadProgress.Size = New System.Drawing.Size(480, 15)
        Me.lblDownloadProgress.TabIndex = 0
        Me.lblDownloadProgress.Text = "Downloaded 0% of 100%"
        '
        'PanelNoConnection
        '
        Me.PanelNoConnection.BackColor = System.Drawing.Color.Transparent
        Me.PanelNoConnection.Controls.Add(Me.lblNoConnection)
        Me.PanelNoConnection.Controls.Add(Me.PictureBox1)
        Me.PanelNoConnection.Location = New System.Drawing.Point(12, 12)
        Me.PanelNoConnection.Name = "PanelNoConnection"
        Me.PanelNoConnection.Size = New System.Drawing.Size(650, 275)
        Me.PanelNoConnection.TabIndex = 28
        Me.PanelNoConnection.Visible = False
        '
        'lblNoConnection
        '
        Me.lblNoConnection.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoConnection.ForeColor = System.Drawing.Color.White
        Me.lblNoConnection.Location = New System.Drawing.Point(253, 74)
        Me.lblNoConnection.Name = "lblNoConnection"
        Me.lblNoConnection.Size = New System.Drawing.Size(328, 127)
        Me.lblNoConnection.TabIndex = 1
        Me.lblNoConnection.Text = "We could not connect to the server.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Please check your internet connectivit" & _
            "y and try again." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Thank you."
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.AutoUpdateFailed
        Me.PictureBox1.Location = New System.Drawing.Point(70, 61)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(152, 152)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'frmAppUpdate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.background
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(677, 355)
        Me.Controls.Add(Me.PanelUpdateAvailable)
        Me.Controls.Add(Me.PanelNoUpdate)
        Me.Controls.Add(Me.PanelDownloadProgress)
        Me.Controls.Add(Me.PanelNoConnection)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAppUpdate"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Application Update Check"
        Me.PanelNoUpdate.ResumeLayout(False)
        CType(Me.pbAutoUpdateCheck, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelUpdateAvailable.ResumeLayout(False)
        CType(Me.pbUpdateAvailable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelDownloadProgress.ResumeLayout(False)
        Me.PanelNoConnection.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblNewVersionData As System.Windows.Forms.Label
    Friend WithEvents lblCurrentVersionData As System.Windows.Forms.Label
    Friend WithEvents lblNewVersion As System.Windows.Forms.Label
    Friend WithEvents lblCurrentVersion As System.Windows.Forms.Label
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents btnDownload As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lblVersionData As System.Windows.Forms.Label
    Friend WithEvents lblDownloadNewVersion As System.Windows.Forms.Label
    Friend WithEvents lblUpdateNewVersion As System.Windows.Forms.Label
    Friend WithEvents PanelNoUpdate As System.Windows.Forms.Panel
    Friend WithEvents PanelUpdateAvailable As System.Windows.Forms.Panel
    Friend WithEvents lblNoUpdate As System.Windows.Forms.Label
    Friend WithEvents pbAutoUpdateCheck As System.Windows.Forms.PictureBox
    Friend WithEvents lblNoUpdateCurrentVersion As System.Windows.Forms.Label
    Friend WithEvents pbUpdateAvailable As System.Windows.Forms.PictureBox
    Friend WithEvents PanelDownloadProgress As System.Windows.Forms.Panel
    Friend WithEvents pbDownloadProgress As System.Windows.Forms.ProgressBar
    Friend WithEvents lblDownloadProgress As System.Windows.Forms.Label
    Friend WithEvents lblDownloadComplete As System.Windows.Forms.Label
    Public WithEvents fbdAppUpdate As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents PanelNoConnection As System.Windows.Forms.Panel
    Friend WithEvents lblNoConnection As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
