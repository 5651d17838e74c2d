''' <summary>
''' Declares an empty public class; its only member is the parameterless constructor that Visual
''' Basic supplies.
''' </summary>
Public Class BBU


End Class
