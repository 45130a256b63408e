''' <summary>
''' What Song Bank asks of Dallavex, under the DallavexUrl setting: songbank/version,
''' songbank/update.exe and songbank/report.
''' </summary>
Module Dallavex
    Public Const NoAnswer As String = "Song Bank could not reach Dallavex. Please check your internet connection and try again later."

    Public Function Url(ByVal what As String) As String
        Return My.Settings.DallavexUrl.TrimEnd("/"c) & "/songbank/" & what
    End Function

    ''' <summary>Posts a report to Dallavex and says whether it went. True if it did.</summary>
    Public Function SendReport(ByVal report As String) As Boolean
        Try
            Using wc As New Net.WebClient With {.Encoding = System.Text.Encoding.UTF8}
                wc.UploadString(Url("report"), "Song Bank " & My.Application.Info.Version.ToString & vbNewLine & report)
            End Using
            MsgBox("Your report was sent to Dallavex. Thank you!", MsgBoxStyle.Information, "Report Sent")
            Return True
        Catch ex As Exception
            MsgBox(NoAnswer, MsgBoxStyle.Exclamation, "Could Not Reach Dallavex")
            Return False
        End Try
    End Function
End Module
