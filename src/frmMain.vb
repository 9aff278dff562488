Public Class frmMain

#Region "From Event Handling"
    Private Sub frmMain_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Hiding the tray icon on close keeps it from staying in the notification area after the
        ' process ends.
        niMain.Visible = False
    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Upgrade runs only while this version has no list stored, before the empty check, so a
        ' character set list saved under an earlier version is carried over once instead of being
        ' replaced by the defaults, and later edits are not overwritten by it.
        If String.IsNullOrEmpty(My.Settings.CharacterSet) Then My.Settings.Upgrade()

        ' Defaults are written only when nothing is stored, so a list the user has edited is never
        ' reset here.
        If String.IsNullOrEmpty(My.Settings.CharacterSet) Then
            Dim edt = New EncodingDataSet.EncodingDataTable
            Dim shiftJis = System.Text.Encoding.GetEncoding(932)
            Dim big5 = System.Text.Encoding.GetEncoding(950)
            Dim utf8 = System.Text.Encoding.UTF8
            edt.AddEncodingRow(shiftJis.BodyName, shiftJis.EncodingName, shiftJis.CodePage)
            edt.AddEncodingRow(big5.BodyName, big5.EncodingName, big5.CodePage)
            edt.AddEncodingRow(utf8.BodyName, utf8.EncodingName, utf8.CodePage)
            ' The table is stored as an XML string with rows in the order Shift-JIS, Big5, UTF-8.
            Dim sw = New IO.StringWriter()
            edt.WriteXml(sw)
            My.Settings.CharacterSet = sw.ToString()
            My.Settings.Save()
        End If

    End Sub
#End Region

#Region "Other Event Handling"
    ''' <summary>
    ''' Show About dialog.
    ''' </summary>
    ''' <remarks>Used in Menu and ToolBar.</remarks>
    Private Sub ShowAbout(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click, tsmiAbout.Click
        AboutBox.ShowDialog()
    End Sub

    ''' <summary>
    ''' Show Option dialog.
    ''' </summary>
    ''' <remarks>Used in Menu and ToolBar.</remarks>
    Private Sub ShowOption(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionToolStripMenuItem.Click, tsmiOption.Click
        dlgOption.ShowDialog()
    End Sub

    ''' <summary>
    ''' Show Quich Convert Window
    ''' </summary>
    ''' <remarks>Used in Menu and ToolBar.</remarks>
    Private Sub ShowQuickConvert(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbRead.Click, QuickConvertToolStripMenuItem.Click, tsmiQC.Click
        frmRead.Show()
    End Sub

    ''' <summary>
    ''' Show Advance Convert Window
    ''' </summary>
    ''' <remarks>Used in Menu and ToolBar.</remarks>
    Private Sub ShowAdvanceConvert(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCode.Click, AdvanceConvertToolStripMenuItem.Click, tsmiAC.Click
        frmCode.Show()
    End Sub

    ''' <summary>
    ''' Show File Convert Window.
    ''' </summary>
    ''' <remarks>Used in Menu and ToolBar.</remarks>
    Private Sub ShowFileConvert(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbFile.Click, FileConvertToolStripMenuItem.Click, tsmiFC.Click
        frmFile.Show()
    End Sub

    ''' <summary>
    ''' Quit the application escapely.
    ''' </summary>
    ''' <remarks>Used in Menu and ToolBar.</remarks>
    Private Sub QuitApplication(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click, tsmiExit.Click
        Application.Exit()
    End Sub
#End Region

#Region "Notify Icon Support"
    ''' <summary>
    ''' Minimize to Notify Icon.
    ''' </summary>
    Private Sub frmMain_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        If Me.WindowState = FormWindowState.Minimized Then
            ' Once hidden, the window comes back only through ShowMain or a left double-click on
            ' the tray icon.
            Me.Hide()
        End If
    End Sub

    Private Sub ShowMain(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiShowMain.Click
        ' Under Mono, Show raises Resize while the window still reads as minimized, which would
        ' hide it again, so Resize is not handled until the window is restored.
        RemoveHandler Me.Resize, AddressOf frmMain_Resize
        Me.Show()
        ' Show leaves the window minimized, so the state must be reset to Normal.
        Me.WindowState = FormWindowState.Normal
        AddHandler Me.Resize, AddressOf frmMain_Resize
    End Sub

    Private Sub niMain_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles niMain.MouseDoubleClick
        If e.Button = Windows.Forms.MouseButtons.Left Then ShowMain(sender, e)
    End Sub
#End Region

End Class
