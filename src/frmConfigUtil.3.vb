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
        Return If(strUnitsOfMeasure = "mm", Math.Round(nud.Value / 25.4D, 2), nud.Value).ToString(Globalization.CultureInfo.InvariantCulture)
    End Function

    Private Sub ShowLength(ByVal nud As NumericUpDown, ByVal strInches As String)
        Dim decValue As Decimal = Decimal.Parse(strInches, Globalization.CultureInfo.InvariantCulture)
        ShowNumber(nud, If(strUnitsOfMeasure = "mm", decValue * 25.4D, decValue))
    End Sub

    ''' <summary>
    ''' Shows a number from the printer, kept within the control's range; "AUTO" leaves the
    ''' control disabled, as its auto picture does.
    ''' </summary>
    Private Sub ShowNumber(ByVal nud As NumericUpDown, ByVal objValue As Object)
        nud.Enabled = CStr(objValue) <> "AUTO"
        If nud.Enabled Then nud.Value = Math.Max(nud.Minimum, Math.Min(nud.Maximum, Decimal.Parse(CStr(objValue), Globalization.CultureInfo.InvariantCulture)))
    End Sub

    Private Function NumberValue(ByVal nud As NumericUpDown) As String
        Return nud.Value.ToString(Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' An auto picture switches its setting to automatic, and a second click back to the value its
    ''' control shows; the control, and its twin, are disabled while the printer decides.
    ''' </summary>
    Private Sub ToggleAuto(ByRef strDefault As String, ByVal strValue As String, ByVal ParamArray ctlSettings() As Control)
        strDefault = If(strDefault = "AUTO", strValue, "AUTO")
        For Each ctlSetting As Control In ctlSettings
            ctlSetting.Enabled = strDefault <> "AUTO"
        Next
    End Sub

    ' Page Defaults

    Private Sub ddlAdvPageFormatPrintOrientation_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ddlAdvPageFormatPrintOrientation.SelectedIndexChanged
        Try
            If ddlAdvPageFormatPrintOrientation.SelectedIndex >= 0 Then
                intPrintOrientation = ddlAdvPageFormatPrintOrientation.SelectedIndex
                pbAdvPageDefaultsOrientation.Image = {My.Resources.Resources.CU_Portrait, My.Resources.Resources.CU_Landscape, _
                                                      My.Resources.Resources.CU_ReversePortrait, My.Resources.Resources.CU_ReverseLandscape}(intPrintOrientation)
                If intUnitsOfMeasureEnabled = 1 Then strDefaultORIENTATION = ItemValue(ddlAdvPageFormatPrintOrientation)
            End If
        Catch ex As Exception
            MessageBox.Show("AdvPageFormatPrintOrientation: " & ex.Message, Me.Text)
            WriteMessage("Error", "AdvPageFormatPrintOrientation: " & ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub rbAdvPageFormatRasterMode_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbAdvPageFormatRasterModeOpaque.CheckedChanged, _
            rbAdvPageFormatRasterModeTransparent.CheckedChanged
        If intUnitsOfMeasureEnabled = 1 And CType(sender, RadioButton).Checked Then
            strDefaultRASTERMODE = If(rbAdvPageFormatRasterModeOpaque.Checked, "OPAQUE", "TRANSPARENT")
        End If
    End Sub

    Private Sub ddlAdvPageFormatFont_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ddlAdvPageFormatFont.SelectedIndexChanged, _
            ddlAdvPageFormatSymbolSet.SelectedIndexChanged
        If intUnitsOfMeasureEnabled = 1 And CType(sender, ComboBox).SelectedIndex >= 0 Then
            If sender Is ddlAdvPageFormatFont Then
                strDefaultFONT = ItemValue(ddlAdvPageFormatFont)
            Else
                strDefaultSYMSET = ItemValue(ddlAdvPageFormatSymbolSet)
            End If
        End If
    End Sub

    Private Sub ckbAdvPageFormatPrint_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ckbAdvPageFormatPrintOnGap.CheckedChanged, _
            ckbAdvPageFormatPrintTruncation.CheckedChanged
        If intUnitsOfMeasureEnabled = 1 Then
            strDefaultPRINTONGAP = If(ckbAdvPageFormatPrintOnGap.Checked, "ON", "OFF")
            strDefaultTRUNCATION = If(ckbAdvPageFormatPrintTruncation.Checked, "ON", "OFF")
        End If
    End Sub

    Private Sub btnAdvPageDefaultsMediaSizeSubmit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvPageDefaultsMediaSizeSubmit.Click
        strDefaultPAPERWIDTH = LengthValue(nudAdvPageFormatPrintWidth)
        strDefaultPAPERLENGTH = LengthValue(nudAdvPageFormatPrintLength)
        strDefaultHORIZONTALOFFSET = LengthValue(nudAdvPageFormatHorizontalOffset)
        strDefaultVERTICALOFFSET = LengthValue(nudAdvPageFormatVerticalOffset)
        SendSettings("PAPERWIDTH", "PAPERLENGTH", "HORIZONTALOFFSET", "VERTICALOFFSET", "ORIENTATION", "RASTERMODE")
    End Sub

    Private Sub btnAdvPageDefaultsFontSubmit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvPageDefaultsFontSubmit.Click
        strDefaultPOINTSIZE = NumberValue(nudAdvPageFormatPointSize)
        strDefaultPITCH = NumberValue(nudAdvPageFormatPitch)
        SendSettings("FONT", "SYMSET", "POINTSIZE", "PITCH", "PRINTONGAP", "TRUNCATION")
    End Sub

    ' Print Media

    Private Sub ddlAdvPrintMedia_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ddlAdvPrintMediaPaperSensorType.SelectedIndexChanged, _
            ddlAdvPrintMediaRibbonMode.SelectedIndexChanged
        Try
            If intUnitsOfMeasureEnabled = 1 Then
                If PanelAdvancedPrintMedia.Visible And CType(sender, ComboBox).SelectedIndex >= 0 Then
                    If sender Is ddlAdvPrintMediaPaperSensorType Then
                        strDefaultPAPERSENSOR = ItemValue(ddlAdvPrintMediaPaperSensorType)
                        ddlBasicPrintMediaPaperSensorType.SelectedIndex = ddlAdvPrintMediaPaperSensorType.SelectedIndex
                    Else
                        strDefaultRIBBONMODE = ItemValue(ddlAdvPrintMediaRibbonMode)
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
            If PanelAdvancedPrintMedia.Visible And blModelTOFSensorDual And CType(sender, RadioButton).Checked Then
                strDefaultSENSORSIDE = If(rbAdvPrintMediaPaperSensorSideInside.Checked, "INSIDE", "OUTSIDE")
                rbBasicPrintMediaPaperSensorSideInside.Checked = rbAdvPrintMediaPaperSensorSideInside.Checked
                rbBasicPrintMediaPaperSensorSideOutside.Checked = rbAdvPrintMediaPaperSensorSideOutside.Checked
            End If
        End If
    End Sub

    Private Sub pbAdvPrintMediaAutoPaperSensorType_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbAdvPrintMediaAutoPaperSensorType.Click, _
            pbBasicPrintMediaAutoPaperSensorType.Click
        ToggleAuto(strDefaultPAPERSENSOR, ItemValue(ddlAdvPrintMediaPaperSensorType), ddlAdvPrintMediaPaperSensorType, ddlBasicPrintMediaPaperSensorType)
    End Sub

    Private Sub pbAdvPrintMediaAutoRibbonMode_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbAdvPrintMediaAutoRibbonMode.Click, _
            pbBasicPrintMediaAutoRibbonMode.Click
        ToggleAuto(strDefaultRIBBONMODE, ItemValue(ddlAdvPrintMediaRibbonMode), ddlAdvPrintMediaRibbonMode, ddlBasicPrintMediaRibbonMode)
    End Sub

    Private Sub pbAdvPrintMediaAutoHeat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbAdvPrintMediaAutoHeat.Click
        ToggleAuto(strDefaultHEAT, NumberValue(nudAdvPrintMediaHeat), nudAdvPrintMediaHeat)
    End Sub

    Private Sub pbAdvPrintMediaAutoHeatBalance_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbAdvPrintMediaAutoHeatBalance.Click
        ToggleAuto(strDefaultHEATBALANCE, NumberValue(nudAdvPrintMediaHeatBalance), nudAdvPrintMediaHeatBalance)
    End Sub

    Private Sub pbAdvPrintMediaAutoHeadPressure_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbAdvPrintMediaAutoHeadPressure.Click
        ToggleAuto(strDefaultHEADPRESSURE, NumberValue(nudAdvPrintMediaHeadPressure), nudAdvPrintMediaHeadPressure)
    End Sub

    Private Sub pbAdvPrintMediaAutoRibbonTensionFront_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbAdvPrintMediaAutoRibbonTensionFront.Click
        ToggleAuto(strDefaultRIBBONTENSIONFRONT, NumberValue(nudAdvPrintMediaRibbonTensionFront), nudAdvPrintMediaRibbonTensionFront)
    End Sub

    Private Sub pbAdvPrintMediaAutoRibbonTensionRear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbAdvPrintMediaAutoRibbonTensionRear.Click
        ToggleAuto(strDefaultRIBBONTENSIONREAR, NumberValue(nudAdvPrintMediaRibbonTensionRear), nudAdvPrintMediaRibbonTensionRear)
    End Sub

    Private Sub pbAdvPrintMediaAutoRewinderTension_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbAdvPrintMediaAutoRewinderTension.Click
        ToggleAuto(strDefaultREWINDERTENSION, NumberValue(nudAdvPrintMediaRewinderTension), nudAdvPrintMediaRewinderTension)
    End Sub

    Private Sub btnAdvMediaMedia1Submit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvMediaMedia1Submit.Click
        SendSettings("PAPERSENSOR", "SENSORSIDE", "RIBBONMODE")
    End Sub

    ''' <summary>
    ''' A setting left to the printer (AUTO) stays so; the others take their control's value.
    ''' </summary>
    Private Sub btnAdvMediaMedia2Submit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvMediaMedia2Submit.Click
        If strDefaultHEAT <> "AUTO" Then strDefaultHEAT = NumberValue(nudAdvPrintMediaHeat)
        If strDefaultHEATBALANCE <> "AUTO" Then strDefaultHEATBALANCE = NumberValue(nudAdvPrintMediaHeatBalance)
        If strDefaultHEADPRESSURE <> "AUTO" Then strDefaultHEADPRESSURE = NumberValue(nudAdvPrintMediaHeadPressure)
        If strDefaultRIBBONTENSIONFRONT <> "AUTO" Then strDefaultRIBBONTENSIONFRONT = NumberValue(nudAdvPrintMediaRibbonTensionFront)
        If strDefaultRIBBONTENSIONREAR <> "AUTO" Then strDefaultRIBBONTENSIONREAR = NumberValue(nudAdvPrintMediaRibbonTensionRear)
        If strDefaultREWINDERTENSION <> "AUTO" Then strDefaultREWINDERTENSION = NumberValue(nudAdvPrintMediaRewinderTension)
        strDefaultRIBBONLOWDIAMETER = LengthValue(nudAdvPrintMediaRibbonLowDiameter)
        strDefaultGAPMARKOFFSET = LengthValue(nudAdvPrintMediaGapMarkOffset)
        strDefaultGAPMARKNOISE = NumberValue(nudAdvPrintMediaGapMarkNoise)
        SendSettings("HEAT", "HEATBALANCE", "HEADPRESSURE", "RIBBONTENSIONFRONT", "RIBBONTENSIONREAR", "REWINDERTENSION", "RIBBONLOWDIAMETER", "GAPMARKOFFSET", "GAPMARKNOISE")
    End Sub

    ' Adjustments

    Private Sub btnAdvAdjustmentsPrintStep_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvAdjustmentsPrintDarknessIncrease.Click, _
            btnAdvAdjustmentsPrintDarknessDecrease.Click, btnAdvAdjustmentsPrintSharpnessIncrease.Click, btnAdvAdjustmentsPrintSharpnessDecrease.Click
        Dim tb As TrackBar = If(sender Is btnAdvAdjustmentsPrintDarknessIncrease Or sender Is btnAdvAdjustmentsPrintDarknessDecrease, tbAdvAdjustmentsPrintDarkness, tbAdvAdjustmentsPrintSharpness)
        Dim intStep As Integer = If(sender Is btnAdvAdjustmentsPrintDarknessIncrease Or sender Is btnAdvAdjustmentsPrintSharpnessIncrease, tb.SmallChange, -tb.SmallChange)
        tb.Value = Math.Max(tb.Minimum, Math.Min(tb.Maximum, tb.Value + intStep))
        lblAdvAdjustmentsPrintDarknessCount.Text = tbAdvAdjustmentsPrintDarkness.Value
        lblAdvAdjustmentsPrintSharpnessCount.Text = tbAdvAdjustmentsPrintSharpness.Value
    End Sub

    Private Sub btnAdvAdjustmentsPrintSubmit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvAdjustmentsPrintSubmit.Click
        tbBasicPrintAdjustDarkness.Value = tbAdvAdjustmentsPrintDarkness.Value
        tbBasicPrintAdjustSharpness.Value = tbAdvAdjustmentsPrintSharpness.Value
        nudBasicPrintAdjustHorizontalAdj.Value = nudAdvAdjustmentsHorizontalAdj.Value
        nudBasicPrintAdjustVerticalAdj.Value = nudAdvAdjustmentsVerticalAdj.Value
        btnBasicPrintAdjustSubmit_Click(sender, e)
    End Sub

    Private Sub btnAdvAdjustmentsMediaSubmit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdvAdjustmentsMediaSubmit.Click
        strDefaultPRESENTDISTANCEADJ = NumberValue(nudAdvAdjustmentsPresentDistanceAdj)
        strDefaultRIBBONTENSIONFRONTADJ = NumberValue(nudAdvAdjustmentsRibbonTensionFrontAdj)
        strDefaultRIBBONTENSIONREARADJ = NumberValue(nudAdvAdjustmentsRibbonTensionRearAdj)
        strDefaultREWINDERTENSIONADJ = NumberValue(nudAdvAdjustmentsRewinderTensionAdj)
        strDefaultCUTDISTANCEADJ = NumberValue(nudAdvAdjustmentsCutDistanceAdj)
        strDefaultHEADPRESSUREADJ = NumberValue(nudAdvAdjustmentsHeadPressureAdj)
        SendSettings("PRESENTDISTANCEADJ", "RIBBONTENSIONFRONTADJ", "RIBBONTENSIONREARADJ", "REWINDERTENSIONADJ", "CUTDISTANCEADJ", "HEADPRESSUREADJ")
    End Sub

#End Region

End Class
