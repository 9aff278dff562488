' Loads a list of character sets from a settings string and lets the user pick a source encoding.
' The Converter object, created in read mode, turns its source string into DestinationString,
' which is written back into the text box. Two toolbar toggles set the Converter's simplified and
' traditional Chinese flags, and holding Ctrl while clicking one converts the box text at once.
' The isChange flag links Paste and Convert: SourceString is reassigned only after a paste, so
' later Convert clicks leave it as it was while changing the encoding or flags.
Imports System.Text
Imports System.IO
Imports Converter.Converter


Public Class frmRead
    Private encodings As New EncodingDataSet.EncodingDataTable
    Private Converter As New Converter(ConvertMode.Read)
    ''' <summary>
    ''' Only Paste sets this, and Convert clears it, so text typed into the box is not handed to the
    ''' converter.
    ''' </summary>
    Private isChange As Boolean = False


    Private Sub frmRead_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The setting holds the encodings table as XML text. The table is cleared first so that
        ' reading it again does not add duplicate rows.
        Dim tr As New StringReader(My.Settings.CharacterSet)
        encodings.Clear()
        encodings.ReadXml(tr)
        encodings.DefaultView.Sort = encodings.Display_NameColumn.ColumnName
        ' Binding to the sorted view lists entries by display name, while SelectedValue gives the
        ' code page that Convert uses.
        tscbSourceEncoding.ComboBox.DataSource = encodings.DefaultView
        tscbSourceEncoding.ComboBox.DisplayMember = encodings.Display_NameColumn.ColumnName
        tscbSourceEncoding.ComboBox.ValueMember = encodings.CodePageColumn.ColumnName
        If My.Settings.DefaultSimplifiedChinese Then
            tsbSimplifiedChinese.CheckState = CheckState.Checked
        End If
        If My.Settings.DefaultTraditionalChinese Then
            tsbTraditionalChinese.CheckState = CheckState.Checked
        End If
    End Sub


    ''' <summary>
    ''' Without Ctrl, clicking one button unchecks the other. With Ctrl, the box text is converted
    ''' at once through the imported helpers, and the flags are left alone.
    ''' </summary>
    Private Sub SimplifiedCharacterOrTraditionalChinese(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSimplifiedChinese.Click, tsbTraditionalChinese.Click
        Dim t As ToolStripButton = CType(sender, ToolStripButton)
        If t.Name = tsbSimplifiedChinese.Name Then
            If My.Computer.Keyboard.CtrlKeyDown Then
                txt.Text = ToSimplifiedChinese(txt.Text)
            Else
                tsbTraditionalChinese.CheckState = CheckState.Unchecked
            End If
        Else
            If My.Computer.Keyboard.CtrlKeyDown Then
                txt.Text = ToTraditionalChinese(txt.Text)
            Else
                tsbSimplifiedChinese.CheckState = CheckState.Unchecked
            End If
        End If
    End Sub


    Private Sub Paste(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbPaste.Click, tsmiPaste.Click
        If My.Computer.Clipboard.ContainsText Then
            txt.Text = My.Computer.Clipboard.GetText
            isChange = True
        End If
    End Sub

    Private Sub Copy(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCopy.Click, tsmiCopy.Click
        Try
            ' SetText rejects empty text, and the empty Catch swallows that and any other
            ' clipboard error.
            My.Computer.Clipboard.Clear()
            My.Computer.Clipboard.SetText(txt.Text)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Save(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tssbSave.ButtonClick
        If sfd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' No encoding is passed, so this uses WriteAllText's default, unlike AdvanceSave.
            ' Passing False overwrites an existing file.
            My.Computer.FileSystem.WriteAllText(sfd.FileName, txt.Text, False)
        End If
    End Sub


    Private Sub AdvanceSave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdvanceSaveToolStripMenuItem.Click

        If dlgAdvanceSave.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The encoding is taken from the dialog's code-page combo before the file dialog
            ' opens.
            Dim destinationEncoding As Encoding = Encoding.GetEncoding(CInt(dlgAdvanceSave.cmbCode.SelectedValue))
            If sfd.ShowDialog = Windows.Forms.DialogResult.OK Then
                My.Computer.FileSystem.WriteAllText(sfd.FileName, txt.Text, False, destinationEncoding)
            End If
        End If
    End Sub
    Private Sub tsbConvert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbConvert.Click
        ' SelectedValue is the bound code page, converted to an Integer for GetEncoding.
        Converter.SourceEncoding = Encoding.GetEncoding(CInt(tscbSourceEncoding.ComboBox.SelectedValue))

        If isChange Then
            Converter.SourceString = txt.Text
            isChange = False
        End If

        If tsbSimplifiedChinese.CheckState = CheckState.Checked Then
            Converter.SimplifiedChinese = True
        Else
            Converter.SimplifiedChinese = False
        End If

        If tsbTraditionalChinese.CheckState = CheckState.Checked Then
            Converter.TraditionalChinese = True
        Else
            Converter.TraditionalChinese = False
        End If
        ' Convert works from the encoding, source string and flags set above, and leaves its
        ' result in DestinationString.
        Converter.Convert()
        txt.Text = Converter.DestinationString
    End Sub


    Private Sub frmRead_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Ctrl+C marks the key handled. Ctrl+V does not, so the key still goes on to its default
        ' handling after Paste replaces the text.
        If e.Control And e.KeyCode = Keys.C Then
            Copy(sender, New EventArgs)
            ' Under Mono the box would then copy its empty selection over the text.
            e.Handled = True
        ElseIf e.Control And e.KeyCode = Keys.V Then
            Paste(sender, New EventArgs)
        End If
    End Sub

    Private Sub ToNarrowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToNarrowToolStripMenuItem.Click
        ' These menu helpers work on the whole box text and do not set isChange.
        txt.Text = ToNarrow(txt.Text)
    End Sub

    Private Sub ToSimplifiedChineseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToSimplifiedChineseToolStripMenuItem.Click
        txt.Text = ToSimplifiedChinese(txt.Text)
    End Sub

    Private Sub ToTraditionalChineseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToTraditionalChineseToolStripMenuItem.Click
        txt.Text = ToTraditionalChinese(txt.Text)
    End Sub

    Private Sub ToWideToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToWideToolStripMenuItem.Click
        txt.Text = ToWide(txt.Text)
    End Sub
End Class
