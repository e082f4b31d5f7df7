Partial Class frmConditions
    Inherits System.Windows.Forms.Form

End Class
