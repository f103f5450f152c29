Partial Class frmConfigUtil
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfigUtil))
        Me.ddlAdvPrinterOptions2IOConfigSig78.FormattingEnabled = True
        Me.ddlAdvPrinterOptions2IOConfigSig78.Items.AddRange(New Object() {resources.GetString("ddlAdvPrinterOptions2IOConfigSig78.Items"), resources.GetString("ddlAdvPrinterOptions2IOConfigSig78.Items1")})
        resources.ApplyResources(Me.ddlAdvPrinterOptions2IOConfigSig78, "ddlAdvPrinterOptions2IOConfigSig78")
        Me.ddlAdvPrinterOptions2IOConfigSig78.Name = "ddlAdvPrinterOptions2IOConfigSig78"
        Me.ddlAdvPrinterOptions2IOConfigSig56.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlAdvPrinterOptions2IOConfigSig56.FormattingEnabled = True
        Me.ddlAdvPrinterOptions2IOConfigSig56.Items.AddRange(New Object() {resources.GetString("ddlAdvPrinterOptions2IOConfigSig56.Items"), resources.GetString("ddlAdvPrinterOptions2IOConfigSig56.Items1")})
        resources.ApplyResources(Me.ddlAdvPrinterOptions2IOConfigSig56, "ddlAdvPrinterOptions2IOConfigSig56")
        Me.ddlAdvPrinterOptions2IOConfigSig56.Name = "ddlAdvPrinterOptions2IOConfigSig56"
        Me.ddlAdvPrinterOptions2IOConfigSig34.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlAdvPrinterOptions2IOConfigSig34.FormattingEnabled = True
        Me.ddlAdvPrinterOptions2IOConfigSig34.Items.AddRange(New Object() {resources.GetString("ddlAdvPrinterOptions2IOConfigSig34.Items"), resources.GetString("ddlAdvPrinterOptions2IOConfigSig34.Items1")})
        resources.ApplyResources(Me.ddlAdvPrinterOptions2IOConfigSig34, "ddlAdvPrinterOptions2IOConfigSig34")
        Me.ddlAdvPrinterOptions2IOConfigSig34.Name = "ddlAdvPrinterOptions2IOConfigSig34"
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        resources.ApplyResources(Me.nudAdvPrinterOptions2ApplicatorPulseWidth, "nudAdvPrinterOptions2ApplicatorPulseWidth")
        Me.nudAdvPrinterOptions2ApplicatorPulseWidth.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.nudAdvPrinterOptions2ApplicatorPulseWidth.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudAdvPrinterOptions2ApplicatorPulseWidth.Name = "nudAdvPrinterOptions2ApplicatorPulseWidth"
        Me.nudAdvPrinterOptions2ApplicatorPulseWidth.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        resources.ApplyResources(Me.lblAdvPrinterOptions2ApplicatorPulseWidth, "lblAdvPrinterOptions2ApplicatorPulseWidth")
        Me.lblAdvPrinterOptions2ApplicatorPulseWidth.Name = "lblAdvPrinterOptions2ApplicatorPulseWidth"
        Me.nudAdvPrinterOptions2ApplicatorSlewSpeed.DecimalPlaces = 2
        Me.nudAdvPrinterOptions2ApplicatorSlewSpeed.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        resources.ApplyResources(Me.nudAdvPrinterOptions2ApplicatorSlewSpeed, "nudAdvPrinterOptions2ApplicatorSlewSpeed")
        Me.nudAdvPrinterOptions2ApplicatorSlewSpeed.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudAdvPrinterOptions2ApplicatorSlewSpeed.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.nudAdvPrinterOptions2ApplicatorSlewSpeed.Name = "nudAdvPrinterOptions2ApplicatorSlewSpeed"
        Me.nudAdvPrinterOptions2ApplicatorSlewSpeed.Value = New Decimal(New Integer() {8, 0, 0, 0})
        resources.ApplyResources(Me.lblAdvPrinterOptions2ApplicatorSlewSpeed, "lblAdvPrinterOptions2ApplicatorSlewSpeed")
        Me.lblAdvPrinterOptions2ApplicatorSlewSpeed.Name = "lblAdvPrinterOptions2ApplicatorSlewSpeed"
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        Me.ddlAdvPrinterOptions2IOConfigSig12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlAdvPrinterOptions2IOConfigSig12.FormattingEnabled = True
        Me.ddlAdvPrinterOptions2IOConfigSig12.Items.AddRange(New Object() {resources.GetString("ddlAdvPrinterOptions2IOConfigSig12.Items"), resources.GetString("ddlAdvPrinterOptions2IOConfigSig12.Items1")})
        resources.ApplyResources(Me.ddlAdvPrinterOptions2IOConfigSig12, "ddlAdvPrinterOptions2IOConfigSig12")
        Me.ddlAdvPrinterOptions2IOConfigSig12.Name = "ddlAdvPrinterOptions2IOConfigSig12"
        resources.ApplyResources(Me.ckbAdvPrinterOptions2Applicator, "ckbAdvPrinterOptions2Applicator")
        Me.ckbAdvPrinterOptions2Applicator.Name = "ckbAdvPrinterOptions2Applicator"
        Me.ckbAdvPrinterOptions2Applicator.UseVisualStyleBackColor = True
        Me.btnAdvPrinterOptions2HelpLink.BackgroundImage = My.Resources.Resources.About
        resources.ApplyResources(Me.btnAdvPrinterOptions2HelpLink, "btnAdvPrinterOptions2HelpLink")
        Me.btnAdvPrinterOptions2HelpLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvPrinterOptions2HelpLink.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvPrinterOptions2HelpLink.FlatAppearance.BorderSize = 0
        Me.btnAdvPrinterOptions2HelpLink.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvPrinterOptions2HelpLink.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvPrinterOptions2HelpLink.Name = "btnAdvPrinterOptions2HelpLink"
        Me.ToolTip1.SetToolTip(Me.btnAdvPrinterOptions2HelpLink, resources.GetString("btnAdvPrinterOptions2HelpLink.ToolTip"))
        Me.btnAdvPrinterOptions2HelpLink.UseVisualStyleBackColor = True
        Me.btnAdvPrinterOptions2Previous.BackColor = System.Drawing.Color.Transparent
        Me.btnAdvPrinterOptions2Previous.BackgroundImage = My.Resources.Resources.Arrow_Previous
        resources.ApplyResources(Me.btnAdvPrinterOptions2Previous, "btnAdvPrinterOptions2Previous")
        Me.btnAdvPrinterOptions2Previous.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvPrinterOptions2Previous.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvPrinterOptions2Previous.FlatAppearance.BorderSize = 0
        Me.btnAdvPrinterOptions2Previous.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvPrinterOptions2Previous.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvPrinterOptions2Previous.Name = "btnAdvPrinterOptions2Previous"
        Me.ToolTip1.SetToolTip(Me.btnAdvPrinterOptions2Previous, resources.GetString("btnAdvPrinterOptions2Previous.ToolTip"))
        Me.btnAdvPrinterOptions2Previous.UseVisualStyleBackColor = False
        Me.tpAdvancedPrinterSetDefaults.Controls.Add(Me.lblAdvancedPrinterSetDefaultsInstructions)
        Me.tpAdvancedPrinterSetDefaults.Controls.Add(Me.btnAdvancedSetDefaults)
        Me.tpAdvancedPrinterSetDefaults.Controls.Add(Me.btnAdvPrinterSetDefaultsHelpLink)
        Me.tpAdvancedPrinterSetDefaults.Controls.Add(Me.btnAdvPrinterSetDefaultsPrevious)
        resources.ApplyResources(Me.tpAdvancedPrinterSetDefaults, "tpAdvancedPrinterSetDefaults")
        Me.tpAdvancedPrinterSetDefaults.Name = "tpAdvancedPrinterSetDefaults"
        Me.tpAdvancedPrinterSetDefaults.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.lblAdvancedPrinterSetDefaultsInstructions, "lblAdvancedPrinterSetDefaultsInstructions")
        Me.lblAdvancedPrinterSetDefaultsInstructions.Name = "lblAdvancedPrinterSetDefaultsInstructions"
        Me.btnAdvancedSetDefaults.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnAdvancedSetDefaults, "btnAdvancedSetDefaults")
        Me.btnAdvancedSetDefaults.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvancedSetDefaults.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvancedSetDefaults.FlatAppearance.BorderSize = 0
        Me.btnAdvancedSetDefaults.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.btnAdvancedSetDefaults.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnAdvancedSetDefaults.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnAdvancedSetDefaults.Image = My.Resources.Resources.FactoryDefaults
        Me.btnAdvancedSetDefaults.Name = "btnAdvancedSetDefaults"
        Me.ToolTip1.SetToolTip(Me.btnAdvancedSetDefaults, resources.GetString("btnAdvancedSetDefaults.ToolTip"))
        Me.btnAdvancedSetDefaults.UseVisualStyleBackColor = False
        Me.btnAdvPrinterSetDefaultsHelpLink.BackgroundImage = My.Resources.Resources.About
        resources.ApplyResources(Me.btnAdvPrinterSetDefaultsHelpLink, "btnAdvPrinterSetDefaultsHelpLink")
        Me.btnAdvPrinterSetDefaultsHelpLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvPrinterSetDefaultsHelpLink.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvPrinterSetDefaultsHelpLink.FlatAppearance.BorderSize = 0
        Me.btnAdvPrinterSetDefaultsHelpLink.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvPrinterSetDefaultsHelpLink.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvPrinterSetDefaultsHelpLink.Name = "btnAdvPrinterSetDefaultsHelpLink"
        Me.ToolTip1.SetToolTip(Me.btnAdvPrinterSetDefaultsHelpLink, resources.GetString("btnAdvPrinterSetDefaultsHelpLink.ToolTip"))
        Me.btnAdvPrinterSetDefaultsHelpLink.UseVisualStyleBackColor = True
        Me.btnAdvPrinterSetDefaultsPrevious.BackColor = System.Drawing.Color.Transparent
        Me.btnAdvPrinterSetDefaultsPrevious.BackgroundImage = My.Resources.Resources.Arrow_Previous
        resources.ApplyResources(Me.btnAdvPrinterSetDefaultsPrevious, "btnAdvPrinterSetDefaultsPrevious")
        Me.btnAdvPrinterSetDefaultsPrevious.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvPrinterSetDefaultsPrevious.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvPrinterSetDefaultsPrevious.FlatAppearance.BorderSize = 0
        Me.btnAdvPrinterSetDefaultsPrevious.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvPrinterSetDefaultsPrevious.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvPrinterSetDefaultsPrevious.Name = "btnAdvPrinterSetDefaultsPrevious"
        Me.ToolTip1.SetToolTip(Me.btnAdvPrinterSetDefaultsPrevious, resources.GetString("btnAdvPrinterSetDefaultsPrevious.ToolTip"))
        Me.btnAdvPrinterSetDefaultsPrevious.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.lblAdvPrinterTitle, "lblAdvPrinterTitle")
        Me.lblAdvPrinterTitle.Name = "lblAdvPrinterTitle"
        Me.PanelAdvancedPrintMedia.Controls.Add(Me.tcAdvancedPrintMedia)
        Me.PanelAdvancedPrintMedia.Controls.Add(Me.btnAdvPrintMediaHelpLink)
        Me.PanelAdvancedPrintMedia.Controls.Add(Me.lblAdvPrintMediaTitle)
        resources.ApplyResources(Me.PanelAdvancedPrintMedia, "PanelAdvancedPrintMedia")
        Me.PanelAdvancedPrintMedia.Name = "PanelAdvancedPrintMedia"
        Me.tcAdvancedPrintMedia.Controls.Add(Me.tpAdvPrintMediaMediaSettings)
        Me.tcAdvancedPrintMedia.Controls.Add(Me.tpAdvPrintMediaMediaSettings2)
        resources.ApplyResources(Me.tcAdvancedPrintMedia, "tcAdvancedPrintMedia")
        Me.tcAdvancedPrintMedia.Name = "tcAdvancedPrintMedia"
        Me.tcAdvancedPrintMedia.SelectedIndex = 0
        Me.tpAdvPrintMediaMediaSettings.Controls.Add(Me.btnAdvMediaMedia1Submit)
        Me.tpAdvPrintMediaMediaSettings.Controls.Add(Me.pbAdvPrintMediaAutoRibbonMode)
        Me.tpAdvPrintMediaMediaSettings.Controls.Add(Me.pbAdvPrintMediaAutoPaperSensorType)
        Me.tpAdvPrintMediaMediaSettings.Controls.Add(Me.btnAdvPrintMediaNext)
        Me.tpAdvPrintMediaMediaSettings.Controls.Add(Me.lblAdvPrintMediaPaperSensorSide)
        Me.tpAdvPrintMediaMediaSettings.Controls.Add(Me.rbAdvPrintMediaPaperSensorSideInside)
        Me.tpAdvPrintMediaMediaSettings.Controls.Add(Me.rbAdvPrintMediaPaperSensorSideOutside)
        Me.tpAdvPrintMediaMediaSettings.Controls.Add(Me.lblAdvPrintMediaPaperSensorType)
        Me.tpAdvPrintMediaMediaSettings.Controls.Add(Me.ddlAdvPrintMediaPaperSensorType)
        Me.tpAdvPrintMediaMediaSettings.Controls.Add(Me.lblAdvPrintMediaRibbonMode)
        Me.tpAdvPrintMediaMediaSettings.Controls.Add(Me.ddlAdvPrintMediaRibbonMode)
        resources.ApplyResources(Me.tpAdvPrintMediaMediaSettings, "tpAdvPrintMediaMediaSettings")
        Me.tpAdvPrintMediaMediaSettings.Name = "tpAdvPrintMediaMediaSettings"
        Me.tpAdvPrintMediaMediaSettings.UseVisualStyleBackColor = True
        Me.btnAdvMediaMedia1Submit.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.btnAdvMediaMedia1Submit, "btnAdvMediaMedia1Submit")
        Me.btnAdvMediaMedia1Submit.FlatAppearance.BorderSize = 0
        Me.btnAdvMediaMedia1Submit.Name = "btnAdvMediaMedia1Submit"
        Me.ToolTip1.SetToolTip(Me.btnAdvMediaMedia1Submit, resources.GetString("btnAdvMediaMedia1Submit.ToolTip"))
        Me.btnAdvMediaMedia1Submit.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.pbAdvPrintMediaAutoRibbonMode, "pbAdvPrintMediaAutoRibbonMode")
        Me.pbAdvPrintMediaAutoRibbonMode.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbAdvPrintMediaAutoRibbonMode.Name = "pbAdvPrintMediaAutoRibbonMode"
        Me.pbAdvPrintMediaAutoRibbonMode.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbAdvPrintMediaAutoRibbonMode, resources.GetString("pbAdvPrintMediaAutoRibbonMode.ToolTip"))
        resources.ApplyResources(Me.pbAdvPrintMediaAutoPaperSensorType, "pbAdvPrintMediaAutoPaperSensorType")
        Me.pbAdvPrintMediaAutoPaperSensorType.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbAdvPrintMediaAutoPaperSensorType.Name = "pbAdvPrintMediaAutoPaperSensorType"
        Me.pbAdvPrintMediaAutoPaperSensorType.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbAdvPrintMediaAutoPaperSensorType, resources.GetString("pbAdvPrintMediaAutoPaperSensorType.ToolTip"))
        Me.btnAdvPrintMediaNext.BackColor = System.Drawing.Color.Transparent
        Me.btnAdvPrintMediaNext.BackgroundImage = My.Resources.Resources.Arrow_Next
        resources.ApplyResources(Me.btnAdvPrintMediaNext, "btnAdvPrintMediaNext")
        Me.btnAdvPrintMediaNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvPrintMediaNext.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvPrintMediaNext.FlatAppearance.BorderSize = 0
        Me.btnAdvPrintMediaNext.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvPrintMediaNext.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvPrintMediaNext.Name = "btnAdvPrintMediaNext"
        Me.ToolTip1.SetToolTip(Me.btnAdvPrintMediaNext, resources.GetString("btnAdvPrintMediaNext.ToolTip"))
        Me.btnAdvPrintMediaNext.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.lblAdvPrintMediaPaperSensorSide, "lblAdvPrintMediaPaperSensorSide")
        Me.lblAdvPrintMediaPaperSensorSide.Name = "lblAdvPrintMediaPaperSensorSide"
        resources.ApplyResources(Me.rbAdvPrintMediaPaperSensorSideInside, "rbAdvPrintMediaPaperSensorSideInside")
        Me.rbAdvPrintMediaPaperSensorSideInside.Name = "rbAdvPrintMediaPaperSensorSideInside"
        Me.rbAdvPrintMediaPaperSensorSideInside.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.rbAdvPrintMediaPaperSensorSideOutside, "rbAdvPrintMediaPaperSensorSideOutside")
        Me.rbAdvPrintMediaPaperSensorSideOutside.Checked = True
        Me.rbAdvPrintMediaPaperSensorSideOutside.Name = "rbAdvPrintMediaPaperSensorSideOutside"
        Me.rbAdvPrintMediaPaperSensorSideOutside.TabStop = True
        Me.rbAdvPrintMediaPaperSensorSideOutside.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.lblAdvPrintMediaPaperSensorType, "lblAdvPrintMediaPaperSensorType")
        Me.lblAdvPrintMediaPaperSensorType.Name = "lblAdvPrintMediaPaperSensorType"
        Me.ddlAdvPrintMediaPaperSensorType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlAdvPrintMediaPaperSensorType.FormattingEnabled = True
        Me.ddlAdvPrintMediaPaperSensorType.Items.AddRange(New Object() {resources.GetString("ddlAdvPrintMediaPaperSensorType.Items"), resources.GetString("ddlAdvPrintMediaPaperSensorType.Items1"), resources.GetString("ddlAdvPrintMediaPaperSensorType.Items2"), resources.GetString("ddlAdvPrintMediaPaperSensorType.Items3"), resources.GetString("ddlAdvPrintMediaPaperSensorType.Items4")})
        resources.ApplyResources(Me.ddlAdvPrintMediaPaperSensorType, "ddlAdvPrintMediaPaperSensorType")
        Me.ddlAdvPrintMediaPaperSensorType.Name = "ddlAdvPrintMediaPaperSensorType"
        resources.ApplyResources(Me.lblAdvPrintMediaRibbonMode, "lblAdvPrintMediaRibbonMode")
        Me.lblAdvPrintMediaRibbonMode.Name = "lblAdvPrintMediaRibbonMode"
        Me.ddlAdvPrintMediaRibbonMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ddlAdvPrintMediaRibbonMode, "ddlAdvPrintMediaRibbonMode")
        Me.ddlAdvPrintMediaRibbonMode.FormattingEnabled = True
        Me.ddlAdvPrintMediaRibbonMode.Items.AddRange(New Object() {resources.GetString("ddlAdvPrintMediaRibbonMode.Items"), resources.GetString("ddlAdvPrintMediaRibbonMode.Items1"), resources.GetString("ddlAdvPrintMediaRibbonMode.Items2")})
        Me.ddlAdvPrintMediaRibbonMode.Name = "ddlAdvPrintMediaRibbonMode"
        Me.tpAdvPrintMediaMediaSettings2.Controls.Add(Me.lblAdvPrintMediaGapMarkOffsetUnits)
        Me.tpAdvPrintMediaMediaSettings2.Controls.Add(Me.lblAdvPrintMediaGapMarkNoiseUnits)
        Me.tpAdvPrintMediaMediaSettings2.Controls.Add(Me.lblAdvPrintMediaGapMarkNoise)
        Me.tpAdvPrintMediaMediaSettings2.Controls.Add(Me.lblAdvPrintMediaGapMarkOffset)
        Me.tpAdvPrintMediaMediaSettings2.Controls.Add(Me.nudAdvPrintMediaGapMarkNoise)
        Me.tpAdvPrintMediaMediaSettings2.Controls.Add(Me.nudAdvPrintMediaGapMarkOffset)
        Me.tpAdvPrintMediaMediaSettings2.Controls.Add(Me.btnAdvMediaMedia2Submit)
        Me.tpAdvPrintMediaMediaSettings2.Controls.Add(Me.pbAdvPrintMediaAutoHeadPressure)
        Me.tpAdvPrintMediaMediaSettings2.Controls.Add(Me.pbAdvPrintMediaAutoRibbonTensionRear)
        Me.tpAdvPrintMediaMediaSettings2.Controls.Add(Me.pbAdvPrintMediaAutoRibbonTensionFront)
        Me.tpAdvPrintMediaMediaSettings2.Controls.Add(Me.pbAdvPrintMediaAutoRewinderTension)
        Me.tpAdvPrintMediaMediaSettings2.Controls.Add(Me.pbAdvPrintMediaAutoHeatBalance)
        Me.tpAdvPrintMediaMediaSettings2.Controls.Add(Me.pbAdvPrintMediaAutoHeat)
        Me.tpAdvPrintMediaMediaSettings2.Controls.Add(Me.nudAdvPrintMediaRibbonTensionRear)
        Me.tpAdvPrintMediaMediaSettings2.Controls.Add(Me.nudAdvPrintMediaRibbonTensionFront)
        Me.tpAdvPrintMediaMediaSettings2.Controls.Add(Me.nudAdvPrintMediaRewinderTension)
        Me.tpAdvPrintMediaMediaSettings2.Controls.Add(Me.lblAdvPrintMediaRibbonTensionFront)
        Me.tpAdvPrintMediaMediaSettings2.Controls.Add(Me.lblAdvPrintMediaRewinderTension)
        Me.tpAdvPrintMediaMediaSettings2.Controls.Add(Me.lblAdvPrintMediaRibbonTensionRear)
        Me.tpAdvPrintMediaMediaSettings2.Controls.Add(Me.btnAdvPrintMediaPrevious)
        Me.tpAdvPrintMediaMediaSettings2.Controls.Add(Me.lblAdvPrintMediaHeat)
        Me.tpAdvPrintMediaMediaSettings2.Controls.Add(Me.lblAdvPrintMediaRibbonLowDiameter)
        Me.tpAdvPrintMediaMediaSettings2.Controls.Add(Me.nudAdvPrintMediaHeat)
        Me.tpAdvPrintMediaMediaSettings2.Controls.Add(Me.lblAdvPrintMediaRibbonLowDiameterUnits)
        Me.tpAdvPrintMediaMediaSettings2.Controls.Add(Me.nudAdvPrintMediaRibbonLowDiameter)
        Me.tpAdvPrintMediaMediaSettings2.Controls.Add(Me.lblAdvPrintMediaHeatBalance)
        Me.tpAdvPrintMediaMediaSettings2.Controls.Add(Me.nudAdvPrintMediaHeadPressure)
        Me.tpAdvPrintMediaMediaSettings2.Controls.Add(Me.lblAdvPrintMediaHeadPressure)
        Me.tpAdvPrintMediaMediaSettings2.Controls.Add(Me.nudAdvPrintMediaHeatBalance)
        resources.ApplyResources(Me.tpAdvPrintMediaMediaSettings2, "tpAdvPrintMediaMediaSettings2")
        Me.tpAdvPrintMediaMediaSettings2.Name = "tpAdvPrintMediaMediaSettings2"
        Me.tpAdvPrintMediaMediaSettings2.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.lblAdvPrintMediaGapMarkOffsetUnits, "lblAdvPrintMediaGapMarkOffsetUnits")
        Me.lblAdvPrintMediaGapMarkOffsetUnits.Name = "lblAdvPrintMediaGapMarkOffsetUnits"
        resources.ApplyResources(Me.lblAdvPrintMediaGapMarkNoiseUnits, "lblAdvPrintMediaGapMarkNoiseUnits")
        Me.lblAdvPrintMediaGapMarkNoiseUnits.Name = "lblAdvPrintMediaGapMarkNoiseUnits"
        resources.ApplyResources(Me.lblAdvPrintMediaGapMarkNoise, "lblAdvPrintMediaGapMarkNoise")
        Me.lblAdvPrintMediaGapMarkNoise.Name = "lblAdvPrintMediaGapMarkNoise"
        resources.ApplyResources(Me.lblAdvPrintMediaGapMarkOffset, "lblAdvPrintMediaGapMarkOffset")
        Me.lblAdvPrintMediaGapMarkOffset.Name = "lblAdvPrintMediaGapMarkOffset"
        resources.ApplyResources(Me.nudAdvPrintMediaGapMarkNoise, "nudAdvPrintMediaGapMarkNoise")
        Me.nudAdvPrintMediaGapMarkNoise.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
        Me.nudAdvPrintMediaGapMarkNoise.Name = "nudAdvPrintMediaGapMarkNoise"
        Me.nudAdvPrintMediaGapMarkOffset.DecimalPlaces = 2
        Me.nudAdvPrintMediaGapMarkOffset.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        resources.ApplyResources(Me.nudAdvPrintMediaGapMarkOffset, "nudAdvPrintMediaGapMarkOffset")
        Me.nudAdvPrintMediaGapMarkOffset.Maximum = New Decimal(New Integer() {1200, 0, 0, 131072})
        Me.nudAdvPrintMediaGapMarkOffset.Minimum = New Decimal(New Integer() {1200, 0, 0, -2147352576})
        Me.nudAdvPrintMediaGapMarkOffset.Name = "nudAdvPrintMediaGapMarkOffset"
        Me.btnAdvMediaMedia2Submit.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.btnAdvMediaMedia2Submit, "btnAdvMediaMedia2Submit")
        Me.btnAdvMediaMedia2Submit.FlatAppearance.BorderSize = 0
        Me.btnAdvMediaMedia2Submit.Name = "btnAdvMediaMedia2Submit"
        Me.ToolTip1.SetToolTip(Me.btnAdvMediaMedia2Submit, resources.GetString("btnAdvMediaMedia2Submit.ToolTip"))
        Me.btnAdvMediaMedia2Submit.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.pbAdvPrintMediaAutoHeadPressure, "pbAdvPrintMediaAutoHeadPressure")
        Me.pbAdvPrintMediaAutoHeadPressure.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbAdvPrintMediaAutoHeadPressure.Image = My.Resources.Resources.Auto_20x20
        Me.pbAdvPrintMediaAutoHeadPressure.Name = "pbAdvPrintMediaAutoHeadPressure"
        Me.pbAdvPrintMediaAutoHeadPressure.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbAdvPrintMediaAutoHeadPressure, resources.GetString("pbAdvPrintMediaAutoHeadPressure.ToolTip"))
        resources.ApplyResources(Me.pbAdvPrintMediaAutoRibbonTensionRear, "pbAdvPrintMediaAutoRibbonTensionRear")
        Me.pbAdvPrintMediaAutoRibbonTensionRear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbAdvPrintMediaAutoRibbonTensionRear.Image = My.Resources.Resources.Auto_20x20
        Me.pbAdvPrintMediaAutoRibbonTensionRear.Name = "pbAdvPrintMediaAutoRibbonTensionRear"
        Me.pbAdvPrintMediaAutoRibbonTensionRear.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbAdvPrintMediaAutoRibbonTensionRear, resources.GetString("pbAdvPrintMediaAutoRibbonTensionRear.ToolTip"))
        resources.ApplyResources(Me.pbAdvPrintMediaAutoRibbonTensionFront, "pbAdvPrintMediaAutoRibbonTensionFront")
        Me.pbAdvPrintMediaAutoRibbonTensionFront.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbAdvPrintMediaAutoRibbonTensionFront.Image = My.Resources.Resources.Auto_20x20
        Me.pbAdvPrintMediaAutoRibbonTensionFront.Name = "pbAdvPrintMediaAutoRibbonTensionFront"
        Me.pbAdvPrintMediaAutoRibbonTensionFront.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbAdvPrintMediaAutoRibbonTensionFront, resources.GetString("pbAdvPrintMediaAutoRibbonTensionFront.ToolTip"))
        resources.ApplyResources(Me.pbAdvPrintMediaAutoRewinderTension, "pbAdvPrintMediaAutoRewinderTension")
        Me.pbAdvPrintMediaAutoRewinderTension.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbAdvPrintMediaAutoRewinderTension.Image = My.Resources.Resources.Auto_20x20
        Me.pbAdvPrintMediaAutoRewinderTension.Name = "pbAdvPrintMediaAutoRewinderTension"
        Me.pbAdvPrintMediaAutoRewinderTension.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbAdvPrintMediaAutoRewinderTension, resources.GetString("pbAdvPrintMediaAutoRewinderTension.ToolTip"))
        resources.ApplyResources(Me.pbAdvPrintMediaAutoHeatBalance, "pbAdvPrintMediaAutoHeatBalance")
        Me.pbAdvPrintMediaAutoHeatBalance.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbAdvPrintMediaAutoHeatBalance.Name = "pbAdvPrintMediaAutoHeatBalance"
        Me.pbAdvPrintMediaAutoHeatBalance.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbAdvPrintMediaAutoHeatBalance, resources.GetString("pbAdvPrintMediaAutoHeatBalance.ToolTip"))
        resources.ApplyResources(Me.pbAdvPrintMediaAutoHeat, "pbAdvPrintMediaAutoHeat")
        Me.pbAdvPrintMediaAutoHeat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbAdvPrintMediaAutoHeat.Name = "pbAdvPrintMediaAutoHeat"
        Me.pbAdvPrintMediaAutoHeat.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbAdvPrintMediaAutoHeat, resources.GetString("pbAdvPrintMediaAutoHeat.ToolTip"))
        resources.ApplyResources(Me.nudAdvPrintMediaRibbonTensionRear, "nudAdvPrintMediaRibbonTensionRear")
        Me.nudAdvPrintMediaRibbonTensionRear.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.nudAdvPrintMediaRibbonTensionRear.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudAdvPrintMediaRibbonTensionRear.Name = "nudAdvPrintMediaRibbonTensionRear"
        Me.nudAdvPrintMediaRibbonTensionRear.Value = New Decimal(New Integer() {15, 0, 0, 0})
        resources.ApplyResources(Me.nudAdvPrintMediaRibbonTensionFront, "nudAdvPrintMediaRibbonTensionFront")
        Me.nudAdvPrintMediaRibbonTensionFront.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.nudAdvPrintMediaRibbonTensionFront.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudAdvPrintMediaRibbonTensionFront.Name = "nudAdvPrintMediaRibbonTensionFront"
        Me.nudAdvPrintMediaRibbonTensionFront.Value = New Decimal(New Integer() {20, 0, 0, 0})
        resources.ApplyResources(Me.nudAdvPrintMediaRewinderTension, "nudAdvPrintMediaRewinderTension")
        Me.nudAdvPrintMediaRewinderTension.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.nudAdvPrintMediaRewinderTension.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudAdvPrintMediaRewinderTension.Name = "nudAdvPrintMediaRewinderTension"
        Me.nudAdvPrintMediaRewinderTension.Value = New Decimal(New Integer() {12, 0, 0, 0})
        resources.ApplyResources(Me.lblAdvPrintMediaRibbonTensionFront, "lblAdvPrintMediaRibbonTensionFront")
        Me.lblAdvPrintMediaRibbonTensionFront.Name = "lblAdvPrintMediaRibbonTensionFront"
        resources.ApplyResources(Me.lblAdvPrintMediaRewinderTension, "lblAdvPrintMediaRewinderTension")
        Me.lblAdvPrintMediaRewinderTension.Name = "lblAdvPrintMediaRewinderTension"
        resources.ApplyResources(Me.lblAdvPrintMediaRibbonTensionRear, "lblAdvPrintMediaRibbonTensionRear")
        Me.lblAdvPrintMediaRibbonTensionRear.Name = "lblAdvPrintMediaRibbonTensionRear"
        Me.btnAdvPrintMediaPrevious.BackColor = System.Drawing.Color.Transparent
        Me.btnAdvPrintMediaPrevious.BackgroundImage = My.Resources.Resources.Arrow_Previous
        resources.ApplyResources(Me.btnAdvPrintMediaPrevious, "btnAdvPrintMediaPrevious")
        Me.btnAdvPrintMediaPrevious.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvPrintMediaPrevious.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvPrintMediaPrevious.FlatAppearance.BorderSize = 0
        Me.btnAdvPrintMediaPrevious.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvPrintMediaPrevious.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvPrintMediaPrevious.Name = "btnAdvPrintMediaPrevious"
        Me.ToolTip1.SetToolTip(Me.btnAdvPrintMediaPrevious, resources.GetString("btnAdvPrintMediaPrevious.ToolTip"))
        Me.btnAdvPrintMediaPrevious.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.lblAdvPrintMediaHeat, "lblAdvPrintMediaHeat")
        Me.lblAdvPrintMediaHeat.Name = "lblAdvPrintMediaHeat"
        resources.ApplyResources(Me.lblAdvPrintMediaRibbonLowDiameter, "lblAdvPrintMediaRibbonLowDiameter")
        Me.lblAdvPrintMediaRibbonLowDiameter.Name = "lblAdvPrintMediaRibbonLowDiameter"
        resources.ApplyResources(Me.nudAdvPrintMediaHeat, "nudAdvPrintMediaHeat")
        Me.nudAdvPrintMediaHeat.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.nudAdvPrintMediaHeat.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudAdvPrintMediaHeat.Name = "nudAdvPrintMediaHeat"
        Me.nudAdvPrintMediaHeat.Value = New Decimal(New Integer() {4, 0, 0, 0})
        resources.ApplyResources(Me.lblAdvPrintMediaRibbonLowDiameterUnits, "lblAdvPrintMediaRibbonLowDiameterUnits")
        Me.lblAdvPrintMediaRibbonLowDiameterUnits.Name = "lblAdvPrintMediaRibbonLowDiameterUnits"
        Me.nudAdvPrintMediaRibbonLowDiameter.DecimalPlaces = 2
        Me.nudAdvPrintMediaRibbonLowDiameter.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        resources.ApplyResources(Me.nudAdvPrintMediaRibbonLowDiameter, "nudAdvPrintMediaRibbonLowDiameter")
        Me.nudAdvPrintMediaRibbonLowDiameter.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.nudAdvPrintMediaRibbonLowDiameter.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudAdvPrintMediaRibbonLowDiameter.Name = "nudAdvPrintMediaRibbonLowDiameter"
        Me.nudAdvPrintMediaRibbonLowDiameter.Value = New Decimal(New Integer() {150, 0, 0, 131072})
        resources.ApplyResources(Me.lblAdvPrintMediaHeatBalance, "lblAdvPrintMediaHeatBalance")
        Me.lblAdvPrintMediaHeatBalance.Name = "lblAdvPrintMediaHeatBalance"
        resources.ApplyResources(Me.nudAdvPrintMediaHeadPressure, "nudAdvPrintMediaHeadPressure")
        Me.nudAdvPrintMediaHeadPressure.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudAdvPrintMediaHeadPressure.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudAdvPrintMediaHeadPressure.Name = "nudAdvPrintMediaHeadPressure"
        Me.nudAdvPrintMediaHeadPressure.Value = New Decimal(New Integer() {7, 0, 0, 0})
        resources.ApplyResources(Me.lblAdvPrintMediaHeadPressure, "lblAdvPrintMediaHeadPressure")
        Me.lblAdvPrintMediaHeadPressure.Name = "lblAdvPrintMediaHeadPressure"
        resources.ApplyResources(Me.nudAdvPrintMediaHeatBalance, "nudAdvPrintMediaHeatBalance")
        Me.nudAdvPrintMediaHeatBalance.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudAdvPrintMediaHeatBalance.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudAdvPrintMediaHeatBalance.Name = "nudAdvPrintMediaHeatBalance"
        Me.nudAdvPrintMediaHeatBalance.Value = New Decimal(New Integer() {7, 0, 0, 0})
        Me.btnAdvPrintMediaHelpLink.BackColor = System.Drawing.Color.Transparent
        Me.btnAdvPrintMediaHelpLink.BackgroundImage = My.Resources.Resources.About
        resources.ApplyResources(Me.btnAdvPrintMediaHelpLink, "btnAdvPrintMediaHelpLink")
        Me.btnAdvPrintMediaHelpLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvPrintMediaHelpLink.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvPrintMediaHelpLink.FlatAppearance.BorderSize = 0
        Me.btnAdvPrintMediaHelpLink.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvPrintMediaHelpLink.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvPrintMediaHelpLink.Name = "btnAdvPrintMediaHelpLink"
        Me.ToolTip1.SetToolTip(Me.btnAdvPrintMediaHelpLink, resources.GetString("btnAdvPrintMediaHelpLink.ToolTip"))
        Me.btnAdvPrintMediaHelpLink.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.lblAdvPrintMediaTitle, "lblAdvPrintMediaTitle")
        Me.lblAdvPrintMediaTitle.Name = "lblAdvPrintMediaTitle"
        Me.PanelAdvancedAdjustments.Controls.Add(Me.btnAdvAdjustmentsHelpLink)
        Me.PanelAdvancedAdjustments.Controls.Add(Me.lblAdvAdjustmentsTitle)
        Me.PanelAdvancedAdjustments.Controls.Add(Me.tcAdvAdjustments)
        resources.ApplyResources(Me.PanelAdvancedAdjustments, "PanelAdvancedAdjustments")
        Me.PanelAdvancedAdjustments.Name = "PanelAdvancedAdjustments"
        Me.btnAdvAdjustmentsHelpLink.BackColor = System.Drawing.Color.Transparent
        Me.btnAdvAdjustmentsHelpLink.BackgroundImage = My.Resources.Resources.About
        resources.ApplyResources(Me.btnAdvAdjustmentsHelpLink, "btnAdvAdjustmentsHelpLink")
        Me.btnAdvAdjustmentsHelpLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvAdjustmentsHelpLink.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvAdjustmentsHelpLink.FlatAppearance.BorderSize = 0
        Me.btnAdvAdjustmentsHelpLink.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvAdjustmentsHelpLink.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvAdjustmentsHelpLink.Name = "btnAdvAdjustmentsHelpLink"
        Me.ToolTip1.SetToolTip(Me.btnAdvAdjustmentsHelpLink, resources.GetString("btnAdvAdjustmentsHelpLink.ToolTip"))
        Me.btnAdvAdjustmentsHelpLink.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.lblAdvAdjustmentsTitle, "lblAdvAdjustmentsTitle")
        Me.lblAdvAdjustmentsTitle.Name = "lblAdvAdjustmentsTitle"
        Me.tcAdvAdjustments.Controls.Add(Me.tpAdvancedPrintAdjustments)
        Me.tcAdvAdjustments.Controls.Add(Me.tpAdvancedAdjustmentsMediaAdjustments)
        resources.ApplyResources(Me.tcAdvAdjustments, "tcAdvAdjustments")
        Me.tcAdvAdjustments.Name = "tcAdvAdjustments"
        Me.tcAdvAdjustments.SelectedIndex = 0
        Me.tpAdvancedPrintAdjustments.Controls.Add(Me.btnAdvAdjustmentsPrintSubmit)
        Me.tpAdvancedPrintAdjustments.Controls.Add(Me.lblAdvAdjustmentsHorizontalAdjDots)
        Me.tpAdvancedPrintAdjustments.Controls.Add(Me.lblAdvAdjustmentsVerticalAdjDots)
        Me.tpAdvancedPrintAdjustments.Controls.Add(Me.btnAdvAdjustmentsMediaAdjNext)
        Me.tpAdvancedPrintAdjustments.Controls.Add(Me.lblAdvAdjustmentsHorizontalAdj)
        Me.tpAdvancedPrintAdjustments.Controls.Add(Me.nudAdvAdjustmentsHorizontalAdj)
        Me.tpAdvancedPrintAdjustments.Controls.Add(Me.lblAdvAdjustmentsVerticalAdjustment)
        Me.tpAdvancedPrintAdjustments.Controls.Add(Me.nudAdvAdjustmentsVerticalAdj)
        Me.tpAdvancedPrintAdjustments.Controls.Add(Me.lblAdvAdjustmentsPrintSharpnessDarker)
        Me.tpAdvancedPrintAdjustments.Controls.Add(Me.lblAdvAdjustmentsPrintSharpnessLighter)
        Me.tpAdvancedPrintAdjustments.Controls.Add(Me.btnAdvAdjustmentsPrintSharpnessDecrease)
        Me.tpAdvancedPrintAdjustments.Controls.Add(Me.btnAdvAdjustmentsPrintSharpnessIncrease)
        Me.tpAdvancedPrintAdjustments.Controls.Add(Me.lblAdvAdjustmentsPrintSharpnessCount)
        Me.tpAdvancedPrintAdjustments.Controls.Add(Me.tbAdvAdjustmentsPrintSharpness)
        Me.tpAdvancedPrintAdjustments.Controls.Add(Me.lblAdvAdjustmentsPrintDarknessDarker)
        Me.tpAdvancedPrintAdjustments.Controls.Add(Me.lblAdvAdjustmentsPrintDarknessLighter)
        Me.tpAdvancedPrintAdjustments.Controls.Add(Me.btnAdvAdjustmentsPrintDarknessDecrease)
        Me.tpAdvancedPrintAdjustments.Controls.Add(Me.btnAdvAdjustmentsPrintDarknessIncrease)
        Me.tpAdvancedPrintAdjustments.Controls.Add(Me.lblAdvAdjustmentsPrintDarknessCount)
        Me.tpAdvancedPrintAdjustments.Controls.Add(Me.tbAdvAdjustmentsPrintDarkness)
        resources.ApplyResources(Me.tpAdvancedPrintAdjustments, "tpAdvancedPrintAdjustments")
        Me.tpAdvancedPrintAdjustments.Name = "tpAdvancedPrintAdjustments"
        Me.tpAdvancedPrintAdjustments.UseVisualStyleBackColor = True
        Me.btnAdvAdjustmentsPrintSubmit.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.btnAdvAdjustmentsPrintSubmit, "btnAdvAdjustmentsPrintSubmit")
        Me.btnAdvAdjustmentsPrintSubmit.FlatAppearance.BorderSize = 0
        Me.btnAdvAdjustmentsPrintSubmit.Name = "btnAdvAdjustmentsPrintSubmit"
        Me.ToolTip1.SetToolTip(Me.btnAdvAdjustmentsPrintSubmit, resources.GetString("btnAdvAdjustmentsPrintSubmit.ToolTip"))
        Me.btnAdvAdjustmentsPrintSubmit.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.lblAdvAdjustmentsHorizontalAdjDots, "lblAdvAdjustmentsHorizontalAdjDots")
        Me.lblAdvAdjustmentsHorizontalAdjDots.Name = "lblAdvAdjustmentsHorizontalAdjDots"
        resources.ApplyResources(Me.lblAdvAdjustmentsVerticalAdjDots, "lblAdvAdjustmentsVerticalAdjDots")
        Me.lblAdvAdjustmentsVerticalAdjDots.Name = "lblAdvAdjustmentsVerticalAdjDots"
        Me.btnAdvAdjustmentsMediaAdjNext.BackColor = System.Drawing.Color.Transparent
        Me.btnAdvAdjustmentsMediaAdjNext.BackgroundImage = My.Resources.Resources.Arrow_Next
        resources.ApplyResources(Me.btnAdvAdjustmentsMediaAdjNext, "btnAdvAdjustmentsMediaAdjNext")
        Me.btnAdvAdjustmentsMediaAdjNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvAdjustmentsMediaAdjNext.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvAdjustmentsMediaAdjNext.FlatAppearance.BorderSize = 0
        Me.btnAdvAdjustmentsMediaAdjNext.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvAdjustmentsMediaAdjNext.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvAdjustmentsMediaAdjNext.Name = "btnAdvAdjustmentsMediaAdjNext"
        Me.ToolTip1.SetToolTip(Me.btnAdvAdjustmentsMediaAdjNext, resources.GetString("btnAdvAdjustmentsMediaAdjNext.ToolTip"))
        Me.btnAdvAdjustmentsMediaAdjNext.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.lblAdvAdjustmentsHorizontalAdj, "lblAdvAdjustmentsHorizontalAdj")
        Me.lblAdvAdjustmentsHorizontalAdj.Name = "lblAdvAdjustmentsHorizontalAdj"
        resources.ApplyResources(Me.nudAdvAdjustmentsHorizontalAdj, "nudAdvAdjustmentsHorizontalAdj")
        Me.nudAdvAdjustmentsHorizontalAdj.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.nudAdvAdjustmentsHorizontalAdj.Name = "nudAdvAdjustmentsHorizontalAdj"
        resources.ApplyResources(Me.lblAdvAdjustmentsVerticalAdjustment, "lblAdvAdjustmentsVerticalAdjustment")
        Me.lblAdvAdjustmentsVerticalAdjustment.Name = "lblAdvAdjustmentsVerticalAdjustment"
        resources.ApplyResources(Me.nudAdvAdjustmentsVerticalAdj, "nudAdvAdjustmentsVerticalAdj")
        Me.nudAdvAdjustmentsVerticalAdj.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.nudAdvAdjustmentsVerticalAdj.Name = "nudAdvAdjustmentsVerticalAdj"
        resources.ApplyResources(Me.lblAdvAdjustmentsPrintSharpnessDarker, "lblAdvAdjustmentsPrintSharpnessDarker")
        Me.lblAdvAdjustmentsPrintSharpnessDarker.Name = "lblAdvAdjustmentsPrintSharpnessDarker"
        resources.ApplyResources(Me.lblAdvAdjustmentsPrintSharpnessLighter, "lblAdvAdjustmentsPrintSharpnessLighter")
        Me.lblAdvAdjustmentsPrintSharpnessLighter.Name = "lblAdvAdjustmentsPrintSharpnessLighter"
        Me.btnAdvAdjustmentsPrintSharpnessDecrease.BackgroundImage = My.Resources.Resources.button_minus_up
        resources.ApplyResources(Me.btnAdvAdjustmentsPrintSharpnessDecrease, "btnAdvAdjustmentsPrintSharpnessDecrease")
        Me.btnAdvAdjustmentsPrintSharpnessDecrease.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvAdjustmentsPrintSharpnessDecrease.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvAdjustmentsPrintSharpnessDecrease.FlatAppearance.BorderSize = 0
        Me.btnAdvAdjustmentsPrintSharpnessDecrease.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvAdjustmentsPrintSharpnessDecrease.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvAdjustmentsPrintSharpnessDecrease.Name = "btnAdvAdjustmentsPrintSharpnessDecrease"
        Me.btnAdvAdjustmentsPrintSharpnessDecrease.UseVisualStyleBackColor = True
        Me.btnAdvAdjustmentsPrintSharpnessIncrease.BackgroundImage = My.Resources.Resources.button_add_up
        resources.ApplyResources(Me.btnAdvAdjustmentsPrintSharpnessIncrease, "btnAdvAdjustmentsPrintSharpnessIncrease")
        Me.btnAdvAdjustmentsPrintSharpnessIncrease.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvAdjustmentsPrintSharpnessIncrease.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvAdjustmentsPrintSharpnessIncrease.FlatAppearance.BorderSize = 0
        Me.btnAdvAdjustmentsPrintSharpnessIncrease.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvAdjustmentsPrintSharpnessIncrease.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvAdjustmentsPrintSharpnessIncrease.Name = "btnAdvAdjustmentsPrintSharpnessIncrease"
        Me.btnAdvAdjustmentsPrintSharpnessIncrease.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.lblAdvAdjustmentsPrintSharpnessCount, "lblAdvAdjustmentsPrintSharpnessCount")
        Me.lblAdvAdjustmentsPrintSharpnessCount.Name = "lblAdvAdjustmentsPrintSharpnessCount"
        Me.tbAdvAdjustmentsPrintSharpness.BackColor = System.Drawing.SystemColors.ButtonHighlight
        resources.ApplyResources(Me.tbAdvAdjustmentsPrintSharpness, "tbAdvAdjustmentsPrintSharpness")
        Me.tbAdvAdjustmentsPrintSharpness.Minimum = -10
        Me.tbAdvAdjustmentsPrintSharpness.Name = "tbAdvAdjustmentsPrintSharpness"
        resources.ApplyResources(Me.lblAdvAdjustmentsPrintDarknessDarker, "lblAdvAdjustmentsPrintDarknessDarker")
        Me.lblAdvAdjustmentsPrintDarknessDarker.Name = "lblAdvAdjustmentsPrintDarknessDarker"
        resources.ApplyResources(Me.lblAdvAdjustmentsPrintDarknessLighter, "lblAdvAdjustmentsPrintDarknessLighter")
        Me.lblAdvAdjustmentsPrintDarknessLighter.Name = "lblAdvAdjustmentsPrintDarknessLighter"
        Me.btnAdvAdjustmentsPrintDarknessDecrease.BackgroundImage = My.Resources.Resources.button_minus_up
        resources.ApplyResources(Me.btnAdvAdjustmentsPrintDarknessDecrease, "btnAdvAdjustmentsPrintDarknessDecrease")
        Me.btnAdvAdjustmentsPrintDarknessDecrease.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvAdjustmentsPrintDarknessDecrease.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvAdjustmentsPrintDarknessDecrease.FlatAppearance.BorderSize = 0
        Me.btnAdvAdjustmentsPrintDarknessDecrease.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvAdjustmentsPrintDarknessDecrease.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvAdjustmentsPrintDarknessDecrease.Name = "btnAdvAdjustmentsPrintDarknessDecrease"
        Me.btnAdvAdjustmentsPrintDarknessDecrease.UseVisualStyleBackColor = True
        Me.btnAdvAdjustmentsPrintDarknessIncrease.BackgroundImage = My.Resources.Resources.button_add_up
        resources.ApplyResources(Me.btnAdvAdjustmentsPrintDarknessIncrease, "btnAdvAdjustmentsPrintDarknessIncrease")
        Me.btnAdvAdjustmentsPrintDarknessIncrease.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvAdjustmentsPrintDarknessIncrease.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvAdjustmentsPrintDarknessIncrease.FlatAppearance.BorderSize = 0
        Me.btnAdvAdjustmentsPrintDarknessIncrease.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvAdjustmentsPrintDarknessIncrease.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvAdjustmentsPrintDarknessIncrease.Name = "btnAdvAdjustmentsPrintDarknessIncrease"
        Me.btnAdvAdjustmentsPrintDarknessIncrease.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.lblAdvAdjustmentsPrintDarknessCount, "lblAdvAdjustmentsPrintDarknessCount")
        Me.lblAdvAdjustmentsPrintDarknessCount.Name = "lblAdvAdjustmentsPrintDarknessCount"
        Me.tbAdvAdjustmentsPrintDarkness.BackColor = System.Drawing.SystemColors.ButtonHighlight
        resources.ApplyResources(Me.tbAdvAdjustmentsPrintDarkness, "tbAdvAdjustmentsPrintDarkness")
        Me.tbAdvAdjustmentsPrintDarkness.Maximum = 20
        Me.tbAdvAdjustmentsPrintDarkness.Minimum = -20
        Me.tbAdvAdjustmentsPrintDarkness.Name = "tbAdvAdjustmentsPrintDarkness"
        Me.tpAdvancedAdjustmentsMediaAdjustments.Controls.Add(Me.btnAdvAdjustmentsMediaSubmit)
        Me.tpAdvancedAdjustmentsMediaAdjustments.Controls.Add(Me.lblAdvAdjustmentsPresentDistAdjDots)
        Me.tpAdvancedAdjustmentsMediaAdjustments.Controls.Add(Me.lblAdvAdjustmentsCutDistAdjDots)
        Me.tpAdvancedAdjustmentsMediaAdjustments.Controls.Add(Me.btnAdvAdjustmentsPrintAdjPrevious)
        Me.tpAdvancedAdjustmentsMediaAdjustments.Controls.Add(Me.lblAdvAdjustmentsPresentDistanceAdj)
        Me.tpAdvancedAdjustmentsMediaAdjustments.Controls.Add(Me.nudAdvAdjustmentsPresentDistanceAdj)
        Me.tpAdvancedAdjustmentsMediaAdjustments.Controls.Add(Me.lblAdvAdjustmentsRibbonTensionFrontAdj)
        Me.tpAdvancedAdjustmentsMediaAdjustments.Controls.Add(Me.nudAdvAdjustmentsRibbonTensionFrontAdj)
        Me.tpAdvancedAdjustmentsMediaAdjustments.Controls.Add(Me.lblAdvAdjustmentsRibbonTensionRearAdj)
        Me.tpAdvancedAdjustmentsMediaAdjustments.Controls.Add(Me.nudAdvAdjustmentsRibbonTensionRearAdj)
        Me.tpAdvancedAdjustmentsMediaAdjustments.Controls.Add(Me.lblAdvAdjustmentsRewinderTensionAdj)
        Me.tpAdvancedAdjustmentsMediaAdjustments.Controls.Add(Me.nudAdvAdjustmentsRewinderTensionAdj)
        Me.tpAdvancedAdjustmentsMediaAdjustments.Controls.Add(Me.lblAdvAdjustmentsCutDistanceAdj)
        Me.tpAdvancedAdjustmentsMediaAdjustments.Controls.Add(Me.lblAdvAdjustmentsHeadPressureAdj)
        Me.tpAdvancedAdjustmentsMediaAdjustments.Controls.Add(Me.nudAdvAdjustmentsCutDistanceAdj)
        Me.tpAdvancedAdjustmentsMediaAdjustments.Controls.Add(Me.nudAdvAdjustmentsHeadPressureAdj)
        resources.ApplyResources(Me.tpAdvancedAdjustmentsMediaAdjustments, "tpAdvancedAdjustmentsMediaAdjustments")
        Me.tpAdvancedAdjustmentsMediaAdjustments.Name = "tpAdvancedAdjustmentsMediaAdjustments"
        Me.tpAdvancedAdjustmentsMediaAdjustments.UseVisualStyleBackColor = True
    End Sub

End Class
