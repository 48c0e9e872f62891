''' <summary>
''' Converts between hex and binary digit strings, checks that text holds only hex digits, validates
''' decimal or hex text typed into entries, and gathers numbered controls into one typed array. The
''' two converters are inverses over uppercase hex and 4-bit groups, so 8 register check boxes can
''' become 2 hex digits. ValidHexTextEntry adds a "&amp;H" prefix and reuses ValidIntegerTextEntry,
''' so both share one range check and one way of locking values to the limits.
''' </summary>
Module Utility_Functions

    ''' <summary>
    ''' Each uppercase hex character becomes four bits, most significant first, so "A5" gives
    ''' "10100101". Any other character, lowercase included, matches no Case and is dropped, which
    ''' makes the result shorter. Empty input gives "".
    ''' </summary>
    Function HexStringToBinString(ByVal HexString As String) As String
        Dim tmp As String = ""
        For lcv = 0 To HexString.Length - 1
            Select Case HexString.Substring(lcv, 1)
                Case "0"
                    tmp = tmp & "0000"
                Case "1"
                    tmp = tmp & "0001"
                Case "2"
                    tmp = tmp & "0010"
                Case "3"
                    tmp = tmp & "0011"
                Case "4"
                    tmp = tmp & "0100"
                Case "5"
                    tmp = tmp & "0101"
                Case "6"
                    tmp = tmp & "0110"
                Case "7"
                    tmp = tmp & "0111"
                Case "8"
                    tmp = tmp & "1000"
                Case "9"
                    tmp = tmp & "1001"
                Case "A"
                    tmp = tmp & "1010"
                Case "B"
                    tmp = tmp & "1011"
                Case "C"
                    tmp = tmp & "1100"
                Case "D"
                    tmp = tmp & "1101"
                Case "E"
                    tmp = tmp & "1110"
                Case "F"
                    tmp = tmp & "1111"
            End Select
        Next
        Return tmp
    End Function

    Function BinStringToHexString(ByVal BinString As String) As String
        Dim tmp As String = ""
        ' Reads four characters per step, so "00011010" gives "1A". The length must be a multiple
        ' of four, or the last Substring call throws. A group not made only of 0 and 1 is skipped.
        For lcv = 0 To BinString.Length - 1 Step 4
            Select Case BinString.Substring(lcv, 4)
                Case "0000"
                    tmp = tmp & "0"
                Case "0001"
                    tmp = tmp & "1"
                Case "0010"
                    tmp = tmp & "2"
                Case "0011"
                    tmp = tmp & "3"
                Case "0100"
                    tmp = tmp & "4"
                Case "0101"
                    tmp = tmp & "5"
                Case "0110"
                    tmp = tmp & "6"
                Case "0111"
                    tmp = tmp & "7"
                Case "1000"
                    tmp = tmp & "8"
                Case "1001"
                    tmp = tmp & "9"
                Case "1010"
                    tmp = tmp & "A"
                Case "1011"
                    tmp = tmp & "B"
                Case "1100"
                    tmp = tmp & "C"
                Case "1101"
                    tmp = tmp & "D"
                Case "1110"
                    tmp = tmp & "E"
                Case "1111"
                    tmp = tmp & "F"
            End Select
        Next
        Return tmp
    End Function

    Function StringIsHex(ByVal inputstring As String) As Boolean
        If String.IsNullOrEmpty(inputstring) Then Return False
        'iterate thru the array
        For lcv As Integer = 0 To inputstring.Length - 1
            Dim c As Char = CChar(inputstring.Substring(lcv, 1))
            ' Digits sort below "F" and pass. Letters G through Z compare greater than "F" and are
            ' rejected.
            If Char.IsLetterOrDigit(c) = False Then Return False
            If CStr(c) > "F" Then Return False
        Next
        Return True
    End Function

    Function ValidIntegerTextEntry(ByRef Input As String, min As Integer, max As Integer, Optional LockToLimits As Boolean = True) As Boolean

        If Not IsNumeric(Input) Then
            Return False
        End If

        'Make sure our value is not too big or small.
        Dim RegNum As Integer
        ' CInt rounds fractional text to the nearest even value, so "2.5" becomes 2.
        RegNum = CInt(Input)

        ' Out-of-range input returns False even after Input is replaced by the limit. For 0 to
        ' 255, "300" becomes "255" and the result is False.
        If RegNum < min Then
            If LockToLimits Then
                Input = CStr(min)
            End If
            Return False
        End If

        If RegNum > max Then
            If LockToLimits Then
                Input = CStr(max)
            End If
            Return False
        End If

        Return True
    End Function

    Function ValidHexTextEntry(ByRef Input As String, min As Integer, max As Integer, Optional LockToLimits As Boolean = True) As Boolean
        ' The &H prefix makes IsNumeric and CInt read the text as hex, so "FF" is checked as 255.
        ' A limit locked in comes back as decimal text and is handed back to Input as hex.
        Dim new_input = "&H" & Input
        ValidHexTextEntry = ValidIntegerTextEntry(new_input, min, max, LockToLimits)
        ' Input changes only when a limit was locked in. With max 255, "1FF" becomes "255" and
        ' then "FF". Valid input is left as typed.
        If new_input <> "&H" & Input Then Input = Hex(CInt(new_input))
    End Function

    ''' <summary>
    ''' Finds the controls named Prefix &amp; (FirstIndex + i), i = 0 to Count - 1, anywhere inside
    ''' Parent, and returns them in that order as an array of their own type.
    ''' </summary>
    Function ControlArray(ByVal Parent As Control, ByVal Prefix As String, ByVal Count As Integer, ByVal FirstIndex As Integer) As Array
        Dim Found As Array = Nothing
        For lcv As Integer = 0 To Count - 1
            ' Searches nested containers too. Index (0) throws if no control has that name, and it
            ' takes the first match if several do.
            Dim Ctl As Control = Parent.Controls.Find(Prefix & (FirstIndex + lcv), True)(0)
            ' The array type comes from the first control found, so a later control of another
            ' type makes SetValue throw. A Count of zero returns Nothing.
            If Found Is Nothing Then Found = Array.CreateInstance(Ctl.GetType(), Count)
            Found.SetValue(Ctl, lcv)
        Next
        Return Found
    End Function

End Module
