' Counts the array entries equal to 30, prints the count, then waits for Enter.
Option Explicit On
Option Strict On

Module Module1
    Dim I, Darab As Integer
    Dim Körzetszám() As Integer = {0, 40, 30, 92, 92, 40, 30, 30, 1, 55, 30}
    Sub Main()
        Darab = 0
        ' Starts at index 1, skipping element 0; indices 2, 6, 7 and 10 match, so 4 is printed.
        For I = 1 To Körzetszám.GetUpperBound(0)
            If Körzetszám(I) = 30 Then Darab += 1
        Next I
        Console.WriteLine("A 30-as körzetek száma: " & Darab)
        Console.ReadLine()
    End Sub
End Module
