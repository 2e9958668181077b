Imports System.IO
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' 004_ArraySort and 013_Rendez: the real Form1 of each, and the console Module1 beside it.
''' </summary>
Public Class WindowTests
    Shared ReadOnly Original As String() = {"Feri", "Berci", "Laci", "Cili", "Eszti", "Andi", "Kati", "Jani", "Ildi", "Dani"}
    Shared ReadOnly Sorted As String() = {"Andi", "Berci", "Cili", "Dani", "Eszti", "Feri", "Ildi", "Jani", "Kati", "Laci"}

    <Theory>
    <InlineData(GetType(ArraySort.Form1), "ArraySort")>
    <InlineData(GetType(Rendez.Form1), "Rendez")>
    Public Sub RendezButtonFillsBothLabels(FormType As Type, ButtonName As String)
        Using Window = CType(Activator.CreateInstance(FormType), Form)
            Window.Show()
            ' A second click shows the same lists: sorting leaves the original order in place.
            For Click = 1 To 2
                CType(Window.Controls(ButtonName), Button).PerformClick()
                Assert.Equal(String.Join(vbCrLf, {"Eredeti névsor:"}.Concat(Original)), Window.Controls("EredetiKi").Text)
                Assert.Equal(String.Join(vbCrLf, {"Rendezett névsor:"}.Concat(Sorted)), Window.Controls("RendezettKi").Text)
            Next
        End Using
    End Sub

    <Theory>
    <InlineData(GetType(ArraySort.Form1))>
    <InlineData(GetType(Rendez.Form1))>
    Public Sub Module1PrintsOriginalThenSortedList(FormType As Type)
        ' Module1 is the part's other start (StartupObject), in the same assembly as Form1.
        Dim Main = FormType.Assembly.GetType(FormType.Namespace & ".Module1").GetMethod("Main")
        Dim Output As New StringWriter()
        Console.SetIn(New StringReader(""))
        Console.SetOut(Output)
        Main.Invoke(Nothing, Nothing)
        Assert.Equal(Lines({"Eredeti névsor:"}.Concat(Original).Concat({"", "Rendezett névsor:"}).Concat(Sorted).ToArray()), Output.ToString())
    End Sub
End Class
