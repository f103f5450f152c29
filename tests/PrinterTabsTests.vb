''' <summary>
''' The Advanced page's Printer tabs against the stand-in printer.
''' </summary>
Public Class PrinterTabsTests
    Implements IClassFixture(Of PrinterStandIn)

    ''' <summary>
    ''' xUnit creates one PrinterStandIn per test class and shares it, so values set by one test
    ''' remain for the next. Assertions therefore check single KEY=VALUE; pairs with Contains.
    ''' </summary>
    Private ReadOnly printer As PrinterStandIn

    Public Sub New(ByVal printer As PrinterStandIn)
        Me.printer = printer
    End Sub

    Private Shared Function ShowTab(ByVal strTabPage As String) As frmConfigUtil
        ' Opens the Advanced page's Printer panel, then selects the named tab page of
        ' tcAdvancedPrinter.
        Dim frm As frmConfigUtil = Ui.ShowPanel("btnAdvanced", "btnAdvancedPrinter")
        Ui.Run(Sub() Ui.Find(Of TabControl)(frm, "tcAdvancedPrinter").SelectedTab = Ui.Find(Of TabPage)(frm, strTabPage))
        Return frm
    End Function

    <Fact>
    Public Sub OptionsAreSentAndMirroredOnTheBasicPage()
        Dim frm As frmConfigUtil = ShowTab("tpAdvancedPrinterOptions")
        ' The values are set on the printer side first, so Get Printer Values must load them into
        ' the controls. The 4 and -12 check both a positive and a negative value.
        printer.SetValue("REWINDERTENSIONADJ", "4")
        printer.SetValue("CUTDISTANCEADJ", "-12")
        Ui.Run(Sub()
                   Ui.MenuItem(frm, "tsmiFileGetPrinterValues").PerformClick()
                   Assert.Equal(4D, Ui.Find(Of NumericUpDown)(frm, "nudAdvPrinterOptionsRewinderTensionAdj").Value)
                   Assert.Equal(-12D, Ui.Find(Of NumericUpDown)(frm, "nudAdvPrinterOptionsCutDistanceAdj").Value)
                   Dim ckbCutter As CheckBox = Ui.Find(Of CheckBox)(frm, "ckbAdvPrinterOptionsCutter")
                   ' Clearing and then setting the box raises CheckedChanged even if it was
                   ' already checked, so the Checked True path runs.
                   ckbCutter.Checked = False
                   ckbCutter.Checked = True
                   Ui.Find(Of ComboBox)(frm, "ddlAdvPrinterOptionsCutMethod").SelectedItem = "Count"
                   Ui.Find(Of NumericUpDown)(frm, "nudAdvPrinterOptionsCutByCount").Value = 5
                   Ui.Find(Of Button)(frm, "btnAdvPrinterOptionsSubmit").PerformClick()
                   ' After Submit, the Basic page's cutter controls are expected to mirror the
                   ' Advanced ones.
                   Assert.True(Ui.Find(Of CheckBox)(frm, "chkBasicPrinterCutter").Checked)
                   Assert.Equal("Count", Ui.Find(Of ComboBox)(frm, "ddlBasicPrinterCutMethod").SelectedItem)
               End Sub)
        Dim strVariables As String = printer.Query("VARIABLES")
        ' The trailing semicolon stops a prefix match. For example, "CUTCOUNT=5;" does not match
        ' "CUTCOUNT=50;".
        Assert.Contains("CUTTER=COUNT;", strVariables)
        Assert.Contains("CUTCOUNT=5;", strVariables)
        ' This also requires the two adjust values to appear next to each other in that order in
        ' the reply.
        Assert.Contains("REWINDERTENSIONADJ=4;CUTDISTANCEADJ=-12;", strVariables)
    End Sub

    <Fact>
    Public Sub ApplicatorSignalsFollowTheApplicatorAndTheirType()
        Dim frm As frmConfigUtil = ShowTab("tpAdvancedPrinterOptions2")
        Ui.Run(Sub()
                   Dim ckbApplicator As CheckBox = Ui.Find(Of CheckBox)(frm, "ckbAdvPrinterOptions2Applicator")
                   Dim ddlType As ComboBox = Ui.Find(Of ComboBox)(frm, "ddlAdvPrinterOptions2ApplicatorSigType1")
                   Dim ddlFunction As ComboBox = Ui.Find(Of ComboBox)(frm, "ddlAdvPrinterOptions2ApplicatorSigFunction1")
                   ' Each step depends on the one before it: the applicator box enables the type
                   ' list, and a type of Disabled turns off the function list.
                   ckbApplicator.Checked = False
                   Assert.False(ddlType.Enabled)
                   ckbApplicator.Checked = True
                   Assert.True(ddlType.Enabled)
                   ddlType.SelectedItem = "Disabled"
                   Assert.False(ddlFunction.Enabled)
                   ddlType.SelectedItem = "Input"
                   Assert.True(ddlFunction.Enabled)
                   ddlFunction.SelectedItem = "Start Print"
                   Ui.Find(Of Button)(frm, "btnAdvPrinterOptions2Submit").PerformClick()
               End Sub)
        Dim strVariables As String = printer.Query("VARIABLES")
        ' The test expects a checked applicator to be sent as GPIO=MODE1, and the display texts
        ' Input and Start Print as INPUT and STARTPRINT.
        Assert.Contains("GPIO=MODE1;", strVariables)
        Assert.Contains("SIGTYPE1=INPUT;", strVariables)
        Assert.Contains("SIGFUNCTION1=STARTPRINT;", strVariables)
    End Sub

    <Fact>
    Public Sub PresentationAndAutoAreSent()
        Dim frm As frmConfigUtil = ShowTab("tpAdvancedPrinterPresentation")
        Ui.Run(Sub()
                   Ui.Find(Of NumericUpDown)(frm, "nudAdvPrinterPresentationPresentTimeout").Value = 30
                   Ui.Find(Of Button)(frm, "btnAdvPrinterPresentationSubmit").PerformClick()
                   ' Presentation is submitted before the tab changes, so one query afterwards
                   ' checks the submissions from two tab pages.
                   Ui.Find(Of TabControl)(frm, "tcAdvancedPrinter").SelectedTab = Ui.Find(Of TabPage)(frm, "tpAdvancedPrinterAuto")
                   Ui.Find(Of CheckBox)(frm, "ckbAdvPrinterAutoCalibrate").Checked = True
                   Ui.Find(Of Button)(frm, "btnAdvPrinterAutoSubmit").PerformClick()
               End Sub)
        Dim strVariables As String = printer.Query("VARIABLES")
        Assert.Contains("PRESENTTIMEOUT=30;", strVariables)
        Assert.Contains("AUTOCALIBRATE=ON;", strVariables)
    End Sub

    <Fact>
    Public Sub SpeedsAreSentAndCanBeLeftToThePrinter()
        Dim frm As frmConfigUtil = ShowTab("tpAdvancedPrinterSpeed")
        Ui.Run(Sub()
                   Ui.Find(Of ComboBox)(frm, "ddlAdvPrinterSpeedPrintSpeed").SelectedItem = "4"
                   Ui.Find(Of ComboBox)(frm, "ddlAdvPrinterSpeedFeedSpeed").SelectedItem = "5"
                   ' Feed speed is set to 5 and then Auto is clicked. The query expects
                   ' FEEDSPEED=AUTO, while PRINTSPEED keeps 4.
                   Ui.Click(Ui.Find(Of Control)(frm, "pbAdvPrinterSpeedFeedSpeedAuto"))
                   Ui.Find(Of Button)(frm, "btnAdvPrinterSpeedsSubmit").PerformClick()
               End Sub)
        Dim strVariables As String = printer.Query("VARIABLES")
        Assert.Contains("PRINTSPEED=4;", strVariables)
        Assert.Contains("FEEDSPEED=AUTO;", strVariables)
    End Sub

    <Fact>
    Public Sub AlarmsPlayAreSentAndComeBack()
        Dim frm As frmConfigUtil = ShowTab("tpAdvancedPrinterAlarms")
        Ui.Run(Sub()
                   Ui.Find(Of ComboBox)(frm, "ddlAdvPrinterAlarmsError").SelectedItem = "Sound 2"
                   ' Play is pressed between choosing the sound and submitting, and the submitted
                   ' value must still be SOUND2.
                   Ui.Find(Of Button)(frm, "btnAdvPrinterAlarmsErrorPlay").PerformClick()
                   Ui.Find(Of CheckBox)(frm, "ckbAdvPrinterAlarmsDisablePaperOutWarning").Checked = True
                   Ui.Find(Of Button)(frm, "btnAdvPrinterAlarmsSubmit").PerformClick()
               End Sub)
        Assert.Contains("ERRORBUZZER=SOUND2;", printer.Query("VARIABLES"))
        Assert.Contains("DISABLEPAPEROUT=ON;", printer.Query("VARIABLES"))

        ' SOUND1 on the printer is expected to appear in the list as the display text "Sound 1".
        printer.SetValue("WARNINGBUZZER", "SOUND1")
        Ui.Run(Sub()
                   Ui.MenuItem(frm, "tsmiFileGetPrinterValues").PerformClick()
                   Assert.Equal("Sound 1", Ui.Find(Of ComboBox)(frm, "ddlAdvPrinterAlarmsWarning").SelectedItem)
               End Sub)
    End Sub

    <Fact>
    Public Sub SetDefaultsReturnsThePrinterToItsFactoryValues()
        Dim frm As frmConfigUtil = ShowTab("tpAdvancedPrinterSetDefaults")
        ' HEAT is raised to 9 beforehand, so reading 4 afterwards shows that the defaults were
        ' applied.
        printer.SetValue("HEAT", "9")
        ' The click returns once the values are read again; the answer comes from another thread.
        Dim tskAnswer As Threading.Tasks.Task = Threading.Tasks.Task.Run(Sub() Ui.AnswerMessageBox("Yes"))
        Ui.Run(Sub() Ui.Find(Of Button)(frm, "btnAdvancedSetDefaults").PerformClick())
        tskAnswer.Wait()
        ' The default is checked both in the form's control and in the printer's own table.
        Assert.Equal(4D, Ui.Run(Function() Ui.Find(Of NumericUpDown)(frm, "nudAdvPrintMediaHeat").Value))
        Assert.Contains("HEAT=4;", printer.Query("VARIABLES"))
    End Sub

End Class
