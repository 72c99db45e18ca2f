Imports Xunit

Public Class Module1Tests

    <Fact>
    Public Sub StrLeftTakesFirstCharacters()
        Assert.Equal("ab", StrLeft("abcdef", 2))
        ' Asking for more characters than exist returns the input unchanged.
        Assert.Equal("abc", StrLeft("abc", 5))
        Assert.Equal("", StrLeft("   ", 2))
    End Sub

    <Fact>
    Public Sub StrRightTakesLastCharacters()
        Assert.Equal("ef", StrRight("abcdef", 2))
        Assert.Equal("abc", StrRight("abc", 5))
        ' Spaces are kept by StrRight, whereas StrLeft returned an empty string.
        Assert.Equal("  ", StrRight("   ", 2))
    End Sub

End Class
