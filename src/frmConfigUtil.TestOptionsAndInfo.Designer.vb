Partial Public Class frmConfigUtil
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfigUtil))
        '
        'nudTestTestLabelsCount
        '
        Me.nudTestTestLabelsCount.Name = "nudTestTestLabelsCount"
        Me.nudTestTestLabelsCount.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblTestTestOptions
        '
        resources.ApplyResources(Me.lblTestTestOptions, "lblTestTestOptions")
        Me.lblTestTestOptions.Name = "lblTestTestOptions"
        '
        'btnTestTestOptions
        '
        Me.btnTestTestOptions.BackColor = System.Drawing.Color.Transparent
        Me.btnTestTestOptions.BackgroundImage = My.Resources.Resources.TestOptions
        resources.ApplyResources(Me.btnTestTestOptions, "btnTestTestOptions")
        Me.btnTestTestOptions.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTestTestOptions.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnTestTestOptions.FlatAppearance.BorderSize = 0
        Me.btnTestTestOptions.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.btnTestTestOptions.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnTestTestOptions.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnTestTestOptions.Name = "btnTestTestOptions"
        Me.btnTestTestOptions.UseVisualStyleBackColor = False
        '
        'lblTestTestApplicator
        '
        resources.ApplyResources(Me.lblTestTestApplicator, "lblTestTestApplicator")
        Me.lblTestTestApplicator.Name = "lblTestTestApplicator"
        '
        'btnTestTestApplicator
        '
        Me.btnTestTestApplicator.BackColor = System.Drawing.Color.Transparent
        Me.btnTestTestApplicator.BackgroundImage = My.Resources.Resources.ApplicatorTest
        resources.ApplyResources(Me.btnTestTestApplicator, "btnTestTestApplicator")
        Me.btnTestTestApplicator.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTestTestApplicator.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnTestTestApplicator.FlatAppearance.BorderSize = 0
        Me.btnTestTestApplicator.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.btnTestTestApplicator.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnTestTestApplicator.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnTestTestApplicator.Name = "btnTestTestApplicator"
        Me.btnTestTestApplicator.UseVisualStyleBackColor = False
        '
        'PanelTestTestoptions
        '
        Me.PanelTestTestoptions.Controls.Add(Me.btnTestTestOptionsEnableTestOptions)
        Me.PanelTestTestoptions.Controls.Add(Me.tcTestTestOptions)
        Me.PanelTestTestoptions.Controls.Add(Me.btnTestTestOptionsHelpLink)
        Me.PanelTestTestoptions.Controls.Add(Me.lblTestTestOptionsTitle)
        resources.ApplyResources(Me.PanelTestTestoptions, "PanelTestTestoptions")
        Me.PanelTestTestoptions.Name = "PanelTestTestoptions"
        '
        'btnTestTestOptionsEnableTestOptions
        '
        Me.btnTestTestOptionsEnableTestOptions.BackColor = System.Drawing.Color.LimeGreen
        Me.btnTestTestOptionsEnableTestOptions.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.btnTestTestOptionsEnableTestOptions, "btnTestTestOptionsEnableTestOptions")
        Me.btnTestTestOptionsEnableTestOptions.Name = "btnTestTestOptionsEnableTestOptions"
        Me.btnTestTestOptionsEnableTestOptions.UseVisualStyleBackColor = False
        '
        'tcTestTestOptions
        '
        Me.tcTestTestOptions.Controls.Add(Me.tpTestTestOptionsCutter)
        Me.tcTestTestOptions.Controls.Add(Me.tpTestTestOptionsPresentSensor)
        Me.tcTestTestOptions.Controls.Add(Me.tpTestTestOptionsRewinder)
        Me.tcTestTestOptions.Controls.Add(Me.tpTestTestOptionsRibbonAssembly)
        resources.ApplyResources(Me.tcTestTestOptions, "tcTestTestOptions")
        Me.tcTestTestOptions.Name = "tcTestTestOptions"
        Me.tcTestTestOptions.SelectedIndex = 0
        '
        'tpTestTestOptionsCutter
        '
        Me.tpTestTestOptionsCutter.Controls.Add(Me.gbTestTestOptionsTestResultsCutter)
        Me.tpTestTestOptionsCutter.Controls.Add(Me.btnTestTestOptionsCutterViewResults)
        Me.tpTestTestOptionsCutter.Controls.Add(Me.btnTestTestOptionsCutterStart)
        Me.tpTestTestOptionsCutter.Controls.Add(Me.NumericUpDown1)
        Me.tpTestTestOptionsCutter.Controls.Add(Me.lblTestTestOptionsCutterCount)
        Me.tpTestTestOptionsCutter.Controls.Add(Me.lblTestTestOptionsCutterInstructions)
        Me.tpTestTestOptionsCutter.Controls.Add(Me.btnTestTestOptionsCutterNext)
        resources.ApplyResources(Me.tpTestTestOptionsCutter, "tpTestTestOptionsCutter")
        Me.tpTestTestOptionsCutter.Name = "tpTestTestOptionsCutter"
        Me.tpTestTestOptionsCutter.UseVisualStyleBackColor = True
        '
        'gbTestTestOptionsTestResultsCutter
        '
        Me.gbTestTestOptionsTestResultsCutter.Controls.Add(Me.lblTestTestOptionsTestResultsCutterErrorCountData)
        Me.gbTestTestOptionsTestResultsCutter.Controls.Add(Me.lblTestTestOptionsTestResultsCutterErrorCountLbl)
        Me.gbTestTestOptionsTestResultsCutter.Controls.Add(Me.lblTestTestOptionsTestResultsCutterTotalCyclesData)
        Me.gbTestTestOptionsTestResultsCutter.Controls.Add(Me.lblTestTestOptionsTestResultsCutterTotalCyclesLbl)
        resources.ApplyResources(Me.gbTestTestOptionsTestResultsCutter, "gbTestTestOptionsTestResultsCutter")
        Me.gbTestTestOptionsTestResultsCutter.Name = "gbTestTestOptionsTestResultsCutter"
        Me.gbTestTestOptionsTestResultsCutter.TabStop = False
        '
        'lblTestTestOptionsTestResultsCutterErrorCountData
        '
        resources.ApplyResources(Me.lblTestTestOptionsTestResultsCutterErrorCountData, "lblTestTestOptionsTestResultsCutterErrorCountData")
        Me.lblTestTestOptionsTestResultsCutterErrorCountData.Name = "lblTestTestOptionsTestResultsCutterErrorCountData"
        '
        'lblTestTestOptionsTestResultsCutterErrorCountLbl
        '
        resources.ApplyResources(Me.lblTestTestOptionsTestResultsCutterErrorCountLbl, "lblTestTestOptionsTestResultsCutterErrorCountLbl")
        Me.lblTestTestOptionsTestResultsCutterErrorCountLbl.Name = "lblTestTestOptionsTestResultsCutterErrorCountLbl"
        '
        'lblTestTestOptionsTestResultsCutterTotalCyclesData
        '
        resources.ApplyResources(Me.lblTestTestOptionsTestResultsCutterTotalCyclesData, "lblTestTestOptionsTestResultsCutterTotalCyclesData")
        Me.lblTestTestOptionsTestResultsCutterTotalCyclesData.Name = "lblTestTestOptionsTestResultsCutterTotalCyclesData"
        '
        'lblTestTestOptionsTestResultsCutterTotalCyclesLbl
        '
        resources.ApplyResources(Me.lblTestTestOptionsTestResultsCutterTotalCyclesLbl, "lblTestTestOptionsTestResultsCutterTotalCyclesLbl")
        Me.lblTestTestOptionsTestResultsCutterTotalCyclesLbl.Name = "lblTestTestOptionsTestResultsCutterTotalCyclesLbl"
        '
        'btnTestTestOptionsCutterViewResults
        '
        resources.ApplyResources(Me.btnTestTestOptionsCutterViewResults, "btnTestTestOptionsCutterViewResults")
        Me.btnTestTestOptionsCutterViewResults.Name = "btnTestTestOptionsCutterViewResults"
        Me.btnTestTestOptionsCutterViewResults.UseVisualStyleBackColor = True
        '
        'btnTestTestOptionsCutterStart
        '
        resources.ApplyResources(Me.btnTestTestOptionsCutterStart, "btnTestTestOptionsCutterStart")
        Me.btnTestTestOptionsCutterStart.Name = "btnTestTestOptionsCutterStart"
        Me.ToolTip1.SetToolTip(Me.btnTestTestOptionsCutterStart, resources.GetString("btnTestTestOptionsCutterStart.ToolTip"))
        Me.btnTestTestOptionsCutterStart.UseVisualStyleBackColor = True
        '
        'NumericUpDown1
        '
        resources.ApplyResources(Me.NumericUpDown1, "NumericUpDown1")
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblTestTestOptionsCutterCount
        '
        resources.ApplyResources(Me.lblTestTestOptionsCutterCount, "lblTestTestOptionsCutterCount")
        Me.lblTestTestOptionsCutterCount.Name = "lblTestTestOptionsCutterCount"
        '
        'lblTestTestOptionsCutterInstructions
        '
        resources.ApplyResources(Me.lblTestTestOptionsCutterInstructions, "lblTestTestOptionsCutterInstructions")
        Me.lblTestTestOptionsCutterInstructions.Name = "lblTestTestOptionsCutterInstructions"
        '
        'btnTestTestOptionsCutterNext
        '
        Me.btnTestTestOptionsCutterNext.BackColor = System.Drawing.Color.Transparent
        Me.btnTestTestOptionsCutterNext.BackgroundImage = My.Resources.Resources.Arrow_Next
        resources.ApplyResources(Me.btnTestTestOptionsCutterNext, "btnTestTestOptionsCutterNext")
        Me.btnTestTestOptionsCutterNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTestTestOptionsCutterNext.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnTestTestOptionsCutterNext.FlatAppearance.BorderSize = 0
        Me.btnTestTestOptionsCutterNext.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnTestTestOptionsCutterNext.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnTestTestOptionsCutterNext.Name = "btnTestTestOptionsCutterNext"
        Me.ToolTip1.SetToolTip(Me.btnTestTestOptionsCutterNext, resources.GetString("btnTestTestOptionsCutterNext.ToolTip"))
        Me.btnTestTestOptionsCutterNext.UseVisualStyleBackColor = False
        '
        'tpTestTestOptionsPresentSensor
        '
        Me.tpTestTestOptionsPresentSensor.Controls.Add(Me.lblTestTestOptionsPresentSensorInstructions)
        Me.tpTestTestOptionsPresentSensor.Controls.Add(Me.gbTestTestOptionsTestResultsPresentSensor)
        Me.tpTestTestOptionsPresentSensor.Controls.Add(Me.btnTestTestOptionsPresentSensorViewResults)
        Me.tpTestTestOptionsPresentSensor.Controls.Add(Me.btnTestTestOptionsPresentSensorNext)
        Me.tpTestTestOptionsPresentSensor.Controls.Add(Me.btnTestTestOptionsPresentSensorPrevious)
        resources.ApplyResources(Me.tpTestTestOptionsPresentSensor, "tpTestTestOptionsPresentSensor")
        Me.tpTestTestOptionsPresentSensor.Name = "tpTestTestOptionsPresentSensor"
        Me.tpTestTestOptionsPresentSensor.UseVisualStyleBackColor = True
        '
        'lblTestTestOptionsPresentSensorInstructions
        '
        resources.ApplyResources(Me.lblTestTestOptionsPresentSensorInstructions, "lblTestTestOptionsPresentSensorInstructions")
        Me.lblTestTestOptionsPresentSensorInstructions.Name = "lblTestTestOptionsPresentSensorInstructions"
        '
        'gbTestTestOptionsTestResultsPresentSensor
        '
        Me.gbTestTestOptionsTestResultsPresentSensor.Controls.Add(Me.lblTestTestOptionsTestResultsPresentSensorErrorCountData)
        Me.gbTestTestOptionsTestResultsPresentSensor.Controls.Add(Me.lblTestTestOptionsTestResultsPresentSensorErrorCountLbl)
        Me.gbTestTestOptionsTestResultsPresentSensor.Controls.Add(Me.lblTestTestOptionsTestResultsPresentSensorTotalCyclesData)
        Me.gbTestTestOptionsTestResultsPresentSensor.Controls.Add(Me.lblTestTestOptionsTestResultsPresentSensorTotalCyclesLbl)
        resources.ApplyResources(Me.gbTestTestOptionsTestResultsPresentSensor, "gbTestTestOptionsTestResultsPresentSensor")
        Me.gbTestTestOptionsTestResultsPresentSensor.Name = "gbTestTestOptionsTestResultsPresentSensor"
        Me.gbTestTestOptionsTestResultsPresentSensor.TabStop = False
        '
        'lblTestTestOptionsTestResultsPresentSensorErrorCountData
        '
        resources.ApplyResources(Me.lblTestTestOptionsTestResultsPresentSensorErrorCountData, "lblTestTestOptionsTestResultsPresentSensorErrorCountData")
        Me.lblTestTestOptionsTestResultsPresentSensorErrorCountData.Name = "lblTestTestOptionsTestResultsPresentSensorErrorCountData"
        '
        'lblTestTestOptionsTestResultsPresentSensorErrorCountLbl
        '
        resources.ApplyResources(Me.lblTestTestOptionsTestResultsPresentSensorErrorCountLbl, "lblTestTestOptionsTestResultsPresentSensorErrorCountLbl")
        Me.lblTestTestOptionsTestResultsPresentSensorErrorCountLbl.Name = "lblTestTestOptionsTestResultsPresentSensorErrorCountLbl"
        '
        'lblTestTestOptionsTestResultsPresentSensorTotalCyclesData
        '
        resources.ApplyResources(Me.lblTestTestOptionsTestResultsPresentSensorTotalCyclesData, "lblTestTestOptionsTestResultsPresentSensorTotalCyclesData")
        Me.lblTestTestOptionsTestResultsPresentSensorTotalCyclesData.Name = "lblTestTestOptionsTestResultsPresentSensorTotalCyclesData"
        '
        'lblTestTestOptionsTestResultsPresentSensorTotalCyclesLbl
        '
        resources.ApplyResources(Me.lblTestTestOptionsTestResultsPresentSensorTotalCyclesLbl, "lblTestTestOptionsTestResultsPresentSensorTotalCyclesLbl")
        Me.lblTestTestOptionsTestResultsPresentSensorTotalCyclesLbl.Name = "lblTestTestOptionsTestResultsPresentSensorTotalCyclesLbl"
        '
        'btnTestTestOptionsPresentSensorViewResults
        '
        resources.ApplyResources(Me.btnTestTestOptionsPresentSensorViewResults, "btnTestTestOptionsPresentSensorViewResults")
        Me.btnTestTestOptionsPresentSensorViewResults.Name = "btnTestTestOptionsPresentSensorViewResults"
        Me.btnTestTestOptionsPresentSensorViewResults.UseVisualStyleBackColor = True
        '
        'btnTestTestOptionsPresentSensorNext
        '
        Me.btnTestTestOptionsPresentSensorNext.BackColor = System.Drawing.Color.Transparent
        Me.btnTestTestOptionsPresentSensorNext.BackgroundImage = My.Resources.Resources.Arrow_Next
        resources.ApplyResources(Me.btnTestTestOptionsPresentSensorNext, "btnTestTestOptionsPresentSensorNext")
        Me.btnTestTestOptionsPresentSensorNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTestTestOptionsPresentSensorNext.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnTestTestOptionsPresentSensorNext.FlatAppearance.BorderSize = 0
        Me.btnTestTestOptionsPresentSensorNext.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnTestTestOptionsPresentSensorNext.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnTestTestOptionsPresentSensorNext.Name = "btnTestTestOptionsPresentSensorNext"
        Me.ToolTip1.SetToolTip(Me.btnTestTestOptionsPresentSensorNext, resources.GetString("btnTestTestOptionsPresentSensorNext.ToolTip"))
        Me.btnTestTestOptionsPresentSensorNext.UseVisualStyleBackColor = False
        '
        'btnTestTestOptionsPresentSensorPrevious
        '
        Me.btnTestTestOptionsPresentSensorPrevious.BackColor = System.Drawing.Color.Transparent
        Me.btnTestTestOptionsPresentSensorPrevious.BackgroundImage = My.Resources.Resources.Arrow_Previous
        resources.ApplyResources(Me.btnTestTestOptionsPresentSensorPrevious, "btnTestTestOptionsPresentSensorPrevious")
        Me.btnTestTestOptionsPresentSensorPrevious.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTestTestOptionsPresentSensorPrevious.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnTestTestOptionsPresentSensorPrevious.FlatAppearance.BorderSize = 0
        Me.btnTestTestOptionsPresentSensorPrevious.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnTestTestOptionsPresentSensorPrevious.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnTestTestOptionsPresentSensorPrevious.Name = "btnTestTestOptionsPresentSensorPrevious"
        Me.ToolTip1.SetToolTip(Me.btnTestTestOptionsPresentSensorPrevious, resources.GetString("btnTestTestOptionsPresentSensorPrevious.ToolTip"))
        Me.btnTestTestOptionsPresentSensorPrevious.UseVisualStyleBackColor = False
        '
        'tpTestTestOptionsRewinder
        '
        Me.tpTestTestOptionsRewinder.Controls.Add(Me.lblTestTestOptionsRewinderInstructions)
        Me.tpTestTestOptionsRewinder.Controls.Add(Me.gbTestTestOptionsTestResultsRewinder)
        Me.tpTestTestOptionsRewinder.Controls.Add(Me.btnTestTestOptionsRewinderViewResults)
        Me.tpTestTestOptionsRewinder.Controls.Add(Me.btnTestTestOptionsRewinderStart)
        Me.tpTestTestOptionsRewinder.Controls.Add(Me.btnTestTestOptionsRewinderNext)
        Me.tpTestTestOptionsRewinder.Controls.Add(Me.btnTestTestOptionsRewinderPrevious)
        resources.ApplyResources(Me.tpTestTestOptionsRewinder, "tpTestTestOptionsRewinder")
        Me.tpTestTestOptionsRewinder.Name = "tpTestTestOptionsRewinder"
        Me.tpTestTestOptionsRewinder.UseVisualStyleBackColor = True
        '
        'lblTestTestOptionsRewinderInstructions
        '
        resources.ApplyResources(Me.lblTestTestOptionsRewinderInstructions, "lblTestTestOptionsRewinderInstructions")
        Me.lblTestTestOptionsRewinderInstructions.Name = "lblTestTestOptionsRewinderInstructions"
        '
        'gbTestTestOptionsTestResultsRewinder
        '
        Me.gbTestTestOptionsTestResultsRewinder.Controls.Add(Me.lblTestTestOptionsTestResultsRewinderErrorCountData)
        Me.gbTestTestOptionsTestResultsRewinder.Controls.Add(Me.lblTestTestOptionsTestResultsRewinderErrorCountLbl)
        Me.gbTestTestOptionsTestResultsRewinder.Controls.Add(Me.lblTestTestOptionsTestResultsRewinderTotalCyclesData)
        Me.gbTestTestOptionsTestResultsRewinder.Controls.Add(Me.lblTestTestOptionsTestResultsRewinderTotalCyclesLbl)
        resources.ApplyResources(Me.gbTestTestOptionsTestResultsRewinder, "gbTestTestOptionsTestResultsRewinder")
        Me.gbTestTestOptionsTestResultsRewinder.Name = "gbTestTestOptionsTestResultsRewinder"
        Me.gbTestTestOptionsTestResultsRewinder.TabStop = False
        '
        'lblTestTestOptionsTestResultsRewinderErrorCountData
        '
        resources.ApplyResources(Me.lblTestTestOptionsTestResultsRewinderErrorCountData, "lblTestTestOptionsTestResultsRewinderErrorCountData")
        Me.lblTestTestOptionsTestResultsRewinderErrorCountData.Name = "lblTestTestOptionsTestResultsRewinderErrorCountData"
        '
        'lblTestTestOptionsTestResultsRewinderErrorCountLbl
        '
        resources.ApplyResources(Me.lblTestTestOptionsTestResultsRewinderErrorCountLbl, "lblTestTestOptionsTestResultsRewinderErrorCountLbl")
        Me.lblTestTestOptionsTestResultsRewinderErrorCountLbl.Name = "lblTestTestOptionsTestResultsRewinderErrorCountLbl"
        '
        'lblTestTestOptionsTestResultsRewinderTotalCyclesData
        '
        resources.ApplyResources(Me.lblTestTestOptionsTestResultsRewinderTotalCyclesData, "lblTestTestOptionsTestResultsRewinderTotalCyclesData")
        Me.lblTestTestOptionsTestResultsRewinderTotalCyclesData.Name = "lblTestTestOptionsTestResultsRewinderTotalCyclesData"
        '
        'lblTestTestOptionsTestResultsRewinderTotalCyclesLbl
        '
        resources.ApplyResources(Me.lblTestTestOptionsTestResultsRewinderTotalCyclesLbl, "lblTestTestOptionsTestResultsRewinderTotalCyclesLbl")
        Me.lblTestTestOptionsTestResultsRewinderTotalCyclesLbl.Name = "lblTestTestOptionsTestResultsRewinderTotalCyclesLbl"
        '
        'btnTestTestOptionsRewinderViewResults
        '
        resources.ApplyResources(Me.btnTestTestOptionsRewinderViewResults, "btnTestTestOptionsRewinderViewResults")
        Me.btnTestTestOptionsRewinderViewResults.Name = "btnTestTestOptionsRewinderViewResults"
        Me.btnTestTestOptionsRewinderViewResults.UseVisualStyleBackColor = True
        '
        'btnTestTestOptionsRewinderStart
        '
        resources.ApplyResources(Me.btnTestTestOptionsRewinderStart, "btnTestTestOptionsRewinderStart")
        Me.btnTestTestOptionsRewinderStart.Name = "btnTestTestOptionsRewinderStart"
        Me.ToolTip1.SetToolTip(Me.btnTestTestOptionsRewinderStart, resources.GetString("btnTestTestOptionsRewinderStart.ToolTip"))
        Me.btnTestTestOptionsRewinderStart.UseVisualStyleBackColor = True
        '
        'btnTestTestOptionsRewinderNext
        '
        Me.btnTestTestOptionsRewinderNext.BackColor = System.Drawing.Color.Transparent
        Me.btnTestTestOptionsRewinderNext.BackgroundImage = My.Resources.Resources.Arrow_Next
        resources.ApplyResources(Me.btnTestTestOptionsRewinderNext, "btnTestTestOptionsRewinderNext")
        Me.btnTestTestOptionsRewinderNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTestTestOptionsRewinderNext.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnTestTestOptionsRewinderNext.FlatAppearance.BorderSize = 0
        Me.btnTestTestOptionsRewinderNext.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnTestTestOptionsRewinderNext.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnTestTestOptionsRewinderNext.Name = "btnTestTestOptionsRewinderNext"
        Me.ToolTip1.SetToolTip(Me.btnTestTestOptionsRewinderNext, resources.GetString("btnTestTestOptionsRewinderNext.ToolTip"))
        Me.btnTestTestOptionsRewinderNext.UseVisualStyleBackColor = False
        '
        'btnTestTestOptionsRewinderPrevious
        '
        Me.btnTestTestOptionsRewinderPrevious.BackColor = System.Drawing.Color.Transparent
        Me.btnTestTestOptionsRewinderPrevious.BackgroundImage = My.Resources.Resources.Arrow_Previous
        resources.ApplyResources(Me.btnTestTestOptionsRewinderPrevious, "btnTestTestOptionsRewinderPrevious")
        Me.btnTestTestOptionsRewinderPrevious.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTestTestOptionsRewinderPrevious.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnTestTestOptionsRewinderPrevious.FlatAppearance.BorderSize = 0
        Me.btnTestTestOptionsRewinderPrevious.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnTestTestOptionsRewinderPrevious.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnTestTestOptionsRewinderPrevious.Name = "btnTestTestOptionsRewinderPrevious"
        Me.ToolTip1.SetToolTip(Me.btnTestTestOptionsRewinderPrevious, resources.GetString("btnTestTestOptionsRewinderPrevious.ToolTip"))
        Me.btnTestTestOptionsRewinderPrevious.UseVisualStyleBackColor = False
        '
        'tpTestTestOptionsRibbonAssembly
        '
        Me.tpTestTestOptionsRibbonAssembly.Controls.Add(Me.lblTestTestOptionsRibbonAsmInstructions)
        Me.tpTestTestOptionsRibbonAssembly.Controls.Add(Me.gbTestTestOptionsTestResultsRibbonAsm)
        Me.tpTestTestOptionsRibbonAssembly.Controls.Add(Me.btnTestTestOptionsRibbonAsmViewResults)
        Me.tpTestTestOptionsRibbonAssembly.Controls.Add(Me.ddlTestTestOptionsRibbonAsmSpindle)
        Me.tpTestTestOptionsRibbonAssembly.Controls.Add(Me.Label13)
        Me.tpTestTestOptionsRibbonAssembly.Controls.Add(Me.btnTestTestOptionsRibbonAsmStart)
        Me.tpTestTestOptionsRibbonAssembly.Controls.Add(Me.btnTestTestOptionsRibbonAssemblyPrevious)
        resources.ApplyResources(Me.tpTestTestOptionsRibbonAssembly, "tpTestTestOptionsRibbonAssembly")
        Me.tpTestTestOptionsRibbonAssembly.Name = "tpTestTestOptionsRibbonAssembly"
        Me.tpTestTestOptionsRibbonAssembly.UseVisualStyleBackColor = True
        '
        'lblTestTestOptionsRibbonAsmInstructions
        '
        resources.ApplyResources(Me.lblTestTestOptionsRibbonAsmInstructions, "lblTestTestOptionsRibbonAsmInstructions")
        Me.lblTestTestOptionsRibbonAsmInstructions.Name = "lblTestTestOptionsRibbonAsmInstructions"
        '
        'gbTestTestOptionsTestResultsRibbonAsm
        '
        Me.gbTestTestOptionsTestResultsRibbonAsm.Controls.Add(Me.lblTestTestOptionsTestResultsRibbonAsmErrorCountData)
        Me.gbTestTestOptionsTestResultsRibbonAsm.Controls.Add(Me.lblTestTestOptionsTestResultsRibbonAsmErrorCountLbl)
        Me.gbTestTestOptionsTestResultsRibbonAsm.Controls.Add(Me.lblTestTestOptionsTestResultsRibbonAsmTotalCyclesData)
        Me.gbTestTestOptionsTestResultsRibbonAsm.Controls.Add(Me.lblTestTestOptionsTestResultsRibbonAsmTotalCyclesLbl)
        resources.ApplyResources(Me.gbTestTestOptionsTestResultsRibbonAsm, "gbTestTestOptionsTestResultsRibbonAsm")
        Me.gbTestTestOptionsTestResultsRibbonAsm.Name = "gbTestTestOptionsTestResultsRibbonAsm"
        Me.gbTestTestOptionsTestResultsRibbonAsm.TabStop = False
        '
        'lblTestTestOptionsTestResultsRibbonAsmErrorCountData
        '
        resources.ApplyResources(Me.lblTestTestOptionsTestResultsRibbonAsmErrorCountData, "lblTestTestOptionsTestResultsRibbonAsmErrorCountData")
        Me.lblTestTestOptionsTestResultsRibbonAsmErrorCountData.Name = "lblTestTestOptionsTestResultsRibbonAsmErrorCountData"
        '
        'lblTestTestOptionsTestResultsRibbonAsmErrorCountLbl
        '
        resources.ApplyResources(Me.lblTestTestOptionsTestResultsRibbonAsmErrorCountLbl, "lblTestTestOptionsTestResultsRibbonAsmErrorCountLbl")
        Me.lblTestTestOptionsTestResultsRibbonAsmErrorCountLbl.Name = "lblTestTestOptionsTestResultsRibbonAsmErrorCountLbl"
        '
        'lblTestTestOptionsTestResultsRibbonAsmTotalCyclesData
        '
        resources.ApplyResources(Me.lblTestTestOptionsTestResultsRibbonAsmTotalCyclesData, "lblTestTestOptionsTestResultsRibbonAsmTotalCyclesData")
        Me.lblTestTestOptionsTestResultsRibbonAsmTotalCyclesData.Name = "lblTestTestOptionsTestResultsRibbonAsmTotalCyclesData"
        '
        'lblTestTestOptionsTestResultsRibbonAsmTotalCyclesLbl
        '
        resources.ApplyResources(Me.lblTestTestOptionsTestResultsRibbonAsmTotalCyclesLbl, "lblTestTestOptionsTestResultsRibbonAsmTotalCyclesLbl")
        Me.lblTestTestOptionsTestResultsRibbonAsmTotalCyclesLbl.Name = "lblTestTestOptionsTestResultsRibbonAsmTotalCyclesLbl"
        '
        'btnTestTestOptionsRibbonAsmViewResults
        '
        resources.ApplyResources(Me.btnTestTestOptionsRibbonAsmViewResults, "btnTestTestOptionsRibbonAsmViewResults")
        Me.btnTestTestOptionsRibbonAsmViewResults.Name = "btnTestTestOptionsRibbonAsmViewResults"
        Me.btnTestTestOptionsRibbonAsmViewResults.UseVisualStyleBackColor = True
        '
        'ddlTestTestOptionsRibbonAsmSpindle
        '
        Me.ddlTestTestOptionsRibbonAsmSpindle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlTestTestOptionsRibbonAsmSpindle.FormattingEnabled = True
        Me.ddlTestTestOptionsRibbonAsmSpindle.Items.AddRange(New Object() {resources.GetString("ddlTestTestOptionsRibbonAsmSpindle.Items"), resources.GetString("ddlTestTestOptionsRibbonAsmSpindle.Items1")})
        resources.ApplyResources(Me.ddlTestTestOptionsRibbonAsmSpindle, "ddlTestTestOptionsRibbonAsmSpindle")
        Me.ddlTestTestOptionsRibbonAsmSpindle.Name = "ddlTestTestOptionsRibbonAsmSpindle"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'btnTestTestOptionsRibbonAsmStart
        '
        resources.ApplyResources(Me.btnTestTestOptionsRibbonAsmStart, "btnTestTestOptionsRibbonAsmStart")
        Me.btnTestTestOptionsRibbonAsmStart.Name = "btnTestTestOptionsRibbonAsmStart"
        Me.ToolTip1.SetToolTip(Me.btnTestTestOptionsRibbonAsmStart, resources.GetString("btnTestTestOptionsRibbonAsmStart.ToolTip"))
        Me.btnTestTestOptionsRibbonAsmStart.UseVisualStyleBackColor = True
        '
        'btnTestTestOptionsRibbonAssemblyPrevious
        '
        Me.btnTestTestOptionsRibbonAssemblyPrevious.BackColor = System.Drawing.Color.Transparent
        Me.btnTestTestOptionsRibbonAssemblyPrevious.BackgroundImage = My.Resources.Resources.Arrow_Previous
        resources.ApplyResources(Me.btnTestTestOptionsRibbonAssemblyPrevious, "btnTestTestOptionsRibbonAssemblyPrevious")
        Me.btnTestTestOptionsRibbonAssemblyPrevious.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTestTestOptionsRibbonAssemblyPrevious.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnTestTestOptionsRibbonAssemblyPrevious.FlatAppearance.BorderSize = 0
        Me.btnTestTestOptionsRibbonAssemblyPrevious.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnTestTestOptionsRibbonAssemblyPrevious.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnTestTestOptionsRibbonAssemblyPrevious.Name = "btnTestTestOptionsRibbonAssemblyPrevious"
        Me.ToolTip1.SetToolTip(Me.btnTestTestOptionsRibbonAssemblyPrevious, resources.GetString("btnTestTestOptionsRibbonAssemblyPrevious.ToolTip"))
        Me.btnTestTestOptionsRibbonAssemblyPrevious.UseVisualStyleBackColor = False
        '
        'btnTestTestOptionsHelpLink
        '
        Me.btnTestTestOptionsHelpLink.BackColor = System.Drawing.Color.Transparent
        Me.btnTestTestOptionsHelpLink.BackgroundImage = My.Resources.Resources.About
        resources.ApplyResources(Me.btnTestTestOptionsHelpLink, "btnTestTestOptionsHelpLink")
        Me.btnTestTestOptionsHelpLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTestTestOptionsHelpLink.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnTestTestOptionsHelpLink.FlatAppearance.BorderSize = 0
        Me.btnTestTestOptionsHelpLink.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnTestTestOptionsHelpLink.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnTestTestOptionsHelpLink.Name = "btnTestTestOptionsHelpLink"
        Me.ToolTip1.SetToolTip(Me.btnTestTestOptionsHelpLink, resources.GetString("btnTestTestOptionsHelpLink.ToolTip"))
        Me.btnTestTestOptionsHelpLink.UseVisualStyleBackColor = False
        '
        'lblTestTestOptionsTitle
        '
        resources.ApplyResources(Me.lblTestTestOptionsTitle, "lblTestTestOptionsTitle")
        Me.lblTestTestOptionsTitle.Name = "lblTestTestOptionsTitle"
        '
        'PanelTestTestApplicator
        '
        Me.PanelTestTestApplicator.Controls.Add(Me.tcTestTestApplicator)
        Me.PanelTestTestApplicator.Controls.Add(Me.btnTestTestApplicatorHelpLink)
        Me.PanelTestTestApplicator.Controls.Add(Me.lblTestTestApplicatorTitle)
        resources.ApplyResources(Me.PanelTestTestApplicator, "PanelTestTestApplicator")
        Me.PanelTestTestApplicator.Name = "PanelTestTestApplicator"
        '
        'tcTestTestApplicator
        '
        Me.tcTestTestApplicator.Controls.Add(Me.tpTestTestApplicatorTestApplicator)
        Me.tcTestTestApplicator.Controls.Add(Me.tpTestTestApplicatorIOConfig)
        Me.tcTestTestApplicator.Controls.Add(Me.tpTestTestApplicatorWriteMode)
        resources.ApplyResources(Me.tcTestTestApplicator, "tcTestTestApplicator")
        Me.tcTestTestApplicator.Name = "tcTestTestApplicator"
        Me.tcTestTestApplicator.SelectedIndex = 0
        '
        'tpTestTestApplicatorTestApplicator
        '
        Me.tpTestTestApplicatorTestApplicator.Controls.Add(Me.btnTestTetApplicatorTestApplicatorNext)
        resources.ApplyResources(Me.tpTestTestApplicatorTestApplicator, "tpTestTestApplicatorTestApplicator")
        Me.tpTestTestApplicatorTestApplicator.Name = "tpTestTestApplicatorTestApplicator"
        Me.tpTestTestApplicatorTestApplicator.UseVisualStyleBackColor = True
        '
        'btnTestTetApplicatorTestApplicatorNext
        '
        Me.btnTestTetApplicatorTestApplicatorNext.BackColor = System.Drawing.Color.Transparent
        Me.btnTestTetApplicatorTestApplicatorNext.BackgroundImage = My.Resources.Resources.Arrow_Next
        resources.ApplyResources(Me.btnTestTetApplicatorTestApplicatorNext, "btnTestTetApplicatorTestApplicatorNext")
        Me.btnTestTetApplicatorTestApplicatorNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTestTetApplicatorTestApplicatorNext.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnTestTetApplicatorTestApplicatorNext.FlatAppearance.BorderSize = 0
        Me.btnTestTetApplicatorTestApplicatorNext.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnTestTetApplicatorTestApplicatorNext.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnTestTetApplicatorTestApplicatorNext.Name = "btnTestTetApplicatorTestApplicatorNext"
        Me.ToolTip1.SetToolTip(Me.btnTestTetApplicatorTestApplicatorNext, resources.GetString("btnTestTetApplicatorTestApplicatorNext.ToolTip"))
        Me.btnTestTetApplicatorTestApplicatorNext.UseVisualStyleBackColor = False
        '
        'tpTestTestApplicatorIOConfig
        '
        Me.tpTestTestApplicatorIOConfig.Controls.Add(Me.btnTestTetApplicatorIOConfigNext)
        Me.tpTestTestApplicatorIOConfig.Controls.Add(Me.btnTestTetApplicatorIOconfigPrevious)
        resources.ApplyResources(Me.tpTestTestApplicatorIOConfig, "tpTestTestApplicatorIOConfig")
        Me.tpTestTestApplicatorIOConfig.Name = "tpTestTestApplicatorIOConfig"
        Me.tpTestTestApplicatorIOConfig.UseVisualStyleBackColor = True
        '
        'btnTestTetApplicatorIOConfigNext
        '
        Me.btnTestTetApplicatorIOConfigNext.BackColor = System.Drawing.Color.Transparent
        Me.btnTestTetApplicatorIOConfigNext.BackgroundImage = My.Resources.Resources.Arrow_Next
        resources.ApplyResources(Me.btnTestTetApplicatorIOConfigNext, "btnTestTetApplicatorIOConfigNext")
        Me.btnTestTetApplicatorIOConfigNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTestTetApplicatorIOConfigNext.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnTestTetApplicatorIOConfigNext.FlatAppearance.BorderSize = 0
        Me.btnTestTetApplicatorIOConfigNext.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnTestTetApplicatorIOConfigNext.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnTestTetApplicatorIOConfigNext.Name = "btnTestTetApplicatorIOConfigNext"
        Me.ToolTip1.SetToolTip(Me.btnTestTetApplicatorIOConfigNext, resources.GetString("btnTestTetApplicatorIOConfigNext.ToolTip"))
        Me.btnTestTetApplicatorIOConfigNext.UseVisualStyleBackColor = False
        '
        'btnTestTetApplicatorIOconfigPrevious
        '
        Me.btnTestTetApplicatorIOconfigPrevious.BackColor = System.Drawing.Color.Transparent
        Me.btnTestTetApplicatorIOconfigPrevious.BackgroundImage = My.Resources.Resources.Arrow_Previous
        resources.ApplyResources(Me.btnTestTetApplicatorIOconfigPrevious, "btnTestTetApplicatorIOconfigPrevious")
        Me.btnTestTetApplicatorIOconfigPrevious.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTestTetApplicatorIOconfigPrevious.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnTestTetApplicatorIOconfigPrevious.FlatAppearance.BorderSize = 0
        Me.btnTestTetApplicatorIOconfigPrevious.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnTestTetApplicatorIOconfigPrevious.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnTestTetApplicatorIOconfigPrevious.Name = "btnTestTetApplicatorIOconfigPrevious"
        Me.ToolTip1.SetToolTip(Me.btnTestTetApplicatorIOconfigPrevious, resources.GetString("btnTestTetApplicatorIOconfigPrevious.ToolTip"))
        Me.btnTestTetApplicatorIOconfigPrevious.UseVisualStyleBackColor = False
        '
        'tpTestTestApplicatorWriteMode
        '
        Me.tpTestTestApplicatorWriteMode.Controls.Add(Me.btnTestTetApplicatorWriteModePrevious)
        resources.ApplyResources(Me.tpTestTestApplicatorWriteMode, "tpTestTestApplicatorWriteMode")
        Me.tpTestTestApplicatorWriteMode.Name = "tpTestTestApplicatorWriteMode"
        Me.tpTestTestApplicatorWriteMode.UseVisualStyleBackColor = True
        '
        'btnTestTetApplicatorWriteModePrevious
        '
        Me.btnTestTetApplicatorWriteModePrevious.BackColor = System.Drawing.Color.Transparent
        Me.btnTestTetApplicatorWriteModePrevious.BackgroundImage = My.Resources.Resources.Arrow_Previous
        resources.ApplyResources(Me.btnTestTetApplicatorWriteModePrevious, "btnTestTetApplicatorWriteModePrevious")
        Me.btnTestTetApplicatorWriteModePrevious.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTestTetApplicatorWriteModePrevious.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnTestTetApplicatorWriteModePrevious.FlatAppearance.BorderSize = 0
        Me.btnTestTetApplicatorWriteModePrevious.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnTestTetApplicatorWriteModePrevious.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnTestTetApplicatorWriteModePrevious.Name = "btnTestTetApplicatorWriteModePrevious"
        Me.ToolTip1.SetToolTip(Me.btnTestTetApplicatorWriteModePrevious, resources.GetString("btnTestTetApplicatorWriteModePrevious.ToolTip"))
        Me.btnTestTetApplicatorWriteModePrevious.UseVisualStyleBackColor = False
        '
        'btnTestTestApplicatorHelpLink
        '
        Me.btnTestTestApplicatorHelpLink.BackColor = System.Drawing.Color.Transparent
        Me.btnTestTestApplicatorHelpLink.BackgroundImage = My.Resources.Resources.About
        resources.ApplyResources(Me.btnTestTestApplicatorHelpLink, "btnTestTestApplicatorHelpLink")
        Me.btnTestTestApplicatorHelpLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTestTestApplicatorHelpLink.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnTestTestApplicatorHelpLink.FlatAppearance.BorderSize = 0
        Me.btnTestTestApplicatorHelpLink.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnTestTestApplicatorHelpLink.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnTestTestApplicatorHelpLink.Name = "btnTestTestApplicatorHelpLink"
        Me.ToolTip1.SetToolTip(Me.btnTestTestApplicatorHelpLink, resources.GetString("btnTestTestApplicatorHelpLink.ToolTip"))
        Me.btnTestTestApplicatorHelpLink.UseVisualStyleBackColor = False
        '
        'lblTestTestApplicatorTitle
        '
        resources.ApplyResources(Me.lblTestTestApplicatorTitle, "lblTestTestApplicatorTitle")
        Me.lblTestTestApplicatorTitle.Name = "lblTestTestApplicatorTitle"
        '
        'scpInfo
        '
        Me.scpInfo.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.scpInfo, "scpInfo")
        Me.scpInfo.Name = "scpInfo"
        '
        'scpInfo.Panel2
        '
        Me.scpInfo.Panel2.Controls.Add(Me.PanelInfoPrinterInfo)
        '
        'PanelInfoPrinterInfo
        '
        Me.PanelInfoPrinterInfo.Controls.Add(Me.tcInfo)
        Me.PanelInfoPrinterInfo.Controls.Add(Me.btnInfoHelpLink)
        Me.PanelInfoPrinterInfo.Controls.Add(Me.lblInfoTitle)
        resources.ApplyResources(Me.PanelInfoPrinterInfo, "PanelInfoPrinterInfo")
        Me.PanelInfoPrinterInfo.Name = "PanelInfoPrinterInfo"
        '
        'tcInfo
        '
        Me.tcInfo.Controls.Add(Me.tpInfoSystemInfo)
        Me.tcInfo.Controls.Add(Me.tpInfoSettingsReport)
        Me.tcInfo.Controls.Add(Me.tpInfoNetworkReport)
        Me.tcInfo.Controls.Add(Me.tpInfoSerialReport)
        Me.tcInfo.Controls.Add(Me.tpInfoApplicatorReport)
        Me.tcInfo.Controls.Add(Me.tpInfoFontsReport)
        Me.tcInfo.Controls.Add(Me.tpInfoSystemReport)
        resources.ApplyResources(Me.tcInfo, "tcInfo")
        Me.tcInfo.Name = "tcInfo"
        Me.tcInfo.SelectedIndex = 0
        '
        'tpInfoSystemInfo
        '
        Me.tpInfoSystemInfo.Controls.Add(Me.lblInfoSystemInfoInstructions)
        Me.tpInfoSystemInfo.Controls.Add(Me.btnInfoSystemInfo)
        Me.tpInfoSystemInfo.Controls.Add(Me.btnInfoSystemInfoNext)
        resources.ApplyResources(Me.tpInfoSystemInfo, "tpInfoSystemInfo")
        Me.tpInfoSystemInfo.Name = "tpInfoSystemInfo"
        Me.tpInfoSystemInfo.UseVisualStyleBackColor = True
        '
        'lblInfoSystemInfoInstructions
        '
        resources.ApplyResources(Me.lblInfoSystemInfoInstructions, "lblInfoSystemInfoInstructions")
        Me.lblInfoSystemInfoInstructions.Name = "lblInfoSystemInfoInstructions"
        '
        'btnInfoSystemInfo
        '
        Me.btnInfoSystemInfo.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnInfoSystemInfo, "btnInfoSystemInfo")
        Me.btnInfoSystemInfo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnInfoSystemInfo.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnInfoSystemInfo.FlatAppearance.BorderSize = 0
        Me.btnInfoSystemInfo.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.btnInfoSystemInfo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnInfoSystemInfo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnInfoSystemInfo.Image = My.Resources.Resources.SystemInformation
        Me.btnInfoSystemInfo.Name = "btnInfoSystemInfo"
        Me.ToolTip1.SetToolTip(Me.btnInfoSystemInfo, resources.GetString("btnInfoSystemInfo.ToolTip"))
        Me.btnInfoSystemInfo.UseVisualStyleBackColor = False
        '
        'btnInfoSystemInfoNext
        '
        Me.btnInfoSystemInfoNext.BackColor = System.Drawing.Color.Transparent
        Me.btnInfoSystemInfoNext.BackgroundImage = My.Resources.Resources.Arrow_Next
        resources.ApplyResources(Me.btnInfoSystemInfoNext, "btnInfoSystemInfoNext")
        Me.btnInfoSystemInfoNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnInfoSystemInfoNext.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnInfoSystemInfoNext.FlatAppearance.BorderSize = 0
        Me.btnInfoSystemInfoNext.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnInfoSystemInfoNext.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnInfoSystemInfoNext.Name = "btnInfoSystemInfoNext"
        Me.ToolTip1.SetToolTip(Me.btnInfoSystemInfoNext, resources.GetString("btnInfoSystemInfoNext.ToolTip"))
        Me.btnInfoSystemInfoNext.UseVisualStyleBackColor = False
        '
        'tpInfoSettingsReport
        '
        Me.tpInfoSettingsReport.Controls.Add(Me.lblInfoSettingsReportInstructions)
        Me.tpInfoSettingsReport.Controls.Add(Me.btnInfoSettingsReport)
        Me.tpInfoSettingsReport.Controls.Add(Me.btnInfoSettingsReportNext)
        Me.tpInfoSettingsReport.Controls.Add(Me.btnInfoSettingsReportPrevious)
        resources.ApplyResources(Me.tpInfoSettingsReport, "tpInfoSettingsReport")
        Me.tpInfoSettingsReport.Name = "tpInfoSettingsReport"
        Me.tpInfoSettingsReport.UseVisualStyleBackColor = True
        '
        'lblInfoSettingsReportInstructions
        '
        resources.ApplyResources(Me.lblInfoSettingsReportInstructions, "lblInfoSettingsReportInstructions")
        Me.lblInfoSettingsReportInstructions.Name = "lblInfoSettingsReportInstructions"
        '
        'btnInfoSettingsReport
        '
        Me.btnInfoSettingsReport.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnInfoSettingsReport, "btnInfoSettingsReport")
        Me.btnInfoSettingsReport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnInfoSettingsReport.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnInfoSettingsReport.FlatAppearance.BorderSize = 0
        Me.btnInfoSettingsReport.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.btnInfoSettingsReport.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnInfoSettingsReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnInfoSettingsReport.Image = My.Resources.Resources.SettingsReport
        Me.btnInfoSettingsReport.Name = "btnInfoSettingsReport"
        Me.ToolTip1.SetToolTip(Me.btnInfoSettingsReport, resources.GetString("btnInfoSettingsReport.ToolTip"))
        Me.btnInfoSettingsReport.UseVisualStyleBackColor = False
        '
        'btnInfoSettingsReportNext
        '
        Me.btnInfoSettingsReportNext.BackColor = System.Drawing.Color.Transparent
        Me.btnInfoSettingsReportNext.BackgroundImage = My.Resources.Resources.Arrow_Next
        resources.ApplyResources(Me.btnInfoSettingsReportNext, "btnInfoSettingsReportNext")
        Me.btnInfoSettingsReportNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnInfoSettingsReportNext.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnInfoSettingsReportNext.FlatAppearance.BorderSize = 0
        Me.btnInfoSettingsReportNext.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnInfoSettingsReportNext.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnInfoSettingsReportNext.Name = "btnInfoSettingsReportNext"
        Me.ToolTip1.SetToolTip(Me.btnInfoSettingsReportNext, resources.GetString("btnInfoSettingsReportNext.ToolTip"))
        Me.btnInfoSettingsReportNext.UseVisualStyleBackColor = False
        '
        'btnInfoSettingsReportPrevious
        '
        Me.btnInfoSettingsReportPrevious.BackColor = System.Drawing.Color.Transparent
        Me.btnInfoSettingsReportPrevious.BackgroundImage = My.Resources.Resources.Arrow_Previous
        resources.ApplyResources(Me.btnInfoSettingsReportPrevious, "btnInfoSettingsReportPrevious")
        Me.btnInfoSettingsReportPrevious.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnInfoSettingsReportPrevious.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnInfoSettingsReportPrevious.FlatAppearance.BorderSize = 0
        Me.btnInfoSettingsReportPrevious.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnInfoSettingsReportPrevious.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnInfoSettingsReportPrevious.Name = "btnInfoSettingsReportPrevious"
        Me.ToolTip1.SetToolTip(Me.btnInfoSettingsReportPrevious, resources.GetString("btnInfoSettingsReportPrevious.ToolTip"))
        Me.btnInfoSettingsReportPrevious.UseVisualStyleBackColor = False
        '
        'tpInfoNetworkReport
        '
        Me.tpInfoNetworkReport.Controls.Add(Me.lblInfoNetworkReportInstructions)
        Me.tpInfoNetworkReport.Controls.Add(Me.btnInfoNetworkReport)
        Me.tpInfoNetworkReport.Controls.Add(Me.btnInfoNetworkReportNext)
        Me.tpInfoNetworkReport.Controls.Add(Me.btnInfoNetworkReportPrevious)
        resources.ApplyResources(Me.tpInfoNetworkReport, "tpInfoNetworkReport")
        Me.tpInfoNetworkReport.Name = "tpInfoNetworkReport"
        Me.tpInfoNetworkReport.UseVisualStyleBackColor = True
        '
        'lblInfoNetworkReportInstructions
        '
        resources.ApplyResources(Me.lblInfoNetworkReportInstructions, "lblInfoNetworkReportInstructions")
        Me.lblInfoNetworkReportInstructions.Name = "lblInfoNetworkReportInstructions"
        '
        'btnInfoNetworkReport
        '
        Me.btnInfoNetworkReport.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnInfoNetworkReport, "btnInfoNetworkReport")
        Me.btnInfoNetworkReport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnInfoNetworkReport.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnInfoNetworkReport.FlatAppearance.BorderSize = 0
        Me.btnInfoNetworkReport.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.btnInfoNetworkReport.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnInfoNetworkReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnInfoNetworkReport.Image = My.Resources.Resources.NetworkReport
        Me.btnInfoNetworkReport.Name = "btnInfoNetworkReport"
        Me.ToolTip1.SetToolTip(Me.btnInfoNetworkReport, resources.GetString("btnInfoNetworkReport.ToolTip"))
        Me.btnInfoNetworkReport.UseVisualStyleBackColor = False
        '
        'btnInfoNetworkReportNext
        '
        Me.btnInfoNetworkReportNext.BackColor = System.Drawing.Color.Transparent
        Me.btnInfoNetworkReportNext.BackgroundImage = My.Resources.Resources.Arrow_Next
        resources.ApplyResources(Me.btnInfoNetworkReportNext, "btnInfoNetworkReportNext")
        Me.btnInfoNetworkReportNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnInfoNetworkReportNext.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnInfoNetworkReportNext.FlatAppearance.BorderSize = 0
        Me.btnInfoNetworkReportNext.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnInfoNetworkReportNext.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnInfoNetworkReportNext.Name = "btnInfoNetworkReportNext"
        Me.ToolTip1.SetToolTip(Me.btnInfoNetworkReportNext, resources.GetString("btnInfoNetworkReportNext.ToolTip"))
        Me.btnInfoNetworkReportNext.UseVisualStyleBackColor = False
        '
        'btnInfoNetworkReportPrevious
        '
        Me.btnInfoNetworkReportPrevious.BackColor = System.Drawing.Color.Transparent
        Me.btnInfoNetworkReportPrevious.BackgroundImage = My.Resources.Resources.Arrow_Previous
        resources.ApplyResources(Me.btnInfoNetworkReportPrevious, "btnInfoNetworkReportPrevious")
        Me.btnInfoNetworkReportPrevious.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnInfoNetworkReportPrevious.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnInfoNetworkReportPrevious.FlatAppearance.BorderSize = 0
        Me.btnInfoNetworkReportPrevious.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnInfoNetworkReportPrevious.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnInfoNetworkReportPrevious.Name = "btnInfoNetworkReportPrevious"
        Me.ToolTip1.SetToolTip(Me.btnInfoNetworkReportPrevious, resources.GetString("btnInfoNetworkReportPrevious.ToolTip"))
        Me.btnInfoNetworkReportPrevious.UseVisualStyleBackColor = False
        '
        'tpInfoSerialReport
        '
        Me.tpInfoSerialReport.Controls.Add(Me.lblInfoSerialReportInstructions)
        Me.tpInfoSerialReport.Controls.Add(Me.btnInfoSerialReport)
        Me.tpInfoSerialReport.Controls.Add(Me.btnInfoSerialReportNext)
        Me.tpInfoSerialReport.Controls.Add(Me.btnSerialReportPrevious)
        resources.ApplyResources(Me.tpInfoSerialReport, "tpInfoSerialReport")
        Me.tpInfoSerialReport.Name = "tpInfoSerialReport"
        Me.tpInfoSerialReport.UseVisualStyleBackColor = True
        '
        'lblInfoSerialReportInstructions
        '
        resources.ApplyResources(Me.lblInfoSerialReportInstructions, "lblInfoSerialReportInstructions")
        Me.lblInfoSerialReportInstructions.Name = "lblInfoSerialReportInstructions"
        '
        'btnInfoSerialReport
        '
        Me.btnInfoSerialReport.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnInfoSerialReport, "btnInfoSerialReport")
        Me.btnInfoSerialReport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnInfoSerialReport.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnInfoSerialReport.FlatAppearance.BorderSize = 0
        Me.btnInfoSerialReport.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.btnInfoSerialReport.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnInfoSerialReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnInfoSerialReport.Image = My.Resources.Resources.SerialReport
        Me.btnInfoSerialReport.Name = "btnInfoSerialReport"
        Me.ToolTip1.SetToolTip(Me.btnInfoSerialReport, resources.GetString("btnInfoSerialReport.ToolTip"))
        Me.btnInfoSerialReport.UseVisualStyleBackColor = False
        '
        'btnInfoSerialReportNext
        '
        Me.btnInfoSerialReportNext.BackColor = System.Drawing.Color.Transparent
        Me.btnInfoSerialReportNext.BackgroundImage = My.Resources.Resources.Arrow_Next
        resources.ApplyResources(Me.btnInfoSerialReportNext, "btnInfoSerialReportNext")
        Me.btnInfoSerialReportNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnInfoSerialReportNext.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnInfoSerialReportNext.FlatAppearance.BorderSize = 0
        Me.btnInfoSerialReportNext.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnInfoSerialReportNext.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnInfoSerialReportNext.Name = "btnInfoSerialReportNext"
        Me.ToolTip1.SetToolTip(Me.btnInfoSerialReportNext, resources.GetString("btnInfoSerialReportNext.ToolTip"))
        Me.btnInfoSerialReportNext.UseVisualStyleBackColor = False
        '
        'btnSerialReportPrevious
        '
        Me.btnSerialReportPrevious.BackColor = System.Drawing.Color.Transparent
        Me.btnSerialReportPrevious.BackgroundImage = My.Resources.Resources.Arrow_Previous
        resources.ApplyResources(Me.btnSerialReportPrevious, "btnSerialReportPrevious")
        Me.btnSerialReportPrevious.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSerialReportPrevious.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnSerialReportPrevious.FlatAppearance.BorderSize = 0
        Me.btnSerialReportPrevious.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnSerialReportPrevious.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnSerialReportPrevious.Name = "btnSerialReportPrevious"
        Me.ToolTip1.SetToolTip(Me.btnSerialReportPrevious, resources.GetString("btnSerialReportPrevious.ToolTip"))
        Me.btnSerialReportPrevious.UseVisualStyleBackColor = False
        '
        'tpInfoApplicatorReport
        '
        Me.tpInfoApplicatorReport.Controls.Add(Me.lblInfoApplicatorReportInstructions)
        Me.tpInfoApplicatorReport.Controls.Add(Me.btnInfoApplicatorReport)
        Me.tpInfoApplicatorReport.Controls.Add(Me.btnInfoApplicatorReportNext)
        Me.tpInfoApplicatorReport.Controls.Add(Me.btnInfoApplicatorReportPrevious)
        resources.ApplyResources(Me.tpInfoApplicatorReport, "tpInfoApplicatorReport")
        Me.tpInfoApplicatorReport.Name = "tpInfoApplicatorReport"
        Me.tpInfoApplicatorReport.UseVisualStyleBackColor = True
        '
        'lblInfoApplicatorReportInstructions
        '
        resources.ApplyResources(Me.lblInfoApplicatorReportInstructions, "lblInfoApplicatorReportInstructions")
        Me.lblInfoApplicatorReportInstructions.Name = "lblInfoApplicatorReportInstructions"
        '
        'btnInfoApplicatorReport
        '
        Me.btnInfoApplicatorReport.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnInfoApplicatorReport, "btnInfoApplicatorReport")
        Me.btnInfoApplicatorReport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnInfoApplicatorReport.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnInfoApplicatorReport.FlatAppearance.BorderSize = 0
        Me.btnInfoApplicatorReport.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.btnInfoApplicatorReport.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnInfoApplicatorReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnInfoApplicatorReport.Image = My.Resources.Resources.ApplicatorReport
        Me.btnInfoApplicatorReport.Name = "btnInfoApplicatorReport"
        Me.ToolTip1.SetToolTip(Me.btnInfoApplicatorReport, resources.GetString("btnInfoApplicatorReport.ToolTip"))
        Me.btnInfoApplicatorReport.UseVisualStyleBackColor = False
        '
        'btnInfoApplicatorReportNext
        '
        Me.btnInfoApplicatorReportNext.BackColor = System.Drawing.Color.Transparent
        Me.btnInfoApplicatorReportNext.BackgroundImage = My.Resources.Resources.Arrow_Next
        resources.ApplyResources(Me.btnInfoApplicatorReportNext, "btnInfoApplicatorReportNext")
        Me.btnInfoApplicatorReportNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnInfoApplicatorReportNext.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnInfoApplicatorReportNext.FlatAppearance.BorderSize = 0
        Me.btnInfoApplicatorReportNext.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnInfoApplicatorReportNext.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnInfoApplicatorReportNext.Name = "btnInfoApplicatorReportNext"
        Me.ToolTip1.SetToolTip(Me.btnInfoApplicatorReportNext, resources.GetString("btnInfoApplicatorReportNext.ToolTip"))
        Me.btnInfoApplicatorReportNext.UseVisualStyleBackColor = False
        '
        'btnInfoApplicatorReportPrevious
        '
        Me.btnInfoApplicatorReportPrevious.BackColor = System.Drawing.Color.Transparent
        Me.btnInfoApplicatorReportPrevious.BackgroundImage = My.Resources.Resources.Arrow_Previous
        resources.ApplyResources(Me.btnInfoApplicatorReportPrevious, "btnInfoApplicatorReportPrevious")
        Me.btnInfoApplicatorReportPrevious.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnInfoApplicatorReportPrevious.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnInfoApplicatorReportPrevious.FlatAppearance.BorderSize = 0
        Me.btnInfoApplicatorReportPrevious.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
    End Sub

End Class
