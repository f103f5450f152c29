Partial Class frmConfigUtil
    Inherits System.Windows.Forms.Form

    'This method loads the next section of components into the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfigUtil))
        '
        'btnAdvAdjustmentsMediaSubmit
        '
        Me.btnAdvAdjustmentsMediaSubmit.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.btnAdvAdjustmentsMediaSubmit, "btnAdvAdjustmentsMediaSubmit")
        Me.btnAdvAdjustmentsMediaSubmit.FlatAppearance.BorderSize = 0
        Me.btnAdvAdjustmentsMediaSubmit.Name = "btnAdvAdjustmentsMediaSubmit"
        Me.ToolTip1.SetToolTip(Me.btnAdvAdjustmentsMediaSubmit, resources.GetString("btnAdvAdjustmentsMediaSubmit.ToolTip"))
        Me.btnAdvAdjustmentsMediaSubmit.UseVisualStyleBackColor = True
        '
        'lblAdvAdjustmentsPresentDistAdjDots
        '
        resources.ApplyResources(Me.lblAdvAdjustmentsPresentDistAdjDots, "lblAdvAdjustmentsPresentDistAdjDots")
        Me.lblAdvAdjustmentsPresentDistAdjDots.Name = "lblAdvAdjustmentsPresentDistAdjDots"
        '
        'lblAdvAdjustmentsCutDistAdjDots
        '
        resources.ApplyResources(Me.lblAdvAdjustmentsCutDistAdjDots, "lblAdvAdjustmentsCutDistAdjDots")
        Me.lblAdvAdjustmentsCutDistAdjDots.Name = "lblAdvAdjustmentsCutDistAdjDots"
        '
        'btnAdvAdjustmentsPrintAdjPrevious
        '
        Me.btnAdvAdjustmentsPrintAdjPrevious.BackColor = System.Drawing.Color.Transparent
        Me.btnAdvAdjustmentsPrintAdjPrevious.BackgroundImage = My.Resources.Resources.Arrow_Previous
        resources.ApplyResources(Me.btnAdvAdjustmentsPrintAdjPrevious, "btnAdvAdjustmentsPrintAdjPrevious")
        Me.btnAdvAdjustmentsPrintAdjPrevious.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvAdjustmentsPrintAdjPrevious.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvAdjustmentsPrintAdjPrevious.FlatAppearance.BorderSize = 0
        Me.btnAdvAdjustmentsPrintAdjPrevious.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvAdjustmentsPrintAdjPrevious.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvAdjustmentsPrintAdjPrevious.Name = "btnAdvAdjustmentsPrintAdjPrevious"
        Me.ToolTip1.SetToolTip(Me.btnAdvAdjustmentsPrintAdjPrevious, resources.GetString("btnAdvAdjustmentsPrintAdjPrevious.ToolTip"))
        Me.btnAdvAdjustmentsPrintAdjPrevious.UseVisualStyleBackColor = False
        '
        'lblAdvAdjustmentsPresentDistanceAdj
        '
        resources.ApplyResources(Me.lblAdvAdjustmentsPresentDistanceAdj, "lblAdvAdjustmentsPresentDistanceAdj")
        Me.lblAdvAdjustmentsPresentDistanceAdj.Name = "lblAdvAdjustmentsPresentDistanceAdj"
        '
        'nudAdvAdjustmentsPresentDistanceAdj
        '
        resources.ApplyResources(Me.nudAdvAdjustmentsPresentDistanceAdj, "nudAdvAdjustmentsPresentDistanceAdj")
        Me.nudAdvAdjustmentsPresentDistanceAdj.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.nudAdvAdjustmentsPresentDistanceAdj.Name = "nudAdvAdjustmentsPresentDistanceAdj"
        '
        'lblAdvAdjustmentsRibbonTensionFrontAdj
        '
        resources.ApplyResources(Me.lblAdvAdjustmentsRibbonTensionFrontAdj, "lblAdvAdjustmentsRibbonTensionFrontAdj")
        Me.lblAdvAdjustmentsRibbonTensionFrontAdj.Name = "lblAdvAdjustmentsRibbonTensionFrontAdj"
        '
        'nudAdvAdjustmentsRibbonTensionFrontAdj
        '
        resources.ApplyResources(Me.nudAdvAdjustmentsRibbonTensionFrontAdj, "nudAdvAdjustmentsRibbonTensionFrontAdj")
        Me.nudAdvAdjustmentsRibbonTensionFrontAdj.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudAdvAdjustmentsRibbonTensionFrontAdj.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.nudAdvAdjustmentsRibbonTensionFrontAdj.Name = "nudAdvAdjustmentsRibbonTensionFrontAdj"
        '
        'lblAdvAdjustmentsRibbonTensionRearAdj
        '
        resources.ApplyResources(Me.lblAdvAdjustmentsRibbonTensionRearAdj, "lblAdvAdjustmentsRibbonTensionRearAdj")
        Me.lblAdvAdjustmentsRibbonTensionRearAdj.Name = "lblAdvAdjustmentsRibbonTensionRearAdj"
        '
        'nudAdvAdjustmentsRibbonTensionRearAdj
        '
        resources.ApplyResources(Me.nudAdvAdjustmentsRibbonTensionRearAdj, "nudAdvAdjustmentsRibbonTensionRearAdj")
        Me.nudAdvAdjustmentsRibbonTensionRearAdj.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudAdvAdjustmentsRibbonTensionRearAdj.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.nudAdvAdjustmentsRibbonTensionRearAdj.Name = "nudAdvAdjustmentsRibbonTensionRearAdj"
        '
        'lblAdvAdjustmentsRewinderTensionAdj
        '
        resources.ApplyResources(Me.lblAdvAdjustmentsRewinderTensionAdj, "lblAdvAdjustmentsRewinderTensionAdj")
        Me.lblAdvAdjustmentsRewinderTensionAdj.Name = "lblAdvAdjustmentsRewinderTensionAdj"
        '
        'nudAdvAdjustmentsRewinderTensionAdj
        '
        resources.ApplyResources(Me.nudAdvAdjustmentsRewinderTensionAdj, "nudAdvAdjustmentsRewinderTensionAdj")
        Me.nudAdvAdjustmentsRewinderTensionAdj.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudAdvAdjustmentsRewinderTensionAdj.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.nudAdvAdjustmentsRewinderTensionAdj.Name = "nudAdvAdjustmentsRewinderTensionAdj"
        '
        'lblAdvAdjustmentsCutDistanceAdj
        '
        resources.ApplyResources(Me.lblAdvAdjustmentsCutDistanceAdj, "lblAdvAdjustmentsCutDistanceAdj")
        Me.lblAdvAdjustmentsCutDistanceAdj.Name = "lblAdvAdjustmentsCutDistanceAdj"
        '
        'lblAdvAdjustmentsHeadPressureAdj
        '
        resources.ApplyResources(Me.lblAdvAdjustmentsHeadPressureAdj, "lblAdvAdjustmentsHeadPressureAdj")
        Me.lblAdvAdjustmentsHeadPressureAdj.Name = "lblAdvAdjustmentsHeadPressureAdj"
        '
        'nudAdvAdjustmentsCutDistanceAdj
        '
        resources.ApplyResources(Me.nudAdvAdjustmentsCutDistanceAdj, "nudAdvAdjustmentsCutDistanceAdj")
        Me.nudAdvAdjustmentsCutDistanceAdj.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.nudAdvAdjustmentsCutDistanceAdj.Name = "nudAdvAdjustmentsCutDistanceAdj"
        '
        'nudAdvAdjustmentsHeadPressureAdj
        '
        resources.ApplyResources(Me.nudAdvAdjustmentsHeadPressureAdj, "nudAdvAdjustmentsHeadPressureAdj")
        Me.nudAdvAdjustmentsHeadPressureAdj.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nudAdvAdjustmentsHeadPressureAdj.Minimum = New Decimal(New Integer() {5, 0, 0, -2147483648})
        Me.nudAdvAdjustmentsHeadPressureAdj.Name = "nudAdvAdjustmentsHeadPressureAdj"
        '
        'PanelAdvancedPageDefaults
        '
        Me.PanelAdvancedPageDefaults.Controls.Add(Me.tcAdvPageDefaults)
        Me.PanelAdvancedPageDefaults.Controls.Add(Me.btnAdvPageDefaultsHelpLink)
        Me.PanelAdvancedPageDefaults.Controls.Add(Me.lblAdvPageDefaultsTitle)
        resources.ApplyResources(Me.PanelAdvancedPageDefaults, "PanelAdvancedPageDefaults")
        Me.PanelAdvancedPageDefaults.Name = "PanelAdvancedPageDefaults"
        '
        'tcAdvPageDefaults
        '
        Me.tcAdvPageDefaults.Controls.Add(Me.tpAdvPageDefaultsMediaSizeSettings)
        Me.tcAdvPageDefaults.Controls.Add(Me.tpAdvPageDefaultsFontSettings)
        resources.ApplyResources(Me.tcAdvPageDefaults, "tcAdvPageDefaults")
        Me.tcAdvPageDefaults.Name = "tcAdvPageDefaults"
        Me.tcAdvPageDefaults.SelectedIndex = 0
        '
        'tpAdvPageDefaultsMediaSizeSettings
        '
        Me.tpAdvPageDefaultsMediaSizeSettings.Controls.Add(Me.btnAdvPageDefaultsMediaSizeSubmit)
        Me.tpAdvPageDefaultsMediaSizeSettings.Controls.Add(Me.btnAdvPageDefaultsMediaSizeSettingsNext)
        Me.tpAdvPageDefaultsMediaSizeSettings.Controls.Add(Me.lblAdvPageFormatRasterMode)
        Me.tpAdvPageDefaultsMediaSizeSettings.Controls.Add(Me.PanelAdvPageFormatRasterMode)
        Me.tpAdvPageDefaultsMediaSizeSettings.Controls.Add(Me.pbAdvPageDefaultsOrientation)
        Me.tpAdvPageDefaultsMediaSizeSettings.Controls.Add(Me.lblAdvPageDefaultsOrientationTag)
        Me.tpAdvPageDefaultsMediaSizeSettings.Controls.Add(Me.btnAdvPageDefaultsMediaSizeSettingsPrevious)
        Me.tpAdvPageDefaultsMediaSizeSettings.Controls.Add(Me.lblAdvPageFormatOrientation)
        Me.tpAdvPageDefaultsMediaSizeSettings.Controls.Add(Me.ddlAdvPageFormatPrintOrientation)
        Me.tpAdvPageDefaultsMediaSizeSettings.Controls.Add(Me.lblAdvPageFormatPrintWidth)
        Me.tpAdvPageDefaultsMediaSizeSettings.Controls.Add(Me.nudAdvPageFormatPrintWidth)
        Me.tpAdvPageDefaultsMediaSizeSettings.Controls.Add(Me.lblAdvPageFormatPrintLength)
        Me.tpAdvPageDefaultsMediaSizeSettings.Controls.Add(Me.nudAdvPageFormatPrintLength)
        Me.tpAdvPageDefaultsMediaSizeSettings.Controls.Add(Me.lblUnitsOfMeasure1)
        Me.tpAdvPageDefaultsMediaSizeSettings.Controls.Add(Me.lblUnitsOfMeasure2)
        Me.tpAdvPageDefaultsMediaSizeSettings.Controls.Add(Me.lblUnitsOfMeasure3)
        Me.tpAdvPageDefaultsMediaSizeSettings.Controls.Add(Me.lblUnitsOfMeasure4)
        Me.tpAdvPageDefaultsMediaSizeSettings.Controls.Add(Me.lblAdvPageFormatHorizontalOffset)
        Me.tpAdvPageDefaultsMediaSizeSettings.Controls.Add(Me.nudAdvPageFormatHorizontalOffset)
        Me.tpAdvPageDefaultsMediaSizeSettings.Controls.Add(Me.lblAdvPageFormatVerticalOffset)
        Me.tpAdvPageDefaultsMediaSizeSettings.Controls.Add(Me.nudAdvPageFormatVerticalOffset)
        resources.ApplyResources(Me.tpAdvPageDefaultsMediaSizeSettings, "tpAdvPageDefaultsMediaSizeSettings")
        Me.tpAdvPageDefaultsMediaSizeSettings.Name = "tpAdvPageDefaultsMediaSizeSettings"
        Me.tpAdvPageDefaultsMediaSizeSettings.UseVisualStyleBackColor = True
        '
        'btnAdvPageDefaultsMediaSizeSubmit
        '
        Me.btnAdvPageDefaultsMediaSizeSubmit.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.btnAdvPageDefaultsMediaSizeSubmit, "btnAdvPageDefaultsMediaSizeSubmit")
        Me.btnAdvPageDefaultsMediaSizeSubmit.FlatAppearance.BorderSize = 0
        Me.btnAdvPageDefaultsMediaSizeSubmit.Name = "btnAdvPageDefaultsMediaSizeSubmit"
        Me.ToolTip1.SetToolTip(Me.btnAdvPageDefaultsMediaSizeSubmit, resources.GetString("btnAdvPageDefaultsMediaSizeSubmit.ToolTip"))
        Me.btnAdvPageDefaultsMediaSizeSubmit.UseVisualStyleBackColor = True
        '
        'btnAdvPageDefaultsMediaSizeSettingsNext
        '
        Me.btnAdvPageDefaultsMediaSizeSettingsNext.BackColor = System.Drawing.Color.Transparent
        Me.btnAdvPageDefaultsMediaSizeSettingsNext.BackgroundImage = My.Resources.Resources.Arrow_Next
        resources.ApplyResources(Me.btnAdvPageDefaultsMediaSizeSettingsNext, "btnAdvPageDefaultsMediaSizeSettingsNext")
        Me.btnAdvPageDefaultsMediaSizeSettingsNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvPageDefaultsMediaSizeSettingsNext.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvPageDefaultsMediaSizeSettingsNext.FlatAppearance.BorderSize = 0
        Me.btnAdvPageDefaultsMediaSizeSettingsNext.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvPageDefaultsMediaSizeSettingsNext.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvPageDefaultsMediaSizeSettingsNext.Name = "btnAdvPageDefaultsMediaSizeSettingsNext"
        Me.ToolTip1.SetToolTip(Me.btnAdvPageDefaultsMediaSizeSettingsNext, resources.GetString("btnAdvPageDefaultsMediaSizeSettingsNext.ToolTip"))
        Me.btnAdvPageDefaultsMediaSizeSettingsNext.UseVisualStyleBackColor = False
        '
        'lblAdvPageFormatRasterMode
        '
        resources.ApplyResources(Me.lblAdvPageFormatRasterMode, "lblAdvPageFormatRasterMode")
        Me.lblAdvPageFormatRasterMode.Name = "lblAdvPageFormatRasterMode"
        '
        'PanelAdvPageFormatRasterMode
        '
        Me.PanelAdvPageFormatRasterMode.Controls.Add(Me.rbAdvPageFormatRasterModeOpaque)
        Me.PanelAdvPageFormatRasterMode.Controls.Add(Me.rbAdvPageFormatRasterModeTransparent)
        resources.ApplyResources(Me.PanelAdvPageFormatRasterMode, "PanelAdvPageFormatRasterMode")
        Me.PanelAdvPageFormatRasterMode.Name = "PanelAdvPageFormatRasterMode"
        '
        'rbAdvPageFormatRasterModeOpaque
        '
        resources.ApplyResources(Me.rbAdvPageFormatRasterModeOpaque, "rbAdvPageFormatRasterModeOpaque")
        Me.rbAdvPageFormatRasterModeOpaque.Checked = True
        Me.rbAdvPageFormatRasterModeOpaque.Name = "rbAdvPageFormatRasterModeOpaque"
        Me.rbAdvPageFormatRasterModeOpaque.TabStop = True
        Me.rbAdvPageFormatRasterModeOpaque.UseVisualStyleBackColor = True
        '
        'rbAdvPageFormatRasterModeTransparent
        '
        resources.ApplyResources(Me.rbAdvPageFormatRasterModeTransparent, "rbAdvPageFormatRasterModeTransparent")
        Me.rbAdvPageFormatRasterModeTransparent.Name = "rbAdvPageFormatRasterModeTransparent"
        Me.rbAdvPageFormatRasterModeTransparent.UseVisualStyleBackColor = True
        '
        'pbAdvPageDefaultsOrientation
        '
        resources.ApplyResources(Me.pbAdvPageDefaultsOrientation, "pbAdvPageDefaultsOrientation")
        Me.pbAdvPageDefaultsOrientation.Image = My.Resources.Resources.CU_Portrait
        Me.pbAdvPageDefaultsOrientation.Name = "pbAdvPageDefaultsOrientation"
        Me.pbAdvPageDefaultsOrientation.TabStop = False
        '
        'lblAdvPageDefaultsOrientationTag
        '
        resources.ApplyResources(Me.lblAdvPageDefaultsOrientationTag, "lblAdvPageDefaultsOrientationTag")
        Me.lblAdvPageDefaultsOrientationTag.Name = "lblAdvPageDefaultsOrientationTag"
        '
        'btnAdvPageDefaultsMediaSizeSettingsPrevious
        '
        Me.btnAdvPageDefaultsMediaSizeSettingsPrevious.BackColor = System.Drawing.Color.Transparent
        Me.btnAdvPageDefaultsMediaSizeSettingsPrevious.BackgroundImage = My.Resources.Resources.Arrow_Previous
        resources.ApplyResources(Me.btnAdvPageDefaultsMediaSizeSettingsPrevious, "btnAdvPageDefaultsMediaSizeSettingsPrevious")
        Me.btnAdvPageDefaultsMediaSizeSettingsPrevious.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvPageDefaultsMediaSizeSettingsPrevious.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvPageDefaultsMediaSizeSettingsPrevious.FlatAppearance.BorderSize = 0
        Me.btnAdvPageDefaultsMediaSizeSettingsPrevious.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvPageDefaultsMediaSizeSettingsPrevious.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvPageDefaultsMediaSizeSettingsPrevious.Name = "btnAdvPageDefaultsMediaSizeSettingsPrevious"
        Me.ToolTip1.SetToolTip(Me.btnAdvPageDefaultsMediaSizeSettingsPrevious, resources.GetString("btnAdvPageDefaultsMediaSizeSettingsPrevious.ToolTip"))
        Me.btnAdvPageDefaultsMediaSizeSettingsPrevious.UseVisualStyleBackColor = False
        '
        'lblAdvPageFormatOrientation
        '
        resources.ApplyResources(Me.lblAdvPageFormatOrientation, "lblAdvPageFormatOrientation")
        Me.lblAdvPageFormatOrientation.Name = "lblAdvPageFormatOrientation"
        '
        'ddlAdvPageFormatPrintOrientation
        '
        Me.ddlAdvPageFormatPrintOrientation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlAdvPageFormatPrintOrientation.FormattingEnabled = True
        Me.ddlAdvPageFormatPrintOrientation.Items.AddRange(New Object() {resources.GetString("ddlAdvPageFormatPrintOrientation.Items"), resources.GetString("ddlAdvPageFormatPrintOrientation.Items1"), resources.GetString("ddlAdvPageFormatPrintOrientation.Items2"), resources.GetString("ddlAdvPageFormatPrintOrientation.Items3")})
        resources.ApplyResources(Me.ddlAdvPageFormatPrintOrientation, "ddlAdvPageFormatPrintOrientation")
        Me.ddlAdvPageFormatPrintOrientation.Name = "ddlAdvPageFormatPrintOrientation"
        '
        'lblAdvPageFormatPrintWidth
        '
        resources.ApplyResources(Me.lblAdvPageFormatPrintWidth, "lblAdvPageFormatPrintWidth")
        Me.lblAdvPageFormatPrintWidth.Name = "lblAdvPageFormatPrintWidth"
        '
        'nudAdvPageFormatPrintWidth
        '
        Me.nudAdvPageFormatPrintWidth.DecimalPlaces = 2
        Me.nudAdvPageFormatPrintWidth.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        resources.ApplyResources(Me.nudAdvPageFormatPrintWidth, "nudAdvPageFormatPrintWidth")
        Me.nudAdvPageFormatPrintWidth.Maximum = New Decimal(New Integer() {427, 0, 0, 131072})
        Me.nudAdvPageFormatPrintWidth.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudAdvPageFormatPrintWidth.Name = "nudAdvPageFormatPrintWidth"
        Me.nudAdvPageFormatPrintWidth.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'lblAdvPageFormatPrintLength
        '
        resources.ApplyResources(Me.lblAdvPageFormatPrintLength, "lblAdvPageFormatPrintLength")
        Me.lblAdvPageFormatPrintLength.Name = "lblAdvPageFormatPrintLength"
        '
        'nudAdvPageFormatPrintLength
        '
        Me.nudAdvPageFormatPrintLength.DecimalPlaces = 2
        Me.nudAdvPageFormatPrintLength.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        resources.ApplyResources(Me.nudAdvPageFormatPrintLength, "nudAdvPageFormatPrintLength")
        Me.nudAdvPageFormatPrintLength.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.nudAdvPageFormatPrintLength.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudAdvPageFormatPrintLength.Name = "nudAdvPageFormatPrintLength"
        Me.nudAdvPageFormatPrintLength.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'lblUnitsOfMeasure1
        '
        resources.ApplyResources(Me.lblUnitsOfMeasure1, "lblUnitsOfMeasure1")
        Me.lblUnitsOfMeasure1.Name = "lblUnitsOfMeasure1"
        '
        'lblUnitsOfMeasure2
        '
        resources.ApplyResources(Me.lblUnitsOfMeasure2, "lblUnitsOfMeasure2")
        Me.lblUnitsOfMeasure2.Name = "lblUnitsOfMeasure2"
        '
        'lblUnitsOfMeasure3
        '
        resources.ApplyResources(Me.lblUnitsOfMeasure3, "lblUnitsOfMeasure3")
        Me.lblUnitsOfMeasure3.Name = "lblUnitsOfMeasure3"
        '
        'lblUnitsOfMeasure4
        '
        resources.ApplyResources(Me.lblUnitsOfMeasure4, "lblUnitsOfMeasure4")
        Me.lblUnitsOfMeasure4.Name = "lblUnitsOfMeasure4"
        '
        'lblAdvPageFormatHorizontalOffset
        '
        resources.ApplyResources(Me.lblAdvPageFormatHorizontalOffset, "lblAdvPageFormatHorizontalOffset")
        Me.lblAdvPageFormatHorizontalOffset.Name = "lblAdvPageFormatHorizontalOffset"
        '
        'nudAdvPageFormatHorizontalOffset
        '
        Me.nudAdvPageFormatHorizontalOffset.DecimalPlaces = 2
        Me.nudAdvPageFormatHorizontalOffset.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        resources.ApplyResources(Me.nudAdvPageFormatHorizontalOffset, "nudAdvPageFormatHorizontalOffset")
        Me.nudAdvPageFormatHorizontalOffset.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.nudAdvPageFormatHorizontalOffset.Name = "nudAdvPageFormatHorizontalOffset"
        '
        'lblAdvPageFormatVerticalOffset
        '
        resources.ApplyResources(Me.lblAdvPageFormatVerticalOffset, "lblAdvPageFormatVerticalOffset")
        Me.lblAdvPageFormatVerticalOffset.Name = "lblAdvPageFormatVerticalOffset"
        '
        'nudAdvPageFormatVerticalOffset
        '
        Me.nudAdvPageFormatVerticalOffset.DecimalPlaces = 2
        Me.nudAdvPageFormatVerticalOffset.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        resources.ApplyResources(Me.nudAdvPageFormatVerticalOffset, "nudAdvPageFormatVerticalOffset")
        Me.nudAdvPageFormatVerticalOffset.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudAdvPageFormatVerticalOffset.Name = "nudAdvPageFormatVerticalOffset"
        '
        'tpAdvPageDefaultsFontSettings
        '
        Me.tpAdvPageDefaultsFontSettings.Controls.Add(Me.btnAdvPageDefaultsFontSubmit)
        Me.tpAdvPageDefaultsFontSettings.Controls.Add(Me.btnAdvPageDefaultsFontSettingsPrevious)
        Me.tpAdvPageDefaultsFontSettings.Controls.Add(Me.ckbAdvPageFormatPrintTruncation)
        Me.tpAdvPageDefaultsFontSettings.Controls.Add(Me.ckbAdvPageFormatPrintOnGap)
        Me.tpAdvPageDefaultsFontSettings.Controls.Add(Me.btnAdvPageDefaultsFontSettingsNext)
        Me.tpAdvPageDefaultsFontSettings.Controls.Add(Me.lblAdvPageFormatFont)
        Me.tpAdvPageDefaultsFontSettings.Controls.Add(Me.ddlAdvPageFormatFont)
        Me.tpAdvPageDefaultsFontSettings.Controls.Add(Me.lblAdvPageFormatSymbolSet)
        Me.tpAdvPageDefaultsFontSettings.Controls.Add(Me.ddlAdvPageFormatSymbolSet)
        Me.tpAdvPageDefaultsFontSettings.Controls.Add(Me.lblAdvPageFormatPitch)
        Me.tpAdvPageDefaultsFontSettings.Controls.Add(Me.nudAdvPageFormatPitch)
        Me.tpAdvPageDefaultsFontSettings.Controls.Add(Me.lblAdvPageFormatPitchPoints)
        Me.tpAdvPageDefaultsFontSettings.Controls.Add(Me.lblAdvPageFormatPointSize)
        Me.tpAdvPageDefaultsFontSettings.Controls.Add(Me.nudAdvPageFormatPointSize)
        Me.tpAdvPageDefaultsFontSettings.Controls.Add(Me.lblAdvPageFormatPointSizePoints)
        resources.ApplyResources(Me.tpAdvPageDefaultsFontSettings, "tpAdvPageDefaultsFontSettings")
        Me.tpAdvPageDefaultsFontSettings.Name = "tpAdvPageDefaultsFontSettings"
        Me.tpAdvPageDefaultsFontSettings.UseVisualStyleBackColor = True
        '
        'btnAdvPageDefaultsFontSubmit
        '
        Me.btnAdvPageDefaultsFontSubmit.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.btnAdvPageDefaultsFontSubmit, "btnAdvPageDefaultsFontSubmit")
        Me.btnAdvPageDefaultsFontSubmit.FlatAppearance.BorderSize = 0
        Me.btnAdvPageDefaultsFontSubmit.Name = "btnAdvPageDefaultsFontSubmit"
        Me.ToolTip1.SetToolTip(Me.btnAdvPageDefaultsFontSubmit, resources.GetString("btnAdvPageDefaultsFontSubmit.ToolTip"))
        Me.btnAdvPageDefaultsFontSubmit.UseVisualStyleBackColor = True
        '
        'btnAdvPageDefaultsFontSettingsPrevious
        '
        Me.btnAdvPageDefaultsFontSettingsPrevious.BackColor = System.Drawing.Color.Transparent
        Me.btnAdvPageDefaultsFontSettingsPrevious.BackgroundImage = My.Resources.Resources.Arrow_Previous
        resources.ApplyResources(Me.btnAdvPageDefaultsFontSettingsPrevious, "btnAdvPageDefaultsFontSettingsPrevious")
        Me.btnAdvPageDefaultsFontSettingsPrevious.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvPageDefaultsFontSettingsPrevious.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvPageDefaultsFontSettingsPrevious.FlatAppearance.BorderSize = 0
        Me.btnAdvPageDefaultsFontSettingsPrevious.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvPageDefaultsFontSettingsPrevious.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvPageDefaultsFontSettingsPrevious.Name = "btnAdvPageDefaultsFontSettingsPrevious"
        Me.ToolTip1.SetToolTip(Me.btnAdvPageDefaultsFontSettingsPrevious, resources.GetString("btnAdvPageDefaultsFontSettingsPrevious.ToolTip"))
        Me.btnAdvPageDefaultsFontSettingsPrevious.UseVisualStyleBackColor = False
        '
        'ckbAdvPageFormatPrintTruncation
        '
        resources.ApplyResources(Me.ckbAdvPageFormatPrintTruncation, "ckbAdvPageFormatPrintTruncation")
        Me.ckbAdvPageFormatPrintTruncation.Name = "ckbAdvPageFormatPrintTruncation"
        Me.ckbAdvPageFormatPrintTruncation.UseVisualStyleBackColor = True
        '
        'ckbAdvPageFormatPrintOnGap
        '
        resources.ApplyResources(Me.ckbAdvPageFormatPrintOnGap, "ckbAdvPageFormatPrintOnGap")
        Me.ckbAdvPageFormatPrintOnGap.Name = "ckbAdvPageFormatPrintOnGap"
        Me.ckbAdvPageFormatPrintOnGap.UseVisualStyleBackColor = True
        '
        'btnAdvPageDefaultsFontSettingsNext
        '
        Me.btnAdvPageDefaultsFontSettingsNext.BackColor = System.Drawing.Color.Transparent
        Me.btnAdvPageDefaultsFontSettingsNext.BackgroundImage = My.Resources.Resources.Arrow_Next
        resources.ApplyResources(Me.btnAdvPageDefaultsFontSettingsNext, "btnAdvPageDefaultsFontSettingsNext")
        Me.btnAdvPageDefaultsFontSettingsNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvPageDefaultsFontSettingsNext.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvPageDefaultsFontSettingsNext.FlatAppearance.BorderSize = 0
        Me.btnAdvPageDefaultsFontSettingsNext.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvPageDefaultsFontSettingsNext.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvPageDefaultsFontSettingsNext.Name = "btnAdvPageDefaultsFontSettingsNext"
        Me.ToolTip1.SetToolTip(Me.btnAdvPageDefaultsFontSettingsNext, resources.GetString("btnAdvPageDefaultsFontSettingsNext.ToolTip"))
        Me.btnAdvPageDefaultsFontSettingsNext.UseVisualStyleBackColor = False
        '
        'lblAdvPageFormatFont
        '
        resources.ApplyResources(Me.lblAdvPageFormatFont, "lblAdvPageFormatFont")
        Me.lblAdvPageFormatFont.Name = "lblAdvPageFormatFont"
        '
        'ddlAdvPageFormatFont
        '
        Me.ddlAdvPageFormatFont.DropDownHeight = 200
        Me.ddlAdvPageFormatFont.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlAdvPageFormatFont.FormattingEnabled = True
        resources.ApplyResources(Me.ddlAdvPageFormatFont, "ddlAdvPageFormatFont")
        Me.ddlAdvPageFormatFont.Items.AddRange(New Object() {resources.GetString("ddlAdvPageFormatFont.Items"), resources.GetString("ddlAdvPageFormatFont.Items1"), resources.GetString("ddlAdvPageFormatFont.Items2"), resources.GetString("ddlAdvPageFormatFont.Items3"), resources.GetString("ddlAdvPageFormatFont.Items4"), resources.GetString("ddlAdvPageFormatFont.Items5"), resources.GetString("ddlAdvPageFormatFont.Items6"), resources.GetString("ddlAdvPageFormatFont.Items7"), resources.GetString("ddlAdvPageFormatFont.Items8"), resources.GetString("ddlAdvPageFormatFont.Items9"), resources.GetString("ddlAdvPageFormatFont.Items10"), resources.GetString("ddlAdvPageFormatFont.Items11"), resources.GetString("ddlAdvPageFormatFont.Items12"), resources.GetString("ddlAdvPageFormatFont.Items13"), resources.GetString("ddlAdvPageFormatFont.Items14"), resources.GetString("ddlAdvPageFormatFont.Items15"), resources.GetString("ddlAdvPageFormatFont.Items16"), resources.GetString("ddlAdvPageFormatFont.Items17"), resources.GetString("ddlAdvPageFormatFont.Items18"), resources.GetString("ddlAdvPageFormatFont.Items19"), resources.GetString("ddlAdvPageFormatFont.Items20"), resources.GetString("ddlAdvPageFormatFont.Items21"), resources.GetString("ddlAdvPageFormatFont.Items22"), resources.GetString("ddlAdvPageFormatFont.Items23"), resources.GetString("ddlAdvPageFormatFont.Items24"), resources.GetString("ddlAdvPageFormatFont.Items25"), resources.GetString("ddlAdvPageFormatFont.Items26"), resources.GetString("ddlAdvPageFormatFont.Items27"), resources.GetString("ddlAdvPageFormatFont.Items28"), resources.GetString("ddlAdvPageFormatFont.Items29"), resources.GetString("ddlAdvPageFormatFont.Items30"), resources.GetString("ddlAdvPageFormatFont.Items31"), resources.GetString("ddlAdvPageFormatFont.Items32"), resources.GetString("ddlAdvPageFormatFont.Items33"), resources.GetString("ddlAdvPageFormatFont.Items34"), resources.GetString("ddlAdvPageFormatFont.Items35"), resources.GetString("ddlAdvPageFormatFont.Items36"), resources.GetString("ddlAdvPageFormatFont.Items37"), resources.GetString("ddlAdvPageFormatFont.Items38"), resources.GetString("ddlAdvPageFormatFont.Items39"), resources.GetString("ddlAdvPageFormatFont.Items40"), resources.GetString("ddlAdvPageFormatFont.Items41"), resources.GetString("ddlAdvPageFormatFont.Items42"), resources.GetString("ddlAdvPageFormatFont.Items43"), resources.GetString("ddlAdvPageFormatFont.Items44"), resources.GetString("ddlAdvPageFormatFont.Items45"), resources.GetString("ddlAdvPageFormatFont.Items46"), resources.GetString("ddlAdvPageFormatFont.Items47"), resources.GetString("ddlAdvPageFormatFont.Items48"), resources.GetString("ddlAdvPageFormatFont.Items49"), resources.GetString("ddlAdvPageFormatFont.Items50"), resources.GetString("ddlAdvPageFormatFont.Items51"), resources.GetString("ddlAdvPageFormatFont.Items52")})
        Me.ddlAdvPageFormatFont.Name = "ddlAdvPageFormatFont"
        '
        'lblAdvPageFormatSymbolSet
        '
        resources.ApplyResources(Me.lblAdvPageFormatSymbolSet, "lblAdvPageFormatSymbolSet")
        Me.lblAdvPageFormatSymbolSet.Name = "lblAdvPageFormatSymbolSet"
        '
        'ddlAdvPageFormatSymbolSet
        '
        Me.ddlAdvPageFormatSymbolSet.DropDownHeight = 200
        Me.ddlAdvPageFormatSymbolSet.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlAdvPageFormatSymbolSet.FormattingEnabled = True
        resources.ApplyResources(Me.ddlAdvPageFormatSymbolSet, "ddlAdvPageFormatSymbolSet")
        Me.ddlAdvPageFormatSymbolSet.Items.AddRange(New Object() {resources.GetString("ddlAdvPageFormatSymbolSet.Items"), resources.GetString("ddlAdvPageFormatSymbolSet.Items1"), resources.GetString("ddlAdvPageFormatSymbolSet.Items2"), resources.GetString("ddlAdvPageFormatSymbolSet.Items3"), resources.GetString("ddlAdvPageFormatSymbolSet.Items4"), resources.GetString("ddlAdvPageFormatSymbolSet.Items5"), resources.GetString("ddlAdvPageFormatSymbolSet.Items6"), resources.GetString("ddlAdvPageFormatSymbolSet.Items7"), resources.GetString("ddlAdvPageFormatSymbolSet.Items8"), resources.GetString("ddlAdvPageFormatSymbolSet.Items9"), resources.GetString("ddlAdvPageFormatSymbolSet.Items10"), resources.GetString("ddlAdvPageFormatSymbolSet.Items11"), resources.GetString("ddlAdvPageFormatSymbolSet.Items12"), resources.GetString("ddlAdvPageFormatSymbolSet.Items13"), resources.GetString("ddlAdvPageFormatSymbolSet.Items14"), resources.GetString("ddlAdvPageFormatSymbolSet.Items15"), resources.GetString("ddlAdvPageFormatSymbolSet.Items16"), resources.GetString("ddlAdvPageFormatSymbolSet.Items17"), resources.GetString("ddlAdvPageFormatSymbolSet.Items18"), resources.GetString("ddlAdvPageFormatSymbolSet.Items19"), resources.GetString("ddlAdvPageFormatSymbolSet.Items20"), resources.GetString("ddlAdvPageFormatSymbolSet.Items21"), resources.GetString("ddlAdvPageFormatSymbolSet.Items22"), resources.GetString("ddlAdvPageFormatSymbolSet.Items23"), resources.GetString("ddlAdvPageFormatSymbolSet.Items24"), resources.GetString("ddlAdvPageFormatSymbolSet.Items25"), resources.GetString("ddlAdvPageFormatSymbolSet.Items26"), resources.GetString("ddlAdvPageFormatSymbolSet.Items27"), resources.GetString("ddlAdvPageFormatSymbolSet.Items28"), resources.GetString("ddlAdvPageFormatSymbolSet.Items29"), resources.GetString("ddlAdvPageFormatSymbolSet.Items30"), resources.GetString("ddlAdvPageFormatSymbolSet.Items31"), resources.GetString("ddlAdvPageFormatSymbolSet.Items32"), resources.GetString("ddlAdvPageFormatSymbolSet.Items33"), resources.GetString("ddlAdvPageFormatSymbolSet.Items34"), resources.GetString("ddlAdvPageFormatSymbolSet.Items35"), resources.GetString("ddlAdvPageFormatSymbolSet.Items36"), resources.GetString("ddlAdvPageFormatSymbolSet.Items37"), resources.GetString("ddlAdvPageFormatSymbolSet.Items38"), resources.GetString("ddlAdvPageFormatSymbolSet.Items39"), resources.GetString("ddlAdvPageFormatSymbolSet.Items40"), resources.GetString("ddlAdvPageFormatSymbolSet.Items41")})
        Me.ddlAdvPageFormatSymbolSet.Name = "ddlAdvPageFormatSymbolSet"
        Me.ddlAdvPageFormatSymbolSet.Sorted = True
        '
        'lblAdvPageFormatPitch
        '
        resources.ApplyResources(Me.lblAdvPageFormatPitch, "lblAdvPageFormatPitch")
        Me.lblAdvPageFormatPitch.Name = "lblAdvPageFormatPitch"
        '
        'nudAdvPageFormatPitch
        '
        Me.nudAdvPageFormatPitch.DecimalPlaces = 2
        Me.nudAdvPageFormatPitch.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        resources.ApplyResources(Me.nudAdvPageFormatPitch, "nudAdvPageFormatPitch")
        Me.nudAdvPageFormatPitch.Maximum = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.nudAdvPageFormatPitch.Minimum = New Decimal(New Integer() {44, 0, 0, 131072})
        Me.nudAdvPageFormatPitch.Name = "nudAdvPageFormatPitch"
        Me.nudAdvPageFormatPitch.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'lblAdvPageFormatPitchPoints
        '
        resources.ApplyResources(Me.lblAdvPageFormatPitchPoints, "lblAdvPageFormatPitchPoints")
        Me.lblAdvPageFormatPitchPoints.Name = "lblAdvPageFormatPitchPoints"
        '
        'lblAdvPageFormatPointSize
        '
        resources.ApplyResources(Me.lblAdvPageFormatPointSize, "lblAdvPageFormatPointSize")
        Me.lblAdvPageFormatPointSize.Name = "lblAdvPageFormatPointSize"
        '
        'nudAdvPageFormatPointSize
        '
        Me.nudAdvPageFormatPointSize.DecimalPlaces = 2
        Me.nudAdvPageFormatPointSize.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        resources.ApplyResources(Me.nudAdvPageFormatPointSize, "nudAdvPageFormatPointSize")
        Me.nudAdvPageFormatPointSize.Maximum = New Decimal(New Integer() {99975, 0, 0, 131072})
        Me.nudAdvPageFormatPointSize.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.nudAdvPageFormatPointSize.Name = "nudAdvPageFormatPointSize"
        Me.nudAdvPageFormatPointSize.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'lblAdvPageFormatPointSizePoints
        '
        resources.ApplyResources(Me.lblAdvPageFormatPointSizePoints, "lblAdvPageFormatPointSizePoints")
        Me.lblAdvPageFormatPointSizePoints.Name = "lblAdvPageFormatPointSizePoints"
        '
        'btnAdvPageDefaultsHelpLink
        '
        Me.btnAdvPageDefaultsHelpLink.BackColor = System.Drawing.Color.Transparent
        Me.btnAdvPageDefaultsHelpLink.BackgroundImage = My.Resources.Resources.About
        resources.ApplyResources(Me.btnAdvPageDefaultsHelpLink, "btnAdvPageDefaultsHelpLink")
        Me.btnAdvPageDefaultsHelpLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvPageDefaultsHelpLink.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvPageDefaultsHelpLink.FlatAppearance.BorderSize = 0
        Me.btnAdvPageDefaultsHelpLink.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvPageDefaultsHelpLink.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvPageDefaultsHelpLink.Name = "btnAdvPageDefaultsHelpLink"
        Me.ToolTip1.SetToolTip(Me.btnAdvPageDefaultsHelpLink, resources.GetString("btnAdvPageDefaultsHelpLink.ToolTip"))
        Me.btnAdvPageDefaultsHelpLink.UseVisualStyleBackColor = False
        '
        'lblAdvPageDefaultsTitle
        '
        resources.ApplyResources(Me.lblAdvPageDefaultsTitle, "lblAdvPageDefaultsTitle")
        Me.lblAdvPageDefaultsTitle.Name = "lblAdvPageDefaultsTitle"
        '
        'scpBasic
        '
        Me.scpBasic.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.scpBasic, "scpBasic")
        Me.scpBasic.Name = "scpBasic"
        '
        'scpBasic.Panel1
        '
        Me.scpBasic.Panel1.Controls.Add(Me.lblBasicPrintAdjust)
        Me.scpBasic.Panel1.Controls.Add(Me.btnBasicPrintAdjust)
        Me.scpBasic.Panel1.Controls.Add(Me.lblBasicPrintMedia)
        Me.scpBasic.Panel1.Controls.Add(Me.lblBasicPrinter)
        Me.scpBasic.Panel1.Controls.Add(Me.btnBasicPrintMedia)
        Me.scpBasic.Panel1.Controls.Add(Me.btnBasicPrinter)
        '
        'scpBasic.Panel2
        '
        Me.scpBasic.Panel2.Controls.Add(Me.PanelBasicPrintMedia)
        Me.scpBasic.Panel2.Controls.Add(Me.PanelBasicPrinter)
        Me.scpBasic.Panel2.Controls.Add(Me.PanelBasicPrintAdjust)
        '
        'lblBasicPrintAdjust
        '
        resources.ApplyResources(Me.lblBasicPrintAdjust, "lblBasicPrintAdjust")
        Me.lblBasicPrintAdjust.Name = "lblBasicPrintAdjust"
        '
        'btnBasicPrintAdjust
        '
        Me.btnBasicPrintAdjust.BackColor = System.Drawing.Color.Transparent
        Me.btnBasicPrintAdjust.BackgroundImage = My.Resources.Resources.Adjustments
        resources.ApplyResources(Me.btnBasicPrintAdjust, "btnBasicPrintAdjust")
        Me.btnBasicPrintAdjust.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBasicPrintAdjust.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnBasicPrintAdjust.FlatAppearance.BorderSize = 0
        Me.btnBasicPrintAdjust.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.btnBasicPrintAdjust.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnBasicPrintAdjust.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnBasicPrintAdjust.Name = "btnBasicPrintAdjust"
        Me.btnBasicPrintAdjust.UseVisualStyleBackColor = False
        '
        'lblBasicPrintMedia
        '
        resources.ApplyResources(Me.lblBasicPrintMedia, "lblBasicPrintMedia")
        Me.lblBasicPrintMedia.Name = "lblBasicPrintMedia"
        '
        'lblBasicPrinter
        '
        resources.ApplyResources(Me.lblBasicPrinter, "lblBasicPrinter")
        Me.lblBasicPrinter.Name = "lblBasicPrinter"
        '
        'btnBasicPrintMedia
        '
        Me.btnBasicPrintMedia.BackColor = System.Drawing.Color.Transparent
        Me.btnBasicPrintMedia.BackgroundImage = My.Resources.Resources.PrintMedia
        resources.ApplyResources(Me.btnBasicPrintMedia, "btnBasicPrintMedia")
        Me.btnBasicPrintMedia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBasicPrintMedia.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnBasicPrintMedia.FlatAppearance.BorderSize = 0
        Me.btnBasicPrintMedia.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.btnBasicPrintMedia.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnBasicPrintMedia.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnBasicPrintMedia.Name = "btnBasicPrintMedia"
        Me.btnBasicPrintMedia.UseVisualStyleBackColor = False
        '
        'btnBasicPrinter
        '
        Me.btnBasicPrinter.BackColor = System.Drawing.Color.Transparent
        Me.btnBasicPrinter.BackgroundImage = My.Resources.Resources.Printer
        resources.ApplyResources(Me.btnBasicPrinter, "btnBasicPrinter")
        Me.btnBasicPrinter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBasicPrinter.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnBasicPrinter.FlatAppearance.BorderSize = 0
        Me.btnBasicPrinter.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.btnBasicPrinter.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnBasicPrinter.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnBasicPrinter.Name = "btnBasicPrinter"
        Me.btnBasicPrinter.UseVisualStyleBackColor = False
        '
        'PanelBasicPrintMedia
        '
        Me.PanelBasicPrintMedia.Controls.Add(Me.tcBasicMedia)
        Me.PanelBasicPrintMedia.Controls.Add(Me.btnBasicPrintMediaHelpLink)
        Me.PanelBasicPrintMedia.Controls.Add(Me.lblBasicPrintMediaTitle)
        resources.ApplyResources(Me.PanelBasicPrintMedia, "PanelBasicPrintMedia")
        Me.PanelBasicPrintMedia.Name = "PanelBasicPrintMedia"
        '
        'tcBasicMedia
        '
        Me.tcBasicMedia.Controls.Add(Me.tpBasicMediaSelectMediaID)
        Me.tcBasicMedia.Controls.Add(Me.tpBasicMediaUserMedia)
        Me.tcBasicMedia.Controls.Add(Me.tpBasicMediaSelectType)
        resources.ApplyResources(Me.tcBasicMedia, "tcBasicMedia")
        Me.tcBasicMedia.Name = "tcBasicMedia"
        Me.tcBasicMedia.SelectedIndex = 0
        '
        'tpBasicMediaSelectMediaID
        '
        Me.tpBasicMediaSelectMediaID.Controls.Add(Me.lblBasicMediaUpdateMediaRibbonIDonly)
        Me.tpBasicMediaSelectMediaID.Controls.Add(Me.btnBasicMediaUpdateMediaRibbonIDonly)
        Me.tpBasicMediaSelectMediaID.Controls.Add(Me.lblBasicMediaMediaIDRequired)
        Me.tpBasicMediaSelectMediaID.Controls.Add(Me.btnBasicMediaMediaIDNext)
        Me.tpBasicMediaSelectMediaID.Controls.Add(Me.ddlBasicMediaRibbonID)
        Me.tpBasicMediaSelectMediaID.Controls.Add(Me.ddlBasicMediaPaperID)
        Me.tpBasicMediaSelectMediaID.Controls.Add(Me.lblBasicPrintMediaMediaID)
        Me.tpBasicMediaSelectMediaID.Controls.Add(Me.lblBasicPrintMediaRibbonID)
        resources.ApplyResources(Me.tpBasicMediaSelectMediaID, "tpBasicMediaSelectMediaID")
        Me.tpBasicMediaSelectMediaID.Name = "tpBasicMediaSelectMediaID"
        Me.tpBasicMediaSelectMediaID.UseVisualStyleBackColor = True
        '
        'lblBasicMediaUpdateMediaRibbonIDonly
        '
        resources.ApplyResources(Me.lblBasicMediaUpdateMediaRibbonIDonly, "lblBasicMediaUpdateMediaRibbonIDonly")
        Me.lblBasicMediaUpdateMediaRibbonIDonly.Name = "lblBasicMediaUpdateMediaRibbonIDonly"
        '
        'btnBasicMediaUpdateMediaRibbonIDonly
        '
        Me.btnBasicMediaUpdateMediaRibbonIDonly.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.btnBasicMediaUpdateMediaRibbonIDonly, "btnBasicMediaUpdateMediaRibbonIDonly")
        Me.btnBasicMediaUpdateMediaRibbonIDonly.FlatAppearance.BorderSize = 0
        Me.btnBasicMediaUpdateMediaRibbonIDonly.Name = "btnBasicMediaUpdateMediaRibbonIDonly"
        Me.btnBasicMediaUpdateMediaRibbonIDonly.UseVisualStyleBackColor = True
        '
        'lblBasicMediaMediaIDRequired
        '
        resources.ApplyResources(Me.lblBasicMediaMediaIDRequired, "lblBasicMediaMediaIDRequired")
        Me.lblBasicMediaMediaIDRequired.ForeColor = System.Drawing.Color.Red
        Me.lblBasicMediaMediaIDRequired.Name = "lblBasicMediaMediaIDRequired"
        '
        'btnBasicMediaMediaIDNext
        '
        Me.btnBasicMediaMediaIDNext.BackColor = System.Drawing.Color.Transparent
        Me.btnBasicMediaMediaIDNext.BackgroundImage = My.Resources.Resources.Arrow_Next
        resources.ApplyResources(Me.btnBasicMediaMediaIDNext, "btnBasicMediaMediaIDNext")
        Me.btnBasicMediaMediaIDNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBasicMediaMediaIDNext.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnBasicMediaMediaIDNext.FlatAppearance.BorderSize = 0
        Me.btnBasicMediaMediaIDNext.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnBasicMediaMediaIDNext.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnBasicMediaMediaIDNext.Name = "btnBasicMediaMediaIDNext"
        Me.ToolTip1.SetToolTip(Me.btnBasicMediaMediaIDNext, resources.GetString("btnBasicMediaMediaIDNext.ToolTip"))
        Me.btnBasicMediaMediaIDNext.UseVisualStyleBackColor = False
        '
        'ddlBasicMediaRibbonID
        '
        Me.ddlBasicMediaRibbonID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ddlBasicMediaRibbonID, "ddlBasicMediaRibbonID")
        Me.ddlBasicMediaRibbonID.FormattingEnabled = True
        Me.ddlBasicMediaRibbonID.Items.AddRange(New Object() {resources.GetString("ddlBasicMediaRibbonID.Items")})
        Me.ddlBasicMediaRibbonID.Name = "ddlBasicMediaRibbonID"
        '
        'ddlBasicMediaPaperID
        '
        Me.ddlBasicMediaPaperID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ddlBasicMediaPaperID, "ddlBasicMediaPaperID")
        Me.ddlBasicMediaPaperID.FormattingEnabled = True
        Me.ddlBasicMediaPaperID.Items.AddRange(New Object() {resources.GetString("ddlBasicMediaPaperID.Items")})
        Me.ddlBasicMediaPaperID.Name = "ddlBasicMediaPaperID"
        '
        'lblBasicPrintMediaMediaID
        '
        resources.ApplyResources(Me.lblBasicPrintMediaMediaID, "lblBasicPrintMediaMediaID")
        Me.lblBasicPrintMediaMediaID.Name = "lblBasicPrintMediaMediaID"
        '
        'lblBasicPrintMediaRibbonID
        '
        resources.ApplyResources(Me.lblBasicPrintMediaRibbonID, "lblBasicPrintMediaRibbonID")
        Me.lblBasicPrintMediaRibbonID.Name = "lblBasicPrintMediaRibbonID"
        '
        'tpBasicMediaUserMedia
        '
        Me.tpBasicMediaUserMedia.Controls.Add(Me.btnBasicMediaUserMediaNext)
        Me.tpBasicMediaUserMedia.Controls.Add(Me.btnBasicMediaUserMediaPrevious)
        Me.tpBasicMediaUserMedia.Controls.Add(Me.lblBasicMediaUpdateMediaFileonly)
        Me.tpBasicMediaUserMedia.Controls.Add(Me.btnBasicMediaUpdateMediaFileonly)
        Me.tpBasicMediaUserMedia.Controls.Add(Me.ddlBasicMediaUserMediaMediaFile)
        Me.tpBasicMediaUserMedia.Controls.Add(Me.lblBasicMediaUserMediaMediaFile)
        Me.tpBasicMediaUserMedia.Controls.Add(Me.lblBasicMediaUserMediaRequired)
        resources.ApplyResources(Me.tpBasicMediaUserMedia, "tpBasicMediaUserMedia")
        Me.tpBasicMediaUserMedia.Name = "tpBasicMediaUserMedia"
        Me.tpBasicMediaUserMedia.UseVisualStyleBackColor = True
        '
        'btnBasicMediaUserMediaNext
        '
        Me.btnBasicMediaUserMediaNext.BackColor = System.Drawing.Color.Transparent
        Me.btnBasicMediaUserMediaNext.BackgroundImage = My.Resources.Resources.Arrow_Next
        resources.ApplyResources(Me.btnBasicMediaUserMediaNext, "btnBasicMediaUserMediaNext")
        Me.btnBasicMediaUserMediaNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBasicMediaUserMediaNext.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnBasicMediaUserMediaNext.FlatAppearance.BorderSize = 0
        Me.btnBasicMediaUserMediaNext.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnBasicMediaUserMediaNext.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnBasicMediaUserMediaNext.Name = "btnBasicMediaUserMediaNext"
        Me.ToolTip1.SetToolTip(Me.btnBasicMediaUserMediaNext, resources.GetString("btnBasicMediaUserMediaNext.ToolTip"))
        Me.btnBasicMediaUserMediaNext.UseVisualStyleBackColor = False
        '
        'btnBasicMediaUserMediaPrevious
        '
        Me.btnBasicMediaUserMediaPrevious.BackColor = System.Drawing.Color.Transparent
        Me.btnBasicMediaUserMediaPrevious.BackgroundImage = My.Resources.Resources.Arrow_Previous
        resources.ApplyResources(Me.btnBasicMediaUserMediaPrevious, "btnBasicMediaUserMediaPrevious")
        Me.btnBasicMediaUserMediaPrevious.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBasicMediaUserMediaPrevious.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnBasicMediaUserMediaPrevious.FlatAppearance.BorderSize = 0
        Me.btnBasicMediaUserMediaPrevious.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnBasicMediaUserMediaPrevious.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnBasicMediaUserMediaPrevious.Name = "btnBasicMediaUserMediaPrevious"
        Me.ToolTip1.SetToolTip(Me.btnBasicMediaUserMediaPrevious, resources.GetString("btnBasicMediaUserMediaPrevious.ToolTip"))
        Me.btnBasicMediaUserMediaPrevious.UseVisualStyleBackColor = False
        '
        'lblBasicMediaUpdateMediaFileonly
        '
        resources.ApplyResources(Me.lblBasicMediaUpdateMediaFileonly, "lblBasicMediaUpdateMediaFileonly")
        Me.lblBasicMediaUpdateMediaFileonly.Name = "lblBasicMediaUpdateMediaFileonly"
        '
        'btnBasicMediaUpdateMediaFileonly
        '
        Me.btnBasicMediaUpdateMediaFileonly.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.btnBasicMediaUpdateMediaFileonly, "btnBasicMediaUpdateMediaFileonly")
        Me.btnBasicMediaUpdateMediaFileonly.FlatAppearance.BorderSize = 0
        Me.btnBasicMediaUpdateMediaFileonly.Name = "btnBasicMediaUpdateMediaFileonly"
        Me.btnBasicMediaUpdateMediaFileonly.UseVisualStyleBackColor = True
        '
        'ddlBasicMediaUserMediaMediaFile
        '
        Me.ddlBasicMediaUserMediaMediaFile.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ddlBasicMediaUserMediaMediaFile, "ddlBasicMediaUserMediaMediaFile")
        Me.ddlBasicMediaUserMediaMediaFile.FormattingEnabled = True
        Me.ddlBasicMediaUserMediaMediaFile.Items.AddRange(New Object() {resources.GetString("ddlBasicMediaUserMediaMediaFile.Items")})
        Me.ddlBasicMediaUserMediaMediaFile.Name = "ddlBasicMediaUserMediaMediaFile"
        '
        'lblBasicMediaUserMediaMediaFile
        '
        resources.ApplyResources(Me.lblBasicMediaUserMediaMediaFile, "lblBasicMediaUserMediaMediaFile")
        Me.lblBasicMediaUserMediaMediaFile.Name = "lblBasicMediaUserMediaMediaFile"
        '
        'lblBasicMediaUserMediaRequired
        '
        resources.ApplyResources(Me.lblBasicMediaUserMediaRequired, "lblBasicMediaUserMediaRequired")
        Me.lblBasicMediaUserMediaRequired.ForeColor = System.Drawing.Color.Red
        Me.lblBasicMediaUserMediaRequired.Name = "lblBasicMediaUserMediaRequired"
        '
        'tpBasicMediaSelectType
        '
        Me.tpBasicMediaSelectType.Controls.Add(Me.btnBasicMediaSelectTypeSubmit)
        Me.tpBasicMediaSelectType.Controls.Add(Me.pbBasicPrintMediaAutoMediaType)
        Me.tpBasicMediaSelectType.Controls.Add(Me.btnBasicMediaMediaTypePrevious)
        Me.tpBasicMediaSelectType.Controls.Add(Me.pbBasicPrintMediaAutoRibbonType)
        Me.tpBasicMediaSelectType.Controls.Add(Me.lblBasicPrintMediaPaperType)
        Me.tpBasicMediaSelectType.Controls.Add(Me.pbBasicPrintMediaAutoRibbonMode)
        Me.tpBasicMediaSelectType.Controls.Add(Me.lblBasicPrintMediaRibbonType)
        Me.tpBasicMediaSelectType.Controls.Add(Me.pbBasicPrintMediaAutoPaperSensorType)
        Me.tpBasicMediaSelectType.Controls.Add(Me.ddlBasicPrintMediaPaperType)
        Me.tpBasicMediaSelectType.Controls.Add(Me.lblBasicPrintMediaRibbonMode)
        Me.tpBasicMediaSelectType.Controls.Add(Me.lblBasicPrintMediaPaperSensorSide)
        Me.tpBasicMediaSelectType.Controls.Add(Me.ddlBasicPrintMediaRibbonMode)
        Me.tpBasicMediaSelectType.Controls.Add(Me.rbBasicPrintMediaPaperSensorSideInside)
        Me.tpBasicMediaSelectType.Controls.Add(Me.ddlBasicPrintMediaRibbonType)
        Me.tpBasicMediaSelectType.Controls.Add(Me.rbBasicPrintMediaPaperSensorSideOutside)
        Me.tpBasicMediaSelectType.Controls.Add(Me.ddlBasicPrintMediaPaperSensorType)
        Me.tpBasicMediaSelectType.Controls.Add(Me.lblBasicPrintMediaPaperSensorType)
        resources.ApplyResources(Me.tpBasicMediaSelectType, "tpBasicMediaSelectType")
        Me.tpBasicMediaSelectType.Name = "tpBasicMediaSelectType"
        Me.tpBasicMediaSelectType.UseVisualStyleBackColor = True
        '
        'btnBasicMediaSelectTypeSubmit
        '
        Me.btnBasicMediaSelectTypeSubmit.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.btnBasicMediaSelectTypeSubmit, "btnBasicMediaSelectTypeSubmit")
        Me.btnBasicMediaSelectTypeSubmit.FlatAppearance.BorderSize = 0
        Me.btnBasicMediaSelectTypeSubmit.Name = "btnBasicMediaSelectTypeSubmit"
        Me.ToolTip1.SetToolTip(Me.btnBasicMediaSelectTypeSubmit, resources.GetString("btnBasicMediaSelectTypeSubmit.ToolTip"))
        Me.btnBasicMediaSelectTypeSubmit.UseVisualStyleBackColor = True
        '
        'pbBasicPrintMediaAutoMediaType
        '
        Me.pbBasicPrintMediaAutoMediaType.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.pbBasicPrintMediaAutoMediaType, "pbBasicPrintMediaAutoMediaType")
        Me.pbBasicPrintMediaAutoMediaType.Name = "pbBasicPrintMediaAutoMediaType"
        Me.pbBasicPrintMediaAutoMediaType.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbBasicPrintMediaAutoMediaType, resources.GetString("pbBasicPrintMediaAutoMediaType.ToolTip"))
        '
        'btnBasicMediaMediaTypePrevious
        '
        Me.btnBasicMediaMediaTypePrevious.BackColor = System.Drawing.Color.Transparent
        Me.btnBasicMediaMediaTypePrevious.BackgroundImage = My.Resources.Resources.Arrow_Previous
        resources.ApplyResources(Me.btnBasicMediaMediaTypePrevious, "btnBasicMediaMediaTypePrevious")
    End Sub

End Class
