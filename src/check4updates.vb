Public Class check4updates
    Inherits System.Windows.Forms.Form
End Class
