' Converts the text in txtsrc from one chosen character encoding to another through a single
' shared Converter, optionally applying the simplified or traditional Chinese option. On load, the
' encoding list is read as XML from the CharacterSet setting and bound, sorted by display name, to
' both combo boxes. Typing or pasting sets a dirty flag, so the Convert button hands the text to
' the converter only when it has changed. Save stays disabled until a conversion has run, then
' passes the chosen file name to Converter.Save.
Imports System.IO
Imports System.Text

Public Class frmCode
    Private srcEncodings As New EncodingDataSet.EncodingDataTable
    Private dstEncodings As New EncodingDataSet.EncodingDataTable
    ''' <summary>
    ''' True when txtsrc holds text not yet given to Converter; paste and TextChanged set it, and
    ''' tsbConvert_Click clears it.
    ''' </summary>
    Private isChange As Boolean = False

    Private Converter As New Converter(ConvertMode.Converting)

    Private Sub frmCode_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim reader As New StringReader(My.Settings.CharacterSet)

        With srcEncodings
            .Clear()
            .ReadXml(reader)
            .DefaultView.Sort = .Display_NameColumn.ColumnName
        End With


        With tscbsrc.ComboBox
            .DataSource = srcEncodings.DefaultView
            .DisplayMember = srcEncodings.Display_NameColumn.ColumnName
            .ValueMember = srcEncodings.CodePageColumn.ColumnName
        End With

        dstEncodings.Clear()
        ' A separate copy gives the destination box its own DefaultView, so its selection and sort
        ' position do not follow the source box.
        dstEncodings = CType(srcEncodings.Copy(), EncodingDataSet.EncodingDataTable)
        dstEncodings.DefaultView.Sort = srcEncodings.Display_NameColumn.ColumnName

        With tscbdst.ComboBox
            .DataSource = dstEncodings.DefaultView
            .DisplayMember = dstEncodings.Display_NameColumn.ColumnName
            .ValueMember = dstEncodings.CodePageColumn.ColumnName
        End With

        ' The converter has no encodings until the first Convert, so saving waits for it.
        tssbSave.Enabled = False
    End Sub

    ''' <summary>
    ''' Keeps the two buttons from both being checked by unchecking the other one; the clicked
    ''' button's own state is left alone, so both can end up unchecked.
    ''' </summary>
    Private Sub SimplifiedCharacterOrTraditionalChinese(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbSimplifiedChinese.Click, tsbTraditionalChinese.Click
        With CType(sender, ToolStripButton)
            If .Name = tsbSimplifiedChinese.Name Then
                tsbTraditionalChinese.CheckState = CheckState.Unchecked
            Else
                tsbSimplifiedChinese.CheckState = CheckState.Unchecked
            End If
        End With
    End Sub

    Private Sub Paste(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbPaste.Click, tsmiPaste.Click
        If My.Computer.Clipboard.ContainsText Then
            txtsrc.Text = My.Computer.Clipboard.GetText()
            isChange = True
        End If
    End Sub

    Private Sub Save(ByVal sender As Object, ByVal e As System.EventArgs) Handles tssbSave.Click
        If sfd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Converter.Save(sfd.FileName)
        End If
    End Sub

    Private Sub tsbConvert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbConvert.Click
        ' SelectedValue comes from the CodePage column set as ValueMember at load, so CInt gives
        ' the code page number for GetEncoding.
        Dim srcEncoding As System.Text.Encoding = System.Text.Encoding.GetEncoding(CInt(tscbsrc.ComboBox.SelectedValue))
        Dim dstEncoding As System.Text.Encoding = System.Text.Encoding.GetEncoding(CInt(tscbdst.ComboBox.SelectedValue))

        Converter.SourceEncoding = srcEncoding
        Converter.DestinationEncoding = dstEncoding
        Converter.SimplifiedChinese = (tsbSimplifiedChinese.CheckState = CheckState.Checked)
        Converter.TraditionalChinese = (tsbTraditionalChinese.CheckState = CheckState.Checked)

        ' When the text is unchanged, the converter keeps its previous SourceString, so converting
        ' again with other encodings reuses it.
        If isChange Then
            Converter.SourceString = txtsrc.Text
            isChange = False
        End If

        Converter.Convert()

        txtdst.Text = Converter.DestinationString
        tssbSave.Enabled = True
    End Sub

    Private Sub txtsrc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtsrc.TextChanged
        isChange = True
    End Sub
End Class
