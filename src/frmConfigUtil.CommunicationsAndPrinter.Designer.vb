Partial Class frmConfigUtil
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfigUtil))
        Me.btnAdvCommEthernetHelpLink.FlatAppearance.BorderSize = 0
        Me.btnAdvCommEthernetHelpLink.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvCommEthernetHelpLink.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvCommEthernetHelpLink.Name = "btnAdvCommEthernetHelpLink"
        Me.ToolTip1.SetToolTip(Me.btnAdvCommEthernetHelpLink, resources.GetString("btnAdvCommEthernetHelpLink.ToolTip"))
        Me.btnAdvCommEthernetHelpLink.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.lblAdvCommEthernetDirections, "lblAdvCommEthernetDirections")
        Me.lblAdvCommEthernetDirections.Name = "lblAdvCommEthernetDirections"
        resources.ApplyResources(Me.lblAdvCommEthernetDHCP, "lblAdvCommEthernetDHCP")
        Me.lblAdvCommEthernetDHCP.Name = "lblAdvCommEthernetDHCP"
        resources.ApplyResources(Me.lblAdvCommEthernetIPAddress, "lblAdvCommEthernetIPAddress")
        Me.lblAdvCommEthernetIPAddress.Name = "lblAdvCommEthernetIPAddress"
        resources.ApplyResources(Me.lblAdvCommEthernetGateway, "lblAdvCommEthernetGateway")
        Me.lblAdvCommEthernetGateway.Name = "lblAdvCommEthernetGateway"
        resources.ApplyResources(Me.txtAdvCommEthernetSubnetMask, "txtAdvCommEthernetSubnetMask")
        Me.txtAdvCommEthernetSubnetMask.Name = "txtAdvCommEthernetSubnetMask"
        resources.ApplyResources(Me.lblAdvCommEthernetSubnetMask, "lblAdvCommEthernetSubnetMask")
        Me.lblAdvCommEthernetSubnetMask.Name = "lblAdvCommEthernetSubnetMask"
        resources.ApplyResources(Me.txtAdvCommEthernetGateway, "txtAdvCommEthernetGateway")
        Me.txtAdvCommEthernetGateway.Name = "txtAdvCommEthernetGateway"
        resources.ApplyResources(Me.txtAdvCommEthernetIPAddress, "txtAdvCommEthernetIPAddress")
        Me.txtAdvCommEthernetIPAddress.Name = "txtAdvCommEthernetIPAddress"
        Me.tpAdvancedCommunicationsSerial.Controls.Add(Me.btnAdvCommSerialSubmitSettings)
        Me.tpAdvancedCommunicationsSerial.Controls.Add(Me.btnAdvCommSerialPrevious)
        Me.tpAdvancedCommunicationsSerial.Controls.Add(Me.lblAdvCommSerialConnectivityRequired)
        Me.tpAdvancedCommunicationsSerial.Controls.Add(Me.btnAdvCommSerialNext)
        Me.tpAdvancedCommunicationsSerial.Controls.Add(Me.btnAdvCommSerialHelpLink)
        Me.tpAdvancedCommunicationsSerial.Controls.Add(Me.lblAdvCommSerialBaudRate)
        Me.tpAdvancedCommunicationsSerial.Controls.Add(Me.lblAdvCommSerialStopBits)
        Me.tpAdvancedCommunicationsSerial.Controls.Add(Me.lblAdvCommSerialFlowControl)
        Me.tpAdvancedCommunicationsSerial.Controls.Add(Me.lblAdvCommSerialParity)
        Me.tpAdvancedCommunicationsSerial.Controls.Add(Me.ddlAdvCommSerialFlowControl)
        Me.tpAdvancedCommunicationsSerial.Controls.Add(Me.lblAdvCommSerialDataBits)
        Me.tpAdvancedCommunicationsSerial.Controls.Add(Me.ddlAdvCommSerialDataBits)
        Me.tpAdvancedCommunicationsSerial.Controls.Add(Me.ddlAdvCommSerialBaudRate)
        Me.tpAdvancedCommunicationsSerial.Controls.Add(Me.ddlAdvCommSerialParity)
        Me.tpAdvancedCommunicationsSerial.Controls.Add(Me.ddlAdvCommSerialStopBits)
        resources.ApplyResources(Me.tpAdvancedCommunicationsSerial, "tpAdvancedCommunicationsSerial")
        Me.tpAdvancedCommunicationsSerial.Name = "tpAdvancedCommunicationsSerial"
        Me.tpAdvancedCommunicationsSerial.UseVisualStyleBackColor = True
        Me.btnAdvCommSerialSubmitSettings.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.btnAdvCommSerialSubmitSettings, "btnAdvCommSerialSubmitSettings")
        Me.btnAdvCommSerialSubmitSettings.FlatAppearance.BorderSize = 0
        Me.btnAdvCommSerialSubmitSettings.Name = "btnAdvCommSerialSubmitSettings"
        Me.ToolTip1.SetToolTip(Me.btnAdvCommSerialSubmitSettings, resources.GetString("btnAdvCommSerialSubmitSettings.ToolTip"))
        Me.btnAdvCommSerialSubmitSettings.UseVisualStyleBackColor = True
        Me.btnAdvCommSerialPrevious.BackColor = System.Drawing.Color.Transparent
        Me.btnAdvCommSerialPrevious.BackgroundImage = My.Resources.Resources.Arrow_Previous
        resources.ApplyResources(Me.btnAdvCommSerialPrevious, "btnAdvCommSerialPrevious")
        Me.btnAdvCommSerialPrevious.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvCommSerialPrevious.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvCommSerialPrevious.FlatAppearance.BorderSize = 0
        Me.btnAdvCommSerialPrevious.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvCommSerialPrevious.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvCommSerialPrevious.Name = "btnAdvCommSerialPrevious"
        Me.ToolTip1.SetToolTip(Me.btnAdvCommSerialPrevious, resources.GetString("btnAdvCommSerialPrevious.ToolTip"))
        Me.btnAdvCommSerialPrevious.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.lblAdvCommSerialConnectivityRequired, "lblAdvCommSerialConnectivityRequired")
        Me.lblAdvCommSerialConnectivityRequired.ForeColor = System.Drawing.Color.Red
        Me.lblAdvCommSerialConnectivityRequired.Name = "lblAdvCommSerialConnectivityRequired"
        Me.btnAdvCommSerialNext.BackColor = System.Drawing.Color.Transparent
        Me.btnAdvCommSerialNext.BackgroundImage = My.Resources.Resources.Arrow_Next
        resources.ApplyResources(Me.btnAdvCommSerialNext, "btnAdvCommSerialNext")
        Me.btnAdvCommSerialNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvCommSerialNext.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvCommSerialNext.FlatAppearance.BorderSize = 0
        Me.btnAdvCommSerialNext.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvCommSerialNext.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvCommSerialNext.Name = "btnAdvCommSerialNext"
        Me.ToolTip1.SetToolTip(Me.btnAdvCommSerialNext, resources.GetString("btnAdvCommSerialNext.ToolTip"))
        Me.btnAdvCommSerialNext.UseVisualStyleBackColor = False
        Me.btnAdvCommSerialHelpLink.BackgroundImage = My.Resources.Resources.About
        resources.ApplyResources(Me.btnAdvCommSerialHelpLink, "btnAdvCommSerialHelpLink")
        Me.btnAdvCommSerialHelpLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvCommSerialHelpLink.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvCommSerialHelpLink.FlatAppearance.BorderSize = 0
        Me.btnAdvCommSerialHelpLink.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvCommSerialHelpLink.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvCommSerialHelpLink.Name = "btnAdvCommSerialHelpLink"
        Me.ToolTip1.SetToolTip(Me.btnAdvCommSerialHelpLink, resources.GetString("btnAdvCommSerialHelpLink.ToolTip"))
        Me.btnAdvCommSerialHelpLink.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.lblAdvCommSerialBaudRate, "lblAdvCommSerialBaudRate")
        Me.lblAdvCommSerialBaudRate.Name = "lblAdvCommSerialBaudRate"
        resources.ApplyResources(Me.lblAdvCommSerialStopBits, "lblAdvCommSerialStopBits")
        Me.lblAdvCommSerialStopBits.Name = "lblAdvCommSerialStopBits"
        resources.ApplyResources(Me.lblAdvCommSerialFlowControl, "lblAdvCommSerialFlowControl")
        Me.lblAdvCommSerialFlowControl.Name = "lblAdvCommSerialFlowControl"
        resources.ApplyResources(Me.lblAdvCommSerialParity, "lblAdvCommSerialParity")
        Me.lblAdvCommSerialParity.Name = "lblAdvCommSerialParity"
        Me.ddlAdvCommSerialFlowControl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ddlAdvCommSerialFlowControl, "ddlAdvCommSerialFlowControl")
        Me.ddlAdvCommSerialFlowControl.FormattingEnabled = True
        Me.ddlAdvCommSerialFlowControl.Items.AddRange(New Object() {resources.GetString("ddlAdvCommSerialFlowControl.Items"), resources.GetString("ddlAdvCommSerialFlowControl.Items1"), resources.GetString("ddlAdvCommSerialFlowControl.Items2"), resources.GetString("ddlAdvCommSerialFlowControl.Items3")})
        Me.ddlAdvCommSerialFlowControl.Name = "ddlAdvCommSerialFlowControl"
        resources.ApplyResources(Me.lblAdvCommSerialDataBits, "lblAdvCommSerialDataBits")
        Me.lblAdvCommSerialDataBits.Name = "lblAdvCommSerialDataBits"
        Me.ddlAdvCommSerialDataBits.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ddlAdvCommSerialDataBits, "ddlAdvCommSerialDataBits")
        Me.ddlAdvCommSerialDataBits.FormattingEnabled = True
        Me.ddlAdvCommSerialDataBits.Items.AddRange(New Object() {resources.GetString("ddlAdvCommSerialDataBits.Items"), resources.GetString("ddlAdvCommSerialDataBits.Items1")})
        Me.ddlAdvCommSerialDataBits.Name = "ddlAdvCommSerialDataBits"
        Me.ddlAdvCommSerialBaudRate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ddlAdvCommSerialBaudRate, "ddlAdvCommSerialBaudRate")
        Me.ddlAdvCommSerialBaudRate.FormattingEnabled = True
        Me.ddlAdvCommSerialBaudRate.Items.AddRange(New Object() {resources.GetString("ddlAdvCommSerialBaudRate.Items"), resources.GetString("ddlAdvCommSerialBaudRate.Items1"), resources.GetString("ddlAdvCommSerialBaudRate.Items2"), resources.GetString("ddlAdvCommSerialBaudRate.Items3"), resources.GetString("ddlAdvCommSerialBaudRate.Items4")})
        Me.ddlAdvCommSerialBaudRate.Name = "ddlAdvCommSerialBaudRate"
        Me.ddlAdvCommSerialParity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ddlAdvCommSerialParity, "ddlAdvCommSerialParity")
        Me.ddlAdvCommSerialParity.FormattingEnabled = True
        Me.ddlAdvCommSerialParity.Items.AddRange(New Object() {resources.GetString("ddlAdvCommSerialParity.Items"), resources.GetString("ddlAdvCommSerialParity.Items1"), resources.GetString("ddlAdvCommSerialParity.Items2")})
        Me.ddlAdvCommSerialParity.Name = "ddlAdvCommSerialParity"
        Me.ddlAdvCommSerialStopBits.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ddlAdvCommSerialStopBits, "ddlAdvCommSerialStopBits")
        Me.ddlAdvCommSerialStopBits.FormattingEnabled = True
        Me.ddlAdvCommSerialStopBits.Items.AddRange(New Object() {resources.GetString("ddlAdvCommSerialStopBits.Items"), resources.GetString("ddlAdvCommSerialStopBits.Items1")})
        Me.ddlAdvCommSerialStopBits.Name = "ddlAdvCommSerialStopBits"
        Me.tpAdvancedCommunicationsWireless.Controls.Add(Me.btnAdvCommWirelessNext)
        Me.tpAdvancedCommunicationsWireless.Controls.Add(Me.btnAdvCommWirelessPrevious)
        Me.tpAdvancedCommunicationsWireless.Controls.Add(Me.lblAdvCommWirelessConnectivityNoWirelessCard)
        Me.tpAdvancedCommunicationsWireless.Controls.Add(Me.btnAdvCommWirelessSubmitSettings)
        Me.tpAdvancedCommunicationsWireless.Controls.Add(Me.pbAdvCommWirelessSignalSecurity)
        Me.tpAdvancedCommunicationsWireless.Controls.Add(Me.PanelAdvCommWirelessSecurityKey)
        Me.tpAdvancedCommunicationsWireless.Controls.Add(Me.PanelAdvCommWirelessWPAENTUserPass)
        Me.tpAdvancedCommunicationsWireless.Controls.Add(Me.pbAdvCommWirelessSignalStrenth)
        Me.tpAdvancedCommunicationsWireless.Controls.Add(Me.lblAdvCommWirelessSignalStrength)
        Me.tpAdvancedCommunicationsWireless.Controls.Add(Me.btnAdvCommWirelessAvailableNetRefresh)
        Me.tpAdvancedCommunicationsWireless.Controls.Add(Me.txtAdvCommWirelessSSID)
        Me.tpAdvancedCommunicationsWireless.Controls.Add(Me.lblAdvCommWirelessAvailableWirelessNets)
        Me.tpAdvancedCommunicationsWireless.Controls.Add(Me.ddlAdvCommWirelessAvailableWirelessNets)
        Me.tpAdvancedCommunicationsWireless.Controls.Add(Me.lblAdvCommWirelessConnectivityRequired)
        Me.tpAdvancedCommunicationsWireless.Controls.Add(Me.ddlAdvCommWirelessEncryptionType)
        Me.tpAdvancedCommunicationsWireless.Controls.Add(Me.lblAdvCommWirelessEncryptionType)
        Me.tpAdvancedCommunicationsWireless.Controls.Add(Me.txtAdvCommWirelessSubnetMask)
        Me.tpAdvancedCommunicationsWireless.Controls.Add(Me.lblAdvCommWirelessDHCP)
        Me.tpAdvancedCommunicationsWireless.Controls.Add(Me.txtAdvCommWirelessGateway)
        Me.tpAdvancedCommunicationsWireless.Controls.Add(Me.lblAdvCommWirelessWirelessEnable)
        Me.tpAdvancedCommunicationsWireless.Controls.Add(Me.txtAdvCommWirelessIPAddress)
        Me.tpAdvancedCommunicationsWireless.Controls.Add(Me.lblAdvCommWirelessSecurityType)
        Me.tpAdvancedCommunicationsWireless.Controls.Add(Me.lblAdvCommWirelessSubnetMask)
        Me.tpAdvancedCommunicationsWireless.Controls.Add(Me.lblAdvCommWirelessSSID)
        Me.tpAdvancedCommunicationsWireless.Controls.Add(Me.lblAdvCommWirelessGateway)
        Me.tpAdvancedCommunicationsWireless.Controls.Add(Me.lblAdvCommWirelessIPAddress)
        Me.tpAdvancedCommunicationsWireless.Controls.Add(Me.ddlAdvCommWirelessSecurityType)
        Me.tpAdvancedCommunicationsWireless.Controls.Add(Me.gbAdvCommWirelessDHCP)
        Me.tpAdvancedCommunicationsWireless.Controls.Add(Me.gbAdvCommWirelessInfrastruture)
        Me.tpAdvancedCommunicationsWireless.Controls.Add(Me.btnAdvCommWirelessHelpLink)
        resources.ApplyResources(Me.tpAdvancedCommunicationsWireless, "tpAdvancedCommunicationsWireless")
        Me.tpAdvancedCommunicationsWireless.Name = "tpAdvancedCommunicationsWireless"
        Me.tpAdvancedCommunicationsWireless.UseVisualStyleBackColor = True
        Me.btnAdvCommWirelessNext.BackColor = System.Drawing.Color.Transparent
        Me.btnAdvCommWirelessNext.BackgroundImage = My.Resources.Resources.Arrow_Next
        resources.ApplyResources(Me.btnAdvCommWirelessNext, "btnAdvCommWirelessNext")
        Me.btnAdvCommWirelessNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvCommWirelessNext.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvCommWirelessNext.FlatAppearance.BorderSize = 0
        Me.btnAdvCommWirelessNext.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvCommWirelessNext.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvCommWirelessNext.Name = "btnAdvCommWirelessNext"
        Me.ToolTip1.SetToolTip(Me.btnAdvCommWirelessNext, resources.GetString("btnAdvCommWirelessNext.ToolTip"))
        Me.btnAdvCommWirelessNext.UseVisualStyleBackColor = False
        Me.btnAdvCommWirelessPrevious.BackColor = System.Drawing.Color.Transparent
        Me.btnAdvCommWirelessPrevious.BackgroundImage = My.Resources.Resources.Arrow_Previous
        resources.ApplyResources(Me.btnAdvCommWirelessPrevious, "btnAdvCommWirelessPrevious")
        Me.btnAdvCommWirelessPrevious.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvCommWirelessPrevious.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvCommWirelessPrevious.FlatAppearance.BorderSize = 0
        Me.btnAdvCommWirelessPrevious.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvCommWirelessPrevious.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvCommWirelessPrevious.Name = "btnAdvCommWirelessPrevious"
        Me.ToolTip1.SetToolTip(Me.btnAdvCommWirelessPrevious, resources.GetString("btnAdvCommWirelessPrevious.ToolTip"))
        Me.btnAdvCommWirelessPrevious.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.lblAdvCommWirelessConnectivityNoWirelessCard, "lblAdvCommWirelessConnectivityNoWirelessCard")
        Me.lblAdvCommWirelessConnectivityNoWirelessCard.ForeColor = System.Drawing.Color.Red
        Me.lblAdvCommWirelessConnectivityNoWirelessCard.Name = "lblAdvCommWirelessConnectivityNoWirelessCard"
        Me.btnAdvCommWirelessSubmitSettings.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.btnAdvCommWirelessSubmitSettings, "btnAdvCommWirelessSubmitSettings")
        Me.btnAdvCommWirelessSubmitSettings.FlatAppearance.BorderSize = 0
        Me.btnAdvCommWirelessSubmitSettings.Name = "btnAdvCommWirelessSubmitSettings"
        Me.ToolTip1.SetToolTip(Me.btnAdvCommWirelessSubmitSettings, resources.GetString("btnAdvCommWirelessSubmitSettings.ToolTip"))
        Me.btnAdvCommWirelessSubmitSettings.UseVisualStyleBackColor = True
        Me.pbAdvCommWirelessSignalSecurity.BackgroundImage = My.Resources.Resources.WirelessSecurity
        resources.ApplyResources(Me.pbAdvCommWirelessSignalSecurity, "pbAdvCommWirelessSignalSecurity")
        Me.pbAdvCommWirelessSignalSecurity.Name = "pbAdvCommWirelessSignalSecurity"
        Me.pbAdvCommWirelessSignalSecurity.TabStop = False
        Me.PanelAdvCommWirelessSecurityKey.Controls.Add(Me.lblAdvCommWirelessWEPKey)
        Me.PanelAdvCommWirelessSecurityKey.Controls.Add(Me.txtAdvCommWirelessSecurityKey)
        Me.PanelAdvCommWirelessSecurityKey.Controls.Add(Me.ckbAdvCommWirelessSecurityKeyShowChar)
        Me.PanelAdvCommWirelessSecurityKey.Controls.Add(Me.txtAdvCommWirelessSecurityKeyConfirm)
        Me.PanelAdvCommWirelessSecurityKey.Controls.Add(Me.pbAdvCommWirelessSecurityKeysEqual)
        resources.ApplyResources(Me.PanelAdvCommWirelessSecurityKey, "PanelAdvCommWirelessSecurityKey")
        Me.PanelAdvCommWirelessSecurityKey.Name = "PanelAdvCommWirelessSecurityKey"
        resources.ApplyResources(Me.lblAdvCommWirelessWEPKey, "lblAdvCommWirelessWEPKey")
        Me.lblAdvCommWirelessWEPKey.Name = "lblAdvCommWirelessWEPKey"
        resources.ApplyResources(Me.txtAdvCommWirelessSecurityKey, "txtAdvCommWirelessSecurityKey")
        Me.txtAdvCommWirelessSecurityKey.Name = "txtAdvCommWirelessSecurityKey"
        Me.txtAdvCommWirelessSecurityKey.UseSystemPasswordChar = True
        resources.ApplyResources(Me.ckbAdvCommWirelessSecurityKeyShowChar, "ckbAdvCommWirelessSecurityKeyShowChar")
        Me.ckbAdvCommWirelessSecurityKeyShowChar.Name = "ckbAdvCommWirelessSecurityKeyShowChar"
        Me.ckbAdvCommWirelessSecurityKeyShowChar.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.txtAdvCommWirelessSecurityKeyConfirm, "txtAdvCommWirelessSecurityKeyConfirm")
        Me.txtAdvCommWirelessSecurityKeyConfirm.Name = "txtAdvCommWirelessSecurityKeyConfirm"
        Me.txtAdvCommWirelessSecurityKeyConfirm.UseSystemPasswordChar = True
        Me.pbAdvCommWirelessSecurityKeysEqual.BackgroundImage = My.Resources.Resources.TextBoxes_Equal
        resources.ApplyResources(Me.pbAdvCommWirelessSecurityKeysEqual, "pbAdvCommWirelessSecurityKeysEqual")
        Me.pbAdvCommWirelessSecurityKeysEqual.Name = "pbAdvCommWirelessSecurityKeysEqual"
        Me.pbAdvCommWirelessSecurityKeysEqual.TabStop = False
        Me.PanelAdvCommWirelessWPAENTUserPass.Controls.Add(Me.lblAdvCommWirelessWPAENTPassword)
        Me.PanelAdvCommWirelessWPAENTUserPass.Controls.Add(Me.lblAdvCommWirelessWPAENTUserName)
        Me.PanelAdvCommWirelessWPAENTUserPass.Controls.Add(Me.txtAdvCommWirelessWPAENTUserName)
        Me.PanelAdvCommWirelessWPAENTUserPass.Controls.Add(Me.txtAdvCommWirelessWPAENTPassword)
        resources.ApplyResources(Me.PanelAdvCommWirelessWPAENTUserPass, "PanelAdvCommWirelessWPAENTUserPass")
        Me.PanelAdvCommWirelessWPAENTUserPass.Name = "PanelAdvCommWirelessWPAENTUserPass"
        resources.ApplyResources(Me.lblAdvCommWirelessWPAENTPassword, "lblAdvCommWirelessWPAENTPassword")
        Me.lblAdvCommWirelessWPAENTPassword.Name = "lblAdvCommWirelessWPAENTPassword"
        resources.ApplyResources(Me.lblAdvCommWirelessWPAENTUserName, "lblAdvCommWirelessWPAENTUserName")
        Me.lblAdvCommWirelessWPAENTUserName.Name = "lblAdvCommWirelessWPAENTUserName"
        resources.ApplyResources(Me.txtAdvCommWirelessWPAENTUserName, "txtAdvCommWirelessWPAENTUserName")
        Me.txtAdvCommWirelessWPAENTUserName.Name = "txtAdvCommWirelessWPAENTUserName"
        Me.ToolTip1.SetToolTip(Me.txtAdvCommWirelessWPAENTUserName, resources.GetString("txtAdvCommWirelessWPAENTUserName.ToolTip"))
        Me.txtAdvCommWirelessWPAENTUserName.UseSystemPasswordChar = False
        resources.ApplyResources(Me.txtAdvCommWirelessWPAENTPassword, "txtAdvCommWirelessWPAENTPassword")
        Me.txtAdvCommWirelessWPAENTPassword.Name = "txtAdvCommWirelessWPAENTPassword"
        Me.ToolTip1.SetToolTip(Me.txtAdvCommWirelessWPAENTPassword, resources.GetString("txtAdvCommWirelessWPAENTPassword.ToolTip"))
        Me.txtAdvCommWirelessWPAENTPassword.UseSystemPasswordChar = True
        Me.pbAdvCommWirelessSignalStrenth.BackgroundImage = My.Resources.Resources.wireless_bar0
        resources.ApplyResources(Me.pbAdvCommWirelessSignalStrenth, "pbAdvCommWirelessSignalStrenth")
        Me.pbAdvCommWirelessSignalStrenth.Name = "pbAdvCommWirelessSignalStrenth"
        Me.pbAdvCommWirelessSignalStrenth.TabStop = False
        resources.ApplyResources(Me.lblAdvCommWirelessSignalStrength, "lblAdvCommWirelessSignalStrength")
        Me.lblAdvCommWirelessSignalStrength.Name = "lblAdvCommWirelessSignalStrength"
        resources.ApplyResources(Me.btnAdvCommWirelessAvailableNetRefresh, "btnAdvCommWirelessAvailableNetRefresh")
        Me.btnAdvCommWirelessAvailableNetRefresh.BackColor = System.Drawing.Color.Transparent
        Me.btnAdvCommWirelessAvailableNetRefresh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvCommWirelessAvailableNetRefresh.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvCommWirelessAvailableNetRefresh.FlatAppearance.BorderSize = 0
        Me.btnAdvCommWirelessAvailableNetRefresh.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnAdvCommWirelessAvailableNetRefresh.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnAdvCommWirelessAvailableNetRefresh.Image = My.Resources.Resources.Wireless_Refresh_up
        Me.btnAdvCommWirelessAvailableNetRefresh.Name = "btnAdvCommWirelessAvailableNetRefresh"
        Me.ToolTip1.SetToolTip(Me.btnAdvCommWirelessAvailableNetRefresh, resources.GetString("btnAdvCommWirelessAvailableNetRefresh.ToolTip"))
        Me.btnAdvCommWirelessAvailableNetRefresh.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.txtAdvCommWirelessSSID, "txtAdvCommWirelessSSID")
        Me.txtAdvCommWirelessSSID.Name = "txtAdvCommWirelessSSID"
        resources.ApplyResources(Me.lblAdvCommWirelessAvailableWirelessNets, "lblAdvCommWirelessAvailableWirelessNets")
        Me.lblAdvCommWirelessAvailableWirelessNets.Name = "lblAdvCommWirelessAvailableWirelessNets"
        Me.ddlAdvCommWirelessAvailableWirelessNets.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ddlAdvCommWirelessAvailableWirelessNets, "ddlAdvCommWirelessAvailableWirelessNets")
        Me.ddlAdvCommWirelessAvailableWirelessNets.FormattingEnabled = True
        Me.ddlAdvCommWirelessAvailableWirelessNets.Items.AddRange(New Object() {resources.GetString("ddlAdvCommWirelessAvailableWirelessNets.Items")})
        Me.ddlAdvCommWirelessAvailableWirelessNets.Name = "ddlAdvCommWirelessAvailableWirelessNets"
        resources.ApplyResources(Me.lblAdvCommWirelessConnectivityRequired, "lblAdvCommWirelessConnectivityRequired")
        Me.lblAdvCommWirelessConnectivityRequired.ForeColor = System.Drawing.Color.Red
        Me.lblAdvCommWirelessConnectivityRequired.Name = "lblAdvCommWirelessConnectivityRequired"
        Me.ddlAdvCommWirelessEncryptionType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ddlAdvCommWirelessEncryptionType, "ddlAdvCommWirelessEncryptionType")
        Me.ddlAdvCommWirelessEncryptionType.FormattingEnabled = True
        Me.ddlAdvCommWirelessEncryptionType.Name = "ddlAdvCommWirelessEncryptionType"
        resources.ApplyResources(Me.lblAdvCommWirelessEncryptionType, "lblAdvCommWirelessEncryptionType")
        Me.lblAdvCommWirelessEncryptionType.Name = "lblAdvCommWirelessEncryptionType"
        resources.ApplyResources(Me.txtAdvCommWirelessSubnetMask, "txtAdvCommWirelessSubnetMask")
        Me.txtAdvCommWirelessSubnetMask.Name = "txtAdvCommWirelessSubnetMask"
        resources.ApplyResources(Me.lblAdvCommWirelessDHCP, "lblAdvCommWirelessDHCP")
        Me.lblAdvCommWirelessDHCP.Name = "lblAdvCommWirelessDHCP"
        resources.ApplyResources(Me.txtAdvCommWirelessGateway, "txtAdvCommWirelessGateway")
        Me.txtAdvCommWirelessGateway.Name = "txtAdvCommWirelessGateway"
        resources.ApplyResources(Me.lblAdvCommWirelessWirelessEnable, "lblAdvCommWirelessWirelessEnable")
        Me.lblAdvCommWirelessWirelessEnable.Name = "lblAdvCommWirelessWirelessEnable"
        resources.ApplyResources(Me.txtAdvCommWirelessIPAddress, "txtAdvCommWirelessIPAddress")
        Me.txtAdvCommWirelessIPAddress.Name = "txtAdvCommWirelessIPAddress"
        resources.ApplyResources(Me.lblAdvCommWirelessSecurityType, "lblAdvCommWirelessSecurityType")
        Me.lblAdvCommWirelessSecurityType.Name = "lblAdvCommWirelessSecurityType"
        resources.ApplyResources(Me.lblAdvCommWirelessSubnetMask, "lblAdvCommWirelessSubnetMask")
        Me.lblAdvCommWirelessSubnetMask.Name = "lblAdvCommWirelessSubnetMask"
        resources.ApplyResources(Me.lblAdvCommWirelessSSID, "lblAdvCommWirelessSSID")
        Me.lblAdvCommWirelessSSID.Name = "lblAdvCommWirelessSSID"
        resources.ApplyResources(Me.lblAdvCommWirelessGateway, "lblAdvCommWirelessGateway")
        Me.lblAdvCommWirelessGateway.Name = "lblAdvCommWirelessGateway"
        resources.ApplyResources(Me.lblAdvCommWirelessIPAddress, "lblAdvCommWirelessIPAddress")
        Me.lblAdvCommWirelessIPAddress.Name = "lblAdvCommWirelessIPAddress"
        Me.ddlAdvCommWirelessSecurityType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ddlAdvCommWirelessSecurityType, "ddlAdvCommWirelessSecurityType")
        Me.ddlAdvCommWirelessSecurityType.FormattingEnabled = True
        Me.ddlAdvCommWirelessSecurityType.Items.AddRange(New Object() {resources.GetString("ddlAdvCommWirelessSecurityType.Items"), resources.GetString("ddlAdvCommWirelessSecurityType.Items1"), resources.GetString("ddlAdvCommWirelessSecurityType.Items2"), resources.GetString("ddlAdvCommWirelessSecurityType.Items3")})
        Me.ddlAdvCommWirelessSecurityType.Name = "ddlAdvCommWirelessSecurityType"
        Me.gbAdvCommWirelessDHCP.Controls.Add(Me.rbAdvCommWirelessDHCPDisable)
        Me.gbAdvCommWirelessDHCP.Controls.Add(Me.rbAdvCommWirelessDHCPEnable)
        resources.ApplyResources(Me.gbAdvCommWirelessDHCP, "gbAdvCommWirelessDHCP")
        Me.gbAdvCommWirelessDHCP.Name = "gbAdvCommWirelessDHCP"
        Me.gbAdvCommWirelessDHCP.TabStop = False
        resources.ApplyResources(Me.rbAdvCommWirelessDHCPDisable, "rbAdvCommWirelessDHCPDisable")
        Me.rbAdvCommWirelessDHCPDisable.Name = "rbAdvCommWirelessDHCPDisable"
        Me.rbAdvCommWirelessDHCPDisable.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.rbAdvCommWirelessDHCPEnable, "rbAdvCommWirelessDHCPEnable")
        Me.rbAdvCommWirelessDHCPEnable.Name = "rbAdvCommWirelessDHCPEnable"
        Me.rbAdvCommWirelessDHCPEnable.UseVisualStyleBackColor = True
        Me.gbAdvCommWirelessInfrastruture.Controls.Add(Me.rbAdvCommWirelessWirelessEnableDisable)
        Me.gbAdvCommWirelessInfrastruture.Controls.Add(Me.rbAdvCommWirelessWirelessEnableEnable)
        resources.ApplyResources(Me.gbAdvCommWirelessInfrastruture, "gbAdvCommWirelessInfrastruture")
        Me.gbAdvCommWirelessInfrastruture.Name = "gbAdvCommWirelessInfrastruture"
        Me.gbAdvCommWirelessInfrastruture.TabStop = False
        resources.ApplyResources(Me.rbAdvCommWirelessWirelessEnableDisable, "rbAdvCommWirelessWirelessEnableDisable")
        Me.rbAdvCommWirelessWirelessEnableDisable.Name = "rbAdvCommWirelessWirelessEnableDisable"
        Me.rbAdvCommWirelessWirelessEnableDisable.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.rbAdvCommWirelessWirelessEnableEnable, "rbAdvCommWirelessWirelessEnableEnable")
        Me.rbAdvCommWirelessWirelessEnableEnable.Name = "rbAdvCommWirelessWirelessEnableEnable"
        Me.rbAdvCommWirelessWirelessEnableEnable.UseVisualStyleBackColor = True
        Me.btnAdvCommWirelessHelpLink.BackgroundImage = My.Resources.Resources.About
        resources.ApplyResources(Me.btnAdvCommWirelessHelpLink, "btnAdvCommWirelessHelpLink")
        Me.btnAdvCommWirelessHelpLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvCommWirelessHelpLink.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvCommWirelessHelpLink.FlatAppearance.BorderSize = 0
        Me.btnAdvCommWirelessHelpLink.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvCommWirelessHelpLink.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvCommWirelessHelpLink.Name = "btnAdvCommWirelessHelpLink"
        Me.ToolTip1.SetToolTip(Me.btnAdvCommWirelessHelpLink, resources.GetString("btnAdvCommWirelessHelpLink.ToolTip"))
        Me.btnAdvCommWirelessHelpLink.UseVisualStyleBackColor = True
        Me.tpAdvancedCommunicationsGeneral.Controls.Add(Me.lblAdvCommGeneralHostIOTimeoutSeconds)
        Me.tpAdvancedCommunicationsGeneral.Controls.Add(Me.btnAdvCommGeneralSettingsSubmitSettings)
        Me.tpAdvancedCommunicationsGeneral.Controls.Add(Me.gbAdvCommGeneralServices)
        Me.tpAdvancedCommunicationsGeneral.Controls.Add(Me.txtAdvCommGeneralNetworkID)
        Me.tpAdvancedCommunicationsGeneral.Controls.Add(Me.lblAdvCommGeneralNetworkID)
        Me.tpAdvancedCommunicationsGeneral.Controls.Add(Me.lblAdvCommGeneralSettingsRequired)
        Me.tpAdvancedCommunicationsGeneral.Controls.Add(Me.btnAdvCommGeneralHelpLink)
        Me.tpAdvancedCommunicationsGeneral.Controls.Add(Me.btnAdvCommGeneralSettingsPrevious)
        Me.tpAdvancedCommunicationsGeneral.Controls.Add(Me.lblAdvCommGeneralHostIOTimeout)
        Me.tpAdvancedCommunicationsGeneral.Controls.Add(Me.nudAdvCommGeneralHostIOTimeout)
        resources.ApplyResources(Me.tpAdvancedCommunicationsGeneral, "tpAdvancedCommunicationsGeneral")
        Me.tpAdvancedCommunicationsGeneral.Name = "tpAdvancedCommunicationsGeneral"
        Me.tpAdvancedCommunicationsGeneral.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.lblAdvCommGeneralHostIOTimeoutSeconds, "lblAdvCommGeneralHostIOTimeoutSeconds")
        Me.lblAdvCommGeneralHostIOTimeoutSeconds.Name = "lblAdvCommGeneralHostIOTimeoutSeconds"
        Me.btnAdvCommGeneralSettingsSubmitSettings.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.btnAdvCommGeneralSettingsSubmitSettings, "btnAdvCommGeneralSettingsSubmitSettings")
        Me.btnAdvCommGeneralSettingsSubmitSettings.FlatAppearance.BorderSize = 0
        Me.btnAdvCommGeneralSettingsSubmitSettings.Name = "btnAdvCommGeneralSettingsSubmitSettings"
        Me.ToolTip1.SetToolTip(Me.btnAdvCommGeneralSettingsSubmitSettings, resources.GetString("btnAdvCommGeneralSettingsSubmitSettings.ToolTip"))
        Me.btnAdvCommGeneralSettingsSubmitSettings.UseVisualStyleBackColor = True
        Me.gbAdvCommGeneralServices.Controls.Add(Me.ckbAdvCommGeneralEnableLPD)
        Me.gbAdvCommGeneralServices.Controls.Add(Me.ckbAdvCommGeneralEnableWWW)
        Me.gbAdvCommGeneralServices.Controls.Add(Me.ckbAdvCommGeneralEnableSNMP)
        Me.gbAdvCommGeneralServices.Controls.Add(Me.ckbAdvCommGeneralEnableSSH)
        Me.gbAdvCommGeneralServices.Controls.Add(Me.ckbAdvCommGeneralEnableNTP)
        resources.ApplyResources(Me.gbAdvCommGeneralServices, "gbAdvCommGeneralServices")
        Me.gbAdvCommGeneralServices.Name = "gbAdvCommGeneralServices"
        Me.gbAdvCommGeneralServices.TabStop = False
        resources.ApplyResources(Me.ckbAdvCommGeneralEnableLPD, "ckbAdvCommGeneralEnableLPD")
        Me.ckbAdvCommGeneralEnableLPD.Checked = True
        Me.ckbAdvCommGeneralEnableLPD.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckbAdvCommGeneralEnableLPD.Name = "ckbAdvCommGeneralEnableLPD"
        Me.ckbAdvCommGeneralEnableLPD.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ckbAdvCommGeneralEnableWWW, "ckbAdvCommGeneralEnableWWW")
        Me.ckbAdvCommGeneralEnableWWW.Checked = True
        Me.ckbAdvCommGeneralEnableWWW.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckbAdvCommGeneralEnableWWW.Name = "ckbAdvCommGeneralEnableWWW"
        Me.ckbAdvCommGeneralEnableWWW.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ckbAdvCommGeneralEnableSNMP, "ckbAdvCommGeneralEnableSNMP")
        Me.ckbAdvCommGeneralEnableSNMP.Checked = True
        Me.ckbAdvCommGeneralEnableSNMP.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckbAdvCommGeneralEnableSNMP.Name = "ckbAdvCommGeneralEnableSNMP"
        Me.ckbAdvCommGeneralEnableSNMP.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ckbAdvCommGeneralEnableSSH, "ckbAdvCommGeneralEnableSSH")
        Me.ckbAdvCommGeneralEnableSSH.Checked = True
        Me.ckbAdvCommGeneralEnableSSH.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckbAdvCommGeneralEnableSSH.Name = "ckbAdvCommGeneralEnableSSH"
        Me.ckbAdvCommGeneralEnableSSH.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ckbAdvCommGeneralEnableNTP, "ckbAdvCommGeneralEnableNTP")
        Me.ckbAdvCommGeneralEnableNTP.Name = "ckbAdvCommGeneralEnableNTP"
        Me.ckbAdvCommGeneralEnableNTP.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.txtAdvCommGeneralNetworkID, "txtAdvCommGeneralNetworkID")
        Me.txtAdvCommGeneralNetworkID.Name = "txtAdvCommGeneralNetworkID"
        resources.ApplyResources(Me.lblAdvCommGeneralNetworkID, "lblAdvCommGeneralNetworkID")
        Me.lblAdvCommGeneralNetworkID.Name = "lblAdvCommGeneralNetworkID"
        resources.ApplyResources(Me.lblAdvCommGeneralSettingsRequired, "lblAdvCommGeneralSettingsRequired")
        Me.lblAdvCommGeneralSettingsRequired.ForeColor = System.Drawing.Color.Red
        Me.lblAdvCommGeneralSettingsRequired.Name = "lblAdvCommGeneralSettingsRequired"
        Me.btnAdvCommGeneralHelpLink.BackgroundImage = My.Resources.Resources.About
        resources.ApplyResources(Me.btnAdvCommGeneralHelpLink, "btnAdvCommGeneralHelpLink")
        Me.btnAdvCommGeneralHelpLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvCommGeneralHelpLink.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvCommGeneralHelpLink.FlatAppearance.BorderSize = 0
        Me.btnAdvCommGeneralHelpLink.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvCommGeneralHelpLink.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvCommGeneralHelpLink.Name = "btnAdvCommGeneralHelpLink"
        Me.ToolTip1.SetToolTip(Me.btnAdvCommGeneralHelpLink, resources.GetString("btnAdvCommGeneralHelpLink.ToolTip"))
        Me.btnAdvCommGeneralHelpLink.UseVisualStyleBackColor = True
        Me.btnAdvCommGeneralSettingsPrevious.BackColor = System.Drawing.Color.Transparent
        Me.btnAdvCommGeneralSettingsPrevious.BackgroundImage = My.Resources.Resources.Arrow_Previous
        resources.ApplyResources(Me.btnAdvCommGeneralSettingsPrevious, "btnAdvCommGeneralSettingsPrevious")
        Me.btnAdvCommGeneralSettingsPrevious.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvCommGeneralSettingsPrevious.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvCommGeneralSettingsPrevious.FlatAppearance.BorderSize = 0
        Me.btnAdvCommGeneralSettingsPrevious.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvCommGeneralSettingsPrevious.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvCommGeneralSettingsPrevious.Name = "btnAdvCommGeneralSettingsPrevious"
        Me.ToolTip1.SetToolTip(Me.btnAdvCommGeneralSettingsPrevious, resources.GetString("btnAdvCommGeneralSettingsPrevious.ToolTip"))
        Me.btnAdvCommGeneralSettingsPrevious.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.lblAdvCommGeneralHostIOTimeout, "lblAdvCommGeneralHostIOTimeout")
        Me.lblAdvCommGeneralHostIOTimeout.Name = "lblAdvCommGeneralHostIOTimeout"
        resources.ApplyResources(Me.nudAdvCommGeneralHostIOTimeout, "nudAdvCommGeneralHostIOTimeout")
        Me.nudAdvCommGeneralHostIOTimeout.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.nudAdvCommGeneralHostIOTimeout.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudAdvCommGeneralHostIOTimeout.Name = "nudAdvCommGeneralHostIOTimeout"
        Me.nudAdvCommGeneralHostIOTimeout.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PanelAdvancedPrinter.Controls.Add(Me.tcAdvancedPrinter)
        Me.PanelAdvancedPrinter.Controls.Add(Me.lblAdvPrinterTitle)
        resources.ApplyResources(Me.PanelAdvancedPrinter, "PanelAdvancedPrinter")
        Me.PanelAdvancedPrinter.Name = "PanelAdvancedPrinter"
        Me.tcAdvancedPrinter.Controls.Add(Me.tpAdvancedPrinterPresentation)
        Me.tcAdvancedPrinter.Controls.Add(Me.tpAdvancedPrinterAuto)
        Me.tcAdvancedPrinter.Controls.Add(Me.tpAdvancedPrinterSpeed)
        Me.tcAdvancedPrinter.Controls.Add(Me.tpAdvancedPrinterAlarms)
        Me.tcAdvancedPrinter.Controls.Add(Me.tpAdvancedPrinterOptions)
        Me.tcAdvancedPrinter.Controls.Add(Me.tpAdvancedPrinterOptions2)
        Me.tcAdvancedPrinter.Controls.Add(Me.tpAdvancedPrinterSetDefaults)
        resources.ApplyResources(Me.tcAdvancedPrinter, "tcAdvancedPrinter")
        Me.tcAdvancedPrinter.HotTrack = True
        Me.tcAdvancedPrinter.Name = "tcAdvancedPrinter"
        Me.tcAdvancedPrinter.SelectedIndex = 0
        Me.tpAdvancedPrinterPresentation.Controls.Add(Me.btnAdvPrinterPresentationSubmit)
        Me.tpAdvancedPrinterPresentation.Controls.Add(Me.ckbAdvPrinterPresentationPromptMode)
        Me.tpAdvancedPrinterPresentation.Controls.Add(Me.pbAdvPrinterPresentationAutoPresentDist)
        Me.tpAdvancedPrinterPresentation.Controls.Add(Me.btnAdvPrinterPresentationPrevious)
        Me.tpAdvancedPrinterPresentation.Controls.Add(Me.btnAdvPrinterPresentationNext)
        Me.tpAdvancedPrinterPresentation.Controls.Add(Me.btnAdvPrinterPresentationHelpLink)
        Me.tpAdvancedPrinterPresentation.Controls.Add(Me.lblAdvPrinterPresentationPresentTimeout)
        Me.tpAdvancedPrinterPresentation.Controls.Add(Me.Label17)
        Me.tpAdvancedPrinterPresentation.Controls.Add(Me.lblUnitsOfMeasure8)
        Me.tpAdvancedPrinterPresentation.Controls.Add(Me.lblAdvPrinterPresentationLabelPresentDistance)
        Me.tpAdvancedPrinterPresentation.Controls.Add(Me.nudAdvPrinterPresentationPresentTimeout)
        Me.tpAdvancedPrinterPresentation.Controls.Add(Me.nudAdvPrinterPresentationLabelPresentDistance)
        resources.ApplyResources(Me.tpAdvancedPrinterPresentation, "tpAdvancedPrinterPresentation")
        Me.tpAdvancedPrinterPresentation.Name = "tpAdvancedPrinterPresentation"
        Me.tpAdvancedPrinterPresentation.UseVisualStyleBackColor = True
        Me.btnAdvPrinterPresentationSubmit.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.btnAdvPrinterPresentationSubmit, "btnAdvPrinterPresentationSubmit")
        Me.btnAdvPrinterPresentationSubmit.FlatAppearance.BorderSize = 0
        Me.btnAdvPrinterPresentationSubmit.Name = "btnAdvPrinterPresentationSubmit"
        Me.ToolTip1.SetToolTip(Me.btnAdvPrinterPresentationSubmit, resources.GetString("btnAdvPrinterPresentationSubmit.ToolTip"))
        Me.btnAdvPrinterPresentationSubmit.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ckbAdvPrinterPresentationPromptMode, "ckbAdvPrinterPresentationPromptMode")
        Me.ckbAdvPrinterPresentationPromptMode.Name = "ckbAdvPrinterPresentationPromptMode"
        Me.ckbAdvPrinterPresentationPromptMode.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.pbAdvPrinterPresentationAutoPresentDist, "pbAdvPrinterPresentationAutoPresentDist")
        Me.pbAdvPrinterPresentationAutoPresentDist.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbAdvPrinterPresentationAutoPresentDist.Image = My.Resources.Resources.Auto_20x20
        Me.pbAdvPrinterPresentationAutoPresentDist.Name = "pbAdvPrinterPresentationAutoPresentDist"
        Me.pbAdvPrinterPresentationAutoPresentDist.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pbAdvPrinterPresentationAutoPresentDist, resources.GetString("pbAdvPrinterPresentationAutoPresentDist.ToolTip"))
        Me.btnAdvPrinterPresentationPrevious.BackColor = System.Drawing.Color.Transparent
        Me.btnAdvPrinterPresentationPrevious.BackgroundImage = My.Resources.Resources.Arrow_Previous
        resources.ApplyResources(Me.btnAdvPrinterPresentationPrevious, "btnAdvPrinterPresentationPrevious")
        Me.btnAdvPrinterPresentationPrevious.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvPrinterPresentationPrevious.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvPrinterPresentationPrevious.FlatAppearance.BorderSize = 0
        Me.btnAdvPrinterPresentationPrevious.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvPrinterPresentationPrevious.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvPrinterPresentationPrevious.Name = "btnAdvPrinterPresentationPrevious"
        Me.ToolTip1.SetToolTip(Me.btnAdvPrinterPresentationPrevious, resources.GetString("btnAdvPrinterPresentationPrevious.ToolTip"))
        Me.btnAdvPrinterPresentationPrevious.UseVisualStyleBackColor = False
        Me.btnAdvPrinterPresentationNext.BackColor = System.Drawing.Color.Transparent
        Me.btnAdvPrinterPresentationNext.BackgroundImage = My.Resources.Resources.Arrow_Next
        resources.ApplyResources(Me.btnAdvPrinterPresentationNext, "btnAdvPrinterPresentationNext")
        Me.btnAdvPrinterPresentationNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvPrinterPresentationNext.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvPrinterPresentationNext.FlatAppearance.BorderSize = 0
        Me.btnAdvPrinterPresentationNext.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvPrinterPresentationNext.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvPrinterPresentationNext.Name = "btnAdvPrinterPresentationNext"
        Me.ToolTip1.SetToolTip(Me.btnAdvPrinterPresentationNext, resources.GetString("btnAdvPrinterPresentationNext.ToolTip"))
        Me.btnAdvPrinterPresentationNext.UseVisualStyleBackColor = False
        Me.btnAdvPrinterPresentationHelpLink.BackgroundImage = My.Resources.Resources.About
        resources.ApplyResources(Me.btnAdvPrinterPresentationHelpLink, "btnAdvPrinterPresentationHelpLink")
        Me.btnAdvPrinterPresentationHelpLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvPrinterPresentationHelpLink.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvPrinterPresentationHelpLink.FlatAppearance.BorderSize = 0
        Me.btnAdvPrinterPresentationHelpLink.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvPrinterPresentationHelpLink.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvPrinterPresentationHelpLink.Name = "btnAdvPrinterPresentationHelpLink"
        Me.ToolTip1.SetToolTip(Me.btnAdvPrinterPresentationHelpLink, resources.GetString("btnAdvPrinterPresentationHelpLink.ToolTip"))
        Me.btnAdvPrinterPresentationHelpLink.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.lblAdvPrinterPresentationPresentTimeout, "lblAdvPrinterPresentationPresentTimeout")
        Me.lblAdvPrinterPresentationPresentTimeout.Name = "lblAdvPrinterPresentationPresentTimeout"
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        resources.ApplyResources(Me.lblUnitsOfMeasure8, "lblUnitsOfMeasure8")
        Me.lblUnitsOfMeasure8.Name = "lblUnitsOfMeasure8"
        resources.ApplyResources(Me.lblAdvPrinterPresentationLabelPresentDistance, "lblAdvPrinterPresentationLabelPresentDistance")
        Me.lblAdvPrinterPresentationLabelPresentDistance.Name = "lblAdvPrinterPresentationLabelPresentDistance"
        resources.ApplyResources(Me.nudAdvPrinterPresentationPresentTimeout, "nudAdvPrinterPresentationPresentTimeout")
        Me.nudAdvPrinterPresentationPresentTimeout.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudAdvPrinterPresentationPresentTimeout.Name = "nudAdvPrinterPresentationPresentTimeout"
        Me.nudAdvPrinterPresentationLabelPresentDistance.DecimalPlaces = 2
        resources.ApplyResources(Me.nudAdvPrinterPresentationLabelPresentDistance, "nudAdvPrinterPresentationLabelPresentDistance")
        Me.nudAdvPrinterPresentationLabelPresentDistance.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nudAdvPrinterPresentationLabelPresentDistance.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.nudAdvPrinterPresentationLabelPresentDistance.Name = "nudAdvPrinterPresentationLabelPresentDistance"
        Me.nudAdvPrinterPresentationLabelPresentDistance.Value = New Decimal(New Integer() {45, 0, 0, 131072})
        Me.tpAdvancedPrinterAuto.Controls.Add(Me.btnAdvPrinterAutoSubmit)
        Me.tpAdvancedPrinterAuto.Controls.Add(Me.ckbAdvPrinterAutoSpeedAdjust)
        Me.tpAdvancedPrinterAuto.Controls.Add(Me.btnAdvPrinterAutoPrevious)
        Me.tpAdvancedPrinterAuto.Controls.Add(Me.btnAdvPrinterAutoNext)
        Me.tpAdvancedPrinterAuto.Controls.Add(Me.btnAdvPrinterAutoHelpLink)
        Me.tpAdvancedPrinterAuto.Controls.Add(Me.ckbAdvPrinterAutoCalibrate)
        Me.tpAdvancedPrinterAuto.Controls.Add(Me.ckbAdvPrinterAutoLoad)
        Me.tpAdvancedPrinterAuto.Controls.Add(Me.ckbAdvPrinterAutoTension)
        Me.tpAdvancedPrinterAuto.Controls.Add(Me.ckbAdvPrinterAutoOptionDetect)
        Me.tpAdvancedPrinterAuto.Controls.Add(Me.ckbAdvPrinterAutoPresentDistance)
        Me.tpAdvancedPrinterAuto.Controls.Add(Me.ckbAdvPrinterAutoPressure)
        resources.ApplyResources(Me.tpAdvancedPrinterAuto, "tpAdvancedPrinterAuto")
        Me.tpAdvancedPrinterAuto.Name = "tpAdvancedPrinterAuto"
        Me.tpAdvancedPrinterAuto.UseVisualStyleBackColor = True
        Me.btnAdvPrinterAutoSubmit.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.btnAdvPrinterAutoSubmit, "btnAdvPrinterAutoSubmit")
        Me.btnAdvPrinterAutoSubmit.FlatAppearance.BorderSize = 0
        Me.btnAdvPrinterAutoSubmit.Name = "btnAdvPrinterAutoSubmit"
        Me.ToolTip1.SetToolTip(Me.btnAdvPrinterAutoSubmit, resources.GetString("btnAdvPrinterAutoSubmit.ToolTip"))
        Me.btnAdvPrinterAutoSubmit.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ckbAdvPrinterAutoSpeedAdjust, "ckbAdvPrinterAutoSpeedAdjust")
        Me.ckbAdvPrinterAutoSpeedAdjust.Checked = True
        Me.ckbAdvPrinterAutoSpeedAdjust.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckbAdvPrinterAutoSpeedAdjust.Name = "ckbAdvPrinterAutoSpeedAdjust"
        Me.ckbAdvPrinterAutoSpeedAdjust.UseVisualStyleBackColor = True
        Me.btnAdvPrinterAutoPrevious.BackColor = System.Drawing.Color.Transparent
        Me.btnAdvPrinterAutoPrevious.BackgroundImage = My.Resources.Resources.Arrow_Previous
        resources.ApplyResources(Me.btnAdvPrinterAutoPrevious, "btnAdvPrinterAutoPrevious")
        Me.btnAdvPrinterAutoPrevious.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvPrinterAutoPrevious.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvPrinterAutoPrevious.FlatAppearance.BorderSize = 0
        Me.btnAdvPrinterAutoPrevious.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvPrinterAutoPrevious.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvPrinterAutoPrevious.Name = "btnAdvPrinterAutoPrevious"
        Me.ToolTip1.SetToolTip(Me.btnAdvPrinterAutoPrevious, resources.GetString("btnAdvPrinterAutoPrevious.ToolTip"))
        Me.btnAdvPrinterAutoPrevious.UseVisualStyleBackColor = False
        Me.btnAdvPrinterAutoNext.BackColor = System.Drawing.Color.Transparent
        Me.btnAdvPrinterAutoNext.BackgroundImage = My.Resources.Resources.Arrow_Next
        resources.ApplyResources(Me.btnAdvPrinterAutoNext, "btnAdvPrinterAutoNext")
        Me.btnAdvPrinterAutoNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvPrinterAutoNext.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvPrinterAutoNext.FlatAppearance.BorderSize = 0
        Me.btnAdvPrinterAutoNext.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvPrinterAutoNext.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvPrinterAutoNext.Name = "btnAdvPrinterAutoNext"
        Me.ToolTip1.SetToolTip(Me.btnAdvPrinterAutoNext, resources.GetString("btnAdvPrinterAutoNext.ToolTip"))
        Me.btnAdvPrinterAutoNext.UseVisualStyleBackColor = False
        Me.btnAdvPrinterAutoHelpLink.BackgroundImage = My.Resources.Resources.About
        resources.ApplyResources(Me.btnAdvPrinterAutoHelpLink, "btnAdvPrinterAutoHelpLink")
        Me.btnAdvPrinterAutoHelpLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdvPrinterAutoHelpLink.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdvPrinterAutoHelpLink.FlatAppearance.BorderSize = 0
        Me.btnAdvPrinterAutoHelpLink.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnAdvPrinterAutoHelpLink.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAdvPrinterAutoHelpLink.Name = "btnAdvPrinterAutoHelpLink"
        Me.ToolTip1.SetToolTip(Me.btnAdvPrinterAutoHelpLink, resources.GetString("btnAdvPrinterAutoHelpLink.ToolTip"))
        Me.btnAdvPrinterAutoHelpLink.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ckbAdvPrinterAutoCalibrate, "ckbAdvPrinterAutoCalibrate")
        Me.ckbAdvPrinterAutoCalibrate.Name = "ckbAdvPrinterAutoCalibrate"
        Me.ckbAdvPrinterAutoCalibrate.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ckbAdvPrinterAutoLoad, "ckbAdvPrinterAutoLoad")
        Me.ckbAdvPrinterAutoLoad.Name = "ckbAdvPrinterAutoLoad"
        Me.ckbAdvPrinterAutoLoad.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ckbAdvPrinterAutoTension, "ckbAdvPrinterAutoTension")
        Me.ckbAdvPrinterAutoTension.Checked = True
        Me.ckbAdvPrinterAutoTension.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub
End Class
