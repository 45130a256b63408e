''' <summary>
''' Drives the main window's menu jobs from start to finish: export, e-mail body, Facebook and
''' Twitter posting, import, delete, search and column sorting. Each test writes song files first,
''' then acts on Form1 inside a run and checks files, list rows, labels, settings and the captions
''' of the message boxes shown. Titles reads the list's row texts in their displayed order, and
''' several tests rely on that order being sorted by title.
''' </summary>
Public Class JobsTests

    Private Shared Function Titles(ByVal main As Song_Bank.Form1) As String()
        Return main.ListView1.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray()
    End Function

    <Fact>
    Public Sub ExportToSongBankFileCopiesAndReplacesATargetOnlyOnYes()
        ' The target sits in a different bank folder from the song, so exporting copies the file
        ' rather than overwriting the song.
        Dim target = Path.Combine(Ui.NewBank(), "copy.sb")
        Dim song = Ui.WriteSong(Ui.NewBank(), "Alpha")
        Ui.Run(New String() {},
               Sub(main)
                   main.ListView1.Items(0).Selected = True
                   Ui.PickFile(target)
                   main.SongBankFileToolStripMenuItem.PerformClick()
                   Assert.Equal(File.ReadAllText(song), File.ReadAllText(target))
                   ' Giving the target other content lets the No and Yes cases be told apart by
                   ' what the file holds afterwards.
                   File.WriteAllText(target, "old")
                   Ui.Answers.Enqueue(DialogResult.No)
                   Ui.PickFile(target)
                   main.SongBankFileToolStripMenuItem.PerformClick()
                   Assert.Equal("old", File.ReadAllText(target))
                   Ui.Answers.Enqueue(DialogResult.Yes)
                   Ui.PickFile(target)
                   main.SongBankFileToolStripMenuItem.PerformClick()
                   Assert.Equal(File.ReadAllText(song), File.ReadAllText(target))
                   ' The first export has no existing target and shows no question. The No and Yes
                   ' exports each meet an existing file and ask once, so the caption appears
                   ' exactly twice.
                   Assert.Equal({"File Write Error", "File Write Error"}, Ui.Captions)
               End Sub)
    End Sub

    <Fact>
    Public Sub EmailBodyIsWrittenToTheUsersTempFolderWithEncodedBreaks()
        Ui.WriteSong(Ui.NewBank(), "Alpha")
        Ui.Run(New String() {},
               Sub(main)
                   main.ListView1.Items(0).Selected = True
                   main.SAVEASFORMAT()
               End Sub)
        Assert.Empty(Ui.Captions)
        ' The expected body joins the song's parts with %0A%0A: the title in capitals, the
        ' written-on line with the current user's name, the inspiration, the key, then the lyric
        ' lines joined by single %0A. It is written as TEMP.txt in the temp path, and no message
        ' box appears.
        Assert.Equal("ALPHA%0A%0AWritten on 5/6/2020 by " & Environment.UserName & "%0A%0AInspired by the sea%0A%0AIn the key of C%0A%0Afirst line%0Asecond line",
                     File.ReadAllText(Path.Combine(Path.GetTempPath(), "TEMP.txt")))
    End Sub

    <Fact>
    Public Sub FacebookFillsFromTheSongAsksForBothFieldsResetsWithoutConnectionAndKeepsNoPlainPassword()
        Ui.WriteSong(Ui.NewBank(), "Alpha")
        ' Settings are shared by every test in the run, so any remembered Facebook password is
        ' cleared first.
        Song_Bank.My.MySettings.Default.FBPW = ""
        Ui.Run(New String() {},
               Sub(main)
                   main.ListView1.Items(0).Selected = True
                   main.ToFacebookToolStripMenuItem.PerformClick()
                   Dim fb = Song_Bank.My.MyProject.Forms.PostToFacebook
                   Assert.Contains("""Alpha""", fb.TextBox1.Text)
                   Assert.Equal("first line" & Environment.NewLine & "second line", fb.TextBox2.Text)
                   Dim body = fb.TextBox2.Text
                   ' With the body emptied, the first click must stop at "Please Fill Out Both
                   ' Fields" before any connection is tried.
                   fb.TextBox2.Text = ""
                   fb.Button1.PerformClick()
                   fb.TextBox2.Text = body
                   fb.FBUN.Text = "me@mail.example"
                   fb.FBPW.Text = "hunter2pw"
                   fb.Button1.PerformClick()
                   ' With both fields filled, the post fails without a connection. The window must
                   ' then come back usable, with the button text reset and the fields enabled
                   ' again.
                   Assert.Equal({"Please Fill Out Both Fields", "Could Not Connect to Facebook"}, Ui.Captions)
                   Assert.True(fb.Button1.Enabled AndAlso fb.FBUN.Enabled AndAlso fb.FBPW.Enabled)
                   Assert.Equal("Post to Facebook", fb.Button1.Text)
                   ' The typed password must never appear in the setting, either before or after
                   ' the remember box is checked and the window closes. Yet the reopened form
                   ' shows it again, so the stored form can be turned back into the password.
                   Assert.DoesNotContain("hunter2pw", Song_Bank.My.MySettings.Default.FBPW)
                   fb.CheckBox1.Checked = True
                   fb.Close()
                   Assert.DoesNotContain("hunter2pw", Song_Bank.My.MySettings.Default.FBPW)
                   main.ToFacebookToolStripMenuItem.PerformClick()
                   Assert.Equal("hunter2pw", Song_Bank.My.MyProject.Forms.PostToFacebook.FBPW.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub TwitterFillsTitleAndTweetFromTheSongCountsItAndKeepsNoPlainPassword()
        Ui.WriteSong(Ui.NewBank(), "Alpha")
        Ui.Run(New String() {},
               Sub(main)
                   main.ListView1.Items(0).Selected = True
                   Dim tw = Song_Bank.My.MyProject.Forms.PostToTwitter
                   tw.Show()
                   Assert.Equal("Alpha", tw.songlbl.Text)
                   Assert.Contains("""Alpha""", tw.twitterpost.Text)
                   ' The tweet is set to the full 140 characters and then to 5 characters, and the
                   ' counter must follow down to "5/140".
                   tw.twitterpost.Text = New String("x"c, 140)
                   tw.twitterpost.Text = "short"
                   Assert.Equal("5/140", tw.Label6.Text)
                   tw.CheckBox1.Checked = True
                   tw.TwitPW.Text = "hunter2pw"
                   tw.Close()
                   ' Like FBPW, TPW must not hold the typed password, while a fresh PostToTwitter
                   ' window shows it again.
                   Assert.DoesNotContain("hunter2pw", Song_Bank.My.MySettings.Default.TPW)
                   Song_Bank.My.MyProject.Forms.PostToTwitter.Show()
                   Assert.Equal("hunter2pw", Song_Bank.My.MyProject.Forms.PostToTwitter.TwitPW.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ImportedSongIsListedOnceAndAgainAtNextStartUntilDeleted()
        Dim song = Ui.WriteSong(Ui.NewBank(), "Delta")
        ' The run starts after a further NewBank call, so Delta reaches the list only through the
        ' two imports.
        Ui.NewBank()
        Ui.Run(New String() {},
               Sub(main)
                   For n = 1 To 2
                       Ui.PickFile(song)
                       main.ImportFromToolStripMenuItem.PerformClick()
                   Next
                   ' Importing the same file twice must leave one row, not two.
                   Assert.Equal({"Delta"}, Titles(main))
               End Sub)
        ' The imported path is kept in the ExtraExtra setting, which is what brings the song back
        ' in the second run.
        Assert.Contains(song, Song_Bank.My.MySettings.Default.ExtraExtra)
        Ui.Run(New String() {},
               Sub(main)
                   Assert.Equal({"Delta"}, Titles(main))
                   main.ListView1.Items(0).Selected = True
                   Ui.Answers.Enqueue(DialogResult.Yes)
                   main.DeleteSongToolStripMenuItem.PerformClick()
               End Sub)
        Dim listed As String() = Nothing
        ' A third start lists nothing, so the delete also removed the path from what is loaded at
        ' start.
        Ui.Run(New String() {}, Sub(main) listed = Titles(main))
        Assert.Empty(listed)
    End Sub

    <Fact>
    Public Sub DeleteRemovesFileAndRowOnlyOnYes()
        Dim folder = Ui.NewBank()
        Ui.WriteSong(folder, "Alpha")
        Dim beta = Ui.WriteSong(folder, "Beta")
        Ui.Run(New String() {},
               Sub(main)
                   ' Row 1 is Beta because the list starts sorted by title.
                   main.ListView1.Items(1).Selected = True
                   Ui.Answers.Enqueue(DialogResult.No)
                   main.DeleteSongToolStripMenuItem.PerformClick()
                   Assert.True(File.Exists(beta))
                   ' Label1 holds the row count: 2 after the refused delete, 1 after the accepted
                   ' one.
                   Assert.Equal("2", main.Label1.Text)
                   Ui.Answers.Enqueue(DialogResult.Yes)
                   ' The Delete key on the list must act like the menu item, including the Yes
                   ' question.
                   Ui.Raise(main.ListView1, "OnKeyDown", New KeyEventArgs(Keys.Delete))
                   Assert.False(File.Exists(beta))
                   Assert.Equal({"Alpha"}, Titles(main))
                   Assert.Equal("1", main.Label1.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub SearchFindsByTitleStartOrLyricsWordAndEnterOpens()
        Dim folder = Ui.NewBank()
        Dim alpha = Ui.WriteSong(folder, "Alpha")
        Dim beta = Ui.WriteSong(folder, "Beta", lyrics:="rain on the roof")
        Ui.Run(New String() {},
               Sub(main)
                   main.TextBox2.Text = "Alp"
                   ' The search leaves the matched file's path in ToolTip1.Tag: "Alp" matches the
                   ' start of a title, and "roof" matches a word of Beta's lyrics.
                   Assert.Equal(alpha, main.ToolTip1.Tag)
                   main.TextBox2.Text = "roof"
                   Assert.Equal(beta, main.ToolTip1.Tag)
                   ' Enter opens the last match in the song window, with Tag set to its file,
                   ' which is where savesong writes back.
                   Ui.Raise(main.TextBox2, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                   Assert.Equal("Beta", Song_Bank.My.MyProject.Forms.newsong.sname.Text)
                   Assert.Equal(beta, Song_Bank.My.MyProject.Forms.newsong.Tag)
               End Sub)
    End Sub

    <Fact>
    Public Sub ColumnClickTurnsTheOrderAround()
        Dim folder = Ui.NewBank()
        For Each t In {"Beta", "Alpha", "Gamma"}
            Ui.WriteSong(folder, t)
        Next
        Ui.Run(New String() {},
               Sub(main)
                   ' Written in the order Beta, Alpha, Gamma, the songs still load in title order.
                   Assert.Equal({"Alpha", "Beta", "Gamma"}, Titles(main))
                   ' A click on column 2 must reverse the order, and a click on column 0 must
                   ' restore ascending titles.
                   Ui.Raise(main.ListView1, "OnColumnClick", New ColumnClickEventArgs(2))
                   Assert.Equal({"Gamma", "Beta", "Alpha"}, Titles(main))
                   Ui.Raise(main.ListView1, "OnColumnClick", New ColumnClickEventArgs(0))
                   Assert.Equal({"Alpha", "Beta", "Gamma"}, Titles(main))
               End Sub)
    End Sub
End Class
