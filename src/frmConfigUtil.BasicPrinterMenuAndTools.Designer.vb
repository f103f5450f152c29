Partial Class frmConfigUtil
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfigUtil))
        Me.btnBasicMediaMediaTypePrevious.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBasicMediaMediaTypePrevious.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnBasicMediaMediaTypePrevious.FlatAppearance.BorderSize = 0
        Me.btnBasicMediaMediaTypePrevious.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnBasicMediaMediaTypePrevious.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnBasicMediaMediaTypePrevious.Name = "btnBasicMediaMediaTypePrevious"
        Me.ToolTip1.SetToolTip(Me.btnBasicMediaMediaTypePrevious, resources.GetString("btnBasicMediaMediaTypePrevious.ToolTip"))
        Me.btnBasicMediaMediaTypePrevious.UseVisualStyleBackColor = False
        '
        'pbBasicPrintMediaAutoRibbonType
        '
        Me.pbBasicPrintMediaAutoRibbonType.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.pbBasicPrintMediaAutoRibbonType, "pbBasicPrintMediaAutoRibbonType")
        Me.pbBasicPrintMediaAutoRibbonType.Name = "pbBasicPrintMediaAutoRibbonType"
        Me.pbBasicPrintMediaAutoRibbonType.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbBasicPrintMediaAutoRibbonType, resources.GetString("pbBasicPrintMediaAutoRibbonType.ToolTip"))
        '
        'lblBasicPrintMediaPaperType
        '
        resources.ApplyResources(Me.lblBasicPrintMediaPaperType, "lblBasicPrintMediaPaperType")
        Me.lblBasicPrintMediaPaperType.Name = "lblBasicPrintMediaPaperType"
        '
        'pbBasicPrintMediaAutoRibbonMode
        '
        Me.pbBasicPrintMediaAutoRibbonMode.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.pbBasicPrintMediaAutoRibbonMode, "pbBasicPrintMediaAutoRibbonMode")
        Me.pbBasicPrintMediaAutoRibbonMode.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbBasicPrintMediaAutoRibbonMode.Name = "pbBasicPrintMediaAutoRibbonMode"
        Me.pbBasicPrintMediaAutoRibbonMode.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbBasicPrintMediaAutoRibbonMode, resources.GetString("pbBasicPrintMediaAutoRibbonMode.ToolTip"))
        '
        'lblBasicPrintMediaRibbonType
        '
        resources.ApplyResources(Me.lblBasicPrintMediaRibbonType, "lblBasicPrintMediaRibbonType")
        Me.lblBasicPrintMediaRibbonType.Name = "lblBasicPrintMediaRibbonType"
        '
        'pbBasicPrintMediaAutoPaperSensorType
        '
        Me.pbBasicPrintMediaAutoPaperSensorType.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.pbBasicPrintMediaAutoPaperSensorType, "pbBasicPrintMediaAutoPaperSensorType")
        Me.pbBasicPrintMediaAutoPaperSensorType.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbBasicPrintMediaAutoPaperSensorType.Name = "pbBasicPrintMediaAutoPaperSensorType"
        Me.pbBasicPrintMediaAutoPaperSensorType.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbBasicPrintMediaAutoPaperSensorType, resources.GetString("pbBasicPrintMediaAutoPaperSensorType.ToolTip"))
        '
        'ddlBasicPrintMediaPaperType
        '
        Me.ddlBasicPrintMediaPaperType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlBasicPrintMediaPaperType.FormattingEnabled = True
        Me.ddlBasicPrintMediaPaperType.Items.AddRange(New Object() {resources.GetString("ddlBasicPrintMediaPaperType.Items"), resources.GetString("ddlBasicPrintMediaPaperType.Items1"), resources.GetString("ddlBasicPrintMediaPaperType.Items2"), resources.GetString("ddlBasicPrintMediaPaperType.Items3"), resources.GetString("ddlBasicPrintMediaPaperType.Items4"), resources.GetString("ddlBasicPrintMediaPaperType.Items5"), resources.GetString("ddlBasicPrintMediaPaperType.Items6"), resources.GetString("ddlBasicPrintMediaPaperType.Items7")})
        resources.ApplyResources(Me.ddlBasicPrintMediaPaperType, "ddlBasicPrintMediaPaperType")
        Me.ddlBasicPrintMediaPaperType.Name = "ddlBasicPrintMediaPaperType"
        '
        'lblBasicPrintMediaRibbonMode
        '
        resources.ApplyResources(Me.lblBasicPrintMediaRibbonMode, "lblBasicPrintMediaRibbonMode")
        Me.lblBasicPrintMediaRibbonMode.Name = "lblBasicPrintMediaRibbonMode"
        '
        'lblBasicPrintMediaPaperSensorSide
        '
        resources.ApplyResources(Me.lblBasicPrintMediaPaperSensorSide, "lblBasicPrintMediaPaperSensorSide")
        Me.lblBasicPrintMediaPaperSensorSide.Name = "lblBasicPrintMediaPaperSensorSide"
        '
        'ddlBasicPrintMediaRibbonMode
        '
        Me.ddlBasicPrintMediaRibbonMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ddlBasicPrintMediaRibbonMode, "ddlBasicPrintMediaRibbonMode")
        Me.ddlBasicPrintMediaRibbonMode.FormattingEnabled = True
        Me.ddlBasicPrintMediaRibbonMode.Items.AddRange(New Object() {resources.GetString("ddlBasicPrintMediaRibbonMode.Items"), resources.GetString("ddlBasicPrintMediaRibbonMode.Items1"), resources.GetString("ddlBasicPrintMediaRibbonMode.Items2")})
        Me.ddlBasicPrintMediaRibbonMode.Name = "ddlBasicPrintMediaRibbonMode"
        '
        'rbBasicPrintMediaPaperSensorSideInside
        '
        resources.ApplyResources(Me.rbBasicPrintMediaPaperSensorSideInside, "rbBasicPrintMediaPaperSensorSideInside")
        Me.rbBasicPrintMediaPaperSensorSideInside.Name = "rbBasicPrintMediaPaperSensorSideInside"
        Me.rbBasicPrintMediaPaperSensorSideInside.UseVisualStyleBackColor = True
        '
        'ddlBasicPrintMediaRibbonType
        '
        Me.ddlBasicPrintMediaRibbonType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ddlBasicPrintMediaRibbonType, "ddlBasicPrintMediaRibbonType")
        Me.ddlBasicPrintMediaRibbonType.FormattingEnabled = True
        Me.ddlBasicPrintMediaRibbonType.Items.AddRange(New Object() {resources.GetString("ddlBasicPrintMediaRibbonType.Items"), resources.GetString("ddlBasicPrintMediaRibbonType.Items1"), resources.GetString("ddlBasicPrintMediaRibbonType.Items2"), resources.GetString("ddlBasicPrintMediaRibbonType.Items3")})
        Me.ddlBasicPrintMediaRibbonType.Name = "ddlBasicPrintMediaRibbonType"
        '
        'rbBasicPrintMediaPaperSensorSideOutside
        '
        resources.ApplyResources(Me.rbBasicPrintMediaPaperSensorSideOutside, "rbBasicPrintMediaPaperSensorSideOutside")
        Me.rbBasicPrintMediaPaperSensorSideOutside.Checked = True
        Me.rbBasicPrintMediaPaperSensorSideOutside.Name = "rbBasicPrintMediaPaperSensorSideOutside"
        Me.rbBasicPrintMediaPaperSensorSideOutside.TabStop = True
        Me.rbBasicPrintMediaPaperSensorSideOutside.UseVisualStyleBackColor = True
        '
        'ddlBasicPrintMediaPaperSensorType
        '
        Me.ddlBasicPrintMediaPaperSensorType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlBasicPrintMediaPaperSensorType.FormattingEnabled = True
        Me.ddlBasicPrintMediaPaperSensorType.Items.AddRange(New Object() {resources.GetString("ddlBasicPrintMediaPaperSensorType.Items"), resources.GetString("ddlBasicPrintMediaPaperSensorType.Items1"), resources.GetString("ddlBasicPrintMediaPaperSensorType.Items2"), resources.GetString("ddlBasicPrintMediaPaperSensorType.Items3"), resources.GetString("ddlBasicPrintMediaPaperSensorType.Items4")})
        resources.ApplyResources(Me.ddlBasicPrintMediaPaperSensorType, "ddlBasicPrintMediaPaperSensorType")
        Me.ddlBasicPrintMediaPaperSensorType.Name = "ddlBasicPrintMediaPaperSensorType"
        '
        'lblBasicPrintMediaPaperSensorType
        '
        resources.ApplyResources(Me.lblBasicPrintMediaPaperSensorType, "lblBasicPrintMediaPaperSensorType")
        Me.lblBasicPrintMediaPaperSensorType.Name = "lblBasicPrintMediaPaperSensorType"
        '
        'btnBasicPrintMediaHelpLink
        '
        Me.btnBasicPrintMediaHelpLink.BackColor = System.Drawing.Color.Transparent
        Me.btnBasicPrintMediaHelpLink.BackgroundImage = My.Resources.Resources.About
        resources.ApplyResources(Me.btnBasicPrintMediaHelpLink, "btnBasicPrintMediaHelpLink")
        Me.btnBasicPrintMediaHelpLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBasicPrintMediaHelpLink.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnBasicPrintMediaHelpLink.FlatAppearance.BorderSize = 0
        Me.btnBasicPrintMediaHelpLink.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnBasicPrintMediaHelpLink.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnBasicPrintMediaHelpLink.Name = "btnBasicPrintMediaHelpLink"
        Me.ToolTip1.SetToolTip(Me.btnBasicPrintMediaHelpLink, resources.GetString("btnBasicPrintMediaHelpLink.ToolTip"))
        Me.btnBasicPrintMediaHelpLink.UseVisualStyleBackColor = False
        '
        'lblBasicPrintMediaTitle
        '
        resources.ApplyResources(Me.lblBasicPrintMediaTitle, "lblBasicPrintMediaTitle")
        Me.lblBasicPrintMediaTitle.Name = "lblBasicPrintMediaTitle"
        '
        'PanelBasicPrinter
        '
        Me.PanelBasicPrinter.Controls.Add(Me.lblBasicPrinterModeCutterModeCutByCount)
        Me.PanelBasicPrinter.Controls.Add(Me.btnBasicPrinterSubmit)
        Me.PanelBasicPrinter.Controls.Add(Me.nudBasicPrinterCutByCount)
        Me.PanelBasicPrinter.Controls.Add(Me.chkBasicPrinterApplicatorMode)
        Me.PanelBasicPrinter.Controls.Add(Me.chkBasicPrinterPromptMode)
        Me.PanelBasicPrinter.Controls.Add(Me.ddlBasicPrinterRewindMethod)
        Me.PanelBasicPrinter.Controls.Add(Me.ddlBasicPrinterCutMethod)
        Me.PanelBasicPrinter.Controls.Add(Me.btnBasicPrinterHelpLink)
        Me.PanelBasicPrinter.Controls.Add(Me.chkBasicPrinterRewinder)
        Me.PanelBasicPrinter.Controls.Add(Me.lblBasicPrinterTitle)
        Me.PanelBasicPrinter.Controls.Add(Me.chkBasicPrinterPresentSensor)
        Me.PanelBasicPrinter.Controls.Add(Me.chkBasicPrinterCutter)
        resources.ApplyResources(Me.PanelBasicPrinter, "PanelBasicPrinter")
        Me.PanelBasicPrinter.Name = "PanelBasicPrinter"
        '
        'lblBasicPrinterModeCutterModeCutByCount
        '
        resources.ApplyResources(Me.lblBasicPrinterModeCutterModeCutByCount, "lblBasicPrinterModeCutterModeCutByCount")
        Me.lblBasicPrinterModeCutterModeCutByCount.Name = "lblBasicPrinterModeCutterModeCutByCount"
        '
        'btnBasicPrinterSubmit
        '
        Me.btnBasicPrinterSubmit.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.btnBasicPrinterSubmit, "btnBasicPrinterSubmit")
        Me.btnBasicPrinterSubmit.FlatAppearance.BorderSize = 0
        Me.btnBasicPrinterSubmit.Name = "btnBasicPrinterSubmit"
        Me.ToolTip1.SetToolTip(Me.btnBasicPrinterSubmit, resources.GetString("btnBasicPrinterSubmit.ToolTip"))
        Me.btnBasicPrinterSubmit.UseVisualStyleBackColor = True
        '
        'nudBasicPrinterCutByCount
        '
        resources.ApplyResources(Me.nudBasicPrinterCutByCount, "nudBasicPrinterCutByCount")
        Me.nudBasicPrinterCutByCount.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.nudBasicPrinterCutByCount.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudBasicPrinterCutByCount.Name = "nudBasicPrinterCutByCount"
        Me.nudBasicPrinterCutByCount.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'chkBasicPrinterApplicatorMode
        '
        resources.ApplyResources(Me.chkBasicPrinterApplicatorMode, "chkBasicPrinterApplicatorMode")
        Me.chkBasicPrinterApplicatorMode.Name = "chkBasicPrinterApplicatorMode"
        Me.chkBasicPrinterApplicatorMode.UseVisualStyleBackColor = True
        '
        'chkBasicPrinterPromptMode
        '
        resources.ApplyResources(Me.chkBasicPrinterPromptMode, "chkBasicPrinterPromptMode")
        Me.chkBasicPrinterPromptMode.Name = "chkBasicPrinterPromptMode"
        Me.chkBasicPrinterPromptMode.UseVisualStyleBackColor = True
        '
        'ddlBasicPrinterRewindMethod
        '
        Me.ddlBasicPrinterRewindMethod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ddlBasicPrinterRewindMethod, "ddlBasicPrinterRewindMethod")
        Me.ddlBasicPrinterRewindMethod.FormattingEnabled = True
        Me.ddlBasicPrinterRewindMethod.Items.AddRange(New Object() {resources.GetString("ddlBasicPrinterRewindMethod.Items"), resources.GetString("ddlBasicPrinterRewindMethod.Items1")})
        Me.ddlBasicPrinterRewindMethod.Name = "ddlBasicPrinterRewindMethod"
        '
        'ddlBasicPrinterCutMethod
        '
        Me.ddlBasicPrinterCutMethod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ddlBasicPrinterCutMethod, "ddlBasicPrinterCutMethod")
        Me.ddlBasicPrinterCutMethod.FormattingEnabled = True
        Me.ddlBasicPrinterCutMethod.Items.AddRange(New Object() {resources.GetString("ddlBasicPrinterCutMethod.Items"), resources.GetString("ddlBasicPrinterCutMethod.Items1"), resources.GetString("ddlBasicPrinterCutMethod.Items2")})
        Me.ddlBasicPrinterCutMethod.Name = "ddlBasicPrinterCutMethod"
        '
        'btnBasicPrinterHelpLink
        '
        Me.btnBasicPrinterHelpLink.BackColor = System.Drawing.Color.Transparent
        Me.btnBasicPrinterHelpLink.BackgroundImage = My.Resources.Resources.About
        resources.ApplyResources(Me.btnBasicPrinterHelpLink, "btnBasicPrinterHelpLink")
        Me.btnBasicPrinterHelpLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBasicPrinterHelpLink.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnBasicPrinterHelpLink.FlatAppearance.BorderSize = 0
        Me.btnBasicPrinterHelpLink.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnBasicPrinterHelpLink.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnBasicPrinterHelpLink.Name = "btnBasicPrinterHelpLink"
        Me.ToolTip1.SetToolTip(Me.btnBasicPrinterHelpLink, resources.GetString("btnBasicPrinterHelpLink.ToolTip"))
        Me.btnBasicPrinterHelpLink.UseVisualStyleBackColor = False
        '
        'chkBasicPrinterRewinder
        '
        resources.ApplyResources(Me.chkBasicPrinterRewinder, "chkBasicPrinterRewinder")
        Me.chkBasicPrinterRewinder.Name = "chkBasicPrinterRewinder"
        Me.chkBasicPrinterRewinder.UseVisualStyleBackColor = True
        '
        'lblBasicPrinterTitle
        '
        resources.ApplyResources(Me.lblBasicPrinterTitle, "lblBasicPrinterTitle")
        Me.lblBasicPrinterTitle.Name = "lblBasicPrinterTitle"
        '
        'chkBasicPrinterPresentSensor
        '
        resources.ApplyResources(Me.chkBasicPrinterPresentSensor, "chkBasicPrinterPresentSensor")
        Me.chkBasicPrinterPresentSensor.Name = "chkBasicPrinterPresentSensor"
        Me.chkBasicPrinterPresentSensor.UseVisualStyleBackColor = True
        '
        'chkBasicPrinterCutter
        '
        resources.ApplyResources(Me.chkBasicPrinterCutter, "chkBasicPrinterCutter")
        Me.chkBasicPrinterCutter.Name = "chkBasicPrinterCutter"
        Me.chkBasicPrinterCutter.UseVisualStyleBackColor = True
        '
        'PanelBasicPrintAdjust
        '
        Me.PanelBasicPrintAdjust.Controls.Add(Me.btnBasicPrintAdjustSubmit)
        Me.PanelBasicPrintAdjust.Controls.Add(Me.lblBasicPrintAdjustHorizontalAdjDots)
        Me.PanelBasicPrintAdjust.Controls.Add(Me.lblBasicPrintAdjustVerticalAdjDots)
        Me.PanelBasicPrintAdjust.Controls.Add(Me.lblBasicPrintAdjustSharpnessDarker)
        Me.PanelBasicPrintAdjust.Controls.Add(Me.lblBasicPrintAdjustSharpnessLigher)
        Me.PanelBasicPrintAdjust.Controls.Add(Me.btnBasicPrintAdjustSharpnessDecrease)
        Me.PanelBasicPrintAdjust.Controls.Add(Me.btnBasicPrintAdjustSharpnessIncrease)
        Me.PanelBasicPrintAdjust.Controls.Add(Me.btnBasicPrintAdjustDarknessDecrease)
        Me.PanelBasicPrintAdjust.Controls.Add(Me.lblBasicPrintAdjustDarknessDarker)
        Me.PanelBasicPrintAdjust.Controls.Add(Me.lblBasicPrintAdjustDarknessLigher)
        Me.PanelBasicPrintAdjust.Controls.Add(Me.btnBasicPrintAdjustDarknessIncrease)
        Me.PanelBasicPrintAdjust.Controls.Add(Me.lblBasicPrintAdjustSharpnessCount)
        Me.PanelBasicPrintAdjust.Controls.Add(Me.lblBasicPrintAdjustDarknessCount)
        Me.PanelBasicPrintAdjust.Controls.Add(Me.lblBasicPrintAdjustVerticalAdj)
        Me.PanelBasicPrintAdjust.Controls.Add(Me.lblBasicPrintAdjustHorizontalAdj)
        Me.PanelBasicPrintAdjust.Controls.Add(Me.nudBasicPrintAdjustHorizontalAdj)
        Me.PanelBasicPrintAdjust.Controls.Add(Me.nudBasicPrintAdjustVerticalAdj)
        Me.PanelBasicPrintAdjust.Controls.Add(Me.btnBasicPrintAdjustHelpLink)
        Me.PanelBasicPrintAdjust.Controls.Add(Me.lblBasicPrinterAdjustTitle)
        Me.PanelBasicPrintAdjust.Controls.Add(Me.tbBasicPrintAdjustSharpness)
        Me.PanelBasicPrintAdjust.Controls.Add(Me.tbBasicPrintAdjustDarkness)
        resources.ApplyResources(Me.PanelBasicPrintAdjust, "PanelBasicPrintAdjust")
        Me.PanelBasicPrintAdjust.Name = "PanelBasicPrintAdjust"
        '
        'btnBasicPrintAdjustSubmit
        '
        Me.btnBasicPrintAdjustSubmit.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.btnBasicPrintAdjustSubmit, "btnBasicPrintAdjustSubmit")
        Me.btnBasicPrintAdjustSubmit.FlatAppearance.BorderSize = 0
        Me.btnBasicPrintAdjustSubmit.Name = "btnBasicPrintAdjustSubmit"
        Me.ToolTip1.SetToolTip(Me.btnBasicPrintAdjustSubmit, resources.GetString("btnBasicPrintAdjustSubmit.ToolTip"))
        Me.btnBasicPrintAdjustSubmit.UseVisualStyleBackColor = True
        '
        'lblBasicPrintAdjustHorizontalAdjDots
        '
        resources.ApplyResources(Me.lblBasicPrintAdjustHorizontalAdjDots, "lblBasicPrintAdjustHorizontalAdjDots")
        Me.lblBasicPrintAdjustHorizontalAdjDots.Name = "lblBasicPrintAdjustHorizontalAdjDots"
        '
        'lblBasicPrintAdjustVerticalAdjDots
        '
        resources.ApplyResources(Me.lblBasicPrintAdjustVerticalAdjDots, "lblBasicPrintAdjustVerticalAdjDots")
        Me.lblBasicPrintAdjustVerticalAdjDots.Name = "lblBasicPrintAdjustVerticalAdjDots"
        '
        'lblBasicPrintAdjustSharpnessDarker
        '
        resources.ApplyResources(Me.lblBasicPrintAdjustSharpnessDarker, "lblBasicPrintAdjustSharpnessDarker")
        Me.lblBasicPrintAdjustSharpnessDarker.Name = "lblBasicPrintAdjustSharpnessDarker"
        '
        'lblBasicPrintAdjustSharpnessLigher
        '
        resources.ApplyResources(Me.lblBasicPrintAdjustSharpnessLigher, "lblBasicPrintAdjustSharpnessLigher")
        Me.lblBasicPrintAdjustSharpnessLigher.Name = "lblBasicPrintAdjustSharpnessLigher"
        '
        'btnBasicPrintAdjustSharpnessDecrease
        '
        Me.btnBasicPrintAdjustSharpnessDecrease.BackColor = System.Drawing.Color.Transparent
        Me.btnBasicPrintAdjustSharpnessDecrease.BackgroundImage = My.Resources.Resources.button_minus_up
        resources.ApplyResources(Me.btnBasicPrintAdjustSharpnessDecrease, "btnBasicPrintAdjustSharpnessDecrease")
        Me.btnBasicPrintAdjustSharpnessDecrease.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBasicPrintAdjustSharpnessDecrease.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnBasicPrintAdjustSharpnessDecrease.FlatAppearance.BorderSize = 0
        Me.btnBasicPrintAdjustSharpnessDecrease.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnBasicPrintAdjustSharpnessDecrease.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnBasicPrintAdjustSharpnessDecrease.Name = "btnBasicPrintAdjustSharpnessDecrease"
        Me.btnBasicPrintAdjustSharpnessDecrease.UseVisualStyleBackColor = False
        '
        'btnBasicPrintAdjustSharpnessIncrease
        '
        Me.btnBasicPrintAdjustSharpnessIncrease.BackColor = System.Drawing.Color.Transparent
        Me.btnBasicPrintAdjustSharpnessIncrease.BackgroundImage = My.Resources.Resources.button_add_up
        resources.ApplyResources(Me.btnBasicPrintAdjustSharpnessIncrease, "btnBasicPrintAdjustSharpnessIncrease")
        Me.btnBasicPrintAdjustSharpnessIncrease.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBasicPrintAdjustSharpnessIncrease.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnBasicPrintAdjustSharpnessIncrease.FlatAppearance.BorderSize = 0
        Me.btnBasicPrintAdjustSharpnessIncrease.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnBasicPrintAdjustSharpnessIncrease.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnBasicPrintAdjustSharpnessIncrease.Name = "btnBasicPrintAdjustSharpnessIncrease"
        Me.btnBasicPrintAdjustSharpnessIncrease.UseVisualStyleBackColor = False
        '
        'btnBasicPrintAdjustDarknessDecrease
        '
        Me.btnBasicPrintAdjustDarknessDecrease.BackColor = System.Drawing.Color.Transparent
        Me.btnBasicPrintAdjustDarknessDecrease.BackgroundImage = My.Resources.Resources.button_minus_up
        resources.ApplyResources(Me.btnBasicPrintAdjustDarknessDecrease, "btnBasicPrintAdjustDarknessDecrease")
        Me.btnBasicPrintAdjustDarknessDecrease.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBasicPrintAdjustDarknessDecrease.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnBasicPrintAdjustDarknessDecrease.FlatAppearance.BorderSize = 0
        Me.btnBasicPrintAdjustDarknessDecrease.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnBasicPrintAdjustDarknessDecrease.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnBasicPrintAdjustDarknessDecrease.Name = "btnBasicPrintAdjustDarknessDecrease"
        Me.btnBasicPrintAdjustDarknessDecrease.UseVisualStyleBackColor = False
        '
        'lblBasicPrintAdjustDarknessDarker
        '
        resources.ApplyResources(Me.lblBasicPrintAdjustDarknessDarker, "lblBasicPrintAdjustDarknessDarker")
        Me.lblBasicPrintAdjustDarknessDarker.Name = "lblBasicPrintAdjustDarknessDarker"
        '
        'lblBasicPrintAdjustDarknessLigher
        '
        resources.ApplyResources(Me.lblBasicPrintAdjustDarknessLigher, "lblBasicPrintAdjustDarknessLigher")
        Me.lblBasicPrintAdjustDarknessLigher.Name = "lblBasicPrintAdjustDarknessLigher"
        '
        'btnBasicPrintAdjustDarknessIncrease
        '
        Me.btnBasicPrintAdjustDarknessIncrease.BackColor = System.Drawing.Color.Transparent
        Me.btnBasicPrintAdjustDarknessIncrease.BackgroundImage = My.Resources.Resources.button_add_up
        resources.ApplyResources(Me.btnBasicPrintAdjustDarknessIncrease, "btnBasicPrintAdjustDarknessIncrease")
        Me.btnBasicPrintAdjustDarknessIncrease.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBasicPrintAdjustDarknessIncrease.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnBasicPrintAdjustDarknessIncrease.FlatAppearance.BorderSize = 0
        Me.btnBasicPrintAdjustDarknessIncrease.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnBasicPrintAdjustDarknessIncrease.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnBasicPrintAdjustDarknessIncrease.Name = "btnBasicPrintAdjustDarknessIncrease"
        Me.btnBasicPrintAdjustDarknessIncrease.UseVisualStyleBackColor = False
        '
        'lblBasicPrintAdjustSharpnessCount
        '
        resources.ApplyResources(Me.lblBasicPrintAdjustSharpnessCount, "lblBasicPrintAdjustSharpnessCount")
        Me.lblBasicPrintAdjustSharpnessCount.Name = "lblBasicPrintAdjustSharpnessCount"
        '
        'lblBasicPrintAdjustDarknessCount
        '
        resources.ApplyResources(Me.lblBasicPrintAdjustDarknessCount, "lblBasicPrintAdjustDarknessCount")
        Me.lblBasicPrintAdjustDarknessCount.Name = "lblBasicPrintAdjustDarknessCount"
        '
        'lblBasicPrintAdjustVerticalAdj
        '
        resources.ApplyResources(Me.lblBasicPrintAdjustVerticalAdj, "lblBasicPrintAdjustVerticalAdj")
        Me.lblBasicPrintAdjustVerticalAdj.Name = "lblBasicPrintAdjustVerticalAdj"
        '
        'lblBasicPrintAdjustHorizontalAdj
        '
        resources.ApplyResources(Me.lblBasicPrintAdjustHorizontalAdj, "lblBasicPrintAdjustHorizontalAdj")
        Me.lblBasicPrintAdjustHorizontalAdj.Name = "lblBasicPrintAdjustHorizontalAdj"
        '
        'nudBasicPrintAdjustHorizontalAdj
        '
        resources.ApplyResources(Me.nudBasicPrintAdjustHorizontalAdj, "nudBasicPrintAdjustHorizontalAdj")
        Me.nudBasicPrintAdjustHorizontalAdj.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.nudBasicPrintAdjustHorizontalAdj.Name = "nudBasicPrintAdjustHorizontalAdj"
        '
        'nudBasicPrintAdjustVerticalAdj
        '
        resources.ApplyResources(Me.nudBasicPrintAdjustVerticalAdj, "nudBasicPrintAdjustVerticalAdj")
        Me.nudBasicPrintAdjustVerticalAdj.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.nudBasicPrintAdjustVerticalAdj.Name = "nudBasicPrintAdjustVerticalAdj"
        '
        'btnBasicPrintAdjustHelpLink
        '
        Me.btnBasicPrintAdjustHelpLink.BackColor = System.Drawing.Color.Transparent
        Me.btnBasicPrintAdjustHelpLink.BackgroundImage = My.Resources.Resources.About
        resources.ApplyResources(Me.btnBasicPrintAdjustHelpLink, "btnBasicPrintAdjustHelpLink")
        Me.btnBasicPrintAdjustHelpLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBasicPrintAdjustHelpLink.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnBasicPrintAdjustHelpLink.FlatAppearance.BorderSize = 0
        Me.btnBasicPrintAdjustHelpLink.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnBasicPrintAdjustHelpLink.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnBasicPrintAdjustHelpLink.Name = "btnBasicPrintAdjustHelpLink"
        Me.ToolTip1.SetToolTip(Me.btnBasicPrintAdjustHelpLink, resources.GetString("btnBasicPrintAdjustHelpLink.ToolTip"))
        Me.btnBasicPrintAdjustHelpLink.UseVisualStyleBackColor = False
        '
        'lblBasicPrinterAdjustTitle
        '
        resources.ApplyResources(Me.lblBasicPrinterAdjustTitle, "lblBasicPrinterAdjustTitle")
        Me.lblBasicPrinterAdjustTitle.Name = "lblBasicPrinterAdjustTitle"
        '
        'tbBasicPrintAdjustSharpness
        '
        Me.tbBasicPrintAdjustSharpness.BackColor = System.Drawing.SystemColors.ButtonHighlight
        resources.ApplyResources(Me.tbBasicPrintAdjustSharpness, "tbBasicPrintAdjustSharpness")
        Me.tbBasicPrintAdjustSharpness.Minimum = -10
        Me.tbBasicPrintAdjustSharpness.Name = "tbBasicPrintAdjustSharpness"
        '
        'tbBasicPrintAdjustDarkness
        '
        Me.tbBasicPrintAdjustDarkness.BackColor = System.Drawing.SystemColors.ButtonHighlight
        resources.ApplyResources(Me.tbBasicPrintAdjustDarkness, "tbBasicPrintAdjustDarkness")
        Me.tbBasicPrintAdjustDarkness.Maximum = 20
        Me.tbBasicPrintAdjustDarkness.Minimum = -20
        Me.tbBasicPrintAdjustDarkness.Name = "tbBasicPrintAdjustDarkness"
        '
        'pbBackgroundImg
        '
        Me.pbBackgroundImg.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.pbBackgroundImg, "pbBackgroundImg")
        Me.pbBackgroundImg.Image = My.Resources.Resources.PanelBackground
        Me.pbBackgroundImg.Name = "pbBackgroundImg"
        Me.pbBackgroundImg.TabStop = False
        '
        'btnTest
        '
        Me.btnTest.BackColor = System.Drawing.Color.Transparent
        Me.btnTest.BackgroundImage = My.Resources.Resources.Test
        resources.ApplyResources(Me.btnTest, "btnTest")
        Me.btnTest.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTest.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnTest.FlatAppearance.BorderSize = 0
        Me.btnTest.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.btnTest.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnTest.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnTest.Name = "btnTest"
        Me.btnTest.UseVisualStyleBackColor = False
        '
        'btnLanguage
        '
        Me.btnLanguage.BackColor = System.Drawing.Color.Transparent
        Me.btnLanguage.BackgroundImage = My.Resources.Resources.Languages
        resources.ApplyResources(Me.btnLanguage, "btnLanguage")
        Me.btnLanguage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLanguage.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnLanguage.FlatAppearance.BorderSize = 0
        Me.btnLanguage.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.btnLanguage.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnLanguage.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnLanguage.Name = "btnLanguage"
        Me.btnLanguage.UseVisualStyleBackColor = False
        '
        'btnTools
        '
        Me.btnTools.BackColor = System.Drawing.Color.Transparent
        Me.btnTools.BackgroundImage = My.Resources.Resources.Tools
        resources.ApplyResources(Me.btnTools, "btnTools")
        Me.btnTools.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTools.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnTools.FlatAppearance.BorderSize = 0
        Me.btnTools.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.btnTools.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnTools.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnTools.Name = "btnTools"
        Me.btnTools.UseVisualStyleBackColor = False
        '
        'btnBasic
        '
        Me.btnBasic.BackColor = System.Drawing.Color.Transparent
        Me.btnBasic.BackgroundImage = My.Resources.Resources.Basic
        resources.ApplyResources(Me.btnBasic, "btnBasic")
        Me.btnBasic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBasic.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnBasic.FlatAppearance.BorderSize = 0
        Me.btnBasic.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.btnBasic.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnBasic.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnBasic.Name = "btnBasic"
        Me.btnBasic.UseVisualStyleBackColor = True
        '
        'btnAdvanced
        '
        Me.btnAdvanced.BackColor = System.Drawing.Color.Transparent
        Me.btnAdvanced.BackgroundImage = My.Resources.Resources.Advanced
        resources.ApplyResources(Me.btnAdvanced, "btnAdvanced")
        Me.btnAdvanced.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvanced.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvanced.FlatAppearance.BorderSize = 0
        Me.btnAdvanced.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.btnAdvanced.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnAdvanced.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnAdvanced.Name = "btnAdvanced"
        Me.btnAdvanced.UseVisualStyleBackColor = False
        '
        'btnHome
        '
        Me.btnHome.BackColor = System.Drawing.Color.Transparent
        Me.btnHome.BackgroundImage = My.Resources.Resources.Home_rollover
        resources.ApplyResources(Me.btnHome, "btnHome")
        Me.btnHome.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnHome.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnHome.FlatAppearance.BorderSize = 0
        Me.btnHome.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.btnHome.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnHome.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnHome.Name = "btnHome"
        Me.btnHome.UseVisualStyleBackColor = False
        '
        'tsConfigUtility
        '
        Me.tsConfigUtility.BackColor = System.Drawing.Color.Transparent
        Me.tsConfigUtility.BackgroundImage = My.Resources.Resources.MenuBckGrnd
        resources.ApplyResources(Me.tsConfigUtility, "tsConfigUtility")
        Me.tsConfigUtility.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmFile, Me.tsmConnectivity, Me.tsmPrinterModel, Me.tsmUtilities, Me.tsmHelp})
        Me.tsConfigUtility.Name = "tsConfigUtility"
        '
        'tsmFile
        '
        Me.tsmFile.BackColor = System.Drawing.Color.Transparent
        Me.tsmFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiFileOpen, Me.tsmiFileSave, Me.tsmiSendToPrinter, Me.tsmiFileGetPrinterValues, Me.tsmiFileResetDefaults, Me.tsmiFileExit})
        Me.tsmFile.Name = "tsmFile"
        resources.ApplyResources(Me.tsmFile, "tsmFile")
        '
        'tsmiFileOpen
        '
        Me.tsmiFileOpen.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tsmiFileOpen, "tsmiFileOpen")
        Me.tsmiFileOpen.ForeColor = System.Drawing.Color.Black
        Me.tsmiFileOpen.Name = "tsmiFileOpen"
        '
        'tsmiFileSave
        '
        Me.tsmiFileSave.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tsmiFileSave, "tsmiFileSave")
        Me.tsmiFileSave.Name = "tsmiFileSave"
        '
        'tsmiSendToPrinter
        '
        Me.tsmiSendToPrinter.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tsmiSendToPrinter, "tsmiSendToPrinter")
        Me.tsmiSendToPrinter.Name = "tsmiSendToPrinter"
        '
        'tsmiFileGetPrinterValues
        '
        Me.tsmiFileGetPrinterValues.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tsmiFileGetPrinterValues, "tsmiFileGetPrinterValues")
        Me.tsmiFileGetPrinterValues.Name = "tsmiFileGetPrinterValues"
        '
        'tsmiFileResetDefaults
        '
        Me.tsmiFileResetDefaults.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tsmiFileResetDefaults, "tsmiFileResetDefaults")
        Me.tsmiFileResetDefaults.Name = "tsmiFileResetDefaults"
        '
        'tsmiFileExit
        '
        Me.tsmiFileExit.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tsmiFileExit, "tsmiFileExit")
        Me.tsmiFileExit.Name = "tsmiFileExit"
        '
        'tsmConnectivity
        '
        Me.tsmConnectivity.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiConnectivityUSB, Me.tsmiConnectivityTCPIP})
        Me.tsmConnectivity.Name = "tsmConnectivity"
        resources.ApplyResources(Me.tsmConnectivity, "tsmConnectivity")
        '
        'tsmiConnectivityUSB
        '
        Me.tsmiConnectivityUSB.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tsmiConnectivityUSB, "tsmiConnectivityUSB")
        Me.tsmiConnectivityUSB.Name = "tsmiConnectivityUSB"
        '
        'tsmiConnectivityTCPIP
        '
        Me.tsmiConnectivityTCPIP.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tsmiConnectivityTCPIP, "tsmiConnectivityTCPIP")
        Me.tsmiConnectivityTCPIP.Name = "tsmiConnectivityTCPIP"
        '
        'tsmPrinterModel
        '
        Me.tsmPrinterModel.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiPrinterModelPrinter1, Me.tsmiPrinterModelPrinter2, Me.tsmiPrinterModelPrinter3, Me.tsmiPrinterModelPrinter4, Me.tsmiPrinterModelPrinter5, Me.tsmiPrinterModelPrinter6, Me.tsmiPrinterModelPrinter7})
        resources.ApplyResources(Me.tsmPrinterModel, "tsmPrinterModel")
        Me.tsmPrinterModel.Name = "tsmPrinterModel"
        '
        'tsmiPrinterModelPrinter1
        '
        Me.tsmiPrinterModelPrinter1.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tsmiPrinterModelPrinter1, "tsmiPrinterModelPrinter1")
        Me.tsmiPrinterModelPrinter1.Name = "tsmiPrinterModelPrinter1"
        '
        'tsmiPrinterModelPrinter2
        '
        Me.tsmiPrinterModelPrinter2.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tsmiPrinterModelPrinter2, "tsmiPrinterModelPrinter2")
        Me.tsmiPrinterModelPrinter2.Name = "tsmiPrinterModelPrinter2"
        '
        'tsmiPrinterModelPrinter3
        '
        Me.tsmiPrinterModelPrinter3.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tsmiPrinterModelPrinter3, "tsmiPrinterModelPrinter3")
        Me.tsmiPrinterModelPrinter3.Name = "tsmiPrinterModelPrinter3"
        '
        'tsmiPrinterModelPrinter4
        '
        Me.tsmiPrinterModelPrinter4.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tsmiPrinterModelPrinter4, "tsmiPrinterModelPrinter4")
        Me.tsmiPrinterModelPrinter4.Name = "tsmiPrinterModelPrinter4"
        '
        'tsmiPrinterModelPrinter5
        '
        Me.tsmiPrinterModelPrinter5.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tsmiPrinterModelPrinter5, "tsmiPrinterModelPrinter5")
        Me.tsmiPrinterModelPrinter5.Name = "tsmiPrinterModelPrinter5"
        '
        'tsmiPrinterModelPrinter6
        '
        Me.tsmiPrinterModelPrinter6.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tsmiPrinterModelPrinter6, "tsmiPrinterModelPrinter6")
        Me.tsmiPrinterModelPrinter6.Name = "tsmiPrinterModelPrinter6"
        '
        'tsmiPrinterModelPrinter7
        '
        Me.tsmiPrinterModelPrinter7.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tsmiPrinterModelPrinter7, "tsmiPrinterModelPrinter7")
        Me.tsmiPrinterModelPrinter7.Name = "tsmiPrinterModelPrinter7"
        '
        'tsmUtilities
        '
        Me.tsmUtilities.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiUtilitiesPingTest, Me.tsmiUtilitiesPrintFile, Me.tsmiUtilitiesFontDownload, Me.tsmiUtilitiesSTPrinterUpgradeUtility})
        Me.tsmUtilities.Name = "tsmUtilities"
        resources.ApplyResources(Me.tsmUtilities, "tsmUtilities")
        '
        'tsmiUtilitiesPingTest
        '
        Me.tsmiUtilitiesPingTest.BackColor = System.Drawing.Color.White
        Me.tsmiUtilitiesPingTest.Name = "tsmiUtilitiesPingTest"
        resources.ApplyResources(Me.tsmiUtilitiesPingTest, "tsmiUtilitiesPingTest")
        '
        'tsmiUtilitiesPrintFile
        '
        Me.tsmiUtilitiesPrintFile.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tsmiUtilitiesPrintFile, "tsmiUtilitiesPrintFile")
        Me.tsmiUtilitiesPrintFile.Image = My.Resources.Resources.Print
        Me.tsmiUtilitiesPrintFile.Name = "tsmiUtilitiesPrintFile"
        '
        'tsmiUtilitiesFontDownload
        '
        Me.tsmiUtilitiesFontDownload.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tsmiUtilitiesFontDownload, "tsmiUtilitiesFontDownload")
        Me.tsmiUtilitiesFontDownload.Name = "tsmiUtilitiesFontDownload"
        '
        'tsmiUtilitiesSTPrinterUpgradeUtility
        '
        Me.tsmiUtilitiesSTPrinterUpgradeUtility.BackColor = System.Drawing.Color.White
        Me.tsmiUtilitiesSTPrinterUpgradeUtility.Image = My.Resources.Resources.Icon_Company1
        Me.tsmiUtilitiesSTPrinterUpgradeUtility.Name = "tsmiUtilitiesSTPrinterUpgradeUtility"
        resources.ApplyResources(Me.tsmiUtilitiesSTPrinterUpgradeUtility, "tsmiUtilitiesSTPrinterUpgradeUtility")
        '
        'tsmHelp
        '
        Me.tsmHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiHelpHelpTopics, Me.tsmiHelpEldaNixWWW, Me.tsmiHelpViewLogFile, Me.tsmiHelpCheckForUpdates, Me.tsmiHelpAbout})
        Me.tsmHelp.Name = "tsmHelp"
        resources.ApplyResources(Me.tsmHelp, "tsmHelp")
        '
        'tsmiHelpHelpTopics
        '
        Me.tsmiHelpHelpTopics.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tsmiHelpHelpTopics, "tsmiHelpHelpTopics")
        Me.tsmiHelpHelpTopics.Name = "tsmiHelpHelpTopics"
        '
        'tsmiHelpEldaNixWWW
        '
        Me.tsmiHelpEldaNixWWW.BackColor = System.Drawing.Color.White
        Me.tsmiHelpEldaNixWWW.Image = My.Resources.Resources.Icon_Company1
        Me.tsmiHelpEldaNixWWW.Name = "tsmiHelpEldaNixWWW"
        resources.ApplyResources(Me.tsmiHelpEldaNixWWW, "tsmiHelpEldaNixWWW")
        '
        'tsmiHelpViewLogFile
        '
        Me.tsmiHelpViewLogFile.BackColor = System.Drawing.Color.White
        Me.tsmiHelpViewLogFile.Name = "tsmiHelpViewLogFile"
        resources.ApplyResources(Me.tsmiHelpViewLogFile, "tsmiHelpViewLogFile")
        '
        'tsmiHelpCheckForUpdates
        '
        Me.tsmiHelpCheckForUpdates.BackColor = System.Drawing.Color.White
        Me.tsmiHelpCheckForUpdates.Name = "tsmiHelpCheckForUpdates"
        resources.ApplyResources(Me.tsmiHelpCheckForUpdates, "tsmiHelpCheckForUpdates")
        '
        'tsmiHelpAbout
        '
        Me.tsmiHelpAbout.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.tsmiHelpAbout, "tsmiHelpAbout")
        Me.tsmiHelpAbout.Name = "tsmiHelpAbout"
        '
        'lblTestTitle
        '
        resources.ApplyResources(Me.lblTestTitle, "lblTestTitle")
        Me.lblTestTitle.Name = "lblTestTitle"
        '
        'ddlLanguageMenuLanguage
        '
        Me.ddlLanguageMenuLanguage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlLanguageMenuLanguage.FormattingEnabled = True
        Me.ddlLanguageMenuLanguage.Items.AddRange(New Object() {resources.GetString("ddlLanguageMenuLanguage.Items")})
        resources.ApplyResources(Me.ddlLanguageMenuLanguage, "ddlLanguageMenuLanguage")
        Me.ddlLanguageMenuLanguage.Name = "ddlLanguageMenuLanguage"
        '
        'rbLanguageMM
        '
        resources.ApplyResources(Me.rbLanguageMM, "rbLanguageMM")
        Me.rbLanguageMM.Name = "rbLanguageMM"
        Me.rbLanguageMM.UseVisualStyleBackColor = True
        '
        'rbLanguageInches
        '
        resources.ApplyResources(Me.rbLanguageInches, "rbLanguageInches")
        Me.rbLanguageInches.Checked = True
        Me.rbLanguageInches.Name = "rbLanguageInches"
        Me.rbLanguageInches.TabStop = True
        Me.rbLanguageInches.UseVisualStyleBackColor = True
        '
        'lblLanguageMenuLanguage
        '
        resources.ApplyResources(Me.lblLanguageMenuLanguage, "lblLanguageMenuLanguage")
        Me.lblLanguageMenuLanguage.Name = "lblLanguageMenuLanguage"
        '
        'lblLanguageDisplayUnitsOfMeasure
        '
        resources.ApplyResources(Me.lblLanguageDisplayUnitsOfMeasure, "lblLanguageDisplayUnitsOfMeasure")
        Me.lblLanguageDisplayUnitsOfMeasure.Name = "lblLanguageDisplayUnitsOfMeasure"
        '
        'lblLanguageTitle
        '
        resources.ApplyResources(Me.lblLanguageTitle, "lblLanguageTitle")
        Me.lblLanguageTitle.Name = "lblLanguageTitle"
        '
        'lblTestPrintTestLabel
        '
        resources.ApplyResources(Me.lblTestPrintTestLabel, "lblTestPrintTestLabel")
        Me.lblTestPrintTestLabel.Name = "lblTestPrintTestLabel"
        '
        'lblAdvanced
        '
        resources.ApplyResources(Me.lblAdvanced, "lblAdvanced")
        Me.lblAdvanced.BackColor = System.Drawing.Color.Transparent
        Me.lblAdvanced.ForeColor = System.Drawing.Color.White
        Me.lblAdvanced.Name = "lblAdvanced"
        '
        'lblBasic
        '
        resources.ApplyResources(Me.lblBasic, "lblBasic")
        Me.lblBasic.BackColor = System.Drawing.Color.Transparent
        Me.lblBasic.ForeColor = System.Drawing.Color.White
        Me.lblBasic.Name = "lblBasic"
        '
        'lblTools
        '
        resources.ApplyResources(Me.lblTools, "lblTools")
        Me.lblTools.BackColor = System.Drawing.Color.Transparent
        Me.lblTools.ForeColor = System.Drawing.Color.White
        Me.lblTools.Name = "lblTools"
        '
        'lblLanguage
        '
        resources.ApplyResources(Me.lblLanguage, "lblLanguage")
        Me.lblLanguage.BackColor = System.Drawing.Color.Transparent
        Me.lblLanguage.ForeColor = System.Drawing.Color.White
        Me.lblLanguage.Name = "lblLanguage"
        '
        'lblTest
        '
        resources.ApplyResources(Me.lblTest, "lblTest")
        Me.lblTest.BackColor = System.Drawing.Color.Transparent
        Me.lblTest.ForeColor = System.Drawing.Color.White
        Me.lblTest.Name = "lblTest"
        '
        'btnTestHelpLink
        '
        Me.btnTestHelpLink.BackColor = System.Drawing.Color.Transparent
        Me.btnTestHelpLink.BackgroundImage = My.Resources.Resources.About
        resources.ApplyResources(Me.btnTestHelpLink, "btnTestHelpLink")
        Me.btnTestHelpLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTestHelpLink.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnTestHelpLink.FlatAppearance.BorderSize = 0
        Me.btnTestHelpLink.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnTestHelpLink.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnTestHelpLink.Name = "btnTestHelpLink"
        Me.ToolTip1.SetToolTip(Me.btnTestHelpLink, resources.GetString("btnTestHelpLink.ToolTip"))
        Me.btnTestHelpLink.UseVisualStyleBackColor = False
        '
        'btnLanguageHelpLink
        '
        Me.btnLanguageHelpLink.BackColor = System.Drawing.Color.Transparent
        Me.btnLanguageHelpLink.BackgroundImage = My.Resources.Resources.About
        resources.ApplyResources(Me.btnLanguageHelpLink, "btnLanguageHelpLink")
        Me.btnLanguageHelpLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLanguageHelpLink.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnLanguageHelpLink.FlatAppearance.BorderSize = 0
        Me.btnLanguageHelpLink.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnLanguageHelpLink.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnLanguageHelpLink.Name = "btnLanguageHelpLink"
        Me.ToolTip1.SetToolTip(Me.btnLanguageHelpLink, resources.GetString("btnLanguageHelpLink.ToolTip"))
        Me.btnLanguageHelpLink.UseVisualStyleBackColor = False
        '
        'lblLanguageMenuLanguageInfo
        '
        resources.ApplyResources(Me.lblLanguageMenuLanguageInfo, "lblLanguageMenuLanguageInfo")
        Me.lblLanguageMenuLanguageInfo.Name = "lblLanguageMenuLanguageInfo"
        '
        'lblToolsCalibrateTitle
        '
        resources.ApplyResources(Me.lblToolsCalibrateTitle, "lblToolsCalibrateTitle")
        Me.lblToolsCalibrateTitle.Name = "lblToolsCalibrateTitle"
        '
        'lblToolsDateTime
        '
        resources.ApplyResources(Me.lblToolsDateTime, "lblToolsDateTime")
        Me.lblToolsDateTime.Name = "lblToolsDateTime"
        '
        'btnToolsDateTime
        '
        Me.btnToolsDateTime.BackColor = System.Drawing.Color.Transparent
        Me.btnToolsDateTime.BackgroundImage = My.Resources.Resources.DateTime
        resources.ApplyResources(Me.btnToolsDateTime, "btnToolsDateTime")
        Me.btnToolsDateTime.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnToolsDateTime.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnToolsDateTime.FlatAppearance.BorderSize = 0
        Me.btnToolsDateTime.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.btnToolsDateTime.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnToolsDateTime.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnToolsDateTime.Name = "btnToolsDateTime"
        Me.btnToolsDateTime.UseVisualStyleBackColor = False
        '
        'lblToolsMaintenance
        '
        resources.ApplyResources(Me.lblToolsMaintenance, "lblToolsMaintenance")
        Me.lblToolsMaintenance.Name = "lblToolsMaintenance"
        '
        'lblToolsCalibrate
        '
        resources.ApplyResources(Me.lblToolsCalibrate, "lblToolsCalibrate")
        Me.lblToolsCalibrate.Name = "lblToolsCalibrate"
        '
        'btnToolsMaintenance
        '
        Me.btnToolsMaintenance.BackColor = System.Drawing.Color.Transparent
        Me.btnToolsMaintenance.BackgroundImage = My.Resources.Resources.MaintenanceAlarm
        resources.ApplyResources(Me.btnToolsMaintenance, "btnToolsMaintenance")
        Me.btnToolsMaintenance.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnToolsMaintenance.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnToolsMaintenance.FlatAppearance.BorderSize = 0
        Me.btnToolsMaintenance.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.btnToolsMaintenance.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnToolsMaintenance.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnToolsMaintenance.Name = "btnToolsMaintenance"
        Me.btnToolsMaintenance.UseVisualStyleBackColor = False
        '
        'btnToolsCalibrate
        '
        Me.btnToolsCalibrate.BackColor = System.Drawing.Color.Transparent
        Me.btnToolsCalibrate.BackgroundImage = My.Resources.Resources.Calibration
        resources.ApplyResources(Me.btnToolsCalibrate, "btnToolsCalibrate")
        Me.btnToolsCalibrate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnToolsCalibrate.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnToolsCalibrate.FlatAppearance.BorderSize = 0
        Me.btnToolsCalibrate.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.btnToolsCalibrate.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnToolsCalibrate.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnToolsCalibrate.Name = "btnToolsCalibrate"
        Me.btnToolsCalibrate.UseVisualStyleBackColor = False
        '
        'lblToolsSecurity
        '
        resources.ApplyResources(Me.lblToolsSecurity, "lblToolsSecurity")
        Me.lblToolsSecurity.Name = "lblToolsSecurity"
        '
        'btnToolsSecurity
        '
        Me.btnToolsSecurity.BackColor = System.Drawing.Color.Transparent
        Me.btnToolsSecurity.BackgroundImage = My.Resources.Resources.Security
        resources.ApplyResources(Me.btnToolsSecurity, "btnToolsSecurity")
        Me.btnToolsSecurity.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnToolsSecurity.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnToolsSecurity.FlatAppearance.BorderSize = 0
        Me.btnToolsSecurity.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.btnToolsSecurity.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnToolsSecurity.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnToolsSecurity.Name = "btnToolsSecurity"
        Me.btnToolsSecurity.UseVisualStyleBackColor = False
        '
        'btnToolsCalibrateHelpLink
        '
        Me.btnToolsCalibrateHelpLink.BackColor = System.Drawing.Color.Transparent
        Me.btnToolsCalibrateHelpLink.BackgroundImage = My.Resources.Resources.About
        resources.ApplyResources(Me.btnToolsCalibrateHelpLink, "btnToolsCalibrateHelpLink")
        Me.btnToolsCalibrateHelpLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnToolsCalibrateHelpLink.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnToolsCalibrateHelpLink.FlatAppearance.BorderSize = 0
        Me.btnToolsCalibrateHelpLink.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnToolsCalibrateHelpLink.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnToolsCalibrateHelpLink.Name = "btnToolsCalibrateHelpLink"
        Me.ToolTip1.SetToolTip(Me.btnToolsCalibrateHelpLink, resources.GetString("btnToolsCalibrateHelpLink.ToolTip"))
        Me.btnToolsCalibrateHelpLink.UseVisualStyleBackColor = False
        '
        'PanelToolsMaintenance
        '
        Me.PanelToolsMaintenance.Controls.Add(Me.btnToolsMaintenanceSubmit)
        Me.PanelToolsMaintenance.Controls.Add(Me.lblUnitsOfMeasure13)
        Me.PanelToolsMaintenance.Controls.Add(Me.nudToolsMaintenanceMaintAlarmDist)
        Me.PanelToolsMaintenance.Controls.Add(Me.btnToolsMaintenanceHelpLink)
        Me.PanelToolsMaintenance.Controls.Add(Me.lblToolsMaintenanceMaintAlarmDistance)
        Me.PanelToolsMaintenance.Controls.Add(Me.gbToolsMaintenanceOdometers)
        Me.PanelToolsMaintenance.Controls.Add(Me.lblToolsMaintenanceTitle)
        resources.ApplyResources(Me.PanelToolsMaintenance, "PanelToolsMaintenance")
        Me.PanelToolsMaintenance.Name = "PanelToolsMaintenance"
        '
        'btnToolsMaintenanceSubmit
        '
        Me.btnToolsMaintenanceSubmit.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.btnToolsMaintenanceSubmit, "btnToolsMaintenanceSubmit")
        Me.btnToolsMaintenanceSubmit.FlatAppearance.BorderSize = 0
        Me.btnToolsMaintenanceSubmit.Name = "btnToolsMaintenanceSubmit"
        Me.ToolTip1.SetToolTip(Me.btnToolsMaintenanceSubmit, resources.GetString("btnToolsMaintenanceSubmit.ToolTip"))
        Me.btnToolsMaintenanceSubmit.UseVisualStyleBackColor = True
        '
        'lblUnitsOfMeasure13
        '
        resources.ApplyResources(Me.lblUnitsOfMeasure13, "lblUnitsOfMeasure13")
        Me.lblUnitsOfMeasure13.Name = "lblUnitsOfMeasure13"
        '
        'nudToolsMaintenanceMaintAlarmDist
        '
        resources.ApplyResources(Me.nudToolsMaintenanceMaintAlarmDist, "nudToolsMaintenanceMaintAlarmDist")
        Me.nudToolsMaintenanceMaintAlarmDist.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudToolsMaintenanceMaintAlarmDist.Name = "nudToolsMaintenanceMaintAlarmDist"
        '
        'btnToolsMaintenanceHelpLink
        '
        Me.btnToolsMaintenanceHelpLink.BackColor = System.Drawing.Color.Transparent
        Me.btnToolsMaintenanceHelpLink.BackgroundImage = My.Resources.Resources.About
        resources.ApplyResources(Me.btnToolsMaintenanceHelpLink, "btnToolsMaintenanceHelpLink")
        Me.btnToolsMaintenanceHelpLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnToolsMaintenanceHelpLink.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnToolsMaintenanceHelpLink.FlatAppearance.BorderSize = 0
        Me.btnToolsMaintenanceHelpLink.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnToolsMaintenanceHelpLink.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnToolsMaintenanceHelpLink.Name = "btnToolsMaintenanceHelpLink"
        Me.ToolTip1.SetToolTip(Me.btnToolsMaintenanceHelpLink, resources.GetString("btnToolsMaintenanceHelpLink.ToolTip"))
        Me.btnToolsMaintenanceHelpLink.UseVisualStyleBackColor = False
        '
        'lblToolsMaintenanceMaintAlarmDistance
        '
        resources.ApplyResources(Me.lblToolsMaintenanceMaintAlarmDistance, "lblToolsMaintenanceMaintAlarmDistance")
        Me.lblToolsMaintenanceMaintAlarmDistance.Name = "lblToolsMaintenanceMaintAlarmDistance"
        '
        'gbToolsMaintenanceOdometers
        '
        Me.gbToolsMaintenanceOdometers.Controls.Add(Me.lblToolsOdometersPrinter)
        Me.gbToolsMaintenanceOdometers.Controls.Add(Me.lblToolsOdometersPrinterData)
        Me.gbToolsMaintenanceOdometers.Controls.Add(Me.lblToolsOdometersPrintheadData)
        Me.gbToolsMaintenanceOdometers.Controls.Add(Me.lblToolsOdometersPrinthead)
        resources.ApplyResources(Me.gbToolsMaintenanceOdometers, "gbToolsMaintenanceOdometers")
        Me.gbToolsMaintenanceOdometers.Name = "gbToolsMaintenanceOdometers"
        Me.gbToolsMaintenanceOdometers.TabStop = False
        '
        'lblToolsOdometersPrinter
        '
        resources.ApplyResources(Me.lblToolsOdometersPrinter, "lblToolsOdometersPrinter")
        Me.lblToolsOdometersPrinter.Name = "lblToolsOdometersPrinter"
        '
        'lblToolsOdometersPrinterData
        '
        resources.ApplyResources(Me.lblToolsOdometersPrinterData, "lblToolsOdometersPrinterData")
        Me.lblToolsOdometersPrinterData.Name = "lblToolsOdometersPrinterData"
        '
        'lblToolsOdometersPrintheadData
        '
        resources.ApplyResources(Me.lblToolsOdometersPrintheadData, "lblToolsOdometersPrintheadData")
        Me.lblToolsOdometersPrintheadData.Name = "lblToolsOdometersPrintheadData"
        '
        'lblToolsOdometersPrinthead
        '
        resources.ApplyResources(Me.lblToolsOdometersPrinthead, "lblToolsOdometersPrinthead")
        Me.lblToolsOdometersPrinthead.Name = "lblToolsOdometersPrinthead"
        '
        'lblToolsMaintenanceTitle
        '
        resources.ApplyResources(Me.lblToolsMaintenanceTitle, "lblToolsMaintenanceTitle")
        Me.lblToolsMaintenanceTitle.Name = "lblToolsMaintenanceTitle"
        '
        'PanelToolsDateTime
        '
        Me.PanelToolsDateTime.Controls.Add(Me.tcToolsDateTime)
        Me.PanelToolsDateTime.Controls.Add(Me.btnToolsDateTimeHelpLink)
        Me.PanelToolsDateTime.Controls.Add(Me.lblToolsDateTimeTitle)
        resources.ApplyResources(Me.PanelToolsDateTime, "PanelToolsDateTime")
        Me.PanelToolsDateTime.Name = "PanelToolsDateTime"
        '
        'tcToolsDateTime
        '
        Me.tcToolsDateTime.Controls.Add(Me.tpToolsDateTime)
        Me.tcToolsDateTime.Controls.Add(Me.tpToolsTimeZone)
    End Sub

End Class
