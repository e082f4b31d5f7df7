' Copies the settings of one numbered pavement layer onto another on the same form, so two layers
' end up describing the same material. PasarDatos picks the source and target layers from an index
' and a direction flag, copies the layer-type choice, and copies three per-layer numeric values
' from the shared material group. It then copies the source tab page's controls onto the target
' tab page, following one of four branches chosen by the layer type. Inside each branch, the
' checked level box and radio button decide which fields are copied. Every control is found by a
' name built from a fixed prefix plus the layer number, so those designer names are what the copy
' depends on.
Partial Friend Class frmStructure
    Inherits System.Windows.Forms.Form

    ''passage de couches en couches
    Private Sub PasarDatos(ByVal i As Integer, layerArriba As Windows.Forms.ComboBox, layerAbajo As Windows.Forms.ComboBox, Siguiente As Boolean)
        ' j is the target layer and i the source. With i=2 and Siguiente True, layer 2 is copied
        ' into layer 3; with Siguiente False, i becomes 3 and j stays 2, so layer 3 is copied into
        ' layer 2.
        Dim j As Integer

        If Siguiente = True Then
            j = i + 1
        Else
            ' The order here matters: j must take the old i before i is incremented, or source and
            ' target would end up as the same layer.
            j = i
            i = i + 1
        End If
        Dim Groupobox As GroupBox
        Dim Groupobox1 As GroupBox
        Dim Groupobox2 As GroupBox
        Dim numupdown As NumericUpDown

        Dim cbox As ComboBox
        ' niv stays -1 when no level checkbox is checked on the source, and then none of the level
        ' branches below match, so no mechanical data is copied.
        Dim niv As Integer = -1
        ' nivwit starts at -1 for the same reason: when no method radio is checked on the source,
        ' no method fields are copied.
        Dim nivwit As Integer = -1
        Dim chbox As CheckBox
        Dim tbox As TextBox

        Dim tapI As TabPage
        Dim tapD As TabPage
        ' The material group is looked up by key among the form's direct child controls. A missing
        ' key gives Nothing, and the member accesses below would then fail with a
        ' NullReferenceException.
        Groupobox = Me.Controls("GroupBoxMateriau")
        ' The target type is cleared first, so an unsupported source type leaves the target with
        ' no selection at all, not a stale one.
        layerAbajo.SelectedIndex = -1
        ' layerArriba is always read as the source type, whatever Siguiente is, so the caller must
        ' pass the combo box of layer i (after any swap) as layerArriba and that of layer j as
        ' layerAbajo.
        If layerArriba.SelectedIndex = 0 Then
            layerAbajo.SelectedIndex = 0
        ElseIf layerArriba.SelectedIndex = 1 Then
            layerAbajo.SelectedIndex = 1
        ElseIf layerArriba.SelectedIndex = 2 Then
            layerAbajo.SelectedIndex = 2
        ElseIf layerArriba.SelectedIndex = 3 Then
            layerAbajo.SelectedIndex = 3
        Else
            ' Any source index outside 0 to 3, including -1 for no selection, skips all copying
            ' and leaves only the cleared target type.
            GoTo Salida
        End If

        ' Thickness, Poisson and interface values are copied for every supported type, before the
        ' type-specific part. Each target box is enabled as it is filled.
        numupdown = Groupobox.Controls("NumericUpDownEpaisseur" & i)
        With CType(Groupobox.Controls("NumericUpDownEpaisseur" & j), NumericUpDown)
            .Enabled = True
            ' Assigning NumericUpDown.Value throws ArgumentOutOfRangeException if the value lies
            ' outside the target's Minimum and Maximum, so both layers' boxes need compatible
            ' ranges.
            .Value = numupdown.Value
        End With
        numupdown = Groupobox.Controls("NumericUpDownPoisson" & i)
        With CType(Groupobox.Controls("NumericUpDownPoisson" & j), NumericUpDown)
            .Enabled = True
            .Value = numupdown.Value
        End With
        numupdown = Groupobox.Controls("NumericUpDownInterface" & i)
        With CType(Groupobox.Controls("NumericUpDownInterface" & j), NumericUpDown)
            .Enabled = True
            .Value = numupdown.Value
        End With


        ' Each layer has its own tab page named "Tab" plus its number. Every control inside
        ' carries the same number as a suffix, so both the page and the control names must use the
        ' matching layer number.
        tapI = TabCouche.Controls("Tab" & i)
        tapD = TabCouche.Controls("Tab" & j)

        ' Type 0 copies the ComboBoxEnrobé and ComboBoxBitume selections, then the mechanical
        ' block.
        If layerArriba.SelectedIndex = 0 Then
            '' propiedades generales
            Groupobox1 = tapI.Controls("GroupBoxPropriétéTab" & i)
            Groupobox2 = tapD.Controls("GroupBoxPropriétéTab" & j)
            ' These combos are copied through Text, so the target matches the source by displayed
            ' string, not by list position.
            cbox = Groupobox1.Controls("ComboBoxEnrobéTab" & i)
            CType(Groupobox2.Controls("ComboBoxEnrobéTab" & j), ComboBox).Text = cbox.Text
            cbox = Groupobox1.Controls("ComboBoxBitumeTab" & i)
            CType(Groupobox2.Controls("ComboBoxBitumeTab" & j), ComboBox).Text = cbox.Text

            ''propiedades mecanicas
            Groupobox = CType(TabCouche.Controls("Tab" & i), TabPage).Controls("GroupBoxProprieteMecaniqueEnrobeTab" & i) '' propiedades mecanicas
            ' The three level checkboxes are tested in order and a later checked box overwrites
            ' niv. If boxes 1 and 3 were both checked, niv would be 3.
            chbox = Groupobox.Controls("CheckBoxNiveau1Tab" & i)
            If chbox.Checked = True Then
                niv = 1
            End If
            chbox = Groupobox.Controls("CheckBoxNiveau2Tab" & i)
            If chbox.Checked = True Then
                niv = 2
            End If
            chbox = Groupobox.Controls("CheckBoxNiveau3Tab" & i)
            If chbox.Checked = True Then
                niv = 3
            End If
            ' These lookups fetch the same mechanical group again on both tabs, so Groupobox1 and
            ' Groupobox2 point at source and target from here on.
            Groupobox1 = tapI.Controls("GroupBoxProprieteMecaniqueEnrobeTab" & i)
            Groupobox2 = tapD.Controls("GroupBoxProprieteMecaniqueEnrobeTab" & j)
            ' In level 1 the target's level-1 box takes the source's state. Since niv=1 here, that
            ' state is checked.
            If niv = 1 Then
                chbox = Groupobox1.Controls("CheckBoxNiveau1Tab" & i)
                CType(Groupobox2.Controls("CheckBoxNiveau1Tab" & j), CheckBox).Checked = chbox.Checked
                Groupobox1 = tapI.Controls("GroupBoxProprieteMecaniqueEnrobeTab" & i)
                ' Wit sets nivwit to 1 and HS to 2. Because HS is tested second, it wins if both
                ' radios are checked.
                If CType(Groupobox1.Controls("RadioButtonNiveau1WitTab" & i), RadioButton).Checked = True Then
                    nivwit = 1
                End If
                If CType(Groupobox1.Controls("RadioButtonNiveau1HSTab" & i), RadioButton).Checked = True Then
                    nivwit = 2
                End If
                ' The Wit method copies six text fields: delta, alpha, beta, gamma and the two
                ' coefficients.
                If nivwit = 1 Then
                    CType(Groupobox2.Controls("RadioButtonNiveau1WitTab" & j), RadioButton).Checked = True
                    ' Values move as raw text with no parsing, so whatever the user typed, valid
                    ' or not, lands on the target unchanged.
                    tbox = Groupobox1.Controls("TextBoxNiveau1DeltaTab" & i)
                    CType(Groupobox2.Controls("TextBoxNiveau1DeltaTab" & j), TextBox).Text = tbox.Text
                    tbox = Groupobox1.Controls("TextBoxNiveau1AlphaTab" & i)
                    CType(Groupobox2.Controls("TextBoxNiveau1AlphaTab" & j), TextBox).Text = tbox.Text
                    tbox = Groupobox1.Controls("TextBoxNiveau1BetaTab" & i)
                    CType(Groupobox2.Controls("TextBoxNiveau1BetaTab" & j), TextBox).Text = tbox.Text
                    tbox = Groupobox1.Controls("TextBoxNiveau1GammaTab" & i)
                    CType(Groupobox2.Controls("TextBoxNiveau1GammaTab" & j), TextBox).Text = tbox.Text
                    tbox = Groupobox1.Controls("TextBoxNiveau1Coeffa1Tab" & i)
                    CType(Groupobox2.Controls("TextBoxNiveau1Coeffa1Tab" & j), TextBox).Text = tbox.Text
                    tbox = Groupobox1.Controls("TextBoxNiveau1Coeffa2Tab" & i)
                    CType(Groupobox2.Controls("TextBoxNiveau1Coeffa2Tab" & j), TextBox).Text = tbox.Text
                ElseIf nivwit = 2 Then
                    Dim radio As RadioButton
                    radio = Groupobox1.Controls("RadioButtonNiveau1HSTab" & i)
                    ' Checking the target radio first selects the HS method there before its eight
                    ' fields are filled.
                    CType(Groupobox2.Controls("RadioButtonNiveau1HSTab" & j), RadioButton).Checked = True
                    ' The HS method copies eight text fields, including the two coefficients kept
                    ' separate from the Wit ones.
                    tbox = Groupobox1.Controls("TextBoxNiveau1EoHSTab" & i)
                    CType(Groupobox2.Controls("TextBoxNiveau1EoHSTab" & j), TextBox).Text = tbox.Text

                    tbox = Groupobox1.Controls("TextBoxNiveau1EinfHSTab" & i)
                    CType(Groupobox2.Controls("TextBoxNiveau1EinfHSTab" & j), TextBox).Text = tbox.Text
                    tbox = Groupobox1.Controls("TextBoxNiveau1DeltaHSTab" & i)
                    CType(Groupobox2.Controls("TextBoxNiveau1DeltaHSTab" & j), TextBox).Text = tbox.Text
                    tbox = Groupobox1.Controls("TextBoxNiveau1kHSTab" & i)
                    CType(Groupobox2.Controls("TextBoxNiveau1kHSTab" & j), TextBox).Text = tbox.Text
                    tbox = Groupobox1.Controls("TextBoxNiveau1hHSTab" & i)
                    CType(Groupobox2.Controls("TextBoxNiveau1hHSTab" & j), TextBox).Text = tbox.Text
                    tbox = Groupobox1.Controls("TextBoxNiveau1TauHSTab" & i)
                    CType(Groupobox2.Controls("TextBoxNiveau1TauHSTab" & j), TextBox).Text = tbox.Text
                    tbox = Groupobox1.Controls("TextBoxNiveau1Coeffa1HSTab" & i)
                    CType(Groupobox2.Controls("TextBoxNiveau1Coeffa1HSTab" & j), TextBox).Text = tbox.Text
                    tbox = Groupobox1.Controls("TextBoxNiveau1Coeffa2HSTab" & i)
                    CType(Groupobox2.Controls("TextBoxNiveau1Coeffa2HSTab" & j), TextBox).Text = tbox.Text
                End If
            ElseIf niv = 2 Then
                ' Level 2 of the bound material copies only the checkbox, the mix name and the
                ' method radio; no numeric fields are copied for this level.
                Groupobox1 = tapI.Controls("GroupBoxProprieteMecaniqueEnrobeTab" & i)
                Groupobox2 = tapD.Controls("GroupBoxProprieteMecaniqueEnrobeTab" & j)
                ' Setting Checked or Text on a target control raises its change event when the
                ' value changes, so any handlers attached to these controls run during the copy.
                CType(Groupobox2.Controls("CheckBoxNiveau2Tab" & j), CheckBox).Checked = True
                cbox = Groupobox1.Controls("ComboBoxNiveau2NomEnrobeTab" & i)
                CType(Groupobox2.Controls("ComboBoxNiveau2NomEnrobeTab" & j), ComboBox).Text = cbox.Text
                Groupobox1 = tapI.Controls("GroupBoxProprieteMecaniqueEnrobeTab" & i)
                ' The Wit and HS radios are read the same way as in level 1, with HS winning if
                ' both are checked.
                If CType(Groupobox1.Controls("RadioButtonNiveau2WitTab" & i), RadioButton).Checked = True Then
                    nivwit = 1
                End If
                If CType(Groupobox1.Controls("RadioButtonNiveau2HSTab" & i), RadioButton).Checked = True Then
                    nivwit = 2
                End If
                If nivwit = 1 Then
                    Groupobox = tapD.Controls("GroupBoxProprieteMecaniqueEnrobeTab" & j)
                    CType(Groupobox.Controls("RadioButtonNiveau2WitTab" & j), RadioButton).Checked = True
                ElseIf nivwit = 2 Then
                    Groupobox = tapD.Controls("GroupBoxProprieteMecaniqueEnrobeTab" & j)
                    CType(Groupobox.Controls("RadioButtonNiveau2HSTab" & j), RadioButton).Checked = True
                End If
            ElseIf niv = 3 Then
                ' Level 3 copies only the checkbox; no further fields of the source are read for
                ' this level.
                Groupobox = tapD.Controls("GroupBoxProprieteMecaniqueEnrobeTab" & j)
                CType(Groupobox.Controls("CheckBoxNiveau3Tab" & j), CheckBox).Checked = True
            End If

        ElseIf layerArriba.SelectedIndex = 1 Then
            '' propiedades generales

            Groupobox1 = tapI.Controls("GroupBoxPropriétéGranulaireTab" & i)
            ' Type 1 copies the granular material choice and then its mechanical block.
            Groupobox2 = tapD.Controls("GroupBoxPropriétéGranulaireTab" & j)
            cbox = Groupobox1.Controls("ComboBoxGranulaireTab" & i)
            ' This combo is copied by SelectedIndex, so both lists must hold the same items in the
            ' same order. An index past the target's item count throws
            ' ArgumentOutOfRangeException, and -1 clears the target.
            CType(Groupobox2.Controls("ComboBoxGranulaireTab" & j), ComboBox).SelectedIndex = cbox.SelectedIndex

            ' The granular mechanical group of the source is kept in Groupobox1 for the level test
            ' and the copies that follow.
            Groupobox1 = tapI.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & i)
            Dim radio1 As RadioButton
            radio1 = Groupobox1.Controls("RadioButtonNiveau1DonneeGranulaireTab" & i)

            ' As for the bound material, the last checked of the three granular level boxes sets
            ' niv.
            chbox = Groupobox1.Controls("CheckBoxNiveau1GranulaireTab" & i)
            If chbox.Checked = True Then
                niv = 1
            End If
            chbox = Groupobox1.Controls("CheckBoxNiveau2GranulaireTab" & i)
            If chbox.Checked = True Then
                niv = 2
            End If
            chbox = Groupobox1.Controls("CheckBoxNiveau3GranulaireTab" & i)
            If chbox.Checked = True Then
                niv = 3
            End If
            If niv = 1 Then
                Groupobox2 = tapD.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & j)
                ' Level 1 marks the target's granular level-1 box and copies three laboratory
                ' constants as text.
                CType(Groupobox2.Controls("CheckBoxNiveau1GranulaireTab" & j), CheckBox).Checked = True
                tbox = Groupobox1.Controls("TextBoxNiveau1GranulaireK1LabTab" & i)
                CType(Groupobox2.Controls("TextBoxNiveau1GranulaireK1LabTab" & j), TextBox).Text = tbox.Text
                tbox = Groupobox1.Controls("TextBoxNiveau1GranulaireK2LabTab" & i)
                CType(Groupobox2.Controls("TextBoxNiveau1GranulaireK2LabTab" & j), TextBox).Text = tbox.Text
                tbox = Groupobox1.Controls("TextBoxNiveau1GranulaireK3LabTab" & i)
                CType(Groupobox2.Controls("TextBoxNiveau1GranulaireK3LabTab" & j), TextBox).Text = tbox.Text
            ElseIf niv = 2 Then
                Groupobox1 = tapI.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & i)
                Groupobox2 = tapD.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & j)
                CType(Groupobox2.Controls("CheckBoxNiveau2GranulaireTab" & j), CheckBox).Checked = True

                ' Three method radios are read here: the data radio gives nivwit 0, Mellizo 1 and
                ' CBR 2. Later radios override earlier ones if several are checked.
                If CType(Groupobox1.Controls("RadioButtonNiveau1DonneeGranulaireTab" & i), RadioButton).Checked = True Then
                    nivwit = 0
                End If
                If CType(Groupobox1.Controls("RadioButtonNiveau2MellizoGranulaireTab" & i), RadioButton).Checked = True Then
                    nivwit = 1
                End If
                If CType(Groupobox1.Controls("RadioButtonNiveau2CBRGranulaireTab" & i), RadioButton).Checked = True Then
                    nivwit = 2
                End If
                ' nivwit 0 is a real choice here, unlike the -1 default, so an unchecked source
                ' still copies nothing.
                If nivwit = 0 Then
                    Groupobox2 = tapD.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & j)
                    CType(Groupobox2.Controls("RadioButtonNiveau1DonneeGranulaireTab" & j), RadioButton).Checked = True
                    ' For the data method only the combo position moves, with the same equal-list
                    ' requirement as the other SelectedIndex copies.
                    cbox = Groupobox1.Controls("ComboBoxNiveau1GranulaireTab" & i)
                    CType(Groupobox2.Controls("ComboBoxNiveau1GranulaireTab" & j), ComboBox).SelectedIndex = cbox.SelectedIndex
                ElseIf nivwit = 1 Then
                    Groupobox1 = tapI.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & i)
                    Groupobox2 = tapD.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & j)
                    CType(Groupobox2.Controls("RadioButtonNiveau2MellizoGranulaireTab" & j), RadioButton).Checked = True
                    ' The Mellizo method copies one combo by position and nine text fields
                    ' covering fines, uniformity, water contents, saturation, densities and
                    ' absorption.
                    cbox = Groupobox1.Controls("ComboBoxNiveau2GranulaireDonneeTab" & i)
                    CType(Groupobox2.Controls("ComboBoxNiveau2GranulaireDonneeTab" & j), ComboBox).SelectedIndex = cbox.SelectedIndex
                    tbox = Groupobox1.Controls("TextBoxNiveau2GranulaireFineTab" & i)
                    CType(Groupobox2.Controls("TextBoxNiveau2GranulaireFineTab" & j), TextBox).Text = tbox.Text
                    tbox = Groupobox1.Controls("TextBoxNiveau2GranulaireCuTab" & i)
                    CType(Groupobox2.Controls("TextBoxNiveau2GranulaireCuTab" & j), TextBox).Text = tbox.Text
                    tbox = Groupobox1.Controls("TextBoxNiveau2GranulaireWoptTab" & i)
                    CType(Groupobox2.Controls("TextBoxNiveau2GranulaireWoptTab" & j), TextBox).Text = tbox.Text
                    tbox = Groupobox1.Controls("TextBoxNiveau2GranulaireSatTab" & i)
                    CType(Groupobox2.Controls("TextBoxNiveau2GranulaireSatTab" & j), TextBox).Text = tbox.Text
                    tbox = Groupobox1.Controls("TextBoxNiveau2GranulaireWTab" & i)
                    CType(Groupobox2.Controls("TextBoxNiveau2GranulaireWTab" & j), TextBox).Text = tbox.Text
                    tbox = Groupobox1.Controls("TextBoxNiveau2GranulaireDensiteTab" & i)
                    CType(Groupobox2.Controls("TextBoxNiveau2GranulaireDensiteTab" & j), TextBox).Text = tbox.Text
                    tbox = Groupobox1.Controls("TextBoxNiveau2GranulaireDensiteGrainTab" & i)
                    CType(Groupobox2.Controls("TextBoxNiveau2GranulaireDensiteGrainTab" & j), TextBox).Text = tbox.Text
                    tbox = Groupobox1.Controls("TextBoxNiveau2GranulaireDensiteSecheTab" & i)
                    CType(Groupobox2.Controls("TextBoxNiveau2GranulaireDensiteSecheTab" & j), TextBox).Text = tbox.Text
                    tbox = Groupobox1.Controls("TextBoxNiveau2GranulaireAbsTab" & i)
                    CType(Groupobox2.Controls("TextBoxNiveau2GranulaireAbsTab" & j), TextBox).Text = tbox.Text
                ElseIf nivwit = 2 Then
                    Groupobox1 = tapI.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & i)
                    Groupobox2 = tapD.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & j)
                    ' The CBR method copies a single text field.
                    CType(Groupobox2.Controls("RadioButtonNiveau2CBRGranulaireTab" & j), RadioButton).Checked = True
                    tbox = Groupobox1.Controls("TextBoxNiveau2GranulaireCBRTab" & i)
                    CType(Groupobox2.Controls("TextBoxNiveau2GranulaireCBRTab" & j), TextBox).Text = tbox.Text
                End If
            ElseIf niv = 3 Then
                Groupobox1 = tapI.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & i)
                Groupobox2 = tapD.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & j)
                CType(Groupobox2.Controls("CheckBoxNiveau3GranulaireTab" & j), CheckBox).Checked = True
                ' Level 3 copies one NumericUpDown, which is subject to the same range rule as the
                ' shared values above.
                numupdown = Groupobox1.Controls("NumericUpDownNiveau3GranulaireTab" & i)
                CType(Groupobox2.Controls("NumericUpDownNiveau3GranulaireTab" & j), NumericUpDown).Value = numupdown.Value
            End If
        ElseIf layerArriba.SelectedIndex = 2 Then
            ''propriedades generales/ lecture propriedades
            Groupobox1 = tapI.Controls("GroupBoxPropriétéSolTab" & i)
            ' Type 2 copies the soil choice by Text and then the soil mechanical block.
            Groupobox2 = tapD.Controls("GroupBoxPropriétéSolTab" & j)
            cbox = Groupobox1.Controls("ComboBoxSolTab" & i)
            CType(Groupobox2.Controls("ComboBoxSolTab" & j), ComboBox).Text = cbox.Text
            Groupobox1 = tapI.Controls("GroupBoxProprieteMecaniqueSolTab" & i)
            ' The soil level is chosen the same way: the last checked of the three boxes sets niv.
            chbox = Groupobox1.Controls("CheckBoxNiveau1SolTab" & i)
            If chbox.Checked = True Then
                niv = 1
            End If
            chbox = Groupobox1.Controls("CheckBoxNiveau2SolTab" & i)
            If chbox.Checked = True Then
                niv = 2
            End If
            chbox = Groupobox1.Controls("CheckBoxNiveau3SolTab" & i)
            If chbox.Checked = True Then
                niv = 3
            End If
            If niv = 1 Then
                Groupobox1 = tapI.Controls("GroupBoxProprieteMecaniqueSolTab" & i)
                Groupobox2 = tapD.Controls("GroupBoxProprieteMecaniqueSolTab" & j)
                CType(Groupobox2.Controls("CheckBoxNiveau1SolTab" & j), CheckBox).Checked = True
                ' Lab sets nivwit to 1 and Terrain to 2, with Terrain winning if both are checked.
                If CType(Groupobox1.Controls("RadioButtonNiveau1LabSolTab" & i), RadioButton).Checked = True Then
                    nivwit = 1
                End If

                If CType(Groupobox1.Controls("RadioButtonNiveau1TerrainSolTab" & i), RadioButton).Checked = True Then
                    nivwit = 2
                End If
                If nivwit = 1 Then
                    Groupobox1 = tapI.Controls("GroupBoxProprieteMecaniqueSolTab" & i)
                    Groupobox2 = tapD.Controls("GroupBoxProprieteMecaniqueSolTab" & j)
                    CType(Groupobox2.Controls("RadioButtonNiveau1LabSolTab" & j), RadioButton).Checked = True
                    ' The Lab method copies one combo by position and three constants by text.
                    cbox = Groupobox1.Controls("ComboBoxNiveau1SolLabTab" & i)
                    CType(Groupobox2.Controls("ComboBoxNiveau1SolLabTab" & j), ComboBox).SelectedIndex = cbox.SelectedIndex
                    tbox = Groupobox1.Controls("TextBoxNiveau1SolK1LabTab" & i)
                    CType(Groupobox2.Controls("TextBoxNiveau1SolK1LabTab" & j), TextBox).Text = tbox.Text
                    tbox = Groupobox1.Controls("TextBoxNiveau1SolK2LabTab" & i)
                    CType(Groupobox2.Controls("TextBoxNiveau1SolK2LabTab" & j), TextBox).Text = tbox.Text
                    tbox = Groupobox1.Controls("TextBoxNiveau1SolK3LabTab" & i)
                    CType(Groupobox2.Controls("TextBoxNiveau1SolK3LabTab" & j), TextBox).Text = tbox.Text
                ElseIf nivwit = 2 Then
                    Groupobox1 = tapI.Controls("GroupBoxProprieteMecaniqueSolTab" & i)
                    Groupobox2 = tapD.Controls("GroupBoxProprieteMecaniqueSolTab" & j)
                    CType(Groupobox2.Controls("RadioButtonNiveau1TerrainSolTab" & j), RadioButton).Checked = True
                    ' The Terrain method copies one combo by position and one text field.
                    cbox = Groupobox1.Controls("ComboBoxNiveau1SolTerrainDonneeTab" & i)
                    CType(Groupobox2.Controls("ComboBoxNiveau1SolTerrainDonneeTab" & j), ComboBox).SelectedIndex = cbox.SelectedIndex
                    tbox = Groupobox1.Controls("TextBoxNiveau1SolTerrainTab" & i)
                    CType(Groupobox2.Controls("TextBoxNiveau1SolTerrainTab" & j), TextBox).Text = tbox.Text
                End If
            ElseIf niv = 2 Then
                Groupobox1 = tapI.Controls("GroupBoxProprieteMecaniqueSolTab" & i)
                Groupobox2 = tapD.Controls("GroupBoxProprieteMecaniqueSolTab" & j)
                CType(Groupobox2.Controls("CheckBoxNiveau2SolTab" & j), CheckBox).Checked = True
                ' Level 2 soil has three methods, George as 1, Soto as 2 and CBR as 3, and the
                ' last checked radio decides.
                If CType(Groupobox1.Controls("RadioButtonNiveau2GeorgeSolTab" & i), RadioButton).Checked = True Then
                    nivwit = 1
                End If
                If CType(Groupobox1.Controls("RadioButtonNiveau2SotoSolTab" & i), RadioButton).Checked = True Then
                    nivwit = 2
                End If
                If CType(Groupobox1.Controls("RadioButtonNiveau2CBRSolTab" & i), RadioButton).Checked = True Then
                    nivwit = 3
                End If
                ' The George method copies one combo by position and seven text fields.
                If nivwit = 1 Then
                    Groupobox1 = tapI.Controls("GroupBoxProprieteMecaniqueSolTab" & i)
                    Groupobox2 = tapD.Controls("GroupBoxProprieteMecaniqueSolTab" & j)
                    CType(Groupobox2.Controls("RadioButtonNiveau2GeorgeSolTab" & j), RadioButton).Checked = True
                    cbox = Groupobox1.Controls("ComboBoxNiveau2SolGeorgeTab" & i)
                    CType(Groupobox2.Controls("ComboBoxNiveau2SolGeorgeTab" & j), ComboBox).SelectedIndex = cbox.SelectedIndex
                    tbox = Groupobox1.Controls("TextBoxNiveau2SolFineGeorgeTab" & i)
                    CType(Groupobox2.Controls("TextBoxNiveau2SolFineGeorgeTab" & j), TextBox).Text = tbox.Text
                    tbox = Groupobox1.Controls("TextBoxNiveau2SolWoptGeorgeTab" & i)
                    CType(Groupobox2.Controls("TextBoxNiveau2SolWoptGeorgeTab" & j), TextBox).Text = tbox.Text
                    tbox = Groupobox1.Controls("TextBoxNiveau2SolWGeorgeTab" & i)
                    CType(Groupobox2.Controls("TextBoxNiveau2SolWGeorgeTab" & j), TextBox).Text = tbox.Text
                    tbox = Groupobox1.Controls("TextBoxNiveau2SolCuGeorgeTab" & i)
                    CType(Groupobox2.Controls("TextBoxNiveau2SolCuGeorgeTab" & j), TextBox).Text = tbox.Text
                    tbox = Groupobox1.Controls("TextBoxNiveau2SolRhodmaxGeorgeTab" & i)
                    CType(Groupobox2.Controls("TextBoxNiveau2SolRhodmaxGeorgeTab" & j), TextBox).Text = tbox.Text
                    tbox = Groupobox1.Controls("TextBoxNiveau2SolRhodGeorgeTab" & i)
                    CType(Groupobox2.Controls("TextBoxNiveau2SolRhodGeorgeTab" & j), TextBox).Text = tbox.Text
                    tbox = Groupobox1.Controls("TextBoxNiveau2SolILGeorgeTab" & i)
                    CType(Groupobox2.Controls("TextBoxNiveau2SolILGeorgeTab" & j), TextBox).Text = tbox.Text
                ElseIf nivwit = 2 Then
                    Groupobox1 = tapI.Controls("GroupBoxProprieteMecaniqueSolTab" & i)
                    Groupobox2 = tapD.Controls("GroupBoxProprieteMecaniqueSolTab" & j)
                    CType(Groupobox2.Controls("RadioButtonNiveau2SotoSolTab" & j), RadioButton).Checked = True
                    tbox = Groupobox1.Controls("TextBoxNiveau2SolFineSotoTab" & i)
                    CType(Groupobox2.Controls("TextBoxNiveau2SolFineSotoTab" & j), TextBox).Text = tbox.Text
                    tbox = Groupobox1.Controls("TextBoxNiveau2SolSatSotoTab" & i)
                    CType(Groupobox2.Controls("TextBoxNiveau2SolSatSotoTab" & j), TextBox).Text = tbox.Text
                    tbox = Groupobox1.Controls("TextBoxNiveau2SolModuleSotoTab" & i)
                    CType(Groupobox2.Controls("TextBoxNiveau2SolModuleSotoTab" & j), TextBox).Text = tbox.Text
                    ' The key TextBoNiveau2SolParametreBSotoTab must match the designer name
                    ' exactly as spelled, on both tabs.
                    tbox = Groupobox1.Controls("TextBoNiveau2SolParametreBSotoTab" & i)
                    CType(Groupobox2.Controls("TextBoNiveau2SolParametreBSotoTab" & j), TextBox).Text = tbox.Text
                ElseIf nivwit = 3 Then
                    Groupobox1 = tapI.Controls("GroupBoxProprieteMecaniqueSolTab" & i)
                    Groupobox2 = tapD.Controls("GroupBoxProprieteMecaniqueSolTab" & j)
                    CType(Groupobox2.Controls("RadioButtonNiveau2CBRSolTab" & j), RadioButton).Checked = True
                    tbox = Groupobox1.Controls("TextBoxNiveau2SolCBRTab" & i)
                    CType(Groupobox2.Controls("TextBoxNiveau2SolCBRTab" & j), TextBox).Text = tbox.Text
                End If
            ElseIf niv = 3 Then
                Groupobox1 = tapI.Controls("GroupBoxProprieteMecaniqueSolTab" & i)
                Groupobox2 = tapD.Controls("GroupBoxProprieteMecaniqueSolTab" & j)
                CType(Groupobox2.Controls("CheckBoxNiveau3SolTab" & j), CheckBox).Checked = True
                ' Level 3 soil copies the module NumericUpDown, which is subject to the same range
                ' rule.
                numupdown = Groupobox1.Controls("NumericUpDownNiveau3SolModuleTab" & i)
                CType(Groupobox2.Controls("NumericUpDownNiveau3SolModuleTab" & j), NumericUpDown).Value = numupdown.Value

            End If
        ElseIf layerArriba.SelectedIndex = 3 Then
            ' For type 3, niv and nivwit are fixed just above the tests, so the inner block always
            ' runs once the type is 3.
            niv = 1
            nivwit = 0
            If niv = 1 Then
                If nivwit = 0 Then
                    Groupobox1 = tapI.Controls("GroupBoxTypeCoucheAutreTab" & i)
                    Groupobox2 = tapD.Controls("GroupBoxTypeCoucheAutreTab" & j)
                    ' The target's insulating-layer radio is always checked; the source's own type
                    ' radio is not read.
                    CType(Groupobox2.Controls("RadioButtonCoucheIsolanteTab" & j), RadioButton).Checked = True
                    Groupobox1 = tapI.Controls("GroupBoxProprieteCoucheAutreTab" & i)
                    Groupobox2 = tapD.Controls("GroupBoxProprieteCoucheAutreTab" & j)
                    cbox = Groupobox1.Controls("ComboBoxAutreMateriauTab" & i)
                    ' The other-material choice is copied by Text, so the target matches it by
                    ' string.
                    CType(Groupobox2.Controls("ComboBoxAutreMateriauTab" & j), ComboBox).Text = cbox.Text
                    ' Only Methode1 is read from the source. Any other state, including neither
                    ' radio checked, puts the target on Methode2.
                    If CType(Groupobox1.Controls("RadioButtonMethode1Tab" & i), RadioButton).Checked = True Then
                        CType(Groupobox2.Controls("RadioButtonMethode1Tab" & j), RadioButton).Checked = True
                    Else
                        CType(Groupobox2.Controls("RadioButtonMethode2Tab" & j), RadioButton).Checked = True
                    End If
                End If
            End If
        End If
' This is the single exit point, reached directly by the GoTo for an unsupported type or after any
' branch finishes.
Salida:

    End Sub

End Class
