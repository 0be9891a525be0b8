''' <summary>
''' Drives Main's connect button and tool menu items against a fresh LogStore for each test,
''' answering every modal prompt through a LogStore.Answer timer armed before the click that opens
''' it. The constructor puts the stubs folder first on PATH and points STUB_LOG at a file inside the
''' store's folder, so commands the tools start are looked up there first. Reported reads back the
''' command lines written to that file. xUnit builds a new instance per test and disposes it
''' afterwards, which deletes that folder together with the log file.
''' </summary>
Public Class ToolsTests
    Implements IDisposable

    ''' <summary>
    ''' Initializers run in declaration order, so stubLog can already use store.Folder.
    ''' </summary>
    Private ReadOnly store As New LogStore()
    Private ReadOnly stubLog As String = Path.Combine(store.Folder, "stub.log")

    Public Sub New()
        ' Four levels up from the test output folder; the path is made absolute so the StartsWith
        ' check below compares like with like.
        Dim stubs = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs"))
        ' The process environment outlives each test instance, so the prefix is added only once
        ' instead of piling up.
        If Not Environment.GetEnvironmentVariable("PATH").StartsWith(stubs) Then
            Environment.SetEnvironmentVariable("PATH", stubs & Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        End If
        Environment.SetEnvironmentVariable("STUB_LOG", stubLog)
    End Sub

    ' Answers the program's next InputBox with text, and the window that opens after it with answerNext.
    Private Shared Sub Type(ByVal text As String, Optional ByVal answerNext As Action(Of Form) = Nothing)
        LogStore.Answer(Sub(dialog)
                            ' Single throws unless the prompt holds exactly one TextBox.
                            dialog.Controls.OfType(Of TextBox)().Single().Text = text
                            ' The next answer is armed before OK is clicked, so its timer is
                            ' already running when the following window's modal loop starts.
                            If answerNext IsNot Nothing Then LogStore.Answer(answerNext)
                            dialog.AcceptButton.PerformClick()
                        End Sub)
    End Sub

    ' Waits for the stand-ins to report count command lines, in the order they arrive.
    Private Function Reported(ByVal count As Integer) As String()
        ' After twenty seconds whatever lines exist are returned, and the caller's assertion then
        ' reports the shortfall.
        Dim deadline = DateTime.Now.AddSeconds(20)
        Do
            ' A log file that doesn't exist yet counts as no lines.
            Dim lines = If(File.Exists(stubLog), File.ReadAllLines(stubLog), New String() {})
            If lines.Length >= count OrElse DateTime.Now > deadline Then Return lines
            Threading.Thread.Sleep(50)
        Loop
    End Function

    <Fact>
    Public Sub ConnectToRemotePcLoadsTheTypedNameOrTheLocalMachine()
        ' Armed before the click, because the click blocks inside the modal InputBox until the
        ' timer's tick answers it.
        Type("OTHERPC")
        store.Form.btnconnect.PerformClick()
        Assert.Equal("Viewing logs on:  OTHERPC", store.Form.lblpc.Text)
        ' The store's two logs are still listed under the typed name.
        Assert.Equal(2, store.Form.twlogs.Nodes(0).Nodes.Count)

        ' An empty answer must fall back to this machine's name.
        Type("")
        store.Form.btnconnect.PerformClick()
        Assert.Equal("Viewing logs on:  " & Environment.MachineName, store.Form.lblpc.Text)
    End Sub

    <Fact>
    Public Sub AnInvalidPcNameIsReportedAndLaterLogsOpenLocally()
        Type("OTHERPC")
        store.Form.btnconnect.PerformClick()
        Dim caption As String = Nothing
        ' A name of only spaces must bring up a window captioned Error:; the handler records that
        ' caption and closes the window.
        Type("   ", Sub(message)
                         caption = message.Text
                         message.Close()
                     End Sub)
        store.Form.btnconnect.PerformClick()
        Assert.Equal("Error:", caption)
        Assert.Equal("Viewing logs on:  " & Environment.MachineName, store.Form.lblpc.Text)

        store.Form.twlogs.SelectedNode = store.LogNode("Alpha")
        ' thelogs is private, so reflection reads it to find the machine the selected log was
        ' opened on.
        Dim thelogs = CType(GetType(Main).GetField("thelogs", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(store.Form), EventLog)
        Assert.Equal(Environment.MachineName, thelogs.MachineName)
    End Sub

    <Fact>
    Public Sub CheckDiskRunsChkdskOnlyForOneDriveLetter()
        ' A two-letter answer must start nothing, so only the later single letter D produces
        ' lines.
        Type("DD")
        store.Form.CheckDiskToolStripMenuItem.PerformClick()
        Type("D")
        store.Form.CheckDiskToolStripMenuItem.PerformClick()
        ' One accepted letter yields two lines, the cmd /c one first in arrival order.
        Assert.Equal({"cmd /c chkdsk D:", "chkdsk D:"}, Reported(2))
    End Sub

    <Fact>
    Public Sub TheOtherToolsReachTheirStandIns()
        store.Form.MemoryDiagnosticsToolStripMenuItem.PerformClick()
        store.Form.PerformanceMonitorToolStripMenuItem.PerformClick()
        store.Form.ProblemStepsRecorderToolStripMenuItem.PerformClick()
        store.Form.SystemFileCheckerSFCScanNowToolStripMenuItem.PerformClick()
        ' Processes report in no fixed order, so lines are sorted ordinally; four items give five
        ' lines, one item starting two commands.
        Assert.Equal({"MdSched.exe", "cmd /c sfc /scannow", "perfmon.msc", "psr", "sfc /scannow"}, Reported(5).OrderBy(Function(l) l, StringComparer.Ordinal))
    End Sub

    <Fact>
    Public Sub ExitClosesTheProgram()
        Dim reason As CloseReason
        AddHandler store.Form.FormClosing, Sub(sender, e) reason = e.CloseReason
        ' The click comes from a timer so that it runs inside Application.Run's message loop.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   store.Form.ExitToolStripMenuItem.PerformClick()
                                   ' If exit left the form open, closing it lets Application.Run
                                   ' return, so the assertions fail instead of the test hanging.
                                   If Not store.Form.IsDisposed Then store.Form.Close()
                               End Sub
        timer.Start()
        Application.Run(store.Form)
        ' ApplicationExitCall is the reason FormClosing reports when Application.Exit closes the
        ' form.
        Assert.Equal(CloseReason.ApplicationExitCall, reason)
        Assert.True(store.Form.IsDisposed)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        store.Dispose()
    End Sub
End Class
