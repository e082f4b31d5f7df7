Partial Class FStructure
    Inherits System.Windows.Forms.Form

    Friend WithEvents ComboBoxNiveau1SolLabTab7 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelNiveau2SolParametreBSotoTab7 As System.Windows.Forms.Label
    Friend WithEvents TextBoNiveau2SolParametreBSotoTab7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau1SolK3LabTab7 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau1SolK3LabTab7 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1SolK33LabTab7 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxProprieteMecaniqueSolTab8 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxNiveau3SolTab8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxNiveau2SolTab8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxNiveau1SolTab8 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxPropriétéSolTab8 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxSolTab8 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelTypeSolTab8 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1SolK22LabTab8 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1SolK11LabTab8 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNiveau1SolTerrainTab8 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau1SolTerrainTab8 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonNiveau1TerrainSolTab8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonNiveau1LabSolTab8 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBoxNiveau1SolK2LabTab8 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau1SolK2LabTab8 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNiveau1SolK1LabTab8 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau1SolK1LabTab8 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownNiveau3SolModuleTab8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelNiveau3SolModuleTab8 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNiveau2SolCBRTab8 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau2SolCBRTab8 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonNiveau2CBRSolTab8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonNiveau2GeorgeSolTab8 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBoxNiveau2SolRhodGeorgeTab8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2SolRhodmaxGeorgeTab8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2SolCuGeorgeTab8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2SolFineGeorgeTab8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2SolWGeorgeTab8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2SolWoptGeorgeTab8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2SolILGeorgeTab8 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau2SolWGeorgeTab8 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2SolRhodGeorgeTab8 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2SolRhodmaxGeorgeTab8 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2SolWoptGeorgeTab8 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2SolILGeorgeTab8 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2SolFineGeorgeTab8 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2SolCuGeorgeTab8 As System.Windows.Forms.Label
    Friend WithEvents ButtonNiveau2SolbSotoTab8 As System.Windows.Forms.Button
End Class
