Public Class Form1
    Dim I, N As Integer
    ''' <summary>
    ''' Index 0 is a blank placeholder, so the names occupy indexes 1 to 10.
    ''' </summary>
    Dim Név() As String = {"", "Feri", "Berci", "Laci", "Cili", "Eszti", _
                            "Andi", "Kati", "Jani", "Ildi", "Dani"}

    Private Sub Rendez_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArraySort.Click
        N = Név.GetUpperBound(0)        'A tömb utolsó index-ének beíratása
        EredetiKi.Text = "Eredeti névsor:"
        For I = 1 To N
            EredetiKi.Text &= vbCrLf & Név(I)
        Next I
        ' Sorts a copy, so Név keeps its original order for the next click. The empty string sorts
        ' first, so it stays at index 0, and both loops from 1 skip it.
        Dim Rendezett() As String = CType(Név.Clone(), String())
        Array.Sort(Rendezett)                   'A rendezés utasítása itt kezdődik
        RendezettKi.Text = "Rendezett névsor:"
        For I = 1 To N
            RendezettKi.Text &= vbCrLf & Rendezett(I)
        Next I
    End Sub

End Class
