' Declares the controls and form-level state of the printer configuration window: dashboard
' labels, one submit button per settings group, numeric and drop-down inputs, test-option controls
' and menu items, followed by connection, command and capability fields. Every control is a Friend
' WithEvents field, so a method can bind to its events with a Handles clause, and assigning a new
' instance to the field moves those bindings automatically. The non-control fields hold state that
' must survive between event handlers: link details, command and reply strings, retry and pass
' counters, connection and error flags, and two sets of Boolean option and model flags. Apart from
' strConnectionStatus, none has an initializer, so each starts at its type's default: Nothing for
' strings and objects, zero for numbers, False for flags.
Imports System.IO
Imports System.IO.File
Imports System.Text
Imports System.Data
Imports System.Data.OleDb
Imports System.Threading
Imports System.Threading.Thread
Imports System.Management
Imports System.Diagnostics 'Added 20091106 for when the config utility executes the Downloader
Imports System.Text.RegularExpressions
Imports System.Drawing.Imaging
Imports System.Net.NetworkInformation
Imports pwSeriesConfigurationUtility.pwSeriesConfigComm

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmConfigUtil
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes each control reachable from any code in the same assembly, not only from this
    ''' form, so other forms and modules can read or change these controls directly; renaming a
    ''' field here means updating every Handles clause and reference that names it, or the project
    ''' will not compile.
    ''' </summary>
    Friend WithEvents nudAdvPrinterOptionsPresentDistanceAdj As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAdvPrinterOptionsRewinderTensionAdj As System.Windows.Forms.Label
    Friend WithEvents nudAdvPrinterOptionsRewinderTensionAdj As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' The dashboard labels come in ...Data and ...Label pairs, for example
    ''' lblDashBoardSystemOdometerData and lblDashBoardSystemOdometerLabel, so a caption and the
    ''' value shown beside it can be matched by name; keep that suffix when adding a row.
    ''' </summary>
    Friend WithEvents lblDashBoardSystemRibbonLevelData As System.Windows.Forms.Label
    Friend WithEvents lblDashBoardSystemPaperLevelData As System.Windows.Forms.Label
    Friend WithEvents lblDashBoardSystemOdometerData As System.Windows.Forms.Label
    Friend WithEvents lblDashBoardSystemErrorData As System.Windows.Forms.Label
    Friend WithEvents lblDashBoardSystemWarningData As System.Windows.Forms.Label
    Friend WithEvents lblDashBoardInfoDetectedOptions As System.Windows.Forms.Label
    Friend WithEvents lblDashBoardInfoSecurityKey As System.Windows.Forms.Label
    Friend WithEvents lblDashBoardInfoBootVersionData As System.Windows.Forms.Label
    Friend WithEvents lblDashBoardInfoRIBVersionData As System.Windows.Forms.Label
    Friend WithEvents lblDashBoardInfoFirmwareVersionData As System.Windows.Forms.Label
    Friend WithEvents lblDashBoardInfoSoftwareVersionData As System.Windows.Forms.Label
    Friend WithEvents lblDashBoardSystemStatusData As System.Windows.Forms.Label
    Friend WithEvents lblDashBoardSystemStatusLabel As System.Windows.Forms.Label
    Friend WithEvents lblDashBoardSystemErrorLabel As System.Windows.Forms.Label
    Friend WithEvents lblDashBoardSystemWarningLabel As System.Windows.Forms.Label
    Friend WithEvents lblDashBoardSystemRibbonLevelLabel As System.Windows.Forms.Label
    Friend WithEvents lblDashBoardSystemPaperLevelLabel As System.Windows.Forms.Label
    Friend WithEvents lblDashBoardSystemOdometerLabel As System.Windows.Forms.Label
    Friend WithEvents gbDashBoardPrtFirmwareInfo As System.Windows.Forms.GroupBox
    Friend WithEvents lblDashBoardInfoSoftwareVersionLabel As System.Windows.Forms.Label
    Friend WithEvents lblDashBoardInfoRIBVersionLabel As System.Windows.Forms.Label
    Friend WithEvents lblDashBoardInfoBootVersionLabel As System.Windows.Forms.Label
    Friend WithEvents lblDashBoardInfoFirmwareVersionLabel As System.Windows.Forms.Label
    Friend WithEvents gbDashBoardInstalledOptions As System.Windows.Forms.GroupBox
    Friend WithEvents gbDashBoardSecurityKey As System.Windows.Forms.GroupBox
    Friend WithEvents lblDashboardOptionsInstalledOptions As System.Windows.Forms.Label
    ''' <summary>
    ''' A ToolStripStatusLabel is a ToolStrip item rather than a Control, so it has no Invoke method
    ''' of its own; setting its Text from a worker thread has to go through the form's Invoke or
    ''' BeginInvoke.
    ''' </summary>
    Friend WithEvents sstlConnectivity As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblAdvCommSerialConnectivityRequired As System.Windows.Forms.Label
    Friend WithEvents lblAdvCommWirelessConnectivityRequired As System.Windows.Forms.Label
    Friend WithEvents lblAdvCommEthernetConnectivityRequired As System.Windows.Forms.Label
    Friend WithEvents lblAdvCommGeneralSettingsRequired As System.Windows.Forms.Label
    Friend WithEvents btnAdvCommGeneralHelpLink As System.Windows.Forms.Button
    Friend WithEvents gbDashboardPrinterInfo As System.Windows.Forms.GroupBox
    Friend WithEvents lblDashBoardInfoPrintheadSerialNumberLabel As System.Windows.Forms.Label
    Friend WithEvents lblDashBoardInfoPrintheadModelLabel As System.Windows.Forms.Label
    Friend WithEvents lblDashBoardInfoSerialNumberLabel As System.Windows.Forms.Label
    Friend WithEvents lblDashBoardInfoPrinterModelLabel As System.Windows.Forms.Label
    Friend WithEvents lblDashBoardInfoPrinterModelData As System.Windows.Forms.Label
    Friend WithEvents lblDashBoardInfoSerialNumberData As System.Windows.Forms.Label
    Friend WithEvents lblDashBoardInfoPrintheadSerialNumberData As System.Windows.Forms.Label
    Friend WithEvents lblDashBoardInfoPrintheadModelData As System.Windows.Forms.Label
    Friend WithEvents lblDashBoardSystemPrintheadOdometerLabel As System.Windows.Forms.Label
    Friend WithEvents lblDashBoardSystemPrintheadOdometerData As System.Windows.Forms.Label
    Friend WithEvents lblBasicPrintAdjust As System.Windows.Forms.Label
    Friend WithEvents btnBasicPrintAdjust As System.Windows.Forms.Button
    Friend WithEvents PanelBasicPrintAdjust As System.Windows.Forms.Panel
    Friend WithEvents btnBasicPrintAdjustHelpLink As System.Windows.Forms.Button
    Friend WithEvents lblBasicPrinterAdjustTitle As System.Windows.Forms.Label
    Friend WithEvents lblBasicPrintAdjustVerticalAdj As System.Windows.Forms.Label
    Friend WithEvents lblBasicPrintAdjustHorizontalAdj As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal that must stay within Minimum..Maximum; assigning a value
    ''' outside that range throws ArgumentOutOfRangeException, so a value read from the printer has
    ''' to be checked or clamped before it is put here. ValueChanged also fires when code sets
    ''' Value, not only when the user does.
    ''' </summary>
    Friend WithEvents nudBasicPrintAdjustHorizontalAdj As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudBasicPrintAdjustVerticalAdj As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblBasicPrintMediaRibbonID As System.Windows.Forms.Label
    Friend WithEvents lblBasicPrintMediaMediaID As System.Windows.Forms.Label
    Friend WithEvents lblLanguageMenuLanguageInfo As System.Windows.Forms.Label
    Friend WithEvents pbAdvPrinterPresentationAutoPresentDist As System.Windows.Forms.PictureBox
    Friend WithEvents pbAdvPrintMediaAutoRibbonMode As System.Windows.Forms.PictureBox
    Friend WithEvents pbAdvPrintMediaAutoPaperSensorType As System.Windows.Forms.PictureBox
    Friend WithEvents pbAdvPrintMediaAutoHeat As System.Windows.Forms.PictureBox
    Friend WithEvents pbAdvPrintMediaAutoRibbonTensionRear As System.Windows.Forms.PictureBox
    Friend WithEvents pbAdvPrintMediaAutoRibbonTensionFront As System.Windows.Forms.PictureBox
    Friend WithEvents pbAdvPrintMediaAutoRewinderTension As System.Windows.Forms.PictureBox
    Friend WithEvents pbAdvPrintMediaAutoHeatBalance As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Each settings group has its own submit button, so one group can be sent without sending the
    ''' others; a new settings group needs its own button field added here.
    ''' </summary>
    Friend WithEvents btnBasicPrintAdjustSubmit As System.Windows.Forms.Button
    Friend WithEvents btnBasicPrinterSubmit As System.Windows.Forms.Button
    Friend WithEvents btnLanguageSubmit As System.Windows.Forms.Button
    Friend WithEvents btnAdvPageDefaultsMediaSizeSubmit As System.Windows.Forms.Button
    Friend WithEvents btnAdvPageDefaultsFontSubmit As System.Windows.Forms.Button
    Friend WithEvents btnAdvAdjustmentsPrintSubmit As System.Windows.Forms.Button
    Friend WithEvents btnAdvAdjustmentsMediaSubmit As System.Windows.Forms.Button
    Friend WithEvents btnAdvMediaMedia1Submit As System.Windows.Forms.Button
    Friend WithEvents btnAdvMediaMedia2Submit As System.Windows.Forms.Button
    Friend WithEvents btnAdvPrinterPresentationSubmit As System.Windows.Forms.Button
    Friend WithEvents btnAdvPrinterAutoSubmit As System.Windows.Forms.Button
    Friend WithEvents btnAdvPrinterSpeedsSubmit As System.Windows.Forms.Button
    Friend WithEvents btnAdvPrinterAlarmsSubmit As System.Windows.Forms.Button
    Friend WithEvents btnAdvPrinterOptionsSubmit As System.Windows.Forms.Button
    Friend WithEvents btnAdvPrinterOptions2Submit As System.Windows.Forms.Button
    Friend WithEvents btnAdvCommEthernetSubmitSettings As System.Windows.Forms.Button
    Friend WithEvents btnAdvCommSerialSubmitSettings As System.Windows.Forms.Button
    Friend WithEvents btnAdvCommGeneralSettingsSubmitSettings As System.Windows.Forms.Button
    Friend WithEvents btnAdvCommWirelessSubmitSettings As System.Windows.Forms.Button
    Friend WithEvents btnConnectivity As System.Windows.Forms.Button
    Friend WithEvents btnToolsDateTimeSubmitDateTime As System.Windows.Forms.Button
    Friend WithEvents btnToolsDateTimeSubmitTimeZone As System.Windows.Forms.Button
    Friend WithEvents lblAdvCommGeneralHostIOTimeoutSeconds As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown1 and Label13 keep generic names; use them as they stand, and change every
    ''' reference and Handles clause together if either is renamed.
    ''' </summary>
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblTestTestOptionsCutterCount As System.Windows.Forms.Label
    Friend WithEvents lblTestTestOptionsCutterInstructions As System.Windows.Forms.Label
    Friend WithEvents btnTestTestOptionsCutterStart As System.Windows.Forms.Button
    Friend WithEvents btnTestTestOptionsRewinderStart As System.Windows.Forms.Button
    Friend WithEvents btnTestTestOptionsRibbonAsmStart As System.Windows.Forms.Button
    ''' <summary>
    ''' A ComboBox reports SelectedIndex -1 and SelectedItem Nothing while no entry is chosen, so
    ''' code that reads this spindle list, or the speed lists further down, must handle that case
    ''' before using the selection.
    ''' </summary>
    Friend WithEvents ddlTestTestOptionsRibbonAsmSpindle As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents btnTestTestOptionsEnableTestOptions As System.Windows.Forms.Button
    ''' <summary>
    ''' Four result group boxes follow, for the cutter, rewinder, ribbon assembly and present
    ''' sensor. Each has an ErrorCount and a TotalCycles pair of ...Data and ...Lbl labels plus a
    ''' ViewResults button, so a new test type should follow the same five-control layout.
    ''' </summary>
    Friend WithEvents gbTestTestOptionsTestResultsCutter As System.Windows.Forms.GroupBox
    Friend WithEvents lblTestTestOptionsTestResultsCutterTotalCyclesLbl As System.Windows.Forms.Label
    Friend WithEvents btnTestTestOptionsCutterViewResults As System.Windows.Forms.Button
    Friend WithEvents lblTestTestOptionsTestResultsCutterErrorCountData As System.Windows.Forms.Label
    Friend WithEvents lblTestTestOptionsTestResultsCutterErrorCountLbl As System.Windows.Forms.Label
    Friend WithEvents lblTestTestOptionsTestResultsCutterTotalCyclesData As System.Windows.Forms.Label
    Friend WithEvents gbTestTestOptionsTestResultsRewinder As System.Windows.Forms.GroupBox
    Friend WithEvents lblTestTestOptionsTestResultsRewinderErrorCountData As System.Windows.Forms.Label
    Friend WithEvents lblTestTestOptionsTestResultsRewinderErrorCountLbl As System.Windows.Forms.Label
    Friend WithEvents lblTestTestOptionsTestResultsRewinderTotalCyclesData As System.Windows.Forms.Label
    Friend WithEvents lblTestTestOptionsTestResultsRewinderTotalCyclesLbl As System.Windows.Forms.Label
    Friend WithEvents btnTestTestOptionsRewinderViewResults As System.Windows.Forms.Button
    Friend WithEvents gbTestTestOptionsTestResultsRibbonAsm As System.Windows.Forms.GroupBox
    Friend WithEvents lblTestTestOptionsTestResultsRibbonAsmErrorCountData As System.Windows.Forms.Label
    Friend WithEvents lblTestTestOptionsTestResultsRibbonAsmErrorCountLbl As System.Windows.Forms.Label
    Friend WithEvents lblTestTestOptionsTestResultsRibbonAsmTotalCyclesData As System.Windows.Forms.Label
    Friend WithEvents lblTestTestOptionsTestResultsRibbonAsmTotalCyclesLbl As System.Windows.Forms.Label
    Friend WithEvents btnTestTestOptionsRibbonAsmViewResults As System.Windows.Forms.Button
    Friend WithEvents gbTestTestOptionsTestResultsPresentSensor As System.Windows.Forms.GroupBox
    Friend WithEvents lblTestTestOptionsTestResultsPresentSensorErrorCountData As System.Windows.Forms.Label
    Friend WithEvents lblTestTestOptionsTestResultsPresentSensorErrorCountLbl As System.Windows.Forms.Label
    Friend WithEvents lblTestTestOptionsTestResultsPresentSensorTotalCyclesData As System.Windows.Forms.Label
    Friend WithEvents lblTestTestOptionsTestResultsPresentSensorTotalCyclesLbl As System.Windows.Forms.Label
    Friend WithEvents btnTestTestOptionsPresentSensorViewResults As System.Windows.Forms.Button
    Friend WithEvents lblTestTestOptionsPresentSensorInstructions As System.Windows.Forms.Label
    Friend WithEvents lblTestTestOptionsRewinderInstructions As System.Windows.Forms.Label
    Friend WithEvents lblTestTestOptionsRibbonAsmInstructions As System.Windows.Forms.Label
    Friend WithEvents lblUserArea As System.Windows.Forms.Label
    Friend WithEvents btnUserArea As System.Windows.Forms.Button
    Friend WithEvents scpUserArea As System.Windows.Forms.SplitContainer
    Friend WithEvents PanelUserAreaUserLabels As System.Windows.Forms.Panel
    Friend WithEvents btnUserAreaUserLabelsHelpLink As System.Windows.Forms.Button
    Friend WithEvents lblUserAreaUserLabels As System.Windows.Forms.Label
    Friend WithEvents PanelUserAreaUserSetups As System.Windows.Forms.Panel
    Friend WithEvents btnUserAreaUserSetupsHelpLink As System.Windows.Forms.Button
    Friend WithEvents lblUserAreaUserSetups As System.Windows.Forms.Label
    ''' <summary>
    ''' CheckedChanged fires when code sets Checked as well as when the user clicks, so loading
    ''' values into this box and into ckbAdvCommGeneralEnableLPD runs their handlers too.
    ''' </summary>
    Friend WithEvents ckbAdvCommGeneralEnableWWW As System.Windows.Forms.CheckBox
    Friend WithEvents tsmiUtilitiesFontDownload As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiUtilitiesPingTest As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblBasicPrinterModeCutterModeCutByCount As System.Windows.Forms.Label
    Friend WithEvents lblAdvPrinterOptionsCutterModeCutByCount As System.Windows.Forms.Label
    Friend WithEvents ddlAdvPrinterSpeedPrintSpeed As System.Windows.Forms.ComboBox
    Friend WithEvents ddlAdvPrinterSpeedReverseSpeed As System.Windows.Forms.ComboBox
    Friend WithEvents ddlAdvPrinterSpeedFeedSpeed As System.Windows.Forms.ComboBox
    Friend WithEvents btnToolsMaintenanceSubmit As System.Windows.Forms.Button
    Friend WithEvents tsmiPrinterModelPrinter6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ckbAdvCommGeneralEnableLPD As System.Windows.Forms.CheckBox
    Friend WithEvents lblDashBoardInfoRAMSizeLabel As System.Windows.Forms.Label
    Friend WithEvents lblDashBoardInfoRAMSizeData As System.Windows.Forms.Label
    Friend WithEvents lblDashBoardInfoFlashSizeData As System.Windows.Forms.Label
    Friend WithEvents lblDashBoardInfoFlashSizeLabel As System.Windows.Forms.Label
    Friend WithEvents tsmiPrinterModelPrinter7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents nudAdvPrintMediaGapMarkOffset As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudAdvPrintMediaGapMarkNoise As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAdvPrintMediaGapMarkOffset As System.Windows.Forms.Label
    Friend WithEvents lblAdvPrintMediaGapMarkNoise As System.Windows.Forms.Label
    Friend WithEvents lblAdvPrintMediaGapMarkNoiseUnits As System.Windows.Forms.Label
    Friend WithEvents lblAdvPrintMediaGapMarkOffsetUnits As System.Windows.Forms.Label

    ''' <summary>
    ''' This field is Public, as are strPrintData, TCPIPAddress, USBDataRead,
    ''' strUSBSelectedPrinterHandle, strSelectedPrinterModel, strOSPlatform and strOSArchitecture,
    ''' so any code holding a reference to the form can overwrite them, and the form reads whatever
    ''' value was last stored.
    ''' </summary>
    Public strProductFamily As String
    'String for the location of the .pwc file
    Dim dirMyDocAppPath As System.IO.DirectoryInfo
    ''' <summary>
    ''' objUSBRemovalWatcher is declared without WithEvents, so its events can only be attached with
    ''' AddHandler and detached with RemoveHandler; a Handles clause naming it would not compile.
    ''' ManagementEventWatcher raises EventArrived on a worker thread rather than the UI thread. Any
    ''' handler that touches a control above must therefore go through Invoke or BeginInvoke, since
    ''' Windows Forms controls may only be used from the thread that created them.
    ''' </summary>
    Dim objUSBRemovalWatcher As ManagementEventWatcher
    ''' <summary>
    ''' strUSBHandle and strUSBSelectedPrinterHandle are separate fields; assigning one leaves the
    ''' other unchanged, so code that switches printers has to set each one it relies on.
    ''' </summary>
    Dim strUSBHandle As String

    ''' <summary>
    ''' Both start empty: strUnitsOfMeasure is Nothing and intUnitsOfMeasureEnabled is 0, so on a
    ''' new form a test such as intUnitsOfMeasureEnabled = 1 gives False until a value is assigned.
    ''' </summary>
    Dim strUnitsOfMeasure As String
    Dim intUnitsOfMeasureEnabled As Integer

    ''' <summary>
    ''' The print framing strings are declared in the order begin, PJL begin, data, PJL end, end.
    ''' Each is Nothing until set, and in Visual Basic Nothing &amp; "x" gives "x", so a piece that
    ''' was never assigned drops out of a concatenation silently instead of raising an error.
    ''' </summary>
    Dim strControlModeON As String
    Dim strControlModeOFF As String
    Dim strPrintDataBegin As String
    Dim strPrintDataBeginPJL As String
    Public strPrintData As String
    Dim strPrintDataEndPJL As String
    Dim strPrintDataEnd As String
    Dim strPrintDataReceived As String
    Public TCPIPAddress As String
    Dim strSerialPortDataReceived As String


    ''' <summary>
    ''' Because usbConn is WithEvents, assigning a new USBConnection to it detaches Handles-bound
    ''' handlers from the old instance and attaches them to the new one, and assigning Nothing
    ''' detaches them all.
    ''' </summary>
    Dim WithEvents usbConn As USBConnection
    Public USBDataRead As String
    Dim USBReadCall As String
    Public strUSBSelectedPrinterHandle As String
    Public strSelectedPrinterModel As String
    ''' <summary>
    ''' Each query has its own field, from strGetDateTime through strGetGPIOValues, so setting one
    ''' never overwrites another; every one of them is Nothing until assigned.
    ''' </summary>
    Dim strGetDateTime As String
    Dim strGetStatInfo As String
    Dim strGetModelInfo As String
    Dim strGetStatSystem As String
    Dim strGetStatSensors As String
    Dim strGetLanguages As String
    Dim strGetMediaFiles As String
    Dim strGetNetCommInfo As String
    Dim strGetSerCommInfo As String
    Dim strGetStatCInfo As String
    Dim strGetFontInfo As String
    Dim strGetSymSetInfo As String
    Dim strGetServiceInfo As String
    Dim strGetPrinterValues As String
    ''' <summary>
    ''' intGetPrinterValuesRetry is an Int16 with range -32768 to 32767; under Visual Basic's
    ''' default integer overflow checking, adding 1 at 32767 throws OverflowException instead of
    ''' wrapping, while intGetPrinterValuesPass is an Integer and runs up to 2147483647.
    ''' </summary>
    Dim intGetPrinterValuesRetry As Int16
    Dim intGetPrinterValuesPass As Integer
    Dim strGetPrinterValuesDataReceived As String
    Dim strGetGPIOValues As String
    Dim strGetValueType As String
    ''' <summary>
    ''' intRetryUSB is also an Int16 and has the same 32767 ceiling under overflow checking.
    ''' </summary>
    Dim intRetryUSB As Int16
    ''' <summary>
    ''' Starts at 0, so code that reads the orientation before any value has been loaded sees 0.
    ''' </summary>
    Dim intPrintOrientation As Int16
    ''' <summary>
    ''' temp is Nothing until a DataTable is assigned, so touching its Rows or Columns before then
    ''' raises NullReferenceException.
    ''' </summary>
    Dim temp As DataTable
    Public ds As dsSTPrinter
    Public strOSPlatform As String
    Public strOSArchitecture As String
    Dim CanCancel As Boolean 'For cancelling async processes
    Dim EndOfComm As Boolean
    Dim blGetPrintValuesRedo As Boolean
    Dim _tzi As clsTimeZoneInfo
    Dim strTargetInstance As String
    ''' <summary>
    ''' These paper, media and ribbon values are held as String, so comparisons between them are
    ''' text comparisons: with the default binary compare, "10" &lt; "9" is True. Convert to a
    ''' number before any range or order test.
    ''' </summary>
    Dim strPaperLength As String
    Dim strMediaTypeID As String
    Dim strPaperSensingTypeID As String
    Dim strRibbonTypeID As String
    Dim strRibbonModeID As String

    Dim strPrinterMenuPassword As String
    Dim strPrinterMenuSecurityMode As String
    Dim strPJLPassword As String

    ''' <summary>
    ''' These flags are independent of the blWireless option flag further down; setting either one
    ''' does not change the other, so each has to be kept up to date on its own.
    ''' </summary>
    Dim blWirelessEnabled As Boolean
    Dim blWiredEnabled As Boolean
    Dim strHostNameInit As String
    Dim strSTPrinterUpgradeUtilPath As String
    Dim intGPIOPass As Integer
    Dim strGPIODataReceived As String
    Dim blConnected As Boolean
    ''' <summary>
    ''' strConnectionStatus is the only field with an initializer; it runs when the form is
    ''' constructed, before the rest of the constructor body. Together with blConnected, which
    ''' starts False, it begins in a disconnected state, but nothing here keeps the two in step, so
    ''' code that changes one must also change the other.
    ''' </summary>
    Dim strConnectionStatus As String = "Disconnected"
    ''' <summary>
    ''' All of these start False, so a new form acts as if no disconnect has been approved, no exit
    ''' was requested and no printer error or resume has occurred.
    ''' </summary>
    Dim blOKtoDisconnect As Boolean
    Dim blExitButtonInvoked As Boolean
    Dim blOnPrinterError As Boolean
    Dim blOnPrinterResumeEvent As Boolean
    ''' <summary>
    ''' The general and GPIO failure flags are separate, so setting one leaves the other as it was;
    ''' each has to be cleared on its own before a new attempt if it is to reflect only that
    ''' attempt.
    ''' </summary>
    Dim blFailMSGReceived As Boolean
    Dim blFailMSGReceivedGPIO As Boolean

    'Option Flags for Configuration Tab Visibility
    Dim blResetAppDefaults As Boolean
    ''' <summary>
    ''' All option flags start False, so every optional feature reads as absent until the flags are
    ''' set, and any tab that depends on them stays in its not-present state.
    ''' </summary>
    Dim blCutter As Boolean
    Dim blAudioAlarm As Boolean
    Dim blPresentSensor As Boolean
    Dim blRewinder As Boolean
    Dim blRibbonController As Boolean
    Dim blUSBHost As Boolean
    Dim blWireless As Boolean
    Dim blGPIO As Boolean
    'Model Flags for Hardware Capabilities
    Dim blModelCutter As Boolean
    ''' <summary>
    ''' The model flags do not map one-to-one onto the option flags: blModelPresentSensorADC sits
    ''' beside blPresentSensor and blModelGpio beside blGPIO, and the sensor flags from
    ''' blModelTOFSensorDual onward have no option counterpart, so code that copies one set into the
    ''' other has to pair them by hand.
    ''' </summary>
    Dim blModelAudioAlarm As Boolean
    Dim blModelPresentSensorADC As Boolean
    Dim blModelRewinder As Boolean
    Dim blModelGpio As Boolean
    Dim blModelRibbonController As Boolean
    Dim blModelRibbonMode As Boolean
    Dim blModelTOFSensorDual As Boolean
    Dim blModelAutoLoadSensor As Boolean
    Dim blModelPaperLowSensor As Boolean
    Dim blModelCoverOpenSensor As Boolean
    Dim blModelHeadPressureSensor As Boolean
    Dim blModelPaperWidthSensor As Boolean
    Dim blModelMotorTempSensor As Boolean
    ''' <summary>
    ''' Like every flag above it, this starts False, so the capability counts as missing until the
    ''' code sets it.
    ''' </summary>
    Dim blModelAutoTension As Boolean

End Class
