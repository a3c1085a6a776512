''' <summary>
''' Prints each command-line argument with its resource string, or "(not set)" when the lookup
''' returns Nothing.
''' </summary>
Module Example
    Sub Main(args As String())
        For Each name In args
            Dim value = My.Resources.ResourceManager.GetString(name, My.Resources.Culture)
            Console.WriteLine(name & ": " & If(value, "(not set)"))
        Next
    End Sub
End Module
