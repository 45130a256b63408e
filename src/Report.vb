Public Class Report
    Inherits System.Windows.Forms.Form
End Class
