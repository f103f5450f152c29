Partial Class frmConfigUtil
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfigUtil))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.btnInfoApplicatorReportPrevious.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnInfoApplicatorReportPrevious.Name = "btnInfoApplicatorReportPrevious"
        Me.ToolTip1.SetToolTip(Me.btnInfoApplicatorReportPrevious, resources.GetString("btnInfoApplicatorReportPrevious.ToolTip"))
        Me.btnInfoApplicatorReportPrevious.UseVisualStyleBackColor = False
        '
        'tpInfoFontsReport
        '
        Me.tpInfoFontsReport.Controls.Add(Me.btnInfoFontsReportNext)
        Me.tpInfoFontsReport.Controls.Add(Me.lblInfoFontsReportInstructions)
        Me.tpInfoFontsReport.Controls.Add(Me.btnInfoFontsReport)
        Me.tpInfoFontsReport.Controls.Add(Me.btnInfoFontsReportPrevious)
        resources.ApplyResources(Me.tpInfoFontsReport, "tpInfoFontsReport")
        Me.tpInfoFontsReport.Name = "tpInfoFontsReport"
        Me.tpInfoFontsReport.UseVisualStyleBackColor = True
        '
        'btnInfoFontsReportNext
        '
        Me.btnInfoFontsReportNext.BackColor = System.Drawing.Color.Transparent
        Me.btnInfoFontsReportNext.BackgroundImage = My.Resources.Resources.Arrow_Next
        resources.ApplyResources(Me.btnInfoFontsReportNext, "btnInfoFontsReportNext")
        Me.btnInfoFontsReportNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnInfoFontsReportNext.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnInfoFontsReportNext.FlatAppearance.BorderSize = 0
        Me.btnInfoFontsReportNext.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnInfoFontsReportNext.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnInfoFontsReportNext.Name = "btnInfoFontsReportNext"
        Me.ToolTip1.SetToolTip(Me.btnInfoFontsReportNext, resources.GetString("btnInfoFontsReportNext.ToolTip"))
        Me.btnInfoFontsReportNext.UseVisualStyleBackColor = False
        '
        'lblInfoFontsReportInstructions
        '
        resources.ApplyResources(Me.lblInfoFontsReportInstructions, "lblInfoFontsReportInstructions")
        Me.lblInfoFontsReportInstructions.Name = "lblInfoFontsReportInstructions"
        '
        'btnInfoFontsReport
        '
        Me.btnInfoFontsReport.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnInfoFontsReport, "btnInfoFontsReport")
        Me.btnInfoFontsReport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnInfoFontsReport.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnInfoFontsReport.FlatAppearance.BorderSize = 0
        Me.btnInfoFontsReport.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.btnInfoFontsReport.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnInfoFontsReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnInfoFontsReport.Image = My.Resources.Resources.FontReport
        Me.btnInfoFontsReport.Name = "btnInfoFontsReport"
        Me.ToolTip1.SetToolTip(Me.btnInfoFontsReport, resources.GetString("btnInfoFontsReport.ToolTip"))
        Me.btnInfoFontsReport.UseVisualStyleBackColor = False
        '
        'btnInfoFontsReportPrevious
        '
        Me.btnInfoFontsReportPrevious.BackColor = System.Drawing.Color.Transparent
        Me.btnInfoFontsReportPrevious.BackgroundImage = My.Resources.Resources.Arrow_Previous
        resources.ApplyResources(Me.btnInfoFontsReportPrevious, "btnInfoFontsReportPrevious")
        Me.btnInfoFontsReportPrevious.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnInfoFontsReportPrevious.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnInfoFontsReportPrevious.FlatAppearance.BorderSize = 0
        Me.btnInfoFontsReportPrevious.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnInfoFontsReportPrevious.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnInfoFontsReportPrevious.Name = "btnInfoFontsReportPrevious"
        Me.ToolTip1.SetToolTip(Me.btnInfoFontsReportPrevious, resources.GetString("btnInfoFontsReportPrevious.ToolTip"))
        Me.btnInfoFontsReportPrevious.UseVisualStyleBackColor = False
        '
        'tpInfoSystemReport
        '
        Me.tpInfoSystemReport.Controls.Add(Me.btnInfoSystemReportPrevious)
        Me.tpInfoSystemReport.Controls.Add(Me.lblInfoSystemReportInstructions)
        Me.tpInfoSystemReport.Controls.Add(Me.btnInfoSystemReport)
        resources.ApplyResources(Me.tpInfoSystemReport, "tpInfoSystemReport")
        Me.tpInfoSystemReport.Name = "tpInfoSystemReport"
        Me.tpInfoSystemReport.UseVisualStyleBackColor = True
        '
        'btnInfoSystemReportPrevious
        '
        Me.btnInfoSystemReportPrevious.BackColor = System.Drawing.Color.Transparent
        Me.btnInfoSystemReportPrevious.BackgroundImage = My.Resources.Resources.Arrow_Previous
        resources.ApplyResources(Me.btnInfoSystemReportPrevious, "btnInfoSystemReportPrevious")
        Me.btnInfoSystemReportPrevious.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnInfoSystemReportPrevious.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnInfoSystemReportPrevious.FlatAppearance.BorderSize = 0
        Me.btnInfoSystemReportPrevious.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnInfoSystemReportPrevious.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnInfoSystemReportPrevious.Name = "btnInfoSystemReportPrevious"
        Me.ToolTip1.SetToolTip(Me.btnInfoSystemReportPrevious, resources.GetString("btnInfoSystemReportPrevious.ToolTip"))
        Me.btnInfoSystemReportPrevious.UseVisualStyleBackColor = False
        '
        'lblInfoSystemReportInstructions
        '
        resources.ApplyResources(Me.lblInfoSystemReportInstructions, "lblInfoSystemReportInstructions")
        Me.lblInfoSystemReportInstructions.Name = "lblInfoSystemReportInstructions"
        '
        'btnInfoSystemReport
        '
        Me.btnInfoSystemReport.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnInfoSystemReport, "btnInfoSystemReport")
        Me.btnInfoSystemReport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnInfoSystemReport.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnInfoSystemReport.FlatAppearance.BorderSize = 0
        Me.btnInfoSystemReport.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.btnInfoSystemReport.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnInfoSystemReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnInfoSystemReport.Image = My.Resources.Resources.SystemInformation
        Me.btnInfoSystemReport.Name = "btnInfoSystemReport"
        Me.ToolTip1.SetToolTip(Me.btnInfoSystemReport, resources.GetString("btnInfoSystemReport.ToolTip"))
        Me.btnInfoSystemReport.UseVisualStyleBackColor = False
        '
        'btnInfoHelpLink
        '
        Me.btnInfoHelpLink.BackColor = System.Drawing.Color.Transparent
        Me.btnInfoHelpLink.BackgroundImage = My.Resources.Resources.About
        resources.ApplyResources(Me.btnInfoHelpLink, "btnInfoHelpLink")
        Me.btnInfoHelpLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnInfoHelpLink.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnInfoHelpLink.FlatAppearance.BorderSize = 0
        Me.btnInfoHelpLink.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnInfoHelpLink.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnInfoHelpLink.Name = "btnInfoHelpLink"
        Me.ToolTip1.SetToolTip(Me.btnInfoHelpLink, resources.GetString("btnInfoHelpLink.ToolTip"))
        Me.btnInfoHelpLink.UseVisualStyleBackColor = False
        '
        'lblInfoTitle
        '
        resources.ApplyResources(Me.lblInfoTitle, "lblInfoTitle")
        Me.lblInfoTitle.Name = "lblInfoTitle"
        '
        'btnLanguageSubmit
        '
        Me.btnLanguageSubmit.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.btnLanguageSubmit, "btnLanguageSubmit")
        Me.btnLanguageSubmit.FlatAppearance.BorderSize = 0
        Me.btnLanguageSubmit.Name = "btnLanguageSubmit"
        Me.ToolTip1.SetToolTip(Me.btnLanguageSubmit, resources.GetString("btnLanguageSubmit.ToolTip"))
        Me.btnLanguageSubmit.UseVisualStyleBackColor = True
        '
        'lblUserArea
        '
        resources.ApplyResources(Me.lblUserArea, "lblUserArea")
        Me.lblUserArea.BackColor = System.Drawing.Color.Transparent
        Me.lblUserArea.ForeColor = System.Drawing.Color.White
        Me.lblUserArea.Name = "lblUserArea"
        '
        'btnUserArea
        '
        Me.btnUserArea.BackColor = System.Drawing.Color.Transparent
        Me.btnUserArea.BackgroundImage = My.Resources.Resources.UserArea
        resources.ApplyResources(Me.btnUserArea, "btnUserArea")
        Me.btnUserArea.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnUserArea.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnUserArea.FlatAppearance.BorderSize = 0
        Me.btnUserArea.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.btnUserArea.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnUserArea.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnUserArea.Name = "btnUserArea"
        Me.btnUserArea.UseVisualStyleBackColor = False
        '
        'scpUserArea
        '
        Me.scpUserArea.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.scpUserArea, "scpUserArea")
        Me.scpUserArea.Name = "scpUserArea"
        '
        'scpUserArea.Panel2
        '
        Me.scpUserArea.Panel2.Controls.Add(Me.PanelUserAreaUserLabels)
        Me.scpUserArea.Panel2.Controls.Add(Me.PanelUserAreaUserSetups)
        '
        'PanelUserAreaUserLabels
        '
        Me.PanelUserAreaUserLabels.Controls.Add(Me.btnUserAreaUserLabelsHelpLink)
        Me.PanelUserAreaUserLabels.Controls.Add(Me.lblUserAreaUserLabels)
        resources.ApplyResources(Me.PanelUserAreaUserLabels, "PanelUserAreaUserLabels")
        Me.PanelUserAreaUserLabels.Name = "PanelUserAreaUserLabels"
        '
        'btnUserAreaUserLabelsHelpLink
        '
        Me.btnUserAreaUserLabelsHelpLink.BackColor = System.Drawing.Color.Transparent
        Me.btnUserAreaUserLabelsHelpLink.BackgroundImage = My.Resources.Resources.About
        resources.ApplyResources(Me.btnUserAreaUserLabelsHelpLink, "btnUserAreaUserLabelsHelpLink")
        Me.btnUserAreaUserLabelsHelpLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnUserAreaUserLabelsHelpLink.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnUserAreaUserLabelsHelpLink.FlatAppearance.BorderSize = 0
        Me.btnUserAreaUserLabelsHelpLink.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnUserAreaUserLabelsHelpLink.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnUserAreaUserLabelsHelpLink.Name = "btnUserAreaUserLabelsHelpLink"
        Me.ToolTip1.SetToolTip(Me.btnUserAreaUserLabelsHelpLink, resources.GetString("btnUserAreaUserLabelsHelpLink.ToolTip"))
        Me.btnUserAreaUserLabelsHelpLink.UseVisualStyleBackColor = False
        '
        'lblUserAreaUserLabels
        '
        resources.ApplyResources(Me.lblUserAreaUserLabels, "lblUserAreaUserLabels")
        Me.lblUserAreaUserLabels.Name = "lblUserAreaUserLabels"
        '
        'PanelUserAreaUserSetups
        '
        Me.PanelUserAreaUserSetups.Controls.Add(Me.btnUserAreaUserSetupsHelpLink)
        Me.PanelUserAreaUserSetups.Controls.Add(Me.lblUserAreaUserSetups)
        resources.ApplyResources(Me.PanelUserAreaUserSetups, "PanelUserAreaUserSetups")
        Me.PanelUserAreaUserSetups.Name = "PanelUserAreaUserSetups"
        '
        'btnUserAreaUserSetupsHelpLink
        '
        Me.btnUserAreaUserSetupsHelpLink.BackColor = System.Drawing.Color.Transparent
        Me.btnUserAreaUserSetupsHelpLink.BackgroundImage = My.Resources.Resources.About
        resources.ApplyResources(Me.btnUserAreaUserSetupsHelpLink, "btnUserAreaUserSetupsHelpLink")
        Me.btnUserAreaUserSetupsHelpLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnUserAreaUserSetupsHelpLink.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnUserAreaUserSetupsHelpLink.FlatAppearance.BorderSize = 0
        Me.btnUserAreaUserSetupsHelpLink.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnUserAreaUserSetupsHelpLink.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnUserAreaUserSetupsHelpLink.Name = "btnUserAreaUserSetupsHelpLink"
        Me.ToolTip1.SetToolTip(Me.btnUserAreaUserSetupsHelpLink, resources.GetString("btnUserAreaUserSetupsHelpLink.ToolTip"))
        Me.btnUserAreaUserSetupsHelpLink.UseVisualStyleBackColor = False
        '
        'lblUserAreaUserSetups
        '
        resources.ApplyResources(Me.lblUserAreaUserSetups, "lblUserAreaUserSetups")
        Me.lblUserAreaUserSetups.Name = "lblUserAreaUserSetups"
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 250
        Me.ToolTip1.AutoPopDelay = 10000
        Me.ToolTip1.InitialDelay = 250
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 50
        '
        'PanelLanguage
        '
        Me.PanelLanguage.BackColor = System.Drawing.Color.White
        Me.PanelLanguage.Controls.Add(Me.btnLanguageSubmit)
        Me.PanelLanguage.Controls.Add(Me.lblLanguageMenuLanguageInfo)
        Me.PanelLanguage.Controls.Add(Me.lblLanguageUnitsOfMeasureInfo)
        Me.PanelLanguage.Controls.Add(Me.btnLanguageHelpLink)
        Me.PanelLanguage.Controls.Add(Me.ddlLanguageMenuLanguage)
        Me.PanelLanguage.Controls.Add(Me.lblLanguageTitle)
        Me.PanelLanguage.Controls.Add(Me.rbLanguageMM)
        Me.PanelLanguage.Controls.Add(Me.lblLanguageDisplayUnitsOfMeasure)
        Me.PanelLanguage.Controls.Add(Me.rbLanguageInches)
        Me.PanelLanguage.Controls.Add(Me.lblLanguageMenuLanguage)
        resources.ApplyResources(Me.PanelLanguage, "PanelLanguage")
        Me.PanelLanguage.Name = "PanelLanguage"
        '
        'lblLanguageUnitsOfMeasureInfo
        '
        resources.ApplyResources(Me.lblLanguageUnitsOfMeasureInfo, "lblLanguageUnitsOfMeasureInfo")
        Me.lblLanguageUnitsOfMeasureInfo.Name = "lblLanguageUnitsOfMeasureInfo"
        '
        'ssConfigUtility
        '
        Me.ssConfigUtility.AllowMerge = False
        Me.ssConfigUtility.BackColor = System.Drawing.Color.White
        Me.ssConfigUtility.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.sstlPrtModel, Me.sstlConnectivity, Me.sstlSpacer, Me.sstlDateTime})
        resources.ApplyResources(Me.ssConfigUtility, "ssConfigUtility")
        Me.ssConfigUtility.Name = "ssConfigUtility"
        Me.ssConfigUtility.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ssConfigUtility.SizingGrip = False
        '
        'sstlPrtModel
        '
        resources.ApplyResources(Me.sstlPrtModel, "sstlPrtModel")
        Me.sstlPrtModel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.sstlPrtModel.Name = "sstlPrtModel"
        '
        'sstlConnectivity
        '
        resources.ApplyResources(Me.sstlConnectivity, "sstlConnectivity")
        Me.sstlConnectivity.Name = "sstlConnectivity"
        '
        'sstlSpacer
        '
        resources.ApplyResources(Me.sstlSpacer, "sstlSpacer")
        Me.sstlSpacer.Name = "sstlSpacer"
        '
        'sstlDateTime
        '
        resources.ApplyResources(Me.sstlDateTime, "sstlDateTime")
        Me.sstlDateTime.Margin = New System.Windows.Forms.Padding(3, 3, 3, 2)
        Me.sstlDateTime.Name = "sstlDateTime"
        '
        'lblHome
        '
        resources.ApplyResources(Me.lblHome, "lblHome")
        Me.lblHome.BackColor = System.Drawing.Color.Transparent
        Me.lblHome.ForeColor = System.Drawing.Color.White
        Me.lblHome.Name = "lblHome"
        '
        'scpTools
        '
        Me.scpTools.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.scpTools, "scpTools")
        Me.scpTools.Name = "scpTools"
        '
        'scpTools.Panel1
        '
        Me.scpTools.Panel1.Controls.Add(Me.lblToolsSecurity)
        Me.scpTools.Panel1.Controls.Add(Me.btnToolsSecurity)
        Me.scpTools.Panel1.Controls.Add(Me.lblToolsDateTime)
        Me.scpTools.Panel1.Controls.Add(Me.btnToolsDateTime)
        Me.scpTools.Panel1.Controls.Add(Me.lblToolsMaintenance)
        Me.scpTools.Panel1.Controls.Add(Me.lblToolsCalibrate)
        Me.scpTools.Panel1.Controls.Add(Me.btnToolsMaintenance)
        Me.scpTools.Panel1.Controls.Add(Me.btnToolsCalibrate)
        Me.scpTools.Panel1.Controls.Add(Me.pbBackgroundImg)
        '
        'scpTools.Panel2
        '
        Me.scpTools.Panel2.Controls.Add(Me.PanelToolsDateTime)
        Me.scpTools.Panel2.Controls.Add(Me.PanelToolsMaintenance)
        Me.scpTools.Panel2.Controls.Add(Me.PanelToolsCalibrate)
        Me.scpTools.Panel2.Controls.Add(Me.PanelToolsSecurity)
        '
        'PanelToolsCalibrate
        '
        Me.PanelToolsCalibrate.Controls.Add(Me.lblToolsCalibrateCalibrateSensors)
        Me.PanelToolsCalibrate.Controls.Add(Me.lblToolsCalibrateCalibratePaper)
        Me.PanelToolsCalibrate.Controls.Add(Me.btnToolsCalibrateCalibrateSensors)
        Me.PanelToolsCalibrate.Controls.Add(Me.btnToolsCalibrateCalibratePaper)
        Me.PanelToolsCalibrate.Controls.Add(Me.btnToolsCalibrateHelpLink)
        Me.PanelToolsCalibrate.Controls.Add(Me.lblToolsCalibrateTitle)
        resources.ApplyResources(Me.PanelToolsCalibrate, "PanelToolsCalibrate")
        Me.PanelToolsCalibrate.Name = "PanelToolsCalibrate"
        '
        'lblToolsCalibrateCalibrateSensors
        '
        resources.ApplyResources(Me.lblToolsCalibrateCalibrateSensors, "lblToolsCalibrateCalibrateSensors")
        Me.lblToolsCalibrateCalibrateSensors.Name = "lblToolsCalibrateCalibrateSensors"
        '
        'lblToolsCalibrateCalibratePaper
        '
        resources.ApplyResources(Me.lblToolsCalibrateCalibratePaper, "lblToolsCalibrateCalibratePaper")
        Me.lblToolsCalibrateCalibratePaper.Name = "lblToolsCalibrateCalibratePaper"
        '
        'btnToolsCalibrateCalibrateSensors
        '
        resources.ApplyResources(Me.btnToolsCalibrateCalibrateSensors, "btnToolsCalibrateCalibrateSensors")
        Me.btnToolsCalibrateCalibrateSensors.Name = "btnToolsCalibrateCalibrateSensors"
        Me.btnToolsCalibrateCalibrateSensors.UseVisualStyleBackColor = True
        '
        'btnToolsCalibrateCalibratePaper
        '
        resources.ApplyResources(Me.btnToolsCalibrateCalibratePaper, "btnToolsCalibrateCalibratePaper")
        Me.btnToolsCalibrateCalibratePaper.Name = "btnToolsCalibrateCalibratePaper"
        Me.btnToolsCalibrateCalibratePaper.UseVisualStyleBackColor = True
        '
        'scpTest
        '
        Me.scpTest.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.scpTest, "scpTest")
        Me.scpTest.Name = "scpTest"
        '
        'scpTest.Panel1
        '
        Me.scpTest.Panel1.Controls.Add(Me.lblTestTestApplicator)
        Me.scpTest.Panel1.Controls.Add(Me.btnTestTestApplicator)
        Me.scpTest.Panel1.Controls.Add(Me.lblTestTestOptions)
        Me.scpTest.Panel1.Controls.Add(Me.btnTestTestOptions)
        Me.scpTest.Panel1.Controls.Add(Me.lblTestDiagnostics)
        Me.scpTest.Panel1.Controls.Add(Me.lblTestTestLabels)
        Me.scpTest.Panel1.Controls.Add(Me.btnTestDiagnostics)
        Me.scpTest.Panel1.Controls.Add(Me.btnTestTestLabels)
        '
        'scpTest.Panel2
        '
        Me.scpTest.Panel2.Controls.Add(Me.PanelTestDiagnostics)
        Me.scpTest.Panel2.Controls.Add(Me.PanelTestTestoptions)
        Me.scpTest.Panel2.Controls.Add(Me.PanelTestTestLabels)
        Me.scpTest.Panel2.Controls.Add(Me.PanelTestTestApplicator)
        '
        'PanelTestDiagnostics
        '
        Me.PanelTestDiagnostics.Controls.Add(Me.btnTestDiagnosticsHelpLink)
        Me.PanelTestDiagnostics.Controls.Add(Me.btnTestDiagnosticsSensorRefresh)
        Me.PanelTestDiagnostics.Controls.Add(Me.dgvTestDiagnosticsSensorReadings)
        Me.PanelTestDiagnostics.Controls.Add(Me.lblTestDiagnosticsTitle)
        resources.ApplyResources(Me.PanelTestDiagnostics, "PanelTestDiagnostics")
        Me.PanelTestDiagnostics.Name = "PanelTestDiagnostics"
        '
        'dgvTestDiagnosticsSensorReadings
        '
        Me.dgvTestDiagnosticsSensorReadings.AllowUserToAddRows = False
        Me.dgvTestDiagnosticsSensorReadings.AllowUserToDeleteRows = False
        Me.dgvTestDiagnosticsSensorReadings.AllowUserToResizeColumns = False
        Me.dgvTestDiagnosticsSensorReadings.AllowUserToResizeRows = False
        Me.dgvTestDiagnosticsSensorReadings.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvTestDiagnosticsSensorReadings.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvTestDiagnosticsSensorReadings.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvTestDiagnosticsSensorReadings.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Sensor, Me.Value})
        Me.dgvTestDiagnosticsSensorReadings.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        resources.ApplyResources(Me.dgvTestDiagnosticsSensorReadings, "dgvTestDiagnosticsSensorReadings")
        Me.dgvTestDiagnosticsSensorReadings.MultiSelect = False
        Me.dgvTestDiagnosticsSensorReadings.Name = "dgvTestDiagnosticsSensorReadings"
        Me.dgvTestDiagnosticsSensorReadings.ReadOnly = True
        Me.dgvTestDiagnosticsSensorReadings.RowHeadersVisible = False
        Me.dgvTestDiagnosticsSensorReadings.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvTestDiagnosticsSensorReadings.RowTemplate.Height = 24
        Me.dgvTestDiagnosticsSensorReadings.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvTestDiagnosticsSensorReadings.ShowCellErrors = False
        Me.dgvTestDiagnosticsSensorReadings.ShowCellToolTips = False
        Me.dgvTestDiagnosticsSensorReadings.ShowEditingIcon = False
        '
        'Sensor
        '
        Me.Sensor.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        resources.ApplyResources(Me.Sensor, "Sensor")
        Me.Sensor.Name = "Sensor"
        Me.Sensor.ReadOnly = True
        Me.Sensor.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Sensor.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Value
        '
        Me.Value.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        resources.ApplyResources(Me.Value, "Value")
        Me.Value.Name = "Value"
        Me.Value.ReadOnly = True
        Me.Value.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Value.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PanelTestTestLabels
        '
        Me.PanelTestTestLabels.Controls.Add(Me.btnTestTestLabelsPrintTestLabel)
        Me.PanelTestTestLabels.Controls.Add(Me.nudTestTestLabelsCount)
        Me.PanelTestTestLabels.Controls.Add(Me.lblTestTestLabelsCount)
        Me.PanelTestTestLabels.Controls.Add(Me.ddlTestPrintTestLabel)
        Me.PanelTestTestLabels.Controls.Add(Me.lblTestTitle)
        Me.PanelTestTestLabels.Controls.Add(Me.btnTestHelpLink)
        Me.PanelTestTestLabels.Controls.Add(Me.lblTestPrintTestLabel)
        resources.ApplyResources(Me.PanelTestTestLabels, "PanelTestTestLabels")
        Me.PanelTestTestLabels.Name = "PanelTestTestLabels"
        '
        'btnTestTestLabelsPrintTestLabel
        '
        resources.ApplyResources(Me.btnTestTestLabelsPrintTestLabel, "btnTestTestLabelsPrintTestLabel")
        Me.btnTestTestLabelsPrintTestLabel.Name = "btnTestTestLabelsPrintTestLabel"
        Me.btnTestTestLabelsPrintTestLabel.UseVisualStyleBackColor = True
        '
        'btnConnectivity
        '
        Me.btnConnectivity.BackColor = System.Drawing.Color.LimeGreen
        resources.ApplyResources(Me.btnConnectivity, "btnConnectivity")
        Me.btnConnectivity.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnConnectivity.Name = "btnConnectivity"
        Me.btnConnectivity.UseVisualStyleBackColor = False
        '
        'frmConfigUtil
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.Silver
        Me.Controls.Add(Me.scpTools)
        Me.Controls.Add(Me.scpBasic)
        Me.Controls.Add(Me.scpAdvanced)
        Me.Controls.Add(Me.PanelDashBoard)
        Me.Controls.Add(Me.scpTest)
        Me.Controls.Add(Me.PanelLanguage)
        Me.Controls.Add(Me.scpUserArea)
        Me.Controls.Add(Me.lblUserArea)
        Me.Controls.Add(Me.btnUserArea)
        Me.Controls.Add(Me.btnConnectivity)
        Me.Controls.Add(Me.scpInfo)
        Me.Controls.Add(Me.lblTest)
        Me.Controls.Add(Me.lblLanguage)
        Me.Controls.Add(Me.lblTools)
        Me.Controls.Add(Me.lblBasic)
        Me.Controls.Add(Me.lblAdvanced)
        Me.Controls.Add(Me.lblHome)
        Me.Controls.Add(Me.ssConfigUtility)
        Me.Controls.Add(Me.tsConfigUtility)
        Me.Controls.Add(Me.lblLastUpdateResult)
        Me.Controls.Add(Me.lblLastUpdated)
        Me.Controls.Add(Me.lblConnectivityResult)
        Me.Controls.Add(Me.btnTest)
        Me.Controls.Add(Me.lblConnectivity)
        Me.Controls.Add(Me.btnLanguage)
        Me.Controls.Add(Me.btnTools)
        Me.Controls.Add(Me.lblConnectionStatus)
        Me.Controls.Add(Me.btnBasic)
        Me.Controls.Add(Me.btnAdvanced)
        Me.Controls.Add(Me.btnHome)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.MainMenuStrip = Me.tsConfigUtility
        Me.MaximizeBox = False
        Me.Name = "frmConfigUtil"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.PanelDashBoard.ResumeLayout(False)
        Me.gbDashboardPrinterInfo.ResumeLayout(False)
        Me.gbDashBoardSecurityKey.ResumeLayout(False)
        Me.gbDashBoardInstalledOptions.ResumeLayout(False)
        Me.gbDashBoardPrtFirmwareInfo.ResumeLayout(False)
        Me.PanelDashBoardMenuDisplay.ResumeLayout(False)
        CType(Me.pbDashboardErrors, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbDashboardWarnings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scpAdvanced.Panel1.ResumeLayout(False)
        Me.scpAdvanced.Panel2.ResumeLayout(False)
        Me.scpAdvanced.ResumeLayout(False)
        Me.PanelAdvancedCommunications.ResumeLayout(False)
        Me.PanelAdvancedCommunications.PerformLayout()
        Me.tcAdvancedCommunications.ResumeLayout(False)
        Me.tpAdvancedCommunicationsEthernet.ResumeLayout(False)
        Me.tpAdvancedCommunicationsEthernet.PerformLayout()
        Me.PanelAdvCommEthernetDNSAuto.ResumeLayout(False)
        Me.PanelAdvCommEthernetDNSAuto.PerformLayout()
        Me.PanelAdvCommEthernetDHCP.ResumeLayout(False)
        Me.PanelAdvCommEthernetDHCP.PerformLayout()
        Me.tpAdvancedCommunicationsSerial.ResumeLayout(False)
        Me.tpAdvancedCommunicationsSerial.PerformLayout()
        Me.tpAdvancedCommunicationsWireless.ResumeLayout(False)
        Me.tpAdvancedCommunicationsWireless.PerformLayout()
        CType(Me.pbAdvCommWirelessSignalSecurity, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAdvCommWirelessSecurityKey.ResumeLayout(False)
        Me.PanelAdvCommWirelessSecurityKey.PerformLayout()
        CType(Me.pbAdvCommWirelessSecurityKeysEqual, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAdvCommWirelessWPAENTUserPass.ResumeLayout(False)
        Me.PanelAdvCommWirelessWPAENTUserPass.PerformLayout()
        CType(Me.pbAdvCommWirelessSignalStrenth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbAdvCommWirelessDHCP.ResumeLayout(False)
        Me.gbAdvCommWirelessDHCP.PerformLayout()
        Me.gbAdvCommWirelessInfrastruture.ResumeLayout(False)
        Me.gbAdvCommWirelessInfrastruture.PerformLayout()
        Me.tpAdvancedCommunicationsGeneral.ResumeLayout(False)
        Me.tpAdvancedCommunicationsGeneral.PerformLayout()
        Me.gbAdvCommGeneralServices.ResumeLayout(False)
        Me.gbAdvCommGeneralServices.PerformLayout()
        CType(Me.nudAdvCommGeneralHostIOTimeout, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAdvancedPrinter.ResumeLayout(False)
        Me.PanelAdvancedPrinter.PerformLayout()
        Me.tcAdvancedPrinter.ResumeLayout(False)
        Me.tpAdvancedPrinterPresentation.ResumeLayout(False)
        Me.tpAdvancedPrinterPresentation.PerformLayout()
        CType(Me.pbAdvPrinterPresentationAutoPresentDist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPrinterPresentationPresentTimeout, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPrinterPresentationLabelPresentDistance, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpAdvancedPrinterAuto.ResumeLayout(False)
        Me.tpAdvancedPrinterAuto.PerformLayout()
        Me.tpAdvancedPrinterSpeed.ResumeLayout(False)
        Me.tpAdvancedPrinterSpeed.PerformLayout()
        CType(Me.pbAdvPrinterSpeedFeedSpeedAuto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbAdvPrinterSpeedReverseSpeedAuto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbAdvPrinterSpeedPrintSpeedAuto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpAdvancedPrinterAlarms.ResumeLayout(False)
        Me.tpAdvancedPrinterAlarms.PerformLayout()
        Me.tpAdvancedPrinterOptions.ResumeLayout(False)
        Me.tpAdvancedPrinterOptions.PerformLayout()
        CType(Me.nudAdvPrinterOptionsCutByCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPrinterOptionsRewinderTensionAdj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPrinterOptionsCutDistanceAdj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPrinterOptionsPresentDistanceAdj, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpAdvancedPrinterOptions2.ResumeLayout(False)
        Me.tpAdvancedPrinterOptions2.PerformLayout()
        Me.PanelAdvPrinterOptions21to4.ResumeLayout(False)
        Me.PanelAdvPrinterOptions21to4.PerformLayout()
        Me.PanelAdvPrinterOptions25to8.ResumeLayout(False)
        Me.PanelAdvPrinterOptions25to8.PerformLayout()
        CType(Me.nudAdvPrinterOptions2ApplicatorPulseWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPrinterOptions2ApplicatorSlewSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpAdvancedPrinterSetDefaults.ResumeLayout(False)
        Me.PanelAdvancedPrintMedia.ResumeLayout(False)
        Me.PanelAdvancedPrintMedia.PerformLayout()
        Me.tcAdvancedPrintMedia.ResumeLayout(False)
        Me.tpAdvPrintMediaMediaSettings.ResumeLayout(False)
        Me.tpAdvPrintMediaMediaSettings.PerformLayout()
        CType(Me.pbAdvPrintMediaAutoRibbonMode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbAdvPrintMediaAutoPaperSensorType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpAdvPrintMediaMediaSettings2.ResumeLayout(False)
        Me.tpAdvPrintMediaMediaSettings2.PerformLayout()
        CType(Me.nudAdvPrintMediaGapMarkNoise, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPrintMediaGapMarkOffset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbAdvPrintMediaAutoHeadPressure, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbAdvPrintMediaAutoRibbonTensionRear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbAdvPrintMediaAutoRibbonTensionFront, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbAdvPrintMediaAutoRewinderTension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbAdvPrintMediaAutoHeatBalance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbAdvPrintMediaAutoHeat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPrintMediaRibbonTensionRear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPrintMediaRibbonTensionFront, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPrintMediaRewinderTension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPrintMediaHeat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPrintMediaRibbonLowDiameter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPrintMediaHeadPressure, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPrintMediaHeatBalance, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAdvancedAdjustments.ResumeLayout(False)
        Me.PanelAdvancedAdjustments.PerformLayout()
        Me.tcAdvAdjustments.ResumeLayout(False)
        Me.tpAdvancedPrintAdjustments.ResumeLayout(False)
        Me.tpAdvancedPrintAdjustments.PerformLayout()
        CType(Me.nudAdvAdjustmentsHorizontalAdj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvAdjustmentsVerticalAdj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbAdvAdjustmentsPrintSharpness, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbAdvAdjustmentsPrintDarkness, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpAdvancedAdjustmentsMediaAdjustments.ResumeLayout(False)
        Me.tpAdvancedAdjustmentsMediaAdjustments.PerformLayout()
        CType(Me.nudAdvAdjustmentsPresentDistanceAdj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvAdjustmentsRibbonTensionFrontAdj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvAdjustmentsRibbonTensionRearAdj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvAdjustmentsRewinderTensionAdj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvAdjustmentsCutDistanceAdj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvAdjustmentsHeadPressureAdj, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAdvancedPageDefaults.ResumeLayout(False)
        Me.PanelAdvancedPageDefaults.PerformLayout()
        Me.tcAdvPageDefaults.ResumeLayout(False)
        Me.tpAdvPageDefaultsMediaSizeSettings.ResumeLayout(False)
        Me.tpAdvPageDefaultsMediaSizeSettings.PerformLayout()
        Me.PanelAdvPageFormatRasterMode.ResumeLayout(False)
        Me.PanelAdvPageFormatRasterMode.PerformLayout()
        CType(Me.pbAdvPageDefaultsOrientation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPageFormatPrintWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPageFormatPrintLength, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPageFormatHorizontalOffset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPageFormatVerticalOffset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpAdvPageDefaultsFontSettings.ResumeLayout(False)
        Me.tpAdvPageDefaultsFontSettings.PerformLayout()
        CType(Me.nudAdvPageFormatPitch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPageFormatPointSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scpBasic.Panel1.ResumeLayout(False)
        Me.scpBasic.Panel2.ResumeLayout(False)
        Me.scpBasic.ResumeLayout(False)
        Me.PanelBasicPrintMedia.ResumeLayout(False)
        Me.PanelBasicPrintMedia.PerformLayout()
        Me.tcBasicMedia.ResumeLayout(False)
        Me.tpBasicMediaSelectMediaID.ResumeLayout(False)
        Me.tpBasicMediaSelectMediaID.PerformLayout()
        Me.tpBasicMediaUserMedia.ResumeLayout(False)
        Me.tpBasicMediaUserMedia.PerformLayout()
        Me.tpBasicMediaSelectType.ResumeLayout(False)
        Me.tpBasicMediaSelectType.PerformLayout()
        CType(Me.pbBasicPrintMediaAutoMediaType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbBasicPrintMediaAutoRibbonType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbBasicPrintMediaAutoRibbonMode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbBasicPrintMediaAutoPaperSensorType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelBasicPrinter.ResumeLayout(False)
        Me.PanelBasicPrinter.PerformLayout()
        CType(Me.nudBasicPrinterCutByCount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelBasicPrintAdjust.ResumeLayout(False)
        Me.PanelBasicPrintAdjust.PerformLayout()
        CType(Me.nudBasicPrintAdjustHorizontalAdj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudBasicPrintAdjustVerticalAdj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbBasicPrintAdjustSharpness, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbBasicPrintAdjustDarkness, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbBackgroundImg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tsConfigUtility.ResumeLayout(False)
        Me.tsConfigUtility.PerformLayout()
        Me.PanelToolsMaintenance.ResumeLayout(False)
        Me.PanelToolsMaintenance.PerformLayout()
        CType(Me.nudToolsMaintenanceMaintAlarmDist, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbToolsMaintenanceOdometers.ResumeLayout(False)
        Me.PanelToolsDateTime.ResumeLayout(False)
        Me.PanelToolsDateTime.PerformLayout()
        Me.tcToolsDateTime.ResumeLayout(False)
        Me.tpToolsDateTime.ResumeLayout(False)
        Me.tpToolsDateTime.PerformLayout()
        Me.tpToolsTimeZone.ResumeLayout(False)
        Me.tpToolsTimeZone.PerformLayout()
        Me.PanelToolsSecurity.ResumeLayout(False)
        Me.PanelToolsSecurity.PerformLayout()
        CType(Me.pbToolsSecurityPasswordCheck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTestTestLabelsCount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTestTestoptions.ResumeLayout(False)
        Me.PanelTestTestoptions.PerformLayout()
        Me.tcTestTestOptions.ResumeLayout(False)
        Me.tpTestTestOptionsCutter.ResumeLayout(False)
        Me.tpTestTestOptionsCutter.PerformLayout()
        Me.gbTestTestOptionsTestResultsCutter.ResumeLayout(False)
        Me.gbTestTestOptionsTestResultsCutter.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpTestTestOptionsPresentSensor.ResumeLayout(False)
        Me.gbTestTestOptionsTestResultsPresentSensor.ResumeLayout(False)
        Me.gbTestTestOptionsTestResultsPresentSensor.PerformLayout()
        Me.tpTestTestOptionsRewinder.ResumeLayout(False)
        Me.gbTestTestOptionsTestResultsRewinder.ResumeLayout(False)
        Me.gbTestTestOptionsTestResultsRewinder.PerformLayout()
        Me.tpTestTestOptionsRibbonAssembly.ResumeLayout(False)
        Me.tpTestTestOptionsRibbonAssembly.PerformLayout()
        Me.gbTestTestOptionsTestResultsRibbonAsm.ResumeLayout(False)
        Me.gbTestTestOptionsTestResultsRibbonAsm.PerformLayout()
        Me.PanelTestTestApplicator.ResumeLayout(False)
        Me.PanelTestTestApplicator.PerformLayout()
        Me.tcTestTestApplicator.ResumeLayout(False)
        Me.tpTestTestApplicatorTestApplicator.ResumeLayout(False)
        Me.tpTestTestApplicatorIOConfig.ResumeLayout(False)
        Me.tpTestTestApplicatorWriteMode.ResumeLayout(False)
        Me.scpInfo.Panel2.ResumeLayout(False)
        Me.scpInfo.ResumeLayout(False)
        Me.PanelInfoPrinterInfo.ResumeLayout(False)
        Me.PanelInfoPrinterInfo.PerformLayout()
        Me.tcInfo.ResumeLayout(False)
        Me.tpInfoSystemInfo.ResumeLayout(False)
        Me.tpInfoSettingsReport.ResumeLayout(False)
        Me.tpInfoNetworkReport.ResumeLayout(False)
        Me.tpInfoSerialReport.ResumeLayout(False)
        Me.tpInfoApplicatorReport.ResumeLayout(False)
        Me.tpInfoFontsReport.ResumeLayout(False)
        Me.tpInfoSystemReport.ResumeLayout(False)
        Me.scpUserArea.Panel2.ResumeLayout(False)
        Me.scpUserArea.ResumeLayout(False)
        Me.PanelUserAreaUserLabels.ResumeLayout(False)
        Me.PanelUserAreaUserLabels.PerformLayout()
        Me.PanelUserAreaUserSetups.ResumeLayout(False)
        Me.PanelUserAreaUserSetups.PerformLayout()
        Me.PanelLanguage.ResumeLayout(False)
        Me.PanelLanguage.PerformLayout()
        Me.ssConfigUtility.ResumeLayout(False)
        Me.ssConfigUtility.PerformLayout()
        Me.scpTools.Panel1.ResumeLayout(False)
        Me.scpTools.Panel2.ResumeLayout(False)
        Me.scpTools.ResumeLayout(False)
        Me.PanelToolsCalibrate.ResumeLayout(False)
        Me.PanelToolsCalibrate.PerformLayout()
        Me.scpTest.Panel1.ResumeLayout(False)
        Me.scpTest.Panel2.ResumeLayout(False)
        Me.scpTest.ResumeLayout(False)
        Me.PanelTestDiagnostics.ResumeLayout(False)
        Me.PanelTestDiagnostics.PerformLayout()
        CType(Me.dgvTestDiagnosticsSensorReadings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTestTestLabels.ResumeLayout(False)
        Me.PanelTestTestLabels.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
