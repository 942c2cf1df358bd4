Partial Class Multiplebetsadv
    Inherits System.Windows.Forms.Form

End Class
