<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrintFile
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrintFile))
        Me.btnClose = New System.Windows.Forms.Button
        Me.txtSelectedPrintFile = New System.Windows.Forms.TextBox
        Me.btnSelectFile = New System.Windows.Forms.Button
        Me.btnSendToPrinter = New System.Windows.Forms.Button
        Me.lblInstructions = New System.Windows.Forms.Label
        Me.lblFileName = New System.Windows.Forms.Label
        Me.lblFileSize = New System.Windows.Forms.Label
        Me.lblBytesSent = New System.Windows.Forms.Label
        Me.lblFileNameData = New System.Windows.Forms.Label
        Me.lblFileSizeData = New System.Windows.Forms.Label
        Me.lblBytesSentData = New System.Windows.Forms.Label
        Me.pbSendFileToPrinter = New System.Windows.Forms.ProgressBar
        Me.ofdPrintFile = New System.Windows.Forms.OpenFileDialog
        Me.lblConnectivityType = New System.Windows.Forms.Label
        Me.lblConnectivityStatus = New System.Windows.Forms.Label
        Me.lblConnectivityTypeData = New System.Windows.Forms.Label
        Me.lblConnectivityStatusData = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(362, 327)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'txtSelectedPrintFile
        '
        Me.txtSelectedPrintFile.Location = New System.Drawing.Point(53, 163)
        Me.txtSelectedPrintFile.Name = "txtSelectedPrintFile"
        Me.txtSelectedPrintFile.Size = New System.Drawing.Size(340, 20)
        Me.txtSelectedPrintFile.TabIndex = 1
        '
        'btnSelectFile
        '
        Me.btnSelectFile.Enabled = False
        Me.btnSelectFile.Location = New System.Drawing.Point(53, 189)
        Me.btnSelectFile.Name = "btnSelectFile"
        Me.btnSelectFile.Size = New System.Drawing.Size(75, 23)
        Me.btnSelectFile.TabIndex = 2
        Me.btnSelectFile.Text = "Select File"
        Me.btnSelectFile.UseVisualStyleBackColor = True
        '
        'btnSendToPrinter
        '
        Me.btnSendToPrinter.Enabled = False
        Me.btnSendToPrinter.Location = New System.Drawing.Point(293, 189)
        Me.btnSendToPrinter.Name = "btnSendToPrinter"
        Me.btnSendToPrinter.Size = New System.Drawing.Size(100, 23)
        Me.btnSendToPrinter.TabIndex = 3
        Me.btnSendToPrinter.Text = "Send to Printer"
        Me.btnSendToPrinter.UseVisualStyleBackColor = True
        '
        'lblInstructions
        '
        Me.lblInstructions.BackColor = System.Drawing.Color.Transparent
        Me.lblInstructions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInstructions.ForeColor = System.Drawing.Color.White
        Me.lblInstructions.Location = New System.Drawing.Point(30, 9)
        Me.lblInstructions.Name = "lblInstructions"
        Me.lblInstructions.Size = New System.Drawing.Size(398, 100)
        Me.lblInstructions.TabIndex = 4
        Me.lblInstructions.Text = resources.GetString("lblInstructions.Text")
        '
        'lblFileName
        '
        Me.lblFileName.BackColor = System.Drawing.Color.Transparent
        Me.lblFileName.ForeColor = System.Drawing.Color.White
        Me.lblFileName.Location = New System.Drawing.Point(50, 232)
        Me.lblFileName.Name = "lblFileName"
        Me.lblFileName.Size = New System.Drawing.Size(67, 13)
        Me.lblFileName.TabIndex = 5
        Me.lblFileName.Text = "File Name:"
        '
        'lblFileSize
        '
        Me.lblFileSize.BackColor = System.Drawing.Color.Transparent
        Me.lblFileSize.ForeColor = System.Drawing.Color.White
        Me.lblFileSize.Location = New System.Drawing.Point(50, 261)
        Me.lblFileSize.Name = "lblFileSize"
        Me.lblFileSize.Size = New System.Drawing.Size(67, 13)
        Me.lblFileSize.TabIndex = 6
        Me.lblFileSize.Text = "File Size:"
        '
        'lblBytesSent
        '
        Me.lblBytesSent.BackColor = System.Drawing.Color.Transparent
        Me.lblBytesSent.ForeColor = System.Drawing.Color.White
        Me.lblBytesSent.Location = New System.Drawing.Point(50, 292)
        Me.lblBytesSent.Name = "lblBytesSent"
        Me.lblBytesSent.Size = New System.Drawing.Size(67, 13)
        Me.lblBytesSent.TabIndex = 7
        Me.lblBytesSent.Text = "Bytes Sent:"
        '
        'lblFileNameData
        '
        Me.lblFileNameData.BackColor = System.Drawing.Color.Transparent
        Me.lblFileNameData.ForeColor = System.Drawing.Color.White
        Me.lblFileNameData.Location = New System.Drawing.Point(134, 232)
        Me.lblFileNameData.Name = "lblFileNameData"
        Me.lblFileNameData.Size = New System.Drawing.Size(259, 13)
        Me.lblFileNameData.TabIndex = 8
        Me.lblFileNameData.Text = "File Name"
        '
        'lblFileSizeData
        '
        Me.lblFileSizeData.BackColor = System.Drawing.Color.Transparent
        Me.lblFileSizeData.ForeColor = System.Drawing.Color.White
        Me.lblFileSizeData.Location = New System.Drawing.Point(134, 261)
        Me.lblFileSizeData.Name = "lblFileSizeData"
        Me.lblFileSizeData.Size = New System.Drawing.Size(259, 13)
        Me.lblFileSizeData.TabIndex = 9
        Me.lblFileSizeData.Text = "0 KB"
        '
        'lblBytesSentData
        '
        Me.lblBytesSentData.BackColor = System.Drawing.Color.Transparent
        Me.lblBytesSentData.ForeColor = System.Drawing.Color.White
        Me.lblBytesSentData.Location = New System.Drawing.Point(134, 292)
        Me.lblBytesSentData.Name = "lblBytesSentData"
        Me.lblBytesSentData.Size = New System.Drawing.Size(259, 13)
        Me.lblBytesSentData.TabIndex = 10
        Me.lblBytesSentData.Text = "0 B"
        '
        'pbSendFileToPrinter
        '
        Me.pbSendFileToPrinter.Location = New System.Drawing.Point(53, 160)
        Me.pbSendFileToPrinter.Name = "pbSendFileToPrinter"
        Me.pbSendFileToPrinter.Size = New System.Drawing.Size(340, 23)
        Me.pbSendFileToPrinter.TabIndex = 11
        Me.pbSendFileToPrinter.Visible = False
        '
        'lblConnectivityType
        '
        Me.lblConnectivityType.BackColor = System.Drawing.Color.Transparent
        Me.lblConnectivityType.ForeColor = System.Drawing.Color.White
        Me.lblConnectivityType.Location = New System.Drawing.Point(50, 134)
        Me.lblConnectivityType.Name = "lblConnectivityType"
        Me.lblConnectivityType.Size = New System.Drawing.Size(111, 13)
        Me.lblConnectivityType.TabIndex = 13
        Me.lblConnectivityType.Text = "Connectivity Type:"
        '
        'lblConnectivityStatus
        '
        Me.lblConnectivityStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblConnectivityStatus.ForeColor = System.Drawing.Color.White
        Me.lblConnectivityStatus.Location = New System.Drawing.Point(50, 114)
        Me.lblConnectivityStatus.Name = "lblConnectivityStatus"
        Me.lblConnectivityStatus.Size = New System.Drawing.Size(111, 13)
        Me.lblConnectivityStatus.TabIndex = 12
        Me.lblConnectivityStatus.Text = "Connectivity Status:"
        '
        'lblConnectivityTypeData
        '
        Me.lblConnectivityTypeData.BackColor = System.Drawing.Color.Transparent
        Me.lblConnectivityTypeData.ForeColor = System.Drawing.Color.White
        Me.lblConnectivityTypeData.Location = New System.Drawing.Point(167, 134)
        Me.lblConnectivityTypeData.Name = "lblConnectivityTypeData"
        Me.lblConnectivityTypeData.Size = New System.Drawing.Size(111, 13)
        Me.lblConnectivityTypeData.TabIndex = 15
        Me.lblConnectivityTypeData.Text = "None"
        '
        'lblConnectivityStatusData
        '
        Me.lblConnectivityStatusData.BackColor = System.Drawing.Color.Transparent
        Me.lblConnectivityStatusData.ForeColor = System.Drawing.Color.White
        Me.lblConnectivityStatusData.Location = New System.Drawing.Point(167, 114)
        Me.lblConnectivityStatusData.Name = "lblConnectivityStatusData"
        Me.lblConnectivityStatusData.Size = New System.Drawing.Size(111, 13)
        Me.lblConnectivityStatusData.TabIndex = 14
        Me.lblConnectivityStatusData.Text = "Disconnected"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(123, 323)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 0)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Click here to upgrade the printer software."
        '
        'frmPrintFile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.background
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(449, 362)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblConnectivityTypeData)
        Me.Controls.Add(Me.lblConnectivityStatusData)
        Me.Controls.Add(Me.lblConnectivityType)
        Me.Controls.Add(Me.lblConnectivityStatus)
        Me.Controls.Add(Me.txtSelectedPrintFile)
        Me.Controls.Add(Me.pbSendFileToPrinter)
        Me.Controls.Add(Me.lblBytesSentData)
        Me.Controls.Add(Me.lblFileSizeData)
        Me.Controls.Add(Me.lblFileNameData)
        Me.Controls.Add(Me.lblBytesSent)
        Me.Controls.Add(Me.lblFileSize)
        Me.Controls.Add(Me.lblFileName)
        Me.Controls.Add(Me.lblInstructions)
        Me.Controls.Add(Me.btnSendToPrinter)
        Me.Controls.Add(Me.btnSelectFile)
        Me.Controls.Add(Me.btnClose)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPrintFile"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Print File"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents txtSelectedPrintFile As System.Windows.Forms.TextBox
    Friend WithEvents btnSelectFile As System.Windows.Forms.Button
    Friend WithEvents btnSendToPrinter As System.Windows.Forms.Button
    Friend WithEvents lblInstructions As System.Windows.Forms.Label
    Friend WithEvents lblFileName As System.Windows.Forms.Label
    Friend WithEvents lblFileSize As System.Windows.Forms.Label
    Friend WithEvents lblBytesSent As System.Windows.Forms.Label
    Friend WithEvents lblFileNameData As System.Windows.Forms.Label
    Friend WithEvents lblFileSizeData As System.Windows.Forms.Label
    Friend WithEvents lblBytesSentData As System.Windows.Forms.Label
    Friend WithEvents pbSendFileToPrinter As System.Windows.Forms.ProgressBar
    Friend WithEvents ofdPrintFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents lblConnectivityType As System.Windows.Forms.Label
    Friend WithEvents lblConnectivityStatus As System.Windows.Forms.Label
    Friend WithEvents lblConnectivityTypeData As System.Windows.Forms.Label
    Friend WithEvents lblConnectivityStatusData As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
