Imports System.ComponentModel

Partial Class frmConfigUtil
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfigUtil))
        resources.ApplyResources(Me.tcToolsDateTime, "tcToolsDateTime")
        Me.tcToolsDateTime.Name = "tcToolsDateTime"
        Me.tcToolsDateTime.SelectedIndex = 0
        '
        'tpToolsDateTime
        '
        Me.tpToolsDateTime.Controls.Add(Me.btnToolsDateTimeSubmitDateTime)
        Me.tpToolsDateTime.Controls.Add(Me.lblToolsDateTimeCurrentData)
        Me.tpToolsDateTime.Controls.Add(Me.lblToolsDateTimeCurrentTitle)
        Me.tpToolsDateTime.Controls.Add(Me.btnToolsDataTimeNext)
        Me.tpToolsDateTime.Controls.Add(Me.ddlToolsDateTimeMinutes)
        Me.tpToolsDateTime.Controls.Add(Me.ddlToolsDateTimeMonth)
        Me.tpToolsDateTime.Controls.Add(Me.ddlToolsDateTimeHour)
        Me.tpToolsDateTime.Controls.Add(Me.lblToolsDateTimeMonth)
        Me.tpToolsDateTime.Controls.Add(Me.ddlToolsDateTimeDay)
        Me.tpToolsDateTime.Controls.Add(Me.lblToolsDateTimeDay)
        Me.tpToolsDateTime.Controls.Add(Me.ddlToolsDateTimeAMPM)
        Me.tpToolsDateTime.Controls.Add(Me.lblToolsDateTimeYear)
        Me.tpToolsDateTime.Controls.Add(Me.ddlToolsDateTimeYear)
        Me.tpToolsDateTime.Controls.Add(Me.lblToolsDateTimeHour)
        Me.tpToolsDateTime.Controls.Add(Me.lblToolsDateTimeMinutes)
        Me.tpToolsDateTime.Controls.Add(Me.lblToolsDateTimeAMPM)
        resources.ApplyResources(Me.tpToolsDateTime, "tpToolsDateTime")
        Me.tpToolsDateTime.Name = "tpToolsDateTime"
        Me.tpToolsDateTime.UseVisualStyleBackColor = True
        '
        'btnToolsDateTimeSubmitDateTime
        '
        Me.btnToolsDateTimeSubmitDateTime.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.btnToolsDateTimeSubmitDateTime, "btnToolsDateTimeSubmitDateTime")
        Me.btnToolsDateTimeSubmitDateTime.FlatAppearance.BorderSize = 0
        Me.btnToolsDateTimeSubmitDateTime.Name = "btnToolsDateTimeSubmitDateTime"
        Me.ToolTip1.SetToolTip(Me.btnToolsDateTimeSubmitDateTime, resources.GetString("btnToolsDateTimeSubmitDateTime.ToolTip"))
        Me.btnToolsDateTimeSubmitDateTime.UseVisualStyleBackColor = True
        '
        'lblToolsDateTimeCurrentData
        '
        resources.ApplyResources(Me.lblToolsDateTimeCurrentData, "lblToolsDateTimeCurrentData")
        Me.lblToolsDateTimeCurrentData.Name = "lblToolsDateTimeCurrentData"
        '
        'lblToolsDateTimeCurrentTitle
        '
        resources.ApplyResources(Me.lblToolsDateTimeCurrentTitle, "lblToolsDateTimeCurrentTitle")
        Me.lblToolsDateTimeCurrentTitle.Name = "lblToolsDateTimeCurrentTitle"
        '
        'btnToolsDataTimeNext
        '
        Me.btnToolsDataTimeNext.BackColor = System.Drawing.Color.Transparent
        Me.btnToolsDataTimeNext.BackgroundImage = Global.pwSeriesConfigurationUtility.My.Resources.Resources.Arrow_Next
        resources.ApplyResources(Me.btnToolsDataTimeNext, "btnToolsDataTimeNext")
        Me.btnToolsDataTimeNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnToolsDataTimeNext.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnToolsDataTimeNext.FlatAppearance.BorderSize = 0
        Me.btnToolsDataTimeNext.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnToolsDataTimeNext.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnToolsDataTimeNext.Name = "btnToolsDataTimeNext"
        Me.ToolTip1.SetToolTip(Me.btnToolsDataTimeNext, resources.GetString("btnToolsDataTimeNext.ToolTip"))
        Me.btnToolsDataTimeNext.UseVisualStyleBackColor = False
        '
        'ddlToolsDateTimeMinutes
        '
        Me.ddlToolsDateTimeMinutes.DropDownHeight = 200
        Me.ddlToolsDateTimeMinutes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlToolsDateTimeMinutes.FormattingEnabled = True
        resources.ApplyResources(Me.ddlToolsDateTimeMinutes, "ddlToolsDateTimeMinutes")
        Me.ddlToolsDateTimeMinutes.Items.AddRange(New Object() {resources.GetString("ddlToolsDateTimeMinutes.Items"), resources.GetString("ddlToolsDateTimeMinutes.Items1"), resources.GetString("ddlToolsDateTimeMinutes.Items2"), resources.GetString("ddlToolsDateTimeMinutes.Items3"), resources.GetString("ddlToolsDateTimeMinutes.Items4"), resources.GetString("ddlToolsDateTimeMinutes.Items5"), resources.GetString("ddlToolsDateTimeMinutes.Items6"), resources.GetString("ddlToolsDateTimeMinutes.Items7"), resources.GetString("ddlToolsDateTimeMinutes.Items8"), resources.GetString("ddlToolsDateTimeMinutes.Items9"), resources.GetString("ddlToolsDateTimeMinutes.Items10"), resources.GetString("ddlToolsDateTimeMinutes.Items11"), resources.GetString("ddlToolsDateTimeMinutes.Items12"), resources.GetString("ddlToolsDateTimeMinutes.Items13"), resources.GetString("ddlToolsDateTimeMinutes.Items14"), resources.GetString("ddlToolsDateTimeMinutes.Items15"), resources.GetString("ddlToolsDateTimeMinutes.Items16"), resources.GetString("ddlToolsDateTimeMinutes.Items17"), resources.GetString("ddlToolsDateTimeMinutes.Items18"), resources.GetString("ddlToolsDateTimeMinutes.Items19"), resources.GetString("ddlToolsDateTimeMinutes.Items20"), resources.GetString("ddlToolsDateTimeMinutes.Items21"), resources.GetString("ddlToolsDateTimeMinutes.Items22"), resources.GetString("ddlToolsDateTimeMinutes.Items23"), resources.GetString("ddlToolsDateTimeMinutes.Items24"), resources.GetString("ddlToolsDateTimeMinutes.Items25"), resources.GetString("ddlToolsDateTimeMinutes.Items26"), resources.GetString("ddlToolsDateTimeMinutes.Items27"), resources.GetString("ddlToolsDateTimeMinutes.Items28"), resources.GetString("ddlToolsDateTimeMinutes.Items29"), resources.GetString("ddlToolsDateTimeMinutes.Items30"), resources.GetString("ddlToolsDateTimeMinutes.Items31"), resources.GetString("ddlToolsDateTimeMinutes.Items32"), resources.GetString("ddlToolsDateTimeMinutes.Items33"), resources.GetString("ddlToolsDateTimeMinutes.Items34"), resources.GetString("ddlToolsDateTimeMinutes.Items35"), resources.GetString("ddlToolsDateTimeMinutes.Items36"), resources.GetString("ddlToolsDateTimeMinutes.Items37"), resources.GetString("ddlToolsDateTimeMinutes.Items38"), resources.GetString("ddlToolsDateTimeMinutes.Items39"), resources.GetString("ddlToolsDateTimeMinutes.Items40"), resources.GetString("ddlToolsDateTimeMinutes.Items41"), resources.GetString("ddlToolsDateTimeMinutes.Items42"), resources.GetString("ddlToolsDateTimeMinutes.Items43"), resources.GetString("ddlToolsDateTimeMinutes.Items44"), resources.GetString("ddlToolsDateTimeMinutes.Items45"), resources.GetString("ddlToolsDateTimeMinutes.Items46"), resources.GetString("ddlToolsDateTimeMinutes.Items47"), resources.GetString("ddlToolsDateTimeMinutes.Items48"), resources.GetString("ddlToolsDateTimeMinutes.Items49"), resources.GetString("ddlToolsDateTimeMinutes.Items50"), resources.GetString("ddlToolsDateTimeMinutes.Items51"), resources.GetString("ddlToolsDateTimeMinutes.Items52"), resources.GetString("ddlToolsDateTimeMinutes.Items53"), resources.GetString("ddlToolsDateTimeMinutes.Items54"), resources.GetString("ddlToolsDateTimeMinutes.Items55"), resources.GetString("ddlToolsDateTimeMinutes.Items56"), resources.GetString("ddlToolsDateTimeMinutes.Items57"), resources.GetString("ddlToolsDateTimeMinutes.Items58"), resources.GetString("ddlToolsDateTimeMinutes.Items59")})
        Me.ddlToolsDateTimeMinutes.Name = "ddlToolsDateTimeMinutes"
        '
        'ddlToolsDateTimeMonth
        '
        Me.ddlToolsDateTimeMonth.DropDownHeight = 200
        Me.ddlToolsDateTimeMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlToolsDateTimeMonth.FormattingEnabled = True
        resources.ApplyResources(Me.ddlToolsDateTimeMonth, "ddlToolsDateTimeMonth")
        Me.ddlToolsDateTimeMonth.Items.AddRange(New Object() {resources.GetString("ddlToolsDateTimeMonth.Items"), resources.GetString("ddlToolsDateTimeMonth.Items1"), resources.GetString("ddlToolsDateTimeMonth.Items2"), resources.GetString("ddlToolsDateTimeMonth.Items3"), resources.GetString("ddlToolsDateTimeMonth.Items4"), resources.GetString("ddlToolsDateTimeMonth.Items5"), resources.GetString("ddlToolsDateTimeMonth.Items6"), resources.GetString("ddlToolsDateTimeMonth.Items7"), resources.GetString("ddlToolsDateTimeMonth.Items8"), resources.GetString("ddlToolsDateTimeMonth.Items9"), resources.GetString("ddlToolsDateTimeMonth.Items10"), resources.GetString("ddlToolsDateTimeMonth.Items11")})
        Me.ddlToolsDateTimeMonth.Name = "ddlToolsDateTimeMonth"
        '
        'ddlToolsDateTimeHour
        '
        Me.ddlToolsDateTimeHour.DropDownHeight = 200
        Me.ddlToolsDateTimeHour.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlToolsDateTimeHour.FormattingEnabled = True
        resources.ApplyResources(Me.ddlToolsDateTimeHour, "ddlToolsDateTimeHour")
        Me.ddlToolsDateTimeHour.Items.AddRange(New Object() {resources.GetString("ddlToolsDateTimeHour.Items"), resources.GetString("ddlToolsDateTimeHour.Items1"), resources.GetString("ddlToolsDateTimeHour.Items2"), resources.GetString("ddlToolsDateTimeHour.Items3"), resources.GetString("ddlToolsDateTimeHour.Items4"), resources.GetString("ddlToolsDateTimeHour.Items5"), resources.GetString("ddlToolsDateTimeHour.Items6"), resources.GetString("ddlToolsDateTimeHour.Items7"), resources.GetString("ddlToolsDateTimeHour.Items8"), resources.GetString("ddlToolsDateTimeHour.Items9"), resources.GetString("ddlToolsDateTimeHour.Items10"), resources.GetString("ddlToolsDateTimeHour.Items11")})
        Me.ddlToolsDateTimeHour.Name = "ddlToolsDateTimeHour"
        '
        'lblToolsDateTimeMonth
        '
        resources.ApplyResources(Me.lblToolsDateTimeMonth, "lblToolsDateTimeMonth")
        Me.lblToolsDateTimeMonth.Name = "lblToolsDateTimeMonth"
        '
        'ddlToolsDateTimeDay
        '
        Me.ddlToolsDateTimeDay.DropDownHeight = 200
        Me.ddlToolsDateTimeDay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlToolsDateTimeDay.FormattingEnabled = True
        resources.ApplyResources(Me.ddlToolsDateTimeDay, "ddlToolsDateTimeDay")
        Me.ddlToolsDateTimeDay.Items.AddRange(New Object() {resources.GetString("ddlToolsDateTimeDay.Items"), resources.GetString("ddlToolsDateTimeDay.Items1"), resources.GetString("ddlToolsDateTimeDay.Items2"), resources.GetString("ddlToolsDateTimeDay.Items3"), resources.GetString("ddlToolsDateTimeDay.Items4"), resources.GetString("ddlToolsDateTimeDay.Items5"), resources.GetString("ddlToolsDateTimeDay.Items6"), resources.GetString("ddlToolsDateTimeDay.Items7"), resources.GetString("ddlToolsDateTimeDay.Items8"), resources.GetString("ddlToolsDateTimeDay.Items9"), resources.GetString("ddlToolsDateTimeDay.Items10"), resources.GetString("ddlToolsDateTimeDay.Items11"), resources.GetString("ddlToolsDateTimeDay.Items12"), resources.GetString("ddlToolsDateTimeDay.Items13"), resources.GetString("ddlToolsDateTimeDay.Items14"), resources.GetString("ddlToolsDateTimeDay.Items15"), resources.GetString("ddlToolsDateTimeDay.Items16"), resources.GetString("ddlToolsDateTimeDay.Items17"), resources.GetString("ddlToolsDateTimeDay.Items18"), resources.GetString("ddlToolsDateTimeDay.Items19"), resources.GetString("ddlToolsDateTimeDay.Items20"), resources.GetString("ddlToolsDateTimeDay.Items21"), resources.GetString("ddlToolsDateTimeDay.Items22"), resources.GetString("ddlToolsDateTimeDay.Items23"), resources.GetString("ddlToolsDateTimeDay.Items24"), resources.GetString("ddlToolsDateTimeDay.Items25"), resources.GetString("ddlToolsDateTimeDay.Items26"), resources.GetString("ddlToolsDateTimeDay.Items27"), resources.GetString("ddlToolsDateTimeDay.Items28"), resources.GetString("ddlToolsDateTimeDay.Items29"), resources.GetString("ddlToolsDateTimeDay.Items30")})
        Me.ddlToolsDateTimeDay.Name = "ddlToolsDateTimeDay"
        '
        'lblToolsDateTimeDay
        '
        resources.ApplyResources(Me.lblToolsDateTimeDay, "lblToolsDateTimeDay")
        Me.lblToolsDateTimeDay.Name = "lblToolsDateTimeDay"
        '
        'ddlToolsDateTimeAMPM
        '
        Me.ddlToolsDateTimeAMPM.DropDownHeight = 200
        Me.ddlToolsDateTimeAMPM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlToolsDateTimeAMPM.FormattingEnabled = True
        resources.ApplyResources(Me.ddlToolsDateTimeAMPM, "ddlToolsDateTimeAMPM")
        Me.ddlToolsDateTimeAMPM.Items.AddRange(New Object() {resources.GetString("ddlToolsDateTimeAMPM.Items"), resources.GetString("ddlToolsDateTimeAMPM.Items1")})
        Me.ddlToolsDateTimeAMPM.Name = "ddlToolsDateTimeAMPM"
        '
        'lblToolsDateTimeYear
        '
        resources.ApplyResources(Me.lblToolsDateTimeYear, "lblToolsDateTimeYear")
        Me.lblToolsDateTimeYear.Name = "lblToolsDateTimeYear"
        '
        'ddlToolsDateTimeYear
        '
        Me.ddlToolsDateTimeYear.DropDownHeight = 200
        Me.ddlToolsDateTimeYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlToolsDateTimeYear.FormattingEnabled = True
        resources.ApplyResources(Me.ddlToolsDateTimeYear, "ddlToolsDateTimeYear")
        Me.ddlToolsDateTimeYear.Items.AddRange(New Object() {resources.GetString("ddlToolsDateTimeYear.Items"), resources.GetString("ddlToolsDateTimeYear.Items1"), resources.GetString("ddlToolsDateTimeYear.Items2"), resources.GetString("ddlToolsDateTimeYear.Items3"), resources.GetString("ddlToolsDateTimeYear.Items4"), resources.GetString("ddlToolsDateTimeYear.Items5"), resources.GetString("ddlToolsDateTimeYear.Items6"), resources.GetString("ddlToolsDateTimeYear.Items7"), resources.GetString("ddlToolsDateTimeYear.Items8"), resources.GetString("ddlToolsDateTimeYear.Items9"), resources.GetString("ddlToolsDateTimeYear.Items10")})
        Me.ddlToolsDateTimeYear.Name = "ddlToolsDateTimeYear"
        '
        'lblToolsDateTimeHour
        '
        resources.ApplyResources(Me.lblToolsDateTimeHour, "lblToolsDateTimeHour")
        Me.lblToolsDateTimeHour.Name = "lblToolsDateTimeHour"
        '
        'lblToolsDateTimeMinutes
        '
        resources.ApplyResources(Me.lblToolsDateTimeMinutes, "lblToolsDateTimeMinutes")
        Me.lblToolsDateTimeMinutes.Name = "lblToolsDateTimeMinutes"
        '
        'lblToolsDateTimeAMPM
        '
        resources.ApplyResources(Me.lblToolsDateTimeAMPM, "lblToolsDateTimeAMPM")
        Me.lblToolsDateTimeAMPM.Name = "lblToolsDateTimeAMPM"
        '
        'tpToolsTimeZone
        '
        Me.tpToolsTimeZone.Controls.Add(Me.btnToolsDateTimeSubmitTimeZone)
        Me.tpToolsTimeZone.Controls.Add(Me.btnToolsDateTimePrevious)
        Me.tpToolsTimeZone.Controls.Add(Me.ckbToolsDateTimeTimeZoneDSTNotObserved)
        Me.tpToolsTimeZone.Controls.Add(Me.ckbToolsDateTimeTimeZoneCustomDST)
        Me.tpToolsTimeZone.Controls.Add(Me.txtToolsDateTimeUTCCurOffset)
        Me.tpToolsTimeZone.Controls.Add(Me.lblToolsDateTimeUTCCurOffset)
        Me.tpToolsTimeZone.Controls.Add(Me.txtToolsDateTimeUTCStdOffset)
        Me.tpToolsTimeZone.Controls.Add(Me.lblToolsDateTimeUTCStdOffset)
        Me.tpToolsTimeZone.Controls.Add(Me.ddlToolsDateTimeDSTEndDay)
        Me.tpToolsTimeZone.Controls.Add(Me.ddlToolsDateTimeDSTEndWeek)
        Me.tpToolsTimeZone.Controls.Add(Me.ddlToolsDateTimeDSTEndMonth)
        Me.tpToolsTimeZone.Controls.Add(Me.ddlToolsDateTimeDSTEndMinutes)
        Me.tpToolsTimeZone.Controls.Add(Me.ddlToolsDateTimeDSTEndHour)
        Me.tpToolsTimeZone.Controls.Add(Me.ddlToolsDateTimeDSTEndAMPM)
        Me.tpToolsTimeZone.Controls.Add(Me.ddlToolsDateTimeDSTBeginDay)
        Me.tpToolsTimeZone.Controls.Add(Me.lblToolsDateTimeDSTBeginDay)
        Me.tpToolsTimeZone.Controls.Add(Me.ddlToolsDateTimeDSTBeginWeek)
        Me.tpToolsTimeZone.Controls.Add(Me.lblToolsDateTimeDSTBeginWeek)
        Me.tpToolsTimeZone.Controls.Add(Me.ddlToolsDateTimeDSTBeginMonth)
        Me.tpToolsTimeZone.Controls.Add(Me.lblToolsDateTimeDSTBeginMonth)
        Me.tpToolsTimeZone.Controls.Add(Me.ddlToolsDateTimeDSTBeginMinutes)
        Me.tpToolsTimeZone.Controls.Add(Me.ddlToolsDateTimeDSTBeginHour)
        Me.tpToolsTimeZone.Controls.Add(Me.ddlToolsDateTimeDSTBeginAMPM)
        Me.tpToolsTimeZone.Controls.Add(Me.lblToolsDateTimeDSTBeginHour)
        Me.tpToolsTimeZone.Controls.Add(Me.lblToolsDateTimeDSTBeginMinutes)
        Me.tpToolsTimeZone.Controls.Add(Me.lblToolsDateTimeDSTBeginAMPM)
        Me.tpToolsTimeZone.Controls.Add(Me.Label5)
        Me.tpToolsTimeZone.Controls.Add(Me.Label1)
        Me.tpToolsTimeZone.Controls.Add(Me.ddlToolsDateTimeTimeZone)
        Me.tpToolsTimeZone.Controls.Add(Me.lblToolsDateTimeTimeZone)
        resources.ApplyResources(Me.tpToolsTimeZone, "tpToolsTimeZone")
        Me.tpToolsTimeZone.Name = "tpToolsTimeZone"
        Me.tpToolsTimeZone.UseVisualStyleBackColor = True
        '
        'btnToolsDateTimeSubmitTimeZone
        '
        Me.btnToolsDateTimeSubmitTimeZone.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.btnToolsDateTimeSubmitTimeZone, "btnToolsDateTimeSubmitTimeZone")
        Me.btnToolsDateTimeSubmitTimeZone.FlatAppearance.BorderSize = 0
        Me.btnToolsDateTimeSubmitTimeZone.Name = "btnToolsDateTimeSubmitTimeZone"
        Me.ToolTip1.SetToolTip(Me.btnToolsDateTimeSubmitTimeZone, resources.GetString("btnToolsDateTimeSubmitTimeZone.ToolTip"))
        Me.btnToolsDateTimeSubmitTimeZone.UseVisualStyleBackColor = True
        '
        'btnToolsDateTimePrevious
        '
        Me.btnToolsDateTimePrevious.BackColor = System.Drawing.Color.Transparent
        Me.btnToolsDateTimePrevious.BackgroundImage = Global.pwSeriesConfigurationUtility.My.Resources.Resources.Arrow_Previous
        resources.ApplyResources(Me.btnToolsDateTimePrevious, "btnToolsDateTimePrevious")
        Me.btnToolsDateTimePrevious.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnToolsDateTimePrevious.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnToolsDateTimePrevious.FlatAppearance.BorderSize = 0
        Me.btnToolsDateTimePrevious.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnToolsDateTimePrevious.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnToolsDateTimePrevious.Name = "btnToolsDateTimePrevious"
        Me.ToolTip1.SetToolTip(Me.btnToolsDateTimePrevious, resources.GetString("btnToolsDateTimePrevious.ToolTip"))
        Me.btnToolsDateTimePrevious.UseVisualStyleBackColor = False
        '
        'ckbToolsDateTimeTimeZoneDSTNotObserved
        '
        resources.ApplyResources(Me.ckbToolsDateTimeTimeZoneDSTNotObserved, "ckbToolsDateTimeTimeZoneDSTNotObserved")
        Me.ckbToolsDateTimeTimeZoneDSTNotObserved.Name = "ckbToolsDateTimeTimeZoneDSTNotObserved"
        Me.ckbToolsDateTimeTimeZoneDSTNotObserved.UseVisualStyleBackColor = True
        '
        'ckbToolsDateTimeTimeZoneCustomDST
        '
        resources.ApplyResources(Me.ckbToolsDateTimeTimeZoneCustomDST, "ckbToolsDateTimeTimeZoneCustomDST")
        Me.ckbToolsDateTimeTimeZoneCustomDST.Name = "ckbToolsDateTimeTimeZoneCustomDST"
        Me.ckbToolsDateTimeTimeZoneCustomDST.UseVisualStyleBackColor = True
        '
        'txtToolsDateTimeUTCCurOffset
        '
        resources.ApplyResources(Me.txtToolsDateTimeUTCCurOffset, "txtToolsDateTimeUTCCurOffset")
        Me.txtToolsDateTimeUTCCurOffset.Name = "txtToolsDateTimeUTCCurOffset"
        '
        'lblToolsDateTimeUTCCurOffset
        '
        resources.ApplyResources(Me.lblToolsDateTimeUTCCurOffset, "lblToolsDateTimeUTCCurOffset")
        Me.lblToolsDateTimeUTCCurOffset.Name = "lblToolsDateTimeUTCCurOffset"
        '
        'txtToolsDateTimeUTCStdOffset
        '
        resources.ApplyResources(Me.txtToolsDateTimeUTCStdOffset, "txtToolsDateTimeUTCStdOffset")
        Me.txtToolsDateTimeUTCStdOffset.Name = "txtToolsDateTimeUTCStdOffset"
        '
        'lblToolsDateTimeUTCStdOffset
        '
        resources.ApplyResources(Me.lblToolsDateTimeUTCStdOffset, "lblToolsDateTimeUTCStdOffset")
        Me.lblToolsDateTimeUTCStdOffset.Name = "lblToolsDateTimeUTCStdOffset"
        '
        'ddlToolsDateTimeDSTEndDay
        '
        Me.ddlToolsDateTimeDSTEndDay.DropDownHeight = 200
        Me.ddlToolsDateTimeDSTEndDay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ddlToolsDateTimeDSTEndDay, "ddlToolsDateTimeDSTEndDay")
        Me.ddlToolsDateTimeDSTEndDay.FormattingEnabled = True
        Me.ddlToolsDateTimeDSTEndDay.Items.AddRange(New Object() {resources.GetString("ddlToolsDateTimeDSTEndDay.Items"), resources.GetString("ddlToolsDateTimeDSTEndDay.Items1"), resources.GetString("ddlToolsDateTimeDSTEndDay.Items2"), resources.GetString("ddlToolsDateTimeDSTEndDay.Items3"), resources.GetString("ddlToolsDateTimeDSTEndDay.Items4"), resources.GetString("ddlToolsDateTimeDSTEndDay.Items5"), resources.GetString("ddlToolsDateTimeDSTEndDay.Items6")})
        Me.ddlToolsDateTimeDSTEndDay.Name = "ddlToolsDateTimeDSTEndDay"
        '
        'ddlToolsDateTimeDSTEndWeek
        '
        Me.ddlToolsDateTimeDSTEndWeek.DropDownHeight = 200
        Me.ddlToolsDateTimeDSTEndWeek.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ddlToolsDateTimeDSTEndWeek, "ddlToolsDateTimeDSTEndWeek")
        Me.ddlToolsDateTimeDSTEndWeek.FormattingEnabled = True
        Me.ddlToolsDateTimeDSTEndWeek.Items.AddRange(New Object() {resources.GetString("ddlToolsDateTimeDSTEndWeek.Items"), resources.GetString("ddlToolsDateTimeDSTEndWeek.Items1"), resources.GetString("ddlToolsDateTimeDSTEndWeek.Items2"), resources.GetString("ddlToolsDateTimeDSTEndWeek.Items3"), resources.GetString("ddlToolsDateTimeDSTEndWeek.Items4")})
        Me.ddlToolsDateTimeDSTEndWeek.Name = "ddlToolsDateTimeDSTEndWeek"
        '
        'ddlToolsDateTimeDSTEndMonth
        '
        Me.ddlToolsDateTimeDSTEndMonth.DropDownHeight = 200
        Me.ddlToolsDateTimeDSTEndMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ddlToolsDateTimeDSTEndMonth, "ddlToolsDateTimeDSTEndMonth")
        Me.ddlToolsDateTimeDSTEndMonth.FormattingEnabled = True
        Me.ddlToolsDateTimeDSTEndMonth.Items.AddRange(New Object() {resources.GetString("ddlToolsDateTimeDSTEndMonth.Items"), resources.GetString("ddlToolsDateTimeDSTEndMonth.Items1"), resources.GetString("ddlToolsDateTimeDSTEndMonth.Items2"), resources.GetString("ddlToolsDateTimeDSTEndMonth.Items3"), resources.GetString("ddlToolsDateTimeDSTEndMonth.Items4"), resources.GetString("ddlToolsDateTimeDSTEndMonth.Items5"), resources.GetString("ddlToolsDateTimeDSTEndMonth.Items6"), resources.GetString("ddlToolsDateTimeDSTEndMonth.Items7"), resources.GetString("ddlToolsDateTimeDSTEndMonth.Items8"), resources.GetString("ddlToolsDateTimeDSTEndMonth.Items9"), resources.GetString("ddlToolsDateTimeDSTEndMonth.Items10"), resources.GetString("ddlToolsDateTimeDSTEndMonth.Items11")})
        Me.ddlToolsDateTimeDSTEndMonth.Name = "ddlToolsDateTimeDSTEndMonth"
        '
        'ddlToolsDateTimeDSTEndMinutes
        '
        Me.ddlToolsDateTimeDSTEndMinutes.DropDownHeight = 200
        Me.ddlToolsDateTimeDSTEndMinutes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ddlToolsDateTimeDSTEndMinutes, "ddlToolsDateTimeDSTEndMinutes")
        Me.ddlToolsDateTimeDSTEndMinutes.FormattingEnabled = True
        Me.ddlToolsDateTimeDSTEndMinutes.Items.AddRange(New Object() {resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items1"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items2"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items3"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items4"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items5"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items6"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items7"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items8"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items9"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items10"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items11"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items12"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items13"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items14"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items15"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items16"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items17"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items18"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items19"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items20"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items21"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items22"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items23"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items24"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items25"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items26"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items27"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items28"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items29"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items30"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items31"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items32"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items33"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items34"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items35"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items36"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items37"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items38"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items39"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items40"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items41"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items42"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items43"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items44"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items45"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items46"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items47"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items48"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items49"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items50"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items51"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items52"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items53"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items54"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items55"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items56"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items57"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items58"), resources.GetString("ddlToolsDateTimeDSTEndMinutes.Items59")})
        Me.ddlToolsDateTimeDSTEndMinutes.Name = "ddlToolsDateTimeDSTEndMinutes"
        '
        'ddlToolsDateTimeDSTEndHour
        '
        Me.ddlToolsDateTimeDSTEndHour.DropDownHeight = 200
        Me.ddlToolsDateTimeDSTEndHour.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ddlToolsDateTimeDSTEndHour, "ddlToolsDateTimeDSTEndHour")
        Me.ddlToolsDateTimeDSTEndHour.FormattingEnabled = True
        Me.ddlToolsDateTimeDSTEndHour.Items.AddRange(New Object() {resources.GetString("ddlToolsDateTimeDSTEndHour.Items"), resources.GetString("ddlToolsDateTimeDSTEndHour.Items1"), resources.GetString("ddlToolsDateTimeDSTEndHour.Items2"), resources.GetString("ddlToolsDateTimeDSTEndHour.Items3"), resources.GetString("ddlToolsDateTimeDSTEndHour.Items4"), resources.GetString("ddlToolsDateTimeDSTEndHour.Items5"), resources.GetString("ddlToolsDateTimeDSTEndHour.Items6"), resources.GetString("ddlToolsDateTimeDSTEndHour.Items7"), resources.GetString("ddlToolsDateTimeDSTEndHour.Items8"), resources.GetString("ddlToolsDateTimeDSTEndHour.Items9"), resources.GetString("ddlToolsDateTimeDSTEndHour.Items10"), resources.GetString("ddlToolsDateTimeDSTEndHour.Items11")})
        Me.ddlToolsDateTimeDSTEndHour.Name = "ddlToolsDateTimeDSTEndHour"
        '
        'ddlToolsDateTimeDSTEndAMPM
        '
        Me.ddlToolsDateTimeDSTEndAMPM.DropDownHeight = 200
        Me.ddlToolsDateTimeDSTEndAMPM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ddlToolsDateTimeDSTEndAMPM, "ddlToolsDateTimeDSTEndAMPM")
        Me.ddlToolsDateTimeDSTEndAMPM.FormattingEnabled = True
        Me.ddlToolsDateTimeDSTEndAMPM.Items.AddRange(New Object() {resources.GetString("ddlToolsDateTimeDSTEndAMPM.Items"), resources.GetString("ddlToolsDateTimeDSTEndAMPM.Items1")})
        Me.ddlToolsDateTimeDSTEndAMPM.Name = "ddlToolsDateTimeDSTEndAMPM"
        '
        'ddlToolsDateTimeDSTBeginDay
        '
        Me.ddlToolsDateTimeDSTBeginDay.DropDownHeight = 200
        Me.ddlToolsDateTimeDSTBeginDay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ddlToolsDateTimeDSTBeginDay, "ddlToolsDateTimeDSTBeginDay")
        Me.ddlToolsDateTimeDSTBeginDay.FormattingEnabled = True
        Me.ddlToolsDateTimeDSTBeginDay.Items.AddRange(New Object() {resources.GetString("ddlToolsDateTimeDSTBeginDay.Items"), resources.GetString("ddlToolsDateTimeDSTBeginDay.Items1"), resources.GetString("ddlToolsDateTimeDSTBeginDay.Items2"), resources.GetString("ddlToolsDateTimeDSTBeginDay.Items3"), resources.GetString("ddlToolsDateTimeDSTBeginDay.Items4"), resources.GetString("ddlToolsDateTimeDSTBeginDay.Items5"), resources.GetString("ddlToolsDateTimeDSTBeginDay.Items6")})
        Me.ddlToolsDateTimeDSTBeginDay.Name = "ddlToolsDateTimeDSTBeginDay"
        '
        'lblToolsDateTimeDSTBeginDay
        '
        resources.ApplyResources(Me.lblToolsDateTimeDSTBeginDay, "lblToolsDateTimeDSTBeginDay")
        Me.lblToolsDateTimeDSTBeginDay.Name = "lblToolsDateTimeDSTBeginDay"
        '
        'ddlToolsDateTimeDSTBeginWeek
        '
        Me.ddlToolsDateTimeDSTBeginWeek.DropDownHeight = 200
        Me.ddlToolsDateTimeDSTBeginWeek.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ddlToolsDateTimeDSTBeginWeek, "ddlToolsDateTimeDSTBeginWeek")
        Me.ddlToolsDateTimeDSTBeginWeek.FormattingEnabled = True
        Me.ddlToolsDateTimeDSTBeginWeek.Items.AddRange(New Object() {resources.GetString("ddlToolsDateTimeDSTBeginWeek.Items"), resources.GetString("ddlToolsDateTimeDSTBeginWeek.Items1"), resources.GetString("ddlToolsDateTimeDSTBeginWeek.Items2"), resources.GetString("ddlToolsDateTimeDSTBeginWeek.Items3"), resources.GetString("ddlToolsDateTimeDSTBeginWeek.Items4")})
        Me.ddlToolsDateTimeDSTBeginWeek.Name = "ddlToolsDateTimeDSTBeginWeek"
        '
        'lblToolsDateTimeDSTBeginWeek
        '
        resources.ApplyResources(Me.lblToolsDateTimeDSTBeginWeek, "lblToolsDateTimeDSTBeginWeek")
        Me.lblToolsDateTimeDSTBeginWeek.Name = "lblToolsDateTimeDSTBeginWeek"
        '
        'ddlToolsDateTimeDSTBeginMonth
        '
        Me.ddlToolsDateTimeDSTBeginMonth.DropDownHeight = 200
        Me.ddlToolsDateTimeDSTBeginMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ddlToolsDateTimeDSTBeginMonth, "ddlToolsDateTimeDSTBeginMonth")
        Me.ddlToolsDateTimeDSTBeginMonth.FormattingEnabled = True
        Me.ddlToolsDateTimeDSTBeginMonth.Items.AddRange(New Object() {resources.GetString("ddlToolsDateTimeDSTBeginMonth.Items"), resources.GetString("ddlToolsDateTimeDSTBeginMonth.Items1"), resources.GetString("ddlToolsDateTimeDSTBeginMonth.Items2"), resources.GetString("ddlToolsDateTimeDSTBeginMonth.Items3"), resources.GetString("ddlToolsDateTimeDSTBeginMonth.Items4"), resources.GetString("ddlToolsDateTimeDSTBeginMonth.Items5"), resources.GetString("ddlToolsDateTimeDSTBeginMonth.Items6"), resources.GetString("ddlToolsDateTimeDSTBeginMonth.Items7"), resources.GetString("ddlToolsDateTimeDSTBeginMonth.Items8"), resources.GetString("ddlToolsDateTimeDSTBeginMonth.Items9"), resources.GetString("ddlToolsDateTimeDSTBeginMonth.Items10"), resources.GetString("ddlToolsDateTimeDSTBeginMonth.Items11")})
        Me.ddlToolsDateTimeDSTBeginMonth.Name = "ddlToolsDateTimeDSTBeginMonth"
        '
        'lblToolsDateTimeDSTBeginMonth
        '
        resources.ApplyResources(Me.lblToolsDateTimeDSTBeginMonth, "lblToolsDateTimeDSTBeginMonth")
        Me.lblToolsDateTimeDSTBeginMonth.Name = "lblToolsDateTimeDSTBeginMonth"
        '
        'ddlToolsDateTimeDSTBeginMinutes
        '
        Me.ddlToolsDateTimeDSTBeginMinutes.DropDownHeight = 200
        Me.ddlToolsDateTimeDSTBeginMinutes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ddlToolsDateTimeDSTBeginMinutes, "ddlToolsDateTimeDSTBeginMinutes")
        Me.ddlToolsDateTimeDSTBeginMinutes.FormattingEnabled = True
        Me.ddlToolsDateTimeDSTBeginMinutes.Items.AddRange(New Object() {resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items1"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items2"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items3"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items4"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items5"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items6"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items7"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items8"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items9"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items10"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items11"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items12"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items13"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items14"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items15"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items16"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items17"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items18"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items19"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items20"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items21"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items22"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items23"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items24"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items25"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items26"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items27"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items28"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items29"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items30"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items31"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items32"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items33"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items34"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items35"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items36"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items37"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items38"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items39"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items40"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items41"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items42"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items43"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items44"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items45"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items46"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items47"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items48"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items49"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items50"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items51"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items52"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items53"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items54"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items55"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items56"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items57"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items58"), resources.GetString("ddlToolsDateTimeDSTBeginMinutes.Items59")})
        Me.ddlToolsDateTimeDSTBeginMinutes.Name = "ddlToolsDateTimeDSTBeginMinutes"
        '
        'ddlToolsDateTimeDSTBeginHour
        '
        Me.ddlToolsDateTimeDSTBeginHour.DropDownHeight = 200
        Me.ddlToolsDateTimeDSTBeginHour.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ddlToolsDateTimeDSTBeginHour, "ddlToolsDateTimeDSTBeginHour")
        Me.ddlToolsDateTimeDSTBeginHour.FormattingEnabled = True
        Me.ddlToolsDateTimeDSTBeginHour.Items.AddRange(New Object() {resources.GetString("ddlToolsDateTimeDSTBeginHour.Items"), resources.GetString("ddlToolsDateTimeDSTBeginHour.Items1"), resources.GetString("ddlToolsDateTimeDSTBeginHour.Items2"), resources.GetString("ddlToolsDateTimeDSTBeginHour.Items3"), resources.GetString("ddlToolsDateTimeDSTBeginHour.Items4"), resources.GetString("ddlToolsDateTimeDSTBeginHour.Items5"), resources.GetString("ddlToolsDateTimeDSTBeginHour.Items6"), resources.GetString("ddlToolsDateTimeDSTBeginHour.Items7"), resources.GetString("ddlToolsDateTimeDSTBeginHour.Items8"), resources.GetString("ddlToolsDateTimeDSTBeginHour.Items9"), resources.GetString("ddlToolsDateTimeDSTBeginHour.Items10"), resources.GetString("ddlToolsDateTimeDSTBeginHour.Items11")})
        Me.ddlToolsDateTimeDSTBeginHour.Name = "ddlToolsDateTimeDSTBeginHour"
        '
        'ddlToolsDateTimeDSTBeginAMPM
        '
        Me.ddlToolsDateTimeDSTBeginAMPM.DropDownHeight = 200
        Me.ddlToolsDateTimeDSTBeginAMPM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ddlToolsDateTimeDSTBeginAMPM, "ddlToolsDateTimeDSTBeginAMPM")
        Me.ddlToolsDateTimeDSTBeginAMPM.FormattingEnabled = True
        Me.ddlToolsDateTimeDSTBeginAMPM.Items.AddRange(New Object() {resources.GetString("ddlToolsDateTimeDSTBeginAMPM.Items"), resources.GetString("ddlToolsDateTimeDSTBeginAMPM.Items1")})
        Me.ddlToolsDateTimeDSTBeginAMPM.Name = "ddlToolsDateTimeDSTBeginAMPM"
        '
        'lblToolsDateTimeDSTBeginHour
        '
        resources.ApplyResources(Me.lblToolsDateTimeDSTBeginHour, "lblToolsDateTimeDSTBeginHour")
        Me.lblToolsDateTimeDSTBeginHour.Name = "lblToolsDateTimeDSTBeginHour"
        '
        'lblToolsDateTimeDSTBeginMinutes
        '
        resources.ApplyResources(Me.lblToolsDateTimeDSTBeginMinutes, "lblToolsDateTimeDSTBeginMinutes")
        Me.lblToolsDateTimeDSTBeginMinutes.Name = "lblToolsDateTimeDSTBeginMinutes"
        '
        'lblToolsDateTimeDSTBeginAMPM
        '
        resources.ApplyResources(Me.lblToolsDateTimeDSTBeginAMPM, "lblToolsDateTimeDSTBeginAMPM")
        Me.lblToolsDateTimeDSTBeginAMPM.Name = "lblToolsDateTimeDSTBeginAMPM"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'ddlToolsDateTimeTimeZone
        '
        Me.ddlToolsDateTimeTimeZone.DropDownHeight = 200
        Me.ddlToolsDateTimeTimeZone.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlToolsDateTimeTimeZone.FormattingEnabled = True
        resources.ApplyResources(Me.ddlToolsDateTimeTimeZone, "ddlToolsDateTimeTimeZone")
        Me.ddlToolsDateTimeTimeZone.Name = "ddlToolsDateTimeTimeZone"
        '
        'lblToolsDateTimeTimeZone
        '
        resources.ApplyResources(Me.lblToolsDateTimeTimeZone, "lblToolsDateTimeTimeZone")
        Me.lblToolsDateTimeTimeZone.Name = "lblToolsDateTimeTimeZone"
        '
        'btnToolsDateTimeHelpLink
        '
        Me.btnToolsDateTimeHelpLink.BackColor = System.Drawing.Color.Transparent
        Me.btnToolsDateTimeHelpLink.BackgroundImage = Global.pwSeriesConfigurationUtility.My.Resources.Resources.About
        resources.ApplyResources(Me.btnToolsDateTimeHelpLink, "btnToolsDateTimeHelpLink")
        Me.btnToolsDateTimeHelpLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnToolsDateTimeHelpLink.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnToolsDateTimeHelpLink.FlatAppearance.BorderSize = 0
        Me.btnToolsDateTimeHelpLink.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnToolsDateTimeHelpLink.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnToolsDateTimeHelpLink.Name = "btnToolsDateTimeHelpLink"
        Me.ToolTip1.SetToolTip(Me.btnToolsDateTimeHelpLink, resources.GetString("btnToolsDateTimeHelpLink.ToolTip"))
        Me.btnToolsDateTimeHelpLink.UseVisualStyleBackColor = False
        '
        'lblToolsDateTimeTitle
        '
        resources.ApplyResources(Me.lblToolsDateTimeTitle, "lblToolsDateTimeTitle")
        Me.lblToolsDateTimeTitle.Name = "lblToolsDateTimeTitle"
        '
        'PanelToolsSecurity
        '
        Me.PanelToolsSecurity.Controls.Add(Me.pbToolsSecurityPasswordCheck)
        Me.PanelToolsSecurity.Controls.Add(Me.txtToolsSecurityMenuPasswordConfirm)
        Me.PanelToolsSecurity.Controls.Add(Me.lblToolsSecurityMenuPasswordConfirm)
        Me.PanelToolsSecurity.Controls.Add(Me.btnToolsSecuritySubmit)
        Me.PanelToolsSecurity.Controls.Add(Me.lblToolsSecurityDescription)
        Me.PanelToolsSecurity.Controls.Add(Me.txtToolsSecurityMenuPassword)
        Me.PanelToolsSecurity.Controls.Add(Me.rbToolsSecuritySecurityLevelAll)
        Me.PanelToolsSecurity.Controls.Add(Me.lblToolsSecurityMenuPassword)
        Me.PanelToolsSecurity.Controls.Add(Me.rbToolsSecuritySecurityLevelProtected)
        Me.PanelToolsSecurity.Controls.Add(Me.lblToolsSecuritySecurityLevel)
        Me.PanelToolsSecurity.Controls.Add(Me.rbToolsSecuritySecurityLevelNone)
        Me.PanelToolsSecurity.Controls.Add(Me.btnToolsSecurityHelpLink)
        Me.PanelToolsSecurity.Controls.Add(Me.lblToolsSecurityTitle)
        resources.ApplyResources(Me.PanelToolsSecurity, "PanelToolsSecurity")
        Me.PanelToolsSecurity.Name = "PanelToolsSecurity"
        '
        'pbToolsSecurityPasswordCheck
        '
        resources.ApplyResources(Me.pbToolsSecurityPasswordCheck, "pbToolsSecurityPasswordCheck")
        Me.pbToolsSecurityPasswordCheck.Name = "pbToolsSecurityPasswordCheck"
        Me.pbToolsSecurityPasswordCheck.TabStop = False
        '
        'txtToolsSecurityMenuPasswordConfirm
        '
        Me.txtToolsSecurityMenuPasswordConfirm.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.txtToolsSecurityMenuPasswordConfirm, "txtToolsSecurityMenuPasswordConfirm")
        Me.txtToolsSecurityMenuPasswordConfirm.Name = "txtToolsSecurityMenuPasswordConfirm"
        Me.txtToolsSecurityMenuPasswordConfirm.UseSystemPasswordChar = True
        '
        'lblToolsSecurityMenuPasswordConfirm
        '
        resources.ApplyResources(Me.lblToolsSecurityMenuPasswordConfirm, "lblToolsSecurityMenuPasswordConfirm")
        Me.lblToolsSecurityMenuPasswordConfirm.Name = "lblToolsSecurityMenuPasswordConfirm"
        '
        'btnToolsSecuritySubmit
        '
        resources.ApplyResources(Me.btnToolsSecuritySubmit, "btnToolsSecuritySubmit")
        Me.btnToolsSecuritySubmit.Name = "btnToolsSecuritySubmit"
        Me.btnToolsSecuritySubmit.UseVisualStyleBackColor = True
        '
        'lblToolsSecurityDescription
        '
        resources.ApplyResources(Me.lblToolsSecurityDescription, "lblToolsSecurityDescription")
        Me.lblToolsSecurityDescription.Name = "lblToolsSecurityDescription"
        '
        'txtToolsSecurityMenuPassword
        '
        Me.txtToolsSecurityMenuPassword.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.txtToolsSecurityMenuPassword, "txtToolsSecurityMenuPassword")
        Me.txtToolsSecurityMenuPassword.Name = "txtToolsSecurityMenuPassword"
        Me.txtToolsSecurityMenuPassword.UseSystemPasswordChar = True
        '
        'rbToolsSecuritySecurityLevelAll
        '
        resources.ApplyResources(Me.rbToolsSecuritySecurityLevelAll, "rbToolsSecuritySecurityLevelAll")
        Me.rbToolsSecuritySecurityLevelAll.Name = "rbToolsSecuritySecurityLevelAll"
        Me.rbToolsSecuritySecurityLevelAll.UseVisualStyleBackColor = True
        '
        'lblToolsSecurityMenuPassword
        '
        resources.ApplyResources(Me.lblToolsSecurityMenuPassword, "lblToolsSecurityMenuPassword")
        Me.lblToolsSecurityMenuPassword.Name = "lblToolsSecurityMenuPassword"
        '
        'rbToolsSecuritySecurityLevelProtected
        '
        resources.ApplyResources(Me.rbToolsSecuritySecurityLevelProtected, "rbToolsSecuritySecurityLevelProtected")
        Me.rbToolsSecuritySecurityLevelProtected.Name = "rbToolsSecuritySecurityLevelProtected"
        Me.rbToolsSecuritySecurityLevelProtected.UseVisualStyleBackColor = True
        '
        'lblToolsSecuritySecurityLevel
        '
        resources.ApplyResources(Me.lblToolsSecuritySecurityLevel, "lblToolsSecuritySecurityLevel")
        Me.lblToolsSecuritySecurityLevel.Name = "lblToolsSecuritySecurityLevel"
        '
        'rbToolsSecuritySecurityLevelNone
        '
        resources.ApplyResources(Me.rbToolsSecuritySecurityLevelNone, "rbToolsSecuritySecurityLevelNone")
        Me.rbToolsSecuritySecurityLevelNone.Checked = True
        Me.rbToolsSecuritySecurityLevelNone.Name = "rbToolsSecuritySecurityLevelNone"
        Me.rbToolsSecuritySecurityLevelNone.TabStop = True
        Me.rbToolsSecuritySecurityLevelNone.UseVisualStyleBackColor = True
        '
        'btnToolsSecurityHelpLink
        '
        Me.btnToolsSecurityHelpLink.BackColor = System.Drawing.Color.Transparent
        Me.btnToolsSecurityHelpLink.BackgroundImage = Global.pwSeriesConfigurationUtility.My.Resources.Resources.About
        resources.ApplyResources(Me.btnToolsSecurityHelpLink, "btnToolsSecurityHelpLink")
        Me.btnToolsSecurityHelpLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnToolsSecurityHelpLink.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnToolsSecurityHelpLink.FlatAppearance.BorderSize = 0
        Me.btnToolsSecurityHelpLink.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnToolsSecurityHelpLink.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnToolsSecurityHelpLink.Name = "btnToolsSecurityHelpLink"
        Me.ToolTip1.SetToolTip(Me.btnToolsSecurityHelpLink, resources.GetString("btnToolsSecurityHelpLink.ToolTip"))
        Me.btnToolsSecurityHelpLink.UseVisualStyleBackColor = False
        '
        'lblToolsSecurityTitle
        '
        resources.ApplyResources(Me.lblToolsSecurityTitle, "lblToolsSecurityTitle")
        Me.lblToolsSecurityTitle.Name = "lblToolsSecurityTitle"
        '
        'lblTestDiagnostics
        '
        resources.ApplyResources(Me.lblTestDiagnostics, "lblTestDiagnostics")
        Me.lblTestDiagnostics.Name = "lblTestDiagnostics"
        '
        'lblTestTestLabels
        '
        resources.ApplyResources(Me.lblTestTestLabels, "lblTestTestLabels")
        Me.lblTestTestLabels.Name = "lblTestTestLabels"
        '
        'btnTestDiagnostics
        '
        Me.btnTestDiagnostics.BackColor = System.Drawing.Color.Transparent
        Me.btnTestDiagnostics.BackgroundImage = Global.pwSeriesConfigurationUtility.My.Resources.Resources.Diagnostics
        resources.ApplyResources(Me.btnTestDiagnostics, "btnTestDiagnostics")
        Me.btnTestDiagnostics.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTestDiagnostics.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnTestDiagnostics.FlatAppearance.BorderSize = 0
        Me.btnTestDiagnostics.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.btnTestDiagnostics.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnTestDiagnostics.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnTestDiagnostics.Name = "btnTestDiagnostics"
        Me.btnTestDiagnostics.UseVisualStyleBackColor = False
        '
        'btnTestTestLabels
        '
        Me.btnTestTestLabels.BackColor = System.Drawing.Color.Transparent
        Me.btnTestTestLabels.BackgroundImage = Global.pwSeriesConfigurationUtility.My.Resources.Resources.TestLabels
        resources.ApplyResources(Me.btnTestTestLabels, "btnTestTestLabels")
        Me.btnTestTestLabels.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTestTestLabels.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnTestTestLabels.FlatAppearance.BorderSize = 0
        Me.btnTestTestLabels.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.btnTestTestLabels.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnTestTestLabels.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnTestTestLabels.Name = "btnTestTestLabels"
        Me.btnTestTestLabels.UseVisualStyleBackColor = False
        '
        'lblTestDiagnosticsTitle
        '
        resources.ApplyResources(Me.lblTestDiagnosticsTitle, "lblTestDiagnosticsTitle")
        Me.lblTestDiagnosticsTitle.Name = "lblTestDiagnosticsTitle"
        '
        'btnTestDiagnosticsHelpLink
        '
        Me.btnTestDiagnosticsHelpLink.BackColor = System.Drawing.Color.Transparent
        Me.btnTestDiagnosticsHelpLink.BackgroundImage = Global.pwSeriesConfigurationUtility.My.Resources.Resources.About
        resources.ApplyResources(Me.btnTestDiagnosticsHelpLink, "btnTestDiagnosticsHelpLink")
        Me.btnTestDiagnosticsHelpLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTestDiagnosticsHelpLink.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnTestDiagnosticsHelpLink.FlatAppearance.BorderSize = 0
        Me.btnTestDiagnosticsHelpLink.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btnTestDiagnosticsHelpLink.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnTestDiagnosticsHelpLink.Name = "btnTestDiagnosticsHelpLink"
        Me.ToolTip1.SetToolTip(Me.btnTestDiagnosticsHelpLink, resources.GetString("btnTestDiagnosticsHelpLink.ToolTip"))
        Me.btnTestDiagnosticsHelpLink.UseVisualStyleBackColor = False
        '
        'btnTestDiagnosticsSensorRefresh
        '
        resources.ApplyResources(Me.btnTestDiagnosticsSensorRefresh, "btnTestDiagnosticsSensorRefresh")
        Me.btnTestDiagnosticsSensorRefresh.BackColor = System.Drawing.Color.Transparent
        Me.btnTestDiagnosticsSensorRefresh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTestDiagnosticsSensorRefresh.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnTestDiagnosticsSensorRefresh.FlatAppearance.BorderSize = 0
        Me.btnTestDiagnosticsSensorRefresh.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnTestDiagnosticsSensorRefresh.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnTestDiagnosticsSensorRefresh.Image = Global.pwSeriesConfigurationUtility.My.Resources.Resources.DashBoard_Refresh_down
        Me.btnTestDiagnosticsSensorRefresh.Name = "btnTestDiagnosticsSensorRefresh"
        Me.ToolTip1.SetToolTip(Me.btnTestDiagnosticsSensorRefresh, resources.GetString("btnTestDiagnosticsSensorRefresh.ToolTip"))
        Me.btnTestDiagnosticsSensorRefresh.UseVisualStyleBackColor = False
        '
        'ddlTestPrintTestLabel
        '
        Me.ddlTestPrintTestLabel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlTestPrintTestLabel.FormattingEnabled = True
        Me.ddlTestPrintTestLabel.Items.AddRange(New Object() {resources.GetString("ddlTestPrintTestLabel.Items"), resources.GetString("ddlTestPrintTestLabel.Items1"), resources.GetString("ddlTestPrintTestLabel.Items2"), resources.GetString("ddlTestPrintTestLabel.Items3")})
        resources.ApplyResources(Me.ddlTestPrintTestLabel, "ddlTestPrintTestLabel")
        Me.ddlTestPrintTestLabel.Name = "ddlTestPrintTestLabel"
        '
        'lblTestTestLabelsCount
        '
        resources.ApplyResources(Me.lblTestTestLabelsCount, "lblTestTestLabelsCount")
        Me.lblTestTestLabelsCount.Name = "lblTestTestLabelsCount"
        '
        'nudTestTestLabelsCount
        '
        resources.ApplyResources(Me.nudTestTestLabelsCount, "nudTestTestLabelsCount")
        Me.nudTestTestLabelsCount.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.nudTestTestLabelsCount.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
    End Sub

End Class
