Imports System.Math
#If RENRILIO Then
Partial Class frmStructure
#Else
Partial Class FStructure
#End If
    Inherits System.Windows.Forms.Form

#Region "Fonctions permettant de manipuler la structure"
    ''' <summary>
    ''' Empties a layer tab before its material's controls are built again. Each old control is
    ''' disposed, which also takes it off the tab, so its window handle is released.
    ''' </summary>
    Private Sub ViderOnglet(Onglet As TabPage)
        While Onglet.Controls.Count > 0
            Onglet.Controls(0).Dispose()
        End While
    End Sub

    ''' <summary>
    ''' Builds the controls of one extra layer tab. It puts the two group boxes on the tab, fills
    ''' them with the insulating, draining and drainage-factor controls, names each control after
    ''' the tab and sets French or English captions. Every property control is left hidden. It then
    ''' gives the drainage grid its default and derived values and calls actualizarDrenaje. The
    ''' caller supplies every control; this method only configures and parents them.
    ''' </summary>
    Private Sub CreerCoucheAutre(Tab As TabPage, GroupBoxTypeCoucheAutreTab As GroupBox, GroupBoxProprieteCoucheAutreTab As GroupBox, LabelAVenirTab As Label, PictureBoxAVenirTab As PictureBox, RadioButtonCoucheRenforcementTab As RadioButton, RadioButtonCoucheDrainanteTab As RadioButton, RadioButtonCoucheIsolanteTab As RadioButton, GroupBoxInformationTab As GroupBox, LabelInformationLigne2Tab As Label, LabelInformationLigne1Tab As Label, LabelInformationDrenajeLigne1Tab As Label, ComboBoxAutreMateriauTab As ComboBox, LabelAutreCoucheSelectionTab As Label, TextBoxKfTab As TextBox, TextBoxResistanceCTab As TextBox, LabelKfTab As Label, LabelResistanceCTab As Label, TextBoxKuTab As TextBox, TextBoxModuleCTab As TextBox, LabelKuTab As Label, LabelModuleCTab As Label, NumericUpDownEpaisseurIsolantTab As NumericUpDown, LabelEpaisseurIsolantTab As Label, RadioButtonMethode1Tab As RadioButton, RadioButtonMethode2Tab As RadioButton, LabelMethodeProtectionTab As Label, TextboxWTab As TextBox, TextBoxMasseVolumiqueTab As TextBox, TextBoxFineTab As TextBox, TextBoxSp0Tab As TextBox, TextBoxKsTab As TextBox,
    LabelAvgSR_SRrefTab1 As Label, TextAvgSR_SRrefTab1 As TextBox, Label_FPTab1 As Label, Label_EteTab1 As Label, Label_AutTab1 As Label, Label_TempsTab1 As Label, Label_SRrefTab1 As Label, Label_SRdefTab1 As Label, Label_GainTab1 As Label, Label_FactorS_sdrTab1 As Label, Label_FactorS_drTab1 As Label, Text_Temps_FPTab1 As NumericUpDown, Text_Temps_EteTab1 As NumericUpDown, Text_Temps_AutTab1 As NumericUpDown, Text_SRref_FPTab1 As NumericUpDown, Text_SRref_EteTab1 As NumericUpDown, Text_SRref_AutTab1 As NumericUpDown, Text_SRdef_FPTab1 As TextBox, Text_SRdef_EteTab1 As TextBox, Text_SRdef_AutTab1 As TextBox, Text_Gain_FPTab1 As TextBox, Text_Gain_EteTab1 As TextBox, Text_Gain_AutTab1 As TextBox, Text_FactorS_sdr_FPTab1 As TextBox, Text_FactorS_sdr_EteTab1 As TextBox, Text_FactorS_sdr_AutTab1 As TextBox, Text_FactorS_dr_FPTab1 As TextBox, Text_FactorS_dr_EteTab1 As TextBox, Text_FactorS_dr_AutTab1 As TextBox)
#If RENRILIO Then
        ' renriLio builds its frmStructure with this method too; its captions follow General's
        ' language flags, which stand there for FHome's two language items.
        Dim FHome = New With {.ChangeToFrancais = New With {.Checked = General.French}, .ChangeToAnglais = New With {.Checked = General.English}}
#End If
        ' Controls.Add puts the first added control in front. The two group boxes do not overlap,
        ' though: the type box spans y 26 to 227 and the property box y 241 to 650.
        Tab.Controls.Add(GroupBoxTypeCoucheAutreTab)
        Tab.Controls.Add(GroupBoxProprieteCoucheAutreTab)

        ' The tab's Name becomes the suffix of every control Name below, so two tabs with the same
        ' Name would give controls with identical Names.
        Dim NumCouchehit As String = Tab.Name
        '********************************************************
        'Mise en place propriété pour GroupboxCoucheAutreTypeCoucheHit(n)
        '********************************************************
        GroupBoxTypeCoucheAutreTab.Controls.Add(LabelAVenirTab)
        GroupBoxTypeCoucheAutreTab.Controls.Add(PictureBoxAVenirTab)
        ' The three layer-type radio buttons share this group box, so WinForms lets only one of
        ' them be checked at a time.
        GroupBoxTypeCoucheAutreTab.Controls.Add(RadioButtonCoucheRenforcementTab)
        GroupBoxTypeCoucheAutreTab.Controls.Add(RadioButtonCoucheDrainanteTab)
        GroupBoxTypeCoucheAutreTab.Controls.Add(RadioButtonCoucheIsolanteTab)
        GroupBoxTypeCoucheAutreTab.Location = New System.Drawing.Point(32, 26)
        GroupBoxTypeCoucheAutreTab.Name = "GroupBoxTypeCoucheAutre" & NumCouchehit
        GroupBoxTypeCoucheAutreTab.Size = New System.Drawing.Size(617, 201)
        GroupBoxTypeCoucheAutreTab.TabIndex = 0
        GroupBoxTypeCoucheAutreTab.TabStop = False
        ' A caption is set only when one of the two language options is checked; if neither is,
        ' each Text keeps whatever the caller gave it. The same pattern is used for every caption
        ' below.
        If FHome.ChangeToFrancais.Checked = True Then
            GroupBoxTypeCoucheAutreTab.Text = "Sélectionner un type de couche particulier:"
        ElseIf FHome.ChangeToAnglais.Checked = True Then
            GroupBoxTypeCoucheAutreTab.Text = "Select a specific layer type:"
        End If

        '
        ' Contrôles de la couche isolante ajoutés au GroupBoxProprieteCoucheAutre(n)
        '
        GroupBoxProprieteCoucheAutreTab.Controls.Add(LabelMethodeProtectionTab)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(RadioButtonMethode2Tab)
        ' Methode1 and Methode2 sit in the property group box, a different container from the
        ' layer-type buttons, so picking a protection method never clears the chosen layer type.
        GroupBoxProprieteCoucheAutreTab.Controls.Add(RadioButtonMethode1Tab)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(NumericUpDownEpaisseurIsolantTab)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(LabelEpaisseurIsolantTab)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(TextBoxKfTab)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(TextBoxResistanceCTab)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(LabelKfTab)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(LabelResistanceCTab)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(TextBoxKuTab)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(TextBoxModuleCTab)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(LabelKuTab)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(LabelModuleCTab)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(GroupBoxInformationTab)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(ComboBoxAutreMateriauTab)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(LabelAutreCoucheSelectionTab)
        '
        ' Contrôles de la couche drainante ajoutés au GroupBoxProprieteCoucheAutre(n)
        '
        GroupBoxProprieteCoucheAutreTab.Controls.Add(TextboxWTab)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(TextBoxMasseVolumiqueTab)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(TextBoxFineTab)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(TextBoxSp0Tab)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(TextBoxKsTab)

        '
        ' Contrôles du drainage (facteurs saisonniers) ajoutés au GroupBoxProprieteCoucheAutre(n)
        '
        GroupBoxProprieteCoucheAutreTab.Controls.Add(LabelAvgSR_SRrefTab1)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(TextAvgSR_SRrefTab1)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(Label_FPTab1)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(Label_EteTab1)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(Label_AutTab1)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(Label_TempsTab1)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(Label_SRrefTab1)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(Label_SRdefTab1)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(Label_GainTab1)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(Label_FactorS_sdrTab1)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(Label_FactorS_drTab1)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(Text_Temps_FPTab1)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(Text_Temps_EteTab1)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(Text_Temps_AutTab1)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(Text_SRref_FPTab1)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(Text_SRref_EteTab1)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(Text_SRref_AutTab1)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(Text_SRdef_FPTab1)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(Text_SRdef_EteTab1)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(Text_SRdef_AutTab1)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(Text_Gain_FPTab1)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(Text_Gain_EteTab1)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(Text_Gain_AutTab1)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(Text_FactorS_sdr_FPTab1)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(Text_FactorS_sdr_EteTab1)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(Text_FactorS_sdr_AutTab1)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(Text_FactorS_dr_FPTab1)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(Text_FactorS_dr_EteTab1)
        GroupBoxProprieteCoucheAutreTab.Controls.Add(Text_FactorS_dr_AutTab1)

        '
        ' GroupBoxProprieteCoucheAutre(n)
        '
        GroupBoxProprieteCoucheAutreTab.Location = New System.Drawing.Point(29, 241)
        GroupBoxProprieteCoucheAutreTab.Name = "GroupBoxProprieteCoucheAutre" & NumCouchehit
        GroupBoxProprieteCoucheAutreTab.Size = New System.Drawing.Size(617, 409)
        GroupBoxProprieteCoucheAutreTab.TabIndex = 1
        GroupBoxProprieteCoucheAutreTab.TabStop = False
        If FHome.ChangeToFrancais.Checked = True Then
            GroupBoxProprieteCoucheAutreTab.Text = "Propriété de la couche selectionnée"
        ElseIf FHome.ChangeToAnglais.Checked = True Then
            GroupBoxProprieteCoucheAutreTab.Text = "Property of the selected layer"
        End If

        '
        ' RadioButtonCoucheIsolante(n)
        '
        RadioButtonCoucheIsolanteTab.AutoSize = True
        RadioButtonCoucheIsolanteTab.Location = New System.Drawing.Point(35, 33)
        RadioButtonCoucheIsolanteTab.Name = "RadioButtonCoucheIsolante" & NumCouchehit
        RadioButtonCoucheIsolanteTab.Size = New System.Drawing.Size(102, 17)
        RadioButtonCoucheIsolanteTab.TabIndex = 0
        RadioButtonCoucheIsolanteTab.TabStop = True
        If FHome.ChangeToFrancais.Checked = True Then
            RadioButtonCoucheIsolanteTab.Text = "Couche Isolante"
        ElseIf FHome.ChangeToAnglais.Checked = True Then
            RadioButtonCoucheIsolanteTab.Text = "Insulating Layer"
        End If

        RadioButtonCoucheIsolanteTab.UseVisualStyleBackColor = True
        '
        ' RadioButtonCoucheDrainante(n)
        '
        RadioButtonCoucheDrainanteTab.AutoSize = True
        RadioButtonCoucheDrainanteTab.Location = New System.Drawing.Point(35, 71)
        RadioButtonCoucheDrainanteTab.Name = "RadioButtonCoucheDrainante" & NumCouchehit
        RadioButtonCoucheDrainanteTab.Size = New System.Drawing.Size(109, 17)
        RadioButtonCoucheDrainanteTab.TabIndex = 1
        RadioButtonCoucheDrainanteTab.TabStop = True
        If FHome.ChangeToFrancais.Checked = True Then
            RadioButtonCoucheDrainanteTab.Text = "Couche drainante"
        ElseIf FHome.ChangeToAnglais.Checked = True Then
            RadioButtonCoucheDrainanteTab.Text = "Draining layer"
        End If

        RadioButtonCoucheDrainanteTab.UseVisualStyleBackColor = True
        '
        ' RadioButtonCoucheRenforcement(n)
        '
        RadioButtonCoucheRenforcementTab.AutoSize = True
        RadioButtonCoucheRenforcementTab.Location = New System.Drawing.Point(35, 108)
        RadioButtonCoucheRenforcementTab.Name = "RadioButtonCoucheRenforcement" & NumCouchehit
        RadioButtonCoucheRenforcementTab.Size = New System.Drawing.Size(142, 17)
        RadioButtonCoucheRenforcementTab.TabIndex = 2
        RadioButtonCoucheRenforcementTab.TabStop = True
        If FHome.ChangeToFrancais.Checked = True Then
            RadioButtonCoucheRenforcementTab.Text = "Couche de renforcement"
        ElseIf FHome.ChangeToAnglais.Checked = True Then
            RadioButtonCoucheRenforcementTab.Text = "Reinforcement layer"
        End If
        RadioButtonCoucheRenforcementTab.UseVisualStyleBackColor = True
        '
        ' PictureBoxAVenir(n)
        '
        PictureBoxAVenirTab.Image = My.Resources.TravauxEnCours
        PictureBoxAVenirTab.Location = New System.Drawing.Point(373, 19)
        PictureBoxAVenirTab.Name = "PictureBoxAVenir" & NumCouchehit
        PictureBoxAVenirTab.Size = New System.Drawing.Size(150, 150)
        PictureBoxAVenirTab.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBoxAVenirTab.TabIndex = 3
        PictureBoxAVenirTab.TabStop = False
        ' The picture and the "to come" label both start hidden. The label at x 422 sits under the
        ' 150 by 150 image at x 373, so both are centred near x 448.
        PictureBoxAVenirTab.Visible = False
        '
        ' LabelAVenir(n)
        '
        LabelAVenirTab.AutoSize = True
        LabelAVenirTab.Location = New System.Drawing.Point(422, 172)
        LabelAVenirTab.Name = "LabelAVenir" & NumCouchehit
        LabelAVenirTab.Size = New System.Drawing.Size(50, 13)
        LabelAVenirTab.TabIndex = 4
        If FHome.ChangeToFrancais.Checked = True Then
            LabelAVenirTab.Text = "A VENIR"
        ElseIf FHome.ChangeToAnglais.Checked = True Then
            LabelAVenirTab.Text = "TO COME"
        End If

        LabelAVenirTab.Visible = False
        '
        ' TextBoxKf(n)
        '
        TextBoxKfTab.BackColor = System.Drawing.SystemColors.Control
        TextBoxKfTab.Location = New System.Drawing.Point(510, 140)
        TextBoxKfTab.Name = "TextBoxKf" & NumCouchehit
        ' ReadOnly with the control back colour makes the box look like a display field; the user
        ' cannot type into Kf, Rc, Ku or the modulus.
        TextBoxKfTab.ReadOnly = True
        TextBoxKfTab.Size = New System.Drawing.Size(84, 20)
        TextBoxKfTab.TabIndex = 10
        TextBoxKfTab.Text = Chr(13) + Chr(10)
        TextBoxKfTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        TextBoxKfTab.Visible = False
        '
        ' TextBoxResistanceC(n)
        '
        TextBoxResistanceCTab.BackColor = System.Drawing.SystemColors.Control
        TextBoxResistanceCTab.Location = New System.Drawing.Point(211, 141)
        TextBoxResistanceCTab.Name = "TextBoxResistanceC" & NumCouchehit
        TextBoxResistanceCTab.ReadOnly = True
        TextBoxResistanceCTab.Size = New System.Drawing.Size(84, 20)
        TextBoxResistanceCTab.TabIndex = 6
        TextBoxResistanceCTab.Text = Chr(13) + Chr(10)
        TextBoxResistanceCTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        TextBoxResistanceCTab.Visible = False
        '
        ' LabelKf(n)
        '
        LabelKfTab.AutoSize = True
        LabelKfTab.Location = New System.Drawing.Point(325, 144)
        LabelKfTab.Name = "LabelKf" & NumCouchehit
        LabelKfTab.Size = New System.Drawing.Size(171, 13)
        LabelKfTab.TabIndex = 9
        If FHome.ChangeToFrancais.Checked = True Then
            LabelKfTab.Text = "Conductivité thermique Kf (W/mK):"
        ElseIf FHome.ChangeToAnglais.Checked = True Then
            LabelKfTab.Text = "Thermal conductivity Kf (W/mK):"
        End If

        LabelKfTab.Visible = False
        '
        ' LabelResistanceC(n)
        '
        LabelResistanceCTab.AutoSize = True
        LabelResistanceCTab.Location = New System.Drawing.Point(21, 145)
        LabelResistanceCTab.Name = "LabelResistanceC" & NumCouchehit
        LabelResistanceCTab.Size = New System.Drawing.Size(171, 13)
        LabelResistanceCTab.TabIndex = 5
        If FHome.ChangeToFrancais.Checked = True Then
            LabelResistanceCTab.Text = "Résistance en compression (kPa): "
        ElseIf FHome.ChangeToAnglais.Checked = True Then
            LabelResistanceCTab.Text = "Compression strength (kPa): "
        End If

        LabelResistanceCTab.Visible = False
        '
        ' TextBoxKu(n)
        '
        TextBoxKuTab.BackColor = System.Drawing.SystemColors.Control
        TextBoxKuTab.Location = New System.Drawing.Point(510, 108)
        TextBoxKuTab.Name = "TextBoxKu" & NumCouchehit
        TextBoxKuTab.ReadOnly = True
        TextBoxKuTab.Size = New System.Drawing.Size(84, 20)
        TextBoxKuTab.TabIndex = 8
        TextBoxKuTab.Text = Chr(13) + Chr(10)
        TextBoxKuTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        TextBoxKuTab.Visible = False
        '
        ' TextBoxModuleC(n)
        '
        TextBoxModuleCTab.BackColor = System.Drawing.SystemColors.Control
        TextBoxModuleCTab.Location = New System.Drawing.Point(211, 109)
        TextBoxModuleCTab.Name = "TextBoxModuleC" & NumCouchehit
        TextBoxModuleCTab.ReadOnly = True
        TextBoxModuleCTab.Size = New System.Drawing.Size(84, 20)
        TextBoxModuleCTab.TabIndex = 4
        TextBoxModuleCTab.Text = Chr(13)
        TextBoxModuleCTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        TextBoxModuleCTab.Visible = False
        '
        ' LabelKu(n)
        '
        LabelKuTab.AutoSize = True
        LabelKuTab.Location = New System.Drawing.Point(325, 112)
        LabelKuTab.Name = "LabelKu" & NumCouchehit
        LabelKuTab.Size = New System.Drawing.Size(177, 13)
        LabelKuTab.TabIndex = 7
        If FHome.ChangeToFrancais.Checked = True Then
            LabelKuTab.Text = "Conductivité thermique Ku (W/mK): "
        ElseIf FHome.ChangeToAnglais.Checked = True Then
            LabelKuTab.Text = "Thermal conductivity Ku (W/mK): "
        End If

        LabelKuTab.Visible = False
        '
        ' LabelModuleC(n)
        '
        LabelModuleCTab.AutoSize = True
        LabelModuleCTab.Location = New System.Drawing.Point(21, 113)
        LabelModuleCTab.Name = "LabelModuleC" & NumCouchehit
        LabelModuleCTab.Size = New System.Drawing.Size(156, 13)
        LabelModuleCTab.TabIndex = 3
        If FHome.ChangeToFrancais.Checked = True Then
            LabelModuleCTab.Text = "Module en compression (MPa): "
        ElseIf FHome.ChangeToAnglais.Checked = True Then
            LabelModuleCTab.Text = "Compression modulus (MPa): "
        End If

        LabelModuleCTab.Visible = False
        '
        ' GroupBoxInformation(n)
        '
        GroupBoxInformationTab.Controls.Add(LabelInformationLigne2Tab)
        GroupBoxInformationTab.Controls.Add(LabelInformationLigne1Tab)
        GroupBoxInformationTab.Controls.Add(LabelInformationDrenajeLigne1Tab)
        ' The information box starts at y 294 inside the 409-high property box, below the
        ' protection-method buttons, which end near y 272 (242 + 30).
        GroupBoxInformationTab.Location = New System.Drawing.Point(16, 294)
        GroupBoxInformationTab.Name = "GroupBoxInformation" & NumCouchehit
        GroupBoxInformationTab.Size = New System.Drawing.Size(583, 102)
        GroupBoxInformationTab.TabIndex = 2
        GroupBoxInformationTab.TabStop = False
        ' The caption is the same word in both languages, so it is set without a language test.
        GroupBoxInformationTab.Text = "Information"
        '
        ' LabelInformationLigne2(n)
        '
        LabelInformationLigne2Tab.AutoSize = False
        LabelInformationLigne2Tab.Location = New System.Drawing.Point(6, 49)
        LabelInformationLigne2Tab.Name = "LabelInformationLigne2" & NumCouchehit
        LabelInformationLigne2Tab.Size = New System.Drawing.Size(571, 49)
        LabelInformationLigne2Tab.TabIndex = 1
        If FHome.ChangeToFrancais.Checked = True Then
            LabelInformationLigne2Tab.Text = "Attention: Le polystyrène doit posséder une résistance en compression (Rc) suffisante pour bien résister aux charges de trafic. Les dommages infligés au polystyrène sont considérés comme négligeables pour des contraintes inférieures à 10% de la résistance en compression."
        ElseIf FHome.ChangeToAnglais.Checked = True Then
            LabelInformationLigne2Tab.Text = " Warning: Polystyrene must have sufficient compressive strength (Rc) to withstand traffic loads. Damage to polystyrene is considered negligible for stresses less than 10% of compressive strength."
        End If
        LabelInformationLigne2Tab.Visible = False
        '
        ' LabelInformationLigne1(n)
        '
        LabelInformationLigne1Tab.AutoSize = False
        LabelInformationLigne1Tab.Location = New System.Drawing.Point(6, 18)
        LabelInformationLigne1Tab.Name = "LabelInformationLigne1" & NumCouchehit
        LabelInformationLigne1Tab.Size = New System.Drawing.Size(571, 28)
        LabelInformationLigne1Tab.TabIndex = 0
        If FHome.ChangeToFrancais.Checked = True Then
            LabelInformationLigne1Tab.Text = "Attention: La mise en place d'isolant implique un recouvrement granulaire minimal afin de réduire le risque de formation de givrage différentiel"
        ElseIf FHome.ChangeToAnglais.Checked = True Then
            LabelInformationLigne1Tab.Text = "Note : The installation of insulation involves minimal granular coverage to reduce the risk of differential icing formation."
        End If
        LabelInformationLigne1Tab.Visible = False
        '
        ' LabelInformationDrenajeLigne1(n)
        '
        LabelInformationDrenajeLigne1Tab.AutoSize = False
        ' This label has the same location and size as LabelInformationLigne1, so the two stack.
        ' Ligne1 was added first and is drawn in front if both are ever visible; both start
        ' hidden.
        LabelInformationDrenajeLigne1Tab.Location = New System.Drawing.Point(6, 18)
        LabelInformationDrenajeLigne1Tab.Name = "LabelInformationDrenajeLigne1" & NumCouchehit
        LabelInformationDrenajeLigne1Tab.Size = New System.Drawing.Size(571, 28)
        If FHome.ChangeToFrancais.Checked = True Then
            LabelInformationDrenajeLigne1Tab.Text = "Attention : les facteurs saisonniers standard servent de référence. Dans le calcul de la réponse mécanique, le gain de rigidité pondéré sera utilisé pour ajuster les facteurs saisonniers des matériaux."
        ElseIf FHome.ChangeToAnglais.Checked = True Then
            LabelInformationDrenajeLigne1Tab.Text = "Note : The standard seasonal factors are used as a reference. In the calculation of the mechanical response the weighted stiffness gain will be used to adjust the seasonal factors of the materials."
        End If
        LabelInformationDrenajeLigne1Tab.Visible = False
        '
        ' ComboBoxAutreMateriau(n)
        '
        ComboBoxAutreMateriauTab.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ' DropDownList lets the user pick only an existing item, so the combo text is always one
        ' of its items or empty.
        ComboBoxAutreMateriauTab.FormattingEnabled = True
        ComboBoxAutreMateriauTab.Location = New System.Drawing.Point(274, 30)
        ComboBoxAutreMateriauTab.Name = "ComboBoxAutreMateriau" & NumCouchehit
        ComboBoxAutreMateriauTab.Size = New System.Drawing.Size(300, 21)
        ComboBoxAutreMateriauTab.TabIndex = 1
        ComboBoxAutreMateriauTab.Visible = False
        '
        ' LabelAutreCoucheSelection(n)
        '
        LabelAutreCoucheSelectionTab.AutoSize = True
        LabelAutreCoucheSelectionTab.Location = New System.Drawing.Point(23, 36)
        LabelAutreCoucheSelectionTab.Name = "LabelAutreCoucheSelection" & NumCouchehit
        LabelAutreCoucheSelectionTab.Size = New System.Drawing.Size(241, 13)
        LabelAutreCoucheSelectionTab.TabIndex = 0
        If FHome.ChangeToFrancais.Checked = True Then
            LabelAutreCoucheSelectionTab.Text = "Selectionner un matériau de la base de données :"
        ElseIf FHome.ChangeToAnglais.Checked = True Then
            LabelAutreCoucheSelectionTab.Text = "Select a material from the database:"
        End If
        LabelAutreCoucheSelectionTab.Visible = False
        '
        'LabelEpaisseurIsolant(n)
        '
        LabelEpaisseurIsolantTab.AutoSize = True
        LabelEpaisseurIsolantTab.Location = New System.Drawing.Point(21, 78)
        LabelEpaisseurIsolantTab.Name = "LabelEpaisseurIsolant" & NumCouchehit
        LabelEpaisseurIsolantTab.Size = New System.Drawing.Size(188, 13)
        LabelEpaisseurIsolantTab.TabIndex = 11
        If FHome.ChangeToFrancais.Checked = True Then
            LabelEpaisseurIsolantTab.Text = "Épaisseur de la couche isolante (mm): "
        ElseIf FHome.ChangeToAnglais.Checked = True Then
            LabelEpaisseurIsolantTab.Text = "Thickness of the insulating layer (mm):"
        End If

        LabelEpaisseurIsolantTab.Visible = False
        '
        'NumericUpDownEpaisseurIsolant(n)
        '
        NumericUpDownEpaisseurIsolantTab.DecimalPlaces = 1
        ' In this Decimal constructor the flags word 65536 puts a scale of 1 in bits 16 to 23, so
        ' the increment is 125 / 10 = 12.5 mm per step. From the 25 mm minimum the value runs 25,
        ' 37.5, 50 and so on, up to the default Maximum of 100.
        NumericUpDownEpaisseurIsolantTab.Increment = New Decimal(New Integer() {125, 0, 0, 65536})
        NumericUpDownEpaisseurIsolantTab.Location = New System.Drawing.Point(211, 75)
        NumericUpDownEpaisseurIsolantTab.Minimum = New Decimal(New Integer() {25, 0, 0, 0})
        NumericUpDownEpaisseurIsolantTab.Name = "NumericUpDownEpaisseurIsolant" & NumCouchehit
        NumericUpDownEpaisseurIsolantTab.Size = New System.Drawing.Size(84, 20)
        NumericUpDownEpaisseurIsolantTab.TabIndex = 13
        NumericUpDownEpaisseurIsolantTab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NumericUpDownEpaisseurIsolantTab.Value = New Decimal(New Integer() {25, 0, 0, 0})
        NumericUpDownEpaisseurIsolantTab.Visible = False
        ' ReadOnly blocks typing, but the up and down arrows still work, so the thickness stays on
        ' the 12.5 mm grid from 25. BackColor Window keeps the box white instead of the grey that
        ' ReadOnly would otherwise give it.
        NumericUpDownEpaisseurIsolantTab.ReadOnly = True
        NumericUpDownEpaisseurIsolantTab.BackColor = System.Drawing.SystemColors.Window
        '
        ' RadioButtonMethode1(n)
        '
        RadioButtonMethode1Tab.AutoSize = True
        RadioButtonMethode1Tab.Location = New System.Drawing.Point(42, 219)
        RadioButtonMethode1Tab.Name = "RadioButtonMethode1" & NumCouchehit
        RadioButtonMethode1Tab.Size = New System.Drawing.Size(388, 17)
        RadioButtonMethode1Tab.TabIndex = 14
        RadioButtonMethode1Tab.TabStop = True
        If FHome.ChangeToFrancais.Checked = True Then
            RadioButtonMethode1Tab.Text = "Recouvrement granulaire minimal de 450 mm de matériaux granulaires MG-20"
        ElseIf FHome.ChangeToAnglais.Checked = True Then
            RadioButtonMethode1Tab.Text = "Minimum 450 mm granular overlay of MG-20 granular materials"
        End If
        RadioButtonMethode1Tab.UseVisualStyleBackColor = True
        RadioButtonMethode1Tab.Visible = False
        '
        ' RadioButtonMethode2(n)
        '
        RadioButtonMethode2Tab.AutoSize = True
        RadioButtonMethode2Tab.Location = New System.Drawing.Point(42, 242)
        RadioButtonMethode2Tab.Name = "RadioButtonMethode2" & NumCouchehit
        RadioButtonMethode2Tab.Size = New System.Drawing.Size(420, 30)
        RadioButtonMethode2Tab.TabIndex = 15
        RadioButtonMethode2Tab.TabStop = True
        If FHome.ChangeToFrancais.Checked = True Then
            ' The CR LF pair breaks the caption onto a second line, and the 30-pixel height leaves
            ' room for both lines.
            RadioButtonMethode2Tab.Text = "Approche régionale de calcul de l'épaisseur minimale de protection contre le givrage" & Chr(13) + Chr(10) & " (Info DLC, vol.8, n°12, décembre 2003 - Coté et Konrad, 2003 ) "
        ElseIf FHome.ChangeToAnglais.Checked = True Then
            RadioButtonMethode2Tab.Text = "Regional approach to calculating the minimum thickness of protection against icingage" & Chr(13) + Chr(10) & " (Info DLC, vol.8, n°12, décembre 2003 - Coté & Konrad, 2003 ) "
        End If

        RadioButtonMethode2Tab.UseVisualStyleBackColor = True
        RadioButtonMethode2Tab.Visible = False
        '
        ' LabelMethodeProtection(n)
        '
        LabelMethodeProtectionTab.AutoSize = True
        LabelMethodeProtectionTab.Location = New System.Drawing.Point(21, 200)
        LabelMethodeProtectionTab.Name = "LabelMethodeProtection" & NumCouchehit
        LabelMethodeProtectionTab.Size = New System.Drawing.Size(199, 13)
        LabelMethodeProtectionTab.TabIndex = 16
        If FHome.ChangeToFrancais.Checked = True Then
            LabelMethodeProtectionTab.Text = "Méthode de protection contre le givrage:"
        ElseIf FHome.ChangeToAnglais.Checked = True Then
            LabelMethodeProtectionTab.Text = "Method of protection against icing:"
        End If

        LabelMethodeProtectionTab.Visible = False
        '
        'TextBoxW(n)
        '
        TextboxWTab.Name = "TextBoxW" & NumCouchehit
        TextboxWTab.Visible = False
        '
        'TextBoxMasseVolumique(n)
        '
        TextBoxMasseVolumiqueTab.Name = "TextBoxMasseVolumique" & NumCouchehit
        TextBoxMasseVolumiqueTab.Visible = False
        '
        'TextBoxFine(n)
        '
        TextBoxFineTab.Name = "TextBoxFine" & NumCouchehit
        TextBoxFineTab.Visible = False
        '
        'TextBoxSp0(n)
        '
        TextBoxSp0Tab.Name = "TextBoxSp0" & NumCouchehit
        TextBoxSp0Tab.Visible = False
        '
        'TextBoxKs(n)
        '
        TextBoxKsTab.Name = "TextBoxKs" & NumCouchehit
        TextBoxKsTab.Visible = False

        ' Layout cursor for the drainage grid. It starts at (30,30), and each new row moves down
        ' 30 pixels.
        Dim XLabelCoucheAutre As Integer = 30
        Dim YLabelCoucheAutre As Integer = 30
        Dim DecalYCoucheAutre As Integer = 30

        '
        ' LabelAvgSR_SRref
        '
        LabelAvgSR_SRrefTab1.AutoSize = True
        LabelAvgSR_SRrefTab1.Location = New System.Drawing.Point(XLabelCoucheAutre, YLabelCoucheAutre)
        LabelAvgSR_SRrefTab1.Name = "LabelAvgSR_SRref" & NumCouchehit
        If FHome.ChangeToFrancais.Checked = True Then
            LabelAvgSR_SRrefTab1.Text = "Moyenne Sr / Sr[ref] :"
        ElseIf FHome.ChangeToAnglais.Checked = True Then
            LabelAvgSR_SRrefTab1.Text = "Average Sr / Sr[ref] :"
        End If
        LabelAvgSR_SRrefTab1.Visible = False

        '
        ' TextAvgSR_SRref
        '

        XLabelCoucheAutre = XLabelCoucheAutre + 115
        YLabelCoucheAutre = YLabelCoucheAutre

        TextAvgSR_SRrefTab1.AutoSize = True
        TextAvgSR_SRrefTab1.Location = New System.Drawing.Point(XLabelCoucheAutre, YLabelCoucheAutre)
        TextAvgSR_SRrefTab1.Size = New System.Drawing.Size(71, 20)
        TextAvgSR_SRrefTab1.Name = "TextAvgSR_SRref" & NumCouchehit
        ' Assigning the Double writes it in the current culture's format. The SRdef products below
        ' read it back through the same culture, so the two stay consistent. This ratio multiplies
        ' each season's SRref to give SRdef.
        TextAvgSR_SRrefTab1.Text = 0.931
        TextAvgSR_SRrefTab1.Visible = False
        '
        ' Label_FP
        '
        XLabelCoucheAutre = 230
        YLabelCoucheAutre = YLabelCoucheAutre + DecalYCoucheAutre
        Label_FPTab1.AutoSize = True
        Label_FPTab1.Location = New System.Drawing.Point(XLabelCoucheAutre, YLabelCoucheAutre)
        Label_FPTab1.Name = "Label_FP" & NumCouchehit
        If FHome.ChangeToFrancais.Checked = True Then
            Label_FPTab1.Text = "Fin du printemps"
        ElseIf FHome.ChangeToAnglais.Checked = True Then
            Label_FPTab1.Text = "     Late spring"
        End If
        Label_FPTab1.Font = New Font(Label_FPTab1.Font, FontStyle.Bold)
        Label_FPTab1.Visible = False

        '
        ' Label_Ete
        '

        XLabelCoucheAutre = XLabelCoucheAutre + 120
        YLabelCoucheAutre = YLabelCoucheAutre
        Label_EteTab1.AutoSize = True
        Label_EteTab1.Location = New System.Drawing.Point(XLabelCoucheAutre, YLabelCoucheAutre)
        Label_EteTab1.Name = "Label_Ete" & NumCouchehit
        If FHome.ChangeToFrancais.Checked = True Then
            Label_EteTab1.Text = "Été"
        ElseIf FHome.ChangeToAnglais.Checked = True Then
            Label_EteTab1.Text = "Summer"
        End If
        ' This font is built from the late-spring label's font, which is already bold by now, so
        ' all three headers match. The late-spring label must be made bold before this line.
        Label_EteTab1.Font = New Font(Label_FPTab1.Font, FontStyle.Bold)
        Label_EteTab1.Visible = False

        '
        ' Label_Aut
        '

        XLabelCoucheAutre = XLabelCoucheAutre + 100
        YLabelCoucheAutre = YLabelCoucheAutre
        Label_AutTab1.AutoSize = True
        Label_AutTab1.Location = New System.Drawing.Point(XLabelCoucheAutre, YLabelCoucheAutre)
        Label_AutTab1.Name = "Label_Aut" & NumCouchehit
        If FHome.ChangeToFrancais.Checked = True Then
            Label_AutTab1.Text = "Automne"
        ElseIf FHome.ChangeToAnglais.Checked = True Then
            Label_AutTab1.Text = "Fall"
        End If
        Label_AutTab1.Font = New Font(Label_FPTab1.Font, FontStyle.Bold)
        Label_AutTab1.Visible = False
        '
        ' Label_Temps
        '

        XLabelCoucheAutre = 50
        ' Row labels sit at x 50 and y 90, 120, 150, 180, 210 and 240. The value rows below use
        ' the same y values.
        YLabelCoucheAutre = YLabelCoucheAutre + DecalYCoucheAutre
        Label_TempsTab1.AutoSize = True
        Label_TempsTab1.Location = New System.Drawing.Point(XLabelCoucheAutre, YLabelCoucheAutre)
        Label_TempsTab1.Name = "Label_Temps" & NumCouchehit
        If FHome.ChangeToFrancais.Checked = True Then
            Label_TempsTab1.Text = "Temps à l'état saturé   (%)"
        ElseIf FHome.ChangeToAnglais.Checked = True Then
            Label_TempsTab1.Text = "Time in saturated condition (%)"
        End If
        Label_TempsTab1.Visible = False
        '
        ' Label_SRref
        '

        XLabelCoucheAutre = 50
        YLabelCoucheAutre = YLabelCoucheAutre + DecalYCoucheAutre
        Label_SRrefTab1.AutoSize = True
        Label_SRrefTab1.Location = New System.Drawing.Point(XLabelCoucheAutre, YLabelCoucheAutre)
        Label_SRrefTab1.Name = "Label_SRref" & NumCouchehit
        If FHome.ChangeToFrancais.Checked = True Then
            Label_SRrefTab1.Text = "Valeur de Sr [réf]"
        ElseIf FHome.ChangeToAnglais.Checked = True Then
            Label_SRrefTab1.Text = "Sr Value [reference]"
        End If
        Label_SRrefTab1.Visible = False

        '
        ' Label_SRdef
        '

        XLabelCoucheAutre = 50
        YLabelCoucheAutre = YLabelCoucheAutre + DecalYCoucheAutre
        Label_SRdefTab1.AutoSize = True
        Label_SRdefTab1.Location = New System.Drawing.Point(XLabelCoucheAutre, YLabelCoucheAutre)
        Label_SRdefTab1.Name = "Label_SRdef" & NumCouchehit
        If FHome.ChangeToFrancais.Checked = True Then
            Label_SRdefTab1.Text = "Sr pour une section drainée"
        ElseIf FHome.ChangeToAnglais.Checked = True Then
            Label_SRdefTab1.Text = "Sr for a drained section"
        End If
        Label_SRdefTab1.Visible = False

        '
        ' Label_Gain
        '
        XLabelCoucheAutre = 50
        YLabelCoucheAutre = YLabelCoucheAutre + DecalYCoucheAutre
        Label_GainTab1.AutoSize = True
        Label_GainTab1.Location = New System.Drawing.Point(XLabelCoucheAutre, YLabelCoucheAutre)
        Label_GainTab1.Name = "Label_Gain" & NumCouchehit
        If FHome.ChangeToFrancais.Checked = True Then
            Label_GainTab1.Text = "Gain de rigidité (%)"
        ElseIf FHome.ChangeToAnglais.Checked = True Then
            Label_GainTab1.Text = "Stiffness gain (%)"
        End If
        Label_GainTab1.Visible = False

        '
        ' Label_FactorS_sdr
        '

        XLabelCoucheAutre = 50
        YLabelCoucheAutre = YLabelCoucheAutre + DecalYCoucheAutre
        Label_FactorS_sdrTab1.AutoSize = True
        Label_FactorS_sdrTab1.Location = New System.Drawing.Point(XLabelCoucheAutre, YLabelCoucheAutre)
        Label_FactorS_sdrTab1.Name = "Label_FactorS_sdr" & NumCouchehit
        If FHome.ChangeToFrancais.Checked = True Then
            Label_FactorS_sdrTab1.Text = "Facteur, sans couche de drainage"
        ElseIf FHome.ChangeToAnglais.Checked = True Then
            Label_FactorS_sdrTab1.Text = "Factor, without drainage layer"
        End If
        Label_FactorS_sdrTab1.Visible = False

        '
        ' Label_FactorS_dr
        '

        XLabelCoucheAutre = 50
        YLabelCoucheAutre = YLabelCoucheAutre + DecalYCoucheAutre
        Label_FactorS_drTab1.AutoSize = True
        Label_FactorS_drTab1.Location = New System.Drawing.Point(XLabelCoucheAutre, YLabelCoucheAutre)
        Label_FactorS_drTab1.Name = "Label_FactorS_dr" & NumCouchehit
        If FHome.ChangeToFrancais.Checked = True Then
            Label_FactorS_drTab1.Text = "Facteur, avec couche de drainage"
        ElseIf FHome.ChangeToAnglais.Checked = True Then
            Label_FactorS_drTab1.Text = "Factor, with drainage layer"
        End If

        Label_FactorS_drTab1.Visible = False

        ' Value columns start at x 250 and are 100 pixels apart; each box is 50 wide and 20 high.
        Dim Ecart_Temps As Integer = 100
        Dim XText_Temps_AutCoucheAutre As Integer = 250
        Dim YText_Temps_AutLabelCoucheAutre As Integer = 20
        Dim HauteurText As Integer = 50

        '
        ' Text_Temps
        '
        XLabelCoucheAutre = XText_Temps_AutCoucheAutre
        ' The literal 90 is the y of the Temps row label (30 + 30 + 30). Changing the start point
        ' or DecalYCoucheAutre moves the labels but not the values unless this number changes too.
        YLabelCoucheAutre = 90
        Text_Temps_FPTab1.AutoSize = True
        Text_Temps_FPTab1.Location = New System.Drawing.Point(XLabelCoucheAutre, YLabelCoucheAutre)
        ' Size takes the width first, so HauteurText (50) is the width and
        ' YText_Temps_AutLabelCoucheAutre (20) is the height.
        Text_Temps_FPTab1.Size = New System.Drawing.Size(HauteurText, YText_Temps_AutLabelCoucheAutre)
        Text_Temps_FPTab1.Name = "Text_Temps_FP" & NumCouchehit
        ' Each season starts at 25 % time saturated, within the 0 to 100 range set just below.
        Text_Temps_FPTab1.Value = 25
        Text_Temps_FPTab1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Text_Temps_FPTab1.Visible = False
        Text_Temps_FPTab1.Minimum = 0
        Text_Temps_FPTab1.Maximum = 100

        XLabelCoucheAutre = XLabelCoucheAutre + Ecart_Temps
        YLabelCoucheAutre = YLabelCoucheAutre
        Text_Temps_EteTab1.AutoSize = True
        Text_Temps_EteTab1.Location = New System.Drawing.Point(XLabelCoucheAutre, YLabelCoucheAutre)
        Text_Temps_EteTab1.Size = New System.Drawing.Size(HauteurText, YText_Temps_AutLabelCoucheAutre)
        Text_Temps_EteTab1.Name = "Text_Temps_Ete" & NumCouchehit
        Text_Temps_EteTab1.Value = 25
        Text_Temps_EteTab1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Text_Temps_EteTab1.Visible = False
        Text_Temps_EteTab1.Minimum = 0
        Text_Temps_EteTab1.Maximum = 100

        XLabelCoucheAutre = XLabelCoucheAutre + Ecart_Temps
        YLabelCoucheAutre = YLabelCoucheAutre
        Text_Temps_AutTab1.AutoSize = True
        Text_Temps_AutTab1.Location = New System.Drawing.Point(XLabelCoucheAutre, YLabelCoucheAutre)
        Text_Temps_AutTab1.Size = New System.Drawing.Size(HauteurText, YText_Temps_AutLabelCoucheAutre)
        Text_Temps_AutTab1.Name = "Text_Temps_Aut" & NumCouchehit
        Text_Temps_AutTab1.Value = 25
        Text_Temps_AutTab1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Text_Temps_AutTab1.Visible = False
        Text_Temps_AutTab1.Minimum = 0
        Text_Temps_AutTab1.Maximum = 100

        '
        ' Text_SRref
        '

        XLabelCoucheAutre = XText_Temps_AutCoucheAutre
        YLabelCoucheAutre = YLabelCoucheAutre + DecalYCoucheAutre
        Text_SRref_FPTab1.AutoSize = True
        Text_SRref_FPTab1.Location = New System.Drawing.Point(XLabelCoucheAutre, YLabelCoucheAutre)
        Text_SRref_FPTab1.Size = New System.Drawing.Size(HauteurText, YText_Temps_AutLabelCoucheAutre)
        Text_SRref_FPTab1.Name = "Text_SRref_FP" & NumCouchehit
        ' The reference saturation ratio ranges from 0 to 1 and defaults to 0.90 for every season.
        Text_SRref_FPTab1.Value = 0.90
        Text_SRref_FPTab1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Text_SRref_FPTab1.Visible = False
        Text_SRref_FPTab1.Minimum = 0
        ' With the default average ratio of 0.931, SRref = 1 gives SRdef = 0.931 and a stiffness
        ' gain of about 17.6 %. SRref = 0 gives a gain of 0.0.
        Text_SRref_FPTab1.Maximum = 1
        Text_SRref_FPTab1.DecimalPlaces = 3
        ' The flags word 131072 (2 << 16) sets a scale of 2, so the increment is 1 / 100 = 0.01
        ' per step, while three decimals are shown.
        Text_SRref_FPTab1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})

        XLabelCoucheAutre = XLabelCoucheAutre + Ecart_Temps
        YLabelCoucheAutre = YLabelCoucheAutre
        Text_SRref_EteTab1.AutoSize = True
        Text_SRref_EteTab1.Location = New System.Drawing.Point(XLabelCoucheAutre, YLabelCoucheAutre)
        Text_SRref_EteTab1.Size = New System.Drawing.Size(HauteurText, YText_Temps_AutLabelCoucheAutre)
        Text_SRref_EteTab1.Name = "Text_SRref_Ete" & NumCouchehit
        Text_SRref_EteTab1.Value = 0.90
        Text_SRref_EteTab1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Text_SRref_EteTab1.Visible = False
        Text_SRref_EteTab1.Minimum = 0
        Text_SRref_EteTab1.Maximum = 1
        Text_SRref_EteTab1.DecimalPlaces = 3
        Text_SRref_EteTab1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})

        XLabelCoucheAutre = XLabelCoucheAutre + Ecart_Temps
        YLabelCoucheAutre = YLabelCoucheAutre
        Text_SRref_AutTab1.AutoSize = True
        Text_SRref_AutTab1.Location = New System.Drawing.Point(XLabelCoucheAutre, YLabelCoucheAutre)
        Text_SRref_AutTab1.Size = New System.Drawing.Size(HauteurText, YText_Temps_AutLabelCoucheAutre)
        Text_SRref_AutTab1.Name = "Text_SRref_Aut" & NumCouchehit
        Text_SRref_AutTab1.Value = 0.90
        Text_SRref_AutTab1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Text_SRref_AutTab1.Visible = False
        Text_SRref_AutTab1.Minimum = 0
        Text_SRref_AutTab1.Maximum = 1
        Text_SRref_AutTab1.DecimalPlaces = 3
        Text_SRref_AutTab1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})


        '
        ' Text_SRdef
        '

        XLabelCoucheAutre = XText_Temps_AutCoucheAutre
        YLabelCoucheAutre = YLabelCoucheAutre + DecalYCoucheAutre
        Text_SRdef_FPTab1.AutoSize = True
        Text_SRdef_FPTab1.Location = New System.Drawing.Point(XLabelCoucheAutre, YLabelCoucheAutre)
        Text_SRdef_FPTab1.Size = New System.Drawing.Size(HauteurText, YText_Temps_AutLabelCoucheAutre)
        Text_SRdef_FPTab1.Name = "Text_SRdef_FP" & NumCouchehit
        ' SRdef = round(SRref × average ratio, 3), computed from the two Text strings, which VB
        ' converts to Double with the current culture. With the defaults, 0.90 × 0.931 = 0.8379,
        ' which rounds to 0.838. Math.Round rounds half to even by default.
        Text_SRdef_FPTab1.Text = Math.Round(Text_SRref_FPTab1.Text * TextAvgSR_SRrefTab1.Text, 3)
        Text_SRdef_FPTab1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Text_SRdef_FPTab1.Visible = False
        ' This value is derived, so the box is disabled and the user cannot edit it.
        Text_SRdef_FPTab1.Enabled = False

        XLabelCoucheAutre = XLabelCoucheAutre + Ecart_Temps
        YLabelCoucheAutre = YLabelCoucheAutre
        Text_SRdef_EteTab1.AutoSize = True
        Text_SRdef_EteTab1.Location = New System.Drawing.Point(XLabelCoucheAutre, YLabelCoucheAutre)
        Text_SRdef_EteTab1.Size = New System.Drawing.Size(HauteurText, YText_Temps_AutLabelCoucheAutre)
        Text_SRdef_EteTab1.Name = "Text_SRdef_Ete" & NumCouchehit
        Text_SRdef_EteTab1.Text = Math.Round(Text_SRref_EteTab1.Text * TextAvgSR_SRrefTab1.Text, 3)
        Text_SRdef_EteTab1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Text_SRdef_EteTab1.Visible = False
        Text_SRdef_EteTab1.Enabled = False

        XLabelCoucheAutre = XLabelCoucheAutre + Ecart_Temps
        YLabelCoucheAutre = YLabelCoucheAutre
        Text_SRdef_AutTab1.AutoSize = True
        Text_SRdef_AutTab1.Location = New System.Drawing.Point(XLabelCoucheAutre, YLabelCoucheAutre)
        Text_SRdef_AutTab1.Size = New System.Drawing.Size(HauteurText, YText_Temps_AutLabelCoucheAutre)
        Text_SRdef_AutTab1.Name = "Text_SRdef_Aut" & NumCouchehit
        Text_SRdef_AutTab1.Text = Math.Round(Text_SRref_AutTab1.Text * TextAvgSR_SRrefTab1.Text, 3)
        Text_SRdef_AutTab1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Text_SRdef_AutTab1.Visible = False
        Text_SRdef_AutTab1.Enabled = False

        ' Pour le gain de rigidite

        Dim alpha1 As Double = -0.3123
        Dim alpha2 As Double = 0.3
        Dim beta1 As Double = -0.0401
        Dim beta2 As Double = 6.8157
        '
        ' Text_Gain
        '

        ' Puis on calcule le gain de rigidite
        XLabelCoucheAutre = XText_Temps_AutCoucheAutre
        YLabelCoucheAutre = YLabelCoucheAutre + DecalYCoucheAutre
        Text_Gain_FPTab1.AutoSize = True
        Text_Gain_FPTab1.Location = New System.Drawing.Point(XLabelCoucheAutre, YLabelCoucheAutre)
        Text_Gain_FPTab1.Size = New System.Drawing.Size(HauteurText, YText_Temps_AutLabelCoucheAutre)
        Text_Gain_FPTab1.Name = "Text_Gain_FP" & NumCouchehit
        ' SRdef is read back from its text and SRref from Value; here both come from the same
        ' defaults.
        Dim SRdef_FP As Double = Text_SRdef_FPTab1.Text
        Dim SRref_FP As Double = Text_SRref_FPTab1.Value
        ' Gain ratio = 10^(alpha1 + (alpha2 − alpha1) / (1 + e^(beta1 + beta2·(SRdef − SRref)))).
        ' It lies between 10^−0.3123 ≈ 0.487 and 10^0.3 ≈ 1.995. It is about 1 when SRdef equals
        ' SRref, because e^−0.0401 ≈ 0.961 makes the fraction about 0.3123. With the defaults,
        ' SRdef − SRref = −0.062 and the exponent is −0.463. The fraction is then 0.6123 / 1.630 ≈
        ' 0.3757, so the ratio is 10^0.0634 ≈ 1.157.
        Dim Gain_FP As Double = 10 ^ (alpha1 + (alpha2 - alpha1) / (1 + Exp(beta1 + beta2 * (SRdef_FP - SRref_FP))))
        ' The gain is stored as a percentage rounded to one decimal: (1.157 − 1) × 100 gives 15.7.
        ' The shown gain always lies between about −51.3 and +99.5.
        Text_Gain_FPTab1.Text = Math.Round((Gain_FP - 1) * 100, 1)

        Text_Gain_FPTab1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Text_Gain_FPTab1.Visible = False
        Text_Gain_FPTab1.Enabled = False

        XLabelCoucheAutre = XLabelCoucheAutre + Ecart_Temps
        YLabelCoucheAutre = YLabelCoucheAutre
        Text_Gain_EteTab1.AutoSize = True
        Text_Gain_EteTab1.Location = New System.Drawing.Point(XLabelCoucheAutre, YLabelCoucheAutre)
        Text_Gain_EteTab1.Size = New System.Drawing.Size(HauteurText, YText_Temps_AutLabelCoucheAutre)
        Text_Gain_EteTab1.Name = "Text_Gain_Ete" & NumCouchehit
        ' The _FP variables are reused here for the summer values. With all defaults equal, the
        ' summer gain is also 15.7.
        SRdef_FP = Text_SRdef_EteTab1.Text
        SRref_FP = Text_SRref_EteTab1.Value
        Gain_FP = 10 ^ (alpha1 + (alpha2 - alpha1) / (1 + Exp(beta1 + beta2 * (SRdef_FP - SRref_FP))))
        Text_Gain_EteTab1.Text = Math.Round((Gain_FP - 1) * 100, 1)
        Text_Gain_EteTab1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Text_Gain_EteTab1.Visible = False
        Text_Gain_EteTab1.Enabled = False

        XLabelCoucheAutre = XLabelCoucheAutre + Ecart_Temps
        YLabelCoucheAutre = YLabelCoucheAutre
        Text_Gain_AutTab1.AutoSize = True
        Text_Gain_AutTab1.Location = New System.Drawing.Point(XLabelCoucheAutre, YLabelCoucheAutre)
        Text_Gain_AutTab1.Size = New System.Drawing.Size(HauteurText, YText_Temps_AutLabelCoucheAutre)
        Text_Gain_AutTab1.Name = "Text_Gain_Aut" & NumCouchehit
        ' The same variables are reused again for the fall values.
        SRdef_FP = Text_SRdef_AutTab1.Text
        SRref_FP = Text_SRref_AutTab1.Value
        Gain_FP = 10 ^ (alpha1 + (alpha2 - alpha1) / (1 + Exp(beta1 + beta2 * (SRdef_FP - SRref_FP))))
        Text_Gain_AutTab1.Text = Math.Round((Gain_FP - 1) * 100, 1)
        Text_Gain_AutTab1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Text_Gain_AutTab1.Visible = False
        Text_Gain_AutTab1.Enabled = False


        '
        ' Text_FactorS_sdr
        '
        XLabelCoucheAutre = XText_Temps_AutCoucheAutre
        YLabelCoucheAutre = YLabelCoucheAutre + DecalYCoucheAutre
        Text_FactorS_sdr_FPTab1.AutoSize = True
        Text_FactorS_sdr_FPTab1.Location = New System.Drawing.Point(XLabelCoucheAutre, YLabelCoucheAutre)
        Text_FactorS_sdr_FPTab1.Size = New System.Drawing.Size(HauteurText, YText_Temps_AutLabelCoucheAutre)
        Text_FactorS_sdr_FPTab1.Name = "Text_FactorS_sdr_FP" & NumCouchehit
        Text_FactorS_sdr_FPTab1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Text_FactorS_sdr_FPTab1.Visible = False
        Text_FactorS_sdr_FPTab1.Enabled = False

        XLabelCoucheAutre = XLabelCoucheAutre + Ecart_Temps
        YLabelCoucheAutre = YLabelCoucheAutre
        Text_FactorS_sdr_EteTab1.AutoSize = True
        Text_FactorS_sdr_EteTab1.Location = New System.Drawing.Point(XLabelCoucheAutre, YLabelCoucheAutre)
        Text_FactorS_sdr_EteTab1.Size = New System.Drawing.Size(HauteurText, YText_Temps_AutLabelCoucheAutre)
        Text_FactorS_sdr_EteTab1.Name = "Text_FactorS_sdr_Ete" & NumCouchehit
        Text_FactorS_sdr_EteTab1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Text_FactorS_sdr_EteTab1.Visible = False
        Text_FactorS_sdr_EteTab1.Enabled = False

        XLabelCoucheAutre = XLabelCoucheAutre + Ecart_Temps
        YLabelCoucheAutre = YLabelCoucheAutre
        Text_FactorS_sdr_AutTab1.AutoSize = True
        Text_FactorS_sdr_AutTab1.Location = New System.Drawing.Point(XLabelCoucheAutre, YLabelCoucheAutre)
        Text_FactorS_sdr_AutTab1.Size = New System.Drawing.Size(HauteurText, YText_Temps_AutLabelCoucheAutre)
        Text_FactorS_sdr_AutTab1.Name = "Text_FactorS_sdr_Aut" & NumCouchehit
        Text_FactorS_sdr_AutTab1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Text_FactorS_sdr_AutTab1.Visible = False
        Text_FactorS_sdr_AutTab1.Enabled = False

        ' Standard seasonal factors without a drainage layer: 0.82 for late spring, 1 for summer
        ' and 1.17 for fall. They must be written before the with-drainage factors below, which
        ' read these boxes.
        Text_FactorS_sdr_FPTab1.Text = Math.Round(0.82, 2)
        Text_FactorS_sdr_EteTab1.Text = Math.Round(1, 2)
        Text_FactorS_sdr_AutTab1.Text = Math.Round(1.17, 2)

        '
        ' Text_FactorS_dr
        '
        XLabelCoucheAutre = XText_Temps_AutCoucheAutre
        YLabelCoucheAutre = YLabelCoucheAutre + DecalYCoucheAutre
        Text_FactorS_dr_FPTab1.AutoSize = True
        Text_FactorS_dr_FPTab1.Location = New System.Drawing.Point(XLabelCoucheAutre, YLabelCoucheAutre)
        Text_FactorS_dr_FPTab1.Size = New System.Drawing.Size(HauteurText, YText_Temps_AutLabelCoucheAutre)
        Text_FactorS_dr_FPTab1.Name = "Text_FactorS_dr_FP" & NumCouchehit
        ' Factor with drainage = factor without × (1 + gain / 100). Both inputs are read from the
        ' boxes' text, so the gain used is the one already rounded to one decimal. The result is
        ' not rounded: 0.82 × 1.157 = 0.94874.
        Text_FactorS_dr_FPTab1.Text = Text_FactorS_sdr_FPTab1.Text * (1 + Text_Gain_FPTab1.Text / 100)
        Text_FactorS_dr_FPTab1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Text_FactorS_dr_FPTab1.Font = New Font(Text_FactorS_dr_FPTab1.Font, FontStyle.Regular)
        Text_FactorS_dr_FPTab1.Visible = False
        Text_FactorS_dr_FPTab1.Enabled = False

        XLabelCoucheAutre = XLabelCoucheAutre + Ecart_Temps
        YLabelCoucheAutre = YLabelCoucheAutre
        Text_FactorS_dr_EteTab1.AutoSize = True
        Text_FactorS_dr_EteTab1.Location = New System.Drawing.Point(XLabelCoucheAutre, YLabelCoucheAutre)
        Text_FactorS_dr_EteTab1.Size = New System.Drawing.Size(HauteurText, YText_Temps_AutLabelCoucheAutre)
        Text_FactorS_dr_EteTab1.Name = "Text_FactorS_dr_Ete" & NumCouchehit
        ' Summer default: 1 × 1.157 = 1.157.
        Text_FactorS_dr_EteTab1.Text = Text_FactorS_sdr_EteTab1.Text * (1 + Text_Gain_EteTab1.Text / 100)
        Text_FactorS_dr_EteTab1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Text_FactorS_dr_EteTab1.Font = New Font(Text_FactorS_dr_EteTab1.Font, FontStyle.Regular)
        Text_FactorS_dr_EteTab1.Visible = False
        Text_FactorS_dr_EteTab1.Enabled = False

        XLabelCoucheAutre = XLabelCoucheAutre + Ecart_Temps
        YLabelCoucheAutre = YLabelCoucheAutre
        Text_FactorS_dr_AutTab1.AutoSize = True
        Text_FactorS_dr_AutTab1.Location = New System.Drawing.Point(XLabelCoucheAutre, YLabelCoucheAutre)
        Text_FactorS_dr_AutTab1.Size = New System.Drawing.Size(HauteurText, YText_Temps_AutLabelCoucheAutre)
        Text_FactorS_dr_AutTab1.Name = "Text_FactorS_dr_Aut" & NumCouchehit
        ' Fall default: 1.17 × 1.157 = 1.35369.
        Text_FactorS_dr_AutTab1.Text = Text_FactorS_sdr_AutTab1.Text * (1 + Text_Gain_AutTab1.Text / 100)
        Text_FactorS_dr_AutTab1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Text_FactorS_dr_AutTab1.Font = New Font(Text_FactorS_dr_AutTab1.Font, FontStyle.Regular)
        Text_FactorS_dr_AutTab1.Visible = False
        Text_FactorS_dr_AutTab1.Enabled = False

        ' Called last, once every drainage control has its name, position and default value.
        actualizarDrenaje(NumCouchehit)

    End Sub

#End Region
End Class
