''' <summary>
''' Opened by a double-click on the Msg widget ("SEND EMAIL").
''' </summary>
Public Class LinkSender

End Class
