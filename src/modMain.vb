Module modMain

    Private ReadOnly LetterWords() As String = {"alpha", "bravo", "charlie", "delta", "echo", "foxtrot", "golf", "hotel", "india", "juliet", "kilo", "lima", "mike", "november", "oscar", "papa", "quebec", "romeo", "sierra", "tango", "uniform", "victor", "whiskey", "xray", "yankee", "zulu"}
    Private ReadOnly DigitWords() As String = {"zero", "one", "two", "three", "four", "five", "six", "seven", "eight", "nine"}

    ' The wizard's special set, and the name of each of its characters in the same order.
    Public Const SpecialCharacters As String = "`~!@#$%^&*()-_=+[]{}\|;:',<.>/?"
    Private ReadOnly SpecialWords() As String = {"grave accent", "tilde", "exclamation mark", "at", "hash", "dollar", "percent", "caret", "ampersand", "asterisk", "left parenthesis", "right parenthesis", "hyphen", "underscore", "equals", "plus", "left bracket", "right bracket", "left brace", "right brace", "backslash", "vertical bar", "semicolon", "colon", "apostrophe", "comma", "less than", "period", "greater than", "slash", "question mark"}

    ''' <summary>
    ''' Returns the spoken word for one character: "a" gives "alpha", "A" gives "ALPHA", "7" gives
    ''' "seven", "@" gives "at"; a character with no word is returned as it is.
    ''' </summary>
    Public Function GenerateWord(ByVal sLetter As String) As String
        Dim c As Char = sLetter(0)
        Dim iSpecial As Integer = SpecialCharacters.IndexOf(c)

        If c >= "a"c AndAlso c <= "z"c Then
            Return LetterWords(AscW(c) - AscW("a"c))
        ElseIf c >= "A"c AndAlso c <= "Z"c Then
            Return LetterWords(AscW(c) - AscW("A"c)).ToUpper
        ElseIf c >= "0"c AndAlso c <= "9"c Then
            Return DigitWords(AscW(c) - AscW("0"c))
        ElseIf iSpecial >= 0 Then
            Return SpecialWords(iSpecial)
        End If

        Return sLetter
    End Function

    ''' <summary>
    ''' Writes one line for each row of frmMain.List1, the chosen columns joined by sSeparator; the
    ''' file is created or overwritten.
    ''' </summary>
    Public Sub SaveList(ByVal bPassword As Boolean, ByVal bPhonetic As Boolean, ByVal bHexadecimal As Boolean, ByVal sSeparator As String, ByVal sFile As String)
        Using sw As New System.IO.StreamWriter(sFile, False)
            For Each lstItem As ListViewItem In frmMain.List1.Items
                Dim sColumns As New List(Of String)

                If bPassword Then sColumns.Add(lstItem.Text)
                If bPhonetic Then sColumns.Add(lstItem.SubItems(1).Text)
                If bHexadecimal Then sColumns.Add(lstItem.SubItems(2).Text)

                sw.WriteLine(String.Join(sSeparator, sColumns))
            Next
        End Using
    End Sub

End Module
