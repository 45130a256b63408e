''' <summary>
''' Asks Dallavex for the newest version as soon as it is shown. A newer one, if the user agrees,
''' is downloaded as update.exe beside the program (Form1_Load deletes it at the next start),
''' started, and Song Bank ends.
''' </summary>
Public Class check4updates
    Private Sub check4updates_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Application.DoEvents()
        Dim installed = My.Application.Info.Version
        Try
            Using wc As New Net.WebClient
                Dim newest As New Version(wc.DownloadString(Url("version")).Trim())
                If newest <= installed Then
                    MsgBox("Song Bank " & installed.ToString & " is up to date.", MsgBoxStyle.Information, "Up to Date")
                ElseIf MsgBox("Song Bank " & newest.ToString & " is available (you have " & installed.ToString & "). Download and install it now?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Update Available") = MsgBoxResult.Yes Then
                    wc.DownloadFile(Url("update.exe"), Application.StartupPath & "\update.exe")
                    Process.Start(Application.StartupPath & "\update.exe")
                    Application.Exit()
                    Return
                End If
            End Using
        Catch ex As Exception
            MsgBox(NoAnswer, MsgBoxStyle.Exclamation, "Could Not Reach Dallavex")
        End Try
        Close()
    End Sub
End Class
