'Elke regel van Getal met zijn randgevallen.
Public Class GetalTests

    ''' <summary>
    ''' Keeps the inputs for which regel holds on a new Getal, in their given order, joined with
    ''' commas.
    ''' </summary>
    Private Shared Function Waar(ByVal regel As Func(Of Getal, Boolean), ParamArray getallen As Integer()) As String
        Return String.Join(",", getallen.Where(Function(g) regel(New Getal(g))))
    End Function

    <Fact>
    Public Sub IsEven()
        Assert.Equal("-4,0,2,28", Waar(Function(g) g.isEven, -4, -3, 0, 1, 2, 7, 28))
    End Sub

    <Fact>
    Public Sub IsPriemGetal()
        ' 2147483647 is Integer.MaxValue, and the loop tests deler <= waarde \ deler, so deler *
        ' deler is never computed and cannot overflow.
        Assert.Equal("2,3,7,97,2147483647", Waar(Function(g) g.isPriemGetal, -7, 0, 1, 2, 3, 4, 7, 9, 91, 97, 2147483647))
    End Sub

    <Fact>
    Public Sub IsPerfectGetal()
        Assert.Equal("6,28,496,8128", Waar(Function(g) g.isPerfectGetal, -6, 0, 1, 2, 6, 7, 12, 28, 29, 496, 8128, 8129))
    End Sub

    <Fact>
    Public Sub IsGeluksGetal()
        ' 999987 passes while 999983 does not, and 2 and 100 fail before any sieving because they
        ' are even.
        Assert.Equal("1,3,7,9,13,21,49,51,999987",
                     Waar(Function(g) g.isGeluksGetal, -7, 0, 1, 2, 3, 5, 7, 9, 11, 13, 21, 27, 49, 51, 97, 100, 999983, 999987))
    End Sub

End Class
