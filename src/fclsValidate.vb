' This file holds functions in Module "fclsValidate" used for _
' invalid formatted input to the text boxes.

Module fclsValidate

    Public Function Validate16BitInput(ByVal s As String) As Boolean
        ' for validation of input string being a number between 0x0000 and 0xffff (0 - 65535)

        Dim iNumber As Integer

        ' IsNumeric also accepts forms such as "&HFF" and "2.5", and CInt turns them into 255 and
        ' 2 (rounding to even), so both pass.
        If IsNumeric(s) AndAlso Math.Abs(CDbl(s)) < Integer.MaxValue Then
            iNumber = CInt(s)
        Else
            ' The -1 sentinel lets the single range test below reject non-numeric input, numbers
            ' too large for CInt (such as "9E9") and negative input.
            iNumber = -1
        End If

        If (iNumber < 0) Or (iNumber > &HFFFF) Then
            Beep()
            MessageBox.Show("Value must be Numeric between 0 and 65535 (0xFFFF)!", "Input Error", _
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' caller does a focus setting
            Return False
        Else
            Return True
        End If

    End Function

    Public Function Validate8BitInput(ByVal s As String) As Boolean
        ' for validation of input string being a number between 0x00 and 0xff (0 - 255)

        Dim iNumber As Integer

        If IsNumeric(s) AndAlso Math.Abs(CDbl(s)) < Integer.MaxValue Then
            iNumber = CInt(s)
        Else
            iNumber = -1
        End If

        If (iNumber < 0) Or (iNumber > &HFF) Then
            Beep()
            MessageBox.Show("Value must be Numeric between 0 and 255 (0xFF)!", "Input Error", _
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' caller does a focus setting
            Return False
        Else
            Return True
        End If

    End Function


    Public Function Validate8BitHexInput(ByVal s As String) As Boolean
        ' for validation of input string being a hex number between 0x00 and 0xff (0 - 255)

        Dim iNumber As Integer
        Dim val As Char
        Dim val2 As Char

        ' The first two characters are checked, then the whole text is parsed as hex. A single
        ' character is paired with "0", so "A" passes as &HA = 10, while "123" parses as &H123 = 291
        ' and is rejected, as is text that does not parse, such as "12G". An empty string leaves
        ' val as Chr(0), which is not a hex digit, so it is rejected too.
        If Len(s) > 0 Then val = s(0)
        If Len(s) > 1 Then
            val2 = s(1)
        Else
            val2 = "0"c
        End If

        If System.Uri.IsHexDigit(val) And System.Uri.IsHexDigit(val2) Then
            If Not Integer.TryParse(s, Globalization.NumberStyles.AllowHexSpecifier, Nothing, iNumber) Then iNumber = -1
        Else
            iNumber = -1
        End If

        If (iNumber < 0) Or (iNumber > &HFF) Then
            Beep()
            MessageBox.Show("Value must be Hex Numeric between 0 and FF!", "Input Error", _
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Else
            Return True
        End If

    End Function

    Public Function Byte2Str(ByVal b As Byte, ByVal type As Integer) As String
        ' This function returns a string for the keypress char routine
        ' so that caller does not have to duplicate code

        ' if type = 0 then return decimal val
        ' if type !=0 then return hex val (0-f)

        Dim retStr As String

        ' Pads to two characters, so &HA gives "0A" and 7 gives "07". Decimal values of 100 or
        ' more stay three digits.
        If type <> 0 Then
            If (b <= &HF) Then
                retStr = "0" + Hex(b)
            Else
                retStr = Hex(b)
            End If
        Else
            If (b <= &H9) Then
                retStr = "0" & b
            Else
                retStr = CStr(b)
            End If
        End If

        Return retStr

    End Function

End Module
