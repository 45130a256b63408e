Public Class glook
    Inherits System.Windows.Forms.Form
End Class
