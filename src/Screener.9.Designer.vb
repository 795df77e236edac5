Option Compare Text

Partial Class Screener
    Inherits System.Windows.Forms.Form

End Class
