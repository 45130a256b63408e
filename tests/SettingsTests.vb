''' <summary>
''' Drives the settings form through the running program and checks three of its effects: the author
''' name that signs a text export, the save folder that the next start reads, and the login shown
''' after saving from the login link. Each test starts from a fresh bank from Ui.NewBank and runs
''' the program with Ui.Run. Clicks happen inside the check callback, while file contents are
''' asserted after Run returns and the program's thread has ended.
''' </summary>
Public Class SettingsTests

    <Fact>
    Public Sub TheTextExportIsSignedWithTheAuthorSetInSettingsElseTheUserName()
        Dim folder = Ui.NewBank()
        Ui.WriteSong(folder, "Alpha")
        Dim signed = Path.Combine(folder, "signed.txt"), unsigned = Path.Combine(folder, "unsigned.txt")
        Ui.Run(New String() {},
               Sub(main)
                   main.SettingsToolStripMenuItem.PerformClick()
                   ' The menu click has already shown the settings form, so this shared default
                   ' instance is the one on screen.
                   Dim s = Song_Bank.My.MyProject.Forms.settings
                   s.TextBox1.Text = "Ada Lovelace"
                   main.ListView1.Items(0).Selected = True
                   ' The file dialog is modal and the next click blocks until the answerer timer
                   ' fills it in, so the path must be queued before the click.
                   Ui.PickFile(signed)
                   main.TextFileToolStripMenuItem.PerformClick()
                   ' No save button is pressed, so the test expects the export to read the open
                   ' form's box directly and fall back to the user name once it is empty.
                   s.TextBox1.Text = ""
                   Ui.PickFile(unsigned)
                   main.TextFileToolStripMenuItem.PerformClick()
               End Sub)
        Assert.Contains(" by Ada Lovelace" & vbNewLine, File.ReadAllText(signed))
        Assert.Contains(" by " & Environment.UserName & vbNewLine, File.ReadAllText(unsigned))
    End Sub

    <Fact>
    Public Sub TheSaveFolderSetInSettingsIsReadAtTheNextStart()
        Ui.NewBank()
        ' This folder is made apart from NewBank's, so the save location still points at the empty
        ' bank until the settings change it.
        Dim other = Path.Combine(Path.GetTempPath(), "songbank-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(other)
        Ui.WriteSong(other, "Elsewhere")
        Ui.Run(New String() {},
               Sub(main)
                   main.SettingsToolStripMenuItem.PerformClick()
                   Dim s = Song_Bank.My.MyProject.Forms.settings
                   s.TextBox3.Text = other
                   s.Button5.PerformClick()
                   ' When settings are opened from the menu, saving leaves the form open.
                   Assert.True(s.Visible)
               End Sub)
        ' A second start in the same process lists only "Elsewhere", which shows that the folder
        ' saved by Button5 is the one read at start.
        Ui.Run(New String() {},
               Sub(main) Assert.Equal({"Elsewhere"}, main.ListView1.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text)))
    End Sub

    <Fact>
    Public Sub SavingAfterTheTwitterLoginLinkClosesSettingsShowsWhoIsLoggedInAndKeepsNoPlainPassword()
        Ui.WriteSong(Ui.NewBank(), "Alpha")
        With Song_Bank.My.MySettings.Default
            .SBUserName = "ada"
            .SBEmail = "ada@mail.example"
            .SBPassword = ""
        End With
        Ui.Run(New String() {},
               Sub(main)
                   main.ListView1.Items(0).Selected = True
                   Dim tw = Song_Bank.My.MyProject.Forms.PostToTwitter
                   tw.Show()
                   Assert.True(tw.LogInLink.Visible)
                   ' A LinkLabel link has no PerformClick, so the click is raised through the
                   ' protected OnLinkClicked method.
                   Ui.Raise(tw.LogInLink, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(tw.LogInLink.Links(0)))
                   Dim s = Song_Bank.My.MyProject.Forms.settings
                   s.SBPW.Text = "secret"
                   s.Button5.PerformClick()
                   ' When settings are opened from the login link, saving closes and disposes the
                   ' form, unlike the menu path above.
                   Assert.True(s.IsDisposed)
                   Assert.False(tw.LogInLink.Visible)
                   Assert.Equal("You are currently logged in as ada", tw.loggedinas.Text)
                   Assert.DoesNotContain("secret", Song_Bank.My.MySettings.Default.SBPassword)
                   ' The disposed default instance is replaced by a new form, so "secret" must
                   ' come back from the stored setting rather than from the old text box.
                   Song_Bank.My.MyProject.Forms.settings.Show()
                   Assert.Equal("secret", Song_Bank.My.MyProject.Forms.settings.SBPW.Text)
               End Sub)
    End Sub
End Class
