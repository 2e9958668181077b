Option Compare Text
Public Class Form1
    Dim I, J, K, N As Integer
    Dim Újnév As String
    ''' <summary>
    ''' Element 0 is unused; every loop starts at 1.
    ''' </summary>
    Dim Név() As String = {"", "Feri", "Berci", "Laci", "Cili", "Eszti", "Andi", "Kati", "Jani", "Ildi", "Dani"}

    Private Sub Rendez_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rendez.Click
        N = Név.GetUpperBound(0)
        EredetiKi.Text = "Eredeti névsor:"
        For I = 1 To N
            EredetiKi.Text &= vbCrLf & Név(I)
        Next
        ' Sorts a copy, so Név keeps its original order for the next click.
        Dim Rendezett() As String = CType(Név.Clone(), String())
        For K = 2 To N
            Újnév = Rendezett(K)
            I = 1
            ' Option Compare Text makes this ignore case. And has no short-circuit, so Rendezett(I)
            ' is also read at I = K, still in bounds.
            While I <= K - 1 And Rendezett(I) <= Újnév
                I += 1
            End While
            For J = K - 1 To I Step -1
                Rendezett(J + 1) = Rendezett(J)
            Next
            Rendezett(I) = Újnév
        Next
        RendezettKi.Text = "Rendezett névsor:"
        For I = 1 To N
            RendezettKi.Text &= vbCrLf & Rendezett(I)
        Next
    End Sub

End Class
