Partial Class fclsEthernet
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
    Friend WithEvents grboxCurIp As System.Windows.Forms.GroupBox
    Friend WithEvents lblCurrentIp As System.Windows.Forms.Label
    Friend WithEvents lblCurrentSubnet As System.Windows.Forms.Label
    Friend WithEvents lblCurrentGateway As System.Windows.Forms.Label
    Friend WithEvents txtboxCurIp0 As System.Windows.Forms.TextBox
    Friend WithEvents txtboxCurIp1 As System.Windows.Forms.TextBox
    Friend WithEvents txtboxCurIp2 As System.Windows.Forms.TextBox
    Friend WithEvents txtboxCurIp3 As System.Windows.Forms.TextBox
    Friend WithEvents txtboxSubnet0 As System.Windows.Forms.TextBox
    Friend WithEvents txtboxSubnet1 As System.Windows.Forms.TextBox
    Friend WithEvents txtboxSubnet2 As System.Windows.Forms.TextBox
    Friend WithEvents txtboxSubnet3 As System.Windows.Forms.TextBox
    Friend WithEvents txtboxCurGateway0 As System.Windows.Forms.TextBox
    Friend WithEvents txtboxCurGateway1 As System.Windows.Forms.TextBox
    Friend WithEvents txtboxCurGateway2 As System.Windows.Forms.TextBox
    Friend WithEvents txtboxCurGateway3 As System.Windows.Forms.TextBox
    Friend WithEvents chboxActiveCurIp As System.Windows.Forms.CheckBox
    Friend WithEvents grboxNvIpAddress As System.Windows.Forms.GroupBox
    Friend WithEvents lblNvIp0 As System.Windows.Forms.Label
    Friend WithEvents lblNvIp1 As System.Windows.Forms.Label
    Friend WithEvents lblNvIp2 As System.Windows.Forms.Label
    Friend WithEvents lblNvIp3 As System.Windows.Forms.Label
    Friend WithEvents lblNvGateway0 As System.Windows.Forms.Label
    Friend WithEvents lblNvGateway1 As System.Windows.Forms.Label
    Friend WithEvents lblNvGateway2 As System.Windows.Forms.Label
    Friend WithEvents lblNvGateway3 As System.Windows.Forms.Label
    Friend WithEvents lblNvSubnet0 As System.Windows.Forms.Label
    Friend WithEvents lblNvSubnet1 As System.Windows.Forms.Label
    Friend WithEvents lblNvSubnet2 As System.Windows.Forms.Label
    Friend WithEvents lblNvSubnet3 As System.Windows.Forms.Label
    Friend WithEvents lblNvIp As System.Windows.Forms.Label
    Friend WithEvents lblNvSubnet As System.Windows.Forms.Label
    Friend WithEvents lblGateway As System.Windows.Forms.Label
    Friend WithEvents btnReloadPageData As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents chboxSaveNvIp As System.Windows.Forms.CheckBox
    Friend WithEvents lblCurNvUdpPortNum As System.Windows.Forms.Label
    Friend WithEvents txtboxNvPortNum As System.Windows.Forms.TextBox
    Friend WithEvents chboxSaveNvPortNum As System.Windows.Forms.CheckBox
    Friend WithEvents lblMacAddress As System.Windows.Forms.Label
    Friend WithEvents btnSaveData As System.Windows.Forms.Button
    Friend WithEvents chboxClrNvIpData As System.Windows.Forms.CheckBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(fclsEthernet))
        Me.grboxCurIp = New System.Windows.Forms.GroupBox
        Me.chboxActiveCurIp = New System.Windows.Forms.CheckBox
        Me.txtboxCurIp0 = New System.Windows.Forms.TextBox
        Me.lblCurrentIp = New System.Windows.Forms.Label
        Me.lblCurrentSubnet = New System.Windows.Forms.Label
        Me.lblCurrentGateway = New System.Windows.Forms.Label
        Me.txtboxCurIp1 = New System.Windows.Forms.TextBox
        Me.txtboxCurIp2 = New System.Windows.Forms.TextBox
        Me.txtboxCurIp3 = New System.Windows.Forms.TextBox
        Me.txtboxSubnet0 = New System.Windows.Forms.TextBox
        Me.txtboxSubnet1 = New System.Windows.Forms.TextBox
        Me.txtboxSubnet2 = New System.Windows.Forms.TextBox
        Me.txtboxSubnet3 = New System.Windows.Forms.TextBox
        Me.txtboxCurGateway0 = New System.Windows.Forms.TextBox
        Me.txtboxCurGateway1 = New System.Windows.Forms.TextBox
        Me.txtboxCurGateway2 = New System.Windows.Forms.TextBox
        Me.txtboxCurGateway3 = New System.Windows.Forms.TextBox
        Me.chboxSaveNvIp = New System.Windows.Forms.CheckBox
        Me.grboxNvIpAddress = New System.Windows.Forms.GroupBox
        Me.chboxClrNvIpData = New System.Windows.Forms.CheckBox
        Me.lblNvSubnet0 = New System.Windows.Forms.Label
        Me.lblNvSubnet1 = New System.Windows.Forms.Label
        Me.lblNvSubnet2 = New System.Windows.Forms.Label
        Me.lblNvSubnet3 = New System.Windows.Forms.Label
        Me.lblNvGateway0 = New System.Windows.Forms.Label
        Me.lblNvGateway1 = New System.Windows.Forms.Label
        Me.lblNvGateway2 = New System.Windows.Forms.Label
        Me.lblNvGateway3 = New System.Windows.Forms.Label
        Me.lblNvIp0 = New System.Windows.Forms.Label
        Me.lblNvIp = New System.Windows.Forms.Label
        Me.lblNvSubnet = New System.Windows.Forms.Label
        Me.lblGateway = New System.Windows.Forms.Label
        Me.lblNvIp1 = New System.Windows.Forms.Label
        Me.lblNvIp2 = New System.Windows.Forms.Label
        Me.lblNvIp3 = New System.Windows.Forms.Label
        Me.btnReloadPageData = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.lblCurNvUdpPortNum = New System.Windows.Forms.Label
        Me.txtboxNvPortNum = New System.Windows.Forms.TextBox
        Me.chboxSaveNvPortNum = New System.Windows.Forms.CheckBox
        Me.lblMacAddress = New System.Windows.Forms.Label
        Me.btnSaveData = New System.Windows.Forms.Button
        Me.grboxCurIp.SuspendLayout()
        Me.grboxNvIpAddress.SuspendLayout()
        Me.SuspendLayout()
        '
        'grboxCurIp
        '
        Me.grboxCurIp.Controls.Add(Me.chboxActiveCurIp)
        Me.grboxCurIp.Controls.Add(Me.txtboxCurIp0)
        Me.grboxCurIp.Controls.Add(Me.lblCurrentIp)
        Me.grboxCurIp.Controls.Add(Me.lblCurrentSubnet)
        Me.grboxCurIp.Controls.Add(Me.lblCurrentGateway)
        Me.grboxCurIp.Controls.Add(Me.txtboxCurIp1)
        Me.grboxCurIp.Controls.Add(Me.txtboxCurIp2)
        Me.grboxCurIp.Controls.Add(Me.txtboxCurIp3)
        Me.grboxCurIp.Controls.Add(Me.txtboxSubnet0)
        Me.grboxCurIp.Controls.Add(Me.txtboxSubnet1)
        Me.grboxCurIp.Controls.Add(Me.txtboxSubnet2)
        Me.grboxCurIp.Controls.Add(Me.txtboxSubnet3)
        Me.grboxCurIp.Controls.Add(Me.txtboxCurGateway0)
        Me.grboxCurIp.Controls.Add(Me.txtboxCurGateway1)
        Me.grboxCurIp.Controls.Add(Me.txtboxCurGateway2)
        Me.grboxCurIp.Controls.Add(Me.txtboxCurGateway3)
        Me.grboxCurIp.Controls.Add(Me.chboxSaveNvIp)
        Me.grboxCurIp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grboxCurIp.Location = New System.Drawing.Point(16, 8)
        Me.grboxCurIp.Name = "grboxCurIp"
        Me.grboxCurIp.Size = New System.Drawing.Size(388, 160)
        Me.grboxCurIp.TabIndex = 0
        Me.grboxCurIp.TabStop = False
        Me.grboxCurIp.Text = "Current Active IP Addresses"
        '
        'chboxActiveCurIp
        '
        Me.chboxActiveCurIp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chboxActiveCurIp.Location = New System.Drawing.Point(64, 104)
        Me.chboxActiveCurIp.Name = "chboxActiveCurIp"
        Me.chboxActiveCurIp.Size = New System.Drawing.Size(264, 21)
        Me.chboxActiveCurIp.TabIndex = 12
        Me.chboxActiveCurIp.Text = "Activate and Use These IP Addresses Now"
        '
        'txtboxCurIp0
        '
        Me.txtboxCurIp0.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtboxCurIp0.Location = New System.Drawing.Point(144, 24)
        Me.txtboxCurIp0.MaxLength = 3
        Me.txtboxCurIp0.Name = "txtboxCurIp0"
        Me.txtboxCurIp0.Size = New System.Drawing.Size(36, 21)
        Me.txtboxCurIp0.TabIndex = 0
        Me.txtboxCurIp0.Text = "255"
        Me.txtboxCurIp0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtboxCurIp0.WordWrap = False
        '
        'lblCurrentIp
        '
        Me.lblCurrentIp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentIp.Location = New System.Drawing.Point(16, 24)
        Me.lblCurrentIp.Name = "lblCurrentIp"
        Me.lblCurrentIp.Size = New System.Drawing.Size(104, 21)
        Me.lblCurrentIp.TabIndex = 0
        Me.lblCurrentIp.Text = "IP:"
        Me.lblCurrentIp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCurrentSubnet
        '
        Me.lblCurrentSubnet.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentSubnet.Location = New System.Drawing.Point(16, 48)
        Me.lblCurrentSubnet.Name = "lblCurrentSubnet"
        Me.lblCurrentSubnet.Size = New System.Drawing.Size(104, 21)
        Me.lblCurrentSubnet.TabIndex = 0
        Me.lblCurrentSubnet.Text = "Subnet Mask:"
        Me.lblCurrentSubnet.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCurrentGateway
        '
        Me.lblCurrentGateway.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentGateway.Location = New System.Drawing.Point(16, 72)
        Me.lblCurrentGateway.Name = "lblCurrentGateway"
        Me.lblCurrentGateway.Size = New System.Drawing.Size(104, 21)
        Me.lblCurrentGateway.TabIndex = 0
        Me.lblCurrentGateway.Text = "Gateway:"
        Me.lblCurrentGateway.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtboxCurIp1
        '
        Me.txtboxCurIp1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtboxCurIp1.Location = New System.Drawing.Point(192, 24)
        Me.txtboxCurIp1.MaxLength = 3
        Me.txtboxCurIp1.Name = "txtboxCurIp1"
        Me.txtboxCurIp1.Size = New System.Drawing.Size(36, 21)
        Me.txtboxCurIp1.TabIndex = 1
        Me.txtboxCurIp1.Text = "255"
        Me.txtboxCurIp1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtboxCurIp1.WordWrap = False
        '
        'txtboxCurIp2
        '
        Me.txtboxCurIp2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtboxCurIp2.Location = New System.Drawing.Point(240, 24)
        Me.txtboxCurIp2.MaxLength = 3
        Me.txtboxCurIp2.Name = "txtboxCurIp2"
        Me.txtboxCurIp2.Size = New System.Drawing.Size(36, 21)
        Me.txtboxCurIp2.TabIndex = 2
        Me.txtboxCurIp2.Text = "255"
        Me.txtboxCurIp2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtboxCurIp2.WordWrap = False
        '
        'txtboxCurIp3
        '
        Me.txtboxCurIp3.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtboxCurIp3.Location = New System.Drawing.Point(288, 24)
        Me.txtboxCurIp3.MaxLength = 3
        Me.txtboxCurIp3.Name = "txtboxCurIp3"
        Me.txtboxCurIp3.Size = New System.Drawing.Size(36, 21)
        Me.txtboxCurIp3.TabIndex = 3
        Me.txtboxCurIp3.Text = "255"
        Me.txtboxCurIp3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtboxCurIp3.WordWrap = False
        '
        'txtboxSubnet0
        '
        Me.txtboxSubnet0.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtboxSubnet0.Location = New System.Drawing.Point(144, 48)
        Me.txtboxSubnet0.MaxLength = 3
        Me.txtboxSubnet0.Name = "txtboxSubnet0"
        Me.txtboxSubnet0.Size = New System.Drawing.Size(36, 21)
        Me.txtboxSubnet0.TabIndex = 4
        Me.txtboxSubnet0.Text = "255"
        Me.txtboxSubnet0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtboxSubnet0.WordWrap = False
        '
        'txtboxSubnet1
        '
        Me.txtboxSubnet1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtboxSubnet1.Location = New System.Drawing.Point(192, 48)
        Me.txtboxSubnet1.MaxLength = 3
        Me.txtboxSubnet1.Name = "txtboxSubnet1"
        Me.txtboxSubnet1.Size = New System.Drawing.Size(36, 21)
        Me.txtboxSubnet1.TabIndex = 5
        Me.txtboxSubnet1.Text = "255"
        Me.txtboxSubnet1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtboxSubnet1.WordWrap = False
        '
        'txtboxSubnet2
        '
        Me.txtboxSubnet2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtboxSubnet2.Location = New System.Drawing.Point(240, 48)
        Me.txtboxSubnet2.MaxLength = 3
        Me.txtboxSubnet2.Name = "txtboxSubnet2"
        Me.txtboxSubnet2.Size = New System.Drawing.Size(36, 21)
        Me.txtboxSubnet2.TabIndex = 6
        Me.txtboxSubnet2.Text = "255"
        Me.txtboxSubnet2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtboxSubnet2.WordWrap = False
        '
        'txtboxSubnet3
        '
        Me.txtboxSubnet3.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtboxSubnet3.Location = New System.Drawing.Point(288, 48)
        Me.txtboxSubnet3.MaxLength = 3
        Me.txtboxSubnet3.Name = "txtboxSubnet3"
        Me.txtboxSubnet3.Size = New System.Drawing.Size(36, 21)
        Me.txtboxSubnet3.TabIndex = 7
        Me.txtboxSubnet3.Text = "255"
        Me.txtboxSubnet3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtboxSubnet3.WordWrap = False
        '
        'txtboxCurGateway0
        '
        Me.txtboxCurGateway0.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtboxCurGateway0.Location = New System.Drawing.Point(144, 72)
        Me.txtboxCurGateway0.MaxLength = 3
        Me.txtboxCurGateway0.Name = "txtboxCurGateway0"
        Me.txtboxCurGateway0.Size = New System.Drawing.Size(36, 21)
        Me.txtboxCurGateway0.TabIndex = 8
        Me.txtboxCurGateway0.Text = "255"
        Me.txtboxCurGateway0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtboxCurGateway0.WordWrap = False
        '
        'txtboxCurGateway1
        '
        Me.txtboxCurGateway1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtboxCurGateway1.Location = New System.Drawing.Point(192, 72)
        Me.txtboxCurGateway1.MaxLength = 3
        Me.txtboxCurGateway1.Name = "txtboxCurGateway1"
        Me.txtboxCurGateway1.Size = New System.Drawing.Size(36, 21)
        Me.txtboxCurGateway1.TabIndex = 9
        Me.txtboxCurGateway1.Text = "255"
        Me.txtboxCurGateway1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtboxCurGateway1.WordWrap = False
        '
        'txtboxCurGateway2
        '
        Me.txtboxCurGateway2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtboxCurGateway2.Location = New System.Drawing.Point(240, 72)
        Me.txtboxCurGateway2.MaxLength = 3
        Me.txtboxCurGateway2.Name = "txtboxCurGateway2"
        Me.txtboxCurGateway2.Size = New System.Drawing.Size(36, 21)
        Me.txtboxCurGateway2.TabIndex = 10
        Me.txtboxCurGateway2.Text = "255"
        Me.txtboxCurGateway2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtboxCurGateway2.WordWrap = False
        '
        'txtboxCurGateway3
        '
        Me.txtboxCurGateway3.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtboxCurGateway3.Location = New System.Drawing.Point(288, 72)
        Me.txtboxCurGateway3.MaxLength = 3
        Me.txtboxCurGateway3.Name = "txtboxCurGateway3"
        Me.txtboxCurGateway3.Size = New System.Drawing.Size(36, 21)
        Me.txtboxCurGateway3.TabIndex = 11
        Me.txtboxCurGateway3.Text = "255"
        Me.txtboxCurGateway3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtboxCurGateway3.WordWrap = False
        '
        'chboxSaveNvIp
        '
        Me.chboxSaveNvIp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chboxSaveNvIp.Location = New System.Drawing.Point(64, 128)
        Me.chboxSaveNvIp.Name = "chboxSaveNvIp"
        Me.chboxSaveNvIp.Size = New System.Drawing.Size(264, 21)
        Me.chboxSaveNvIp.TabIndex = 13
        Me.chboxSaveNvIp.Text = "Save these IP Addresses in NV Memory"
        '
        'grboxNvIpAddress
        '
        Me.grboxNvIpAddress.Controls.Add(Me.chboxClrNvIpData)
        Me.grboxNvIpAddress.Controls.Add(Me.lblNvSubnet0)
        Me.grboxNvIpAddress.Controls.Add(Me.lblNvSubnet1)
        Me.grboxNvIpAddress.Controls.Add(Me.lblNvSubnet2)
        Me.grboxNvIpAddress.Controls.Add(Me.lblNvSubnet3)
        Me.grboxNvIpAddress.Controls.Add(Me.lblNvGateway0)
        Me.grboxNvIpAddress.Controls.Add(Me.lblNvGateway1)
        Me.grboxNvIpAddress.Controls.Add(Me.lblNvGateway2)
        Me.grboxNvIpAddress.Controls.Add(Me.lblNvGateway3)
        Me.grboxNvIpAddress.Controls.Add(Me.lblNvIp0)
        Me.grboxNvIpAddress.Controls.Add(Me.lblNvIp)
        Me.grboxNvIpAddress.Controls.Add(Me.lblNvSubnet)
        Me.grboxNvIpAddress.Controls.Add(Me.lblGateway)
        Me.grboxNvIpAddress.Controls.Add(Me.lblNvIp1)
        Me.grboxNvIpAddress.Controls.Add(Me.lblNvIp2)
        Me.grboxNvIpAddress.Controls.Add(Me.lblNvIp3)
        Me.grboxNvIpAddress.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grboxNvIpAddress.Location = New System.Drawing.Point(16, 176)
        Me.grboxNvIpAddress.Name = "grboxNvIpAddress"
        Me.grboxNvIpAddress.Size = New System.Drawing.Size(388, 136)
        Me.grboxNvIpAddress.TabIndex = 1
        Me.grboxNvIpAddress.TabStop = False
        Me.grboxNvIpAddress.Text = "NV Memory IP Addresses"
        '
        'chboxClrNvIpData
        '
        Me.chboxClrNvIpData.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chboxClrNvIpData.Location = New System.Drawing.Point(64, 104)
        Me.chboxClrNvIpData.Name = "chboxClrNvIpData"
        Me.chboxClrNvIpData.Size = New System.Drawing.Size(264, 21)
        Me.chboxClrNvIpData.TabIndex = 21
        Me.chboxClrNvIpData.Text = "Clear NV Memory Addresses"
        '
        'lblNvSubnet0
        '
        Me.lblNvSubnet0.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblNvSubnet0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNvSubnet0.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNvSubnet0.Location = New System.Drawing.Point(144, 48)
        Me.lblNvSubnet0.Name = "lblNvSubnet0"
        Me.lblNvSubnet0.Size = New System.Drawing.Size(36, 21)
        Me.lblNvSubnet0.TabIndex = 19
        Me.lblNvSubnet0.Text = "255"
        Me.lblNvSubnet0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNvSubnet1
        '
        Me.lblNvSubnet1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblNvSubnet1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNvSubnet1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNvSubnet1.Location = New System.Drawing.Point(192, 48)
        Me.lblNvSubnet1.Name = "lblNvSubnet1"
        Me.lblNvSubnet1.Size = New System.Drawing.Size(36, 21)
        Me.lblNvSubnet1.TabIndex = 20
        Me.lblNvSubnet1.Text = "255"
        Me.lblNvSubnet1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNvSubnet2
        '
        Me.lblNvSubnet2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblNvSubnet2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNvSubnet2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNvSubnet2.Location = New System.Drawing.Point(240, 48)
        Me.lblNvSubnet2.Name = "lblNvSubnet2"
        Me.lblNvSubnet2.Size = New System.Drawing.Size(36, 21)
        Me.lblNvSubnet2.TabIndex = 17
        Me.lblNvSubnet2.Text = "255"
        Me.lblNvSubnet2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNvSubnet3
        '
        Me.lblNvSubnet3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblNvSubnet3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNvSubnet3.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNvSubnet3.Location = New System.Drawing.Point(288, 48)
        Me.lblNvSubnet3.Name = "lblNvSubnet3"
        Me.lblNvSubnet3.Size = New System.Drawing.Size(36, 21)
        Me.lblNvSubnet3.TabIndex = 18
        Me.lblNvSubnet3.Text = "255"
        Me.lblNvSubnet3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNvGateway0
        '
        Me.lblNvGateway0.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblNvGateway0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNvGateway0.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNvGateway0.Location = New System.Drawing.Point(144, 72)
        Me.lblNvGateway0.Name = "lblNvGateway0"
        Me.lblNvGateway0.Size = New System.Drawing.Size(36, 21)
        Me.lblNvGateway0.TabIndex = 15
        Me.lblNvGateway0.Text = "255"
        Me.lblNvGateway0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNvGateway1
        '
        Me.lblNvGateway1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblNvGateway1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNvGateway1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNvGateway1.Location = New System.Drawing.Point(192, 72)
        Me.lblNvGateway1.Name = "lblNvGateway1"
        Me.lblNvGateway1.Size = New System.Drawing.Size(36, 21)
        Me.lblNvGateway1.TabIndex = 16
        Me.lblNvGateway1.Text = "255"
        Me.lblNvGateway1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNvGateway2
        '
        Me.lblNvGateway2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblNvGateway2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNvGateway2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNvGateway2.Location = New System.Drawing.Point(240, 72)
        Me.lblNvGateway2.Name = "lblNvGateway2"
        Me.lblNvGateway2.Size = New System.Drawing.Size(36, 21)
        Me.lblNvGateway2.TabIndex = 13
        Me.lblNvGateway2.Text = "255"
        Me.lblNvGateway2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNvGateway3
        '
        Me.lblNvGateway3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblNvGateway3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNvGateway3.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNvGateway3.Location = New System.Drawing.Point(288, 72)
        Me.lblNvGateway3.Name = "lblNvGateway3"
        Me.lblNvGateway3.Size = New System.Drawing.Size(36, 21)
        Me.lblNvGateway3.TabIndex = 14
        Me.lblNvGateway3.Text = "255"
        Me.lblNvGateway3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNvIp0
        '
        Me.lblNvIp0.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblNvIp0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNvIp0.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNvIp0.Location = New System.Drawing.Point(144, 24)
        Me.lblNvIp0.Name = "lblNvIp0"
        Me.lblNvIp0.Size = New System.Drawing.Size(36, 21)
        Me.lblNvIp0.TabIndex = 12
        Me.lblNvIp0.Text = "255"
        Me.lblNvIp0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNvIp
        '
        Me.lblNvIp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNvIp.Location = New System.Drawing.Point(16, 24)
        Me.lblNvIp.Name = "lblNvIp"
        Me.lblNvIp.Size = New System.Drawing.Size(104, 21)
        Me.lblNvIp.TabIndex = 0
        Me.lblNvIp.Text = "IP:"
        Me.lblNvIp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNvSubnet
        '
        Me.lblNvSubnet.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNvSubnet.Location = New System.Drawing.Point(16, 48)
        Me.lblNvSubnet.Name = "lblNvSubnet"
        Me.lblNvSubnet.Size = New System.Drawing.Size(104, 21)
        Me.lblNvSubnet.TabIndex = 0
        Me.lblNvSubnet.Text = "Subnet Mask:"
        Me.lblNvSubnet.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblGateway
        '
        Me.lblGateway.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGateway.Location = New System.Drawing.Point(16, 72)
        Me.lblGateway.Name = "lblGateway"
        Me.lblGateway.Size = New System.Drawing.Size(104, 21)
        Me.lblGateway.TabIndex = 0
        Me.lblGateway.Text = "Gateway:"
        Me.lblGateway.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNvIp1
        '
        Me.lblNvIp1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblNvIp1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNvIp1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNvIp1.Location = New System.Drawing.Point(192, 24)
        Me.lblNvIp1.Name = "lblNvIp1"
        Me.lblNvIp1.Size = New System.Drawing.Size(36, 21)
        Me.lblNvIp1.TabIndex = 12
        Me.lblNvIp1.Text = "255"
        Me.lblNvIp1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNvIp2
        '
        Me.lblNvIp2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblNvIp2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNvIp2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNvIp2.Location = New System.Drawing.Point(240, 24)
        Me.lblNvIp2.Name = "lblNvIp2"
        Me.lblNvIp2.Size = New System.Drawing.Size(36, 21)
        Me.lblNvIp2.TabIndex = 12
        Me.lblNvIp2.Text = "255"
        Me.lblNvIp2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNvIp3
        '
        Me.lblNvIp3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lblNvIp3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNvIp3.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNvIp3.Location = New System.Drawing.Point(288, 24)
        Me.lblNvIp3.Name = "lblNvIp3"
        Me.lblNvIp3.Size = New System.Drawing.Size(36, 21)
        Me.lblNvIp3.TabIndex = 12
        Me.lblNvIp3.Text = "255"
        Me.lblNvIp3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnReloadPageData
        '
        Me.btnReloadPageData.Location = New System.Drawing.Point(16, 408)
        Me.btnReloadPageData.Name = "btnReloadPageData"
        Me.btnReloadPageData.Size = New System.Drawing.Size(120, 24)
        Me.btnReloadPageData.TabIndex = 16
        Me.btnReloadPageData.Text = "Reload Page Data"
        '
        'btnExit
        '
        Me.btnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnExit.Location = New System.Drawing.Point(336, 408)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(64, 24)
        Me.btnExit.TabIndex = 18
        Me.btnExit.Text = "Exit"
        '
        'lblCurNvUdpPortNum
        '
        Me.lblCurNvUdpPortNum.CausesValidation = False
        Me.lblCurNvUdpPortNum.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurNvUdpPortNum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCurNvUdpPortNum.Location = New System.Drawing.Point(16, 328)
        Me.lblCurNvUdpPortNum.Name = "lblCurNvUdpPortNum"
        Me.lblCurNvUdpPortNum.Size = New System.Drawing.Size(144, 21)
        Me.lblCurNvUdpPortNum.TabIndex = 11
        Me.lblCurNvUdpPortNum.Text = "NV Memory UPD Port#:"
        Me.lblCurNvUdpPortNum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtboxNvPortNum
        '
        Me.txtboxNvPortNum.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtboxNvPortNum.Location = New System.Drawing.Point(168, 328)
        Me.txtboxNvPortNum.MaxLength = 5
        Me.txtboxNvPortNum.Name = "txtboxNvPortNum"
        Me.txtboxNvPortNum.Size = New System.Drawing.Size(56, 21)
        Me.txtboxNvPortNum.TabIndex = 14
        Me.txtboxNvPortNum.Text = "65535"
        Me.txtboxNvPortNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtboxNvPortNum.WordWrap = False
        '
        'chboxSaveNvPortNum
        '
        Me.chboxSaveNvPortNum.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chboxSaveNvPortNum.Location = New System.Drawing.Point(256, 328)
        Me.chboxSaveNvPortNum.Name = "chboxSaveNvPortNum"
        Me.chboxSaveNvPortNum.Size = New System.Drawing.Size(120, 21)
        Me.chboxSaveNvPortNum.TabIndex = 15
        Me.chboxSaveNvPortNum.Text = "Save New Port#"
        '
        'lblMacAddress
        '
        Me.lblMacAddress.BackColor = System.Drawing.SystemColors.Info
        Me.lblMacAddress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMacAddress.CausesValidation = False
        Me.lblMacAddress.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMacAddress.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.lblMacAddress.Location = New System.Drawing.Point(72, 368)
        Me.lblMacAddress.Name = "lblMacAddress"
        Me.lblMacAddress.Size = New System.Drawing.Size(264, 18)
        Me.lblMacAddress.TabIndex = 14
        Me.lblMacAddress.Text = "Mac Address: 00-21-3B-FF-FF-F8"
        Me.lblMacAddress.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnSaveData
        '
        Me.btnSaveData.Location = New System.Drawing.Point(208, 408)
        Me.btnSaveData.Name = "btnSaveData"
        Me.btnSaveData.Size = New System.Drawing.Size(104, 24)
        Me.btnSaveData.TabIndex = 17
        Me.btnSaveData.Text = "Save Updates"
        '
        'fclsEthernet
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnExit
        Me.ClientSize = New System.Drawing.Size(418, 443)
        Me.Controls.Add(Me.btnSaveData)
        Me.Controls.Add(Me.lblMacAddress)
        Me.Controls.Add(Me.lblCurNvUdpPortNum)
        Me.Controls.Add(Me.txtboxNvPortNum)
        Me.Controls.Add(Me.chboxSaveNvPortNum)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnReloadPageData)
        Me.Controls.Add(Me.grboxNvIpAddress)
        Me.Controls.Add(Me.grboxCurIp)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fclsEthernet"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Ethernet"
        Me.grboxCurIp.ResumeLayout(False)
        Me.grboxNvIpAddress.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
