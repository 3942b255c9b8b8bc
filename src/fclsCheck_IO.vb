' A Windows Forms diagnostic page that reads and displays a watchdog board's analog input, digital
' input, relays, power module, buzzer and PCI digital I/O, and lets the user toggle each output.
' Every section has a Display routine that takes an option: 0 only reads the board and redraws,
' and other values first write a change and then read the state back. ReloadPage calls each
' routine with 0, and both the load handler and the refresh timer go through it. The
' boolTimerActive flag is shared by all routines, which disable their manual buttons while it is
' set. Button handlers wrap their call in LockButtonSemaphor and UnlockButtonSemaphor.
Imports System.Threading
Public Class fclsCheck_IO
    ''' <summary>
    ''' Set while the auto-refresh timer runs. Each Display routine checks it to disable its manual
    ''' buttons, and DisplayPciDinDout also uses it to step the digital output.
    ''' </summary>
    Dim boolTimerActive As Boolean = False
    ''' <summary>
    ''' Busy flag for LockButtonSemaphor and UnlockButtonSemaphor. It is true between a button
    ''' handler's lock and unlock calls.
    ''' </summary>
    Dim boolAnyButtonProcess As Boolean = False
    ''' <summary>
    ''' Last raw analog reading, kept so switching between raw and volts can redraw without reading
    ''' the board again.
    ''' </summary>
    Dim iLastAin As Integer

    ''' <summary>
    ''' Setting Checked in code does not raise the Click event, so the timer stays off and the first
    ''' ReloadPage runs with boolTimerActive still False.
    ''' </summary>
    Private Sub fclsCheck_IO_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        radbutRfrshOff.Checked = True
        ReloadPage()
    End Sub

    ''' <summary>
    ''' The timer is stopped before closing so no tick reloads the page while the form is closing.
    ''' FormClosing does the same for other ways of closing.
    ''' </summary>
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Timer1.Enabled = False
        Me.Close()
    End Sub

    Private Sub fclsCheck_IO_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Timer1.Enabled = False
    End Sub
    ''' <summary>
    ''' Every call passes 0 or True, so the page is only read, except for the analog read and the
    ''' stepped PCI output that DisplayPciDinDout writes when the timer is on.
    ''' </summary>
    Private Sub ReloadPage()
        DisplayAnalog(True)
        DisplayDigitalIn()
        DisplayAux_PciRelay1(0)
        DisplayPwrMod_PciRelay2(0)
        DisplayBuzzer(0)
        DisplayPciDinDout(0)
    End Sub
    ''' <summary>
    ''' Both radio handlers pass False, so only the cached iLastAin is reformatted. CheckedChanged
    ''' fires for the button losing the check as well as the one gaining it, which just redraws the
    ''' same value twice.
    ''' </summary>
    Private Sub radbutSelectRaw_CheckedChanged1(sender As Object, e As EventArgs) Handles radbutSelectRaw.CheckedChanged
        DisplayAnalog(False)
    End Sub
    Private Sub radbutSelectVolt_CheckedChanged1(sender As Object, e As EventArgs) Handles radbutSelectVolt.CheckedChanged
        DisplayAnalog(False)
    End Sub
    ''' <summary>
    ''' Passing True forces a fresh analog read from the board.
    ''' </summary>
    Private Sub btnAdInRefresh_Click(sender As Object, e As EventArgs) Handles btnAdInRefresh.Click
        LockButtonSemaphor()
        DisplayAnalog(True)
        UnlockButtonSemaphor()
    End Sub
    Private Sub DisplayAnalog(readAin As Boolean)
        Dim iResult, iValue, iWdType As Integer

        ' The board type comes from fclsMain, so that form must have set it before this page
        ' loads.
        iWdType = fclsMain.intWDogTypeNum

        ' Analog input exists only on ETH_USB or PCI boards. The method exits before anything is
        ' re-enabled.
        If Not (iWdType = WDogTypes.WD_TYPE_ETH_USB Or fclsMain.boolWDogTypeIsPCI) Then
            lblCurrentAnalog.Enabled = False
            lblCurAnalogValue.Text = "N/A"
            grboxAnalogDisplay.Enabled = False
            btnAdInRefresh.Enabled = False
            Exit Sub
        End If

        ' Manual refresh is disabled while the timer is reading the board.
        If boolTimerActive Then
            btnAdInRefresh.Enabled = False
        Else
            btnAdInRefresh.Enabled = True
        End If

        lblCurrentAnalog.Enabled = True
        grboxAnalogDisplay.Enabled = True

        ' A cached redraw skips the board call, so iLastAin stays at the last real reading.
        If readAin Then
            iResult = WD_GetAnalogIn(wdHandle, iValue)
            iLastAin = iValue
        Else
            iValue = iLastAin
        End If

        ' Small values are padded to two hex digits: 10 shows "0x0A" and 200 shows "0xC8".
        If radbutSelectRaw.Checked Then
            'show Hex
            If iValue <= 15 Then
                lblCurAnalogValue.Text = "0x0" & Hex(iValue)
            Else
                lblCurAnalogValue.Text = "0x" & Hex(iValue)
            End If
        Else
            'Show  VOLTS
            If iWdType = WDogTypes.WD_TYPE_ETH_USB Then
                'EasyCard has different conversion
                iValue = iValue * 330 / 255
            Else
                iValue = iValue * 500 / 255
            End If

            ' The Integer assignment above rounds the scaled value to hundredths of a volt. With
            ' the 500 scale, raw 128 gives 251 and shows "2.51V". With ETH_USB, raw 255 gives 330
            ' and shows "3.3V".
            lblCurAnalogValue.Text = (iValue / 100) & "V"
        End If
    End Sub

    ''' <summary>
    ''' Digital input has no cache, so every refresh reads the board.
    ''' </summary>
    Private Sub btnRefeshDigitalIn_Click(sender As Object, e As EventArgs) Handles btnRefeshDigitalIn.Click
        LockButtonSemaphor()
        DisplayDigitalIn()
        UnlockButtonSemaphor()
    End Sub
    Private Sub DisplayDigitalIn()
        Dim iResult, iValue, iExtData, iCmd As Integer

        ' Only iValue and iResult are examined below. The other two arguments are passed so the
        ' call can fill them.
        iResult = WD_GetDigitalIn(wdHandle, iExtData, iValue, iCmd)
        ' And binds tighter than Or. WD_DIG_IN_ERROR in the value, or WD_INVALID_COMMAND, marks
        ' the digital input as not available.
        If iValue And WD_DIG_IN_ERROR Or (iResult = WDogFlags.WD_INVALID_COMMAND) Then
            lblDigitalInput.Enabled = False
            lblDigitalInputValueText.Text = "N/A"
            lblInputEdgeText.Text = "N/A"
            btnRefeshDigitalIn.Enabled = False

        Else 'not NA meanning an option is available
            lblDigitalInput.Enabled = True
            If boolTimerActive Then
                btnRefeshDigitalIn.Enabled = False
            Else
                btnRefeshDigitalIn.Enabled = True
            End If


            ' WD_DIGITAL_IN_HIGH gives the input level and WD_DIGITAL_IN_EDGE shows whether an
            ' edge was reported. The two are independent, so "Low" with edge "Yes" is possible.
            If iValue And WD_DIGITAL_IN_HIGH Then
                lblDigitalInputValueText.Text = "High"
            Else
                lblDigitalInputValueText.Text = "Low"
            End If

            If iValue And WD_DIGITAL_IN_EDGE Then
                lblInputEdgeText.Text = "Yes"
            Else
                lblInputEdgeText.Text = "No"
            End If
        End If
    End Sub

    Private Sub btnAuxPciRelay1_OnOff_Click(sender As Object, e As EventArgs) Handles btnAuxPciRelay1_OnOff.Click
        LockButtonSemaphor()
        DisplayAux_PciRelay1(1)
        UnlockButtonSemaphor()
    End Sub

    ''' <summary>
    ''' iOpt 0 only reads. Any other value toggles the relay according to the text the label showed
    ''' from the previous read, and then reads back the result.
    ''' </summary>
    Private Sub DisplayAux_PciRelay1(iOpt As Integer)
        Dim iResult, iCmd, iValue As Integer
        Dim boolIsAuxOn As Boolean

        ' On EXT_SER boards this relay section is unavailable and nothing is sent to the board.
        If fclsMain.intWDogTypeNum = WDogTypes.WD_TYPE_EXT_SER Then
            lblAux_PciRelay1.Enabled = False
            lblAux_PciRelay1.Text = "AUX Relay:"
            lblAux_PciRelay1Text.Text = "N/A"
            btnAuxPciRelay1_OnOff.Enabled = False
        Else
            lblAux_PciRelay1.Enabled = True

            'Look at the On-Of and update command variables
            Select Case iOpt
                Case 0
                    'do nothing
                Case Else

                    ' The toggle decision relies on the label: "Off" sends the enable bit plus the
                    ' on bit to switch the relay on, and any other text sends only the enable bit
                    ' to switch it off. PCI boards use relay 1 bits and other boards use the
                    ' auxiliary relay bits.
                    iCmd = 0
                    If fclsMain.boolWDogTypeIsPCI Then
                        iCmd = WD_PCI_RLY1_EN
                        If lblAux_PciRelay1Text.Text = "Off" Then
                            iCmd = iCmd Or WD_PCI_RLY1_ON
                        End If

                        'see if GARLATOR PCI
                        iResult = WD_GetSetPciRelays(wdHandle, iCmd, iValue)
                    Else
                        iCmd = WD_AUX_RLY_EN
                        If lblAux_PciRelay1Text.Text = "Off" Then
                            iCmd = iCmd Or WD_AUX_RLY_ON
                        End If

                        iResult = WD_GetSetAuxRelay(wdHandle, iCmd, iValue)
                    End If

            End Select

            'just display the current condition
            iCmd = 0
            ' The state is read back with a command of 0 after any write, so the label shows the
            ' board's actual state. The next toggle depends on that label.
            boolIsAuxOn = False

            If fclsMain.boolWDogTypeIsPCI Then
                lblAux_PciRelay1.Text = "PCI Relay #1:"
                iResult = WD_GetSetPciRelays(wdHandle, iCmd, iValue)
                If iValue And WD_PCI_RLY1_ON Then
                    boolIsAuxOn = True
                End If

            Else
                lblAux_PciRelay1.Text = "AUX Relay:"
                iResult = WD_GetSetAuxRelay(wdHandle, iCmd, iValue)
                If iValue And WD_AUX_RLY_ON Then
                    boolIsAuxOn = True
                End If

            End If

            ' The button offers the opposite action: when the relay reads On, the button says
            ' "Relay Off".
            If boolIsAuxOn Then
                lblAux_PciRelay1Text.Text = "On"
                btnAuxPciRelay1_OnOff.Text = "Relay Off"
            Else
                lblAux_PciRelay1Text.Text = "Off"
                btnAuxPciRelay1_OnOff.Text = "Relay On"
            End If

            If boolTimerActive Then
                btnAuxPciRelay1_OnOff.Enabled = False
            Else
                btnAuxPciRelay1_OnOff.Enabled = True
            End If

        End If
    End Sub

    Private Sub btnPwrMod_PciRelay2_OnOff_Click(sender As Object, e As EventArgs) Handles btnPwrMod_PciRelay2_OnOff.Click
        LockButtonSemaphor()
        DisplayPwrMod_PciRelay2(1)
        UnlockButtonSemaphor()
    End Sub

    ''' <summary>
    ''' Same read, toggle and read-back pattern as the auxiliary relay. PCI boards drive relay 2,
    ''' and EXT_SER boards drive the AC power module.
    ''' </summary>
    Private Sub DisplayPwrMod_PciRelay2(iOpt As Integer)
        Dim iResult, iCmd, iValue As Integer
        Dim boolIsRelayOn As Boolean

        ' Not binds looser than =, so this section is available only for EXT_SER or PCI boards.
        ' That is the reverse of the auxiliary relay above.
        If Not fclsMain.intWDogTypeNum = WDogTypes.WD_TYPE_EXT_SER And Not fclsMain.boolWDogTypeIsPCI Then
            lblPwrMod_PciRelay2.Text = "PCI Relay #2:"
            lblPwrMod_PciRelay2.Enabled = False
            lblPwrMod_PciRelay2Text.Text = "N/A"
            btnPwrMod_PciRelay2_OnOff.Enabled = False
        Else

            lblPwrMod_PciRelay2.Enabled = True

            'look at the ON-OFF and set the command variable
            Select Case iOpt
                Case 0
                    'do nothing
                Case Else
                    iCmd = 0
                    If fclsMain.boolWDogTypeIsPCI Then
                        iCmd = WD_PCI_RLY2_EN
                        If lblPwrMod_PciRelay2Text.Text = "Off" Then
                            iCmd = iCmd Or WD_PCI_RLY2_ON
                        End If

                        iResult = WD_GetSetPciRelays(wdHandle, iCmd, iValue)
                    Else 'Power Module
                        ' The power module takes a distinct on or off command instead of an enable
                        ' bit combined with an on bit.
                        If lblPwrMod_PciRelay2Text.Text = "Off" Then
                            iCmd = WD_POWERMODULE_ON
                        Else
                            iCmd = WD_POWERMODULE_OFF
                        End If

                        iResult = WD_GetSetPowerModule(wdHandle, iCmd, iValue)
                    End If
            End Select

            ' A command of 0 for the read-back, as in the auxiliary relay section.
            iCmd = 0
            boolIsRelayOn = False


            If fclsMain.boolWDogTypeIsPCI Then
                lblPwrMod_PciRelay2.Text = "PCI Relay #2:"
                btnPwrMod_PciRelay2_OnOff.Text = "Relay"
                iResult = WD_GetSetPciRelays(wdHandle, iCmd, iValue)
                If iValue And WD_PCI_RLY2_ON Then
                    boolIsRelayOn = True
                End If
            Else
                lblPwrMod_PciRelay2.Text = "AC Power Module:"
                btnPwrMod_PciRelay2_OnOff.Text = "PwrMod"
                iResult = WD_GetSetPowerModule(wdHandle, iCmd, iValue)
                ' Only bit 0 of the power module reply is taken as its on state.
                If iValue And &H1 Then
                    boolIsRelayOn = True
                End If
            End If

            If boolIsRelayOn Then
                lblPwrMod_PciRelay2Text.Text = "On"
                ' The base text set just above gets the action appended, giving for example
                ' "PwrMod On" or "Relay Off".
                btnPwrMod_PciRelay2_OnOff.Text = btnPwrMod_PciRelay2_OnOff.Text & " Off"
            Else
                lblPwrMod_PciRelay2Text.Text = "Off"
                btnPwrMod_PciRelay2_OnOff.Text = btnPwrMod_PciRelay2_OnOff.Text & " On"
            End If

            If boolTimerActive Then
                btnPwrMod_PciRelay2_OnOff.Enabled = False
            Else
                btnPwrMod_PciRelay2_OnOff.Enabled = True
            End If


        End If
    End Sub
    Private Sub btnBuzzerOnOff_Click(sender As Object, e As EventArgs) Handles btnBuzzerOnOff.Click
        LockButtonSemaphor()
        DisplayBuzzer(1)
        UnlockButtonSemaphor()
    End Sub

    ''' <summary>
    ''' The first query runs with iCmd 0 and decides whether the buzzer can be used at all. A toggle
    ''' is only sent after that check passes.
    ''' </summary>
    Private Sub DisplayBuzzer(iOpt As Integer)
        Dim iResult, iCmd, iValue, iBzOnTime As Integer

        iCmd = 0
        iValue = 0
        iBzOnTime = 0

        iResult = WD_GetBuzzer(wdHandle, iCmd, iValue)

        ' The first query returns WD_BUZZ_DISABLE in iCmd. That bit, or EXT_SER, disables all
        ' buzzer control.
        If (fclsMain.intWDogTypeNum = WDogTypes.WD_TYPE_EXT_SER) Or (iCmd And WD_BUZZ_DISABLE) Then
            lblBuzzer.Enabled = False

            If iCmd And WD_BUZZ_DISABLE Then
                lblBuzzerText.Text = "Disabled!"
            Else
                lblBuzzerText.Text = "No Buzzer"
            End If

            btnBuzzerOnOff.Enabled = False
        Else
            lblBuzzer.Enabled = True
            'check the Select On-Off

            Select Case iOpt
                Case 0 'do nothing
                Case Else
                    ' Turning the buzzer on sends 255 and turning it off sends 0, both with an on
                    ' time of 0. As with the relays, the direction follows the label's last
                    ' displayed text.
                    iCmd = WD_BUZZ_ON_EN 'Buzzer bit
                    If lblBuzzerText.Text = "Off" Then
                        iValue = 255
                    Else
                        iValue = 0
                    End If
                    iResult = WD_SetBuzzer(wdHandle, iValue, iBzOnTime, iCmd)
            End Select

            ' The state is read back with WD_BUZZ_GET_NOT_NV, so the label shows what the board
            ' reports after any write.
            iCmd = WD_BUZZ_GET_NOT_NV
            iValue = 0
            iBzOnTime = 0
            iResult = WD_GetBuzzer(wdHandle, iCmd, iValue)

            ' Any nonzero value from the WD_BUZZ_GET_NOT_NV query is shown as On.
            If iValue Then
                lblBuzzerText.Text = "On"
                btnBuzzerOnOff.Text = "Buzzer Off"
            Else
                lblBuzzerText.Text = "Off"
                btnBuzzerOnOff.Text = "Buzzer On"
            End If
            If boolTimerActive Then
                btnBuzzerOnOff.Enabled = False
            Else
                btnBuzzerOnOff.Enabled = True
            End If
        End If
    End Sub

    Private Sub btnRrfrshDigIn_Click(sender As Object, e As EventArgs) Handles btnRrfrshDigIn.Click
        LockButtonSemaphor()
        DisplayPciDinDout(1)
        UnlockButtonSemaphor()
    End Sub

    Private Sub btnWritePciDigOut_Click(sender As Object, e As EventArgs) Handles btnWritePciDigOut.Click
        LockButtonSemaphor()
        DisplayPciDinDout(2)
        UnlockButtonSemaphor()
    End Sub

    ''' <summary>
    ''' iOpt 0 reads, 1 (refresh button) also only reads, and 2 writes the spin box value first.
    ''' While the timer runs with stepping selected, every call writes as well.
    ''' </summary>
    Private Sub DisplayPciDinDout(iOpt As Integer)
        Dim iInVal, iOutVal, i, iResult, iCmd As Integer
        Dim strIn As String = ""
        Dim strOut As String = ""

        'strIn and strOut are strings used to merge the integer variables shown to
        '  the user. It takes the word iInVal|shL(iOutval) is a 32 bit integer to store and use.
        'HOWEVER only the lower nibble is used (bits) and the display works by left shifting
        'out the upper nibble (50h to a) and then reading bit by bit (& 08   '08 is the 8 bit the the
        'left most bit)

        'See if a GARLATOR pci board
        If Not fclsMain.boolWDogTypeIsPCI Then
            'Digital In Out only works on PCI product
            grpboxPciDiDo.Enabled = False
            Exit Sub
        End If

        ' With the timer on and stepping selected, each tick, including the first reload in
        ' StartTimer, writes the next output value.
        If iOpt = 2 Or (boolTimerActive And radbutDoIncYes.Checked) Then
            'Write Digital Port out to board
            If boolTimerActive And radbutDoIncYes.Checked Then
                ' The output counts 0 to 15 and wraps: 14 becomes 15, and 15 becomes 0.
                If numudPciDigOut.Value = 15 Then
                    numudPciDigOut.Value = 0
                Else
                    numudPciDigOut.Value += 1
                End If
            End If

            ' Only the low nibble set in the spin box (0 to 15) is written, using the digital-out
            ' enable command.
            iCmd = WD_PCI_DIG_OUT_EN
            iOutVal = CInt(numudPciDigOut.Value)
            iResult = WD_GetSetPciDigitalInOut(wdHandle, iOutVal, iInVal, iCmd)
        End If

        'get digital in and digital out values
        iCmd = 0
        ' A command of 0 reads back both ports into iInVal, with the output in bits 0 to 3 and the
        ' input in bits 4 to 7.
        iResult = WD_GetSetPciDigitalInOut(wdHandle, iOutVal, iInVal, iCmd)

        'show Digital Out Nibble value
        iOutVal = iInVal And &HF
        ' The spin box is overwritten with the value read back, so it always shows the board's
        ' output and not the value that was typed.
        numudPciDigOut.Value = iOutVal


        'show Digital In Hex Nibble value
        iInVal = (iInVal >> 4) And &HF
        ' For example, a combined value of 0x5A gives an output of 0xA and an input of 0x5, shown
        ' as "0x5".
        lblPciDigInHexText.Text = "0x" & Hex(iInVal)


        'create the binary text for the in and mind port out
        For i = 1 To 4
            ' Bit 3 is tested first, and each pass shifts left to bring the next lower bit into
            ' bit 3. An output of 0xA gives "1 0 1 0", most significant bit first.
            If iInVal And &H8 Then
                strIn &= "1"
            Else
                strIn &= "0"
            End If

            If iOutVal And &H8 Then
                strOut &= "1"
            Else
                strOut &= "0"
            End If

            iOutVal = iOutVal << 1
            iInVal = iInVal << 1

            ' A space goes between digits but not after the fourth one.
            If Not i = 4 Then
                strIn &= " "
                strOut &= " "
            End If

        Next i

        lblPciDigInBinaryText.Text = strIn
        lblPciDigOutBinaryText.Text = strOut

        ' Refresh and write are both disabled during auto-refresh, because the timer rewrites the
        ' port on every tick.
        If boolTimerActive Then
            btnRrfrshDigIn.Enabled = False
            btnWritePciDigOut.Enabled = False
        Else
            btnRrfrshDigIn.Enabled = True
            btnWritePciDigOut.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Itime is in milliseconds. The timer is stopped while the flag and interval change.
    ''' </summary>
    Private Sub StartTimer(Itime As Integer)

        Timer1.Enabled = False
        ' The page is reloaded only when auto-refresh is first switched on, so the buttons become
        ' disabled at once. Changing the rate while the timer runs only sets a new interval.
        If Not boolTimerActive Then
            'just started the Timer, read all values
            'so start at zero (except for anolog voltage display, leave as it as is)
            boolTimerActive = True
            ReloadPage()
        End If

        Timer1.Interval = Itime
        Timer1.Enabled = True

    End Sub
    ''' <summary>
    ''' Clearing the flag before the reload re-enables every manual button. Nothing is redrawn if
    ''' the timer was already off.
    ''' </summary>
    Private Sub radbutRfrshOff_Click(sender As Object, e As EventArgs) Handles radbutRfrshOff.Click
        Timer1.Enabled = False
        If boolTimerActive Then
            boolTimerActive = False
            ReloadPage()
        End If
    End Sub
    Private Sub radbutRfrsh1Sec_Click(sender As Object, e As EventArgs) Handles radbutRfrsh1Sec.Click
        StartTimer(1000)
    End Sub
    Private Sub radbutRfrsh3sec_Click(sender As Object, e As EventArgs) Handles radbutRfrsh3sec.Click
        StartTimer(3000)
    End Sub
    Private Sub radbutRfrsh10Sec_Click(sender As Object, e As EventArgs) Handles radbutRfrsh10Sec.Click
        StartTimer(10000)
    End Sub

    ''' <summary>
    ''' The timer is stopped during the reload and restarted afterwards, so the interval counts from
    ''' the end of each reload and a slow board read does not shorten the gap.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        ReloadPage()
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Waits in 25 ms sleeps until the flag is clear, then sets it. UnlockButtonSemaphor must
    ''' follow, or the next handler waits forever.
    ''' </summary>
    Private Sub LockButtonSemaphor()
        Do While boolAnyButtonProcess
            'wait
            System.Threading.Thread.Sleep(25)
        Loop
        boolAnyButtonProcess = True
    End Sub
    ''' <summary>
    ''' Clears the busy flag set by LockButtonSemaphor so the next button handler can proceed.
    ''' </summary>
    Private Sub UnlockButtonSemaphor()
        boolAnyButtonProcess = False
    End Sub

End Class
