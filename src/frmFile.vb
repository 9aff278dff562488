' Shows the first listed text file as a preview, converts it between simplified and traditional
' Chinese with a chosen source encoding, then batch-converts and saves every listed file on a
' BackgroundWorker. The previewed file's Converter is shared state: Convert sets it up, and each
' batch file copies its settings. Calls must go Open, then Convert, then Save or Advance Save,
' because the save commands stay disabled until a Convert succeeds. Each file's result is written
' to its row's second column through progress reports.
Imports System.IO
Imports System.Text
Public Class frmFile

    ''' <summary>
    ''' Filled from the CharacterSet setting, which holds the encoding list as XML; each row pairs a
    ''' display name with a code page.
    ''' </summary>
    Dim Codes As New EncodingDataSet.EncodingDataTable
    Dim Converter As Converter
    ''' <summary>
    ''' True while no preview file has been picked, so the next Open or delete calls NewFile.
    ''' </summary>
    Dim newFirst As Boolean = True

    Private Sub frmFile_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sr As New StringReader(My.Settings.CharacterSet)

        Codes.Clear()
        Codes.ReadXml(sr)

        ' The combo lists display names in order, and its selected value is the code page that
        ' tsbConvert_Click passes to Encoding.GetEncoding.
        Codes.DefaultView.Sort = Codes.Display_NameColumn.ColumnName

        tscbSourceEncoding.ComboBox.DataSource = Codes.DefaultView
        tscbSourceEncoding.ComboBox.DisplayMember = Codes.Display_NameColumn.ColumnName
        tscbSourceEncoding.ComboBox.ValueMember = Codes.CodePageColumn.ColumnName

        If My.Settings.DefaultSimplifiedChinese = True Then
            tsbSimplifiedChinese.CheckState = CheckState.Checked
        End If

        If My.Settings.DefaultTraditionalChinese = True Then
            tsbTraditionalChinese.CheckState = CheckState.Checked
        End If

        ' Saving stays off until a Convert has run, because the batch copies its settings from the
        ' previewed Converter.
        tssbSave.Enabled = False
        AdvanceSaveToolStripMenuItem.Enabled = False
    End Sub

    Private Sub SimplifiedCharacterOrTraditionalChinese(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbSimplifiedChinese.Click, tsbTraditionalChinese.Click
        ' Clearing the other button keeps the two script directions from both being checked after
        ' this click.
        If DirectCast(sender, ToolStripButton).Name = tsbSimplifiedChinese.Name Then
            tsbTraditionalChinese.CheckState = CheckState.Unchecked
        Else
            tsbSimplifiedChinese.CheckState = CheckState.Unchecked
        End If
    End Sub

    Private Sub Save(ByVal sender As Object, ByVal e As System.EventArgs) Handles tssbSave.ButtonClick
        ' Converter is Nothing unless NewFile found an existing first file.
        If Converter Is Nothing Then Return
        tlBar.Enabled = False
        cmslv.Enabled = False

        ' A new DoWorkList has DefaultSave True and no Code, so each file is saved with the
        ' parameterless Save.
        Dim d As New DoWorkList

        For i As Integer = 0 To lvFile.Items.Count - 1
            d.List.Add(lvFile.Items(i).Text)
        Next

        bwConvert.RunWorkerAsync(d)
    End Sub

    Private Sub AdvanceSave(ByVal sender As Object, ByVal e As System.EventArgs) Handles AdvanceSaveToolStripMenuItem.Click
        If Converter Is Nothing Then Return

        If dlgAdvanceSave.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            ' The dialog's selected value is a code page number, and it becomes the encoding every
            ' file is saved in.
            Dim c As Encoding = Encoding.GetEncoding(CInt(dlgAdvanceSave.cmbCode.SelectedValue))

            tlBar.Enabled = False
            cmslv.Enabled = False
            Dim d As New DoWorkList

            For i As Integer = 0 To lvFile.Items.Count - 1
                d.List.Add(lvFile.Items(i).Text)
            Next

            d.Code = c
            d.DefaultSave = False

            bwConvert.RunWorkerAsync(d)
        End If
    End Sub

    Private Sub tsbOpen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbOpen.Click
        If ofd.ShowDialog = Windows.Forms.DialogResult.OK Then
            lvFile.BeginUpdate()
            For Each FileName As String In ofd.FileNames
                Dim lvi As New ListViewItem(FileName)
                ' The second column is the status text that bwConvert_ProgressChanged later
                ' replaces with Done or ERROR.
                lvi.SubItems.Add("UnConvert")
                lvFile.Items.Add(lvi)
            Next
            lvFile.EndUpdate()

            ' Files added after the preview is set do not change it.
            If newFirst = True Then
                NewFile()
            End If
        End If
    End Sub

    Private Sub DeleteAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteAllToolStripMenuItem.Click
        lvFile.Items.Clear()
        Converter = Nothing
        ' Returns the form to its just-loaded state, so the next Open picks a new preview file.
        newFirst = True
        txt.Text = ""
        tssbSave.Enabled = False
        AdvanceSaveToolStripMenuItem.Enabled = False
    End Sub

    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem.Click
        If lvFile.SelectedIndices.Count > 0 Then
            lvFile.BeginUpdate()

            ' If row 0 goes, the preview file changes and must be reloaded.
            If lvFile.SelectedIndices.Contains(0) Then
                newFirst = True
            End If

            For Each index As Integer In lvFile.SelectedIndices
                lvFile.Items(index).Remove()
            Next

            lvFile.EndUpdate()

            If newFirst = True Then
                NewFile()
            End If
        End If
    End Sub

    Private Sub NewFile()
        ' The old preview's Converter goes, so nothing is converted for a file no longer listed.
        Converter = Nothing
        If lvFile.Items.Count > 0 Then
            lvFile.Items(0).Selected = True

            Dim FileName As String = lvFile.SelectedItems(0).Text

            ' If the first file is missing, Converter stays Nothing, so Convert and Save do
            ' nothing, yet newFirst still becomes False.
            If My.Computer.FileSystem.FileExists(FileName) Then
                txt.Text = My.Computer.FileSystem.ReadAllText(FileName)
                Converter = New Converter(FileName)
            End If

            newFirst = False
        Else
            newFirst = True
            txt.Text = ""
        End If

        ' Any earlier conversion belonged to the old preview, so saving waits for a new Convert.
        tssbSave.Enabled = False
        AdvanceSaveToolStripMenuItem.Enabled = False
    End Sub

    Private Sub tsbConvert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbConvert.Click
        If Converter Is Nothing Then Return

        ' The settings are read from the toolbar at click time, so they are the ones the batch
        ' will later copy.
        Converter.SourceEncoding = Encoding.GetEncoding(CInt(tscbSourceEncoding.ComboBox.SelectedValue))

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

        Converter.Convert()
        txt.Text = Converter.DestinationString

        tssbSave.Enabled = True
        AdvanceSaveToolStripMenuItem.Enabled = True
    End Sub

    ''' <summary>
    ''' Carries the file paths to the worker in row order. Code is used only when DefaultSave is
    ''' False.
    ''' </summary>
    Private Class DoWorkList
        Public List As New List(Of String)
        Public Code As Encoding
        Public DefaultSave As Boolean = True
    End Class

    ''' <summary>
    ''' One row's result, handed from the worker thread to ProgressChanged on the UI thread.
    ''' </summary>
    Private Class DoWorkState
        Public index As Integer
        Public state As String
    End Class

    Private Sub bwConvert_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bwConvert.DoWork
        Dim index As Integer = 0
        Dim max As Integer = lvFile.Items.Count - 1
        Dim argument As New DoWorkList

        If e.Argument IsNot Nothing Then
            argument = e.Argument

            For Each FilePath As String In argument.List
                Dim state As New DoWorkState
                ' Paths were added in row order, so the position in the list is also the row
                ' index.
                state.index = index

                If My.Computer.FileSystem.FileExists(FilePath) Then
                    ' A locked or read-only file fails alone: its row says ERROR and the rest go on.
                    Try
                        Dim c As New Converter(FilePath)
                        ' Each file gets its own Converter. The source encoding and the script
                        ' conversion are carried over from the previewed one.
                        c.SourceEncoding = Me.Converter.SourceEncoding
                        c.SimplifiedChinese = Me.Converter.SimplifiedChinese
                        c.TraditionalChinese = Me.Converter.TraditionalChinese
                        c.Convert()

                        If argument.DefaultSave Then
                            c.Save()
                        Else
                            c.Save(argument.Code)
                        End If

                        state.state = "Done"
                    Catch ex As Exception
                        state.state = "ERROR"
                    End Try
                Else
                    state.state = "ERROR"
                End If

                Dim percent As Integer

                ' This guards against dividing by zero when only one file is listed (max 0). With
                ' five files, max is 4, and index 1 gives 1 / 4 * 100 = 25.
                If index >= max Then
                    percent = 100
                Else
                    ' The Double result is rounded on assignment, so index 2 of max 3 gives 66.67,
                    ' stored as 67.
                    percent = index / max * 100
                End If

                bwConvert.ReportProgress(percent, state)

                index += 1
            Next
        End If
    End Sub

    Private Sub bwConvert_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles bwConvert.ProgressChanged
        tspb.Value = e.ProgressPercentage

        Dim state As DoWorkState = DirectCast(e.UserState, DoWorkState)
        ' The context menu is disabled with tlBar during a run, so the rows keep their places.
        If state.index >= 0 AndAlso state.index < lvFile.Items.Count Then
            lvFile.Items(state.index).SubItems(1).Text = state.state
        End If
    End Sub

    Private Sub bwConvert_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bwConvert.RunWorkerCompleted
        ' Set here as well, because an empty list never reports progress.
        tspb.Value = 100

        tlBar.Enabled = True
        cmslv.Enabled = True
        ' Saving needs another Convert before it can run again.
        tssbSave.Enabled = False
        AdvanceSaveToolStripMenuItem.Enabled = False
    End Sub


End Class
