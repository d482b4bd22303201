Partial Class Preferences1
    Inherits System.Windows.Forms.Form

End Class
