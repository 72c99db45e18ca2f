''' <summary>
''' Writes StrLeft, then StrRight, of the first argument, with the second converted by CInt as
''' count.
''' </summary>
Module Program

    Sub Main(args As String())
        Console.WriteLine(StrLeft(args(0), CInt(args(1))))
        Console.WriteLine(StrRight(args(0), CInt(args(1))))
    End Sub

End Module
