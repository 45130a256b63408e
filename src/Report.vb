''' <summary>
''' Lets the user describe a problem and sends it through SendReport under a fixed subject line. A
''' blank or whitespace-only description is refused, and the window stays open when sending fails so
''' the text is not lost.
''' </summary>
Public Class Report
    Private Sub SendButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SendButton.Click
        If Description.Text.Trim() = "" Then
            MsgBox("Please describe the problem before sending the report.", MsgBoxStyle.Exclamation, "Nothing to Send")
        ElseIf SendReport("Subject: Song Bank Error Report" & vbNewLine & Description.Text) Then
            Close()
        End If
    End Sub

    Private Sub CancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton1.Click
        Close()
    End Sub
End Class
