Partial Class fclsTimers
#Region "Windows Form Designer generated code "
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
    Friend WithEvents grboxPOD_Times As System.Windows.Forms.GroupBox
    Friend WithEvents lblCurPodTime As System.Windows.Forms.Label
    Friend WithEvents lblNvPodTime As System.Windows.Forms.Label
    Friend WithEvents txtboxNvPodTime As System.Windows.Forms.TextBox
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnSaveData As System.Windows.Forms.Button
    Friend WithEvents lblCurPodTimeVal As System.Windows.Forms.Label
    Friend WithEvents grboxWDogTimes As System.Windows.Forms.GroupBox
    Friend WithEvents lblCurWDogTime As System.Windows.Forms.Label
    Friend WithEvents lblCurWdogTimeVal As System.Windows.Forms.Label
    Friend WithEvents chboxSaveNvPod As System.Windows.Forms.CheckBox
    Friend WithEvents txtboxHoldRegTime As System.Windows.Forms.TextBox
    Friend WithEvents lblHoldRegTime As System.Windows.Forms.Label
    Friend WithEvents chBoxSaveHoldRegTime As System.Windows.Forms.CheckBox
    Friend WithEvents lblCurNvMemTime As System.Windows.Forms.Label
    Friend WithEvents txtboxNvWdogTime As System.Windows.Forms.TextBox
    Friend WithEvents chboxSaveNvWdogTime As System.Windows.Forms.CheckBox
    Friend WithEvents chboxForceTickle As System.Windows.Forms.CheckBox
    Friend WithEvents btnReloadPageData As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(fclsTimers))
        Me.grboxPOD_Times = New System.Windows.Forms.GroupBox
        Me.txtboxNvPodTime = New System.Windows.Forms.TextBox
        Me.lblCurPodTime = New System.Windows.Forms.Label
        Me.lblCurPodTimeVal = New System.Windows.Forms.Label
        Me.lblNvPodTime = New System.Windows.Forms.Label
        Me.chboxSaveNvPod = New System.Windows.Forms.CheckBox
        Me.btnReloadPageData = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnSaveData = New System.Windows.Forms.Button
        Me.grboxWDogTimes = New System.Windows.Forms.GroupBox
        Me.txtboxHoldRegTime = New System.Windows.Forms.TextBox
        Me.lblCurWDogTime = New System.Windows.Forms.Label
        Me.lblCurWdogTimeVal = New System.Windows.Forms.Label
        Me.lblHoldRegTime = New System.Windows.Forms.Label
        Me.chBoxSaveHoldRegTime = New System.Windows.Forms.CheckBox
        Me.lblCurNvMemTime = New System.Windows.Forms.Label
        Me.txtboxNvWdogTime = New System.Windows.Forms.TextBox
        Me.chboxSaveNvWdogTime = New System.Windows.Forms.CheckBox
        Me.chboxForceTickle = New System.Windows.Forms.CheckBox
        Me.grboxPOD_Times.SuspendLayout()
        Me.grboxWDogTimes.SuspendLayout()
        Me.SuspendLayout()
        '
        'grboxPOD_Times
        '
        Me.grboxPOD_Times.CausesValidation = False
        Me.grboxPOD_Times.Controls.Add(Me.txtboxNvPodTime)
        Me.grboxPOD_Times.Controls.Add(Me.lblCurPodTime)
        Me.grboxPOD_Times.Controls.Add(Me.lblCurPodTimeVal)
        Me.grboxPOD_Times.Controls.Add(Me.lblNvPodTime)
        Me.grboxPOD_Times.Controls.Add(Me.chboxSaveNvPod)
        Me.grboxPOD_Times.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grboxPOD_Times.Location = New System.Drawing.Point(16, 16)
        Me.grboxPOD_Times.Name = "grboxPOD_Times"
        Me.grboxPOD_Times.Size = New System.Drawing.Size(384, 96)
        Me.grboxPOD_Times.TabIndex = 0
        Me.grboxPOD_Times.TabStop = False
        Me.grboxPOD_Times.Text = "POD Timers"
        '
        'txtboxNvPodTime
        '
        Me.txtboxNvPodTime.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtboxNvPodTime.Location = New System.Drawing.Point(160, 64)
        Me.txtboxNvPodTime.MaxLength = 5
        Me.txtboxNvPodTime.Name = "txtboxNvPodTime"
        Me.txtboxNvPodTime.Size = New System.Drawing.Size(56, 21)
        Me.txtboxNvPodTime.TabIndex = 0
        Me.txtboxNvPodTime.Text = "65535"
        Me.txtboxNvPodTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtboxNvPodTime.WordWrap = False
        '
        'lblCurPodTime
        '
        Me.lblCurPodTime.CausesValidation = False
        Me.lblCurPodTime.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurPodTime.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCurPodTime.Location = New System.Drawing.Point(16, 24)
        Me.lblCurPodTime.Name = "lblCurPodTime"
        Me.lblCurPodTime.Size = New System.Drawing.Size(136, 21)
        Me.lblCurPodTime.TabIndex = 0
        Me.lblCurPodTime.Text = "Current POD Time:"
        Me.lblCurPodTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCurPodTimeVal
        '
        Me.lblCurPodTimeVal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCurPodTimeVal.CausesValidation = False
        Me.lblCurPodTimeVal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurPodTimeVal.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.lblCurPodTimeVal.Location = New System.Drawing.Point(160, 24)
        Me.lblCurPodTimeVal.Name = "lblCurPodTimeVal"
        Me.lblCurPodTimeVal.Size = New System.Drawing.Size(136, 21)
        Me.lblCurPodTimeVal.TabIndex = 0
        Me.lblCurPodTimeVal.Text = "N/A - WDog Active"
        Me.lblCurPodTimeVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNvPodTime
        '
        Me.lblNvPodTime.CausesValidation = False
        Me.lblNvPodTime.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNvPodTime.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNvPodTime.Location = New System.Drawing.Point(16, 64)
        Me.lblNvPodTime.Name = "lblNvPodTime"
        Me.lblNvPodTime.Size = New System.Drawing.Size(136, 21)
        Me.lblNvPodTime.TabIndex = 0
        Me.lblNvPodTime.Text = "NV Memory POD Time:"
        Me.lblNvPodTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chboxSaveNvPod
        '
        Me.chboxSaveNvPod.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chboxSaveNvPod.Location = New System.Drawing.Point(248, 64)
        Me.chboxSaveNvPod.Name = "chboxSaveNvPod"
        Me.chboxSaveNvPod.Size = New System.Drawing.Size(112, 21)
        Me.chboxSaveNvPod.TabIndex = 1
        Me.chboxSaveNvPod.Text = "Save New Time"
        '
        'btnReloadPageData
        '
        Me.btnReloadPageData.Location = New System.Drawing.Point(16, 328)
        Me.btnReloadPageData.Name = "btnReloadPageData"
        Me.btnReloadPageData.Size = New System.Drawing.Size(120, 24)
        Me.btnReloadPageData.TabIndex = 7
        Me.btnReloadPageData.Text = "Reload Page Data"
        '
        'btnExit
        '
        Me.btnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnExit.Location = New System.Drawing.Point(336, 328)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(64, 24)
        Me.btnExit.TabIndex = 9
        Me.btnExit.Text = "Exit"
        '
        'btnSaveData
        '
        Me.btnSaveData.Location = New System.Drawing.Point(208, 328)
        Me.btnSaveData.Name = "btnSaveData"
        Me.btnSaveData.Size = New System.Drawing.Size(104, 24)
        Me.btnSaveData.TabIndex = 8
        Me.btnSaveData.Text = "Save Updates"
        '
        'grboxWDogTimes
        '
        Me.grboxWDogTimes.CausesValidation = False
        Me.grboxWDogTimes.Controls.Add(Me.txtboxHoldRegTime)
        Me.grboxWDogTimes.Controls.Add(Me.lblCurWDogTime)
        Me.grboxWDogTimes.Controls.Add(Me.lblCurWdogTimeVal)
        Me.grboxWDogTimes.Controls.Add(Me.lblHoldRegTime)
        Me.grboxWDogTimes.Controls.Add(Me.chBoxSaveHoldRegTime)
        Me.grboxWDogTimes.Controls.Add(Me.lblCurNvMemTime)
        Me.grboxWDogTimes.Controls.Add(Me.txtboxNvWdogTime)
        Me.grboxWDogTimes.Controls.Add(Me.chboxSaveNvWdogTime)
        Me.grboxWDogTimes.Controls.Add(Me.chboxForceTickle)
        Me.grboxWDogTimes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grboxWDogTimes.Location = New System.Drawing.Point(16, 136)
        Me.grboxWDogTimes.Name = "grboxWDogTimes"
        Me.grboxWDogTimes.Size = New System.Drawing.Size(384, 168)
        Me.grboxWDogTimes.TabIndex = 2
        Me.grboxWDogTimes.TabStop = False
        Me.grboxWDogTimes.Text = "WDog Countdown Timers"
        '
        'txtboxHoldRegTime
        '
        Me.txtboxHoldRegTime.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtboxHoldRegTime.Location = New System.Drawing.Point(160, 64)
        Me.txtboxHoldRegTime.MaxLength = 5
        Me.txtboxHoldRegTime.Name = "txtboxHoldRegTime"
        Me.txtboxHoldRegTime.Size = New System.Drawing.Size(56, 21)
        Me.txtboxHoldRegTime.TabIndex = 2
        Me.txtboxHoldRegTime.Text = "65535"
        Me.txtboxHoldRegTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtboxHoldRegTime.WordWrap = False
        '
        'lblCurWDogTime
        '
        Me.lblCurWDogTime.CausesValidation = False
        Me.lblCurWDogTime.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurWDogTime.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCurWDogTime.Location = New System.Drawing.Point(16, 24)
        Me.lblCurWDogTime.Name = "lblCurWDogTime"
        Me.lblCurWDogTime.Size = New System.Drawing.Size(136, 21)
        Me.lblCurWDogTime.TabIndex = 0
        Me.lblCurWDogTime.Text = "Current WDog Time:"
        Me.lblCurWDogTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCurWdogTimeVal
        '
        Me.lblCurWdogTimeVal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCurWdogTimeVal.CausesValidation = False
        Me.lblCurWdogTimeVal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurWdogTimeVal.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.lblCurWdogTimeVal.Location = New System.Drawing.Point(160, 24)
        Me.lblCurWdogTimeVal.Name = "lblCurWdogTimeVal"
        Me.lblCurWdogTimeVal.Size = New System.Drawing.Size(136, 21)
        Me.lblCurWdogTimeVal.TabIndex = 0
        Me.lblCurWdogTimeVal.Text = "N/A - POD Active"
        Me.lblCurWdogTimeVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHoldRegTime
        '
        Me.lblHoldRegTime.CausesValidation = False
        Me.lblHoldRegTime.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHoldRegTime.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHoldRegTime.Location = New System.Drawing.Point(16, 64)
        Me.lblHoldRegTime.Name = "lblHoldRegTime"
        Me.lblHoldRegTime.Size = New System.Drawing.Size(136, 21)
        Me.lblHoldRegTime.TabIndex = 0
        Me.lblHoldRegTime.Text = "Holding Register Time:"
        Me.lblHoldRegTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chBoxSaveHoldRegTime
        '
        Me.chBoxSaveHoldRegTime.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chBoxSaveHoldRegTime.Location = New System.Drawing.Point(240, 64)
        Me.chBoxSaveHoldRegTime.Name = "chBoxSaveHoldRegTime"
        Me.chBoxSaveHoldRegTime.Size = New System.Drawing.Size(120, 21)
        Me.chBoxSaveHoldRegTime.TabIndex = 3
        Me.chBoxSaveHoldRegTime.Text = "Save New Time"
        '
        'lblCurNvMemTime
        '
        Me.lblCurNvMemTime.CausesValidation = False
        Me.lblCurNvMemTime.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurNvMemTime.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCurNvMemTime.Location = New System.Drawing.Point(8, 96)
        Me.lblCurNvMemTime.Name = "lblCurNvMemTime"
        Me.lblCurNvMemTime.Size = New System.Drawing.Size(144, 21)
        Me.lblCurNvMemTime.TabIndex = 0
        Me.lblCurNvMemTime.Text = "NV Memory WDog Time:"
        Me.lblCurNvMemTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtboxNvWdogTime
        '
        Me.txtboxNvWdogTime.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtboxNvWdogTime.Location = New System.Drawing.Point(160, 96)
        Me.txtboxNvWdogTime.MaxLength = 5
        Me.txtboxNvWdogTime.Name = "txtboxNvWdogTime"
        Me.txtboxNvWdogTime.Size = New System.Drawing.Size(56, 21)
        Me.txtboxNvWdogTime.TabIndex = 4
        Me.txtboxNvWdogTime.Text = "65535"
        Me.txtboxNvWdogTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtboxNvWdogTime.WordWrap = False
        '
        'chboxSaveNvWdogTime
        '
        Me.chboxSaveNvWdogTime.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chboxSaveNvWdogTime.Location = New System.Drawing.Point(240, 96)
        Me.chboxSaveNvWdogTime.Name = "chboxSaveNvWdogTime"
        Me.chboxSaveNvWdogTime.Size = New System.Drawing.Size(120, 21)
        Me.chboxSaveNvWdogTime.TabIndex = 5
        Me.chboxSaveNvWdogTime.Text = "Save New Time"
        '
        'chboxForceTickle
        '
        Me.chboxForceTickle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chboxForceTickle.Location = New System.Drawing.Point(32, 136)
        Me.chboxForceTickle.Name = "chboxForceTickle"
        Me.chboxForceTickle.Size = New System.Drawing.Size(320, 21)
        Me.chboxForceTickle.TabIndex = 6
        Me.chboxForceTickle.Text = "Force Tickle to load Holding Register into WDog Time"
        '
        'fclsTimers
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnExit
        Me.ClientSize = New System.Drawing.Size(416, 366)
        Me.Controls.Add(Me.grboxWDogTimes)
        Me.Controls.Add(Me.btnReloadPageData)
        Me.Controls.Add(Me.grboxPOD_Times)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnSaveData)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fclsTimers"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Timers"
        Me.grboxPOD_Times.ResumeLayout(False)
        Me.grboxWDogTimes.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
