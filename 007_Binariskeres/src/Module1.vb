' Reads a name, finds it by binary search in a sorted name array, and prints the phone number
' stored at the same index of a parallel array.
Option Explicit On
Option Strict On
Module Module1
    ''' <summary>
    ''' Must stay in ascending order for BinarySearch, index-aligned with Telefonszám; an empty
    ''' input matches the leading empty entry and prints 0.
    ''' </summary>
    Dim Név() As String = _
        {"", "Andi", "Berci", "Cili", "Dani", "Éva", "Feri", "Ildi", _
         "Jani", "Őszike", "Zoli"}
    Dim Telefonszám() As Integer = _
        {0, 315419, 628942, 556347, 982457, 323987, 874142, 598456, _
         392874, 143542, 993458}
    Dim Kicsoda As String
    Dim Index As Integer

    Sub Main()
        Console.Write("Név: ")
        Kicsoda = Console.ReadLine()
        ' BinarySearch returns a negative value when there's no match.
        Index = System.Array.BinarySearch(Név, Kicsoda)
        If Index >= 0 Then
            Console.WriteLine(Név(Index) + " telefonszáma: " + _
                CStr(Telefonszám(Index)))
        Else
            Console.Write("Nincs " + Kicsoda + " a listában.")
        End If
        Console.ReadLine()
    End Sub
End Module
