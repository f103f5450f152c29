<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConnectNetwork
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConnectNetwork))
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.gbIPScan = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtEndScanIP = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnResetStartingIP = New System.Windows.Forms.Button()
        Me.ProgressBarIPScan = New System.Windows.Forms.ProgressBar()
        Me.txtStartScanIP = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnStartIPScan = New System.Windows.Forms.Button()
        Me.lbScannedIPs = New System.Windows.Forms.ListBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lblTCPIPReturnedData = New System.Windows.Forms.Label()
        Me.btnSendData = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtIPAddress = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblSettingsRFor = New System.Windows.Forms.Label()
        Me.btnConnectivityTCPIPHelp = New System.Windows.Forms.Button()
        Me.lblNetworkInstructions = New System.Windows.Forms.Label()
        Me.gbIPScan.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.btnCancel, "btnCancel")
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnUpdate
        '
        Me.btnUpdate.DialogResult = System.Windows.Forms.DialogResult.OK
        resources.ApplyResources(Me.btnUpdate, "btnUpdate")
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'gbIPScan
        '
        Me.gbIPScan.BackColor = System.Drawing.Color.Transparent
        Me.gbIPScan.Controls.Add(Me.Label6)
        Me.gbIPScan.Controls.Add(Me.Label5)
        Me.gbIPScan.Controls.Add(Me.txtEndScanIP)
        Me.gbIPScan.Controls.Add(Me.Label4)
        Me.gbIPScan.Controls.Add(Me.btnResetStartingIP)
        Me.gbIPScan.Controls.Add(Me.ProgressBarIPScan)
        Me.gbIPScan.Controls.Add(Me.txtStartScanIP)
        Me.gbIPScan.Controls.Add(Me.Label3)
        Me.gbIPScan.Controls.Add(Me.btnStartIPScan)
        Me.gbIPScan.Controls.Add(Me.lbScannedIPs)
        Me.gbIPScan.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.gbIPScan, "gbIPScan")
        Me.gbIPScan.Name = "gbIPScan"
        Me.gbIPScan.TabStop = False
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'txtEndScanIP
        '
        resources.ApplyResources(Me.txtEndScanIP, "txtEndScanIP")
        Me.txtEndScanIP.Name = "txtEndScanIP"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'btnResetStartingIP
        '
        Me.btnResetStartingIP.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.btnResetStartingIP, "btnResetStartingIP")
        Me.btnResetStartingIP.Name = "btnResetStartingIP"
        Me.ToolTip1.SetToolTip(Me.btnResetStartingIP, resources.GetString("btnResetStartingIP.ToolTip"))
        Me.btnResetStartingIP.UseVisualStyleBackColor = True
        '
        'ProgressBarIPScan
        '
        resources.ApplyResources(Me.ProgressBarIPScan, "ProgressBarIPScan")
        Me.ProgressBarIPScan.Maximum = 255
        Me.ProgressBarIPScan.Name = "ProgressBarIPScan"
        Me.ProgressBarIPScan.Step = 1
        '
        'txtStartScanIP
        '
        resources.ApplyResources(Me.txtStartScanIP, "txtStartScanIP")
        Me.txtStartScanIP.Name = "txtStartScanIP"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'btnStartIPScan
        '
        Me.btnStartIPScan.BackColor = System.Drawing.Color.White
        Me.btnStartIPScan.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.btnStartIPScan, "btnStartIPScan")
        Me.btnStartIPScan.Name = "btnStartIPScan"
        Me.btnStartIPScan.UseVisualStyleBackColor = True
        '
        'lbScannedIPs
        '
        Me.lbScannedIPs.FormattingEnabled = True
        resources.ApplyResources(Me.lbScannedIPs, "lbScannedIPs")
        Me.lbScannedIPs.Name = "lbScannedIPs"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.lblTCPIPReturnedData)
        Me.GroupBox1.Controls.Add(Me.btnSendData)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtIPAddress)
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'Button1
        '
        Me.Button1.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lblTCPIPReturnedData
        '
        Me.lblTCPIPReturnedData.BackColor = System.Drawing.Color.White
        Me.lblTCPIPReturnedData.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTCPIPReturnedData.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.lblTCPIPReturnedData, "lblTCPIPReturnedData")
        Me.lblTCPIPReturnedData.Name = "lblTCPIPReturnedData"
        '
        'btnSendData
        '
        Me.btnSendData.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.btnSendData, "btnSendData")
        Me.btnSendData.ForeColor = System.Drawing.Color.Black
        Me.btnSendData.Name = "btnSendData"
        Me.btnSendData.UseVisualStyleBackColor = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'txtIPAddress
        '
        resources.ApplyResources(Me.txtIPAddress, "txtIPAddress")
        Me.txtIPAddress.Name = "txtIPAddress"
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        '
        'lblSettingsRFor
        '
        Me.lblSettingsRFor.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lblSettingsRFor, "lblSettingsRFor")
        Me.lblSettingsRFor.ForeColor = System.Drawing.Color.White
        Me.lblSettingsRFor.Name = "lblSettingsRFor"
        '
        'btnConnectivityTCPIPHelp
        '
        resources.ApplyResources(Me.btnConnectivityTCPIPHelp, "btnConnectivityTCPIPHelp")
        Me.btnConnectivityTCPIPHelp.Name = "btnConnectivityTCPIPHelp"
        Me.btnConnectivityTCPIPHelp.UseVisualStyleBackColor = True
        '
        'lblNetworkInstructions
        '
        Me.lblNetworkInstructions.BackColor = System.Drawing.Color.Transparent
        Me.lblNetworkInstructions.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.lblNetworkInstructions, "lblNetworkInstructions")
        Me.lblNetworkInstructions.Name = "lblNetworkInstructions"
        '
        'frmConnectNetwork
        '
        Me.AcceptButton = Me.btnStartIPScan
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.background
        Me.Controls.Add(Me.lblNetworkInstructions)
        Me.Controls.Add(Me.btnConnectivityTCPIPHelp)
        Me.Controls.Add(Me.lblSettingsRFor)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.gbIPScan)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmConnectNetwork"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.gbIPScan.ResumeLayout(False)
        Me.gbIPScan.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents gbIPScan As System.Windows.Forms.GroupBox
    Friend WithEvents ProgressBarIPScan As System.Windows.Forms.ProgressBar
    Friend WithEvents txtStartScanIP As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnStartIPScan As System.Windows.Forms.Button
    Friend WithEvents lbScannedIPs As System.Windows.Forms.ListBox
    Friend WithEvents btnResetStartingIP As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblTCPIPReturnedData As System.Windows.Forms.Label
    Friend WithEvents btnSendData As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtIPAddress As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents txtEndScanIP As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblSettingsRFor As System.Windows.Forms.Label
    Friend WithEvents btnConnectivityTCPIPHelp As System.Windows.Forms.Button
    Friend WithEvents lblNetworkInstructions As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
