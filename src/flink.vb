''' <summary>
''' Declares the flink class; this declaration adds no members or handlers.
''' </summary>
Public Class flink

End Class
