Partial Class Spiele
    Inherits System.Windows.Forms.UserControl

End Class
