Partial Class Multi41
    Inherits System.Windows.Forms.Form

End Class
