<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmViewLogFile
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
Me.btnClose = New System.Windows.Forms.Button()
Me.rtbViewLogFile = New System.Windows.Forms.RichTextBox()
Me.btnSaveLogFile = New System.Windows.Forms.Button()
Me.btnEmailLogFile = New System.Windows.Forms.Button()
Me.sfdViewLogFile = New System.Windows.Forms.SaveFileDialog()
Me.btnRefresh = New System.Windows.Forms.Button()
Me.tmrRefresh = New System.Windows.Forms.Timer(Me.components)
Me.SuspendLayout()
'
'btnClose
'
Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
Me.btnClose.Location = New System.Drawing.Point(597, 527)
Me.btnClose.Name = "btnClose"
Me.btnClose.Size = New System.Drawing.Size(75, 23)
Me.btnClose.TabIndex = 0
Me.btnClose.Text = "Close"
Me.btnClose.UseVisualStyleBackColor = True
'
'rtbViewLogFile
'
Me.rtbViewLogFile.Font = New System.Drawing.Font("Consolas", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.rtbViewLogFile.Location = New System.Drawing.Point(12, 12)
Me.rtbViewLogFile.Name = "rtbViewLogFile"
Me.rtbViewLogFile.ReadOnly = True
Me.rtbViewLogFile.Size = New System.Drawing.Size(660, 497)
Me.rtbViewLogFile.TabIndex = 1
Me.rtbViewLogFile.Text = ""
Me.rtbViewLogFile.WordWrap = False
'
'btnSaveLogFile
'
Me.btnSaveLogFile.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
Me.btnSaveLogFile.Location = New System.Drawing.Point(12, 527)
Me.btnSaveLogFile.Name = "btnSaveLogFile"
Me.btnSaveLogFile.Size = New System.Drawing.Size(75, 23)
Me.btnSaveLogFile.TabIndex = 2
Me.btnSaveLogFile.Text = "Save File"
Me.btnSaveLogFile.UseVisualStyleBackColor = True
'
'btnEmailLogFile
'
Me.btnEmailLogFile.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
Me.btnEmailLogFile.Location = New System.Drawing.Point(93, 527)
Me.btnEmailLogFile.Name = "btnEmailLogFile"
Me.btnEmailLogFile.Size = New System.Drawing.Size(75, 23)
Me.btnEmailLogFile.TabIndex = 3
Me.btnEmailLogFile.Text = "Email File"
Me.btnEmailLogFile.UseVisualStyleBackColor = True
'
'sfdViewLogFile
'
Me.sfdViewLogFile.RestoreDirectory = True
Me.sfdViewLogFile.Title = "Save Log File"
'
'btnRefresh
'
Me.btnRefresh.Enabled = False
Me.btnRefresh.Location = New System.Drawing.Point(174, 527)
Me.btnRefresh.Name = "btnRefresh"
Me.btnRefresh.Size = New System.Drawing.Size(75, 23)
Me.btnRefresh.TabIndex = 4
Me.btnRefresh.Text = "Refresh"
Me.btnRefresh.UseVisualStyleBackColor = True
Me.btnRefresh.Visible = False
'
'tmrRefresh
'
Me.tmrRefresh.Interval = 5000
'
'frmViewLogFile
'
Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.BackColor = System.Drawing.Color.White
Me.BackgroundImage = My.Resources.background
Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
Me.ClientSize = New System.Drawing.Size(684, 562)
Me.Controls.Add(Me.btnRefresh)
Me.Controls.Add(Me.btnEmailLogFile)
Me.Controls.Add(Me.btnSaveLogFile)
Me.Controls.Add(Me.rtbViewLogFile)
Me.Controls.Add(Me.btnClose)
Me.DoubleBuffered = True
Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
Me.MaximizeBox = False
Me.MinimizeBox = False
Me.Name = "frmViewLogFile"
Me.ShowInTaskbar = False
Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
Me.ResumeLayout(False)

End Sub
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents rtbViewLogFile As System.Windows.Forms.RichTextBox
    Friend WithEvents btnSaveLogFile As System.Windows.Forms.Button
    Friend WithEvents btnEmailLogFile As System.Windows.Forms.Button
    Friend WithEvents sfdViewLogFile As System.Windows.Forms.SaveFileDialog
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents tmrRefresh As System.Windows.Forms.Timer
End Class
