Imports EvroLio

''' <summary>
''' Each test opens a card of one forced type, opens the Check I/O page from the View menu and
''' drives its controls; inputs the card reads are fed through WDOG_ environment variables.
''' </summary>
Public Class CheckIoTests

    <Fact>
    Sub PciCard_ShowsTheFedInputs_AndSwitchesRelaysBuzzerAndDigitalOut()
        ' The variables are set before the card is opened and removed at the end so later tests
        ' read unfed inputs; the fed 128 shows as 2.51V in volts and as 0x80 in raw mode.
        Environment.SetEnvironmentVariable("WDOG_ANALOG_IN", "128")
        Environment.SetEnvironmentVariable("WDOG_PCI_DIGITAL_IN", "5")
        OnUi(Sub()
                 Dim main = OpenMain(2)
                 OnPage(Of fclsCheck_IO)(main.mnuView_CheckIo,
                     Sub(page)
                         ' The buzzer button is private to the page, so it is found by name
                         ' through Named.
                         Dim buzzerButton = Named(Of Button)(page, "btnBuzzerOnOff")
                         Assert.Equal("2.51V", page.lblCurAnalogValue.Text)
                         page.radbutSelectRaw.Checked = True
                         Assert.Equal("0x80", page.lblCurAnalogValue.Text)
                         Assert.Equal("PCI Relay #1:", page.lblAux_PciRelay1.Text)
                         ' Each pass clicks all three toggles once, so the first pass switches
                         ' them all on and the second all off; the three labels must agree after
                         ' each pass.
                         For Each expected In {"On", "Off"}
                             page.btnAuxPciRelay1_OnOff.PerformClick()
                             page.btnPwrMod_PciRelay2_OnOff.PerformClick()
                             buzzerButton.PerformClick()
                             Assert.Equal({expected, expected, expected}, {page.lblAux_PciRelay1Text.Text, page.lblPwrMod_PciRelay2Text.Text, page.lblBuzzerText.Text})
                         Next
                         ' After the loop every relay is off again, so each button offers to
                         ' switch it on.
                         Assert.Equal("Relay On", page.btnAuxPciRelay1_OnOff.Text)
                         Assert.Equal("Relay On", page.btnPwrMod_PciRelay2_OnOff.Text)
                         ' 10 is written to the digital output and shows as 1 0 1 0, most
                         ' significant bit first; the fed input 5 shows as 0x5 and 0 1 0 1 in the
                         ' same order.
                         page.numudPciDigOut.Value = 10
                         page.btnWritePciDigOut.PerformClick()
                         Assert.Equal({"0x5", "0 1 0 1", "1 0 1 0"}, {page.lblPciDigInHexText.Text, page.lblPciDigInBinaryText.Text, page.lblPciDigOutBinaryText.Text})
                         ' Zeroing the box and refreshing the inputs proves the refresh also reads
                         ' the output back from the card, which still holds 10.
                         page.numudPciDigOut.Value = 0
                         page.btnRrfrshDigIn.PerformClick()
                         Assert.Equal(10D, page.numudPciDigOut.Value)
                     End Sub)
                 Finish(main)
             End Sub)
        Environment.SetEnvironmentVariable("WDOG_ANALOG_IN", Nothing)
        Environment.SetEnvironmentVariable("WDOG_PCI_DIGITAL_IN", Nothing)
    End Sub

    <Fact>
    Sub UsbCard_SwitchesTheAuxRelay_AndShowsTheDigitalInputAndItsEdge()
        OnUi(Sub()
                 Dim main = OpenMain(1)
                 OnPage(Of fclsCheck_IO)(main.mnuView_CheckIo,
                     Sub(page)
                         ' On the USB card (type index 1) the analog input and the second relay
                         ' are absent and the PCI digital group is disabled; relay 1's controls
                         ' serve the AUX relay.
                         Assert.Equal({"N/A", "N/A"}, {page.lblCurAnalogValue.Text, page.lblPwrMod_PciRelay2Text.Text})
                         Assert.False(page.grpboxPciDiDo.Enabled)
                         Assert.Equal("AUX Relay:", page.lblAux_PciRelay1.Text)
                         page.btnAuxPciRelay1_OnOff.PerformClick()
                         Assert.Equal("On", page.lblAux_PciRelay1Text.Text)
                         page.btnAuxPciRelay1_OnOff.PerformClick()
                         Assert.Equal("Off", page.lblAux_PciRelay1Text.Text)
                         ' The edge flag reports a change since the previous read: the first High
                         ' read counts as an edge, a second High read does not, and clearing the
                         ' variable reads Low, another edge.
                         Environment.SetEnvironmentVariable("WDOG_DIGITAL_IN", "1")
                         page.btnRefeshDigitalIn.PerformClick()
                         Assert.Equal({"High", "Yes"}, {page.lblDigitalInputValueText.Text, page.lblInputEdgeText.Text})
                         page.btnRefeshDigitalIn.PerformClick()
                         Assert.Equal({"High", "No"}, {page.lblDigitalInputValueText.Text, page.lblInputEdgeText.Text})
                         Environment.SetEnvironmentVariable("WDOG_DIGITAL_IN", Nothing)
                         page.btnRefeshDigitalIn.PerformClick()
                         Assert.Equal({"Low", "Yes"}, {page.lblDigitalInputValueText.Text, page.lblInputEdgeText.Text})
                     End Sub)
                 Finish(main)
             End Sub)
    End Sub

    <Fact>
    Sub ExternalSerialCard_SwitchesTheAcPowerModule()
        OnUi(Sub()
                 Dim main = OpenMain(7)
                 OnPage(Of fclsCheck_IO)(main.mnuView_CheckIo,
                     Sub(page)
                         ' The external serial card (index 7) has no aux relay or buzzer, and the
                         ' second relay's controls drive the AC power module; the button text
                         ' names the opposite of the shown state.
                         Assert.Equal({"N/A", "No Buzzer"}, {page.lblAux_PciRelay1Text.Text, page.lblBuzzerText.Text})
                         Assert.Equal("AC Power Module:", page.lblPwrMod_PciRelay2.Text)
                         page.btnPwrMod_PciRelay2_OnOff.PerformClick()
                         Assert.Equal({"On", "PwrMod Off"}, {page.lblPwrMod_PciRelay2Text.Text, page.btnPwrMod_PciRelay2_OnOff.Text})
                         page.btnPwrMod_PciRelay2_OnOff.PerformClick()
                         Assert.Equal({"Off", "PwrMod On"}, {page.lblPwrMod_PciRelay2Text.Text, page.btnPwrMod_PciRelay2_OnOff.Text})
                     End Sub)
                 Finish(main)
             End Sub)
    End Sub

    <Fact>
    Sub OneSecondRefresh_RereadsAndCountsTheOutputOn_UntilSwitchedOff()
        OnUi(Sub()
                 Dim main = OpenMain(4)
                 OnPage(Of fclsCheck_IO)(main.mnuView_CheckIo,
                     Sub(page)
                         ' On the PCIe card (index 4), 3 is written; the asserted values show each
                         ' read of the output comes back one higher, 4 when the one-second refresh
                         ' starts and 5 after a tick.
                         page.numudPciDigOut.Value = 3
                         page.btnWritePciDigOut.PerformClick()
                         page.radbutRfrsh1Sec.PerformClick()
                         Assert.Equal(4D, page.numudPciDigOut.Value)
                         ' While the refresh runs, writing and relay switching are disabled.
                         Assert.False(page.btnWritePciDigOut.Enabled)
                         Assert.False(page.btnAuxPciRelay1_OnOff.Enabled)
                         ' The refresh is driven by a forms timer, so the UI thread must pump
                         ' messages for a tick to happen; 1500 ms leaves room for one.
                         Pump(1500)
                         Assert.Equal(5D, page.numudPciDigOut.Value)
                         page.radbutRfrshOff.PerformClick()
                         Assert.True(page.btnWritePciDigOut.Enabled)
                         ' 1200 ms is longer than one period, so an unchanged 5 shows the timer
                         ' stopped.
                         Pump(1200)
                         Assert.Equal(5D, page.numudPciDigOut.Value)
                     End Sub)
                 Finish(main)
             End Sub)
    End Sub

End Class
