' Reads up to ten name and phone pairs from the console, stopping at an empty name, then prints
' each pair as "name: number" and waits for Enter.
Option Compare Text
Option Explicit On
Option Strict On
Module Module1

    Const Maxindex As Integer = 10

    Dim I, N As Integer
    ''' <summary>
    ''' Both arrays run from index 0 to Maxindex, but slot 0 stays unused because N is incremented
    ''' before each read.
    ''' </summary>
    Dim Név(Maxindex) As String, Telefonszám(Maxindex) As String

    Sub Main()
        N = 0
        Do
            N += 1
            Console.Write("Következő név (vége: üres sztring): ")
            Név(N) = Console.ReadLine()
            If Név(N) <> "" Then
                Console.Write("  Telefonszám:                      ")
                Telefonszám(N) = Console.ReadLine()
            End If
        Loop Until N >= Maxindex Or Név(N) = ""

        If Név(N) = "" Then N -= 1 ' Az utolsó beolvasott üresnevet nem számítjuk.

        Console.WriteLine("Név: telefonszám")
        ' If the first name is empty, N ends at 0 and only the header prints.
        For I = 1 To N
            Console.WriteLine(Név(I) + ": " + Telefonszám(I))
        Next I
        Console.ReadLine()
    End Sub

End Module
