Public Class fclsIO_Misc

    Private Sub fclsIO_Misc_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        UpdateIoMiscPage()

    End Sub

    Private Sub btnReloadPageData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReloadPageData.Click
        UpdateIoMiscPage()

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Pending choices are cleared before rereading, so a reload never keeps stale picks.
    ''' </summary>
    Private Sub UpdateIoMiscPage()
        chboxSaveNvBuzzer.Checked = False
        radbutBuzDisNoCh.Checked = True
        chboxResetRelayPulse.Checked = False
        radbutNvEdgeEnableNoChange.Checked = True
        DisplayBuzzer()
        DisplayRstRelayPulse()
        DisplayDigitalIn()
        DisplayAuxRelay()
    End Sub

    Private Sub DisplayBuzzer()
        Dim intBuzzCtrl As Integer = 0
        Dim intBuzzTime As Integer
        Dim intRet As Integer

        ' Set Buzz control to do not change
        radbutBuzDisNoCh.Checked = True
        If fclsMain.intWDogTypeNum = PCI_WD_DLL_Int.WDogTypes.WD_TYPE_EXT_SER Then 'Device type is Ext Serial
            txtboxResetBuzzTime.Enabled = False
            txtboxResetBuzzTime.Text = "N/A"
            lblBuzzTimeSecs.Text = "N/A-ExtSer"
            chboxSaveNvBuzzer.Enabled = False
            lblBuzzerDisabled.Text = "N/A"
            grboxBuzzerDisable.Enabled = False
        Else
            txtboxResetBuzzTime.Enabled = True
            chboxSaveNvBuzzer.Enabled = True
            grboxBuzzerDisable.Enabled = True
            intRet = PCI_WD_DLL_Int.WD_GetBuzzer(PCI_WD_DLL_Int.wdHandle, intBuzzCtrl, intBuzzTime)
            If intBuzzTime = 0 Then
                lblBuzzTimeSecs.Text = "0.6 Sec"
            ElseIf intBuzzTime = 255 Then
                lblBuzzTimeSecs.Text = "Forever!"
            Else
                ' Buzzer time is in hundredths of a second, so 250 shows as 2.5 Sec. 0 and 255 are
                ' shown as fixed texts above instead.
                lblBuzzTimeSecs.Text = (intBuzzTime / 100) & " Sec"
            End If
            txtboxResetBuzzTime.Text = intBuzzTime

            ' WD_BUZZ_NV_DISABLE reports the stored disable. The save path writes that same bit,
            ' but only together with WD_BUZZ_NV_CNTL_EN.
            If (intBuzzCtrl And PCI_WD_DLL_Int.WD_BUZZ_NV_DISABLE) Then
                lblBuzzerDisabled.Text = "Yes"
            Else
                lblBuzzerDisabled.Text = "No"
            End If
        End If
    End Sub


    Private Sub DisplayRstRelayPulse()
        Dim intCurRelayPulse As Integer
        Dim intRet As Integer

        ' Passing 0 only reads the stored pulse. The save path passes 1 together with the new
        ' value.
        intRet = PCI_WD_DLL_Int.WD_GetSetNvRelayPulse(PCI_WD_DLL_Int.wdHandle, 0, 0, intCurRelayPulse)
        ' This return code means the firmware has no NV relay pulse. The time boxes are left as
        ' N/A and cannot be saved.
        If intRet = PCI_WD_DLL_Int.WDogFlags.WD_SERIAL_FIRMWARE_ERROR Then 'If not defined in Firmware
            txtboxRelayTime.Text = "N/A"
            lblCurrentResetPulse.Text = "N/A"
            chboxResetRelayPulse.Enabled = False
            Exit Sub
        Else
            chboxResetRelayPulse.Enabled = True
        End If

        If intCurRelayPulse = 0 Then
            lblCurrentResetPulse.Text = "2.5 Sec"
        Else
            ' Pulse values are in 5 ms ticks, so 255 gives 255 * 5 / 100 = 12.75 Sec. Zero is
            ' shown as 2.5 Sec rather than computed.
            lblCurrentResetPulse.Text = (intCurRelayPulse * 5) / 100 & " Sec"
        End If

        txtboxRelayTime.Text = intCurRelayPulse
    End Sub

    Private Sub DisplayDigitalIn()
        Dim intDigInStatus As Integer
        Dim intDigInNum As Integer
        Dim intDigInEdge As Integer = 0
        Dim intRet As Integer

        radbutNvEdgeEnableNoChange.Checked = True
        intRet = PCI_WD_DLL_Int.WD_GetDigitalIn(PCI_WD_DLL_Int.wdHandle, intDigInNum, intDigInStatus, _
                                                                intDigInEdge)
        ' Either status bit WD_DIG_IN_ERROR or WD_INVALID_COMMAND means edge enable is
        ' unsupported. The shown state comes from WD_DIG_IN_NVEDGE_ACT, while a save writes
        ' WD_DIG_IN_NVWR_EN and WD_DIG_IN_NVEDGE.
        If (intDigInStatus And PCI_WD_DLL_Int.WD_DIG_IN_ERROR) Or _
                        intRet = PCI_WD_DLL_Int.WDogFlags.WD_INVALID_COMMAND Then
            lblNvEdgeEnabledText.Text = "N/A"
            lblNvEdgeEnabledText.Enabled = False
            grpboxNvEdgeChange.Enabled = False
            Exit Sub
        Else
            lblNvEdgeEnabledText.Enabled = True
            grpboxNvEdgeChange.Enabled = True
        End If

        If intDigInStatus And PCI_WD_DLL_Int.WD_DIG_IN_NVEDGE_ACT Then
            lblNvEdgeEnabledText.Text = "Yes"
        Else
            lblNvEdgeEnabledText.Text = "No"
        End If
    End Sub

    Private Sub DisplayAuxRelay()
        Dim intRet As Integer

        '1st see if it is a AUX or PCI Relay
        '-----------------------------------
        Dim intAuxRelayStat As Integer
        Dim intAuxRelayCmd As Integer = 0
        radbutAuxAtResetNoChange.Checked = True
        intRet = PCI_WD_DLL_Int.WD_GetSetAuxRelay(PCI_WD_DLL_Int.wdHandle, intAuxRelayCmd, intAuxRelayStat)
        ' WD_INVALID_COMMAND means the AUX relay command is unsupported. The pulse and latch bits
        ' match the reset options written at save.
        If intRet = PCI_WD_DLL_Int.WDogFlags.WD_INVALID_COMMAND Then
            lblAuxRelayAtResetText.Text = "N/A"
            lblAuxRelayAtResetText.Enabled = False
            grpboxAuxRelayAtReset.Enabled = False
        Else
            lblAuxRelayAtResetText.Enabled = True
            grpboxAuxRelayAtReset.Enabled = True

            If intAuxRelayStat And PCI_WD_DLL_Int.WD_AUX_RLY_PULSE Then
                lblAuxRelayAtResetText.Text = "PULSE"
            ElseIf intAuxRelayStat And PCI_WD_DLL_Int.WD_AUX_RLY_LATCH Then
                lblAuxRelayAtResetText.Text = "LATCH"
            Else
                lblAuxRelayAtResetText.Text = "OFF"
            End If
        End If

        '2nd lets see if AUX or PCI device
        '-----------------------------------
        lblAuxRelayPowOnInvert.Text = "AUX Power On Invert"
        grpboxAuxInvertAtPON.Text = "AUX Invert @ Power Up"
        lblAuxRelayPowOnInvertText.Enabled = True
        radbutAuxRelayInvertPonNoChange.Checked = True
        grpboxAuxInvertAtPON.Enabled = True
        ' Only a zero return reads the invert bit from the AUX status. Otherwise PCI boards read
        ' the NV invert bit from the PCI relays, and all other boards show N/A.
        If intRet = 0 Then 'Aux Relay was supported
            If intAuxRelayStat And PCI_WD_DLL_Int.WD_AUX_RLY_INVRT Then
                lblAuxRelayPowOnInvertText.Text = "Yes"
            Else
                lblAuxRelayPowOnInvertText.Text = "No"
            End If
        ElseIf fclsMain.boolWDogTypeIsPCI Then 'Aux Relay command not supported
            lblAuxRelayPowOnInvert.Text = "Relay1 Power On Invert"
            grpboxAuxInvertAtPON.Text = "PCI Relay1 Invert @ Power Up"
            intRet = PCI_WD_DLL_Int.WD_GetSetPciRelays(PCI_WD_DLL_Int.wdHandle, intAuxRelayCmd, intAuxRelayStat)
            If intAuxRelayStat And PCI_WD_DLL_Int.WD_PCI_NV_INVRT Then
                lblAuxRelayPowOnInvertText.Text = "Yes"
            Else
                lblAuxRelayPowOnInvertText.Text = "No"
            End If
        Else 'Aux Relay command not supported
            lblAuxRelayPowOnInvertText.Text = "N/A"
            lblAuxRelayPowOnInvertText.Enabled = False
            grpboxAuxInvertAtPON.Enabled = False
        End If
    End Sub

    Private Sub txtboxResetBuzzTime_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtboxResetBuzzTime.Leave
        Dim intBuzzTime As Integer

        ' Ext Serial boards keep "N/A" in this box. Without this exit, validation would replace it
        ' with 0.
        If fclsMain.intWDogTypeNum = PCI_WD_DLL_Int.WDogTypes.WD_TYPE_EXT_SER Then Exit Sub

        If fclsValidate.Validate8BitInput(txtboxResetBuzzTime.Text) Then
            intBuzzTime = txtboxResetBuzzTime.Text
            If fclsMain.intWDogVersionMajor < 3 Then 'Warn for earlier versions
                If intBuzzTime <> 0 And intBuzzTime <> 250 And _
                                intBuzzTime <> 255 Then
                    MessageBox.Show("WDog Firmwares < 3.xx Only allow " _
                    & "values = 0, 250, or 255?", "Value May be Ignored", _
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
        Else
            ' Input that fails the 8-bit check becomes 0.
            intBuzzTime = 0
        End If

        txtboxResetBuzzTime.Text = intBuzzTime
    End Sub

    Private Sub txtboxRelayTime_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtboxRelayTime.Leave
        ' Without an NV relay pulse (save box disabled) this box keeps the "N/A" DisplayRstRelayPulse put there.
        If Not chboxResetRelayPulse.Enabled Then Exit Sub

        If Not fclsValidate.Validate8BitInput(txtboxRelayTime.Text) Then
            txtboxRelayTime.Text = "0"
        End If

    End Sub

    '*************************************************************
    Private Sub btnSaveData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveData.Click

        Dim intCtrl As Integer
        Dim intStatus As Integer
        Dim intNewData As Integer
        Dim intAuxCtrl As Integer
        Dim intRet As Integer

        'See if save NV buzzer selected
        intCtrl = 0
        intNewData = 0
        If chboxSaveNvBuzzer.Checked Then
            intCtrl = intCtrl Or PCI_WD_DLL_Int.WD_BUZZ_NV_WREN
            ' This relies on the Leave handler having left a valid number in the box.
            intNewData = txtboxResetBuzzTime.Text
        End If

        'Buzzer Disable control
        If radbutBuzDisYes.Checked Or radbutBuzDisNo.Checked Then
            ' WD_BUZZ_NV_CNTL_EN tells the board to apply the disable bit. Without it,
            ' WD_BUZZ_NV_DISABLE is not applied.
            intCtrl = intCtrl Or PCI_WD_DLL_Int.WD_BUZZ_NV_CNTL_EN
            If radbutBuzDisYes.Checked Then
                intCtrl = intCtrl Or PCI_WD_DLL_Int.WD_BUZZ_NV_DISABLE
            End If
        End If

        ' The buzzer call is skipped when nothing was chosen. If only the disable changed, the
        ' time sent is 0.
        If intCtrl Then
            intRet = PCI_WD_DLL_Int.WD_SetBuzzer(PCI_WD_DLL_Int.wdHandle, 0, intNewData, intCtrl)
        End If
        ' The choices go back to No Change so a second save does not send them again.
        chboxSaveNvBuzzer.Checked = False
        radbutBuzDisNoCh.Checked = True 'Set back to default

        'Set Reset Relay Times
        '-----------------------
        If chboxResetRelayPulse.Checked Then
            intNewData = txtboxRelayTime.Text
            intRet = PCI_WD_DLL_Int.WD_GetSetNvRelayPulse(PCI_WD_DLL_Int.wdHandle, PCI_WD_DLL_Int.WD_RLY_PLS_WREN, _
                                                                intNewData, intStatus)
        End If
        chboxResetRelayPulse.Checked = False


        'Digital In NV Edge Enable control
        If radbutNvEdgeEnableYes.Checked Or radbutNvEdgeEnableNo.Checked Then
            intCtrl = PCI_WD_DLL_Int.WD_DIG_IN_NVWR_EN
            If radbutNvEdgeEnableYes.Checked Then
                intCtrl = intCtrl Or PCI_WD_DLL_Int.WD_DIG_IN_NVEDGE
            End If

            intRet = PCI_WD_DLL_Int.WD_GetDigitalIn(PCI_WD_DLL_Int.wdHandle, intStatus, intStatus, intCtrl)
        End If

        '********* AUX Relay ********************
        intAuxCtrl = 0
        ' PCI relay 1 only where DisplayAuxRelay found no AUX relay (reset group disabled), as
        ' the page shows.
        If fclsMain.boolWDogTypeIsPCI And Not grpboxAuxRelayAtReset.Enabled Then
            If radbutAuxRelayInvertPonYes.Checked Or _
                              radbutAuxRelayInvertPonNo.Checked Then
                intAuxCtrl = PCI_WD_DLL_Int.WD_PCI_INVRT_EN Or PCI_WD_DLL_Int.WD_PCI_NV_INVRT
                If radbutAuxRelayInvertPonYes.Checked Then
                    intAuxCtrl = intAuxCtrl Or PCI_WD_DLL_Int.WD_PCI_INVRT_ON
                End If
                intRet = PCI_WD_DLL_Int.WD_GetSetPciRelays(PCI_WD_DLL_Int.wdHandle, intAuxCtrl, intStatus)
            End If
        Else 'Onboard hardware, or a PCI card whose firmware has the AUX relay
            'Reset option
            If Not radbutAuxAtResetNoChange.Checked Then
                ' WD_AUX_RLY_RST_EN asks for the reset option to be written. With neither pulse nor
                ' latch set, it stores Do Nothing.
                intAuxCtrl = PCI_WD_DLL_Int.WD_AUX_RLY_RST_EN
                If radbutAuxAtResetPulse.Checked Then
                    intAuxCtrl = intAuxCtrl Or PCI_WD_DLL_Int.WD_AUX_RLY_PULSE
                End If
                If radbutAuxAtResetLatchOn.Checked Then
                    intAuxCtrl = intAuxCtrl Or PCI_WD_DLL_Int.WD_AUX_RLY_LATCH
                End If
            End If

            'Power on invert
            If radbutAuxRelayInvertPonYes.Checked Or _
                      radbutAuxRelayInvertPonNo.Checked Then
                intAuxCtrl = intAuxCtrl Or PCI_WD_DLL_Int.WD_AUX_RLY_INVRT_EN
                If radbutAuxRelayInvertPonYes.Checked Then
                    intAuxCtrl = intAuxCtrl Or PCI_WD_DLL_Int.WD_AUX_RLY_INVRT
                End If
            End If

            ' The call is made only when the reset option or the power-on invert was chosen.
            If intAuxCtrl Then
                intRet = PCI_WD_DLL_Int.WD_GetSetAuxRelay(PCI_WD_DLL_Int.wdHandle, intAuxCtrl, intStatus)
            End If
        End If


    End Sub
End Class
