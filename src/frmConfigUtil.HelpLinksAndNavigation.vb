Option Strict Off
Option Explicit On

Imports System.Net.Sockets
Imports System.Drawing.Imaging
Imports System.Security.Permissions
Partial Public Class frmConfigUtil
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer code "

    ''' <summary>
    ''' Each help button has its own handler bound by its Handles clause, and the handler only
    ''' passes OpenHelpFile a path relative to the htmfiles folder. Renaming a button in the
    ''' designer without updating its Handles clause stops the build, because the clause must name
    ''' an existing WithEvents control.
    ''' </summary>
    Private Sub btnToolsDateTimeHelpLink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnToolsDateTimeHelpLink.Click
        ' Each Tools button opens the same Tools.htm, and the text after # picks the section, so
        ' the anchor must match a target name inside that page.
        OpenHelpFile("htmfiles/PrinterMenus/Tools.htm#TimeDate")
    End Sub
    ''' <summary>
    ''' Same Tools.htm page as the date and time button; only the Maintenance anchor differs.
    ''' </summary>
    Private Sub btnToolsMaintenanceHelpLink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnToolsMaintenanceHelpLink.Click
        OpenHelpFile("htmfiles/PrinterMenus/Tools.htm#Maintenance")
    End Sub
    ''' <summary>
    ''' Calibrate is another section of Tools.htm, so renaming that anchor in the page means
    ''' changing this string too.
    ''' </summary>
    Private Sub btnToolsCalibrateHelpLink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnToolsCalibrateHelpLink.Click
        OpenHelpFile("htmfiles/PrinterMenus/Tools.htm#Calibrate")
    End Sub
    Private Sub btnTestTestOptionsHelpLink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTestTestOptionsHelpLink.Click
        OpenHelpFile("")
    End Sub
    Private Sub btnTestTestApplicatorHelpLink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTestTestApplicatorHelpLink.Click
        OpenHelpFile("")
    End Sub
    Private Sub btnInfoHelpLink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnInfoHelpLink.Click
        ' With no # fragment, the report page opens at its top.
        OpenHelpFile("htmfiles/InfoReports.htm")
    End Sub

    ''' <summary>
    ''' The three Basic buttons share Basic.htm and differ only in the anchor after #: Printer,
    ''' PrintMedia or PrintAdjust.
    ''' </summary>
    Private Sub btnBasicPrinterHelpLink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBasicPrinterHelpLink.Click
        OpenHelpFile("htmfiles/PrinterMenus/Basic.htm#Printer")
    End Sub
    Private Sub btnBasicPrintMediaHelpLink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBasicPrintMediaHelpLink.Click
        OpenHelpFile("htmfiles/PrinterMenus/Basic.htm#PrintMedia")
    End Sub
    Private Sub btnBasicPrintAdjustHelpLink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBasicPrintAdjustHelpLink.Click
        OpenHelpFile("htmfiles/PrinterMenus/Basic.htm#PrintAdjust")
    End Sub
    ''' <summary>
    ''' Every Advanced help button below targets Advanced.htm, so that one page must hold all of
    ''' their anchor names.
    ''' </summary>
    Private Sub btnAdvPageDefaultsHelpLink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvPageDefaultsHelpLink.Click
        OpenHelpFile("htmfiles/PrinterMenus/Advanced.htm#PageDefaults")
    End Sub
    ''' <summary>
    ''' Options and Options2 are separate anchors. A page that keeps only one of them will not open
    ''' the other section.
    ''' </summary>
    Private Sub btnAdvPrinterOptionsHelpLink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvPrinterOptionsHelpLink.Click
        OpenHelpFile("htmfiles/PrinterMenus/Advanced.htm#Options")
    End Sub
    Private Sub btnAdvPrinterOptions2HelpLink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvPrinterOptions2HelpLink.Click
        OpenHelpFile("htmfiles/PrinterMenus/Advanced.htm#Options2")
    End Sub
    Private Sub btnAdvPrinterPresentationHelpLink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvPrinterPresentationHelpLink.Click
        OpenHelpFile("htmfiles/PrinterMenus/Advanced.htm#Presentation")
    End Sub
    Private Sub btnAdvPrinterAutoHelpLink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvPrinterAutoHelpLink.Click
        OpenHelpFile("htmfiles/PrinterMenus/Advanced.htm#Auto")
    End Sub
    ''' <summary>
    ''' Speed, Alarms and SetDefaults follow the same pattern: one anchor each inside Advanced.htm.
    ''' </summary>
    Private Sub btnAdvPrinterSpeedHelpLink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvPrinterSpeedHelpLink.Click
        OpenHelpFile("htmfiles/PrinterMenus/Advanced.htm#Speed")
    End Sub
    Private Sub btnAdvPrinterAlarmsHelpLink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvPrinterAlarmsHelpLink.Click
        OpenHelpFile("htmfiles/PrinterMenus/Advanced.htm#Alarms")
    End Sub
    Private Sub btnAdvPrinterSetDefaultsHelpLink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvPrinterSetDefaultsHelpLink.Click
        OpenHelpFile("htmfiles/PrinterMenus/Advanced.htm#SetDefaults")
    End Sub
    ''' <summary>
    ''' PrintMedia also appears as an anchor in Basic.htm. The file part of the path decides which
    ''' of the two pages opens.
    ''' </summary>
    Private Sub btnAdvPrintMediaHelpLink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvPrintMediaHelpLink.Click
        OpenHelpFile("htmfiles/PrinterMenus/Advanced.htm#PrintMedia")
    End Sub
    Private Sub btnAdvAdjustmentsHelpLink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvAdjustmentsHelpLink.Click
        OpenHelpFile("htmfiles/PrinterMenus/Advanced.htm#Adjustments")
    End Sub
    ''' <summary>
    ''' The four communications buttons point into Advanced.htm, not into a separate communications
    ''' page, using the Ethernet, General, Serial and Wireless anchors.
    ''' </summary>
    Private Sub btnAdvCommEthernetHelpLink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvCommEthernetHelpLink.Click
        OpenHelpFile("htmfiles/PrinterMenus/Advanced.htm#Ethernet")
    End Sub
    Private Sub btnAdvCommGeneralHelpLink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvCommGeneralHelpLink.Click
        OpenHelpFile("htmfiles/PrinterMenus/Advanced.htm#General")
    End Sub
    Private Sub btnAdvCommSerialHelpLink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvCommSerialHelpLink.Click
        OpenHelpFile("htmfiles/PrinterMenus/Advanced.htm#Serial")
    End Sub
    Private Sub btnAdvCommWirelessHelpLink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvCommWirelessHelpLink.Click
        OpenHelpFile("htmfiles/PrinterMenus/Advanced.htm#Wireless")
    End Sub
    ''' <summary>
    ''' Security belongs to Tools.htm with the other Tools anchors, even though its button is
    ''' declared after the Advanced ones.
    ''' </summary>
    Private Sub btnToolsSecurityHelpLink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnToolsSecurityHelpLink.Click
        OpenHelpFile("htmfiles/PrinterMenus/Tools.htm#Security")
    End Sub
    ''' <summary>
    ''' The Test buttons use Test.htm, with TestLabels and Diagnostics as the section names.
    ''' </summary>
    Private Sub btnTestHelpLink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTestHelpLink.Click
        OpenHelpFile("htmfiles/PrinterMenus/Test.htm#TestLabels")
    End Sub
    Private Sub btnTestDiagnosticsHelpLink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTestDiagnosticsHelpLink.Click
        OpenHelpFile("htmfiles/PrinterMenus/Test.htm#Diagnostics")
    End Sub
    ''' <summary>
    ''' Like the info report link, this path has no fragment, so Language.htm opens at its top.
    ''' </summary>
    Private Sub btnLanguageHelpLink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLanguageHelpLink.Click
        OpenHelpFile("htmfiles/PrinterMenus/Language.htm")
    End Sub

    ''' <summary>
    ''' The Handles clause wires this to the tab page's Click, and the empty body means clicking the
    ''' page does nothing.
    ''' </summary>
    Private Sub tpToolsDateTime_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tpToolsDateTime.Click

    End Sub
#End Region

#Region " Navigation "

    ''' <summary>
    ''' Shows one page of the main window, and its first panel where it has panels; the other
    ''' pages are hidden.
    ''' </summary>
    Private Sub ShowPage(ByVal page As Control, Optional ByVal panel As Panel = Nothing)
        ' The array lists all eight top-level pages. A page left out of it is never hidden, so a
        ' new page must be added here. If the control passed is not in the array, every page is
        ' hidden.
        For Each ctl As Control In New Control() {PanelDashBoard, scpBasic, scpAdvanced, scpTools, scpTest, scpInfo, PanelLanguage, scpUserArea}
            ' The identity test Is is True only for the requested control, so at most one page in
            ' the list stays visible after the loop.
            ctl.Visible = ctl Is page
        Next
        ' ShowPanel runs after the page is visible. Pages passed without a panel, such as the
        ' dashboard and language page, keep the panel visibility their children already had.
        If panel IsNot Nothing Then ShowPanel(panel)
    End Sub

    ''' <summary>
    ''' Shows one panel of a page and hides the other panels beside it.
    ''' </summary>
    Private Sub ShowPanel(ByVal panel As Panel)
        ' panel.Parent must be set, or this line throws a NullReferenceException. Only Panel
        ' siblings in that same parent are switched. Buttons, labels and panels of other pages
        ' keep their visibility.
        For Each ctl As Control In panel.Parent.Controls
            ' With three sibling panels, choosing the second leaves it visible and hides the first
            ' and third. Non-Panel siblings are skipped by the TypeOf test.
            If TypeOf ctl Is Panel Then ctl.Visible = ctl Is panel
        Next
    End Sub

    ''' <summary>
    ''' The dashboard has no panels, so no panel is passed.
    ''' </summary>
    Private Sub btnHome_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHome.Click
        ShowPage(PanelDashBoard)
    End Sub
    ''' <summary>
    ''' Each top-level button always opens a fixed first panel, so returning to a page does not
    ''' restore the panel last viewed there.
    ''' </summary>
    Private Sub btnBasic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBasic.Click
        ShowPage(scpBasic, PanelBasicPrinter)
    End Sub
    Private Sub btnAdvanced_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvanced.Click
        ShowPage(scpAdvanced, PanelAdvancedPageDefaults)
    End Sub
    ''' <summary>
    ''' Tools always opens on the date and time panel, which is also the page that tpToolsDateTime
    ''' belongs to.
    ''' </summary>
    Private Sub btnTools_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTools.Click
        ShowPage(scpTools, PanelToolsDateTime)
    End Sub
    Private Sub btnTest_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTest.Click
        ShowPage(scpTest, PanelTestTestLabels)
    End Sub
    Private Sub btnLanguage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLanguage.Click
        ' The language page is a single Panel with no sub-panels, so ShowPage is called without a
        ' second argument.
        ShowPage(PanelLanguage)
    End Sub
    ''' <summary>
    ''' The user area opens on its user labels panel through the same ShowPage path.
    ''' </summary>
    Private Sub btnUserArea_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUserArea.Click
        ShowPage(scpUserArea, PanelUserAreaUserLabels)
    End Sub

    ''' <summary>
    ''' The side buttons call only ShowPanel and do not call ShowPage. They assume their page is
    ''' already the visible one.
    ''' </summary>
    Private Sub btnBasicPrinter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBasicPrinter.Click
        ShowPanel(PanelBasicPrinter)
    End Sub
    Private Sub btnBasicPrintMedia_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBasicPrintMedia.Click
        ShowPanel(PanelBasicPrintMedia)
    End Sub
    Private Sub btnBasicPrintAdjust_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBasicPrintAdjust.Click
        ShowPanel(PanelBasicPrintAdjust)
    End Sub
    Private Sub btnAdvancedPageDefaults_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvancedPageDefaults.Click
        ShowPanel(PanelAdvancedPageDefaults)
    End Sub
    Private Sub btnAdvancedPrinter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvancedPrinter.Click
        ShowPanel(PanelAdvancedPrinter)
    End Sub
    Private Sub btnAdvancedPrintMedia_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvancedPrintMedia.Click
        ShowPanel(PanelAdvancedPrintMedia)
    End Sub
    Private Sub btnAdvancedAdjustments_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvancedAdjustments.Click
        ShowPanel(PanelAdvancedAdjustments)
    End Sub
    ''' <summary>
    ''' The communications panel also refreshes its tab content when opened, not only when the tab
    ''' changes.
    ''' </summary>
    Private Sub btnAdvancedCommunications_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvancedCommunications.Click
        ShowPanel(PanelAdvancedCommunications)
        ' The tab control's SelectedIndexChanged handler is called directly with this button's
        ' sender and e. That handler therefore receives the button, not the tab control, as
        ' sender, and must not depend on sender being the TabControl.
        tcAdvancedCommunications_SelectedIndexChanged(sender, e)
    End Sub
    Private Sub btnToolsDateTime_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnToolsDateTime.Click
        ShowPanel(PanelToolsDateTime)
    End Sub
    Private Sub btnToolsMaintenance_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnToolsMaintenance.Click
        ShowPanel(PanelToolsMaintenance)
    End Sub
    Private Sub btnToolsCalibrate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnToolsCalibrate.Click
        ShowPanel(PanelToolsCalibrate)
    End Sub
    Private Sub btnToolsSecurity_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnToolsSecurity.Click
        ShowPanel(PanelToolsSecurity)
    End Sub
    Private Sub btnTestTestLabels_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTestTestLabels.Click
        ShowPanel(PanelTestTestLabels)
    End Sub
    Private Sub btnTestTestOptions_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTestTestOptions.Click
        ' The panel name here is spelled PanelTestTestoptions with a lower-case o and must be used
        ' as it stands.
        ShowPanel(PanelTestTestoptions)
    End Sub
    Private Sub btnTestTestApplicator_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTestTestApplicator.Click
        ShowPanel(PanelTestTestApplicator)
    End Sub
    Private Sub btnTestDiagnostics_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTestDiagnostics.Click
        ShowPanel(PanelTestDiagnostics)
    End Sub

    ''' <summary>
    ''' Each Next button sits on a tab page and moves its tab control to the next page.
    ''' </summary>
    Private Sub TabNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvAdjustmentsMediaAdjNext.Click, btnAdvCommEthernetNext.Click, btnAdvCommSerialNext.Click, _
            btnAdvCommWirelessNext.Click, btnAdvPageDefaultsFontSettingsNext.Click, _
            btnAdvPageDefaultsMediaSizeSettingsNext.Click, btnAdvPrintMediaNext.Click, btnAdvPrinterAlarmsNext.Click, _
            btnAdvPrinterAutoNext.Click, btnAdvPrinterOptions2Next.Click, btnAdvPrinterOptionsNext.Click, _
            btnAdvPrinterPresentationNext.Click, btnAdvPrinterSpeedNext.Click, btnBasicMediaUserMediaNext.Click, _
            btnInfoApplicatorReportNext.Click, btnInfoFontsReportNext.Click, btnInfoNetworkReportNext.Click, _
            btnInfoSerialReportNext.Click, btnInfoSettingsReportNext.Click, btnInfoSystemInfoNext.Click, _
            btnTestTestOptionsCutterNext.Click, btnTestTestOptionsPresentSensorNext.Click, _
            btnTestTestOptionsRewinderNext.Click, btnTestTetApplicatorIOConfigNext.Click, _
            btnTestTetApplicatorTestApplicatorNext.Click, btnToolsDataTimeNext.Click
        ' The cast chain expects the button to sit directly on a TabPage whose parent is the
        ' TabControl: button, then TabPage, then TabControl. If a button is moved into a group box
        ' or panel inside the page, Parent.Parent is no longer a TabControl and CType throws
        ' InvalidCastException.
        Dim tc As TabControl = CType(CType(sender, Control).Parent.Parent, TabControl)
        ' The index stops at the last tab. With TabCount 4, index 3 stays at 3 because 3 < 3 is
        ' False, while index 1 moves to 2. Changing SelectedIndex raises the TabControl's
        ' SelectedIndexChanged event.
        If tc.SelectedIndex < tc.TabCount - 1 Then tc.SelectedIndex += 1
    End Sub

    ''' <summary>
    ''' This handler follows the same button, TabPage, TabControl parent chain as TabNext_Click. Its
    ''' Handles list is separate, so a new tab page needs its Previous button added here and its
    ''' Next button added there.
    ''' </summary>
    Private Sub TabPrevious_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvAdjustmentsPrintAdjPrevious.Click, btnAdvCommGeneralSettingsPrevious.Click, _
            btnAdvCommSerialPrevious.Click, btnAdvCommWirelessPrevious.Click, _
            btnAdvPageDefaultsFontSettingsPrevious.Click, btnAdvPageDefaultsMediaSizeSettingsPrevious.Click, _
            btnAdvPrintMediaPrevious.Click, btnAdvPrinterAlarmsPrevious.Click, btnAdvPrinterAutoPrevious.Click, _
            btnAdvPrinterOptions2Previous.Click, btnAdvPrinterOptionsPrevious.Click, _
            btnAdvPrinterPresentationPrevious.Click, btnAdvPrinterSetDefaultsPrevious.Click, _
            btnAdvPrinterSpeedPrevious.Click, btnBasicMediaMediaTypePrevious.Click, btnBasicMediaUserMediaPrevious.Click, _
            btnInfoApplicatorReportPrevious.Click, btnInfoFontsReportPrevious.Click, btnInfoNetworkReportPrevious.Click, _
            btnInfoSettingsReportPrevious.Click, btnInfoSystemReportPrevious.Click, btnSerialReportPrevious.Click, _
            btnTestTestOptionsPresentSensorPrevious.Click, btnTestTestOptionsRewinderPrevious.Click, _
            btnTestTestOptionsRibbonAssemblyPrevious.Click, btnTestTetApplicatorIOconfigPrevious.Click, _
            btnTestTetApplicatorWriteModePrevious.Click, btnToolsDateTimePrevious.Click
        Dim tc As TabControl = CType(CType(sender, Control).Parent.Parent, TabControl)
        ' The index stops at the first tab. From index 0 nothing changes, and from index 2 it
        ' moves to 1.
        If tc.SelectedIndex > 0 Then tc.SelectedIndex -= 1
    End Sub

#End Region
End Class
