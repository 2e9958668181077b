' Reads names from the console into Név until an empty line or Maxindex entries, then prints them
' in order.
Option Compare Text

Module Module1

    Const Maxindex = 10
    ''' <summary>
    ''' Only slots 1 to Maxindex are filled, so slot 0 stays unused.
    ''' </summary>
    Dim Név(Maxindex) As String
    Dim I,N as integer

    Sub Main()
        N = 0
        Do 
            N=N+1
            Console.Write("Következő név (vége: üres sztring): ")
            Név(N) = Console.ReadLine()
        Loop While N < Maxindex and Név(N)<> ""
        ' Drops the empty terminating entry from the count, while a nonempty tenth name is kept.
        If Név(N) = "" Then 
            N = N -1
        End If
        Console.WriteLine("Névsor:")
        For I = 1 to N
            Console.WriteLine(Név(I))
        Next
        Console.ReadLine()
    End Sub

End Module
