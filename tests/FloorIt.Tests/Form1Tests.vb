' WinForms under Mono wants one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives Form1 as the program builds it. The tool stand-in (stubs/tools) logs each call to the
''' file named by FLOORIT_TOOL_LOG, which each test points at a file of its own.
''' </summary>
Public Class Form1Tests
    ''' <summary>
    ''' The tool commands in the order a full chain must log them: the standard chains should log
    ''' the first four or all five, and the reboot and shutdown chains all five plus their own
    ''' trailing commands.
    ''' </summary>
    Private Shared ReadOnly Five As String() = {"InstantSweep.exe", "cleanmgr.exe /sagerun:1", "CCleaner.exe /AUTO", "CleanUp.exe /autorun", "JkDefrag.exe -q"}
    ''' <summary>
    ''' GetTempFileName creates the file empty, so a test that starts no tool reads no lines rather
    ''' than finding no file.
    ''' </summary>
    Private ReadOnly Log As String = Path.GetTempFileName()

    Public Sub New()
        ' xUnit builds a new instance for every test, so the variable is repointed before each
        ' one; because the variable is process-wide, this only holds while tests run one at a
        ' time.
        Environment.SetEnvironmentVariable("FLOORIT_TOOL_LOG", Log)
    End Sub

    Private Shared Function Shown() As FloorIt.Form1
        Dim form As New FloorIt.Form1()
        form.Show()
        ' Pumps the messages that showing the window queued, so the form is settled before a test
        ' reads it.
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' The form's progress and status updates arrive through this thread's message queue, so the
    ''' loop pumps it every 10 ms instead of only sleeping.
    ''' </summary>
    Private Shared Sub WaitFor(ByVal done As Func(Of Boolean))
        Dim deadline = DateTime.Now.AddSeconds(30)
        While Not done() AndAlso DateTime.Now < deadline
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        ' Checked once more after the loop, so a condition still false after 30 seconds fails the
        ' test instead of returning quietly.
        Assert.True(done())
    End Sub

    <Fact>
    Public Sub WindowBuildsWithItsControlsPictureAndIcon()
        Dim form = Shown()
        Assert.Equal("FloorIt", form.Text)
        ' A bare Form reports the shared default icon, so a different instance shows that the form
        ' set an icon of its own.
        Assert.NotSame(New Form().Icon, form.Icon)
        Assert.NotNull(form.PictureBox1.Image)
        Assert.Equal({"""Standard"" maintenance", """Reboot"" maintenance", """Shutdown"" maintenance"},
                     {form.StayOnMaintenance.Text, form.RebootMaintenance.Text, form.ShutdownMaintenance.Text})
        ' Each maintenance group holds exactly two controls.
        Assert.All({form.StayOnMaintenance, form.RebootMaintenance, form.ShutdownMaintenance}, Sub(g) Assert.Equal(2, g.Controls.Count))
        Assert.Equal("FloorIt is currently awaiting your selection...", form.ProgressInfo.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub LoadHandsThePlayerAPlaylistOfFlooritWav()
        Dim form = Shown()
        Assert.Equal(1, form.SoundPlayer.currentPlaylist.count)
        Assert.Equal("floorit.wav", form.SoundPlayer.currentPlaylist.Item(0).sourceURL)
        form.Close()
    End Sub

    <Theory>
    <InlineData("RegistryOptimizationQuestion", "requires a computer reboot")>
    <InlineData("MaintenanceSpeedQuestion", "when you last ran maintenance")>
    <InlineData("MaintenanceTypeQuestion", "run a weekly 'Cleanup + Defrag'")>
    Public Sub EachQuestionLinkAnswersInItsOwnBox(ByVal link As String, ByVal answer As String)
        Dim form = Shown()
        Dim label = CType(form.Controls(link), LinkLabel)
        Dim shownText As String = Nothing
        ' The box is modal: a timer on this thread finds it, reads it and closes it.
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick,
            Sub()
                Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Text = "Answer")
                If box Is Nothing Then Return
                closer.Stop()
                ' Reads every private instance field of the box and joins the strings with "|", so
                ' the message is found whichever field holds it; fields that are not strings give
                ' null, which String.Join writes as empty.
                shownText = String.Join("|", box.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).Select(Function(f) TryCast(f.GetValue(box), String)))
                box.Close()
            End Sub
        closer.Start()
        ' Raises LinkClicked through the protected method as a real click would; the modal box
        ' blocks this call until the timer closes it, so shownText is filled before the assert.
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(label, {New LinkLabelLinkClickedEventArgs(label.Links(0))})
        Assert.Contains(answer, shownText)
        form.Close()
    End Sub

    <Theory>
    <InlineData("CleaningButton", 4, "Cleanup operation complete. You can close FloorIt now.")>
    <InlineData("CleaningDefragButton", 5, "Cleanup and defragment complete. You can close FloorIt now.")>
    Public Sub StandardChainRunsItsToolsInOrderAndFillsTheBar(ByVal button As String, ByVal tools As Integer, ByVal status As String)
        Dim form = Shown()
        ' Searches nested containers, since these buttons are not looked up among the form's
        ' direct children the way the link labels are.
        CType(form.Controls.Find(button, True)(0), Button).PerformClick()
        ' Checked before any waiting, while the chain is still running.
        Assert.False(form.CleaningDefragOptimizeShutdown.Enabled)
        WaitFor(Function() form.ProgressInfo.Text = status)
        ' For CleaningButton with 4 the log must read InstantSweep, cleanmgr, CCleaner and CleanUp
        ' in that order, and nothing from JkDefrag.
        Assert.Equal(Five.Take(tools), File.ReadAllLines(Log))
        Assert.Equal(100, form.Progress.Value)
        form.Close()
    End Sub

    <Theory>
    <InlineData("CleaningDefragReboot", "shutdown.exe -r -t 00")>
    <InlineData("CleaningDefragOptimizeReboot", "NTREGOPT.exe silent -noprogress", "shutdown.exe -r -t 00")>
    <InlineData("CleaningDefragShutdown", "shutdown.exe -s -t 00")>
    <InlineData("CleaningDefragOptimizeShutdown", "NTREGOPT.exe silent -noprogress", "shutdown.exe -s -t 00")>
    Public Sub RebootAndShutdownChainsEndWithShutdownAndClose(ByVal button As String, ByVal ParamArray last As String())
        Dim form = Shown()
        CType(form.Controls.Find(button, True)(0), Button).PerformClick()
        ' For CleaningDefragOptimizeReboot this is seven lines: the five tools, then NTREGOPT,
        ' then the reboot command.
        Dim expected = Five.Concat(last).ToArray()
        ' These chains close the form themselves, so the test waits for disposal and for the full
        ' log instead of closing it.
        WaitFor(Function() form.IsDisposed AndAlso File.ReadAllLines(Log).Length = expected.Length)
        Assert.Equal(expected, File.ReadAllLines(Log))
    End Sub

    <Fact>
    Public Sub SixReportsTakeAnOptimizeChainsBarTo100()
        Dim form = Shown()
        For i = 1 To 6
            ' Each report passes 0, so the bar reaching 100 after six reports comes from the form
            ' stepping it, not from the reported percentage.
            form.CleaningDefragOptimizeRebootWorker.ReportProgress(0)
        Next
        Assert.Equal(100, form.Progress.Value)
        form.Close()
    End Sub

    <Fact>
    Public Sub ToolThatCannotBeStartedIsSkippedAndTheChainGoesOn()
        ' Off PATH, every bare-named tool is missing; only CCleaner, by its fixed path, is found.
        Dim path = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", "/usr/bin:/bin")
        Try
            Dim form = Shown()
            form.CleaningButton.PerformClick()
            WaitFor(Function() form.ProgressInfo.Text = "Cleanup operation complete. You can close FloorIt now.")
            ' Only the command CCleaner logs under its fixed path is expected; the other tools
            ' fail to start without stopping the chain, which still finishes and fills the bar.
            Assert.Equal({"CCleaner.exe /AUTO"}, File.ReadAllLines(Log))
            Assert.Equal(100, form.Progress.Value)
            form.Close()
        Finally
            ' Restored in Finally because PATH is process-wide and later tests need the tools to
            ' be found.
            Environment.SetEnvironmentVariable("PATH", path)
        End Try
    End Sub
End Class
