<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFontDownload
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
        Me.btnSelectFont = New System.Windows.Forms.Button
        Me.txtSelectedFontFile = New System.Windows.Forms.TextBox
        Me.lblInstructions = New System.Windows.Forms.Label
        Me.ofdSelectFont = New System.Windows.Forms.OpenFileDialog
        Me.btnExit = New System.Windows.Forms.Button
        Me.ddlFontList = New System.Windows.Forms.ComboBox
        Me.btnDownloadFont = New System.Windows.Forms.Button
        Me.txtTypefaceID = New System.Windows.Forms.TextBox
        Me.lblTypefaceID = New System.Windows.Forms.Label
        Me.tcSelectFont = New System.Windows.Forms.TabControl
        Me.tctpSelectSystemFont = New System.Windows.Forms.TabPage
        Me.tctpSelectIndividualFont = New System.Windows.Forms.TabPage
        Me.ddlCurrentPrinterFonts = New System.Windows.Forms.ComboBox
        Me.gbCurrentPrinterFonts = New System.Windows.Forms.GroupBox
        Me.btnDeleteCurrentDownloadedFont = New System.Windows.Forms.Button
        Me.btnGetCurrentDownloadedFonts = New System.Windows.Forms.Button
        Me.btnGetCurrentPrinterFonts = New System.Windows.Forms.Button
        Me.lblCurrentDownloadedFonts = New System.Windows.Forms.Label
        Me.ddlCurrentDownloadedFonts = New System.Windows.Forms.ComboBox
        Me.lblCurrentPrinterFonts = New System.Windows.Forms.Label
        Me.tcSelectFont.SuspendLayout()
        Me.tctpSelectSystemFont.SuspendLayout()
        Me.tctpSelectIndividualFont.SuspendLayout()
        Me.gbCurrentPrinterFonts.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnSelectFont
        '
        Me.btnSelectFont.Location = New System.Drawing.Point(374, 31)
        Me.btnSelectFont.Name = "btnSelectFont"
        Me.btnSelectFont.Size = New System.Drawing.Size(75, 23)
        Me.btnSelectFont.TabIndex = 0
        Me.btnSelectFont.Text = "Select Font"
        Me.btnSelectFont.UseVisualStyleBackColor = True
        '
        'txtSelectedFontFile
        '
        Me.txtSelectedFontFile.Location = New System.Drawing.Point(43, 33)
        Me.txtSelectedFontFile.Name = "txtSelectedFontFile"
        Me.txtSelectedFontFile.ReadOnly = True
        Me.txtSelectedFontFile.Size = New System.Drawing.Size(325, 20)
        Me.txtSelectedFontFile.TabIndex = 1
        '
        'lblInstructions
        '
        Me.lblInstructions.BackColor = System.Drawing.Color.Transparent
        Me.lblInstructions.ForeColor = System.Drawing.Color.White
        Me.lblInstructions.Location = New System.Drawing.Point(12, 26)
        Me.lblInstructions.Name = "lblInstructions"
        Me.lblInstructions.Size = New System.Drawing.Size(496, 58)
        Me.lblInstructions.TabIndex = 2
        Me.lblInstructions.Text = "1: Select the font file desired to download to the printer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2: Type in a Typeface ID (1-99999)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3: Click on the Download Font button to " & _
            "download the selected font."
        '
        'ofdSelectFont
        '
        Me.ofdSelectFont.DefaultExt = "ttf"
        Me.ofdSelectFont.Filter = "True Type Fonts|*.ttf|All Files|*.*"
        '
        'btnExit
        '
        Me.btnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExit.Location = New System.Drawing.Point(433, 382)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 23)
        Me.btnExit.TabIndex = 5
        Me.btnExit.Text = "Close"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'ddlFontList
        '
        Me.ddlFontList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlFontList.FormattingEnabled = True
        Me.ddlFontList.Location = New System.Drawing.Point(124, 32)
        Me.ddlFontList.Name = "ddlFontList"
        Me.ddlFontList.Size = New System.Drawing.Size(240, 21)
        Me.ddlFontList.Sorted = True
        Me.ddlFontList.TabIndex = 6
        '
        'btnDownloadFont
        '
        Me.btnDownloadFont.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDownloadFont.Enabled = False
        Me.btnDownloadFont.Location = New System.Drawing.Point(339, 382)
        Me.btnDownloadFont.Name = "btnDownloadFont"
        Me.btnDownloadFont.Size = New System.Drawing.Size(88, 23)
        Me.btnDownloadFont.TabIndex = 8
        Me.btnDownloadFont.Text = "Download Font"
        Me.btnDownloadFont.UseVisualStyleBackColor = True
        '
        'txtTypefaceID
        '
        Me.txtTypefaceID.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTypefaceID.Location = New System.Drawing.Point(106, 384)
        Me.txtTypefaceID.MaxLength = 5
        Me.txtTypefaceID.Name = "txtTypefaceID"
        Me.txtTypefaceID.Size = New System.Drawing.Size(78, 20)
        Me.txtTypefaceID.TabIndex = 11
        '
        'lblTypefaceID
        '
        Me.lblTypefaceID.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblTypefaceID.AutoSize = True
        Me.lblTypefaceID.BackColor = System.Drawing.Color.Transparent
        Me.lblTypefaceID.ForeColor = System.Drawing.Color.White
        Me.lblTypefaceID.Location = New System.Drawing.Point(31, 387)
        Me.lblTypefaceID.Name = "lblTypefaceID"
        Me.lblTypefaceID.Size = New System.Drawing.Size(69, 13)
        Me.lblTypefaceID.TabIndex = 10
        Me.lblTypefaceID.Text = "Typeface ID:"
        '
        'tcSelectFont
        '
        Me.tcSelectFont.Controls.Add(Me.tctpSelectSystemFont)
        Me.tcSelectFont.Controls.Add(Me.tctpSelectIndividualFont)
        Me.tcSelectFont.Location = New System.Drawing.Point(12, 97)
        Me.tcSelectFont.Name = "tcSelectFont"
        Me.tcSelectFont.SelectedIndex = 0
        Me.tcSelectFont.Size = New System.Drawing.Size(496, 111)
        Me.tcSelectFont.TabIndex = 12
        '
        'tctpSelectSystemFont
        '
        Me.tctpSelectSystemFont.BackColor = System.Drawing.Color.White
        Me.tctpSelectSystemFont.Controls.Add(Me.ddlFontList)
        Me.tctpSelectSystemFont.Location = New System.Drawing.Point(4, 22)
        Me.tctpSelectSystemFont.Name = "tctpSelectSystemFont"
        Me.tctpSelectSystemFont.Padding = New System.Windows.Forms.Padding(3)
        Me.tctpSelectSystemFont.Size = New System.Drawing.Size(488, 85)
        Me.tctpSelectSystemFont.TabIndex = 0
        Me.tctpSelectSystemFont.Text = "Select Installed Font"
        '
        'tctpSelectIndividualFont
        '
        Me.tctpSelectIndividualFont.BackColor = System.Drawing.Color.White
        Me.tctpSelectIndividualFont.Controls.Add(Me.btnSelectFont)
        Me.tctpSelectIndividualFont.Controls.Add(Me.txtSelectedFontFile)
        Me.tctpSelectIndividualFont.Location = New System.Drawing.Point(4, 22)
        Me.tctpSelectIndividualFont.Name = "tctpSelectIndividualFont"
        Me.tctpSelectIndividualFont.Padding = New System.Windows.Forms.Padding(3)
        Me.tctpSelectIndividualFont.Size = New System.Drawing.Size(488, 85)
        Me.tctpSelectIndividualFont.TabIndex = 1
        Me.tctpSelectIndividualFont.Text = "Select Individual Font"
        '
        'ddlCurrentPrinterFonts
        '
        Me.ddlCurrentPrinterFonts.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlCurrentPrinterFonts.FormattingEnabled = True
        Me.ddlCurrentPrinterFonts.Location = New System.Drawing.Point(158, 32)
        Me.ddlCurrentPrinterFonts.Name = "ddlCurrentPrinterFonts"
        Me.ddlCurrentPrinterFonts.Size = New System.Drawing.Size(225, 21)
        Me.ddlCurrentPrinterFonts.TabIndex = 13
        '
        'gbCurrentPrinterFonts
        '
        Me.gbCurrentPrinterFonts.BackColor = System.Drawing.Color.Transparent
        Me.gbCurrentPrinterFonts.Controls.Add(Me.btnDeleteCurrentDownloadedFont)
        Me.gbCurrentPrinterFonts.Controls.Add(Me.btnGetCurrentDownloadedFonts)
        Me.gbCurrentPrinterFonts.Controls.Add(Me.btnGetCurrentPrinterFonts)
        Me.gbCurrentPrinterFonts.Controls.Add(Me.lblCurrentDownloadedFonts)
        Me.gbCurrentPrinterFonts.Controls.Add(Me.ddlCurrentDownloadedFonts)
        Me.gbCurrentPrinterFonts.Controls.Add(Me.lblCurrentPrinterFonts)
        Me.gbCurrentPrinterFonts.Controls.Add(Me.ddlCurrentPrinterFonts)
        Me.gbCurrentPrinterFonts.ForeColor = System.Drawing.Color.White
        Me.gbCurrentPrinterFonts.Location = New System.Drawing.Point(12, 227)
        Me.gbCurrentPrinterFonts.Name = "gbCurrentPrinterFonts"
        Me.gbCurrentPrinterFonts.Size = New System.Drawing.Size(496, 121)
        Me.gbCurrentPrinterFonts.TabIndex = 14
        Me.gbCurrentPrinterFonts.TabStop = False
        '
        'btnDeleteCurrentDownloadedFont
        '
        Me.btnDeleteCurrentDownloadedFont.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnDeleteCurrentDownloadedFont.BackColor = System.Drawing.Color.Transparent
        Me.btnDeleteCurrentDownloadedFont.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDeleteCurrentDownloadedFont.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDeleteCurrentDownloadedFont.Enabled = False
        Me.btnDeleteCurrentDownloadedFont.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnDeleteCurrentDownloadedFont.FlatAppearance.BorderSize = 0
        Me.btnDeleteCurrentDownloadedFont.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnDeleteCurrentDownloadedFont.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnDeleteCurrentDownloadedFont.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDeleteCurrentDownloadedFont.Image = My.Resources.Delete_up
        Me.btnDeleteCurrentDownloadedFont.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnDeleteCurrentDownloadedFont.Location = New System.Drawing.Point(430, 68)
        Me.btnDeleteCurrentDownloadedFont.Margin = New System.Windows.Forms.Padding(0)
        Me.btnDeleteCurrentDownloadedFont.Name = "btnDeleteCurrentDownloadedFont"
        Me.btnDeleteCurrentDownloadedFont.Size = New System.Drawing.Size(21, 21)
        Me.btnDeleteCurrentDownloadedFont.TabIndex = 99
        Me.btnDeleteCurrentDownloadedFont.UseVisualStyleBackColor = False
        '
        'btnGetCurrentDownloadedFonts
        '
        Me.btnGetCurrentDownloadedFonts.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnGetCurrentDownloadedFonts.BackColor = System.Drawing.Color.Transparent
        Me.btnGetCurrentDownloadedFonts.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnGetCurrentDownloadedFonts.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGetCurrentDownloadedFonts.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnGetCurrentDownloadedFonts.FlatAppearance.BorderSize = 0
        Me.btnGetCurrentDownloadedFonts.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnGetCurrentDownloadedFonts.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnGetCurrentDownloadedFonts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGetCurrentDownloadedFonts.Image = My.Resources.Wireless_Refresh_up
        Me.btnGetCurrentDownloadedFonts.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnGetCurrentDownloadedFonts.Location = New System.Drawing.Point(394, 68)
        Me.btnGetCurrentDownloadedFonts.Margin = New System.Windows.Forms.Padding(0)
        Me.btnGetCurrentDownloadedFonts.Name = "btnGetCurrentDownloadedFonts"
        Me.btnGetCurrentDownloadedFonts.Size = New System.Drawing.Size(21, 21)
        Me.btnGetCurrentDownloadedFonts.TabIndex = 98
        Me.btnGetCurrentDownloadedFonts.UseVisualStyleBackColor = False
        '
        'btnGetCurrentPrinterFonts
        '
        Me.btnGetCurrentPrinterFonts.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnGetCurrentPrinterFonts.BackColor = System.Drawing.Color.Transparent
        Me.btnGetCurrentPrinterFonts.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnGetCurrentPrinterFonts.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGetCurrentPrinterFonts.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnGetCurrentPrinterFonts.FlatAppearance.BorderSize = 0
        Me.btnGetCurrentPrinterFonts.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnGetCurrentPrinterFonts.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnGetCurrentPrinterFonts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGetCurrentPrinterFonts.Image = My.Resources.Wireless_Refresh_up
        Me.btnGetCurrentPrinterFonts.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnGetCurrentPrinterFonts.Location = New System.Drawing.Point(394, 31)
        Me.btnGetCurrentPrinterFonts.Margin = New System.Windows.Forms.Padding(0)
        Me.btnGetCurrentPrinterFonts.Name = "btnGetCurrentPrinterFonts"
        Me.btnGetCurrentPrinterFonts.Size = New System.Drawing.Size(21, 21)
        Me.btnGetCurrentPrinterFonts.TabIndex = 97
        Me.btnGetCurrentPrinterFonts.UseVisualStyleBackColor = False
        '
        'lblCurrentDownloadedFonts
        '
        Me.lblCurrentDownloadedFonts.AutoSize = True
        Me.lblCurrentDownloadedFonts.Location = New System.Drawing.Point(16, 72)
        Me.lblCurrentDownloadedFonts.Name = "lblCurrentDownloadedFonts"
        Me.lblCurrentDownloadedFonts.Size = New System.Drawing.Size(136, 13)
        Me.lblCurrentDownloadedFonts.TabIndex = 18
        Me.lblCurrentDownloadedFonts.Text = "Current Downloaded Fonts:"
        '
        'ddlCurrentDownloadedFonts
        '
        Me.ddlCurrentDownloadedFonts.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlCurrentDownloadedFonts.FormattingEnabled = True
        Me.ddlCurrentDownloadedFonts.Location = New System.Drawing.Point(158, 69)
        Me.ddlCurrentDownloadedFonts.Name = "ddlCurrentDownloadedFonts"
        Me.ddlCurrentDownloadedFonts.Size = New System.Drawing.Size(225, 21)
        Me.ddlCurrentDownloadedFonts.TabIndex = 16
        '
        'lblCurrentPrinterFonts
        '
        Me.lblCurrentPrinterFonts.AutoSize = True
        Me.lblCurrentPrinterFonts.Location = New System.Drawing.Point(16, 35)
        Me.lblCurrentPrinterFonts.Name = "lblCurrentPrinterFonts"
        Me.lblCurrentPrinterFonts.Size = New System.Drawing.Size(106, 13)
        Me.lblCurrentPrinterFonts.TabIndex = 15
        Me.lblCurrentPrinterFonts.Text = "Current Printer Fonts:"
        '
        'frmFontDownload
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.background
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(520, 417)
        Me.Controls.Add(Me.txtTypefaceID)
        Me.Controls.Add(Me.lblTypefaceID)
        Me.Controls.Add(Me.gbCurrentPrinterFonts)
        Me.Controls.Add(Me.tcSelectFont)
        Me.Controls.Add(Me.btnDownloadFont)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.lblInstructions)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmFontDownload"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.tcSelectFont.ResumeLayout(False)
        Me.tctpSelectSystemFont.ResumeLayout(False)
        Me.tctpSelectIndividualFont.ResumeLayout(False)
        Me.tctpSelectIndividualFont.PerformLayout()
        Me.gbCurrentPrinterFonts.ResumeLayout(False)
        Me.gbCurrentPrinterFonts.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnSelectFont As System.Windows.Forms.Button
    Friend WithEvents txtSelectedFontFile As System.Windows.Forms.TextBox
    Friend WithEvents lblInstructions As System.Windows.Forms.Label
    Friend WithEvents ofdSelectFont As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents ddlFontList As System.Windows.Forms.ComboBox
    Friend WithEvents btnDownloadFont As System.Windows.Forms.Button
    Friend WithEvents tcSelectFont As System.Windows.Forms.TabControl
    Friend WithEvents tctpSelectSystemFont As System.Windows.Forms.TabPage
    Friend WithEvents tctpSelectIndividualFont As System.Windows.Forms.TabPage
    Friend WithEvents txtTypefaceID As System.Windows.Forms.TextBox
    Friend WithEvents lblTypefaceID As System.Windows.Forms.Label
    Friend WithEvents ddlCurrentPrinterFonts As System.Windows.Forms.ComboBox
    Friend WithEvents gbCurrentPrinterFonts As System.Windows.Forms.GroupBox
    Friend WithEvents lblCurrentDownloadedFonts As System.Windows.Forms.Label
    Friend WithEvents ddlCurrentDownloadedFonts As System.Windows.Forms.ComboBox
    Friend WithEvents lblCurrentPrinterFonts As System.Windows.Forms.Label
    Friend WithEvents btnGetCurrentPrinterFonts As System.Windows.Forms.Button
    Friend WithEvents btnGetCurrentDownloadedFonts As System.Windows.Forms.Button
    Friend WithEvents btnDeleteCurrentDownloadedFont As System.Windows.Forms.Button
End Class
