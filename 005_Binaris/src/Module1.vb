' Reads a name from the console and binary-searches the alphabetically ordered Név array for it.
' On a match it prints the phone number at the same index of the parallel Telefonszám array,
' otherwise a not-found message; Option Compare Text makes the comparisons ignore case.
Option Compare Text
Option Strict On
Option Explicit On

Module Module1
    Dim Név() As String = {"", "Andi", "Berci", "Cili", "Dani", "Eszti", _
     "Feri", "Ildi", "Jani", "Kati", "Laci"}
    Dim Telefonszám() As Integer = {0, 315419, 628942, 556347, 982457, _
     323987, 874142, 598456, 392874, 143542, 993458}
    Dim Kicsoda As String
    Dim Első, Középső, Utolsó As Integer

    Sub Main()
        Console.Write("Név: ")
        Kicsoda = Console.ReadLine()
        ' Index 0 is never searched.
        Első = 1
        Utolsó = Név.GetUpperBound(0)

        Do
            ' Integer division rounds down, so the first probe for indices 1 to 10 is index 5,
            ' "Eszti".
            Középső = (Első + Utolsó) \ 2
            If Kicsoda < Név(Középső) Then
                Utolsó = Középső - 1
            Elseif Kicsoda > Név(Középső) Then
                Első = Középső + 1
            End If
        Loop While Első <= Utolsó And Kicsoda <> Név(Középső)

        ' The loop also stops when the range empties, so the match is checked again here.
        If Kicsoda = Név(Középső) Then
            Console.WriteLine(Név(Középső) & " telefonszáma: " & _
             Telefonszám(Középső))
        Else
            Console.Write("Nincs " & Kicsoda & " a listában.")
        End If

        Console.ReadLine()
    End Sub

End Module
