Partial Class frmKalkulator
    Inherits System.Windows.Forms.Form

End Class
