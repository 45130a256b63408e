''' <summary>
''' Shows an error report built from public fields that the caller sets before the form loads, lets
''' the user add what they were doing, and sends both through SendReport. It closes only when the
''' send succeeds.
''' </summary>
Public Class SendErrorReport
    ''' <summary>
    ''' Load reads these fields only once, so they must be set before the form is shown.
    ''' </summary>
    Public ErrorMsg, SubjectLine, MethodName, WhichForm As String
    Public LineNumber As Integer

    Private Sub SendErrorReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ReportText.Text = "Subject: " & SubjectLine & vbNewLine & "Form: " & WhichForm & vbNewLine & "Method: " & MethodName & vbNewLine &
            "Line: " & LineNumber & vbNewLine & "Error: " & ErrorMsg
    End Sub

    Private Sub SendButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SendButton.Click
        If SendReport(ReportText.Text & vbNewLine & "What the user was doing: " & Doing.Text) Then Close()
    End Sub

    Private Sub CancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton1.Click
        Close()
    End Sub
End Class
