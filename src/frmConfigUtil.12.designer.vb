Partial Class frmConfigUtil
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblTestPrintTestLabel As System.Windows.Forms.Label
    Friend WithEvents lblHome As System.Windows.Forms.Label
    Friend WithEvents lblAdvanced As System.Windows.Forms.Label
    Friend WithEvents lblBasic As System.Windows.Forms.Label
    Friend WithEvents lblTools As System.Windows.Forms.Label
    Friend WithEvents lblLanguage As System.Windows.Forms.Label
    Friend WithEvents lblTest As System.Windows.Forms.Label
    Friend WithEvents lblAdvancedPageDefaults As System.Windows.Forms.Label
    Friend WithEvents lblAdvancedPrintMedia As System.Windows.Forms.Label
    Friend WithEvents lblAdvancedCommunications As System.Windows.Forms.Label
    Friend WithEvents lblAdvancedPrinter As System.Windows.Forms.Label
    Friend WithEvents lblBasicPrinter As System.Windows.Forms.Label
    Friend WithEvents lblBasicPrintMedia As System.Windows.Forms.Label
    Friend WithEvents txtAdvCommWirelessSubnetMask As System.Windows.Forms.TextBox
    Friend WithEvents txtAdvCommWirelessGateway As System.Windows.Forms.TextBox
    Friend WithEvents txtAdvCommWirelessIPAddress As System.Windows.Forms.TextBox
    Friend WithEvents lblAdvCommWirelessSubnetMask As System.Windows.Forms.Label
    Friend WithEvents lblAdvCommWirelessGateway As System.Windows.Forms.Label
    Friend WithEvents lblAdvCommWirelessIPAddress As System.Windows.Forms.Label
    Friend WithEvents lblAdvCommEthernetDirections As System.Windows.Forms.Label
    Friend WithEvents tsmiHelpEldaNixWWW As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnLanguageHelpLink As System.Windows.Forms.Button
    Friend WithEvents btnTestHelpLink As System.Windows.Forms.Button
    Friend WithEvents btnBasicPrintMediaHelpLink As System.Windows.Forms.Button
    Friend WithEvents btnBasicPrinterHelpLink As System.Windows.Forms.Button
    Friend WithEvents btnAdvCommSerialHelpLink As System.Windows.Forms.Button
    Friend WithEvents btnAdvCommEthernetHelpLink As System.Windows.Forms.Button
    Friend WithEvents btnAdvCommWirelessHelpLink As System.Windows.Forms.Button
    Friend WithEvents btnAdvPrintMediaHelpLink As System.Windows.Forms.Button
    Friend WithEvents btnAdvPrinterAlarmsHelpLink As System.Windows.Forms.Button
    Friend WithEvents btnAdvPrinterAutoHelpLink As System.Windows.Forms.Button
    Friend WithEvents btnAdvPrinterPresentationHelpLink As System.Windows.Forms.Button
    Friend WithEvents btnAdvPrinterSpeedHelpLink As System.Windows.Forms.Button
    Friend WithEvents btnAdvPrinterOptionsHelpLink As System.Windows.Forms.Button
    Friend WithEvents btnAdvPageDefaultsHelpLink As System.Windows.Forms.Button
    Friend WithEvents lblLanguageUnitsOfMeasureInfo As System.Windows.Forms.Label
    Friend WithEvents lblBasicPrintAdjustDarknessDarker As System.Windows.Forms.Label
    Friend WithEvents lblBasicPrintAdjustDarknessLigher As System.Windows.Forms.Label
    Friend WithEvents btnBasicPrintAdjustDarknessDecrease As System.Windows.Forms.Button
    Friend WithEvents btnBasicPrintAdjustDarknessIncrease As System.Windows.Forms.Button
    Friend WithEvents lblBasicPrintAdjustDarknessCount As System.Windows.Forms.Label
    Friend WithEvents tbBasicPrintAdjustDarkness As System.Windows.Forms.TrackBar
    Friend WithEvents lblAdvCommEthernetPrimaryDNS As System.Windows.Forms.Label
    Friend WithEvents lblAdvCommEthernetSecondaryDNS As System.Windows.Forms.Label
    Friend WithEvents txtAdvCommEthernetSecondaryDNS As System.Windows.Forms.TextBox
    Friend WithEvents txtAdvCommEthernetPrimaryDNS As System.Windows.Forms.TextBox
    Friend WithEvents ddlAdvPrinterOptionsCutMethod As System.Windows.Forms.ComboBox
    Friend WithEvents ddlBasicPrinterCutMethod As System.Windows.Forms.ComboBox
    Friend WithEvents lblBasicPrintAdjustSharpnessDarker As System.Windows.Forms.Label
    Friend WithEvents lblBasicPrintAdjustSharpnessLigher As System.Windows.Forms.Label
    Friend WithEvents btnBasicPrintAdjustSharpnessDecrease As System.Windows.Forms.Button
    Friend WithEvents btnBasicPrintAdjustSharpnessIncrease As System.Windows.Forms.Button
    Friend WithEvents lblBasicPrintAdjustSharpnessCount As System.Windows.Forms.Label

End Class
