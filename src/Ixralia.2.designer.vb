Partial Class Ixralia
    Inherits System.Windows.Forms.Form

End Class
