Partial Class listMaint
    Inherits System.Windows.Forms.Form

End Class
