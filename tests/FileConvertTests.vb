Imports System.IO
Imports System.Reflection
Imports System.Text

Public Class FileConvertTests
    ''' <summary>
    ''' Code page 950 (Big5) is shared by the helper and the assertions, so the files written here
    ''' and the bytes compared later use the same mapping.
    ''' </summary>
    Private ReadOnly big5 As Encoding = Encoding.GetEncoding(950)

    ''' <summary>
    ''' Writes the content as Big5 bytes to folder\name and returns the full path. The files are not
    ''' UTF-8, so saving them as UTF-8 visibly changes their bytes.
    ''' </summary>
    Private Function Big5File(ByVal folder As String, ByVal name As String, ByVal content As String) As String
        Dim path = IO.Path.Combine(folder, name)
        File.WriteAllBytes(path, big5.GetBytes(content))
        Return path
    End Function

    ''' <summary>Adds the files to the list and previews the first, as Open does after its dialog.</summary>
    Private Function OpenFiles(ByVal ParamArray paths As String()) As frmFile
        Dim main = StartMain()
        main.tsbFile.PerformClick()
        Dim form = Forms.frmFile
        For Each path In paths
            ' Each row holds the path in column 0 and the status UnConvert in column 1. The save
            ' assertions later read column 1, expecting Done or ERROR.
            form.lvFile.Items.Add(New ListViewItem({path, "UnConvert"}))
        Next
        ' NewFile is private, so it is invoked by reflection. The preview it shows of the first
        ' row is what the later checks on form.txt read.
        GetType(frmFile).GetMethod("NewFile", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, Nothing)
        Return form
    End Function

    <Fact>
    Public Sub SavesEachFileAsUtf8AndKeepsTheOriginalAsBak()
        ' A new folder with a random name keeps these files and their .bak copies apart from other
        ' runs.
        Dim folder = Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        Dim a = Big5File(folder, "a.txt", "漢語頭髮")
        Dim locked = Big5File(folder, "locked.txt", "鎖")
        Dim b = Big5File(folder, "b.txt", "第二個")
        Dim gone = Big5File(folder, "gone.txt", "字")
        Dim form = OpenFiles(a, locked, b, gone)
        ' A file held open elsewhere fails alone: its row says ERROR and the files after it are saved.
        Dim lock = File.Open(locked, FileMode.Open, FileAccess.Read, FileShare.None)
        ' gone.txt stays in the list but no longer exists on disk, so the last row must also end
        ' as ERROR.
        File.Delete(gone)
        ' Once the preview decodes as Big5, the first file appears as its real text. Save stays
        ' disabled until a Convert has run.
        form.tscbSourceEncoding.ComboBox.SelectedValue = 950
        Assert.False(form.tssbSave.Enabled)
        form.tsbConvert.PerformClick()
        Assert.Equal("漢語頭髮", form.txt.Text)

        ' In round 1, `before` holds the Big5 bytes. In round 2 it holds the UTF-8 bytes written
        ' by round 1, so the .bak must follow the latest save.
        For Each round In {1, 2}
            Dim before = File.ReadAllBytes(a)
            form.tsbConvert.PerformClick()
            form.tssbSave.PerformButtonClick()
            ' The test takes tlBar becoming enabled again as the end of the save and waits for it
            ' for at most two seconds.
            WaitFor(Function() form.tlBar.Enabled)
            ' Statuses follow list order (a, locked, b, gone): the locked file and the deleted
            ' file fail, and b after them is still saved.
            Assert.Equal({"Done", "ERROR", "Done", "ERROR"}, form.lvFile.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(1).Text).ToArray())
            Assert.Equal(100, form.tspb.Value)
            Assert.Equal("漢語頭髮", File.ReadAllText(a, Encoding.UTF8))
            ' The second round replaces the older backup with what the file held before it.
            Assert.Equal(before, File.ReadAllBytes(IO.Path.ChangeExtension(a, ".bak")))
        Next
        Assert.Equal("第二個", File.ReadAllText(b, Encoding.UTF8))
        lock.Close()
        ' After the lock is released, locked.txt still holds its original Big5 bytes, so a file
        ' that fails is left as it was.
        Assert.Equal(big5.GetBytes("鎖"), File.ReadAllBytes(locked))

        ' Simplified Chinese reaches every saved file, not only the preview.
        form.tsbSimplifiedChinese.PerformClick()
        ' Convert runs again after the script choice, and the save then rewrites both a and b in
        ' simplified characters.
        form.tsbConvert.PerformClick()
        form.tssbSave.PerformButtonClick()
        WaitFor(Function() form.tlBar.Enabled)
        Assert.Equal("汉语头发", File.ReadAllText(a, Encoding.UTF8))
        Assert.Equal("第二个", File.ReadAllText(b, Encoding.UTF8))
        form.Close()
    End Sub

    <Fact>
    Public Sub SavesInAChosenEncoding()
        Dim path = IO.Path.GetTempFileName()
        File.WriteAllBytes(path, big5.GetBytes("漢字"))
        ' This constructor takes a file path. The file must exist, as the last assertion of this
        ' test checks.
        Using c As New Converter(path)
            ' A result read under one encoding must not be saved after choosing another.
            c.SourceEncoding = Encoding.UTF8
            c.Convert()
            c.SourceEncoding = big5
            ' With BackupFile off, no .bak is written; the assertion after the Using block checks
            ' that.
            c.BackupFile = False
            ' The expected file is the UTF-16LE preamble FF FE followed by the UTF-16LE bytes of
            ' 漢字. Only a fresh Big5 decode at save time gives those characters.
            c.Save(Encoding.Unicode)
        End Using
        Assert.Equal(Encoding.Unicode.GetPreamble().Concat(Encoding.Unicode.GetBytes("漢字")), File.ReadAllBytes(path))
        Assert.False(File.Exists(IO.Path.ChangeExtension(path, ".bak")))
        File.Delete(path)
        ' Once the file is deleted, constructing a Converter on its path throws
        ' FileNotFoundException.
        Assert.Throws(Of FileNotFoundException)(Function() New Converter(path))
    End Sub

    <Fact>
    Public Sub DeletingTheFirstRowPreviewsTheNext()
        Dim folder = Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        Dim form = OpenFiles(Big5File(folder, "a.txt", "a"), Big5File(folder, "b.txt", "b"))
        Assert.Equal("a", form.txt.Text)
        form.lvFile.Items(0).Selected = True
        ' Deleting the selected first row moves the preview on to the next file, b.
        form.DeleteToolStripMenuItem.PerformClick()
        Assert.Equal("b", form.txt.Text)
        ' Clearing the list leaves the preview empty, not showing the last deleted file.
        form.DeleteAllToolStripMenuItem.PerformClick()
        Assert.Equal(0, form.lvFile.Items.Count)
        Assert.Equal("", form.txt.Text)
        form.Close()
    End Sub
End Class
