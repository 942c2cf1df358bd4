Partial Class editstaking
    Inherits System.Windows.Forms.Form

End Class
