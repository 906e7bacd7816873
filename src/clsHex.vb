Public Class clsHex
    '                          clsHex
    ' Converts a string to a Hexadecimal String 

    Private ASCIIstr As String

    ''' <summary>
    ''' Returns each character as two hex digits, with values separated by single spaces; "AB" gives
    ''' "41 42".
    ''' </summary>
    Public Function ConvertStringToHex(ByVal StringInput As String) As String

        Dim AsciiValues As String
        Dim IntAsciiValue As Double
        Dim TempString As String
        Dim HexVal As String
        Dim DigitCount As Integer = 0
        Dim Bytes() As Byte
        Dim AsciiEncoder As System.Text.ASCIIEncoding
        Dim X, Y As Integer
        Dim CharValue As Decimal
        HexVal = ""

        If StringInput = "" Then
            ' An empty string has no values to convert
            Return ""
        End If

        ASCIIstr = StringInput

        AsciiEncoder = New System.Text.ASCIIEncoding

        ' For each chracter in the string
        For Y = 0 To ASCIIstr.Length - 1

            ' Extract the character
            Bytes = AsciiEncoder.GetBytes(ASCIIstr.Substring(Y, 1))
            ' Convert to ascii value
            AsciiValues = AsciiValues & Bytes(0) & " "

        Next

        ' Convert each ascii value to hex - note that the loop
        ' has been modified to convert to nibbles - high and low
        ' part of digits coverted separately!!

        For X = 0 To AsciiValues.Length - 1

            ' For each character in the string of ASCII values
            Do While AsciiValues.Substring(X, 1) <> " "
                ' Gathers the decimal digits of one value until its space; X moves forward here,
                ' and the For step then skips the space.
                TempString = TempString & AsciiValues.Substring(X, 1)

                IntAsciiValue = CInt(TempString)

                X = X + 1

            Loop

            Do While IntAsciiValue > 0
                ' Values stay at or below 127, so no value needs more than two digits.
                If DigitCount = 2 Then
                    DigitCount = 0
                End If
                ' Each pass takes off the lowest hex digit; for 65, 65/16 = 4.0625 and 0.0625 * 16
                ' = 1.
                IntAsciiValue = IntAsciiValue / 16
                CharValue = 16 * (IntAsciiValue - Int(IntAsciiValue))

                Select Case CharValue
                    Case Is = 0
                        HexVal = "0" & HexVal
                    Case Is = 1
                        HexVal = "1" & HexVal
                    Case Is = 2
                        HexVal = "2" & HexVal
                    Case Is = 3
                        HexVal = "3" & HexVal
                    Case Is = 4
                        HexVal = "4" & HexVal
                    Case Is = 5
                        HexVal = "5" & HexVal
                    Case Is = 6
                        HexVal = "6" & HexVal
                    Case Is = 7
                        HexVal = "7" & HexVal
                    Case Is = 8
                        HexVal = "8" & HexVal
                    Case Is = 9
                        HexVal = "9" & HexVal
                    Case Is = 10
                        HexVal = "A" & HexVal
                    Case Is = 11
                        HexVal = "B" & HexVal
                    Case Is = 12
                        HexVal = "C" & HexVal
                    Case Is = 13
                        HexVal = "D" & HexVal
                    Case Is = 14
                        HexVal = "E" & HexVal
                    Case Is = 15
                        HexVal = "F" & HexVal
                End Select
                DigitCount = DigitCount + 1
                ' Keeps only the quotient; for 65 that leaves 4, which becomes the next digit,
                ' giving "41".
                IntAsciiValue = Int(IntAsciiValue)
            Loop


            ' A single digit is padded, so 10 gives "0A" rather than "A".
            Select Case DigitCount
                Case 1
                    HexVal = "0" & HexVal
                Case Is = 2
                    'No shortcomings...
            End Select

            ' The function name holds the running result.
            ConvertStringToHex = ConvertStringToHex & HexVal & " "
            ' Once we have reached the ASCII value then
            ' insert a space and start looking for the next ASCII
            ' character

            TempString = Nothing
            ' Nullify the temp so we can concantenate characters together
            'again
            DigitCount = 0
            ' Reset here, or the next value would add onto this one.
            HexVal = Nothing

        Next

        ' Remove the last space
        ConvertStringToHex = ConvertStringToHex.Remove(ConvertStringToHex.Length - 1, 1)


    End Function


End Class
