''' <summary>
''' Connectivity > USB through USBConnection, the Windows calls' stand-in and the stand-in printer.
''' </summary>
Public Class UsbTests
    Implements IClassFixture(Of PrinterStandIn)

    Private ReadOnly printer As PrinterStandIn

    Public Sub New(ByVal printer As PrinterStandIn)
        Me.printer = printer
    End Sub

    <Fact>
    Public Sub UsbConnectsAndReadsThePrintersValues()
        ' Passing True closes any open main window and starts the program again, so this test
        ' begins unconnected.
        Dim frm As frmConfigUtil = Ui.OpenMainWindow(True)
        ' GPIO MODE1 shows as applicator mode ticked once connected. It is set back to OFF
        ' afterwards for the other tests sharing the fixture.
        printer.SetValue("GPIO", "MODE1")
        Ui.Run(Sub()
                   Ui.MenuItem(frm, "tsmiConnectivityUSB").PerformClick()
                   Assert.Equal("USB", Ui.Find(Of Label)(frm, "lblConnectivityResult").Text)
                   ' The USB printer found by the search fills the first row of ds.USBPrinters.
                   Assert.Equal("pw Series p1115 USB Printer", frm.ds.USBPrinters.Rows(0)("PrinterName"))

                   Ui.Find(Of Button)(frm, "btnConnectivity").PerformClick()
                   Assert.Equal("Connected", Ui.Find(Of Label)(frm, "lblConnectionStatus").Text)
                   Assert.Equal("PW0000115", Ui.Find(Of Label)(frm, "lblDashBoardInfoSerialNumberData").Text)
                   Assert.True(Ui.Find(Of CheckBox)(frm, "chkBasicPrinterApplicatorMode").Checked)
               End Sub)
        printer.SetValue("GPIO", "OFF")
    End Sub

End Class
