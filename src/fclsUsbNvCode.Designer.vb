Partial Public Class fclsUsbNvCode
    Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
    Friend WithEvents grboxEntryMode As System.Windows.Forms.GroupBox
    Friend WithEvents radbutHexEntry As System.Windows.Forms.RadioButton
    Friend WithEvents radbutDecimalEntry As System.Windows.Forms.RadioButton
    Friend WithEvents txtboxNv0 As System.Windows.Forms.TextBox
    Friend WithEvents txtboxNv1 As System.Windows.Forms.TextBox
    Friend WithEvents txtboxNv2 As System.Windows.Forms.TextBox
    Friend WithEvents txtboxNv3 As System.Windows.Forms.TextBox
    Friend WithEvents txtboxNv4 As System.Windows.Forms.TextBox
    Friend WithEvents txtboxNv5 As System.Windows.Forms.TextBox
    Friend WithEvents txtboxNv6 As System.Windows.Forms.TextBox
    Friend WithEvents txtboxNv7 As System.Windows.Forms.TextBox
    Friend WithEvents btnSaveData As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents lblNewNvData As System.Windows.Forms.Label
    Friend WithEvents lblCurrentNvData As System.Windows.Forms.Label
    Friend WithEvents lblNv0 As System.Windows.Forms.Label
    Friend WithEvents lblNv1 As System.Windows.Forms.Label
    Friend WithEvents lblNv2 As System.Windows.Forms.Label
    Friend WithEvents lblNv3 As System.Windows.Forms.Label
    Friend WithEvents lblNv4 As System.Windows.Forms.Label
    Friend WithEvents lblNv5 As System.Windows.Forms.Label
    Friend WithEvents lblNv6 As System.Windows.Forms.Label
    Friend WithEvents lblNv7 As System.Windows.Forms.Label
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(fclsUsbNvCode))
        Me.grboxEntryMode = New System.Windows.Forms.GroupBox()
        Me.radbutHexEntry = New System.Windows.Forms.RadioButton()
        Me.radbutDecimalEntry = New System.Windows.Forms.RadioButton()
        Me.lblNewNvData = New System.Windows.Forms.Label()
        Me.txtboxNv0 = New System.Windows.Forms.TextBox()
        Me.txtboxNv1 = New System.Windows.Forms.TextBox()
        Me.txtboxNv2 = New System.Windows.Forms.TextBox()
        Me.txtboxNv3 = New System.Windows.Forms.TextBox()
        Me.txtboxNv4 = New System.Windows.Forms.TextBox()
        Me.txtboxNv5 = New System.Windows.Forms.TextBox()
        Me.txtboxNv6 = New System.Windows.Forms.TextBox()
        Me.txtboxNv7 = New System.Windows.Forms.TextBox()
        Me.btnSaveData = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.lblCurrentNvData = New System.Windows.Forms.Label()
        Me.lblNv0 = New System.Windows.Forms.Label()
        Me.lblNv1 = New System.Windows.Forms.Label()
        Me.lblNv2 = New System.Windows.Forms.Label()
        Me.lblNv3 = New System.Windows.Forms.Label()
        Me.lblNv4 = New System.Windows.Forms.Label()
        Me.lblNv5 = New System.Windows.Forms.Label()
        Me.lblNv6 = New System.Windows.Forms.Label()
        Me.lblNv7 = New System.Windows.Forms.Label()
        Me.grboxEntryMode.SuspendLayout()
        Me.SuspendLayout()
        '
        'grboxEntryMode
        '
        Me.grboxEntryMode.Controls.Add(Me.radbutHexEntry)
        Me.grboxEntryMode.Controls.Add(Me.radbutDecimalEntry)
        Me.grboxEntryMode.Location = New System.Drawing.Point(119, 160)
        Me.grboxEntryMode.Name = "grboxEntryMode"
        Me.grboxEntryMode.Size = New System.Drawing.Size(152, 48)
        Me.grboxEntryMode.TabIndex = 0
        Me.grboxEntryMode.TabStop = False
        Me.grboxEntryMode.Text = "Entry / Display Mode"
        '
        'radbutHexEntry
        '
        Me.radbutHexEntry.Location = New System.Drawing.Point(16, 16)
        Me.radbutHexEntry.Name = "radbutHexEntry"
        Me.radbutHexEntry.Size = New System.Drawing.Size(48, 24)
        Me.radbutHexEntry.TabIndex = 0
        Me.radbutHexEntry.Text = "Hex"
        '
        'radbutDecimalEntry
        '
        Me.radbutDecimalEntry.Checked = True
        Me.radbutDecimalEntry.Location = New System.Drawing.Point(80, 16)
        Me.radbutDecimalEntry.Name = "radbutDecimalEntry"
        Me.radbutDecimalEntry.Size = New System.Drawing.Size(64, 24)
        Me.radbutDecimalEntry.TabIndex = 0
        Me.radbutDecimalEntry.TabStop = True
        Me.radbutDecimalEntry.Text = "Decimal"
        '
        'lblNewNvData
        '
        Me.lblNewNvData.Location = New System.Drawing.Point(16, 96)
        Me.lblNewNvData.Name = "lblNewNvData"
        Me.lblNewNvData.Size = New System.Drawing.Size(168, 16)
        Me.lblNewNvData.TabIndex = 1
        Me.lblNewNvData.Text = "New NV USB Codes"
        '
        'txtboxNv0
        '
        Me.txtboxNv0.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtboxNv0.Location = New System.Drawing.Point(8, 120)
        Me.txtboxNv0.MaxLength = 3
        Me.txtboxNv0.Name = "txtboxNv0"
        Me.txtboxNv0.Size = New System.Drawing.Size(36, 21)
        Me.txtboxNv0.TabIndex = 1
        Me.txtboxNv0.Text = "255"
        Me.txtboxNv0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtboxNv0.WordWrap = False
        '
        'txtboxNv1
        '
        Me.txtboxNv1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtboxNv1.Location = New System.Drawing.Point(56, 120)
        Me.txtboxNv1.MaxLength = 3
        Me.txtboxNv1.Name = "txtboxNv1"
        Me.txtboxNv1.Size = New System.Drawing.Size(36, 21)
        Me.txtboxNv1.TabIndex = 2
        Me.txtboxNv1.Text = "255"
        Me.txtboxNv1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtboxNv1.WordWrap = False
        '
        'txtboxNv2
        '
        Me.txtboxNv2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtboxNv2.Location = New System.Drawing.Point(104, 120)
        Me.txtboxNv2.MaxLength = 3
        Me.txtboxNv2.Name = "txtboxNv2"
        Me.txtboxNv2.Size = New System.Drawing.Size(36, 21)
        Me.txtboxNv2.TabIndex = 3
        Me.txtboxNv2.Text = "255"
        Me.txtboxNv2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtboxNv2.WordWrap = False
        '
        'txtboxNv3
        '
        Me.txtboxNv3.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtboxNv3.Location = New System.Drawing.Point(152, 120)
        Me.txtboxNv3.MaxLength = 3
        Me.txtboxNv3.Name = "txtboxNv3"
        Me.txtboxNv3.Size = New System.Drawing.Size(36, 21)
        Me.txtboxNv3.TabIndex = 4
        Me.txtboxNv3.Text = "255"
        Me.txtboxNv3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtboxNv3.WordWrap = False
        '
        'txtboxNv4
        '
        Me.txtboxNv4.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtboxNv4.Location = New System.Drawing.Point(200, 120)
        Me.txtboxNv4.MaxLength = 3
        Me.txtboxNv4.Name = "txtboxNv4"
        Me.txtboxNv4.Size = New System.Drawing.Size(36, 21)
        Me.txtboxNv4.TabIndex = 5
        Me.txtboxNv4.Text = "255"
        Me.txtboxNv4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtboxNv4.WordWrap = False
        '
        'txtboxNv5
        '
        Me.txtboxNv5.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtboxNv5.Location = New System.Drawing.Point(248, 120)
        Me.txtboxNv5.MaxLength = 3
        Me.txtboxNv5.Name = "txtboxNv5"
        Me.txtboxNv5.Size = New System.Drawing.Size(36, 21)
        Me.txtboxNv5.TabIndex = 6
        Me.txtboxNv5.Text = "255"
        Me.txtboxNv5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtboxNv5.WordWrap = False
        '
        'txtboxNv6
        '
        Me.txtboxNv6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtboxNv6.Location = New System.Drawing.Point(296, 120)
        Me.txtboxNv6.MaxLength = 3
        Me.txtboxNv6.Name = "txtboxNv6"
        Me.txtboxNv6.Size = New System.Drawing.Size(36, 21)
        Me.txtboxNv6.TabIndex = 7
        Me.txtboxNv6.Text = "255"
        Me.txtboxNv6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtboxNv6.WordWrap = False
        '
        'txtboxNv7
        '
        Me.txtboxNv7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtboxNv7.Location = New System.Drawing.Point(344, 120)
        Me.txtboxNv7.MaxLength = 3
        Me.txtboxNv7.Name = "txtboxNv7"
        Me.txtboxNv7.Size = New System.Drawing.Size(36, 21)
        Me.txtboxNv7.TabIndex = 8
        Me.txtboxNv7.Text = "255"
        Me.txtboxNv7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtboxNv7.WordWrap = False
        '
        'btnSaveData
        '
        Me.btnSaveData.Location = New System.Drawing.Point(184, 232)
        Me.btnSaveData.Name = "btnSaveData"
        Me.btnSaveData.Size = New System.Drawing.Size(104, 24)
        Me.btnSaveData.TabIndex = 9
        Me.btnSaveData.Text = "Save Updates"
        '
        'btnExit
        '
        Me.btnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnExit.Location = New System.Drawing.Point(312, 232)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(64, 24)
        Me.btnExit.TabIndex = 10
        Me.btnExit.Text = "Exit"
        '
        'lblCurrentNvData
        '
        Me.lblCurrentNvData.Location = New System.Drawing.Point(16, 24)
        Me.lblCurrentNvData.Name = "lblCurrentNvData"
        Me.lblCurrentNvData.Size = New System.Drawing.Size(168, 16)
        Me.lblCurrentNvData.TabIndex = 1
        Me.lblCurrentNvData.Text = "Current NV Data"
        '
        'lblNv0
        '
        Me.lblNv0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNv0.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNv0.Location = New System.Drawing.Point(8, 48)
        Me.lblNv0.Name = "lblNv0"
        Me.lblNv0.Size = New System.Drawing.Size(36, 21)
        Me.lblNv0.TabIndex = 11
        Me.lblNv0.Text = "255"
        Me.lblNv0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNv1
        '
        Me.lblNv1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNv1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNv1.Location = New System.Drawing.Point(56, 48)
        Me.lblNv1.Name = "lblNv1"
        Me.lblNv1.Size = New System.Drawing.Size(36, 21)
        Me.lblNv1.TabIndex = 11
        Me.lblNv1.Text = "255"
        Me.lblNv1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNv2
        '
        Me.lblNv2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNv2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNv2.Location = New System.Drawing.Point(104, 48)
        Me.lblNv2.Name = "lblNv2"
        Me.lblNv2.Size = New System.Drawing.Size(36, 21)
        Me.lblNv2.TabIndex = 11
        Me.lblNv2.Text = "255"
        Me.lblNv2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNv3
        '
        Me.lblNv3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNv3.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNv3.Location = New System.Drawing.Point(152, 48)
        Me.lblNv3.Name = "lblNv3"
        Me.lblNv3.Size = New System.Drawing.Size(36, 21)
        Me.lblNv3.TabIndex = 11
        Me.lblNv3.Text = "255"
        Me.lblNv3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNv4
        '
        Me.lblNv4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNv4.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNv4.Location = New System.Drawing.Point(200, 48)
        Me.lblNv4.Name = "lblNv4"
        Me.lblNv4.Size = New System.Drawing.Size(36, 21)
        Me.lblNv4.TabIndex = 11
        Me.lblNv4.Text = "255"
        Me.lblNv4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNv5
        '
        Me.lblNv5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNv5.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNv5.Location = New System.Drawing.Point(248, 48)
        Me.lblNv5.Name = "lblNv5"
        Me.lblNv5.Size = New System.Drawing.Size(36, 21)
        Me.lblNv5.TabIndex = 11
        Me.lblNv5.Text = "255"
        Me.lblNv5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNv6
        '
        Me.lblNv6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNv6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNv6.Location = New System.Drawing.Point(296, 48)
        Me.lblNv6.Name = "lblNv6"
        Me.lblNv6.Size = New System.Drawing.Size(36, 21)
        Me.lblNv6.TabIndex = 11
        Me.lblNv6.Text = "255"
        Me.lblNv6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNv7
        '
        Me.lblNv7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNv7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNv7.Location = New System.Drawing.Point(344, 48)
        Me.lblNv7.Name = "lblNv7"
        Me.lblNv7.Size = New System.Drawing.Size(36, 21)
        Me.lblNv7.TabIndex = 11
        Me.lblNv7.Text = "255"
        Me.lblNv7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fclsUsbNvCode
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnExit
        Me.ClientSize = New System.Drawing.Size(390, 268)
        Me.Controls.Add(Me.lblNv0)
        Me.Controls.Add(Me.btnSaveData)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.txtboxNv0)
        Me.Controls.Add(Me.lblNewNvData)
        Me.Controls.Add(Me.grboxEntryMode)
        Me.Controls.Add(Me.txtboxNv1)
        Me.Controls.Add(Me.txtboxNv2)
        Me.Controls.Add(Me.txtboxNv3)
        Me.Controls.Add(Me.txtboxNv4)
        Me.Controls.Add(Me.txtboxNv5)
        Me.Controls.Add(Me.txtboxNv6)
        Me.Controls.Add(Me.txtboxNv7)
        Me.Controls.Add(Me.lblCurrentNvData)
        Me.Controls.Add(Me.lblNv1)
        Me.Controls.Add(Me.lblNv2)
        Me.Controls.Add(Me.lblNv3)
        Me.Controls.Add(Me.lblNv4)
        Me.Controls.Add(Me.lblNv5)
        Me.Controls.Add(Me.lblNv6)
        Me.Controls.Add(Me.lblNv7)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fclsUsbNvCode"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Non-Volatile (NV) Memory User Codes"
        Me.grboxEntryMode.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
