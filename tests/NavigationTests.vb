Imports System.IO

''' <summary>
''' The main window's pages, panels, tab pages and help links.
''' </summary>
Public Class NavigationTests

    ''' <summary>
    ''' Control.Visible is false whenever a parent is hidden, so this checks whether the control can
    ''' actually be seen, not just its own flag.
    ''' </summary>
    Private Shared Function Shown(ByVal frm As Form, ByVal strName As String) As Boolean
        Return Ui.Find(Of Control)(frm, strName).Visible
    End Function

    ''' <summary>
    ''' PerformClick does nothing unless the button is visible and enabled, so a button on a hidden
    ''' panel or tab page cannot trigger navigation here.
    ''' </summary>
    Private Shared Sub Click(ByVal frm As Form, ByVal strName As String)
        Ui.Find(Of Button)(frm, strName).PerformClick()
    End Sub

    <Fact>
    Public Sub ButtonsShowTheirPagePanelAndTab()
        Dim frm As frmConfigUtil = Ui.OpenMainWindow()
        Ui.Run(Sub()
                   Click(frm, "btnHome")
                   Assert.True(Shown(frm, "PanelDashBoard"))
                   Assert.False(Shown(frm, "scpTools"))

                   Click(frm, "btnAdvanced")
                   Assert.True(Shown(frm, "scpAdvanced"))
                   Assert.False(Shown(frm, "PanelDashBoard"))

                   Click(frm, "btnAdvancedCommunications")
                   Assert.True(Shown(frm, "PanelAdvancedCommunications"))
                   Assert.False(Shown(frm, "PanelAdvancedPageDefaults"))

                   Dim tc As TabControl = Ui.Find(Of TabControl)(frm, "tcAdvancedCommunications")
                   ' The Ethernet Next button sits on tab 0 and the Serial Previous button on tab
                   ' 1, so tab 0 must be selected first for the Next click to take effect and move
                   ' to index 1.
                   tc.SelectedIndex = 0
                   Click(frm, "btnAdvCommEthernetNext")
                   Assert.Equal(1, tc.SelectedIndex)
                   Click(frm, "btnAdvCommSerialPrevious")
                   Assert.Equal(0, tc.SelectedIndex)
               End Sub)
    End Sub

    <Fact>
    Public Sub HelpLinkOpensItsPageInTheHelpProgram()
        Dim strPages As String = Ui.HelpLog()

        Dim frm As frmConfigUtil = Ui.OpenMainWindow()
        Ui.Run(Sub()
                   Click(frm, "btnAdvanced")
                   Click(frm, "btnAdvancedCommunications")
                   ' The help link button sits on the Ethernet tab, which must be selected so that
                   ' PerformClick acts on it.
                   Ui.Find(Of TabControl)(frm, "tcAdvancedCommunications").SelectedIndex = 0
                   Click(frm, "btnAdvCommEthernetHelpLink")
               End Sub)

        ' The file is read again on each check because the help page line is written only after
        ' the click has been handled.
        Ui.WaitFor(Function() File.ReadAllText(strPages).Contains("page htmfiles/PrinterMenus/Advanced.htm#Ethernet"))
    End Sub

End Class
