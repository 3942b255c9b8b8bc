Imports EvroLio

Public Class UserNvCodeTests

    <Fact>
    Sub CodesSavedInDecimalAndInHex_ReadBackAsSaved()
        OnUi(Sub()
                 Dim main = OpenMain(1)
                 OnPage(Of fclsUsbNvCode)(main.mnuView_UserNvCode,
                     Sub(page)
                         ' Tabbing to another box commits each entry, so it is validated before
                         ' the save.
                         TypeAndLeave(page.txtboxNv0, "10", page.txtboxNv1)
                         TypeAndLeave(page.txtboxNv7, "200", page.txtboxNv1)
                         page.btnSaveData.Focus()
                         page.btnSaveData.PerformClick()
                         ' Labels in decimal mode carry a leading space, as in " 10".
                         Assert.Equal({" 10", " 200"}, {page.lblNv0.Text, page.lblNv7.Text})
                         page.radbutHexEntry.Checked = True
                         ' Switching to hex entry redraws the stored values as uppercase hex with
                         ' no leading space: 10 becomes "A" and 200 becomes "C8".
                         Assert.Equal({"A", "C8"}, {page.lblNv0.Text, page.lblNv7.Text})
                         ' In hex mode "1F" is read as 31, which is what the reopened page must
                         ' show.
                         TypeAndLeave(page.txtboxNv3, "1F", page.txtboxNv1)
                         page.btnSaveData.PerformClick()
                     End Sub)
                 ' The reopened page shows labels in decimal again. Boxes never typed into (Nv1,
                 ' Nv2) read back as " 0", and both saves appear together.
                 OnPage(Of fclsUsbNvCode)(main.mnuView_UserNvCode,
                     Sub(page) Assert.Equal({" 10", " 0", " 0", " 31", " 200"}, {page.lblNv0.Text, page.lblNv1.Text, page.lblNv2.Text, page.lblNv3.Text, page.lblNv7.Text}))
                 Finish(main)
             End Sub)
    End Sub

    <Fact>
    Sub CodeOutOfRange_IsRefusedInEitherMode()
        OnUi(Sub()
                 Dim main = OpenMain(1)
                 OnPage(Of fclsUsbNvCode)(main.mnuView_UserNvCode,
                     Sub(page)
                         ' 300 is above the byte maximum of 255, so the decimal-mode message is
                         ' shown and the box is reset to "0".
                         Assert.Equal({"Input Error: Value must be Numeric between 0 and 255 (0xFF)!"},
                                      MessagesFrom(Sub() TypeAndLeave(page.txtboxNv2, "300", page.txtboxNv1)))
                         Assert.Equal("0", page.txtboxNv2.Text)
                         page.radbutHexEntry.Checked = True
                         ' Hex mode uses its own message; "G1" starts with a character that is not
                         ' a hex digit.
                         Assert.Equal({"Input Error: Value must be Hex Numeric between 0 and FF!"},
                                      MessagesFrom(Sub() TypeAndLeave(page.txtboxNv2, "G1", page.txtboxNv1)))
                         Assert.Equal("0", page.txtboxNv2.Text)
                         ' An empty entry is refused in hex mode as well, not treated as zero.
                         Assert.Equal({"Input Error: Value must be Hex Numeric between 0 and FF!"},
                                      MessagesFrom(Sub() TypeAndLeave(page.txtboxNv2, "", page.txtboxNv1)))
                         Assert.Equal("0", page.txtboxNv2.Text)
                         ' "12G" is refused as a whole rather than read as its valid prefix "12".
                         Assert.Equal({"Input Error: Value must be Hex Numeric between 0 and FF!"},
                                      MessagesFrom(Sub() TypeAndLeave(page.txtboxNv2, "12G", page.txtboxNv1)))
                         Assert.Equal("0", page.txtboxNv2.Text)
                     End Sub)
                 Finish(main)
             End Sub)
    End Sub

End Class
