Partial Class FStructure
    Inherits System.Windows.Forms.Form

    Friend WithEvents GroupBoxProprieteMecaniqueSolTab4 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxNiveau3SolTab4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxNiveau2SolTab4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxNiveau1SolTab4 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxPropriétéSolTab4 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxSolTab4 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelTypeSolTab4 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1SolK22LabTab4 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1SolK11LabTab4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNiveau1SolTerrainTab4 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau1SolTerrainTab4 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonNiveau1TerrainSolTab4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonNiveau1LabSolTab4 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBoxNiveau1SolK2LabTab4 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau1SolK2LabTab4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNiveau1SolK1LabTab4 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau1SolK1LabTab4 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownNiveau3SolModuleTab4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelNiveau3SolModuleTab4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNiveau2SolCBRTab4 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau2SolCBRTab4 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonNiveau2CBRSolTab4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonNiveau2GeorgeSolTab4 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBoxNiveau2SolRhodGeorgeTab4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2SolRhodmaxGeorgeTab4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2SolCuGeorgeTab4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2SolFineGeorgeTab4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2SolWGeorgeTab4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2SolWoptGeorgeTab4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2SolILGeorgeTab4 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau2SolWGeorgeTab4 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2SolRhodGeorgeTab4 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2SolRhodmaxGeorgeTab4 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2SolWoptGeorgeTab4 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2SolILGeorgeTab4 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2SolFineGeorgeTab4 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2SolCuGeorgeTab4 As System.Windows.Forms.Label
    Friend WithEvents ButtonNiveau2SolbSotoTab4 As System.Windows.Forms.Button
    Friend WithEvents LabelNiveau2SolbSotoTab4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNiveau2SolModuleSotoTab4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2SolSatSotoTab4 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau2SolSatSotoTab4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNiveau2SolFineSotoTab4 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau2SolFineSotoTab4 As System.Windows.Forms.Label
End Class
