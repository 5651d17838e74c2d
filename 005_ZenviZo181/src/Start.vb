''' <summary>
''' Start page, shown at launch; holds only the designer's title and divider.
''' </summary>
Public Class Start

End Class
