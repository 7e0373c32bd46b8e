Partial Public Class listMaint
    Inherits System.Windows.Forms.Form

End Class
