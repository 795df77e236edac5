Partial Class CollagesSavedTexts
    Inherits System.Windows.Forms.Form

End Class
