Public Class CommunTests

    <Fact>
    Public Sub ConvertMilliSecondeToString_GivesEachUnitDownToMilliseconds()
        Assert.Equal("500ms", Commun.ConvertMilliSecondeToString(500))
        Assert.Equal("1s", Commun.ConvertMilliSecondeToString(1500))
        Assert.Equal("1min 30s", Commun.ConvertMilliSecondeToString(90500))
        Assert.Equal("1h 2min 3s", Commun.ConvertMilliSecondeToString(3723000))
        Assert.Equal("1j 1h 1min 1s", Commun.ConvertMilliSecondeToString(90061000))
        Dim wrapped As Exception = Assert.Throws(Of Exception)(Sub() Commun.ConvertMilliSecondeToString(Double.NaN))
        Assert.Equal("Erreur la conversion jj:hh:mm:ss", wrapped.Message)
    End Sub

    <Fact>
    Public Sub RandomInt32Between_StaysWithinItsBounds_AndReachesBoth()
        Dim drawn As New HashSet(Of Integer)
        For i As Integer = 1 To 2000
            drawn.Add(Commun.RandomInt32Between(2, 5))
        Next
        Assert.Equal({2, 3, 4, 5}, drawn.OrderBy(Function(n) n).ToArray())
    End Sub

    <Fact>
    Public Sub RandomizeList_And_FisherYates_KeepEveryItem()
        Dim pairs As New List(Of Integer())
        For table As Integer = 2 To 3
            For multiplier As Integer = 0 To 10
                pairs.Add({table, multiplier})
            Next
        Next
        Dim expected As String() = pairs.Select(Function(p) p(0) & "x" & p(1)).OrderBy(Function(p) p).ToArray()
        Commun.RandomizeList(pairs)
        Assert.Equal(expected, pairs.Select(Function(p) p(0) & "x" & p(1)).OrderBy(Function(p) p).ToArray())

        Dim numbers As Integer() = Enumerable.Range(0, 20).ToArray()
        Call New Melangeur().FisherYates(numbers)
        Assert.Equal(Enumerable.Range(0, 20), numbers.OrderBy(Function(n) n))
    End Sub
End Class
