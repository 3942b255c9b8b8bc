<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fclsCheck_IO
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fclsCheck_IO))
        Me.btnExit = New System.Windows.Forms.Button()
        Me.grboxAnalogDisplay = New System.Windows.Forms.GroupBox()
        Me.radbutSelectVolt = New System.Windows.Forms.RadioButton()
        Me.radbutSelectRaw = New System.Windows.Forms.RadioButton()
        Me.lblCurAnalogValue = New System.Windows.Forms.Label()
        Me.lblCurrentAnalog = New System.Windows.Forms.Label()
        Me.lblDigitalInputValueText = New System.Windows.Forms.Label()
        Me.lblDigitalInput = New System.Windows.Forms.Label()
        Me.btnAdInRefresh = New System.Windows.Forms.Button()
        Me.lblInputEdgeText = New System.Windows.Forms.Label()
        Me.lblDigitalEdge = New System.Windows.Forms.Label()
        Me.btnRefeshDigitalIn = New System.Windows.Forms.Button()
        Me.lblAux_PciRelay1Text = New System.Windows.Forms.Label()
        Me.lblAux_PciRelay1 = New System.Windows.Forms.Label()
        Me.btnAuxPciRelay1_OnOff = New System.Windows.Forms.Button()
        Me.btnPwrMod_PciRelay2_OnOff = New System.Windows.Forms.Button()
        Me.lblPwrMod_PciRelay2Text = New System.Windows.Forms.Label()
        Me.lblPwrMod_PciRelay2 = New System.Windows.Forms.Label()
        Me.btnBuzzerOnOff = New System.Windows.Forms.Button()
        Me.lblBuzzerText = New System.Windows.Forms.Label()
        Me.lblBuzzer = New System.Windows.Forms.Label()
        Me.grpboxPageRefresh = New System.Windows.Forms.GroupBox()
        Me.radbutRfrsh10Sec = New System.Windows.Forms.RadioButton()
        Me.radbutRfrsh3sec = New System.Windows.Forms.RadioButton()
        Me.radbutRfrshOff = New System.Windows.Forms.RadioButton()
        Me.radbutRfrsh1Sec = New System.Windows.Forms.RadioButton()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lblPciDigitalIN = New System.Windows.Forms.Label()
        Me.lblPciDigitalOut = New System.Windows.Forms.Label()
        Me.lblPciDigInHexText = New System.Windows.Forms.Label()
        Me.lblPciDigInBinaryText = New System.Windows.Forms.Label()
        Me.lblBinary = New System.Windows.Forms.Label()
        Me.numudPciDigOut = New System.Windows.Forms.NumericUpDown()
        Me.lblPciDigOutBinaryText = New System.Windows.Forms.Label()
        Me.btnRrfrshDigIn = New System.Windows.Forms.Button()
        Me.btnWritePciDigOut = New System.Windows.Forms.Button()
        Me.grpboxPciDiDo = New System.Windows.Forms.GroupBox()
        Me.radbutDoIncNo = New System.Windows.Forms.RadioButton()
        Me.radbutDoIncYes = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.grboxAnalogDisplay.SuspendLayout()
        Me.grpboxPageRefresh.SuspendLayout()
        CType(Me.numudPciDigOut, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpboxPciDiDo.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnExit
        '
        Me.btnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnExit.Location = New System.Drawing.Point(362, 400)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(64, 24)
        Me.btnExit.TabIndex = 8
        Me.btnExit.Text = "Exit"
        '
        'grboxAnalogDisplay
        '
        Me.grboxAnalogDisplay.Controls.Add(Me.radbutSelectVolt)
        Me.grboxAnalogDisplay.Controls.Add(Me.radbutSelectRaw)
        Me.grboxAnalogDisplay.ForeColor = System.Drawing.SystemColors.ControlText
        Me.grboxAnalogDisplay.Location = New System.Drawing.Point(203, 14)
        Me.grboxAnalogDisplay.Name = "grboxAnalogDisplay"
        Me.grboxAnalogDisplay.Size = New System.Drawing.Size(138, 44)
        Me.grboxAnalogDisplay.TabIndex = 19
        Me.grboxAnalogDisplay.TabStop = False
        Me.grboxAnalogDisplay.Text = "Analog Display Option"
        '
        'radbutSelectVolt
        '
        Me.radbutSelectVolt.Checked = True
        Me.radbutSelectVolt.Location = New System.Drawing.Point(9, 19)
        Me.radbutSelectVolt.Name = "radbutSelectVolt"
        Me.radbutSelectVolt.Size = New System.Drawing.Size(48, 14)
        Me.radbutSelectVolt.TabIndex = 0
        Me.radbutSelectVolt.TabStop = True
        Me.radbutSelectVolt.Text = "Volts"
        '
        'radbutSelectRaw
        '
        Me.radbutSelectRaw.Location = New System.Drawing.Point(65, 19)
        Me.radbutSelectRaw.Name = "radbutSelectRaw"
        Me.radbutSelectRaw.Size = New System.Drawing.Size(57, 14)
        Me.radbutSelectRaw.TabIndex = 0
        Me.radbutSelectRaw.Text = "Hex"
        '
        'lblCurAnalogValue
        '
        Me.lblCurAnalogValue.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblCurAnalogValue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCurAnalogValue.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurAnalogValue.Location = New System.Drawing.Point(135, 26)
        Me.lblCurAnalogValue.Name = "lblCurAnalogValue"
        Me.lblCurAnalogValue.Size = New System.Drawing.Size(56, 21)
        Me.lblCurAnalogValue.TabIndex = 18
        Me.lblCurAnalogValue.Text = "25.5"
        Me.lblCurAnalogValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCurrentAnalog
        '
        Me.lblCurrentAnalog.CausesValidation = False
        Me.lblCurrentAnalog.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentAnalog.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCurrentAnalog.Location = New System.Drawing.Point(25, 26)
        Me.lblCurrentAnalog.Name = "lblCurrentAnalog"
        Me.lblCurrentAnalog.Size = New System.Drawing.Size(104, 21)
        Me.lblCurrentAnalog.TabIndex = 17
        Me.lblCurrentAnalog.Text = "Analog Input:"
        Me.lblCurrentAnalog.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDigitalInputValueText
        '
        Me.lblDigitalInputValueText.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblDigitalInputValueText.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDigitalInputValueText.Enabled = False
        Me.lblDigitalInputValueText.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDigitalInputValueText.Location = New System.Drawing.Point(135, 73)
        Me.lblDigitalInputValueText.Name = "lblDigitalInputValueText"
        Me.lblDigitalInputValueText.Size = New System.Drawing.Size(56, 21)
        Me.lblDigitalInputValueText.TabIndex = 24
        Me.lblDigitalInputValueText.Text = "High"
        Me.lblDigitalInputValueText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDigitalInput
        '
        Me.lblDigitalInput.CausesValidation = False
        Me.lblDigitalInput.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDigitalInput.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDigitalInput.Location = New System.Drawing.Point(25, 73)
        Me.lblDigitalInput.Name = "lblDigitalInput"
        Me.lblDigitalInput.Size = New System.Drawing.Size(104, 21)
        Me.lblDigitalInput.TabIndex = 23
        Me.lblDigitalInput.Text = "Digital Input:"
        Me.lblDigitalInput.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnAdInRefresh
        '
        Me.btnAdInRefresh.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAdInRefresh.Location = New System.Drawing.Point(359, 24)
        Me.btnAdInRefresh.Name = "btnAdInRefresh"
        Me.btnAdInRefresh.Size = New System.Drawing.Size(72, 24)
        Me.btnAdInRefresh.TabIndex = 25
        Me.btnAdInRefresh.Text = "Refresh AD"
        Me.btnAdInRefresh.UseVisualStyleBackColor = True
        '
        'lblInputEdgeText
        '
        Me.lblInputEdgeText.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblInputEdgeText.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblInputEdgeText.Enabled = False
        Me.lblInputEdgeText.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputEdgeText.Location = New System.Drawing.Point(280, 73)
        Me.lblInputEdgeText.Name = "lblInputEdgeText"
        Me.lblInputEdgeText.Size = New System.Drawing.Size(46, 21)
        Me.lblInputEdgeText.TabIndex = 27
        Me.lblInputEdgeText.Text = "Yes"
        Me.lblInputEdgeText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDigitalEdge
        '
        Me.lblDigitalEdge.CausesValidation = False
        Me.lblDigitalEdge.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDigitalEdge.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDigitalEdge.Location = New System.Drawing.Point(200, 73)
        Me.lblDigitalEdge.Name = "lblDigitalEdge"
        Me.lblDigitalEdge.Size = New System.Drawing.Size(74, 21)
        Me.lblDigitalEdge.TabIndex = 26
        Me.lblDigitalEdge.Text = "Input Edge:"
        Me.lblDigitalEdge.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnRefeshDigitalIn
        '
        Me.btnRefeshDigitalIn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnRefeshDigitalIn.Location = New System.Drawing.Point(359, 71)
        Me.btnRefeshDigitalIn.Name = "btnRefeshDigitalIn"
        Me.btnRefeshDigitalIn.Size = New System.Drawing.Size(72, 24)
        Me.btnRefeshDigitalIn.TabIndex = 28
        Me.btnRefeshDigitalIn.Text = "Refresh DI"
        Me.btnRefeshDigitalIn.UseVisualStyleBackColor = True
        '
        'lblAux_PciRelay1Text
        '
        Me.lblAux_PciRelay1Text.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblAux_PciRelay1Text.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAux_PciRelay1Text.Enabled = False
        Me.lblAux_PciRelay1Text.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAux_PciRelay1Text.Location = New System.Drawing.Point(135, 120)
        Me.lblAux_PciRelay1Text.Name = "lblAux_PciRelay1Text"
        Me.lblAux_PciRelay1Text.Size = New System.Drawing.Size(56, 21)
        Me.lblAux_PciRelay1Text.TabIndex = 30
        Me.lblAux_PciRelay1Text.Text = "Off"
        Me.lblAux_PciRelay1Text.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAux_PciRelay1
        '
        Me.lblAux_PciRelay1.CausesValidation = False
        Me.lblAux_PciRelay1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAux_PciRelay1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAux_PciRelay1.Location = New System.Drawing.Point(25, 120)
        Me.lblAux_PciRelay1.Name = "lblAux_PciRelay1"
        Me.lblAux_PciRelay1.Size = New System.Drawing.Size(104, 21)
        Me.lblAux_PciRelay1.TabIndex = 29
        Me.lblAux_PciRelay1.Text = "PCI Relay #1:"
        Me.lblAux_PciRelay1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnAuxPciRelay1_OnOff
        '
        Me.btnAuxPciRelay1_OnOff.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAuxPciRelay1_OnOff.Location = New System.Drawing.Point(359, 118)
        Me.btnAuxPciRelay1_OnOff.Name = "btnAuxPciRelay1_OnOff"
        Me.btnAuxPciRelay1_OnOff.Size = New System.Drawing.Size(72, 24)
        Me.btnAuxPciRelay1_OnOff.TabIndex = 31
        Me.btnAuxPciRelay1_OnOff.Text = "Relay Off"
        Me.btnAuxPciRelay1_OnOff.UseVisualStyleBackColor = True
        '
        'btnPwrMod_PciRelay2_OnOff
        '
        Me.btnPwrMod_PciRelay2_OnOff.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnPwrMod_PciRelay2_OnOff.Location = New System.Drawing.Point(359, 165)
        Me.btnPwrMod_PciRelay2_OnOff.Name = "btnPwrMod_PciRelay2_OnOff"
        Me.btnPwrMod_PciRelay2_OnOff.Size = New System.Drawing.Size(72, 24)
        Me.btnPwrMod_PciRelay2_OnOff.TabIndex = 35
        Me.btnPwrMod_PciRelay2_OnOff.Text = "PwrMod Off"
        Me.btnPwrMod_PciRelay2_OnOff.UseVisualStyleBackColor = True
        '
        'lblPwrMod_PciRelay2Text
        '
        Me.lblPwrMod_PciRelay2Text.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblPwrMod_PciRelay2Text.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPwrMod_PciRelay2Text.Enabled = False
        Me.lblPwrMod_PciRelay2Text.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPwrMod_PciRelay2Text.Location = New System.Drawing.Point(135, 167)
        Me.lblPwrMod_PciRelay2Text.Name = "lblPwrMod_PciRelay2Text"
        Me.lblPwrMod_PciRelay2Text.Size = New System.Drawing.Size(56, 21)
        Me.lblPwrMod_PciRelay2Text.TabIndex = 34
        Me.lblPwrMod_PciRelay2Text.Text = "Off"
        Me.lblPwrMod_PciRelay2Text.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPwrMod_PciRelay2
        '
        Me.lblPwrMod_PciRelay2.CausesValidation = False
        Me.lblPwrMod_PciRelay2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPwrMod_PciRelay2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPwrMod_PciRelay2.Location = New System.Drawing.Point(12, 167)
        Me.lblPwrMod_PciRelay2.Name = "lblPwrMod_PciRelay2"
        Me.lblPwrMod_PciRelay2.Size = New System.Drawing.Size(117, 21)
        Me.lblPwrMod_PciRelay2.TabIndex = 33
        Me.lblPwrMod_PciRelay2.Text = "AC Power Module:"
        Me.lblPwrMod_PciRelay2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnBuzzerOnOff
        '
        Me.btnBuzzerOnOff.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnBuzzerOnOff.Location = New System.Drawing.Point(359, 212)
        Me.btnBuzzerOnOff.Name = "btnBuzzerOnOff"
        Me.btnBuzzerOnOff.Size = New System.Drawing.Size(72, 24)
        Me.btnBuzzerOnOff.TabIndex = 39
        Me.btnBuzzerOnOff.Text = "Buzzer Off"
        Me.btnBuzzerOnOff.UseVisualStyleBackColor = True
        '
        'lblBuzzerText
        '
        Me.lblBuzzerText.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblBuzzerText.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBuzzerText.Enabled = False
        Me.lblBuzzerText.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBuzzerText.Location = New System.Drawing.Point(135, 214)
        Me.lblBuzzerText.Name = "lblBuzzerText"
        Me.lblBuzzerText.Size = New System.Drawing.Size(82, 21)
        Me.lblBuzzerText.TabIndex = 38
        Me.lblBuzzerText.Text = "Disabled"
        Me.lblBuzzerText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBuzzer
        '
        Me.lblBuzzer.CausesValidation = False
        Me.lblBuzzer.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBuzzer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblBuzzer.Location = New System.Drawing.Point(12, 214)
        Me.lblBuzzer.Name = "lblBuzzer"
        Me.lblBuzzer.Size = New System.Drawing.Size(117, 21)
        Me.lblBuzzer.TabIndex = 37
        Me.lblBuzzer.Text = "Buzzer:"
        Me.lblBuzzer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grpboxPageRefresh
        '
        Me.grpboxPageRefresh.Controls.Add(Me.radbutRfrsh10Sec)
        Me.grpboxPageRefresh.Controls.Add(Me.radbutRfrsh3sec)
        Me.grpboxPageRefresh.Controls.Add(Me.radbutRfrshOff)
        Me.grpboxPageRefresh.Controls.Add(Me.radbutRfrsh1Sec)
        Me.grpboxPageRefresh.Location = New System.Drawing.Point(15, 390)
        Me.grpboxPageRefresh.Name = "grpboxPageRefresh"
        Me.grpboxPageRefresh.Size = New System.Drawing.Size(310, 44)
        Me.grpboxPageRefresh.TabIndex = 41
        Me.grpboxPageRefresh.TabStop = False
        Me.grpboxPageRefresh.Text = "Page Refresh Timers"
        '
        'radbutRfrsh10Sec
        '
        Me.radbutRfrsh10Sec.AutoSize = True
        Me.radbutRfrsh10Sec.Location = New System.Drawing.Point(227, 19)
        Me.radbutRfrsh10Sec.Name = "radbutRfrsh10Sec"
        Me.radbutRfrsh10Sec.Size = New System.Drawing.Size(59, 17)
        Me.radbutRfrsh10Sec.TabIndex = 3
        Me.radbutRfrsh10Sec.Text = "10 Sec"
        Me.radbutRfrsh10Sec.UseVisualStyleBackColor = True
        '
        'radbutRfrsh3sec
        '
        Me.radbutRfrsh3sec.AutoSize = True
        Me.radbutRfrsh3sec.Location = New System.Drawing.Point(152, 19)
        Me.radbutRfrsh3sec.Name = "radbutRfrsh3sec"
        Me.radbutRfrsh3sec.Size = New System.Drawing.Size(62, 17)
        Me.radbutRfrsh3sec.TabIndex = 2
        Me.radbutRfrsh3sec.Text = "3.0 Sec"
        Me.radbutRfrsh3sec.UseVisualStyleBackColor = True
        '
        'radbutRfrshOff
        '
        Me.radbutRfrshOff.AutoSize = True
        Me.radbutRfrshOff.Checked = True
        Me.radbutRfrshOff.Location = New System.Drawing.Point(25, 19)
        Me.radbutRfrshOff.Name = "radbutRfrshOff"
        Me.radbutRfrshOff.Size = New System.Drawing.Size(39, 17)
        Me.radbutRfrshOff.TabIndex = 1
        Me.radbutRfrshOff.TabStop = True
        Me.radbutRfrshOff.Text = "Off"
        Me.radbutRfrshOff.UseVisualStyleBackColor = True
        '
        'radbutRfrsh1Sec
        '
        Me.radbutRfrsh1Sec.AutoSize = True
        Me.radbutRfrsh1Sec.Location = New System.Drawing.Point(77, 19)
        Me.radbutRfrsh1Sec.Name = "radbutRfrsh1Sec"
        Me.radbutRfrsh1Sec.Size = New System.Drawing.Size(62, 17)
        Me.radbutRfrsh1Sec.TabIndex = 0
        Me.radbutRfrsh1Sec.Text = "1.0 Sec"
        Me.radbutRfrsh1Sec.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'lblPciDigitalIN
        '
        Me.lblPciDigitalIN.CausesValidation = False
        Me.lblPciDigitalIN.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPciDigitalIN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPciDigitalIN.Location = New System.Drawing.Point(18, 31)
        Me.lblPciDigitalIN.Name = "lblPciDigitalIN"
        Me.lblPciDigitalIN.Size = New System.Drawing.Size(96, 21)
        Me.lblPciDigitalIN.TabIndex = 37
        Me.lblPciDigitalIN.Text = "PCI Digital In:"
        Me.lblPciDigitalIN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPciDigitalOut
        '
        Me.lblPciDigitalOut.CausesValidation = False
        Me.lblPciDigitalOut.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPciDigitalOut.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPciDigitalOut.Location = New System.Drawing.Point(34, 66)
        Me.lblPciDigitalOut.Name = "lblPciDigitalOut"
        Me.lblPciDigitalOut.Size = New System.Drawing.Size(80, 21)
        Me.lblPciDigitalOut.TabIndex = 42
        Me.lblPciDigitalOut.Text = "Digital Out:"
        Me.lblPciDigitalOut.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPciDigInHexText
        '
        Me.lblPciDigInHexText.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblPciDigInHexText.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPciDigInHexText.Enabled = False
        Me.lblPciDigInHexText.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPciDigInHexText.Location = New System.Drawing.Point(120, 31)
        Me.lblPciDigInHexText.Name = "lblPciDigInHexText"
        Me.lblPciDigInHexText.Size = New System.Drawing.Size(56, 21)
        Me.lblPciDigInHexText.TabIndex = 43
        Me.lblPciDigInHexText.Text = "0xF"
        Me.lblPciDigInHexText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPciDigInBinaryText
        '
        Me.lblPciDigInBinaryText.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblPciDigInBinaryText.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPciDigInBinaryText.Enabled = False
        Me.lblPciDigInBinaryText.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPciDigInBinaryText.Location = New System.Drawing.Point(202, 31)
        Me.lblPciDigInBinaryText.Name = "lblPciDigInBinaryText"
        Me.lblPciDigInBinaryText.Size = New System.Drawing.Size(84, 21)
        Me.lblPciDigInBinaryText.TabIndex = 44
        Me.lblPciDigInBinaryText.Text = "0 0 0 0"
        Me.lblPciDigInBinaryText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBinary
        '
        Me.lblBinary.CausesValidation = False
        Me.lblBinary.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBinary.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblBinary.Location = New System.Drawing.Point(202, 12)
        Me.lblBinary.Name = "lblBinary"
        Me.lblBinary.Size = New System.Drawing.Size(84, 19)
        Me.lblBinary.TabIndex = 46
        Me.lblBinary.Text = "Binary"
        Me.lblBinary.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'numudPciDigOut
        '
        Me.numudPciDigOut.Hexadecimal = True
        Me.numudPciDigOut.Location = New System.Drawing.Point(138, 66)
        Me.numudPciDigOut.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numudPciDigOut.Name = "numudPciDigOut"
        Me.numudPciDigOut.Size = New System.Drawing.Size(38, 20)
        Me.numudPciDigOut.TabIndex = 48
        '
        'lblPciDigOutBinaryText
        '
        Me.lblPciDigOutBinaryText.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblPciDigOutBinaryText.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPciDigOutBinaryText.Enabled = False
        Me.lblPciDigOutBinaryText.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPciDigOutBinaryText.Location = New System.Drawing.Point(202, 66)
        Me.lblPciDigOutBinaryText.Name = "lblPciDigOutBinaryText"
        Me.lblPciDigOutBinaryText.Size = New System.Drawing.Size(84, 21)
        Me.lblPciDigOutBinaryText.TabIndex = 49
        Me.lblPciDigOutBinaryText.Text = "0 0 0 0"
        Me.lblPciDigOutBinaryText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnRrfrshDigIn
        '
        Me.btnRrfrshDigIn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnRrfrshDigIn.Location = New System.Drawing.Point(313, 29)
        Me.btnRrfrshDigIn.Name = "btnRrfrshDigIn"
        Me.btnRrfrshDigIn.Size = New System.Drawing.Size(72, 24)
        Me.btnRrfrshDigIn.TabIndex = 50
        Me.btnRrfrshDigIn.Text = "Refresh Di"
        Me.btnRrfrshDigIn.UseVisualStyleBackColor = True
        '
        'btnWritePciDigOut
        '
        Me.btnWritePciDigOut.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnWritePciDigOut.Location = New System.Drawing.Point(313, 64)
        Me.btnWritePciDigOut.Name = "btnWritePciDigOut"
        Me.btnWritePciDigOut.Size = New System.Drawing.Size(72, 24)
        Me.btnWritePciDigOut.TabIndex = 51
        Me.btnWritePciDigOut.Text = "Write Do"
        Me.btnWritePciDigOut.UseVisualStyleBackColor = True
        '
        'grpboxPciDiDo
        '
        Me.grpboxPciDiDo.Controls.Add(Me.radbutDoIncNo)
        Me.grpboxPciDiDo.Controls.Add(Me.radbutDoIncYes)
        Me.grpboxPciDiDo.Controls.Add(Me.Label1)
        Me.grpboxPciDiDo.Controls.Add(Me.btnWritePciDigOut)
        Me.grpboxPciDiDo.Controls.Add(Me.lblPciDigitalOut)
        Me.grpboxPciDiDo.Controls.Add(Me.btnRrfrshDigIn)
        Me.grpboxPciDiDo.Controls.Add(Me.lblPciDigOutBinaryText)
        Me.grpboxPciDiDo.Controls.Add(Me.numudPciDigOut)
        Me.grpboxPciDiDo.Controls.Add(Me.lblBinary)
        Me.grpboxPciDiDo.Controls.Add(Me.lblPciDigitalIN)
        Me.grpboxPciDiDo.Controls.Add(Me.lblPciDigInBinaryText)
        Me.grpboxPciDiDo.Controls.Add(Me.lblPciDigInHexText)
        Me.grpboxPciDiDo.Location = New System.Drawing.Point(15, 253)
        Me.grpboxPciDiDo.Name = "grpboxPciDiDo"
        Me.grpboxPciDiDo.Size = New System.Drawing.Size(415, 121)
        Me.grpboxPciDiDo.TabIndex = 52
        Me.grpboxPciDiDo.TabStop = False
        Me.grpboxPciDiDo.Text = "PCI Only Digital In-Out"
        '
        'radbutDoIncNo
        '
        Me.radbutDoIncNo.AutoSize = True
        Me.radbutDoIncNo.Location = New System.Drawing.Point(227, 97)
        Me.radbutDoIncNo.Name = "radbutDoIncNo"
        Me.radbutDoIncNo.Size = New System.Drawing.Size(39, 17)
        Me.radbutDoIncNo.TabIndex = 54
        Me.radbutDoIncNo.Text = "No"
        Me.radbutDoIncNo.UseVisualStyleBackColor = True
        '
        'radbutDoIncYes
        '
        Me.radbutDoIncYes.AutoSize = True
        Me.radbutDoIncYes.Checked = True
        Me.radbutDoIncYes.Location = New System.Drawing.Point(152, 97)
        Me.radbutDoIncYes.Name = "radbutDoIncYes"
        Me.radbutDoIncYes.Size = New System.Drawing.Size(43, 17)
        Me.radbutDoIncYes.TabIndex = 53
        Me.radbutDoIncYes.TabStop = True
        Me.radbutDoIncYes.Text = "Yes"
        Me.radbutDoIncYes.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.CausesValidation = False
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(30, 95)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(109, 21)
        Me.Label1.TabIndex = 52
        Me.Label1.Text = "Timer Incr DigOut"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'fclsCheck_IO
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.CancelButton = Me.btnExit
        Me.ClientSize = New System.Drawing.Size(440, 448)
        Me.Controls.Add(Me.grpboxPciDiDo)
        Me.Controls.Add(Me.grpboxPageRefresh)
        Me.Controls.Add(Me.btnBuzzerOnOff)
        Me.Controls.Add(Me.lblBuzzerText)
        Me.Controls.Add(Me.lblBuzzer)
        Me.Controls.Add(Me.btnPwrMod_PciRelay2_OnOff)
        Me.Controls.Add(Me.lblPwrMod_PciRelay2Text)
        Me.Controls.Add(Me.lblPwrMod_PciRelay2)
        Me.Controls.Add(Me.btnAuxPciRelay1_OnOff)
        Me.Controls.Add(Me.lblAux_PciRelay1Text)
        Me.Controls.Add(Me.lblAux_PciRelay1)
        Me.Controls.Add(Me.btnRefeshDigitalIn)
        Me.Controls.Add(Me.lblInputEdgeText)
        Me.Controls.Add(Me.lblDigitalEdge)
        Me.Controls.Add(Me.btnAdInRefresh)
        Me.Controls.Add(Me.lblDigitalInputValueText)
        Me.Controls.Add(Me.lblDigitalInput)
        Me.Controls.Add(Me.grboxAnalogDisplay)
        Me.Controls.Add(Me.lblCurAnalogValue)
        Me.Controls.Add(Me.lblCurrentAnalog)
        Me.Controls.Add(Me.btnExit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fclsCheck_IO"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Check IO"
        Me.grboxAnalogDisplay.ResumeLayout(False)
        Me.grpboxPageRefresh.ResumeLayout(False)
        Me.grpboxPageRefresh.PerformLayout()
        CType(Me.numudPciDigOut, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpboxPciDiDo.ResumeLayout(False)
        Me.grpboxPciDiDo.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnExit As Button
    Friend WithEvents grboxAnalogDisplay As GroupBox
    Friend WithEvents radbutSelectVolt As RadioButton
    Friend WithEvents radbutSelectRaw As RadioButton
    Friend WithEvents lblCurAnalogValue As Label
    Friend WithEvents lblCurrentAnalog As Label
    Friend WithEvents lblDigitalInputValueText As Label
    Friend WithEvents lblDigitalInput As Label
    Friend WithEvents btnAdInRefresh As Button
    Friend WithEvents lblInputEdgeText As Label
    Friend WithEvents lblDigitalEdge As Label
    Friend WithEvents btnRefeshDigitalIn As Button
    Friend WithEvents lblAux_PciRelay1Text As Label
    Friend WithEvents lblAux_PciRelay1 As Label
    Friend WithEvents btnAuxPciRelay1_OnOff As Button
    Friend WithEvents btnPwrMod_PciRelay2_OnOff As Button
    Friend WithEvents lblPwrMod_PciRelay2Text As Label
    Friend WithEvents lblPwrMod_PciRelay2 As Label
    Friend WithEvents lblBuzzerText As Label
    Friend WithEvents lblBuzzer As Label
    Friend WithEvents grpboxPageRefresh As GroupBox
    Friend WithEvents radbutRfrsh3sec As RadioButton
    Friend WithEvents radbutRfrshOff As RadioButton
    Friend WithEvents radbutRfrsh1Sec As RadioButton
    Friend WithEvents radbutRfrsh10Sec As RadioButton
    Friend WithEvents Timer1 As Timer
    Private WithEvents btnBuzzerOnOff As Button
    Friend WithEvents lblPciDigitalIN As Label
    Friend WithEvents lblPciDigitalOut As Label
    Friend WithEvents lblPciDigInHexText As Label
    Friend WithEvents lblPciDigInBinaryText As Label
    Friend WithEvents lblBinary As Label
    Friend WithEvents numudPciDigOut As NumericUpDown
    Friend WithEvents lblPciDigOutBinaryText As Label
    Friend WithEvents btnRrfrshDigIn As Button
    Friend WithEvents btnWritePciDigOut As Button
    Friend WithEvents grpboxPciDiDo As GroupBox
    Friend WithEvents radbutDoIncNo As RadioButton
    Friend WithEvents radbutDoIncYes As RadioButton
    Friend WithEvents Label1 As Label
End Class
