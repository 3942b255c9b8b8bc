' Form that reads a watchdog card's power-on-delay and watchdog timer settings through
' PCI_WD_DLL_Int using the shared wdHandle, shows them, and writes back the values the user
' selects. Both Load and the reload button call UpdateTimerPage. Each timer text box is checked as
' a 16-bit value when the user leaves it. btnSaveData_Click sends only the groups whose checkboxes
' are ticked, and it does not refresh the page afterwards.
Option Strict Off
Option Explicit On
Public Class fclsTimers
    Inherits System.Windows.Forms.Form

	Public Sub New()
		MyBase.New()

        'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub

    Private Sub fclsTimers_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Call UpdateTimerPage()
    End Sub

    Private Sub btnExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnReloadPageData_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnReloadPageData.Click
        Call UpdateTimerPage()
    End Sub
    ''' <summary>
    ''' Reads device info first because DevStatus decides which N/A text is shown. Each refresh
    ''' clears every save checkbox, so a reload never carries a pending save forward.
    ''' </summary>
    Private Sub UpdateTimerPage()
        Dim RetVal As Integer
        Dim lDipSwTime, lNvWdogTime, lWdogTime, lHldTime, lNvPodTime As Integer
        Dim PodInterval, FirmwareVer, TickleCount, DiagBits, DevStatus, DipSwitch As Integer
        RetVal = PCI_WD_DLL_Int.WD_GetDeviceInfo(PCI_WD_DLL_Int.wdHandle, DevStatus, DipSwitch, FirmwareVer, TickleCount, DiagBits)
        RetVal = PCI_WD_DLL_Int.WD_GetPowerOnDlyTimes(PCI_WD_DLL_Int.wdHandle, PodInterval, lNvPodTime)
        RetVal = PCI_WD_DLL_Int.WD_GetWdogTimes(PCI_WD_DLL_Int.wdHandle, lWdogTime, lNvWdogTime, lHldTime, lDipSwTime)
        chboxSaveNvPod.Checked = False
        chBoxSaveHoldRegTime.Checked = False
        chboxSaveNvWdogTime.Checked = False
        chboxForceTickle.Checked = False
        ' Option Strict Off lets the integer act as a test: nonzero shows seconds, and zero shows
        ' N/A with the POD DSW bit of the status picking the text.
        If (PodInterval) Then
            lblCurPodTimeVal.Text = PodInterval & " seconds"
        Else
            If (DevStatus And PCI_WD_DLL_Int.WD_STAT_POD_DSW_DELAY) Then
                lblCurPodTimeVal.Text = "N/A - POD DSW"
            Else
                lblCurPodTimeVal.Text = "N/A - WD Active"
            End If
        End If

        ' The integers go into Text through the implicit conversion that Option Strict Off allows.
        txtboxNvPodTime.Text = lNvPodTime
        ' Force tickle is re-enabled on every refresh. It is disabled only when the watchdog time
        ' reads &HFFFF and the POD DSW bit is clear. For example, 30 shows "30 seconds", while
        ' &HFFFF with the bit set shows "N/A - POD DSW" and leaves tickle enabled.
        chboxForceTickle.Enabled = True
        If (lWdogTime <> &HFFFF) Then
            lblCurWdogTimeVal.Text = lWdogTime & " seconds"
        Else
            If (DevStatus And PCI_WD_DLL_Int.WD_STAT_POD_DSW_DELAY) Then
                lblCurWdogTimeVal.Text = "N/A - POD DSW"
            Else
                lblCurWdogTimeVal.Text = "N/A - POD Active"
                chboxForceTickle.Enabled = False
            End If
        End If
        txtboxHoldRegTime.Text = lHldTime
        txtboxNvWdogTime.Text = lNvWdogTime

    End Sub

    Private Sub txtboxNvPodTime_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtboxNvPodTime.Leave
        ' Invalid text is replaced with "0" and focus is sent back, so a bad entry is never left
        ' in the box.
        If (Not fclsValidate.Validate16BitInput(txtboxNvPodTime.Text)) Then
            txtboxNvPodTime.Text = "0"
            txtboxNvPodTime.Focus()
        End If

    End Sub

    Private Sub txtboxHoldRegTime_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtboxHoldRegTime.Leave
        If (Not fclsValidate.Validate16BitInput(txtboxHoldRegTime.Text)) Then
            txtboxHoldRegTime.Text = "0"
            txtboxHoldRegTime.Focus()
        End If
    End Sub

    Private Sub txtboxNvWdogTime_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtboxNvWdogTime.Leave
        If (Not fclsValidate.Validate16BitInput(txtboxNvWdogTime.Text)) Then
            txtboxNvWdogTime.Text = "0"
            txtboxNvWdogTime.Focus()

        End If
    End Sub

    ''' <summary>
    ''' Saved values show on the page only after a reload.
    ''' </summary>
    Private Sub btnSaveData_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSaveData.Click
        Dim NvPodTime, SaveFlgs, ResFlag, HldRgTime, NvWdogTime, Tempw, Tempf, Tickles, RetVal As Integer

        'Check If "Save to NV" flags are true,
        'if so set them in the structure passed back,
        'then call the NV save routine.
        If (chboxSaveNvPod.Checked = True) Then
            ' Val reads the leading number, so "12abc" gives 12 and empty text gives 0.
            NvPodTime = Val(txtboxNvPodTime.Text)
            SaveFlgs = PCI_WD_DLL_Int.WD_POD_SETNVPOD
            ' The current interval is passed as 0, and only the NV POD flag is set.
            RetVal = PCI_WD_DLL_Int.WD_SetPowerOnDlyTimes(PCI_WD_DLL_Int.wdHandle, 0, NvPodTime, SaveFlgs, ResFlag)
        End If
        ' Resetting here keeps WD_POD_SETNVPOD from the POD save out of the watchdog mask.
        SaveFlgs = 0
        If (chBoxSaveHoldRegTime.Checked) Then
            SaveFlgs = SaveFlgs Or PCI_WD_DLL_Int.WD_SET_TIMEOUT
        End If
        If (chboxSaveNvWdogTime.Checked) Then
            SaveFlgs = SaveFlgs Or PCI_WD_DLL_Int.WD_SETNV_TIMEOUT
        End If
        ' Both text boxes are read and sent whenever either box is ticked, and SaveFlgs says which
        ' were chosen. For example, ticking only the NV box sends WD_SETNV_TIMEOUT alone.
        If (SaveFlgs) Then
            HldRgTime = Val(txtboxHoldRegTime.Text)
            NvWdogTime = Val(txtboxNvWdogTime.Text)
            RetVal = PCI_WD_DLL_Int.WD_SetWdogTimes(PCI_WD_DLL_Int.wdHandle, HldRgTime, NvWdogTime, SaveFlgs)
        End If
        If (chboxForceTickle.Checked = True) Then
            ' The values returned in Tempw, Tempf and Tickles are not shown on the form.
            RetVal = PCI_WD_DLL_Int.WD_GetTempTickle(PCI_WD_DLL_Int.wdHandle, Tempw, Tempf, Tickles)

        End If
    End Sub


End Class
