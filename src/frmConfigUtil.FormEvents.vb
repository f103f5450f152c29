' Prepares the printer configuration form on load, runs its shutdown path and holds helpers shared
' by the rest of the form. Load creates the data set and seeds tables with a blank row. It also
' makes the per-user folder, looks up the upgrade utility through the registry and leaves the send
' buttons disabled until a choice is made. Any failure there is shown, logged and ends the
' application. Closing is refused unless CanCancel is set; otherwise it leaves test mode and then
' disconnects through the connectivity button. Every log entry goes through WriteMessage, tagged
' with the selected printer model.
Option Explicit On
Option Strict On

Imports System.ComponentModel

Partial Public Class frmConfigUtil
    Inherits System.Windows.Forms.Form

#Region "Form Events"
    Private Sub frmConfigUtil_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Text = Application.ProductName
            ' The data set must exist before anything below or LoadDataSetDefaultValues touches
            ' ds.
            ds = New dsSTPrinter
            SetPrinterCommands()
            dirMyDocAppPath = New IO.DirectoryInfo(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & My.Resources.Resources.strAppName)

            Me.Icon = My.Resources.Resources.Icon_Company

            tsmiHelpEldaNixWWW.Text = My.Resources.Resources.strMenuHelpWWWLabel

            ' The folder under My Documents is created only when it is missing, so reloading
            ' leaves an existing folder and its contents alone.
            If dirMyDocAppPath.Exists Then
                'Already Created
            Else
                dirMyDocAppPath.Create()
            End If

            ' When the key or value is absent GetValue returns Nothing, which concatenates below
            ' as an empty string.
            strSTPrinterUpgradeUtilPath = CType(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\" & My.Resources.Resources.strCompanyName & "\" & My.Resources.Resources.strUpgradeUtilityProductName, "Path", Nothing), String)

            ' The registry path is joined to the file name with no separator, so it must end in a
            ' backslash for the file to be found.
            If IO.File.Exists(strSTPrinterUpgradeUtilPath & My.Resources.Resources.strUpgradeUtilityFileName) Then
                strSTPrinterUpgradeUtilPath = strSTPrinterUpgradeUtilPath & My.Resources.Resources.strUpgradeUtilityFileName
                tsmiUtilitiesSTPrinterUpgradeUtility.Visible = True
            Else
                ' An empty path marks the utility as unavailable, and its menu item is hidden.
                strSTPrinterUpgradeUtilPath = ""
                tsmiUtilitiesSTPrinterUpgradeUtility.Visible = False
            End If

            ' Each of these three tables gets one blank row, matching what
            ' LoadDataSetDefaultValues later does for every table.
            Dim tblMediaTable As DataTable = ds.MediaTable
            Dim blRowMedia As DataRow = tblMediaTable.NewRow
            tblMediaTable.Rows.Add(blRowMedia)
            tblMediaTable.Dispose()

            Dim tblWirelessCells As DataTable = ds.WirelessCells
            Dim blRowWirelessCell As DataRow = tblWirelessCells.NewRow
            tblWirelessCells.Rows.Add(blRowWirelessCell)
            tblWirelessCells.Dispose()

            Dim tblUSBPrinters As DataTable = ds.USBPrinters
            Dim blRowUSBPrinter As DataRow = tblUSBPrinters.NewRow
            tblUSBPrinters.Rows.Add(blRowUSBPrinter)
            tblUSBPrinters.Dispose()

            intUnitsOfMeasureEnabled = 1
            strUnitsOfMeasure = "inches"

            ' Closing is allowed until a job that must not be interrupted clears this.
            CanCancel = True

            ' Re-applying the current model fills the status label, the model menu checks and the
            ' speed lists before the user acts.
            ShowPage(PanelDashBoard)
            SetSTpPrinterModelSettings(strSelectedPrinterModel)
            ' The counts beside the track bars show their values from the start, 0 included.
            Twin_ValueChanged(tbBasicPrintAdjustDarkness, EventArgs.Empty)
            ' The time zone list is filled once here from the clsTimeZoneInfo list.
            ddlToolsDateTimeTimeZone.Items.AddRange(clsTimeZoneInfo.GetTimeZones())
            ' A test label, a time zone or a language is sent once one is chosen; the test tabs work
            ' in test mode only.
            btnTestTestLabelsPrintTestLabel.Enabled = False
            btnToolsDateTimeSubmitTimeZone.Enabled = False
            btnLanguageSubmit.Enabled = False
            tcTestTestOptions.Enabled = False

            WriteMessage("Informational", My.Resources.Resources.strAppName & " Started", "")

        Catch ex As Exception

            ' Any load failure is both shown and logged with its stack trace before the
            ' application exits.
            MessageBox.Show("FormLoad: " & ex.Message, Me.Text)

            WriteMessage("Error", "FormLoad: " & ex.Message, ex.StackTrace)
            WriteMessage("Informational", My.Resources.Resources.strAppName & " - Form Load", "")

            Application.Exit()

        End Try
    End Sub

    Public Property Tzi As clsTimeZoneInfo
        Get
            Return _tzi
        End Get
        Set(value As clsTimeZoneInfo)
            ' A new zone replaces the stored one only when none is set or the Id differs, so
            ' setting an equal Id keeps the existing object.
            If Tzi Is Nothing OrElse Tzi.Id <> value.Id Then
                _tzi = value
            End If
        End Set
    End Property


    Private Sub frmConfigUtil_FormClosing(sender As Object, e As CancelEventArgs) Handles MyBase.FormClosing
        Try

            If CanCancel Then

                ' The button's caption reflects the test-mode state: "Disable Test Options" means
                ' test mode is on. Its click leaves test mode before the printer is
                ' disconnected; the handler is called, as PerformClick does nothing while the
                ' button is hidden on another page.
                If btnTestTestOptionsEnableTestOptions.Text = "Disable Test Options" Then

                    btnTestTestOptionsEnableTestOptions_Click(btnTestTestOptionsEnableTestOptions, EventArgs.Empty)

                End If

                ' The flag is raised before the click, so it is already set while the connectivity
                ' handler runs the disconnect.
                If strConnectionStatus = "Connected" Then

                    blExitButtonInvoked = True

                    btnConnectivity.PerformClick()

                Else
                End If

            Else
                ' While CanCancel is false the close is refused outright, so an uninterruptible
                ' job is never cut short.
                e.Cancel = True
            End If

        Catch ex As Exception
            MessageBox.Show("STFormClosing: " & ex.Message, Me.Text)

            WriteMessage("Error", "FormClosing: " & ex.Message, ex.StackTrace)

            Application.Exit()

        End Try

    End Sub

#Disable Warning IDE1006 ' Naming Styles
    ''' <summary>
    ''' Logs the close, then exits the application so no other part keeps it running.
    ''' </summary>
    Private Sub frmConfigUtil_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
#Enable Warning IDE1006 ' Naming Styles

        Try

            WriteMessage("Informational", My.Resources.Resources.strAppName & " Closed", "")

            Application.Exit()

        Catch ex As Exception
            MessageBox.Show("STFormClosed: " & ex.Message, Me.Text)

            WriteMessage("Error", "FormClosed: " & ex.Message, ex.StackTrace)

            Application.Exit()

        End Try

    End Sub
#End Region

#Region "Common Subs"

    ''' <summary>
    ''' A new logger is made for each message. A logging failure goes only to debug output, so the
    ''' catch blocks that call this never raise a second error.
    ''' </summary>
    Private Sub WriteMessage(ByVal TitleType As String, ByVal Message As String, ByVal StackTrace As String)
        Try

            Dim objErrorLogger As New clsErrorLogger
            objErrorLogger.WriteToErrorLog(TitleType, Message, StackTrace, strSelectedPrinterModel)

        Catch ex As Exception
            System.Diagnostics.Debug.WriteLine("WriteMessage: " & ex.Message)
        End Try
    End Sub

    Private Sub OpenHelpFile(ByVal strHelpMapIDString As String)
        Try
            ' The help program's path is the startup folder, then the resource path, then the file
            ' name, so the resource path must end in a separator. OpenHelpFile("12") passes the
            ' argument "page 12".
            Dim ProgInfo As New ProcessStartInfo(Application.StartupPath & "\" & My.Resources.Resources.strHelpFileExecutablePath & My.Resources.Resources.strHelpFileExecutableFilename, "page " & strHelpMapIDString)
            Process.Start(ProgInfo)
        Catch ex As Exception
            MessageBox.Show("HelpFile: " & ex.Message, Me.Text)

            WriteMessage("Error", "HelpFile: " & ex.Message, ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the settings to their defaults before a printer's own values are read.
    ''' </summary>
    Public Sub ResetDefaults()
        ' Most settings fall back to "OFF", "0" or an empty string. Media type, sensor side and
        ' the two ribbon settings are left as Nothing instead.
        strDefaultREWINDER = "OFF"
        strDefaultKEYPROMPT = "OFF"
        strDefaultGPIO = "OFF"
        strDefaultPAPERID = ""
        strDefaultRIBBONID = ""
        strDefaultCUTTER = "OFF"
        strDefaultPRESENTSENSOR = "OFF"
        strDefaultMEDIATYPE = Nothing
        strDefaultPAPERSENSOR = "GAP"
        strDefaultSENSORSIDE = Nothing
        strDefaultRIBBONTYPE = Nothing
        strDefaultRIBBONMODE = Nothing
        strDefaultMEDIAFILE = ""
        strDefaultDARKNESS = "0"
        strDefaultSHARPNESS = "0"
        strDefaultHORIZONTALADJ = "0"
        strDefaultVERTICALADJ = "0"
        strDefaultORIENTATION = "PORTRAIT"
        strDefaultRASTERMODE = "OPAQUE"
        strDefaultPRINTONGAP = "OFF"
        strDefaultTRUNCATION = "OFF"
    End Sub

    ''' <summary>
    ''' Empties the data set's tables and seeds each with one blank row, as Load does.
    ''' </summary>
    Public Sub LoadDataSetDefaultValues()
        ' Every table in ds is cleared and given one new blank row, not only the three seeded in
        ' Load.
        For Each tbl As DataTable In ds.Tables
            tbl.Clear()
            tbl.Rows.Add(tbl.NewRow)
        Next
    End Sub

    ''' <summary>
    ''' Takes on the printer model that a connection found.
    ''' </summary>
    Public Sub SetSTpPrinterModelSettings(ByVal strPrinterModel As String)
        strSelectedPrinterModel = strPrinterModel
        sstlPrtModel.Text = "Printer Model = " & strPrinterModel
        ' PrinterModelItems and PrinterModels are read by the same index, so PrinterModels needs
        ' at least as many entries. Only the item whose model equals strPrinterModel is checked,
        ' and all others are unchecked.
        For i As Integer = 0 To PrinterModelItems.Length - 1
            PrinterModelItems(i).Checked = PrinterModels(i) = strPrinterModel
        Next

        ' The speeds, in inches per second, that the models print, feed and reverse at.
        For Each ddlSpeed As ComboBox In New ComboBox() {ddlAdvPrinterSpeedPrintSpeed, ddlAdvPrinterSpeedFeedSpeed, ddlAdvPrinterSpeedReverseSpeed}
            ' Each speed list is filled only while empty, so repeated model changes never add the
            ' values 2 to 8 twice.
            If ddlSpeed.Items.Count = 0 Then ddlSpeed.Items.AddRange(New Object() {"2", "3", "4", "5", "6", "7", "8"})
        Next
    End Sub

#End Region

End Class
