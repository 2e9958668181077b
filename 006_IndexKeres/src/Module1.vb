' Looks up a typed name and prints the phone number at the same index of a parallel array.
Option Strict On

Module Module1

  Sub Main()
    Dim s As String
    Dim ix As Integer
    Dim nevek() As String = New String(10) {"", "Andi", "Berci", "Cili", "Dani", "Eszti", "Feri", "Ildi", _
                                       "Jani", "Kati", "Laci"}
    Dim telefon() As Integer = New Integer(10) {0, 315419, 628942, 556347, 982457, 323987, 874142, 598456, _
                                      392874, 143542, 993458}
    Console.Write("Név: ")
    s = Console.ReadLine()

    ' Searching from index 1 skips the empty placeholder, so empty input yields -1; matching is
    ' exact and case-sensitive.
    ix = Array.IndexOf(nevek, s, 1)

    If ix >= 0 Then
      Console.WriteLine(nevek(ix) & " telefonszáma: " & telefon(ix))
    Else
      Console.WriteLine("Nincs " & s & " a listában.")
    End If

    Console.ReadLine()
  End Sub

End Module
