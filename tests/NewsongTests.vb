''' <summary>
''' Drives the song window through Form1: it creates, saves, reopens and resaves songs, round-trips
''' key, chords and instruments through ipanel, and refuses titles that can't name a new file. The
''' tests check the 21-line file that savesong writes, the list row it replaces, and that every
''' opened song gets a window without another song's values. Forms returns the project's default
''' form instances, so a closed window is fetched again after each open.
''' </summary>
Public Class NewsongTests

    Private Function Forms() As Song_Bank.My.MyProject.MyForms
        Return Song_Bank.My.MyProject.Forms
    End Function

    ''' <summary>Opens the listed row as the context menu's "Open Song" does.</summary>
    Private Sub OpenRow(ByVal main As Song_Bank.Form1, ByVal index As Integer)
        ' Selecting the row first matters, because Open Song acts on the selected row.
        main.ListView1.Items(index).Selected = True
        main.OpenSongToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>Writes a small picture and a stand-in audio file at these paths.</summary>
    Private Sub PictureAndAudio(ByVal pic As String, ByVal audio As String)
        ' A real 4x4 PNG is written because the song window loads the picture with Image.FromFile.
        ' The audio file only has to exist.
        Using b As New System.Drawing.Bitmap(4, 4)
            b.Save(pic, System.Drawing.Imaging.ImageFormat.Png)
        End Using
        File.WriteAllText(audio, "x")
    End Sub

    <Fact>
    Public Sub ANewSongIsSavedInTheFileOrderAndListed()
        Dim folder = Ui.NewBank()
        Dim pic = Path.Combine(folder, "cover.png"), audio = Path.Combine(folder, "demo.mp3")
        PictureAndAudio(pic, audio)
        Ui.Run(New String() {},
               Sub(main)
                   main.NewToolStripMenuItem.PerformClick()
                   Dim song = Forms.newsong
                   song.sname.Text = "Delta"
                   song.inspiration.Text = "rain"
                   song.Albumtxt.Text = "Grey"
                   song.lyrics.Text = "one" & vbNewLine & "two"
                   Ui.PickFile(pic)
                   song.Button1.PerformClick()
                   Ui.PickFile(audio)
                   song.Button2.PerformClick()
                   song.Button4.PerformClick()
                   Dim file = Path.Combine(folder, "Delta.sb"), today = Date.Now
                   Dim lines = IO.File.ReadAllLines(file)
                   Assert.Equal(21, lines.Length)
                   ' The first ten lines are title, month, day, year, inspiration, audio path,
                   ' picture path, album, lyrics joined by %0A, and key. The key keeps its initial
                   ' "0" because ipanel was never opened.
                   Assert.Equal({"Delta", today.Month.ToString, today.Day.ToString, today.Year.ToString, "rain", audio, pic, "Grey", "one%0Atwo", "0"}, lines.Take(10))
                   Assert.NotNull(song.PictureBox1.Image)
                   ' The window caption, the row title, the inspiration (column 2), the album
                   ' (column 3) and column 5 must all reflect the save. A saved title is locked
                   ' against editing.
                   Assert.Equal({"Delta", "Delta", "rain", "Grey", "Yes"}, {song.Text, main.ListView1.Items(0).Text, main.ListView1.Items(0).SubItems(2).Text, main.ListView1.Items(0).SubItems(3).Text, main.ListView1.Items(0).SubItems(5).Text})
                   Assert.False(song.sname.Enabled)
                   ' After the save, countBytes must show the new file's length in bytes.
                   Assert.Equal(New FileInfo(file).Length & " Bytes", main.ToolStripStatusLabel5.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ASavedSongReopensBySearchWithAnotherRowSelectedAndSavingItReplacesItsOwnRow()
        Dim folder = Ui.NewBank()
        Ui.WriteSong(folder, "Alpha")
        Dim audio = Path.Combine(folder, "demo.mp3")
        File.WriteAllText(audio, "x")
        Ui.Run(New String() {},
               Sub(main)
                   main.NewToolStripMenuItem.PerformClick()
                   Dim song = Forms.newsong
                   song.sname.Text = "Echo"
                   song.inspiration.Text = "rain"
                   song.Albumtxt.Text = "Grey"
                   song.lyrics.Text = "one" & vbNewLine & "two"
                   song.audioPath = audio
                   song.Button4.PerformClick()
                   song.Close()
                   ' Selecting Alpha makes sure that Enter opens the search match rather than the
                   ' selected row.
                   main.ListView1.Items(0).Selected = True
                   main.TextBox2.Text = "Echo"
                   Ui.Raise(main.TextBox2, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                   song = Forms.newsong
                   Assert.Equal({"Echo", "rain", "Grey", "one" & Environment.NewLine & "two", audio, "0"},
                                {song.sname.Text, song.inspiration.Text, song.Albumtxt.Text, song.lyrics.Text, song.TextBox1.Text, song.key})
                   song.Albumtxt.Text = "Teal"
                   song.Button4.PerformClick()
                   ' savesong removes only the row whose Tag is Echo's file before adding it
                   ' again, so Alpha keeps its album and Echo shows Teal.
                   Assert.Equal({"Alpha|Blue", "Echo|Teal"}, main.ListView1.Items.Cast(Of ListViewItem).Select(Function(i) i.Text & "|" & i.SubItems(3).Text))
                   ' Index 7 is the album line in the saved file.
                   Assert.Equal("Teal", File.ReadAllLines(Path.Combine(folder, "Echo.sb"))(7))
               End Sub)
    End Sub

    <Fact>
    Public Sub KeyChordsAndInstrumentsComeBackFromTheChordsWindow()
        Dim folder = Ui.NewBank()
        Ui.Run(New String() {},
               Sub(main)
                   main.NewToolStripMenuItem.PerformClick()
                   Forms.newsong.sname.Text = "Foxtrot"
                   Forms.newsong.Button3.PerformClick()
                   Dim chords = Forms.ipanel
                   chords.ComboBox1.SelectedIndex = 4
                   chords.TextBox1.Text = "Am"
                   chords.CheckBox27.Checked = True
                   chords.CheckBox47.Checked = True
                   ' Closing ipanel alone must write Foxtrot.sb, since Button4 is never clicked.
                   chords.Close()
                   Dim lines = File.ReadAllLines(Path.Combine(folder, "Foxtrot.sb"))
                   Assert.Equal({"4", "Am"}, {lines(9), lines(10)})
                   Assert.Equal({26, 46}, lines(20).Split(" "c).Select(Function(t, i) If(t = "1", i, -1)).Where(Function(i) i >= 0))
                   Forms.newsong.Close()
                   OpenRow(main, 0)
                   Forms.newsong.Button3.PerformClick()
                   chords = Forms.ipanel
                   Assert.Equal({"C", "Am"}, {chords.ComboBox1.Text, chords.TextBox1.Text})
                   ' Reopening must check exactly boxes 27 and 47 again, searched by name among
                   ' all the panel's controls.
                   Assert.Equal({27, 47}, Enumerable.Range(1, 47).Where(Function(n) CType(chords.Controls.Find("CheckBox" & n, True)(0), CheckBox).Checked))
               End Sub)
    End Sub

    <Fact>
    Public Sub EachOpenedSongGetsAFreshWindow()
        Dim folder = Ui.NewBank()
        Dim pic = Path.Combine(folder, "cover.png"), audio = Path.Combine(folder, "demo.mp3")
        PictureAndAudio(pic, audio)
        Dim alpha = Ui.WriteSong(folder, "Alpha")
        Dim lines = File.ReadAllLines(alpha)
        ' Index 5 is the audio path and index 6 the picture path, so Alpha opens with a real
        ' image.
        lines(5) = audio
        lines(6) = pic
        File.WriteAllLines(alpha, lines)
        Ui.WriteSong(folder, "Bravo")
        Ui.Run(New String() {},
               Sub(main)
                   OpenRow(main, 0)
                   Assert.NotNull(Forms.newsong.PictureBox1.Image)
                   main.ListView1.Items(0).Selected = False
                   OpenRow(main, 1)
                   Dim song = Forms.newsong
                   ' Bravo must show no picture or audio left over from Alpha. Adding "" turns a
                   ' Nothing audioPath into "" for the comparison.
                   Assert.Equal({"Bravo", "", "", ""}, {song.sname.Text, song.piclabel.Text, song.TextBox1.Text, song.audioPath & ""})
                   Assert.Null(song.PictureBox1.Image)
               End Sub)
    End Sub

    <Fact>
    Public Sub ANewSongWithoutAFileNameOfItsOwnIsNotSaved()
        Dim folder = Ui.NewBank()
        Dim alpha = Ui.WriteSong(folder, "Alpha")
        Ui.Run(New String() {},
               Sub(main)
                   ' Three titles, three refusals: an empty title, "/" which no file name can
                   ' hold, and a title already saved.
                   For Each title In {"", "Rock/Roll", "Alpha"}
                       main.NewToolStripMenuItem.PerformClick()
                       Forms.newsong.sname.Text = title
                       Forms.newsong.Albumtxt.Text = "Red"
                       Forms.newsong.Button4.PerformClick()
                   Next
                   Assert.Equal({"No Title", "Title", "Song Exists"}, Ui.Captions.Skip(Ui.Captions.Count - 3))
                   ' Nothing new is written, and Alpha keeps its album instead of getting "Red".
                   Assert.Equal({alpha}, Directory.GetFiles(folder))
                   Assert.Equal("Blue", File.ReadAllLines(alpha)(7))
                   Assert.Equal(1, main.ListView1.Items.Count)
               End Sub)
    End Sub
End Class
