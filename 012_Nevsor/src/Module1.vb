' Reads up to ten names until an empty line, inserts each in alphabetical place (case-insensitive
' through Option Compare Text), then prints them.
Option Compare Text

Module Module1

    Sub Main()
        ' név gyűjtése
        ' sorba rendezés beszúrásos rendezéssel
        Dim nevsor(10) As String
        Dim i, n, j As Integer
        Dim nev As String
        n = 0

        Console.Write("Név: ")
        nev = Console.ReadLine()

        While n < 10 And nev <> ""
            ' keresés lineáris kereséssel
            i = 1
            ' Stops at the first later name; for Anna, Csaba and new Béla, i ends at 2.
            While i <= n And nevsor(i) <= nev
                i = i + 1
            End While


            ' beszúrás
            For j = n To i Step -1
                ' Shifting from the end avoids overwriting; only slots 1 to 10 are used.
                nevsor(j + 1) = nevsor(j)
            Next
            nevsor(i) = nev
            n = n + 1

            Console.Write("Név: ")
            nev = Console.ReadLine()
        End While

        Console.WriteLine("Névsor:")
        For i = 1 To n
            Console.WriteLine(nevsor(i))
        Next

        Console.ReadLine()
    End Sub

End Module
