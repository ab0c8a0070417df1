''' <summary>
''' Prints each argument as a number, with its Compression.ZipMode name and whether Options.Mode
''' defines that number.
''' </summary>
Module Program
    Sub Main(args As String())
        Registry.Instance = New Registry
        For Each n As Integer In args
            Console.WriteLine($"{n} {CType(n, Compression.ZipMode)} {[Enum].IsDefined(GetType(Options.Mode), n)}")
        Next
    End Sub
End Module
