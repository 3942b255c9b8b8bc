Imports EvroLio

''' <summary>
''' Each test drives the I/O options page of one forced card type, saves, reloads from the card and
''' checks what the card reports back.
''' </summary>
Public Class IoOptionsTests

    <Fact>
    Sub SavedOptions_ShowAfterReload_OnTheUsbCard()
        OnUi(Sub()
                 Dim main = OpenMain(1)
                 OnPage(Of fclsIO_Misc)(main.mnuView_Io,
                     Sub(page)
                         ' These labels are private to the page, so they are found by name.
                         Dim buzzerDisabled = Named(Of Label)(page, "lblBuzzerDisabled")
                         Dim nvEdge = Named(Of Label)(page, "lblNvEdgeEnabledText")
                         Dim invert = Named(Of Label)(page, "lblAuxRelayPowOnInvertText")
                         ' Each time box is left for another control so its range check runs
                         ' before saving.
                         TypeAndLeave(page.txtboxResetBuzzTime, "150", page.txtboxRelayTime)
                         TypeAndLeave(page.txtboxRelayTime, "100", page.btnSaveData)
                         ' The check boxes and radio buttons mark which settings Save writes and
                         ' the value of each.
                         page.chboxSaveNvBuzzer.Checked = True
                         page.radbutBuzDisYes.Checked = True
                         page.chboxResetRelayPulse.Checked = True
                         page.radbutNvEdgeEnableYes.Checked = True
                         page.radbutAuxAtResetPulse.Checked = True
                         page.radbutAuxRelayInvertPonYes.Checked = True
                         page.btnSaveData.PerformClick()
                         page.btnReloadPageData.PerformClick()
                         ' The saved buzz time of 150 shows as 1.5 Sec after reload.
                         Assert.Equal({"150", "1.5 Sec", "Yes"}, {page.txtboxResetBuzzTime.Text, page.lblBuzzTimeSecs.Text, buzzerDisabled.Text})
                         Assert.Equal({"100", "5 Sec"}, {page.txtboxRelayTime.Text, page.lblCurrentResetPulse.Text})
                         Assert.Equal({"Yes", "PULSE", "Yes"}, {nvEdge.Text, page.lblAuxRelayAtResetText.Text, invert.Text})

                         ' The buzz time is not retyped for the second save, yet it still reads
                         ' 150, so it stayed stored.
                         page.radbutBuzDisNo.Checked = True
                         page.radbutNvEdgeEnableNo.Checked = True
                         page.radbutAuxAtResetLatchOn.Checked = True
                         page.radbutAuxRelayInvertPonNo.Checked = True
                         page.btnSaveData.PerformClick()
                         page.btnReloadPageData.PerformClick()
                         Assert.Equal({"150", "No", "No", "LATCH", "No"}, {page.txtboxResetBuzzTime.Text, buzzerDisabled.Text, nvEdge.Text, page.lblAuxRelayAtResetText.Text, invert.Text})
                         ' The at-reset choice falls back to No Change after a reload, so a latch
                         ' or pulse is written only by the save that chose it.
                         Assert.True(page.radbutAuxAtResetNoChange.Checked)
                     End Sub)
                 Finish(main)
             End Sub)
    End Sub

    <Fact>
    Sub PciCard_KeepsThePowerOnInvertInPciRelay1()
        OnUi(Sub()
                 ' On the PCI card (index 2) there is no aux relay at reset, and the power-on
                 ' invert setting applies to PCI relay 1 instead.
                 Dim main = OpenMain(2)
                 OnPage(Of fclsIO_Misc)(main.mnuView_Io,
                     Sub(page)
                         Dim invert = Named(Of Label)(page, "lblAuxRelayPowOnInvertText")
                         Assert.Equal("N/A", page.lblAuxRelayAtResetText.Text)
                         Assert.False(page.grpboxAuxRelayAtReset.Enabled)
                         Assert.Equal("PCI Relay1 Invert @ Power Up", page.grpboxAuxInvertAtPON.Text)
                         ' Each choice is saved and reloaded in turn; the reloaded label must
                         ' equal the radio button's own text, Yes then No.
                         For Each choice In {page.radbutAuxRelayInvertPonYes, page.radbutAuxRelayInvertPonNo}
                             choice.Checked = True
                             page.btnSaveData.PerformClick()
                             page.btnReloadPageData.PerformClick()
                             Assert.Equal(choice.Text, invert.Text)
                         Next
                     End Sub)
                 Finish(main)
             End Sub)
    End Sub

    <Fact>
    Sub SerialCards_ShowWhatTheyLackAsNA()
        OnUi(Sub()
                 ' The internal serial card (index 6) has no relay time or reset pulse but can
                 ' still disable its buzzer.
                 Dim main = OpenMain(6)
                 OnPage(Of fclsIO_Misc)(main.mnuView_Io,
                     Sub(page)
                         Assert.Equal({"N/A", "N/A"}, {page.txtboxRelayTime.Text, page.lblCurrentResetPulse.Text})
                         Assert.False(page.chboxResetRelayPulse.Enabled)
                         Assert.True(page.grboxBuzzerDisable.Enabled)
                         ' Passing focus through the N/A relay time box must raise no message and
                         ' leave N/A in place.
                         Assert.Empty(MessagesFrom(Sub()
                                                       page.txtboxRelayTime.Focus()
                                                       page.btnSaveData.Focus()
                                                   End Sub))
                         Assert.Equal("N/A", page.txtboxRelayTime.Text)
                     End Sub)
                 ' The first card is closed before the external serial card (index 7) is opened on
                 ' the same main window.
                 Finish(main)
                 main = OpenMain(7)
                 OnPage(Of fclsIO_Misc)(main.mnuView_Io,
                     Sub(page)
                         ' The external serial card lacks the buzz time too, shown with its own
                         ' N/A-ExtSer label, and its box is disabled.
                         Assert.Equal({"N/A", "N/A-ExtSer", "N/A"}, {page.txtboxResetBuzzTime.Text, page.lblBuzzTimeSecs.Text, page.lblCurrentResetPulse.Text})
                         Assert.Equal({"N/A", "N/A"}, {page.lblAuxRelayAtResetText.Text, Named(Of Label)(page, "lblAuxRelayPowOnInvertText").Text})
                         Assert.False(page.txtboxResetBuzzTime.Enabled)
                     End Sub)
                 Finish(main)
             End Sub)
    End Sub

    <Fact>
    Sub TimesOutside8Bits_AreRefusedWithTheirMessage()
        OnUi(Sub()
                 Dim main = OpenMain(1)
                 OnPage(Of fclsIO_Misc)(main.mnuView_Io,
                     Sub(page)
                         ' 300 is above 255 and x is not a number; both get the same message and
                         ' the box is reset to 0, not to its previous value.
                         Assert.Equal({"Input Error: Value must be Numeric between 0 and 255 (0xFF)!"},
                                      MessagesFrom(Sub() TypeAndLeave(page.txtboxResetBuzzTime, "300", page.btnSaveData)))
                         Assert.Equal("0", page.txtboxResetBuzzTime.Text)
                         Assert.Equal({"Input Error: Value must be Numeric between 0 and 255 (0xFF)!"},
                                      MessagesFrom(Sub() TypeAndLeave(page.txtboxRelayTime, "x", page.btnSaveData)))
                         Assert.Equal("0", page.txtboxRelayTime.Text)
                     End Sub)
                 Finish(main)
             End Sub)
    End Sub

End Class
