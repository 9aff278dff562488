''' <summary>
''' Drives the options dialog. OK must store the edited character sets and the simplified-Chinese
''' default, and a read window opened afterwards must offer those code pages and start with
''' simplified checked. Cancel must leave the stored sets unchanged.
''' </summary>
Public Class OptionTests

    <Fact>
    Public Sub OkStoresTheChosenCharacterSetsAndDefaults()
        Dim main = StartMain()
        Dim stored = Settings.CharacterSet
        Dim options = Forms.dlgOption
        options.Show()
        ' 932 is already stored, so it is left out of the available list, whose items carry the
        ' code page as value and the encoding name as text.
        Assert.DoesNotContain(932, options.lstAvailable.Items.Cast(Of Data.DataRowView)().Select(Function(r) CInt(r("CodePage"))))
        options.lstAvailable.SelectedValue = 936
        Assert.Equal(Text.Encoding.GetEncoding(936).EncodingName, options.lstAvailable.Text)
        options.btnAdd.PerformClick()
        options.lstAA.SelectedValue = 932
        ' Adding 936 and removing 932 from 932, 950, 65001 gives 950, 65001, 936: additions go to
        ' the end of the stored order.
        options.btnDel.PerformClick()
        options.chkSC.Checked = True
        options.OK_Button.PerformClick()
        Try
            Assert.Equal(New List(Of Integer) From {950, 65001, 936}, CodePages(Settings.CharacterSet))
            main.tsbRead.PerformClick()
            Dim read = Forms.frmRead
            Dim offered = read.tscbSourceEncoding.ComboBox.Items.Cast(Of Data.DataRowView)().Select(Function(r) CInt(r("CodePage")))
            ' Only the set of offered code pages is compared, sorted first, since the combo's own
            ' order is not what is checked here.
            Assert.Equal({936, 950, 65001}, offered.OrderBy(Function(c) c))
            Assert.True(read.tsbSimplifiedChinese.Checked)
            Assert.False(read.tsbTraditionalChinese.Checked)
            read.Close()

            ' Cancel keeps what is stored.
            options = Forms.dlgOption
            options.Show()
            options.lstAvailable.SelectedValue = 932
            options.btnAdd.PerformClick()
            options.Cancel_Button.PerformClick()
            Assert.Equal(New List(Of Integer) From {950, 65001, 936}, CodePages(Settings.CharacterSet))
        Finally
            ' The original sets and default are written back, so the dialog's changes do not reach
            ' other tests, which run one at a time.
            Settings.CharacterSet = stored
            Settings.DefaultSimplifiedChinese = False
            Settings.Save()
            main.Close()
        End Try
    End Sub
End Class
