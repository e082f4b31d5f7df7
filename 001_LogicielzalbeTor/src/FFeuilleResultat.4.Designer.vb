Partial Class FFeuilleResultat
    Inherits System.Windows.Forms.Form

    Public WithEvents TextBoxConditionClimatique As TextBox
    Public WithEvents TextBoxCaracteristiqueStructure As TextBox
    Public WithEvents TextBoxResultatInformation As TextBox
    Public WithEvents TextBoxResultatSoulevement As TextBox
End Class
