Option Strict Off
Option Explicit On
Partial Class fclsTempTickle
#Region "Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fclsTempTickle))
        Me.lblCurrentTemp = New System.Windows.Forms.Label
        Me.grboxTempSel = New System.Windows.Forms.GroupBox
        Me.radbutSelectC = New System.Windows.Forms.RadioButton
        Me.radbutSelectF = New System.Windows.Forms.RadioButton
        Me.lblCurTemp = New System.Windows.Forms.Label
        Me.lblTotalTickles = New System.Windows.Forms.Label
        Me.lblTickleCount = New System.Windows.Forms.Label
        Me.lblCurResetCnt = New System.Windows.Forms.Label
        Me.lblTotalResetCount = New System.Windows.Forms.Label
        Me.chboxClearResetCount = New System.Windows.Forms.CheckBox
        Me.lblNvTempOffset = New System.Windows.Forms.Label
        Me.txtboxNvTempOff = New System.Windows.Forms.TextBox
        Me.chboxNvTempOffet = New System.Windows.Forms.CheckBox
        Me.btnSaveData = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnReloadPageData = New System.Windows.Forms.Button
        Me.lblNotice = New System.Windows.Forms.Label
        Me.grpbxLowTmpOpt = New System.Windows.Forms.GroupBox
        Me.lblOptionStatusText = New System.Windows.Forms.Label
        Me.lblOptionStatus = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.radbutClearOpt = New System.Windows.Forms.RadioButton
        Me.radbutEnable = New System.Windows.Forms.RadioButton
        Me.radbutNoChange = New System.Windows.Forms.RadioButton
        Me.chkboxBuzzTemp2 = New System.Windows.Forms.CheckBox
        Me.chkboxResetRelayTemp2 = New System.Windows.Forms.CheckBox
        Me.chkboxBuzzTemp1 = New System.Windows.Forms.CheckBox
        Me.chkboxTemp1AuxRelay = New System.Windows.Forms.CheckBox
        Me.txtboxHysTemp = New System.Windows.Forms.TextBox
        Me.txtboxLowTemp2 = New System.Windows.Forms.TextBox
        Me.txtboxLowTemp1 = New System.Windows.Forms.TextBox
        Me.lblHysTmp = New System.Windows.Forms.Label
        Me.lblLowTmp2 = New System.Windows.Forms.Label
        Me.lblLowTmp1 = New System.Windows.Forms.Label
        Me.grboxTempSel.SuspendLayout()
        Me.grpbxLowTmpOpt.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblCurrentTemp
        '
        Me.lblCurrentTemp.CausesValidation = False
        Me.lblCurrentTemp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentTemp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCurrentTemp.Location = New System.Drawing.Point(16, 20)
        Me.lblCurrentTemp.Name = "lblCurrentTemp"
        Me.lblCurrentTemp.Size = New System.Drawing.Size(136, 21)
        Me.lblCurrentTemp.TabIndex = 0
        Me.lblCurrentTemp.Text = "Current Temperature:"
        Me.lblCurrentTemp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grboxTempSel
        '
        Me.grboxTempSel.Controls.Add(Me.radbutSelectC)
        Me.grboxTempSel.Controls.Add(Me.radbutSelectF)
        Me.grboxTempSel.Location = New System.Drawing.Point(240, 8)
        Me.grboxTempSel.Name = "grboxTempSel"
        Me.grboxTempSel.Size = New System.Drawing.Size(110, 40)
        Me.grboxTempSel.TabIndex = 5
        Me.grboxTempSel.TabStop = False
        '
        'radbutSelectC
        '
        Me.radbutSelectC.Checked = True
        Me.radbutSelectC.Location = New System.Drawing.Point(16, 16)
        Me.radbutSelectC.Name = "radbutSelectC"
        Me.radbutSelectC.Size = New System.Drawing.Size(28, 14)
        Me.radbutSelectC.TabIndex = 0
        Me.radbutSelectC.TabStop = True
        Me.radbutSelectC.Text = "C"
        '
        'radbutSelectF
        '
        Me.radbutSelectF.Location = New System.Drawing.Point(64, 16)
        Me.radbutSelectF.Name = "radbutSelectF"
        Me.radbutSelectF.Size = New System.Drawing.Size(28, 14)
        Me.radbutSelectF.TabIndex = 1
        Me.radbutSelectF.Text = "F"
        '
        'lblCurTemp
        '
        Me.lblCurTemp.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblCurTemp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCurTemp.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurTemp.Location = New System.Drawing.Point(168, 20)
        Me.lblCurTemp.Name = "lblCurTemp"
        Me.lblCurTemp.Size = New System.Drawing.Size(56, 21)
        Me.lblCurTemp.TabIndex = 0
        Me.lblCurTemp.Text = "25.5"
        Me.lblCurTemp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotalTickles
        '
        Me.lblTotalTickles.CausesValidation = False
        Me.lblTotalTickles.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalTickles.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTotalTickles.Location = New System.Drawing.Point(16, 60)
        Me.lblTotalTickles.Name = "lblTotalTickles"
        Me.lblTotalTickles.Size = New System.Drawing.Size(136, 21)
        Me.lblTotalTickles.TabIndex = 0
        Me.lblTotalTickles.Text = "Total Tickles:"
        Me.lblTotalTickles.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTickleCount
        '
        Me.lblTickleCount.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblTickleCount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTickleCount.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTickleCount.Location = New System.Drawing.Point(168, 60)
        Me.lblTickleCount.Name = "lblTickleCount"
        Me.lblTickleCount.Size = New System.Drawing.Size(56, 21)
        Me.lblTickleCount.TabIndex = 0
        Me.lblTickleCount.Text = "65535"
        Me.lblTickleCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCurResetCnt
        '
        Me.lblCurResetCnt.CausesValidation = False
        Me.lblCurResetCnt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurResetCnt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCurResetCnt.Location = New System.Drawing.Point(16, 100)
        Me.lblCurResetCnt.Name = "lblCurResetCnt"
        Me.lblCurResetCnt.Size = New System.Drawing.Size(136, 21)
        Me.lblCurResetCnt.TabIndex = 0
        Me.lblCurResetCnt.Text = "Total Reset Count:"
        Me.lblCurResetCnt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTotalResetCount
        '
        Me.lblTotalResetCount.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblTotalResetCount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotalResetCount.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalResetCount.Location = New System.Drawing.Point(168, 100)
        Me.lblTotalResetCount.Name = "lblTotalResetCount"
        Me.lblTotalResetCount.Size = New System.Drawing.Size(56, 21)
        Me.lblTotalResetCount.TabIndex = 0
        Me.lblTotalResetCount.Text = "255"
        Me.lblTotalResetCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chboxClearResetCount
        '
        Me.chboxClearResetCount.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chboxClearResetCount.Location = New System.Drawing.Point(240, 100)
        Me.chboxClearResetCount.Name = "chboxClearResetCount"
        Me.chboxClearResetCount.Size = New System.Drawing.Size(136, 21)
        Me.chboxClearResetCount.TabIndex = 0
        Me.chboxClearResetCount.Text = "Clear Reset Count"
        '
        'lblNvTempOffset
        '
        Me.lblNvTempOffset.CausesValidation = False
        Me.lblNvTempOffset.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNvTempOffset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNvTempOffset.Location = New System.Drawing.Point(5, 137)
        Me.lblNvTempOffset.Name = "lblNvTempOffset"
        Me.lblNvTempOffset.Size = New System.Drawing.Size(177, 21)
        Me.lblNvTempOffset.TabIndex = 0
        Me.lblNvTempOffset.Text = "NV Memory High Temp Offset:"
        Me.lblNvTempOffset.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtboxNvTempOff
        '
        Me.txtboxNvTempOff.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtboxNvTempOff.Location = New System.Drawing.Point(188, 137)
        Me.txtboxNvTempOff.MaxLength = 3
        Me.txtboxNvTempOff.Name = "txtboxNvTempOff"
        Me.txtboxNvTempOff.Size = New System.Drawing.Size(36, 21)
        Me.txtboxNvTempOff.TabIndex = 1
        Me.txtboxNvTempOff.Text = "31"
        Me.txtboxNvTempOff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtboxNvTempOff.WordWrap = False
        '
        'chboxNvTempOffet
        '
        Me.chboxNvTempOffet.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chboxNvTempOffet.Location = New System.Drawing.Point(240, 137)
        Me.chboxNvTempOffet.Name = "chboxNvTempOffet"
        Me.chboxNvTempOffet.Size = New System.Drawing.Size(144, 21)
        Me.chboxNvTempOffet.TabIndex = 2
        Me.chboxNvTempOffet.Text = "Save New NV Offset"
        '
        'btnSaveData
        '
        Me.btnSaveData.Location = New System.Drawing.Point(180, 386)
        Me.btnSaveData.Name = "btnSaveData"
        Me.btnSaveData.Size = New System.Drawing.Size(104, 24)
        Me.btnSaveData.TabIndex = 4
        Me.btnSaveData.Text = "Save Updates"
        '
        'btnExit
        '
        Me.btnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnExit.Location = New System.Drawing.Point(308, 386)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(64, 24)
        Me.btnExit.TabIndex = 5
        Me.btnExit.Text = "Exit"
        '
        'btnReloadPageData
        '
        Me.btnReloadPageData.Location = New System.Drawing.Point(15, 386)
        Me.btnReloadPageData.Name = "btnReloadPageData"
        Me.btnReloadPageData.Size = New System.Drawing.Size(120, 24)
        Me.btnReloadPageData.TabIndex = 3
        Me.btnReloadPageData.Text = "Reload Page Data"
        '
        'lblNotice
        '
        Me.lblNotice.Location = New System.Drawing.Point(12, 351)
        Me.lblNotice.Name = "lblNotice"
        Me.lblNotice.Size = New System.Drawing.Size(344, 32)
        Me.lblNotice.TabIndex = 0
        Me.lblNotice.Text = "Note:     Each Load / Reload of this page causes the board to get ""TICKLED" & _
            """ when the temperature is read."
        '
        'grpbxLowTmpOpt
        '
        Me.grpbxLowTmpOpt.Controls.Add(Me.lblOptionStatusText)
        Me.grpbxLowTmpOpt.Controls.Add(Me.lblOptionStatus)
        Me.grpbxLowTmpOpt.Controls.Add(Me.GroupBox1)
        Me.grpbxLowTmpOpt.Controls.Add(Me.chkboxBuzzTemp2)
        Me.grpbxLowTmpOpt.Controls.Add(Me.chkboxResetRelayTemp2)
        Me.grpbxLowTmpOpt.Controls.Add(Me.chkboxBuzzTemp1)
        Me.grpbxLowTmpOpt.Controls.Add(Me.chkboxTemp1AuxRelay)
        Me.grpbxLowTmpOpt.Controls.Add(Me.txtboxHysTemp)
        Me.grpbxLowTmpOpt.Controls.Add(Me.txtboxLowTemp2)
        Me.grpbxLowTmpOpt.Controls.Add(Me.txtboxLowTemp1)
        Me.grpbxLowTmpOpt.Controls.Add(Me.lblHysTmp)
        Me.grpbxLowTmpOpt.Controls.Add(Me.lblLowTmp2)
        Me.grpbxLowTmpOpt.Controls.Add(Me.lblLowTmp1)
        Me.grpbxLowTmpOpt.Location = New System.Drawing.Point(19, 172)
        Me.grpbxLowTmpOpt.Name = "grpbxLowTmpOpt"
        Me.grpbxLowTmpOpt.Size = New System.Drawing.Size(357, 164)
        Me.grpbxLowTmpOpt.TabIndex = 6
        Me.grpbxLowTmpOpt.TabStop = False
        Me.grpbxLowTmpOpt.Text = "NV Low Temp Option Settings"
        '
        'lblOptionStatusText
        '
        Me.lblOptionStatusText.AutoSize = True
        Me.lblOptionStatusText.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblOptionStatusText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOptionStatusText.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOptionStatusText.ForeColor = System.Drawing.Color.Red
        Me.lblOptionStatusText.Location = New System.Drawing.Point(228, 130)
        Me.lblOptionStatusText.Name = "lblOptionStatusText"
        Me.lblOptionStatusText.Size = New System.Drawing.Size(59, 17)
        Me.lblOptionStatusText.TabIndex = 12
        Me.lblOptionStatusText.Text = "DISabled"
        Me.lblOptionStatusText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOptionStatus
        '
        Me.lblOptionStatus.AutoSize = True
        Me.lblOptionStatus.Location = New System.Drawing.Point(171, 131)
        Me.lblOptionStatus.Name = "lblOptionStatus"
        Me.lblOptionStatus.Size = New System.Drawing.Size(51, 13)
        Me.lblOptionStatus.TabIndex = 11
        Me.lblOptionStatus.Text = "Option is:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.radbutClearOpt)
        Me.GroupBox1.Controls.Add(Me.radbutEnable)
        Me.GroupBox1.Controls.Add(Me.radbutNoChange)
        Me.GroupBox1.Location = New System.Drawing.Point(19, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(312, 38)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Enable / Clear Low Temp Options"
        '
        'radbutClearOpt
        '
        Me.radbutClearOpt.AutoSize = True
        Me.radbutClearOpt.Location = New System.Drawing.Point(214, 15)
        Me.radbutClearOpt.Name = "radbutClearOpt"
        Me.radbutClearOpt.Size = New System.Drawing.Size(83, 17)
        Me.radbutClearOpt.TabIndex = 2
        Me.radbutClearOpt.TabStop = True
        Me.radbutClearOpt.Text = "Clear Option"
        Me.radbutClearOpt.UseVisualStyleBackColor = True
        '
        'radbutEnable
        '
        Me.radbutEnable.AutoSize = True
        Me.radbutEnable.Location = New System.Drawing.Point(150, 15)
        Me.radbutEnable.Name = "radbutEnable"
        Me.radbutEnable.Size = New System.Drawing.Size(58, 17)
        Me.radbutEnable.TabIndex = 1
        Me.radbutEnable.TabStop = True
        Me.radbutEnable.Text = "Enable"
        Me.radbutEnable.UseVisualStyleBackColor = True
        '
        'radbutNoChange
        '
        Me.radbutNoChange.AutoSize = True
        Me.radbutNoChange.Location = New System.Drawing.Point(65, 15)
        Me.radbutNoChange.Name = "radbutNoChange"
        Me.radbutNoChange.Size = New System.Drawing.Size(79, 17)
        Me.radbutNoChange.TabIndex = 0
        Me.radbutNoChange.TabStop = True
        Me.radbutNoChange.Text = "No Change"
        Me.radbutNoChange.UseVisualStyleBackColor = True
        '
        'chkboxBuzzTemp2
        '
        Me.chkboxBuzzTemp2.AutoSize = True
        Me.chkboxBuzzTemp2.Location = New System.Drawing.Point(264, 100)
        Me.chkboxBuzzTemp2.Name = "chkboxBuzzTemp2"
        Me.chkboxBuzzTemp2.Size = New System.Drawing.Size(58, 17)
        Me.chkboxBuzzTemp2.TabIndex = 9
        Me.chkboxBuzzTemp2.Text = "Buzzer"
        Me.chkboxBuzzTemp2.UseVisualStyleBackColor = True
        '
        'chkboxResetRelayTemp2
        '
        Me.chkboxResetRelayTemp2.AutoSize = True
        Me.chkboxResetRelayTemp2.Location = New System.Drawing.Point(174, 100)
        Me.chkboxResetRelayTemp2.Name = "chkboxResetRelayTemp2"
        Me.chkboxResetRelayTemp2.Size = New System.Drawing.Size(84, 17)
        Me.chkboxResetRelayTemp2.TabIndex = 8
        Me.chkboxResetRelayTemp2.Text = "Reset Relay"
        Me.chkboxResetRelayTemp2.UseVisualStyleBackColor = True
        '
        'chkboxBuzzTemp1
        '
        Me.chkboxBuzzTemp1.AutoSize = True
        Me.chkboxBuzzTemp1.Location = New System.Drawing.Point(264, 78)
        Me.chkboxBuzzTemp1.Name = "chkboxBuzzTemp1"
        Me.chkboxBuzzTemp1.Size = New System.Drawing.Size(58, 17)
        Me.chkboxBuzzTemp1.TabIndex = 7
        Me.chkboxBuzzTemp1.Text = "Buzzer"
        Me.chkboxBuzzTemp1.UseVisualStyleBackColor = True
        '
        'chkboxTemp1AuxRelay
        '
        Me.chkboxTemp1AuxRelay.AutoSize = True
        Me.chkboxTemp1AuxRelay.Location = New System.Drawing.Point(174, 78)
        Me.chkboxTemp1AuxRelay.Name = "chkboxTemp1AuxRelay"
        Me.chkboxTemp1AuxRelay.Size = New System.Drawing.Size(74, 17)
        Me.chkboxTemp1AuxRelay.TabIndex = 6
        Me.chkboxTemp1AuxRelay.Text = "Aux Relay"
        Me.chkboxTemp1AuxRelay.UseVisualStyleBackColor = True
        '
        'txtboxHysTemp
        '
        Me.txtboxHysTemp.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtboxHysTemp.Location = New System.Drawing.Point(107, 127)
        Me.txtboxHysTemp.MaxLength = 2
        Me.txtboxHysTemp.Name = "txtboxHysTemp"
        Me.txtboxHysTemp.Size = New System.Drawing.Size(45, 21)
        Me.txtboxHysTemp.TabIndex = 5
        Me.txtboxHysTemp.Text = "5"
        Me.txtboxHysTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtboxHysTemp.WordWrap = False
        '
        'txtboxLowTemp2
        '
        Me.txtboxLowTemp2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtboxLowTemp2.Location = New System.Drawing.Point(107, 101)
        Me.txtboxLowTemp2.MaxLength = 5
        Me.txtboxLowTemp2.Name = "txtboxLowTemp2"
        Me.txtboxLowTemp2.Size = New System.Drawing.Size(45, 21)
        Me.txtboxLowTemp2.TabIndex = 4
        Me.txtboxLowTemp2.Text = "-12"
        Me.txtboxLowTemp2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtboxLowTemp2.WordWrap = False
        '
        'txtboxLowTemp1
        '
        Me.txtboxLowTemp1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtboxLowTemp1.Location = New System.Drawing.Point(107, 76)
        Me.txtboxLowTemp1.MaxLength = 5
        Me.txtboxLowTemp1.Name = "txtboxLowTemp1"
        Me.txtboxLowTemp1.Size = New System.Drawing.Size(45, 21)
        Me.txtboxLowTemp1.TabIndex = 3
        Me.txtboxLowTemp1.Text = "-12"
        Me.txtboxLowTemp1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtboxLowTemp1.WordWrap = False
        '
        'lblHysTmp
        '
        Me.lblHysTmp.AutoSize = True
        Me.lblHysTmp.Location = New System.Drawing.Point(16, 130)
        Me.lblHysTmp.Name = "lblHysTmp"
        Me.lblHysTmp.Size = New System.Drawing.Size(85, 13)
        Me.lblHysTmp.TabIndex = 2
        Me.lblHysTmp.Text = "Hysteresis Temp"
        '
        'lblLowTmp2
        '
        Me.lblLowTmp2.AutoSize = True
        Me.lblLowTmp2.Location = New System.Drawing.Point(38, 104)
        Me.lblLowTmp2.Name = "lblLowTmp2"
        Me.lblLowTmp2.Size = New System.Drawing.Size(63, 13)
        Me.lblLowTmp2.TabIndex = 1
        Me.lblLowTmp2.Text = "Low Temp2"
        '
        'lblLowTmp1
        '
        Me.lblLowTmp1.AutoSize = True
        Me.lblLowTmp1.Location = New System.Drawing.Point(38, 79)
        Me.lblLowTmp1.Name = "lblLowTmp1"
        Me.lblLowTmp1.Size = New System.Drawing.Size(63, 13)
        Me.lblLowTmp1.TabIndex = 0
        Me.lblLowTmp1.Text = "Low Temp1"
        '
        'fclsTempTickle
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnExit
        Me.ClientSize = New System.Drawing.Size(402, 422)
        Me.Controls.Add(Me.grpbxLowTmpOpt)
        Me.Controls.Add(Me.lblNotice)
        Me.Controls.Add(Me.btnSaveData)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnReloadPageData)
        Me.Controls.Add(Me.txtboxNvTempOff)
        Me.Controls.Add(Me.lblCurTemp)
        Me.Controls.Add(Me.grboxTempSel)
        Me.Controls.Add(Me.lblCurrentTemp)
        Me.Controls.Add(Me.lblTotalTickles)
        Me.Controls.Add(Me.lblTickleCount)
        Me.Controls.Add(Me.lblCurResetCnt)
        Me.Controls.Add(Me.lblTotalResetCount)
        Me.Controls.Add(Me.chboxClearResetCount)
        Me.Controls.Add(Me.lblNvTempOffset)
        Me.Controls.Add(Me.chboxNvTempOffet)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fclsTempTickle"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Temp / Tickle "
        Me.grboxTempSel.ResumeLayout(False)
        Me.grpbxLowTmpOpt.ResumeLayout(False)
        Me.grpbxLowTmpOpt.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

End Sub
    Friend WithEvents lblCurrentTemp As System.Windows.Forms.Label
	Friend WithEvents grboxTempSel As System.Windows.Forms.GroupBox
	Friend WithEvents lblCurTemp As System.Windows.Forms.Label
    Friend WithEvents lblTotalTickles As System.Windows.Forms.Label
    Friend WithEvents lblTickleCount As System.Windows.Forms.Label
	Friend WithEvents lblCurResetCnt As System.Windows.Forms.Label
    Friend WithEvents lblTotalResetCount As System.Windows.Forms.Label
    Friend WithEvents chboxClearResetCount As System.Windows.Forms.CheckBox
	Friend WithEvents lblNvTempOffset As System.Windows.Forms.Label
	Friend WithEvents chboxNvTempOffet As System.Windows.Forms.CheckBox
    Friend WithEvents btnSaveData As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
	Friend WithEvents btnReloadPageData As System.Windows.Forms.Button
	Friend WithEvents lblNotice As System.Windows.Forms.Label
    Friend WithEvents radbutSelectC As System.Windows.Forms.RadioButton
    Friend WithEvents radbutSelectF As System.Windows.Forms.RadioButton
    Friend WithEvents grpbxLowTmpOpt As System.Windows.Forms.GroupBox
    Friend WithEvents txtboxLowTemp1 As System.Windows.Forms.TextBox
    Friend WithEvents lblHysTmp As System.Windows.Forms.Label
    Friend WithEvents lblLowTmp2 As System.Windows.Forms.Label
    Friend WithEvents lblLowTmp1 As System.Windows.Forms.Label
    Friend WithEvents chkboxResetRelayTemp2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkboxBuzzTemp1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkboxTemp1AuxRelay As System.Windows.Forms.CheckBox
    Friend WithEvents txtboxHysTemp As System.Windows.Forms.TextBox
    Friend WithEvents txtboxLowTemp2 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkboxBuzzTemp2 As System.Windows.Forms.CheckBox
    Friend WithEvents radbutNoChange As System.Windows.Forms.RadioButton
    Friend WithEvents radbutClearOpt As System.Windows.Forms.RadioButton
    Friend WithEvents radbutEnable As System.Windows.Forms.RadioButton
    Friend WithEvents lblOptionStatus As System.Windows.Forms.Label
    Friend WithEvents lblOptionStatusText As System.Windows.Forms.Label
    Friend WithEvents txtboxNvTempOff As System.Windows.Forms.TextBox
#End Region
End Class
