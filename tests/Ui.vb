Imports System.Threading

' The program's forms live on one thread, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms on one message-loop thread, as the program does, and lets a test wait
''' for what that thread shows. An action that does not end in time (a message box, say) fails.
''' </summary>
Public Module Ui

    Private ctlInvoker As Control
    Private thdLoop As Thread

    ''' <summary>
    ''' Starts the thread's message loop, again when the program ended the last one.
    ''' </summary>
    Private Sub StartLoop()
        If thdLoop IsNot Nothing AndAlso thdLoop.IsAlive Then Exit Sub
        ' The README's registry setup step comes before the program's first start: Mono reads each
        ' registry key once a process, so a later step would not be seen.
        If thdLoop Is Nothing Then
            Using prcSetup As Process = Process.Start(New ProcessStartInfo("csharp", "stubs/registry/setup.cs") With {.WorkingDirectory = MenuStandIns.strRoot, .UseShellExecute = False})
                prcSetup.WaitForExit()
                Assert.Equal(0, prcSetup.ExitCode)
            End Using
        End If
        Dim ctl As Control = Nothing
        Dim ready As New ManualResetEvent(False)
        thdLoop = New Thread(Sub()
                                ctl = New Control
                                ctl.CreateControl()
                                ready.Set()
                                ' The loop goes on after the program ends (Application.Exit), as Mono's
                                ' asynchronous work (a download, say) reports back to this thread alone.
                                Do
                                    Application.Run()
                                Loop
                            End Sub)
        thdLoop.IsBackground = True
        thdLoop.SetApartmentState(ApartmentState.STA)
        thdLoop.Start()
        ready.WaitOne()
        ctlInvoker = ctl
    End Sub

    ''' <summary>
    ''' True once the program has ended: its forms are closed and, where Mono lets the loop end,
    ''' the message loop has ended too.
    ''' </summary>
    Public Function ProgramEnded() As Boolean
        Dim dtEnd As Date = Now.AddSeconds(10)
        Do
            If Not thdLoop.IsAlive Then Return True
            Dim ar As IAsyncResult = ctlInvoker.BeginInvoke(New Func(Of Boolean)(Function() Application.OpenForms.Count = 0))
            If ar.AsyncWaitHandle.WaitOne(1000) AndAlso CBool(ctlInvoker.EndInvoke(ar)) Then Return True
            Thread.Sleep(200)
        Loop While Now < dtEnd
        Return False
    End Function

    Public Function Run(Of T)(ByVal fn As Func(Of T), Optional ByVal intTimeOut As Integer = 30000) As T
        StartLoop()
        Dim ar As IAsyncResult = ctlInvoker.BeginInvoke(fn)
        Assert.True(ar.AsyncWaitHandle.WaitOne(intTimeOut), "The program did not finish in time; is a message box open?")
        Return CType(ctlInvoker.EndInvoke(ar), T)
    End Function

    ''' <summary>
    ''' Starts an action that opens a modal dialog, without waiting for it.
    ''' </summary>
    Public Sub Post(ByVal action As Action)
        StartLoop()
        ctlInvoker.BeginInvoke(action)
    End Sub

    Public Sub Run(ByVal action As Action)
        Run(Function()
                action()
                Return True
            End Function)
    End Sub

    ''' <summary>
    ''' Waits until the condition holds on the program's thread.
    ''' </summary>
    Public Sub WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal intTimeOut As Integer = 20000)
        Dim dtEnd As Date = Now.AddMilliseconds(intTimeOut)
        Do Until Run(condition)
            Assert.True(Now < dtEnd, "Timed out waiting for the program.")
            Thread.Sleep(100)
        Loop
    End Sub

    ''' <summary>
    ''' Waits for an open, visible form of the given type and returns it.
    ''' </summary>
    Public Function WaitForForm(Of TForm As Form)() As TForm
        Dim frm As TForm = Nothing
        WaitFor(Function()
                    frm = Application.OpenForms.OfType(Of TForm)().FirstOrDefault(Function(f) f.Visible)
                    Return frm IsNot Nothing
                End Function)
        Return frm
    End Function

    ''' <summary>
    ''' The main window, opened as a user opens it: splash, product selector, a model, Submit.
    ''' </summary>
    Public Function OpenMainWindow(Optional ByVal blNewStart As Boolean = False) As frmConfigUtil
        Dim frmMain As frmConfigUtil = Run(Function() Application.OpenForms.OfType(Of frmConfigUtil)().FirstOrDefault(Function(f) f.Visible))
        If frmMain IsNot Nothing AndAlso Not blNewStart Then Return frmMain
        If frmMain IsNot Nothing Then
            Run(Sub() frmMain.Close())
            Assert.True(ProgramEnded())
        End If
        Run(Sub() Call New splscrSTsplash().Show())
        Dim frmSelector As frmProductSelector = WaitForForm(Of frmProductSelector)()
        Run(Sub()
                Find(Of RadioButton)(frmSelector, "rbPerformanceSTp1120n").Checked = True
                Find(Of Button)(frmSelector, "btnSubmitSelection").PerformClick()
            End Sub)
        Return WaitForForm(Of frmConfigUtil)()
    End Function

    ''' <summary>
    ''' Connectivity > TCP/IP: opens the network dialog and returns it.
    ''' </summary>
    Public Function OpenNetworkDialog(ByVal frm As frmConfigUtil) As frmConnectNetwork
        Post(Sub() MenuItem(frm, "tsmiConnectivityTCPIP").PerformClick())
        Return WaitForForm(Of frmConnectNetwork)()
    End Function

    ''' <summary>
    ''' Tests the address in the dialog as its Test button does; returns the dialog's answer.
    ''' </summary>
    Public Function TestAddress(ByVal dlg As frmConnectNetwork, ByVal strIP As String) As String
        Return Run(Function()
                          Find(Of TextBox)(dlg, "txtIPAddress").Text = strIP
                          Find(Of Button)(dlg, "btnSendData").PerformClick()
                          Return Find(Of Label)(dlg, "lblTCPIPReturnedData").Text
                      End Function)
    End Function

    ''' <summary>
    ''' The main window, connected over TCP/IP to the stand-in printer.
    ''' </summary>
    Public Function ConnectedMainWindow() As frmConfigUtil
        Dim frm As frmConfigUtil = OpenMainWindow()
        If Run(Function() Find(Of Label)(frm, "lblConnectionStatus").Text = "Connected") Then Return frm
        Dim dlg As frmConnectNetwork = OpenNetworkDialog(frm)
        TestAddress(dlg, "127.0.0.1")
        Run(Sub() Find(Of Button)(dlg, "btnUpdate").PerformClick())
        Run(Sub() Find(Of Button)(frm, "btnConnectivity").PerformClick())
        Return frm
    End Function

    ''' <summary>
    ''' The connected main window, showing one panel of a page as the page's buttons do.
    ''' </summary>
    Public Function ShowPanel(ByVal strPageButton As String, ByVal strPanelButton As String) As frmConfigUtil
        Dim frm As frmConfigUtil = ConnectedMainWindow()
        Run(Sub()
                Find(Of Button)(frm, strPageButton).PerformClick()
                Find(Of Button)(frm, strPanelButton).PerformClick()
            End Sub)
        Return frm
    End Function

    Public Function MenuItem(ByVal frm As Form, ByVal strName As String) As ToolStripItem
        Return MenuItem(frm.MainMenuStrip.Items, strName)
    End Function

    Private Function MenuItem(ByVal items As ToolStripItemCollection, ByVal strName As String) As ToolStripItem
        For Each item As ToolStripItem In items
            If item.Name = strName Then Return item
            Dim menu As ToolStripMenuItem = TryCast(item, ToolStripMenuItem)
            Dim found As ToolStripItem = If(menu Is Nothing, Nothing, MenuItem(menu.DropDownItems, strName))
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Answers the message box that the program shows, by its button's caption.
    ''' </summary>
    Public Sub AnswerMessageBox(ByVal strButton As String)
        Dim btnAnswer As Button = Nothing
        WaitFor(Function()
                    ' Only a message box: the program's own dialogs have OK buttons too.
                    btnAnswer = Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType.Assembly Is GetType(Form).Assembly And f.Visible) _
                                .SelectMany(Function(f) f.Controls.OfType(Of Button)()) _
                                .FirstOrDefault(Function(b) b.Text.Replace("&", "") = strButton)
                    Return btnAnswer IsNot Nothing
                End Function)
        Run(Sub() btnAnswer.PerformClick())
    End Sub

    ''' <summary>
    ''' Answers Mono's open or save file dialog with a file's full path, by its button's caption.
    ''' </summary>
    Public Sub AnswerFileDialog(ByVal strPath As String, ByVal strButton As String)
        Dim cbFileName As ComboBox = Nothing
        WaitFor(Function()
                    cbFileName = Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType.Assembly Is GetType(Form).Assembly And f.Visible) _
                                 .SelectMany(Function(f) AllControls(f)).OfType(Of ComboBox).FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                    Return cbFileName IsNot Nothing
                End Function)
        Run(Sub()
                cbFileName.Text = strPath
                AllControls(cbFileName.FindForm).OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = strButton).PerformClick()
            End Sub)
    End Sub

    Private Function AllControls(ByVal ctlParent As Control) As IEnumerable(Of Control)
        Return ctlParent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    ''' <summary>
    ''' Puts the help stand-in where OpenHelpFile looks, as the start command does, and returns the
    ''' file where it records the pages asked for.
    ''' </summary>
    Public Function HelpLog() As String
        Dim strHelpDir As String = IO.Path.Combine(Application.StartupPath, "Help")
        IO.Directory.CreateDirectory(strHelpDir)
        IO.File.Copy(IO.Path.Combine(IO.Path.GetDirectoryName(GetType(Ui).Assembly.Location), "Help", "helpviewer"), IO.Path.Combine(strHelpDir, "helpviewer"), True)
        Dim strPages As String = IO.Path.GetTempFileName()
        Environment.SetEnvironmentVariable("PW_HELP_LOG", strPages)
        Return strPages
    End Function

    ''' <summary>
    ''' Clicks a control that has no PerformClick, such as a picture.
    ''' </summary>
    Public Sub Click(ByVal ctl As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ctl, {EventArgs.Empty})
    End Sub

    Public Function Find(Of TControl As Control)(ByVal frm As Form, ByVal strName As String) As TControl
        Return CType(frm.Controls.Find(strName, True)(0), TControl)
    End Function

End Module
