Imports EvroLio

''' <summary>
''' Tests of the temperature and tickle page: fed temperatures, reset count and NV offset, and the
''' low-temperature options.
''' </summary>
Public Class TempTickleTests

    <Fact>
    Sub FedInTemperature_ShowsInCAndF()
        OnUi(Sub()
                 ' The PCI card (index 2) is opened once; the page is reopened for each reading.
                 Dim main = OpenMain(2)
                 ' Each reading holds the fed value, the Celsius text and the Fahrenheit text; F =
                 ' C × 9 / 5 + 32, so 25.5 gives 77.9, -3.5 gives 25.7 and 30 gives 86, shown
                 ' without a decimal place.
                 For Each reading In {({"25.5", "25.5", "77.9"}), ({"-3.5", "-3.5", "25.7"}), ({"30", "30", "86"})}
                     ' The variable is set before the page opens, so the page shows that pass's
                     ' reading.
                     Environment.SetEnvironmentVariable("WDOG_TEMP_C", reading(0))
                     OnPage(Of fclsTempTickle)(main.mnuView_TempTickle,
                         Sub(page)
                             Assert.Equal(reading(1), page.lblCurTemp.Text)
                             page.radbutSelectF.Checked = True
                             Assert.Equal(reading(2), page.lblCurTemp.Text)
                             page.radbutSelectC.Checked = True
                             Assert.Equal(reading(1), page.lblCurTemp.Text)
                         End Sub)
                 Next
                 ' Cleared so later tests read the temperature unfed.
                 Environment.SetEnvironmentVariable("WDOG_TEMP_C", Nothing)
                 Finish(main)
             End Sub)
    End Sub

    <Fact>
    Sub ClearedResetCountAndSavedNvOffset_ShowAfterReload()
        OnUi(Sub()
                 ' The PCIe card (index 4) does not offer the low-temperature options.
                 Dim main = OpenMain(4)
                 OnPage(Of fclsTempTickle)(main.mnuView_TempTickle,
                     Sub(page)
                         Assert.False(page.grpbxLowTmpOpt.Enabled)
                         ' The tickle count is taken before saving and checked after reload to
                         ' have risen by exactly one.
                         Dim ticks = CInt(page.lblTickleCount.Text)
                         TypeAndLeave(page.txtboxNvTempOff, "7", page.btnSaveData)
                         ' The offset is saved to NV and the reset count cleared by the same save.
                         page.chboxNvTempOffet.Checked = True
                         page.chboxClearResetCount.Checked = True
                         page.btnSaveData.PerformClick()
                         ' Blanking the box first proves the 7 shown after reload comes from the
                         ' card.
                         page.txtboxNvTempOff.Text = ""
                         page.btnReloadPageData.PerformClick()
                         Assert.Equal("0", page.lblTotalResetCount.Text)
                         Assert.Equal("7", page.txtboxNvTempOff.Text)
                         Assert.Equal(ticks + 1, CInt(page.lblTickleCount.Text))
                         ' The clear box is unchecked after reload, so the count is cleared only
                         ' by the save that asked for it.
                         Assert.False(page.chboxClearResetCount.Checked)
                     End Sub)
                 ' A fresh page loads the stored offset into its box, so saving it again untouched
                 ' keeps 7.
                 OnPage(Of fclsTempTickle)(main.mnuView_TempTickle,
                     Sub(page)
                         page.chboxNvTempOffet.Checked = True
                         page.btnSaveData.PerformClick()
                         page.btnReloadPageData.PerformClick()
                         Assert.Equal("7", page.txtboxNvTempOff.Text)
                     End Sub)
                 Finish(main)
             End Sub)
    End Sub

    <Fact>
    Sub LowTemperatureOptions_OnTheUsbCard_SaveShowEnabledAndClear()
        OnUi(Sub()
                 ' The USB card (index 1), firmware 3.10, offers the low-temperature options.
                 Dim main = OpenMain(1)
                 OnPage(Of fclsTempTickle)(main.mnuView_TempTickle,
                     Sub(page)
                         Assert.True(page.grpbxLowTmpOpt.Enabled)
                         ' Focus moves to another temperature box after each entry so the leave
                         ' checks run; Temp2 of -10 is below Temp1 of 5, and the hysteresis 4 lies
                         ' in 2 to 15.
                         TypeAndLeave(page.txtboxLowTemp1, "5", page.txtboxHysTemp)
                         TypeAndLeave(page.txtboxLowTemp2, "-10", page.txtboxHysTemp)
                         TypeAndLeave(page.txtboxHysTemp, "4", page.txtboxLowTemp1)
                         ' Only two of the four action boxes are ticked; after reload the other
                         ' two must read unticked.
                         page.chkboxBuzzTemp1.Checked = True
                         page.chkboxResetRelayTemp2.Checked = True
                         page.radbutEnable.Checked = True
                         page.btnSaveData.PerformClick()
                         page.btnReloadPageData.PerformClick()
                         Assert.Equal("ENabled", page.lblOptionStatusText.Text)
                         Assert.True(page.chkboxBuzzTemp1.Checked)
                         Assert.True(page.chkboxResetRelayTemp2.Checked)
                         Assert.False(page.chkboxTemp1AuxRelay.Checked)
                         Assert.False(page.chkboxBuzzTemp2.Checked)
                         Assert.Equal({"5", "-10", "4"}, {page.txtboxLowTemp1.Text, page.txtboxLowTemp2.Text, page.txtboxHysTemp.Text})
                         ' The enable or clear choice falls back to No Change after reload.
                         Assert.True(page.radbutNoChange.Checked)
                         ' Clearing takes effect on the save alone: the status and the boxes
                         ' update without a reload.
                         page.radbutClearOpt.Checked = True
                         page.btnSaveData.PerformClick()
                         Assert.Equal("DISabled", page.lblOptionStatusText.Text)
                         Assert.False(page.chkboxBuzzTemp1.Checked)
                     End Sub)
                 ' As if the USB card had firmware 4.02, newer than 3.10: the options stay offered.
                 fclsMain.intWDogVersionMajor = 4 : fclsMain.intWDogVersionMinor = 2
                 OnPage(Of fclsTempTickle)(main.mnuView_TempTickle, Sub(page) Assert.True(page.grpbxLowTmpOpt.Enabled))
                 Finish(main)
             End Sub)
    End Sub

    <Fact>
    Sub InputChecks_RefuseOutOfRangeValues()
        OnUi(Sub()
                 Dim main = OpenMain(1)
                 OnPage(Of fclsTempTickle)(main.mnuView_TempTickle,
                     Sub(page)
                         ' 9 is accepted first, yet the refused 40 (over 31) sets the box to 0,
                         ' not back to 9, and saving then stores 0.
                         TypeAndLeave(page.txtboxNvTempOff, "9", page.txtboxHysTemp)
                         Assert.Equal({"Input Error: Value must be Numeric between 0 and 31 (0x1F)!"},
                                      MessagesFrom(Sub() TypeAndLeave(page.txtboxNvTempOff, "40", page.txtboxHysTemp)))
                         Assert.Equal("0", page.txtboxNvTempOff.Text)
                         page.chboxNvTempOffet.Checked = True
                         page.btnSaveData.PerformClick()
                         page.btnReloadPageData.PerformClick()
                         Assert.Equal("0", page.txtboxNvTempOff.Text)
                         ' Temp1 is remembered because a refused temperature puts back the
                         ' previous value.
                         Dim lowTemp1 = page.txtboxLowTemp1.Text
                         Assert.Equal({"Input Error: Temp Values must be Numeric between -40 and 30 (Degress C)!"},
                                      MessagesFrom(Sub() TypeAndLeave(page.txtboxLowTemp1, "31", page.txtboxHysTemp)))
                         Assert.Equal(lowTemp1, page.txtboxLowTemp1.Text)
                         ' Temp1 is set to 0 so that 10 in Temp2 lies above it and is refused,
                         ' leaving Temp2 at 0.
                         TypeAndLeave(page.txtboxLowTemp1, "0", page.txtboxHysTemp)
                         Assert.Equal({"Input Error: Temp2 Value can NOT be greater then Temp Value1!"},
                                      MessagesFrom(Sub() TypeAndLeave(page.txtboxLowTemp2, "10", page.txtboxHysTemp)))
                         Assert.Equal("0", page.txtboxLowTemp2.Text)
                         ' A hysteresis of 1 is below 2 and is refused; the box then holds 3.
                         Assert.Equal({"Input Error: Value must be Numeric between 2 and 15 (Degrees C)!"},
                                      MessagesFrom(Sub() TypeAndLeave(page.txtboxHysTemp, "1", page.txtboxLowTemp1)))
                         Assert.Equal("3", page.txtboxHysTemp.Text)
                     End Sub)
                 Finish(main)
             End Sub)
    End Sub

End Class
