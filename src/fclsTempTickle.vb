#Region "'Option Definitions"
Option Strict Off   'To allow shortcut functions (CType / CInt / CLng / CDbl, ...)
Option Explicit On  'Generate Error if Variable Not defined
#End Region

Public Class fclsTempTickle
    Inherits System.Windows.Forms.Form

    Dim iTempw, iTempf As Integer
    Dim iNvOffset As Integer
    Dim iLowTemp1 As Integer        'Value Stored in "RAM"  (Temp Values)
    Dim iLowTemp2 As Integer        'Value Stored in "RAM"  (Temp Values)
    Dim iHysterTemp As Integer      'Value Stored in "RAM"  (Temp Values)

    Private Sub fclsTempTickle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Clear Dialog Box Variables / Clear Checkboxes
        chboxClearResetCount.Checked = False
        chboxNvTempOffet.Checked = False
        iNvOffset = 0

        'Update Dialog Box Variables / Set Buttons / etc
        grpbxLowTmpOpt.Enabled = False
        ' Start from the disabled defaults. UpdateTempTicklePage then enables the group only if
        ' the firmware passes the check.
        radbutNoChange.Checked = True
        InitShowLowTempOptions(1)
        UpdateTempTicklePage()           'get RAM data from Hardware!
    End Sub

    Private Sub btnExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnExit.Click
        'Processing done - Close DialogBox
        Me.Close()    'Close/Unload Temp/Tickle Dialog Form
    End Sub

    Private Sub btnReloadPageData_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnReloadPageData.Click
        UpdateTempTicklePage()           'get RAM data from Hardware!
    End Sub

    ''' <summary>
    ''' Each call reads the temperature, which tickles the board, as the on-screen notice says.
    ''' </summary>
    Private Sub UpdateTempTicklePage()
        Dim iErrNo, iNvBackup, iResetCnt, iTickles As Integer

        'Get Watch Dog Temp / Tickles
        iErrNo = WD_GetTempTickle(wdHandle, iTempw, iTempf, iTickles)
        Call DisplayTemp()
        lblTickleCount.Text = iTickles              'Display the current Tickle Count

        'Get Reset Count Value
        iErrNo = WD_GetResetCount(wdHandle, 0, iResetCnt)
        lblTotalResetCount.Text = iResetCnt         'Display Total Reset Count

        'Get Watch Dog NV Temp Backup Offset
        iErrNo = WD_GetSetNvTempOffset(wdHandle, 0, 0, iNvBackup)
        txtboxNvTempOff.Text = iNvBackup            'Display the NV Temp Offset Count
        iNvOffset = iNvBackup                       'Save writes the offset shown

        Call InitShowLowTempOptions(2)              'Get and Show the Temp/Tickle Options
    End Sub

    Private Sub InitShowLowTempOptions(ByVal opt As Integer)
        Dim iOption As Integer

        'First validate the option - Firmware compatability
        If fclsMain.intWDogTypeNum <> WDogTypes.WD_TYPE_USB_V1 Then
            opt = 1
        ElseIf (fclsMain.intWDogVersionMajor < 3 Or (fclsMain.intWDogVersionMajor = 3 And fclsMain.intWDogVersionMinor < 10)) Then
            opt = 1
        End If

        If opt = 1 Then
            'Set Range Limits so do NOT appear Low (Firmware NOT at proper version for new options)
            grpbxLowTmpOpt.Enabled = False
            radbutNoChange.Checked = True       'Set the NV Temp Option (tri-state flag)
            chkboxTemp1AuxRelay.Checked = False
            chkboxResetRelayTemp2.Checked = False
            chkboxBuzzTemp1.Checked = False
            chkboxBuzzTemp2.Checked = False
            iLowTemp1 = 0
            iLowTemp2 = 0
            iHysterTemp = 3
            txtboxLowTemp1.Text = iLowTemp1
            txtboxLowTemp2.Text = iLowTemp2
            txtboxHysTemp.Text = iHysterTemp
        ElseIf opt = 2 Then
            'Get Watch Dog Low Temp Option Settings from "NV Memory"
            WD_GetSetNvLowTempOption(wdHandle, iOption, iLowTemp1, iLowTemp2, iHysterTemp)

            'Initialize and display all of the Low Temp Options (if any are currently enabled)
            grpbxLowTmpOpt.Enabled = True
            radbutNoChange.Checked = True       'Set the NV Temp Option (tri-state flag)
            txtboxLowTemp1.Text = iLowTemp1
            txtboxLowTemp2.Text = iLowTemp2
            txtboxHysTemp.Text = iHysterTemp
            chkboxTemp1AuxRelay.Checked = False
            chkboxResetRelayTemp2.Checked = False
            chkboxBuzzTemp1.Checked = False
            chkboxBuzzTemp2.Checked = False

            If ((iOption And WD_LOWTEMP_ACTIVE) <> 0) Then 'If Option ENabled
                lblOptionStatusText.Text = "ENabled"
                lblOptionStatusText.ForeColor = Color.ForestGreen
            Else
                lblOptionStatusText.Text = "DISabled"
                lblOptionStatusText.ForeColor = Color.DarkRed
                ' While the option is disabled the box shows the default hysteresis of 3, not the
                ' stored value.
                iHysterTemp = 3
                txtboxHysTemp.Text = iHysterTemp
            End If

            If ((iOption And WD_LOWTEMP1_AUXEN) <> 0) Then chkboxTemp1AuxRelay.Checked = True
            If ((iOption And WD_LOWTEMP2_RSTEN) <> 0) Then chkboxResetRelayTemp2.Checked = True
            If ((iOption And WD_LOWTEMP1_BUZEN) <> 0) Then chkboxBuzzTemp1.Checked = True
            If ((iOption And WD_LOWTEMP2_BUZEN) <> 0) Then chkboxBuzzTemp2.Checked = True
        End If
    End Sub

    Private Sub radbutSelectC_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles radbutSelectC.CheckedChanged
        ' Both radio buttons raise CheckedChanged on every switch. Acting only on the checked one
        ' redraws the temperature once.
        If radbutSelectC.Checked Then DisplayTemp()
    End Sub

    Private Sub radbutSelectF_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles radbutSelectF.CheckedChanged
        If radbutSelectF.Checked Then DisplayTemp()
    End Sub

    ''' <summary>
    ''' iTempw holds whole degrees C and a nonzero iTempf adds half a degree. Both scales are worked
    ''' in tenths and divided by 10 at the end.
    ''' </summary>
    Private Sub DisplayTemp()
        Dim fTempC As Single

        If (radbutSelectC.Checked) Then
            ' For example, 25 with the half flag gives 250 + 5 = 255, shown as 25.5.
            fTempC = iTempw * 10

            If (iTempf <> 0) Then
                fTempC = fTempC + 5
            End If
            lblCurTemp.Text = fTempC / 10
        Else
            ' F tenths = C × 18 + 320, and the half degree adds 9 tenths. For example, 25 with the
            ' half flag gives 450 + 320 + 9 = 779, shown as 77.9.
            fTempC = iTempw * 18 + 320

            If (iTempf <> 0) Then
                fTempC = fTempC + 9
            End If
            lblCurTemp.Text = fTempC / 10
        End If
    End Sub

    Private Sub txtboxNvTempOff_Leave(sender As Object, e As System.EventArgs) Handles txtboxNvTempOff.Leave
        Dim txt As String = txtboxNvTempOff.Text
        Dim iTemp As Integer

        'Validate this value - Numeric integer between 0 and 31
        If IsNumeric(txt) AndAlso Math.Abs(CDbl(txt)) < Integer.MaxValue Then
            iTemp = txtboxNvTempOff.Text
        Else
            iTemp = -1
        End If
        'Validate NV Temp Offset range
        If iTemp < 0 Or iTemp > 31 Then
            MessageBox.Show("Value must be Numeric between 0 and 31 (0x1F)!", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtboxNvTempOff.Text = "0"
            iNvOffset = 0
        Else
            iNvOffset = iTemp
        End If
    End Sub

    Private Sub txtboxLowTemp1_Leave(sender As Object, e As System.EventArgs) Handles txtboxLowTemp1.Leave
        Dim iSaveTemp, iInpTemp As Integer

        'Validate this value - Numeric between -40 and 30 (The max allowable low temp)
        iSaveTemp = iLowTemp1
        iInpTemp = ValidateTempText(txtboxLowTemp1.Text)
        'Is the value "formatted OK"
        If iInpTemp <> 9999 Then           'check if error condition.
            iLowTemp1 = iInpTemp

            ' The new value is stored first, because ValidateTempVals compares the fields, not the
            ' text boxes.
            If Not ValidateTempVals() Then
                'Failure: Restore Original Value - Set Focus back to Input Box
                iLowTemp1 = iSaveTemp
                txtboxLowTemp1.Text = iLowTemp1
                txtboxLowTemp1.Focus()
            End If
        Else
            txtboxLowTemp1.Text = iLowTemp1    'Refused: show the value Save writes
        End If
    End Sub

    Private Sub txtboxLowTemp2_Leave(sender As Object, e As System.EventArgs) Handles txtboxLowTemp2.Leave
        Dim iSaveTemp, iInpTemp As Integer

        'Validate this value - Numeric between -40 and 30 (The max allowable low temp)
        iSaveTemp = iLowTemp2
        iInpTemp = ValidateTempText(txtboxLowTemp2.Text)
        'Is the value "formatted OK"
        If iInpTemp <> 9999 Then           'check if error condition.
            iLowTemp2 = iInpTemp

            ' The new value is stored first, because ValidateTempVals compares the fields, not the
            ' text boxes.
            If Not ValidateTempVals() Then
                'Failure: Restore Original Value - Set Focus back to Input Box
                iLowTemp2 = iSaveTemp
                txtboxLowTemp2.Text = iLowTemp2
                txtboxLowTemp2.Focus()
            End If
        Else
            txtboxLowTemp2.Text = iLowTemp2    'Refused: show the value Save writes
        End If
    End Sub

    Private Function ValidateTempText(ByVal entry As Object) As Integer
        Dim iTemp As Integer

        'Validate the entry - Numeric integer between -40 and 30
        If IsNumeric(entry) AndAlso Math.Abs(CDbl(entry)) < Integer.MaxValue Then
            iTemp = entry
        Else
            ' 9999 is the error marker. It lies outside -40..30, so callers can test for it and
            ' keep the old value.
            iTemp = 9999
        End If
        'Validate Low Temp Value Range
        If (iTemp = 9999 Or iTemp < -40 Or iTemp > 30) Then
            iTemp = 9999
            MessageBox.Show("Temp Values must be Numeric between -40 and 30 (Degress C)!", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        ValidateTempText = iTemp
    End Function

    Private Function ValidateTempVals() As Boolean
        'Return Boolean of - If Temp1 value is NOT Lower than Temp2 value
        If iLowTemp2 <= iLowTemp1 Then
            ValidateTempVals = True
        Else
            MessageBox.Show("Temp2 Value can NOT be greater then Temp Value1!", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ValidateTempVals = False
        End If
    End Function

    Private Sub txtboxHysTemp_Leave(sender As Object, e As System.EventArgs) Handles txtboxHysTemp.Leave
        Dim txt As String = txtboxHysTemp.Text
        Dim iSaveTemp, iTemp As Integer

        iSaveTemp = iHysterTemp
        'Validate entry - Numeric integer between 2 and 15
        If IsNumeric(txt) Then
            iTemp = txtboxHysTemp.Text
        Else
            iTemp = -1
        End If
        'Validate Hysteresis Temp range (2 - 15)
        If iTemp < 2 Or iTemp > 15 Then
            MessageBox.Show("Value must be Numeric between 2 and 15 (Degrees C)!", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            iHysterTemp = iSaveTemp
            txtboxHysTemp.Text = iHysterTemp
            txtboxHysTemp.Focus()
        Else
            iHysterTemp = iTemp
        End If
    End Sub

    Private Sub btnSaveData_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnSaveData.Click
        Dim iErrNo, iVal As Integer

        'Write Marked Data to Hardware "RAM"
        If chboxClearResetCount.Checked Then
            ' Unticked before writing, so a second click on Save does not clear or write again.
            chboxClearResetCount.Checked = False        'Disable Button - Prevent trying to clear multiple times
            iErrNo = WD_GetResetCount(wdHandle, WD_CLEAR_RST_CNT, iVal)
        End If

        If chboxNvTempOffet.Checked Then
            chboxNvTempOffet.Checked = False        'Disable Button - Prevent trying to set multiple times
            ' WD_TEMP_OFF_WREN writes; the reads in UpdateTempTicklePage pass 0.
            iErrNo = WD_GetSetNvTempOffset(wdHandle, WD_TEMP_OFF_WREN, iNvOffset, iVal)
        End If

        If grpbxLowTmpOpt.Enabled Then
            'Determine and Set the Low Temp Option
            If radbutClearOpt.Checked Then
                iVal = WD_LOWTEMP_OPTCLR
                WD_GetSetNvLowTempOption(wdHandle, iVal, iLowTemp1, iLowTemp2, iHysterTemp)
            ElseIf radbutEnable.Checked Then
                iVal = 0
                If chkboxBuzzTemp1.Checked Then iVal = iVal Or WD_LOWTEMP1_BUZEN
                If chkboxBuzzTemp2.Checked Then iVal = iVal Or WD_LOWTEMP2_BUZEN
                If chkboxTemp1AuxRelay.Checked Then iVal = iVal Or WD_LOWTEMP1_AUXEN
                If chkboxResetRelayTemp2.Checked Then iVal = iVal Or WD_LOWTEMP2_RSTEN
                ' With nothing ticked, Enable writes nothing to the board. Otherwise
                ' WD_LOWTEMP_WREN is added to the action bits.
                If iVal Then
                    iVal = iVal Or WD_LOWTEMP_WREN
                    WD_GetSetNvLowTempOption(wdHandle, iVal, iLowTemp1, iLowTemp2, iHysterTemp)
                End If
            End If
            ' Reread the board so the page shows what was actually stored, and reset the choice to
            ' No Change.
            Call InitShowLowTempOptions(2)
        End If
    End Sub
End Class
