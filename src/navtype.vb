''' <summary>
''' Declares the navtype class; this declaration adds no members or handlers.
''' </summary>
Public Class navtype

End Class
