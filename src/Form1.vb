' Main window that lists song files (*.sb) and runs every action on them. populate builds each row
' from a file and stores the file's path in the row's Tag, and deleting, opening, exporting and
' size counting all read that path back. A song file is plain text with one field per line, read
' by position: title, month, day, year, inspiration, audio path, picture path, album, lyrics with
' %0A for line breaks, a scale index, ten fields read into ch1 to ch10, and a checks field. Load
' registers the file type, lists the save folder and then the remembered extra files, and only
' after that calls countBytes for the status bar.
Imports System.Runtime.InteropServices

Public Class Form1

    Private Declare Auto Function GetShortPathName Lib "kernel32.dll" _
       (ByVal lpszLongPath As String, ByVal lpszShortPath As String, _
        ByVal cchBuffer As Integer) As Integer

    ''' <summary>The e-mail body that SAVEASFORMAT writes and the e-mail handler reads, in the user's temp folder.</summary>
    Private ReadOnly emailBodyFile As String = IO.Path.Combine(IO.Path.GetTempPath, "TEMP.txt")

    ''' <summary>
    ''' Makes .sb files open in this program by writing two keys under HKEY_CLASSES_ROOT. It runs on
    ''' every load, so the association is rewritten each start.
    ''' </summary>
    Public Sub changereg()
        Try
            ' The default value of .sb names the SongBank class key, which holds the open command
            ' written next.
            My.Computer.Registry.ClassesRoot.CreateSubKey(".sb").SetValue("", "SongBank", Microsoft.Win32.RegistryValueKind.String)
            ' The shell puts the clicked file's path at %l, so it arrives as the first
            ' command-line argument that Form1_Shown passes to OpenSong.
            My.Computer.Registry.ClassesRoot.CreateSubKey("SongBank\shell\open\command").SetValue("", """" & Application.ExecutablePath & """ ""%l"" ", Microsoft.Win32.RegistryValueKind.String)
        Catch ex As Exception
            ' Writing under HKEY_CLASSES_ROOT usually needs elevation. A failure only shows this
            ' warning, and loading continues without the association.
            MsgBox("Song Bank could not write to the registry. Therefore, all Song Bank (*.sb) files will not automatically be associated with Song Bank. You can either: " & vbNewLine & vbNewLine & "1. Manually associate the files by right clicking a Song Bank file, choosing ""Open With"", then selecting ""Choose Default Program""" & vbNewLine & vbNewLine & "2. Right click Song Bank and select ""Run As Administrator"" to see if that corrects the problem.", MsgBoxStyle.Exclamation, "Could Not Associate Song Bank Files")
        End Try
    End Sub
    ''' <summary>
    ''' Adds one row for a song file unless a row with the same path is already listed. Load and
    ''' import both call it, so a file found both in the save folder and in ExtraExtra is listed
    ''' once.
    ''' </summary>
    Public Sub populate(ByVal SBFile As String)

        ' Paths are compared after trimming, the same way they are stored in Tag.
        For Each item As ListViewItem In ListView1.Items
            If item.Tag.trim = SBFile.Trim Then Exit Sub
        Next
        ' Indexing the ReadLines result calls ElementAtOrDefault, so every field reopens the file
        ' and reads from the start, and a line past the end gives Nothing instead of throwing.
        Dim title As String = System.IO.File.ReadLines(SBFile)(0)
        Dim month As String = System.IO.File.ReadLines(SBFile)(1)
        Dim day As String = System.IO.File.ReadLines(SBFile)(2)
        Dim year As String = System.IO.File.ReadLines(SBFile)(3)
        Dim inspiration As String = System.IO.File.ReadLines(SBFile)(4)
        Dim album As String = System.IO.File.ReadLines(SBFile)(7)
        Dim lyrics As String = System.IO.File.ReadLines(SBFile)(8)
        Dim item2 As New ListViewItem(title, 0)
        ' SubItems(0) is the title, so the added columns are 1 date, 2 inspiration, 3 album, 4
        ' lyrics and 5 audio. TextBox2_TextChanged depends on lyrics staying at index 4.
        item2.SubItems.Add(month & "/" & day & "/" & year)
        item2.SubItems.Add(inspiration)
        item2.SubItems.Add(album)
        ' When the file has fewer than nine lines, lyrics is Nothing and Replace throws, so the
        ' lyrics column is left empty.
        Try
            Dim lyrics2 As String = lyrics.Replace("%0A", Environment.NewLine)
            item2.SubItems.Add(lyrics2)
        Catch
            item2.SubItems.Add("")

        End Try
        Try
            ' The column says Yes only when the stored audio path names an existing file. A
            ' missing line gives Nothing, for which File.Exists returns False.
            If IO.File.Exists(System.IO.File.ReadLines(SBFile)(5)) Then
                item2.SubItems.Add("Yes")
            Else
                item2.SubItems.Add("No")
            End If
        Catch
            item2.SubItems.Add("No")
        End Try
        ' Every other action finds the file through this Tag, so it must stay the full path.
        item2.Tag = SBFile
        ListView1.Items.AddRange(New ListViewItem() {item2})
        ' Label1 shows how many songs are listed.
        Label1.Text = ListView1.Items.Count
    End Sub

    ''' <summary>
    ''' Deletes the song at songIndex, its position in ListView1.Items, from disk and then from the
    ''' list. This happens only after the user confirms.
    ''' </summary>
    Public Sub deletesong(ByVal songIndex As Integer)
        Dim selection As Long
        selection = MsgBox("Are you sure you want to delete this song?", vbYesNo, "Delete File?")
        If selection = MsgBoxResult.Yes Then
            Try

                ' The file is deleted before the row is removed, so when Kill throws, the row
                ' stays and the error report path runs.
                Kill(ListView1.Items(songIndex).Tag)
                ListView1.Items.Remove(ListView1.Items(songIndex))
                Label1.Text = ListView1.Items.Count

            Catch ex As Exception
                MsgBox("An error occurred:  " & ex.Message & vbNewLine & vbNewLine & "An error report will now be sent to Dallavex.")

                ' Frame 0 of a new StackTrace is this method, so MethodName names deletesong and
                ' not the place that threw.
                Dim st As New StackTrace
                SendErrorReport.ErrorMsg = ex.Message
                SendErrorReport.SubjectLine = "Song Bank Runtime Error While Deleting Songs"
                SendErrorReport.LineNumber = st.GetFrame(0).GetFileLineNumber
                SendErrorReport.MethodName = st.GetFrame(0).GetMethod.Name
                SendErrorReport.WhichForm = Name
                SendErrorReport.Show()
            End Try
            ' Runs after every confirmed delete, whether or not it failed, so the total size in
            ' the status bar stays current.
            countBytes()


        End If

    End Sub
    ''' <summary>
    ''' Copies the selected songs' files to the path chosen in SaveFileDialog2.
    ''' SongBankFileToolStripMenuItem_Click calls it after the dialog returns OK.
    ''' </summary>
    Public Sub saveassb()
        For I As Integer = 0 To ListView1.SelectedItems.Count - 1
            Try
                ' Answering No ends the whole export, so songs later in the selection are not
                ' copied.
                If IO.File.Exists(SaveFileDialog2.FileName) Then
                    If MessageBox.Show("This file already exists. Would you like to overwrite?", "File Write Error", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                        IO.File.Delete(SaveFileDialog2.FileName)
                    Else
                        Exit Sub
                    End If
                End If
                ' CopyFile without its overwrite flag throws when the destination exists, which is
                ' why the existing file is deleted first.
                My.Computer.FileSystem.CopyFile(ListView1.SelectedItems(I).Tag, SaveFileDialog2.FileName)
            Catch ex As Exception
                MsgBox("An error occurred:  " & ex.Message & vbNewLine & vbNewLine & "An error report will now be sent to Dallavex.")
                Dim st As New StackTrace
                SendErrorReport.ErrorMsg = ex.Message
                SendErrorReport.SubjectLine = "Song Bank Runtime Error While Exporting Songs as a Song Bank File"
                SendErrorReport.LineNumber = st.GetFrame(0).GetFileLineNumber
                SendErrorReport.MethodName = st.GetFrame(0).GetMethod.Name
                SendErrorReport.WhichForm = Name
                SendErrorReport.Show()

            End Try
        Next
    End Sub
    ''' <summary>
    ''' Builds the e-mail text for the selected songs and writes it to emailBodyFile, which
    ''' EmailToolStripMenuItem_Click then reads and deletes. It has to run before that reader.
    ''' </summary>
    Public Sub SAVEASFORMAT()
        For I As Integer = 0 To ListView1.SelectedItems.Count - 1
            Try
                Dim songFile = ListView1.SelectedItems(I).Tag

                Dim name As String = IO.File.ReadLines(songFile)(0)
                Dim month As String = System.IO.File.ReadLines(songFile)(1)
                Dim day As String = System.IO.File.ReadLines(songFile)(2)
                Dim year As String = System.IO.File.ReadLines(songFile)(3)
                Dim inspiration As String = System.IO.File.ReadLines(songFile)(4)
                Dim audioPath As String = System.IO.File.ReadLines(songFile)(5)
                Dim picturePath As String = System.IO.File.ReadLines(songFile)(6)
                Dim album As String = System.IO.File.ReadLines(songFile)(7)
                Dim lyrics As String = System.IO.File.ReadLines(songFile)(8)
                Dim scale As String = ipanel.ComboBox1.Items(System.IO.File.ReadLines(songFile)(9)).ToString
                Dim ch1 As String = System.IO.File.ReadLines(songFile)(10)
                Dim ch2 As String = System.IO.File.ReadLines(songFile)(11)
                Dim ch3 As String = System.IO.File.ReadLines(songFile)(12)
                Dim ch4 As String = System.IO.File.ReadLines(songFile)(13)
                Dim ch5 As String = System.IO.File.ReadLines(songFile)(14)
                Dim ch6 As String = System.IO.File.ReadLines(songFile)(15)
                Dim ch7 As String = System.IO.File.ReadLines(songFile)(16)
                Dim ch8 As String = System.IO.File.ReadLines(songFile)(17)
                Dim ch9 As String = System.IO.File.ReadLines(songFile)(18)
                Dim ch10 As String = System.IO.File.ReadLines(songFile)(19)
                Dim checks As String = System.IO.File.ReadLines(songFile)(20)
                Dim author As String


                ' The author is the name set in settings, or the Windows user name when that box
                ' is empty.
                If settings.TextBox1.Text = "" Then
                    author = Environment.UserName
                Else
                    author = settings.TextBox1.Text
                End If

                ' False means overwrite, so each selected song replaces the previous body and the
                ' file ends up holding the last one written.
                Dim writer As New IO.StreamWriter(emailBodyFile, False)
                ' Line breaks are written as %0A because the text goes into a mailto URL. The
                ' lyrics are already stored with %0A, so they pass through unchanged.
                writer.Write(name.ToUpper & "%0A%0AWritten on " & month & "/" & day & "/" & year & " by " & author & "%0A%0AInspired by " & inspiration & "%0A%0AIn the key of " & scale & "%0A%0A" & lyrics)
                writer.Close()

            Catch ex As Exception
                MsgBox("An error occurred:  " & ex.Message & vbNewLine & vbNewLine & "An error report will now be sent to Dallavex.")
                Dim st As New StackTrace
                SendErrorReport.ErrorMsg = ex.Message
                SendErrorReport.SubjectLine = "Song Bank Runtime Error While Preparing Songs to be Exported via Email"
                SendErrorReport.LineNumber = st.GetFrame(0).GetFileLineNumber
                SendErrorReport.MethodName = st.GetFrame(0).GetMethod.Name
                SendErrorReport.WhichForm = Name
                SendErrorReport.Show()
            End Try

        Next
    End Sub

    ''' <summary>
    ''' Loads every field of a song file into the newsong form and shows it as a saved song whose
    ''' name cannot be edited. Any exception while reading or filling the form ends in the message
    ''' at the end.
    ''' </summary>
    Public Sub OpenSong(ByVal file As String)
        ' Closes any open editor first, so fields from a song shown earlier are not mixed into
        ' this one.
        newsong.Close()


        Try
            Dim name As String = IO.File.ReadLines(file)(0)
            Dim month As String = System.IO.File.ReadLines(file)(1)
            Dim day As String = System.IO.File.ReadLines(file)(2)
            Dim year As String = System.IO.File.ReadLines(file)(3)
            Dim inspiration As String = System.IO.File.ReadLines(file)(4)
            Dim audioPath As String = System.IO.File.ReadLines(file)(5)
            Dim picturePath As String = System.IO.File.ReadLines(file)(6)
            Dim album As String = System.IO.File.ReadLines(file)(7)
            Dim lyrics As String = System.IO.File.ReadLines(file)(8)
            Dim scale As String = System.IO.File.ReadLines(file)(9)
            Dim ch1 As String = System.IO.File.ReadLines(file)(10)
            Dim ch2 As String = System.IO.File.ReadLines(file)(11)
            Dim ch3 As String = System.IO.File.ReadLines(file)(12)
            Dim ch4 As String = System.IO.File.ReadLines(file)(13)
            Dim ch5 As String = System.IO.File.ReadLines(file)(14)
            Dim ch6 As String = System.IO.File.ReadLines(file)(15)
            Dim ch7 As String = System.IO.File.ReadLines(file)(16)
            Dim ch8 As String = System.IO.File.ReadLines(file)(17)
            Dim ch9 As String = System.IO.File.ReadLines(file)(18)
            Dim ch10 As String = System.IO.File.ReadLines(file)(19)
            Dim checks As String = System.IO.File.ReadLines(file)(20)
            Try
                ' lyrics is Nothing when the file has fewer than nine lines. Replace then throws,
                ' and the catch assigns the Nothing value directly.
                Dim lyrics2 As String = lyrics.Replace("%0A", Environment.NewLine)
                newsong.lyrics.Text = lyrics2
            Catch
                newsong.lyrics.Text = lyrics

            End Try
            newsong.sname.Text = name
            newsong.m.Text = month
            newsong.d.Text = day
            newsong.y.Text = year
            newsong.inspiration.Text = inspiration
            newsong.Albumtxt.Text = album
            ' The scale line is passed on as the raw stored index text, not turned into a name as
            ' the exports do.
            newsong.key = scale
            newsong.ch1 = ch1
            newsong.ch2 = ch2
            newsong.ch3 = ch3
            newsong.ch4 = ch4
            newsong.ch5 = ch5
            newsong.ch6 = ch6
            newsong.ch7 = ch7
            newsong.ch8 = ch8
            newsong.ch9 = ch9
            newsong.ch10 = ch10
            newsong.checks = checks
            ' The window title comes from the file name, not from the title line inside the file.
            Dim nameparsefromfile As String = IO.Path.GetFileNameWithoutExtension(file)
            ' An empty picture path means no picture. A path that no longer exists only warns, and
            ' the song still opens without it.
            If picturePath = "" Then
            Else
                If IO.File.Exists(picturePath) Then
                    newsong.piclabel.Text = picturePath
                    newsong.PictureBox1.Image = Image.FromFile(picturePath)
                Else
                    MsgBox("Cannot find specified image. Is it possible it was moved or deleted?")
                End If
            End If

            ' When the song was opened from the command line or the search box with nothing
            ' selected, this throws. savesong finds the song's row by its file, not by songIndex.
            Try
                newsong.songIndex = ListView1.SelectedItems(0).Index
            Catch ex As Exception
            End Try
            ' The same rule as for the picture: empty means no audio, and a missing file warns but
            ' the song still opens.
            If audioPath = "" Then
            Else
                If IO.File.Exists(audioPath) Then
                    newsong.audioPath = audioPath
                    newsong.TextBox1.Text = audioPath
                Else
                    MsgBox("Cannot find specified audio track. Is it possible it was moved or deleted?")
                End If
            End If
            newsong.Text = nameparsefromfile
            ' The name is locked because the error message below expects the song name to match
            ' the file name.
            newsong.sname.ReadOnly = True
            newsong.sname.Enabled = False
            newsong.Icon = My.Resources.Folder_Open
            ' isSaved and Tag tell the editor that this is an existing file and where it lives.
            newsong.isSaved = True
            newsong.Tag = file
            newsong.Show()
            newsong.Focus()
        Catch ex As Exception
            MsgBox("We're sorry, but we could not open your song! The file may be corrupt or have illegal characters in its name. Also, the song name needs to match the file name. If you recently renamed the file, please change it back to its original title. Thank you.", MsgBoxStyle.Exclamation, "Could not open file")
        End Try
    End Sub
    ''' <summary>
    ''' Adds up the on-disk size of every listed song and shows it with a unit. Each unit is 1024
    ''' of the one before, so each step compares and divides the value left by 1024. For example,
    ''' 3,500,000 bytes becomes 3417.97 KB, then 3.34 MB.
    ''' </summary>
    Public Sub countBytes()
        Dim inBytes As Double
        For count As Integer = 0 To ListView1.Items.Count - 1
            ' Files that no longer exist are skipped, so a song deleted outside the program simply
            ' stops counting.
            If IO.File.Exists(ListView1.Items(count).Tag) Then inBytes += New System.IO.FileInfo(ListView1.Items(count).Tag).Length
        Next
        Dim indicator As String = ""
        ' Totals under 1024 keep their value. For example, 800 bytes shows as "800 Bytes".
        If inBytes < 1024 Then
            indicator = "Bytes"
        End If
        If inBytes >= 1024 Then
            indicator = "KB"
            inBytes = inBytes / 1024

        End If
        If inBytes >= 1024 Then
            indicator = "MB"
            inBytes = inBytes / 1024
        End If
        If inBytes >= 1024 Then
            indicator = "GB"
            inBytes = inBytes / 1024
        End If
        ' TB is the largest unit, so a total of 1024 TB or more still shows in TB.
        If inBytes >= 1024 Then
            indicator = "TB"
            inBytes = inBytes / 1024
        End If
        ' The value is rounded to two places only at the end, after all the divisions.
        inBytes = Math.Round(inBytes, 2)
        ToolStripStatusLabel5.Text = inBytes & " " & indicator
    End Sub
    ''' <summary>
    ''' Records the login time, makes sure the default Songs folder exists, and fills the list.
    ''' After that it sums the sizes and removes a leftover update.exe.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Saved straight away, so the stored login time is kept even if the program exits early.
        My.Settings.loginTime = DateTime.Now.ToShortTimeString
        My.Settings.Save()
        If Not IO.Directory.Exists(Application.StartupPath & "\Songs") Then
            IO.Directory.CreateDirectory(Application.StartupPath & "\Songs")
        End If
        ' Wires Ctrl+N to every direct child control so the shortcut works whichever one has
        ' focus. Controls nested deeper are not covered.
        For Each child As Control In Controls
            AddHandler child.KeyDown, AddressOf Form1_KeyDown
        Next
        ' An empty setting falls back to the Songs folder created above.
        If My.Settings.SaveLocation = "" Then My.Settings.SaveLocation = Application.StartupPath & "\Songs"
        changereg()

        ' Subfolders are searched as well, so songs sorted into folders under the save location
        ' are listed.
        For Each file As String In My.Computer.FileSystem.GetFiles(My.Settings.SaveLocation, FileIO.SearchOption.SearchAllSubDirectories, "*.sb")
            populate(file)
        Next

        ' Every file remembered in ExtraExtra, one per line
        Dim lines = My.Settings.ExtraExtra.Split(vbLf)
        ' ImportFromToolStripMenuItem_Click appends each path with vbNewLine (CR LF), so splitting
        ' on LF leaves a trailing CR that is stripped here. For example, "a.sb" CR LF "b.sb" CR LF
        ' splits into "a.sb" CR, "b.sb" CR and an empty last entry, which fails File.Exists and is
        ' skipped.
        For currentLine As Integer = 0 To lines.Length - 1
            Dim s As String = lines(currentLine)
            If IO.File.Exists(s.Replace(vbCr, "")) Then
                populate(s.Replace(vbCr, ""))
            End If

        Next

        ' Lets the window process pending messages before the files are summed.
        Application.DoEvents()
        countBytes()
        ' Deletes an update.exe in the program folder if one is there.
        If IO.File.Exists(Application.StartupPath & "\update.exe") Then
            IO.File.Delete(Application.StartupPath & "\update.exe")

        End If
    End Sub



    Private Sub Form1_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' With no arguments, CommandLineArgs(0) throws, and the empty catch lets startup go on.
        ' With a file argument, the song is opened and the what's-new window and background are
        ' skipped.
        If My.Application.CommandLineArgs IsNot Nothing Then
            Try
                OpenSong(My.Application.CommandLineArgs(0))
                Exit Sub
            Catch ex As Exception
            End Try
        End If
        If My.Settings.DisplayWhatsNew = True Then
            WhatsNew.Show()

        End If
        ' The background image is applied only when the stored root path exists. Any failure while
        ' loading it leaves the list without a background.
        Try
            If My.Settings.root IsNot Nothing Then
                If IO.File.Exists(My.Settings.root) Then
                    ListView1.BackgroundImage = Image.FromFile(settings.TextBox2.Text)
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Recounts on every repaint, so the size follows files that change on disk while the window is
    ''' open.
    ''' </summary>
    Private Sub Form1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        countBytes()
    End Sub

    Private Sub Form1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Modifiers must be exactly Control, so Ctrl+Shift+N does nothing here. The new editor is
        ' filled with today's date.
        If e.KeyCode = Keys.N AndAlso e.Modifiers = Keys.Control Then
            newsong.Close()
            newsong.m.Text = My.Computer.Clock.LocalTime.Month.ToString
            newsong.d.Text = My.Computer.Clock.LocalTime.Day.ToString
            newsong.y.Text = My.Computer.Clock.LocalTime.Year.ToString
            newsong.Show()
        End If
    End Sub


    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Ends the whole application, so other open forms close with the main window.
        Application.Exit()
    End Sub

    Private Sub Label1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.Click
        TrackSong.Show()
    End Sub

    ''' <summary>
    ''' Opens an empty editor dated today and marked unsaved.
    ''' </summary>
    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        newsong.Close()
        newsong.m.Text = My.Computer.Clock.LocalTime.Month.ToString
        newsong.d.Text = My.Computer.Clock.LocalTime.Day.ToString
        newsong.y.Text = My.Computer.Clock.LocalTime.Year.ToString
        newsong.isSaved = False
        newsong.Show()
    End Sub

    Private Sub TextFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextFileToolStripMenuItem.Click
        For I As Integer = 0 To ListView1.SelectedItems.Count - 1
            ' Only pre-fills the dialog. With several songs selected, the name left is that of the
            ' last one.
            SaveFileDialog1.FileName = ListView1.SelectedItems(I).Text & ".txt"

        Next

        ' Every selected song is written to the one chosen path, and the overwrite question is
        ' asked for each.
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            For I As Integer = 0 To ListView1.SelectedItems.Count - 1
                Try
                    Dim songFile = ListView1.SelectedItems(I).Tag

                    Dim name As String = IO.File.ReadLines(songFile)(0)
                    Dim month As String = System.IO.File.ReadLines(songFile)(1)
                    Dim day As String = System.IO.File.ReadLines(songFile)(2)
                    Dim year As String = System.IO.File.ReadLines(songFile)(3)
                    Dim inspiration As String = System.IO.File.ReadLines(songFile)(4)
                    Dim audioPath As String = System.IO.File.ReadLines(songFile)(5)
                    Dim picturePath As String = System.IO.File.ReadLines(songFile)(6)
                    Dim album As String = System.IO.File.ReadLines(songFile)(7)
                    Dim lyrics As String = System.IO.File.ReadLines(songFile)(8)
                    Dim scale As String = ipanel.ComboBox1.Items(System.IO.File.ReadLines(songFile)(9)).ToString
                    Dim ch1 As String = System.IO.File.ReadLines(songFile)(10)
                    Dim ch2 As String = System.IO.File.ReadLines(songFile)(11)
                    Dim ch3 As String = System.IO.File.ReadLines(songFile)(12)
                    Dim ch4 As String = System.IO.File.ReadLines(songFile)(13)
                    Dim ch5 As String = System.IO.File.ReadLines(songFile)(14)
                    Dim ch6 As String = System.IO.File.ReadLines(songFile)(15)
                    Dim ch7 As String = System.IO.File.ReadLines(songFile)(16)
                    Dim ch8 As String = System.IO.File.ReadLines(songFile)(17)
                    Dim ch9 As String = System.IO.File.ReadLines(songFile)(18)
                    Dim ch10 As String = System.IO.File.ReadLines(songFile)(19)
                    Dim checks As String = System.IO.File.ReadLines(songFile)(20)
                    Dim author As String


                    If settings.TextBox1.Text = "" Then
                        author = Environment.UserName
                    Else
                        author = settings.TextBox1.Text
                    End If
                    If IO.File.Exists(SaveFileDialog1.FileName) Then
                        If MessageBox.Show("This file already exists. Would you like to overwrite?", "File Write Error", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                            IO.File.Delete(SaveFileDialog1.FileName)
                        Else
                            ' Answering No leaves the whole export, so the remaining songs are not
                            ' written.
                            Exit Sub
                        End If
                    End If
                    Dim writer As New IO.StreamWriter(SaveFileDialog1.FileName, False)
                    ' Same layout as SAVEASFORMAT but with real line breaks, because %0A in the
                    ' lyrics is turned back into vbNewLine for a plain text file.
                    writer.Write(name.ToUpper & vbNewLine & vbNewLine & "Written on " & month & "/" & day & "/" & year & " by " & author & vbNewLine & vbNewLine & "Inspired by " & inspiration & vbNewLine & vbNewLine & "In the key of " & scale & vbNewLine & vbNewLine & lyrics.Replace("%0A", vbNewLine))
                    writer.Close()

                Catch ex As Exception
                    MsgBox("An error occurred:  " & ex.Message & vbNewLine & vbNewLine & "An error report will now be sent to Dallavex.")
                    Dim st As New StackTrace
                    SendErrorReport.ErrorMsg = ex.Message
                    SendErrorReport.SubjectLine = "Song Bank Runtime Error While Exporting Songs as a Text File"
                    SendErrorReport.LineNumber = st.GetFrame(0).GetFileLineNumber
                    SendErrorReport.MethodName = st.GetFrame(0).GetMethod.Name
                    SendErrorReport.WhichForm = Name
                    SendErrorReport.Show()
                End Try
            Next
        End If
    End Sub

    ''' <summary>
    ''' Pre-fills the .sb file name from the selection, then has saveassb copy the files.
    ''' </summary>
    Private Sub SongBankFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SongBankFileToolStripMenuItem.Click
        For I As Integer = 0 To ListView1.SelectedItems.Count - 1
            SaveFileDialog2.FileName = ListView1.SelectedItems(I).Text & ".sb"

        Next

        If SaveFileDialog2.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' When the dialog has its own overwrite prompt, the user has already confirmed, so the
            ' existing file is removed before saveassb runs and its second prompt does not appear.
            If SaveFileDialog2.OverwritePrompt = 1 Then
                If IO.File.Exists(SaveFileDialog2.FileName) Then
                    Kill(SaveFileDialog2.FileName)
                    saveassb()
                Else
                    saveassb()
                End If
            Else
                saveassb()
            End If
        End If

    End Sub

    Private Sub ToFacebookToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToFacebookToolStripMenuItem.Click, ToFacebookToolStripMenuItem1.Click
        PostToFacebook.Show()
    End Sub

    Private Sub ToTwitterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToTwitterToolStripMenuItem.Click, ToTwitterToolStripMenuItem1.Click
        PostToTwitter.Show()
    End Sub

    ''' <summary>
    ''' Writes the mail body through SAVEASFORMAT, then opens one mailto message for each selected
    ''' song through a WebBrowser. The message goes to the system mail program.
    ''' </summary>
    Private Sub EmailToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmailToolStripMenuItem.Click, ToMailRecipientToolStripMenuItem.Click
        SAVEASFORMAT()
        For I As Integer = 0 To ListView1.SelectedItems.Count - 1
            Dim songFile As String
            songFile = ListView1.SelectedItems(I).Tag

            Dim wb As New System.Windows.Forms.WebBrowser
            Dim body = My.Computer.FileSystem.ReadAllText(emailBodyFile)
            Dim fName As String
            Dim rtnVal As Integer
            fName = Space(100)
            rtnVal = GetShortPathName(songFile, fName, 100)
            fName = Microsoft.VisualBasic.Left(fName, rtnVal)
            ' The subject is fully escaped. In the body only & and # are escaped, so they do not
            ' end the body field or start a fragment, while the %0A breaks already in the text
            ' remain encoded newlines.
            wb.Navigate("mailto:?subject=" & Uri.EscapeDataString(ListView1.SelectedItems(I).Text) & "&body=" & body.Replace("&", "%26").Replace("#", "%23"))


        Next
        ' The temp body file is removed after all messages are opened, so each run rebuilds it.
        IO.File.Delete(emailBodyFile)
    End Sub

    ''' <summary>
    ''' Lists song files from anywhere and remembers their paths in ExtraExtra so Form1_Load lists
    ''' them again next time.
    ''' </summary>
    Private Sub ImportFromToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportFromToolStripMenuItem.Click
        OpenFileDialog1.InitialDirectory = My.Settings.SaveLocation
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            For Each file As String In OpenFileDialog1.FileNames
                populate(file)

                ' A path is appended even if it is already remembered. populate's duplicate check
                ' keeps the list from showing it twice at the next load.
                My.Settings.ExtraExtra &= file & vbNewLine
                My.Settings.Save()
            Next


        End If
    End Sub

    Private Sub ViewTopicsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewTopicsToolStripMenuItem.Click
        Try
            ' Any failure to start the help file, including a missing file, shows the reinstall
            ' message.
            Process.Start(Application.StartupPath & "/help.chm")
        Catch ex As Exception
            MsgBox("Could not find the help file! Please reinstall Song Bank to get this file back in its proper place.", MsgBoxStyle.OkOnly, "Oh No!")
        End Try
    End Sub

    Private Sub ReportErrorToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportErrorToolStripMenuItem1.Click
        Report.Show()
    End Sub

    Private Sub CheckForUpdatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckForUpdatesToolStripMenuItem.Click
        check4updates.Show()
    End Sub

    Private Sub SettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsToolStripMenuItem.Click
        settings.Show()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        About.Show()
    End Sub

    Private Sub ListView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.DoubleClick
        For I As Integer = 0 To ListView1.SelectedItems.Count - 1
            ' OpenSong closes the editor each time, so with several rows selected the last one is
            ' the one left open.
            OpenSong(ListView1.SelectedItems(I).Tag)
        Next
    End Sub

    Private Sub ListView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListView1.KeyDown
        ' Each selected song is confirmed and deleted on its own through deletesong.
        If e.KeyCode = Keys.Delete Then
            For i As Integer = 0 To ListView1.SelectedItems.Count - 1
                deletesong(ListView1.SelectedItems(i).Index)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Only toggles Ascending and Descending. ListView sorts by item text, the title column,
    ''' whichever column was clicked, and a list whose Sorting is None is not changed.
    ''' </summary>
    Private Sub ListView1_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles ListView1.ColumnClick
        If ListView1.Sorting = Windows.Forms.SortOrder.Ascending Then
            ListView1.Sorting = Windows.Forms.SortOrder.Descending
        ElseIf ListView1.Sorting = Windows.Forms.SortOrder.Descending Then
            ListView1.Sorting = Windows.Forms.SortOrder.Ascending
        End If
    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged
        Try
            ' SelectedItems(0) throws when nothing is selected, and that exception is what turns
            ' Export off.
            Dim selectedTitle = ListView1.SelectedItems(0).Text

            ExportToolStripMenuItem.Enabled = True
        Catch ex As Exception

            ExportToolStripMenuItem.Enabled = False
        End Try
    End Sub

    ''' <summary>
    ''' TextBox2.Tag holds the grey hint text. Clicking clears the box only while that hint is
    ''' shown.
    ''' </summary>
    Private Sub TextBox2_Click(sender As System.Object, e As System.EventArgs) Handles TextBox2.Click
        If TextBox2.Text = TextBox2.Tag Then
            TextBox2.Clear()
            TextBox2.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Searches as the user types. A row matches when its title starts with the text or its lyrics
    ''' column (SubItems(4)) contains it anywhere.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        Try
            If Not TextBox2.Text.Trim = "" Then
                For Each i As ListViewItem In ListView1.Items
                    ' Each match overwrites ToolTip1.Tag, so the last match in list order wins.
                    ' For example, with rows "Rain" and then "Rainbow", typing "Rain" matches both
                    ' and leaves Rainbow's path.
                    If (InStr(i.Text, TextBox2.Text) = 1) Or (InStr(i.SubItems(4).Text, TextBox2.Text)) Then
                        ToolTip1.Show("Detected song: " & i.Text, TextBox2)
                        ToolTip1.Tag = i.Tag
                    End If

                Next
            Else
                ToolTip1.Hide(TextBox2)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub TextBox2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2.KeyDown
        If e.KeyCode = Keys.Enter Then
            Try
                ' Enter opens the file remembered by the last match in ToolTip1.Tag.
                OpenSong(ToolTip1.Tag)

            Catch ex As Exception
                MsgBox("Song doesn't exist.", MsgBoxStyle.OkOnly, "Error")
            End Try

        End If
    End Sub
    ''' <summary>
    ''' Leaving an empty box puts the grey hint back, which is what TextBox2_Click checks for.
    ''' </summary>
    Private Sub TextBox2_Leave(sender As Object, e As System.EventArgs) Handles TextBox2.Leave
        If TextBox2.Text = "" Then
            TextBox2.Text = TextBox2.Tag
            TextBox2.ForeColor = Color.DarkGray
        End If
    End Sub


    ''' <summary>
    ''' Cancelling when SelectedItems(0) throws keeps the menu from opening with no row selected.
    ''' Its handlers can therefore read SelectedItems(0) directly.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        Try
            Dim selectedTitle = ListView1.SelectedItems(0).Text
        Catch ex As Exception
            e.Cancel = True
        End Try
    End Sub

    Private Sub OpenContainingFolderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenContainingFolderToolStripMenuItem.Click
        ' Explorer's /select switch opens the containing folder with the file highlighted. The
        ' path is quoted so spaces survive.
        Shell("explorer /select,""" & ListView1.SelectedItems(0).Tag & """", vbNormalFocus)
    End Sub

    Private Sub OpenSongToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenSongToolStripMenuItem.Click
        OpenSong(ListView1.SelectedItems(0).Tag)
    End Sub

    Private Sub WhatsNewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WhatsNewToolStripMenuItem.Click
        WhatsNew.Show()
    End Sub

    Private Sub DeleteSongToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteSongToolStripMenuItem.Click
        For i As Integer = 0 To ListView1.SelectedItems.Count - 1
            deletesong(ListView1.SelectedItems(i).Index)
        Next
    End Sub

    Private Sub VisitDallavexToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VisitDallavexToolStripMenuItem.Click
        ' Opens the site in the default browser.
        Process.Start("http://www.dallavex.example/")
    End Sub

End Class
