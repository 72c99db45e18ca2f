''' <summary>
''' Returns a string's leftmost or rightmost characters, or the whole string when the length asked
''' for exceeds it.
''' </summary>
Public Module Module1


    Public Function StrLeft(ByVal InString As String, ByVal LeftLen As Integer) As String

        ' Whitespace-only input yields an empty string.
        If Trim(InString) = "" Then StrLeft = "" : Exit Function

        StrLeft = InString

        If LeftLen > Len(InString) Then Exit Function

        StrLeft = Mid(InString, 1, LeftLen)

    End Function

    Public Function StrRight(ByVal InString As String, ByVal RightLen As Integer) As String

        StrRight = InString

        If RightLen > Len(InString) Then Exit Function

        ' Mid is one-based, so "abcdef" with 2 starts at 5 and gives "ef".
        StrRight = Mid(InString, Len(InString) - RightLen + 1, RightLen)

    End Function

End Module
