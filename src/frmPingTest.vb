' Lets the user enter an IPv4 address, check its format as they type, and send a single ICMP echo
' to it. The address box starts out filled with the local machine's IPv4 address. Each edit
' recolours the box, enables the ping button only for a valid address, and clears earlier output.
' A ping shows either details of the reply or a text for its failure status, which PingReplyMSG
' looks up from the numeric status.
Imports System.Net
Imports System.Net.NetworkInformation
Imports System.Text.RegularExpressions

Public Class frmPingTest
    Dim blCancelPing As Boolean = False

    Private Sub frmPingReply_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Application.ProductName & " - Ping Test"
        Me.Icon = My.Resources.Icon_Company

        ' Every address in the InterNetwork (IPv4) family overwrites the box, so the last one the
        ' DNS lookup returns is the one shown. Setting the text also fires TextChanged, which
        ' validates it.
        Dim objIPs() As System.Net.IPAddress = System.Net.Dns.GetHostAddresses(System.Net.Dns.GetHostName())
        For Each objIP As System.Net.IPAddress In objIPs
            If objIP.AddressFamily.ToString() = "InterNetwork" Then
                txtIPAddress.Text = System.Net.IPAddress.Parse(objIP.ToString).ToString
            End If
        Next
    End Sub

    Private Sub frmPingTest_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub txtIPAddress_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIPAddress.TextChanged
        If txtIPAddress.Text = "" Then
            btnPingSingle.Enabled = False
        ElseIf txtIPAddress.Text = "0.0.0.0" Then
            txtIPAddress.ForeColor = Color.Red
            btnPingSingle.Enabled = False
            txtPingReply.Text = ""
        Else
            Dim objRegex As Regex = New Regex("^(([01]?\d\d?|2[0-4]\d|25[0-5])\.){3}([01]?\d\d?|25[0-5]|2[0-4]\d)$")
            If objRegex.IsMatch(txtIPAddress.Text) Then
                txtIPAddress.ForeColor = Color.Green
                btnPingSingle.Enabled = True
                ' Makes Enter in the form trigger the ping once the address is valid.
                Me.AcceptButton = btnPingSingle
                txtPingReply.Text = ""
            Else
                txtIPAddress.ForeColor = Color.Red
                btnPingSingle.Enabled = False
                txtPingReply.Text = ""
            End If
        End If
    End Sub

    Private Sub btnPingSingle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPingSingle.Click
        Dim objPing As New Ping()
        Dim strErr As String = Nothing
        Dim buffer As Byte()
        Dim strData As String
        ' The timeout is in milliseconds. The payload is an empty ASCII buffer.
        Dim TimeOut As Integer = 75
        Dim objIP As IPAddress
        Dim PR As PingReply

        strData = ""
        buffer = System.Text.Encoding.ASCII.GetBytes(strData)

        lblIPAddressPinged.Text = txtIPAddress.Text
        ' Parse would throw on a malformed address, so this handler relies on TextChanged enabling
        ' the button only after the regex match.
        objIP = IPAddress.Parse(txtIPAddress.Text)

        Try
            ' Finally releases the Ping object even if Send throws; any exception still propagates
            ' to the caller.
            PR = objPing.Send(objIP, TimeOut, buffer)
        Finally
            objPing.Dispose()
        End Try
        ' A successful reply is appended to the existing text. The box is cleared only when the
        ' address changes, so repeated pings to the same address stack their results.
        If PR.Status = NetworkInformation.IPStatus.Success Then
            txtPingReply.Text += "Status: " & IPStatus.Success.ToString() & vbNewLine
            txtPingReply.Text += "Echo Reply: " & EchoReplyMSG(System.Text.Encoding.ASCII.GetString(PR.Buffer)) & vbNewLine
            txtPingReply.Text += "Round trip time: " & PR.RoundtripTime & "ms" & vbNewLine
            txtPingReply.Text += "Time to live: " & PR.Options.Ttl & vbNewLine
        Else
            ' A failed reply replaces the text. The IPStatus enum is passed as its integer value.
            txtPingReply.Text = PingReplyMSG(PR.Status)
        End If
    End Sub

    ''' <summary>
    ''' Rewrites the echoed payload for display. The resource company name picks one set of marker
    ''' strings. The first marker in each chain that the text contains is replaced by its paired
    ''' label. Any other company name, or text with no marker, is returned unchanged.
    ''' </summary>
    Function EchoReplyMSG(ByVal strEchoReply As String)
        Dim strCompanyName As String = My.Resources.strCompanyName
        If strCompanyName = "ValdaLio" Then
            If strEchoReply.Contains("STp1115") Then
                strEchoReply = strEchoReply.Replace("STp1115", "p1115")
            ElseIf strEchoReply.Contains("STp1115s") Then
                strEchoReply = strEchoReply.Replace("STp1115s", "p1115s")
            ElseIf strEchoReply.Contains("STp1120n") Then
                strEchoReply = strEchoReply.Replace("STp1120n", "p1120n")
            ElseIf strEchoReply.Contains("STp1125") Then
                strEchoReply = strEchoReply.Replace("STp1125", "p1125")
            ElseIf strEchoReply.Contains("STp1725") Then
                strEchoReply = strEchoReply.Replace("STp1725", "p1725")
            ElseIf strEchoReply.Contains("STw1110") Then
                strEchoReply = strEchoReply.Replace("STw1110", "w1110")
            ElseIf strEchoReply.Contains("H-8308p") Then
                strEchoReply = strEchoReply.Replace("H-8308p", "H-8308p")
            End If
        ElseIf strCompanyName = "ObraZo International" Then
            If strEchoReply.Contains("STp1115") Then
                strEchoReply = strEchoReply.Replace("STp1115", "Mi46")
            ElseIf strEchoReply.Contains("STp1115s") Then
                strEchoReply = strEchoReply.Replace("STp1115s", "Mi46A")
            ElseIf strEchoReply.Contains("STp1120n") Then
                strEchoReply = strEchoReply.Replace("STp1120n", "Mi48E")
            ElseIf strEchoReply.Contains("STp1125") Then
                strEchoReply = strEchoReply.Replace("STp1125", "Mi410")
            ElseIf strEchoReply.Contains("STp1725") Then
                strEchoReply = strEchoReply.Replace("STp1725", "Mi610")
            End If
        End If
        Return strEchoReply
    End Function

    ''' <summary>
    ''' Maps a numeric ping status to display text. Most cases return the matching IPStatus name,
    ''' and a few return a custom sentence instead. A number with no Case leaves the result as
    ''' Nothing, which the caller shows as an empty box.
    ''' </summary>
    Function PingReplyMSG(ByVal intReplyNum As Integer)
        Dim PingReply As String = Nothing
        Select Case intReplyNum
            Case 0
                PingReply = IPStatus.Success.ToString
            Case 11001
                PingReply = "The reply buffer was too small."
            Case 11002
                PingReply = "The destination network was unreachable."
            Case 11003
                PingReply = IPStatus.DestinationHostUnreachable.ToString
            Case 11004
                PingReply = IPStatus.DestinationProtocolUnreachable.ToString
            Case 11005
                PingReply = IPStatus.DestinationPortUnreachable.ToString
            Case 11006
                PingReply = IPStatus.NoResources.ToString
            Case 11007
                PingReply = IPStatus.BadOption.ToString
            Case 11008
                PingReply = IPStatus.HardwareError.ToString
            Case 11009
                PingReply = IPStatus.PacketTooBig.ToString
            Case 11010
                PingReply = IPStatus.TimedOut.ToString
            Case 11011
                PingReply = "A bad request."
            Case 11012
                PingReply = IPStatus.BadRoute.ToString
            Case 11013
                PingReply = IPStatus.TtlExpired.ToString
            Case 11014
                PingReply = IPStatus.TtlReassemblyTimeExceeded.ToString
            Case 11015
                PingReply = IPStatus.ParameterProblem.ToString
            Case 11016
                PingReply = IPStatus.SourceQuench.ToString
            Case 11017
                PingReply = "An IP option was too big."
            Case 11018
                PingReply = IPStatus.BadDestination.ToString
            Case 11040
                PingReply = IPStatus.DestinationUnreachable.ToString
            Case 11041
                PingReply = IPStatus.TimeExceeded.ToString
            Case 11042
                PingReply = IPStatus.BadHeader.ToString
            Case 11043
                PingReply = IPStatus.UnrecognizedNextHeader.ToString
            Case 11044
                PingReply = IPStatus.IcmpError.ToString
            Case 11045
                PingReply = IPStatus.DestinationScopeMismatch.ToString
            Case 11050
                PingReply = "A general failure. This error can be returned for some malformed ICMP packets."
        End Select
        Return PingReply
    End Function

End Class
