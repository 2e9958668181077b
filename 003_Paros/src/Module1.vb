' Prints the squares of the even numbers 2 through 20, then waits for Enter.
Option Explicit On
Imports System.Console
Imports System.Math
Module Module1

    Sub Main()
        WriteLine("Páros számok négyzete")
        For a = 2 To 20 Step 2
            WriteLine(a & " négyzete: " & Pow(a, 2))
        Next a
        ' Keeps the console window open until Enter is pressed.
        ReadLine()
    End Sub

End Module
