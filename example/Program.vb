''' <summary>
''' Prints default values of two unassigned locals, then each argument parsed as FileMediaType.
''' </summary>
Module Program
    Sub Main(args As String())
        Dim state As PlayerState, shown As Renderer
        Console.WriteLine($"{state} {shown}")
        For Each arg In args
            Console.WriteLine([Enum].Parse(Of FileMediaType)(arg).ToString())
        Next
    End Sub
End Module
