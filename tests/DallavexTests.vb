''' <summary>Report Error, the error report after a caught error and Check For Updates, against the Dallavex stand-in.</summary>
Public Class DallavexTests
    Shared ReadOnly Server As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "dallavex-" & Guid.NewGuid().ToString("N"))).FullName
    Shared ReadOnly Reports As String = Path.Combine(Server, "reports.txt")

    Shared Sub New()
        Dim free As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        free.Start()
        Dim port = CType(free.LocalEndpoint, Net.IPEndPoint).Port
        free.Stop()
        Dim t As New Threading.Thread(Sub() DallavexStandIn.Program.Main({port.ToString(), Server})) With {.IsBackground = True}
        t.Start()
        ' DallavexUrl is application-scoped: in memory, for this run only, it points at the stand-in.
        Song_Bank.My.MySettings.Default("DallavexUrl") = "http://127.0.0.1:" & port & "/"
        For i = 1 To 50
            Try
                Using New Net.Sockets.TcpClient("127.0.0.1", port)
                End Using
                Exit For
            Catch ex As Net.Sockets.SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Each test starts without reports.txt, so File.Exists and ReadAllText see only what that test
    ''' sent. File.Delete does not throw when the file is absent.
    ''' </summary>
    Public Sub New()
        File.Delete(Reports)
        Ui.NewBank()
    End Sub

    <Fact>
    Public Sub DeletingASongWhoseFileIsGoneSendsAnErrorReport()
        Dim song = Ui.WriteSong(Ui.NewBank(), "Gone")
        Ui.Run(New String() {},
               Sub(main)
                   ' Removing the song's file first makes the delete fail. The asserts then check
                   ' that the error form carries the subject, the method deletesong and the user's
                   ' text.
                   File.Delete(song)
                   main.ListView1.Items(0).Selected = True
                   Ui.Answers.Enqueue(DialogResult.Yes)
                   main.DeleteSongToolStripMenuItem.PerformClick()
                   Ui.Wait()
                   Dim form = Song_Bank.My.MyProject.Forms.SendErrorReport
                   form.Doing.Text = "deleting a song"
                   form.SendButton.PerformClick()
               End Sub)
        Dim sent = File.ReadAllText(Reports)
        Assert.Contains("Song Bank Runtime Error While Deleting Songs", sent)
        Assert.Contains("Method: deletesong", sent)
        Assert.Contains("What the user was doing: deleting a song", sent)
        ' "Report Sent" is the caption that SendReport shows only after a successful upload.
        Assert.Equal("Report Sent", Ui.Captions.Last())
    End Sub

    <Fact>
    Public Sub AnEmptyReportIsRefusedAndADescribedOneIsSent()
        Ui.Run(New String() {},
               Sub(main)
                   main.ReportErrorToolStripMenuItem1.PerformClick()
                   Dim form = Song_Bank.My.MyProject.Forms.Report
                   form.Description.Text = "  "
                   form.SendButton.PerformClick()
                   Assert.False(File.Exists(Reports))
                   form.Description.Text = "The list forgets my songs."
                   form.SendButton.PerformClick()
               End Sub)
        Assert.Equal({"Nothing to Send", "Report Sent"}, Ui.Captions)
        Assert.Contains("The list forgets my songs.", File.ReadAllText(Reports))
    End Sub

    <Theory>
    <InlineData("1.0.0.0", "Up to Date")>
    <InlineData("1.0.1", "Update Available")>
    Public Sub CheckForUpdatesComparesTheNewestVersionWithThisOne(ByVal newest As String, ByVal caption As String)
        File.WriteAllText(Path.Combine(Server, "version.txt"), newest)
        ' In the 1.0.1 case, a No to the Update Available question makes check4updates skip the
        ' download and go on to Close.
        Ui.Answers.Enqueue(DialogResult.No)
        Ui.Run(New String() {},
               Sub(main)
                   main.CheckForUpdatesToolStripMenuItem.PerformClick()
                   Ui.Wait(1000)
               End Sub)
        Assert.Equal({caption}, Ui.Captions)
    End Sub

    <Fact>
    Public Sub CheckForUpdatesSaysSoWhenDallavexDoesNotAnswer()
        Dim url = Song_Bank.My.MySettings.Default.DallavexUrl
        ' Nothing is expected to listen on loopback port 1, so the WebClient call throws and
        ' check4updates shows its NoAnswer message.
        Song_Bank.My.MySettings.Default("DallavexUrl") = "http://127.0.0.1:1/"
        Try
            Ui.Run(New String() {},
                   Sub(main)
                       main.CheckForUpdatesToolStripMenuItem.PerformClick()
                       Ui.Wait(1000)
                   End Sub)
        Finally
            Song_Bank.My.MySettings.Default("DallavexUrl") = url
        End Try
        Assert.Equal({"Could Not Reach Dallavex"}, Ui.Captions)
    End Sub
End Class
