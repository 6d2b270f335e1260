''' <summary>
''' Prints a launcher message in the game's language, then one label from each table.
''' Usage: Example.exe "message" "label id"
''' </summary>
Module Program
    Sub Main(args As String())
        Console.WriteLine(Language.Localize.L(args(0)))
        Console.WriteLine(Language.English.Localize(args(1)))
        Console.WriteLine(Language.French.Localize(args(1)))
        Console.WriteLine(Language.German.Localize(args(1)))
        Console.WriteLine(Language.Chinese.Localize(args(1)))
    End Sub
End Module
