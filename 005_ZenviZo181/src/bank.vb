''' <summary>
''' Shows the balances that the other pages write to its labels: CZ (Label8), Macht (Label12), END (Label13) and POY (Label3).
''' </summary>
Public Class bank

End Class
