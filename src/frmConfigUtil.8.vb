Option Strict Off
Option Explicit On

Imports System.Net.Sockets
Imports System.Drawing.Imaging
Imports System.Security.Permissions
Partial Public Class frmConfigUtil
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer code "

    Private Sub btnToolsDateTimeHelpLink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnToolsDateTimeHelpLink.Click
        ' Each Tools button opens the same Tools.htm, and the text after # picks the section, so
        ' the anchor must match a target name inside that page.
        OpenHelpFile("htmfiles/PrinterMenus/Tools.htm#TimeDate")
    End Sub
    Private Sub btnToolsMaintenanceHelpLink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnToolsMaintenanceHelpLink.Click
        OpenHelpFile("htmfiles/PrinterMenus/Tools.htm#Maintenance")
    End Sub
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
    ''' The Handles clause wires this to the tab page's Click, and the empty body means clicking the
    ''' page does nothing.
    ''' </summary>
    Private Sub tpToolsDateTime_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tpToolsDateTime.Click

    End Sub
#End Region
End Class
