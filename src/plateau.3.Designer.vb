Partial Class plateau
    Inherits System.Windows.Forms.Form

End Class
