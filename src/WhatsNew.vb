''' <summary>
''' Declares a form class with no members or handlers of its own.
''' </summary>
Public Class WhatsNew
End Class
