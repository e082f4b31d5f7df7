' Copies the inputs of one layer onto an adjacent layer in the FStructure form, reaching every
' control by joining a fixed name prefix with a layer number. The single method first makes a
' second combo box show the same layer-type index as the first. It then copies the thickness,
' Poisson and interface values kept in the material group box. Last, it branches on the type index
' (0 to 3) and copies the property and mechanical-property groups of the matching tab page. Inside
' each type, the checked level box and then the checked method radio button decide which fields
' are copied.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports CalculLineaireClassLib
Imports Logiciel_zalbeTor.Utility
Imports Logiciel_zalbeTor.CGlobalStructure


Partial Class FStructure
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Copies one layer's inputs onto its neighbour. Siguiente sets the direction: True copies
    ''' layer i into layer i+1, and False copies layer i+1 back into layer i. In both cases i ends
    ''' as the source number and i1 as the destination. layerArriba supplies the type index that
    ''' drives the branches, and layerAbajo is made to show the same type. Each control is found by
    ''' name, so each built name must exist on both layers' pages and in GroupBoxMateriau; otherwise
    ''' the cast yields Nothing and the next member access throws.
    ''' </summary>
    Private Sub PasarDatos(ByVal i As Integer, ByVal layerArriba As ComboBox, ByVal layerAbajo As ComboBox, ByVal Siguiente As Boolean)
        Dim i1 As Integer
        ' Example: with i = 2, Siguiente True gives source 2 and destination 3. With i = 2,
        ' Siguiente False gives destination i1 = 2 and source i = 3, so the same call copies
        ' backwards.
        If (Siguiente = True) Then
            i1 = i + 1
        Else
            i1 = i
            ' i is passed ByVal, so raising it here changes only the local source number and
            ' leaves the caller's variable as it was.
            i = i + 1
        End If

        ' GroupBXPro and GroupBXPro1 are reassigned many times to the source and destination
        ' groups. Each branch sets them before it reads them, so values from an earlier lookup
        ' never carry over into a later one.
        Dim GroupBX As GroupBox
        Dim GroupBXPro As GroupBox
        Dim GroupBXPro1 As GroupBox
        Dim CheckBX As CheckBox
        Dim NudEpaisseur As NumericUpDown
        Dim comboBox As ComboBox
        Dim textBox As TextBox
        Dim Tab As TabPage
        Dim Tab1 As TabPage
        ' -1 means no level box is checked on the source. If it stays -1, the level-specific copy
        ' is skipped and only the type-level fields are copied.
        Dim NiveauTab As Integer = -1
        Dim M As Integer
        ' M and Y record which method radio is chosen within a level. They start at -1 so that 0
        ' can be a real choice (granular level 2 uses Y = 0 for laboratory data). With no radio
        ' checked, nothing method-specific is copied.
        M = -1
        Dim Y As Integer
        Y = -1
        Dim numericUpDown As NumericUpDown


        ' GroupBoxMateriau is a direct child of the form and holds the numbered numeric fields for
        ' every layer, so both the source and the destination controls come from this one group.
        GroupBX = DirectCast(Controls("GroupBoxMateriau"), GroupBox)

        ' The destination type is cleared first. If the source index is outside 0 to 3 (for
        ' example -1 when nothing is selected), layerAbajo is left blank and the method exits
        ' before copying anything.
        layerAbajo.SelectedIndex = -1
        ' Indexes 0 to 3 map one to one. The same index later picks the enrobé, granular, soil or
        ' other-layer branch.
        If (layerArriba.SelectedIndex = 0) Then
            layerAbajo.SelectedIndex = 0
        ElseIf (layerArriba.SelectedIndex = 1) Then
            layerAbajo.SelectedIndex = 1
        ElseIf (layerArriba.SelectedIndex = 2) Then
            layerAbajo.SelectedIndex = 2
        ElseIf (layerArriba.SelectedIndex = 3) Then
            layerAbajo.SelectedIndex = 3
        Else
            Exit Sub
        End If

        ' Thickness, Poisson and interface values are copied for every type, before the type
        ' branch runs. The destination fields are enabled first. Assigning Value raises
        ' ArgumentOutOfRangeException if the source value lies outside the destination's Minimum
        ' to Maximum range, so both ranges must accept it.
        numericUpDown = DirectCast(GroupBX.Controls("NumericUpDownEpaisseur" & i), NumericUpDown)
        Dim numericUpDown1 As NumericUpDown = DirectCast(GroupBX.Controls("NumericUpDownEpaisseur" & i1), NumericUpDown)
        numericUpDown1.Enabled = True
        numericUpDown1.Value = numericUpDown.Value

        numericUpDown = DirectCast(GroupBX.Controls("NumericUpDownPoisson" & i), NumericUpDown)
        Dim numericUpDown2 As NumericUpDown = DirectCast(GroupBX.Controls("NumericUpDownPoisson" & i1), NumericUpDown)
        numericUpDown2.Enabled = True
        numericUpDown2.Value = numericUpDown.Value

        numericUpDown = DirectCast(GroupBX.Controls("NumericUpDownInterface" & i), NumericUpDown)
        Dim numericUpDown3 As NumericUpDown = DirectCast(GroupBX.Controls("NumericUpDownInterface" & i1), NumericUpDown)
        numericUpDown3.Enabled = True
        numericUpDown3.Value = numericUpDown.Value

        ' TabCouche holds one page per layer, named "Tab" plus the layer number. Tab is the source
        ' page and Tab1 is the destination page for every branch lookup below.
        Tab = DirectCast(TabCouche.Controls("Tab" & i), TabPage)
        Tab1 = DirectCast(TabCouche.Controls("Tab" & i1), TabPage)


        ' * Para los enrobes
        If layerArriba.SelectedIndex = 0 Then

            ' * Pasamos datos de propriete de enrobe
            GroupBXPro = DirectCast(Tab.Controls("GroupBoxPropriétéTab" & i), GroupBox)
            ' Combo boxes in this group are copied by Text, so the destination shows the same
            ' string whatever order its items are in.
            GroupBXPro1 = DirectCast(Tab1.Controls("GroupBoxPropriétéTab" & i1), GroupBox)

            comboBox = DirectCast(GroupBXPro.Controls("ComboBoxEnrobéTab" & i), ComboBox)
            DirectCast(GroupBXPro1.Controls("ComboBoxEnrobéTab" & i1), ComboBox).Text = comboBox.Text

            comboBox = DirectCast(GroupBXPro.Controls("ComboBoxBitumeTab" & i), ComboBox)
            DirectCast(GroupBXPro1.Controls("ComboBoxBitumeTab" & i1), ComboBox).Text = comboBox.Text


            ' GroupBX is reused here for the source's mechanical-property group. From this line on
            ' it no longer refers to GroupBoxMateriau.
            GroupBX = DirectCast(DirectCast(TabCouche.Controls("Tab" & i), TabPage).Controls("GroupBoxProprieteMecaniqueEnrobeTab" & i), GroupBox)

            ' The three level boxes are tested in order, and each checked one overwrites
            ' NiveauTab, so when several are checked the highest level wins. For example, levels 1
            ' and 3 both checked gives NiveauTab = 3.
            CheckBX = DirectCast(GroupBX.Controls("CheckBoxNiveau1Tab" & i), CheckBox)
            If CheckBX.Checked Then
                NiveauTab = 1
            End If

            CheckBX = DirectCast(GroupBX.Controls("CheckBoxNiveau2Tab" & i), CheckBox)
            If CheckBX.Checked Then
                NiveauTab = 2
            End If
            CheckBX = DirectCast(GroupBX.Controls("CheckBoxNiveau3Tab" & i), CheckBox)
            If CheckBX.Checked Then
                NiveauTab = 3
            End If

            GroupBXPro = DirectCast(Tab.Controls("GroupBoxProprieteMecaniqueEnrobeTab" & i), GroupBox)
            GroupBXPro1 = DirectCast(Tab1.Controls("GroupBoxProprieteMecaniqueEnrobeTab" & i1), GroupBox)

            ' * Niveau 1
            If NiveauTab = 1 Then
                CheckBX = DirectCast(GroupBXPro.Controls("CheckBoxNiveau1Tab" & i), CheckBox)
                ' This is reached only when the source level-1 box is checked, so the
                ' destination's level-1 box is set to True. The destination's level-2 and level-3
                ' boxes are left as they were.
                DirectCast(GroupBXPro1.Controls("CheckBoxNiveau1Tab" & i1), CheckBox).Checked = CheckBX.Checked

                GroupBXPro = DirectCast(Tab.Controls("GroupBoxProprieteMecaniqueEnrobeTab" & i), GroupBox)
                ' HS is tested after Wit, so HS wins if both report checked. With neither checked,
                ' M stays -1 and no level-1 parameter is copied.
                If (DirectCast(GroupBXPro.Controls("RadioButtonNiveau1WitTab" & i), RadioButton).Checked) Then
                    M = 1
                End If
                If (DirectCast(GroupBXPro.Controls("RadioButtonNiveau1HSTab" & i), RadioButton).Checked) Then
                    M = 2
                End If

                ' * Wit
                If M = 1 Then
                    ' Checking one radio button clears its siblings in the same container, so the
                    ' destination switches to the Wit method before its six parameter boxes are
                    ' filled.
                    DirectCast(GroupBXPro1.Controls("RadioButtonNiveau1WitTab" & i1), RadioButton).Checked = True


                    ' Text is copied as it stands, without parsing, so empty or non-numeric
                    ' entries reach the destination unchanged.
                    textBox = DirectCast(GroupBXPro.Controls("TextBoxNiveau1DeltaTab" & i), TextBox)
                    DirectCast(GroupBXPro1.Controls("TextBoxNiveau1DeltaTab" & i1), TextBox).Text = textBox.Text

                    textBox = DirectCast(GroupBXPro.Controls("TextBoxNiveau1AlphaTab" & i), TextBox)
                    DirectCast(GroupBXPro1.Controls("TextBoxNiveau1AlphaTab" & i1), TextBox).Text = textBox.Text

                    textBox = DirectCast(GroupBXPro.Controls("TextBoxNiveau1BetaTab" & i), TextBox)
                    DirectCast(GroupBXPro1.Controls("TextBoxNiveau1BetaTab" & i1), TextBox).Text = textBox.Text

                    textBox = DirectCast(GroupBXPro.Controls("TextBoxNiveau1GammaTab" & i), TextBox)
                    DirectCast(GroupBXPro1.Controls("TextBoxNiveau1GammaTab" & i1), TextBox).Text = textBox.Text

                    textBox = DirectCast(GroupBXPro.Controls("TextBoxNiveau1Coeffa1Tab" & i), TextBox)
                    DirectCast(GroupBXPro1.Controls("TextBoxNiveau1Coeffa1Tab" & i1), TextBox).Text = textBox.Text

                    textBox = DirectCast(GroupBXPro.Controls("TextBoxNiveau1Coeffa2Tab" & i), TextBox)
                    DirectCast(GroupBXPro1.Controls("TextBoxNiveau1Coeffa2Tab" & i1), TextBox).Text = textBox.Text

                ElseIf M = 2 Then
                    Dim RadioButton As RadioButton = DirectCast(GroupBXPro.Controls("RadioButtonNiveau1HSTab" & i), RadioButton)
                    ' The HS method has its own set of eight text boxes, and each is copied one
                    ' for one to the same-named box on the destination.
                    DirectCast(GroupBXPro1.Controls("RadioButtonNiveau1HSTab" & i1), RadioButton).Checked = True

                    textBox = DirectCast(GroupBXPro.Controls("TextBoxNiveau1EoHSTab" & i), TextBox)
                    DirectCast(GroupBXPro1.Controls("TextBoxNiveau1EoHSTab" & i1), TextBox).Text = textBox.Text


                    textBox = DirectCast(GroupBXPro.Controls("TextBoxNiveau1EinfHSTab" & i), TextBox)
                    DirectCast(GroupBXPro1.Controls("TextBoxNiveau1EinfHSTab" & i1), TextBox).Text = textBox.Text

                    textBox = DirectCast(GroupBXPro.Controls("TextBoxNiveau1DeltaHSTab" & i), TextBox)
                    DirectCast(GroupBXPro1.Controls("TextBoxNiveau1DeltaHSTab" & i1), TextBox).Text = textBox.Text

                    textBox = DirectCast(GroupBXPro.Controls("TextBoxNiveau1kHSTab" & i), TextBox)
                    DirectCast(GroupBXPro1.Controls("TextBoxNiveau1kHSTab" & i1), TextBox).Text = textBox.Text

                    textBox = DirectCast(GroupBXPro.Controls("TextBoxNiveau1hHSTab" & i), TextBox)
                    DirectCast(GroupBXPro1.Controls("TextBoxNiveau1hHSTab" & i1), TextBox).Text = textBox.Text

                    textBox = DirectCast(GroupBXPro.Controls("TextBoxNiveau1TauHSTab" & i), TextBox)
                    DirectCast(GroupBXPro1.Controls("TextBoxNiveau1TauHSTab" & i1), TextBox).Text = textBox.Text


                    textBox = DirectCast(GroupBXPro.Controls("TextBoxNiveau1Coeffa1HSTab" & i), TextBox)
                    DirectCast(GroupBXPro1.Controls("TextBoxNiveau1Coeffa1HSTab" & i1), TextBox).Text = textBox.Text

                    textBox = DirectCast(GroupBXPro.Controls("TextBoxNiveau1Coeffa2HSTab" & i), TextBox)
                    DirectCast(GroupBXPro1.Controls("TextBoxNiveau1Coeffa2HSTab" & i1), TextBox).Text = textBox.Text

                End If

            ElseIf NiveauTab = 2 Then
                ' Level 2 copies only the material-name combo text and which of Wit or HS is
                ' selected. No parameter text boxes are copied at this level.
                GroupBXPro = DirectCast(Tab.Controls("GroupBoxProprieteMecaniqueEnrobeTab" & i), GroupBox)
                GroupBXPro1 = DirectCast(Tab1.Controls("GroupBoxProprieteMecaniqueEnrobeTab" & i1), GroupBox)
                DirectCast(GroupBXPro1.Controls("CheckBoxNiveau2Tab" & i1), CheckBox).Checked = True
                comboBox = DirectCast(GroupBXPro.Controls("ComboBoxNiveau2NomEnrobeTab" & i), ComboBox)
                DirectCast(GroupBXPro1.Controls("ComboBoxNiveau2NomEnrobeTab" & i1), ComboBox).Text = comboBox.Text

                GroupBXPro = DirectCast(Tab.Controls("GroupBoxProprieteMecaniqueEnrobeTab" & i), GroupBox)
                If (DirectCast(GroupBXPro.Controls("RadioButtonNiveau2WitTab" & i), RadioButton).Checked) Then
                    Y = 1
                End If
                If (DirectCast(GroupBXPro.Controls("RadioButtonNiveau2HSTab" & i), RadioButton).Checked) Then
                    Y = 2
                End If

                ' Y records only the method radio here. With neither radio checked, Y stays -1 and
                ' the destination radios keep their current state.
                If Y = 1 Then
                    GroupBX = DirectCast(Tab1.Controls("GroupBoxProprieteMecaniqueEnrobeTab" & i1), GroupBox)
                    DirectCast(GroupBX.Controls("RadioButtonNiveau2WitTab" & i1), RadioButton).Checked = True
                ElseIf Y = 2 Then
                    GroupBX = DirectCast(Tab1.Controls("GroupBoxProprieteMecaniqueEnrobeTab" & i1), GroupBox)
                    DirectCast(GroupBX.Controls("RadioButtonNiveau2HSTab" & i1), RadioButton).Checked = True
                End If

            ElseIf NiveauTab = 3 Then
                GroupBX = DirectCast(Tab1.Controls("GroupBoxProprieteMecaniqueEnrobeTab" & i1), GroupBox)
                ' Level 3 carries no fields of its own in this method; only the level box is
                ' checked on the destination.
                DirectCast(GroupBX.Controls("CheckBoxNiveau3Tab" & i1), CheckBox).Checked = True

            End If


            ' * Granulaires
        ElseIf layerArriba.SelectedIndex = 1 Then

            ' The granular type sits in its own property group, and its levels and methods sit in
            ' the mechanical-property group on each page.
            GroupBXPro = DirectCast(Tab.Controls("GroupBoxPropriétéGranulaireTab" & i), GroupBox)
            GroupBXPro1 = DirectCast(Tab1.Controls("GroupBoxPropriétéGranulaireTab" & i1), GroupBox)

            comboBox = DirectCast(GroupBXPro.Controls("ComboBoxGranulaireTab" & i), ComboBox)
            ' Copied by SelectedIndex rather than Text, so this relies on both granular combos
            ' holding the same items in the same order. An index past the destination's item count
            ' throws ArgumentOutOfRangeException, while -1 clears the selection.
            DirectCast(GroupBXPro1.Controls("ComboBoxGranulaireTab" & i1), ComboBox).SelectedIndex = comboBox.SelectedIndex

            GroupBXPro = DirectCast(Tab.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & i), GroupBox)
            Dim RadioButton1 As RadioButton = DirectCast(GroupBXPro.Controls("RadioButtonNiveau1DonneeGranulaireTab" & i), RadioButton)

            ' * Checked
            CheckBX = DirectCast(GroupBXPro.Controls("CheckBoxNiveau1GranulaireTab" & i), CheckBox)
            ' The same rule as for the enrobé levels applies: the checks run 1, 2, 3 and the last
            ' checked one is kept.
            If CheckBX.Checked Then
                NiveauTab = 1
            End If

            ' * Checked 2
            CheckBX = DirectCast(GroupBXPro.Controls("CheckBoxNiveau2GranulaireTab" & i), CheckBox)
            If CheckBX.Checked Then
                NiveauTab = 2
            End If
            CheckBX = DirectCast(GroupBXPro.Controls("CheckBoxNiveau3GranulaireTab" & i), CheckBox)
            If CheckBX.Checked Then
                NiveauTab = 3
            End If

            If NiveauTab = 1 Then

                GroupBXPro1 = DirectCast(Tab1.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & i1), GroupBox)
                ' Level-1 granular data is the three laboratory coefficients K1 to K3, copied as
                ' text after the destination's level box is checked.
                DirectCast(GroupBXPro1.Controls("CheckBoxNiveau1GranulaireTab" & i1), CheckBox).Checked = True

                textBox = DirectCast(GroupBXPro.Controls("TextBoxNiveau1GranulaireK1LabTab" & i), TextBox)
                DirectCast(GroupBXPro1.Controls("TextBoxNiveau1GranulaireK1LabTab" & i1), TextBox).Text = textBox.Text

                textBox = DirectCast(GroupBXPro.Controls("TextBoxNiveau1GranulaireK2LabTab" & i), TextBox)
                DirectCast(GroupBXPro1.Controls("TextBoxNiveau1GranulaireK2LabTab" & i1), TextBox).Text = textBox.Text
                textBox = DirectCast(GroupBXPro.Controls("TextBoxNiveau1GranulaireK3LabTab" & i), TextBox)
                DirectCast(GroupBXPro1.Controls("TextBoxNiveau1GranulaireK3LabTab" & i1), TextBox).Text = textBox.Text

            ElseIf NiveauTab = 2 Then

                GroupBXPro = DirectCast(Tab.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & i), GroupBox)
                GroupBXPro1 = DirectCast(Tab1.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & i1), GroupBox)
                DirectCast(GroupBXPro1.Controls("CheckBoxNiveau2GranulaireTab" & i1), CheckBox).Checked = True

                ' Y becomes 0 for the laboratory-data radio, 1 for Mellizo or 2 for CBR. The
                ' radios are read in that order, so a later checked one overrides an earlier one.
                If (DirectCast(GroupBXPro.Controls("RadioButtonNiveau1DonneeGranulaireTab" & i), RadioButton).Checked) Then
                    Y = 0
                End If
                If (DirectCast(GroupBXPro.Controls("RadioButtonNiveau2MellizoGranulaireTab" & i), RadioButton).Checked) Then
                    Y = 1
                End If
                If (DirectCast(GroupBXPro.Controls("RadioButtonNiveau2CBRGranulaireTab" & i), RadioButton).Checked) Then
                    Y = 2
                End If
                ' * Choix Enlaboratoire
                If Y = 0 Then
                    GroupBXPro1 = DirectCast(Tab1.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & i1), GroupBox)
                    DirectCast(GroupBXPro1.Controls("RadioButtonNiveau1DonneeGranulaireTab" & i1), RadioButton).Checked = True

                    comboBox = DirectCast(GroupBXPro.Controls("ComboBoxNiveau1GranulaireTab" & i), ComboBox)
                    ' The laboratory choice copies only the combo position, which again assumes
                    ' both combos have matching item lists.
                    DirectCast(GroupBXPro1.Controls("ComboBoxNiveau1GranulaireTab" & i1), ComboBox).SelectedIndex = comboBox.SelectedIndex

                ElseIf Y = 1 Then
                    GroupBXPro = DirectCast(Tab.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & i), GroupBox)
                    GroupBXPro1 = DirectCast(Tab1.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & i1), GroupBox)
                    DirectCast(GroupBXPro1.Controls("RadioButtonNiveau2MellizoGranulaireTab" & i1), RadioButton).Checked = True

                    ' The Mellizo choice copies its data-source combo by index, followed by nine
                    ' text boxes.
                    comboBox = DirectCast(GroupBXPro.Controls("ComboBoxNiveau2GranulaireDonneeTab" & i), ComboBox)
                    DirectCast(GroupBXPro1.Controls("ComboBoxNiveau2GranulaireDonneeTab" & i1), ComboBox).SelectedIndex = comboBox.SelectedIndex

                    textBox = DirectCast(GroupBXPro.Controls("TextBoxNiveau2GranulaireFineTab" & i), TextBox)
                    DirectCast(GroupBXPro1.Controls("TextBoxNiveau2GranulaireFineTab" & i1), TextBox).Text = textBox.Text

                    textBox = DirectCast(GroupBXPro.Controls("TextBoxNiveau2GranulaireCuTab" & i), TextBox)
                    DirectCast(GroupBXPro1.Controls("TextBoxNiveau2GranulaireCuTab" & i1), TextBox).Text = textBox.Text
                    textBox = DirectCast(GroupBXPro.Controls("TextBoxNiveau2GranulaireWoptTab" & i), TextBox)
                    DirectCast(GroupBXPro1.Controls("TextBoxNiveau2GranulaireWoptTab" & i1), TextBox).Text = textBox.Text

                    textBox = DirectCast(GroupBXPro.Controls("TextBoxNiveau2GranulaireSatTab" & i), TextBox)
                    DirectCast(GroupBXPro1.Controls("TextBoxNiveau2GranulaireSatTab" & i1), TextBox).Text = textBox.Text

                    textBox = DirectCast(GroupBXPro.Controls("TextBoxNiveau2GranulaireWTab" & i), TextBox)
                    DirectCast(GroupBXPro1.Controls("TextBoxNiveau2GranulaireWTab" & i1), TextBox).Text = textBox.Text

                    textBox = DirectCast(GroupBXPro.Controls("TextBoxNiveau2GranulaireDensiteTab" & i), TextBox)
                    DirectCast(GroupBXPro1.Controls("TextBoxNiveau2GranulaireDensiteTab" & i1), TextBox).Text = textBox.Text
                    textBox = DirectCast(GroupBXPro.Controls("TextBoxNiveau2GranulaireDensiteGrainTab" & i), TextBox)
                    DirectCast(GroupBXPro1.Controls("TextBoxNiveau2GranulaireDensiteGrainTab" & i1), TextBox).Text = textBox.Text

                    textBox = DirectCast(GroupBXPro.Controls("TextBoxNiveau2GranulaireDensiteSecheTab" & i), TextBox)
                    DirectCast(GroupBXPro1.Controls("TextBoxNiveau2GranulaireDensiteSecheTab" & i1), TextBox).Text = textBox.Text

                    textBox = DirectCast(GroupBXPro.Controls("TextBoxNiveau2GranulaireAbsTab" & i), TextBox)
                    DirectCast(GroupBXPro1.Controls("TextBoxNiveau2GranulaireAbsTab" & i1), TextBox).Text = textBox.Text

                ElseIf Y = 2 Then

                    GroupBXPro = DirectCast(Tab.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & i), GroupBox)
                    GroupBXPro1 = DirectCast(Tab1.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & i1), GroupBox)
                    ' The CBR choice carries a single text value.
                    DirectCast(GroupBXPro1.Controls("RadioButtonNiveau2CBRGranulaireTab" & i1), RadioButton).Checked = True

                    textBox = DirectCast(GroupBXPro.Controls("TextBoxNiveau2GranulaireCBRTab" & i), TextBox)
                    DirectCast(GroupBXPro1.Controls("TextBoxNiveau2GranulaireCBRTab" & i1), TextBox).Text = textBox.Text
                End If

            ElseIf NiveauTab = 3 Then

                GroupBXPro = DirectCast(Tab.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & i), GroupBox)
                GroupBXPro1 = DirectCast(Tab1.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & i1), GroupBox)

                DirectCast(GroupBXPro1.Controls("CheckBoxNiveau3GranulaireTab" & i1), CheckBox).Checked = True

                NudEpaisseur = DirectCast(GroupBXPro.Controls("NumericUpDownNiveau3GranulaireTab" & i), NumericUpDown)
                ' Level 3 copies a NumericUpDown value, so the destination's range must hold the
                ' source value or the assignment throws.
                DirectCast(GroupBXPro1.Controls("NumericUpDownNiveau3GranulaireTab" & i1), NumericUpDown).Value = NudEpaisseur.Value

            End If


            ' * Pour le SOL
        ElseIf layerArriba.SelectedIndex = 2 Then

            GroupBXPro = DirectCast(Tab.Controls("GroupBoxPropriétéSolTab" & i), GroupBox)
            GroupBXPro1 = DirectCast(Tab1.Controls("GroupBoxPropriétéSolTab" & i1), GroupBox)

            comboBox = DirectCast(GroupBXPro.Controls("ComboBoxSolTab" & i), ComboBox)
            ' The soil type is copied by Text, unlike the granular type combo, which is copied by
            ' index.
            DirectCast(GroupBXPro1.Controls("ComboBoxSolTab" & i1), ComboBox).Text = comboBox.Text

            GroupBXPro = DirectCast(Tab.Controls("GroupBoxProprieteMecaniqueSolTab" & i), GroupBox)

            ' Level detection repeats the enrobé and granular pattern on the soil group, with the
            ' highest checked level winning.
            CheckBX = DirectCast(GroupBXPro.Controls("CheckBoxNiveau1SolTab" & i), CheckBox)
            If CheckBX.Checked Then
                NiveauTab = 1
            End If

            CheckBX = DirectCast(GroupBXPro.Controls("CheckBoxNiveau2SolTab" & i), CheckBox)
            If CheckBX.Checked Then
                NiveauTab = 2
            End If
            CheckBX = DirectCast(GroupBXPro.Controls("CheckBoxNiveau3SolTab" & i), CheckBox)
            If CheckBX.Checked Then
                NiveauTab = 3
            End If


            If NiveauTab = 1 Then
                GroupBXPro = DirectCast(Tab.Controls("GroupBoxProprieteMecaniqueSolTab" & i), GroupBox)
                GroupBXPro1 = DirectCast(Tab1.Controls("GroupBoxProprieteMecaniqueSolTab" & i1), GroupBox)
                DirectCast(GroupBXPro1.Controls("CheckBoxNiveau1SolTab" & i1), CheckBox).Checked = True

                ' M becomes 1 for laboratory data or 2 for field data. With neither radio checked,
                ' M stays -1 and only the level box is copied.
                If (DirectCast(GroupBXPro.Controls("RadioButtonNiveau1LabSolTab" & i), RadioButton).Checked) Then
                    M = 1
                End If
                If (DirectCast(GroupBXPro.Controls("RadioButtonNiveau1TerrainSolTab" & i), RadioButton).Checked) Then
                    M = 2
                End If

                If M = 1 Then

                    GroupBXPro = DirectCast(Tab.Controls("GroupBoxProprieteMecaniqueSolTab" & i), GroupBox)
                    GroupBXPro1 = DirectCast(Tab1.Controls("GroupBoxProprieteMecaniqueSolTab" & i1), GroupBox)
                    DirectCast(GroupBXPro1.Controls("RadioButtonNiveau1LabSolTab" & i1), RadioButton).Checked = True

                    comboBox = DirectCast(GroupBXPro.Controls("ComboBoxNiveau1SolLabTab" & i), ComboBox)
                    ' The laboratory branch copies the combo by index, then K1 to K3 as text.
                    DirectCast(GroupBXPro1.Controls("ComboBoxNiveau1SolLabTab" & i1), ComboBox).SelectedIndex = comboBox.SelectedIndex

                    textBox = DirectCast(GroupBXPro.Controls("TextBoxNiveau1SolK1LabTab" & i), TextBox)
                    DirectCast(GroupBXPro1.Controls("TextBoxNiveau1SolK1LabTab" & i1), TextBox).Text = textBox.Text

                    textBox = DirectCast(GroupBXPro.Controls("TextBoxNiveau1SolK2LabTab" & i), TextBox)
                    DirectCast(GroupBXPro1.Controls("TextBoxNiveau1SolK2LabTab" & i1), TextBox).Text = textBox.Text

                    textBox = DirectCast(GroupBXPro.Controls("TextBoxNiveau1SolK3LabTab" & i), TextBox)
                    DirectCast(GroupBXPro1.Controls("TextBoxNiveau1SolK3LabTab" & i1), TextBox).Text = textBox.Text


                ElseIf M = 2 Then

                    GroupBXPro = DirectCast(Tab.Controls("GroupBoxProprieteMecaniqueSolTab" & i), GroupBox)
                    GroupBXPro1 = DirectCast(Tab1.Controls("GroupBoxProprieteMecaniqueSolTab" & i1), GroupBox)
                    DirectCast(GroupBXPro1.Controls("RadioButtonNiveau1TerrainSolTab" & i1), RadioButton).Checked = True


                    comboBox = DirectCast(GroupBXPro.Controls("ComboBoxNiveau1SolTerrainDonneeTab" & i), ComboBox)
                    ' The field branch copies one data-source combo by index and one text value.
                    DirectCast(GroupBXPro1.Controls("ComboBoxNiveau1SolTerrainDonneeTab" & i1), ComboBox).SelectedIndex = comboBox.SelectedIndex

                    textBox = DirectCast(GroupBXPro.Controls("TextBoxNiveau1SolTerrainTab" & i), TextBox)
                    DirectCast(GroupBXPro1.Controls("TextBoxNiveau1SolTerrainTab" & i1), TextBox).Text = textBox.Text

                End If

            ElseIf NiveauTab = 2 Then

                GroupBXPro = DirectCast(Tab.Controls("GroupBoxProprieteMecaniqueSolTab" & i), GroupBox)
                GroupBXPro1 = DirectCast(Tab1.Controls("GroupBoxProprieteMecaniqueSolTab" & i1), GroupBox)
                DirectCast(GroupBXPro1.Controls("CheckBoxNiveau2SolTab" & i1), CheckBox).Checked = True

                ' Y becomes 1, 2 or 3 for the George, Soto and CBR radios, and the last checked
                ' one in that order wins.
                If (DirectCast(GroupBXPro.Controls("RadioButtonNiveau2GeorgeSolTab" & i), RadioButton).Checked) Then
                    Y = 1
                End If
                If (DirectCast(GroupBXPro.Controls("RadioButtonNiveau2SotoSolTab" & i), RadioButton).Checked) Then
                    Y = 2
                End If
                If (DirectCast(GroupBXPro.Controls("RadioButtonNiveau2CBRSolTab" & i), RadioButton).Checked) Then
                    Y = 3
                End If


                If Y = 1 Then

                    GroupBXPro = DirectCast(Tab.Controls("GroupBoxProprieteMecaniqueSolTab" & i), GroupBox)
                    GroupBXPro1 = DirectCast(Tab1.Controls("GroupBoxProprieteMecaniqueSolTab" & i1), GroupBox)
                    DirectCast(GroupBXPro1.Controls("RadioButtonNiveau2GeorgeSolTab" & i1), RadioButton).Checked = True

                    ' The George choice copies its combo by index plus seven text boxes.
                    comboBox = DirectCast(GroupBXPro.Controls("ComboBoxNiveau2SolGeorgeTab" & i), ComboBox)
                    DirectCast(GroupBXPro1.Controls("ComboBoxNiveau2SolGeorgeTab" & i1), ComboBox).SelectedIndex = comboBox.SelectedIndex

                    textBox = DirectCast(GroupBXPro.Controls("TextBoxNiveau2SolFineGeorgeTab" & i), TextBox)
                    DirectCast(GroupBXPro1.Controls("TextBoxNiveau2SolFineGeorgeTab" & i1), TextBox).Text = textBox.Text

                    textBox = DirectCast(GroupBXPro.Controls("TextBoxNiveau2SolWoptGeorgeTab" & i), TextBox)
                    DirectCast(GroupBXPro1.Controls("TextBoxNiveau2SolWoptGeorgeTab" & i1), TextBox).Text = textBox.Text

                    textBox = DirectCast(GroupBXPro.Controls("TextBoxNiveau2SolWGeorgeTab" & i), TextBox)
                    DirectCast(GroupBXPro1.Controls("TextBoxNiveau2SolWGeorgeTab" & i1), TextBox).Text = textBox.Text

                    textBox = DirectCast(GroupBXPro.Controls("TextBoxNiveau2SolCuGeorgeTab" & i), TextBox)
                    DirectCast(GroupBXPro1.Controls("TextBoxNiveau2SolCuGeorgeTab" & i1), TextBox).Text = textBox.Text

                    textBox = DirectCast(GroupBXPro.Controls("TextBoxNiveau2SolRhodmaxGeorgeTab" & i), TextBox)
                    DirectCast(GroupBXPro1.Controls("TextBoxNiveau2SolRhodmaxGeorgeTab" & i1), TextBox).Text = textBox.Text

                    textBox = DirectCast(GroupBXPro.Controls("TextBoxNiveau2SolRhodGeorgeTab" & i), TextBox)
                    DirectCast(GroupBXPro1.Controls("TextBoxNiveau2SolRhodGeorgeTab" & i1), TextBox).Text = textBox.Text


                    textBox = DirectCast(GroupBXPro.Controls("TextBoxNiveau2SolILGeorgeTab" & i), TextBox)
                    DirectCast(GroupBXPro1.Controls("TextBoxNiveau2SolILGeorgeTab" & i1), TextBox).Text = textBox.Text

                ElseIf Y = 2 Then

                    GroupBXPro = DirectCast(Tab.Controls("GroupBoxProprieteMecaniqueSolTab" & i), GroupBox)
                    GroupBXPro1 = DirectCast(Tab1.Controls("GroupBoxProprieteMecaniqueSolTab" & i1), GroupBox)
                    ' The Soto choice has no combo, and its four text boxes are copied as text.
                    DirectCast(GroupBXPro1.Controls("RadioButtonNiveau2SotoSolTab" & i1), RadioButton).Checked = True

                    textBox = DirectCast(GroupBXPro.Controls("TextBoxNiveau2SolFineSotoTab" & i), TextBox)
                    DirectCast(GroupBXPro1.Controls("TextBoxNiveau2SolFineSotoTab" & i1), TextBox).Text = textBox.Text

                    textBox = DirectCast(GroupBXPro.Controls("TextBoxNiveau2SolSatSotoTab" & i), TextBox)
                    DirectCast(GroupBXPro1.Controls("TextBoxNiveau2SolSatSotoTab" & i1), TextBox).Text = textBox.Text

                    textBox = DirectCast(GroupBXPro.Controls("TextBoxNiveau2SolModuleSotoTab" & i), TextBox)
                    DirectCast(GroupBXPro1.Controls("TextBoxNiveau2SolModuleSotoTab" & i1), TextBox).Text = textBox.Text

                    textBox = DirectCast(GroupBXPro.Controls("TextBoNiveau2SolParametreBSotoTab" & i), TextBox)
                    DirectCast(GroupBXPro1.Controls("TextBoNiveau2SolParametreBSotoTab" & i1), TextBox).Text = textBox.Text

                ElseIf Y = 3 Then

                    GroupBXPro = DirectCast(Tab.Controls("GroupBoxProprieteMecaniqueSolTab" & i), GroupBox)
                    GroupBXPro1 = DirectCast(Tab1.Controls("GroupBoxProprieteMecaniqueSolTab" & i1), GroupBox)
                    ' The soil CBR choice carries a single text value.
                    DirectCast(GroupBXPro1.Controls("RadioButtonNiveau2CBRSolTab" & i1), RadioButton).Checked = True

                    textBox = DirectCast(GroupBXPro.Controls("TextBoxNiveau2SolCBRTab" & i), TextBox)
                    DirectCast(GroupBXPro1.Controls("TextBoxNiveau2SolCBRTab" & i1), TextBox).Text = textBox.Text


                End If

            ElseIf NiveauTab = 3 Then

                GroupBXPro = DirectCast(Tab.Controls("GroupBoxProprieteMecaniqueSolTab" & i), GroupBox)
                GroupBXPro1 = DirectCast(Tab1.Controls("GroupBoxProprieteMecaniqueSolTab" & i1), GroupBox)

                DirectCast(GroupBXPro1.Controls("CheckBoxNiveau3SolTab" & i1), CheckBox).Checked = True

                NudEpaisseur = DirectCast(GroupBXPro.Controls("NumericUpDownNiveau3SolModuleTab" & i), NumericUpDown)
                ' Level 3 for soil copies the module value held in a NumericUpDown, with the same
                ' range requirement as the granular level 3.
                DirectCast(GroupBXPro1.Controls("NumericUpDownNiveau3SolModuleTab" & i1), NumericUpDown).Value = NudEpaisseur.Value

            End If

             ' * Pour les autres couches
        ElseIf layerArriba.SelectedIndex = 3 Then

            ' For the other-layer type, NiveauTab and M are set to 1 and 0 right here, so the test
            ' that follows is always true and this block runs every time index 3 is selected.
            NiveauTab = 1

            M = 0
            If NiveauTab = 1 AndAlso M = 0 Then

                GroupBXPro = DirectCast(Tab.Controls("GroupBoxTypeCoucheAutreTab" & i), GroupBox)
                GroupBXPro1 = DirectCast(Tab1.Controls("GroupBoxTypeCoucheAutreTab" & i1), GroupBox)

                ' The destination's insulating-layer radio is checked without condition; the
                ' source's type radio buttons are not read.
                DirectCast(GroupBXPro1.Controls("RadioButtonCoucheIsolanteTab" & i1), RadioButton).Checked = True


                GroupBXPro = DirectCast(Tab.Controls("GroupBoxProprieteCoucheAutreTab" & i), GroupBox)
                GroupBXPro1 = DirectCast(Tab1.Controls("GroupBoxProprieteCoucheAutreTab" & i1), GroupBox)

                comboBox = DirectCast(GroupBXPro.Controls("ComboBoxAutreMateriauTab" & i), ComboBox)
                ' The material combo is copied by Text.
                DirectCast(GroupBXPro1.Controls("ComboBoxAutreMateriauTab" & i1), ComboBox).Text = comboBox.Text

                ' If Methode1 is not checked on the source, the destination gets Methode2, so the
                ' destination ends with one of the two methods selected even when the source has
                ' neither.
                If (DirectCast(GroupBXPro.Controls("RadioButtonMethode1Tab" & i), RadioButton).Checked) Then
                    DirectCast(GroupBXPro1.Controls("RadioButtonMethode1Tab" & i1), RadioButton).Checked = True
                Else
                    DirectCast(GroupBXPro1.Controls("RadioButtonMethode2Tab" & i1), RadioButton).Checked = True
                End If

            End If

        End If

    End Sub



End Class
