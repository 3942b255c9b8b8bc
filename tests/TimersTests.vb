Imports EvroLio

Public Class TimersTests

    <Fact>
    Sub SavedTimes_ShowAfterReload_AndForceTickleCountsATickle()
        OnUi(Sub()
                 Dim main = OpenMain(1)
                 Dim ticklesBefore As Integer
                 OnPage(Of fclsTempTickle)(main.mnuView_TempTickle, Sub(page) ticklesBefore = CInt(page.lblTickleCount.Text))
                 OnPage(Of fclsTimers)(main.mnuView_Timers,
                     Sub(page)
                         ' Before anything is saved, the current pod time label reads "N/A - WD
                         ' Active".
                         Assert.Equal("N/A - WD Active", page.lblCurPodTimeVal.Text)
                         page.txtboxNvPodTime.Text = "90"
                         page.txtboxHoldRegTime.Text = "45"
                         page.txtboxNvWdogTime.Text = "120"
                         page.chboxSaveNvPod.Checked = True
                         page.chBoxSaveHoldRegTime.Checked = True
                         page.chboxSaveNvWdogTime.Checked = True
                         page.chboxForceTickle.Checked = True
                         page.btnSaveData.PerformClick()
                         ' The field is cleared before the reload so that the assertions below
                         ' prove the values come back from saved data, not from leftover text.
                         page.txtboxNvPodTime.Text = ""
                         page.btnReloadPageData.PerformClick()
                         Assert.Equal("90", page.txtboxNvPodTime.Text)
                         Assert.Equal("45", page.txtboxHoldRegTime.Text)
                         Assert.Equal("120", page.txtboxNvWdogTime.Text)
                         ' The current watchdog label shows the saved hold-register value of 45,
                         ' not the watchdog time of 120.
                         Assert.Equal("45 seconds", page.lblCurWdogTimeVal.Text)
                         ' After the save and reload, the save and force-tickle checkboxes come
                         ' back unchecked, so each save needs them ticked again.
                         Assert.False(page.chboxSaveNvPod.Checked)
                         Assert.False(page.chboxForceTickle.Checked)
                     End Sub)
                 OnPage(Of fclsTempTickle)(main.mnuView_TempTickle,
                     Sub(page) Assert.Equal(ticklesBefore + 2, CInt(page.lblTickleCount.Text)))
                 Finish(main)
             End Sub)
    End Sub

    <Fact>
    Sub TimeOutside16Bits_IsRefusedWithItsMessage()
        OnUi(Sub()
                 Dim main = OpenMain(1)
                 OnPage(Of fclsTimers)(main.mnuView_Timers,
                     Sub(page)
                         ' "70000" exceeds the 16-bit maximum of 65535 and "abc" is not numeric;
                         ' each must give the same single message and leave the box reset to "0".
                         For Each typed In {"70000", "abc"}
                             Dim messages = MessagesFrom(Sub() TypeAndLeave(page.txtboxNvWdogTime, typed, page.txtboxHoldRegTime))
                             Assert.Equal({"Input Error: Value must be Numeric between 0 and 65535 (0xFFFF)!"}, messages)
                             Assert.Equal("0", page.txtboxNvWdogTime.Text)
                         Next
                         ' 65535 is the inclusive upper bound and is accepted without any message.
                         Assert.Empty(MessagesFrom(Sub() TypeAndLeave(page.txtboxNvWdogTime, "65535", page.txtboxHoldRegTime)))
                     End Sub)
                 Finish(main)
             End Sub)
    End Sub

End Class
