Public Class WhatsNew
    Inherits System.Windows.Forms.Form
End Class
