' Handles the controls of the Basic, Tools, Language, Test and Info pages and the main menu,
' turning what the user picks into the strDefault values below, into the printer's key/value
' settings, or into printer commands. Most Basic handlers act only while intUnitsOfMeasureEnabled
' is 1 and their panel is visible, so values placed by code, or changed during a units switch, do
' not overwrite the stored settings. Where a Basic control has an Advanced twin, the handler
' copies its state across so both pages agree. Submit buttons hand the values to SendSettings or
' SendValues, and File Save, File Open and the model menu pass settings through configuration text
' that starts with "@PJL INFO VARIABLES" and is parsed back by DataParsingPrinterValues. Option
' Strict Off allows the late-bound Value copies between twins and the Object-to-String conversions
' of list items.
Option Strict Off
Option Explicit On

Imports Microsoft.Win32

Imports Rebex.Net

Imports System.IO

Partial Public Class frmConfigUtil
    Inherits System.Windows.Forms.Form

#Region " Global Variable Declarations "

    ' The values of the printer's settings, each named after its PJL variable; the controls
    ' set them and the submits send them.
    Dim strDefaultREWINDER As String
    Dim strDefaultKEYPROMPT As String
    Dim strDefaultGPIO As String
    Dim strDefaultPAPERID As String
    Dim strDefaultRIBBONID As String
    Dim strDefaultCUTTER As String
    Dim strDefaultPRESENTSENSOR As String
    Dim strDefaultMEDIATYPE As String
    Dim strDefaultPAPERSENSOR As String
    Dim strDefaultSENSORSIDE As String
    Dim strDefaultRIBBONTYPE As String
    Dim strDefaultRIBBONMODE As String
    Dim strDefaultMEDIAFILE As String
    Dim strDefaultDARKNESS As String
    Dim strDefaultSHARPNESS As String
    Dim strDefaultHORIZONTALADJ As String
    Dim strDefaultVERTICALADJ As String
    Dim strDefaultPAPERWIDTH As String
    Dim strDefaultPAPERLENGTH As String
    Dim strDefaultHORIZONTALOFFSET As String
    Dim strDefaultVERTICALOFFSET As String
    Dim strDefaultORIENTATION As String
    Dim strDefaultRASTERMODE As String
    Dim strDefaultFONT As String
    Dim strDefaultSYMSET As String
    Dim strDefaultPOINTSIZE As String
    Dim strDefaultPITCH As String
    Dim strDefaultPRINTONGAP As String
    Dim strDefaultTRUNCATION As String
    Dim strDefaultHEAT As String
    Dim strDefaultHEATBALANCE As String
    Dim strDefaultHEADPRESSURE As String
    Dim strDefaultRIBBONTENSIONFRONT As String
    Dim strDefaultRIBBONTENSIONREAR As String
    Dim strDefaultREWINDERTENSION As String
    Dim strDefaultRIBBONLOWDIAMETER As String
    Dim strDefaultGAPMARKOFFSET As String
    Dim strDefaultGAPMARKNOISE As String
    Dim strDefaultPRESENTDISTANCEADJ As String
    Dim strDefaultRIBBONTENSIONFRONTADJ As String
    Dim strDefaultRIBBONTENSIONREARADJ As String
    Dim strDefaultREWINDERTENSIONADJ As String
    Dim strDefaultCUTDISTANCEADJ As String
    Dim strDefaultHEADPRESSUREADJ As String
    Dim strDefaultPRESENTTIMEOUT As String
    Dim strDefaultPRESENTDISTANCE As String
    Dim strDefaultAUTOCALIBRATE As String
    Dim strDefaultAUTOLOAD As String
    Dim strDefaultAUTOOPTIONDETECT As String
    Dim strDefaultAUTOPRESENTDISTANCE As String
    Dim strDefaultAUTOPRESSURE As String
    Dim strDefaultAUTOSPEEDADJUST As String
    Dim strDefaultAUTOTENSION As String
    Dim strDefaultPRINTSPEED As String
    Dim strDefaultFEEDSPEED As String
    Dim strDefaultREVERSESPEED As String
    Dim strDefaultERRORBUZZER As String
    Dim strDefaultWARNINGBUZZER As String
    Dim strDefaultDISABLEPAPEROUT As String
    Dim strDefaultDISABLEPAPERLOW As String
    Dim strDefaultDISABLECOVEROPEN As String
    Dim strDefaultDISABLEREPRINT As String
    Dim strDefaultCUTCOUNT As String
    Dim strDefaultSIGTYPE1 As String
    Dim strDefaultSIGTYPE2 As String
    Dim strDefaultSIGTYPE3 As String
    Dim strDefaultSIGTYPE4 As String
    Dim strDefaultSIGTYPE5 As String
    Dim strDefaultSIGTYPE6 As String
    Dim strDefaultSIGTYPE7 As String
    Dim strDefaultSIGTYPE8 As String
    Dim strDefaultSIGFUNCTION1 As String
    Dim strDefaultSIGFUNCTION2 As String
    Dim strDefaultSIGFUNCTION3 As String
    Dim strDefaultSIGFUNCTION4 As String
    Dim strDefaultSIGFUNCTION5 As String
    Dim strDefaultSIGFUNCTION6 As String
    Dim strDefaultSIGFUNCTION7 As String
    Dim strDefaultSIGFUNCTION8 As String
    Dim strDefaultIOCONFIG12 As String
    Dim strDefaultIOCONFIG34 As String
    Dim strDefaultIOCONFIG56 As String
    Dim strDefaultIOCONFIG78 As String
    Dim strDefaultPULSEWIDTH As String
    Dim strDefaultSLEWSPEED As String
    Dim strDefaultDHCP As String
    Dim strDefaultIPADDRESS As String
    Dim strDefaultSUBNETMASK As String
    Dim strDefaultGATEWAY As String
    Dim strDefaultDNSAUTO As String
    Dim strDefaultPRIMARYDNS As String
    Dim strDefaultSECONDARYDNS As String
    Dim strDefaultHOSTNAME As String
    Dim strDefaultLPD As String
    Dim strDefaultNTP As String
    Dim strDefaultSNMP As String
    Dim strDefaultSSH As String
    Dim strDefaultWWW As String
    Dim strDefaultHOSTIOTIMEOUT As String
    Dim strDefaultBAUDRATE As String
    Dim strDefaultDATABITS As String
    Dim strDefaultPARITY As String
    Dim strDefaultSTOPBITS As String
    Dim strDefaultFLOWCONTROL As String
    Dim strDefaultWIRELESS As String
    Dim strDefaultSSID As String
    Dim strDefaultSECURITYTYPE As String
    Dim strDefaultENCRYPTION As String
    Dim strDefaultWIRELESSKEY As String
    Dim strDefaultWPAUSERNAME As String
    Dim strDefaultWPAPASSWORD As String
    Dim strDefaultWIRELESSDHCP As String
    Dim strDefaultWIRELESSIP As String
    Dim strDefaultWIRELESSSUBNET As String
    Dim strDefaultWIRELESSGATEWAY As String
    Dim strDefaultLANGUAGE As String

#End Region

#Region " Basic Tab Items "

    ''' <summary>
    ''' Stores the rewinder setting as OFF or as the chosen method's text without spaces, in
    ''' capitals, and turns both method lists on or off to match. Both lists are reset to their
    ''' first method whenever the rewinder is switched on.
    ''' </summary>
    Private Sub chkBasicPrinterRewinder_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBasicPrinterRewinder.CheckedChanged
        Try
            If intUnitsOfMeasureEnabled = 1 Then
                If PanelBasicPrinter.Visible Then
                    ' Check if Rewinder checkbox is checked and enable connected items.

                    If chkBasicPrinterRewinder.Checked = True Then

                        ' if the rewinder is turned on then activate method list. If not turned on all others are disabled.
                        ddlBasicPrinterRewindMethod.Enabled = True
                        ' Setting the index raises
                        ' ddlBasicPrinterRewindMethod_SelectedIndexChanged only when the index
                        ' actually changes, so the value is also worked out directly below for the
                        ' case where index 0 was already selected.
                        ddlBasicPrinterRewindMethod.SelectedIndex = 0
                        ddlAdvPrinterOptionsRewindMethod.Enabled = True
                        ddlAdvPrinterOptionsRewindMethod.SelectedIndex = 0

                        'remove any spaces from method name before adding to place holder.
                        Dim strMethod As String
                        ' With an empty method list, the SelectedIndex = 0 above already throws,
                        ' and the Catch shows the error and writes it to the log.
                        strMethod = ddlBasicPrinterRewindMethod.SelectedItem
                        strMethod = strMethod.Replace(" ", "")
                        strMethod = strMethod.ToUpper
                        strDefaultREWINDER = strMethod
                        strMethod = Nothing

                        ' set advanced value and check the box.
                        ckbAdvPrinterOptionsRewinder.Checked = True

                    Else

                        'set rewinder to OFF
                        strDefaultREWINDER = "OFF"

                        ' Turning the rewinder off disables the method lists but keeps their
                        ' selection, so switching it back on starts again from the first method.
                        ckbAdvPrinterOptionsRewinder.Checked = False
                        ddlBasicPrinterRewindMethod.Enabled = False
                        ddlAdvPrinterOptionsRewindMethod.Enabled = False

                    End If
                Else
                    ' Do Nothing
                End If
            Else
                ' Do Nothing
            End If
        Catch ex As Exception
            ' The error text is prefixed with the handler's name so the message box and the log
            ' show where it came from.
            MessageBox.Show("BasicPrinterRewinder: " & ex.Message, Me.Text)
            ' Write error message and exception to the log file.
            WriteMessage("Error", "BasicPrinterRewinder: " & ex.Message, ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the Advanced rewind method list on the same index as the Basic one and stores the
    ''' normalized method name. Unlike the other handlers, it only shows an error and does not log
    ''' it.
    ''' </summary>
    Private Sub ddlBasicPrinterRewindMethod_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ddlBasicPrinterRewindMethod.SelectedIndexChanged
        Try
            If intUnitsOfMeasureEnabled = 1 Then
                If PanelBasicPrinter.Visible Then
                    ddlAdvPrinterOptionsRewindMethod.SelectedIndex = ddlBasicPrinterRewindMethod.SelectedIndex

                    ' remove any spaces from method name before adding to place holder.
                    Dim strMethod As String
                    strMethod = ddlBasicPrinterRewindMethod.SelectedItem
                    strMethod = strMethod.Replace(" ", "")
                    strMethod = strMethod.ToUpper
                    strDefaultREWINDER = strMethod
                    strMethod = Nothing
                Else
                    ' Do Nothing
                End If
            Else
                ' Do Nothing
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Key prompt is stored as ON or OFF and mirrored to the Advanced presentation prompt checkbox.
    ''' Unchecking the present sensor also unchecks this box, which brings it here and stores OFF.
    ''' </summary>
    Private Sub chkBasicPrinterPromptMode_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBasicPrinterPromptMode.CheckedChanged
        Try
            If intUnitsOfMeasureEnabled = 1 Then
                If PanelBasicPrinter.Visible Then
                    ' Check if Keyprompt checkbox is checked and enable connected items.
                    If chkBasicPrinterPromptMode.Checked = True Then

                        'If the Presenter sensor is turned off then keyprompt is turned off.
                        'if presenter is turned on then location of keyprompt is specified by the keyprompt checkbox
                        strDefaultKEYPROMPT = "ON"

                        ' set advanced value and check the box.
                        ckbAdvPrinterPresentationPromptMode.Checked = True


                    Else
                        strDefaultKEYPROMPT = "OFF"
                        ckbAdvPrinterPresentationPromptMode.Checked = False
                    End If
                Else
                    ' Do Nothing
                End If
            Else
                ' Do Nothing
            End If
        Catch ex As Exception
            MessageBox.Show("BasicPrinterPresentSensor: " & ex.Message, Me.Text)
            ' Write error message and exception to the log file.
            WriteMessage("Error", "BasicPrinterPresentSensor: " & ex.Message, ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Applicator mode is stored in strDefaultGPIO as MODE1 when checked and OFF otherwise, and the
    ''' Advanced applicator checkbox follows it.
    ''' </summary>
    Private Sub chkBasicPrinterApplicatorMode_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBasicPrinterApplicatorMode.CheckedChanged
        Try
            If intUnitsOfMeasureEnabled = 1 Then
                If PanelBasicPrinter.Visible Then
                    ' Check if Applicator Mode checkbox is checked and enable connected items.
                    If chkBasicPrinterApplicatorMode.Checked = True Then
                        strDefaultGPIO = "MODE1"

                        ' set advanced value and check the box.
                        ckbAdvPrinterOptions2Applicator.Checked = True

                    Else
                        strDefaultGPIO = "OFF"

                        ' set advanced value and check the box.
                        ckbAdvPrinterOptions2Applicator.Checked = False
                    End If
                Else
                    ' Do Nothing
                End If
            Else
                ' Do nothing
            End If
        Catch ex As Exception
            MessageBox.Show("BasicPrinterApplicatorMode: " & ex.Message, Me.Text)
            ' Write error message and exception to the log file.
            WriteMessage("Error", "BasicPrinterApplicatorMode: " & ex.Message, ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Clicking the Send To Printer menu item means the Basic printer Submit button and the menu
    ''' run exactly the same send.
    ''' </summary>
    Private Sub btnBasicPrinterSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBasicPrinterSubmit.Click
        tsmiSendToPrinter.PerformClick()
    End Sub

    ''' <summary>
    ''' A chosen media ID refills the ribbon list with that media's ribbon IDs from the MediaTable
    ''' table and shows the auto-setting pictures. The placeholder at index 0 clears both IDs,
    ''' disables the ribbon controls and hides the pictures.
    ''' </summary>
    Private Sub ddlBasicMediaPaperID_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ddlBasicMediaPaperID.SelectedIndexChanged
        Try
            If intUnitsOfMeasureEnabled = 1 Then
                ' check if the selected item is the first item in the drop down list. if it is then just reset everything and exit sub
                If ddlBasicMediaPaperID.SelectedIndex = 0 Then
                    ' The paper and ribbon IDs are cleared together, so a later send of PAPERID
                    ' and RIBBONID carries no stale pair.
                    strDefaultPAPERID = ""
                    strDefaultRIBBONID = ""

                    ' reset the ribbon ID list
                    ddlBasicMediaRibbonID.SelectedIndex = 0
                    ddlBasicMediaRibbonID.Enabled = False
                    btnBasicMediaUpdateMediaRibbonIDonly.Enabled = False


                    ' reset the paper ID list to first item in list
                    ddlBasicMediaPaperID.SelectedIndex = 0
                    ddlBasicPrintMediaPaperType.Enabled = True

                    ' Set the Media Automation settings to disabled
                    MediaAutoSettingsDisabled()

                    ' Leaving here skips the rebuild of the ribbon list below, which only makes
                    ' sense for a real media ID.
                    Exit Sub
                End If

                ' The button is enabled for any status other than exactly "Disconnected".
                If strConnectionStatus = "Disconnected" Then
                Else
                    btnBasicMediaUpdateMediaRibbonIDonly.Enabled = True
                End If

                ' Both counters are Int16, so a MediaTable with more than 32767 rows overflows on
                ' the Count assignment, and the Catch reports it.
                Dim intMediaID As Int16 = 0
                Dim intMediaTableRowCount As Int16

                intMediaTableRowCount = ds.Tables("MediaTable").Rows.Count
                ' The list is rebuilt from scratch with its placeholder first, so index 0 always
                ' means that no ribbon is chosen.
                ddlBasicMediaRibbonID.Items.Clear()
                ddlBasicMediaRibbonID.Items.Add("Select Ribbon ID")

                ' Every row is checked. For example, with rows (M1,R1), (M1,empty), (M2,R2) and M1
                ' selected, the list becomes "Select Ribbon ID", "R1", because rows without a
                ' ribbon are skipped.
                Do Until intMediaID = intMediaTableRowCount
                    ' Under Option Strict Off this is a late-bound comparison between the row's
                    ' MediaID and the selected item.
                    If ds.Tables("MediaTable").Rows(intMediaID)("MediaID") = ddlBasicMediaPaperID.SelectedItem Then
                        If ds.Tables("MediaTable").Rows(intMediaID)("RibbonID") = "" Or ds.Tables("MediaTable").Rows(intMediaID)("RibbonID") = Nothing Then
                        Else
                            ddlBasicMediaRibbonID.Items.Add(ds.Tables("MediaTable").Rows(intMediaID)("RibbonID"))
                        End If
                    End If

                    intMediaID += 1
                    ' DoEvents lets queued window messages, including clicks, run before the list
                    ' is finished, which keeps the window responsive on large tables.
                    System.Windows.Forms.Application.DoEvents()

                Loop

                ' select the first item in the Paper type (which is only one item for Thermal Transfer).
                ddlBasicPrintMediaPaperType.SelectedIndex = 0
                ddlBasicPrintMediaPaperType.Enabled = True

                'capture the selected Media PaperID item and save it to the default Paper ID variable
                strDefaultPAPERID = ddlBasicMediaPaperID.SelectedItem()

                ' A count above 1 means at least one real ribbon besides the placeholder. With
                ' none, the list is disabled and the ribbon ID is cleared.
                If ddlBasicMediaRibbonID.Items.Count > 1 Then
                    ddlBasicMediaRibbonID.SelectedIndex = 0
                    ddlBasicMediaRibbonID.Enabled = True
                Else
                    ddlBasicMediaRibbonID.SelectedIndex = 0
                    ddlBasicMediaRibbonID.Enabled = False
                    strDefaultRIBBONID = ""
                End If

                ' Set the Media Automation settings to enabled
                MediaAutoSettingsEnabled()
            Else
                ' Do nothing
            End If
        Catch ex As Exception
            MessageBox.Show("BasicPrintMediaMediaIDSelection: " & ex.Message, Me.Text)
            WriteMessage("Error", "BasicPrintMediaMediaIDSelection: " & ex.Message, ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Stores the chosen ribbon ID as it stands. The placeholder at index 0 changes nothing, so
    ''' clearing the ID is left to the paper ID handler.
    ''' </summary>
    Private Sub ddlBasicMediaRibbonID_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ddlBasicMediaRibbonID.SelectedIndexChanged
        Try
            If intUnitsOfMeasureEnabled = 1 Then
                If ddlBasicMediaRibbonID.SelectedIndex = 0 Then
                Else
                    'capture the selected Ribbon ID item and save it to the default Ribbon ID variable
                    strDefaultRIBBONID = ddlBasicMediaRibbonID.SelectedItem()
                End If
            Else
                ' Do nothing
            End If
        Catch ex As Exception
            MessageBox.Show("BasicPrintMediaRibbonIDSelection: " & ex.Message, Me.Text)
            WriteMessage("Error", "BasicPrintMediaRibbonIDSelection: " & ex.Message, ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' The value a list item stands for: its text without spaces, in capitals ("Auto Wind" is
    ''' AUTOWIND), as the rewinder handlers above convert it.
    ''' </summary>
    Private Function ItemValue(ByVal ddl As ComboBox) As String
        ' Appending "" turns a Nothing SelectedItem into an empty string, so a list with no
        ' selection gives "" instead of throwing.
        Return (ddl.SelectedItem & "").Replace(" ", "").ToUpper
    End Function

    ''' <summary>
    ''' Selects the item that stands for strValue; with none, nothing is selected (as after an
    ''' auto picture).
    ''' </summary>
    Private Sub SelectItemValue(ByVal ddl As ComboBox, ByVal strValue As String)
        ' Clearing the selection first means that when no item matches, the list ends up with
        ' nothing selected.
        ddl.SelectedIndex = -1
        For i As Integer = 0 To ddl.Items.Count - 1
            ' The loop does not stop at the first match, so when two items normalize to the same
            ' value the later one wins. strValue must already be in the ItemValue form, for
            ' example SECOND for an item "Second".
            If ddl.Items(i).ToString.Replace(" ", "").ToUpper = strValue Then ddl.SelectedIndex = i
        Next
    End Sub

    ''' <summary>
    ''' A cut method, and a count to cut by, only with the cutter on; prompt mode only with the
    ''' present sensor on.
    ''' </summary>
    Private Sub PrinterOptionsDependents()
        ' The cut method is enabled only when the model has a cutter (blModelCutter) and the
        ' cutter box is checked. Its Advanced twin and both cut-by-count boxes follow the same
        ' state.
        ddlBasicPrinterCutMethod.Enabled = blModelCutter And chkBasicPrinterCutter.Checked
        ddlAdvPrinterOptionsCutMethod.Enabled = ddlBasicPrinterCutMethod.Enabled
        nudBasicPrinterCutByCount.Enabled = ddlBasicPrinterCutMethod.Enabled
        nudAdvPrinterOptionsCutByCount.Enabled = ddlBasicPrinterCutMethod.Enabled
        ' Prompt mode on both pages can be changed only while the present sensor is checked.
        chkBasicPrinterPromptMode.Enabled = chkBasicPrinterPresentSensor.Checked
        ckbAdvPrinterPresentationPromptMode.Enabled = chkBasicPrinterPresentSensor.Checked
    End Sub

    ''' <summary>
    ''' Checking the cutter stores the chosen cut method, or the first one when none is selected.
    ''' Unchecking stores OFF. The Advanced cutter checkbox and the dependent controls follow in
    ''' both cases.
    ''' </summary>
    Private Sub chkBasicPrinterCutter_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBasicPrinterCutter.CheckedChanged
        Try
            If intUnitsOfMeasureEnabled = 1 Then
                If PanelBasicPrinter.Visible Then
                    If chkBasicPrinterCutter.Checked = True Then
                        ' A SelectedIndex of -1 would make ItemValue return "", so the first
                        ' method is picked before the value is read.
                        If ddlBasicPrinterCutMethod.SelectedIndex < 0 Then ddlBasicPrinterCutMethod.SelectedIndex = 0
                        strDefaultCUTTER = ItemValue(ddlBasicPrinterCutMethod)
                        ddlAdvPrinterOptionsCutMethod.SelectedIndex = ddlBasicPrinterCutMethod.SelectedIndex
                    Else
                        strDefaultCUTTER = "OFF"
                    End If
                    ckbAdvPrinterOptionsCutter.Checked = chkBasicPrinterCutter.Checked
                    PrinterOptionsDependents()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("BasicPrinterCutter: " & ex.Message, Me.Text)
            WriteMessage("Error", "BasicPrinterCutter: " & ex.Message, ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Runs only while the cutter is checked, so a method change made while the cutter is off
    ''' cannot replace the stored OFF.
    ''' </summary>
    Private Sub ddlBasicPrinterCutMethod_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ddlBasicPrinterCutMethod.SelectedIndexChanged
        Try
            If intUnitsOfMeasureEnabled = 1 Then
                If PanelBasicPrinter.Visible And chkBasicPrinterCutter.Checked Then
                    ddlAdvPrinterOptionsCutMethod.SelectedIndex = ddlBasicPrinterCutMethod.SelectedIndex
                    strDefaultCUTTER = ItemValue(ddlBasicPrinterCutMethod)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("BasicPrinterCutMethod: " & ex.Message, Me.Text)
            WriteMessage("Error", "BasicPrinterCutMethod: " & ex.Message, ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Stores the present sensor as ON or OFF and mirrors it to the Advanced page. Turning the
    ''' sensor off also turns prompt mode off and disables it.
    ''' </summary>
    Private Sub chkBasicPrinterPresentSensor_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBasicPrinterPresentSensor.CheckedChanged
        Try
            If intUnitsOfMeasureEnabled = 1 Then
                If PanelBasicPrinter.Visible Then
                    strDefaultPRESENTSENSOR = If(chkBasicPrinterPresentSensor.Checked, "ON", "OFF")
                    ckbAdvPrinterOptionsPresentSensor.Checked = chkBasicPrinterPresentSensor.Checked

                    ' Without the present sensor there is no key prompt.
                    If Not chkBasicPrinterPresentSensor.Checked Then chkBasicPrinterPromptMode.Checked = False
                    ' Runs after the prompt box is cleared, so the prompt controls are disabled in
                    ' their unchecked state.
                    PrinterOptionsDependents()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("BasicPrinterPresentSensor: " & ex.Message, Me.Text)
            WriteMessage("Error", "BasicPrinterPresentSensor: " & ex.Message, ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' The print media lists: each sets its strDefault value and, where the Advanced page has the
    ''' same list, selects the same item there.
    ''' </summary>
    Private Sub ddlBasicPrintMedia_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ddlBasicPrintMediaPaperType.SelectedIndexChanged, _
            ddlBasicPrintMediaPaperSensorType.SelectedIndexChanged, ddlBasicPrintMediaRibbonType.SelectedIndexChanged, ddlBasicPrintMediaRibbonMode.SelectedIndexChanged
        Try
            If intUnitsOfMeasureEnabled = 1 Then
                ' An index of -1, for example after a list is cleared, is ignored so that it
                ' cannot store an empty value.
                If PanelBasicPrintMedia.Visible And CType(sender, ComboBox).SelectedIndex >= 0 Then
                    ' The sender decides which list changed. Only the paper sensor type and the
                    ' ribbon mode have Advanced twins, so paper type and ribbon type set just
                    ' their values and their index variables.
                    If sender Is ddlBasicPrintMediaPaperType Then
                        strDefaultMEDIATYPE = ItemValue(ddlBasicPrintMediaPaperType)
                        strMediaTypeID = ddlBasicPrintMediaPaperType.SelectedIndex
                    ElseIf sender Is ddlBasicPrintMediaPaperSensorType Then
                        strDefaultPAPERSENSOR = ItemValue(ddlBasicPrintMediaPaperSensorType)
                        strPaperSensingTypeID = ddlBasicPrintMediaPaperSensorType.SelectedIndex
                        ddlAdvPrintMediaPaperSensorType.SelectedIndex = ddlBasicPrintMediaPaperSensorType.SelectedIndex
                    ElseIf sender Is ddlBasicPrintMediaRibbonType Then
                        strDefaultRIBBONTYPE = ItemValue(ddlBasicPrintMediaRibbonType)
                        strRibbonTypeID = ddlBasicPrintMediaRibbonType.SelectedIndex
                    Else
                        strDefaultRIBBONMODE = ItemValue(ddlBasicPrintMediaRibbonMode)
                        strRibbonModeID = ddlBasicPrintMediaRibbonMode.SelectedIndex
                        ddlAdvPrintMediaRibbonMode.SelectedIndex = ddlBasicPrintMediaRibbonMode.SelectedIndex
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("BasicPrintMedia: " & ex.Message, Me.Text)
            WriteMessage("Error", "BasicPrintMedia: " & ex.Message, ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' The sensor side counts only where the model has a dual paper sensor.
    ''' </summary>
    Private Sub rbBasicPrintMediaPaperSensorSide_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbBasicPrintMediaPaperSensorSideInside.CheckedChanged, _
            rbBasicPrintMediaPaperSensorSideOutside.CheckedChanged
        Try
            If intUnitsOfMeasureEnabled = 1 Then
                ' Switching the side raises CheckedChanged on both radio buttons, first the one
                ' being cleared and then the one being set. Testing the sender's Checked lets the
                ' work run once, for the one that ends up checked.
                If PanelBasicPrintMedia.Visible And blModelTOFSensorDual And CType(sender, RadioButton).Checked Then
                    strDefaultSENSORSIDE = If(rbBasicPrintMediaPaperSensorSideInside.Checked, "INSIDE", "OUTSIDE")
                    rbAdvPrintMediaPaperSensorSideInside.Checked = rbBasicPrintMediaPaperSensorSideInside.Checked
                    rbAdvPrintMediaPaperSensorSideOutside.Checked = rbBasicPrintMediaPaperSensorSideOutside.Checked
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("BasicPrintMediaPaperSensorSide: " & ex.Message, Me.Text)
            WriteMessage("Error", "BasicPrintMediaPaperSensorSide: " & ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub ddlBasicMediaUserMediaMediaFile_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ddlBasicMediaUserMediaMediaFile.SelectedIndexChanged
        Try
            If intUnitsOfMeasureEnabled = 1 Then
                ' Index 0 is the "Select Media file" placeholder.
                If ddlBasicMediaUserMediaMediaFile.SelectedIndex > 0 Then
                    strDefaultMEDIAFILE = ddlBasicMediaUserMediaMediaFile.SelectedItem
                Else
                    strDefaultMEDIAFILE = ""
                End If
                ' The Update Media File button works only with a file chosen and
                ' strConnectionStatus exactly "Connected". This differs from the ribbon ID button
                ' above, which checks for "Disconnected".
                btnBasicMediaUpdateMediaFileonly.Enabled = strDefaultMEDIAFILE <> "" And strConnectionStatus = "Connected"
            End If
        Catch ex As Exception
            MessageBox.Show("BasicMediaUserMediaFile: " & ex.Message, Me.Text)
            WriteMessage("Error", "BasicMediaUserMediaFile: " & ex.Message, ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Moves on to the type tab. Nothing is sent until btnBasicMediaSelectTypeSubmit is clicked.
    ''' </summary>
    Private Sub btnBasicMediaMediaIDNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBasicMediaMediaIDNext.Click
        ' The chosen media and ribbon IDs stay in strDefaultPAPERID and strDefaultRIBBONID.
        tcBasicMedia.SelectedTab = tpBasicMediaSelectType
    End Sub

    Private Sub btnBasicMediaSelectTypeSubmit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBasicMediaSelectTypeSubmit.Click
        ' Each name given is the suffix of a strDefault field above, here PAPERID through
        ' RIBBONMODE.
        SendSettings("PAPERID", "RIBBONID", "MEDIATYPE", "PAPERSENSOR", "SENSORSIDE", "RIBBONTYPE", "RIBBONMODE")
    End Sub

    Private Sub btnBasicMediaUpdateMediaFileonly_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBasicMediaUpdateMediaFileonly.Click
        SendSettings("MEDIAFILE")
    End Sub

    ''' <summary>
    ''' Sends only the media and ribbon IDs that the media ID and ribbon ID handlers stored.
    ''' </summary>
    Private Sub btnBasicMediaUpdateMediaRibbonIDonly_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBasicMediaUpdateMediaRibbonIDonly.Click
        SendSettings("PAPERID", "RIBBONID")
    End Sub

    ''' <summary>
    ''' Moves its track bar one step, within the bar's range, and shows the value.
    ''' </summary>
    Private Sub btnBasicPrintAdjustStep_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBasicPrintAdjustDarknessIncrease.Click, _
            btnBasicPrintAdjustDarknessDecrease.Click, btnBasicPrintAdjustSharpnessIncrease.Click, btnBasicPrintAdjustSharpnessDecrease.Click
        ' The sender picks both the track bar and the direction. For example, the sharpness
        ' Decrease button gives tbBasicPrintAdjustSharpness with False.
        StepTrackBar(If(sender Is btnBasicPrintAdjustDarknessIncrease Or sender Is btnBasicPrintAdjustDarknessDecrease, tbBasicPrintAdjustDarkness, tbBasicPrintAdjustSharpness), _
                     sender Is btnBasicPrintAdjustDarknessIncrease Or sender Is btnBasicPrintAdjustSharpnessIncrease)
    End Sub

    ''' <summary>
    ''' The values that two pages show, or two tabs: a change on one shows on the other.
    ''' </summary>
    Private Function TwinControls() As Control()()
        ' Each pair is one Basic or Adjustments control with its twin on another page, and no
        ' control appears in two pairs. The arrays are built again on every call.
        Return New Control()() {New Control() {tbBasicPrintAdjustDarkness, tbAdvAdjustmentsPrintDarkness}, New Control() {tbBasicPrintAdjustSharpness, tbAdvAdjustmentsPrintSharpness}, _
                                New Control() {nudBasicPrintAdjustHorizontalAdj, nudAdvAdjustmentsHorizontalAdj}, New Control() {nudBasicPrintAdjustVerticalAdj, nudAdvAdjustmentsVerticalAdj}, _
                                New Control() {nudBasicPrinterCutByCount, nudAdvPrinterOptionsCutByCount}, New Control() {nudAdvAdjustmentsPresentDistanceAdj, nudAdvPrinterOptionsPresentDistanceAdj}, _
                                New Control() {nudAdvAdjustmentsRewinderTensionAdj, nudAdvPrinterOptionsRewinderTensionAdj}, New Control() {nudAdvAdjustmentsCutDistanceAdj, nudAdvPrinterOptionsCutDistanceAdj}}
    End Function

    ''' <summary>
    ''' A twin takes the value shown, and the darkness and sharpness counts of both pages show their
    ''' track bars' values.
    ''' </summary>
    Private Sub Twin_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbBasicPrintAdjustDarkness.ValueChanged, _
            tbBasicPrintAdjustSharpness.ValueChanged, tbAdvAdjustmentsPrintDarkness.ValueChanged, tbAdvAdjustmentsPrintSharpness.ValueChanged, _
            nudBasicPrintAdjustHorizontalAdj.ValueChanged, nudAdvAdjustmentsHorizontalAdj.ValueChanged, nudBasicPrintAdjustVerticalAdj.ValueChanged, _
            nudAdvAdjustmentsVerticalAdj.ValueChanged, nudBasicPrinterCutByCount.ValueChanged, nudAdvPrinterOptionsCutByCount.ValueChanged, _
            nudAdvAdjustmentsPresentDistanceAdj.ValueChanged, nudAdvPrinterOptionsPresentDistanceAdj.ValueChanged, nudAdvAdjustmentsRewinderTensionAdj.ValueChanged, _
            nudAdvPrinterOptionsRewinderTensionAdj.ValueChanged, nudAdvAdjustmentsCutDistanceAdj.ValueChanged, nudAdvPrinterOptionsCutDistanceAdj.ValueChanged
        ' The twin gets the sender's value and raises ValueChanged, which brings the handler back
        ' to set the sender to the value it already holds. Because these controls raise
        ' ValueChanged only on a real change, this second round stops there.
        For Each objTwin As Object In TwinControls().First(Function(ctlTwins) ctlTwins.Contains(sender))
            ' The Value properties are late-bound. Twins need matching ranges, because TrackBar
            ' and NumericUpDown throw on a value outside theirs, and this handler catches nothing.
            objTwin.Value = sender.Value
        Next
        ' All four count labels are refreshed on every change, so both pages show the current
        ' darkness and sharpness.
        lblBasicPrintAdjustDarknessCount.Text = tbBasicPrintAdjustDarkness.Value
        lblBasicPrintAdjustSharpnessCount.Text = tbBasicPrintAdjustSharpness.Value
        lblAdvAdjustmentsPrintDarknessCount.Text = tbAdvAdjustmentsPrintDarkness.Value
        lblAdvAdjustmentsPrintSharpnessCount.Text = tbAdvAdjustmentsPrintSharpness.Value
    End Sub

    Private Sub btnBasicPrintAdjustSubmit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBasicPrintAdjustSubmit.Click
        ' StoreShownValues runs before the send. None of the handlers here writes
        ' strDefaultDARKNESS, SHARPNESS, HORIZONTALADJ or VERTICALADJ.
        StoreShownValues()
        SendSettings("DARKNESS", "SHARPNESS", "HORIZONTALADJ", "VERTICALADJ")
    End Sub

    ''' <summary>
    ''' A chosen media ID brings its own print media settings, so the auto pictures are offered
    ''' for them; without one they are hidden.
    ''' </summary>
    Private Sub MediaAutoSettingsEnabled()
        pbBasicPrintMediaAutoMediaType.Show()
        pbBasicPrintMediaAutoPaperSensorType.Show()
        pbBasicPrintMediaAutoRibbonType.Show()
        pbBasicPrintMediaAutoRibbonMode.Show()
    End Sub

    ''' <summary>
    ''' Called when the media ID goes back to its placeholder, so the pictures show only while a
    ''' media ID is chosen.
    ''' </summary>
    Private Sub MediaAutoSettingsDisabled()
        pbBasicPrintMediaAutoMediaType.Hide()
        pbBasicPrintMediaAutoPaperSensorType.Hide()
        pbBasicPrintMediaAutoRibbonType.Hide()
        pbBasicPrintMediaAutoRibbonMode.Hide()
    End Sub

#End Region

#Region " Tools Tab Items "

    ' Date / Time

    ''' <summary>
    ''' Shows the printer's date and time (yyyy-MM-dd HH:mm:ss) and sets the lists to it.
    ''' </summary>
    Private Sub ShowDateTime(ByVal strDateTime As String)
        lblToolsDateTimeCurrentData.Text = strDateTime
        ' ParseExact with the invariant culture accepts only this exact form, and any other text
        ' throws FormatException to the caller.
        Dim dtPrinter As DateTime = DateTime.ParseExact(strDateTime, "yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
        ddlToolsDateTimeYear.SelectedItem = dtPrinter.Year.ToString
        ' Months and days are set by index, so the lists must run in order from January and from
        ' day 1. For example, month 3 gives index 2 and day 5 gives index 4.
        ddlToolsDateTimeMonth.SelectedIndex = dtPrinter.Month - 1
        ddlToolsDateTimeDay.SelectedIndex = dtPrinter.Day - 1
        ShowTimeOfDay(ddlToolsDateTimeHour, ddlToolsDateTimeMinutes, ddlToolsDateTimeAMPM, dtPrinter)
    End Sub

    ''' <summary>
    ''' Sets an hour, minutes and AM/PM list to a time of day.
    ''' </summary>
    Private Sub ShowTimeOfDay(ByVal ddlHour As ComboBox, ByVal ddlMinutes As ComboBox, ByVal ddlAMPM As ComboBox, ByVal dtTime As DateTime)
        ' "%h" is the 12-hour hour without a leading zero, so 00:30 gives "12" and 13:05 gives
        ' "1". The minute list is indexed by minute, so it must run from 00 to 59.
        ddlHour.SelectedItem = dtTime.ToString("%h", Globalization.CultureInfo.InvariantCulture)
        ddlMinutes.SelectedIndex = dtTime.Minute
        ddlAMPM.SelectedItem = dtTime.ToString("tt", Globalization.CultureInfo.InvariantCulture)
    End Sub

    ''' <summary>
    ''' The time of day that an hour, minutes and AM/PM list show, as HH:mm.
    ''' </summary>
    Private Function TimeOfDayValue(ByVal ddlHour As ComboBox, ByVal ddlMinutes As ComboBox, ByVal ddlAMPM As ComboBox) As String
        ' Converts a 12-hour time back to 24 hours. 12 AM gives 12 Mod 12 + 0 = "00", 12 PM gives
        ' 0 + 12 = "12", and 3 PM gives "15". The minute item is appended as it stands, so it must
        ' be two digits.
        Return (CInt(ddlHour.SelectedItem) Mod 12 + If(ddlAMPM.SelectedItem = "PM", 12, 0)).ToString("00") & ":" & ddlMinutes.SelectedItem
    End Function

    Private Sub btnToolsDateTimeSubmitDateTime_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnToolsDateTimeSubmitDateTime.Click
        Try
            ' A date that does not exist, such as day 31 in a 30-day month, fails ParseExact here,
            ' and the Catch reports it before anything is sent. Seconds are always sent as 00.
            Dim dtChosen As DateTime = DateTime.ParseExact(ddlToolsDateTimeYear.SelectedItem & "-" & (ddlToolsDateTimeMonth.SelectedIndex + 1).ToString("00") & "-" & _
                CInt(ddlToolsDateTimeDay.SelectedItem).ToString("00") & " " & TimeOfDayValue(ddlToolsDateTimeHour, ddlToolsDateTimeMinutes, ddlToolsDateTimeAMPM), _
                "yyyy-MM-dd HH:mm", Globalization.CultureInfo.InvariantCulture)
            If SendValues(New Dictionary(Of String, String) From {{"DATETIME", dtChosen.ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)}}) Then
                ' After a successful send, the printer's date and time are read back so the window
                ' shows the clock the printer now keeps.
                ReadPrinterValues(strGetDateTime)
            End If
        Catch ex As Exception
            MessageBox.Show("ToolsDateTime: " & ex.Message, Me.Text)
            WriteMessage("Error", "ToolsDateTime: " & ex.Message, ex.StackTrace)
        End Try
    End Sub

    ' Time Zone

    Private Function DSTBeginLists() As ComboBox()
        ' The order of the lists (month, week, day, hour, minutes, AM/PM) is the order that
        ' ShowDSTChange, DSTChangeValue and ShowDSTChangeValue use for indexes 0 to 5.
        Return New ComboBox() {ddlToolsDateTimeDSTBeginMonth, ddlToolsDateTimeDSTBeginWeek, ddlToolsDateTimeDSTBeginDay, _
                               ddlToolsDateTimeDSTBeginHour, ddlToolsDateTimeDSTBeginMinutes, ddlToolsDateTimeDSTBeginAMPM}
    End Function

    Private Function DSTEndLists() As ComboBox()
        Return New ComboBox() {ddlToolsDateTimeDSTEndMonth, ddlToolsDateTimeDSTEndWeek, ddlToolsDateTimeDSTEndDay, _
                               ddlToolsDateTimeDSTEndHour, ddlToolsDateTimeDSTEndMinutes, ddlToolsDateTimeDSTEndAMPM}
    End Function

    ''' <summary>
    ''' Sets a DST row (month, week, day, hour, minutes, AM/PM) to a change of the clocks: the
    ''' week is the weekday's count in its month, the Last one where no other follows.
    ''' </summary>
    Private Sub ShowDSTChange(ByVal ddlRow() As ComboBox, ByVal dtChange As DateTime)
        ddlRow(0).SelectedIndex = dtChange.Month - 1
        ' The last occurrence of a weekday has no same weekday 7 days later in its month, so it
        ' gets index 4 (Last). The others get (day - 1) \ 7. Day 25 of a 31-day month gives 4, and
        ' day 22 gives 21 \ 7 = 3.
        ddlRow(1).SelectedIndex = If(dtChange.Day + 7 > DateTime.DaysInMonth(dtChange.Year, dtChange.Month), 4, (dtChange.Day - 1) \ 7)
        ' DayOfWeek counts from Sunday = 0, so the day list must start with Sunday.
        ddlRow(2).SelectedIndex = dtChange.DayOfWeek
        ShowTimeOfDay(ddlRow(3), ddlRow(4), ddlRow(5), dtChange)
    End Sub

    ''' <summary>
    ''' A DST row as the printer takes it, such as MARCH,SECOND,SUNDAY,02:00.
    ''' </summary>
    Private Function DSTChangeValue(ByVal ddlRow() As ComboBox) As String
        ' The time part comes from TimeOfDayValue, so 2 AM is written as 02:00.
        Return ItemValue(ddlRow(0)) & "," & ItemValue(ddlRow(1)) & "," & ItemValue(ddlRow(2)) & "," & TimeOfDayValue(ddlRow(3), ddlRow(4), ddlRow(5))
    End Function

    ''' <summary>
    ''' Sets a DST row to a change as the printer gives it; one that is not the zone's own rule is a
    ''' custom DST.
    ''' </summary>
    Private Sub ShowDSTChangeValue(ByVal ddlRow() As ComboBox, ByVal strValue As String)
        ' The comparison runs before any change, while the rows still hold the zone's rule from
        ' ddlToolsDateTimeTimeZone_SelectedIndexChanged, so the zone must be chosen first. An
        ' empty or matching value leaves custom DST as it is.
        If strValue = "" Or strValue = DSTChangeValue(ddlRow) Then Exit Sub
        ckbToolsDateTimeTimeZoneCustomDST.Checked = True
        ' The value must have four comma-separated parts. With fewer, strParts(3) throws, and this
        ' Sub catches nothing.
        Dim strParts() As String = strValue.Split(","c)
        For i As Integer = 0 To 2
            ' SelectItemValue expects the form that ItemValue produces, so a part such as SECOND
            ' selects the item "Second". A part that matches no item leaves that list with nothing
            ' selected.
            SelectItemValue(ddlRow(i), strParts(i))
        Next
        ShowTimeOfDay(ddlRow(3), ddlRow(4), ddlRow(5), DateTime.ParseExact(strParts(3), "HH:mm", Globalization.CultureInfo.InvariantCulture))
    End Sub

    ''' <summary>
    ''' Custom DST only where DST is observed; the DST rows can be changed only with custom DST,
    ''' and otherwise show the zone's own rule.
    ''' </summary>
    Private Sub DSTRowsEnabled()
        ' When DST is not observed, custom DST is disabled, and the rows stay disabled even if the
        ' custom box is still checked.
        ckbToolsDateTimeTimeZoneCustomDST.Enabled = Not ckbToolsDateTimeTimeZoneDSTNotObserved.Checked
        For Each ddl As ComboBox In DSTBeginLists().Concat(DSTEndLists())
            ddl.Enabled = ckbToolsDateTimeTimeZoneCustomDST.Enabled And ckbToolsDateTimeTimeZoneCustomDST.Checked
        Next
    End Sub

    ''' <summary>
    ''' A chosen zone fills its offsets and this year's DST rule; a zone whose clocks do not change
    ''' is marked DST not observed.
    ''' </summary>
    Private Sub ddlToolsDateTimeTimeZone_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ddlToolsDateTimeTimeZone.SelectedIndexChanged
        Try
            If ddlToolsDateTimeTimeZone.SelectedIndex >= 0 Then
                ' The selected item is used late-bound through its StandardOffset, CurrentOffset,
                ' DaylightChanges and Id members.
                Tzi = ddlToolsDateTimeTimeZone.SelectedItem
                ' Setting the offset texts raises txtToolsDateTimeUTCOffset_TextChanged, which
                ' re-checks whether Submit Time Zone can be enabled.
                txtToolsDateTimeUTCStdOffset.Text = Tzi.StandardOffset
                txtToolsDateTimeUTCCurOffset.Text = Tzi.CurrentOffset
                ' Nothing means the zone's clocks do not change this year. Otherwise element 0 is
                ' where DST begins and element 1 is where it ends.
                Dim dtChanges() As DateTime = Tzi.DaylightChanges(Now.Year)
                If dtChanges IsNot Nothing Then
                    ShowDSTChange(DSTBeginLists, dtChanges(0))
                    ShowDSTChange(DSTEndLists, dtChanges(1))
                End If
                ' Every zone change starts from the zone's own rule. Both checkbox changes also
                ' raise DSTRowsEnabled, which is called once more below in case neither box
                ' changed.
                ckbToolsDateTimeTimeZoneCustomDST.Checked = False
                ckbToolsDateTimeTimeZoneDSTNotObserved.Checked = dtChanges Is Nothing
                DSTRowsEnabled()
            End If
        Catch ex As Exception
            MessageBox.Show("ToolsTimeZone: " & ex.Message, Me.Text)
            WriteMessage("Error", "ToolsTimeZone: " & ex.Message, ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Both DST checkboxes lead to the same enabling rule.
    ''' </summary>
    Private Sub ckbToolsDateTimeTimeZoneDST_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ckbToolsDateTimeTimeZoneCustomDST.CheckedChanged, _
            ckbToolsDateTimeTimeZoneDSTNotObserved.CheckedChanged
        DSTRowsEnabled()
    End Sub

    ''' <summary>
    ''' The offset boxes are checked as the address boxes are (TextValid), for an offset such as
    ''' -05:00; Submit Time Zone only while both are valid.
    ''' </summary>
    Private Sub txtToolsDateTimeUTCOffset_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToolsDateTimeUTCCurOffset.TextChanged, _
            txtToolsDateTimeUTCStdOffset.TextChanged
        ' An offset needs a sign, hours 00 to 14 and minutes 00 to 59. "-05:00" passes, while
        ' "5:00" and "+15:00" fail.
        Const strOffsetPattern As String = "^[+-](0\d|1[0-4]):[0-5]\d$"
        ' Submit also needs a chosen zone, because the click handler sends Tzi.Id.
        btnToolsDateTimeSubmitTimeZone.Enabled = TextValid(txtToolsDateTimeUTCStdOffset, strOffsetPattern) And TextValid(txtToolsDateTimeUTCCurOffset, strOffsetPattern) _
            And Tzi IsNot Nothing
    End Sub

    Private Sub btnToolsDateTimeSubmitTimeZone_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnToolsDateTimeSubmitTimeZone.Click
        ' When DST is not observed, DSTOBSERVED is sent as OFF with empty DSTBEGIN and DSTEND,
        ' whatever the rows show.
        Dim blObserved As Boolean = Not ckbToolsDateTimeTimeZoneDSTNotObserved.Checked
        SendValues(New Dictionary(Of String, String) From {{"TIMEZONE", Tzi.Id}, {"UTCSTDOFFSET", txtToolsDateTimeUTCStdOffset.Text}, _
            {"UTCCUROFFSET", txtToolsDateTimeUTCCurOffset.Text}, {"DSTOBSERVED", If(blObserved, "ON", "OFF")}, _
            {"DSTBEGIN", If(blObserved, DSTChangeValue(DSTBeginLists), "")}, {"DSTEND", If(blObserved, DSTChangeValue(DSTEndLists), "")}})
    End Sub

    ' Maintenance

    Private Sub btnToolsMaintenanceSubmit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnToolsMaintenanceSubmit.Click
        ' The distance is read through LengthValue, like the other length controls, so the value
        ' sent does not depend on the units shown.
        SendValues(New Dictionary(Of String, String) From {{"MAINTALARMDISTANCE", LengthValue(nudToolsMaintenanceMaintAlarmDist)}})
    End Sub

    ' Calibrate

    Private Sub btnToolsCalibrateCalibratePaper_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnToolsCalibrateCalibratePaper.Click
        ' The first argument names the command for SendPrinterCommand, and the second is the PJL
        ' line it sends.
        SendPrinterCommand("CalibratePaper", "@PJL CALIBRATE PAPER")
    End Sub

    Private Sub btnToolsCalibrateCalibrateSensors_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnToolsCalibrateCalibrateSensors.Click
        SendPrinterCommand("CalibrateSensors", "@PJL CALIBRATE SENSORS")
    End Sub

    ' Security

    Private Function SecurityLevelValue() As String
        ' Any state other than All or Protected counts as NONE.
        Return If(rbToolsSecuritySecurityLevelAll.Checked, "ALL", If(rbToolsSecuritySecurityLevelProtected.Checked, "PROTECTED", "NONE"))
    End Function

    ''' <summary>
    ''' The password boxes only where a password applies; Submit only while they match.
    ''' </summary>
    Private Sub ToolsSecurity_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbToolsSecuritySecurityLevelAll.CheckedChanged, _
            rbToolsSecuritySecurityLevelNone.CheckedChanged, rbToolsSecuritySecurityLevelProtected.CheckedChanged, _
            txtToolsSecurityMenuPassword.TextChanged, txtToolsSecurityMenuPasswordConfirm.TextChanged
        ' The password boxes apply only to the ALL and PROTECTED levels.
        Dim blPassword As Boolean = SecurityLevelValue() <> "NONE"
        txtToolsSecurityMenuPassword.Enabled = blPassword
        txtToolsSecurityMenuPasswordConfirm.Enabled = blPassword
        ' TextBoxesEqual runs even when no password applies, with pbToolsSecurityPasswordCheck
        ' passed in, and the picture's visibility is then set by level alone.
        Dim blEqual As Boolean = TextBoxesEqual(txtToolsSecurityMenuPassword, txtToolsSecurityMenuPasswordConfirm, pbToolsSecurityPasswordCheck)
        pbToolsSecurityPasswordCheck.Visible = blPassword
        ' With the NONE level, Submit stays enabled even when the two boxes differ, because the
        ' click handler then sends an empty password.
        btnToolsSecuritySubmit.Enabled = blEqual Or Not blPassword
    End Sub

    ''' <summary>
    ''' A printer whose menu is protected is changed only after its current menu password is given.
    ''' </summary>
    Private Sub btnToolsSecuritySubmit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnToolsSecuritySubmit.Click
        Try
            ' An empty mode or NONE means the printer's menu is not protected, so no password is
            ' asked for.
            If strPrinterMenuSecurityMode <> "" And strPrinterMenuSecurityMode <> "NONE" Then
                Dim frmMenuPassword As New frmMenuSecurityChange
                ' The dialog gets the current password, and any result other than OK ends the
                ' submit with nothing sent.
                frmMenuPassword.strPassword = strPrinterMenuPassword
                If frmMenuPassword.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then Exit Sub
            End If

            Dim strPassword As String = If(SecurityLevelValue() = "NONE", "", txtToolsSecurityMenuPassword.Text)
            ' The mode and password are stored here only when SendValues returns True, so a failed
            ' send leaves the next submit asking for the old password.
            If SendValues(New Dictionary(Of String, String) From {{"MENUSECURITY", SecurityLevelValue()}, {"MENUPASSWORD", strPassword}}) Then
                strPrinterMenuSecurityMode = SecurityLevelValue()
                strPrinterMenuPassword = strPassword
            End If
        Catch ex As Exception
            MessageBox.Show("ToolsSecurity: " & ex.Message, Me.Text)
            WriteMessage("Error", "ToolsSecurity: " & ex.Message, ex.StackTrace)
        End Try
    End Sub

#End Region

#Region " Language Tab Items "

    Private Sub ddlLanguageMenuLanguage_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ddlLanguageMenuLanguage.SelectedIndexChanged
        ' Submit becomes enabled once a language is chosen.
        btnLanguageSubmit.Enabled = ddlLanguageMenuLanguage.SelectedIndex >= 0
    End Sub

    Private Sub btnLanguageSubmit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLanguageSubmit.Click
        ' strDefaultLANGUAGE changes only when SendValues returns True.
        If SendValues(New Dictionary(Of String, String) From {{"LANGUAGE", ItemValue(ddlLanguageMenuLanguage)}}) Then strDefaultLANGUAGE = ItemValue(ddlLanguageMenuLanguage)
    End Sub

    ''' <summary>
    ''' Inches or millimetres: the length controls are shown again in the new units, with their
    ''' ranges, and read back in inches, so the same length is sent either way.
    ''' </summary>
    Private Sub rbLanguageUnits_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbLanguageInches.CheckedChanged, rbLanguageMM.CheckedChanged
        ' Both radio buttons raise this event, so the one being cleared exits here. So do switches
        ' made while units are disabled and switches to the units already in use.
        If Not CType(sender, RadioButton).Checked Or intUnitsOfMeasureEnabled <> 1 Or strUnitsOfMeasure = If(rbLanguageMM.Checked, "mm", "inches") Then Exit Sub
        Dim nudLengths() As NumericUpDown = {nudAdvPageFormatPrintWidth, nudAdvPageFormatPrintLength, nudAdvPageFormatHorizontalOffset, nudAdvPageFormatVerticalOffset, _
                                             nudAdvPrintMediaRibbonLowDiameter, nudAdvPrintMediaGapMarkOffset, nudAdvPrinterPresentationLabelPresentDistance, _
                                             nudToolsMaintenanceMaintAlarmDist}
        ' Each length is read in inches while strUnitsOfMeasure still names the old units.
        Dim strInches() As String = nudLengths.Select(Function(nud) LengthValue(nud)).ToArray

        ' Setting this to 0 stops every handler that checks it from storing values while the
        ' controls are rescaled.
        intUnitsOfMeasureEnabled = 0
        strUnitsOfMeasure = If(rbLanguageMM.Checked, "mm", "inches")
        For i As Integer = 0 To nudLengths.Length - 1
            Dim blEnabled As Boolean = nudLengths(i).Enabled
            ' The bound that grows is set first, because NumericUpDown pulls the other bound along
            ' when Minimum passes Maximum. For a 1 to 2 inch range, setting Minimum first would
            ' give 25.4, push Maximum up to 25.4, and then multiply it to 645.16.
            If strUnitsOfMeasure = "mm" Then
                nudLengths(i).Maximum *= 25.4D
                nudLengths(i).Minimum *= 25.4D
            Else
                ' When converting back to inches, Minimum shrinks first for the same reason, so
                ' Maximum is never set below the old Minimum.
                nudLengths(i).Minimum /= 25.4D
                nudLengths(i).Maximum /= 25.4D
            End If
            ' ShowLength shows the stored inch value again in the new units and within the new
            ' range.
            ShowLength(nudLengths(i), strInches(i))
            ' Enabled is saved before and restored after, so the switch leaves each control as
            ' enabled or disabled as it was.
            nudLengths(i).Enabled = blEnabled
        Next
        For Each lblUnits As Label In New Label() {lblUnitsOfMeasure1, lblUnitsOfMeasure2, lblUnitsOfMeasure3, lblUnitsOfMeasure4, lblUnitsOfMeasure8, lblUnitsOfMeasure13, _
                                                   lblAdvPrintMediaRibbonLowDiameterUnits, lblAdvPrintMediaGapMarkOffsetUnits}
            lblUnits.Text = strUnitsOfMeasure
        Next
        ' Handlers store values again only after every length and every units label shows the new
        ' units.
        intUnitsOfMeasureEnabled = 1
    End Sub

#End Region

#Region " Test Tab Items "

    Private Sub ddlTestPrintTestLabel_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ddlTestPrintTestLabel.SelectedIndexChanged
        btnTestTestLabelsPrintTestLabel.Enabled = ddlTestPrintTestLabel.SelectedIndex >= 0
    End Sub

    ''' <summary>
    ''' Prints the chosen test label as many times as the count says, in one job.
    ''' </summary>
    Private Sub btnTestTestLabelsPrintTestLabel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTestTestLabelsPrintTestLabel.Click
        ' The PJL line is repeated as many times as the count says and joined with CR LF. A count
        ' of 3 with "Bar Code" gives three "@PJL TESTLABEL BARCODE" lines, and a count of 0 gives
        ' an empty command.
        SendPrinterCommand("PrintTestLabel", String.Join(vbCrLf, Enumerable.Repeat("@PJL TESTLABEL " & ItemValue(ddlTestPrintTestLabel), CInt(nudTestTestLabelsCount.Value))))
    End Sub

    ''' <summary>
    ''' Reads the printer's sensors again into the readings grid (DataParsingPrinterValues).
    ''' </summary>
    Private Sub btnTestDiagnosticsSensorRefresh_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTestDiagnosticsSensorRefresh.Click
        Try
            ReadPrinterValues(strGetStatSensors)
        Catch ex As Exception
            MessageBox.Show("TestDiagnosticsSensorRefresh: " & ex.Message, Me.Text)
            WriteMessage("Error", "TestDiagnosticsSensorRefresh: " & ex.Message, ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Puts the printer in test mode, or takes it out of it; the caption tells which, and the
    ''' test tabs work only in test mode.
    ''' </summary>
    Private Sub btnTestTestOptionsEnableTestOptions_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTestTestOptionsEnableTestOptions.Click
        Try
            ' The button's caption holds the state, so the caption texts here must stay exactly as
            ' written.
            Dim blTestMode As Boolean = btnTestTestOptionsEnableTestOptions.Text = "Enable Test Options"
            ' The caption and the tabs change only after PrinterExchange returns. If it throws,
            ' the Catch leaves both as they were.
            PrinterExchange(If(blTestMode, strControlModeON, strControlModeOFF), False)
            btnTestTestOptionsEnableTestOptions.Text = If(blTestMode, "Disable Test Options", "Enable Test Options")
            tcTestTestOptions.Enabled = blTestMode
            WriteMessage("Informational", "Test Options " & If(blTestMode, "Enabled", "Disabled"), "")
        Catch ex As Exception
            MessageBox.Show("TestOptions: " & ex.Message, Me.Text)
            WriteMessage("Error", "TestOptions: " & ex.Message, ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Asks the printer for one unit's test results (CUTTERRESULTS, PRESENTSENSORRESULTS,
    ''' REWINDERRESULTS, RIBBONASMRESULTS), which fill the unit's total cycles and error count.
    ''' </summary>
    Private Sub btnTestTestOptionsViewResults_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTestTestOptionsCutterViewResults.Click, _
            btnTestTestOptionsPresentSensorViewResults.Click, btnTestTestOptionsRewinderViewResults.Click, btnTestTestOptionsRibbonAsmViewResults.Click
        Try
            ' The query name comes from the button's name.
            ' btnTestTestOptionsPresentSensorViewResults gives PRESENTSENSOR, then
            ' PRESENTSENSORRESULTS, so renaming a button changes its query.
            ReadPrinterValues(PJLInfoQuery(CType(sender, Button).Name.Replace("btnTestTestOptions", "").Replace("ViewResults", "").ToUpper & "RESULTS"))
        Catch ex As Exception
            MessageBox.Show("TestOptionsViewResults: " & ex.Message, Me.Text)
            WriteMessage("Error", "TestOptionsViewResults: " & ex.Message, ex.StackTrace)
        End Try
    End Sub

#End Region

#Region " Info Tab Items "

    ''' <summary>
    ''' Each report button has the printer print its report: SYSTEMINFO, SYSTEM, SETTINGS, NETWORK,
    ''' SERIAL, FONTS or APPLICATOR.
    ''' </summary>
    Private Sub btnInfoReport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnInfoSystemInfo.Click, btnInfoSystemReport.Click, _
            btnInfoSettingsReport.Click, btnInfoNetworkReport.Click, btnInfoSerialReport.Click, btnInfoFontsReport.Click, btnInfoApplicatorReport.Click
        ' The report name is the button's name without "btnInfo" and "Report", in capitals.
        ' btnInfoFontsReport gives FONTS, and btnInfoSystemInfo, which has no "Report", gives
        ' SYSTEMINFO.
        Dim strReport As String = CType(sender, Button).Name.Replace("btnInfo", "").Replace("Report", "").ToUpper
        SendPrinterCommand(strReport & "Report", "@PJL PRINTREPORT " & strReport)
    End Sub

#End Region

#Region " Menu Items "

    ' File

    ''' <summary>
    ''' The settings the window holds, as the printer answers them: the text of a configuration file.
    ''' </summary>
    Private Function ConfigurationText() As String
        ' Writes the header line, then one "KEY=VALUE;" line ending in CR LF for each setting.
        ' Settings whose value is Nothing are left out, while empty strings are kept as "KEY=;".
        Return "@PJL INFO VARIABLES" & vbCrLf & String.Concat(PrinterSettings().Where(Function(kvSetting) kvSetting.Value IsNot Nothing) _
            .Select(Function(kvSetting) kvSetting.Key & "=" & kvSetting.Value & ";" & vbCrLf))
    End Function

    ''' <summary>
    ''' Places the values of a configuration's text in the window, as Get Printer Values does.
    ''' </summary>
    Private Sub PlaceConfiguration(ByVal strConfiguration As String)
        ' The parser is told to treat the text as a VARIABLES answer before it reads it, the same
        ' way it reads a printer's reply.
        strGetValueType = "VARIABLES"
        DataParsingPrinterValues(strConfiguration)
    End Sub

    Private Sub tsmiFileSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmiFileSave.Click
        Try
            ' The dialog opens in the application's documents folder, with the file name,
            ' extension and filter taken from the resources.
            sfdConfigUtil.InitialDirectory = dirMyDocAppPath.FullName
            sfdConfigUtil.FileName = My.Resources.strFileSaveDefFileName
            sfdConfigUtil.DefaultExt = My.Resources.strFileSaveFilenameExtension
            sfdConfigUtil.Filter = My.Resources.strFileSaveFilenameExtFilter
            If sfdConfigUtil.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                ' StoreShownValues runs before the text is built, so the file matches what the
                ' window shows.
                StoreShownValues()
                IO.File.WriteAllText(sfdConfigUtil.FileName, ConfigurationText())
                WriteMessage("Informational", "Configuration Saved: " & sfdConfigUtil.FileName, "")
            End If
        Catch ex As Exception
            MessageBox.Show("FileSave: " & ex.Message, Me.Text)
            WriteMessage("Error", "FileSave: " & ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub tsmiFileOpen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmiFileOpen.Click
        Try
            ofdConfigUtil.InitialDirectory = dirMyDocAppPath.FullName
            ofdConfigUtil.FileName = ""
            ofdConfigUtil.Filter = My.Resources.strFileOpenFilenameFilter
            If ofdConfigUtil.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                Dim strConfiguration As String = IO.File.ReadAllText(ofdConfigUtil.FileName)
                ' Only text that begins with the same header ConfigurationText writes is accepted.
                ' Anything else is rejected with a message and changes nothing.
                If strConfiguration.StartsWith("@PJL INFO VARIABLES") Then
                    PlaceConfiguration(strConfiguration)
                    WriteMessage("Informational", "Configuration Opened: " & ofdConfigUtil.FileName, "")
                Else
                    MessageBox.Show("We are sorry, but " & ofdConfigUtil.FileName & " is not a configuration file.", Me.Text)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("FileOpen: " & ex.Message, Me.Text)
            WriteMessage("Error", "FileOpen: " & ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub tsmiFileResetDefaults_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmiFileResetDefaults.Click
        Try
            If MessageBox.Show("Are you sure you want to return the settings to their defaults?", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                ' Runs the model's full default setup again for the current model, as picking it
                ' from the menu does.
                ApplyPrinterModel(strSelectedPrinterModel)
                WriteMessage("Informational", "Reset Defaults was Successful", "")
            End If
        Catch ex As Exception
            MessageBox.Show("ResetDefaults: " & ex.Message, Me.Text)
            WriteMessage("Error", "ResetDefaults: " & ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub tsmiFileExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmiFileExit.Click
        Me.Close()
    End Sub

    ' Printer Model

    Private Function PrinterModelItems() As ToolStripMenuItem()
        ' This list and PrinterModels are in the same order, seven entries each, so an index in
        ' one names the matching entry in the other.
        Return New ToolStripMenuItem() {tsmiPrinterModelPrinter1, tsmiPrinterModelPrinter2, tsmiPrinterModelPrinter3, tsmiPrinterModelPrinter4, _
                                        tsmiPrinterModelPrinter5, tsmiPrinterModelPrinter6, tsmiPrinterModelPrinter7}
    End Function

    Private Function PrinterModels() As String()
        Return New String() {My.Resources.strPrt1ProductNameShort, My.Resources.strPrt2ProductNameShort, My.Resources.strPrt3ProductNameShort, My.Resources.strPrt4ProductNameShort, _
                             My.Resources.strPrt5ProductNameShort, My.Resources.strPrt6ProductNameShort, My.Resources.strPrt7ProductNameShort}
    End Function

    ''' <summary>
    ''' Takes on a model with its defaults, as frmConnectNetwork does for the printer it finds: the
    ''' settings' defaults, the model's settings and its print media, shown in the window.
    ''' </summary>
    Private Sub ApplyPrinterModel(ByVal strModel As String)
        ' A model not in the list gives index -1 and is set up with the default print media, like
        ' models other than indexes 2 and 5.
        Dim intModel As Integer = Array.IndexOf(PrinterModels(), strModel)
        ' These three calls run in this order before any print media is chosen, and the choices
        ' below come after them.
        ResetDefaults()
        LoadDataSetDefaultValues()
        SetSTpPrinterModelSettings(strModel)
        ' The indexes depend on the model. Index 5 gives paper type 1, ribbon type 0 and mode 0;
        ' index 2 gives 5, 0 and 1; any other gives 5, 1 and 1.
        ddlBasicPrintMediaPaperType.SelectedIndex = If(intModel = 5, 1, 5)
        ddlBasicPrintMediaRibbonType.SelectedIndex = If(intModel = 2 Or intModel = 5, 0, 1)
        ddlBasicPrintMediaRibbonMode.SelectedIndex = If(intModel = 5, 0, 1)
        ' The print media shown, whichever panel is on screen.
        strDefaultMEDIATYPE = ItemValue(ddlBasicPrintMediaPaperType)
        strDefaultRIBBONTYPE = ItemValue(ddlBasicPrintMediaRibbonType)
        strDefaultRIBBONMODE = ItemValue(ddlBasicPrintMediaRibbonMode)
        ' The Advanced ribbon mode list is set here because the print media handler mirrors it
        ' only while its panel is visible.
        ddlAdvPrintMediaRibbonMode.SelectedIndex = ddlBasicPrintMediaRibbonMode.SelectedIndex
        strDefaultSENSORSIDE = If(rbBasicPrintMediaPaperSensorSideInside.Checked, "INSIDE", "OUTSIDE")
        ' The settings are written out as configuration text and parsed back, the same path File
        ' Open takes, so every control shows the model's values.
        PlaceConfiguration(ConfigurationText())
    End Sub

    Private Sub tsmiPrinterModel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmiPrinterModelPrinter1.Click, tsmiPrinterModelPrinter2.Click, _
            tsmiPrinterModelPrinter3.Click, tsmiPrinterModelPrinter4.Click, tsmiPrinterModelPrinter5.Click, tsmiPrinterModelPrinter6.Click, tsmiPrinterModelPrinter7.Click
        Try
            ' The sender's position among the menu items picks the model name at the same
            ' position.
            ApplyPrinterModel(PrinterModels()(Array.IndexOf(PrinterModelItems(), sender)))
            WriteMessage("Informational", "Printer Model " & strSelectedPrinterModel & " Selected", "")
        Catch ex As Exception
            MessageBox.Show("PrinterModel: " & ex.Message, Me.Text)
            WriteMessage("Error", "PrinterModel: " & ex.Message, ex.StackTrace)
        End Try
    End Sub

    ' Help

    Private Sub tsmiHelpHelpTopics_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmiHelpHelpTopics.Click
        ' Opens the help contents page through OpenHelpFile.
        OpenHelpFile("htmfiles/Contents.htm")
    End Sub

    Private Sub tsmiHelpViewLogFile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmiHelpViewLogFile.Click
        ' Not modal: the viewer disposes itself as it closes, which ends no modal loop under Mono.
        Dim frmLog As New frmViewLogFile
        frmLog.Show(Me)
    End Sub

    Private Sub tsmiHelpCheckForUpdates_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmiHelpCheckForUpdates.Click
        ' The form's own instance, which Web_update.Main gives the newest version; not modal, as it
        ' disposes itself as it closes.
        frmAppUpdate.Show(Me)
    End Sub

    ''' <summary>
    ''' The program's name, version and part number, with the link to its web site.
    ''' </summary>
    Private Sub tsmiHelpAbout_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmiHelpAbout.Click
        ' Using disposes the About form once ShowDialog returns.
        Using frmAbout As New Form
            frmAbout.Text = "About " & My.Resources.strAppName
            frmAbout.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
            frmAbout.StartPosition = FormStartPosition.CenterParent
            frmAbout.ClientSize = New Size(380, 150)
            frmAbout.Controls.Add(New PictureBox With {.Image = My.Resources.AboutScreen_Logo, .Location = New Point(10, 10), .Size = New Size(64, 64), .SizeMode = PictureBoxSizeMode.Zoom})
            frmAbout.Controls.Add(New Label With {.Name = "lblAbout", .Location = New Point(90, 10), .Size = New Size(280, 60), _
                .Text = My.Resources.strAppName & vbCrLf & "Version " & Application.ProductVersion & vbCrLf & "Part Number " & My.Resources.strAppPartNumber})
            Dim lnkWeb As New LinkLabel With {.Name = "lnkAbout", .Location = New Point(90, 80), .AutoSize = True, .Text = My.Resources.strMenuHelpWWWURL, _
                .LinkColor = Color.FromArgb(CInt(My.Resources.strAboutURLLinkColorR), CInt(My.Resources.strAboutURLLinkColorG), CInt(My.Resources.strAboutURLLinkColorB))}
            ' Clicking the link hands the web address to Process.Start, which opens it with the
            ' system's default handler.
            AddHandler lnkWeb.LinkClicked, Sub() Process.Start(My.Resources.strMenuHelpWWWURL)
            frmAbout.Controls.Add(lnkWeb)
            ' A button with DialogResult OK closes the dialog, and making it AcceptButton lets
            ' Enter do the same.
            Dim btnOK As New Button With {.Text = "OK", .DialogResult = Windows.Forms.DialogResult.OK, .Location = New Point(290, 115)}
            frmAbout.Controls.Add(btnOK)
            frmAbout.AcceptButton = btnOK
            frmAbout.ShowDialog(Me)
        End Using
    End Sub

    ' Utilities: each dialog works through the main window's connection. They dispose themselves
    ' as they close, so they are not modal (a modal loop would not end under Mono).

    Private Sub tsmiUtilitiesFontDownload_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmiUtilitiesFontDownload.Click
        Try
            Dim frmFonts As New frmFontDownload
            ' The dialog is given the connection status, the connection type shown in
            ' lblConnectivityResult, the TCP/IP address and the USB handle, so it can use the same
            ' connection.
            frmFonts.strConnectivityStatus = strConnectionStatus
            frmFonts.strConnectivityType = lblConnectivityResult.Text
            frmFonts.TCPIPAddress = TCPIPAddress
            frmFonts.strUSBHandle = strUSBHandle
            frmFonts.Show(Me)
        Catch ex As Exception
            MessageBox.Show("FontDownload: " & ex.Message, Me.Text)
            WriteMessage("Error", "FontDownload: " & ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub tsmiUtilitiesPingTest_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmiUtilitiesPingTest.Click
        ' Ping Test is given no connection details.
        Dim frmPing As New frmPingTest
        frmPing.Show(Me)
    End Sub

    Private Sub tsmiUtilitiesPrintFile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmiUtilitiesPrintFile.Click
        Dim frmPrint As New frmPrintFile
        frmPrint.strConnectivityStatus = strConnectionStatus
        frmPrint.strConnectivityType = lblConnectivityResult.Text
        frmPrint.TCPIPAddress = TCPIPAddress
        frmPrint.strUSBHandle = strUSBHandle
        ' Print File also gets the path to the upgrade utility, on top of the connection details.
        frmPrint.strSTPrinterUpgradeUtilPath = strSTPrinterUpgradeUtilPath
        frmPrint.Show(Me)
    End Sub

    ''' <summary>
    ''' Starts the printer upgrade utility that frmConfigUtil_Load found.
    ''' </summary>
    Private Sub tsmiUtilitiesSTPrinterUpgradeUtility_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmiUtilitiesSTPrinterUpgradeUtility.Click
        Try
            ' An empty path or a missing file makes Process.Start throw, and the Catch shows the
            ' error and logs it.
            Process.Start(strSTPrinterUpgradeUtilPath)
            WriteMessage("Informational", My.Resources.strUpgradeUtilityProductName & " Started", "")
        Catch ex As Exception
            MessageBox.Show("UpgradeUtility: " & ex.Message, Me.Text)
            WriteMessage("Error", "UpgradeUtility: " & ex.Message, ex.StackTrace)
        End Try
    End Sub

#End Region

End Class
