''' <summary>
''' The Advanced page's Communications tabs against the stand-in printer.
''' </summary>
Public Class CommunicationsTests
    Implements IClassFixture(Of PrinterStandIn)

    ''' <summary>
    ''' Shared by all tests in this class as an xUnit class fixture, so values a test sets on it
    ''' persist into later tests.
    ''' </summary>
    Private ReadOnly printer As PrinterStandIn

    Public Sub New(ByVal printer As PrinterStandIn)
        Me.printer = printer
    End Sub

    ''' <summary>
    ''' Opens Advanced and its Communications panel through Ui.ShowPanel, then selects the named tab
    ''' page; returns the main window so callers can find that tab's controls.
    ''' </summary>
    Private Shared Function ShowTab(ByVal strTabPage As String) As frmConfigUtil
        Dim frm As frmConfigUtil = Ui.ShowPanel("btnAdvanced", "btnAdvancedCommunications")
        Ui.Run(Sub() Ui.Find(Of TabControl)(frm, "tcAdvancedCommunications").SelectedTab = Ui.Find(Of TabPage)(frm, strTabPage))
        Return frm
    End Function

    <Fact>
    Public Sub EthernetAddressesAreCheckedAndSent()
        Dim frm As frmConfigUtil = ShowTab("tpAdvancedCommunicationsEthernet")
        Ui.Run(Sub()
                   ' Disabling DHCP enables the static address box, which is asserted before
                   ' anything is typed into it.
                   Ui.Find(Of RadioButton)(frm, "rbAdvCommEthernetDHCPDisable").Checked = True
                   Dim txtIP As TextBox = Ui.Find(Of TextBox)(frm, "txtAdvCommEthernetIPAddress")
                   Dim btnSubmit As Button = Ui.Find(Of Button)(frm, "btnAdvCommEthernetSubmitSettings")
                   Assert.True(txtIP.Enabled)
                   ' 300 is above 255, so the address is invalid: the text turns red and Submit is
                   ' disabled.
                   txtIP.Text = "300.1.1.1"
                   Assert.Equal(Drawing.Color.Red, txtIP.ForeColor)
                   Assert.False(btnSubmit.Enabled)
                   ' An empty address must also keep Submit disabled.
                   txtIP.Text = ""
                   Assert.False(btnSubmit.Enabled)
                   ' A valid address turns green and enables Submit again; this is the address
                   ' that gets sent.
                   txtIP.Text = "127.0.0.9"
                   Assert.Equal(Drawing.Color.Green, txtIP.ForeColor)
                   Assert.True(btnSubmit.Enabled)
                   btnSubmit.PerformClick()
               End Sub)
        ' The DHCP setting and the address are stored in the printer's NETWORK group, not in
        ' VARIABLES.
        Dim strNetwork As String = printer.Query("NETWORK")
        Assert.Contains("DHCP=OFF;", strNetwork)
        Assert.Contains("IPADDRESS=127.0.0.9;", strNetwork)
    End Sub

    <Fact>
    Public Sub GeneralSettingsNeedAHostName()
        Dim frm As frmConfigUtil = ShowTab("tpAdvancedCommunicationsGeneral")
        Ui.Run(Sub()
                   Dim txtNetworkID As TextBox = Ui.Find(Of TextBox)(frm, "txtAdvCommGeneralNetworkID")
                   Dim btnSubmit As Button = Ui.Find(Of Button)(frm, "btnAdvCommGeneralSettingsSubmitSettings")
                   ' A host name that contains a space is rejected and Submit is disabled; the
                   ' hyphenated name that follows is accepted.
                   txtNetworkID.Text = "bad host"
                   Assert.False(btnSubmit.Enabled)
                   txtNetworkID.Text = "label-printer-1"
                   Ui.Find(Of CheckBox)(frm, "ckbAdvCommGeneralEnableLPD").Checked = False
                   btnSubmit.PerformClick()
               End Sub)
        Dim strNetwork As String = printer.Query("NETWORK")
        Assert.Contains("HOSTNAME=label-printer-1;", strNetwork)
        Assert.Contains("LPD=OFF;", strNetwork)
    End Sub

    <Fact>
    Public Sub SerialSettingsAreSent()
        Dim frm As frmConfigUtil = ShowTab("tpAdvancedCommunicationsSerial")
        Ui.Run(Sub()
                   ' These choices go to the SERIAL group, with the parity name upper-cased, so
                   ' "Even" becomes EVEN.
                   Ui.Find(Of ComboBox)(frm, "ddlAdvCommSerialBaudRate").SelectedItem = "38400"
                   Ui.Find(Of ComboBox)(frm, "ddlAdvCommSerialParity").SelectedItem = "Even"
                   Ui.Find(Of Button)(frm, "btnAdvCommSerialSubmitSettings").PerformClick()
               End Sub)
        Assert.Contains("BAUDRATE=38400;", printer.Query("SERIAL"))
        Assert.Contains("PARITY=EVEN;", printer.Query("SERIAL"))
    End Sub

    <Fact>
    Public Sub WirelessNetworksAndKeys()
        Dim frm As frmConfigUtil = ShowTab("tpAdvancedCommunicationsWireless")
        Ui.Run(Sub()
                   ' Wireless is enabled before Refresh; the refreshed list holds a prompt item
                   ' followed by the two networks the printer reports.
                   Ui.Find(Of RadioButton)(frm, "rbAdvCommWirelessWirelessEnableEnable").Checked = True
                   Ui.Find(Of Button)(frm, "btnAdvCommWirelessAvailableNetRefresh").PerformClick()
                   Dim ddlNets As ComboBox = Ui.Find(Of ComboBox)(frm, "ddlAdvCommWirelessAvailableWirelessNets")
                   Assert.Equal(New Object() {"Select a Network", "LabelNet", "ShopFloor"}, ddlNets.Items.Cast(Of Object).ToArray())
                   ' Picking a network fills its SSID and its security type into their fields.
                   ddlNets.SelectedItem = "LabelNet"
                   Assert.Equal("LabelNet", Ui.Find(Of TextBox)(frm, "txtAdvCommWirelessSSID").Text)
                   Assert.Equal("WPA-PSK", Ui.Find(Of ComboBox)(frm, "ddlAdvCommWirelessSecurityType").SelectedItem)

                   ' A key and a confirmation that differ set the picture box Tag to "NotEqual"
                   ' and disable Submit; making them match sets the Tag to "Equal".
                   Ui.Find(Of TextBox)(frm, "txtAdvCommWirelessSecurityKey").Text = "secret1"
                   Ui.Find(Of TextBox)(frm, "txtAdvCommWirelessSecurityKeyConfirm").Text = "secret2"
                   Assert.Equal("NotEqual", Ui.Find(Of PictureBox)(frm, "pbAdvCommWirelessSecurityKeysEqual").Tag)
                   Assert.False(Ui.Find(Of Button)(frm, "btnAdvCommWirelessSubmitSettings").Enabled)
                   Ui.Find(Of TextBox)(frm, "txtAdvCommWirelessSecurityKeyConfirm").Text = "secret1"
                   Assert.Equal("Equal", Ui.Find(Of PictureBox)(frm, "pbAdvCommWirelessSecurityKeysEqual").Tag)
                   Ui.Find(Of Button)(frm, "btnAdvCommWirelessSubmitSettings").PerformClick()
               End Sub)
        Dim strNetwork As String = printer.Query("NETWORK")
        Assert.Contains("WIRELESS=ON;", strNetwork)
        Assert.Contains("SSID=LabelNet;", strNetwork)
        Assert.Contains("SECURITYTYPE=WPA-PSK;", strNetwork)
        Assert.Contains("WIRELESSKEY=secret1;", strNetwork)
    End Sub

    <Fact>
    Public Sub MismatchedKeyIsNotSentFromAnotherTab()
        ' The printer holds a key before the window reads it, so Get Printer Values fills both key
        ' fields with Alpha-111 and they match.
        printer.SetValue("SECURITYTYPE", "WPA-PSK")
        printer.SetValue("WIRELESSKEY", "Alpha-111")
        Dim frm As frmConfigUtil = ShowTab("tpAdvancedCommunicationsWireless")
        Ui.Run(Sub()
                   Ui.MenuItem(frm, "tsmiFileGetPrinterValues").PerformClick()
                   Assert.Equal("Alpha-111", Ui.Find(Of TextBox)(frm, "txtAdvCommWirelessSecurityKeyConfirm").Text)
                   Assert.Equal("Equal", Ui.Find(Of PictureBox)(frm, "pbAdvCommWirelessSecurityKeysEqual").Tag)
                   ' Only the key is changed, which leaves the key and its confirmation unequal.
                   Ui.Find(Of TextBox)(frm, "txtAdvCommWirelessSecurityKey").Text = "Alpha-112"
               End Sub)
        ' The test leaves for the Ethernet tab, edits a field there and returns to Wireless before
        ' Submit; the mismatched key must still not be sent, so the printer keeps Alpha-111.
        ShowTab("tpAdvancedCommunicationsEthernet")
        Ui.Run(Sub() Ui.Find(Of TextBox)(frm, "txtAdvCommEthernetGateway").Text = "127.0.0.254")
        ShowTab("tpAdvancedCommunicationsWireless")
        Ui.Run(Sub() Ui.Find(Of Button)(frm, "btnAdvCommWirelessSubmitSettings").PerformClick())
        Assert.Contains("WIRELESSKEY=Alpha-111;", printer.Query("NETWORK"))
    End Sub

End Class
