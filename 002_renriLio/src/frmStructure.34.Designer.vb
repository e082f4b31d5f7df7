Partial Class frmStructure
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabelNiveau2SolGeorgeTab1 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxNiveau2SolGeorgeTab1 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelNiveau1SolTerrainDonneeTab1 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxNiveau1SolTerrainDonneeTab1 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelNiveau1SolLabTab1 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxNiveau1SolLabTab1 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelNiveau2SolParametreBSotoTab1 As System.Windows.Forms.Label
    Friend WithEvents TextBoNiveau2SolParametreBSotoTab1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau1SolK3LabTab1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau1SolK3LabTab1 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1SolK33LabTab1 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxProprieteMecaniqueSolTab2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxNiveau3SolTab2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxNiveau2SolTab2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxNiveau1SolTab2 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxPropriétéSolTab2 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxSolTab2 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelTypeSolTab2 As System.Windows.Forms.Label


    Friend WithEvents LabelNiveau1SolK22LabTab2 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1SolK11LabTab2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNiveau1SolTerrainTab2 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau1SolTerrainTab2 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonNiveau1TerrainSolTab2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonNiveau1LabSolTab2 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBoxNiveau1SolK2LabTab2 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau1SolK2LabTab2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNiveau1SolK1LabTab2 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau1SolK1LabTab2 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownNiveau3SolModuleTab2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelNiveau3SolModuleTab2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNiveau2SolCBRTab2 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau2SolCBRTab2 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonNiveau2CBRSolTab2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonNiveau2GeorgeSolTab2 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBoxNiveau2SolRhodGeorgeTab2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2SolRhodmaxGeorgeTab2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2SolCuGeorgeTab2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2SolFineGeorgeTab2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2SolWGeorgeTab2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2SolWoptGeorgeTab2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2SolILGeorgeTab2 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau2SolWGeorgeTab2 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2SolRhodGeorgeTab2 As System.Windows.Forms.Label
End Class
