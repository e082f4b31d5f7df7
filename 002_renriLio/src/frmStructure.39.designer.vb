Partial Class frmStructure
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabelNiveau2SolbSotoTab5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNiveau2SolModuleSotoTab5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2SolSatSotoTab5 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau2SolSatSotoTab5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNiveau2SolFineSotoTab5 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau2SolFineSotoTab5 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2SolModuleSotoTab5 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonNiveau2SotoSolTab5 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelNiveau2SolGeorgeTab5 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxNiveau2SolGeorgeTab5 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelNiveau1SolTerrainDonneeTab5 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxNiveau1SolTerrainDonneeTab5 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelNiveau1SolLabTab5 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxNiveau1SolLabTab5 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelNiveau2SolParametreBSotoTab5 As System.Windows.Forms.Label
    Friend WithEvents TextBoNiveau2SolParametreBSotoTab5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau1SolK3LabTab5 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau1SolK3LabTab5 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1SolK33LabTab5 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxProprieteMecaniqueSolTab6 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxNiveau3SolTab6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxNiveau2SolTab6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxNiveau1SolTab6 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxPropriétéSolTab6 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxSolTab6 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelTypeSolTab6 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1SolK22LabTab6 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1SolK11LabTab6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNiveau1SolTerrainTab6 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau1SolTerrainTab6 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonNiveau1TerrainSolTab6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonNiveau1LabSolTab6 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBoxNiveau1SolK2LabTab6 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau1SolK2LabTab6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNiveau1SolK1LabTab6 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau1SolK1LabTab6 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownNiveau3SolModuleTab6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelNiveau3SolModuleTab6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNiveau2SolCBRTab6 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau2SolCBRTab6 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonNiveau2CBRSolTab6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonNiveau2GeorgeSolTab6 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBoxNiveau2SolRhodGeorgeTab6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2SolRhodmaxGeorgeTab6 As System.Windows.Forms.TextBox
End Class
