''' <summary>
''' The Advanced page's page defaults, print media and adjustments against the stand-in printer.
''' </summary>
Public Class AdvancedPageTests
    Implements IClassFixture(Of PrinterStandIn)

    ''' <summary>
    ''' One instance serves every test in this class (xUnit's class fixture), so values that one
    ''' test sends or sets stay in the printer table for the tests after it, whatever order they run
    ''' in.
    ''' </summary>
    Private ReadOnly printer As PrinterStandIn

    Public Sub New(ByVal printer As PrinterStandIn)
        Me.printer = printer
    End Sub

    ''' <summary>
    ''' Opens the Advanced view, then the panel, then the tab by its zero-based index, in that
    ''' order.
    ''' </summary>
    Private Shared Sub ShowAdvanced(ByVal frm As Form, ByVal strPanelButton As String, ByVal strTabControl As String, ByVal intTab As Integer)
        Ui.Find(Of Button)(frm, "btnAdvanced").PerformClick()
        Ui.Find(Of Button)(frm, strPanelButton).PerformClick()
        Ui.Find(Of TabControl)(frm, strTabControl).SelectedIndex = intTab
    End Sub

    <Fact>
    Public Sub PageDefaultsAreSentWithTheirOrientationAndRasterMode()
        Dim frm As frmConfigUtil = Ui.ConnectedMainWindow()
        ' Every printer query waits until this block has returned, so each assertion reads what
        ' the submit sent.
        Ui.Run(Sub()
                   ShowAdvanced(frm, "btnAdvancedPageDefaults", "tcAdvPageDefaults", 0)
                   Ui.Find(Of ComboBox)(frm, "ddlAdvPageFormatPrintOrientation").SelectedItem = "Reverse Landscape"
                   Ui.Find(Of NumericUpDown)(frm, "nudAdvPageFormatPrintWidth").Value = 3.5D
                   Ui.Find(Of RadioButton)(frm, "rbAdvPageFormatRasterModeOpaque").Checked = True
                   ' Checking Opaque and then Transparent, and asserting that Opaque is cleared,
                   ' shows that the two raster buttons exclude each other, so only
                   ' RASTERMODE=TRANSPARENT should reach the printer.
                   Ui.Find(Of RadioButton)(frm, "rbAdvPageFormatRasterModeTransparent").Checked = True
                   Assert.False(Ui.Find(Of RadioButton)(frm, "rbAdvPageFormatRasterModeOpaque").Checked)
                   Ui.Find(Of Button)(frm, "btnAdvPageDefaultsMediaSizeSubmit").PerformClick()
               End Sub)
        ' The answer lists each NAME=value with a trailing ";", so "PAPERWIDTH=3.5;" cannot match
        ' a longer value such as 3.55. The orientation item "Reverse Landscape" is expected
        ' upper-cased and without its space.
        Dim strVariables As String = printer.Query("VARIABLES")
        Assert.Contains("PAPERWIDTH=3.5;", strVariables)
        Assert.Contains("ORIENTATION=REVERSELANDSCAPE;", strVariables)
        Assert.Contains("RASTERMODE=TRANSPARENT;", strVariables)
    End Sub

    <Fact>
    Public Sub FontListOffersThePrintersFonts()
        Dim frm As frmConfigUtil = Ui.ConnectedMainWindow()
        Ui.Run(Sub()
                   ShowAdvanced(frm, "btnAdvancedPageDefaults", "tcAdvPageDefaults", 1)
                   Dim ddlFont As ComboBox = Ui.Find(Of ComboBox)(frm, "ddlAdvPageFormatFont")
                   ' Assert.Equal on arrays also checks the order, so the list must follow the
                   ' printer's font order, not an alphabetical one.
                   Assert.Equal(New Object() {"Courier", "CG Times", "Univers", "Letter Gothic"}, ddlFont.Items.Cast(Of Object).ToArray())
                   ddlFont.SelectedItem = "CG Times"
                   Ui.Find(Of CheckBox)(frm, "ckbAdvPageFormatPrintOnGap").Checked = True
                   Ui.Find(Of Button)(frm, "btnAdvPageDefaultsFontSubmit").PerformClick()
               End Sub)
        ' "CG Times" is expected as CGTIMES, and the checked gap box as ON.
        Assert.Contains("FONT=CGTIMES;", printer.Query("VARIABLES"))
        Assert.Contains("PRINTONGAP=ON;", printer.Query("VARIABLES"))
    End Sub

    <Fact>
    Public Sub AutoPictureTogglesItsSettingAndBack()
        Dim frm As frmConfigUtil = Ui.ConnectedMainWindow()
        ' Declared outside both blocks so that the second block works on the same control as the
        ' first.
        Dim nudHeat As NumericUpDown = Nothing
        Ui.Run(Sub()
                   ShowAdvanced(frm, "btnAdvancedPrintMedia", "tcAdvancedPrintMedia", 1)
                   nudHeat = Ui.Find(Of NumericUpDown)(frm, "nudAdvPrintMediaHeat")
                   ' The value 9 is set before Auto is turned on, so the second submit shows
                   ' whether the manual value survived the Auto round trip: HEAT=AUTO first, then
                   ' HEAT=9 again.
                   nudHeat.Value = 9
                   Ui.Click(Ui.Find(Of Control)(frm, "pbAdvPrintMediaAutoHeat"))
                   Assert.False(nudHeat.Enabled)
                   Ui.Find(Of Button)(frm, "btnAdvMediaMedia2Submit").PerformClick()
               End Sub)
        Assert.Contains("HEAT=AUTO;", printer.Query("VARIABLES"))
        Ui.Run(Sub()
                   Ui.Click(Ui.Find(Of Control)(frm, "pbAdvPrintMediaAutoHeat"))
                   Assert.True(nudHeat.Enabled)
                   Ui.Find(Of Button)(frm, "btnAdvMediaMedia2Submit").PerformClick()
               End Sub)
        Assert.Contains("HEAT=9;", printer.Query("VARIABLES"))
    End Sub

    <Fact>
    Public Sub PrintMediaIsSentAndReadBack()
        Dim frm As frmConfigUtil = Ui.ConnectedMainWindow()
        Ui.Run(Sub()
                   ShowAdvanced(frm, "btnAdvancedPrintMedia", "tcAdvancedPrintMedia", 0)
                   Ui.Find(Of ComboBox)(frm, "ddlAdvPrintMediaPaperSensorType").SelectedItem = "Black Mark"
                   ' Choosing the sensor on the Advanced page must also change the Basic page's
                   ' combo box.
                   Assert.Equal("Black Mark", Ui.Find(Of ComboBox)(frm, "ddlBasicPrintMediaPaperSensorType").SelectedItem)
                   Ui.Find(Of Button)(frm, "btnAdvMediaMedia1Submit").PerformClick()
               End Sub)
        Assert.Contains("PAPERSENSOR=BLACKMARK;", printer.Query("VARIABLES"))

        printer.SetValue("HEADPRESSURE", "3")
        printer.SetValue("DARKNESS", "-3")
        Ui.Run(Sub()
                   Ui.MenuItem(frm, "tsmiFileGetPrinterValues").PerformClick()
                   Assert.Equal(3D, Ui.Find(Of NumericUpDown)(frm, "nudAdvPrintMediaHeadPressure").Value)
                   Assert.Equal("-3", Ui.Find(Of Label)(frm, "lblAdvAdjustmentsPrintDarknessCount").Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub LeavingThePrintersAutoSendsTheItemShown()
        Dim frm As frmConfigUtil = Ui.ConnectedMainWindow()
        ' Set before reading the printer's values, so the form starts in Auto. Leaving Auto must
        ' then send the ribbon mode the combo box shows, "Direct Thermal" as DIRECTTHERMAL.
        printer.SetValue("RIBBONMODE", "AUTO")
        Ui.Run(Sub()
                   ShowAdvanced(frm, "btnAdvancedPrintMedia", "tcAdvancedPrintMedia", 0)
                   Ui.MenuItem(frm, "tsmiFileGetPrinterValues").PerformClick()
                   Ui.Click(Ui.Find(Of Control)(frm, "pbAdvPrintMediaAutoRibbonMode"))
                   Assert.Equal("Direct Thermal", Ui.Find(Of ComboBox)(frm, "ddlAdvPrintMediaRibbonMode").SelectedItem)
                   Ui.Find(Of Button)(frm, "btnAdvMediaMedia1Submit").PerformClick()
               End Sub)
        Assert.Contains("RIBBONMODE=DIRECTTHERMAL;", printer.Query("VARIABLES"))
    End Sub

    <Fact>
    Public Sub AdjustmentsStayInRangeAndAreSent()
        Dim frm As frmConfigUtil = Ui.ConnectedMainWindow()
        Ui.Run(Sub()
                   ShowAdvanced(frm, "btnAdvancedAdjustments", "tcAdvAdjustments", 0)
                   Dim tbSharpness As TrackBar = Ui.Find(Of TrackBar)(frm, "tbAdvAdjustmentsPrintSharpness")
                   tbSharpness.Value = tbSharpness.Minimum
                   ' Decrease is pressed while sharpness is already at Minimum, and the value must
                   ' not move below it. The Basic page's label and the printer's value are both
                   ' expected to read -10.
                   Ui.Find(Of Button)(frm, "btnAdvAdjustmentsPrintSharpnessDecrease").PerformClick()
                   Assert.Equal(tbSharpness.Minimum, tbSharpness.Value)
                   Ui.Find(Of Button)(frm, "btnAdvAdjustmentsPrintSubmit").PerformClick()
                   Assert.Equal("-10", Ui.Find(Of Label)(frm, "lblBasicPrintAdjustSharpnessCount").Text)

                   Ui.Find(Of TabControl)(frm, "tcAdvAdjustments").SelectedIndex = 1
                   ' A negative cut distance, -7, is sent from the second Adjustments tab with its
                   ' own submit button.
                   Ui.Find(Of NumericUpDown)(frm, "nudAdvAdjustmentsCutDistanceAdj").Value = -7
                   Ui.Find(Of Button)(frm, "btnAdvAdjustmentsMediaSubmit").PerformClick()
               End Sub)
        Assert.Contains("SHARPNESS=-10;", printer.Query("VARIABLES"))
        Assert.Contains("CUTDISTANCEADJ=-7;", printer.Query("VARIABLES"))
    End Sub

End Class
