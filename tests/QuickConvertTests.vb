''' <summary>
''' Exercises the read window and the advanced save dialog. Pasted text is kept as the source and
''' decoded again under each chosen code page. Clipboard keys and the context menu switch text
''' between full and half width and between the two Chinese scripts. The save dialog lists six
''' encodings in name order. Keys go through the form's protected OnKeyDown rather than a real
''' keyboard.
''' </summary>
Public Class QuickConvertTests

    <Fact>
    Public Sub PastedTextIsReadAgainInTheChosenEncoding()
        Dim main = StartMain()
        main.tsbRead.PerformClick()
        Dim read = Forms.frmRead
        Dim big5 = Text.Encoding.GetEncoding(950)
        ' What a Big5 text looks like after being decoded with the ANSI code page.
        Dim garbled = Text.Encoding.Default.GetString(big5.GetBytes("瓣禳"))
        My.Computer.Clipboard.SetText(garbled)
        read.tsbPaste.PerformClick()
        Assert.Equal(garbled, read.txt.Text)

        read.tscbSourceEncoding.ComboBox.SelectedValue = 950
        read.tsbConvert.PerformClick()
        Assert.Equal("瓣禳", read.txt.Text)

        ' Converting again starts from the pasted text, not from the result shown.
        read.tscbSourceEncoding.ComboBox.SelectedValue = Text.Encoding.Default.CodePage
        ' Decoding the kept paste under the ANSI page returns exactly the garbled text, not a
        ' decode of the 瓣禳 now shown.
        read.tsbConvert.PerformClick()
        Assert.Equal(garbled, read.txt.Text)

        ' Copy puts the text currently shown on the clipboard.
        read.tsbCopy.PerformClick()
        Assert.Equal(garbled, My.Computer.Clipboard.GetText())
        read.Close()
        main.Close()
    End Sub

    <Fact>
    Public Sub KeysAndContextMenuConvertWidthAndScript()
        Dim main = StartMain()
        main.tsmiQC.PerformClick()
        Dim read = Forms.frmRead
        My.Computer.Clipboard.SetText("ＡＢＣ１２３")
        PressKeys(read, Keys.Control Or Keys.V)
        Assert.Equal("ＡＢＣ１２３", read.txt.Text)
        ' Full-width ＡＢＣ１２３ becomes ABC123 and then back again, so both width conversions
        ' round-trip on letters and digits.
        read.ToNarrowToolStripMenuItem.PerformClick()
        Assert.Equal("ABC123", read.txt.Text)
        read.ToWideToolStripMenuItem.PerformClick()
        Assert.Equal("ＡＢＣ１２３", read.txt.Text)
        read.txt.Text = "漢語"
        read.ToSimplifiedChineseToolStripMenuItem.PerformClick()
        Assert.Equal("汉语", read.txt.Text)
        read.ToTraditionalChineseToolStripMenuItem.PerformClick()
        Assert.Equal("漢語", read.txt.Text)
        PressKeys(read, Keys.Control Or Keys.C)
        Assert.Equal("漢語", My.Computer.Clipboard.GetText())
        read.Close()
        main.Close()
    End Sub

    <Fact>
    Public Sub AdvanceSaveOffersSixEncodingsSortedByName()
        Dim dialog As New dlgAdvanceSave
        dialog.Show()
        Dim names = dialog.cmbCode.Items.Cast(Of Data.DataRowView)().Select(Function(r) CStr(r("Display Name"))).ToList()
        Assert.Equal(6, names.Count)
        ' Comparing with a culture-sorted copy checks the order without fixing the display names,
        ' which depend on the system culture.
        Assert.Equal(names.OrderBy(Function(n) n, StringComparer.CurrentCulture).ToList(), names)
        Assert.Contains(Text.Encoding.UTF32.CodePage, dialog.cmbCode.Items.Cast(Of Data.DataRowView)().Select(Function(r) CInt(r("CodePage"))))
        dialog.Close()
    End Sub

    ''' <summary>Raises the form's KeyDown, as a key pressed in the window does.</summary>
    Private Sub PressKeys(ByVal form As Form, ByVal keys As Keys)
        ' OnKeyDown is protected on Control, so it is invoked by reflection to raise KeyDown on
        ' the form itself.
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form, {New KeyEventArgs(keys)})
    End Sub
End Class
