Imports Xunit

Public Class UtilsTests

    <Fact>
    Public Sub GetTagContentReturnsTheTextBetweenTheTags()
        Assert.Equal("xyz", Utils.GetTagContent("<b>xyz</b>", "<b>", "</b>"))
        ' Spaces around the content are expected to be trimmed: " abc " between the tags gives
        ' abc.
        Assert.Equal("abc", Utils.GetTagContent("head <i> abc </i> tail", "<i>", "</i>"))
    End Sub

    <Fact>
    Public Sub GetTagContentWithoutTheEndTagReturnsEmpty()
        Assert.Equal("", Utils.GetTagContent("<b>xyz", "<b>", "</b>"))
    End Sub

    <Fact>
    Public Sub GetTagContentWithTheSameBeginAndEndTagReturnsTheTextBetweenThem()
        ' With equal begin and end tags, the first quote must open the content and the second must
        ' close it.
        Assert.Equal("abc", Utils.GetTagContent("say 'abc' now", "'", "'"))
    End Sub

End Class
