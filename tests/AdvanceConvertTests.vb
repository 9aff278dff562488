Public Class AdvanceConvertTests

    <Fact>
    Public Sub ConvertsTypedTextAndSavesTheDestinationBytes()
        Dim main = StartMain()
        main.tsbCode.PerformClick()
        Dim code = Forms.frmCode
        code.txtsrc.Text = "漢字"
        code.tscbsrc.ComboBox.SelectedValue = 65001
        code.tscbdst.ComboBox.SelectedValue = 950
        Assert.Equal(65001, CInt(code.tscbsrc.ComboBox.SelectedValue))
        ' Saving before any Convert would find no encoding set.
        Assert.False(code.tssbSave.Enabled)
        code.tsbConvert.PerformClick()
        Assert.True(code.tssbSave.Enabled)
        Dim big5 As Byte() = {&HBA, &H7E, &HA6, &H72}
        ' The right box reads the converted bytes back as the converter's DestinationString does.
        Assert.Equal(New IO.StreamReader(New IO.MemoryStream(big5)).ReadToEnd(), code.txtdst.Text)

        ' Save writes what the window's converter produced.
        Dim converter = CType(GetType(frmCode).GetField("Converter", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(code), Converter)
        Dim path = IO.Path.GetTempFileName()
        converter.Save(path)
        Assert.Equal(big5, IO.File.ReadAllBytes(path))

        ' Simplified Chinese is applied before the text is encoded.
        code.tscbdst.ComboBox.SelectedValue = 65001
        code.tsbSimplifiedChinese.PerformClick()
        code.tsbConvert.PerformClick()
        converter.Save(path)
        Assert.Equal(New Byte() {&HE6, &HB1, &H89, &HE5, &HAD, &H97}, IO.File.ReadAllBytes(path))
        code.Close()
        main.Close()
    End Sub

    <Fact>
    Public Sub ConvertingModeRules()
        Assert.Throws(Of Exception)(Function() New Converter(ConvertMode.File))
        Using c As New Converter(ConvertMode.Converting)
            c.SourceEncoding = Text.Encoding.UTF8
            c.SourceString = "a"
            ' No destination encoding set.
            Assert.Throws(Of Exception)(Sub() c.Convert())
            ' Empty source converts to no bytes at all.
            c.DestinationEncoding = Text.Encoding.Unicode
            c.SourceString = ""
            Dim path = IO.Path.GetTempFileName()
            IO.File.WriteAllText(path, "old")
            c.Save(path)
            Assert.Empty(IO.File.ReadAllBytes(path))
        End Using
        Using c As New Converter(ConvertMode.Read)
            c.SourceString = "a"
            Assert.Throws(Of Exception)(Sub() c.Convert())
        End Using
    End Sub
End Class
