Partial Class sessionstats2
    Inherits System.Windows.Forms.Form

End Class
