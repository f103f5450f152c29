<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPingTest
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
        Me.txtIPAddress = New System.Windows.Forms.TextBox
        Me.lblIPAddress = New System.Windows.Forms.Label
        Me.btnPingSingle = New System.Windows.Forms.Button
        Me.txtPingReply = New System.Windows.Forms.TextBox
        Me.btnExit = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblIPAddressBeingPinged = New System.Windows.Forms.Label
        Me.lblIPAddressPinged = New System.Windows.Forms.Label
        Me.lblPingTestInstructions = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtIPAddress
        '
        Me.txtIPAddress.ForeColor = System.Drawing.Color.Red
        Me.txtIPAddress.Location = New System.Drawing.Point(121, 28)
        Me.txtIPAddress.Name = "txtIPAddress"
        Me.txtIPAddress.Size = New System.Drawing.Size(130, 20)
        Me.txtIPAddress.TabIndex = 0
        Me.txtIPAddress.Text = "xxx.xxx.xxx.xxx"
        '
        'lblIPAddress
        '
        Me.lblIPAddress.AutoSize = True
        Me.lblIPAddress.Location = New System.Drawing.Point(32, 31)
        Me.lblIPAddress.Name = "lblIPAddress"
        Me.lblIPAddress.Size = New System.Drawing.Size(61, 13)
        Me.lblIPAddress.TabIndex = 1
        Me.lblIPAddress.Text = "IP Address:"
        '
        'btnPingSingle
        '
        Me.btnPingSingle.Enabled = False
        Me.btnPingSingle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnPingSingle.Location = New System.Drawing.Point(257, 26)
        Me.btnPingSingle.Name = "btnPingSingle"
        Me.btnPingSingle.Size = New System.Drawing.Size(75, 23)
        Me.btnPingSingle.TabIndex = 2
        Me.btnPingSingle.Text = "Ping"
        Me.btnPingSingle.UseVisualStyleBackColor = True
        '
        'txtPingReply
        '
        Me.txtPingReply.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPingReply.Location = New System.Drawing.Point(12, 202)
        Me.txtPingReply.Multiline = True
        Me.txtPingReply.Name = "txtPingReply"
        Me.txtPingReply.ReadOnly = True
        Me.txtPingReply.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPingReply.Size = New System.Drawing.Size(405, 125)
        Me.txtPingReply.TabIndex = 3
        '
        'btnExit
        '
        Me.btnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExit.Location = New System.Drawing.Point(335, 347)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(80, 23)
        Me.btnExit.TabIndex = 5
        Me.btnExit.Text = "Close"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.lblIPAddress)
        Me.GroupBox1.Controls.Add(Me.txtIPAddress)
        Me.GroupBox1.Controls.Add(Me.btnPingSingle)
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(12, 81)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(405, 75)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        '
        'lblIPAddressBeingPinged
        '
        Me.lblIPAddressBeingPinged.AutoSize = True
        Me.lblIPAddressBeingPinged.BackColor = System.Drawing.Color.Transparent
        Me.lblIPAddressBeingPinged.ForeColor = System.Drawing.Color.White
        Me.lblIPAddressBeingPinged.Location = New System.Drawing.Point(12, 183)
        Me.lblIPAddressBeingPinged.Name = "lblIPAddressBeingPinged"
        Me.lblIPAddressBeingPinged.Size = New System.Drawing.Size(125, 13)
        Me.lblIPAddressBeingPinged.TabIndex = 8
        Me.lblIPAddressBeingPinged.Text = "IP Address being pinged:"
        '
        'lblIPAddressPinged
        '
        Me.lblIPAddressPinged.AutoSize = True
        Me.lblIPAddressPinged.BackColor = System.Drawing.Color.Transparent
        Me.lblIPAddressPinged.ForeColor = System.Drawing.Color.White
        Me.lblIPAddressPinged.Location = New System.Drawing.Point(143, 183)
        Me.lblIPAddressPinged.Name = "lblIPAddressPinged"
        Me.lblIPAddressPinged.Size = New System.Drawing.Size(0, 13)
        Me.lblIPAddressPinged.TabIndex = 9
        '
        'lblPingTestInstructions
        '
        Me.lblPingTestInstructions.BackColor = System.Drawing.Color.Transparent
        Me.lblPingTestInstructions.ForeColor = System.Drawing.Color.White
        Me.lblPingTestInstructions.Location = New System.Drawing.Point(15, 9)
        Me.lblPingTestInstructions.Name = "lblPingTestInstructions"
        Me.lblPingTestInstructions.Size = New System.Drawing.Size(400, 69)
        Me.lblPingTestInstructions.TabIndex = 10
        Me.lblPingTestInstructions.Text = "1) Type in the IP Address to ping." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2) Click on the Ping button." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3) Result will be dis" & _
            "played in the text box below."
        '
        'frmPingTest
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.background
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(429, 382)
        Me.Controls.Add(Me.lblPingTestInstructions)
        Me.Controls.Add(Me.lblIPAddressPinged)
        Me.Controls.Add(Me.lblIPAddressBeingPinged)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.txtPingReply)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmPingTest"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtIPAddress As System.Windows.Forms.TextBox
    Friend WithEvents lblIPAddress As System.Windows.Forms.Label
    Friend WithEvents btnPingSingle As System.Windows.Forms.Button
    Friend WithEvents txtPingReply As System.Windows.Forms.TextBox
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblIPAddressBeingPinged As System.Windows.Forms.Label
    Friend WithEvents lblIPAddressPinged As System.Windows.Forms.Label
    Friend WithEvents lblPingTestInstructions As System.Windows.Forms.Label
End Class
