''' <summary>
''' Edits the stored preferences: a file, the save folder, the list's font and colour, and the Song
''' Bank password. Font and colour go straight into My.Settings, and the main list's bindings are
''' read again so the list changes at once. The password is stored only by Save (Button5), encrypted
''' with Passwords.Protect. When doclose is set, Save also closes this window and has PostToTwitter
''' check the login again.
''' </summary>
Public Class settings
    ''' <summary>Set by PostToTwitter's login link: Save then closes this window and refreshes that one.</summary>
    Public doclose As Boolean

    Private Sub settings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Unprotect gives "" when there is no value this user can read, so the box starts empty
        ' instead of failing.
        SBPW.Text = Passwords.Unprotect(My.Settings.SBPassword)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then TextBox2.Text = OpenFileDialog1.FileName
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Starts the browser at the folder already typed, so an unchanged Cancel keeps it.
        FolderBrowserDialog1.SelectedPath = TextBox3.Text
        If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then TextBox3.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Preselects the current font, so cancelling the dialog changes nothing.
        FontDialog1.Font = My.Settings.listfont
        If FontDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            My.Settings.listfont = FontDialog1.Font
            ' Mono's bindings miss the setting's PropertyChanged, so the list reads it again.
            Form1.ListView1.DataBindings("Font").ReadValue()
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ColorDialog1.Color = My.Settings.listcolor
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            My.Settings.listcolor = ColorDialog1.Color
            ' Reads the colour binding again as for the font, then Refresh repaints the rows that
            ' are already drawn.
            Form1.ListView1.DataBindings("ForeColor").ReadValue()
            Form1.ListView1.Refresh()
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' An empty box is stored as "", since Protect passes an empty password through
        ' unencrypted.
        My.Settings.SBPassword = Passwords.Protect(SBPW.Text)
        My.Settings.Save()
        If doclose Then
            Close()
            PostToTwitter.CheckSBLogin()
        End If
    End Sub
End Class
