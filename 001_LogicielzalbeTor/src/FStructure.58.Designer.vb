Partial Class FStructure
    Inherits System.Windows.Forms.Form

End Class
