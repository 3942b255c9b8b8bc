Option Strict On
Option Explicit On 
Partial Public Class fclsUsbNvCode

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call
		
	End Sub

    ''' <summary>
    ''' Both arrays have bounds 0 to 7, giving one byte per NV user code; indexes match txtboxNv0..7
    ''' and lblNv0..7.
    ''' </summary>
    Private bCurCodes(7) As Byte   'store the current action codes values
    Private bNewCodes(7) As Byte   'store the NEW action codes values

    Private Sub fclsUsbNvCode_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim bCtr As Integer             'temp counter variable

        'clear out bNewCodes
        For bCtr = 0 To 7
            ' The editable boxes start at 0 after load, replacing the designer's "255" text once
            ' RefreshDisplay runs.
            bNewCodes(bCtr) = 0
        Next bCtr

        'read NV memory to populate bCurCodes with the CURRENT data
        UpdateUsbCodePage()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()   'close the form
    End Sub

    Private Sub UpdateUsbCodePage()
        Dim val As Integer

        'Send a request to get the current NV user codes
        'The info returned in bCurCodes will reflect the CURRENT data
        val = WD_GetSetNvUserCode(wdHandle, 0, bNewCodes, bCurCodes)

        ' Refreshing after the read makes the labels show what came back in bCurCodes, in the
        ' selected base.
        RefreshDisplay()
    End Sub

    Private Sub RefreshDisplay()

        ' Hex gives no padding, so 10 shows as "A" and 255 as "FF". Str puts a leading space
        ' before positive values, so 7 shows as " 7".
        If (radbutHexEntry.Checked = True) Then
            'display current values in hex
            lblNv0.Text = Hex(bCurCodes(0)) : lblNv1.Text = Hex(bCurCodes(1)) : lblNv2.Text = Hex(bCurCodes(2)) : lblNv3.Text = Hex(bCurCodes(3))
            lblNv4.Text = Hex(bCurCodes(4)) : lblNv5.Text = Hex(bCurCodes(5)) : lblNv6.Text = Hex(bCurCodes(6)) : lblNv7.Text = Hex(bCurCodes(7))
            'display new editable values in hex
            txtboxNv0.Text = Hex(bNewCodes(0)) : txtboxNv1.Text = Hex(bNewCodes(1)) : txtboxNv2.Text = Hex(bNewCodes(2)) : txtboxNv3.Text = Hex(bNewCodes(3))
            txtboxNv4.Text = Hex(bNewCodes(4)) : txtboxNv5.Text = Hex(bNewCodes(5)) : txtboxNv6.Text = Hex(bNewCodes(6)) : txtboxNv7.Text = Hex(bNewCodes(7))
        Else
            'display current values in decimal
            lblNv0.Text = Str(bCurCodes(0)) : lblNv1.Text = Str(bCurCodes(1)) : lblNv2.Text = Str(bCurCodes(2)) : lblNv3.Text = Str(bCurCodes(3))
            lblNv4.Text = Str(bCurCodes(4)) : lblNv5.Text = Str(bCurCodes(5)) : lblNv6.Text = Str(bCurCodes(6)) : lblNv7.Text = Str(bCurCodes(7))
            'display new editable values in decimal
            txtboxNv0.Text = Str(bNewCodes(0)) : txtboxNv1.Text = Str(bNewCodes(1)) : txtboxNv2.Text = Str(bNewCodes(2)) : txtboxNv3.Text = Str(bNewCodes(3))
            txtboxNv4.Text = Str(bNewCodes(4)) : txtboxNv5.Text = Str(bNewCodes(5)) : txtboxNv6.Text = Str(bNewCodes(6)) : txtboxNv7.Text = Str(bNewCodes(7))
        End If
    End Sub

    '=============== Textbox Validation routines =========================
    'copies text from textbox into bNewCode(data_array_index)
    '   After you leave the box, out-of-range values are detected
    '       and displayed as 0 and 0 is saved in the array
    '   Note: This only saves the text box values to the BNewCodes array
    '       The BNewCodes (or the values in it) are not passed to the driver
    '       until the btnSaveData_Click traps a button press (code below)
    Private Sub txtboxNv0_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtboxNv0.Leave
        ' A rejected entry resets both the array slot and the box to 0 and puts focus back in the
        ' box, so the reset value is what gets saved.
        If CheckUsbCode(txtboxNv0.Text, bNewCodes(0)) = False Then bNewCodes(0) = 0 : txtboxNv0.Text = "0" : txtboxNv0.Focus()
    End Sub
    'copies text from textbox into bNewCode(data_array_index)
    Private Sub txtboxNv1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtboxNv1.Leave
        If CheckUsbCode(txtboxNv1.Text, bNewCodes(1)) = False Then bNewCodes(1) = 0 : txtboxNv1.Text = "0" : txtboxNv1.Focus()
    End Sub
    'copies text from textbox into bNewCode(data_array_index)
    Private Sub txtboxNv2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtboxNv2.Leave
        If CheckUsbCode(txtboxNv2.Text, bNewCodes(2)) = False Then bNewCodes(2) = 0 : txtboxNv2.Text = "0" : txtboxNv2.Focus()
    End Sub
    'copies text from textbox into bNewCode(data_array_index)
    Private Sub txtboxNv3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtboxNv3.Leave
        If CheckUsbCode(txtboxNv3.Text, bNewCodes(3)) = False Then bNewCodes(3) = 0 : txtboxNv3.Text = "0" : txtboxNv3.Focus()
    End Sub
    'copies text from textbox into bNewCode(data_array_index)
    Private Sub txtboxNv4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtboxNv4.Leave
        If CheckUsbCode(txtboxNv4.Text, bNewCodes(4)) = False Then bNewCodes(4) = 0 : txtboxNv4.Text = "0" : txtboxNv4.Focus()
    End Sub
    'copies text from textbox into bNewCode(data_array_index)
    Private Sub txtboxNv5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtboxNv5.Leave
        If CheckUsbCode(txtboxNv5.Text, bNewCodes(5)) = False Then bNewCodes(5) = 0 : txtboxNv5.Text = "0" : txtboxNv5.Focus()
    End Sub
    'copies text from textbox into bNewCode(data_array_index)
    Private Sub txtboxNv6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtboxNv6.Leave
        If CheckUsbCode(txtboxNv6.Text, bNewCodes(6)) = False Then bNewCodes(6) = 0 : txtboxNv6.Text = "0" : txtboxNv6.Focus()
    End Sub
    'copies text from textbox into bNewCode(data_array_index)
    Private Sub txtboxNv7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtboxNv7.Leave
        If CheckUsbCode(txtboxNv7.Text, bNewCodes(7)) = False Then bNewCodes(7) = 0 : txtboxNv7.Text = "0" : txtboxNv7.Focus()
    End Sub

    'this function checks the code for range validity
    'after checking, and if valid, then function returns the converted value
    'out to the calling procedure in b
    Private Function CheckUsbCode(ByVal s As String, ByRef b As Byte) As Boolean

        ' The mode in use at the moment the box is left decides how the text is read. The same
        ' "10" becomes 10 in decimal mode but 16 in hex mode.
        If (radbutDecimalEntry.Checked) AndAlso fclsValidate.Validate8BitInput(s) Then
            'range checking on the final output value - indicated is that you have satisfactorily tested and passed the internal range limits
            b = CByte(s)   'convert from string to byte
            Return True         'value checks out OK

        ElseIf (radbutHexEntry.Checked) AndAlso fclsValidate.Validate8BitHexInput(s) Then
            'range checking on the final output value - indicated is that you have satisfactorily tested and passed the internal range limits
            b = CByte("&H" + s)   'convert from text to byte
            Return True         'value checks out OK
        End If

        Return False        'out of range
    End Function

    'selects the text entry as base 10 (Dec) base 10 limited to 3 characters
    Private Sub radbutDecimalEntry_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radbutDecimalEntry.CheckedChanged
        ' CheckedChanged fires on both radio buttons when the mode switches. The test makes only
        ' the newly checked one act. Three characters fit the largest value, 255.
        If (radbutDecimalEntry.Checked = True) Then
            txtboxNv0.MaxLength = 3 : txtboxNv1.MaxLength = 3 : txtboxNv2.MaxLength = 3 : txtboxNv3.MaxLength = 3
            txtboxNv4.MaxLength = 3 : txtboxNv5.MaxLength = 3 : txtboxNv6.MaxLength = 3 : txtboxNv7.MaxLength = 3
            RefreshDisplay()
        End If
    End Sub
    'selects the text entry as base 16 (Hex) base 16 limited to 2 characters
    Private Sub radbutHexEntry_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radbutHexEntry.CheckedChanged
        ' Two characters fit "FF". MaxLength only limits typed input, so setting Text in
        ' RefreshDisplay before or after this is not cut short.
        If (radbutHexEntry.Checked = True) Then
            RefreshDisplay()
            txtboxNv0.MaxLength = 2 : txtboxNv1.MaxLength = 2 : txtboxNv2.MaxLength = 2 : txtboxNv3.MaxLength = 2
            txtboxNv4.MaxLength = 2 : txtboxNv5.MaxLength = 2 : txtboxNv6.MaxLength = 2 : txtboxNv7.MaxLength = 2
        End If
    End Sub

    ''' <summary>
    ''' Only values already stored by the Leave handlers are sent. Clicking the button moves focus
    ''' off the box being edited, so its Leave handler runs first.
    ''' </summary>
    Private Sub btnSaveData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveData.Click
        Dim val As Integer

        'Send a request to Set the new USBCODES 0..7
        val = WD_GetSetNvUserCode(wdHandle, WD_USE_CODE_WREN, bNewCodes, bCurCodes)

        ' This shows whatever bCurCodes holds after the set call, and redisplays bNewCodes in the
        ' current base.
        RefreshDisplay()
    End Sub

End Class
