Imports FendarenCommonLib
Imports Xunit

Public Class ClassCommonLibTests

    <Fact>
    Public Sub GetParamCountsPartsFromOne()
        ' Parts are counted from 1. "USD/MYR" split on "/" gives USD as part 1 and MYR as part 2,
        ' and "*" works as a separator the same way.
        Assert.Equal("USD", ClassCommonLib.GetParam("USD/MYR", "/", 1))
        Assert.Equal("MYR", ClassCommonLib.GetParam("USD/MYR", "/", 2))
        Assert.Equal("CP1", ClassCommonLib.GetParam("FWD*USD*MYR*CP1", "*", 4))
    End Sub

    <Fact>
    Public Sub GetParamIndexZeroGivesTheFirstPart()
        ' Index 0 gives the same part as index 1. The space before the dash is kept, so the part
        ' comes back untrimmed.
        Assert.Equal("Error ", ClassCommonLib.GetParam("Error - Fail to Generate Unit Pricing : x", "-", 0))
    End Sub

    <Fact>
    Public Sub GetParamPastThePartsOrOnEmptyTextIsEmpty()
        ' Asking for part 3 of a two-part text, or for any part of an empty text, gives an empty
        ' string.
        Assert.Equal("", ClassCommonLib.GetParam("USD/MYR", "/", 3))
        Assert.Equal("", ClassCommonLib.GetParam("", "/", 1))
        Assert.Equal("", ClassCommonLib.GetParam("", "/", 2))
    End Sub

    <Fact>
    Public Sub GetParamCntCountsTheLinesGetParamReads()
        ' With vbCrLf as the separator, each line is one part. Here that means 2 parts, part 2 is
        ' the whole second line, and empty text counts 0 parts.
        Dim sMesg As String = "Successful - A" & vbCrLf & "Error - B"
        Assert.Equal(2, ClassCommonLib.GetParamCnt(sMesg, vbCrLf))
        Assert.Equal("Error - B", ClassCommonLib.GetParam(sMesg, vbCrLf, 2))
        Assert.Equal(0, ClassCommonLib.GetParamCnt("", vbCrLf))
    End Sub

    <Fact>
    Public Sub ConvertStrToDateReadsDayMonthNameYear()
        Dim PrevCulture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Try
            ' Under a German culture the text must still read as 1 January 3000. The Finally puts
            ' the previous culture back for whatever runs next on this thread.
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
            Assert.Equal(New Date(3000, 1, 1), ClassCommonLib.ConvertStrToDate("1-jan-3000"))
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = PrevCulture
        End Try
    End Sub

End Class
