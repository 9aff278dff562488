' Shows a modal dialog that offers a choice of text encodings and reports OK or Cancel through
' DialogResult. On load it fills a typed table with six framework encodings, sorts them by display
' name and binds the combo box, so each entry shows that name and carries its code page as the
' value.
Imports System.Windows.Forms
Imports System.Text

Public Class dlgAdvanceSave
    ''' <summary>
    ''' Backing table for cmbCode, kept for the dialog's lifetime so the bound view stays valid.
    ''' </summary>
    Private encode As New EncodingDataSet.EncodingDataTable
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub dlgAdvanceSave_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Clearing first keeps the list from doubling if the same dialog instance loads again.
        encode.Clear()
        encode.AddEncodingRow(System.Text.Encoding.ASCII.BodyName, System.Text.Encoding.ASCII.EncodingName, System.Text.Encoding.ASCII.CodePage)
        encode.AddEncodingRow(System.Text.Encoding.Default.BodyName, System.Text.Encoding.Default.EncodingName, System.Text.Encoding.Default.CodePage)
        encode.AddEncodingRow(System.Text.Encoding.BigEndianUnicode.BodyName, System.Text.Encoding.BigEndianUnicode.EncodingName, System.Text.Encoding.BigEndianUnicode.CodePage)
        encode.AddEncodingRow(System.Text.Encoding.Unicode.BodyName, System.Text.Encoding.Unicode.EncodingName, System.Text.Encoding.Unicode.CodePage)
        encode.AddEncodingRow(System.Text.Encoding.UTF32.BodyName, System.Text.Encoding.UTF32.EncodingName, System.Text.Encoding.UTF32.CodePage)
        encode.AddEncodingRow(System.Text.Encoding.UTF7.BodyName, System.Text.Encoding.UTF7.EncodingName, System.Text.Encoding.UTF7.CodePage)
        encode.DefaultView.Sort = encode.Display_NameColumn.ColumnName
        cmbCode.DataSource = encode.DefaultView
        cmbCode.DisplayMember = encode.Display_NameColumn.ColumnName
        ' SelectedValue then gives a code page number that Encoding.GetEncoding can turn back into
        ' an encoding.
        cmbCode.ValueMember = encode.CodePageColumn.ColumnName
    End Sub
End Class
