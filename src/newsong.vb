''' <summary>
''' The song window, for a new song (New, Ctrl+N) or one that Form1.OpenSong loaded. ipanel fills
''' key, ch1..ch10 and checks.
''' </summary>
Public Class newsong
    Public key As String = "0"
    Public ch1, ch2, ch3, ch4, ch5, ch6, ch7, ch8, ch9, ch10, checks, audioPath As String
    Public songIndex As Integer
    Public isSaved As Boolean

    ''' <summary>
    ''' Writes the 21 lines that OpenSong and populate read: a new song into the save folder under
    ''' its title, an opened one back to its file (Tag). Then the row whose Tag is that file shows
    ''' the saved values.
    ''' </summary>
    Public Sub savesong()
        If sname.Text.Trim = "" Then
            MsgBox("Please give your song a title before saving it.", MsgBoxStyle.Exclamation, "No Title")
            Exit Sub
        End If
        If Not isSaved Then
            ' The title names the file, so it holds no character that a Windows file name can't.
            If sname.Text.IndexOfAny("\/:*?""<>|".ToCharArray) >= 0 Then
                MsgBox("A song title can't hold any of these characters: \ / : * ? "" < > |", MsgBoxStyle.Exclamation, "Title")
                Exit Sub
            End If
            Dim file = My.Settings.SaveLocation & "\" & sname.Text & ".sb"
            If IO.File.Exists(file) Then
                MsgBox("A song with this title is already saved. Open it to change it.", MsgBoxStyle.Exclamation, "Song Exists")
                Exit Sub
            End If
            Tag = file
        End If
        ' Each line ends with a line break, so an empty last line (no instruments yet) is still read.
        IO.File.WriteAllLines(Tag, {sname.Text, m.Text, d.Text, y.Text, inspiration.Text, audioPath, piclabel.Text, Albumtxt.Text,
                                    Join(lyrics.Lines, "%0A"), key, ch1, ch2, ch3, ch4, ch5, ch6, ch7, ch8, ch9, ch10, checks})
        sname.ReadOnly = True
        sname.Enabled = False
        isSaved = True
        Text = IO.Path.GetFileNameWithoutExtension(Tag)
        Dim rows = Form1.ListView1.Items
        Dim row = rows.Cast(Of ListViewItem).FirstOrDefault(Function(r) r.Tag = Tag)
        If row IsNot Nothing Then rows.Remove(row)
        Form1.populate(Tag)
        Form1.countBytes()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            piclabel.Text = OpenFileDialog1.FileName
            PictureBox1.Image = Image.FromFile(OpenFileDialog1.FileName)
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If OpenFileDialog2.ShowDialog() = DialogResult.OK Then
            audioPath = OpenFileDialog2.FileName
            TextBox1.Text = audioPath
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ipanel.Show()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        savesong()
    End Sub
End Class
