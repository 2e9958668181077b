' Sorts ten names with insertion sort and prints them before and after; Option Compare Text makes
' the comparison ignore case, and slot 0 is an unused placeholder.
Option Compare Text

Module Module1
    Sub Main()
        ' Beillesztő (insert) rendezés, 10 elemű név sorozatra
        Dim i, j, k, n As Integer
        Dim Nevek() As String
        Dim Temp As String
        Nevek = New String(10) {"", "Feri", "Berci", "Laci", "Cili", "Eszti", "Andi", "Kati", "Jani", "Ildi", "Dani"}
        ' A névsor alsó határa: 1
        n = Nevek.GetUpperBound(0)
        Console.WriteLine("Eredeti névsor:")
        For i = 1 To n
            Console.WriteLine(Nevek(i))
        Next i
        For k = 2 To n
            Temp = Nevek(k)
            i = 1
            ' Finds the first name greater than Temp; using <= keeps equal names in their original
            ' order. For example, with k=2 and Temp "Berci", "Feri" stops the loop at i=1.
            Do While i < k And Nevek(i) <= Temp
                i = i + 1
            Loop
            ' Shifts from the top down so each name is copied before being overwritten.
            For j = k - 1 To i Step -1
                Nevek(j + 1) = Nevek(j)
            Next j
            Nevek(i) = Temp
        Next k
        ' Kiiratás
        Console.WriteLine()
        Console.WriteLine("Rendezett névsor:")
        For i = 1 To n
            Console.WriteLine(Nevek(i))
        Next
        ' A képernyő törléséig várakozunk
        Console.ReadLine()
    End Sub
End Module
