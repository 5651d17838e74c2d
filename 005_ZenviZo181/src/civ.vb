''' <summary>
''' Declares a public class with no members beyond the implicit parameterless constructor that
''' Visual Basic provides.
''' </summary>
Public Class civ

End Class
