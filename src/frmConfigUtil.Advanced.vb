Imports Rebex.Net
Imports System.IO.Ports
Imports Microsoft.Win32

Partial Public Class frmConfigUtil
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

#Region " Advanced Tab Items "

    ''' <summary>
    ''' A length as the printer takes it, in inches, from a control that shows strUnitsOfMeasure.
    ''' </summary>
    Private Function LengthValue(ByVal nud As NumericUpDown) As String
        ' In mm mode the value is divided by 25.4 and rounded to two places; inches pass through
        ' unchanged. The invariant culture keeps the decimal point a period whatever the Windows
        ' locale. Example in mm mode: 50 gives 1.9685, rounded to 1.97 and returned as "1.97";
        ' 101.6 gives "4".
        Return If(strUnitsOfMeasure = "mm", Math.Round(nud.Value / 25.4D, 2), nud.Value).ToString(Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Reverses LengthValue. The printer's inch text is parsed with the invariant culture,
    ''' multiplied by 25.4 in mm mode, then passed to ShowNumber for clamping. Example in mm mode:
    ''' "1.97" becomes 50.038. The text must be a number: "AUTO" throws from Decimal.Parse here
    ''' before ShowNumber sees it.
    ''' </summary>
    Private Sub ShowLength(ByVal nud As NumericUpDown, ByVal strInches As String)
        Dim decValue As Decimal = Decimal.Parse(strInches, Globalization.CultureInfo.InvariantCulture)
        ShowNumber(nud, If(strUnitsOfMeasure = "mm", decValue * 25.4D, decValue))
    End Sub

    ''' <summary>
    ''' Shows a number from the printer, kept within the control's range; "AUTO" leaves the
    ''' control disabled, as its auto picture does.
    ''' </summary>
    Private Sub ShowNumber(ByVal nud As NumericUpDown, ByVal objValue As Object)
        ' Any value other than "AUTO" enables the control. "AUTO" disables it and keeps whatever
        ' Value it held, so a later ToggleAuto back to manual starts from that number, read
        ' through NumberValue.
        nud.Enabled = CStr(objValue) <> "AUTO"
        ' The value is clamped into Minimum..Maximum before assignment, because NumericUpDown
        ' throws on an out-of-range Value. Example with range 0 to 30: "45" shows 30 and "-2"
        ' shows 0. Text that is neither a number nor "AUTO" still throws from Decimal.Parse.
        If nud.Enabled Then nud.Value = Math.Max(nud.Minimum, Math.Min(nud.Maximum, Decimal.Parse(CStr(objValue), Globalization.CultureInfo.InvariantCulture)))
    End Sub

    Private Function NumberValue(ByVal nud As NumericUpDown) As String
        ' The invariant culture sends a fractional value as "1.5", not "1,5", on locales that use
        ' a comma.
        Return nud.Value.ToString(Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' An auto picture switches its setting to automatic, and a second click back to the value its
    ''' control shows; the control, and its twin, are disabled while the printer decides. A list
    ''' that shows no item, as after the printer's AUTO, shows its first one.
    ''' </summary>
    Private Sub ToggleAuto(ByRef strDefault As String, ByVal strValue As String, ByVal ParamArray ctlSettings() As Control)
        ' blAuto is the new state. A setting that is not "AUTO" now becomes "AUTO", and one that
        ' is "AUTO" returns to a value. strDefault is passed ByRef, so the caller's own strDefault
        ' field is the one changed.
        Dim blAuto As Boolean = strDefault <> "AUTO"
        ' An empty strValue while leaving AUTO means there is no chosen item to return to. Each
        ' list passed is then set to its first item, and the value is read again from the first
        ' control. NumberValue never returns "", so number controls skip this branch.
        If Not blAuto And strValue = "" Then
            For Each ddlSetting As ComboBox In ctlSettings.OfType(Of ComboBox)()
                ddlSetting.SelectedIndex = 0
            Next
            strValue = ItemValue(ctlSettings(0))
        End If
        ' Example: strDefaultHEAT is "AUTO" and the control shows 12. The field becomes "12" and
        ' the control is enabled. A second click sets "AUTO" again and disables it.
        strDefault = If(blAuto, "AUTO", strValue)
        ' Every control passed, including a Basic-tab twin, gets the same Enabled state, so both
        ' tabs agree.
        For Each ctlSetting As Control In ctlSettings
            ctlSetting.Enabled = strDefault <> "AUTO"
        Next
    End Sub

    ''' <summary>
    ''' Moves a track bar one step up or down, within its range.
    ''' </summary>
    Private Sub StepTrackBar(ByVal tb As TrackBar, ByVal blIncrease As Boolean)
        ' SmallChange is added or subtracted and the result clamped, since setting Value outside
        ' Minimum..Maximum throws. Example: with range 0 to 10, SmallChange 1 and Value 10, an
        ' increase leaves it at 10.
        tb.Value = Math.Max(tb.Minimum, Math.Min(tb.Maximum, tb.Value + If(blIncrease, tb.SmallChange, -tb.SmallChange)))
    End Sub

    ' Page Defaults

    Private Sub ddlAdvPageFormatPrintOrientation_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ddlAdvPageFormatPrintOrientation.SelectedIndexChanged
        Try
            ' SelectedIndex is -1 when the list is emptied or nothing is chosen, and such changes
            ' are ignored.
            If ddlAdvPageFormatPrintOrientation.SelectedIndex >= 0 Then
                intPrintOrientation = ddlAdvPageFormatPrintOrientation.SelectedIndex
                ' The picture is chosen by position: 0 Portrait, 1 Landscape, 2 Reverse Portrait,
                ' 3 Reverse Landscape, so the list's items must stay in that order. A fifth item
                ' would index past the array and end in the Catch below.
                pbAdvPageDefaultsOrientation.Image = {My.Resources.Resources.CU_Portrait, My.Resources.Resources.CU_Landscape, _
                                                      My.Resources.Resources.CU_ReversePortrait, My.Resources.Resources.CU_ReverseLandscape}(intPrintOrientation)
                ' strDefault fields change only while intUnitsOfMeasureEnabled is 1. At other
                ' times the picture still follows the list, but nothing is recorded for
                ' SendSettings. The other handlers in this file use the same gate.
                If intUnitsOfMeasureEnabled = 1 Then strDefaultORIENTATION = ItemValue(ddlAdvPageFormatPrintOrientation)
            End If
        Catch ex As Exception
            ' The error is both shown to the user and written to the log with its stack trace.
            MessageBox.Show("AdvPageFormatPrintOrientation: " & ex.Message, Me.Text)
            WriteMessage("Error", "AdvPageFormatPrintOrientation: " & ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub rbAdvPageFormatRasterMode_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbAdvPageFormatRasterModeOpaque.CheckedChanged, _
            rbAdvPageFormatRasterModeTransparent.CheckedChanged
        ' Switching between the two buttons raises CheckedChanged on both, one unchecking and one
        ' checking. Testing the sender's Checked records the mode once, from the newly checked
        ' button.
        If intUnitsOfMeasureEnabled = 1 And CType(sender, RadioButton).Checked Then
            strDefaultRASTERMODE = If(rbAdvPageFormatRasterModeOpaque.Checked, "OPAQUE", "TRANSPARENT")
        End If
    End Sub

    Private Sub ddlAdvPageFormatFont_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ddlAdvPageFormatFont.SelectedIndexChanged, _
            ddlAdvPageFormatSymbolSet.SelectedIndexChanged
        ' One handler serves both lists. The -1 index raised when a list is emptied is skipped, so
        ' no empty value is recorded.
        If intUnitsOfMeasureEnabled = 1 And CType(sender, ComboBox).SelectedIndex >= 0 Then
            ' The sender tells which list changed, so only that setting is written.
            If sender Is ddlAdvPageFormatFont Then
                strDefaultFONT = ItemValue(ddlAdvPageFormatFont)
            Else
                strDefaultSYMSET = ItemValue(ddlAdvPageFormatSymbolSet)
            End If
        End If
    End Sub

    Private Sub ckbAdvPageFormatPrint_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ckbAdvPageFormatPrintOnGap.CheckedChanged, _
            ckbAdvPageFormatPrintTruncation.CheckedChanged
        ' Both boxes are recorded, as "ON" or "OFF", on each change, whichever one raised the
        ' event.
        If intUnitsOfMeasureEnabled = 1 Then
            strDefaultPRINTONGAP = If(ckbAdvPageFormatPrintOnGap.Checked, "ON", "OFF")
            strDefaultTRUNCATION = If(ckbAdvPageFormatPrintTruncation.Checked, "ON", "OFF")
        End If
    End Sub

    Private Sub btnAdvPageDefaultsMediaSizeSubmit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvPageDefaultsMediaSizeSubmit.Click
        ' Submits whose settings include values from numeric controls call StoreShownValues before
        ' SendSettings. ORIENTATION and RASTERMODE are already kept by the handlers above.
        StoreShownValues()
        SendSettings("PAPERWIDTH", "PAPERLENGTH", "HORIZONTALOFFSET", "VERTICALOFFSET", "ORIENTATION", "RASTERMODE")
    End Sub

    Private Sub btnAdvPageDefaultsFontSubmit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvPageDefaultsFontSubmit.Click
        ' Follows the same order as the media-size submit. FONT, SYMSET, PRINTONGAP and TRUNCATION
        ' were recorded as they changed, and StoreShownValues runs before the six names are sent.
        StoreShownValues()
        SendSettings("FONT", "SYMSET", "POINTSIZE", "PITCH", "PRINTONGAP", "TRUNCATION")
    End Sub

    ' Print Media

    Private Sub ddlAdvPrintMedia_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ddlAdvPrintMediaPaperSensorType.SelectedIndexChanged, _
            ddlAdvPrintMediaRibbonMode.SelectedIndexChanged
        Try
            If intUnitsOfMeasureEnabled = 1 Then
                ' Choices are recorded only while PanelAdvancedPrintMedia is visible and a real
                ' item is selected.
                If PanelAdvancedPrintMedia.Visible And CType(sender, ComboBox).SelectedIndex >= 0 Then
                    If sender Is ddlAdvPrintMediaPaperSensorType Then
                        strDefaultPAPERSENSOR = ItemValue(ddlAdvPrintMediaPaperSensorType)
                        ' The same index is set on the Basic tab's list so both tabs show one
                        ' paper sensor type. This relies on the two lists holding their items in
                        ' the same order.
                        ddlBasicPrintMediaPaperSensorType.SelectedIndex = ddlAdvPrintMediaPaperSensorType.SelectedIndex
                    Else
                        strDefaultRIBBONMODE = ItemValue(ddlAdvPrintMediaRibbonMode)
                        ' The ribbon mode is copied the same way. Copying the index rather than
                        ' the text relies on the two lists matching item for item.
                        ddlBasicPrintMediaRibbonMode.SelectedIndex = ddlAdvPrintMediaRibbonMode.SelectedIndex
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("AdvPrintMedia: " & ex.Message, Me.Text)
            WriteMessage("Error", "AdvPrintMedia: " & ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub rbAdvPrintMediaPaperSensorSide_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbAdvPrintMediaPaperSensorSideInside.CheckedChanged, _
            rbAdvPrintMediaPaperSensorSideOutside.CheckedChanged
        If intUnitsOfMeasureEnabled = 1 Then
            ' Sensor side applies only where blModelTOFSensorDual is set. Both radio buttons raise
            ' this event, and the Checked test records the side once, from the button now checked.
            If PanelAdvancedPrintMedia.Visible And blModelTOFSensorDual And CType(sender, RadioButton).Checked Then
                strDefaultSENSORSIDE = If(rbAdvPrintMediaPaperSensorSideInside.Checked, "INSIDE", "OUTSIDE")
                ' Both Basic buttons are set from the Advanced ones so the two tabs show the same
                ' side.
                rbBasicPrintMediaPaperSensorSideInside.Checked = rbAdvPrintMediaPaperSensorSideInside.Checked
                rbBasicPrintMediaPaperSensorSideOutside.Checked = rbAdvPrintMediaPaperSensorSideOutside.Checked
            End If
        End If
    End Sub

    Private Sub pbAdvPrintMediaAutoPaperSensorType_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbAdvPrintMediaAutoPaperSensorType.Click, _
            pbBasicPrintMediaAutoPaperSensorType.Click
        ' One handler serves both the Advanced and Basic pictures. The value to return to is read
        ' from the Advanced list, and both lists are enabled or disabled together.
        ToggleAuto(strDefaultPAPERSENSOR, ItemValue(ddlAdvPrintMediaPaperSensorType), ddlAdvPrintMediaPaperSensorType, ddlBasicPrintMediaPaperSensorType)
    End Sub

    Private Sub pbAdvPrintMediaAutoRibbonMode_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbAdvPrintMediaAutoRibbonMode.Click, _
            pbBasicPrintMediaAutoRibbonMode.Click
        ToggleAuto(strDefaultRIBBONMODE, ItemValue(ddlAdvPrintMediaRibbonMode), ddlAdvPrintMediaRibbonMode, ddlBasicPrintMediaRibbonMode)
    End Sub

    Private Sub pbAdvPrintMediaAutoHeat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbAdvPrintMediaAutoHeat.Click
        ' Number settings pass their control's current value, so leaving AUTO resumes from what
        ' the control shows.
        ToggleAuto(strDefaultHEAT, NumberValue(nudAdvPrintMediaHeat), nudAdvPrintMediaHeat)
    End Sub

    Private Sub pbAdvPrintMediaAutoHeatBalance_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbAdvPrintMediaAutoHeatBalance.Click
        ToggleAuto(strDefaultHEATBALANCE, NumberValue(nudAdvPrintMediaHeatBalance), nudAdvPrintMediaHeatBalance)
    End Sub

    Private Sub pbAdvPrintMediaAutoHeadPressure_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbAdvPrintMediaAutoHeadPressure.Click
        ToggleAuto(strDefaultHEADPRESSURE, NumberValue(nudAdvPrintMediaHeadPressure), nudAdvPrintMediaHeadPressure)
    End Sub

    Private Sub pbAdvPrintMediaAutoRibbonTensionFront_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbAdvPrintMediaAutoRibbonTensionFront.Click
        ' Front and rear ribbon tension each have their own picture, field and control, so
        ' toggling one leaves the other as it is.
        ToggleAuto(strDefaultRIBBONTENSIONFRONT, NumberValue(nudAdvPrintMediaRibbonTensionFront), nudAdvPrintMediaRibbonTensionFront)
    End Sub

    Private Sub pbAdvPrintMediaAutoRibbonTensionRear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbAdvPrintMediaAutoRibbonTensionRear.Click
        ToggleAuto(strDefaultRIBBONTENSIONREAR, NumberValue(nudAdvPrintMediaRibbonTensionRear), nudAdvPrintMediaRibbonTensionRear)
    End Sub

    Private Sub pbAdvPrintMediaAutoRewinderTension_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbAdvPrintMediaAutoRewinderTension.Click
        ToggleAuto(strDefaultREWINDERTENSION, NumberValue(nudAdvPrintMediaRewinderTension), nudAdvPrintMediaRewinderTension)
    End Sub

    Private Sub btnAdvMediaMedia1Submit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvMediaMedia1Submit.Click
        ' No StoreShownValues here: PAPERSENSOR, SENSORSIDE and RIBBONMODE are all recorded by the
        ' handlers and auto pictures above.
        SendSettings("PAPERSENSOR", "SENSORSIDE", "RIBBONMODE")
    End Sub

    Private Sub btnAdvMediaMedia2Submit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvMediaMedia2Submit.Click
        ' The heat, pressure and tension settings come from numeric controls, so StoreShownValues
        ' runs first, as in the other submits that include such controls.
        StoreShownValues()
        SendSettings("HEAT", "HEATBALANCE", "HEADPRESSURE", "RIBBONTENSIONFRONT", "RIBBONTENSIONREAR", "REWINDERTENSION", "RIBBONLOWDIAMETER", "GAPMARKOFFSET", "GAPMARKNOISE")
    End Sub

    ' Adjustments

    Private Sub btnAdvAdjustmentsPrintStep_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvAdjustmentsPrintDarknessIncrease.Click, _
            btnAdvAdjustmentsPrintDarknessDecrease.Click, btnAdvAdjustmentsPrintSharpnessIncrease.Click, btnAdvAdjustmentsPrintSharpnessDecrease.Click
        ' The sender picks both the bar and the direction. Either darkness button steps the
        ' darkness bar and either sharpness button the sharpness bar; only the two Increase
        ' buttons step up.
        StepTrackBar(If(sender Is btnAdvAdjustmentsPrintDarknessIncrease Or sender Is btnAdvAdjustmentsPrintDarknessDecrease, tbAdvAdjustmentsPrintDarkness, tbAdvAdjustmentsPrintSharpness), _
                     sender Is btnAdvAdjustmentsPrintDarknessIncrease Or sender Is btnAdvAdjustmentsPrintSharpnessIncrease)
    End Sub

    Private Sub btnAdvAdjustmentsPrintSubmit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvAdjustmentsPrintSubmit.Click
        ' The Advanced print submit reuses the Basic tab's submit handler, passing sender and e on
        ' unchanged.
        btnBasicPrintAdjustSubmit_Click(sender, e)
    End Sub

    Private Sub btnAdvAdjustmentsMediaSubmit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvAdjustmentsMediaSubmit.Click
        StoreShownValues()
        ' REWINDERTENSIONADJ, CUTDISTANCEADJ and PRESENTDISTANCEADJ are also sent by
        ' btnAdvPrinterOptionsSubmit.
        SendSettings("PRESENTDISTANCEADJ", "RIBBONTENSIONFRONTADJ", "RIBBONTENSIONREARADJ", "REWINDERTENSIONADJ", "CUTDISTANCEADJ", "HEADPRESSUREADJ")
    End Sub

#End Region

#Region " Advanced Printer Tab Items "

    Private Sub ckbAdvPrinterOptions_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ckbAdvPrinterOptionsCutter.CheckedChanged, _
            ckbAdvPrinterOptionsPresentSensor.CheckedChanged, ckbAdvPrinterOptionsRewinder.CheckedChanged, ddlAdvPrinterOptionsCutMethod.SelectedIndexChanged, _
            ddlAdvPrinterOptionsRewindMethod.SelectedIndexChanged
        Try
            If intUnitsOfMeasureEnabled = 1 Then
                ' One handler serves three boxes and two lists. On a change to any of them it
                ' recomputes every option, so the order in which the events arrive does not
                ' matter.
                If PanelAdvancedPrinter.Visible Then
                    ' A checked cutter with no method chosen gets the first method, so the CUTTER
                    ' value below is read from a real item. The rewinder is handled the same way
                    ' on the next step.
                    If ckbAdvPrinterOptionsCutter.Checked And ddlAdvPrinterOptionsCutMethod.SelectedIndex < 0 Then ddlAdvPrinterOptionsCutMethod.SelectedIndex = 0
                    If ckbAdvPrinterOptionsRewinder.Checked And ddlAdvPrinterOptionsRewindMethod.SelectedIndex < 0 Then ddlAdvPrinterOptionsRewindMethod.SelectedIndex = 0
                    ' A checked option records its method's value, and an unchecked one records
                    ' "OFF".
                    strDefaultCUTTER = If(ckbAdvPrinterOptionsCutter.Checked, ItemValue(ddlAdvPrinterOptionsCutMethod), "OFF")
                    strDefaultREWINDER = If(ckbAdvPrinterOptionsRewinder.Checked, ItemValue(ddlAdvPrinterOptionsRewindMethod), "OFF")
                    strDefaultPRESENTSENSOR = If(ckbAdvPrinterOptionsPresentSensor.Checked, "ON", "OFF")

                    ' Without the present sensor there is no key prompt.
                    If Not ckbAdvPrinterOptionsPresentSensor.Checked Then
                        ' Unchecking ckbAdvPrinterPresentationPromptMode raises its own handler,
                        ' which records "OFF" again and unchecks the Basic box, since its gate is
                        ' met here too.
                        strDefaultKEYPROMPT = "OFF"
                        ckbAdvPrinterPresentationPromptMode.Checked = False
                        chkBasicPrinterPromptMode.Checked = False
                    End If

                    ' The Basic tab's boxes and lists are set to match. The method lists are
                    ' copied by index, so both tabs must list methods in the same order.
                    chkBasicPrinterCutter.Checked = ckbAdvPrinterOptionsCutter.Checked
                    ddlBasicPrinterCutMethod.SelectedIndex = ddlAdvPrinterOptionsCutMethod.SelectedIndex
                    chkBasicPrinterRewinder.Checked = ckbAdvPrinterOptionsRewinder.Checked
                    ddlBasicPrinterRewindMethod.SelectedIndex = ddlAdvPrinterOptionsRewindMethod.SelectedIndex
                    chkBasicPrinterPresentSensor.Checked = ckbAdvPrinterOptionsPresentSensor.Checked
                    ' The rewind method can be edited only while the rewinder is checked, on both
                    ' tabs.
                    ddlAdvPrinterOptionsRewindMethod.Enabled = ckbAdvPrinterOptionsRewinder.Checked
                    ddlBasicPrinterRewindMethod.Enabled = ckbAdvPrinterOptionsRewinder.Checked
                    ' PrinterOptionsDependents runs last, after the Basic controls have been
                    ' brought into step.
                    PrinterOptionsDependents()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("AdvPrinterOptions: " & ex.Message, Me.Text)
            WriteMessage("Error", "AdvPrinterOptions: " & ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub btnAdvPrinterOptionsSubmit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvPrinterOptionsSubmit.Click
        StoreShownValues()
        ' Also sends REWINDERTENSIONADJ, CUTDISTANCEADJ and PRESENTDISTANCEADJ, which the media
        ' adjustments submit sends as well.
        SendSettings("CUTTER", "CUTCOUNT", "PRESENTSENSOR", "REWINDER", "REWINDERTENSIONADJ", "CUTDISTANCEADJ", "PRESENTDISTANCEADJ")
    End Sub
    ''' <summary>
    ''' The signals, their I/O pairs and timings only with the applicator on; a signal's function
    ''' only when its type is not Disabled.
    ''' </summary>
    Private Sub ApplicatorDependents()
        ' Every applicator control follows this one box. The method is called after any applicator
        ' change, whether or not that change was recorded.
        Dim blApplicator As Boolean = ckbAdvPrinterOptions2Applicator.Checked
        For Each ddlType As ComboBox In New ComboBox() {ddlAdvPrinterOptions2ApplicatorSigType1, ddlAdvPrinterOptions2ApplicatorSigType2, ddlAdvPrinterOptions2ApplicatorSigType3, ddlAdvPrinterOptions2ApplicatorSigType4, ddlAdvPrinterOptions2ApplicatorSigType5, ddlAdvPrinterOptions2ApplicatorSigType6, ddlAdvPrinterOptions2ApplicatorSigType7, ddlAdvPrinterOptions2ApplicatorSigType8}
            ddlType.Enabled = blApplicator
        Next
        For Each ddlIO As ComboBox In New ComboBox() {ddlAdvPrinterOptions2IOConfigSig12, ddlAdvPrinterOptions2IOConfigSig34, ddlAdvPrinterOptions2IOConfigSig56, ddlAdvPrinterOptions2IOConfigSig78}
            ddlIO.Enabled = blApplicator
        Next
        nudAdvPrinterOptions2ApplicatorPulseWidth.Enabled = blApplicator
        nudAdvPrinterOptions2ApplicatorSlewSpeed.Enabled = blApplicator
        ' SelectedIndex > 0 keeps a function list off both when its type is at index 0 (Disabled)
        ' and when no type is chosen (-1). Example: with the applicator on, type 1 at index 2
        ' enables function 1, and type 1 at index 0 disables it.
        ddlAdvPrinterOptions2ApplicatorSigFunction1.Enabled = blApplicator And ddlAdvPrinterOptions2ApplicatorSigType1.SelectedIndex > 0
        ddlAdvPrinterOptions2ApplicatorSigFunction2.Enabled = blApplicator And ddlAdvPrinterOptions2ApplicatorSigType2.SelectedIndex > 0
        ddlAdvPrinterOptions2ApplicatorSigFunction3.Enabled = blApplicator And ddlAdvPrinterOptions2ApplicatorSigType3.SelectedIndex > 0
        ddlAdvPrinterOptions2ApplicatorSigFunction4.Enabled = blApplicator And ddlAdvPrinterOptions2ApplicatorSigType4.SelectedIndex > 0
        ddlAdvPrinterOptions2ApplicatorSigFunction5.Enabled = blApplicator And ddlAdvPrinterOptions2ApplicatorSigType5.SelectedIndex > 0
        ddlAdvPrinterOptions2ApplicatorSigFunction6.Enabled = blApplicator And ddlAdvPrinterOptions2ApplicatorSigType6.SelectedIndex > 0
        ddlAdvPrinterOptions2ApplicatorSigFunction7.Enabled = blApplicator And ddlAdvPrinterOptions2ApplicatorSigType7.SelectedIndex > 0
        ddlAdvPrinterOptions2ApplicatorSigFunction8.Enabled = blApplicator And ddlAdvPrinterOptions2ApplicatorSigType8.SelectedIndex > 0
    End Sub

    Private Sub ckbAdvPrinterOptions2Applicator_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ckbAdvPrinterOptions2Applicator.CheckedChanged
        If intUnitsOfMeasureEnabled = 1 And PanelAdvancedPrinter.Visible Then
            ' Checked records "MODE1" and unchecked records "OFF". The Basic box is set to match.
            strDefaultGPIO = If(ckbAdvPrinterOptions2Applicator.Checked, "MODE1", "OFF")
            chkBasicPrinterApplicatorMode.Checked = ckbAdvPrinterOptions2Applicator.Checked
        End If
        ' This runs outside the gate so the enabled states follow the box even when the change is
        ' not recorded.
        ApplicatorDependents()
    End Sub

    Private Sub ddlAdvPrinterOptions2Signal_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ddlAdvPrinterOptions2ApplicatorSigType1.SelectedIndexChanged, _
            ddlAdvPrinterOptions2ApplicatorSigType2.SelectedIndexChanged, _
            ddlAdvPrinterOptions2ApplicatorSigType3.SelectedIndexChanged, _
            ddlAdvPrinterOptions2ApplicatorSigType4.SelectedIndexChanged, _
            ddlAdvPrinterOptions2ApplicatorSigType5.SelectedIndexChanged, _
            ddlAdvPrinterOptions2ApplicatorSigType6.SelectedIndexChanged, _
            ddlAdvPrinterOptions2ApplicatorSigType7.SelectedIndexChanged, _
            ddlAdvPrinterOptions2ApplicatorSigType8.SelectedIndexChanged, _
            ddlAdvPrinterOptions2ApplicatorSigFunction1.SelectedIndexChanged, _
            ddlAdvPrinterOptions2ApplicatorSigFunction2.SelectedIndexChanged, _
            ddlAdvPrinterOptions2ApplicatorSigFunction3.SelectedIndexChanged, _
            ddlAdvPrinterOptions2ApplicatorSigFunction4.SelectedIndexChanged, _
            ddlAdvPrinterOptions2ApplicatorSigFunction5.SelectedIndexChanged, _
            ddlAdvPrinterOptions2ApplicatorSigFunction6.SelectedIndexChanged, _
            ddlAdvPrinterOptions2ApplicatorSigFunction7.SelectedIndexChanged, _
            ddlAdvPrinterOptions2ApplicatorSigFunction8.SelectedIndexChanged, _
            ddlAdvPrinterOptions2IOConfigSig12.SelectedIndexChanged, _
            ddlAdvPrinterOptions2IOConfigSig34.SelectedIndexChanged, _
            ddlAdvPrinterOptions2IOConfigSig56.SelectedIndexChanged, _
            ddlAdvPrinterOptions2IOConfigSig78.SelectedIndexChanged
        ' One handler serves all twenty lists. The -1 index of an emptied list is skipped.
        If intUnitsOfMeasureEnabled = 1 And PanelAdvancedPrinter.Visible And CType(sender, ComboBox).SelectedIndex >= 0 Then
            Dim strValue As String = ItemValue(CType(sender, ComboBox))
            ' The field is chosen by the control's Name text. Renaming a list in the designer
            ' without changing its Case here leaves its setting unrecorded, and no error is
            ' raised.
            Select Case CType(sender, ComboBox).Name
                Case "ddlAdvPrinterOptions2ApplicatorSigType1" : strDefaultSIGTYPE1 = strValue
                Case "ddlAdvPrinterOptions2ApplicatorSigType2" : strDefaultSIGTYPE2 = strValue
                Case "ddlAdvPrinterOptions2ApplicatorSigType3" : strDefaultSIGTYPE3 = strValue
                Case "ddlAdvPrinterOptions2ApplicatorSigType4" : strDefaultSIGTYPE4 = strValue
                Case "ddlAdvPrinterOptions2ApplicatorSigType5" : strDefaultSIGTYPE5 = strValue
                Case "ddlAdvPrinterOptions2ApplicatorSigType6" : strDefaultSIGTYPE6 = strValue
                Case "ddlAdvPrinterOptions2ApplicatorSigType7" : strDefaultSIGTYPE7 = strValue
                Case "ddlAdvPrinterOptions2ApplicatorSigType8" : strDefaultSIGTYPE8 = strValue
                Case "ddlAdvPrinterOptions2ApplicatorSigFunction1" : strDefaultSIGFUNCTION1 = strValue
                Case "ddlAdvPrinterOptions2ApplicatorSigFunction2" : strDefaultSIGFUNCTION2 = strValue
                Case "ddlAdvPrinterOptions2ApplicatorSigFunction3" : strDefaultSIGFUNCTION3 = strValue
                Case "ddlAdvPrinterOptions2ApplicatorSigFunction4" : strDefaultSIGFUNCTION4 = strValue
                Case "ddlAdvPrinterOptions2ApplicatorSigFunction5" : strDefaultSIGFUNCTION5 = strValue
                Case "ddlAdvPrinterOptions2ApplicatorSigFunction6" : strDefaultSIGFUNCTION6 = strValue
                Case "ddlAdvPrinterOptions2ApplicatorSigFunction7" : strDefaultSIGFUNCTION7 = strValue
                Case "ddlAdvPrinterOptions2ApplicatorSigFunction8" : strDefaultSIGFUNCTION8 = strValue
                Case "ddlAdvPrinterOptions2IOConfigSig12" : strDefaultIOCONFIG12 = strValue
                Case "ddlAdvPrinterOptions2IOConfigSig34" : strDefaultIOCONFIG34 = strValue
                Case "ddlAdvPrinterOptions2IOConfigSig56" : strDefaultIOCONFIG56 = strValue
                Case "ddlAdvPrinterOptions2IOConfigSig78" : strDefaultIOCONFIG78 = strValue
            End Select
        End If
        ' This always runs, so choosing Disabled for a signal type disables its function list at
        ' once.
        ApplicatorDependents()
    End Sub

    Private Sub btnAdvPrinterOptions2Submit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvPrinterOptions2Submit.Click
        ' PULSEWIDTH and SLEWSPEED come from numeric controls with no change handler here, so
        ' StoreShownValues runs first, as in the other submits that include such controls.
        StoreShownValues()
        SendSettings("GPIO", "SIGTYPE1", "SIGTYPE2", "SIGTYPE3", "SIGTYPE4", "SIGTYPE5", "SIGTYPE6", "SIGTYPE7", "SIGTYPE8", "SIGFUNCTION1", "SIGFUNCTION2", "SIGFUNCTION3", "SIGFUNCTION4", "SIGFUNCTION5", "SIGFUNCTION6", "SIGFUNCTION7", "SIGFUNCTION8", "IOCONFIG12", "IOCONFIG34", "IOCONFIG56", "IOCONFIG78", "PULSEWIDTH", "SLEWSPEED")
    End Sub
    Private Sub ckbAdvPrinterPresentationPromptMode_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ckbAdvPrinterPresentationPromptMode.CheckedChanged
        If intUnitsOfMeasureEnabled = 1 And PanelAdvancedPrinter.Visible Then
            ' Records "ON" or "OFF" and keeps the Basic box in step, but only while the Advanced
            ' printer panel is visible.
            strDefaultKEYPROMPT = If(ckbAdvPrinterPresentationPromptMode.Checked, "ON", "OFF")
            chkBasicPrinterPromptMode.Checked = ckbAdvPrinterPresentationPromptMode.Checked
        End If
    End Sub

    Private Sub pbAdvPrinterPresentationAutoPresentDist_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbAdvPrinterPresentationAutoPresentDist.Click
        ' LengthValue returns the control's value in inches even in mm mode, so leaving AUTO
        ' restores a value in the printer's unit.
        ToggleAuto(strDefaultPRESENTDISTANCE, LengthValue(nudAdvPrinterPresentationLabelPresentDistance), nudAdvPrinterPresentationLabelPresentDistance)
    End Sub

    Private Sub btnAdvPrinterPresentationSubmit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvPrinterPresentationSubmit.Click
        ' PRESENTTIMEOUT and PRESENTDISTANCE have numeric controls, so StoreShownValues runs
        ' before sending.
        StoreShownValues()
        SendSettings("KEYPROMPT", "PRESENTTIMEOUT", "PRESENTDISTANCE")
    End Sub

    Private Sub ckbAdvPrinterAuto_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ckbAdvPrinterAutoCalibrate.CheckedChanged, ckbAdvPrinterAutoLoad.CheckedChanged, _
            ckbAdvPrinterAutoOptionDetect.CheckedChanged, ckbAdvPrinterAutoPresentDistance.CheckedChanged, _
            ckbAdvPrinterAutoPressure.CheckedChanged, ckbAdvPrinterAutoSpeedAdjust.CheckedChanged, _
            ckbAdvPrinterAutoTension.CheckedChanged
        ' All seven boxes are recorded on every change, whichever one raised the event.
        If intUnitsOfMeasureEnabled = 1 Then
            strDefaultAUTOCALIBRATE = If(ckbAdvPrinterAutoCalibrate.Checked, "ON", "OFF")
            strDefaultAUTOLOAD = If(ckbAdvPrinterAutoLoad.Checked, "ON", "OFF")
            strDefaultAUTOOPTIONDETECT = If(ckbAdvPrinterAutoOptionDetect.Checked, "ON", "OFF")
            strDefaultAUTOPRESENTDISTANCE = If(ckbAdvPrinterAutoPresentDistance.Checked, "ON", "OFF")
            strDefaultAUTOPRESSURE = If(ckbAdvPrinterAutoPressure.Checked, "ON", "OFF")
            strDefaultAUTOSPEEDADJUST = If(ckbAdvPrinterAutoSpeedAdjust.Checked, "ON", "OFF")
            strDefaultAUTOTENSION = If(ckbAdvPrinterAutoTension.Checked, "ON", "OFF")
        End If
    End Sub

    Private Sub btnAdvPrinterAutoSubmit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvPrinterAutoSubmit.Click
        ' No StoreShownValues here: each setting is a check box recorded by the handler above.
        SendSettings("AUTOCALIBRATE", "AUTOLOAD", "AUTOOPTIONDETECT", "AUTOPRESENTDISTANCE", "AUTOPRESSURE", "AUTOSPEEDADJUST", "AUTOTENSION")
    End Sub

    Private Sub ddlAdvPrinterSpeed_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ddlAdvPrinterSpeedPrintSpeed.SelectedIndexChanged, _
            ddlAdvPrinterSpeedFeedSpeed.SelectedIndexChanged, _
            ddlAdvPrinterSpeedReverseSpeed.SelectedIndexChanged
        ' The sender chooses which speed is written. The -1 of an emptied list is skipped.
        If intUnitsOfMeasureEnabled = 1 And CType(sender, ComboBox).SelectedIndex >= 0 Then
            If sender Is ddlAdvPrinterSpeedPrintSpeed Then strDefaultPRINTSPEED = ItemValue(ddlAdvPrinterSpeedPrintSpeed)
            If sender Is ddlAdvPrinterSpeedFeedSpeed Then strDefaultFEEDSPEED = ItemValue(ddlAdvPrinterSpeedFeedSpeed)
            If sender Is ddlAdvPrinterSpeedReverseSpeed Then strDefaultREVERSESPEED = ItemValue(ddlAdvPrinterSpeedReverseSpeed)
        End If
    End Sub

    Private Sub pbAdvPrinterSpeedPrintSpeedAuto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbAdvPrinterSpeedPrintSpeedAuto.Click
        ' The speed lists have no Basic twin, so only the one list is enabled or disabled.
        ToggleAuto(strDefaultPRINTSPEED, ItemValue(ddlAdvPrinterSpeedPrintSpeed), ddlAdvPrinterSpeedPrintSpeed)
    End Sub

    Private Sub pbAdvPrinterSpeedFeedSpeedAuto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbAdvPrinterSpeedFeedSpeedAuto.Click
        ToggleAuto(strDefaultFEEDSPEED, ItemValue(ddlAdvPrinterSpeedFeedSpeed), ddlAdvPrinterSpeedFeedSpeed)
    End Sub

    Private Sub pbAdvPrinterSpeedReverseSpeedAuto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbAdvPrinterSpeedReverseSpeedAuto.Click
        ToggleAuto(strDefaultREVERSESPEED, ItemValue(ddlAdvPrinterSpeedReverseSpeed), ddlAdvPrinterSpeedReverseSpeed)
    End Sub

    Private Sub btnAdvPrinterSpeedsSubmit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvPrinterSpeedsSubmit.Click
        ' All three speeds come from lists recorded by the handlers above or set to AUTO by the
        ' pictures, so StoreShownValues is not called.
        SendSettings("PRINTSPEED", "FEEDSPEED", "REVERSESPEED")
    End Sub
    Private Sub ddlAdvPrinterAlarms_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ddlAdvPrinterAlarmsError.SelectedIndexChanged, _
            ddlAdvPrinterAlarmsWarning.SelectedIndexChanged
        ' The sender chooses which buzzer is written, as with the speed lists.
        If intUnitsOfMeasureEnabled = 1 And CType(sender, ComboBox).SelectedIndex >= 0 Then
            If sender Is ddlAdvPrinterAlarmsError Then strDefaultERRORBUZZER = ItemValue(ddlAdvPrinterAlarmsError)
            If sender Is ddlAdvPrinterAlarmsWarning Then strDefaultWARNINGBUZZER = ItemValue(ddlAdvPrinterAlarmsWarning)
        End If
    End Sub

    Private Sub ckbAdvPrinterAlarms_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ckbAdvPrinterAlarmsDisablePaperOutWarning.CheckedChanged, _
            ckbAdvPrinterAlarmsDisablePaperLowWarning.CheckedChanged, _
            ckbAdvPrinterAlarmsDisableCoverOpenWarning.CheckedChanged, _
            ckbAdvPrinterAlarmsDisableReprintOnError.CheckedChanged
        If intUnitsOfMeasureEnabled = 1 Then
            ' The boxes disable warnings, so a checked box records "ON" for its DISABLE setting.
            strDefaultDISABLEPAPEROUT = If(ckbAdvPrinterAlarmsDisablePaperOutWarning.Checked, "ON", "OFF")
            strDefaultDISABLEPAPERLOW = If(ckbAdvPrinterAlarmsDisablePaperLowWarning.Checked, "ON", "OFF")
            strDefaultDISABLECOVEROPEN = If(ckbAdvPrinterAlarmsDisableCoverOpenWarning.Checked, "ON", "OFF")
            strDefaultDISABLEREPRINT = If(ckbAdvPrinterAlarmsDisableReprintOnError.Checked, "ON", "OFF")
        End If
    End Sub

    ''' <summary>
    ''' Plays the buzzer sound that its list has chosen. Where the machine has no sound device the
    ''' failure is logged and nothing else happens.
    ''' </summary>
    Private Sub btnAdvPrinterAlarmsPlay_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvPrinterAlarmsErrorPlay.Click, btnAdvPrinterAlarmsWarningPlay.Click
        ' The error Play button uses the error list, and the warning button uses the warning list.
        Dim ddlBuzzer As ComboBox = If(sender Is btnAdvPrinterAlarmsErrorPlay, ddlAdvPrinterAlarmsError, ddlAdvPrinterAlarmsWarning)
        Try
            ' Index 0 has no case, so it plays nothing; index 1 plays Sound1 and index 2 plays
            ' Sound2. Background play returns at once, without waiting for the sound to end.
            Select Case ddlBuzzer.SelectedIndex
                Case 1 : My.Computer.Audio.Play(My.Resources.Resources.Sound1, AudioPlayMode.Background)
                Case 2 : My.Computer.Audio.Play(My.Resources.Resources.Sound2, AudioPlayMode.Background)
            End Select
        Catch ex As Exception
            ' Logged only as a warning; no message box is shown.
            WriteMessage("Warning", "AdvPrinterAlarmsPlay: " & ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub btnAdvPrinterAlarmsSubmit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvPrinterAlarmsSubmit.Click
        ' All six settings are recorded by the list and check box handlers above, so no
        ' StoreShownValues call is needed.
        SendSettings("ERRORBUZZER", "WARNINGBUZZER", "DISABLEPAPEROUT", "DISABLEPAPERLOW", "DISABLECOVEROPEN", "DISABLEREPRINT")
    End Sub

    ''' <summary>
    ''' Returns the printer to its factory settings, once the user agrees, and reads them back.
    ''' </summary>
    Private Sub btnAdvancedSetDefaults_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvancedSetDefaults.Click
        Try
            ' Nothing is sent unless the user answers Yes.
            If MessageBox.Show("Return the printer to its factory settings?", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                ' PJL INITIALIZE is sent first, then GetPrinterValues reads the settings back so
                ' the controls show the printer's new values rather than the old ones.
                SendPrinterCommand("SetDefaults", "@PJL INITIALIZE")
                GetPrinterValues()
            End If
        Catch ex As Exception
            MessageBox.Show("AdvancedSetDefaults: " & ex.Message, Me.Text)
            WriteMessage("Error", "AdvancedSetDefaults: " & ex.Message, ex.StackTrace)
        End Try
    End Sub

#End Region

#Region " Advanced Communications Tab Items "

    ''' <summary>
    ''' A box as frmConnectNetwork's txtIPAddress_TextChanged checks it: green when its text matches
    ''' the pattern, red when it does not (or is empty). A disabled box counts as valid.
    ''' </summary>
    Private Function TextValid(ByVal txtBox As TextBox, ByVal strPattern As String) As Boolean
        ' An empty box fails both patterns used here and turns red, since each pattern needs at
        ' least one character between its ^ and $ anchors.
        Dim blValid As Boolean = System.Text.RegularExpressions.Regex.IsMatch(txtBox.Text, strPattern)
        txtBox.ForeColor = If(blValid, Color.Green, Color.Red)
        ' Or makes a disabled box count as valid even while it is red, so a box the user cannot
        ' edit, such as the IP address with DHCP on, never blocks a Submit. Example: a disabled
        ' box holding "abc" is red but returns True.
        Return blValid Or Not txtBox.Enabled
    End Function

    ''' <summary>
    ''' An IPv4 address box.
    ''' </summary>
    Private Function AddressValid(ByVal txtAddress As TextBox) As Boolean
        Return TextValid(txtAddress, "^(([01]?\d\d?|2[0-4]\d|25[0-5])\.){3}([01]?\d\d?|25[0-5]|2[0-4]\d)$")
    End Function

    ''' <summary>
    ''' A key or password and its confirmation: the picture beside them shows whether they are equal.
    ''' </summary>
    Private Function TextBoxesEqual(ByVal txtFirst As TextBox, ByVal txtConfirm As TextBox, ByVal pbCheck As PictureBox) As Boolean
        ' The two texts are compared exactly, case included; two empty boxes count as equal.
        Dim blEqual As Boolean = txtFirst.Text = txtConfirm.Text
        pbCheck.Image = If(blEqual, My.Resources.Resources.TextBoxes_Equal, My.Resources.Resources.TextBoxes_NotEqual)
        ' The Tag keeps the result as text alongside the picture.
        pbCheck.Tag = If(blEqual, "Equal", "NotEqual")
        Return blEqual
    End Function

    ''' <summary>
    ''' Each tab's Submit only while its addresses, host name and keys are valid.
    ''' </summary>
    Private Sub CommunicationsSubmitsEnabled()
        ' And is used rather than AndAlso so every box is checked and recoloured, not only those
        ' up to the first invalid one.
        btnAdvCommEthernetSubmitSettings.Enabled = AddressValid(txtAdvCommEthernetIPAddress) And AddressValid(txtAdvCommEthernetSubnetMask) And _
            AddressValid(txtAdvCommEthernetGateway) And AddressValid(txtAdvCommEthernetPrimaryDNS) And AddressValid(txtAdvCommEthernetSecondaryDNS)

        ' Accepts a host name of letters, digits and hyphens, 1 to 63 characters long, that does
        ' not start or end with a hyphen. Example: "printer-1" passes, while "-printer" and
        ' "printer_1" fail.
        btnAdvCommGeneralSettingsSubmitSettings.Enabled = TextValid(txtAdvCommGeneralNetworkID, "^[A-Za-z0-9]([A-Za-z0-9-]{0,61}[A-Za-z0-9])?$")

        ' Computed before the test so the equal or not-equal picture updates even when the
        ' security type needs no key.
        Dim blKeysEqual As Boolean = TextBoxesEqual(txtAdvCommWirelessSecurityKey, txtAdvCommWirelessSecurityKeyConfirm, pbAdvCommWirelessSecurityKeysEqual)
        ' Matching keys are required only when WirelessKeyUsed is True. With any other security
        ' type, differing key boxes do not block Submit.
        btnAdvCommWirelessSubmitSettings.Enabled = AddressValid(txtAdvCommWirelessIPAddress) And AddressValid(txtAdvCommWirelessSubnetMask) And _
            AddressValid(txtAdvCommWirelessGateway) And (blKeysEqual Or Not WirelessKeyUsed())
    End Sub

    ''' <summary>
    ''' WEP and WPA-PSK take a key, whichever tab is on screen.
    ''' </summary>
    Private Function WirelessKeyUsed() As Boolean
        ' Reads the security list itself, not strDefaultSECURITYTYPE, so it follows the screen
        ' even while changes are not recorded.
        Return ItemValue(ddlAdvCommWirelessSecurityType) = "WEP" Or ItemValue(ddlAdvCommWirelessSecurityType) = "WPA-PSK"
    End Function

    ''' <summary>
    ''' The address boxes only with DHCP off, the DNS boxes only with automatic DNS off, the wireless
    ''' controls only with wireless on and a wireless card present, the key boxes by security type.
    ''' </summary>
    Private Sub CommunicationsDependents()
        ' The DHCP and DNS choices are usable only while blWiredEnabled is set.
        PanelAdvCommEthernetDHCP.Enabled = blWiredEnabled
        PanelAdvCommEthernetDNSAuto.Enabled = blWiredEnabled
        txtAdvCommEthernetIPAddress.Enabled = blWiredEnabled And rbAdvCommEthernetDHCPDisable.Checked
        ' The subnet mask and gateway follow the IP box, and the secondary DNS follows the
        ' primary.
        txtAdvCommEthernetSubnetMask.Enabled = txtAdvCommEthernetIPAddress.Enabled
        txtAdvCommEthernetGateway.Enabled = txtAdvCommEthernetIPAddress.Enabled
        txtAdvCommEthernetPrimaryDNS.Enabled = blWiredEnabled And rbAdvCommEthernetDNSAutoDisable.Checked
        txtAdvCommEthernetSecondaryDNS.Enabled = txtAdvCommEthernetPrimaryDNS.Enabled

        ' The wireless controls need both blWirelessEnabled and the Enable button, while the group
        ' box follows blWirelessEnabled alone.
        Dim blWireless As Boolean = blWirelessEnabled And rbAdvCommWirelessWirelessEnableEnable.Checked
        gbAdvCommWirelessInfrastruture.Enabled = blWirelessEnabled
        ' The no-card note shows exactly when blWirelessEnabled is False.
        lblAdvCommWirelessConnectivityNoWirelessCard.Visible = Not blWirelessEnabled
        For Each ctl As Control In New Control() {txtAdvCommWirelessSSID, ddlAdvCommWirelessAvailableWirelessNets, btnAdvCommWirelessAvailableNetRefresh, _
                                                  ddlAdvCommWirelessSecurityType, ddlAdvCommWirelessEncryptionType, PanelAdvCommWirelessSecurityKey, _
                                                  PanelAdvCommWirelessWPAENTUserPass, gbAdvCommWirelessDHCP}
            ctl.Enabled = blWireless
        Next
        txtAdvCommWirelessIPAddress.Enabled = blWireless And rbAdvCommWirelessDHCPDisable.Checked
        txtAdvCommWirelessSubnetMask.Enabled = txtAdvCommWirelessIPAddress.Enabled
        txtAdvCommWirelessGateway.Enabled = txtAdvCommWirelessIPAddress.Enabled

        ' Visibility depends on the security type and is set apart from Enabled, so a panel can be
        ' visible yet disabled while wireless is off.
        PanelAdvCommWirelessSecurityKey.Visible = WirelessKeyUsed()
        PanelAdvCommWirelessWPAENTUserPass.Visible = ItemValue(ddlAdvCommWirelessSecurityType) = "WPAENTERPRISE"
        ' Called last because TextValid counts disabled boxes as valid, so the Submits must be
        ' worked out after the Enabled states above are set.
        CommunicationsSubmitsEnabled()
    End Sub

    Private Sub rbAdvComm_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbAdvCommEthernetDHCPEnable.CheckedChanged, _
            rbAdvCommEthernetDHCPDisable.CheckedChanged, rbAdvCommEthernetDNSAutoEnable.CheckedChanged, rbAdvCommEthernetDNSAutoDisable.CheckedChanged, _
            rbAdvCommWirelessDHCPEnable.CheckedChanged, rbAdvCommWirelessDHCPDisable.CheckedChanged, rbAdvCommWirelessWirelessEnableEnable.CheckedChanged, _
            rbAdvCommWirelessWirelessEnableDisable.CheckedChanged
        If intUnitsOfMeasureEnabled = 1 Then
            ' Both buttons of each pair raise this event, and all four settings are recorded each
            ' time from the buttons now checked.
            strDefaultDHCP = If(rbAdvCommEthernetDHCPEnable.Checked, "ON", "OFF")
            strDefaultDNSAUTO = If(rbAdvCommEthernetDNSAutoEnable.Checked, "ON", "OFF")
            strDefaultWIRELESSDHCP = If(rbAdvCommWirelessDHCPEnable.Checked, "ON", "OFF")
            strDefaultWIRELESS = If(rbAdvCommWirelessWirelessEnableEnable.Checked, "ON", "OFF")
        End If
        ' This runs outside the gate so the dependent boxes follow the buttons even when nothing
        ' is recorded.
        CommunicationsDependents()
    End Sub

    Private Sub txtAdvComm_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAdvCommEthernetIPAddress.TextChanged, _
            txtAdvCommEthernetSubnetMask.TextChanged, txtAdvCommEthernetGateway.TextChanged, txtAdvCommEthernetPrimaryDNS.TextChanged, _
            txtAdvCommEthernetSecondaryDNS.TextChanged, txtAdvCommGeneralNetworkID.TextChanged, txtAdvCommWirelessIPAddress.TextChanged, _
            txtAdvCommWirelessSubnetMask.TextChanged, txtAdvCommWirelessGateway.TextChanged, txtAdvCommWirelessSSID.TextChanged, _
            txtAdvCommWirelessSecurityKey.TextChanged, txtAdvCommWirelessSecurityKeyConfirm.TextChanged
        If intUnitsOfMeasureEnabled = 1 Then
            ' The field is chosen by control Name. The confirmation box has no case: it is only
            ' compared with the key, never recorded.
            Select Case CType(sender, TextBox).Name
                Case "txtAdvCommEthernetIPAddress" : strDefaultIPADDRESS = txtAdvCommEthernetIPAddress.Text
                Case "txtAdvCommEthernetSubnetMask" : strDefaultSUBNETMASK = txtAdvCommEthernetSubnetMask.Text
                Case "txtAdvCommEthernetGateway" : strDefaultGATEWAY = txtAdvCommEthernetGateway.Text
                Case "txtAdvCommEthernetPrimaryDNS" : strDefaultPRIMARYDNS = txtAdvCommEthernetPrimaryDNS.Text
                Case "txtAdvCommEthernetSecondaryDNS" : strDefaultSECONDARYDNS = txtAdvCommEthernetSecondaryDNS.Text
                Case "txtAdvCommGeneralNetworkID" : strDefaultHOSTNAME = txtAdvCommGeneralNetworkID.Text
                Case "txtAdvCommWirelessIPAddress" : strDefaultWIRELESSIP = txtAdvCommWirelessIPAddress.Text
                Case "txtAdvCommWirelessSubnetMask" : strDefaultWIRELESSSUBNET = txtAdvCommWirelessSubnetMask.Text
                Case "txtAdvCommWirelessGateway" : strDefaultWIRELESSGATEWAY = txtAdvCommWirelessGateway.Text
                Case "txtAdvCommWirelessSSID" : strDefaultSSID = txtAdvCommWirelessSSID.Text
                Case "txtAdvCommWirelessSecurityKey" : strDefaultWIRELESSKEY = txtAdvCommWirelessSecurityKey.Text
            End Select
        End If
        ' This runs on every edit so colours and Submits follow the text as it is typed.
        CommunicationsSubmitsEnabled()
    End Sub

    Private Sub ckbAdvCommGeneral_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ckbAdvCommGeneralEnableLPD.CheckedChanged, _
            ckbAdvCommGeneralEnableNTP.CheckedChanged, ckbAdvCommGeneralEnableSNMP.CheckedChanged, ckbAdvCommGeneralEnableSSH.CheckedChanged, _
            ckbAdvCommGeneralEnableWWW.CheckedChanged
        If intUnitsOfMeasureEnabled = 1 Then
            ' All five services are recorded on each change, whichever box raised it.
            strDefaultLPD = If(ckbAdvCommGeneralEnableLPD.Checked, "ON", "OFF")
            strDefaultNTP = If(ckbAdvCommGeneralEnableNTP.Checked, "ON", "OFF")
            strDefaultSNMP = If(ckbAdvCommGeneralEnableSNMP.Checked, "ON", "OFF")
            strDefaultSSH = If(ckbAdvCommGeneralEnableSSH.Checked, "ON", "OFF")
            strDefaultWWW = If(ckbAdvCommGeneralEnableWWW.Checked, "ON", "OFF")
        End If
    End Sub

    Private Sub ddlAdvCommSerial_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ddlAdvCommSerialBaudRate.SelectedIndexChanged, _
            ddlAdvCommSerialDataBits.SelectedIndexChanged, ddlAdvCommSerialParity.SelectedIndexChanged, ddlAdvCommSerialStopBits.SelectedIndexChanged, _
            ddlAdvCommSerialFlowControl.SelectedIndexChanged
        If intUnitsOfMeasureEnabled = 1 And CType(sender, ComboBox).SelectedIndex >= 0 Then
            ' The field is chosen by control Name, as with the signal lists, so a renamed list
            ' would stop being recorded.
            Select Case CType(sender, ComboBox).Name
                Case "ddlAdvCommSerialBaudRate" : strDefaultBAUDRATE = ItemValue(ddlAdvCommSerialBaudRate)
                Case "ddlAdvCommSerialDataBits" : strDefaultDATABITS = ItemValue(ddlAdvCommSerialDataBits)
                Case "ddlAdvCommSerialParity" : strDefaultPARITY = ItemValue(ddlAdvCommSerialParity)
                Case "ddlAdvCommSerialStopBits" : strDefaultSTOPBITS = ItemValue(ddlAdvCommSerialStopBits)
                Case "ddlAdvCommSerialFlowControl" : strDefaultFLOWCONTROL = ItemValue(ddlAdvCommSerialFlowControl)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' The security type chooses the key boxes and the encryptions it offers.
    ''' </summary>
    Private Sub ddlAdvCommWirelessSecurityType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ddlAdvCommWirelessSecurityType.SelectedIndexChanged
        Dim strSecurity As String = ItemValue(ddlAdvCommWirelessSecurityType)
        ' The encryption list is rebuilt on each change. WEP offers 64 and 128 bit, NONE and no
        ' selection offer nothing, and any other type offers TKIP and AES.
        ddlAdvCommWirelessEncryptionType.Items.Clear()
        If strSecurity = "WEP" Then
            ddlAdvCommWirelessEncryptionType.Items.AddRange(New Object() {"64 Bit", "128 Bit"})
        ElseIf strSecurity <> "NONE" And strSecurity <> "" Then
            ddlAdvCommWirelessEncryptionType.Items.AddRange(New Object() {"TKIP", "AES"})
        End If
        ' Selecting the first encryption raises its own handler, which records
        ' strDefaultENCRYPTION while the gate is open.
        If ddlAdvCommWirelessEncryptionType.Items.Count > 0 Then ddlAdvCommWirelessEncryptionType.SelectedIndex = 0
        ' Recorded after the encryption list is filled. CommunicationsDependents then shows the
        ' key panel or the user panel for the new type.
        If intUnitsOfMeasureEnabled = 1 Then strDefaultSECURITYTYPE = strSecurity
        CommunicationsDependents()
    End Sub

    Private Sub ddlAdvCommWirelessEncryptionType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ddlAdvCommWirelessEncryptionType.SelectedIndexChanged
        If intUnitsOfMeasureEnabled = 1 Then strDefaultENCRYPTION = ItemValue(ddlAdvCommWirelessEncryptionType)
    End Sub

    Private Sub ckbAdvCommWirelessSecurityKeyShowChar_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ckbAdvCommWirelessSecurityKeyShowChar.CheckedChanged
        ' The key and its confirmation are masked or shown together.
        txtAdvCommWirelessSecurityKey.UseSystemPasswordChar = Not ckbAdvCommWirelessSecurityKeyShowChar.Checked
        txtAdvCommWirelessSecurityKeyConfirm.UseSystemPasswordChar = Not ckbAdvCommWirelessSecurityKeyShowChar.Checked
    End Sub

    ''' <summary>
    ''' Asks the printer for the wireless networks it sees, answered as SSID=signal bars,security
    ''' type; pairs, into ds.WirelessCells and the list.
    ''' </summary>
    Private Sub btnAdvCommWirelessAvailableNetRefresh_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvCommWirelessAvailableNetRefresh.Click
        Try
            Dim strData As String = PrinterExchange(PJLInfoQuery("WIRELESSNETWORKS"))
            ' The echoed command header, line breaks and NUL characters are removed, leaving cells
            ' joined by semicolons.
            strData = strData.Replace("@PJL INFO WIRELESSNETWORKS", "").Replace(vbCr, "").Replace(vbLf, "").Replace(vbNullChar, "")

            ' The table and the list are rebuilt together, placeholder first, so list item i
            ' always matches table row i - 1.
            ds.WirelessCells.Clear()
            ddlAdvCommWirelessAvailableWirelessNets.Items.Clear()
            ddlAdvCommWirelessAvailableWirelessNets.Items.Add("Select a Network")
            ' Example: "Office=3,WPA-PSK;Lab=1,NONE;" gives the rows (Office, 3, WPA-PSK) and
            ' (Lab, 1, NONE). The empty piece after the last semicolon has no "=" and is skipped.
            For Each strCell As String In strData.Split(";"c)
                If strCell.Contains("=") Then
                    ' The cell is split at its first "=". A cell with no comma after it makes
                    ' strValues(1) throw, which ends the loop in the Catch and keeps the rows read
                    ' so far.
                    Dim strValues() As String = strCell.Substring(strCell.IndexOf("=") + 1).Split(","c)
                    ds.WirelessCells.Rows.Add(strCell.Substring(0, strCell.IndexOf("=")), strValues(0), strValues(1))
                    ddlAdvCommWirelessAvailableWirelessNets.Items.Add(strCell.Substring(0, strCell.IndexOf("=")))
                End If
            Next
            ' Selecting the placeholder raises the selection handler, which ignores index 0.
            ddlAdvCommWirelessAvailableWirelessNets.SelectedIndex = 0
        Catch ex As Exception
            MessageBox.Show("AdvCommWirelessRefresh: " & ex.Message, Me.Text)
            WriteMessage("Error", "AdvCommWirelessRefresh: " & ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub ddlAdvCommWirelessAvailableWirelessNets_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ddlAdvCommWirelessAvailableWirelessNets.SelectedIndexChanged
        ' Index 0 is the "Select a Network" placeholder.
        If ddlAdvCommWirelessAvailableWirelessNets.SelectedIndex > 0 Then
            ' The row is the list index minus one, for the placeholder. This holds only while the
            ' list and ds.WirelessCells are rebuilt together, as the refresh does.
            Dim rowCell As DataRow = ds.WirelessCells.Rows(ddlAdvCommWirelessAvailableWirelessNets.SelectedIndex - 1)
            ' Setting the SSID text raises txtAdvComm_TextChanged, which records it when the gate
            ' is open.
            txtAdvCommWirelessSSID.Text = rowCell("SSID")
            SelectItemValue(ddlAdvCommWirelessSecurityType, rowCell("SecurityType"))
            ' The signal strength names a resource: "3" gives "wireless_bar3". GetObject returns
            ' Nothing for a name with no resource, which leaves the picture empty.
            pbAdvCommWirelessSignalStrenth.Image = CType(My.Resources.Resources.ResourceManager.GetObject("wireless_bar" & rowCell("SignalStrength")), Image)
        End If
    End Sub

    ''' <summary>
    ''' A tab's "connectivity required" note shows while no printer is connected.
    ''' </summary>
    Private Sub tcAdvancedCommunications_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tcAdvancedCommunications.SelectedIndexChanged
        For Each lblRequired As Label In New Label() {lblAdvCommEthernetConnectivityRequired, lblAdvCommSerialConnectivityRequired, _
                                                     lblAdvCommWirelessConnectivityRequired, lblAdvCommGeneralSettingsRequired}
            ' Checked only when the tab changes. The notes show for any status other than exactly
            ' "Connected".
            lblRequired.Visible = strConnectionStatus <> "Connected"
        Next
    End Sub

    Private Sub btnAdvCommEthernetSubmitSettings_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvCommEthernetSubmitSettings.Click
        ' Every Ethernet setting is recorded by the radio and text handlers, so StoreShownValues
        ' is not called first.
        SendSettings("DHCP", "IPADDRESS", "SUBNETMASK", "GATEWAY", "DNSAUTO", "PRIMARYDNS", "SECONDARYDNS")
    End Sub

    Private Sub btnAdvCommGeneralSettingsSubmitSettings_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvCommGeneralSettingsSubmitSettings.Click
        ' HOSTIOTIMEOUT has no handler in this file, so StoreShownValues runs first, as in the
        ' other submits with values not recorded on change.
        StoreShownValues()
        SendSettings("HOSTNAME", "LPD", "NTP", "SNMP", "SSH", "WWW", "HOSTIOTIMEOUT")
    End Sub

    Private Sub btnAdvCommSerialSubmitSettings_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvCommSerialSubmitSettings.Click
        ' All serial settings come from lists recorded as they change.
        SendSettings("BAUDRATE", "DATABITS", "PARITY", "STOPBITS", "FLOWCONTROL")
    End Sub

    Private Sub btnAdvCommWirelessSubmitSettings_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvCommWirelessSubmitSettings.Click
        StoreShownValues()
        ' WPAUSERNAME and WPAPASSWORD have no handler in this file, so this submit calls
        ' StoreShownValues before sending. The key is sent once, as recorded from the first key
        ' box.
        SendSettings("WIRELESS", "SSID", "SECURITYTYPE", "ENCRYPTION", "WIRELESSKEY", "WPAUSERNAME", "WPAPASSWORD", "WIRELESSDHCP", "WIRELESSIP", "WIRELESSSUBNET", "WIRELESSGATEWAY")
    End Sub

#End Region

End Class
