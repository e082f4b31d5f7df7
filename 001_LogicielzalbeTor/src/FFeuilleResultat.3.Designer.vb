Partial Class FFeuilleResultat
    Inherits System.Windows.Forms.Form

    Public WithEvents TextBoxRemarque As TextBox
    Public WithEvents TextBoxSaison5 As TextBox
    Public WithEvents TextBoxSaison4 As TextBox
    Public WithEvents TextBoxSaison3 As TextBox
    Public WithEvents TextBoxSaison2 As TextBox
    Public WithEvents TextBoxSaison1 As TextBox
    Public WithEvents TextBoxConditionCharge As TextBox

End Class
