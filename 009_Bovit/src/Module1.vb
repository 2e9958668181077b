' Inserts a typed name into the alphabetical list and prints it, ignoring case.
Option Compare Text

Module Module1
    Dim I, J As Integer
    Dim N As Integer
    Dim Újnév As String

    Sub Main()
        N = Név.GetUpperBound(0) - 1
        Console.Write("Név: ")
        Újnév = Console.ReadLine()
        I = 1
        Do While I <= N And Név(I) <= Újnév
            I += 1
        Loop
        For J = N To I Step -1
            Név(J + 1) = Név(J)
        Next J
        Név(I) = Újnév
        N += 1
        Console.WriteLine("Névsor:")
        For I = 1 To N
            Console.WriteLine(Név(I))
        Next I
        Console.ReadLine()
    End Sub

    ''' <summary>
    ''' The empty last slot gives room for one inserted name.
    ''' </summary>
    Dim Név() As String = {"", "Andi", "Berci", "Cili", "Dani", "Eszti", "Feri", "Ildi", "Jani", "Kati", "Laci", ""}

End Module
