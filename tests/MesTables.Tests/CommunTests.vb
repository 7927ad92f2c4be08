''' <summary>
''' Checks the shared helpers in Commun and the shuffler Melangeur by their outcomes: formatted
''' durations, the spread of bounded random draws, shuffles that lose no item, and random
''' comparisons and list shuffles that reach every result. The random tests count what many draws
''' produce instead of fixing a sequence, so they hold for any seed.
''' </summary>
Public Class CommunTests

    <Fact>
    Public Sub ConvertMilliSecondeToString_GivesEachUnitDownToMilliseconds()
        Assert.Equal("500ms", Commun.ConvertMilliSecondeToString(500))
        ' 1500 ms gives "1s" and 90500 gives "1min 30s": the leftover milliseconds are shown only
        ' when the value is under a second.
        Assert.Equal("1s", Commun.ConvertMilliSecondeToString(1500))
        Assert.Equal("1min 30s", Commun.ConvertMilliSecondeToString(90500))
        Assert.Equal("1h 2min 3s", Commun.ConvertMilliSecondeToString(3723000))
        ' 90061000 = 86400000 + 3600000 + 60000 + 1000, so one day ("j"), one hour, one minute and
        ' one second.
        Assert.Equal("1j 1h 1min 1s", Commun.ConvertMilliSecondeToString(90061000))
        ' Throws(Of Exception) needs the exact type Exception, so the failure on NaN must come out
        ' as a plain Exception carrying this French message.
        Dim wrapped As Exception = Assert.Throws(Of Exception)(Sub() Commun.ConvertMilliSecondeToString(Double.NaN))
        Assert.Equal("Erreur la conversion jj:hh:mm:ss", wrapped.Message)
    End Sub

    <Fact>
    Public Sub RandomInt32Between_DrawsEachNumberOfItsBoundsEvenly()
        Dim drawn = Enumerable.Range(1, 2000).Select(Function(i) Commun.RandomInt32Between(2, 5)).
            GroupBy(Function(n) n).OrderBy(Function(g) g.Key).ToArray()
        ' The keys are exactly 2 to 5: both bounds are included and nothing outside them is drawn.
        Assert.Equal({2, 3, 4, 5}, drawn.Select(Function(g) g.Key))
        ' About 500 each: the bounds come out as often as the numbers between them.
        Assert.All(drawn, Sub(g) Assert.InRange(g.Count(), 400, 600))
    End Sub

    <Fact>
    Public Sub RandomizeList_And_FisherYates_KeepEveryItem()
        Dim pairs As New List(Of Integer())
        For table As Integer = 2 To 3
            For multiplier As Integer = 0 To 10
                pairs.Add({table, multiplier})
            Next
        Next
        ' The 22 pairs are compared as sorted "table x multiplier" strings, so the check ignores
        ' the new order but catches a lost or doubled pair.
        Dim expected As String() = pairs.Select(Function(p) p(0) & "x" & p(1)).OrderBy(Function(p) p).ToArray()
        Commun.RandomizeList(pairs)
        Assert.Equal(expected, pairs.Select(Function(p) p(0) & "x" & p(1)).OrderBy(Function(p) p).ToArray())

        Dim numbers As Integer() = Enumerable.Range(0, 20).ToArray()
        Call New Melangeur().FisherYates(numbers)
        Assert.Equal(Enumerable.Range(0, 20), numbers.OrderBy(Function(n) n))
    End Sub

    <Fact>
    Public Sub Melangeur_CompareAndRandomList_GiveEveryOutcome()
        Dim comparer As New Melangeur()
        Dim answers As New HashSet(Of Integer)
        Dim orders As New HashSet(Of String)
        For i As Integer = 1 To 200
            answers.Add(comparer.Compare(1, 2))
            Dim pair As New List(Of Object()) From {({"a"}), ({"b"})}
            Melangeur.RandomList(pair)
            orders.Add(pair(0)(0) & pair(1)(0))
        Next
        ' Compare(1, 2) also giving 0 and 1 shows that its answer is random and does not follow
        ' the order of its arguments; 200 rounds make a missed outcome very unlikely.
        Assert.Equal({-1, 0, 1}, answers.OrderBy(Function(n) n))
        Assert.Equal({"ab", "ba"}, orders.OrderBy(Function(o) o))
    End Sub
End Class
