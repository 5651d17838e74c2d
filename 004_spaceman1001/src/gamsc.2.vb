Partial Public Class gamsc
    Inherits System.Windows.Forms.Form

End Class
