''' <summary>
''' Encoding escapes spaces as %20, or as + on request, and also escapes hyphens, dots and tabs.
''' Decoding reads %XX and +, and empty input encodes to Nothing.
''' </summary>
Public Class URLCoderTests

    <Fact>
    Public Sub EncodesAndDecodes()
        Assert.Equal("a%20b", URLEncode("a b"))
        Assert.Equal("a+b", URLEncode("a b", True))
        Assert.Equal("x%2Dy%2E%09z", URLEncode("x-y." & vbTab & "z"))
        Assert.Equal("A b", URLDecode("%41+b"))
    End Sub

    <Fact>
    Public Sub EncodesEmptyAsNothingAndDecodesATrailingPercent()
        Assert.Null(URLEncode(""))
        Assert.StartsWith("ab", URLDecode("ab%"))
    End Sub

End Class
