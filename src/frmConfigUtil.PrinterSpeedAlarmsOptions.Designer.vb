Partial Class frmConfigUtil
    Inherits System.Windows.Forms.Form

#Region "InitializeComponent() - InitializeComponentPart4()"
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfigUtil))
        '
        'ckbAdvPrinterAutoTension
        '
        Me.ckbAdvPrinterAutoTension.Name = "ckbAdvPrinterAutoTension"
        Me.ckbAdvPrinterAutoTension.UseVisualStyleBackColor = True
        '
        'ckbAdvPrinterAutoOptionDetect
        '
        resources.ApplyResources(Me.ckbAdvPrinterAutoOptionDetect, "ckbAdvPrinterAutoOptionDetect")
        Me.ckbAdvPrinterAutoOptionDetect.Checked = True
        Me.ckbAdvPrinterAutoOptionDetect.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckbAdvPrinterAutoOptionDetect.Name = "ckbAdvPrinterAutoOptionDetect"
        Me.ckbAdvPrinterAutoOptionDetect.UseVisualStyleBackColor = True
        '
        'ckbAdvPrinterAutoPresentDistance
        '
        resources.ApplyResources(Me.ckbAdvPrinterAutoPresentDistance, "ckbAdvPrinterAutoPresentDistance")
        Me.ckbAdvPrinterAutoPresentDistance.Checked = True
        Me.ckbAdvPrinterAutoPresentDistance.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckbAdvPrinterAutoPresentDistance.Name = "ckbAdvPrinterAutoPresentDistance"
        Me.ckbAdvPrinterAutoPresentDistance.UseVisualStyleBackColor = True
        '
        'ckbAdvPrinterAutoPressure
        '
        resources.ApplyResources(Me.ckbAdvPrinterAutoPressure, "ckbAdvPrinterAutoPressure")
        Me.ckbAdvPrinterAutoPressure.Checked = True
        Me.ckbAdvPrinterAutoPressure.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckbAdvPrinterAutoPressure.Name = "ckbAdvPrinterAutoPressure"
        Me.ckbAdvPrinterAutoPressure.UseVisualStyleBackColor = True
        '
        'tpAdvancedPrinterSpeed
        '
        Me.tpAdvancedPrinterSpeed.Controls.Add(Me.ddlAdvPrinterSpeedReverseSpeed)
        Me.tpAdvancedPrinterSpeed.Controls.Add(Me.ddlAdvPrinterSpeedFeedSpeed)
        Me.tpAdvancedPrinterSpeed.Controls.Add(Me.ddlAdvPrinterSpeedPrintSpeed)
        Me.tpAdvancedPrinterSpeed.Controls.Add(Me.btnAdvPrinterSpeedsSubmit)
        Me.tpAdvancedPrinterSpeed.Controls.Add(Me.pbAdvPrinterSpeedFeedSpeedAuto)
        Me.tpAdvancedPrinterSpeed.Controls.Add(Me.pbAdvPrinterSpeedReverseSpeedAuto)
        Me.tpAdvancedPrinterSpeed.Controls.Add(Me.pbAdvPrinterSpeedPrintSpeedAuto)
        Me.tpAdvancedPrinterSpeed.Controls.Add(Me.btnAdvPrinterSpeedPrevious)
        Me.tpAdvancedPrinterSpeed.Controls.Add(Me.btnAdvPrinterSpeedNext)
        Me.tpAdvancedPrinterSpeed.Controls.Add(Me.btnAdvPrinterSpeedHelpLink)
        Me.tpAdvancedPrinterSpeed.Controls.Add(Me.lblUnitsOfMeasure11)
        Me.tpAdvancedPrinterSpeed.Controls.Add(Me.lblUnitsOfMeasure10)
        Me.tpAdvancedPrinterSpeed.Controls.Add(Me.lblUnitsOfMeasure9)
        Me.tpAdvancedPrinterSpeed.Controls.Add(Me.lblAdvPrinterSpeedPrintSpeed)
        Me.tpAdvancedPrinterSpeed.Controls.Add(Me.lblAdvPrinterSpeedReverseSpeed)
        Me.tpAdvancedPrinterSpeed.Controls.Add(Me.lblAdvPrinterSpeedFeedSpeed)
        resources.ApplyResources(Me.tpAdvancedPrinterSpeed, "tpAdvancedPrinterSpeed")
        Me.tpAdvancedPrinterSpeed.Name = "tpAdvancedPrinterSpeed"
        Me.tpAdvancedPrinterSpeed.UseVisualStyleBackColor = True
        '
        'ddlAdvPrinterSpeedReverseSpeed
        '
        Me.ddlAdvPrinterSpeedReverseSpeed.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlAdvPrinterSpeedReverseSpeed.FormattingEnabled = True
        resources.ApplyResources(Me.ddlAdvPrinterSpeedReverseSpeed, "ddlAdvPrinterSpeedReverseSpeed")
        Me.ddlAdvPrinterSpeedReverseSpeed.Name = "ddlAdvPrinterSpeedReverseSpeed"
        '
        'ddlAdvPrinterSpeedFeedSpeed
        '
        Me.ddlAdvPrinterSpeedFeedSpeed.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlAdvPrinterSpeedFeedSpeed.FormattingEnabled = True
        resources.ApplyResources(Me.ddlAdvPrinterSpeedFeedSpeed, "ddlAdvPrinterSpeedFeedSpeed")
        Me.ddlAdvPrinterSpeedFeedSpeed.Name = "ddlAdvPrinterSpeedFeedSpeed"
        '
        'ddlAdvPrinterSpeedPrintSpeed
        '
        Me.ddlAdvPrinterSpeedPrintSpeed.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlAdvPrinterSpeedPrintSpeed.FormattingEnabled = True
        resources.ApplyResources(Me.ddlAdvPrinterSpeedPrintSpeed, "ddlAdvPrinterSpeedPrintSpeed")
        Me.ddlAdvPrinterSpeedPrintSpeed.Name = "ddlAdvPrinterSpeedPrintSpeed"
        '
        'btnAdvPrinterSpeedsSubmit
        '
        Me.btnAdvPrinterSpeedsSubmit.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.btnAdvPrinterSpeedsSubmit, "btnAdvPrinterSpeedsSubmit")
        Me.btnAdvPrinterSpeedsSubmit.FlatAppearance.BorderSize = 0
        Me.btnAdvPrinterSpeedsSubmit.Name = "btnAdvPrinterSpeedsSubmit"
        Me.ToolTip1.SetToolTip(Me.btnAdvPrinterSpeedsSubmit, resources.GetString("btnAdvPrinterSpeedsSubmit.ToolTip"))
        Me.btnAdvPrinterSpeedsSubmit.UseVisualStyleBackColor = True
        '
        'pbAdvPrinterSpeedFeedSpeedAuto
        '
        resources.ApplyResources(Me.pbAdvPrinterSpeedFeedSpeedAuto, "pbAdvPrinterSpeedFeedSpeedAuto")
        Me.pbAdvPrinterSpeedFeedSpeedAuto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbAdvPrinterSpeedFeedSpeedAuto.Name = "pbAdvPrinterSpeedFeedSpeedAuto"
        Me.pbAdvPrinterSpeedFeedSpeedAuto.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbAdvPrinterSpeedFeedSpeedAuto, resources.GetString("pbAdvPrinterSpeedFeedSpeedAuto.ToolTip"))
        '
        'pbAdvPrinterSpeedReverseSpeedAuto
        '
        resources.ApplyResources(Me.pbAdvPrinterSpeedReverseSpeedAuto, "pbAdvPrinterSpeedReverseSpeedAuto")
        Me.pbAdvPrinterSpeedReverseSpeedAuto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbAdvPrinterSpeedReverseSpeedAuto.Name = "pbAdvPrinterSpeedReverseSpeedAuto"
        Me.pbAdvPrinterSpeedReverseSpeedAuto.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbAdvPrinterSpeedReverseSpeedAuto, resources.GetString("pbAdvPrinterSpeedReverseSpeedAuto.ToolTip"))
        '
        'pbAdvPrinterSpeedPrintSpeedAuto
        '
        resources.ApplyResources(Me.pbAdvPrinterSpeedPrintSpeedAuto, "pbAdvPrinterSpeedPrintSpeedAuto")
        Me.pbAdvPrinterSpeedPrintSpeedAuto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbAdvPrinterSpeedPrintSpeedAuto.Name = "pbAdvPrinterSpeedPrintSpeedAuto"
        Me.pbAdvPrinterSpeedPrintSpeedAuto.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbAdvPrinterSpeedPrintSpeedAuto, resources.GetString("pbAdvPrinterSpeedPrintSpeedAuto.ToolTip"))
        '
        'btnAdvPrinterSpeedPrevious
        '
        Me.btnAdvPrinterSpeedPrevious.BackColor = System.Drawing.Color.Transparent
        Me.btnAdvPrinterSpeedPrevious.BackgroundImage = My.Resources.Resources.Arrow_Previous
        resources.ApplyResources(Me.btnAdvPrinterSpeedPrevious, "btnAdvPrinterSpeedPrevious")
        Me.btnAdvPrinterSpeedPrevious.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvPrinterSpeedPrevious.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvPrinterSpeedPrevious.FlatAppearance.BorderSize = 0
        Me.btnAdvPrinterSpeedPrevious.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvPrinterSpeedPrevious.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvPrinterSpeedPrevious.Name = "btnAdvPrinterSpeedPrevious"
        Me.ToolTip1.SetToolTip(Me.btnAdvPrinterSpeedPrevious, resources.GetString("btnAdvPrinterSpeedPrevious.ToolTip"))
        Me.btnAdvPrinterSpeedPrevious.UseVisualStyleBackColor = False
        '
        'btnAdvPrinterSpeedNext
        '
        Me.btnAdvPrinterSpeedNext.BackColor = System.Drawing.Color.Transparent
        Me.btnAdvPrinterSpeedNext.BackgroundImage = My.Resources.Resources.Arrow_Next
        resources.ApplyResources(Me.btnAdvPrinterSpeedNext, "btnAdvPrinterSpeedNext")
        Me.btnAdvPrinterSpeedNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvPrinterSpeedNext.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvPrinterSpeedNext.FlatAppearance.BorderSize = 0
        Me.btnAdvPrinterSpeedNext.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvPrinterSpeedNext.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvPrinterSpeedNext.Name = "btnAdvPrinterSpeedNext"
        Me.ToolTip1.SetToolTip(Me.btnAdvPrinterSpeedNext, resources.GetString("btnAdvPrinterSpeedNext.ToolTip"))
        Me.btnAdvPrinterSpeedNext.UseVisualStyleBackColor = False
        '
        'btnAdvPrinterSpeedHelpLink
        '
        Me.btnAdvPrinterSpeedHelpLink.BackgroundImage = My.Resources.Resources.About
        resources.ApplyResources(Me.btnAdvPrinterSpeedHelpLink, "btnAdvPrinterSpeedHelpLink")
        Me.btnAdvPrinterSpeedHelpLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvPrinterSpeedHelpLink.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvPrinterSpeedHelpLink.FlatAppearance.BorderSize = 0
        Me.btnAdvPrinterSpeedHelpLink.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvPrinterSpeedHelpLink.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvPrinterSpeedHelpLink.Name = "btnAdvPrinterSpeedHelpLink"
        Me.ToolTip1.SetToolTip(Me.btnAdvPrinterSpeedHelpLink, resources.GetString("btnAdvPrinterSpeedHelpLink.ToolTip"))
        Me.btnAdvPrinterSpeedHelpLink.UseVisualStyleBackColor = True
        '
        'lblUnitsOfMeasure11
        '
        resources.ApplyResources(Me.lblUnitsOfMeasure11, "lblUnitsOfMeasure11")
        Me.lblUnitsOfMeasure11.Name = "lblUnitsOfMeasure11"
        '
        'lblUnitsOfMeasure10
        '
        resources.ApplyResources(Me.lblUnitsOfMeasure10, "lblUnitsOfMeasure10")
        Me.lblUnitsOfMeasure10.Name = "lblUnitsOfMeasure10"
        '
        'lblUnitsOfMeasure9
        '
        resources.ApplyResources(Me.lblUnitsOfMeasure9, "lblUnitsOfMeasure9")
        Me.lblUnitsOfMeasure9.Name = "lblUnitsOfMeasure9"
        '
        'lblAdvPrinterSpeedPrintSpeed
        '
        resources.ApplyResources(Me.lblAdvPrinterSpeedPrintSpeed, "lblAdvPrinterSpeedPrintSpeed")
        Me.lblAdvPrinterSpeedPrintSpeed.Name = "lblAdvPrinterSpeedPrintSpeed"
        '
        'lblAdvPrinterSpeedReverseSpeed
        '
        resources.ApplyResources(Me.lblAdvPrinterSpeedReverseSpeed, "lblAdvPrinterSpeedReverseSpeed")
        Me.lblAdvPrinterSpeedReverseSpeed.Name = "lblAdvPrinterSpeedReverseSpeed"
        '
        'lblAdvPrinterSpeedFeedSpeed
        '
        resources.ApplyResources(Me.lblAdvPrinterSpeedFeedSpeed, "lblAdvPrinterSpeedFeedSpeed")
        Me.lblAdvPrinterSpeedFeedSpeed.Name = "lblAdvPrinterSpeedFeedSpeed"
        '
        'tpAdvancedPrinterAlarms
        '
        Me.tpAdvancedPrinterAlarms.Controls.Add(Me.btnAdvPrinterAlarmsSubmit)
        Me.tpAdvancedPrinterAlarms.Controls.Add(Me.btnAdvPrinterAlarmsPrevious)
        Me.tpAdvancedPrinterAlarms.Controls.Add(Me.ckbAdvPrinterAlarmsDisablePaperOutWarning)
        Me.tpAdvancedPrinterAlarms.Controls.Add(Me.ckbAdvPrinterAlarmsDisableReprintOnError)
        Me.tpAdvancedPrinterAlarms.Controls.Add(Me.ckbAdvPrinterAlarmsDisableCoverOpenWarning)
        Me.tpAdvancedPrinterAlarms.Controls.Add(Me.ckbAdvPrinterAlarmsDisablePaperLowWarning)
        Me.tpAdvancedPrinterAlarms.Controls.Add(Me.btnAdvPrinterAlarmsNext)
        Me.tpAdvancedPrinterAlarms.Controls.Add(Me.btnAdvPrinterAlarmsHelpLink)
        Me.tpAdvancedPrinterAlarms.Controls.Add(Me.btnAdvPrinterAlarmsWarningPlay)
        Me.tpAdvancedPrinterAlarms.Controls.Add(Me.ddlAdvPrinterAlarmsError)
        Me.tpAdvancedPrinterAlarms.Controls.Add(Me.btnAdvPrinterAlarmsErrorPlay)
        Me.tpAdvancedPrinterAlarms.Controls.Add(Me.lblAdvPrinterAlarmErrorBuzzer)
        Me.tpAdvancedPrinterAlarms.Controls.Add(Me.lblAdvPrinterAlarmWarningBuzzer)
        Me.tpAdvancedPrinterAlarms.Controls.Add(Me.ddlAdvPrinterAlarmsWarning)
        resources.ApplyResources(Me.tpAdvancedPrinterAlarms, "tpAdvancedPrinterAlarms")
        Me.tpAdvancedPrinterAlarms.Name = "tpAdvancedPrinterAlarms"
        Me.tpAdvancedPrinterAlarms.UseVisualStyleBackColor = True
        '
        'btnAdvPrinterAlarmsSubmit
        '
        Me.btnAdvPrinterAlarmsSubmit.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.btnAdvPrinterAlarmsSubmit, "btnAdvPrinterAlarmsSubmit")
        Me.btnAdvPrinterAlarmsSubmit.FlatAppearance.BorderSize = 0
        Me.btnAdvPrinterAlarmsSubmit.Name = "btnAdvPrinterAlarmsSubmit"
        Me.ToolTip1.SetToolTip(Me.btnAdvPrinterAlarmsSubmit, resources.GetString("btnAdvPrinterAlarmsSubmit.ToolTip"))
        Me.btnAdvPrinterAlarmsSubmit.UseVisualStyleBackColor = True
        '
        'btnAdvPrinterAlarmsPrevious
        '
        Me.btnAdvPrinterAlarmsPrevious.BackColor = System.Drawing.Color.Transparent
        Me.btnAdvPrinterAlarmsPrevious.BackgroundImage = My.Resources.Resources.Arrow_Previous
        resources.ApplyResources(Me.btnAdvPrinterAlarmsPrevious, "btnAdvPrinterAlarmsPrevious")
        Me.btnAdvPrinterAlarmsPrevious.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvPrinterAlarmsPrevious.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvPrinterAlarmsPrevious.FlatAppearance.BorderSize = 0
        Me.btnAdvPrinterAlarmsPrevious.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvPrinterAlarmsPrevious.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvPrinterAlarmsPrevious.Name = "btnAdvPrinterAlarmsPrevious"
        Me.ToolTip1.SetToolTip(Me.btnAdvPrinterAlarmsPrevious, resources.GetString("btnAdvPrinterAlarmsPrevious.ToolTip"))
        Me.btnAdvPrinterAlarmsPrevious.UseVisualStyleBackColor = False
        '
        'ckbAdvPrinterAlarmsDisablePaperOutWarning
        '
        resources.ApplyResources(Me.ckbAdvPrinterAlarmsDisablePaperOutWarning, "ckbAdvPrinterAlarmsDisablePaperOutWarning")
        Me.ckbAdvPrinterAlarmsDisablePaperOutWarning.Checked = True
        Me.ckbAdvPrinterAlarmsDisablePaperOutWarning.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckbAdvPrinterAlarmsDisablePaperOutWarning.Name = "ckbAdvPrinterAlarmsDisablePaperOutWarning"
        Me.ckbAdvPrinterAlarmsDisablePaperOutWarning.UseVisualStyleBackColor = True
        '
        'ckbAdvPrinterAlarmsDisableReprintOnError
        '
        resources.ApplyResources(Me.ckbAdvPrinterAlarmsDisableReprintOnError, "ckbAdvPrinterAlarmsDisableReprintOnError")
        Me.ckbAdvPrinterAlarmsDisableReprintOnError.Name = "ckbAdvPrinterAlarmsDisableReprintOnError"
        Me.ckbAdvPrinterAlarmsDisableReprintOnError.UseVisualStyleBackColor = True
        '
        'ckbAdvPrinterAlarmsDisableCoverOpenWarning
        '
        resources.ApplyResources(Me.ckbAdvPrinterAlarmsDisableCoverOpenWarning, "ckbAdvPrinterAlarmsDisableCoverOpenWarning")
        Me.ckbAdvPrinterAlarmsDisableCoverOpenWarning.Name = "ckbAdvPrinterAlarmsDisableCoverOpenWarning"
        Me.ckbAdvPrinterAlarmsDisableCoverOpenWarning.UseVisualStyleBackColor = True
        '
        'ckbAdvPrinterAlarmsDisablePaperLowWarning
        '
        resources.ApplyResources(Me.ckbAdvPrinterAlarmsDisablePaperLowWarning, "ckbAdvPrinterAlarmsDisablePaperLowWarning")
        Me.ckbAdvPrinterAlarmsDisablePaperLowWarning.Name = "ckbAdvPrinterAlarmsDisablePaperLowWarning"
        Me.ckbAdvPrinterAlarmsDisablePaperLowWarning.UseVisualStyleBackColor = True
        '
        'btnAdvPrinterAlarmsNext
        '
        Me.btnAdvPrinterAlarmsNext.BackColor = System.Drawing.Color.Transparent
        Me.btnAdvPrinterAlarmsNext.BackgroundImage = My.Resources.Resources.Arrow_Next
        resources.ApplyResources(Me.btnAdvPrinterAlarmsNext, "btnAdvPrinterAlarmsNext")
        Me.btnAdvPrinterAlarmsNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvPrinterAlarmsNext.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvPrinterAlarmsNext.FlatAppearance.BorderSize = 0
        Me.btnAdvPrinterAlarmsNext.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvPrinterAlarmsNext.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvPrinterAlarmsNext.Name = "btnAdvPrinterAlarmsNext"
        Me.ToolTip1.SetToolTip(Me.btnAdvPrinterAlarmsNext, resources.GetString("btnAdvPrinterAlarmsNext.ToolTip"))
        Me.btnAdvPrinterAlarmsNext.UseVisualStyleBackColor = False
        '
        'btnAdvPrinterAlarmsHelpLink
        '
        Me.btnAdvPrinterAlarmsHelpLink.BackgroundImage = My.Resources.Resources.About
        resources.ApplyResources(Me.btnAdvPrinterAlarmsHelpLink, "btnAdvPrinterAlarmsHelpLink")
        Me.btnAdvPrinterAlarmsHelpLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvPrinterAlarmsHelpLink.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvPrinterAlarmsHelpLink.FlatAppearance.BorderSize = 0
        Me.btnAdvPrinterAlarmsHelpLink.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvPrinterAlarmsHelpLink.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvPrinterAlarmsHelpLink.Name = "btnAdvPrinterAlarmsHelpLink"
        Me.ToolTip1.SetToolTip(Me.btnAdvPrinterAlarmsHelpLink, resources.GetString("btnAdvPrinterAlarmsHelpLink.ToolTip"))
        Me.btnAdvPrinterAlarmsHelpLink.UseVisualStyleBackColor = True
        '
        'btnAdvPrinterAlarmsWarningPlay
        '
        resources.ApplyResources(Me.btnAdvPrinterAlarmsWarningPlay, "btnAdvPrinterAlarmsWarningPlay")
        Me.btnAdvPrinterAlarmsWarningPlay.Name = "btnAdvPrinterAlarmsWarningPlay"
        Me.ToolTip1.SetToolTip(Me.btnAdvPrinterAlarmsWarningPlay, resources.GetString("btnAdvPrinterAlarmsWarningPlay.ToolTip"))
        Me.btnAdvPrinterAlarmsWarningPlay.UseVisualStyleBackColor = True
        '
        'ddlAdvPrinterAlarmsError
        '
        Me.ddlAdvPrinterAlarmsError.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlAdvPrinterAlarmsError.FormattingEnabled = True
        Me.ddlAdvPrinterAlarmsError.Items.AddRange(New Object() {resources.GetString("ddlAdvPrinterAlarmsError.Items"), resources.GetString("ddlAdvPrinterAlarmsError.Items1"), resources.GetString("ddlAdvPrinterAlarmsError.Items2")})
        resources.ApplyResources(Me.ddlAdvPrinterAlarmsError, "ddlAdvPrinterAlarmsError")
        Me.ddlAdvPrinterAlarmsError.Name = "ddlAdvPrinterAlarmsError"
        '
        'btnAdvPrinterAlarmsErrorPlay
        '
        resources.ApplyResources(Me.btnAdvPrinterAlarmsErrorPlay, "btnAdvPrinterAlarmsErrorPlay")
        Me.btnAdvPrinterAlarmsErrorPlay.Name = "btnAdvPrinterAlarmsErrorPlay"
        Me.ToolTip1.SetToolTip(Me.btnAdvPrinterAlarmsErrorPlay, resources.GetString("btnAdvPrinterAlarmsErrorPlay.ToolTip"))
        Me.btnAdvPrinterAlarmsErrorPlay.UseVisualStyleBackColor = True
        '
        'lblAdvPrinterAlarmErrorBuzzer
        '
        resources.ApplyResources(Me.lblAdvPrinterAlarmErrorBuzzer, "lblAdvPrinterAlarmErrorBuzzer")
        Me.lblAdvPrinterAlarmErrorBuzzer.Name = "lblAdvPrinterAlarmErrorBuzzer"
        '
        'lblAdvPrinterAlarmWarningBuzzer
        '
        resources.ApplyResources(Me.lblAdvPrinterAlarmWarningBuzzer, "lblAdvPrinterAlarmWarningBuzzer")
        Me.lblAdvPrinterAlarmWarningBuzzer.Name = "lblAdvPrinterAlarmWarningBuzzer"
        '
        'ddlAdvPrinterAlarmsWarning
        '
        Me.ddlAdvPrinterAlarmsWarning.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlAdvPrinterAlarmsWarning.FormattingEnabled = True
        Me.ddlAdvPrinterAlarmsWarning.Items.AddRange(New Object() {resources.GetString("ddlAdvPrinterAlarmsWarning.Items"), resources.GetString("ddlAdvPrinterAlarmsWarning.Items1"), resources.GetString("ddlAdvPrinterAlarmsWarning.Items2")})
        resources.ApplyResources(Me.ddlAdvPrinterAlarmsWarning, "ddlAdvPrinterAlarmsWarning")
        Me.ddlAdvPrinterAlarmsWarning.Name = "ddlAdvPrinterAlarmsWarning"
        '
        'tpAdvancedPrinterOptions
        '
        Me.tpAdvancedPrinterOptions.Controls.Add(Me.lblAdvPrinterOptionsCutterModeCutByCount)
        Me.tpAdvancedPrinterOptions.Controls.Add(Me.btnAdvPrinterOptionsSubmit)
        Me.tpAdvancedPrinterOptions.Controls.Add(Me.nudAdvPrinterOptionsCutByCount)
        Me.tpAdvancedPrinterOptions.Controls.Add(Me.lblAdvAdjustmentsPrinterPresentDistAdjDots)
        Me.tpAdvancedPrinterOptions.Controls.Add(Me.lblAdvAdjustmentsPrinterCutDistAdjDots)
        Me.tpAdvancedPrinterOptions.Controls.Add(Me.btnAdvPrinterOptionsNext)
        Me.tpAdvancedPrinterOptions.Controls.Add(Me.ddlAdvPrinterOptionsRewindMethod)
        Me.tpAdvancedPrinterOptions.Controls.Add(Me.lblAdvPrinterOptionsRewinderTensionAdj)
        Me.tpAdvancedPrinterOptions.Controls.Add(Me.nudAdvPrinterOptionsRewinderTensionAdj)
        Me.tpAdvancedPrinterOptions.Controls.Add(Me.lblAdvPrinterOptionsCutDistanceAdj)
        Me.tpAdvancedPrinterOptions.Controls.Add(Me.nudAdvPrinterOptionsCutDistanceAdj)
        Me.tpAdvancedPrinterOptions.Controls.Add(Me.lblAdvPrinterOptionsPresentDistanceAdj)
        Me.tpAdvancedPrinterOptions.Controls.Add(Me.nudAdvPrinterOptionsPresentDistanceAdj)
        Me.tpAdvancedPrinterOptions.Controls.Add(Me.lblAdvancedPrinterOptionsInstructions)
        Me.tpAdvancedPrinterOptions.Controls.Add(Me.btnAdvPrinterOptionsPrevious)
        Me.tpAdvancedPrinterOptions.Controls.Add(Me.ddlAdvPrinterOptionsCutMethod)
        Me.tpAdvancedPrinterOptions.Controls.Add(Me.btnAdvPrinterOptionsHelpLink)
        Me.tpAdvancedPrinterOptions.Controls.Add(Me.ckbAdvPrinterOptionsCutter)
        Me.tpAdvancedPrinterOptions.Controls.Add(Me.ckbAdvPrinterOptionsRewinder)
        Me.tpAdvancedPrinterOptions.Controls.Add(Me.ckbAdvPrinterOptionsPresentSensor)
        resources.ApplyResources(Me.tpAdvancedPrinterOptions, "tpAdvancedPrinterOptions")
        Me.tpAdvancedPrinterOptions.Name = "tpAdvancedPrinterOptions"
        Me.tpAdvancedPrinterOptions.UseVisualStyleBackColor = True
        '
        'lblAdvPrinterOptionsCutterModeCutByCount
        '
        resources.ApplyResources(Me.lblAdvPrinterOptionsCutterModeCutByCount, "lblAdvPrinterOptionsCutterModeCutByCount")
        Me.lblAdvPrinterOptionsCutterModeCutByCount.Name = "lblAdvPrinterOptionsCutterModeCutByCount"
        '
        'btnAdvPrinterOptionsSubmit
        '
        Me.btnAdvPrinterOptionsSubmit.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.btnAdvPrinterOptionsSubmit, "btnAdvPrinterOptionsSubmit")
        Me.btnAdvPrinterOptionsSubmit.FlatAppearance.BorderSize = 0
        Me.btnAdvPrinterOptionsSubmit.Name = "btnAdvPrinterOptionsSubmit"
        Me.ToolTip1.SetToolTip(Me.btnAdvPrinterOptionsSubmit, resources.GetString("btnAdvPrinterOptionsSubmit.ToolTip"))
        Me.btnAdvPrinterOptionsSubmit.UseVisualStyleBackColor = True
        '
        'nudAdvPrinterOptionsCutByCount
        '
        resources.ApplyResources(Me.nudAdvPrinterOptionsCutByCount, "nudAdvPrinterOptionsCutByCount")
        Me.nudAdvPrinterOptionsCutByCount.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.nudAdvPrinterOptionsCutByCount.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudAdvPrinterOptionsCutByCount.Name = "nudAdvPrinterOptionsCutByCount"
        Me.nudAdvPrinterOptionsCutByCount.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblAdvAdjustmentsPrinterPresentDistAdjDots
        '
        resources.ApplyResources(Me.lblAdvAdjustmentsPrinterPresentDistAdjDots, "lblAdvAdjustmentsPrinterPresentDistAdjDots")
        Me.lblAdvAdjustmentsPrinterPresentDistAdjDots.Name = "lblAdvAdjustmentsPrinterPresentDistAdjDots"
        '
        'lblAdvAdjustmentsPrinterCutDistAdjDots
        '
        resources.ApplyResources(Me.lblAdvAdjustmentsPrinterCutDistAdjDots, "lblAdvAdjustmentsPrinterCutDistAdjDots")
        Me.lblAdvAdjustmentsPrinterCutDistAdjDots.Name = "lblAdvAdjustmentsPrinterCutDistAdjDots"
        '
        'btnAdvPrinterOptionsNext
        '
        Me.btnAdvPrinterOptionsNext.BackColor = System.Drawing.Color.Transparent
        Me.btnAdvPrinterOptionsNext.BackgroundImage = My.Resources.Resources.Arrow_Next
        resources.ApplyResources(Me.btnAdvPrinterOptionsNext, "btnAdvPrinterOptionsNext")
        Me.btnAdvPrinterOptionsNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvPrinterOptionsNext.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvPrinterOptionsNext.FlatAppearance.BorderSize = 0
        Me.btnAdvPrinterOptionsNext.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvPrinterOptionsNext.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvPrinterOptionsNext.Name = "btnAdvPrinterOptionsNext"
        Me.ToolTip1.SetToolTip(Me.btnAdvPrinterOptionsNext, resources.GetString("btnAdvPrinterOptionsNext.ToolTip"))
        Me.btnAdvPrinterOptionsNext.UseVisualStyleBackColor = False
        '
        'ddlAdvPrinterOptionsRewindMethod
        '
        Me.ddlAdvPrinterOptionsRewindMethod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ddlAdvPrinterOptionsRewindMethod, "ddlAdvPrinterOptionsRewindMethod")
        Me.ddlAdvPrinterOptionsRewindMethod.FormattingEnabled = True
        Me.ddlAdvPrinterOptionsRewindMethod.Items.AddRange(New Object() {resources.GetString("ddlAdvPrinterOptionsRewindMethod.Items"), resources.GetString("ddlAdvPrinterOptionsRewindMethod.Items1")})
        Me.ddlAdvPrinterOptionsRewindMethod.Name = "ddlAdvPrinterOptionsRewindMethod"
        '
        'lblAdvPrinterOptionsRewinderTensionAdj
        '
        resources.ApplyResources(Me.lblAdvPrinterOptionsRewinderTensionAdj, "lblAdvPrinterOptionsRewinderTensionAdj")
        Me.lblAdvPrinterOptionsRewinderTensionAdj.Name = "lblAdvPrinterOptionsRewinderTensionAdj"
        '
        'nudAdvPrinterOptionsRewinderTensionAdj
        '
        resources.ApplyResources(Me.nudAdvPrinterOptionsRewinderTensionAdj, "nudAdvPrinterOptionsRewinderTensionAdj")
        Me.nudAdvPrinterOptionsRewinderTensionAdj.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudAdvPrinterOptionsRewinderTensionAdj.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.nudAdvPrinterOptionsRewinderTensionAdj.Name = "nudAdvPrinterOptionsRewinderTensionAdj"
        '
        'lblAdvPrinterOptionsCutDistanceAdj
        '
        resources.ApplyResources(Me.lblAdvPrinterOptionsCutDistanceAdj, "lblAdvPrinterOptionsCutDistanceAdj")
        Me.lblAdvPrinterOptionsCutDistanceAdj.Name = "lblAdvPrinterOptionsCutDistanceAdj"
        '
        'nudAdvPrinterOptionsCutDistanceAdj
        '
        resources.ApplyResources(Me.nudAdvPrinterOptionsCutDistanceAdj, "nudAdvPrinterOptionsCutDistanceAdj")
        Me.nudAdvPrinterOptionsCutDistanceAdj.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.nudAdvPrinterOptionsCutDistanceAdj.Name = "nudAdvPrinterOptionsCutDistanceAdj"
        '
        'lblAdvPrinterOptionsPresentDistanceAdj
        '
        resources.ApplyResources(Me.lblAdvPrinterOptionsPresentDistanceAdj, "lblAdvPrinterOptionsPresentDistanceAdj")
        Me.lblAdvPrinterOptionsPresentDistanceAdj.Name = "lblAdvPrinterOptionsPresentDistanceAdj"
        '
        'nudAdvPrinterOptionsPresentDistanceAdj
        '
        resources.ApplyResources(Me.nudAdvPrinterOptionsPresentDistanceAdj, "nudAdvPrinterOptionsPresentDistanceAdj")
        Me.nudAdvPrinterOptionsPresentDistanceAdj.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.nudAdvPrinterOptionsPresentDistanceAdj.Name = "nudAdvPrinterOptionsPresentDistanceAdj"
        '
        'lblAdvancedPrinterOptionsInstructions
        '
        resources.ApplyResources(Me.lblAdvancedPrinterOptionsInstructions, "lblAdvancedPrinterOptionsInstructions")
        Me.lblAdvancedPrinterOptionsInstructions.Name = "lblAdvancedPrinterOptionsInstructions"
        '
        'btnAdvPrinterOptionsPrevious
        '
        Me.btnAdvPrinterOptionsPrevious.BackColor = System.Drawing.Color.Transparent
        Me.btnAdvPrinterOptionsPrevious.BackgroundImage = My.Resources.Resources.Arrow_Previous
        resources.ApplyResources(Me.btnAdvPrinterOptionsPrevious, "btnAdvPrinterOptionsPrevious")
        Me.btnAdvPrinterOptionsPrevious.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvPrinterOptionsPrevious.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvPrinterOptionsPrevious.FlatAppearance.BorderSize = 0
        Me.btnAdvPrinterOptionsPrevious.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvPrinterOptionsPrevious.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvPrinterOptionsPrevious.Name = "btnAdvPrinterOptionsPrevious"
        Me.ToolTip1.SetToolTip(Me.btnAdvPrinterOptionsPrevious, resources.GetString("btnAdvPrinterOptionsPrevious.ToolTip"))
        Me.btnAdvPrinterOptionsPrevious.UseVisualStyleBackColor = False
        '
        'ddlAdvPrinterOptionsCutMethod
        '
        Me.ddlAdvPrinterOptionsCutMethod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ddlAdvPrinterOptionsCutMethod, "ddlAdvPrinterOptionsCutMethod")
        Me.ddlAdvPrinterOptionsCutMethod.FormattingEnabled = True
        Me.ddlAdvPrinterOptionsCutMethod.Items.AddRange(New Object() {resources.GetString("ddlAdvPrinterOptionsCutMethod.Items"), resources.GetString("ddlAdvPrinterOptionsCutMethod.Items1"), resources.GetString("ddlAdvPrinterOptionsCutMethod.Items2")})
        Me.ddlAdvPrinterOptionsCutMethod.Name = "ddlAdvPrinterOptionsCutMethod"
        '
        'btnAdvPrinterOptionsHelpLink
        '
        Me.btnAdvPrinterOptionsHelpLink.BackgroundImage = My.Resources.Resources.About
        resources.ApplyResources(Me.btnAdvPrinterOptionsHelpLink, "btnAdvPrinterOptionsHelpLink")
        Me.btnAdvPrinterOptionsHelpLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvPrinterOptionsHelpLink.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvPrinterOptionsHelpLink.FlatAppearance.BorderSize = 0
        Me.btnAdvPrinterOptionsHelpLink.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvPrinterOptionsHelpLink.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvPrinterOptionsHelpLink.Name = "btnAdvPrinterOptionsHelpLink"
        Me.ToolTip1.SetToolTip(Me.btnAdvPrinterOptionsHelpLink, resources.GetString("btnAdvPrinterOptionsHelpLink.ToolTip"))
        Me.btnAdvPrinterOptionsHelpLink.UseVisualStyleBackColor = True
        '
        'ckbAdvPrinterOptionsCutter
        '
        resources.ApplyResources(Me.ckbAdvPrinterOptionsCutter, "ckbAdvPrinterOptionsCutter")
        Me.ckbAdvPrinterOptionsCutter.Name = "ckbAdvPrinterOptionsCutter"
        Me.ckbAdvPrinterOptionsCutter.UseVisualStyleBackColor = True
        '
        'ckbAdvPrinterOptionsRewinder
        '
        resources.ApplyResources(Me.ckbAdvPrinterOptionsRewinder, "ckbAdvPrinterOptionsRewinder")
        Me.ckbAdvPrinterOptionsRewinder.Name = "ckbAdvPrinterOptionsRewinder"
        Me.ckbAdvPrinterOptionsRewinder.UseVisualStyleBackColor = True
        '
        'ckbAdvPrinterOptionsPresentSensor
        '
        resources.ApplyResources(Me.ckbAdvPrinterOptionsPresentSensor, "ckbAdvPrinterOptionsPresentSensor")
        Me.ckbAdvPrinterOptionsPresentSensor.Name = "ckbAdvPrinterOptionsPresentSensor"
        Me.ckbAdvPrinterOptionsPresentSensor.UseVisualStyleBackColor = True
        '
        'tpAdvancedPrinterOptions2
        '
        Me.tpAdvancedPrinterOptions2.Controls.Add(Me.btnAdvPrinterOptions2Submit)
        Me.tpAdvancedPrinterOptions2.Controls.Add(Me.btnAdvPrinterOptions2Next)
        Me.tpAdvancedPrinterOptions2.Controls.Add(Me.PanelAdvPrinterOptions21to4)
        Me.tpAdvancedPrinterOptions2.Controls.Add(Me.PanelAdvPrinterOptions25to8)
        Me.tpAdvancedPrinterOptions2.Controls.Add(Me.lnkAdvPrinterOptions25to8)
        Me.tpAdvancedPrinterOptions2.Controls.Add(Me.lnkAdvPrinterOptions21to4)
        Me.tpAdvancedPrinterOptions2.Controls.Add(Me.Label12)
        Me.tpAdvancedPrinterOptions2.Controls.Add(Me.Label11)
        Me.tpAdvancedPrinterOptions2.Controls.Add(Me.Label10)
        Me.tpAdvancedPrinterOptions2.Controls.Add(Me.Label9)
        Me.tpAdvancedPrinterOptions2.Controls.Add(Me.ddlAdvPrinterOptions2IOConfigSig78)
        Me.tpAdvancedPrinterOptions2.Controls.Add(Me.ddlAdvPrinterOptions2IOConfigSig56)
        Me.tpAdvancedPrinterOptions2.Controls.Add(Me.ddlAdvPrinterOptions2IOConfigSig34)
        Me.tpAdvancedPrinterOptions2.Controls.Add(Me.Label8)
        Me.tpAdvancedPrinterOptions2.Controls.Add(Me.Label7)
        Me.tpAdvancedPrinterOptions2.Controls.Add(Me.Label6)
        Me.tpAdvancedPrinterOptions2.Controls.Add(Me.Label2)
        Me.tpAdvancedPrinterOptions2.Controls.Add(Me.Label4)
        Me.tpAdvancedPrinterOptions2.Controls.Add(Me.nudAdvPrinterOptions2ApplicatorPulseWidth)
        Me.tpAdvancedPrinterOptions2.Controls.Add(Me.lblAdvPrinterOptions2ApplicatorPulseWidth)
        Me.tpAdvancedPrinterOptions2.Controls.Add(Me.nudAdvPrinterOptions2ApplicatorSlewSpeed)
        Me.tpAdvancedPrinterOptions2.Controls.Add(Me.lblAdvPrinterOptions2ApplicatorSlewSpeed)
        Me.tpAdvancedPrinterOptions2.Controls.Add(Me.Label3)
        Me.tpAdvancedPrinterOptions2.Controls.Add(Me.ddlAdvPrinterOptions2IOConfigSig12)
        Me.tpAdvancedPrinterOptions2.Controls.Add(Me.ckbAdvPrinterOptions2Applicator)
        Me.tpAdvancedPrinterOptions2.Controls.Add(Me.btnAdvPrinterOptions2HelpLink)
        Me.tpAdvancedPrinterOptions2.Controls.Add(Me.btnAdvPrinterOptions2Previous)
        resources.ApplyResources(Me.tpAdvancedPrinterOptions2, "tpAdvancedPrinterOptions2")
        Me.tpAdvancedPrinterOptions2.Name = "tpAdvancedPrinterOptions2"
        Me.tpAdvancedPrinterOptions2.UseVisualStyleBackColor = True
        '
        'btnAdvPrinterOptions2Submit
        '
        Me.btnAdvPrinterOptions2Submit.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.btnAdvPrinterOptions2Submit, "btnAdvPrinterOptions2Submit")
        Me.btnAdvPrinterOptions2Submit.FlatAppearance.BorderSize = 0
        Me.btnAdvPrinterOptions2Submit.Name = "btnAdvPrinterOptions2Submit"
        Me.ToolTip1.SetToolTip(Me.btnAdvPrinterOptions2Submit, resources.GetString("btnAdvPrinterOptions2Submit.ToolTip"))
        Me.btnAdvPrinterOptions2Submit.UseVisualStyleBackColor = True
        '
        'btnAdvPrinterOptions2Next
        '
        Me.btnAdvPrinterOptions2Next.BackColor = System.Drawing.Color.Transparent
        Me.btnAdvPrinterOptions2Next.BackgroundImage = My.Resources.Resources.Arrow_Next
        resources.ApplyResources(Me.btnAdvPrinterOptions2Next, "btnAdvPrinterOptions2Next")
        Me.btnAdvPrinterOptions2Next.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvPrinterOptions2Next.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvPrinterOptions2Next.FlatAppearance.BorderSize = 0
        Me.btnAdvPrinterOptions2Next.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvPrinterOptions2Next.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvPrinterOptions2Next.Name = "btnAdvPrinterOptions2Next"
        Me.ToolTip1.SetToolTip(Me.btnAdvPrinterOptions2Next, resources.GetString("btnAdvPrinterOptions2Next.ToolTip"))
        Me.btnAdvPrinterOptions2Next.UseVisualStyleBackColor = False
        '
        'PanelAdvPrinterOptions21to4
        '
        Me.PanelAdvPrinterOptions21to4.Controls.Add(Me.ddlAdvPrinterOptions2ApplicatorSigType4)
        Me.PanelAdvPrinterOptions21to4.Controls.Add(Me.ddlAdvPrinterOptions2ApplicatorSigType3)
        Me.PanelAdvPrinterOptions21to4.Controls.Add(Me.ddlAdvPrinterOptions2ApplicatorSigType2)
        Me.PanelAdvPrinterOptions21to4.Controls.Add(Me.ddlAdvPrinterOptions2ApplicatorSigType1)
        Me.PanelAdvPrinterOptions21to4.Controls.Add(Me.ddlAdvPrinterOptions2ApplicatorSigFunction4)
        Me.PanelAdvPrinterOptions21to4.Controls.Add(Me.ddlAdvPrinterOptions2ApplicatorSigFunction3)
        Me.PanelAdvPrinterOptions21to4.Controls.Add(Me.ddlAdvPrinterOptions2ApplicatorSigFunction2)
        Me.PanelAdvPrinterOptions21to4.Controls.Add(Me.Label15)
        Me.PanelAdvPrinterOptions21to4.Controls.Add(Me.Label16)
        Me.PanelAdvPrinterOptions21to4.Controls.Add(Me.Label18)
        Me.PanelAdvPrinterOptions21to4.Controls.Add(Me.Label19)
        Me.PanelAdvPrinterOptions21to4.Controls.Add(Me.ddlAdvPrinterOptions2ApplicatorSigFunction1)
        resources.ApplyResources(Me.PanelAdvPrinterOptions21to4, "PanelAdvPrinterOptions21to4")
        Me.PanelAdvPrinterOptions21to4.Name = "PanelAdvPrinterOptions21to4"
        '
        'ddlAdvPrinterOptions2ApplicatorSigType4
        '
        Me.ddlAdvPrinterOptions2ApplicatorSigType4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlAdvPrinterOptions2ApplicatorSigType4.FormattingEnabled = True
        Me.ddlAdvPrinterOptions2ApplicatorSigType4.Items.AddRange(New Object() {resources.GetString("ddlAdvPrinterOptions2ApplicatorSigType4.Items"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigType4.Items1"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigType4.Items2"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigType4.Items3")})
        resources.ApplyResources(Me.ddlAdvPrinterOptions2ApplicatorSigType4, "ddlAdvPrinterOptions2ApplicatorSigType4")
        Me.ddlAdvPrinterOptions2ApplicatorSigType4.Name = "ddlAdvPrinterOptions2ApplicatorSigType4"
        '
        'ddlAdvPrinterOptions2ApplicatorSigType3
        '
        Me.ddlAdvPrinterOptions2ApplicatorSigType3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlAdvPrinterOptions2ApplicatorSigType3.FormattingEnabled = True
        Me.ddlAdvPrinterOptions2ApplicatorSigType3.Items.AddRange(New Object() {resources.GetString("ddlAdvPrinterOptions2ApplicatorSigType3.Items"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigType3.Items1"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigType3.Items2"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigType3.Items3")})
        resources.ApplyResources(Me.ddlAdvPrinterOptions2ApplicatorSigType3, "ddlAdvPrinterOptions2ApplicatorSigType3")
        Me.ddlAdvPrinterOptions2ApplicatorSigType3.Name = "ddlAdvPrinterOptions2ApplicatorSigType3"
        '
        'ddlAdvPrinterOptions2ApplicatorSigType2
        '
        Me.ddlAdvPrinterOptions2ApplicatorSigType2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlAdvPrinterOptions2ApplicatorSigType2.FormattingEnabled = True
        Me.ddlAdvPrinterOptions2ApplicatorSigType2.Items.AddRange(New Object() {resources.GetString("ddlAdvPrinterOptions2ApplicatorSigType2.Items"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigType2.Items1"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigType2.Items2"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigType2.Items3")})
        resources.ApplyResources(Me.ddlAdvPrinterOptions2ApplicatorSigType2, "ddlAdvPrinterOptions2ApplicatorSigType2")
        Me.ddlAdvPrinterOptions2ApplicatorSigType2.Name = "ddlAdvPrinterOptions2ApplicatorSigType2"
        '
        'ddlAdvPrinterOptions2ApplicatorSigType1
        '
        Me.ddlAdvPrinterOptions2ApplicatorSigType1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlAdvPrinterOptions2ApplicatorSigType1.FormattingEnabled = True
        Me.ddlAdvPrinterOptions2ApplicatorSigType1.Items.AddRange(New Object() {resources.GetString("ddlAdvPrinterOptions2ApplicatorSigType1.Items"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigType1.Items1"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigType1.Items2"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigType1.Items3")})
        resources.ApplyResources(Me.ddlAdvPrinterOptions2ApplicatorSigType1, "ddlAdvPrinterOptions2ApplicatorSigType1")
        Me.ddlAdvPrinterOptions2ApplicatorSigType1.Name = "ddlAdvPrinterOptions2ApplicatorSigType1"
        '
        'ddlAdvPrinterOptions2ApplicatorSigFunction4
        '
        Me.ddlAdvPrinterOptions2ApplicatorSigFunction4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlAdvPrinterOptions2ApplicatorSigFunction4.FormattingEnabled = True
        Me.ddlAdvPrinterOptions2ApplicatorSigFunction4.Items.AddRange(New Object() {resources.GetString("ddlAdvPrinterOptions2ApplicatorSigFunction4.Items"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigFunction4.Items1"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigFunction4.Items2"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigFunction4.Items3"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigFunction4.Items4")})
        resources.ApplyResources(Me.ddlAdvPrinterOptions2ApplicatorSigFunction4, "ddlAdvPrinterOptions2ApplicatorSigFunction4")
        Me.ddlAdvPrinterOptions2ApplicatorSigFunction4.Name = "ddlAdvPrinterOptions2ApplicatorSigFunction4"
        '
        'ddlAdvPrinterOptions2ApplicatorSigFunction3
        '
        Me.ddlAdvPrinterOptions2ApplicatorSigFunction3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlAdvPrinterOptions2ApplicatorSigFunction3.FormattingEnabled = True
        Me.ddlAdvPrinterOptions2ApplicatorSigFunction3.Items.AddRange(New Object() {resources.GetString("ddlAdvPrinterOptions2ApplicatorSigFunction3.Items"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigFunction3.Items1"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigFunction3.Items2"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigFunction3.Items3"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigFunction3.Items4")})
        resources.ApplyResources(Me.ddlAdvPrinterOptions2ApplicatorSigFunction3, "ddlAdvPrinterOptions2ApplicatorSigFunction3")
        Me.ddlAdvPrinterOptions2ApplicatorSigFunction3.Name = "ddlAdvPrinterOptions2ApplicatorSigFunction3"
        '
        'ddlAdvPrinterOptions2ApplicatorSigFunction2
        '
        Me.ddlAdvPrinterOptions2ApplicatorSigFunction2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlAdvPrinterOptions2ApplicatorSigFunction2.FormattingEnabled = True
        Me.ddlAdvPrinterOptions2ApplicatorSigFunction2.Items.AddRange(New Object() {resources.GetString("ddlAdvPrinterOptions2ApplicatorSigFunction2.Items"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigFunction2.Items1"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigFunction2.Items2"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigFunction2.Items3"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigFunction2.Items4")})
        resources.ApplyResources(Me.ddlAdvPrinterOptions2ApplicatorSigFunction2, "ddlAdvPrinterOptions2ApplicatorSigFunction2")
        Me.ddlAdvPrinterOptions2ApplicatorSigFunction2.Name = "ddlAdvPrinterOptions2ApplicatorSigFunction2"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        '
        'ddlAdvPrinterOptions2ApplicatorSigFunction1
        '
        Me.ddlAdvPrinterOptions2ApplicatorSigFunction1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlAdvPrinterOptions2ApplicatorSigFunction1.FormattingEnabled = True
        Me.ddlAdvPrinterOptions2ApplicatorSigFunction1.Items.AddRange(New Object() {resources.GetString("ddlAdvPrinterOptions2ApplicatorSigFunction1.Items"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigFunction1.Items1"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigFunction1.Items2"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigFunction1.Items3"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigFunction1.Items4")})
        resources.ApplyResources(Me.ddlAdvPrinterOptions2ApplicatorSigFunction1, "ddlAdvPrinterOptions2ApplicatorSigFunction1")
        Me.ddlAdvPrinterOptions2ApplicatorSigFunction1.Name = "ddlAdvPrinterOptions2ApplicatorSigFunction1"
        '
        'PanelAdvPrinterOptions25to8
        '
        Me.PanelAdvPrinterOptions25to8.Controls.Add(Me.ddlAdvPrinterOptions2ApplicatorSigType8)
        Me.PanelAdvPrinterOptions25to8.Controls.Add(Me.ddlAdvPrinterOptions2ApplicatorSigType7)
        Me.PanelAdvPrinterOptions25to8.Controls.Add(Me.ddlAdvPrinterOptions2ApplicatorSigType6)
        Me.PanelAdvPrinterOptions25to8.Controls.Add(Me.ddlAdvPrinterOptions2ApplicatorSigType5)
        Me.PanelAdvPrinterOptions25to8.Controls.Add(Me.ddlAdvPrinterOptions2ApplicatorSigFunction8)
        Me.PanelAdvPrinterOptions25to8.Controls.Add(Me.ddlAdvPrinterOptions2ApplicatorSigFunction7)
        Me.PanelAdvPrinterOptions25to8.Controls.Add(Me.ddlAdvPrinterOptions2ApplicatorSigFunction6)
        Me.PanelAdvPrinterOptions25to8.Controls.Add(Me.ddlAdvPrinterOptions2ApplicatorSigFunction5)
        Me.PanelAdvPrinterOptions25to8.Controls.Add(Me.Label20)
        Me.PanelAdvPrinterOptions25to8.Controls.Add(Me.Label21)
        Me.PanelAdvPrinterOptions25to8.Controls.Add(Me.Label22)
        Me.PanelAdvPrinterOptions25to8.Controls.Add(Me.Label23)
        resources.ApplyResources(Me.PanelAdvPrinterOptions25to8, "PanelAdvPrinterOptions25to8")
        Me.PanelAdvPrinterOptions25to8.Name = "PanelAdvPrinterOptions25to8"
        '
        'ddlAdvPrinterOptions2ApplicatorSigType8
        '
        Me.ddlAdvPrinterOptions2ApplicatorSigType8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlAdvPrinterOptions2ApplicatorSigType8.FormattingEnabled = True
        Me.ddlAdvPrinterOptions2ApplicatorSigType8.Items.AddRange(New Object() {resources.GetString("ddlAdvPrinterOptions2ApplicatorSigType8.Items"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigType8.Items1"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigType8.Items2"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigType8.Items3")})
        resources.ApplyResources(Me.ddlAdvPrinterOptions2ApplicatorSigType8, "ddlAdvPrinterOptions2ApplicatorSigType8")
        Me.ddlAdvPrinterOptions2ApplicatorSigType8.Name = "ddlAdvPrinterOptions2ApplicatorSigType8"
        '
        'ddlAdvPrinterOptions2ApplicatorSigType7
        '
        Me.ddlAdvPrinterOptions2ApplicatorSigType7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlAdvPrinterOptions2ApplicatorSigType7.FormattingEnabled = True
        Me.ddlAdvPrinterOptions2ApplicatorSigType7.Items.AddRange(New Object() {resources.GetString("ddlAdvPrinterOptions2ApplicatorSigType7.Items"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigType7.Items1"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigType7.Items2"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigType7.Items3")})
        resources.ApplyResources(Me.ddlAdvPrinterOptions2ApplicatorSigType7, "ddlAdvPrinterOptions2ApplicatorSigType7")
        Me.ddlAdvPrinterOptions2ApplicatorSigType7.Name = "ddlAdvPrinterOptions2ApplicatorSigType7"
        '
        'ddlAdvPrinterOptions2ApplicatorSigType6
        '
        Me.ddlAdvPrinterOptions2ApplicatorSigType6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlAdvPrinterOptions2ApplicatorSigType6.FormattingEnabled = True
        Me.ddlAdvPrinterOptions2ApplicatorSigType6.Items.AddRange(New Object() {resources.GetString("ddlAdvPrinterOptions2ApplicatorSigType6.Items"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigType6.Items1"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigType6.Items2"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigType6.Items3")})
        resources.ApplyResources(Me.ddlAdvPrinterOptions2ApplicatorSigType6, "ddlAdvPrinterOptions2ApplicatorSigType6")
        Me.ddlAdvPrinterOptions2ApplicatorSigType6.Name = "ddlAdvPrinterOptions2ApplicatorSigType6"
        '
        'ddlAdvPrinterOptions2ApplicatorSigType5
        '
        Me.ddlAdvPrinterOptions2ApplicatorSigType5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlAdvPrinterOptions2ApplicatorSigType5.FormattingEnabled = True
        Me.ddlAdvPrinterOptions2ApplicatorSigType5.Items.AddRange(New Object() {resources.GetString("ddlAdvPrinterOptions2ApplicatorSigType5.Items"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigType5.Items1"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigType5.Items2"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigType5.Items3")})
        resources.ApplyResources(Me.ddlAdvPrinterOptions2ApplicatorSigType5, "ddlAdvPrinterOptions2ApplicatorSigType5")
        Me.ddlAdvPrinterOptions2ApplicatorSigType5.Name = "ddlAdvPrinterOptions2ApplicatorSigType5"
        '
        'ddlAdvPrinterOptions2ApplicatorSigFunction8
        '
        Me.ddlAdvPrinterOptions2ApplicatorSigFunction8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlAdvPrinterOptions2ApplicatorSigFunction8.FormattingEnabled = True
        Me.ddlAdvPrinterOptions2ApplicatorSigFunction8.Items.AddRange(New Object() {resources.GetString("ddlAdvPrinterOptions2ApplicatorSigFunction8.Items"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigFunction8.Items1"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigFunction8.Items2"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigFunction8.Items3"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigFunction8.Items4")})
        resources.ApplyResources(Me.ddlAdvPrinterOptions2ApplicatorSigFunction8, "ddlAdvPrinterOptions2ApplicatorSigFunction8")
        Me.ddlAdvPrinterOptions2ApplicatorSigFunction8.Name = "ddlAdvPrinterOptions2ApplicatorSigFunction8"
        '
        'ddlAdvPrinterOptions2ApplicatorSigFunction7
        '
        Me.ddlAdvPrinterOptions2ApplicatorSigFunction7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlAdvPrinterOptions2ApplicatorSigFunction7.FormattingEnabled = True
        Me.ddlAdvPrinterOptions2ApplicatorSigFunction7.Items.AddRange(New Object() {resources.GetString("ddlAdvPrinterOptions2ApplicatorSigFunction7.Items"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigFunction7.Items1"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigFunction7.Items2"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigFunction7.Items3"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigFunction7.Items4")})
        resources.ApplyResources(Me.ddlAdvPrinterOptions2ApplicatorSigFunction7, "ddlAdvPrinterOptions2ApplicatorSigFunction7")
        Me.ddlAdvPrinterOptions2ApplicatorSigFunction7.Name = "ddlAdvPrinterOptions2ApplicatorSigFunction7"
        '
        'ddlAdvPrinterOptions2ApplicatorSigFunction6
        '
        Me.ddlAdvPrinterOptions2ApplicatorSigFunction6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlAdvPrinterOptions2ApplicatorSigFunction6.FormattingEnabled = True
        Me.ddlAdvPrinterOptions2ApplicatorSigFunction6.Items.AddRange(New Object() {resources.GetString("ddlAdvPrinterOptions2ApplicatorSigFunction6.Items"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigFunction6.Items1"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigFunction6.Items2"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigFunction6.Items3"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigFunction6.Items4")})
        resources.ApplyResources(Me.ddlAdvPrinterOptions2ApplicatorSigFunction6, "ddlAdvPrinterOptions2ApplicatorSigFunction6")
        Me.ddlAdvPrinterOptions2ApplicatorSigFunction6.Name = "ddlAdvPrinterOptions2ApplicatorSigFunction6"
        '
        'ddlAdvPrinterOptions2ApplicatorSigFunction5
        '
        Me.ddlAdvPrinterOptions2ApplicatorSigFunction5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlAdvPrinterOptions2ApplicatorSigFunction5.FormattingEnabled = True
        Me.ddlAdvPrinterOptions2ApplicatorSigFunction5.Items.AddRange(New Object() {resources.GetString("ddlAdvPrinterOptions2ApplicatorSigFunction5.Items"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigFunction5.Items1"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigFunction5.Items2"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigFunction5.Items3"), resources.GetString("ddlAdvPrinterOptions2ApplicatorSigFunction5.Items4")})
        resources.ApplyResources(Me.ddlAdvPrinterOptions2ApplicatorSigFunction5, "ddlAdvPrinterOptions2ApplicatorSigFunction5")
        Me.ddlAdvPrinterOptions2ApplicatorSigFunction5.Name = "ddlAdvPrinterOptions2ApplicatorSigFunction5"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Name = "Label21"
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.Name = "Label22"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Name = "Label23"
        '
        'lnkAdvPrinterOptions25to8
        '
        resources.ApplyResources(Me.lnkAdvPrinterOptions25to8, "lnkAdvPrinterOptions25to8")
        Me.lnkAdvPrinterOptions25to8.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lnkAdvPrinterOptions25to8.Name = "lnkAdvPrinterOptions25to8"
        Me.lnkAdvPrinterOptions25to8.TabStop = True
        '
        'lnkAdvPrinterOptions21to4
        '
        resources.ApplyResources(Me.lnkAdvPrinterOptions21to4, "lnkAdvPrinterOptions21to4")
        Me.lnkAdvPrinterOptions21to4.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lnkAdvPrinterOptions21to4.Name = "lnkAdvPrinterOptions21to4"
        Me.lnkAdvPrinterOptions21to4.TabStop = True
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'ddlAdvPrinterOptions2IOConfigSig78
        '
        Me.ddlAdvPrinterOptions2IOConfigSig78.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    End Sub
#End Region

End Class
