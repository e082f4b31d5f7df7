Partial Class frmStructure
    Inherits System.Windows.Forms.Form

    Friend WithEvents ComboBoxNiveau1SolLabTab4 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelNiveau2SolParametreBSotoTab4 As System.Windows.Forms.Label
    Friend WithEvents TextBoNiveau2SolParametreBSotoTab4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau1SolK3LabTab4 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau1SolK3LabTab4 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1SolK33LabTab4 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxProprieteMecaniqueSolTab5 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxNiveau3SolTab5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxNiveau2SolTab5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxNiveau1SolTab5 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxPropriétéSolTab5 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxSolTab5 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelTypeSolTab5 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1SolK22LabTab5 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1SolK11LabTab5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNiveau1SolTerrainTab5 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau1SolTerrainTab5 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonNiveau1TerrainSolTab5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonNiveau1LabSolTab5 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBoxNiveau1SolK2LabTab5 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau1SolK2LabTab5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNiveau1SolK1LabTab5 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau1SolK1LabTab5 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownNiveau3SolModuleTab5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelNiveau3SolModuleTab5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNiveau2SolCBRTab5 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau2SolCBRTab5 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonNiveau2CBRSolTab5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonNiveau2GeorgeSolTab5 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBoxNiveau2SolRhodGeorgeTab5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2SolRhodmaxGeorgeTab5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2SolCuGeorgeTab5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2SolFineGeorgeTab5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2SolWGeorgeTab5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2SolWoptGeorgeTab5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2SolILGeorgeTab5 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau2SolWGeorgeTab5 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2SolRhodGeorgeTab5 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2SolRhodmaxGeorgeTab5 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2SolWoptGeorgeTab5 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2SolILGeorgeTab5 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2SolFineGeorgeTab5 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2SolCuGeorgeTab5 As System.Windows.Forms.Label
    Friend WithEvents ButtonNiveau2SolbSotoTab5 As System.Windows.Forms.Button

End Class
