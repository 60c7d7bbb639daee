''' <summary>
''' Declares the search class; this declaration adds no members or handlers.
''' </summary>
Public Class search

End Class
