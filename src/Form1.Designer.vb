<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.CleaningWorker = New System.ComponentModel.BackgroundWorker
        Me.CleaningButton = New System.Windows.Forms.Button
        Me.Progress = New System.Windows.Forms.ProgressBar
        Me.ProgressInfo = New System.Windows.Forms.Label
        Me.CleaningDefragButton = New System.Windows.Forms.Button
        Me.CleaningDefragOptimizeReboot = New System.Windows.Forms.Button
        Me.CleaningDefragReboot = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.CleaningDefragShutdown = New System.Windows.Forms.Button
        Me.CleaningDefragOptimizeShutdown = New System.Windows.Forms.Button
        Me.StayOnMaintenance = New System.Windows.Forms.GroupBox
        Me.RebootMaintenance = New System.Windows.Forms.GroupBox
        Me.ShutdownMaintenance = New System.Windows.Forms.GroupBox
        Me.RegistryOptimizationQuestion = New System.Windows.Forms.LinkLabel
        Me.CommonQuestionsLabel = New System.Windows.Forms.Label
        Me.CleaningDefragWorker = New System.ComponentModel.BackgroundWorker
        Me.CleaningDefragRebootWorker = New System.ComponentModel.BackgroundWorker
        Me.CleaningDefragOptimizeRebootWorker = New System.ComponentModel.BackgroundWorker
        Me.CleaningDefragShutdownWorker = New System.ComponentModel.BackgroundWorker
        Me.CleaningDefragOptimizeShutdownWorker = New System.ComponentModel.BackgroundWorker
        Me.SoundPlayer = New AxWMPLib.AxWindowsMediaPlayer
        Me.MaintenanceSpeedQuestion = New System.Windows.Forms.LinkLabel
        Me.MaintenanceTypeQuestion = New System.Windows.Forms.LinkLabel
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StayOnMaintenance.SuspendLayout()
        Me.RebootMaintenance.SuspendLayout()
        Me.ShutdownMaintenance.SuspendLayout()
        CType(Me.SoundPlayer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CleaningWorker
        '
        Me.CleaningWorker.WorkerReportsProgress = True
        '
        'CleaningButton
        '
        Me.CleaningButton.Location = New System.Drawing.Point(6, 19)
        Me.CleaningButton.Name = "CleaningButton"
        Me.CleaningButton.Size = New System.Drawing.Size(295, 23)
        Me.CleaningButton.TabIndex = 0
        Me.CleaningButton.Text = "Cleanup only"
        Me.CleaningButton.UseVisualStyleBackColor = True
        '
        'Progress
        '
        Me.Progress.Location = New System.Drawing.Point(12, 289)
        Me.Progress.Name = "Progress"
        Me.Progress.Size = New System.Drawing.Size(450, 23)
        Me.Progress.TabIndex = 1
        '
        'ProgressInfo
        '
        Me.ProgressInfo.AutoSize = True
        Me.ProgressInfo.Location = New System.Drawing.Point(12, 273)
        Me.ProgressInfo.Name = "ProgressInfo"
        Me.ProgressInfo.Size = New System.Drawing.Size(232, 13)
        Me.ProgressInfo.TabIndex = 2
        Me.ProgressInfo.Text = "FloorIt is currently awaiting your selection..."
        '
        'CleaningDefragButton
        '
        Me.CleaningDefragButton.Location = New System.Drawing.Point(6, 48)
        Me.CleaningDefragButton.Name = "CleaningDefragButton"
        Me.CleaningDefragButton.Size = New System.Drawing.Size(295, 23)
        Me.CleaningDefragButton.TabIndex = 3
        Me.CleaningDefragButton.Text = "Cleanup + defrag"
        Me.CleaningDefragButton.UseVisualStyleBackColor = True
        '
        'CleaningDefragOptimizeReboot
        '
        Me.CleaningDefragOptimizeReboot.Location = New System.Drawing.Point(6, 48)
        Me.CleaningDefragOptimizeReboot.Name = "CleaningDefragOptimizeReboot"
        Me.CleaningDefragOptimizeReboot.Size = New System.Drawing.Size(295, 23)
        Me.CleaningDefragOptimizeReboot.TabIndex = 4
        Me.CleaningDefragOptimizeReboot.Text = "Cleanup + defrag + registry optimization + reboot"
        Me.CleaningDefragOptimizeReboot.UseVisualStyleBackColor = True
        '
        'CleaningDefragReboot
        '
        Me.CleaningDefragReboot.Location = New System.Drawing.Point(6, 19)
        Me.CleaningDefragReboot.Name = "CleaningDefragReboot"
        Me.CleaningDefragReboot.Size = New System.Drawing.Size(295, 23)
        Me.CleaningDefragReboot.TabIndex = 5
        Me.CleaningDefragReboot.Text = "Cleanup + defrag + reboot"
        Me.CleaningDefragReboot.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(325, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(137, 133)
        Me.PictureBox1.TabIndex = 6
        Me.PictureBox1.TabStop = False
        '
        'CleaningDefragShutdown
        '
        Me.CleaningDefragShutdown.Location = New System.Drawing.Point(6, 19)
        Me.CleaningDefragShutdown.Name = "CleaningDefragShutdown"
        Me.CleaningDefragShutdown.Size = New System.Drawing.Size(295, 23)
        Me.CleaningDefragShutdown.TabIndex = 7
        Me.CleaningDefragShutdown.Text = "Cleanup + defrag + shutdown"
        Me.CleaningDefragShutdown.UseVisualStyleBackColor = True
        '
        'CleaningDefragOptimizeShutdown
        '
        Me.CleaningDefragOptimizeShutdown.Location = New System.Drawing.Point(6, 48)
        Me.CleaningDefragOptimizeShutdown.Name = "CleaningDefragOptimizeShutdown"
        Me.CleaningDefragOptimizeShutdown.Size = New System.Drawing.Size(295, 23)
        Me.CleaningDefragOptimizeShutdown.TabIndex = 8
        Me.CleaningDefragOptimizeShutdown.Text = "Cleanup + defrag + registry optimization + shutdown"
        Me.CleaningDefragOptimizeShutdown.UseVisualStyleBackColor = True
        '
        'StayOnMaintenance
        '
        Me.StayOnMaintenance.Controls.Add(Me.CleaningButton)
        Me.StayOnMaintenance.Controls.Add(Me.CleaningDefragButton)
        Me.StayOnMaintenance.Location = New System.Drawing.Point(12, 12)
        Me.StayOnMaintenance.Name = "StayOnMaintenance"
        Me.StayOnMaintenance.Size = New System.Drawing.Size(307, 80)
        Me.StayOnMaintenance.TabIndex = 9
        Me.StayOnMaintenance.TabStop = False
        Me.StayOnMaintenance.Text = """Standard"" maintenance"
        '
        'RebootMaintenance
        '
        Me.RebootMaintenance.Controls.Add(Me.CleaningDefragReboot)
        Me.RebootMaintenance.Controls.Add(Me.CleaningDefragOptimizeReboot)
        Me.RebootMaintenance.Location = New System.Drawing.Point(12, 98)
        Me.RebootMaintenance.Name = "RebootMaintenance"
        Me.RebootMaintenance.Size = New System.Drawing.Size(307, 80)
        Me.RebootMaintenance.TabIndex = 10
        Me.RebootMaintenance.TabStop = False
        Me.RebootMaintenance.Text = """Reboot"" maintenance"
        '
        'ShutdownMaintenance
        '
        Me.ShutdownMaintenance.Controls.Add(Me.CleaningDefragShutdown)
        Me.ShutdownMaintenance.Controls.Add(Me.CleaningDefragOptimizeShutdown)
        Me.ShutdownMaintenance.Location = New System.Drawing.Point(12, 184)
        Me.ShutdownMaintenance.Name = "ShutdownMaintenance"
        Me.ShutdownMaintenance.Size = New System.Drawing.Size(307, 80)
        Me.ShutdownMaintenance.TabIndex = 11
        Me.ShutdownMaintenance.TabStop = False
        Me.ShutdownMaintenance.Text = """Shutdown"" maintenance"
        '
        'RegistryOptimizationQuestion
        '
        Me.RegistryOptimizationQuestion.AutoSize = True
        Me.RegistryOptimizationQuestion.Location = New System.Drawing.Point(322, 169)
        Me.RegistryOptimizationQuestion.Name = "RegistryOptimizationQuestion"
        Me.RegistryOptimizationQuestion.Size = New System.Drawing.Size(147, 39)
        Me.RegistryOptimizationQuestion.TabIndex = 12
        Me.RegistryOptimizationQuestion.TabStop = True
        Me.RegistryOptimizationQuestion.Text = "Why can't I run ""registry" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "optimization"" in ""Standa" & _
            "rd""" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "maintenance mode?"
        '
        'CommonQuestionsLabel
        '
        Me.CommonQuestionsLabel.AutoSize = True
        Me.CommonQuestionsLabel.Location = New System.Drawing.Point(322, 156)
        Me.CommonQuestionsLabel.Name = "CommonQuestionsLabel"
        Me.CommonQuestionsLabel.Size = New System.Drawing.Size(110, 13)
        Me.CommonQuestionsLabel.TabIndex = 13
        Me.CommonQuestionsLabel.Text = "Common questions:"
        '
        'CleaningDefragWorker
        '
        Me.CleaningDefragWorker.WorkerReportsProgress = True
        '
        'CleaningDefragRebootWorker
        '
        Me.CleaningDefragRebootWorker.WorkerReportsProgress = True
        '
        'CleaningDefragOptimizeRebootWorker
        '
        Me.CleaningDefragOptimizeRebootWorker.WorkerReportsProgress = True
        '
        'CleaningDefragShutdownWorker
        '
        Me.CleaningDefragShutdownWorker.WorkerReportsProgress = True
        '
        'CleaningDefragOptimizeShutdownWorker
        '
        Me.CleaningDefragOptimizeShutdownWorker.WorkerReportsProgress = True
        '
        'SoundPlayer
        '
        Me.SoundPlayer.Enabled = True
        Me.SoundPlayer.Location = New System.Drawing.Point(387, 260)
        Me.SoundPlayer.Name = "SoundPlayer"
        Me.SoundPlayer.OcxState = CType(resources.GetObject("SoundPlayer.OcxState"), System.Windows.Forms.AxHost.State)
        Me.SoundPlayer.Size = New System.Drawing.Size(75, 23)
        Me.SoundPlayer.TabIndex = 14
        Me.SoundPlayer.Visible = False
        '
        'MaintenanceSpeedQuestion
        '
        Me.MaintenanceSpeedQuestion.AutoSize = True
        Me.MaintenanceSpeedQuestion.Location = New System.Drawing.Point(322, 211)
        Me.MaintenanceSpeedQuestion.Name = "MaintenanceSpeedQuestion"
        Me.MaintenanceSpeedQuestion.Size = New System.Drawing.Size(128, 26)
        Me.MaintenanceSpeedQuestion.TabIndex = 15
        Me.MaintenanceSpeedQuestion.TabStop = True
        Me.MaintenanceSpeedQuestion.Text = "How long will it take to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "complete all th" & _
            "e tasks?"
        '
        'MaintenanceTypeQuestion
        '
        Me.MaintenanceTypeQuestion.AutoSize = True
        Me.MaintenanceTypeQuestion.Location = New System.Drawing.Point(322, 243)
        Me.MaintenanceTypeQuestion.Name = "MaintenanceTypeQuestion"
        Me.MaintenanceTypeQuestion.Size = New System.Drawing.Size(143, 26)
        Me.MaintenanceTypeQuestion.TabIndex = 16
        Me.MaintenanceTypeQuestion.TabStop = True
        Me.MaintenanceTypeQuestion.Text = "What type of maintenance" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "should I do?"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(474, 324)
        Me.Controls.Add(Me.MaintenanceTypeQuestion)
        Me.Controls.Add(Me.MaintenanceSpeedQuestion)
        Me.Controls.Add(Me.SoundPlayer)
        Me.Controls.Add(Me.CommonQuestionsLabel)
        Me.Controls.Add(Me.RegistryOptimizationQuestion)
        Me.Controls.Add(Me.ShutdownMaintenance)
        Me.Controls.Add(Me.RebootMaintenance)
        Me.Controls.Add(Me.StayOnMaintenance)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ProgressInfo)
        Me.Controls.Add(Me.Progress)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FloorIt"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StayOnMaintenance.ResumeLayout(False)
        Me.RebootMaintenance.ResumeLayout(False)
        Me.ShutdownMaintenance.ResumeLayout(False)
        CType(Me.SoundPlayer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CleaningWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents CleaningButton As System.Windows.Forms.Button
    Friend WithEvents Progress As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressInfo As System.Windows.Forms.Label
    Friend WithEvents CleaningDefragButton As System.Windows.Forms.Button
    Friend WithEvents CleaningDefragOptimizeReboot As System.Windows.Forms.Button
    Friend WithEvents CleaningDefragReboot As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents CleaningDefragShutdown As System.Windows.Forms.Button
    Friend WithEvents CleaningDefragOptimizeShutdown As System.Windows.Forms.Button
    Friend WithEvents StayOnMaintenance As System.Windows.Forms.GroupBox
    Friend WithEvents RebootMaintenance As System.Windows.Forms.GroupBox
    Friend WithEvents ShutdownMaintenance As System.Windows.Forms.GroupBox
    Friend WithEvents RegistryOptimizationQuestion As System.Windows.Forms.LinkLabel
    Friend WithEvents CommonQuestionsLabel As System.Windows.Forms.Label
    Friend WithEvents CleaningDefragWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents CleaningDefragRebootWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents CleaningDefragOptimizeRebootWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents CleaningDefragShutdownWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents CleaningDefragOptimizeShutdownWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents SoundPlayer As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents MaintenanceSpeedQuestion As System.Windows.Forms.LinkLabel
    Friend WithEvents MaintenanceTypeQuestion As System.Windows.Forms.LinkLabel


End Class
