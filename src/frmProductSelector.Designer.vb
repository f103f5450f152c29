<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProductSelector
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
        Me.btnExit = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnSubmitSelection = New System.Windows.Forms.Button()
        Me.lblProductFamilySelection = New System.Windows.Forms.Label()
        Me.pbProductFamily = New System.Windows.Forms.PictureBox()
        Me.PanelPerformanceSeries = New System.Windows.Forms.Panel()
        Me.rbPerformanceH8308p = New System.Windows.Forms.RadioButton()
        Me.rbWorkstationSTw1110 = New System.Windows.Forms.RadioButton()
        Me.rbPerformanceSTp1725 = New System.Windows.Forms.RadioButton()
        Me.rbPerformanceSTp1125 = New System.Windows.Forms.RadioButton()
        Me.rbPerformanceSTp1120n = New System.Windows.Forms.RadioButton()
        Me.rbPerformanceSTp1115s = New System.Windows.Forms.RadioButton()
        Me.rbPerformanceSTp1115 = New System.Windows.Forms.RadioButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.pbProductFamily, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelPerformanceSeries.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.Transparent
        Me.btnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExit.FlatAppearance.BorderSize = 0
        Me.btnExit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnExit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExit.Image = Global.pwSeriesConfigurationUtility.My.Resources.Resources.PowerButton
        Me.btnExit.Location = New System.Drawing.Point(426, 316)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(44, 44)
        Me.btnExit.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.btnExit, "Exit")
        Me.btnExit.UseVisualStyleBackColor = False
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        '
        'btnSubmitSelection
        '
        Me.btnSubmitSelection.BackColor = System.Drawing.Color.Transparent
        Me.btnSubmitSelection.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnSubmitSelection.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSubmitSelection.Enabled = False
        Me.btnSubmitSelection.FlatAppearance.BorderSize = 0
        Me.btnSubmitSelection.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnSubmitSelection.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnSubmitSelection.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSubmitSelection.Image = Global.pwSeriesConfigurationUtility.My.Resources.Resources.Accept
        Me.btnSubmitSelection.Location = New System.Drawing.Point(488, 316)
        Me.btnSubmitSelection.Name = "btnSubmitSelection"
        Me.btnSubmitSelection.Size = New System.Drawing.Size(44, 44)
        Me.btnSubmitSelection.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.btnSubmitSelection, "Select Product Model")
        Me.btnSubmitSelection.UseVisualStyleBackColor = False
        '
        'lblProductFamilySelection
        '
        Me.lblProductFamilySelection.BackColor = System.Drawing.Color.Transparent
        Me.lblProductFamilySelection.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProductFamilySelection.ForeColor = System.Drawing.Color.White
        Me.lblProductFamilySelection.Location = New System.Drawing.Point(75, 28)
        Me.lblProductFamilySelection.Name = "lblProductFamilySelection"
        Me.lblProductFamilySelection.Size = New System.Drawing.Size(395, 49)
        Me.lblProductFamilySelection.TabIndex = 6
        Me.lblProductFamilySelection.Text = "Product Model Selection."
        Me.lblProductFamilySelection.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pbProductFamily
        '
        Me.pbProductFamily.BackColor = System.Drawing.Color.Transparent
        Me.pbProductFamily.Image = Global.pwSeriesConfigurationUtility.My.Resources.Resources.PerformanceSeries
        Me.pbProductFamily.Location = New System.Drawing.Point(178, 103)
        Me.pbProductFamily.Name = "pbProductFamily"
        Me.pbProductFamily.Size = New System.Drawing.Size(175, 200)
        Me.pbProductFamily.TabIndex = 7
        Me.pbProductFamily.TabStop = False
        '
        'PanelPerformanceSeries
        '
        Me.PanelPerformanceSeries.BackColor = System.Drawing.Color.Transparent
        Me.PanelPerformanceSeries.Controls.Add(Me.rbPerformanceH8308p)
        Me.PanelPerformanceSeries.Controls.Add(Me.rbWorkstationSTw1110)
        Me.PanelPerformanceSeries.Controls.Add(Me.rbPerformanceSTp1725)
        Me.PanelPerformanceSeries.Controls.Add(Me.rbPerformanceSTp1125)
        Me.PanelPerformanceSeries.Controls.Add(Me.rbPerformanceSTp1120n)
        Me.PanelPerformanceSeries.Controls.Add(Me.rbPerformanceSTp1115s)
        Me.PanelPerformanceSeries.Controls.Add(Me.rbPerformanceSTp1115)
        Me.PanelPerformanceSeries.Location = New System.Drawing.Point(12, 114)
        Me.PanelPerformanceSeries.Name = "PanelPerformanceSeries"
        Me.PanelPerformanceSeries.Size = New System.Drawing.Size(160, 188)
        Me.PanelPerformanceSeries.TabIndex = 9
        '
        'rbPerformanceH8308p
        '
        Me.rbPerformanceH8308p.AutoSize = True
        Me.rbPerformanceH8308p.ForeColor = System.Drawing.Color.White
        Me.rbPerformanceH8308p.Location = New System.Drawing.Point(16, 164)
        Me.rbPerformanceH8308p.Name = "rbPerformanceH8308p"
        Me.rbPerformanceH8308p.Size = New System.Drawing.Size(64, 17)
        Me.rbPerformanceH8308p.TabIndex = 6
        Me.rbPerformanceH8308p.TabStop = True
        Me.rbPerformanceH8308p.Text = "Printer 7"
        Me.rbPerformanceH8308p.UseVisualStyleBackColor = True
        '
        'rbWorkstationSTw1110
        '
        Me.rbWorkstationSTw1110.AutoSize = True
        Me.rbWorkstationSTw1110.ForeColor = System.Drawing.Color.White
        Me.rbWorkstationSTw1110.Location = New System.Drawing.Point(16, 141)
        Me.rbWorkstationSTw1110.Name = "rbWorkstationSTw1110"
        Me.rbWorkstationSTw1110.Size = New System.Drawing.Size(64, 17)
        Me.rbWorkstationSTw1110.TabIndex = 5
        Me.rbWorkstationSTw1110.TabStop = True
        Me.rbWorkstationSTw1110.Text = "Printer 6"
        Me.rbWorkstationSTw1110.UseVisualStyleBackColor = True
        '
        'rbPerformanceSTp1725
        '
        Me.rbPerformanceSTp1725.AutoSize = True
        Me.rbPerformanceSTp1725.ForeColor = System.Drawing.Color.White
        Me.rbPerformanceSTp1725.Location = New System.Drawing.Point(16, 118)
        Me.rbPerformanceSTp1725.Name = "rbPerformanceSTp1725"
        Me.rbPerformanceSTp1725.Size = New System.Drawing.Size(64, 17)
        Me.rbPerformanceSTp1725.TabIndex = 4
        Me.rbPerformanceSTp1725.TabStop = True
        Me.rbPerformanceSTp1725.Text = "Printer 5"
        Me.rbPerformanceSTp1725.UseVisualStyleBackColor = True
        '
        'rbPerformanceSTp1125
        '
        Me.rbPerformanceSTp1125.AutoSize = True
        Me.rbPerformanceSTp1125.ForeColor = System.Drawing.Color.White
        Me.rbPerformanceSTp1125.Location = New System.Drawing.Point(16, 91)
        Me.rbPerformanceSTp1125.Name = "rbPerformanceSTp1125"
        Me.rbPerformanceSTp1125.Size = New System.Drawing.Size(64, 17)
        Me.rbPerformanceSTp1125.TabIndex = 3
        Me.rbPerformanceSTp1125.TabStop = True
        Me.rbPerformanceSTp1125.Text = "Printer 4"
        Me.rbPerformanceSTp1125.UseVisualStyleBackColor = True
        '
        'rbPerformanceSTp1120n
        '
        Me.rbPerformanceSTp1120n.AutoSize = True
        Me.rbPerformanceSTp1120n.ForeColor = System.Drawing.Color.White
        Me.rbPerformanceSTp1120n.Location = New System.Drawing.Point(16, 64)
        Me.rbPerformanceSTp1120n.Name = "rbPerformanceSTp1120n"
        Me.rbPerformanceSTp1120n.Size = New System.Drawing.Size(64, 17)
        Me.rbPerformanceSTp1120n.TabIndex = 2
        Me.rbPerformanceSTp1120n.TabStop = True
        Me.rbPerformanceSTp1120n.Text = "Printer 3"
        Me.rbPerformanceSTp1120n.UseVisualStyleBackColor = True
        '
        'rbPerformanceSTp1115s
        '
        Me.rbPerformanceSTp1115s.AutoSize = True
        Me.rbPerformanceSTp1115s.ForeColor = System.Drawing.Color.White
        Me.rbPerformanceSTp1115s.Location = New System.Drawing.Point(16, 37)
        Me.rbPerformanceSTp1115s.Name = "rbPerformanceSTp1115s"
        Me.rbPerformanceSTp1115s.Size = New System.Drawing.Size(64, 17)
        Me.rbPerformanceSTp1115s.TabIndex = 1
        Me.rbPerformanceSTp1115s.TabStop = True
        Me.rbPerformanceSTp1115s.Text = "Printer 2"
        Me.rbPerformanceSTp1115s.UseVisualStyleBackColor = True
        '
        'rbPerformanceSTp1115
        '
        Me.rbPerformanceSTp1115.AutoSize = True
        Me.rbPerformanceSTp1115.ForeColor = System.Drawing.Color.White
        Me.rbPerformanceSTp1115.Location = New System.Drawing.Point(16, 10)
        Me.rbPerformanceSTp1115.Name = "rbPerformanceSTp1115"
        Me.rbPerformanceSTp1115.Size = New System.Drawing.Size(64, 17)
        Me.rbPerformanceSTp1115.TabIndex = 0
        Me.rbPerformanceSTp1115.TabStop = True
        Me.rbPerformanceSTp1115.Text = "Printer 1"
        Me.rbPerformanceSTp1115.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = Global.pwSeriesConfigurationUtility.My.Resources.Resources.WorkstationsSeries
        Me.PictureBox1.Location = New System.Drawing.Point(359, 103)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(150, 200)
        Me.PictureBox1.TabIndex = 13
        Me.PictureBox1.TabStop = False
        '
        'frmProductSelector
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = Global.pwSeriesConfigurationUtility.My.Resources.Resources.background
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(544, 372)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnSubmitSelection)
        Me.Controls.Add(Me.PanelPerformanceSeries)
        Me.Controls.Add(Me.pbProductFamily)
        Me.Controls.Add(Me.lblProductFamilySelection)
        Me.Controls.Add(Me.btnExit)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmProductSelector"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.pbProductFamily, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelPerformanceSeries.ResumeLayout(False)
        Me.PanelPerformanceSeries.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lblProductFamilySelection As System.Windows.Forms.Label
    Friend WithEvents pbProductFamily As System.Windows.Forms.PictureBox
    Friend WithEvents PanelPerformanceSeries As System.Windows.Forms.Panel
    Friend WithEvents rbPerformanceSTp1725 As System.Windows.Forms.RadioButton
    Friend WithEvents rbPerformanceSTp1125 As System.Windows.Forms.RadioButton
    Friend WithEvents rbPerformanceSTp1120n As System.Windows.Forms.RadioButton
    Friend WithEvents rbPerformanceSTp1115s As System.Windows.Forms.RadioButton
    Friend WithEvents rbPerformanceSTp1115 As System.Windows.Forms.RadioButton
    Friend WithEvents btnSubmitSelection As System.Windows.Forms.Button
    Friend WithEvents rbWorkstationSTw1110 As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents rbPerformanceH8308p As System.Windows.Forms.RadioButton
End Class
