''' <summary>
''' Reads numbers line by line from the console, summing them until 0 is entered, then prints the
''' total and waits for Enter.
''' </summary>
Module Module1

    Dim Beolvas As String
    Dim Szám As Single
    Dim Összeg As Single

    Sub Main()

        Összeg = 0
        ' Any non-zero start value lets the loop run at least once.
        Szám = -1
        While Szám <> 0
            Console.Write("Következő szám (vége: 0): ")
            Beolvas = Console.ReadLine
            ' CSng throws on text that is not a number.
            Szám = CSng(Beolvas)
            Összeg = Összeg + Szám
        End While
        Console.WriteLine("A számok összege: " & Összeg)
        Console.ReadLine()

    End Sub

End Module
