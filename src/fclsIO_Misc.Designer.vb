<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fclsIO_Misc
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnSaveData As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnReloadPageData As System.Windows.Forms.Button
    Friend WithEvents lblResetBuzzer As System.Windows.Forms.Label
    Friend WithEvents txtboxResetBuzzTime As System.Windows.Forms.TextBox
    Friend WithEvents lblBuzzTimeSecs As System.Windows.Forms.Label
    Friend WithEvents chboxSaveNvBuzzer As System.Windows.Forms.CheckBox
    Friend WithEvents lblResetRlyTime As System.Windows.Forms.Label
    Friend WithEvents txtboxRelayTime As System.Windows.Forms.TextBox
    Friend WithEvents lblCurrentResetPulse As System.Windows.Forms.Label
    Friend WithEvents chboxResetRelayPulse As System.Windows.Forms.CheckBox
    Friend WithEvents lblNvBuzzerDisabled As System.Windows.Forms.Label
    Friend WithEvents grboxBuzzerDisable As System.Windows.Forms.GroupBox
    Friend WithEvents radbutBuzDisYes As System.Windows.Forms.RadioButton
    Friend WithEvents radbutBuzDisNoCh As System.Windows.Forms.RadioButton
    Friend WithEvents radbutBuzDisNo As System.Windows.Forms.RadioButton
    Friend WithEvents grpboxNvEdgeChange As System.Windows.Forms.GroupBox
    Friend WithEvents radbutNvEdgeEnableNoChange As System.Windows.Forms.RadioButton
    Friend WithEvents radbutNvEdgeEnableNo As System.Windows.Forms.RadioButton
    Friend WithEvents radbutNvEdgeEnableYes As System.Windows.Forms.RadioButton
    Friend WithEvents lblNvEdgeEnable As System.Windows.Forms.Label
    Private WithEvents lblBuzzerDisabled As System.Windows.Forms.Label
    Private WithEvents lblNvEdgeEnabledText As System.Windows.Forms.Label
    Friend WithEvents lblAuxRelayAtResetText As System.Windows.Forms.Label
    Friend WithEvents lblAuxRelayAtReset As System.Windows.Forms.Label
    Friend WithEvents grpboxAuxRelayAtReset As System.Windows.Forms.GroupBox
    Friend WithEvents radbutAuxAtResetNoChange As System.Windows.Forms.RadioButton
    Friend WithEvents radbutAuxAtResetPulse As System.Windows.Forms.RadioButton
    Friend WithEvents radbutAuxAtResetDoNothing As System.Windows.Forms.RadioButton
    Friend WithEvents radbutAuxAtResetLatchOn As System.Windows.Forms.RadioButton
    Private WithEvents lblAuxRelayPowOnInvertText As System.Windows.Forms.Label
    Friend WithEvents grpboxAuxInvertAtPON As System.Windows.Forms.GroupBox
    Friend WithEvents radbutAuxRelayInvertPonNoChange As System.Windows.Forms.RadioButton
    Friend WithEvents radbutAuxRelayInvertPonNo As System.Windows.Forms.RadioButton
    Friend WithEvents radbutAuxRelayInvertPonYes As System.Windows.Forms.RadioButton
    Friend WithEvents lblAuxRelayPowOnInvert As System.Windows.Forms.Label
    Friend WithEvents lbl5msTicsDesc As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fclsIO_Misc))
        Me.btnSaveData = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnReloadPageData = New System.Windows.Forms.Button
        Me.lblResetBuzzer = New System.Windows.Forms.Label
        Me.txtboxResetBuzzTime = New System.Windows.Forms.TextBox
        Me.chboxSaveNvBuzzer = New System.Windows.Forms.CheckBox
        Me.lblBuzzTimeSecs = New System.Windows.Forms.Label
        Me.lblResetRlyTime = New System.Windows.Forms.Label
        Me.txtboxRelayTime = New System.Windows.Forms.TextBox
        Me.lblCurrentResetPulse = New System.Windows.Forms.Label
        Me.chboxResetRelayPulse = New System.Windows.Forms.CheckBox
        Me.lblNvBuzzerDisabled = New System.Windows.Forms.Label
        Me.grboxBuzzerDisable = New System.Windows.Forms.GroupBox
        Me.radbutBuzDisNoCh = New System.Windows.Forms.RadioButton
        Me.radbutBuzDisNo = New System.Windows.Forms.RadioButton
        Me.radbutBuzDisYes = New System.Windows.Forms.RadioButton
        Me.lbl5msTicsDesc = New System.Windows.Forms.Label
        Me.grpboxNvEdgeChange = New System.Windows.Forms.GroupBox
        Me.radbutNvEdgeEnableNoChange = New System.Windows.Forms.RadioButton
        Me.radbutNvEdgeEnableNo = New System.Windows.Forms.RadioButton
        Me.radbutNvEdgeEnableYes = New System.Windows.Forms.RadioButton
        Me.lblNvEdgeEnable = New System.Windows.Forms.Label
        Me.lblBuzzerDisabled = New System.Windows.Forms.Label
        Me.lblNvEdgeEnabledText = New System.Windows.Forms.Label
        Me.lblAuxRelayAtResetText = New System.Windows.Forms.Label
        Me.lblAuxRelayAtReset = New System.Windows.Forms.Label
        Me.grpboxAuxRelayAtReset = New System.Windows.Forms.GroupBox
        Me.radbutAuxAtResetLatchOn = New System.Windows.Forms.RadioButton
        Me.radbutAuxAtResetNoChange = New System.Windows.Forms.RadioButton
        Me.radbutAuxAtResetPulse = New System.Windows.Forms.RadioButton
        Me.radbutAuxAtResetDoNothing = New System.Windows.Forms.RadioButton
        Me.lblAuxRelayPowOnInvertText = New System.Windows.Forms.Label
        Me.grpboxAuxInvertAtPON = New System.Windows.Forms.GroupBox
        Me.radbutAuxRelayInvertPonNoChange = New System.Windows.Forms.RadioButton
        Me.radbutAuxRelayInvertPonNo = New System.Windows.Forms.RadioButton
        Me.radbutAuxRelayInvertPonYes = New System.Windows.Forms.RadioButton
        Me.lblAuxRelayPowOnInvert = New System.Windows.Forms.Label
        Me.grboxBuzzerDisable.SuspendLayout()
        Me.grpboxNvEdgeChange.SuspendLayout()
        Me.grpboxAuxRelayAtReset.SuspendLayout()
        Me.grpboxAuxInvertAtPON.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnSaveData
        '
        Me.btnSaveData.Location = New System.Drawing.Point(206, 397)
        Me.btnSaveData.Name = "btnSaveData"
        Me.btnSaveData.Size = New System.Drawing.Size(104, 24)
        Me.btnSaveData.TabIndex = 6
        Me.btnSaveData.Text = "Save Updates"
        '
        'btnExit
        '
        Me.btnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnExit.Location = New System.Drawing.Point(334, 397)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(64, 24)
        Me.btnExit.TabIndex = 7
        Me.btnExit.Text = "Exit"
        '
        'btnReloadPageData
        '
        Me.btnReloadPageData.Location = New System.Drawing.Point(30, 397)
        Me.btnReloadPageData.Name = "btnReloadPageData"
        Me.btnReloadPageData.Size = New System.Drawing.Size(120, 24)
        Me.btnReloadPageData.TabIndex = 5
        Me.btnReloadPageData.Text = "Reload Page Data"
        '
        'lblResetBuzzer
        '
        Me.lblResetBuzzer.CausesValidation = False
        Me.lblResetBuzzer.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResetBuzzer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResetBuzzer.Location = New System.Drawing.Point(14, 18)
        Me.lblResetBuzzer.Name = "lblResetBuzzer"
        Me.lblResetBuzzer.Size = New System.Drawing.Size(136, 21)
        Me.lblResetBuzzer.TabIndex = 14
        Me.lblResetBuzzer.Text = "NV Reset Buzzer Time:"
        Me.lblResetBuzzer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtboxResetBuzzTime
        '
        Me.txtboxResetBuzzTime.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtboxResetBuzzTime.Location = New System.Drawing.Point(160, 18)
        Me.txtboxResetBuzzTime.MaxLength = 3
        Me.txtboxResetBuzzTime.Name = "txtboxResetBuzzTime"
        Me.txtboxResetBuzzTime.Size = New System.Drawing.Size(36, 21)
        Me.txtboxResetBuzzTime.TabIndex = 1
        Me.txtboxResetBuzzTime.Text = "255"
        Me.txtboxResetBuzzTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtboxResetBuzzTime.WordWrap = False
        '
        'chboxSaveNvBuzzer
        '
        Me.chboxSaveNvBuzzer.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chboxSaveNvBuzzer.Location = New System.Drawing.Point(312, 18)
        Me.chboxSaveNvBuzzer.Name = "chboxSaveNvBuzzer"
        Me.chboxSaveNvBuzzer.Size = New System.Drawing.Size(104, 21)
        Me.chboxSaveNvBuzzer.TabIndex = 2
        Me.chboxSaveNvBuzzer.Text = "Save NV Time"
        '
        'lblBuzzTimeSecs
        '
        Me.lblBuzzTimeSecs.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblBuzzTimeSecs.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBuzzTimeSecs.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBuzzTimeSecs.Location = New System.Drawing.Point(208, 18)
        Me.lblBuzzTimeSecs.Name = "lblBuzzTimeSecs"
        Me.lblBuzzTimeSecs.Size = New System.Drawing.Size(88, 21)
        Me.lblBuzzTimeSecs.TabIndex = 15
        Me.lblBuzzTimeSecs.Text = "Forever"
        Me.lblBuzzTimeSecs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResetRlyTime
        '
        Me.lblResetRlyTime.CausesValidation = False
        Me.lblResetRlyTime.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResetRlyTime.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResetRlyTime.Location = New System.Drawing.Point(24, 125)
        Me.lblResetRlyTime.Name = "lblResetRlyTime"
        Me.lblResetRlyTime.Size = New System.Drawing.Size(128, 21)
        Me.lblResetRlyTime.TabIndex = 14
        Me.lblResetRlyTime.Text = "NV Reset Relay Time:"
        Me.lblResetRlyTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtboxRelayTime
        '
        Me.txtboxRelayTime.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtboxRelayTime.Location = New System.Drawing.Point(160, 125)
        Me.txtboxRelayTime.MaxLength = 3
        Me.txtboxRelayTime.Name = "txtboxRelayTime"
        Me.txtboxRelayTime.Size = New System.Drawing.Size(36, 21)
        Me.txtboxRelayTime.TabIndex = 3
        Me.txtboxRelayTime.Text = "255"
        Me.txtboxRelayTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtboxRelayTime.WordWrap = False
        '
        'lblCurrentResetPulse
        '
        Me.lblCurrentResetPulse.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblCurrentResetPulse.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCurrentResetPulse.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentResetPulse.Location = New System.Drawing.Point(208, 125)
        Me.lblCurrentResetPulse.Name = "lblCurrentResetPulse"
        Me.lblCurrentResetPulse.Size = New System.Drawing.Size(88, 21)
        Me.lblCurrentResetPulse.TabIndex = 15
        Me.lblCurrentResetPulse.Text = "12.75 Sec"
        Me.lblCurrentResetPulse.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chboxResetRelayPulse
        '
        Me.chboxResetRelayPulse.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chboxResetRelayPulse.Location = New System.Drawing.Point(312, 125)
        Me.chboxResetRelayPulse.Name = "chboxResetRelayPulse"
        Me.chboxResetRelayPulse.Size = New System.Drawing.Size(104, 21)
        Me.chboxResetRelayPulse.TabIndex = 4
        Me.chboxResetRelayPulse.Text = "Save NV Time"
        '
        'lblNvBuzzerDisabled
        '
        Me.lblNvBuzzerDisabled.CausesValidation = False
        Me.lblNvBuzzerDisabled.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNvBuzzerDisabled.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNvBuzzerDisabled.Location = New System.Drawing.Point(14, 64)
        Me.lblNvBuzzerDisabled.Name = "lblNvBuzzerDisabled"
        Me.lblNvBuzzerDisabled.Size = New System.Drawing.Size(136, 21)
        Me.lblNvBuzzerDisabled.TabIndex = 17
        Me.lblNvBuzzerDisabled.Text = "NV Buzzer Disabled:"
        Me.lblNvBuzzerDisabled.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grboxBuzzerDisable
        '
        Me.grboxBuzzerDisable.Controls.Add(Me.radbutBuzDisNoCh)
        Me.grboxBuzzerDisable.Controls.Add(Me.radbutBuzDisNo)
        Me.grboxBuzzerDisable.Controls.Add(Me.radbutBuzDisYes)
        Me.grboxBuzzerDisable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.grboxBuzzerDisable.Location = New System.Drawing.Point(208, 53)
        Me.grboxBuzzerDisable.Name = "grboxBuzzerDisable"
        Me.grboxBuzzerDisable.Size = New System.Drawing.Size(202, 42)
        Me.grboxBuzzerDisable.TabIndex = 19
        Me.grboxBuzzerDisable.TabStop = False
        Me.grboxBuzzerDisable.Text = "NV Buzzer Disable"
        '
        'radbutBuzDisNoCh
        '
        Me.radbutBuzDisNoCh.AutoSize = True
        Me.radbutBuzDisNoCh.Checked = True
        Me.radbutBuzDisNoCh.Location = New System.Drawing.Point(110, 16)
        Me.radbutBuzDisNoCh.Name = "radbutBuzDisNoCh"
        Me.radbutBuzDisNoCh.Size = New System.Drawing.Size(79, 17)
        Me.radbutBuzDisNoCh.TabIndex = 2
        Me.radbutBuzDisNoCh.TabStop = True
        Me.radbutBuzDisNoCh.Text = "No Change"
        Me.radbutBuzDisNoCh.UseVisualStyleBackColor = True
        '
        'radbutBuzDisNo
        '
        Me.radbutBuzDisNo.AutoSize = True
        Me.radbutBuzDisNo.Location = New System.Drawing.Point(65, 16)
        Me.radbutBuzDisNo.Name = "radbutBuzDisNo"
        Me.radbutBuzDisNo.Size = New System.Drawing.Size(39, 17)
        Me.radbutBuzDisNo.TabIndex = 1
        Me.radbutBuzDisNo.Text = "No"
        Me.radbutBuzDisNo.UseVisualStyleBackColor = True
        '
        'radbutBuzDisYes
        '
        Me.radbutBuzDisYes.AutoSize = True
        Me.radbutBuzDisYes.Location = New System.Drawing.Point(16, 16)
        Me.radbutBuzDisYes.Name = "radbutBuzDisYes"
        Me.radbutBuzDisYes.Size = New System.Drawing.Size(43, 17)
        Me.radbutBuzDisYes.TabIndex = 0
        Me.radbutBuzDisYes.Text = "Yes"
        Me.radbutBuzDisYes.UseVisualStyleBackColor = True
        '
        'lbl5msTicsDesc
        '
        Me.lbl5msTicsDesc.CausesValidation = False
        Me.lbl5msTicsDesc.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5msTicsDesc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl5msTicsDesc.Location = New System.Drawing.Point(24, 143)
        Me.lbl5msTicsDesc.Name = "lbl5msTicsDesc"
        Me.lbl5msTicsDesc.Size = New System.Drawing.Size(128, 21)
        Me.lbl5msTicsDesc.TabIndex = 20
        Me.lbl5msTicsDesc.Text = "(Value is in 5mS Tics)"
        Me.lbl5msTicsDesc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grpboxNvEdgeChange
        '
        Me.grpboxNvEdgeChange.Controls.Add(Me.radbutNvEdgeEnableNoChange)
        Me.grpboxNvEdgeChange.Controls.Add(Me.radbutNvEdgeEnableNo)
        Me.grpboxNvEdgeChange.Controls.Add(Me.radbutNvEdgeEnableYes)
        Me.grpboxNvEdgeChange.ForeColor = System.Drawing.SystemColors.ControlText
        Me.grpboxNvEdgeChange.Location = New System.Drawing.Point(208, 181)
        Me.grpboxNvEdgeChange.Name = "grpboxNvEdgeChange"
        Me.grpboxNvEdgeChange.Size = New System.Drawing.Size(202, 42)
        Me.grpboxNvEdgeChange.TabIndex = 22
        Me.grpboxNvEdgeChange.TabStop = False
        Me.grpboxNvEdgeChange.Text = "Digital In NV Edge Enable"
        '
        'radbutNvEdgeEnableNoChange
        '
        Me.radbutNvEdgeEnableNoChange.AutoSize = True
        Me.radbutNvEdgeEnableNoChange.Checked = True
        Me.radbutNvEdgeEnableNoChange.Location = New System.Drawing.Point(110, 16)
        Me.radbutNvEdgeEnableNoChange.Name = "radbutNvEdgeEnableNoChange"
        Me.radbutNvEdgeEnableNoChange.Size = New System.Drawing.Size(79, 17)
        Me.radbutNvEdgeEnableNoChange.TabIndex = 2
        Me.radbutNvEdgeEnableNoChange.TabStop = True
        Me.radbutNvEdgeEnableNoChange.Text = "No Change"
        Me.radbutNvEdgeEnableNoChange.UseVisualStyleBackColor = True
        '
        'radbutNvEdgeEnableNo
        '
        Me.radbutNvEdgeEnableNo.AutoSize = True
        Me.radbutNvEdgeEnableNo.Location = New System.Drawing.Point(65, 16)
        Me.radbutNvEdgeEnableNo.Name = "radbutNvEdgeEnableNo"
        Me.radbutNvEdgeEnableNo.Size = New System.Drawing.Size(39, 17)
        Me.radbutNvEdgeEnableNo.TabIndex = 1
        Me.radbutNvEdgeEnableNo.Text = "No"
        Me.radbutNvEdgeEnableNo.UseVisualStyleBackColor = True
        '
        'radbutNvEdgeEnableYes
        '
        Me.radbutNvEdgeEnableYes.AutoSize = True
        Me.radbutNvEdgeEnableYes.Location = New System.Drawing.Point(16, 16)
        Me.radbutNvEdgeEnableYes.Name = "radbutNvEdgeEnableYes"
        Me.radbutNvEdgeEnableYes.Size = New System.Drawing.Size(43, 17)
        Me.radbutNvEdgeEnableYes.TabIndex = 0
        Me.radbutNvEdgeEnableYes.Text = "Yes"
        Me.radbutNvEdgeEnableYes.UseVisualStyleBackColor = True
        '
        'lblNvEdgeEnable
        '
        Me.lblNvEdgeEnable.CausesValidation = False
        Me.lblNvEdgeEnable.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNvEdgeEnable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNvEdgeEnable.Location = New System.Drawing.Point(14, 192)
        Me.lblNvEdgeEnable.Name = "lblNvEdgeEnable"
        Me.lblNvEdgeEnable.Size = New System.Drawing.Size(136, 21)
        Me.lblNvEdgeEnable.TabIndex = 20
        Me.lblNvEdgeEnable.Text = "NV Edge Enable:"
        Me.lblNvEdgeEnable.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBuzzerDisabled
        '
        Me.lblBuzzerDisabled.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblBuzzerDisabled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBuzzerDisabled.Enabled = False
        Me.lblBuzzerDisabled.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBuzzerDisabled.Location = New System.Drawing.Point(160, 64)
        Me.lblBuzzerDisabled.Name = "lblBuzzerDisabled"
        Me.lblBuzzerDisabled.Size = New System.Drawing.Size(36, 21)
        Me.lblBuzzerDisabled.TabIndex = 23
        Me.lblBuzzerDisabled.Text = "Yes"
        Me.lblBuzzerDisabled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNvEdgeEnabledText
        '
        Me.lblNvEdgeEnabledText.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblNvEdgeEnabledText.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNvEdgeEnabledText.Enabled = False
        Me.lblNvEdgeEnabledText.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNvEdgeEnabledText.Location = New System.Drawing.Point(160, 192)
        Me.lblNvEdgeEnabledText.Name = "lblNvEdgeEnabledText"
        Me.lblNvEdgeEnabledText.Size = New System.Drawing.Size(36, 21)
        Me.lblNvEdgeEnabledText.TabIndex = 24
        Me.lblNvEdgeEnabledText.Text = "Yes"
        Me.lblNvEdgeEnabledText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAuxRelayAtResetText
        '
        Me.lblAuxRelayAtResetText.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblAuxRelayAtResetText.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAuxRelayAtResetText.Enabled = False
        Me.lblAuxRelayAtResetText.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAuxRelayAtResetText.Location = New System.Drawing.Point(140, 270)
        Me.lblAuxRelayAtResetText.Name = "lblAuxRelayAtResetText"
        Me.lblAuxRelayAtResetText.Size = New System.Drawing.Size(56, 21)
        Me.lblAuxRelayAtResetText.TabIndex = 26
        Me.lblAuxRelayAtResetText.Text = "Latch"
        Me.lblAuxRelayAtResetText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAuxRelayAtReset
        '
        Me.lblAuxRelayAtReset.CausesValidation = False
        Me.lblAuxRelayAtReset.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAuxRelayAtReset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAuxRelayAtReset.Location = New System.Drawing.Point(10, 270)
        Me.lblAuxRelayAtReset.Name = "lblAuxRelayAtReset"
        Me.lblAuxRelayAtReset.Size = New System.Drawing.Size(124, 21)
        Me.lblAuxRelayAtReset.TabIndex = 25
        Me.lblAuxRelayAtReset.Text = "AUX Relay @ Reset:"
        Me.lblAuxRelayAtReset.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grpboxAuxRelayAtReset
        '
        Me.grpboxAuxRelayAtReset.Controls.Add(Me.radbutAuxAtResetLatchOn)
        Me.grpboxAuxRelayAtReset.Controls.Add(Me.radbutAuxAtResetNoChange)
        Me.grpboxAuxRelayAtReset.Controls.Add(Me.radbutAuxAtResetPulse)
        Me.grpboxAuxRelayAtReset.Controls.Add(Me.radbutAuxAtResetDoNothing)
        Me.grpboxAuxRelayAtReset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.grpboxAuxRelayAtReset.Location = New System.Drawing.Point(208, 248)
        Me.grpboxAuxRelayAtReset.Name = "grpboxAuxRelayAtReset"
        Me.grpboxAuxRelayAtReset.Size = New System.Drawing.Size(202, 64)
        Me.grpboxAuxRelayAtReset.TabIndex = 23
        Me.grpboxAuxRelayAtReset.TabStop = False
        Me.grpboxAuxRelayAtReset.Text = "AUX Relay @ Reset Options"
        '
        'radbutAuxAtResetLatchOn
        '
        Me.radbutAuxAtResetLatchOn.AutoSize = True
        Me.radbutAuxAtResetLatchOn.Location = New System.Drawing.Point(16, 39)
        Me.radbutAuxAtResetLatchOn.Name = "radbutAuxAtResetLatchOn"
        Me.radbutAuxAtResetLatchOn.Size = New System.Drawing.Size(71, 17)
        Me.radbutAuxAtResetLatchOn.TabIndex = 3
        Me.radbutAuxAtResetLatchOn.Text = "Latch ON"
        Me.radbutAuxAtResetLatchOn.UseVisualStyleBackColor = True
        '
        'radbutAuxAtResetNoChange
        '
        Me.radbutAuxAtResetNoChange.AutoSize = True
        Me.radbutAuxAtResetNoChange.Checked = True
        Me.radbutAuxAtResetNoChange.Location = New System.Drawing.Point(110, 39)
        Me.radbutAuxAtResetNoChange.Name = "radbutAuxAtResetNoChange"
        Me.radbutAuxAtResetNoChange.Size = New System.Drawing.Size(79, 17)
        Me.radbutAuxAtResetNoChange.TabIndex = 2
        Me.radbutAuxAtResetNoChange.TabStop = True
        Me.radbutAuxAtResetNoChange.Text = "No Change"
        Me.radbutAuxAtResetNoChange.UseVisualStyleBackColor = True
        '
        'radbutAuxAtResetPulse
        '
        Me.radbutAuxAtResetPulse.AutoSize = True
        Me.radbutAuxAtResetPulse.Location = New System.Drawing.Point(110, 16)
        Me.radbutAuxAtResetPulse.Name = "radbutAuxAtResetPulse"
        Me.radbutAuxAtResetPulse.Size = New System.Drawing.Size(51, 17)
        Me.radbutAuxAtResetPulse.TabIndex = 1
        Me.radbutAuxAtResetPulse.Text = "Pulse"
        Me.radbutAuxAtResetPulse.UseVisualStyleBackColor = True
        '
        'radbutAuxAtResetDoNothing
        '
        Me.radbutAuxAtResetDoNothing.AutoSize = True
        Me.radbutAuxAtResetDoNothing.Location = New System.Drawing.Point(16, 16)
        Me.radbutAuxAtResetDoNothing.Name = "radbutAuxAtResetDoNothing"
        Me.radbutAuxAtResetDoNothing.Size = New System.Drawing.Size(79, 17)
        Me.radbutAuxAtResetDoNothing.TabIndex = 0
        Me.radbutAuxAtResetDoNothing.Text = "Do Nothing"
        Me.radbutAuxAtResetDoNothing.UseVisualStyleBackColor = True
        '
        'lblAuxRelayPowOnInvertText
        '
        Me.lblAuxRelayPowOnInvertText.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblAuxRelayPowOnInvertText.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAuxRelayPowOnInvertText.Enabled = False
        Me.lblAuxRelayPowOnInvertText.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAuxRelayPowOnInvertText.Location = New System.Drawing.Point(160, 336)
        Me.lblAuxRelayPowOnInvertText.Name = "lblAuxRelayPowOnInvertText"
        Me.lblAuxRelayPowOnInvertText.Size = New System.Drawing.Size(36, 21)
        Me.lblAuxRelayPowOnInvertText.TabIndex = 29
        Me.lblAuxRelayPowOnInvertText.Text = "Yes"
        Me.lblAuxRelayPowOnInvertText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grpboxAuxInvertAtPON
        '
        Me.grpboxAuxInvertAtPON.Controls.Add(Me.radbutAuxRelayInvertPonNoChange)
        Me.grpboxAuxInvertAtPON.Controls.Add(Me.radbutAuxRelayInvertPonNo)
        Me.grpboxAuxInvertAtPON.Controls.Add(Me.radbutAuxRelayInvertPonYes)
        Me.grpboxAuxInvertAtPON.ForeColor = System.Drawing.SystemColors.ControlText
        Me.grpboxAuxInvertAtPON.Location = New System.Drawing.Point(208, 325)
        Me.grpboxAuxInvertAtPON.Name = "grpboxAuxInvertAtPON"
        Me.grpboxAuxInvertAtPON.Size = New System.Drawing.Size(202, 42)
        Me.grpboxAuxInvertAtPON.TabIndex = 28
        Me.grpboxAuxInvertAtPON.TabStop = False
        Me.grpboxAuxInvertAtPON.Text = "AUX Invert @ Power Up"
        '
        'radbutAuxRelayInvertPonNoChange
        '
        Me.radbutAuxRelayInvertPonNoChange.AutoSize = True
        Me.radbutAuxRelayInvertPonNoChange.Checked = True
        Me.radbutAuxRelayInvertPonNoChange.Location = New System.Drawing.Point(110, 16)
        Me.radbutAuxRelayInvertPonNoChange.Name = "radbutAuxRelayInvertPonNoChange"
        Me.radbutAuxRelayInvertPonNoChange.Size = New System.Drawing.Size(79, 17)
        Me.radbutAuxRelayInvertPonNoChange.TabIndex = 2
        Me.radbutAuxRelayInvertPonNoChange.TabStop = True
        Me.radbutAuxRelayInvertPonNoChange.Text = "No Change"
        Me.radbutAuxRelayInvertPonNoChange.UseVisualStyleBackColor = True
        '
        'radbutAuxRelayInvertPonNo
        '
        Me.radbutAuxRelayInvertPonNo.AutoSize = True
        Me.radbutAuxRelayInvertPonNo.Location = New System.Drawing.Point(65, 16)
        Me.radbutAuxRelayInvertPonNo.Name = "radbutAuxRelayInvertPonNo"
        Me.radbutAuxRelayInvertPonNo.Size = New System.Drawing.Size(39, 17)
        Me.radbutAuxRelayInvertPonNo.TabIndex = 1
        Me.radbutAuxRelayInvertPonNo.Text = "No"
        Me.radbutAuxRelayInvertPonNo.UseVisualStyleBackColor = True
        '
        'radbutAuxRelayInvertPonYes
        '
        Me.radbutAuxRelayInvertPonYes.AutoSize = True
        Me.radbutAuxRelayInvertPonYes.Location = New System.Drawing.Point(16, 16)
        Me.radbutAuxRelayInvertPonYes.Name = "radbutAuxRelayInvertPonYes"
        Me.radbutAuxRelayInvertPonYes.Size = New System.Drawing.Size(43, 17)
        Me.radbutAuxRelayInvertPonYes.TabIndex = 0
        Me.radbutAuxRelayInvertPonYes.Text = "Yes"
        Me.radbutAuxRelayInvertPonYes.UseVisualStyleBackColor = True
        '
        'lblAuxRelayPowOnInvert
        '
        Me.lblAuxRelayPowOnInvert.CausesValidation = False
        Me.lblAuxRelayPowOnInvert.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAuxRelayPowOnInvert.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAuxRelayPowOnInvert.Location = New System.Drawing.Point(14, 336)
        Me.lblAuxRelayPowOnInvert.Name = "lblAuxRelayPowOnInvert"
        Me.lblAuxRelayPowOnInvert.Size = New System.Drawing.Size(136, 21)
        Me.lblAuxRelayPowOnInvert.TabIndex = 27
        Me.lblAuxRelayPowOnInvert.Text = "AUX Power On Invert"
        Me.lblAuxRelayPowOnInvert.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'fclsIO_Misc
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnExit
        Me.ClientSize = New System.Drawing.Size(434, 435)
        Me.Controls.Add(Me.lblAuxRelayPowOnInvertText)
        Me.Controls.Add(Me.grpboxAuxInvertAtPON)
        Me.Controls.Add(Me.lblAuxRelayPowOnInvert)
        Me.Controls.Add(Me.grpboxAuxRelayAtReset)
        Me.Controls.Add(Me.lblAuxRelayAtResetText)
        Me.Controls.Add(Me.lblAuxRelayAtReset)
        Me.Controls.Add(Me.lblNvEdgeEnabledText)
        Me.Controls.Add(Me.lblBuzzerDisabled)
        Me.Controls.Add(Me.grpboxNvEdgeChange)
        Me.Controls.Add(Me.lblNvEdgeEnable)
        Me.Controls.Add(Me.lbl5msTicsDesc)
        Me.Controls.Add(Me.grboxBuzzerDisable)
        Me.Controls.Add(Me.lblNvBuzzerDisabled)
        Me.Controls.Add(Me.chboxSaveNvBuzzer)
        Me.Controls.Add(Me.txtboxResetBuzzTime)
        Me.Controls.Add(Me.btnSaveData)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnReloadPageData)
        Me.Controls.Add(Me.lblResetBuzzer)
        Me.Controls.Add(Me.lblBuzzTimeSecs)
        Me.Controls.Add(Me.lblResetRlyTime)
        Me.Controls.Add(Me.txtboxRelayTime)
        Me.Controls.Add(Me.lblCurrentResetPulse)
        Me.Controls.Add(Me.chboxResetRelayPulse)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fclsIO_Misc"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "IO Options"
        Me.grboxBuzzerDisable.ResumeLayout(False)
        Me.grboxBuzzerDisable.PerformLayout()
        Me.grpboxNvEdgeChange.ResumeLayout(False)
        Me.grpboxNvEdgeChange.PerformLayout()
        Me.grpboxAuxRelayAtReset.ResumeLayout(False)
        Me.grpboxAuxRelayAtReset.PerformLayout()
        Me.grpboxAuxInvertAtPON.ResumeLayout(False)
        Me.grpboxAuxInvertAtPON.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
