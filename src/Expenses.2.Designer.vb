Partial Class Expenses
    Inherits System.Windows.Forms.Form

End Class
