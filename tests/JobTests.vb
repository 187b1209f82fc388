' The five jobs, through the forms as the program joins them.
Public Class JobTests

    ' Does act once the message loop that the next call starts is up.
    Private Shared Sub OnceLoopRuns(act As Action)
        ' A Windows Forms Timer only ticks while a message loop is pumping, so act runs about 200
        ' ms after the loop started by the caller's next call is up, even if that loop is a modal
        ' one.
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   ' Stopping before act runs means it fires once, and a second
                                   ' tick cannot re-enter while act is still running.
                                   timer.Stop()
                                   act()
                               End Sub
        timer.Start()
    End Sub

    ' Runs the program's message loop; once it is up, hands the main window to look, then
    ' closes it with File > Close.
    Private Shared Function RunProgram(app As Dark_Fire_Browser.My.MyApplication, look As Func(Of Form3, String)) As String
        Dim seen As String = Nothing
        OnceLoopRuns(Sub()
                         Dim main As Form3 = app.ApplicationContext.MainForm
                         Try
                             seen = look(main)
                         Finally
                             ' Closing in Finally lets app.Run return even when look throws, so
                             ' the test fails instead of hanging.
                             main.CloseToolStripMenuItem.PerformClick()
                         End Try
                     End Sub)
        ' Run blocks until the main window closes, so seen is only read after look has set it.
        app.Run(New String() {})
        Return seen
    End Function

    ' What the dialog's OK does: it raises FileOk with the chosen file.
    Private Shared Sub Pick(f As Form3, path As String)
        f.OpenFileDialog1.FileName = path
        ' OnFileOk is protected, so reflection raises FileOk with FileName already set, with no
        ' dialog shown.
        GetType(FileDialog).GetMethod("OnFileOk", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.OpenFileDialog1, {New ComponentModel.CancelEventArgs()})
    End Sub

    <Fact>
    Public Sub StartOpensThePlayerWindow()
        ' All six checked values are joined into one string so that a single assertion compares
        ' them together.
        Dim seen = RunProgram(New Dark_Fire_Browser.My.MyApplication(),
                              Function(f) String.Join("|", f.Text, f.Visible, String.Join(",", From item As ToolStripItem In f.MenuStrip1.Items Select item.Text),
                                                      f.ListBox1.Visible, f.winplayer1.Visible, f.ToolStripStatusLabel1.Text))
        Assert.Equal("MiniMp3|True|File,Edit,About|True|True|Dark Fire MiniMp3", seen)
    End Sub

    <Fact>
    Public Sub SelectMusicAddsEachPickAndCancelAddsNothing()
        Using f As New Form3()
            f.Show()
            Dim dialog As Form = Nothing
            OnceLoopRuns(Sub()
                             ' The menu click below opens the dialog modally, and this tick runs
                             ' inside that modal loop: it closes the first open form other than f,
                             ' which returns without a pick.
                             dialog = Application.OpenForms.Cast(Of Form).First(Function(open) open IsNot f)
                             dialog.Close()
                         End Sub)
            ' PerformClick does not return until the dialog above has been closed.
            f.SelectMusicToolStripMenuItem.PerformClick()
            Assert.NotNull(dialog)
            Assert.Empty(f.ListBox1.Items)

            ' Picking the same path twice must give two entries, because the list does not drop
            ' duplicates.
            Pick(f, "/music/song.mp3")
            Pick(f, "/music/song.mp3")
            Assert.Equal({"/music/song.mp3", "/music/song.mp3"}, f.ListBox1.Items.Cast(Of String)())
        End Using
    End Sub

    <Fact>
    Public Sub ClickOnASongHandsItToThePlayer()
        Using f As New Form3()
            f.Show()
            Pick(f, "/music/a.mp3")
            Pick(f, "/music/b.mp3")
            f.ListBox1.SelectedIndex = 1
            ' OnClick is protected; invoking it raises the list's Click with the second item
            ' selected.
            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.ListBox1, {EventArgs.Empty})
            Assert.Equal("/music/b.mp3", f.winplayer1.URL)
            ' The player keeps the full URL but shows only the file name, so "/music/b.mp3" shows
            ' as "b.mp3".
            Assert.Equal("b.mp3", f.winplayer1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AboutReusesTheOpenBoxAndOpensAFreshOneAfterClose()
        Using f As New Form3()
            f.Show()
            f.AboutToolStripMenuItem.PerformClick()
            Dim about = Application.OpenForms.OfType(Of Form4)().Single()
            Assert.Equal("About|Dark Fire: Browser, mp3 and notepad|True|True|Close",
                         String.Join("|", about.Text, about.TextBox1.Text, about.TextBox2.Text.Contains("Select Music"), about.PictureBox1.Image IsNot Nothing, about.Button1.Text))

            f.AboutToolStripMenuItem.PerformClick()
            ' Single proves that a second About click opened no new box and left the same instance
            ' open.
            Assert.Same(about, Application.OpenForms.OfType(Of Form4)().Single())

            about.Button1.PerformClick()
            Assert.True(about.IsDisposed)
            f.AboutToolStripMenuItem.PerformClick()
            Dim fresh = Application.OpenForms.OfType(Of Form4)().Single()
            Assert.NotSame(about, fresh)
            fresh.Close()
        End Using
    End Sub

    <Fact>
    Public Sub FileCloseEndsTheProgramAndSavesSettings()
        Dim saved As Boolean
        ' SettingsSaving on the shared settings object shows whether shutdown saved settings.
        AddHandler Dark_Fire_Browser.My.MySettings.Default.SettingsSaving, Sub() saved = True
        Dim main As Form3 = Nothing
        ' The program's shared application instance is used here, so its own shutdown steps run
        ' when File > Close ends the loop.
        RunProgram(Dark_Fire_Browser.My.MyProject.Application, Function(f)
                                                                  main = f
                                                                  Return Nothing
                                                              End Function)
        Assert.True(main.IsDisposed)
        Assert.True(saved)
    End Sub
End Class
