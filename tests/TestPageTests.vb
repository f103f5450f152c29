Imports System.IO
Imports System.Text.RegularExpressions

''' <summary>
''' The Test and Info pages against the stand-in printer.
''' </summary>
Public Class TestPageTests
    Implements IClassFixture(Of PrinterStandIn)

    ''' <summary>
    ''' The PrinterStandIn fixture is shared by every test in this class, so printer values set by
    ''' one test can be seen by later ones.
    ''' </summary>
    Private ReadOnly printer As PrinterStandIn

    Public Sub New(ByVal printer As PrinterStandIn)
        Me.printer = printer
    End Sub

    Private Shared Function ShowTest(ByVal strPanelButton As String) As frmConfigUtil
        Return Ui.ShowPanel("btnTest", strPanelButton)
    End Function

    ''' <summary>
    ''' Polls the jobs folder, reading every file each time, until one contains strCommand. The
    ''' lambda stores the match in strJob, so the text found by the successful check is returned.
    ''' </summary>
    Private Function JobWith(ByVal strCommand As String) As String
        Dim strJob As String = Nothing
        Ui.WaitFor(Function()
                       strJob = Directory.GetFiles(printer.strJobs).Select(Function(f) File.ReadAllText(f)).FirstOrDefault(Function(j) j.Contains(strCommand))
                       Return strJob IsNot Nothing
                   End Function)
        Return strJob
    End Function

    <Fact>
    Public Sub TestLabelIsPrintedAsManyTimesAsCounted()
        Dim frm As frmConfigUtil = ShowTest("btnTestTestLabels")
        Ui.Run(Sub()
                   Ui.Find(Of ComboBox)(frm, "ddlTestPrintTestLabel").SelectedItem = "Test Pattern"
                   Ui.Find(Of NumericUpDown)(frm, "nudTestTestLabelsCount").Value = 3
                   Ui.Find(Of Button)(frm, "btnTestTestLabelsPrintTestLabel").PerformClick()
               End Sub)
        ' JobWith returns one file, so a count of 3 means the three test labels were sent as three
        ' commands within a single job.
        Assert.Equal(3, Regex.Matches(JobWith("@PJL TESTLABEL TESTPATTERN"), "@PJL TESTLABEL TESTPATTERN").Count)
    End Sub

    <Fact>
    Public Sub SensorRefreshShowsThePrintersReadings()
        Dim frm As frmConfigUtil = ShowTest("btnTestDiagnostics")
        Dim fnReading As Func(Of String) = Function()
                                               Ui.Find(Of Button)(frm, "btnTestDiagnosticsSensorRefresh").PerformClick()
                                               ' Single throws unless exactly one row has
                                               ' HEADTEMPERATURE in its first cell. The reading
                                               ' comes from the second cell.
                                               Return Ui.Find(Of DataGridView)(frm, "dgvTestDiagnosticsSensorReadings").Rows.Cast(Of DataGridViewRow) _
                                                   .Where(Function(r) CStr(r.Cells(0).Value) = "HEADTEMPERATURE").Select(Function(r) CStr(r.Cells(1).Value)).Single
                                           End Function
        ' 28 is the printer's starting reading. After 35 is set, a new refresh must show 35, so
        ' the grid reflects a fresh query each time.
        Assert.Equal("28", Ui.Run(fnReading))
        printer.SetValue("HEADTEMPERATURE", "35")
        Assert.Equal("35", Ui.Run(fnReading))
    End Sub

    <Fact>
    Public Sub TestOptionsSwitchTheTestModeAndViewTheResults()
        Dim frm As frmConfigUtil = ShowTest("btnTestTestOptions")
        Dim btnTestOptions As Button = Ui.Run(Function() Ui.Find(Of Button)(frm, "btnTestTestOptionsEnableTestOptions"))
        ' The options tab control stays disabled until test mode is switched on.
        Assert.False(Ui.Run(Function() Ui.Find(Of TabControl)(frm, "tcTestTestOptions").Enabled))
        Ui.Run(Sub() btnTestOptions.PerformClick())
        Assert.Equal("Disable Test Options", Ui.Run(Function() btnTestOptions.Text))
        Assert.Contains("CONTROLMODE=ON;", printer.Query("VARIABLES"))

        Ui.Run(Sub()
                   Dim tcTestOptions As TabControl = Ui.Find(Of TabControl)(frm, "tcTestTestOptions")
                   Assert.True(tcTestOptions.Enabled)
                   For Each strUnit As String In {"Cutter", "PresentSensor", "Rewinder", "RibbonAsm"}
                       ' Each ViewResults button's parent is cast to TabPage, so each button must
                       ' sit directly on its tab page. Selecting that page makes the button
                       ' visible, so PerformClick acts on it.
                       tcTestOptions.SelectedTab = CType(Ui.Find(Of Button)(frm, "btnTestTestOptions" & strUnit & "ViewResults").Parent, TabPage)
                       Ui.Find(Of Button)(frm, "btnTestTestOptions" & strUnit & "ViewResults").PerformClick()
                   Next
                   ' These counts are the results the printer is expected to report for each unit.
                   Assert.Equal("1500", Ui.Find(Of Label)(frm, "lblTestTestOptionsTestResultsCutterTotalCyclesData").Text)
                   Assert.Equal("2", Ui.Find(Of Label)(frm, "lblTestTestOptionsTestResultsCutterErrorCountData").Text)
                   Assert.Equal("800", Ui.Find(Of Label)(frm, "lblTestTestOptionsTestResultsPresentSensorTotalCyclesData").Text)
                   Assert.Equal("1", Ui.Find(Of Label)(frm, "lblTestTestOptionsTestResultsRewinderErrorCountData").Text)
                   Assert.Equal("450", Ui.Find(Of Label)(frm, "lblTestTestOptionsTestResultsRibbonAsmTotalCyclesData").Text)
               End Sub)

        Ui.Run(Sub() btnTestOptions.PerformClick())
        Assert.Equal("Enable Test Options", Ui.Run(Function() btnTestOptions.Text))
        Assert.Contains("CONTROLMODE=OFF;", printer.Query("VARIABLES"))
    End Sub

    <Fact>
    Public Sub ClosingTheWindowEndsTheTestMode()
        Dim frm As frmConfigUtil = ShowTest("btnTestTestOptions")
        Ui.Run(Sub()
                   Ui.Find(Of Button)(frm, "btnTestTestOptionsEnableTestOptions").PerformClick()
                   ' Going Home does not leave test mode; the printer still reports CONTROLMODE=ON
                   ' afterwards.
                   Ui.Find(Of Button)(frm, "btnHome").PerformClick()
               End Sub)
        Assert.Contains("CONTROLMODE=ON;", printer.Query("VARIABLES"))
        Ui.Run(Sub() frm.Close())
        Assert.True(Ui.ProgramEnded())
        ' Closing the window must send CONTROLMODE=OFF before the program ends.
        Assert.Contains("CONTROLMODE=OFF;", printer.Query("VARIABLES"))
    End Sub

    <Fact>
    Public Sub ReportButtonsHaveThePrinterPrintTheirReports()
        Dim frm As frmConfigUtil = Ui.ConnectedMainWindow()
        Ui.Run(Sub()
                   Ui.Find(Of Button)(frm, "btnDashboardInfo").PerformClick()
                   For Each tpReport As TabPage In Ui.Find(Of TabControl)(frm, "tcInfo").TabPages
                       Ui.Find(Of TabControl)(frm, "tcInfo").SelectedTab = tpReport
                       ' Every Info tab page must hold exactly one button whose name ends in
                       ' Report or is btnInfoSystemInfo, or Single throws.
                       tpReport.Controls.OfType(Of Button).Single(Function(b) b.Name.EndsWith("Report") Or b.Name = "btnInfoSystemInfo").PerformClick()
                   Next
               End Sub)
        For Each strReport As String In {"SYSTEMINFO", "SYSTEM", "SETTINGS", "NETWORK", "SERIAL", "FONTS", "APPLICATOR"}
            ' The CRLF ensures that "SYSTEM" matches only its own command line and not the
            ' "SYSTEMINFO" one.
            JobWith("@PJL PRINTREPORT " & strReport & vbCrLf)
        Next
    End Sub

    <Fact>
    Public Sub ApplicatorReportOnlyWhereTheModelHasTheApplicator()
        Dim frm As frmConfigUtil = Ui.ConnectedMainWindow()
        ' Finally restores GPIOAPPLICATOR to 1 and reloads the values even if the assertion fails,
        ' because the printer is shared with the class's other tests.
        Try
            printer.SetValue("GPIOAPPLICATOR", "0")
            Ui.Run(Sub() Ui.MenuItem(frm, "tsmiFileGetPrinterValues").PerformClick())
            Assert.False(Ui.Run(Function() Ui.Find(Of Button)(frm, "btnInfoApplicatorReport").Enabled))
        Finally
            printer.SetValue("GPIOAPPLICATOR", "1")
            Ui.Run(Sub() Ui.MenuItem(frm, "tsmiFileGetPrinterValues").PerformClick())
        End Try
        ' After the restore and reload, the report button is enabled again.
        Assert.True(Ui.Run(Function() Ui.Find(Of Button)(frm, "btnInfoApplicatorReport").Enabled))
    End Sub

End Class
