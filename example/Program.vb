''' <summary>
''' Prints PI, then stores and prints the first two arguments.
''' </summary>
Module Program
    Sub Main(args As String())
        Console.WriteLine($"PI: {PI}; NamePrograma is Nothing: {NamePrograma Is Nothing}")
        ' Fewer than two arguments throws IndexOutOfRangeException.
        NamePrograma = args(0)
        VersionPrograma = args(1)
        Console.WriteLine($"{NamePrograma} {VersionPrograma}")
    End Sub
End Module
