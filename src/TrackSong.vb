Public Class TrackSong

    ''' <summary>Counts the songs of Form1's list, and per year from its Date column (m/d/yyyy).</summary>
    Private Sub TrackSong_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim songs = Form1.ListView1.Items.Cast(Of ListViewItem)()
        Label1.Text = "Songs in your bank: " & songs.Count
        For Each y In songs.GroupBy(Function(i) i.SubItems(1).Text.Split("/"c).Last).OrderBy(Function(g) g.Key)
            ListBox1.Items.Add(y.Key & ": " & y.Count)
        Next
        Label2.Text = "This session began at " & My.Settings.loginTime
    End Sub
End Class
