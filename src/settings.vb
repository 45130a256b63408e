Public Class settings
    Inherits System.Windows.Forms.Form
    Public TextBox1, TextBox2, SBUN As New TextBox
    Public doclose As Boolean
End Class
