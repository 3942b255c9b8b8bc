Imports EvroLio

Public Class EthernetTests

    Private Shared Function Shown(ParamArray boxes As Control()) As String
        Return String.Join(".", boxes.Select(Function(b) b.Text))
    End Function

    <Fact>
    Sub AddressSavedToNvAndActivated_ShowsInBothPlaces_AndClearNvZeroesIt()
        OnUi(Sub()
                 ' Type index 5 is the ETH_USB card, the only one with the Ethernet page enabled;
                 ' it starts with Ethernet enabled and an IP assigned.
                 Dim main = OpenMain(5)
                 Assert.True(main.chboxEtherEnable.Checked)
                 Assert.True(main.chboxIpAssigned.Checked)
                 OnPage(Of fclsEthernet)(main.mnuView_Ethernet,
                     Sub(page)
                         ' Moving focus to Save runs the leave check on the focused box; no
                         ' message means the loaded values pass it.
                         Assert.Empty(MessagesFrom(Sub() page.btnSaveData.Focus()))
                         Assert.Equal("192.168.1.60", Shown(page.txtboxCurIp0, page.txtboxCurIp1, page.txtboxCurIp2, page.txtboxCurIp3))
                         Assert.Equal("192.168.1.60", Shown(page.lblNvIp0, page.lblNvIp1, page.lblNvIp2, page.lblNvIp3))
                         ' typed(i) goes into boxes(i): the IP, subnet mask and gateway, four
                         ' bytes each, in that order.
                         Dim typed = {"10", "20", "30", "40", "255", "255", "255", "0", "10", "20", "30", "1"}
                         Dim boxes = {page.txtboxCurIp0, page.txtboxCurIp1, page.txtboxCurIp2, page.txtboxCurIp3,
                                      page.txtboxSubnet0, page.txtboxSubnet1, page.txtboxSubnet2, page.txtboxSubnet3,
                                      page.txtboxCurGateway0, page.txtboxCurGateway1, page.txtboxCurGateway2, page.txtboxCurGateway3}
                         For i = 0 To 11
                             ' Each value is typed and then focus moves to Save, so the box's
                             ' leave check runs as it would for a user.
                             TypeAndLeave(boxes(i), typed(i), page.btnSaveData)
                         Next
                         TypeAndLeave(page.txtboxNvPortNum, "40000", page.btnSaveData)
                         ' The three check boxes choose what Save does: make the typed IP current,
                         ' store it in NV memory and store the port in NV memory.
                         page.chboxActiveCurIp.Checked = True
                         page.chboxSaveNvIp.Checked = True
                         page.chboxSaveNvPortNum.Checked = True
                         page.btnSaveData.PerformClick()
                         ' Reloading rereads everything from the card, so the asserts below show
                         ' stored values, not what was typed.
                         page.btnReloadPageData.PerformClick()
                         Assert.Equal("10.20.30.40", Shown(page.txtboxCurIp0, page.txtboxCurIp1, page.txtboxCurIp2, page.txtboxCurIp3))
                         Assert.Equal("10.20.30.40", Shown(page.lblNvIp0, page.lblNvIp1, page.lblNvIp2, page.lblNvIp3))
                         Assert.Equal("255.255.255.0", Shown(page.lblNvSubnet0, page.lblNvSubnet1, page.lblNvSubnet2, page.lblNvSubnet3))
                         Assert.Equal("10.20.30.1", Shown(page.txtboxCurGateway0, page.txtboxCurGateway1, page.txtboxCurGateway2, page.txtboxCurGateway3))
                         Assert.Equal("40000", page.txtboxNvPortNum.Text)
                         Assert.Equal("MAC Address: 00-1B-2C-3D-4E-5F", page.lblMacAddress.Text)
                         page.chboxClrNvIpData.Checked = True
                         page.btnSaveData.PerformClick()
                         page.btnReloadPageData.PerformClick()
                         Assert.Equal("0.0.0.0", Shown(page.lblNvIp0, page.lblNvIp1, page.lblNvIp2, page.lblNvIp3))
                         Assert.Equal("0.0.0.0", Shown(page.lblNvGateway0, page.lblNvGateway1, page.lblNvGateway2, page.lblNvGateway3))
                         Assert.Equal("10.20.30.40", Shown(page.txtboxCurIp0, page.txtboxCurIp1, page.txtboxCurIp2, page.txtboxCurIp3))
                     End Sub)
                 ' After the page closes, a main-window refresh still reports Ethernet enabled and
                 ' an IP assigned.
                 main.btnRfreshPage.PerformClick()
                 Assert.True(main.chboxEtherEnable.Checked)
                 Assert.True(main.chboxIpAssigned.Checked)
                 Finish(main)
             End Sub)
    End Sub

    <Fact>
    Sub AddressInputChecks_RefuseBadBytesWithTheirMessages()
        OnUi(Sub()
                 Dim main = OpenMain(5)
                 OnPage(Of fclsEthernet)(main.mnuView_Ethernet,
                     Sub(page)
                         ' Each refused entry gives exactly one message and the box goes back to
                         ' the loaded value: 192, 255, 60 and port 55108.
                         Assert.Equal({"Range Error: First Byte of IP can not be = 0!"},
                                      MessagesFrom(Sub() TypeAndLeave(page.txtboxCurIp0, "0", page.btnSaveData)))
                         Assert.Equal("192", page.txtboxCurIp0.Text)
                         Assert.Equal({"Input Error: Value must be Numeric between 0 and 255!"},
                                      MessagesFrom(Sub() TypeAndLeave(page.txtboxSubnet2, "256", page.btnSaveData)))
                         Assert.Equal("255", page.txtboxSubnet2.Text)
                         ' The last IP byte may not be 0, 1 or 255, so 255 is refused here though
                         ' a subnet byte may hold it.
                         Assert.Equal({"Input Error: Last Byte of IP can not = 0, 1 or 255!"},
                                      MessagesFrom(Sub() TypeAndLeave(page.txtboxCurIp3, "255", page.btnSaveData)))
                         Assert.Equal("60", page.txtboxCurIp3.Text)
                         Assert.Equal({"Input Error: Value must be Numeric between 0 and 65535 (0xFFFF)!"},
                                      MessagesFrom(Sub() TypeAndLeave(page.txtboxNvPortNum, "70000", page.btnSaveData)))
                         Assert.Equal("55108", page.txtboxNvPortNum.Text)
                     End Sub)
                 Finish(main)
             End Sub)
    End Sub

End Class
