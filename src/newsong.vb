Public Class newsong
    Inherits System.Windows.Forms.Form
    Public sname, m, d, y, inspiration, Albumtxt, lyrics, TextBox1 As New TextBox
    Public piclabel As New Label
    Public PictureBox1 As New PictureBox
    Public key As String = "0"
    Public ch1, ch2, ch3, ch4, ch5, ch6, ch7, ch8, ch9, ch10, checks, audioPath As String
    Public songIndex As Integer
    Public isSaved As Boolean
    Public Sub savesong()
    End Sub
End Class
