''' <summary>
''' Runs a chain of external disk-cleaning, defragmenting and registry tools from one form, with six
''' buttons that each pick a longer or shorter chain, some ending in a restart or shutdown. Each
''' button's Click handler disables all six buttons and starts its own BackgroundWorker. That
''' worker's DoWork starts the tools one at a time, waiting for each to exit before it reports
''' progress, and its ProgressChanged and RunWorkerCompleted handlers update the Progress bar and
''' the ProgressInfo label. All workers share the Proc field and the Progress bar, and since nothing
''' here re-enables the buttons, one maintenance run is possible per launch. Form1_Load prepares a
''' one-item playlist in the SoundPlayer media control, and three link labels show fixed help text.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Holds the one-item playlist built in Form1_Load; it stays Nothing if the player fails to
    ''' create it.
    ''' </summary>
    Private Playlist As WMPLib.IWMPPlaylist = Nothing
    Private mediaPlaylist As WMPLib.IWMPPlaylist
    ''' <summary>
    ''' The external tool started most recently, shared by all six workers; each DoWork step
    ''' reassigns it and then blocks on it with WaitForExit. Only one worker can use it at a time
    ''' because every Click handler first disables all six start buttons.
    ''' </summary>
    Private Proc As Process
    'BACKGROUND CLEAN
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With On Error Resume Next, a failure to create the playlist or load floorit.wav skips
        ' that statement and the form still loads; if newPlaylist fails, Playlist stays Nothing
        ' and the next two statements fail and are skipped as well.
        On Error Resume Next
        Playlist = SoundPlayer.newPlaylist("myPlayList", "")
        Playlist.appendItem(SoundPlayer.newMedia("floorit.wav"))
        SoundPlayer.currentPlaylist = Playlist
    End Sub
    Private Sub CleaningButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CleaningButton.Click
        ' These status texts are set one after another on the UI thread with no repaint between
        ' them, so normally only the last text assigned in this handler is seen.
        ProgressInfo.Text = "Disabling menu buttons..."
        ' All six start buttons are disabled, not just this one, because RunWorkerAsync throws if
        ' its worker is already busy and all workers share Proc and the Progress bar; no code in
        ' this form enables them again.
        CleaningButton.Enabled = False
        CleaningDefragButton.Enabled = False
        CleaningDefragReboot.Enabled = False
        CleaningDefragOptimizeReboot.Enabled = False
        CleaningDefragShutdown.Enabled = False
        CleaningDefragOptimizeShutdown.Enabled = False
        ProgressInfo.Text = "Menu buttons disabled"
        ProgressInfo.Text = "Starting multi-threading..."
        ' RunWorkerAsync returns at once; CleaningWorker_DoWork then runs on a thread-pool thread
        ' while this handler finishes.
        CleaningWorker.RunWorkerAsync()
        ProgressInfo.Text = "Multi-threading started. Beginning maintenance."
        ProgressInfo.Text = "Cleaning in progress, please wait..."
    End Sub
    'THREADED CLEANING
    Private Sub CleaningWorker_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles CleaningWorker.DoWork
        ' On Error Resume Next keeps the chain going when a step fails. If a tool cannot be
        ' started, Process.Start throws before Proc is reassigned, so WaitForExit acts on the
        ' previous, already finished process (or throws on Nothing at the first step and is
        ' skipped), and that step's progress is still reported.
        On Error Resume Next
        ' Guards only against a negative value; the bar is never reset otherwise, so the fixed
        ' increments in the ProgressChanged handlers rely on it starting at 0.
        If Progress.Value < 0 Then
            Progress.Value = 0
        End If
        ' WaitForExit makes the tools run strictly one after another in this order, and each
        ' ReportProgress fires only after its tool has ended.
        Proc = Process.Start("InstantSweep.exe")
        Proc.WaitForExit()
        ' CleaningWorker_ProgressChanged never reads this percentage and adds a fixed step
        ' instead, so the call matters only as a signal that one tool has finished.
        CleaningWorker.ReportProgress(25)
        ' The /sagerun:1 switch makes Disk Cleanup run unattended with the selections saved
        ' earlier under set 1 through /sageset:1.
        Proc = Process.Start("cleanmgr.exe", "/sagerun:1")
        Proc.WaitForExit()
        CleaningWorker.ReportProgress(50)
        ' Only this tool is given an absolute path; the others are bare file names that must be
        ' found from the working directory or the system search path.
        Proc = Process.Start("C:\Program Files\CCleaner\CCleaner.exe", "/AUTO")
        Proc.WaitForExit()
        CleaningWorker.ReportProgress(75)
        Proc = Process.Start("CleanUp.exe", "/autorun")
        Proc.WaitForExit()
        CleaningWorker.ReportProgress(100)
    End Sub
    Private Sub CleaningWorker_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles CleaningWorker.ProgressChanged
        ' Adds 25 per report whatever e.ProgressPercentage holds; four reports from 0 give 25, 50,
        ' 75, 100, one for each tool in DoWork. Adding or removing a tool there means changing
        ' this step, or the total no longer comes to 100.
        Progress.Value = Progress.Value + 25
    End Sub
    Private Sub CleaningWorker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles CleaningWorker.RunWorkerCompleted
        ' Raised on the UI thread after DoWork returns; the buttons stay disabled, so another run
        ' needs the program to be started again.
        ProgressInfo.Text = "Cleanup operation complete. You can close FloorIt now."
    End Sub
    '/////////////////////////////////////////////////
    'BACKGROUND CLEANING AND DEFRAG
    Private Sub CleaningDefragButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CleaningDefragButton.Click
        ProgressInfo.Text = "Disabling menu buttons..."
        CleaningButton.Enabled = False
        CleaningDefragButton.Enabled = False
        CleaningDefragReboot.Enabled = False
        CleaningDefragOptimizeReboot.Enabled = False
        CleaningDefragShutdown.Enabled = False
        CleaningDefragOptimizeShutdown.Enabled = False
        ProgressInfo.Text = "Menu buttons disabled"
        ProgressInfo.Text = "Starting multi-threading..."
        CleaningDefragWorker.RunWorkerAsync()
        ProgressInfo.Text = "Multi-threading started. Beginning maintenance."
        ProgressInfo.Text = "Cleaning and defragmentation in progress, please wait..."
    End Sub
    'THREADED CLEANING AND DEFRAG
    Private Sub CleaningDefragWorker_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles CleaningDefragWorker.DoWork
        On Error Resume Next
        If Progress.Value < 0 Then
            Progress.Value = 0
        End If
        Proc = Process.Start("InstantSweep.exe")
        Proc.WaitForExit()
        CleaningDefragWorker.ReportProgress(20)
        Proc = Process.Start("cleanmgr.exe", "/sagerun:1")
        Proc.WaitForExit()
        CleaningDefragWorker.ReportProgress(40)
        Proc = Process.Start("C:\Program Files\CCleaner\CCleaner.exe", "/AUTO")
        Proc.WaitForExit()
        CleaningDefragWorker.ReportProgress(60)
        Proc = Process.Start("CleanUp.exe", "/autorun")
        Proc.WaitForExit()
        CleaningDefragWorker.ReportProgress(80)
        ' The defragmenter starts only after every cleaning tool has exited; with five steps in
        ' this chain the reports go in fifths.
        Proc = Process.Start("JkDefrag.exe", "-q")
        Proc.WaitForExit()
        CleaningDefragWorker.ReportProgress(100)
    End Sub
    Private Sub CleaningDefragWorker_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles CleaningDefragWorker.ProgressChanged
        ' Fixed step of 20: five reports from 0 give 20, 40, 60, 80, 100.
        Progress.Value = Progress.Value + 20
    End Sub
    Private Sub CleaningDefragWorker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles CleaningDefragWorker.RunWorkerCompleted
        ProgressInfo.Text = "Cleanup and defragment complete. You can close FloorIt now."
    End Sub
    '/////////////////////////////////////////////////
    'BACKGROUND CLEANING/DEFRAGMENTING AND REBOOTING
    Private Sub CleaningDefragReboot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CleaningDefragReboot.Click
        ProgressInfo.Text = "Disabling menu buttons..."
        CleaningButton.Enabled = False
        CleaningDefragButton.Enabled = False
        CleaningDefragReboot.Enabled = False
        CleaningDefragOptimizeReboot.Enabled = False
        CleaningDefragShutdown.Enabled = False
        CleaningDefragOptimizeShutdown.Enabled = False
        ProgressInfo.Text = "Menu buttons disabled"
        ProgressInfo.Text = "Starting multi-threading..."
        CleaningDefragRebootWorker.RunWorkerAsync()
        ProgressInfo.Text = "Multi-threading started. Beginning maintenance."
        ProgressInfo.Text = "Cleaning and defragmentation in progress, please wait..."
    End Sub
    'THREADED CLEANING, DEFRAG AND REBOOT
    Private Sub CleaningDefragRebootWorker_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles CleaningDefragRebootWorker.DoWork
        On Error Resume Next
        If Progress.Value < 0 Then
            Progress.Value = 0
        End If
        Proc = Process.Start("InstantSweep.exe")
        Proc.WaitForExit()
        CleaningDefragRebootWorker.ReportProgress(20)
        Proc = Process.Start("cleanmgr.exe", "/sagerun:1")
        Proc.WaitForExit()
        CleaningDefragRebootWorker.ReportProgress(40)
        Proc = Process.Start("C:\Program Files\CCleaner\CCleaner.exe", "/AUTO")
        Proc.WaitForExit()
        CleaningDefragRebootWorker.ReportProgress(60)
        Proc = Process.Start("CleanUp.exe", "/autorun")
        Proc.WaitForExit()
        CleaningDefragRebootWorker.ReportProgress(80)
        Proc = Process.Start("JkDefrag.exe", "-q")
        Proc.WaitForExit()
        CleaningDefragRebootWorker.ReportProgress(100)
        ' The -r switch asks Windows to restart and -t 00 removes the delay; Process.Start returns
        ' without waiting for shutdown.exe, so Application.Exit follows right away.
        Proc = Process.Start("shutdown.exe", "-r -t 00")
        Application.Exit()
    End Sub
    Private Sub CleaningDefragRebootWorker_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles CleaningDefragRebootWorker.ProgressChanged
        ' Five reports of 20 each bring the bar to 100 before the restart command is issued.
        Progress.Value = Progress.Value + 20
    End Sub
    Private Sub CleaningDefragRebootWorker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles CleaningDefragRebootWorker.RunWorkerCompleted
        ' RunWorkerCompleted is raised only after DoWork returns, which is after the restart was
        ' requested and Application.Exit was called, so this text may not be seen.
        ProgressInfo.Text = "Cleanup and defragmentation is complete. Your computer will now reboot."
    End Sub
    '/////////////////////////////////////////////////
    'BACKGROUND CLEANING/DEFRAGMENTING/OPTIMIZING AND REBOOTING
    Private Sub CleaningDefragOptimizeReboot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CleaningDefragOptimizeReboot.Click
        ProgressInfo.Text = "Disabling menu buttons..."
        CleaningButton.Enabled = False
        CleaningDefragButton.Enabled = False
        CleaningDefragReboot.Enabled = False
        CleaningDefragOptimizeReboot.Enabled = False
        CleaningDefragShutdown.Enabled = False
        CleaningDefragOptimizeShutdown.Enabled = False
        ProgressInfo.Text = "Menu buttons disabled"
        ProgressInfo.Text = "Starting multi-threading..."
        CleaningDefragOptimizeRebootWorker.RunWorkerAsync()
        ProgressInfo.Text = "Multi-threading started. Beginning maintenance."
        ProgressInfo.Text = "Cleaning, defragmentation and registry optimization in progress, please wait..."
    End Sub
    'THREADED CLEANING, DEFRAG, OPTIMIZE AND REBOOT
    Private Sub CleaningDefragOptimizeRebootWorker_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles CleaningDefragOptimizeRebootWorker.DoWork
        On Error Resume Next
        If Progress.Value < 0 Then
            Progress.Value = 0
        End If
        ' Reports go 15, 30, 45, 60 for the four cleaning tools, then 75 after the defragmenter
        ' and 100 after NTREGOPT, matching the 15-then-25 stepping in the ProgressChanged handler.
        Proc = Process.Start("InstantSweep.exe")
        Proc.WaitForExit()
        CleaningDefragOptimizeRebootWorker.ReportProgress(15)
        Proc = Process.Start("cleanmgr.exe", "/sagerun:1")
        Proc.WaitForExit()
        CleaningDefragOptimizeRebootWorker.ReportProgress(30)
        Proc = Process.Start("C:\Program Files\CCleaner\CCleaner.exe", "/AUTO")
        Proc.WaitForExit()
        CleaningDefragOptimizeRebootWorker.ReportProgress(45)
        Proc = Process.Start("CleanUp.exe", "/autorun")
        Proc.WaitForExit()
        CleaningDefragOptimizeRebootWorker.ReportProgress(60)
        Proc = Process.Start("JkDefrag.exe", "-q")
        Proc.WaitForExit()
        CleaningDefragOptimizeRebootWorker.ReportProgress(75)
        ' NTREGOPT runs after the defragmenter and right before the restart request; its report is
        ' the sixth and last, which the handler turns into the step from 75 to 100.
        Proc = Process.Start("NTREGOPT.exe", "silent -noprogress")
        Proc.WaitForExit()
        CleaningDefragOptimizeRebootWorker.ReportProgress(100)
        Proc = Process.Start("shutdown.exe", "-r -t 00")
        Application.Exit()
    End Sub
    Private Sub CleaningDefragOptimizeRebootWorker_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles CleaningDefragOptimizeRebootWorker.ProgressChanged
        ' The bar moves 15 per report while it is at or below 60 and 25 once above it. From 0, the
        ' six reports of this worker give 15, 30, 45, 60, 75, 100.
        If Progress.Value > 60 Then
            Progress.Value = Progress.Value + 25
        Else
            Progress.Value = Progress.Value + 15
        End If
    End Sub
    Private Sub CleaningDefragOptimizeRebootWorker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles CleaningDefragOptimizeRebootWorker.RunWorkerCompleted
        ProgressInfo.Text = "Cleanup, defragmentation and registry optimization is complete. Your computer will now reboot."
    End Sub
    '/////////////////////////////////////////////////
    'BACKGROUND CLEANING/DEFRAGMENTING AND SHUTTING DOWN
    Private Sub CleaningDefragShutdown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CleaningDefragShutdown.Click
        ProgressInfo.Text = "Disabling menu buttons..."
        CleaningButton.Enabled = False
        CleaningDefragButton.Enabled = False
        CleaningDefragReboot.Enabled = False
        CleaningDefragOptimizeReboot.Enabled = False
        CleaningDefragShutdown.Enabled = False
        CleaningDefragOptimizeShutdown.Enabled = False
        ProgressInfo.Text = "Menu buttons disabled"
        ProgressInfo.Text = "Starting multi-threading..."
        CleaningDefragShutdownWorker.RunWorkerAsync()
        ProgressInfo.Text = "Multi-threading started. Beginning maintenance."
        ProgressInfo.Text = "Cleaning and defragmentation in progress, please wait..."
    End Sub
    'THREADED CLEANING, DEFRAG AND SHUTDOWN
    Private Sub CleaningDefragShutdownWorker_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles CleaningDefragShutdownWorker.DoWork
        On Error Resume Next
        If Progress.Value < 0 Then
            Progress.Value = 0
        End If
        Proc = Process.Start("InstantSweep.exe")
        Proc.WaitForExit()
        CleaningDefragShutdownWorker.ReportProgress(20)
        Proc = Process.Start("cleanmgr.exe", "/sagerun:1")
        Proc.WaitForExit()
        CleaningDefragShutdownWorker.ReportProgress(40)
        Proc = Process.Start("C:\Program Files\CCleaner\CCleaner.exe", "/AUTO")
        Proc.WaitForExit()
        CleaningDefragShutdownWorker.ReportProgress(60)
        Proc = Process.Start("CleanUp.exe", "/autorun")
        Proc.WaitForExit()
        CleaningDefragShutdownWorker.ReportProgress(80)
        Proc = Process.Start("JkDefrag.exe", "-q")
        Proc.WaitForExit()
        CleaningDefragShutdownWorker.ReportProgress(100)
        ' The -s switch requests a shutdown instead of the -r restart used by the reboot workers;
        ' -t 00 again removes the delay.
        Proc = Process.Start("shutdown.exe", "-s -t 00")
        Application.Exit()
    End Sub
    Private Sub CleaningDefragShutdownWorker_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles CleaningDefragShutdownWorker.ProgressChanged
        Progress.Value = Progress.Value + 20
    End Sub
    Private Sub CleaningDefragShutdownWorker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles CleaningDefragShutdownWorker.RunWorkerCompleted
        ProgressInfo.Text = "Cleanup and defragmentation is complete. Your computer will now shutdown."
    End Sub
    '/////////////////////////////////////////////////
    'BACKGROUND CLEANING/DEFRAGMENTING/OPTIMIZATING AND SHUTTING DOWN
    Private Sub CleaningDefragOptimizeShutdown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CleaningDefragOptimizeShutdown.Click
        ProgressInfo.Text = "Disabling menu buttons..."
        CleaningButton.Enabled = False
        CleaningDefragButton.Enabled = False
        CleaningDefragReboot.Enabled = False
        CleaningDefragOptimizeReboot.Enabled = False
        CleaningDefragShutdown.Enabled = False
        CleaningDefragOptimizeShutdown.Enabled = False
        ProgressInfo.Text = "Menu buttons disabled"
        ProgressInfo.Text = "Starting multi-threading..."
        CleaningDefragOptimizeShutdownWorker.RunWorkerAsync()
        ProgressInfo.Text = "Multi-threading started. Beginning maintenance."
        ProgressInfo.Text = "Cleaning, defragmenation and registry optimization in progress, please wait..."
    End Sub
    'THREADED CLEANING, DEFRAG, OPTIMIZE AND SHUTDOWN
    Private Sub CleaningDefragOptimizeShutdownWorker_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles CleaningDefragOptimizeShutdownWorker.DoWork
        On Error Resume Next
        If Progress.Value < 0 Then
            Progress.Value = 0
        End If
        Proc = Process.Start("InstantSweep.exe")
        Proc.WaitForExit()
        CleaningDefragOptimizeShutdownWorker.ReportProgress(15)
        Proc = Process.Start("cleanmgr.exe", "/sagerun:1")
        Proc.WaitForExit()
        CleaningDefragOptimizeShutdownWorker.ReportProgress(30)
        Proc = Process.Start("C:\Program Files\CCleaner\CCleaner.exe", "/AUTO")
        Proc.WaitForExit()
        CleaningDefragOptimizeShutdownWorker.ReportProgress(45)
        Proc = Process.Start("CleanUp.exe", "/autorun")
        Proc.WaitForExit()
        CleaningDefragOptimizeShutdownWorker.ReportProgress(60)
        Proc = Process.Start("JkDefrag.exe", "-q")
        Proc.WaitForExit()
        CleaningDefragOptimizeShutdownWorker.ReportProgress(75)
        Proc = Process.Start("NTREGOPT.exe", "silent -noprogress")
        Proc.WaitForExit()
        CleaningDefragOptimizeShutdownWorker.ReportProgress(100)
        ' As in the reboot variant, Process.Start does not wait for shutdown.exe, so the program
        ' exits right after issuing the request.
        Proc = Process.Start("shutdown.exe", "-s -t 00")
        Application.Exit()
    End Sub
    Private Sub CleaningDefragOptimizeShutdownWorker_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles CleaningDefragOptimizeShutdownWorker.ProgressChanged
        ' Same stepping as the reboot variant: 15 per report up to 60, then 25.
        If Progress.Value > 60 Then
            Progress.Value = Progress.Value + 25
        Else
            Progress.Value = Progress.Value + 15
        End If
    End Sub
    Private Sub CleaningDefragOptimizeShutdownWorker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles CleaningDefragOptimizeShutdownWorker.RunWorkerCompleted
        ProgressInfo.Text = "Cleanup, defragmentation and registry optimization is complete. Your computer will now shutdown."
    End Sub
    '/////////////////////////////////////////////////
    'REGISTRY OPTIMIZATION QUESTION
    Private Sub RegistryOptimizationQuestion_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles RegistryOptimizationQuestion.LinkClicked
        ' Explains why no button runs registry optimization without a restart or shutdown; this
        ' matches the code, where NTREGOPT appears only in the two workers that end by calling
        ' shutdown.exe.
        MsgBox("You cannot do this because the registry optimization process requires a computer reboot in order for Windows to load the new registry. There is no way around this, a computer restart (or shutdown and startup) is required.", MsgBoxStyle.Information, "Answer")
    End Sub
    'MAINTENANCE SPEED QUESTION
    Private Sub MaintenanceSpeedQuestion_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles MaintenanceSpeedQuestion.LinkClicked
        ' vbLf puts each estimate on its own line in the message box; the text is fixed and does
        ' not depend on any recorded maintenance history.
        MsgBox("This depends on when you last ran maintenance operations on your computer." + vbLf + vbLf + "If you have not done any computer maintenance before OR it was more than a year ago, this may take overnight (or longer)." + vbLf + "If you ran maintenance less than a year ago, it shouln't take more than 12 hours (overnight)." + vbLf + "If you ran maintenance less than 6 months ago, it should take several hours." + vbLf + "If the last maintenance run was less than a month ago, it should take about 2 hours tops." + vbLf + "If it was a week ago, it shouldn't take more than an hour.", MsgBoxStyle.Information, "Answer")
    End Sub
    'MAINTENANCE TYPE QUESTION
    Private Sub MaintenanceTypeQuestion_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles MaintenanceTypeQuestion.LinkClicked
        ' The button names quoted in this help text are plain strings and are not read from the
        ' buttons, so renaming a button's caption means editing this text too.
        MsgBox("Most users will want to run a weekly 'Cleanup + Defrag'. Daily 'Cleanup' can help, but is not really necessary. If you want the most performance from your machine, run a 'Cleanup + Defrag + Registry Optimization'. This covers all bases, and ensures you get the most speed." + vbLf + "NOTE: Do not run a registry optimization more than once a month, or you run the risk of damaging your registry. In addition, registry defragmentation needs to be done less anyways, so you won't notice a large speed boost by doing it more often.", MsgBoxStyle.Information, "Answer")
    End Sub
End Class
