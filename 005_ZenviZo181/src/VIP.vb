''' <summary>
''' Declares the VIP class; this declaration adds no members or behavior.
''' </summary>
Public Class VIP

End Class
