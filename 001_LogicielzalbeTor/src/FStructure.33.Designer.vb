Partial Class FStructure
    Inherits System.Windows.Forms.Form

    Friend WithEvents NumericUpDownNiveau3GranulaireTab10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelNiveau3GranulaireModuleTab10 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2GranulaireDonneeTab10 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxNiveau2GranulaireDonneeTab10 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxNiveau2GranulaireAbsTab10 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau2GranulaireAbsTab10 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxProprieteMecaniqueSolTab1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxNiveau3SolTab1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxNiveau2SolTab1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxNiveau1SolTab1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxPropriétéSolTab1 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxSolTab1 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelTypeSolTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1SolK22LabTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1SolK11LabTab1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNiveau1SolTerrainTab1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau1SolTerrainTab1 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonNiveau1TerrainSolTab1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonNiveau1LabSolTab1 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBoxNiveau1SolK2LabTab1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau1SolK2LabTab1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNiveau1SolK1LabTab1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau1SolK1LabTab1 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownNiveau3SolModuleTab1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelNiveau3SolModuleTab1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNiveau2SolCBRTab1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau2SolCBRTab1 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonNiveau2CBRSolTab1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonNiveau2GeorgeSolTab1 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBoxNiveau2SolRhodGeorgeTab1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2SolRhodmaxGeorgeTab1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2SolCuGeorgeTab1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2SolFineGeorgeTab1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2SolWGeorgeTab1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2SolWoptGeorgeTab1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2SolILGeorgeTab1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau2SolWGeorgeTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2SolRhodGeorgeTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2SolRhodmaxGeorgeTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2SolWoptGeorgeTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2SolILGeorgeTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2SolFineGeorgeTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2SolCuGeorgeTab1 As System.Windows.Forms.Label
    Friend WithEvents ButtonNiveau2SolbSotoTab1 As System.Windows.Forms.Button
End Class
