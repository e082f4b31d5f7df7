Partial Class frmResults
    Inherits System.Windows.Forms.Form

End Class
