Partial Class K9Main
    Inherits System.Windows.Forms.Form

End Class
