Imports System.IO
Imports System.Threading.Tasks

''' <summary>
''' The Tools and Language pages against the stand-in printer.
''' </summary>
Public Class ToolsPageTests
    Implements IClassFixture(Of PrinterStandIn)

    ''' <summary>
    ''' The fixture is one instance shared by every test in this class, so a value a test sets with
    ''' SetValue stays for later tests; tests that change something others would trip over restore
    ''' it in a Finally block.
    ''' </summary>
    Private ReadOnly printer As PrinterStandIn

    Public Sub New(ByVal printer As PrinterStandIn)
        Me.printer = printer
    End Sub

    ''' <summary>
    ''' Each Tools panel is reached through the connected main window. The btnTools page button is
    ''' clicked, then the named panel button, and the same main window is returned.
    ''' </summary>
    Private Shared Function ShowTools(ByVal strPanelButton As String) As frmConfigUtil
        Return Ui.ShowPanel("btnTools", strPanelButton)
    End Function

    ''' <summary>
    ''' Runs File &gt; Get Printer Values on the program's thread, so the form reloads what the
    ''' printer reports now. Tests call it after SetValue so the form sees the new values.
    ''' </summary>
    Private Shared Sub GetPrinterValues(ByVal frm As frmConfigUtil)
        Ui.Run(Sub() Ui.MenuItem(frm, "tsmiFileGetPrinterValues").PerformClick())
    End Sub

    ''' <summary>
    ''' Clicks a button whose job first asks for a password in TDialog, and answers the dialog: a
    ''' wrong password is refused by a message, and the dialog is then cancelled.
    ''' </summary>
    Private Shared Sub ClickAndAnswerPassword(Of TDialog As Form)(ByVal btn As Button, ByVal strPassword As String, ByVal blRight As Boolean)
        ' The button's click opens the dialog modally, so Ui.Run of the click does not return
        ' until the dialog closes. This task therefore has to be waiting for the dialog, and
        ' answering it, before the click is made.
        Dim tskDialog As Task = Task.Run(Sub()
                                             Dim dlg As TDialog = Ui.WaitForForm(Of TDialog)()
                                             Ui.Run(Sub() Ui.Find(Of TextBox)(dlg, "txtPassword").Text = strPassword)
                                             If blRight Then
                                                 Ui.Run(Sub() Ui.Find(Of Button)(dlg, "btnOK").PerformClick())
                                             Else
                                                 ' The refusal message box is also modal and blocks
                                                 ' the OK click, so a further task waits to answer it
                                                 ' before the click. Waiting on that task makes sure
                                                 ' the message is gone before the dialog is checked.
                                                 Dim tskMessage As Task = Task.Run(Sub() Ui.AnswerMessageBox("OK"))
                                                 Ui.Run(Sub() Ui.Find(Of Button)(dlg, "btnOK").PerformClick())
                                                 tskMessage.Wait()
                                                 ' A refused password leaves the dialog open.
                                                 ' Cancelling it lets the button's click return
                                                 ' without anything being sent.
                                                 Assert.True(Ui.Run(Function() dlg.Visible))
                                                 Ui.Run(Sub() Ui.Find(Of Button)(dlg, "btnCancel").PerformClick())
                                             End If
                                         End Sub)
        ' Blocks until the click handler, modal dialog included, has ended. tskDialog.Wait then
        ' rethrows any assertion that failed inside the task, wrapped in an AggregateException.
        Ui.Run(Sub() btn.PerformClick())
        tskDialog.Wait()
    End Sub

    <Fact>
    Public Sub DateTimeIsShownAndSent()
        Dim frm As frmConfigUtil = ShowTools("btnToolsDateTime")
        Ui.Run(Sub()
                   Ui.Find(Of TabControl)(frm, "tcToolsDateTime").SelectedTab = Ui.Find(Of TabPage)(frm, "tpToolsDateTime")
                   ' The label shows the printer's time in 24-hour form, while the combo boxes
                   ' split it into a 12-hour clock: 12:00:00 appears as hour "12" with "PM".
                   Assert.Equal("2026-12-15 12:00:00", Ui.Find(Of Label)(frm, "lblToolsDateTimeCurrentData").Text)
                   Assert.Equal("December", Ui.Find(Of ComboBox)(frm, "ddlToolsDateTimeMonth").SelectedItem)
                   Assert.Equal("12", Ui.Find(Of ComboBox)(frm, "ddlToolsDateTimeHour").SelectedItem)
                   Assert.Equal("PM", Ui.Find(Of ComboBox)(frm, "ddlToolsDateTimeAMPM").SelectedItem)
                   Ui.Find(Of ComboBox)(frm, "ddlToolsDateTimeYear").SelectedItem = "2027"
                   Ui.Find(Of ComboBox)(frm, "ddlToolsDateTimeMonth").SelectedItem = "March"
                   Ui.Find(Of ComboBox)(frm, "ddlToolsDateTimeDay").SelectedItem = "1"
                   Ui.Find(Of ComboBox)(frm, "ddlToolsDateTimeHour").SelectedItem = "9"
                   Ui.Find(Of ComboBox)(frm, "ddlToolsDateTimeMinutes").SelectedItem = "30"
                   Ui.Find(Of ComboBox)(frm, "ddlToolsDateTimeAMPM").SelectedItem = "PM"
                   Ui.Find(Of Button)(frm, "btnToolsDateTimeSubmitDateTime").PerformClick()
                   ' The 12-hour choice 9:30 PM becomes 21:30, so after the submit the label shows
                   ' the value just sent as 2027-03-01 21:30:00.
                   Assert.Equal("2027-03-01 21:30:00", Ui.Find(Of Label)(frm, "lblToolsDateTimeCurrentData").Text)
               End Sub)
        ' Query returns the group's KEY=VALUE; text. Including the trailing semicolon makes the
        ' assertion match the whole value rather than only a prefix of it.
        Assert.Contains("DATETIME=2027-03-01 21:30:00;", printer.Query("DATETIME"))
    End Sub

    <Fact>
    Public Sub TimeZoneFillsItsOffsetsAndDSTRuleAndIsSent()
        Dim frm As frmConfigUtil = ShowTools("btnToolsDateTime")
        Ui.Run(Sub()
                   Ui.Find(Of TabControl)(frm, "tcToolsDateTime").SelectedTab = Ui.Find(Of TabPage)(frm, "tpToolsTimeZone")
                   Dim ddlZone As ComboBox = Ui.Find(Of ComboBox)(frm, "ddlToolsDateTimeTimeZone")
                   Dim ckbNotObserved As CheckBox = Ui.Find(Of CheckBox)(frm, "ckbToolsDateTimeTimeZoneDSTNotObserved")
                   Dim ckbCustom As CheckBox = Ui.Find(Of CheckBox)(frm, "ckbToolsDateTimeTimeZoneCustomDST")
                   Dim ddlBeginMonth As ComboBox = Ui.Find(Of ComboBox)(frm, "ddlToolsDateTimeDSTBeginMonth")
                   ' Tzi holds the form's selected time-zone object, and before any change its Id
                   ' is Europe/London.
                   Assert.Equal("Europe/London", frm.Tzi.Id)

                   ' The combo box holds clsTimeZoneInfo objects, so a zone is picked by its Id
                   ' rather than by its display text.
                   ddlZone.SelectedItem = ddlZone.Items.Cast(Of clsTimeZoneInfo).First(Function(z) z.Id = "Asia/Kolkata")
                   Assert.Equal("+05:30", Ui.Find(Of TextBox)(frm, "txtToolsDateTimeUTCStdOffset").Text)
                   ' Asia/Kolkata gets the +05:30 offset with DST marked not observed, and custom
                   ' DST cannot be ticked while no rule applies.
                   Assert.True(ckbNotObserved.Checked)
                   Assert.False(ckbCustom.Enabled)

                   ' Changing the zone updates Tzi, the standard offset and the DST rule together.
                   ' America/New_York gives -05:00, with DST beginning in the second week of March
                   ' and ending in November.
                   ddlZone.SelectedItem = ddlZone.Items.Cast(Of clsTimeZoneInfo).First(Function(z) z.Id = "America/New_York")
                   Assert.Equal("America/New_York", frm.Tzi.Id)
                   Assert.Equal("-05:00", Ui.Find(Of TextBox)(frm, "txtToolsDateTimeUTCStdOffset").Text)
                   Assert.False(ckbNotObserved.Checked)
                   Assert.Equal("March", ddlBeginMonth.SelectedItem)
                   Assert.Equal("Second", Ui.Find(Of ComboBox)(frm, "ddlToolsDateTimeDSTBeginWeek").SelectedItem)
                   Assert.Equal("November", Ui.Find(Of ComboBox)(frm, "ddlToolsDateTimeDSTEndMonth").SelectedItem)
                   ' The rule's combo boxes stay locked until custom DST is ticked; only then can
                   ' the begin month be edited.
                   Assert.False(ddlBeginMonth.Enabled)
                   ckbCustom.Checked = True
                   Assert.True(ddlBeginMonth.Enabled)
                   ddlBeginMonth.SelectedItem = "April"
                   Ui.Find(Of Button)(frm, "btnToolsDateTimeSubmitTimeZone").PerformClick()
               End Sub)
        ' Only the begin month was changed, so the sent DSTBEGIN keeps the zone's week, day and
        ' time with APRIL in upper case. DSTEND keeps the zone's own rule.
        Dim strDateTime As String = printer.Query("DATETIME")
        Assert.Contains("TIMEZONE=America/New_York;", strDateTime)
        Assert.Contains("UTCSTDOFFSET=-05:00;", strDateTime)
        Assert.Contains("DSTOBSERVED=ON;", strDateTime)
        Assert.Contains("DSTBEGIN=APRIL,SECOND,SUNDAY,02:00;", strDateTime)
        Assert.Contains("DSTEND=NOVEMBER,FIRST,SUNDAY,02:00;", strDateTime)
    End Sub

    <Fact>
    Public Sub PrintersOwnOffsetsAndDSTRuleAreShownAndKept()
        Dim frm As frmConfigUtil = ShowTools("btnToolsDateTime")
        ' These values are set before the reload. After it, the form shows the printer's current
        ' offset and its Friday begin rule with custom DST ticked, and a submit sends both back
        ' unchanged.
        printer.SetValue("UTCCUROFFSET", "-04:00")
        printer.SetValue("DSTBEGIN", "APRIL,FIRST,FRIDAY,01:00")
        GetPrinterValues(frm)
        Ui.Run(Sub()
                   Assert.Equal("-04:00", Ui.Find(Of TextBox)(frm, "txtToolsDateTimeUTCCurOffset").Text)
                   Assert.True(Ui.Find(Of CheckBox)(frm, "ckbToolsDateTimeTimeZoneCustomDST").Checked)
                   Assert.Equal("Friday", Ui.Find(Of ComboBox)(frm, "ddlToolsDateTimeDSTBeginDay").SelectedItem)
                   Ui.Find(Of Button)(frm, "btnToolsDateTimeSubmitTimeZone").PerformClick()
               End Sub)
        Dim strDateTime As String = printer.Query("DATETIME")
        Assert.Contains("UTCCUROFFSET=-04:00;", strDateTime)
        Assert.Contains("DSTBEGIN=APRIL,FIRST,FRIDAY,01:00;", strDateTime)
    End Sub

    <Fact>
    Public Sub OffsetsMustBeSignedHoursAndMinutes()
        Dim frm As frmConfigUtil = ShowTools("btnToolsDateTime")
        Ui.Run(Sub()
                   Dim txtOffset As TextBox = Ui.Find(Of TextBox)(frm, "txtToolsDateTimeUTCCurOffset")
                   Dim btnSubmit As Button = Ui.Find(Of Button)(frm, "btnToolsDateTimeSubmitTimeZone")
                   ' Checks, in order: a value with no sign, a one-digit hour, an hour of 15, a
                   ' minute of 60, and an empty box. Each is rejected as soon as Text is set,
                   ' turning the text red and disabling Submit. The second argument names the
                   ' value if the assertion fails.
                   For Each strBad As String In {"05:00", "-5:00", "-15:00", "+05:60", ""}
                       txtOffset.Text = strBad
                       Assert.Equal(Drawing.Color.Red, txtOffset.ForeColor)
                       Assert.False(btnSubmit.Enabled, strBad)
                   Next
                   ' A sign with a two-digit hour and minutes turns the text green and enables
                   ' Submit again.
                   txtOffset.Text = "-04:00"
                   Assert.Equal(Drawing.Color.Green, txtOffset.ForeColor)
                   Assert.True(btnSubmit.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub MaintenanceShowsOdometersAndSendsTheAlarmDistance()
        Dim frm As frmConfigUtil = ShowTools("btnToolsMaintenance")
        Ui.Run(Sub()
                   Assert.Equal("1200", Ui.Find(Of Label)(frm, "lblToolsOdometersPrinterData").Text)
                   Assert.Equal("1200", Ui.Find(Of Label)(frm, "lblToolsOdometersPrintheadData").Text)
                   ' The alarm distance is sent in the VARIABLES group as MAINTALARMDISTANCE.
                   Ui.Find(Of NumericUpDown)(frm, "nudToolsMaintenanceMaintAlarmDist").Value = 750
                   Ui.Find(Of Button)(frm, "btnToolsMaintenanceSubmit").PerformClick()
               End Sub)
        Assert.Contains("MAINTALARMDISTANCE=750;", printer.Query("VARIABLES"))
    End Sub

    <Fact>
    Public Sub CalibrateCommandsReachThePrinter()
        Dim frm As frmConfigUtil = ShowTools("btnToolsCalibrate")
        Ui.Run(Sub()
                   ' The calibrate commands reach the printer as job files some time after the
                   ' click. The test therefore polls the fixture's strJobs folder, through
                   ' WaitFor, until one file holds each command, failing after WaitFor's time
                   ' limit.
                   Ui.Find(Of Button)(frm, "btnToolsCalibrateCalibratePaper").PerformClick()
                   Ui.Find(Of Button)(frm, "btnToolsCalibrateCalibrateSensors").PerformClick()
               End Sub)
        For Each strCommand As String In {"@PJL CALIBRATE PAPER", "@PJL CALIBRATE SENSORS"}
            Ui.WaitFor(Function() Directory.GetFiles(printer.strJobs).Any(Function(f) File.ReadAllText(f).Contains(strCommand)))
        Next
    End Sub

    <Fact>
    Public Sub MenuPasswordsMustMatchBeforeTheSecurityIsSent()
        ' Starting from NONE keeps the password boxes disabled until Protected is chosen.
        printer.SetValue("MENUSECURITY", "NONE")
        Dim frm As frmConfigUtil = ShowTools("btnToolsSecurity")
        GetPrinterValues(frm)
        Ui.Run(Sub()
                   Dim txtPassword As TextBox = Ui.Find(Of TextBox)(frm, "txtToolsSecurityMenuPassword")
                   Dim btnSubmit As Button = Ui.Find(Of Button)(frm, "btnToolsSecuritySubmit")
                   Dim pbCheck As PictureBox = Ui.Find(Of PictureBox)(frm, "pbToolsSecurityPasswordCheck")
                   Assert.False(txtPassword.Enabled)
                   Ui.Find(Of RadioButton)(frm, "rbToolsSecuritySecurityLevelProtected").Checked = True
                   Assert.True(txtPassword.Enabled)
                   txtPassword.Text = "ABC"
                   Ui.Find(Of TextBox)(frm, "txtToolsSecurityMenuPasswordConfirm").Text = "ABD"
                   ' The picture's Tag records whether the two entries match. While they differ it
                   ' reads NotEqual and Submit stays disabled; once they match it reads Equal and
                   ' Submit is enabled.
                   Assert.Equal("NotEqual", pbCheck.Tag)
                   Assert.False(btnSubmit.Enabled)
                   Ui.Find(Of TextBox)(frm, "txtToolsSecurityMenuPasswordConfirm").Text = "ABC"
                   Assert.Equal("Equal", pbCheck.Tag)
                   Assert.True(btnSubmit.Enabled)
                   btnSubmit.PerformClick()
               End Sub)
        ' The security level and the password are both sent in VARIABLES.
        Dim strVariables As String = printer.Query("VARIABLES")
        Assert.Contains("MENUSECURITY=PROTECTED;", strVariables)
        Assert.Contains("MENUPASSWORD=ABC;", strVariables)
    End Sub

    <Fact>
    Public Sub AProtectedMenuIsChangedOnlyWithItsPassword()
        ' The printer's menu is fully protected with password OLD. Lowering the level opens
        ' frmMenuSecurityChange, which asks for that password.
        printer.SetValue("MENUSECURITY", "ALL")
        printer.SetValue("MENUPASSWORD", "OLD")
        Dim frm As frmConfigUtil = ShowTools("btnToolsSecurity")
        GetPrinterValues(frm)
        Dim btnSubmit As Button = Ui.Run(Function()
                                             Ui.Find(Of RadioButton)(frm, "rbToolsSecuritySecurityLevelNone").Checked = True
                                             Return Ui.Find(Of Button)(frm, "btnToolsSecuritySubmit")
                                         End Function)
        ' A wrong password sends nothing, so the printer still reports ALL.
        ClickAndAnswerPassword(Of frmMenuSecurityChange)(btnSubmit, "WRONG", False)
        Assert.Contains("MENUSECURITY=ALL;", printer.Query("VARIABLES"))
        ' The right password lets the submit through, and NONE is sent.
        ClickAndAnswerPassword(Of frmMenuSecurityChange)(btnSubmit, "OLD", True)
        Assert.Contains("MENUSECURITY=NONE;", printer.Query("VARIABLES"))
    End Sub

    <Fact>
    Public Sub AProtectedPrinterGetsSettingsOnlyWithThePJLPassword()
        ' With a PJL password on the printer, the maintenance submit asks for it through
        ' frmSecurityCheck. The Finally block clears the password and reloads the form, so later
        ' tests on the shared fixture and window are not met by the dialog.
        printer.SetValue("PJLPASSWORD", "1234")
        Dim frm As frmConfigUtil = ShowTools("btnToolsMaintenance")
        Try
            GetPrinterValues(frm)
            Dim btnSubmit As Button = Ui.Run(Function()
                                                 Ui.Find(Of NumericUpDown)(frm, "nudToolsMaintenanceMaintAlarmDist").Value = 321
                                                 Return Ui.Find(Of Button)(frm, "btnToolsMaintenanceSubmit")
                                             End Function)
            ClickAndAnswerPassword(Of frmSecurityCheck)(btnSubmit, "4321", False)
            ' Asserting that 321 is absent holds whatever value the printer had before.
            Assert.DoesNotContain("MAINTALARMDISTANCE=321;", printer.Query("VARIABLES"))
            ClickAndAnswerPassword(Of frmSecurityCheck)(btnSubmit, "1234", True)
            Assert.Contains("MAINTALARMDISTANCE=321;", printer.Query("VARIABLES"))
        Finally
            printer.SetValue("PJLPASSWORD", "")
            GetPrinterValues(frm)
        End Try
    End Sub

    <Fact>
    Public Sub MenuLanguageIsOneOfThePrintersAndIsSent()
        ' The Language page belongs to the main window itself, not to the Tools page.
        Dim frm As frmConfigUtil = Ui.ConnectedMainWindow()
        Ui.Run(Sub()
                   Ui.Find(Of Button)(frm, "btnLanguage").PerformClick()
                   Dim ddlLanguage As ComboBox = Ui.Find(Of ComboBox)(frm, "ddlLanguageMenuLanguage")
                   ' The languages offered are exactly these three, in this order.
                   Assert.Equal({"English", "German", "French"}, ddlLanguage.Items.Cast(Of String))
                   ddlLanguage.SelectedItem = "German"
                   Ui.Find(Of Button)(frm, "btnLanguageSubmit").PerformClick()
               End Sub)
        Assert.Contains("LANGUAGE=GERMAN;", printer.Query("VARIABLES"))
        ' Reloading from the printer shows German still selected, so the sent value reads back the
        ' same.
        GetPrinterValues(frm)
        Assert.Equal("German", Ui.Run(Function() Ui.Find(Of ComboBox)(frm, "ddlLanguageMenuLanguage").SelectedItem))
    End Sub

    <Fact>
    Public Sub MillimetresShowTheSameLengthAndSendItInInches()
        Dim frm As frmConfigUtil = Ui.ConnectedMainWindow()
        Try
            Ui.Run(Sub()
                       Dim nudWidth As NumericUpDown = Ui.Find(Of NumericUpDown)(frm, "nudAdvPageFormatPrintWidth")
                       ' 4.25 inches × 25.4 = 107.95 mm. Choosing millimetres converts the box's
                       ' value and switches the unit labels on other pages to mm.
                       nudWidth.Value = 4.25D
                       Ui.Find(Of RadioButton)(frm, "rbLanguageMM").Checked = True
                       Assert.Equal(107.95D, nudWidth.Value)
                       Assert.Equal("mm", Ui.Find(Of Label)(frm, "lblUnitsOfMeasure1").Text)
                       Assert.Equal("mm", Ui.Find(Of Label)(frm, "lblAdvPrintMediaRibbonLowDiameterUnits").Text)
                       Assert.Equal("mm", Ui.Find(Of Label)(frm, "lblAdvPrintMediaGapMarkOffsetUnits").Text)
                       Ui.Find(Of Button)(frm, "btnAdvanced").PerformClick()
                       Ui.Find(Of Button)(frm, "btnAdvancedPageDefaults").PerformClick()
                       Ui.Find(Of TabControl)(frm, "tcAdvPageDefaults").SelectedIndex = 0
                       ' The media size is submitted while millimetres are shown, yet the printer
                       ' receives inches: PAPERWIDTH=4.25.
                       Ui.Find(Of Button)(frm, "btnAdvPageDefaultsMediaSizeSubmit").PerformClick()
                       Ui.Find(Of RadioButton)(frm, "rbLanguageInches").Checked = True
                       ' Switching back divides by 25.4, so 107.95 returns to exactly 4.25.
                       Assert.Equal(4.25D, nudWidth.Value)
                   End Sub)
            Assert.Contains("PAPERWIDTH=4.25;", printer.Query("VARIABLES"))
        Finally
            ' OpenMainWindow reuses the visible main window, so inches are restored here for later
            ' tests.
            Ui.Run(Sub() Ui.Find(Of RadioButton)(frm, "rbLanguageInches").Checked = True)
        End Try
    End Sub

End Class
