''' <summary>
''' Checks smaller windows and outputs against songs written by WriteSong: chord lookup frets, songs
''' per year, the size shown in the status bar, and the text export. Tests that need a click the
''' control does not expose raise it with Ui.Raise, and the export's file is read only after Run
''' returns.
''' </summary>
Public Class WindowsTests

    <Fact>
    Public Sub ChordLookupMovesTheEShapeUpToTheRoot()
        Ui.NewBank()
        Ui.Run(New String() {},
               Sub(main)
                   Dim g = Song_Bank.My.MyProject.Forms.glook
                   g.Show()
                   ' Sets root and chord kind, then collapses Label2's uneven spacing into single
                   ' spaces so the frets compare as one string.
                   Dim frets = Function(root As String, kind As String)
                                   g.ComboBox1.SelectedItem = root
                                   g.ComboBox2.SelectedItem = kind
                                   Return String.Join(" ", g.Label2.Text.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                               End Function
                   ' The E minor shape 0 2 2 0 0 0 moved up 8 frets to C gives 8 10 10 8 8 8, and
                   ' E7 0 2 0 1 0 0 up 3 to G gives 3 5 3 4 3 3.
                   Assert.Equal("8 10 10 8 8 8", frets("C", "minor"))
                   Assert.Equal("3 5 3 4 3 3", frets("G", "7th"))
               End Sub)
    End Sub

    <Fact>
    Public Sub ClickOnTheSongCountShowsSongsPerYear()
        Dim folder = Ui.NewBank()
        Ui.WriteSong(folder, "Rain", "2019")
        Ui.WriteSong(folder, "Sun", "2020")
        Ui.WriteSong(folder, "Wind", "2020")
        Ui.Run(New String() {},
               Sub(main)
                   Ui.Raise(main.Label1, "OnClick", EventArgs.Empty)
                   Dim t = Song_Bank.My.MyProject.Forms.TrackSong
                   Assert.True(t.Visible)
                   Assert.Equal("Songs in your bank: 3", t.Label1.Text)
                   ' Songs are grouped by year, so the two 2020 songs give one entry with a count
                   ' of 2.
                   Assert.Equal({"2019: 1", "2020: 2"}, t.ListBox1.Items.Cast(Of String)())
                   Assert.Equal("This session began at " & Song_Bank.My.MySettings.Default.loginTime, t.Label2.Text)
               End Sub)
    End Sub

    <Theory>
    <InlineData(3000, "KB", 1024)>
    <InlineData(1500000, "MB", 1048576)>
    Public Sub SizeUsedIsShownInUnitsOf1024(ByVal lyricsLength As Integer, ByVal unit As String, ByVal unitBytes As Double)
        Dim folder = Ui.NewBank()
        ' The size is taken from the written file, so line endings and the other 20 lines count
        ' too.
        Dim bytes = New FileInfo(Ui.WriteSong(folder, "Long", lyrics:=New String("a"c, lyricsLength))).Length
        Ui.Run(New String() {},
               Sub(main) Assert.Equal(Math.Round(bytes / unitBytes, 2) & " " & unit, main.ToolStripStatusLabel5.Text))
    End Sub

    <Fact>
    Public Sub TextExportWritesTheSongWithRealLineBreaks()
        Dim folder = Ui.NewBank()
        Ui.WriteSong(folder, "Sea Song")
        Dim file = Path.Combine(folder, "export.txt")
        Ui.Run(New String() {},
               Sub(main)
                   main.ListView1.Items(0).Selected = True
                   Ui.PickFile(file)
                   main.TextFileToolStripMenuItem.PerformClick()
               End Sub)
        Dim lines = IO.File.ReadAllLines(file)
        ' This line ends with the user name, which varies, so only its start is checked before the
        ' whole file is compared.
        Assert.StartsWith("Written on 5/6/2020 by ", lines(2))
        ' The stored "%0A" in the lyrics must come out as two real lines, after the upper-cased
        ' title and the inspiration and key lines.
        Assert.Equal({"SEA SONG", "", lines(2), "", "Inspired by the sea", "", "In the key of C", "", "first line", "second line"}, lines)
    End Sub
End Class
