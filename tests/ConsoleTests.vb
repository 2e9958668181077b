Imports Xunit

''' <summary>
''' Each console part's built exe, run under Mono with its input typed in.
''' </summary>
Public Class ConsoleTests
    ''' <summary>
    ''' Ten names in alphabetical order, which the Bővít tests use as the list that the typed name
    ''' is inserted into.
    ''' </summary>
    Shared ReadOnly Sorted As String() = {"Andi", "Berci", "Cili", "Dani", "Eszti", "Feri", "Ildi", "Jani", "Kati", "Laci"}

    <Fact>
    Public Sub BeolvasListsNamesUntilEmptyLine()
        ' The empty third line ends input, and the names come back in the order typed (Kati before
        ' Andi). EndsWith skips the prompts printed before the list.
        Assert.EndsWith(Lines("Névsor:", "Kati", "Andi"), Run("Beolvas", Lines("Kati", "Andi", "")))
    End Sub

    <Fact>
    Public Sub BeolvasEndsInputAfterTenNames()
        Dim Names = Enumerable.Range(1, 10).Select(Function(I) "Név" & I).ToArray()
        ' The eleventh line only answers the closing ReadLine.
        Dim Output = Run("Beolvas", Lines(Names.Concat({"Tizenegy"}).ToArray()))
        ' Only Név1 to Név10 follow the heading, so input stops after the tenth name without
        ' waiting for an empty line.
        Assert.EndsWith(Lines({"Névsor:"}.Concat(Names).ToArray()), Output)
    End Sub

    <Fact>
    Public Sub NégyzetekPrintsSquaresOfOneToTwenty()
        Dim Squares = Enumerable.Range(1, 20).Select(Function(I) I & " négyzete: " & I * I)
        Assert.Equal(Lines({"Számok négyzete"}.Concat(Squares).ToArray()), Run("Negyzetek", ""))
    End Sub

    <Fact>
    Public Sub PárosPrintsSquaresOfEvenNumbers()
        ' The even number 2I has square 4I², so I=3 gives "6 négyzete: 36".
        Dim Squares = Enumerable.Range(1, 10).Select(Function(I) 2 * I & " négyzete: " & 4 * I * I)
        Assert.Equal(Lines({"Páros számok négyzete"}.Concat(Squares).ToArray()), Run("Paros", ""))
    End Sub

    <Fact>
    Public Sub BinárisFindsNameIgnoringCase()
        ' The "Név: " prompt has no line break, so the answer continues on the same line. Typing
        ' lowercase "kati" still finds Kati.
        Assert.Equal("Név: " & Lines("Kati telefonszáma: 143542"), Run("Binaris", Lines("kati")))
    End Sub

    <Fact>
    Public Sub IndexKeresFindsName()
        Assert.Equal("Név: " & Lines("Feri telefonszáma: 874142"), Run("IndexKeres", Lines("Feri")))
    End Sub

    <Fact>
    Public Sub BináriskeresFindsAccentedNamesInCultureOrder()
        Assert.Equal("Név: " & Lines("Éva telefonszáma: 323987"), Run("Binariskeres", Lines("Éva")))
        Assert.Equal("Név: " & Lines("Őszike telefonszáma: 143542"), Run("Binariskeres", Lines("Őszike")))
    End Sub

    <Fact>
    Public Sub SearchesReportMissingNames()
        ' For Binaris and Binariskeres the missing-name message carries no trailing line break,
        ' while IndexKeres ends its message with one.
        Assert.Equal("Név: Nincs Zoli a listában.", Run("Binaris", Lines("Zoli")))
        ' The empty placeholder at index 0 must not match an empty line.
        Assert.Equal("Név: " & Lines("Nincs  a listában."), Run("IndexKeres", Lines("")))
        Assert.Equal("Név: Nincs Xavér a listában.", Run("Binariskeres", Lines("Xavér")))
    End Sub

    <Fact>
    Public Sub ÖsszegSumsNumbersUntilZero()
        ' 3 + 4.5 + 0 gives 7.5. The closing 0 adds nothing, and under LANG=C.UTF-8 the decimal
        ' separator is a point.
        Assert.EndsWith(Lines("A számok összege: 7.5"), Run("Osszeg", Lines("3", "4.5", "0")))
    End Sub

    <Fact>
    Public Sub BővítInsertsNameInOrder()
        ' Gizi goes after the first six names (Andi to Feri) and before Ildi.
        Dim Expected = Sorted.Take(6).Concat({"Gizi"}).Concat(Sorted.Skip(6))
        Assert.EndsWith(Lines({"Névsor:"}.Concat(Expected).ToArray()), Run("Bovit", Lines("Gizi")))
    End Sub

    <Fact>
    Public Sub BővítPutsNameAfterLaciLast()
        Assert.EndsWith(Lines({"Névsor:"}.Concat(Sorted).Concat({"Zoli"}).ToArray()), Run("Bovit", Lines("Zoli")))
    End Sub

    <Fact>
    Public Sub LottóAsksAgainForGuessOutOfRange()
        ' 91 and 0 are outside 1-90, so the first prompt appears three times before 5 is accepted.
        Dim Output = Run("Lotto", Lines("91", "0", "5", "6", "7", "8", "9"))
        Assert.Contains("1. tipp (1-90): 1. tipp (1-90): 1. tipp (1-90): 2. tipp", Output)
        Assert.EndsWith(Lines("A tippek:", "5", "6", "7", "8", "9"), Output)
    End Sub

    <Fact>
    Public Sub MegszámlálCountsAreaCodeThirty()
        Assert.Equal(Lines("A 30-as körzetek száma: 4"), Run("Megszamlal", ""))
    End Sub

    <Fact>
    Public Sub NévsorKeepsNamesSortedIgnoringCase()
        ' An ordinal comparison would put lowercase "andi" after "Kati", since 'a' comes after 'K'
        ' in code order.
        Assert.EndsWith(Lines("Névsor:", "andi", "Béla", "Kati"), Run("Nevsor", Lines("Kati", "andi", "Béla", "")))
    End Sub

    <Fact>
    Public Sub TelefonkönyvListsNamesWithNumbers()
        Dim Output = Run("Telefonkonyv", Lines("Kati", "123", "Andi", "456", ""))
        ' Each name is paired with the number typed after it, and the list keeps the order the
        ' names were entered.
        Assert.EndsWith(Lines("Név: telefonszám", "Kati: 123", "Andi: 456"), Output)
    End Sub
End Class
