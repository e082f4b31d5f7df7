Partial Class FStructure
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabelNiveau2SolCBRTab6 As Label
    Friend WithEvents RadioButtonNiveau2CBRSolTab6 As RadioButton
    Friend WithEvents RadioButtonNiveau2GeorgeSolTab6 As RadioButton
    Friend WithEvents TextBoxNiveau2SolRhodGeorgeTab6 As TextBox
    Friend WithEvents TextBoxNiveau2SolRhodmaxGeorgeTab6 As TextBox
    Friend WithEvents TextBoxNiveau2SolCuGeorgeTab6 As TextBox
    Friend WithEvents TextBoxNiveau2SolFineGeorgeTab6 As TextBox
    Friend WithEvents TextBoxNiveau2SolWGeorgeTab6 As TextBox
    Friend WithEvents TextBoxNiveau2SolWoptGeorgeTab6 As TextBox
    Friend WithEvents TextBoxNiveau2SolILGeorgeTab6 As TextBox
    Friend WithEvents LabelNiveau2SolWGeorgeTab6 As Label
    Friend WithEvents LabelNiveau2SolRhodGeorgeTab6 As Label
    Friend WithEvents LabelNiveau2SolRhodmaxGeorgeTab6 As Label
    Friend WithEvents LabelNiveau2SolWoptGeorgeTab6 As Label
    Friend WithEvents LabelNiveau2SolILGeorgeTab6 As Label
    Friend WithEvents LabelNiveau2SolFineGeorgeTab6 As Label
    Friend WithEvents LabelNiveau2SolCuGeorgeTab6 As Label
    Friend WithEvents ButtonNiveau2SolbSotoTab6 As Button
    Friend WithEvents LabelNiveau2SolbSotoTab6 As Label
    Friend WithEvents TextBoxNiveau2SolModuleSotoTab6 As TextBox
    Friend WithEvents TextBoxNiveau2SolSatSotoTab6 As TextBox
    Friend WithEvents LabelNiveau2SolSatSotoTab6 As Label
    Friend WithEvents TextBoxNiveau2SolFineSotoTab6 As TextBox
    Friend WithEvents LabelNiveau2SolFineSotoTab6 As Label
    Friend WithEvents LabelNiveau2SolModuleSotoTab6 As Label
    Friend WithEvents RadioButtonNiveau2SotoSolTab6 As RadioButton
    Friend WithEvents LabelNiveau2SolGeorgeTab6 As Label
    Friend WithEvents ComboBoxNiveau2SolGeorgeTab6 As ComboBox
    Friend WithEvents LabelNiveau1SolTerrainDonneeTab6 As Label
    Friend WithEvents ComboBoxNiveau1SolTerrainDonneeTab6 As ComboBox
    Friend WithEvents LabelNiveau1SolLabTab6 As Label
    Friend WithEvents ComboBoxNiveau1SolLabTab6 As ComboBox
    Friend WithEvents LabelNiveau2SolParametreBSotoTab6 As Label
    Friend WithEvents TextBoNiveau2SolParametreBSotoTab6 As TextBox
    Friend WithEvents TextBoxNiveau1SolK3LabTab6 As TextBox
    Friend WithEvents LabelNiveau1SolK3LabTab6 As Label
    Friend WithEvents LabelNiveau1SolK33LabTab6 As Label
    Friend WithEvents GroupBoxProprieteMecaniqueSolTab7 As GroupBox
    Friend WithEvents CheckBoxNiveau3SolTab7 As CheckBox
    Friend WithEvents CheckBoxNiveau2SolTab7 As CheckBox
    Friend WithEvents CheckBoxNiveau1SolTab7 As CheckBox
    Friend WithEvents GroupBoxPropriétéSolTab7 As GroupBox
    Friend WithEvents ComboBoxSolTab7 As ComboBox
    Friend WithEvents LabelTypeSolTab7 As Label
End Class
