Imports EvroLio

''' <summary>
''' Tests of the main window: start-up, opening each card type, closing, the About box and both ways
''' of exiting.
''' </summary>
Public Class MainFormTests

    <Fact>
    Sub Start_ShowsDllVersionComPortsAndCardTypes()
        OnUi(Sub()
                 ' Shown without opening a card, so only start-up state is checked.
                 Dim main As New fclsMain
                 main.Show()
                 Assert.Equal("DLL Version: 01.00.00", main.lblDLLVersion.Text)
                 ' The port list begins with the ALL entry at index 0, which OpenMain uses by
                 ' default.
                 Assert.Equal({"ALL (Default)", "COM1", "COM2", "COM3"}, main.lstboxComPorts.Items.Cast(Of String)())
                 Assert.Equal(8, main.listboxForceWDogTypes.Items.Count)
                 ' The View menu stays disabled until a card is open.
                 Assert.False(main.mnuView_Top.Enabled)
                 Assert.True(main.mnuDevice_Open.Enabled)
                 Assert.Equal(" Must use DEVICE_OPEN to access WDog for Reads and Writes", main.lblUserMessage.Text)
                 main.Hide()
             End Sub)
    End Sub

    <Fact>
    Sub OpenAny_ShowsTheUsbCardsStatusDiagnosticsFirmwareAndSwitches()
        OnUi(Sub()
                 ' With type index 0 and port ALL, the open finds the USB card.
                 Dim main = OpenMain()
                 Assert.Equal(" WDog Open - Success - Type = USB", main.lblUserMessage.Text)
                 Assert.True(main.grboxWDogStatus.Visible)
                 Assert.True(main.chboxActiveArmed.Checked)
                 Assert.False(main.chboxPodActive.Checked)
                 Assert.True(main.chboxTempOK.Checked)
                 Assert.True(main.chboxNvMemory.Checked)
                 Assert.False(main.chboxEthernetOK.Checked)
                 Assert.Equal("Firmware Version: 03.10", main.lblFirmwareVer.Text)
                 Assert.Equal("SW2: ON - Active Mode ENabled", main.lblDipSwLabel2.Text)
                 Assert.Equal("SW6-8: OFF:ON:OFF - WDog Time = 30 Seconds", main.lblDipSwLabel6.Text)
                 Assert.True(main.mnuView_Top.Enabled)
                 ' The Ethernet page is disabled for the USB card; only ETH_USB enables it.
                 Assert.False(main.mnuView_Ethernet.Enabled)
                 Assert.False(main.mnuDevice_Open.Enabled)
                 Finish(main)
             End Sub)
    End Sub

    <Fact>
    Sub OpenForcedType_ShowsThatCardsTypeFirmwareAndSwitchMeanings()
        ' Each case holds the forced type index, the open message, the firmware version, one DIP
        ' switch meaning and the sixth switch label's text; type 3 is reserved and left out, while
        ' 0 and 1 are opened in other tests.
        Dim cases = {
            ({2, " WDog Open - Success - Type = PCI", "Firmware Version: 03.02", "SW3: ON - Relay 2 Latches at Reset", "SW6-8: OFF:OFF:ON - WDog Time = 10 Seconds"}),
            ({4, " WDog Open - Success - Type = PCIe", "Firmware Version: 03.02", "SW4: ON - Reset on Over-Temp ENabled", "SW6-8: OFF:ON:ON - WDog Time = 1 Minute"}),
            ({5, " WDog Open - Success - Type = ETH_USB", "Firmware Version: 03.05", "SW1-2: ON:OFF - Ethernet NV Memory IP", ""}),
            ({6, " WDog Open - Success - Type = INT_SERIAL - COM Port = 1", "Firmware Version: 02.05", "SW5: ON - Reset on Over-Temp ENabled", "SW6-8: OFF:ON:OFF - WDog Time = 30 Seconds"}),
            ({7, " WDog Open - Success - Type = EXT_SERIAL - COM Port = 3", "Firmware Version: 02.05", "SW5: OFF - Not Used on External Serial", "SW6-8: OFF:OFF:ON - WDog Time = 10 Seconds"})}
        OnUi(Sub()
                 For Each expected In cases
                     ' The cases are Object arrays, so the index is converted back with CInt.
                     Dim main = OpenMain(CInt(expected(0)))
                     Assert.Equal(expected(1), main.lblUserMessage.Text)
                     Assert.Equal(expected(2), main.lblFirmwareVer.Text)
                     Dim labels = {main.lblDipSwLabel1, main.lblDipSwLabel2, main.lblDipSwLabel3, main.lblDipSwLabel4, main.lblDipSwLabel5}
                     ' The meaning may sit on any of the first five switch labels, so the assert
                     ' only needs it among them.
                     Assert.Contains(CStr(expected(3)), labels.Select(Function(l) l.Text))
                     Assert.Equal(expected(4), main.lblDipSwLabel6.Text)
                     ' Only type 5, ETH_USB, enables the Ethernet page and reports Ethernet OK.
                     Assert.Equal(CInt(expected(0)) = 5, main.mnuView_Ethernet.Enabled)
                     Assert.Equal(CInt(expected(0)) = 5, main.chboxEthernetOK.Checked)
                     Finish(main)
                 Next
             End Sub)
    End Sub

    <Fact>
    Sub OpenInternalSerialWithCom3Forced_FailsAndStaysClosed()
        OnUi(Sub()
                 ' Forcing internal serial (6) on COM3 (port index 3) fails, and the window keeps
                 ' its closed state and the chosen port.
                 Dim main = OpenMain(6, 3)
                 Assert.Equal(" FATAL ERROR - Could not Open WDog Device", main.lblUserMessage.Text)
                 Assert.False(main.mnuView_Top.Enabled)
                 Assert.False(main.grboxWDogStatus.Visible)
                 Assert.Equal(3, main.lstboxComPorts.SelectedIndex)
                 ' The same port then opens the external serial card (7), so a failed open does
                 ' not block the next one.
                 main.listboxForceWDogTypes.SelectedIndex = 7
                 main.mnuDevice_Open.PerformClick()
                 Assert.Equal(" WDog Open - Success - Type = EXT_SERIAL - COM Port = 3", main.lblUserMessage.Text)
                 Finish(main)
             End Sub)
    End Sub

    <Fact>
    Sub ChoosingReservedType_ResetsTheListWithItsMessage()
        OnUi(Sub()
                 Dim main As New fclsMain
                 main.Show()
                 ' Index 3 is the reserved entry; selecting it puts the list back to the default,
                 ' 0.
                 main.listboxForceWDogTypes.SelectedIndex = 3
                 Assert.Equal(0, main.listboxForceWDogTypes.SelectedIndex)
                 Assert.Equal(" Can not select the reserved item. Reset to Default! ", main.lblUserMessage.Text)
                 ' A valid choice clears the reserved message and restores the prompt to open the
                 ' device.
                 main.listboxForceWDogTypes.SelectedIndex = 1
                 Assert.Equal(" Must use DEVICE_OPEN to access WDog for Reads and Writes", main.lblUserMessage.Text)
                 main.Hide()
             End Sub)
    End Sub

    <Fact>
    Sub CloseAndRefresh_ShowTheCardsStateAndGoBackToTheStart()
        OnUi(Sub()
                 Dim main = OpenMain(2)
                 ' Refresh while a card is open shows the DIP switch group; on the PCI card switch
                 ' 1 is off.
                 main.btnRfreshPage.PerformClick()
                 Assert.True(main.grboxDipSwitch.Visible)
                 Assert.Equal("SW1: OFF - Relay 1 Ignores Over Temp", main.lblDipSwLabel1.Text)
                 main.mnuDevice_Close.PerformClick()
                 Assert.Equal(" WDog Close - Successful", main.lblUserMessage.Text)
                 Assert.False(main.grboxWDogStatus.Visible)
                 Assert.False(main.mnuView_Top.Enabled)
                 Assert.True(main.mnuDevice_Open.Enabled)
                 ' Closing keeps the forced type selected, so the same card can be reopened.
                 Assert.Equal(2, main.listboxForceWDogTypes.SelectedIndex)
                 ' Refreshing with no card open only repeats the open prompt.
                 main.btnRfreshPage.PerformClick()
                 Assert.Equal(" Must use DEVICE_OPEN to access WDog for Reads and Writes", main.lblUserMessage.Text)
                 main.Hide()
             End Sub)
    End Sub

    <Fact>
    Sub About_ShowsTheProgramsNameAndVersion_AndOkClosesIt()
        OnUi(Sub()
                 Dim main As New fclsMain
                 main.Show()
                 ' The About box's name and version come from Application's product name and
                 ' version.
                 OnPage(Of fclsHelp_about)(main.mnuHelp_About,
                     Sub(about)
                         Assert.Equal("PC WDog Config", about.lblProductName.Text)
                         Assert.Equal("Version 1.0.0", about.lblVersion.Text)
                         ' OK closes the box itself, before OnPage would close it.
                         about.btnOK.PerformClick()
                         Assert.False(about.Visible)
                     End Sub)
                 main.Hide()
             End Sub)
    End Sub

    <Theory, InlineData("menu"), InlineData("button")>
    Sub Exit_ClosesTheCardAndEndsTheProgram(way As String)
        ' Exit ends the whole process, so it runs in a child: this test assembly under mono with
        ' the way as argument, its path quoted in case it contains spaces.
        Dim start As New ProcessStartInfo("mono", """" & GetType(MainFormTests).Assembly.Location & """ " & way) With
            {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using child = Process.Start(start)
            ' All output is read before waiting so the child cannot block on a full pipe; the
            ' output must be only card closed, so ExitChild's line after the click never ran.
            Dim output = child.StandardOutput.ReadToEnd()
            Assert.True(child.WaitForExit(60000))
            Assert.Equal("card closed", output.Trim())
            Assert.Equal(0, child.ExitCode)
        End Using
    End Sub

End Class
