Public Class SendErrorReport
    Inherits System.Windows.Forms.Form
    Public ErrorMsg, SubjectLine, MethodName, WhichForm As String
    Public LineNumber As Integer
End Class
