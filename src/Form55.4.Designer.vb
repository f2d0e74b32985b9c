Partial Class Form55
    Inherits System.Windows.Forms.Form

End Class
