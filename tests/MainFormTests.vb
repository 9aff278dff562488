''' <summary>
''' Starts the main window the way the application framework does. It checks that the stored
''' character sets are 932, 950 and 65001 in that order, that minimizing hides the window until the
''' tray's show item restores it, and that the About box shows the title and version and hides on
''' OK.
''' </summary>
Public Class MainFormTests

    <Fact>
    Public Sub StartStoresTheDefaultCharacterSets()
        Dim main = StartMain()
        Assert.Equal("Converter", main.Text)
        Assert.Equal(New List(Of Integer) From {932, 950, 65001}, CodePages(Settings.CharacterSet))
        main.Close()
    End Sub

    <Fact>
    Public Sub MinimizingHidesToTheTrayAndShowMainBringsItBack()
        Dim main = StartMain()
        main.WindowState = FormWindowState.Minimized
        ' Hiding follows the minimize only after window messages are processed, so the test pumps
        ' them before asserting.
        WaitFor(Function() Not main.Visible)
        Assert.False(main.Visible)
        main.tsmiShowMain.PerformClick()
        WaitFor(Function() main.Visible AndAlso main.WindowState = FormWindowState.Normal)
        Assert.True(main.Visible)
        Assert.Equal(FormWindowState.Normal, main.WindowState)
        main.Close()
    End Sub

    <Fact>
    Public Sub AboutBoxShowsTitleAndVersion()
        Dim about As New AboutBox
        about.Show()
        Assert.Equal("Converter", about.labTitle.Text)
        Assert.Contains(GetType(AboutBox).Assembly.GetName().Version.ToString(), about.labVersion.Text)
        about.OK_Button.PerformClick()
        Assert.False(about.Visible)
    End Sub
End Class
