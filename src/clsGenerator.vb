''' <summary>
''' Makes passwords of MaxLength characters, each one drawn at random from CharacterSet.
''' </summary>
Public Class clsGenerator

    ' One source serves every call, so passwords made in a quick loop differ.
    Private Shared RandomSource As New Random

    Public Property MaxLength As Integer
    Public Property CharacterSet As String

    Public Function Create() As String
        Dim sResult As String = ""

        For i = 1 To MaxLength
            sResult = sResult & CharacterSet.Substring(RandomSource.Next(CharacterSet.Length), 1)
        Next

        Return sResult
    End Function

End Class
