Partial Class frmStructure
    Inherits System.Windows.Forms.Form

    Friend WithEvents RadioButtonNiveau2CBRSolTab3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonNiveau2GeorgeSolTab3 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBoxNiveau2SolRhodGeorgeTab3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2SolRhodmaxGeorgeTab3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2SolCuGeorgeTab3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2SolFineGeorgeTab3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2SolWGeorgeTab3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2SolWoptGeorgeTab3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2SolILGeorgeTab3 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau2SolWGeorgeTab3 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2SolRhodGeorgeTab3 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2SolRhodmaxGeorgeTab3 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2SolWoptGeorgeTab3 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2SolILGeorgeTab3 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2SolFineGeorgeTab3 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2SolCuGeorgeTab3 As System.Windows.Forms.Label
    Friend WithEvents ButtonNiveau2SolbSotoTab3 As System.Windows.Forms.Button
    Friend WithEvents LabelNiveau2SolbSotoTab3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNiveau2SolModuleSotoTab3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau2SolSatSotoTab3 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau2SolSatSotoTab3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNiveau2SolFineSotoTab3 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau2SolFineSotoTab3 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau2SolModuleSotoTab3 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonNiveau2SotoSolTab3 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelNiveau2SolGeorgeTab3 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxNiveau2SolGeorgeTab3 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelNiveau1SolTerrainDonneeTab3 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxNiveau1SolTerrainDonneeTab3 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelNiveau1SolLabTab3 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxNiveau1SolLabTab3 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelNiveau2SolParametreBSotoTab3 As System.Windows.Forms.Label
    Friend WithEvents TextBoNiveau2SolParametreBSotoTab3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNiveau1SolK3LabTab3 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNiveau1SolK3LabTab3 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1SolK33LabTab3 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxProprieteMecaniqueSolTab4 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxNiveau3SolTab4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxNiveau2SolTab4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxNiveau1SolTab4 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxPropriétéSolTab4 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxSolTab4 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelTypeSolTab4 As System.Windows.Forms.Label
    Friend WithEvents LabelNiveau1SolK22LabTab4 As System.Windows.Forms.Label
End Class
