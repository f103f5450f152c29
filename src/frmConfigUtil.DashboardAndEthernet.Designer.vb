Partial Class frmConfigUtil
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfigUtil))
        Me.btnTestTestApplicatorHelpLink = New System.Windows.Forms.Button()
        Me.lblTestTestApplicatorTitle = New System.Windows.Forms.Label()
        Me.scpInfo = New System.Windows.Forms.SplitContainer()
        Me.PanelInfoPrinterInfo = New System.Windows.Forms.Panel()
        Me.tcInfo = New System.Windows.Forms.TabControl()
        Me.tpInfoSystemInfo = New System.Windows.Forms.TabPage()
        Me.lblInfoSystemInfoInstructions = New System.Windows.Forms.Label()
        Me.btnInfoSystemInfo = New System.Windows.Forms.Button()
        Me.btnInfoSystemInfoNext = New System.Windows.Forms.Button()
        Me.tpInfoSettingsReport = New System.Windows.Forms.TabPage()
        Me.lblInfoSettingsReportInstructions = New System.Windows.Forms.Label()
        Me.btnInfoSettingsReport = New System.Windows.Forms.Button()
        Me.btnInfoSettingsReportNext = New System.Windows.Forms.Button()
        Me.btnInfoSettingsReportPrevious = New System.Windows.Forms.Button()
        Me.tpInfoNetworkReport = New System.Windows.Forms.TabPage()
        Me.lblInfoNetworkReportInstructions = New System.Windows.Forms.Label()
        Me.btnInfoNetworkReport = New System.Windows.Forms.Button()
        Me.btnInfoNetworkReportNext = New System.Windows.Forms.Button()
        Me.btnInfoNetworkReportPrevious = New System.Windows.Forms.Button()
        Me.tpInfoSerialReport = New System.Windows.Forms.TabPage()
        Me.lblInfoSerialReportInstructions = New System.Windows.Forms.Label()
        Me.btnInfoSerialReport = New System.Windows.Forms.Button()
        Me.btnInfoSerialReportNext = New System.Windows.Forms.Button()
        Me.btnSerialReportPrevious = New System.Windows.Forms.Button()
        Me.tpInfoApplicatorReport = New System.Windows.Forms.TabPage()
        Me.lblInfoApplicatorReportInstructions = New System.Windows.Forms.Label()
        Me.btnInfoApplicatorReport = New System.Windows.Forms.Button()
        Me.btnInfoApplicatorReportNext = New System.Windows.Forms.Button()
        Me.btnInfoApplicatorReportPrevious = New System.Windows.Forms.Button()
        Me.tpInfoFontsReport = New System.Windows.Forms.TabPage()
        Me.btnInfoFontsReportNext = New System.Windows.Forms.Button()
        Me.lblInfoFontsReportInstructions = New System.Windows.Forms.Label()
        Me.btnInfoFontsReport = New System.Windows.Forms.Button()
        Me.btnInfoFontsReportPrevious = New System.Windows.Forms.Button()
        Me.tpInfoSystemReport = New System.Windows.Forms.TabPage()
        Me.btnInfoSystemReportPrevious = New System.Windows.Forms.Button()
        Me.lblInfoSystemReportInstructions = New System.Windows.Forms.Label()
        Me.btnInfoSystemReport = New System.Windows.Forms.Button()
        Me.btnInfoHelpLink = New System.Windows.Forms.Button()
        Me.lblInfoTitle = New System.Windows.Forms.Label()
        Me.btnLanguageSubmit = New System.Windows.Forms.Button()
        Me.lblUserArea = New System.Windows.Forms.Label()
        Me.btnUserArea = New System.Windows.Forms.Button()
        Me.scpUserArea = New System.Windows.Forms.SplitContainer()
        Me.PanelUserAreaUserLabels = New System.Windows.Forms.Panel()
        Me.btnUserAreaUserLabelsHelpLink = New System.Windows.Forms.Button()
        Me.lblUserAreaUserLabels = New System.Windows.Forms.Label()
        Me.PanelUserAreaUserSetups = New System.Windows.Forms.Panel()
        Me.btnUserAreaUserSetupsHelpLink = New System.Windows.Forms.Button()
        Me.lblUserAreaUserSetups = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PanelLanguage = New System.Windows.Forms.Panel()
        Me.lblLanguageUnitsOfMeasureInfo = New System.Windows.Forms.Label()
        Me.ssConfigUtility = New System.Windows.Forms.StatusStrip()
        Me.sstlPrtModel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.sstlConnectivity = New System.Windows.Forms.ToolStripStatusLabel()
        Me.sstlSpacer = New System.Windows.Forms.ToolStripStatusLabel()
        Me.sstlDateTime = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblHome = New System.Windows.Forms.Label()
        Me.scpTools = New System.Windows.Forms.SplitContainer()
        Me.PanelToolsCalibrate = New System.Windows.Forms.Panel()
        Me.lblToolsCalibrateCalibrateSensors = New System.Windows.Forms.Label()
        Me.lblToolsCalibrateCalibratePaper = New System.Windows.Forms.Label()
        Me.btnToolsCalibrateCalibrateSensors = New System.Windows.Forms.Button()
        Me.btnToolsCalibrateCalibratePaper = New System.Windows.Forms.Button()
        Me.scpTest = New System.Windows.Forms.SplitContainer()
        Me.PanelTestDiagnostics = New System.Windows.Forms.Panel()
        Me.dgvTestDiagnosticsSensorReadings = New System.Windows.Forms.DataGridView()
        Me.Sensor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Value = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PanelTestTestLabels = New System.Windows.Forms.Panel()
        Me.btnTestTestLabelsPrintTestLabel = New System.Windows.Forms.Button()
        Me.btnConnectivity = New System.Windows.Forms.Button()
        Me.PanelDashBoard.SuspendLayout()
        Me.gbDashboardPrinterInfo.SuspendLayout()
        Me.gbDashBoardSecurityKey.SuspendLayout()
        Me.gbDashBoardInstalledOptions.SuspendLayout()
        Me.gbDashBoardPrtFirmwareInfo.SuspendLayout()
        Me.PanelDashBoardMenuDisplay.SuspendLayout()
        CType(Me.pbDashboardErrors, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbDashboardWarnings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.scpAdvanced.Panel1.SuspendLayout()
        Me.scpAdvanced.Panel2.SuspendLayout()
        Me.scpAdvanced.SuspendLayout()
        Me.PanelAdvancedCommunications.SuspendLayout()
        Me.tcAdvancedCommunications.SuspendLayout()
        Me.tpAdvancedCommunicationsEthernet.SuspendLayout()
        Me.PanelAdvCommEthernetDNSAuto.SuspendLayout()
        Me.PanelAdvCommEthernetDHCP.SuspendLayout()
        Me.tpAdvancedCommunicationsSerial.SuspendLayout()
        Me.tpAdvancedCommunicationsWireless.SuspendLayout()
        CType(Me.pbAdvCommWirelessSignalSecurity, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelAdvCommWirelessSecurityKey.SuspendLayout()
        CType(Me.pbAdvCommWirelessSecurityKeysEqual, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelAdvCommWirelessWPAENTUserPass.SuspendLayout()
        CType(Me.pbAdvCommWirelessSignalStrenth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbAdvCommWirelessDHCP.SuspendLayout()
        Me.gbAdvCommWirelessInfrastruture.SuspendLayout()
        Me.tpAdvancedCommunicationsGeneral.SuspendLayout()
        Me.gbAdvCommGeneralServices.SuspendLayout()
        CType(Me.nudAdvCommGeneralHostIOTimeout, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelAdvancedPrinter.SuspendLayout()
        Me.tcAdvancedPrinter.SuspendLayout()
        Me.tpAdvancedPrinterPresentation.SuspendLayout()
        CType(Me.pbAdvPrinterPresentationAutoPresentDist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAdvPrinterPresentationPresentTimeout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAdvPrinterPresentationLabelPresentDistance, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpAdvancedPrinterAuto.SuspendLayout()
        Me.tpAdvancedPrinterSpeed.SuspendLayout()
        CType(Me.pbAdvPrinterSpeedFeedSpeedAuto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbAdvPrinterSpeedReverseSpeedAuto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbAdvPrinterSpeedPrintSpeedAuto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpAdvancedPrinterAlarms.SuspendLayout()
        Me.tpAdvancedPrinterOptions.SuspendLayout()
        CType(Me.nudAdvPrinterOptionsCutByCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAdvPrinterOptionsRewinderTensionAdj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAdvPrinterOptionsCutDistanceAdj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAdvPrinterOptionsPresentDistanceAdj, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpAdvancedPrinterOptions2.SuspendLayout()
        Me.PanelAdvPrinterOptions21to4.SuspendLayout()
        Me.PanelAdvPrinterOptions25to8.SuspendLayout()
        CType(Me.nudAdvPrinterOptions2ApplicatorPulseWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAdvPrinterOptions2ApplicatorSlewSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpAdvancedPrinterSetDefaults.SuspendLayout()
        Me.PanelAdvancedPrintMedia.SuspendLayout()
        Me.tcAdvancedPrintMedia.SuspendLayout()
        Me.tpAdvPrintMediaMediaSettings.SuspendLayout()
        CType(Me.pbAdvPrintMediaAutoRibbonMode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbAdvPrintMediaAutoPaperSensorType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpAdvPrintMediaMediaSettings2.SuspendLayout()
        CType(Me.nudAdvPrintMediaGapMarkNoise, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAdvPrintMediaGapMarkOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbAdvPrintMediaAutoHeadPressure, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbAdvPrintMediaAutoRibbonTensionRear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbAdvPrintMediaAutoRibbonTensionFront, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbAdvPrintMediaAutoRewinderTension, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbAdvPrintMediaAutoHeatBalance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbAdvPrintMediaAutoHeat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAdvPrintMediaRibbonTensionRear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAdvPrintMediaRibbonTensionFront, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAdvPrintMediaRewinderTension, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAdvPrintMediaHeat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAdvPrintMediaRibbonLowDiameter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAdvPrintMediaHeadPressure, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAdvPrintMediaHeatBalance, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelAdvancedAdjustments.SuspendLayout()
        Me.tcAdvAdjustments.SuspendLayout()
        Me.tpAdvancedPrintAdjustments.SuspendLayout()
        CType(Me.nudAdvAdjustmentsHorizontalAdj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAdvAdjustmentsVerticalAdj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbAdvAdjustmentsPrintSharpness, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbAdvAdjustmentsPrintDarkness, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpAdvancedAdjustmentsMediaAdjustments.SuspendLayout()
        CType(Me.nudAdvAdjustmentsPresentDistanceAdj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAdvAdjustmentsRibbonTensionFrontAdj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAdvAdjustmentsRibbonTensionRearAdj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAdvAdjustmentsRewinderTensionAdj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAdvAdjustmentsCutDistanceAdj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAdvAdjustmentsHeadPressureAdj, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelAdvancedPageDefaults.SuspendLayout()
        Me.tcAdvPageDefaults.SuspendLayout()
        Me.tpAdvPageDefaultsMediaSizeSettings.SuspendLayout()
        Me.PanelAdvPageFormatRasterMode.SuspendLayout()
        CType(Me.pbAdvPageDefaultsOrientation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAdvPageFormatPrintWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAdvPageFormatPrintLength, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAdvPageFormatHorizontalOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAdvPageFormatVerticalOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpAdvPageDefaultsFontSettings.SuspendLayout()
        CType(Me.nudAdvPageFormatPitch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAdvPageFormatPointSize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.scpBasic.Panel1.SuspendLayout()
        Me.scpBasic.Panel2.SuspendLayout()
        Me.scpBasic.SuspendLayout()
        Me.PanelBasicPrintMedia.SuspendLayout()
        Me.tcBasicMedia.SuspendLayout()
        Me.tpBasicMediaSelectMediaID.SuspendLayout()
        Me.tpBasicMediaUserMedia.SuspendLayout()
        Me.tpBasicMediaSelectType.SuspendLayout()
        CType(Me.pbBasicPrintMediaAutoMediaType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbBasicPrintMediaAutoRibbonType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbBasicPrintMediaAutoRibbonMode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbBasicPrintMediaAutoPaperSensorType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelBasicPrinter.SuspendLayout()
        CType(Me.nudBasicPrinterCutByCount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelBasicPrintAdjust.SuspendLayout()
        CType(Me.nudBasicPrintAdjustHorizontalAdj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudBasicPrintAdjustVerticalAdj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbBasicPrintAdjustSharpness, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbBasicPrintAdjustDarkness, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbBackgroundImg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tsConfigUtility.SuspendLayout()
        Me.PanelToolsMaintenance.SuspendLayout()
        CType(Me.nudToolsMaintenanceMaintAlarmDist, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbToolsMaintenanceOdometers.SuspendLayout()
        Me.PanelToolsDateTime.SuspendLayout()
        Me.tcToolsDateTime.SuspendLayout()
        Me.tpToolsDateTime.SuspendLayout()
        Me.tpToolsTimeZone.SuspendLayout()
        Me.PanelToolsSecurity.SuspendLayout()
        CType(Me.pbToolsSecurityPasswordCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTestTestLabelsCount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTestTestoptions.SuspendLayout()
        Me.tcTestTestOptions.SuspendLayout()
        Me.tpTestTestOptionsCutter.SuspendLayout()
        Me.gbTestTestOptionsTestResultsCutter.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpTestTestOptionsPresentSensor.SuspendLayout()
        Me.gbTestTestOptionsTestResultsPresentSensor.SuspendLayout()
        Me.tpTestTestOptionsRewinder.SuspendLayout()
        Me.gbTestTestOptionsTestResultsRewinder.SuspendLayout()
        Me.tpTestTestOptionsRibbonAssembly.SuspendLayout()
        Me.gbTestTestOptionsTestResultsRibbonAsm.SuspendLayout()
        Me.PanelTestTestApplicator.SuspendLayout()
        Me.tcTestTestApplicator.SuspendLayout()
        Me.tpTestTestApplicatorTestApplicator.SuspendLayout()
        Me.tpTestTestApplicatorIOConfig.SuspendLayout()
        Me.tpTestTestApplicatorWriteMode.SuspendLayout()
        Me.scpInfo.Panel2.SuspendLayout()
        Me.scpInfo.SuspendLayout()
        Me.PanelInfoPrinterInfo.SuspendLayout()
        Me.tcInfo.SuspendLayout()
        Me.tpInfoSystemInfo.SuspendLayout()
        Me.tpInfoSettingsReport.SuspendLayout()
        Me.tpInfoNetworkReport.SuspendLayout()
        Me.tpInfoSerialReport.SuspendLayout()
        Me.tpInfoApplicatorReport.SuspendLayout()
        Me.tpInfoFontsReport.SuspendLayout()
        Me.tpInfoSystemReport.SuspendLayout()
        Me.scpUserArea.Panel2.SuspendLayout()
        Me.scpUserArea.SuspendLayout()
        Me.PanelUserAreaUserLabels.SuspendLayout()
        Me.PanelUserAreaUserSetups.SuspendLayout()
        Me.PanelLanguage.SuspendLayout()
        Me.ssConfigUtility.SuspendLayout()
        Me.scpTools.Panel1.SuspendLayout()
        Me.scpTools.Panel2.SuspendLayout()
        Me.scpTools.SuspendLayout()
        Me.PanelToolsCalibrate.SuspendLayout()
        Me.scpTest.Panel1.SuspendLayout()
        Me.scpTest.Panel2.SuspendLayout()
        Me.scpTest.SuspendLayout()
        Me.PanelTestDiagnostics.SuspendLayout()
        CType(Me.dgvTestDiagnosticsSensorReadings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTestTestLabels.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelDashBoard
        '
        Me.PanelDashBoard.BackColor = System.Drawing.Color.White
        Me.PanelDashBoard.Controls.Add(Me.gbDashboardPrinterInfo)
        Me.PanelDashBoard.Controls.Add(Me.gbDashBoardSecurityKey)
        Me.PanelDashBoard.Controls.Add(Me.gbDashBoardInstalledOptions)
        Me.PanelDashBoard.Controls.Add(Me.gbDashBoardPrtFirmwareInfo)
        Me.PanelDashBoard.Controls.Add(Me.btnDashboardUpdateStatus)
        Me.PanelDashBoard.Controls.Add(Me.PanelDashBoardMenuDisplay)
        resources.ApplyResources(Me.PanelDashBoard, "PanelDashBoard")
        Me.PanelDashBoard.Name = "PanelDashBoard"
        '
        'gbDashboardPrinterInfo
        '
        Me.gbDashboardPrinterInfo.Controls.Add(Me.lblDashBoardInfoPrintersDateTime)
        Me.gbDashboardPrinterInfo.Controls.Add(Me.lblDashBoardInfoPrintersDateTimeData)
        Me.gbDashboardPrinterInfo.Controls.Add(Me.lblDashBoardInfoPrintheadModelLabel)
        Me.gbDashboardPrinterInfo.Controls.Add(Me.lblDashBoardInfoPrintheadModelData)
        Me.gbDashboardPrinterInfo.Controls.Add(Me.lblDashBoardInfoPrintheadSerialNumberLabel)
        Me.gbDashboardPrinterInfo.Controls.Add(Me.lblDashBoardInfoSerialNumberLabel)
        Me.gbDashboardPrinterInfo.Controls.Add(Me.lblDashBoardInfoPrinterModelLabel)
        Me.gbDashboardPrinterInfo.Controls.Add(Me.lblDashBoardInfoPrinterModelData)
        Me.gbDashboardPrinterInfo.Controls.Add(Me.lblDashBoardInfoSerialNumberData)
        Me.gbDashboardPrinterInfo.Controls.Add(Me.lblDashBoardInfoPrintheadSerialNumberData)
        resources.ApplyResources(Me.gbDashboardPrinterInfo, "gbDashboardPrinterInfo")
        Me.gbDashboardPrinterInfo.Name = "gbDashboardPrinterInfo"
        Me.gbDashboardPrinterInfo.TabStop = False
        '
        'lblDashBoardInfoPrintersDateTime
        '
        resources.ApplyResources(Me.lblDashBoardInfoPrintersDateTime, "lblDashBoardInfoPrintersDateTime")
        Me.lblDashBoardInfoPrintersDateTime.Name = "lblDashBoardInfoPrintersDateTime"
        '
        'lblDashBoardInfoPrintersDateTimeData
        '
        resources.ApplyResources(Me.lblDashBoardInfoPrintersDateTimeData, "lblDashBoardInfoPrintersDateTimeData")
        Me.lblDashBoardInfoPrintersDateTimeData.Name = "lblDashBoardInfoPrintersDateTimeData"
        '
        'lblDashBoardInfoPrintheadModelLabel
        '
        resources.ApplyResources(Me.lblDashBoardInfoPrintheadModelLabel, "lblDashBoardInfoPrintheadModelLabel")
        Me.lblDashBoardInfoPrintheadModelLabel.Name = "lblDashBoardInfoPrintheadModelLabel"
        '
        'lblDashBoardInfoPrintheadModelData
        '
        resources.ApplyResources(Me.lblDashBoardInfoPrintheadModelData, "lblDashBoardInfoPrintheadModelData")
        Me.lblDashBoardInfoPrintheadModelData.Name = "lblDashBoardInfoPrintheadModelData"
        '
        'lblDashBoardInfoPrintheadSerialNumberLabel
        '
        resources.ApplyResources(Me.lblDashBoardInfoPrintheadSerialNumberLabel, "lblDashBoardInfoPrintheadSerialNumberLabel")
        Me.lblDashBoardInfoPrintheadSerialNumberLabel.Name = "lblDashBoardInfoPrintheadSerialNumberLabel"
        '
        'lblDashBoardInfoSerialNumberLabel
        '
        resources.ApplyResources(Me.lblDashBoardInfoSerialNumberLabel, "lblDashBoardInfoSerialNumberLabel")
        Me.lblDashBoardInfoSerialNumberLabel.Name = "lblDashBoardInfoSerialNumberLabel"
        '
        'lblDashBoardInfoPrinterModelLabel
        '
        resources.ApplyResources(Me.lblDashBoardInfoPrinterModelLabel, "lblDashBoardInfoPrinterModelLabel")
        Me.lblDashBoardInfoPrinterModelLabel.Name = "lblDashBoardInfoPrinterModelLabel"
        '
        'lblDashBoardInfoPrinterModelData
        '
        resources.ApplyResources(Me.lblDashBoardInfoPrinterModelData, "lblDashBoardInfoPrinterModelData")
        Me.lblDashBoardInfoPrinterModelData.Name = "lblDashBoardInfoPrinterModelData"
        '
        'lblDashBoardInfoSerialNumberData
        '
        resources.ApplyResources(Me.lblDashBoardInfoSerialNumberData, "lblDashBoardInfoSerialNumberData")
        Me.lblDashBoardInfoSerialNumberData.Name = "lblDashBoardInfoSerialNumberData"
        '
        'lblDashBoardInfoPrintheadSerialNumberData
        '
        resources.ApplyResources(Me.lblDashBoardInfoPrintheadSerialNumberData, "lblDashBoardInfoPrintheadSerialNumberData")
        Me.lblDashBoardInfoPrintheadSerialNumberData.Name = "lblDashBoardInfoPrintheadSerialNumberData"
        '
        'gbDashBoardSecurityKey
        '
        Me.gbDashBoardSecurityKey.Controls.Add(Me.lblDashBoardInfoSecurityKey)
        resources.ApplyResources(Me.gbDashBoardSecurityKey, "gbDashBoardSecurityKey")
        Me.gbDashBoardSecurityKey.Name = "gbDashBoardSecurityKey"
        Me.gbDashBoardSecurityKey.TabStop = False
        '
        'lblDashBoardInfoSecurityKey
        '
        resources.ApplyResources(Me.lblDashBoardInfoSecurityKey, "lblDashBoardInfoSecurityKey")
        Me.lblDashBoardInfoSecurityKey.Name = "lblDashBoardInfoSecurityKey"
        '
        'gbDashBoardInstalledOptions
        '
        Me.gbDashBoardInstalledOptions.Controls.Add(Me.lblDashboardOptionsInstalledOptions)
        Me.gbDashBoardInstalledOptions.Controls.Add(Me.lblDashBoardInfoDetectedOptions)
        resources.ApplyResources(Me.gbDashBoardInstalledOptions, "gbDashBoardInstalledOptions")
        Me.gbDashBoardInstalledOptions.Name = "gbDashBoardInstalledOptions"
        Me.gbDashBoardInstalledOptions.TabStop = False
        '
        'lblDashboardOptionsInstalledOptions
        '
        resources.ApplyResources(Me.lblDashboardOptionsInstalledOptions, "lblDashboardOptionsInstalledOptions")
        Me.lblDashboardOptionsInstalledOptions.Name = "lblDashboardOptionsInstalledOptions"
        '
        'lblDashBoardInfoDetectedOptions
        '
        resources.ApplyResources(Me.lblDashBoardInfoDetectedOptions, "lblDashBoardInfoDetectedOptions")
        Me.lblDashBoardInfoDetectedOptions.Name = "lblDashBoardInfoDetectedOptions"
        '
        'gbDashBoardPrtFirmwareInfo
        '
        Me.gbDashBoardPrtFirmwareInfo.Controls.Add(Me.lblDashBoardInfoFlashSizeLabel)
        Me.gbDashBoardPrtFirmwareInfo.Controls.Add(Me.lblDashBoardInfoFlashSizeData)
        Me.gbDashBoardPrtFirmwareInfo.Controls.Add(Me.lblDashBoardInfoRAMSizeData)
        Me.gbDashBoardPrtFirmwareInfo.Controls.Add(Me.lblDashBoardInfoRAMSizeLabel)
        Me.gbDashBoardPrtFirmwareInfo.Controls.Add(Me.lblDashBoardInfoRIBVersionLabel)
        Me.gbDashBoardPrtFirmwareInfo.Controls.Add(Me.lblDashBoardInfoBootVersionLabel)
        Me.gbDashBoardPrtFirmwareInfo.Controls.Add(Me.lblDashBoardInfoFirmwareVersionLabel)
        Me.gbDashBoardPrtFirmwareInfo.Controls.Add(Me.lblDashBoardInfoSoftwareVersionLabel)
        Me.gbDashBoardPrtFirmwareInfo.Controls.Add(Me.lblDashBoardInfoSoftwareVersionData)
        Me.gbDashBoardPrtFirmwareInfo.Controls.Add(Me.lblDashBoardInfoFirmwareVersionData)
        Me.gbDashBoardPrtFirmwareInfo.Controls.Add(Me.lblDashBoardInfoRIBVersionData)
        Me.gbDashBoardPrtFirmwareInfo.Controls.Add(Me.lblDashBoardInfoBootVersionData)
        resources.ApplyResources(Me.gbDashBoardPrtFirmwareInfo, "gbDashBoardPrtFirmwareInfo")
        Me.gbDashBoardPrtFirmwareInfo.Name = "gbDashBoardPrtFirmwareInfo"
        Me.gbDashBoardPrtFirmwareInfo.TabStop = False
        '
        'lblDashBoardInfoFlashSizeLabel
        '
        resources.ApplyResources(Me.lblDashBoardInfoFlashSizeLabel, "lblDashBoardInfoFlashSizeLabel")
        Me.lblDashBoardInfoFlashSizeLabel.Name = "lblDashBoardInfoFlashSizeLabel"
        '
        'lblDashBoardInfoFlashSizeData
        '
        resources.ApplyResources(Me.lblDashBoardInfoFlashSizeData, "lblDashBoardInfoFlashSizeData")
        Me.lblDashBoardInfoFlashSizeData.Name = "lblDashBoardInfoFlashSizeData"
        '
        'lblDashBoardInfoRAMSizeData
        '
        resources.ApplyResources(Me.lblDashBoardInfoRAMSizeData, "lblDashBoardInfoRAMSizeData")
        Me.lblDashBoardInfoRAMSizeData.Name = "lblDashBoardInfoRAMSizeData"
        '
        'lblDashBoardInfoRAMSizeLabel
        '
        resources.ApplyResources(Me.lblDashBoardInfoRAMSizeLabel, "lblDashBoardInfoRAMSizeLabel")
        Me.lblDashBoardInfoRAMSizeLabel.Name = "lblDashBoardInfoRAMSizeLabel"
        '
        'lblDashBoardInfoRIBVersionLabel
        '
        resources.ApplyResources(Me.lblDashBoardInfoRIBVersionLabel, "lblDashBoardInfoRIBVersionLabel")
        Me.lblDashBoardInfoRIBVersionLabel.Name = "lblDashBoardInfoRIBVersionLabel"
        '
        'lblDashBoardInfoBootVersionLabel
        '
        resources.ApplyResources(Me.lblDashBoardInfoBootVersionLabel, "lblDashBoardInfoBootVersionLabel")
        Me.lblDashBoardInfoBootVersionLabel.Name = "lblDashBoardInfoBootVersionLabel"
        '
        'lblDashBoardInfoFirmwareVersionLabel
        '
        resources.ApplyResources(Me.lblDashBoardInfoFirmwareVersionLabel, "lblDashBoardInfoFirmwareVersionLabel")
        Me.lblDashBoardInfoFirmwareVersionLabel.Name = "lblDashBoardInfoFirmwareVersionLabel"
        '
        'lblDashBoardInfoSoftwareVersionLabel
        '
        resources.ApplyResources(Me.lblDashBoardInfoSoftwareVersionLabel, "lblDashBoardInfoSoftwareVersionLabel")
        Me.lblDashBoardInfoSoftwareVersionLabel.Name = "lblDashBoardInfoSoftwareVersionLabel"
        '
        'lblDashBoardInfoSoftwareVersionData
        '
        resources.ApplyResources(Me.lblDashBoardInfoSoftwareVersionData, "lblDashBoardInfoSoftwareVersionData")
        Me.lblDashBoardInfoSoftwareVersionData.Name = "lblDashBoardInfoSoftwareVersionData"
        '
        'lblDashBoardInfoFirmwareVersionData
        '
        resources.ApplyResources(Me.lblDashBoardInfoFirmwareVersionData, "lblDashBoardInfoFirmwareVersionData")
        Me.lblDashBoardInfoFirmwareVersionData.Name = "lblDashBoardInfoFirmwareVersionData"
        '
        'lblDashBoardInfoRIBVersionData
        '
        resources.ApplyResources(Me.lblDashBoardInfoRIBVersionData, "lblDashBoardInfoRIBVersionData")
        Me.lblDashBoardInfoRIBVersionData.Name = "lblDashBoardInfoRIBVersionData"
        '
        'lblDashBoardInfoBootVersionData
        '
        resources.ApplyResources(Me.lblDashBoardInfoBootVersionData, "lblDashBoardInfoBootVersionData")
        Me.lblDashBoardInfoBootVersionData.Name = "lblDashBoardInfoBootVersionData"
        '
        'btnDashboardUpdateStatus
        '
        resources.ApplyResources(Me.btnDashboardUpdateStatus, "btnDashboardUpdateStatus")
        Me.btnDashboardUpdateStatus.BackColor = System.Drawing.Color.Transparent
        Me.btnDashboardUpdateStatus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDashboardUpdateStatus.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnDashboardUpdateStatus.FlatAppearance.BorderSize = 0
        Me.btnDashboardUpdateStatus.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnDashboardUpdateStatus.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnDashboardUpdateStatus.Image = My.Resources.Resources.DashBoard_Refresh_down
        Me.btnDashboardUpdateStatus.Name = "btnDashboardUpdateStatus"
        Me.ToolTip1.SetToolTip(Me.btnDashboardUpdateStatus, resources.GetString("btnDashboardUpdateStatus.ToolTip"))
        Me.btnDashboardUpdateStatus.UseVisualStyleBackColor = False
        '
        'PanelDashBoardMenuDisplay
        '
        Me.PanelDashBoardMenuDisplay.BackColor = System.Drawing.Color.Transparent
        Me.PanelDashBoardMenuDisplay.BackgroundImage = My.Resources.Resources.ConfigUtil_MenuDisplay
        resources.ApplyResources(Me.PanelDashBoardMenuDisplay, "PanelDashBoardMenuDisplay")
        Me.PanelDashBoardMenuDisplay.Controls.Add(Me.btnDashboardInfo)
        Me.PanelDashBoardMenuDisplay.Controls.Add(Me.btnDashboardRebootPrinter)
        Me.PanelDashBoardMenuDisplay.Controls.Add(Me.btnDashboardFormFeed)
        Me.PanelDashBoardMenuDisplay.Controls.Add(Me.pbDashboardErrors)
        Me.PanelDashBoardMenuDisplay.Controls.Add(Me.lblDashBoardSystemWarningLabel)
        Me.PanelDashBoardMenuDisplay.Controls.Add(Me.pbDashboardWarnings)
        Me.PanelDashBoardMenuDisplay.Controls.Add(Me.lblDashBoardSystemWarningData)
        Me.PanelDashBoardMenuDisplay.Controls.Add(Me.lblDashBoardSystemPrintheadOdometerLabel)
        Me.PanelDashBoardMenuDisplay.Controls.Add(Me.lblDashBoardSystemErrorData)
        Me.PanelDashBoardMenuDisplay.Controls.Add(Me.lblDashBoardSystemPrintheadOdometerData)
        Me.PanelDashBoardMenuDisplay.Controls.Add(Me.lblDashBoardSystemOdometerData)
        Me.PanelDashBoardMenuDisplay.Controls.Add(Me.lblDashBoardSystemPaperLevelData)
        Me.PanelDashBoardMenuDisplay.Controls.Add(Me.lblDashBoardSystemRibbonLevelData)
        Me.PanelDashBoardMenuDisplay.Controls.Add(Me.lblDashBoardSystemStatusData)
        Me.PanelDashBoardMenuDisplay.Controls.Add(Me.lblDashBoardSystemErrorLabel)
        Me.PanelDashBoardMenuDisplay.Controls.Add(Me.lblDashBoardSystemOdometerLabel)
        Me.PanelDashBoardMenuDisplay.Controls.Add(Me.lblDashBoardSystemStatusLabel)
        Me.PanelDashBoardMenuDisplay.Controls.Add(Me.lblDashBoardSystemRibbonLevelLabel)
        Me.PanelDashBoardMenuDisplay.Controls.Add(Me.lblDashBoardSystemPaperLevelLabel)
        Me.PanelDashBoardMenuDisplay.Name = "PanelDashBoardMenuDisplay"
        '
        'btnDashboardInfo
        '
        Me.btnDashboardInfo.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnDashboardInfo, "btnDashboardInfo")
        Me.btnDashboardInfo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDashboardInfo.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnDashboardInfo.FlatAppearance.BorderSize = 0
        Me.btnDashboardInfo.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.btnDashboardInfo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnDashboardInfo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnDashboardInfo.Image = My.Resources.Resources.InfoBlue
        Me.btnDashboardInfo.Name = "btnDashboardInfo"
        Me.ToolTip1.SetToolTip(Me.btnDashboardInfo, resources.GetString("btnDashboardInfo.ToolTip"))
        Me.btnDashboardInfo.UseVisualStyleBackColor = True
        '
        'btnDashboardRebootPrinter
        '
        Me.btnDashboardRebootPrinter.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnDashboardRebootPrinter, "btnDashboardRebootPrinter")
        Me.btnDashboardRebootPrinter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDashboardRebootPrinter.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnDashboardRebootPrinter.FlatAppearance.BorderSize = 0
        Me.btnDashboardRebootPrinter.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.btnDashboardRebootPrinter.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnDashboardRebootPrinter.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnDashboardRebootPrinter.Image = My.Resources.Resources.Restart
        Me.btnDashboardRebootPrinter.Name = "btnDashboardRebootPrinter"
        Me.ToolTip1.SetToolTip(Me.btnDashboardRebootPrinter, resources.GetString("btnDashboardRebootPrinter.ToolTip"))
        Me.btnDashboardRebootPrinter.UseVisualStyleBackColor = True
        '
        'btnDashboardFormFeed
        '
        Me.btnDashboardFormFeed.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.btnDashboardFormFeed, "btnDashboardFormFeed")
        Me.btnDashboardFormFeed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDashboardFormFeed.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnDashboardFormFeed.FlatAppearance.BorderSize = 0
        Me.btnDashboardFormFeed.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.btnDashboardFormFeed.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnDashboardFormFeed.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnDashboardFormFeed.Image = My.Resources.Resources.Feed
        Me.btnDashboardFormFeed.Name = "btnDashboardFormFeed"
        Me.ToolTip1.SetToolTip(Me.btnDashboardFormFeed, resources.GetString("btnDashboardFormFeed.ToolTip"))
        Me.btnDashboardFormFeed.UseVisualStyleBackColor = True
        '
        'pbDashboardErrors
        '
        Me.pbDashboardErrors.BackColor = System.Drawing.Color.Transparent
        Me.pbDashboardErrors.BackgroundImage = My.Resources.Resources.InfoRed2
        resources.ApplyResources(Me.pbDashboardErrors, "pbDashboardErrors")
        Me.pbDashboardErrors.Name = "pbDashboardErrors"
        Me.pbDashboardErrors.TabStop = False
        '
        'lblDashBoardSystemWarningLabel
        '
        Me.lblDashBoardSystemWarningLabel.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lblDashBoardSystemWarningLabel, "lblDashBoardSystemWarningLabel")
        Me.lblDashBoardSystemWarningLabel.ForeColor = System.Drawing.Color.White
        Me.lblDashBoardSystemWarningLabel.Name = "lblDashBoardSystemWarningLabel"
        '
        'pbDashboardWarnings
        '
        Me.pbDashboardWarnings.BackColor = System.Drawing.Color.Transparent
        Me.pbDashboardWarnings.BackgroundImage = My.Resources.Resources.InfoYellow
        resources.ApplyResources(Me.pbDashboardWarnings, "pbDashboardWarnings")
        Me.pbDashboardWarnings.Name = "pbDashboardWarnings"
        Me.pbDashboardWarnings.TabStop = False
        '
        'lblDashBoardSystemWarningData
        '
        Me.lblDashBoardSystemWarningData.BackColor = System.Drawing.Color.Transparent
        Me.lblDashBoardSystemWarningData.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.lblDashBoardSystemWarningData, "lblDashBoardSystemWarningData")
        Me.lblDashBoardSystemWarningData.Name = "lblDashBoardSystemWarningData"
        '
        'lblDashBoardSystemPrintheadOdometerLabel
        '
        Me.lblDashBoardSystemPrintheadOdometerLabel.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lblDashBoardSystemPrintheadOdometerLabel, "lblDashBoardSystemPrintheadOdometerLabel")
        Me.lblDashBoardSystemPrintheadOdometerLabel.ForeColor = System.Drawing.Color.White
        Me.lblDashBoardSystemPrintheadOdometerLabel.Name = "lblDashBoardSystemPrintheadOdometerLabel"
        '
        'lblDashBoardSystemErrorData
        '
        Me.lblDashBoardSystemErrorData.BackColor = System.Drawing.Color.Transparent
        Me.lblDashBoardSystemErrorData.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.lblDashBoardSystemErrorData, "lblDashBoardSystemErrorData")
        Me.lblDashBoardSystemErrorData.Name = "lblDashBoardSystemErrorData"
        '
        'lblDashBoardSystemPrintheadOdometerData
        '
        Me.lblDashBoardSystemPrintheadOdometerData.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lblDashBoardSystemPrintheadOdometerData, "lblDashBoardSystemPrintheadOdometerData")
        Me.lblDashBoardSystemPrintheadOdometerData.ForeColor = System.Drawing.Color.White
        Me.lblDashBoardSystemPrintheadOdometerData.Name = "lblDashBoardSystemPrintheadOdometerData"
        '
        'lblDashBoardSystemOdometerData
        '
        Me.lblDashBoardSystemOdometerData.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lblDashBoardSystemOdometerData, "lblDashBoardSystemOdometerData")
        Me.lblDashBoardSystemOdometerData.ForeColor = System.Drawing.Color.White
        Me.lblDashBoardSystemOdometerData.Name = "lblDashBoardSystemOdometerData"
        '
        'lblDashBoardSystemPaperLevelData
        '
        Me.lblDashBoardSystemPaperLevelData.BackColor = System.Drawing.Color.Transparent
        Me.lblDashBoardSystemPaperLevelData.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.lblDashBoardSystemPaperLevelData, "lblDashBoardSystemPaperLevelData")
        Me.lblDashBoardSystemPaperLevelData.Name = "lblDashBoardSystemPaperLevelData"
        '
        'lblDashBoardSystemRibbonLevelData
        '
        Me.lblDashBoardSystemRibbonLevelData.BackColor = System.Drawing.Color.Transparent
        Me.lblDashBoardSystemRibbonLevelData.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.lblDashBoardSystemRibbonLevelData, "lblDashBoardSystemRibbonLevelData")
        Me.lblDashBoardSystemRibbonLevelData.Name = "lblDashBoardSystemRibbonLevelData"
        '
        'lblDashBoardSystemStatusData
        '
        Me.lblDashBoardSystemStatusData.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lblDashBoardSystemStatusData, "lblDashBoardSystemStatusData")
        Me.lblDashBoardSystemStatusData.ForeColor = System.Drawing.Color.White
        Me.lblDashBoardSystemStatusData.Name = "lblDashBoardSystemStatusData"
        '
        'lblDashBoardSystemErrorLabel
        '
        Me.lblDashBoardSystemErrorLabel.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lblDashBoardSystemErrorLabel, "lblDashBoardSystemErrorLabel")
        Me.lblDashBoardSystemErrorLabel.ForeColor = System.Drawing.Color.White
        Me.lblDashBoardSystemErrorLabel.Name = "lblDashBoardSystemErrorLabel"
        '
        'lblDashBoardSystemOdometerLabel
        '
        Me.lblDashBoardSystemOdometerLabel.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lblDashBoardSystemOdometerLabel, "lblDashBoardSystemOdometerLabel")
        Me.lblDashBoardSystemOdometerLabel.ForeColor = System.Drawing.Color.White
        Me.lblDashBoardSystemOdometerLabel.Name = "lblDashBoardSystemOdometerLabel"
        '
        'lblDashBoardSystemStatusLabel
        '
        Me.lblDashBoardSystemStatusLabel.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lblDashBoardSystemStatusLabel, "lblDashBoardSystemStatusLabel")
        Me.lblDashBoardSystemStatusLabel.ForeColor = System.Drawing.Color.White
        Me.lblDashBoardSystemStatusLabel.Name = "lblDashBoardSystemStatusLabel"
        '
        'lblDashBoardSystemRibbonLevelLabel
        '
        Me.lblDashBoardSystemRibbonLevelLabel.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lblDashBoardSystemRibbonLevelLabel, "lblDashBoardSystemRibbonLevelLabel")
        Me.lblDashBoardSystemRibbonLevelLabel.ForeColor = System.Drawing.Color.White
        Me.lblDashBoardSystemRibbonLevelLabel.Name = "lblDashBoardSystemRibbonLevelLabel"
        '
        'lblDashBoardSystemPaperLevelLabel
        '
        Me.lblDashBoardSystemPaperLevelLabel.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lblDashBoardSystemPaperLevelLabel, "lblDashBoardSystemPaperLevelLabel")
        Me.lblDashBoardSystemPaperLevelLabel.ForeColor = System.Drawing.Color.White
        Me.lblDashBoardSystemPaperLevelLabel.Name = "lblDashBoardSystemPaperLevelLabel"
        '
        'lblLastUpdateResult
        '
        Me.lblLastUpdateResult.BackColor = System.Drawing.Color.Transparent
        Me.lblLastUpdateResult.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.lblLastUpdateResult, "lblLastUpdateResult")
        Me.lblLastUpdateResult.Name = "lblLastUpdateResult"
        '
        'lblLastUpdated
        '
        Me.lblLastUpdated.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lblLastUpdated, "lblLastUpdated")
        Me.lblLastUpdated.ForeColor = System.Drawing.Color.White
        Me.lblLastUpdated.Name = "lblLastUpdated"
        '
        'lblConnectivityResult
        '
        Me.lblConnectivityResult.BackColor = System.Drawing.Color.Transparent
        Me.lblConnectivityResult.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.lblConnectivityResult, "lblConnectivityResult")
        Me.lblConnectivityResult.Name = "lblConnectivityResult"
        '
        'lblConnectivity
        '
        Me.lblConnectivity.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lblConnectivity, "lblConnectivity")
        Me.lblConnectivity.ForeColor = System.Drawing.Color.White
        Me.lblConnectivity.Name = "lblConnectivity"
        '
        'lblConnectionStatus
        '
        Me.lblConnectionStatus.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lblConnectionStatus, "lblConnectionStatus")
        Me.lblConnectionStatus.ForeColor = System.Drawing.Color.White
        Me.lblConnectionStatus.Name = "lblConnectionStatus"
        '
        'scpAdvanced
        '
        Me.scpAdvanced.BackColor = System.Drawing.Color.White
        Me.scpAdvanced.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        resources.ApplyResources(Me.scpAdvanced, "scpAdvanced")
        Me.scpAdvanced.Name = "scpAdvanced"
        '
        'scpAdvanced.Panel1
        '
        Me.scpAdvanced.Panel1.Controls.Add(Me.lblAdvancedAdjustments)
        Me.scpAdvanced.Panel1.Controls.Add(Me.btnAdvancedAdjustments)
        Me.scpAdvanced.Panel1.Controls.Add(Me.lblAdvancedPrintMedia)
        Me.scpAdvanced.Panel1.Controls.Add(Me.lblAdvancedCommunications)
        Me.scpAdvanced.Panel1.Controls.Add(Me.lblAdvancedPrinter)
        Me.scpAdvanced.Panel1.Controls.Add(Me.lblAdvancedPageDefaults)
        Me.scpAdvanced.Panel1.Controls.Add(Me.btnAdvancedPageDefaults)
        Me.scpAdvanced.Panel1.Controls.Add(Me.btnAdvancedPrinter)
        Me.scpAdvanced.Panel1.Controls.Add(Me.btnAdvancedPrintMedia)
        Me.scpAdvanced.Panel1.Controls.Add(Me.btnAdvancedCommunications)
        '
        'scpAdvanced.Panel2
        '
        Me.scpAdvanced.Panel2.Controls.Add(Me.PanelAdvancedCommunications)
        Me.scpAdvanced.Panel2.Controls.Add(Me.PanelAdvancedPrinter)
        Me.scpAdvanced.Panel2.Controls.Add(Me.PanelAdvancedPrintMedia)
        Me.scpAdvanced.Panel2.Controls.Add(Me.PanelAdvancedAdjustments)
        Me.scpAdvanced.Panel2.Controls.Add(Me.PanelAdvancedPageDefaults)
        '
        'lblAdvancedAdjustments
        '
        resources.ApplyResources(Me.lblAdvancedAdjustments, "lblAdvancedAdjustments")
        Me.lblAdvancedAdjustments.Name = "lblAdvancedAdjustments"
        '
        'btnAdvancedAdjustments
        '
        Me.btnAdvancedAdjustments.BackColor = System.Drawing.Color.Transparent
        Me.btnAdvancedAdjustments.BackgroundImage = My.Resources.Resources.Adjustments
        resources.ApplyResources(Me.btnAdvancedAdjustments, "btnAdvancedAdjustments")
        Me.btnAdvancedAdjustments.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvancedAdjustments.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvancedAdjustments.FlatAppearance.BorderSize = 0
        Me.btnAdvancedAdjustments.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.btnAdvancedAdjustments.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnAdvancedAdjustments.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnAdvancedAdjustments.Name = "btnAdvancedAdjustments"
        Me.btnAdvancedAdjustments.UseVisualStyleBackColor = False
        '
        'lblAdvancedPrintMedia
        '
        resources.ApplyResources(Me.lblAdvancedPrintMedia, "lblAdvancedPrintMedia")
        Me.lblAdvancedPrintMedia.Name = "lblAdvancedPrintMedia"
        '
        'lblAdvancedCommunications
        '
        resources.ApplyResources(Me.lblAdvancedCommunications, "lblAdvancedCommunications")
        Me.lblAdvancedCommunications.Name = "lblAdvancedCommunications"
        '
        'lblAdvancedPrinter
        '
        resources.ApplyResources(Me.lblAdvancedPrinter, "lblAdvancedPrinter")
        Me.lblAdvancedPrinter.Name = "lblAdvancedPrinter"
        '
        'lblAdvancedPageDefaults
        '
        resources.ApplyResources(Me.lblAdvancedPageDefaults, "lblAdvancedPageDefaults")
        Me.lblAdvancedPageDefaults.Name = "lblAdvancedPageDefaults"
        '
        'btnAdvancedPageDefaults
        '
        Me.btnAdvancedPageDefaults.BackColor = System.Drawing.Color.Transparent
        Me.btnAdvancedPageDefaults.BackgroundImage = My.Resources.Resources.PageFormat_rollover
        resources.ApplyResources(Me.btnAdvancedPageDefaults, "btnAdvancedPageDefaults")
        Me.btnAdvancedPageDefaults.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvancedPageDefaults.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvancedPageDefaults.FlatAppearance.BorderSize = 0
        Me.btnAdvancedPageDefaults.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.btnAdvancedPageDefaults.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnAdvancedPageDefaults.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnAdvancedPageDefaults.Name = "btnAdvancedPageDefaults"
        Me.btnAdvancedPageDefaults.UseVisualStyleBackColor = False
        '
        'btnAdvancedPrinter
        '
        Me.btnAdvancedPrinter.BackColor = System.Drawing.Color.Transparent
        Me.btnAdvancedPrinter.BackgroundImage = My.Resources.Resources.Printer
        resources.ApplyResources(Me.btnAdvancedPrinter, "btnAdvancedPrinter")
        Me.btnAdvancedPrinter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvancedPrinter.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvancedPrinter.FlatAppearance.BorderSize = 0
        Me.btnAdvancedPrinter.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.btnAdvancedPrinter.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnAdvancedPrinter.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnAdvancedPrinter.Name = "btnAdvancedPrinter"
        Me.btnAdvancedPrinter.UseVisualStyleBackColor = False
        '
        'btnAdvancedPrintMedia
        '
        Me.btnAdvancedPrintMedia.BackColor = System.Drawing.Color.Transparent
        Me.btnAdvancedPrintMedia.BackgroundImage = My.Resources.Resources.PrintMedia
        resources.ApplyResources(Me.btnAdvancedPrintMedia, "btnAdvancedPrintMedia")
        Me.btnAdvancedPrintMedia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvancedPrintMedia.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvancedPrintMedia.FlatAppearance.BorderSize = 0
        Me.btnAdvancedPrintMedia.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.btnAdvancedPrintMedia.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnAdvancedPrintMedia.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnAdvancedPrintMedia.Name = "btnAdvancedPrintMedia"
        Me.btnAdvancedPrintMedia.UseVisualStyleBackColor = False
        '
        'btnAdvancedCommunications
        '
        Me.btnAdvancedCommunications.BackColor = System.Drawing.Color.Transparent
        Me.btnAdvancedCommunications.BackgroundImage = My.Resources.Resources.Communication
        resources.ApplyResources(Me.btnAdvancedCommunications, "btnAdvancedCommunications")
        Me.btnAdvancedCommunications.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvancedCommunications.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvancedCommunications.FlatAppearance.BorderSize = 0
        Me.btnAdvancedCommunications.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.btnAdvancedCommunications.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnAdvancedCommunications.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnAdvancedCommunications.Name = "btnAdvancedCommunications"
        Me.btnAdvancedCommunications.UseVisualStyleBackColor = False
        '
        'PanelAdvancedCommunications
        '
        Me.PanelAdvancedCommunications.Controls.Add(Me.lblAdvCommunicationsTitle)
        Me.PanelAdvancedCommunications.Controls.Add(Me.tcAdvancedCommunications)
        resources.ApplyResources(Me.PanelAdvancedCommunications, "PanelAdvancedCommunications")
        Me.PanelAdvancedCommunications.Name = "PanelAdvancedCommunications"
        '
        'lblAdvCommunicationsTitle
        '
        resources.ApplyResources(Me.lblAdvCommunicationsTitle, "lblAdvCommunicationsTitle")
        Me.lblAdvCommunicationsTitle.Name = "lblAdvCommunicationsTitle"
        '
        'tcAdvancedCommunications
        '
        Me.tcAdvancedCommunications.Controls.Add(Me.tpAdvancedCommunicationsEthernet)
        Me.tcAdvancedCommunications.Controls.Add(Me.tpAdvancedCommunicationsSerial)
        Me.tcAdvancedCommunications.Controls.Add(Me.tpAdvancedCommunicationsWireless)
        Me.tcAdvancedCommunications.Controls.Add(Me.tpAdvancedCommunicationsGeneral)
        resources.ApplyResources(Me.tcAdvancedCommunications, "tcAdvancedCommunications")
        Me.tcAdvancedCommunications.HotTrack = True
        Me.tcAdvancedCommunications.Name = "tcAdvancedCommunications"
        Me.tcAdvancedCommunications.SelectedIndex = 0
        '
        'tpAdvancedCommunicationsEthernet
        '
        Me.tpAdvancedCommunicationsEthernet.Controls.Add(Me.btnAdvCommEthernetSubmitSettings)
        Me.tpAdvancedCommunicationsEthernet.Controls.Add(Me.PanelAdvCommEthernetDNSAuto)
        Me.tpAdvancedCommunicationsEthernet.Controls.Add(Me.PanelAdvCommEthernetDHCP)
        Me.tpAdvancedCommunicationsEthernet.Controls.Add(Me.lblAdvCommEthernetDNSAuto)
        Me.tpAdvancedCommunicationsEthernet.Controls.Add(Me.lblAdvCommEthernetConnectivityRequired)
        Me.tpAdvancedCommunicationsEthernet.Controls.Add(Me.btnAdvCommEthernetNext)
        Me.tpAdvancedCommunicationsEthernet.Controls.Add(Me.lblAdvCommEthernetPrimaryDNS)
        Me.tpAdvancedCommunicationsEthernet.Controls.Add(Me.lblAdvCommEthernetSecondaryDNS)
        Me.tpAdvancedCommunicationsEthernet.Controls.Add(Me.txtAdvCommEthernetSecondaryDNS)
        Me.tpAdvancedCommunicationsEthernet.Controls.Add(Me.txtAdvCommEthernetPrimaryDNS)
        Me.tpAdvancedCommunicationsEthernet.Controls.Add(Me.btnAdvCommEthernetHelpLink)
        Me.tpAdvancedCommunicationsEthernet.Controls.Add(Me.lblAdvCommEthernetDirections)
        Me.tpAdvancedCommunicationsEthernet.Controls.Add(Me.lblAdvCommEthernetDHCP)
        Me.tpAdvancedCommunicationsEthernet.Controls.Add(Me.lblAdvCommEthernetIPAddress)
        Me.tpAdvancedCommunicationsEthernet.Controls.Add(Me.lblAdvCommEthernetGateway)
        Me.tpAdvancedCommunicationsEthernet.Controls.Add(Me.txtAdvCommEthernetSubnetMask)
        Me.tpAdvancedCommunicationsEthernet.Controls.Add(Me.lblAdvCommEthernetSubnetMask)
        Me.tpAdvancedCommunicationsEthernet.Controls.Add(Me.txtAdvCommEthernetGateway)
        Me.tpAdvancedCommunicationsEthernet.Controls.Add(Me.txtAdvCommEthernetIPAddress)
        resources.ApplyResources(Me.tpAdvancedCommunicationsEthernet, "tpAdvancedCommunicationsEthernet")
        Me.tpAdvancedCommunicationsEthernet.Name = "tpAdvancedCommunicationsEthernet"
        Me.tpAdvancedCommunicationsEthernet.UseVisualStyleBackColor = True
        '
        'btnAdvCommEthernetSubmitSettings
        '
        Me.btnAdvCommEthernetSubmitSettings.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.btnAdvCommEthernetSubmitSettings, "btnAdvCommEthernetSubmitSettings")
        Me.btnAdvCommEthernetSubmitSettings.FlatAppearance.BorderSize = 0
        Me.btnAdvCommEthernetSubmitSettings.Name = "btnAdvCommEthernetSubmitSettings"
        Me.ToolTip1.SetToolTip(Me.btnAdvCommEthernetSubmitSettings, resources.GetString("btnAdvCommEthernetSubmitSettings.ToolTip"))
        Me.btnAdvCommEthernetSubmitSettings.UseVisualStyleBackColor = True
        '
        'PanelAdvCommEthernetDNSAuto
        '
        Me.PanelAdvCommEthernetDNSAuto.Controls.Add(Me.rbAdvCommEthernetDNSAutoEnable)
        Me.PanelAdvCommEthernetDNSAuto.Controls.Add(Me.rbAdvCommEthernetDNSAutoDisable)
        resources.ApplyResources(Me.PanelAdvCommEthernetDNSAuto, "PanelAdvCommEthernetDNSAuto")
        Me.PanelAdvCommEthernetDNSAuto.Name = "PanelAdvCommEthernetDNSAuto"
        '
        'rbAdvCommEthernetDNSAutoEnable
        '
        resources.ApplyResources(Me.rbAdvCommEthernetDNSAutoEnable, "rbAdvCommEthernetDNSAutoEnable")
        Me.rbAdvCommEthernetDNSAutoEnable.Checked = True
        Me.rbAdvCommEthernetDNSAutoEnable.Name = "rbAdvCommEthernetDNSAutoEnable"
        Me.rbAdvCommEthernetDNSAutoEnable.TabStop = True
        Me.rbAdvCommEthernetDNSAutoEnable.UseVisualStyleBackColor = True
        '
        'rbAdvCommEthernetDNSAutoDisable
        '
        resources.ApplyResources(Me.rbAdvCommEthernetDNSAutoDisable, "rbAdvCommEthernetDNSAutoDisable")
        Me.rbAdvCommEthernetDNSAutoDisable.Name = "rbAdvCommEthernetDNSAutoDisable"
        Me.rbAdvCommEthernetDNSAutoDisable.UseVisualStyleBackColor = True
        '
        'PanelAdvCommEthernetDHCP
        '
        Me.PanelAdvCommEthernetDHCP.Controls.Add(Me.rbAdvCommEthernetDHCPEnable)
        Me.PanelAdvCommEthernetDHCP.Controls.Add(Me.rbAdvCommEthernetDHCPDisable)
        resources.ApplyResources(Me.PanelAdvCommEthernetDHCP, "PanelAdvCommEthernetDHCP")
        Me.PanelAdvCommEthernetDHCP.Name = "PanelAdvCommEthernetDHCP"
        '
        'rbAdvCommEthernetDHCPEnable
        '
        resources.ApplyResources(Me.rbAdvCommEthernetDHCPEnable, "rbAdvCommEthernetDHCPEnable")
        Me.rbAdvCommEthernetDHCPEnable.Checked = True
        Me.rbAdvCommEthernetDHCPEnable.Name = "rbAdvCommEthernetDHCPEnable"
        Me.rbAdvCommEthernetDHCPEnable.TabStop = True
        Me.rbAdvCommEthernetDHCPEnable.UseVisualStyleBackColor = True
        '
        'rbAdvCommEthernetDHCPDisable
        '
        resources.ApplyResources(Me.rbAdvCommEthernetDHCPDisable, "rbAdvCommEthernetDHCPDisable")
        Me.rbAdvCommEthernetDHCPDisable.Name = "rbAdvCommEthernetDHCPDisable"
        Me.rbAdvCommEthernetDHCPDisable.UseVisualStyleBackColor = True
        '
        'lblAdvCommEthernetDNSAuto
        '
        resources.ApplyResources(Me.lblAdvCommEthernetDNSAuto, "lblAdvCommEthernetDNSAuto")
        Me.lblAdvCommEthernetDNSAuto.Name = "lblAdvCommEthernetDNSAuto"
        '
        'lblAdvCommEthernetConnectivityRequired
        '
        resources.ApplyResources(Me.lblAdvCommEthernetConnectivityRequired, "lblAdvCommEthernetConnectivityRequired")
        Me.lblAdvCommEthernetConnectivityRequired.ForeColor = System.Drawing.Color.Red
        Me.lblAdvCommEthernetConnectivityRequired.Name = "lblAdvCommEthernetConnectivityRequired"
        '
        'btnAdvCommEthernetNext
        '
        Me.btnAdvCommEthernetNext.BackColor = System.Drawing.Color.Transparent
        Me.btnAdvCommEthernetNext.BackgroundImage = My.Resources.Resources.Arrow_Next
        resources.ApplyResources(Me.btnAdvCommEthernetNext, "btnAdvCommEthernetNext")
        Me.btnAdvCommEthernetNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvCommEthernetNext.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvCommEthernetNext.FlatAppearance.BorderSize = 0
        Me.btnAdvCommEthernetNext.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvCommEthernetNext.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvCommEthernetNext.Name = "btnAdvCommEthernetNext"
        Me.ToolTip1.SetToolTip(Me.btnAdvCommEthernetNext, resources.GetString("btnAdvCommEthernetNext.ToolTip"))
        Me.btnAdvCommEthernetNext.UseVisualStyleBackColor = False
        '
        'lblAdvCommEthernetPrimaryDNS
        '
        resources.ApplyResources(Me.lblAdvCommEthernetPrimaryDNS, "lblAdvCommEthernetPrimaryDNS")
        Me.lblAdvCommEthernetPrimaryDNS.Name = "lblAdvCommEthernetPrimaryDNS"
        '
        'lblAdvCommEthernetSecondaryDNS
        '
        resources.ApplyResources(Me.lblAdvCommEthernetSecondaryDNS, "lblAdvCommEthernetSecondaryDNS")
        Me.lblAdvCommEthernetSecondaryDNS.Name = "lblAdvCommEthernetSecondaryDNS"
        '
        'txtAdvCommEthernetSecondaryDNS
        '
        resources.ApplyResources(Me.txtAdvCommEthernetSecondaryDNS, "txtAdvCommEthernetSecondaryDNS")
        Me.txtAdvCommEthernetSecondaryDNS.Name = "txtAdvCommEthernetSecondaryDNS"
        '
        'txtAdvCommEthernetPrimaryDNS
        '
        resources.ApplyResources(Me.txtAdvCommEthernetPrimaryDNS, "txtAdvCommEthernetPrimaryDNS")
        Me.txtAdvCommEthernetPrimaryDNS.Name = "txtAdvCommEthernetPrimaryDNS"
        '
        'btnAdvCommEthernetHelpLink
        '
        Me.btnAdvCommEthernetHelpLink.BackgroundImage = My.Resources.Resources.About
        resources.ApplyResources(Me.btnAdvCommEthernetHelpLink, "btnAdvCommEthernetHelpLink")
        Me.btnAdvCommEthernetHelpLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvCommEthernetHelpLink.FlatAppearance.BorderColor = System.Drawing.Color.White
    End Sub

End Class
