''' <summary>
''' Lets the user choose which text encodings are kept in a saved list and set two Chinese default
''' check boxes. On load, every encoding the runtime reports fills the available table, the saved
''' list is parsed from the XML string in the CharacterSet setting, and each saved code page is
''' removed from the available table. Add and Delete move a row between the two tables, looked up by
''' code page. OK writes the saved table back as XML along with the check boxes; Reset restores
''' default settings and ends the program.
''' </summary>
Public Class dlgOption

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        My.Settings.DefaultSimplifiedChinese = Me.chkSC.Checked
        My.Settings.DefaultTraditionalChinese = Me.chkTC.Checked

        ' The rows are copied into a standalone typed table so the XML holds just this table's
        ' rows.
        Dim t As New EncodingDataSet.EncodingDataTable
        For Each row As EncodingDataSet.EncodingRow In AAEncodingDS.Encoding.Rows
            t.AddEncodingRow(row.Name, row.Display_Name, row.CodePage)
        Next
        Dim sw As New System.IO.StringWriter
        ' IgnoreSchema writes data only; the load handler reads it back into the same typed table,
        ' which supplies the columns.
        t.WriteXml(sw, XmlWriteMode.IgnoreSchema)
        My.Settings.CharacterSet = sw.ToString
        My.Settings.Save()
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click

        My.Settings.Reset()
        My.Settings.Save()
        MsgBox("Please Reload Application")
        Application.Exit()
        ' Under Mono, Application.Exit called from a dialog leaves the main message loop running.
        End

    End Sub

    Private Sub dlgOption_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Me.SupportEncodingDS.Clear()
        Me.AAEncodingDS.Clear()

        Dim ei As System.Text.EncodingInfo

        ' One row per encoding, with its name, display name and code page.
        For Each ei In System.Text.Encoding.GetEncodings
            SupportEncodingDS.Encoding.AddEncodingRow(ei.Name, ei.GetEncoding().EncodingName, ei.CodePage)
        Next

        Dim sr As New System.IO.StringReader(My.Settings.CharacterSet)
        Dim t As New EncodingDataSet.EncodingDataTable
        t.ReadXml(sr)

        For Each row As EncodingDataSet.EncodingRow In t.Rows
            AAEncodingDS.Encoding.AddEncodingRow(row.Name, row.Display_Name, row.CodePage)

            Dim tmpRow As EncodingDataSet.EncodingRow
            ' Taking saved code pages out of the available table keeps each code page in one list
            ' at a time.
            tmpRow = SupportEncodingDS.Encoding.FindByCodePage(row.CodePage)
            If tmpRow IsNot Nothing Then
                SupportEncodingDS.Encoding.RemoveEncodingRow(tmpRow)
            End If
        Next

        Me.chkSC.Checked = My.Settings.DefaultSimplifiedChinese
        Me.chkTC.Checked = My.Settings.DefaultTraditionalChinese

        Me.lstAvailable.SelectedIndex = 0
        ' lstAA is checked first because the saved list may be empty.
        If Me.lstAA.Items.Count > 0 Then
            Me.lstAA.SelectedIndex = 0
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        If Me.lstAvailable.SelectedIndex >= 0 Then
            ' SelectedValue holds the code page, which FindByCodePage uses to locate the row.
            Dim cp As Integer = CInt(Me.lstAvailable.SelectedValue)
            Dim row As EncodingDataSet.EncodingRow = Me.SupportEncodingDS.Encoding.FindByCodePage(cp)
            Me.AAEncodingDS.Encoding.AddEncodingRow(row.Name, row.Display_Name, row.CodePage)
            ' Deleting the source row after copying it means the encoding moves rather than
            ' appears in both lists.
            row.Delete()
        End If

    End Sub

    Private Sub btnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDel.Click

        If Me.lstAA.SelectedIndex >= 0 Then
            Dim cp As Integer = CInt(Me.lstAA.SelectedValue)
            Dim row As EncodingDataSet.EncodingRow = Me.AAEncodingDS.Encoding.FindByCodePage(cp)
            ' Mirrors the Add handler, returning the encoding to the available table.
            Me.SupportEncodingDS.Encoding.AddEncodingRow(row.Name, row.Display_Name, row.CodePage)
            row.Delete()
        End If

    End Sub
End Class
