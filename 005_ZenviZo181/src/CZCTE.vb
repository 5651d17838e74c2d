''' <summary>
''' Welretro Transfer page. Shows the balances that the other pages write to its labels: Treue (Label1) and EURYP (Label36).
''' </summary>
Public Class CZCTE

End Class
