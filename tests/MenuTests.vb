Imports System.IO
Imports System.Net.Sockets
Imports System.Threading.Tasks

''' <summary>
''' The update server (stubs/update on 127.0.0.1:8089), as the README sets it up.
''' </summary>
Public Class MenuStandIns
    Implements IDisposable

    ''' <summary>
    ''' The folder four levels above the test assembly's folder; the update server runs from there,
    ''' and the tests read stubs/update below it.
    ''' </summary>
    Public Shared ReadOnly strRoot As String = Path.GetFullPath(Path.Combine(Path.GetDirectoryName(GetType(MenuStandIns).Assembly.Location), "..", "..", "..", ".."))
    Private ReadOnly prcUpdate As Process

    Public Sub New()
        ' UseShellExecute set to False makes WorkingDirectory the child's current folder, and the
        ' relative stubs/update path resolves against that folder.
        prcUpdate = Process.Start(New ProcessStartInfo("python3", "-m http.server --bind 127.0.0.1 8089 --directory stubs/update") With {.WorkingDirectory = strRoot, .UseShellExecute = False})
        Ui.WaitFor(Function()
                       Try
                           Using client As New TcpClient("127.0.0.1", 8089)
                           End Using
                           Return True
                       Catch ex As SocketException
                           Return False
                       End Try
                   End Function)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Kill and then WaitForExit, so the server process has ended by the time the fixture is
        ' disposed.
        prcUpdate.Kill()
        prcUpdate.WaitForExit()
    End Sub

End Class

''' <summary>
''' The File, Printer Model, Help and Utilities menus with their dialogs.
''' </summary>
Public Class MenuTests
    Implements IClassFixture(Of PrinterStandIn), IClassFixture(Of MenuStandIns)

    Private ReadOnly printer As PrinterStandIn

    ''' <summary>
    ''' xUnit builds both fixtures once for the class and passes them in; building standIns is what
    ''' starts the update server, and only the printer is kept.
    ''' </summary>
    Public Sub New(ByVal printer As PrinterStandIn, ByVal standIns As MenuStandIns)
        Me.printer = printer
    End Sub

    ''' <summary>
    ''' Clicks a menu item whose job shows a modal dialog, and answers the dialog meanwhile.
    ''' </summary>
    Private Shared Sub ClickAndAnswer(ByVal frm As Form, ByVal strItem As String, ByVal answer As Action)
        ClickAndAnswer(Sub() Ui.MenuItem(frm, strItem).PerformClick(), answer)
    End Sub

    ''' <summary>
    ''' The answer starts on the thread pool before the click, because the click does not return
    ''' while the modal dialog is open; tskAnswer.Wait then waits for the answer and throws any
    ''' failure it had.
    ''' </summary>
    Private Shared Sub ClickAndAnswer(ByVal click As Action, ByVal answer As Action)
        Dim tskAnswer As Task = Task.Run(answer)
        Ui.Run(click)
        tskAnswer.Wait()
    End Sub

    ''' <summary>
    ''' The Guid in "N" format gives 32 hex digits without hyphens, so each call returns a new name;
    ''' an empty extension gives a bare path that callers use as a folder.
    ''' </summary>
    Private Shared Function TempFile(ByVal strExtension As String) As String
        Return Path.Combine(Path.GetTempPath(), "pwtest-" & Guid.NewGuid().ToString("N") & strExtension)
    End Function

    <Fact>
    Public Sub SavedConfigurationIsOpenedAgainAndOtherFilesAreRefused()
        Dim frm As frmConfigUtil = Ui.ConnectedMainWindow()
        Dim strFile As String = TempFile(".stc")
        ' Fetched once inside Ui.Run and reused, with its Checked value read through Ui.Run.
        Dim rbTransparent As RadioButton = Ui.Run(Function() Ui.Find(Of RadioButton)(frm, "rbAdvPageFormatRasterModeTransparent"))
        Ui.Run(Sub() rbTransparent.Checked = True)
        ' Save writes the window's settings as NAME=VALUE; entries, so Transparent appears in the
        ' file as RASTERMODE=TRANSPARENT.
        ClickAndAnswer(frm, "tsmiFileSave", Sub() Ui.AnswerFileDialog(strFile, "Save"))
        Assert.Contains("RASTERMODE=TRANSPARENT;", File.ReadAllText(strFile))

        ' Opaque is chosen before the file is opened, so Transparent being checked afterwards
        ' proves the file was read.
        Ui.Run(Sub() Ui.Find(Of RadioButton)(frm, "rbAdvPageFormatRasterModeOpaque").Checked = True)
        ClickAndAnswer(frm, "tsmiFileOpen", Sub() Ui.AnswerFileDialog(strFile, "Open"))
        Assert.True(Ui.Run(Function() rbTransparent.Checked))

        Dim strOther As String = TempFile(".stc")
        ' A file that holds only one setting is refused with a message box answered OK, and the
        ' window keeps Transparent, so a refused file changes nothing.
        File.WriteAllText(strOther, "RASTERMODE=OPAQUE;")
        ClickAndAnswer(frm, "tsmiFileOpen", Sub()
                                                Ui.AnswerFileDialog(strOther, "Open")
                                                Ui.AnswerMessageBox("OK")
                                            End Sub)
        Assert.True(Ui.Run(Function() rbTransparent.Checked))
    End Sub

    <Fact>
    Public Sub ResetDefaultsReturnsTheSettingsToTheirDefaults()
        Dim frm As frmConfigUtil = Ui.ConnectedMainWindow()
        Ui.Run(Sub() Ui.Find(Of RadioButton)(frm, "rbAdvPageFormatRasterModeTransparent").Checked = True)
        ' Reset asks for confirmation; answering Yes brings raster mode back to Opaque, its
        ' default.
        ClickAndAnswer(frm, "tsmiFileResetDefaults", Sub() Ui.AnswerMessageBox("Yes"))
        Assert.True(Ui.Run(Function() Ui.Find(Of RadioButton)(frm, "rbAdvPageFormatRasterModeOpaque").Checked))
    End Sub

    <Fact>
    Public Sub PrinterModelItemsSwitchTheModel()
        Dim frm As frmConfigUtil = Ui.OpenMainWindow()
        Ui.Run(Sub()
                   Dim tsmiModel7 As ToolStripMenuItem = CType(Ui.MenuItem(frm, "tsmiPrinterModelPrinter7"), ToolStripMenuItem)
                   Dim tsmiModel3 As ToolStripMenuItem = CType(Ui.MenuItem(frm, "tsmiPrinterModelPrinter3"), ToolStripMenuItem)
                   ' Each model item sets strSelectedPrinterModel, Printer7 giving H8308p and
                   ' Printer3 giving p1120n, and only the item clicked last stays checked.
                   tsmiModel7.PerformClick()
                   Assert.Equal("H8308p", frm.strSelectedPrinterModel)
                   Assert.True(tsmiModel7.Checked)
                   Assert.False(tsmiModel3.Checked)
                   tsmiModel3.PerformClick()
                   Assert.Equal("p1120n", frm.strSelectedPrinterModel)
                   Assert.True(tsmiModel3.Checked)
                   Assert.False(tsmiModel7.Checked)
               End Sub)
    End Sub

    <Fact>
    Public Sub ModelMediaAndResetDefaultsAreSentAndSaved()
        Dim frm As frmConfigUtil = Ui.ConnectedMainWindow()
        ' The printer's sensor is set to AUTO and read in, so the assertions can show that the
        ' model switch replaces it with Gap and enables the sensor list.
        printer.SetValue("PAPERSENSOR", "AUTO")
        Ui.Run(Sub()
                   Ui.MenuItem(frm, "tsmiFileGetPrinterValues").PerformClick()
                   Ui.Find(Of RadioButton)(frm, "rbAdvPageFormatRasterModeTransparent").Checked = True
                   Ui.Find(Of CheckBox)(frm, "chkBasicPrinterCutter").Checked = True
                   ' Switching to the Printer6 model discards the Transparent and cutter choices
                   ' just made.
                   Ui.MenuItem(frm, "tsmiPrinterModelPrinter6").PerformClick()
                   ' The window shows the model's defaults that are sent.
                   Assert.True(Ui.Find(Of RadioButton)(frm, "rbAdvPageFormatRasterModeOpaque").Checked)
                   Assert.False(Ui.Find(Of CheckBox)(frm, "chkBasicPrinterCutter").Checked)
                   Dim ddlSensor As ComboBox = Ui.Find(Of ComboBox)(frm, "ddlBasicPrintMediaPaperSensorType")
                   Assert.Equal("Gap", ddlSensor.SelectedItem)
                   Assert.True(ddlSensor.Enabled)
                   Ui.MenuItem(frm, "tsmiSendToPrinter").PerformClick()
               End Sub)
        ' Model defaults that are not among the controls checked above are sent too: MEDIATYPE,
        ' RIBBONTYPE and RIBBONMODE, with the last two next to each other.
        Dim strVariables As String = printer.Query("VARIABLES")
        Assert.Contains("RASTERMODE=OPAQUE;", strVariables)
        Assert.Contains("CUTTER=OFF;", strVariables)
        Assert.Contains("PAPERSENSOR=GAP;", strVariables)
        Assert.Contains("MEDIATYPE=DIRECTTHERMALPAPER;", strVariables)
        Assert.Contains("RIBBONTYPE=WAX;RIBBONMODE=DIRECTTHERMAL;", strVariables)
        Dim strFile As String = TempFile(".stc")
        ClickAndAnswer(frm, "tsmiFileResetDefaults", Sub() Ui.AnswerMessageBox("Yes"))
        ClickAndAnswer(frm, "tsmiFileSave", Sub() Ui.AnswerFileDialog(strFile, "Save"))
        ' The heading and a line for each of the window's 115 settings.
        Assert.Equal(116, File.ReadAllLines(strFile).Length)
        ' Switches back to the Printer3 model, p1120n, after the file is saved.
        Ui.Run(Sub() Ui.MenuItem(frm, "tsmiPrinterModelPrinter3").PerformClick())
    End Sub

    <Fact>
    Public Sub ExitEndsTheProgram()
        Dim frm As frmConfigUtil = Ui.ConnectedMainWindow()
        Ui.Run(Sub() Ui.MenuItem(frm, "tsmiFileExit").PerformClick())
        Assert.True(Ui.ProgramEnded())
    End Sub

    <Fact>
    Public Sub HelpTopicsOpenTheContents()
        ' The help log file is obtained before the window opens and is polled until it records the
        ' contents page.
        Dim strPages As String = Ui.HelpLog()
        Dim frm As frmConfigUtil = Ui.OpenMainWindow()
        Ui.Run(Sub() Ui.MenuItem(frm, "tsmiHelpHelpTopics").PerformClick())
        Ui.WaitFor(Function() File.ReadAllText(strPages).Contains("page htmfiles/Contents.htm"))
    End Sub

    <Fact>
    Public Sub LogViewerShowsTheLogAndMailsIt()
        ' An empty extension makes this a new path for the outbox, which is set in the environment
        ' before the main window opens.
        Dim strOutbox As String = TempFile("")
        Environment.SetEnvironmentVariable("PW_OUTBOX", strOutbox)
        Dim frm As frmConfigUtil = Ui.OpenMainWindow()
        Ui.Run(Sub() Ui.MenuItem(frm, "tsmiHelpViewLogFile").PerformClick())
        Dim frmLog As frmViewLogFile = Ui.WaitForForm(Of frmViewLogFile)()
        Ui.Run(Sub()
                   Assert.Contains("Configuration Utility Started", Ui.Find(Of RichTextBox)(frmLog, "rtbViewLogFile").Text)
                   Ui.Find(Of Button)(frmLog, "btnEmailLogFile").PerformClick()
                   Ui.Find(Of Button)(frmLog, "btnClose").PerformClick()
               End Sub)
        ' Exactly one ConfigUtil.log must appear anywhere under the outbox after Email is clicked.
        Assert.Single(Directory.GetFiles(strOutbox, "ConfigUtil.log", SearchOption.AllDirectories))
    End Sub

    ''' <summary>
    ''' Help > Check For Updates, showing the update that the update stand-in offers.
    ''' </summary>
    Private Shared Function UpdateAvailable() As frmAppUpdate
        ' Opens a new main window and waits for the form that Check For Updates opens; the form is
        ' returned with its update panel forced visible.
        Dim frm As frmConfigUtil = Ui.OpenMainWindow()
        Ui.Run(Sub() Ui.MenuItem(frm, "tsmiHelpCheckForUpdates").PerformClick())
        Dim frmUpdate As frmAppUpdate = Ui.WaitForForm(Of frmAppUpdate)()
        Ui.Run(Sub()
                   ' 1.1.0 is the version offered by the files under stubs/update.
                   Assert.Equal("1.1.0", Ui.Find(Of Label)(frmUpdate, "lblNewVersionData").Text)
                   ' Application.ProductVersion is the test runner's here ("2.9.3+..."), which the
                   ' form cannot compare; the program's own (1.0.0) is older than 1.1.0.
                   Ui.Find(Of Panel)(frmUpdate, "PanelNoConnection").Visible = False
                   Ui.Find(Of Panel)(frmUpdate, "PanelUpdateAvailable").Visible = True
               End Sub)
        Return frmUpdate
    End Function

    <Fact>
    Public Sub CheckForUpdatesReportsTheNewerVersionAndDownloadsIt()
        ' A new folder for the download, which is set as the folder browser's SelectedPath before
        ' Download is clicked.
        Dim strFolder As String = TempFile("")
        Directory.CreateDirectory(strFolder)
        Dim frmUpdate As frmAppUpdate = UpdateAvailable()
        Dim btnDownload As Button = Ui.Run(Function()
                                               frmUpdate.fbdAppUpdate.SelectedPath = strFolder
                                               Return Ui.Find(Of Button)(frmUpdate, "btnDownload")
                                           End Function)
        Try
            ' OK closes the message box that the Download click raises; the downloaded file must
            ' then equal the server's ConfigUtilSetup.exe byte for byte.
            ClickAndAnswer(Sub() btnDownload.PerformClick(), Sub() Ui.AnswerMessageBox("OK"))
            Dim bDownload As Byte() = File.ReadAllBytes(Path.Combine(MenuStandIns.strRoot, "stubs", "update", "ConfigUtilSetup.exe"))
            Dim strDownloaded As String = Path.Combine(strFolder, "ConfigUtilSetup.exe")
            ' Cancel is enabled again once the download has ended.
            Ui.WaitFor(Function() Ui.Find(Of Button)(frmUpdate, "btnCancel").Enabled)
            Assert.Equal(bDownload, File.ReadAllBytes(strDownloaded))
        Finally
            ' Closed in Finally, so a failed assertion does not leave the form open for later
            ' tests.
            Ui.Run(Sub() frmUpdate.Close())
        End Try
    End Sub

    <Fact>
    Public Sub UpdateStartsTheSetupAndEndsTheProgram()
        ' The setup stand-in records its start beside the download, in the temp folder.
        Dim strStarted As String = Path.Combine(Path.GetTempPath(), "started.txt")
        ' Deleted first, so a file left by an earlier run cannot satisfy the wait below.
        File.Delete(strStarted)
        Dim frmUpdate As frmAppUpdate = UpdateAvailable()
        ' Yes confirms the update; the test then waits until "started" is written and checks that
        ' the program has ended.
        ClickAndAnswer(Sub() Ui.Find(Of Button)(frmUpdate, "btnUpdate").PerformClick(), Sub() Ui.AnswerMessageBox("Yes"))
        Ui.WaitFor(Function() File.Exists(strStarted) AndAlso File.ReadAllText(strStarted).Contains("started"))
        Assert.True(Ui.ProgramEnded())
    End Sub

    <Fact>
    Public Sub AboutShowsTheVersionAndPartNumber()
        Dim frm As frmConfigUtil = Ui.OpenMainWindow()
        Dim strAbout As String = Nothing
        ' The About box is found among Application.OpenForms by its title and polled for, since it
        ' opens after the click; its label text is read before OK closes it.
        ClickAndAnswer(frm, "tsmiHelpAbout", Sub()
                                                 Dim frmAbout As Form = Nothing
                                                 Ui.WaitFor(Function()
                                                                frmAbout = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Text = "About Configuration Utility")
                                                                Return frmAbout IsNot Nothing
                                                            End Function)
                                                 strAbout = Ui.Run(Function() frmAbout.Controls("lblAbout").Text)
                                                 Ui.AnswerMessageBox("OK")
                                             End Sub)
        ' strAbout is set on the answer task, and ClickAndAnswer has already waited for that task,
        ' so the value is filled in here.
        Assert.Contains("Version " & Application.ProductVersion, strAbout)
        Assert.Contains("PW-CU-100", strAbout)
    End Sub

    Private Shared Function OpenFontDownload() As frmFontDownload
        Dim frm As frmConfigUtil = Ui.ConnectedMainWindow()
        Ui.Run(Sub() Ui.MenuItem(frm, "tsmiUtilitiesFontDownload").PerformClick())
        Return Ui.WaitForForm(Of frmFontDownload)()
    End Function

    <Fact>
    Public Sub FontIsDownloadedToThePrinterAndDeleted()
        Dim frmFonts As frmFontDownload = OpenFontDownload()
        Ui.Run(Sub()
                   ' Built-in fonts are listed as a number and a name, as in "0 - Courier".
                   Assert.Contains("0 - Courier", Ui.Find(Of ComboBox)(frmFonts, "ddlCurrentPrinterFonts").Items.Cast(Of String))
                   Ui.Find(Of ComboBox)(frmFonts, "ddlFontList").SelectedItem = "DejaVuSans (TrueType)"
                   Ui.Find(Of TextBox)(frmFonts, "txtTypefaceID").Text = "0123"
               End Sub)
        ' Yes confirms the download; the printer lists the font as name=ID.ttf with the ID kept as
        ' typed, leading zero included, and the downloaded list selects "DejaVuSans (0123)".
        ClickAndAnswer(Sub() Ui.Find(Of Button)(frmFonts, "btnDownloadFont").PerformClick(), Sub() Ui.AnswerMessageBox("Yes"))
        Assert.Contains("DejaVuSans=0123.ttf;", printer.Query("FONTFILES"))
        Assert.Equal("DejaVuSans (0123)", Ui.Run(Function() Ui.Find(Of ComboBox)(frmFonts, "ddlCurrentDownloadedFonts").SelectedItem))

        ' Deleting, confirmed with Yes, removes the entry from FONTFILES.
        ClickAndAnswer(Sub() Ui.Find(Of Button)(frmFonts, "btnDeleteCurrentDownloadedFont").PerformClick(), Sub() Ui.AnswerMessageBox("Yes"))
        Assert.DoesNotContain("DejaVuSans=0123.ttf", printer.Query("FONTFILES"))
        Ui.Run(Sub() frmFonts.Close())
    End Sub

    <Fact>
    Public Sub IndividualFontChosenInTheDialogIsDownloaded()
        Dim frmFonts As frmFontDownload = OpenFontDownload()
        ' Tab 1 picks a single font file through the open dialog answered below.
        Ui.Run(Sub() Ui.Find(Of TabControl)(frmFonts, "tcSelectFont").SelectedIndex = 1)
        ClickAndAnswer(Sub() Ui.Find(Of Button)(frmFonts, "btnSelectFont").PerformClick(),
                       Sub() Ui.AnswerFileDialog("/var/lib/pwseries/C:/DejaVuSerif-Italic.ttf", "Open"))
        Ui.Run(Sub() Ui.Find(Of TextBox)(frmFonts, "txtTypefaceID").Text = "124")
        ClickAndAnswer(Sub() Ui.Find(Of Button)(frmFonts, "btnDownloadFont").PerformClick(), Sub() Ui.AnswerMessageBox("Yes"))
        ' The entry is named DejaVuSerif, not by the file's full base name DejaVuSerif-Italic.
        Assert.Contains("DejaVuSerif=124.ttf;", printer.Query("FONTFILES"))
        Ui.Run(Sub() frmFonts.Close())
        ' The form is closed, so the font is deleted with a PJL FSDELETE sent straight to the
        ' printer, which removes this entry from FONTFILES before other tests run.
        printer.Exchange("@PJL FSDELETE TYPE=5 NAME=""0:DejaVuSerif=124.ttf""")
    End Sub

    <Fact>
    Public Sub PingTestAnswersForTheLoopbackAddress()
        Dim frm As frmConfigUtil = Ui.OpenMainWindow()
        Ui.Run(Sub() Ui.MenuItem(frm, "tsmiUtilitiesPingTest").PerformClick())
        Dim frmPing As frmPingTest = Ui.WaitForForm(Of frmPingTest)()
        Dim strReply As String = Ui.Run(Function()
                                            Ui.Find(Of TextBox)(frmPing, "txtIPAddress").Text = "127.0.0.1"
                                            Ui.Find(Of Button)(frmPing, "btnPingSingle").PerformClick()
                                            Dim strText As String = Ui.Find(Of TextBox)(frmPing, "txtPingReply").Text
                                            frmPing.Close()
                                            Return strText
                                        End Function)
        Assert.Contains("Status: Success", strReply)
    End Sub

    <Fact>
    Public Sub PrintedFileReachesThePrinter()
        Dim strFile As String = TempFile(".prn")
        Dim strMark As String = Guid.NewGuid().ToString("N")
        ' The file is a PJL job whose COMMENT carries a unique mark, so its job file can be told
        ' apart from the jobs of other tests.
        File.WriteAllText(strFile, ChrW(27) & "%-12345X@PJL" & vbCrLf & "@PJL COMMENT " & strMark & vbCrLf & ChrW(27) & "%-12345X")
        Dim frm As frmConfigUtil = Ui.ConnectedMainWindow()
        Ui.Run(Sub() Ui.MenuItem(frm, "tsmiUtilitiesPrintFile").PerformClick())
        Dim frmPrint As frmPrintFile = Ui.WaitForForm(Of frmPrintFile)()
        Dim strEmptyFile As String = TempFile(".prn")
        ' An empty file is chosen first and its size must read "0 B"; the real file is then chosen
        ' in its place.
        File.WriteAllText(strEmptyFile, "")
        ClickAndAnswer(Sub() Ui.Find(Of Button)(frmPrint, "btnSelectFile").PerformClick(), Sub() Ui.AnswerFileDialog(strEmptyFile, "Open"))
        Assert.Equal("0 B", Ui.Run(Function() Ui.Find(Of Label)(frmPrint, "lblFileSizeData").Text))
        ClickAndAnswer(Sub() Ui.Find(Of Button)(frmPrint, "btnSelectFile").PerformClick(), Sub() Ui.AnswerFileDialog(strFile, "Open"))
        Ui.Run(Sub()
                   Ui.Find(Of Button)(frmPrint, "btnSendToPrinter").PerformClick()
                   frmPrint.Close()
               End Sub)
        ' The send is checked by polling the printer's job folder for a file that holds the mark.
        Ui.WaitFor(Function() Directory.GetFiles(printer.strJobs).Any(Function(f) File.ReadAllText(f).Contains(strMark)))
    End Sub

    <Fact>
    Public Sub UpgradeUtilityIsOfferedAndStarted()
        Dim strStarted As String = TempFile(".txt")
        ' The log path is set in the environment before the window starts; the menu item must be
        ' Available, and after the click the test waits for that file to contain "started".
        Environment.SetEnvironmentVariable("PW_UPGRADE_LOG", strStarted)
        ' A new start reads the registry that the setup step wrote.
        Dim frm As frmConfigUtil = Ui.OpenMainWindow(blNewStart:=True)
        Ui.Run(Sub()
                   Dim tsmiUpgrade As ToolStripItem = Ui.MenuItem(frm, "tsmiUtilitiesSTPrinterUpgradeUtility")
                   Assert.True(tsmiUpgrade.Available)
                   tsmiUpgrade.PerformClick()
               End Sub)
        Ui.WaitFor(Function() File.Exists(strStarted) AndAlso File.ReadAllText(strStarted).Contains("started"))
    End Sub

End Class
