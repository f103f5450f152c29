Imports System.IO

''' <summary>
''' TCP/IP connection, reading and sending the printer's values, and the dashboard, against the
''' stand-in printer.
''' </summary>
Public Class ConnectionTests
    Implements IClassFixture(Of PrinterStandIn)

    ''' <summary>
    ''' One instance for the whole class, so a value a test changes on it must be put back for the
    ''' tests that follow.
    ''' </summary>
    Private ReadOnly printer As PrinterStandIn

    Public Sub New(ByVal printer As PrinterStandIn)
        Me.printer = printer
    End Sub

    <Fact>
    Public Sub ScanTestConnectAndDisconnect()
        Dim frm As frmConfigUtil = Ui.OpenMainWindow()
        Dim dlg As frmConnectNetwork = Ui.OpenNetworkDialog(frm)
        ' Assigned inside Ui.Run and read by the later WaitFor and Ui.Run calls, which is why it
        ' is declared outside the lambdas.
        Dim lbScanned As ListBox = Nothing
        Ui.Run(Sub()
                   Ui.Find(Of TextBox)(dlg, "txtStartScanIP").Text = "127.0.0.1"
                   Ui.Find(Of TextBox)(dlg, "txtEndScanIP").Text = "127.0.0.5"
                   Ui.Find(Of Button)(dlg, "btnStartIPScan").PerformClick()
                   lbScanned = Ui.Find(Of ListBox)(dlg, "lbScannedIPs")
               End Sub)
        Ui.WaitFor(Function() lbScanned.Items.Contains("Scan completed"))
        Assert.Equal(New Object() {"Scan started", "127.0.0.1", "Scan completed"}, Ui.Run(Function() lbScanned.Items.Cast(Of Object).ToArray()))

        ' Testing the address must report the printer's model before Connect (btnUpdate) is used.
        Assert.Contains("Printer Model = p1115", Ui.TestAddress(dlg, "127.0.0.1"))
        Ui.Run(Sub() Ui.Find(Of Button)(dlg, "btnUpdate").PerformClick())
        Ui.Run(Sub()
                   ' Connect hands the address back to the main window, which shows TCP/IP as the
                   ' connection type.
                   Assert.Equal("TCP/IP", Ui.Find(Of Label)(frm, "lblConnectivityResult").Text)
                   Assert.Equal("127.0.0.1", frm.TCPIPAddress)
                   ' btnConnectivity toggles: the first click connects and fills the dashboard
                   ' from the printer, and the second click disconnects.
                   Ui.Find(Of Button)(frm, "btnConnectivity").PerformClick()
                   Assert.Equal("Connected", Ui.Find(Of Label)(frm, "lblConnectionStatus").Text)
                   Assert.Equal("p1115", Ui.Find(Of Label)(frm, "lblDashBoardInfoPrinterModelData").Text)
                   Assert.Equal("PW0000115", Ui.Find(Of Label)(frm, "lblDashBoardInfoSerialNumberData").Text)
                   Assert.Equal("Ready", Ui.Find(Of Label)(frm, "lblDashBoardSystemStatusData").Text)

                   Ui.Find(Of Button)(frm, "btnConnectivity").PerformClick()
                   Assert.Equal("Disconnected", Ui.Find(Of Label)(frm, "lblConnectionStatus").Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub TestingAnAddressWithoutAPrinterGivesTheError()
        Dim dlg As frmConnectNetwork = Ui.OpenNetworkDialog(Ui.OpenMainWindow())
        ' Connect waits for a successful test.
        Assert.False(Ui.Run(Function() Ui.Find(Of Button)(dlg, "btnUpdate").Enabled))
        Assert.Contains("refused", Ui.TestAddress(dlg, "127.0.0.2"))
        Assert.False(Ui.Run(Function() Ui.Find(Of Button)(dlg, "btnUpdate").Enabled))
        ' Nor does a reply without a model, which must not take the model tested before, or a
        ' model that is not supported.
        Assert.Contains("Printer Model = p1115", Ui.TestAddress(dlg, "127.0.0.1"))
        Using other As New OtherPrinter("127.0.0.3", "PRINTERSERIALNUM=PW0000003;", "PRINTERMODEL=x9;")
            Assert.DoesNotContain("p1115", Ui.TestAddress(dlg, "127.0.0.3"))
            Assert.False(Ui.Run(Function() Ui.Find(Of Button)(dlg, "btnUpdate").Enabled))
            Assert.Contains("Printer Model (x9) does not match", Ui.TestAddress(dlg, "127.0.0.3"))
            Assert.False(Ui.Run(Function() Ui.Find(Of Button)(dlg, "btnUpdate").Enabled))
        End Using
        ' The main window takes the stand-in printer's model again.
        Ui.TestAddress(dlg, "127.0.0.1")
        Ui.Run(Sub() Ui.Find(Of Button)(dlg, "btnCancel").PerformClick())
    End Sub

    <Fact>
    Public Sub ConnectDialogsHelpOpensTheConnectivityPage()
        ' HelpLog gives the path of a file that records opened help pages; the file is polled
        ' because the page opens after the click returns.
        Dim strPages As String = Ui.HelpLog()
        Dim dlg As frmConnectNetwork = Ui.OpenNetworkDialog(Ui.OpenMainWindow())
        Ui.Run(Sub() Ui.Find(Of Button)(dlg, "btnConnectivityTCPIPHelp").PerformClick())
        Ui.WaitFor(Function() File.ReadAllText(strPages).Contains("page htmfiles/CUMenuBar/Connectivity.htm"))
        Ui.Run(Sub() Ui.Find(Of Button)(dlg, "btnCancel").PerformClick())
    End Sub

    <Fact>
    Public Sub QuickScanListsThePrinterAndGoesOn()
        Dim dlg As frmConnectNetwork = Ui.OpenNetworkDialog(Ui.OpenMainWindow())
        ' Set by the posted lambda; Record.Exception keeps any failure of the click so that it can
        ' be asserted on this thread after the scan.
        Dim exScan As Exception = Nothing
        Dim blScanned As Boolean
        ' A printer past the end address is not scanned.
        Dim other As New OtherPrinter("127.0.0.5")
        ' Posted rather than run, because the click shows two message boxes and does not return
        ' until they are answered; the test answers both with OK from here and then waits for
        ' blScanned.
        Ui.Post(Sub()
                    Ui.Find(Of TextBox)(dlg, "txtStartScanIP").Text = "127.0.0.1"
                    Ui.Find(Of TextBox)(dlg, "txtEndScanIP").Text = "127.0.0.4"
                    exScan = Record.Exception(Sub() Ui.Find(Of Button)(dlg, "Button1").PerformClick())
                    blScanned = True
                End Sub)
        Ui.AnswerMessageBox("OK")
        Ui.AnswerMessageBox("OK")
        Ui.WaitFor(Function() blScanned)
        other.Dispose()
        Assert.Null(exScan)
        Ui.Run(Sub()
                   ' The quick scan lists only the address, without the start and end entries that
                   ' the other scan adds.
                   Assert.Equal(New Object() {"127.0.0.1"}, Ui.Find(Of ListBox)(dlg, "lbScannedIPs").Items.Cast(Of Object).ToArray())
                   Ui.Find(Of Button)(dlg, "btnCancel").PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub GetPrinterValuesShowsAValueChangedOnThePrinter()
        Dim frm As frmConfigUtil = Ui.ConnectedMainWindow()
        ' Set after connecting, so only Get Printer Values can bring the new value into the
        ' window.
        printer.SetValue("KEYPROMPT", "ON")
        Ui.Run(Sub()
                   Ui.MenuItem(frm, "tsmiFileGetPrinterValues").PerformClick()
                   Assert.True(Ui.Find(Of CheckBox)(frm, "chkBasicPrinterPromptMode").Checked)
                   Assert.True(Ui.Find(Of CheckBox)(frm, "ckbAdvPrinterPresentationPromptMode").Checked)
               End Sub)
        ' Put back to OFF because the fixture is shared with the later tests of this class.
        printer.SetValue("KEYPROMPT", "OFF")
    End Sub

    <Fact>
    Public Sub SendToPrinterSetsTheWindowsValueOnThePrinter()
        Dim frm As frmConfigUtil = Ui.ConnectedMainWindow()
        Ui.Run(Sub()
                   Ui.Find(Of Button)(frm, "btnBasic").PerformClick()
                   Dim chkRewinder As CheckBox = Ui.Find(Of CheckBox)(frm, "chkBasicPrinterRewinder")
                   ' Cleared and then set, so a change is raised even if the box was already
                   ' checked; Submit then sends REWINDER=AUTOWIND.
                   chkRewinder.Checked = False
                   chkRewinder.Checked = True
                   Ui.Find(Of Button)(frm, "btnBasicPrinterSubmit").PerformClick()
               End Sub)
        Assert.Contains("REWINDER=AUTOWIND;", printer.Query("VARIABLES"))
    End Sub

    <Fact>
    Public Sub SendToPrinterSendsTheTrackBarsAndNumberBoxesShown()
        Dim frm As frmConfigUtil = Ui.ConnectedMainWindow()
        Ui.Run(Sub()
                   Ui.Find(Of Button)(frm, "btnBasic").PerformClick()
                   Ui.Find(Of Button)(frm, "btnBasicPrintAdjust").PerformClick()
                   ' Darkness becomes -6, and Sharpness 1 plus one Increase gives 2; Send To
                   ' Printer from the menu must send these current values and the Advanced page's
                   ' width, and must copy the darkness to the Advanced bar.
                   Ui.Find(Of TrackBar)(frm, "tbBasicPrintAdjustDarkness").Value = -6
                   Ui.Find(Of TrackBar)(frm, "tbBasicPrintAdjustSharpness").Value = 1
                   Ui.Find(Of Button)(frm, "btnBasicPrintAdjustSharpnessIncrease").PerformClick()
                   Ui.Find(Of NumericUpDown)(frm, "nudAdvPageFormatPrintWidth").Value = 2.5D
                   Ui.MenuItem(frm, "tsmiSendToPrinter").PerformClick()
                   Assert.Equal(-6, Ui.Find(Of TrackBar)(frm, "tbAdvAdjustmentsPrintDarkness").Value)
               End Sub)
        Dim strVariables As String = printer.Query("VARIABLES")
        Assert.Contains("DARKNESS=-6;SHARPNESS=2;", strVariables)
        Assert.Contains("PAPERWIDTH=2.5;", strVariables)
    End Sub

    <Fact>
    Public Sub DashboardUpdatesStatusFeedsAndOpensInfo()
        Dim frm As frmConfigUtil = Ui.ConnectedMainWindow()
        ' The status is changed on the printer and then read in by the dashboard's update button.
        printer.SetValue("STATUS", "Paper Out")
        Ui.Run(Sub()
                   Ui.Find(Of Button)(frm, "btnHome").PerformClick()
                   Ui.Find(Of Button)(frm, "btnDashboardUpdateStatus").PerformClick()
                   Assert.Equal("Paper Out", Ui.Find(Of Label)(frm, "lblDashBoardSystemStatusData").Text)
                   ' Form Feed sends a job to the printer; this is checked last, by polling the
                   ' printer's job folder for a file that contains @PJL FORMFEED.
                   Ui.Find(Of Button)(frm, "btnDashboardFormFeed").PerformClick()
                   Ui.Find(Of Button)(frm, "btnDashboardInfo").PerformClick()
                   Assert.True(Ui.Find(Of Control)(frm, "scpInfo").Visible)
               End Sub)
        ' Put back before the wait, so the later tests of this class see Ready even if the wait
        ' fails.
        printer.SetValue("STATUS", "Ready")
        Ui.WaitFor(Function() Directory.GetFiles(printer.strJobs).Any(Function(f) File.ReadAllText(f).Contains("@PJL FORMFEED")))
    End Sub

End Class
