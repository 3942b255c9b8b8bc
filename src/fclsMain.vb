''' <summary>
''' Drives a watchdog device from its main window. It opens and closes the device through the WD_
''' library calls, shows the library and firmware versions, and fills status, diagnostic and
''' DIP-switch panels from a single device-info read. boolWDogOpen is set only by a successful
''' Device Open and cleared on close; it decides which panels UpdateInfoStatusPage shows and which
''' menus are enabled, and the load, refresh, open and close paths all end by calling that method.
''' Before opening, the COM-port and forced-type list boxes store a port number and a type index for
''' mnuDevice_Open_Click to pass on. The detected type is kept in Shared fields and chooses which
''' DIP-switch decoder runs.
''' </summary>
Public Class fclsMain

    ''' <summary>
    ''' True only between a successful open and the next close; the exit handlers read it to decide
    ''' whether wdHandle still needs WD_Close.
    ''' </summary>
    Public boolWDogOpen As Boolean = False
    ''' <summary>
    ''' Guards the one-time filling of the COM-port list, so reopening the pre-open panel after a
    ''' close does not add the entries again.
    ''' </summary>
    Public boolBuiltComListBox As Boolean = False
    ''' <summary>
    ''' Type number reported by WD_GetWDogType after an open. It is used directly as an index into
    ''' strWDogTypes and as the selector for the DIP-switch decoder. Being Shared, it can be read
    ''' through the class without a form instance.
    ''' </summary>
    Public Shared intWDogTypeNum As Integer = 0
    ''' <summary>
    ''' Set after each successful open when the type is PCI, PCI type 2 or PCI Express, and cleared
    ''' for every other type.
    ''' </summary>
    Public Shared boolWDogTypeIsPCI As Boolean = False
    ''' <summary>
    ''' Filled by UpdateInfoStatusPage from the device-info version word: the major part is the word
    ''' shifted right by 8 and the minor part is its low byte.
    ''' </summary>
    Public Shared intWDogVersionMajor As Integer
    Public Shared intWDogVersionMinor As Integer
    ''' <summary>
    ''' Port passed to WD_ForceCom at open time. It is 0 when the "ALL (Default)" list entry is
    ''' selected, otherwise the number parsed from the selected "COMn" entry.
    ''' </summary>
    Public iForceComPortNum As Integer = 0
    ''' <summary>
    ''' Remembered so the port list can reselect the same entry when the pre-open panel is shown
    ''' again after a close.
    ''' </summary>
    Public iLastForceComSelectIndex As Integer = 0
    ''' <summary>
    ''' Selected index of the forced-type list. 0 means open any device with WD_Open; any other
    ''' value is passed as the type to WD_OpenEx.
    ''' </summary>
    Public iForceWDogType As Integer = 0
    ''' <summary>
    ''' Indexed by intWDogTypeNum to build the success message, so the order of these names must
    ''' follow the type numbers the library returns.
    ''' </summary>
    Public strWDogTypes As String() = {"WDog Not Found", "USB", "PCI", "PCI TYPE2", "PCIe", "ETH_USB", "INT_SERIAL", "EXT_SERIAL"}
    ''' <summary>
    ''' Shown when a process with the tickle program's name is running. Answering Yes aborts the
    ''' open; No continues.
    ''' </summary>
    Const WarnText = "Warning of a potential Conflict and Error!" & vbCrLf & _
        "The GARLATOR_WDog_Tickle program is also running and has Exclusive Control of a PC Watchdog." & vbCrLf & _
        "Shut down the tickle program first (unless you are accessing a different PC Watchdog)." & vbCrLf & _
        "Do you want to stop the Open for now?"
    ''' <summary>
    ''' Set when the reserved type entry is rejected, so that the re-entrant selection event fired
    ''' by the reset keeps the rejection message on screen instead of overwriting it.
    ''' </summary>
    Dim msgToggle As Boolean = False

    ''' <summary>
    ''' Closes the handle and clears the flag, so the Closed handler that runs afterwards finds
    ''' nothing open and does not close it a second time.
    ''' </summary>
    Private Sub fclsMain_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If (boolWDogOpen) Then

            WD_Close(wdHandle)
            boolWDogOpen = False

        End If
    End Sub

    ''' <summary>
    ''' Shows the library version and then draws the not-open panel with the default message. A
    ''' failed version read replaces the message first, but UpdateInfoStatusPage(True) then
    ''' overwrites that label with the default text again.
    ''' </summary>
    Public Sub fclsMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblUserMessage.Text = " Must use DEVICE_OPEN to access WDog for Reads and Writes"

        If Not DisplayDllVersion() Then
            lblUserMessage.Text = " FATAL ERROR - Cannot get Version info from DLL"
        End If
        UpdateInfoStatusPage(True)
    End Sub

    ''' <summary>
    ''' Closes the handle if it is still open, then End stops the program outright.
    ''' </summary>
    Private Sub fclsMain_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed

        If (boolWDogOpen) Then

            WD_Close(wdHandle)

        End If

        End

    End Sub

    ''' <summary>
    ''' The handle must be closed before End, because End terminates the program immediately without
    ''' running further cleanup code here.
    ''' </summary>
    Private Sub mnuFile_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFile_Exit.Click

        If (boolWDogOpen) Then

            WD_Close(wdHandle)

        End If

        End

    End Sub
    ''' <summary>
    ''' Same shutdown order as the File/Exit menu: close any open handle first, then End.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click

        If (boolWDogOpen) Then

            WD_Close(wdHandle)

        End If

        End

    End Sub

    ''' <summary>
    ''' Reads the packed library version and shows it as major.minor.build. Returns False only when
    ''' WD_GetDllVersion reports a nonzero status, leaving the label unchanged.
    ''' </summary>
    Public Function DisplayDllVersion() As Boolean

        Dim iVerBuff As Integer
        Dim bVerBuff(2) As Byte
        Dim bVersionMajor As Byte
        Dim bVersionMinor As Byte
        Dim bVersionBuild As Byte
        Dim index As Integer

        wdStatus = WD_GetDllVersion(iVerBuff)

        If wdStatus <> 0 Then
            Return False
        End If

        ' Peels bytes off from the low end and fills the buffer from its last slot back to its
        ' first. For example, &H010203 stores build 3 in slot 2, minor 2 in slot 1 and major 1 in
        ' slot 0, giving "1.2.3". Anything above the third byte is ignored.
        For index = 2 To 0 Step -1
            bVerBuff(index) = CByte(iVerBuff And &HFF)
            iVerBuff = iVerBuff >> 8
        Next

        bVersionMajor = bVerBuff(0)
        bVersionMinor = bVerBuff(1)
        bVersionBuild = bVerBuff(2)

        lblDLLVersion.Text = "DLL Version: " + fclsValidate.Byte2Str(bVersionMajor, 0) + "." + fclsValidate.Byte2Str(bVersionMinor, 0) + "." + fclsValidate.Byte2Str(bVersionBuild, 0)

        Return True

    End Function

    ''' <summary>
    ''' Opens the device using the forced port and forced type chosen in the pre-open panel. Both
    ''' the port call and the open must return 0 for the device to count as open, and the status
    ''' page is redrawn afterwards either way.
    ''' </summary>
    Private Sub mnuDevice_Open_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDevice_Open.Click

        Dim comPortNum As Integer
        Dim openStat2 As Integer
        Dim openStat1 As Integer

        ' Only a running process with this exact name is detected. If none is found, or the user
        ' answers No, the open goes ahead.
        Dim candidatePrcs As Process() = Process.GetProcessesByName("GARLATOR_WDog_Tickle")
        If (candidatePrcs.Length > 0) Then
            Dim response As DialogResult = MessageBox.Show(WarnText, "Potential Conflict / Error", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
            If (response = DialogResult.Yes) Then
                Exit Sub
            End If
        End If

        lblDebug.Visible = False
        txtbxSpecialDebug.Visible = False
        txtbxSpecialDebug.Text = ""

        ' Runs before the open so the chosen port (0 for all ports) is in effect when the device
        ' is searched for.
        openStat1 = WD_ForceCom(iForceComPortNum)

        If (lblDebug.Visible = True) Then
            txtbxSpecialDebug.Text = txtbxSpecialDebug.Text & "openStat1: " & Hex(openStat1) & vbCrLf
        End If

        If iForceWDogType = 0 Then  'attempt to open any WDog
            openStat2 = WD_Open(wdHandle)
        Else
            openStat2 = WD_OpenEx(wdHandle, iForceWDogType)
        End If

        If (lblDebug.Visible = True) Then
            txtbxSpecialDebug.Text = txtbxSpecialDebug.Text & "openStat2: " & Hex(openStat2) & vbCrLf
        End If

        ' A zero from both calls is success. Any nonzero status from either call leads to the
        ' failure branch.
        If (openStat1 = 0 And openStat2 = 0) Then

            ' The type read here drives the message text, the PCI flag, the Ethernet menu and the
            ' DIP-switch decoder on the status page.
            WD_GetWDogType(wdHandle, intWDogTypeNum)

            boolWDogOpen = True
            lblUserMessage.Text = " WDog Open - Success - Type = " & strWDogTypes(intWDogTypeNum)
            If intWDogTypeNum = WDogTypes.WD_TYPE_PCI Or intWDogTypeNum = WDogTypes.WD_TYPE_PCI_EXP Or intWDogTypeNum = WDogTypes.WD_TYPE_PCI_TYP2 Then
                boolWDogTypeIsPCI = True
            Else
                boolWDogTypeIsPCI = False
            End If
            ' Only the serial types report their port in the message; for other types the returned
            ' port number is not used.
            wdStatus = WD_GetComPortNum(wdHandle, comPortNum)
            ' True converts to -1 when combined with an Integer, so the test is nonzero only when
            ' the port number is nonzero and the type is internal or external serial.
            If comPortNum And (intWDogTypeNum = WDogTypes.WD_TYPE_INT_SER Or intWDogTypeNum = WDogTypes.WD_TYPE_EXT_SER) Then
                lblUserMessage.Text = lblUserMessage.Text & " - COM Port = " & comPortNum
            End If
        Else
            ' On failure the flag is cleared so the status page shows the pre-open panel again,
            ' while keeping the failure message because defmsg is False.
            Beep()
            boolWDogOpen = False
            If (openStat2 = 0) Then WD_Close(wdHandle)  ' the open went through though the port failed

            ' A nonzero Integer counts as True here. A port failure is reported in preference to
            ' an open failure; an open that still went through was closed above.
            If (openStat1) Then
                lblUserMessage.Text = " FATAL ERROR - Could not Open Com Port: " & iForceComPortNum
            Else
                lblUserMessage.Text = " FATAL ERROR - Could not Open WDog Device"
            End If
        End If

        ' False keeps the success or failure text just written to lblUserMessage.
        UpdateInfoStatusPage(False)

    End Sub

    ''' <summary>
    ''' Does nothing when no device is open. Otherwise it closes the handle and redraws the pre-open
    ''' panel, which reselects the remembered port and type.
    ''' </summary>
    Private Sub mnuDevice_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDevice_Close.Click

        If (boolWDogOpen) Then
            WD_Close(wdHandle)
            boolWDogOpen = False
            lblUserMessage.Text = " WDog Close - Successful"

            UpdateInfoStatusPage(False)

        End If

    End Sub

    Private Sub btnRfreshPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRfreshPage.Click

        UpdateInfoStatusPage(True)

    End Sub

    ''' <summary>
    ''' Redraws the form for the current open state. When closed, it shows the pre-open options and
    ''' builds the port list the first time. When open, it reads the device once and decodes status
    ''' bits, diagnostics, firmware version and DIP switches into the panels. defmsg only matters in
    ''' the closed branch.
    ''' </summary>
    Private Sub UpdateInfoStatusPage(ByVal defmsg As Boolean)

        Dim index As Integer
        Dim majorVersion As Byte
        Dim ipDiag As Integer
        Dim tickleCount As Integer
        Dim dipSwitch As Integer
        Dim devStatus As Integer
        Dim wdStatus As Integer
        Dim rawVerNum As Integer
        Dim pOutBuff() As Integer
        Dim maxComPortsAv As Integer
        ' Sizes the buffer to one element here; the real size is set after the port count is read.
        ReDim pOutBuff(maxComPortsAv)

        ' Not open: hide every device panel and re-enable Open so the user can choose a port and
        ' type again.
        If (Not boolWDogOpen) Then

            grboxWDogStatus.Visible = False
            lblFirmwareVer.Visible = False
            grboxWD_Diag.Visible = False
            grboxDipSwitch.Visible = False
            mnuView_Top.Enabled = False
            mnuDevice_Open.Enabled = True
            mnuDevice_Close.Enabled = False
            grpboxPreOpenOptions.Visible = True

            If Not boolBuiltComListBox Then
                lstboxComPorts.Items.Add("ALL (Default)")
                ' The buffer gets one slot more than the reported count. The loop adds a "COMn"
                ' entry for each nonzero value and stops at the first zero. For example, a filled
                ' buffer of 1, 3, 0 produces the entries ALL (Default), COM1 and COM3.
                maxComPortsAv = HiddenFuncs.WDH_GetMaxComPortCount()
                ReDim pOutBuff(maxComPortsAv)
                HiddenFuncs.WDH_GetAvailableComPorts(pOutBuff)
                For index = 0 To maxComPortsAv
                    If (pOutBuff(index)) Then
                        lstboxComPorts.Items.Add("COM" & pOutBuff(index))
                    Else
                        Exit For
                    End If
                Next
                boolBuiltComListBox = True
                ' Setting these indexes raises both SelectedIndexChanged handlers, which store
                ' port 0 and type 0 as the defaults.
                lstboxComPorts.SelectedIndex = 0
                listboxForceWDogTypes.SelectedIndex = 0
            Else
                ' Restores the choices made before the last open; this also re-runs the selection
                ' handlers, which recompute iForceComPortNum and iForceWDogType.
                lstboxComPorts.SelectedIndex = iLastForceComSelectIndex
                listboxForceWDogTypes.SelectedIndex = iForceWDogType

            End If
            ' When defmsg is False, the message set by the open or close is kept.
            If defmsg Then lblUserMessage.Text = " Must use DEVICE_OPEN to access WDog for Reads and Writes"

        Else
            ' Open: hide the pre-open options and swap the Open and Close menus so only Close can
            ' be used.
            grpboxPreOpenOptions.Visible = False
            mnuDevice_Open.Enabled = False
            mnuDevice_Close.Enabled = True
            mnuView_Top.Enabled = True
            ' Only ETH_USB has Ethernet options.
            If intWDogTypeNum = WDogTypes.WD_TYPE_ETH_USB Then
                mnuView_Ethernet.Enabled = True
            Else
                mnuView_Ethernet.Enabled = False
            End If
            ' This single call supplies the status bits, DIP switches, raw version word, tickle
            ' count and diagnostic bits that the rest of this branch decodes. Its status goes to
            ' the local wdStatus and is not checked.
            wdStatus = WD_GetDeviceInfo(wdHandle, devStatus, dipSwitch, rawVerNum, tickleCount, ipDiag)
            ' Every box is cleared before the bits are tested, so a flag that has dropped since
            ' the last refresh does not stay checked.
            chboxActiveArmed.Checked = False
            chboxPodActive.Checked = False
            chboxDSwPodDelay.Checked = False
            chboxWDogDisabled.Checked = False
            chboxEtherEnable.Checked = False
            chboxIpAssigned.Checked = False
            ' Exactly one of the two boxes ends up checked: Active Armed when the bit is set, POD
            ' Active when it is clear.
            If devStatus And WD_STAT_ACTIVE_ARMED Then
                chboxActiveArmed.Checked = True
            Else
                chboxPodActive.Checked = True
            End If
            If devStatus And WD_STAT_POD_DSW_DELAY Then
                chboxDSwPodDelay.Checked = True
            End If
            If devStatus And WD_STAT_CMD_DISABLED Then
                chboxWDogDisabled.Checked = True
            End If
            ' The Ethernet bits are read only for ETH_USB. For other types the boxes stay
            ' unchecked and are drawn in SkyBlue to show they do not apply.
            If intWDogTypeNum = WDogTypes.WD_TYPE_ETH_USB Then
                chboxEtherEnable.ForeColor = Color.Black
                chboxIpAssigned.ForeColor = Color.Black
                If devStatus And WD_STAT_ETH_ENABLED Then
                    chboxEtherEnable.Checked = True
                End If
                If devStatus And WD_STAT_ETH_IP_SET Then
                    chboxIpAssigned.Checked = True
                End If
            Else
                chboxEtherEnable.ForeColor = Color.SkyBlue
                chboxIpAssigned.ForeColor = Color.SkyBlue
            End If

            grboxWDogStatus.Visible = True

            'The next lines extract the firmware version info
            intWDogVersionMajor = rawVerNum >> 8
            ' Together with the line above, this splits the version word. For &H0305, the major
            ' part is 3 and the minor is 5, shown as "3.5". The Shared major keeps every bit above
            ' the low byte, but the label shows only the second byte.
            intWDogVersionMinor = CByte(rawVerNum And &HFF)
            rawVerNum = rawVerNum >> 8
            majorVersion = CByte(rawVerNum And &HFF)
            lblFirmwareVer.Text = "Firmware Version: " + fclsValidate.Byte2Str(majorVersion, 0) + "." + fclsValidate.Byte2Str(CByte(intWDogVersionMinor), 0)
            lblFirmwareVer.Visible = True

            ' Diagnostic boxes are also reset first. Temperature and NV-memory bits apply to all
            ' types; the three Ethernet-related bits are tested only for ETH_USB.
            chboxTempOK.Checked = False
            chboxNvMemory.Checked = False
            chboxEthernetOK.Checked = False
            chboxNvCorrupt.Checked = False
            chboxNvWriteErr.Checked = False
            chboxMacInvalid.Checked = False
            chboxArpError.Checked = False
            If ipDiag And WD_DIAG_TEMP_OK Then
                chboxTempOK.Checked = True
            End If
            If ipDiag And WD_DIAG_NVMEM_OK Then
                chboxNvMemory.Checked = True
            End If
            If ipDiag And WD_DIAG_NV_CORRUPTED Then
                chboxNvCorrupt.Checked = True
            End If
            If ipDiag And WD_DIAG_NV_WRITE_FAIL Then
                chboxNvWriteErr.Checked = True
            End If
            If intWDogTypeNum = WDogTypes.WD_TYPE_ETH_USB Then
                chboxEthernetOK.ForeColor = Color.Black
                chboxMacInvalid.ForeColor = Color.Black
                chboxArpError.ForeColor = Color.Black
                If ipDiag And WD_DIAG_ETHER_OK Then
                    chboxEthernetOK.Checked = True
                End If
                If ipDiag And WD_DIAG_MAC_INVALID Then
                    chboxMacInvalid.Checked = True
                End If
                If ipDiag And WD_DIAG_ARP_ERROR Then
                    chboxArpError.Checked = True
                End If
            Else
                chboxEthernetOK.ForeColor = Color.SkyBlue
                chboxMacInvalid.ForeColor = Color.SkyBlue
                chboxArpError.ForeColor = Color.SkyBlue
            End If
            grboxWD_Diag.Visible = True

            ' Each decoder rewrites the same six DIP labels. A type matching no case leaves the
            ' labels as the previous decode set them.
            Select Case intWDogTypeNum
                Case WDogTypes.WD_TYPE_USB_V1
                    ShowUSBv1Switches(dipSwitch)
                Case WDogTypes.WD_TYPE_PCI, WDogTypes.WD_TYPE_PCI_TYP2, WDogTypes.WD_TYPE_PCI_EXP
                    ShowPciSwitches(dipSwitch)
                Case WDogTypes.WD_TYPE_INT_SER, WDogTypes.WD_TYPE_EXT_SER
                    ShowInExSerialSwitches(dipSwitch)
                Case WDogTypes.WD_TYPE_ETH_USB
                    ShowEthUsbSwitches(dipSwitch)
            End Select

            grboxDipSwitch.Visible = True

        End If

    End Sub


    ''' <summary>
    ''' Opens the timers dialog modally, offset from the main window's corner, and disposes it once
    ''' it returns, so each menu click builds a fresh form.
    ''' </summary>
    Private Sub mnuView_Timers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuView_Timers.Click

        Dim frmTimers As New fclsTimers
        Dim temp As System.Drawing.Point

        temp = Me.Location
        temp.X += 90
        temp.Y += 86
        frmTimers.Location = temp
        frmTimers.ShowDialog(Me)
        frmTimers.Dispose()

    End Sub

    ''' <summary>
    ''' Same modal pattern as the other View dialogs, placed 76 pixels below the main window's top
    ''' instead of 86.
    ''' </summary>
    Private Sub mnuView_TempTickle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuView_TempTickle.Click

        Dim frmTempTickle As New fclsTempTickle
        Dim temp As System.Drawing.Point

        temp = Me.Location
        temp.X += 90
        temp.Y += 76
        frmTempTickle.Location = temp
        frmTempTickle.ShowDialog(Me)
        frmTempTickle.Dispose()

    End Sub

    ''' <summary>
    ''' Modal dialog for miscellaneous I/O, disposed when ShowDialog returns.
    ''' </summary>
    Private Sub mnuView_Io_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuView_Io.Click

        Dim frmIO As New fclsIO_Misc
        Dim temp As System.Drawing.Point

        temp = Me.Location
        temp.X += 90
        temp.Y += 86
        frmIO.Location = temp
        frmIO.ShowDialog(Me)
        frmIO.Dispose()

    End Sub

    ''' <summary>
    ''' Modal dialog for I/O checks, positioned and disposed like the other View dialogs.
    ''' </summary>
    Private Sub mnuView_CheckIo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuView_CheckIo.Click

        Dim frmCheckIo As New fclsCheck_IO
        Dim temp As System.Drawing.Point

        temp = Me.Location
        temp.X += 90
        temp.Y += 86
        frmCheckIo.Location = temp
        frmCheckIo.ShowDialog(Me)
        frmCheckIo.Dispose()

    End Sub


    ''' <summary>
    ''' Modal dialog for the user NV code, created fresh on each click and disposed after it closes.
    ''' </summary>
    Private Sub mnuView_UserNvCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuView_UserNvCode.Click

        Dim frmUsbNvCode As New fclsUsbNvCode
        Dim temp As System.Drawing.Point

        temp = Me.Location
        temp.X += 90
        temp.Y += 86
        frmUsbNvCode.Location = temp
        frmUsbNvCode.ShowDialog(Me)
        frmUsbNvCode.Dispose()

    End Sub

    ''' <summary>
    ''' Reachable only for ETH_USB devices, because the status page enables this menu just for that
    ''' type.
    ''' </summary>
    Private Sub mnuView_Ethernet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuView_Ethernet.Click
        Dim frmEthernetIOptions As New fclsEthernet
        Dim temp As System.Drawing.Point

        temp = Me.Location
        temp.X += 90
        temp.Y += 86
        frmEthernetIOptions.Location = temp
        frmEthernetIOptions.ShowDialog(Me)
        frmEthernetIOptions.Dispose()
    End Sub

    ''' <summary>
    ''' About dialog, shown modally at the same offset as the View dialogs.
    ''' </summary>
    Private Sub mnuHelp_About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelp_About.Click

        Dim frmhelpAbout As New fclsHelp_about
        Dim temp As System.Drawing.Point

        temp = Me.Location
        temp.X += 90
        temp.Y += 86
        frmhelpAbout.Location = temp
        frmhelpAbout.ShowDialog(Me)
        frmhelpAbout.Dispose()

    End Sub

    Private Sub grboxWDogStatus_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grboxWDogStatus.Enter

    End Sub

    ''' <summary>
    ''' Decodes the USB type's switches. SW1–SW5 are each tested with their own mask constant, and
    ''' the low three bits choose the timeout. For example, iDipSw And 7 = 3 shows "1 Minute".
    ''' </summary>
    Private Sub ShowUSBv1Switches(ByVal iDipSw As Integer)
        ' Create Message for SW1
        If iDipSw And WD_DSW_PASSIVE_MODE Then
            lblDipSwLabel1.Text = "SW1: ON - Passive Mode ENabled (Not Recommended)"
        Else
            lblDipSwLabel1.Text = "SW1: OFF - Passive Mode DISabled"
        End If
        ' Create Message for SW2
        If iDipSw And WD_DSW_ACTIVE_MODE Then
            lblDipSwLabel2.Text = "SW2: ON - Active Mode ENabled"
        Else
            lblDipSwLabel2.Text = "SW2: OFF - Active Mode DISabled"
        End If
        ' Create Message for SW3
        If iDipSw And WD_DSW_BUZZER_DISABLE Then
            lblDipSwLabel3.Text = "SW3: ON - Buzzer is DISabled"
        Else
            lblDipSwLabel3.Text = "SW3: OFF - Buzzer is ENabled"
        End If
        ' Create Message for SW4
        If iDipSw And WD_DSW_OVERTEMP_RESET Then
            lblDipSwLabel4.Text = "SW4: ON - Reset on Over-Temp ENabled"
        Else
            lblDipSwLabel4.Text = "SW4: OFF - Reset on Over-Temp DISabled"
        End If
        ' Create Message for SW5
        If iDipSw And WD_DSW_POWER_ON_DELAY Then
            lblDipSwLabel5.Text = "SW5: ON - Power-On-Delay (POD) Extend ENabled"
        Else
            lblDipSwLabel5.Text = "SW5: OFF - Power-On-Delay (POD) Extend DISabled"
        End If
        ' Create Message for SW6-8
        Select Case CByte(iDipSw And 7)
            Case 0
                lblDipSwLabel6.Text = "SW6-8: OFF:OFF:OFF - WDog Time = 5 Seconds"
            Case 1
                lblDipSwLabel6.Text = "SW6-8: OFF:OFF:ON - WDog Time = 10 Seconds"
            Case 2
                lblDipSwLabel6.Text = "SW6-8: OFF:ON:OFF - WDog Time = 30 Seconds"
            Case 3
                lblDipSwLabel6.Text = "SW6-8: OFF:ON:ON - WDog Time = 1 Minute"
            Case 4
                lblDipSwLabel6.Text = "SW6-8: ON:OFF:OFF - WDog Time = 5 Minutes"
            Case 5
                lblDipSwLabel6.Text = "SW6-8: ON:OFF:ON - WDog Time = 10 Minutes"
            Case 6
                lblDipSwLabel6.Text = "SW6-8: ON:ON:OFF - WDog Time = 30 Minutes"
            Case 7
                lblDipSwLabel6.Text = "SW6-8: ON:ON:ON - WDog Time = 1 Hour"
        End Select
    End Sub

    ''' <summary>
    ''' Decodes the PCI-family switches. SW1–SW3 describe relay behaviour instead of the USB modes,
    ''' while SW4, SW5 and the three-bit timeout table match the USB decoder.
    ''' </summary>
    Private Sub ShowPciSwitches(ByVal iDipSw As Integer)
        ' Create Message for SW1
        If iDipSw And WD_DSW_RLY1_TEMP_MODE Then
            lblDipSwLabel1.Text = "SW1: ON - Relay 1 activates on Over Temp"
        Else
            lblDipSwLabel1.Text = "SW1: OFF - Relay 1 Ignores Over Temp"
        End If
        ' Create Message for SW2
        If iDipSw And WD_DSW_RLY1_MODE Then
            lblDipSwLabel2.Text = "SW2: ON - Relay 1 Latches at Reset"
        Else
            lblDipSwLabel2.Text = "SW2: OFF - Relay 1 Pulses at Reset"
        End If
        ' Create Message for SW3
        If iDipSw And WD_DSW_RLY2_MODE Then
            lblDipSwLabel3.Text = "SW3: ON - Relay 2 Latches at Reset"
        Else
            lblDipSwLabel3.Text = "SW3: OFF - Relay 2 Pulses at Reset"
        End If
        ' Create Message for SW4
        If iDipSw And WD_DSW_OVERTEMP_RESET Then
            lblDipSwLabel4.Text = "SW4: ON - Reset on Over-Temp ENabled"
        Else
            lblDipSwLabel4.Text = "SW4: OFF - Reset on Over-Temp DISabled"
        End If
        ' Create Message for SW5
        If iDipSw And WD_DSW_POWER_ON_DELAY Then
            lblDipSwLabel5.Text = "SW5: ON - Power-On-Delay (POD) Extend ENabled"
        Else
            lblDipSwLabel5.Text = "SW5: OFF - Power-On-Delay (POD) Extend DISabled"
        End If
        ' Create Message for SW6-8
        Select Case CByte(iDipSw And 7)
            Case 0
                lblDipSwLabel6.Text = "SW6-8: OFF:OFF:OFF - WDog Time = 5 Seconds"
            Case 1
                lblDipSwLabel6.Text = "SW6-8: OFF:OFF:ON - WDog Time = 10 Seconds"
            Case 2
                lblDipSwLabel6.Text = "SW6-8: OFF:ON:OFF - WDog Time = 30 Seconds"
            Case 3
                lblDipSwLabel6.Text = "SW6-8: OFF:ON:ON - WDog Time = 1 Minute"
            Case 4
                lblDipSwLabel6.Text = "SW6-8: ON:OFF:OFF - WDog Time = 5 Minutes"
            Case 5
                lblDipSwLabel6.Text = "SW6-8: ON:OFF:ON - WDog Time = 10 Minutes"
            Case 6
                lblDipSwLabel6.Text = "SW6-8: ON:ON:OFF - WDog Time = 30 Minutes"
            Case 7
                lblDipSwLabel6.Text = "SW6-8: ON:ON:ON - WDog Time = 1 Hour"
        End Select
    End Sub

    ''' <summary>
    ''' Decodes the internal and external serial switches. SW5 means over-temperature reset only on
    ''' the internal type. The timeout table differs from the other decoders: codes 4 to 7 map to 10
    ''' minutes, 30 minutes, 1 hour and 2 hours.
    ''' </summary>
    Private Sub ShowInExSerialSwitches(ByVal iDipSw As Integer)
        ' Create Message for SW1
        If iDipSw And WD_DSW_IES_MONITOR Then
            lblDipSwLabel1.Text = "SW1: ON - Passive TxD, DTR, RTS Monitor ENabled"
        Else
            lblDipSwLabel1.Text = "SW1: OFF - Passive TxD, DTR, RTS Monitor DISabled"
        End If
        ' Create Message for SW2
        If iDipSw And WD_DSW_IES_COMMAND Then
            lblDipSwLabel2.Text = "SW2: ON - Command Mode ENabled"
        Else
            lblDipSwLabel2.Text = "SW2: OFF - Command Mode DISabled"
        End If
        ' Create Message for SW3
        If iDipSw And WD_DSW_IES_RINGMON Then
            lblDipSwLabel3.Text = "SW3: ON - RI Line Monitor ENabled"
        Else
            lblDipSwLabel3.Text = "SW3: OFF - RI Line Monitor DISabled"
        End If
        ' Create Message for SW4
        If iDipSw And WD_DSW_IES_POD Then
            lblDipSwLabel4.Text = "SW4: ON - Power-On-Delay (POD) Extend ENabled"
        Else
            lblDipSwLabel4.Text = "SW4: OFF - Power-On-Delay (POD) Extend DISabled"
        End If
        ' Create Message for SW5
        If intWDogTypeNum = WDogTypes.WD_TYPE_INT_SER Then
            ' Any serial type other than internal, which in practice is external, falls to the
            ' Else branch, where SW5 is reported as not used.
            If iDipSw And WD_DSW_IS_OVERTEMP_RST Then
                lblDipSwLabel5.Text = "SW5: ON - Reset on Over-Temp ENabled"
            Else
                lblDipSwLabel5.Text = "SW5: OFF - Reset on Over-Temp DISabled"
            End If
        Else            ' intWDogTypeNum = WD_TYPE_EXT_SER
            If iDipSw And WD_DSW_EXS_NOTUSED Then
                lblDipSwLabel5.Text = "SW5: ON - Not Used on External Serial"
            Else
                lblDipSwLabel5.Text = "SW5: OFF - Not Used on External Serial"
            End If
        End If
        ' Create Message for SW6-8

        Select Case CByte(iDipSw And 7)
            Case 0
                lblDipSwLabel6.Text = "SW6-8: OFF:OFF:OFF - WDog Time = 5 Seconds"
            Case 1
                lblDipSwLabel6.Text = "SW6-8: OFF:OFF:ON - WDog Time = 10 Seconds"
            Case 2
                lblDipSwLabel6.Text = "SW6-8: OFF:ON:OFF - WDog Time = 30 Seconds"
            Case 3
                lblDipSwLabel6.Text = "SW6-8: OFF:ON:ON - WDog Time = 1 Minute"
            Case 4
                lblDipSwLabel6.Text = "SW6-8: ON:OFF:OFF - WDog Time = 10 Minutes"
            Case 5
                lblDipSwLabel6.Text = "SW6-8: ON:OFF:ON - WDog Time = 30 Minutes"
            Case 6
                lblDipSwLabel6.Text = "SW6-8: ON:ON:OFF - WDog Time = 1 Hour"
            Case 7
                lblDipSwLabel6.Text = "SW6-8: ON:ON:ON - WDog Time = 2 Hour"
        End Select
    End Sub

    ''' <summary>
    ''' Decodes ETH_USB switches. SW1 and SW2 form a two-bit Ethernet mode, so every later switch
    ''' moves up one label and label 6 is blanked so no text from a previous type remains.
    ''' </summary>
    Private Sub ShowEthUsbSwitches(ByVal iDipSw As Integer)
        ' Shift IP Test Mode code down to correct location
        Dim iTempTestCode As Byte = CByte(iDipSw And &HFF) >> 6
        ' The two top bits of the low byte give a mode from 0 to 3, and every value has a case.
        ' For example, iDipSw = &H87 gives &H87 >> 6 = 2, "NV Memory IP", and its low three bits 7
        ' give "1 Hour".
        Select Case iTempTestCode
            Case 0
                lblDipSwLabel1.Text = "SW1-2: OFF:OFF - Ethernet Disabled"
            Case 1
                lblDipSwLabel1.Text = "SW1-2: OFF:ON - Ethernet Fixed IP"
            Case 2
                lblDipSwLabel1.Text = "SW1-2: ON:OFF - Ethernet NV Memory IP"
            Case 3
                lblDipSwLabel1.Text = "SW1-2: ON:ON - Ethernet DHCP IP"
        End Select
        ' Create Message for SW3
        If iDipSw And WD_DSW_BUZZER_DISABLE Then
            lblDipSwLabel2.Text = "SW3: ON - Buzzer DISabled"
        Else
            lblDipSwLabel2.Text = "SW3: OFF - Buzzer ENabled"
        End If
        ' Create Message for SW4
        If iDipSw And WD_DSW_OVERTEMP_RESET Then
            lblDipSwLabel3.Text = "SW4: ON - Reset on Over-Temp ENabled"
        Else
            lblDipSwLabel3.Text = "SW4: OFF - Reset on Over-Temp DISabled"
        End If
        ' Create Message for SW5
        If iDipSw And WD_DSW_POWER_ON_DELAY Then
            lblDipSwLabel4.Text = "SW5: ON - Power-On-Delay (POD) ENabled"
        Else
            lblDipSwLabel4.Text = "SW5: OFF - Power-On-Delay (POD) DISabled"
        End If
        ' Create Message for SW6-8
        Select Case CByte(iDipSw And 7)
            Case 0
                lblDipSwLabel5.Text = "SW6-8: OFF:OFF:OFF - WDog Time = 5 Seconds"
            Case 1
                lblDipSwLabel5.Text = "SW6-8: OFF:OFF:ON - WDog Time = 10 Seconds"
            Case 2
                lblDipSwLabel5.Text = "SW6-8: OFF:ON:OFF - WDog Time = 30 Seconds"
            Case 3
                lblDipSwLabel5.Text = "SW6-8: OFF:ON:ON - WDog Time = 1 Minute"
            Case 4
                lblDipSwLabel5.Text = "SW6-8: ON:OFF:OFF - WDog Time = 5 Minutes"
            Case 5
                lblDipSwLabel5.Text = "SW6-8: ON:OFF:ON - WDog Time = 10 Minutes"
            Case 6
                lblDipSwLabel5.Text = "SW6-8: ON:ON:OFF - WDog Time = 30 Minutes"
            Case 7
                lblDipSwLabel5.Text = "SW6-8: ON:ON:ON - WDog Time = 1 Hour"
        End Select
        lblDipSwLabel6.Text = ""
    End Sub

    ''' <summary>
    ''' Stores the selection and derives the port number used by the next open. Index 0 is the "ALL
    ''' (Default)" entry, which maps to port 0.
    ''' </summary>
    Private Sub lstboxComPorts_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstboxComPorts.SelectedIndexChanged
        Dim tempstr As String

        iLastForceComSelectIndex = lstboxComPorts.SelectedIndex
        If iLastForceComSelectIndex = 0 Then
            iForceComPortNum = 0
        Else
            tempstr = CStr(lstboxComPorts.Items(iLastForceComSelectIndex))
            ' Takes up to two characters after "COM": "COM12" gives "12", which becomes 12, and
            ' "COM5" gives "5", which becomes 5.
            tempstr = Mid(tempstr, 4, 2)
            iForceComPortNum = Convert.ToInt32(tempstr)
        End If
    End Sub

    ''' <summary>
    ''' Stores the selected index as the forced type for the next open, except index 3, which is
    ''' rejected.
    ''' </summary>
    Private Sub listboxForceWDogTypes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxForceWDogTypes.SelectedIndexChanged
        iForceWDogType = listboxForceWDogTypes.SelectedIndex

        ' Setting SelectedIndex back to 0 fires this handler again. On that pass msgToggle is
        ' True, so it is cleared and the rejection message stays; any later ordinary selection
        ' restores the default message.
        If iForceWDogType = 3 Then
            lblUserMessage.Text = " Can not select the reserved item. Reset to Default! "
            Beep()
            msgToggle = True
            listboxForceWDogTypes.SelectedIndex = 0
        ElseIf msgToggle Then
            msgToggle = False
        Else
            lblUserMessage.Text = " Must use DEVICE_OPEN to access WDog for Reads and Writes"
        End If
    End Sub
End Class
