''' <summary>
''' The Basic page against the stand-in printer: each panel's values reach the printer, and the
''' printer's values reach the panel and its Advanced twin.
''' </summary>
Public Class BasicPageTests
    Implements IClassFixture(Of PrinterStandIn)

    ''' <summary>
    ''' The PrinterStandIn that xUnit creates once for this class and passes to each test's
    ''' constructor, so every test here reads and writes the same printer's values.
    ''' </summary>
    Private ReadOnly printer As PrinterStandIn

    Public Sub New(ByVal printer As PrinterStandIn)
        Me.printer = printer
    End Sub

    ''' <summary>
    ''' Queries the printer again on every call, so an assertion made after a submit sees what the
    ''' window sent at that point.
    ''' </summary>
    Private Function Variables() As String
        Return printer.Query("VARIABLES")
    End Function

    ''' <summary>
    ''' Clicks in a fixed order: btnBasic brings up the Basic page, then strPanelButton picks one of
    ''' its panels, whichever page the window was on before.
    ''' </summary>
    Private Shared Sub ShowBasic(ByVal frm As Form, ByVal strPanelButton As String)
        Ui.Find(Of Button)(frm, "btnBasic").PerformClick()
        Ui.Find(Of Button)(frm, strPanelButton).PerformClick()
    End Sub

    <Fact>
    Public Sub PrinterOptionsAreSentAndMirrored()
        ' The window is already connected, so Submit goes to the printer that Variables later
        ' queries.
        Dim frm As frmConfigUtil = Ui.ConnectedMainWindow()
        Ui.Run(Sub()
                   ShowBasic(frm, "btnBasicPrinter")
                   ' The cutter is checked before a cut method is chosen, because the cut method
                   ' list is enabled only while the cutter is checked (see the next test).
                   Ui.Find(Of CheckBox)(frm, "chkBasicPrinterCutter").Checked = True
                   Ui.Find(Of ComboBox)(frm, "ddlBasicPrinterCutMethod").SelectedItem = "Job"
                   Ui.Find(Of CheckBox)(frm, "chkBasicPrinterPresentSensor").Checked = True
                   Ui.Find(Of Button)(frm, "btnBasicPrinterSubmit").PerformClick()
                   ' The Basic submit also updates the twin controls on the Advanced page, and
                   ' these are checked before the printer is queried.
                   Assert.True(Ui.Find(Of CheckBox)(frm, "ckbAdvPrinterOptionsCutter").Checked)
                   Assert.Equal("Job", Ui.Find(Of ComboBox)(frm, "ddlAdvPrinterOptionsCutMethod").SelectedItem)
               End Sub)
        ' With the cutter on and Job chosen, the printer records the cut method itself as
        ' CUTTER=JOB, not a plain ON.
        Assert.Contains("CUTTER=JOB;", Variables())
        Assert.Contains("PRESENTSENSOR=ON;", Variables())
    End Sub

    <Fact>
    Public Sub CutMethodAndPromptModeDependOnCutterAndPresentSensor()
        Dim frm As frmConfigUtil = Ui.ConnectedMainWindow()
        Ui.Run(Sub()
                   ShowBasic(frm, "btnBasicPrinter")
                   Dim chkCutter As CheckBox = Ui.Find(Of CheckBox)(frm, "chkBasicPrinterCutter")
                   chkCutter.Checked = True
                   ' Toggling the cutter both ways shows that the cut method list follows it:
                   ' enabled when checked, disabled when cleared.
                   Assert.True(Ui.Find(Of ComboBox)(frm, "ddlBasicPrinterCutMethod").Enabled)
                   chkCutter.Checked = False
                   Assert.False(Ui.Find(Of ComboBox)(frm, "ddlBasicPrinterCutMethod").Enabled)

                   Dim chkPresentSensor As CheckBox = Ui.Find(Of CheckBox)(frm, "chkBasicPrinterPresentSensor")
                   chkPresentSensor.Checked = True
                   Ui.Find(Of CheckBox)(frm, "chkBasicPrinterPromptMode").Checked = True
                   ' Clearing the present sensor after prompt mode was set must both clear prompt
                   ' mode and disable it, so prompt mode cannot stay on without the sensor.
                   chkPresentSensor.Checked = False
                   Assert.False(Ui.Find(Of CheckBox)(frm, "chkBasicPrinterPromptMode").Checked)
                   Assert.False(Ui.Find(Of CheckBox)(frm, "chkBasicPrinterPromptMode").Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub PrintMediaIsSentAndReadBack()
        Dim frm As frmConfigUtil = Ui.ConnectedMainWindow()
        Ui.Run(Sub()
                   ShowBasic(frm, "btnBasicPrintMedia")
                   ' Tab index 2 holds the media type, ribbon and sensor controls used below, and
                   ' it is the tab that Next moves to from tab 0 in a later test.
                   Ui.Find(Of TabControl)(frm, "tcBasicMedia").SelectedIndex = 2
                   Ui.Find(Of ComboBox)(frm, "ddlBasicPrintMediaPaperType").SelectedItem = "Tag Stock"
                   Ui.Find(Of ComboBox)(frm, "ddlBasicPrintMediaRibbonType").SelectedItem = "Resin"
                   Ui.Find(Of RadioButton)(frm, "rbBasicPrintMediaPaperSensorSideOutside").Checked = True
                   Ui.Find(Of ComboBox)(frm, "ddlBasicPrintMediaPaperSensorType").SelectedItem = "Gap"
                   ' The auto sensor control is a picture box, so it is clicked through Ui.Click
                   ' rather than PerformClick; clicking it after Gap was chosen must make the sent
                   ' sensor AUTO.
                   Ui.Click(Ui.Find(Of Control)(frm, "pbBasicPrintMediaAutoPaperSensorType"))
                   Ui.Find(Of Button)(frm, "btnBasicMediaSelectTypeSubmit").PerformClick()
               End Sub)
        Dim strVariables As String = Variables()
        ' Display names are sent upper-cased with spaces removed: "Tag Stock" becomes TAGSTOCK,
        ' "Resin" becomes RESIN and the Outside radio becomes OUTSIDE.
        Assert.Contains("MEDIATYPE=TAGSTOCK;", strVariables)
        Assert.Contains("RIBBONTYPE=RESIN;", strVariables)
        Assert.Contains("SENSORSIDE=OUTSIDE;", strVariables)
        Assert.Contains("PAPERSENSOR=AUTO;", strVariables)

        ' The value is changed on the printer after the window has read it, then read in with Get
        ' Printer Values; DIRECTTHERMAL must show as "Direct Thermal" in both the Basic and the
        ' Advanced list.
        printer.SetValue("RIBBONMODE", "DIRECTTHERMAL")
        Ui.Run(Sub()
                   Ui.MenuItem(frm, "tsmiFileGetPrinterValues").PerformClick()
                   Assert.Equal("Direct Thermal", Ui.Find(Of ComboBox)(frm, "ddlBasicPrintMediaRibbonMode").SelectedItem)
                   Assert.Equal("Direct Thermal", Ui.Find(Of ComboBox)(frm, "ddlAdvPrintMediaRibbonMode").SelectedItem)
               End Sub)
    End Sub

    <Fact>
    Public Sub MediaSettingsAreReadIntoTheirListsAndKept()
        Dim frm As frmConfigUtil = Ui.ConnectedMainWindow()
        ' Each entry is split at "=" into a name and a value, so "PAPERID=MEDIA.381" gives PAPERID
        ' and MEDIA.381; only piece 1 is used as the value, so a value with a second "=" would be
        ' cut there.
        For Each strSetting As String In {"PAPERID=MEDIA.381", "RIBBONID=R100", "MEDIAFILE=MyLabels", "MEDIATYPE=VINYL"}
            printer.SetValue(strSetting.Split("="c)(0), strSetting.Split("="c)(1))
        Next
        Ui.Run(Sub()
                   Ui.MenuItem(frm, "tsmiFileGetPrinterValues").PerformClick()
                   ' Each value read in must be selected in its list, VINYL must show as the
                   ' display name "Vinyl", and MEDIAFILE keeps its mixed case.
                   Assert.Equal("MEDIA.381", Ui.Find(Of ComboBox)(frm, "ddlBasicMediaPaperID").SelectedItem)
                   Assert.Equal("R100", Ui.Find(Of ComboBox)(frm, "ddlBasicMediaRibbonID").SelectedItem)
                   Assert.Equal("MyLabels", Ui.Find(Of ComboBox)(frm, "ddlBasicMediaUserMediaMediaFile").SelectedItem)
                   Assert.Equal("Vinyl", Ui.Find(Of ComboBox)(frm, "ddlBasicPrintMediaPaperType").SelectedItem)
                   ' The submit comes from the Printer panel, not the media panel, yet the media
                   ' values read in must still be sent, so they are kept and not reset.
                   ShowBasic(frm, "btnBasicPrinter")
                   Ui.Find(Of Button)(frm, "btnBasicPrinterSubmit").PerformClick()
               End Sub)
        Dim strVariables As String = Variables()
        ' PAPERID and RIBBONID are asserted as one string, so they must be sent next to each other
        ' and in that order.
        Assert.Contains("PAPERID=MEDIA.381;RIBBONID=R100;", strVariables)
        Assert.Contains("MEDIATYPE=VINYL;", strVariables)
        Assert.Contains("MEDIAFILE=MyLabels;", strVariables)
    End Sub

    <Fact>
    Public Sub MediaAndRibbonIDsFromTheMediaFilesAreSent()
        Dim frm As frmConfigUtil = Ui.ConnectedMainWindow()
        Ui.Run(Sub()
                   ShowBasic(frm, "btnBasicPrintMedia")
                   Ui.Find(Of TabControl)(frm, "tcBasicMedia").SelectedIndex = 0
                   Ui.Find(Of ComboBox)(frm, "ddlBasicMediaPaperID").SelectedItem = "MEDIA.382"
                   Dim ddlRibbon As ComboBox = Ui.Find(Of ComboBox)(frm, "ddlBasicMediaRibbonID")
                   ' After MEDIA.382 is chosen, the ribbon list holds only its prompt item and
                   ' R200, the one ribbon offered for that media.
                   Assert.Equal(New Object() {"Select Ribbon ID", "R200"}, ddlRibbon.Items.Cast(Of Object).ToArray())
                   ddlRibbon.SelectedItem = "R200"
                   ' The IDs-only update sends both IDs, and Next then moves the media tabs from
                   ' index 0 to 2.
                   Ui.Find(Of Button)(frm, "btnBasicMediaUpdateMediaRibbonIDonly").PerformClick()
                   Ui.Find(Of Button)(frm, "btnBasicMediaMediaIDNext").PerformClick()
                   Assert.Equal(2, Ui.Find(Of TabControl)(frm, "tcBasicMedia").SelectedIndex)
               End Sub)
        Assert.Contains("PAPERID=MEDIA.382;RIBBONID=R200;", Variables())
    End Sub

    <Fact>
    Public Sub PrintAdjustStaysInRangeAndIsSent()
        Dim frm As frmConfigUtil = Ui.ConnectedMainWindow()
        Ui.Run(Sub()
                   ShowBasic(frm, "btnBasicPrintAdjust")
                   Dim tbDarkness As TrackBar = Ui.Find(Of TrackBar)(frm, "tbBasicPrintAdjustDarkness")
                   ' Starting one below Maximum, the first Increase reaches Maximum and the second
                   ' must leave the value there rather than pass it.
                   tbDarkness.Value = tbDarkness.Maximum - 1
                   Ui.Find(Of Button)(frm, "btnBasicPrintAdjustDarknessIncrease").PerformClick()
                   Ui.Find(Of Button)(frm, "btnBasicPrintAdjustDarknessIncrease").PerformClick()
                   Assert.Equal(tbDarkness.Maximum, tbDarkness.Value)
                   ' Sharpness starts at 0, and one Decrease gives -1, so Decrease may go below
                   ' zero.
                   Ui.Find(Of TrackBar)(frm, "tbBasicPrintAdjustSharpness").Value = 0
                   Ui.Find(Of Button)(frm, "btnBasicPrintAdjustSharpnessDecrease").PerformClick()
                   Ui.Find(Of NumericUpDown)(frm, "nudBasicPrintAdjustHorizontalAdj").Value = 0
                   Ui.Find(Of NumericUpDown)(frm, "nudBasicPrintAdjustVerticalAdj").Value = -5
                   Ui.Find(Of Button)(frm, "btnBasicPrintAdjustSubmit").PerformClick()
               End Sub)
        ' Darkness ended at Maximum and is sent as 20, so this also pins the darkness bar's
        ' Maximum at 20; the four adjust values are sent in this fixed order.
        Assert.Contains("DARKNESS=20;SHARPNESS=-1;HORIZONTALADJ=0;VERTICALADJ=-5;", Variables())
    End Sub

    <Fact>
    Public Sub PrintAdjustCountsShowThePrintersZero()
        ' Zero is set on the printer before a new main window is opened, so the counts come from
        ' the window's first read; each of the four count labels, Basic and Advanced, must show
        ' the text "0".
        printer.SetValue("DARKNESS", "0")
        printer.SetValue("SHARPNESS", "0")
        Ui.OpenMainWindow(True)
        Dim frm As frmConfigUtil = Ui.ConnectedMainWindow()
        Ui.Run(Sub()
                   For Each strCount As String In {"lblBasicPrintAdjustDarknessCount", "lblBasicPrintAdjustSharpnessCount", _
                                                   "lblAdvAdjustmentsPrintDarknessCount", "lblAdvAdjustmentsPrintSharpnessCount"}
                       Assert.Equal("0", Ui.Find(Of Label)(frm, strCount).Text)
                   Next
               End Sub)
    End Sub

End Class
