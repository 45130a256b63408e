''' <summary>
''' Checks what the program does at start. It lists the save folder's songs with their date and
''' colour columns, counts them and sums their size. It also registers the .sb extension and opens a
''' song file passed on the command line in the song form.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartListsCountsAndSizesTheSongsOfTheSaveFolder()
        Dim folder = Ui.NewBank()
        Ui.WriteSong(folder, "Alpha")
        Ui.WriteSong(folder, "Beta", "2021")
        ' The status label is compared with the summed size of every file in the folder, so small
        ' files stay in plain bytes.
        Dim bytes = New DirectoryInfo(folder).GetFiles().Sum(Function(f) f.Length)
        Ui.Run(New String() {},
               Sub(main)
                   Dim rows = main.ListView1.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text & "|" & i.SubItems(1).Text & "|" & i.SubItems(3).Text).ToList()
                   ' WriteSong stores "5", "6" and the year as separate lines, giving dates such
                   ' as 5/6/2021, and "Blue" as the eighth line.
                   Assert.Equal({"Alpha|5/6/2020|Blue", "Beta|5/6/2021|Blue"}, rows)
                   Assert.Equal("2", main.Label1.Text)
                   Assert.Equal(bytes & " Bytes", main.ToolStripStatusLabel5.Text)
               End Sub)
        Assert.Equal("SongBank", Microsoft.Win32.Registry.ClassesRoot.OpenSubKey(".sb").GetValue(""))
    End Sub

    <Fact>
    Public Sub ASongFileGivenOnTheCommandLineOpensAtStart()
        Dim song = Ui.WriteSong(Ui.NewBank(), "Gamma")
        Ui.Run(New String() {song},
               Sub(main)
                   Dim opened = Song_Bank.My.MyProject.Forms.newsong
                   Assert.Equal("Gamma", opened.sname.Text)
                   Assert.Equal("first line" & Environment.NewLine & "second line", opened.lyrics.Text)
                   ' The song form keeps the opened file's path in Tag.
                   Assert.Equal(song, opened.Tag)
               End Sub)
    End Sub
End Class
