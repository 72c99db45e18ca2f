''' <summary>
''' Gives two substring helpers that take the leftmost or rightmost characters of a string,
''' returning it whole when the count exceeds its length.
''' </summary>
Public Module Module1
    Public Function StrLeft(ByVal InString As String, ByVal LeftLen As Integer) As String
        '取InString的左邊字串，取幾個字
        If Trim(InString) = "" Then
            ' Blank input, including all spaces or Nothing, gives an empty string; StrRight has no
            ' such check.
            StrLeft = ""
        Else
            If LeftLen > Len(InString) Then
                StrLeft = InString
            Else
                StrLeft = Mid(InString, 1, LeftLen)
            End If
        End If

    End Function
    Public Function StrRight(ByVal InString As String, ByVal RightLen As Integer) As String
        '取InString的右邊字串，取幾個字
        If RightLen > Len(InString) Then
            StrRight = InString
        Else
            ' "abcdef" with 2 starts at 6-2+1=5, giving "ef".
            StrRight = Mid(InString, Len(InString) - RightLen + 1, RightLen)
        End If
    End Function

End Module
