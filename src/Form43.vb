''' <summary>
''' Form43 declared with an empty body: no fields, methods or handlers.
''' </summary>
Public Class Form43

End Class
