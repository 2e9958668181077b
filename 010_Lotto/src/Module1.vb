''' <summary>
''' Reads five lottery guesses into Tipp slots 1 to 5, asking again for each until it lies in 1 to
''' 90, then prints them and waits for Enter.
''' </summary>
Module Module1
    Dim I As Integer
    ''' <summary>
    ''' Slot 0 is never used.
    ''' </summary>
    Dim Tipp(0 To 5) As Integer
    Dim Szám As Integer
    Dim Beolvas As String
    Sub Main()
        Console.WriteLine("Lottószámok beolvasása")
        For I = 1 To 5
            Do
                Console.Write(I & ". tipp (1-90): ")
                Beolvas = Console.ReadLine
                Szám = CInt(Beolvas)
            Loop While (Szám < 1) Or (Szám > 90)
            Tipp(I) = Szám
        Next
        Console.WriteLine("A tippek:")
        For I = 1 To 5
            Console.WriteLine(Tipp(I))
        Next
        Console.ReadLine()
    End Sub

End Module
