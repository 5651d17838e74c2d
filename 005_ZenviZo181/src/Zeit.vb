''' <summary>
''' Declares Zeit with an empty body: no state, methods or handlers.
''' </summary>
Public Class Zeit

End Class
