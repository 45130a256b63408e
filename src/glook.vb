Public Class glook
    ' E-shape barre chords (major, minor, 7th), frets on E A D G B e with the root on the open low E.
    Private ReadOnly shapes As Integer()() = {New Integer() {0, 2, 2, 1, 0, 0}, New Integer() {0, 2, 2, 0, 0, 0}, New Integer() {0, 2, 0, 1, 0, 0}}

    Private Sub glook_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 0
    End Sub

    ''' <summary>Moves the shape up to the root's fret on the low E string: E is item 8, so Ab (item 0) is fret 4.</summary>
    Private Sub ShowFrets(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged, ComboBox2.SelectedIndexChanged
        If ComboBox2.SelectedIndex < 0 Then Exit Sub
        Dim fret = (ComboBox1.SelectedIndex + 4) Mod 12
        Label2.Text = String.Join("", shapes(ComboBox2.SelectedIndex).Select(Function(s) (s + fret).ToString.PadRight(4)))
    End Sub
End Class
