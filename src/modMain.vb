Module modMain

    Private ReadOnly LetterWords() As String = {"alpha", "bravo", "charlie", "delta", "echo", "foxtrot", "golf", "hotel", "india", "juliet", "kilo", "lima", "mike", "november", "oscar", "papa", "quebec", "romeo", "sierra", "tango", "uniform", "victor", "whiskey", "xray", "yankee", "zulu"}
    Private ReadOnly DigitWords() As String = {"zero", "one", "two", "three", "four", "five", "six", "seven", "eight", "nine"}

    ' The wizard's special set, and the name of each of its characters in the same order.
    Private Const SpecialCharacters As String = "`~!@#$%^&*()-_=+[]{}\|;:',<.>/?"
    Private ReadOnly SpecialWords() As String = {"grave accent", "tilde", "exclamation mark", "at", "hash", "dollar", "percent", "caret", "ampersand", "asterisk", "left parenthesis", "right parenthesis", "hyphen", "underscore", "equals", "plus", "left bracket", "right bracket", "left brace", "right brace", "backslash", "vertical bar", "semicolon", "colon", "apostrophe", "comma", "less than", "period", "greater than", "slash", "question mark"}

    ''' <summary>
    ''' Returns the spoken word for one character: "a" gives "alpha", "A" gives "ALPHA", "7" gives
    ''' "seven", "@" gives "at"; a character with no word is returned as it is.
    ''' </summary>
    Public Function GenerateWord(ByVal sLetter As String) As String
        Dim c As Char = sLetter(0)

        If c >= "a"c AndAlso c <= "z"c Then
            Return LetterWords(AscW(c) - AscW("a"c))
        ElseIf c >= "A"c AndAlso c <= "Z"c Then
            Return LetterWords(AscW(c) - AscW("A"c)).ToUpper
        ElseIf c >= "0"c AndAlso c <= "9"c Then
            Return DigitWords(AscW(c) - AscW("0"c))
        ElseIf SpecialCharacters.IndexOf(c) >= 0 Then
            Return SpecialWords(SpecialCharacters.IndexOf(c))
        End If

        Return sLetter
    End Function

End Module
