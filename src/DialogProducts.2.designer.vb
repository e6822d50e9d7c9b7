Partial Class DialogProducts
    Inherits System.Windows.Forms.Form

End Class
