Partial Class frmPower1
    Inherits System.Windows.Forms.Form

End Class
