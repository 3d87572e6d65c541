Imports Xunit

Public Class ValidationTests

    <Fact>
    Public Sub GetParamReturnsTheFirstMatchAndEmptyWithoutOne()
        Dim V As New Validation()
        ' Two "Fund" entries with different values check that the first one wins, and the absent
        ' "Broker" must give an empty string.
        V.SetParamArray(New ValidationParam() {New ValidationParam("Fund", "F1"), New ValidationParam("Stock", "S1"), New ValidationParam("Fund", "F2")})
        Assert.Equal("F1", V.GetParam("Fund"))
        Assert.Equal("S1", V.GetParam("Stock"))
        Assert.Equal("", V.GetParam("Broker"))
    End Sub

End Class
