''' <summary>
''' An empty public class; its instances have only what Object provides.
''' </summary>
Public Class Cydato

End Class
