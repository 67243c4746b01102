''' <summary>
''' Checks Module1.StrLeft and StrRight: first or last characters, empty for a blank string, whole
''' string when the count is too long.
''' </summary>
Public Class Module1Tests
    <Fact>
    Public Sub CutsLeftAndRightParts()
        Assert.Equal("33", Module1.StrLeft("3304", 2))
        Assert.Equal("04", Module1.StrRight("3304", 2))
        Assert.Equal("", Module1.StrLeft("  ", 1))
        Assert.Equal("3304", Module1.StrLeft("3304", 9))
        Assert.Equal("3304", Module1.StrRight("3304", 9))
    End Sub
End Class
