Imports MembertUp
Imports Xunit

Public Class Module1Tests
    <Fact>
    Public Sub StrLeftCutsLongAndBlankText()
        Assert.Equal("jpg", StrLeft("jpg.abc", 3))
        ' Oversized counts return all text.
        Assert.Equal("jpg.abc", StrLeft("jpg.abc", 10))
        ' Whitespace-only input makes StrLeft return an empty string, not spaces.
        Assert.Equal("", StrLeft("   ", 2))
    End Sub

    <Fact>
    Public Sub StrRightCutsLongAndBlankText()
        Assert.Equal("abc", StrRight("jpg.abc", 3))
        Assert.Equal("jpg.abc", StrRight("jpg.abc", 10))
        ' StrRight, unlike StrLeft, keeps blank input, returning two spaces.
        Assert.Equal("  ", StrRight("   ", 2))
    End Sub
End Class
