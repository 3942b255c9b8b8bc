''' <summary>
''' Shows and edits the watchdog board's network settings through PCI_WD_DLL_Int calls that all use
''' its shared wdHandle. Loading the form and pressing the reload button both run
''' UpdateEthernetPage. It reads the board's active and stored IP, subnet and gateway bytes, its
''' stored UDP port and its MAC address into the form. Each address byte box and the port box checks
''' its text when focus leaves it and puts back a default on bad input, so btnSaveData_Click
''' converts the boxes without checking them again. Check boxes choose which writes saving makes,
''' and the writes run in the order set, clear, port.
''' </summary>
Public Class fclsEthernet

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region " New Code "

    ''' <summary>
    ''' Filling the page here means the form opens showing values read from the board rather than
    ''' designer text.
    ''' </summary>
    Private Sub fclsEthernet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Update Ethernet Data from WDog System.
        UpdateEthernetPage()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnReloadPageData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReloadPageData.Click
        ' Update Ethernet Data from WDog System.
        UpdateEthernetPage()
    End Sub

    ''' <summary>
    ''' Each DLL call fills its byte arrays in place, index 0 first, and each element goes to one
    ''' text box or label, so the arrays must keep the sizes declared below (four bytes per address,
    ''' six for the MAC).
    ''' </summary>
    Private Sub UpdateEthernetPage()
        Dim ws As Int32
        Dim i As Integer
        Dim portnum As Int32
        Dim reserved As Int32
        Dim ip(3) As Byte
        Dim subnet(3) As Byte
        Dim gateway(3) As Byte
        Dim nvIp(3) As Byte
        Dim nvSubnet(3) As Byte
        Dim nvGateway(3) As Byte
        Dim mac(5) As Byte

        ' Make sure all active/inactive IP Address check-boxes are unchecked.
        Me.chboxActiveCurIp.Checked = False
        Me.chboxSaveNvIp.Checked = False
        Me.chboxSaveNvPortNum.Checked = False
        Me.chboxClrNvIpData.Checked = False

        ' Get current Active IP values from WDog System.
        ws = PCI_WD_DLL_Int.WD_GetIpAddresses(PCI_WD_DLL_Int.wdHandle, 0, ip, subnet, gateway, reserved)
        ' The call with flag 0 fills the editable boxes, so a reload discards any typed but
        ' unsaved edits.
        Me.txtboxCurIp0.Text = CStr(ip(0))
        Me.txtboxCurIp1.Text = CStr(ip(1))
        Me.txtboxCurIp2.Text = CStr(ip(2))
        Me.txtboxCurIp3.Text = CStr(ip(3))
        Me.txtboxSubnet0.Text = CStr(subnet(0))
        Me.txtboxSubnet1.Text = CStr(subnet(1))
        Me.txtboxSubnet2.Text = CStr(subnet(2))
        Me.txtboxSubnet3.Text = CStr(subnet(3))
        Me.txtboxCurGateway0.Text = CStr(gateway(0))
        Me.txtboxCurGateway1.Text = CStr(gateway(1))
        Me.txtboxCurGateway2.Text = CStr(gateway(2))
        Me.txtboxCurGateway3.Text = CStr(gateway(3))

        ' Get Non-Volitile IP Address from WDog System.
        ws = PCI_WD_DLL_Int.WD_GetIpAddresses(PCI_WD_DLL_Int.wdHandle, PCI_WD_DLL_Int.WD_NV_IPADD_RDEN, nvIp, nvSubnet, nvGateway, reserved)
        ' The call with WD_NV_IPADD_RDEN fills labels, not text boxes, so the stored values are
        ' shown read-only and change only through the save or clear check boxes.
        Me.lblNvIp0.Text = CStr(nvIp(0))
        Me.lblNvIp1.Text = CStr(nvIp(1))
        Me.lblNvIp2.Text = CStr(nvIp(2))
        Me.lblNvIp3.Text = CStr(nvIp(3))
        Me.lblNvSubnet0.Text = CStr(nvSubnet(0))
        Me.lblNvSubnet1.Text = CStr(nvSubnet(1))
        Me.lblNvSubnet2.Text = CStr(nvSubnet(2))
        Me.lblNvSubnet3.Text = CStr(nvSubnet(3))
        Me.lblNvGateway0.Text = CStr(nvGateway(0))
        Me.lblNvGateway1.Text = CStr(nvGateway(1))
        Me.lblNvGateway2.Text = CStr(nvGateway(2))
        Me.lblNvGateway3.Text = CStr(nvGateway(3))

        ' Get Non-Volitile UDP Port# from WDog system.
        ws = PCI_WD_DLL_Int.WD_GetSetNvUdpPortNum(PCI_WD_DLL_Int.wdHandle, 0, 0, portnum)
        ' The port uses the same get/set call that btnSaveData_Click uses for writing. Here a flag
        ' of 0 and a value of 0 are passed and the result lands in portnum, while saving passes
        ' WD_NV_UDP_PORT_WREN and the port to store.
        Me.txtboxNvPortNum.Text = CStr(portnum)

        ' Get Mac Address from WDog System.
        ws = PCI_WD_DLL_Int.WD_GetMacAddress(PCI_WD_DLL_Int.wdHandle, mac)
        ' Resetting the label to its prefix first stops a repeated reload from appending a second
        ' address.
        Me.lblMacAddress.Text = "MAC Address: "
        ' Every byte is appended in order with "-" after all but the last, giving six groups
        ' separated by five dashes.
        For i = 0 To 5
            Me.lblMacAddress.Text = Me.lblMacAddress.Text + fclsValidate.Byte2Str(mac(i), 1)
            If i <> 5 Then Me.lblMacAddress.Text = Me.lblMacAddress.Text + "-"
        Next i
    End Sub

    ''' <summary>
    ''' On failure each byte box writes a default and calls Focus so the user stays in the box. This
    ''' box is position 0, so ValidateIpInput also rejects 0 here.
    ''' </summary>
    Private Sub txtboxCurIp0_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtboxCurIp0.Leave
        If Not ValidateIpInput(Me.txtboxCurIp0.Text, 0) Then
            Me.txtboxCurIp0.Text = "192"
            Me.txtboxCurIp0.Focus()
        End If
    End Sub
    Private Sub txtboxCurIp1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtboxCurIp1.Leave
        If Not ValidateIpInput(Me.txtboxCurIp1.Text, 1) Then
            Me.txtboxCurIp1.Text = "168"
            Me.txtboxCurIp1.Focus()
        End If
    End Sub
    Private Sub txtboxCurIp2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtboxCurIp2.Leave
        If Not ValidateIpInput(Me.txtboxCurIp2.Text, 2) Then
            Me.txtboxCurIp2.Text = "1"
            Me.txtboxCurIp2.Focus()
        End If
    End Sub

    ''' <summary>
    ''' This box is position 3, so ValidateIpInput allows 0, and the extra test below rejects the
    ''' last-byte values 0, 1 and 255.
    ''' </summary>
    Private Sub txtboxCurIp3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtboxCurIp3.Leave
        If Not ValidateIpInput(Me.txtboxCurIp3.Text, 3) Then
            Me.txtboxCurIp3.Text = "60"
            Me.txtboxCurIp3.Focus()
        End If
        ' After the first check the text is either accepted input or the "60" default, so Val
        ' always gets a number. For example "255" passes ValidateIpInput at index 3, but d is 255,
        ' so this second test resets the box to "60".
        Dim d As Integer = CInt(Val(txtboxCurIp3.Text))
        If d = 0 Or d = 1 Or d = 255 Then
            Beep()
            MessageBox.Show("Last Byte of IP can not = 0, 1 or 255!", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Me.txtboxCurIp3.Text = "60"
            Me.txtboxCurIp3.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The subnet boxes default to 255, 255, 255, 0, and only the first of them is barred from 0
    ''' because it passes index 0.
    ''' </summary>
    Private Sub txtboxSubnet0_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtboxSubnet0.Leave
        If Not ValidateIpInput(Me.txtboxSubnet0.Text, 0) Then
            Me.txtboxSubnet0.Text = "255"
            Me.txtboxSubnet0.Focus()
        End If
    End Sub
    Private Sub txtboxSubnet1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtboxSubnet1.Leave
        If Not ValidateIpInput(Me.txtboxSubnet1.Text, 1) Then
            Me.txtboxSubnet1.Text = "255"
            Me.txtboxSubnet1.Focus()
        End If
    End Sub
    Private Sub txtboxSubnet2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtboxSubnet2.Leave
        If Not ValidateIpInput(Me.txtboxSubnet2.Text, 2) Then
            Me.txtboxSubnet2.Text = "255"
            Me.txtboxSubnet2.Focus()
        End If
    End Sub
    Private Sub txtboxSubnet3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtboxSubnet3.Leave
        If Not ValidateIpInput(Me.txtboxSubnet3.Text, 3) Then
            Me.txtboxSubnet3.Text = "0"
            Me.txtboxSubnet3.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The gateway boxes default to 192, 168, 1, 1, and each passes its own position so the first
    ''' byte cannot be 0.
    ''' </summary>
    Private Sub txtboxCurGateway0_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtboxCurGateway0.Leave
        If Not ValidateIpInput(Me.txtboxCurGateway0.Text, 0) Then
            Me.txtboxCurGateway0.Text = "192"
            Me.txtboxCurGateway0.Focus()
        End If
    End Sub
    Private Sub txtboxCurGateway1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtboxCurGateway1.Leave
        If Not ValidateIpInput(Me.txtboxCurGateway1.Text, 1) Then
            Me.txtboxCurGateway1.Text = "168"
            Me.txtboxCurGateway1.Focus()
        End If
    End Sub
    Private Sub txtboxCurGateway2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtboxCurGateway2.Leave
        If Not ValidateIpInput(Me.txtboxCurGateway2.Text, 2) Then
            Me.txtboxCurGateway2.Text = "1"
            Me.txtboxCurGateway2.Focus()
        End If
    End Sub
    Private Sub txtboxCurGateway3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtboxCurGateway3.Leave
        If Not ValidateIpInput(Me.txtboxCurGateway3.Text, 3) Then
            Me.txtboxCurGateway3.Text = "1"
            Me.txtboxCurGateway3.Focus()
        End If
    End Sub

    ''' <summary>
    ''' These two handlers keep save and clear from both being checked. Unchecking the other box
    ''' raises its handler, but that handler acts only when Checked is True, so the chain stops
    ''' after one step.
    ''' </summary>
    Private Sub chboxSaveNvIp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chboxSaveNvIp.CheckedChanged
        If Me.chboxSaveNvIp.Checked = True Then Me.chboxClrNvIpData.Checked = False
    End Sub

    Private Sub chboxClrNvIpData_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chboxClrNvIpData.CheckedChanged
        If Me.chboxClrNvIpData.Checked = True Then Me.chboxSaveNvIp.Checked = False
    End Sub

    ''' <summary>
    ''' Returns whether s is an acceptable byte for position index and shows its own message box on
    ''' failure, so callers only reset the text and the focus.
    ''' </summary>
    Private Function ValidateIpInput(ByVal s As String, ByVal index As Integer) As Boolean
        Dim ip As Integer
        ' IsNumeric accepts decimals and CInt rounds them: "12.7" becomes 13 and passes, while
        ' "255.5" rounds to 256 and fails the range test below. The Math.Abs bound keeps CInt
        ' within Integer range.
        Select Case (IsNumeric(s) AndAlso Math.Abs(CDbl(s)) < Integer.MaxValue)
            Case True
                ip = CInt(s)
            Case Else
                ip = -1
        End Select

        ' Any byte must be 0 to 255, and a non-number or one too large for CInt (such as "9E9")
        ' counts as -1 so it fails here. Only the first byte (index 0) is also barred from being 0.
        If ip < 0 Or ip > 255 Then
            Beep()
            MessageBox.Show("Value must be Numeric between 0 and 255!", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            ValidateIpInput = False
        ElseIf index = 0 And ip = 0 Then
            Beep()
            MessageBox.Show("First Byte of IP can not be = 0!", "Range Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            ValidateIpInput = False
        Else
            ValidateIpInput = True
        End If
    End Function
    ''' <summary>
    ''' fclsValidate.Validate16BitInput decides what counts as a valid port. On failure the box
    ''' returns to "55108" and keeps the focus.
    ''' </summary>
    Private Sub txtboxNvPortNum_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtboxNvPortNum.Leave
        If Not fclsValidate.Validate16BitInput(Me.txtboxNvPortNum.Text) Then
            Me.txtboxNvPortNum.Text = "55108"
            Me.txtboxNvPortNum.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Each of the three steps below is taken only when its check box is checked, so with none
    ''' checked nothing is written to the board.
    ''' </summary>
    Private Sub btnSaveData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveData.Click
        Dim i As Integer
        Dim ws As Integer
        Dim nv As Integer
        Dim ip(3) As Byte
        Dim subnet(3) As Byte
        Dim gateway(3) As Byte

        ' Set IP Addresses and Gateway Addresses if check boxes are checked.
        Dim fieldToChg As Integer = 0
        ' WD_IP_ACTIVATE_NOW asks the board to apply the typed addresses now and WD_NV_IPADD_WREN
        ' asks it to store them in NV memory; with both boxes checked one call does both.
        If Me.chboxActiveCurIp.Checked = True Then fieldToChg = fieldToChg Or PCI_WD_DLL_Int.WD_IP_ACTIVATE_NOW
        If Me.chboxSaveNvIp.Checked = True Then fieldToChg = fieldToChg Or PCI_WD_DLL_Int.WD_NV_IPADD_WREN
        ' The byte boxes hold values read by UpdateEthernetPage or checked by their Leave
        ' handlers, so CByte expects text in the 0 to 255 range here.
        If Not fieldToChg = 0 Then
            ip(0) = CByte(Me.txtboxCurIp0.Text)
            ip(1) = CByte(Me.txtboxCurIp1.Text)
            ip(2) = CByte(Me.txtboxCurIp2.Text)
            ip(3) = CByte(Me.txtboxCurIp3.Text)
            subnet(0) = CByte(Me.txtboxSubnet0.Text)
            subnet(1) = CByte(Me.txtboxSubnet1.Text)
            subnet(2) = CByte(Me.txtboxSubnet2.Text)
            subnet(3) = CByte(Me.txtboxSubnet3.Text)
            gateway(0) = CByte(Me.txtboxCurGateway0.Text)
            gateway(1) = CByte(Me.txtboxCurGateway1.Text)
            gateway(2) = CByte(Me.txtboxCurGateway2.Text)
            gateway(3) = CByte(Me.txtboxCurGateway3.Text)
            ws = PCI_WD_DLL_Int.WD_SetIpAddresses(PCI_WD_DLL_Int.wdHandle, fieldToChg, ip, subnet, gateway, nv)
        End If

        ' Clear Non-Volatile IP Addresses and Gateway if check-box is checked.
        If Me.chboxClrNvIpData.Checked = True Then
            ' After the save step the arrays may still hold the typed addresses, so each element
            ' is zeroed before the arrays are reused.
            For i = 0 To 3
                ip(i) = 0
                subnet(i) = 0
                gateway(i) = 0
            Next i
            ' WD_NV_IPADD_WREN with all-zero arrays writes zeros over the stored addresses only,
            ' leaving the active ones alone. This runs after the save step, so a clear would undo a
            ' save made in the same click.
            ws = PCI_WD_DLL_Int.WD_SetIpAddresses(PCI_WD_DLL_Int.wdHandle, PCI_WD_DLL_Int.WD_NV_IPADD_WREN, ip, subnet, gateway, nv)
        End If

        ' Set Non-Volitile Port Number if check-box is checked.
        If Me.chboxSaveNvPortNum.Checked = True Then
            ' Val reads the leading number of the box's text and CInt turns it into the port to
            ' store. The box's Leave handler has already limited that text to what
            ' Validate16BitInput accepts, or reset it to 55108.
            i = CInt(Val(Me.txtboxNvPortNum.Text))
            ws = PCI_WD_DLL_Int.WD_GetSetNvUdpPortNum(PCI_WD_DLL_Int.wdHandle, PCI_WD_DLL_Int.WD_NV_UDP_PORT_WREN, i, nv)
        End If
    End Sub

#End Region

End Class
