Partial Class frmConfigUtil
    Inherits System.Windows.Forms.Form

    Friend WithEvents ddlAdvPrinterOptions2ApplicatorSigType1 As System.Windows.Forms.ComboBox
    Friend WithEvents ddlAdvPrinterOptions2ApplicatorSigType8 As System.Windows.Forms.ComboBox
    Friend WithEvents ddlAdvPrinterOptions2ApplicatorSigType7 As System.Windows.Forms.ComboBox
    Friend WithEvents ddlAdvPrinterOptions2ApplicatorSigType6 As System.Windows.Forms.ComboBox
    Friend WithEvents ddlAdvPrinterOptions2ApplicatorSigType5 As System.Windows.Forms.ComboBox
    Friend WithEvents ddlAdvPrinterOptions2ApplicatorSigFunction8 As System.Windows.Forms.ComboBox
    Friend WithEvents ddlAdvPrinterOptions2ApplicatorSigFunction7 As System.Windows.Forms.ComboBox
    Friend WithEvents ddlAdvPrinterOptions2ApplicatorSigFunction6 As System.Windows.Forms.ComboBox
    Friend WithEvents ddlAdvPrinterOptions2ApplicatorSigFunction5 As System.Windows.Forms.ComboBox
    Friend WithEvents lnkAdvPrinterOptions25to8 As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkAdvPrinterOptions21to4 As System.Windows.Forms.LinkLabel
    Friend WithEvents tsmiUtilitiesPrintFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiHelpCheckForUpdates As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PanelDashBoardMenuDisplay As System.Windows.Forms.Panel
    Friend WithEvents pbAdvPrinterSpeedFeedSpeedAuto As System.Windows.Forms.PictureBox
    Friend WithEvents pbAdvPrinterSpeedReverseSpeedAuto As System.Windows.Forms.PictureBox
    Friend WithEvents pbAdvPrinterSpeedPrintSpeedAuto As System.Windows.Forms.PictureBox
    Friend WithEvents chkBasicPrinterPromptMode As System.Windows.Forms.CheckBox
    Friend WithEvents ckbAdvPrinterPresentationPromptMode As System.Windows.Forms.CheckBox
    Friend WithEvents chkBasicPrinterApplicatorMode As System.Windows.Forms.CheckBox
    Friend WithEvents btnToolsDataTimeNext As System.Windows.Forms.Button
    Friend WithEvents btnToolsDateTimePrevious As System.Windows.Forms.Button
    Friend WithEvents pbToolsSecurityPasswordCheck As System.Windows.Forms.PictureBox
    Friend WithEvents gbAdvCommGeneralServices As System.Windows.Forms.GroupBox
    Friend WithEvents ckbAdvCommGeneralEnableSNMP As System.Windows.Forms.CheckBox
    Friend WithEvents ckbAdvCommGeneralEnableSSH As System.Windows.Forms.CheckBox
    Friend WithEvents ckbAdvCommGeneralEnableNTP As System.Windows.Forms.CheckBox
    Friend WithEvents ddlBasicMediaPaperID As System.Windows.Forms.ComboBox
    Friend WithEvents ddlBasicMediaRibbonID As System.Windows.Forms.ComboBox
    Friend WithEvents tcBasicMedia As System.Windows.Forms.TabControl
    Friend WithEvents tpBasicMediaSelectMediaID As System.Windows.Forms.TabPage
    Friend WithEvents btnBasicMediaMediaIDNext As System.Windows.Forms.Button
    Friend WithEvents tpBasicMediaSelectType As System.Windows.Forms.TabPage
    Friend WithEvents btnBasicMediaMediaTypePrevious As System.Windows.Forms.Button
    Friend WithEvents lblBasicMediaMediaIDRequired As System.Windows.Forms.Label
    Friend WithEvents lblBasicMediaUpdateMediaRibbonIDonly As System.Windows.Forms.Label
    Friend WithEvents btnBasicMediaUpdateMediaRibbonIDonly As System.Windows.Forms.Button
    Friend WithEvents ckbAdvPrinterAutoSpeedAdjust As System.Windows.Forms.CheckBox
    Friend WithEvents ckbAdvPageFormatPrintTruncation As System.Windows.Forms.CheckBox
    Friend WithEvents ckbAdvPageFormatPrintOnGap As System.Windows.Forms.CheckBox
    Friend WithEvents btnAdvPrinterAlarmsPrevious As System.Windows.Forms.Button
    Friend WithEvents btnAdvPageDefaultsFontSettingsPrevious As System.Windows.Forms.Button
End Class
