''' <summary>
''' Prints the squares of 1 through 20, using the Double-valued ^ operator, then waits for Enter.
''' </summary>
Module Module1

    Sub Main()
        Console.WriteLine("Számok négyzete")
        For i As Integer = 1 To 20
            Console.WriteLine(i & " négyzete: " & i ^ 2)
        Next
        Console.ReadLine()
    End Sub

End Module
