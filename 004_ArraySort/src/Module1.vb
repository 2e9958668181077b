Option Compare Text
Option Explicit On
Option Strict On
Option Infer Off

Imports System.Console

Module Module1
    Sub Main()
        Dim index, upper As Integer
        Dim names As String()     ' dinamikus tömb deklarációja
        Dim orig(10) As String    ' statikus tömb deklarációja

        ' A statikus tömb feltöltése adatokkal:
        orig(0) = ""
        orig(1) = "Feri"
        orig(2) = "Berci"
        orig(3) = "Laci"
        orig(4) = "Cili"
        orig(5) = "Eszti"
        orig(6) = "Andi"
        orig(7) = "Kati"
        orig(8) = "Jani"
        orig(9) = "Ildi"
        orig(10) = "Dani"

        ' Only the reference is copied, so sorting names also reorders orig.
        names = orig                      ' a dinamikus tömb területfoglalása

        ' a felső index meghatározása: 
        upper = names.GetUpperBound(0)

        ' feltöltött tömb kiírása:
        WriteLine("Eredeti névsor:")
        ' Starts at 1 to skip the empty element 0.
        For index = 1 To upper
            WriteLine(names(index))
        Next index

        ' Option Compare Text does not affect this call; the default comparer puts the empty
        ' element first, so the loop from 1 still skips it.
        Array.Sort(names)

        ' rendezett tömb kiírása
        WriteLine()
        WriteLine("Rendezett névsor:")
        For index = 1 To upper
            WriteLine(names(index))
        Next index
        ReadLine()
    End Sub ' Main
End Module

' Eredeti névsor:
' Feri
' Berci
' Laci
' Cili
' Eszti
' Andi
' Kati
' Jani
' Ildi
' Dani
'
' Rendezett névsor:
' Andi
' Berci
' Cili
' Dani
' Eszti
' Feri
' Ildi
' Jani
' Kati
' Laci
