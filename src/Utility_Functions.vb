Module Utility_Functions

    '----------------------------------------------------------
    ' Name: HexStringToBinString
    ' Purpose: Take in a 2-digit Hex string (as a string) - return BinString
    ' Returns: String - BinString
    '   Input - HexString: String - Represents the value to convert
    '----------------------------------------------------------
    Function HexStringToBinString(ByVal HexString As String) As String
        Dim ResultString As String = ""

        ' Convert each Hex digit into a 4-bit binary value 
        For lcv = 0 To HexString.Length - 1
            ' Only the uppercase digits 0-9 and A-F are matched, and any other character is
            ' skipped. The result has four bits per recognised digit, e.g. "A5" gives "10100101"
            ' and "" gives "".
            Select Case HexString.Substring(lcv, 1)
                Case "0" : ResultString += "0000"
                Case "1" : ResultString += "0001"
                Case "2" : ResultString += "0010"
                Case "3" : ResultString += "0011"
                Case "4" : ResultString += "0100"
                Case "5" : ResultString += "0101"
                Case "6" : ResultString += "0110"
                Case "7" : ResultString += "0111"
                Case "8" : ResultString += "1000"
                Case "9" : ResultString += "1001"
                Case "A" : ResultString += "1010"
                Case "B" : ResultString += "1011"
                Case "C" : ResultString += "1100"
                Case "D" : ResultString += "1101"
                Case "E" : ResultString += "1110"
                Case "F" : ResultString += "1111"
            End Select
        Next

        Return ResultString

    End Function

    '----------------------------------------------------------
    ' Name: BinStringToHexString
    ' Purpose: Take in an 8-bit binary (as a string) - return HexValue
    ' Returns: String - HexString
    '   Input - BinString: String - Represents the value to convert
    '----------------------------------------------------------
    Function BinStringToHexString(ByVal BinString As String) As String
        Dim ResultString As String = ""

        ' Convert each 4-bit binary value into a Hex digit
        For lcv = 0 To BinString.Length - 1 Step 4
            ' The length must be a multiple of 4, or Substring fails on the last short group. E.g.
            ' "00000101" gives "05", and a group containing other characters adds nothing.
            Select Case BinString.Substring(lcv, 4)
                Case "0000" : ResultString += "0"
                Case "0001" : ResultString += "1"
                Case "0010" : ResultString += "2"
                Case "0011" : ResultString += "3"
                Case "0100" : ResultString += "4"
                Case "0101" : ResultString += "5"
                Case "0110" : ResultString += "6"
                Case "0111" : ResultString += "7"
                Case "1000" : ResultString += "8"
                Case "1001" : ResultString += "9"
                Case "1010" : ResultString += "A"
                Case "1011" : ResultString += "B"
                Case "1100" : ResultString += "C"
                Case "1101" : ResultString += "D"
                Case "1110" : ResultString += "E"
                Case "1111" : ResultString += "F"
            End Select
        Next

        Return ResultString

    End Function

    '----------------------------------------------------------
    ' Name: StringIsHex
    ' Purpose: Determines if a string is a valid hex string.
    ' Returns: Boolean - True if string is hex
    '   Inputs: ByVal inputstring: String - 
    '----------------------------------------------------------
    Public Function StringIsHex(ByVal inputstring As String) As Boolean

        Dim onechar As Char

        ' Error checking - return false if empty string is sent
        If String.IsNullOrEmpty(inputstring) Then Return False

        ' Scan string first to determine if it is a valid hex number
        For i = 0 To inputstring.Length - 1
            onechar = inputstring.Substring(i, 1)
            ' Letters and digits pass unless they sort after "F", so "1F" is accepted and "G1"
            ' rejected. An "&H" prefix is rejected because "&" is neither a letter nor a digit.
            ' There is no length limit, so "FFF" passes.
            If Char.IsLetterOrDigit(onechar) Then
                If onechar > "F" Then
                    Return False
                End If
            Else
                Return False
            End If
        Next
        Return True
    End Function

    '----------------------------------------------------------
    ' Name: ValidIntegerTextEntry
    ' Purpose: For locking text entry into integer data < 8 bits
    ' Returns: Boolean - True if string is an valid 8 bit integer
    '   Inputs: ByRef 
    '           LockToLimits - Inserts closest value within min/max
    '----------------------------------------------------------
    Function ValidIntegerTextEntry(ByRef Input As String, _
                                   ByVal min As Integer, _
                                   ByVal max As Integer, _
                   Optional ByVal LockToLimits As Boolean = True _
                                  ) As Boolean
        ' IsNumeric and CDbl both accept an "&H" prefix, which ValidHexTextEntry relies on. CInt
        ' rounds fractions to even, so "2.5" gives 2 and "3.5" gives 4. Values beyond the Integer
        ' range are held at its nearest end first, so they fail the min/max tests below.
        Dim ret As Integer          ' Return value

        ' Abort if no number. IsNumeric throws OverflowException for an "&H" value of more than
        ' 16 digits, which is no number either.
        Try
            If Not IsNumeric(Input) Then Return False
        Catch ex As OverflowException
            Return False
        End Try

        ' Advance to int value
        ret = CInt(Math.Min(Math.Max(CDbl(Input), Integer.MinValue), Integer.MaxValue))

        ' Test min
        If (ret < min) Then
            If LockToLimits Then
                ' Lock to limit (limits between 0 and 255 (8 bit))
                Input = CStr(min)
            End If

            ' Returns False even when the value has been clamped into range.
            Return False
        End If

        ' Test max
        If (ret > max) Then
            If LockToLimits Then
                ' Lock to limit (limits between 0 and 255 (8 bit))
                Input = CStr(max)
            End If

            Return False
        End If

        ' Success if within bounds
        Return True

    End Function

    '----------------------------------------------------------
    ' Name: ValidHexTextEntry
    ' Purpose: For locking text entry into integer data < 8 bits
    ' Returns: Boolean - True if string is an valid 8 bit integer
    '   Inputs: ByRef 
    '           LockToLimits - Inserts closest value within min/max
    '----------------------------------------------------------
    Function ValidHexTextEntry(ByRef Input As String, _
                                   ByVal min As Integer, _
                                   ByVal max As Integer, _
                   Optional ByVal LockToLimits As Boolean = True _
                                  ) As Boolean
        Dim text As String          ' Return string

        ' Prepend "&H" to integer string to tell VB it is hex
        text = "&H" & Input

        ' E.g. "1F" becomes "&H1F" and is checked as 31 against min and max. A value locked to a
        ' limit comes back in decimal, and is handed back to the caller in hex.
        ValidHexTextEntry = ValidIntegerTextEntry(text, min, max, LockToLimits)
        If text <> "&H" & Input Then Input = Hex(CInt(text))

    End Function

    '----------------------------------------------------------
    ' Name: ControlArray
    ' Purpose: Gathers the controls named Prefix & number anywhere below Container into an array
    '   indexed by that number, of the controls' own type (e.g. TextBox())
    ' Returns: Array - element n is the control named Prefix & n
    '   Inputs: Count - how many numbers from Start
    '----------------------------------------------------------
    Function ControlArray(ByVal Container As Control, ByVal Prefix As String, ByVal Count As Integer, ByVal Start As Integer) As Array
        Dim Found As Control
        Dim Result As Array = Nothing

        For lcv = Start To Start + Count - 1
            Found = Container.Controls.Find(Prefix & lcv, True)(0)
            If Result Is Nothing Then Result = Array.CreateInstance(Found.GetType, Start + Count)
            Result.SetValue(Found, lcv)
        Next

        Return Result

    End Function
End Module
