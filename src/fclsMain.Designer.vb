Partial Class fclsMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents mnuFile_Save As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFile_SaveAs As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFile_Open As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFile_Exit As System.Windows.Forms.MenuItem
    Friend WithEvents lblDLLVersion As System.Windows.Forms.Label
    Friend WithEvents chboxActiveArmed As System.Windows.Forms.CheckBox
    Friend WithEvents chboxPodActive As System.Windows.Forms.CheckBox
    Friend WithEvents chboxDSwPodDelay As System.Windows.Forms.CheckBox
    Friend WithEvents chboxWDogDisabled As System.Windows.Forms.CheckBox
    Friend WithEvents grboxWDogStatus As System.Windows.Forms.GroupBox
    Friend WithEvents lblUserMessage As System.Windows.Forms.Label
    Friend WithEvents mnuDevice_Open As System.Windows.Forms.MenuItem
    Friend WithEvents mnuDevice_Close As System.Windows.Forms.MenuItem
    Friend WithEvents lblFirmwareVer As System.Windows.Forms.Label
    Friend WithEvents chboxTempOK As System.Windows.Forms.CheckBox
    Friend WithEvents chboxNvMemory As System.Windows.Forms.CheckBox
    Friend WithEvents chboxNvCorrupt As System.Windows.Forms.CheckBox
    Friend WithEvents grboxDipSwitch As System.Windows.Forms.GroupBox
    Friend WithEvents lblDipSwLabel4 As System.Windows.Forms.Label
    Friend WithEvents lblDipSwLabel5 As System.Windows.Forms.Label
    Friend WithEvents lblDipSwLabel6 As System.Windows.Forms.Label
    Friend WithEvents btnRfreshPage As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents mnuFile_Top As System.Windows.Forms.MenuItem
    Friend WithEvents mnuDevice_Top As System.Windows.Forms.MenuItem
    Friend WithEvents mnuView_Top As System.Windows.Forms.MenuItem
    Friend WithEvents mnuView_Timers As System.Windows.Forms.MenuItem
    Friend WithEvents mnuView_TempTickle As System.Windows.Forms.MenuItem
    Friend WithEvents mnuView_Io As System.Windows.Forms.MenuItem
    Friend WithEvents mnuView_UserNvCode As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHelp_About As System.Windows.Forms.MenuItem
    Friend WithEvents lblDipSwLabel2 As System.Windows.Forms.Label
    Friend WithEvents lblDipSwLabel3 As System.Windows.Forms.Label
    Friend WithEvents lblDipSwLabel1 As System.Windows.Forms.Label
    Friend WithEvents chboxEtherEnable As System.Windows.Forms.CheckBox
    Friend WithEvents chboxIpAssigned As System.Windows.Forms.CheckBox
    Friend WithEvents chboxNvWriteErr As System.Windows.Forms.CheckBox
    Friend WithEvents chboxMacInvalid As System.Windows.Forms.CheckBox
    Friend WithEvents chboxEthernetOK As System.Windows.Forms.CheckBox
    Friend WithEvents chboxArpError As System.Windows.Forms.CheckBox
    Friend WithEvents grpboxPreOpenOptions As System.Windows.Forms.GroupBox
    Friend WithEvents lblForceComPort As System.Windows.Forms.Label
    Friend WithEvents lstboxComPorts As System.Windows.Forms.ListBox
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents listboxForceWDogTypes As System.Windows.Forms.ListBox
    Friend WithEvents lblForceWDogType As System.Windows.Forms.Label
    Friend WithEvents mnuView_CheckIo As System.Windows.Forms.MenuItem
    Friend WithEvents mnuView_Ethernet As System.Windows.Forms.MenuItem
    Friend WithEvents txtbxSpecialDebug As System.Windows.Forms.TextBox
    Friend WithEvents lblDebug As System.Windows.Forms.Label
    Friend WithEvents grboxWD_Diag As System.Windows.Forms.GroupBox

    'This call is required by the Windows Form Designer.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fclsMain))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.mnuFile_Top = New System.Windows.Forms.MenuItem
        Me.mnuFile_Open = New System.Windows.Forms.MenuItem
        Me.mnuFile_Save = New System.Windows.Forms.MenuItem
        Me.mnuFile_SaveAs = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.mnuFile_Exit = New System.Windows.Forms.MenuItem
        Me.mnuDevice_Top = New System.Windows.Forms.MenuItem
        Me.mnuDevice_Open = New System.Windows.Forms.MenuItem
        Me.mnuDevice_Close = New System.Windows.Forms.MenuItem
        Me.mnuView_Top = New System.Windows.Forms.MenuItem
        Me.mnuView_Timers = New System.Windows.Forms.MenuItem
        Me.mnuView_TempTickle = New System.Windows.Forms.MenuItem
        Me.mnuView_UserNvCode = New System.Windows.Forms.MenuItem
        Me.mnuView_Io = New System.Windows.Forms.MenuItem
        Me.mnuView_CheckIo = New System.Windows.Forms.MenuItem
        Me.mnuView_Ethernet = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.mnuHelp_About = New System.Windows.Forms.MenuItem
        Me.lblUserMessage = New System.Windows.Forms.Label
        Me.grboxWDogStatus = New System.Windows.Forms.GroupBox
        Me.chboxIpAssigned = New System.Windows.Forms.CheckBox
        Me.chboxEtherEnable = New System.Windows.Forms.CheckBox
        Me.chboxActiveArmed = New System.Windows.Forms.CheckBox
        Me.chboxPodActive = New System.Windows.Forms.CheckBox
        Me.chboxDSwPodDelay = New System.Windows.Forms.CheckBox
        Me.chboxWDogDisabled = New System.Windows.Forms.CheckBox
        Me.lblDLLVersion = New System.Windows.Forms.Label
        Me.lblFirmwareVer = New System.Windows.Forms.Label
        Me.grboxWD_Diag = New System.Windows.Forms.GroupBox
        Me.chboxArpError = New System.Windows.Forms.CheckBox
        Me.chboxMacInvalid = New System.Windows.Forms.CheckBox
        Me.chboxEthernetOK = New System.Windows.Forms.CheckBox
        Me.chboxNvWriteErr = New System.Windows.Forms.CheckBox
        Me.chboxTempOK = New System.Windows.Forms.CheckBox
        Me.chboxNvMemory = New System.Windows.Forms.CheckBox
        Me.chboxNvCorrupt = New System.Windows.Forms.CheckBox
        Me.grboxDipSwitch = New System.Windows.Forms.GroupBox
        Me.lblDipSwLabel2 = New System.Windows.Forms.Label
        Me.lblDipSwLabel3 = New System.Windows.Forms.Label
        Me.lblDipSwLabel4 = New System.Windows.Forms.Label
        Me.lblDipSwLabel5 = New System.Windows.Forms.Label
        Me.lblDipSwLabel6 = New System.Windows.Forms.Label
        Me.lblDipSwLabel1 = New System.Windows.Forms.Label
        Me.btnRfreshPage = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.grpboxPreOpenOptions = New System.Windows.Forms.GroupBox
        Me.listboxForceWDogTypes = New System.Windows.Forms.ListBox
        Me.lblForceWDogType = New System.Windows.Forms.Label
        Me.lstboxComPorts = New System.Windows.Forms.ListBox
        Me.lblForceComPort = New System.Windows.Forms.Label
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.txtbxSpecialDebug = New System.Windows.Forms.TextBox
        Me.lblDebug = New System.Windows.Forms.Label
        Me.grboxWDogStatus.SuspendLayout()
        Me.grboxWD_Diag.SuspendLayout()
        Me.grboxDipSwitch.SuspendLayout()
        Me.grpboxPreOpenOptions.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile_Top, Me.mnuDevice_Top, Me.mnuView_Top, Me.MenuItem3})
        '
        'mnuFile_Top
        '
        Me.mnuFile_Top.Index = 0
        Me.mnuFile_Top.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile_Open, Me.mnuFile_Save, Me.mnuFile_SaveAs, Me.MenuItem4, Me.mnuFile_Exit})
        Me.mnuFile_Top.Text = "&File"
        '
        'mnuFile_Open
        '
        Me.mnuFile_Open.Enabled = False
        Me.mnuFile_Open.Index = 0
        Me.mnuFile_Open.Shortcut = System.Windows.Forms.Shortcut.CtrlO
        Me.mnuFile_Open.Text = "&Open Config File"
        '
        'mnuFile_Save
        '
        Me.mnuFile_Save.Enabled = False
        Me.mnuFile_Save.Index = 1
        Me.mnuFile_Save.Text = "&Save Config File"
        '
        'mnuFile_SaveAs
        '
        Me.mnuFile_SaveAs.Enabled = False
        Me.mnuFile_SaveAs.Index = 2
        Me.mnuFile_SaveAs.Text = "Save &As"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 3
        Me.MenuItem4.Text = "-"
        '
        'mnuFile_Exit
        '
        Me.mnuFile_Exit.Index = 4
        Me.mnuFile_Exit.Shortcut = System.Windows.Forms.Shortcut.CtrlX
        Me.mnuFile_Exit.Text = "E&xit"
        '
        'mnuDevice_Top
        '
        Me.mnuDevice_Top.Index = 1
        Me.mnuDevice_Top.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuDevice_Open, Me.mnuDevice_Close})
        Me.mnuDevice_Top.Text = "&Device"
        '
        'mnuDevice_Open
        '
        Me.mnuDevice_Open.Index = 0
        Me.mnuDevice_Open.Text = "&Open GARLATOR WDog"
        '
        'mnuDevice_Close
        '
        Me.mnuDevice_Close.Index = 1
        Me.mnuDevice_Close.Text = "&Close GARLATOR WDog"
        '
        'mnuView_Top
        '
        Me.mnuView_Top.Enabled = False
        Me.mnuView_Top.Index = 2
        Me.mnuView_Top.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuView_Timers, Me.mnuView_TempTickle, Me.mnuView_UserNvCode, Me.mnuView_Io, Me.mnuView_CheckIo, Me.mnuView_Ethernet})
        Me.mnuView_Top.Text = "&View"
        '
        'mnuView_Timers
        '
        Me.mnuView_Timers.Index = 0
        Me.mnuView_Timers.Text = "&Timers"
        '
        'mnuView_TempTickle
        '
        Me.mnuView_TempTickle.Index = 1
        Me.mnuView_TempTickle.Text = "Te&mp_Tickle"
        '
        'mnuView_UserNvCode
        '
        Me.mnuView_UserNvCode.Index = 2
        Me.mnuView_UserNvCode.Text = "&User NV Code"
        '
        'mnuView_Io
        '
        Me.mnuView_Io.Index = 3
        Me.mnuView_Io.Text = "&IO Options"
        '
        'mnuView_CheckIo
        '
        Me.mnuView_CheckIo.Index = 4
        Me.mnuView_CheckIo.Text = "&Check IO"
        '
        'mnuView_Ethernet
        '
        Me.mnuView_Ethernet.Enabled = False
        Me.mnuView_Ethernet.Index = 5
        Me.mnuView_Ethernet.Text = "&Ethernet Options"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 3
        Me.MenuItem3.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuHelp_About})
        Me.MenuItem3.Text = "&Help"
        '
        'mnuHelp_About
        '
        Me.mnuHelp_About.Index = 0
        Me.mnuHelp_About.Text = "&About"
        '
        'lblUserMessage
        '
        Me.lblUserMessage.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.lblUserMessage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblUserMessage.CausesValidation = False
        Me.lblUserMessage.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.lblUserMessage.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUserMessage.ForeColor = System.Drawing.Color.DarkRed
        Me.lblUserMessage.Location = New System.Drawing.Point(16, 495)
        Me.lblUserMessage.Name = "lblUserMessage"
        Me.lblUserMessage.Size = New System.Drawing.Size(624, 25)
        Me.lblUserMessage.TabIndex = 0
        Me.lblUserMessage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grboxWDogStatus
        '
        Me.grboxWDogStatus.Controls.Add(Me.chboxIpAssigned)
        Me.grboxWDogStatus.Controls.Add(Me.chboxEtherEnable)
        Me.grboxWDogStatus.Controls.Add(Me.chboxActiveArmed)
        Me.grboxWDogStatus.Controls.Add(Me.chboxPodActive)
        Me.grboxWDogStatus.Controls.Add(Me.chboxDSwPodDelay)
        Me.grboxWDogStatus.Controls.Add(Me.chboxWDogDisabled)
        Me.grboxWDogStatus.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grboxWDogStatus.Location = New System.Drawing.Point(16, 48)
        Me.grboxWDogStatus.Name = "grboxWDogStatus"
        Me.grboxWDogStatus.Size = New System.Drawing.Size(184, 177)
        Me.grboxWDogStatus.TabIndex = 1
        Me.grboxWDogStatus.TabStop = False
        Me.grboxWDogStatus.Text = "PC WDog Status"
        Me.grboxWDogStatus.Visible = False
        '
        'chboxIpAssigned
        '
        Me.chboxIpAssigned.AutoCheck = False
        Me.chboxIpAssigned.CausesValidation = False
        Me.chboxIpAssigned.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chboxIpAssigned.Location = New System.Drawing.Point(16, 141)
        Me.chboxIpAssigned.Name = "chboxIpAssigned"
        Me.chboxIpAssigned.Size = New System.Drawing.Size(144, 24)
        Me.chboxIpAssigned.TabIndex = 2
        Me.chboxIpAssigned.TabStop = False
        Me.chboxIpAssigned.Text = "IP Address Assigned"
        '
        'chboxEtherEnable
        '
        Me.chboxEtherEnable.AutoCheck = False
        Me.chboxEtherEnable.CausesValidation = False
        Me.chboxEtherEnable.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chboxEtherEnable.Location = New System.Drawing.Point(16, 117)
        Me.chboxEtherEnable.Name = "chboxEtherEnable"
        Me.chboxEtherEnable.Size = New System.Drawing.Size(144, 24)
        Me.chboxEtherEnable.TabIndex = 1
        Me.chboxEtherEnable.TabStop = False
        Me.chboxEtherEnable.Text = "Ethernet Enabled"
        '
        'chboxActiveArmed
        '
        Me.chboxActiveArmed.AutoCheck = False
        Me.chboxActiveArmed.CausesValidation = False
        Me.chboxActiveArmed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chboxActiveArmed.Location = New System.Drawing.Point(16, 21)
        Me.chboxActiveArmed.Name = "chboxActiveArmed"
        Me.chboxActiveArmed.Size = New System.Drawing.Size(144, 24)
        Me.chboxActiveArmed.TabIndex = 0
        Me.chboxActiveArmed.TabStop = False
        Me.chboxActiveArmed.Text = "Active - Armed"
        '
        'chboxPodActive
        '
        Me.chboxPodActive.AutoCheck = False
        Me.chboxPodActive.CausesValidation = False
        Me.chboxPodActive.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chboxPodActive.Location = New System.Drawing.Point(16, 45)
        Me.chboxPodActive.Name = "chboxPodActive"
        Me.chboxPodActive.Size = New System.Drawing.Size(144, 24)
        Me.chboxPodActive.TabIndex = 0
        Me.chboxPodActive.TabStop = False
        Me.chboxPodActive.Text = "POD Active"
        '
        'chboxDSwPodDelay
        '
        Me.chboxDSwPodDelay.AutoCheck = False
        Me.chboxDSwPodDelay.CausesValidation = False
        Me.chboxDSwPodDelay.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chboxDSwPodDelay.Location = New System.Drawing.Point(16, 69)
        Me.chboxDSwPodDelay.Name = "chboxDSwPodDelay"
        Me.chboxDSwPodDelay.Size = New System.Drawing.Size(144, 24)
        Me.chboxDSwPodDelay.TabIndex = 0
        Me.chboxDSwPodDelay.TabStop = False
        Me.chboxDSwPodDelay.Text = "Dip SW POD Delay"
        '
        'chboxWDogDisabled
        '
        Me.chboxWDogDisabled.AutoCheck = False
        Me.chboxWDogDisabled.CausesValidation = False
        Me.chboxWDogDisabled.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chboxWDogDisabled.Location = New System.Drawing.Point(16, 93)
        Me.chboxWDogDisabled.Name = "chboxWDogDisabled"
        Me.chboxWDogDisabled.Size = New System.Drawing.Size(144, 24)
        Me.chboxWDogDisabled.TabIndex = 0
        Me.chboxWDogDisabled.TabStop = False
        Me.chboxWDogDisabled.Text = "PC WDog Disabled"
        '
        'lblDLLVersion
        '
        Me.lblDLLVersion.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDLLVersion.CausesValidation = False
        Me.lblDLLVersion.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDLLVersion.Location = New System.Drawing.Point(16, 16)
        Me.lblDLLVersion.Name = "lblDLLVersion"
        Me.lblDLLVersion.Size = New System.Drawing.Size(184, 20)
        Me.lblDLLVersion.TabIndex = 0
        Me.lblDLLVersion.Text = "DLL Version:"
        Me.lblDLLVersion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFirmwareVer
        '
        Me.lblFirmwareVer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFirmwareVer.CausesValidation = False
        Me.lblFirmwareVer.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirmwareVer.Location = New System.Drawing.Point(224, 16)
        Me.lblFirmwareVer.Name = "lblFirmwareVer"
        Me.lblFirmwareVer.Size = New System.Drawing.Size(184, 20)
        Me.lblFirmwareVer.TabIndex = 0
        Me.lblFirmwareVer.Text = "Firmware Version:"
        Me.lblFirmwareVer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFirmwareVer.Visible = False
        '
        'grboxWD_Diag
        '
        Me.grboxWD_Diag.Controls.Add(Me.chboxArpError)
        Me.grboxWD_Diag.Controls.Add(Me.chboxMacInvalid)
        Me.grboxWD_Diag.Controls.Add(Me.chboxEthernetOK)
        Me.grboxWD_Diag.Controls.Add(Me.chboxNvWriteErr)
        Me.grboxWD_Diag.Controls.Add(Me.chboxTempOK)
        Me.grboxWD_Diag.Controls.Add(Me.chboxNvMemory)
        Me.grboxWD_Diag.Controls.Add(Me.chboxNvCorrupt)
        Me.grboxWD_Diag.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grboxWD_Diag.Location = New System.Drawing.Point(224, 48)
        Me.grboxWD_Diag.Name = "grboxWD_Diag"
        Me.grboxWD_Diag.Size = New System.Drawing.Size(184, 195)
        Me.grboxWD_Diag.TabIndex = 2
        Me.grboxWD_Diag.TabStop = False
        Me.grboxWD_Diag.Text = "PC WDog Diagnostics"
        Me.grboxWD_Diag.Visible = False
        '
        'chboxArpError
        '
        Me.chboxArpError.AutoCheck = False
        Me.chboxArpError.CausesValidation = False
        Me.chboxArpError.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chboxArpError.Location = New System.Drawing.Point(18, 165)
        Me.chboxArpError.Name = "chboxArpError"
        Me.chboxArpError.Size = New System.Drawing.Size(152, 24)
        Me.chboxArpError.TabIndex = 4
        Me.chboxArpError.TabStop = False
        Me.chboxArpError.Text = "ARP Error"
        '
        'chboxMacInvalid
        '
        Me.chboxMacInvalid.AutoCheck = False
        Me.chboxMacInvalid.CausesValidation = False
        Me.chboxMacInvalid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chboxMacInvalid.ForeColor = System.Drawing.Color.SkyBlue
        Me.chboxMacInvalid.Location = New System.Drawing.Point(18, 141)
        Me.chboxMacInvalid.Name = "chboxMacInvalid"
        Me.chboxMacInvalid.Size = New System.Drawing.Size(152, 24)
        Me.chboxMacInvalid.TabIndex = 3
        Me.chboxMacInvalid.TabStop = False
        Me.chboxMacInvalid.Text = "MAC Address Invalid"
        '
        'chboxEthernetOK
        '
        Me.chboxEthernetOK.AutoCheck = False
        Me.chboxEthernetOK.CausesValidation = False
        Me.chboxEthernetOK.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chboxEthernetOK.Location = New System.Drawing.Point(18, 117)
        Me.chboxEthernetOK.Name = "chboxEthernetOK"
        Me.chboxEthernetOK.Size = New System.Drawing.Size(144, 24)
        Me.chboxEthernetOK.TabIndex = 2
        Me.chboxEthernetOK.TabStop = False
        Me.chboxEthernetOK.Text = "Ethernet OK"
        '
        'chboxNvWriteErr
        '
        Me.chboxNvWriteErr.AutoCheck = False
        Me.chboxNvWriteErr.CausesValidation = False
        Me.chboxNvWriteErr.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chboxNvWriteErr.Location = New System.Drawing.Point(18, 93)
        Me.chboxNvWriteErr.Name = "chboxNvWriteErr"
        Me.chboxNvWriteErr.Size = New System.Drawing.Size(152, 24)
        Me.chboxNvWriteErr.TabIndex = 1
        Me.chboxNvWriteErr.TabStop = False
        Me.chboxNvWriteErr.Text = "NV Write Error"
        '
        'chboxTempOK
        '
        Me.chboxTempOK.AutoCheck = False
        Me.chboxTempOK.CausesValidation = False
        Me.chboxTempOK.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chboxTempOK.Location = New System.Drawing.Point(18, 21)
        Me.chboxTempOK.Name = "chboxTempOK"
        Me.chboxTempOK.Size = New System.Drawing.Size(144, 24)
        Me.chboxTempOK.TabIndex = 0
        Me.chboxTempOK.TabStop = False
        Me.chboxTempOK.Text = "Temp Sensor OK"
        '
        'chboxNvMemory
        '
        Me.chboxNvMemory.AutoCheck = False
        Me.chboxNvMemory.CausesValidation = False
        Me.chboxNvMemory.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chboxNvMemory.Location = New System.Drawing.Point(18, 45)
        Me.chboxNvMemory.Name = "chboxNvMemory"
        Me.chboxNvMemory.Size = New System.Drawing.Size(144, 24)
        Me.chboxNvMemory.TabIndex = 0
        Me.chboxNvMemory.TabStop = False
        Me.chboxNvMemory.Text = "NV Memory OK"
        '
        'chboxNvCorrupt
        '
        Me.chboxNvCorrupt.AutoCheck = False
        Me.chboxNvCorrupt.CausesValidation = False
        Me.chboxNvCorrupt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chboxNvCorrupt.Location = New System.Drawing.Point(18, 69)
        Me.chboxNvCorrupt.Name = "chboxNvCorrupt"
        Me.chboxNvCorrupt.Size = New System.Drawing.Size(152, 24)
        Me.chboxNvCorrupt.TabIndex = 0
        Me.chboxNvCorrupt.TabStop = False
        Me.chboxNvCorrupt.Text = "NV Memory Corrupted"
        '
        'grboxDipSwitch
        '
        Me.grboxDipSwitch.Controls.Add(Me.lblDipSwLabel2)
        Me.grboxDipSwitch.Controls.Add(Me.lblDipSwLabel3)
        Me.grboxDipSwitch.Controls.Add(Me.lblDipSwLabel4)
        Me.grboxDipSwitch.Controls.Add(Me.lblDipSwLabel5)
        Me.grboxDipSwitch.Controls.Add(Me.lblDipSwLabel6)
        Me.grboxDipSwitch.Controls.Add(Me.lblDipSwLabel1)
        Me.grboxDipSwitch.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grboxDipSwitch.Location = New System.Drawing.Point(16, 264)
        Me.grboxDipSwitch.Name = "grboxDipSwitch"
        Me.grboxDipSwitch.Size = New System.Drawing.Size(413, 217)
        Me.grboxDipSwitch.TabIndex = 3
        Me.grboxDipSwitch.TabStop = False
        Me.grboxDipSwitch.Text = "PC WDog DipSwitch Options"
        Me.grboxDipSwitch.Visible = False
        '
        'lblDipSwLabel2
        '
        Me.lblDipSwLabel2.BackColor = System.Drawing.SystemColors.Info
        Me.lblDipSwLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDipSwLabel2.CausesValidation = False
        Me.lblDipSwLabel2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDipSwLabel2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.lblDipSwLabel2.Location = New System.Drawing.Point(16, 64)
        Me.lblDipSwLabel2.Name = "lblDipSwLabel2"
        Me.lblDipSwLabel2.Size = New System.Drawing.Size(376, 17)
        Me.lblDipSwLabel2.TabIndex = 0
        Me.lblDipSwLabel2.Text = "SW2"
        Me.lblDipSwLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDipSwLabel3
        '
        Me.lblDipSwLabel3.BackColor = System.Drawing.SystemColors.Info
        Me.lblDipSwLabel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDipSwLabel3.CausesValidation = False
        Me.lblDipSwLabel3.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDipSwLabel3.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.lblDipSwLabel3.Location = New System.Drawing.Point(16, 95)
        Me.lblDipSwLabel3.Name = "lblDipSwLabel3"
        Me.lblDipSwLabel3.Size = New System.Drawing.Size(376, 17)
        Me.lblDipSwLabel3.TabIndex = 0
        Me.lblDipSwLabel3.Text = "SW3"
        Me.lblDipSwLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDipSwLabel4
        '
        Me.lblDipSwLabel4.BackColor = System.Drawing.SystemColors.Info
        Me.lblDipSwLabel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDipSwLabel4.CausesValidation = False
        Me.lblDipSwLabel4.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDipSwLabel4.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.lblDipSwLabel4.Location = New System.Drawing.Point(16, 126)
        Me.lblDipSwLabel4.Name = "lblDipSwLabel4"
        Me.lblDipSwLabel4.Size = New System.Drawing.Size(376, 17)
        Me.lblDipSwLabel4.TabIndex = 0
        Me.lblDipSwLabel4.Text = "SW4"
        Me.lblDipSwLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDipSwLabel5
        '
        Me.lblDipSwLabel5.BackColor = System.Drawing.SystemColors.Info
        Me.lblDipSwLabel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDipSwLabel5.CausesValidation = False
        Me.lblDipSwLabel5.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDipSwLabel5.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.lblDipSwLabel5.Location = New System.Drawing.Point(16, 157)
        Me.lblDipSwLabel5.Name = "lblDipSwLabel5"
        Me.lblDipSwLabel5.Size = New System.Drawing.Size(376, 17)
        Me.lblDipSwLabel5.TabIndex = 0
        Me.lblDipSwLabel5.Text = "SW5"
        Me.lblDipSwLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDipSwLabel6
        '
        Me.lblDipSwLabel6.BackColor = System.Drawing.SystemColors.Info
        Me.lblDipSwLabel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDipSwLabel6.CausesValidation = False
        Me.lblDipSwLabel6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDipSwLabel6.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.lblDipSwLabel6.Location = New System.Drawing.Point(16, 188)
        Me.lblDipSwLabel6.Name = "lblDipSwLabel6"
        Me.lblDipSwLabel6.Size = New System.Drawing.Size(376, 17)
        Me.lblDipSwLabel6.TabIndex = 0
        Me.lblDipSwLabel6.Text = "SW6-8"
        Me.lblDipSwLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDipSwLabel1
        '
        Me.lblDipSwLabel1.BackColor = System.Drawing.SystemColors.Info
        Me.lblDipSwLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDipSwLabel1.CausesValidation = False
        Me.lblDipSwLabel1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDipSwLabel1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.lblDipSwLabel1.Location = New System.Drawing.Point(16, 33)
        Me.lblDipSwLabel1.Name = "lblDipSwLabel1"
        Me.lblDipSwLabel1.Size = New System.Drawing.Size(376, 17)
        Me.lblDipSwLabel1.TabIndex = 0
        Me.lblDipSwLabel1.Text = "SW1"
        Me.lblDipSwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRfreshPage
        '
        Me.btnRfreshPage.Location = New System.Drawing.Point(504, 389)
        Me.btnRfreshPage.Name = "btnRfreshPage"
        Me.btnRfreshPage.Size = New System.Drawing.Size(136, 32)
        Me.btnRfreshPage.TabIndex = 0
        Me.btnRfreshPage.Text = "Refresh Page Info"
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(504, 437)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(136, 32)
        Me.btnExit.TabIndex = 1
        Me.btnExit.Text = "Exit"
        '
        'grpboxPreOpenOptions
        '
        Me.grpboxPreOpenOptions.Controls.Add(Me.listboxForceWDogTypes)
        Me.grpboxPreOpenOptions.Controls.Add(Me.lblForceWDogType)
        Me.grpboxPreOpenOptions.Controls.Add(Me.lstboxComPorts)
        Me.grpboxPreOpenOptions.Controls.Add(Me.lblForceComPort)
        Me.grpboxPreOpenOptions.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpboxPreOpenOptions.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.grpboxPreOpenOptions.Location = New System.Drawing.Point(446, 48)
        Me.grpboxPreOpenOptions.Name = "grpboxPreOpenOptions"
        Me.grpboxPreOpenOptions.Size = New System.Drawing.Size(193, 223)
        Me.grpboxPreOpenOptions.TabIndex = 4
        Me.grpboxPreOpenOptions.TabStop = False
        Me.grpboxPreOpenOptions.Text = "Pre-Open Options"
        '
        'listboxForceWDogTypes
        '
        Me.listboxForceWDogTypes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listboxForceWDogTypes.FormattingEnabled = True
        Me.listboxForceWDogTypes.ItemHeight = 16
        Me.listboxForceWDogTypes.Items.AddRange(New Object() {"ALL (Default)", "USB ", "PCI", "Reserved", "PCIe (Express)", "Ethernet-USB", "Internal Serial", "External Serial"})
        Me.listboxForceWDogTypes.Location = New System.Drawing.Point(29, 137)
        Me.listboxForceWDogTypes.Name = "listboxForceWDogTypes"
        Me.listboxForceWDogTypes.Size = New System.Drawing.Size(138, 68)
        Me.listboxForceWDogTypes.TabIndex = 4
        '
        'lblForceWDogType
        '
        Me.lblForceWDogType.AutoSize = True
        Me.lblForceWDogType.Location = New System.Drawing.Point(26, 118)
        Me.lblForceWDogType.Name = "lblForceWDogType"
        Me.lblForceWDogType.Size = New System.Drawing.Size(117, 16)
        Me.lblForceWDogType.TabIndex = 3
        Me.lblForceWDogType.Text = "Force WDogType"
        Me.lblForceWDogType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lstboxComPorts
        '
        Me.lstboxComPorts.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstboxComPorts.FormattingEnabled = True
        Me.lstboxComPorts.ItemHeight = 16
        Me.lstboxComPorts.Location = New System.Drawing.Point(29, 51)
        Me.lstboxComPorts.Name = "lstboxComPorts"
        Me.lstboxComPorts.Size = New System.Drawing.Size(138, 52)
        Me.lstboxComPorts.TabIndex = 2
        '
        'lblForceComPort
        '
        Me.lblForceComPort.AutoSize = True
        Me.lblForceComPort.Location = New System.Drawing.Point(26, 32)
        Me.lblForceComPort.Name = "lblForceComPort"
        Me.lblForceComPort.Size = New System.Drawing.Size(108, 16)
        Me.lblForceComPort.TabIndex = 1
        Me.lblForceComPort.Text = "Force COM Port"
        Me.lblForceComPort.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtbxSpecialDebug
        '
        Me.txtbxSpecialDebug.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbxSpecialDebug.Location = New System.Drawing.Point(475, 297)
        Me.txtbxSpecialDebug.Multiline = True
        Me.txtbxSpecialDebug.Name = "txtbxSpecialDebug"
        Me.txtbxSpecialDebug.Size = New System.Drawing.Size(164, 79)
        Me.txtbxSpecialDebug.TabIndex = 5
        Me.txtbxSpecialDebug.Visible = False
        '
        'lblDebug
        '
        Me.lblDebug.AutoSize = True
        Me.lblDebug.ForeColor = System.Drawing.Color.Red
        Me.lblDebug.Location = New System.Drawing.Point(472, 278)
        Me.lblDebug.Name = "lblDebug"
        Me.lblDebug.Size = New System.Drawing.Size(92, 16)
        Me.lblDebug.TabIndex = 6
        Me.lblDebug.Text = "Special Debug"
        Me.lblDebug.Visible = False
        '
        'fclsMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(666, 529)
        Me.Controls.Add(Me.lblDebug)
        Me.Controls.Add(Me.txtbxSpecialDebug)
        Me.Controls.Add(Me.grpboxPreOpenOptions)
        Me.Controls.Add(Me.btnRfreshPage)
        Me.Controls.Add(Me.grboxDipSwitch)
        Me.Controls.Add(Me.lblUserMessage)
        Me.Controls.Add(Me.grboxWDogStatus)
        Me.Controls.Add(Me.lblDLLVersion)
        Me.Controls.Add(Me.lblFirmwareVer)
        Me.Controls.Add(Me.grboxWD_Diag)
        Me.Controls.Add(Me.btnExit)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "fclsMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PC WDog Config "
        Me.grboxWDogStatus.ResumeLayout(False)
        Me.grboxWD_Diag.ResumeLayout(False)
        Me.grboxDipSwitch.ResumeLayout(False)
        Me.grpboxPreOpenOptions.ResumeLayout(False)
        Me.grpboxPreOpenOptions.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
