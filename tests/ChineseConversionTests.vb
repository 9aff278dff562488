Public Class ChineseConversionTests

    <Fact>
    Public Sub ConvertsBetweenTraditionalAndSimplified()
        Assert.Equal("汉语头发", Converter.ToSimplifiedChinese("漢語頭髮"))
        Assert.Equal("漢語頭髮", Converter.ToTraditionalChinese("汉语头发"))
        Assert.Equal(String.Empty, Converter.ToSimplifiedChinese(""))
        Assert.Equal(String.Empty, Converter.ToTraditionalChinese(Nothing))
    End Sub

    <Fact>
    Public Sub ReadModeAppliesTheScriptAfterDecoding()
        Using c As New Converter(ConvertMode.Read)
            ' The ANSI code page read as itself leaves the text as it is, so only the script changes.
            c.SourceEncoding = Text.Encoding.Default
            c.SourceString = "漢語"
            c.SimplifiedChinese = True
            c.Convert()
            Assert.Equal("汉语", c.DestinationString)
            ' Choosing one direction clears the other.
            c.TraditionalChinese = True
            Assert.False(c.SimplifiedChinese)
            c.SourceString = "汉语"
            Assert.Equal("漢語", c.DestinationString)
        End Using
    End Sub
End Class
