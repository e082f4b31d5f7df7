' Fills, binds, shows and hides the material-property controls on one layer tab of the structure
' form. Each control is found by its base name joined to the tab's name: for a tab named
' "Couche2", "ComboBoxSol" & Tab gives "ComboBoxSolCouche2". For a soil layer, the level check
' boxes choose which query refills the shared MateriauxSol table, and a combo bound to that table
' lets the user pick a material. The Selectionne methods then bind read-only boxes to the table's
' current row, or clear them for manual entry when nothing is picked. Insulating layers follow the
' same pattern with the AutreMateriau table, and two methods show or hide the insulation controls
' together. Option Compare Text makes string "=" ignore case, so a Type_Cheminement of "SABLE"
' matches "Sable".
Option Compare Text

Imports System.Windows.Forms.DataVisualization.Charting

Partial Class FStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the level-1 soil inputs, which have two sources chosen by radio button: laboratory
    ''' (k1, k2, k3) and field (Deflecto). If nothing is picked in the matching combo, the boxes are
    ''' emptied, unbound, made editable and given the Window colour so the user types the values. If
    ''' a row is picked, the boxes are bound to MateriauxSol, locked and tinted ControlLightLight.
    ''' If neither radio is checked, nothing changes. Each control looked up here must exist under
    ''' its name plus Tab, because a missing one gives Nothing and the member access then throws.
    ''' </summary>
    Private Sub DeterminerParametreMateriausolNiveau1Selectionne(Tab As String, Base_donnee As donnee_logicielDataSet)
        Dim TabCouchePage As TabPage = TabCouche.Controls(Tab)
        Dim GroupBoxProprieteMecaniqueSol As GroupBox = TabCouchePage.Controls("GroupBoxProprieteMecaniqueSol" & Tab)

        ' The lab radio is tested first, so if both radios were checked only the lab branch would
        ' run.
        If DirectCast(GroupBoxProprieteMecaniqueSol.Controls("RadioButtonNiveau1LabSol" & Tab), RadioButton).Checked Then

            ' SelectedIndex -1 means no material is picked, so this branch turns the three boxes
            ' into free-entry fields.
            If DirectCast(GroupBoxProprieteMecaniqueSol.Controls("ComboBoxNiveau1SolLab" & Tab), ComboBox).SelectedIndex = -1 Then

                ' Text is blanked so a value left from an earlier binding does not stay in the box
                ' once the binding is removed.
                With DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau1SolK1Lab" & Tab), TextBox)
                    .Text = ""
                    .DataBindings.Clear()
                    .ReadOnly = False
                    .BackColor = SystemColors.Window
                    .DataBindings.Clear()
                End With

                With DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau1SolK2Lab" & Tab), TextBox)
                    .Text = ""
                    .DataBindings.Clear()
                    .ReadOnly = False
                    .BackColor = SystemColors.Window
                    .DataBindings.Clear()
                End With

                With DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau1SolK3Lab" & Tab), TextBox)
                    .Text = ""
                    .DataBindings.Clear()
                    .ReadOnly = False
                    .BackColor = SystemColors.Window
                    .DataBindings.Clear()
                End With

                ' From here on the same variable points at the comment group box, and the label
                ' lookups below depend on that switch.
                GroupBoxProprieteMecaniqueSol = TabCouchePage.Controls("GroupBoxCommentaire" & Tab)
                With DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelInfoMateriau" & Tab), Label)
                    .Visible = False
                    .DataBindings.Clear()
                End With
                ' The fixed caption is hidden together with the description, so neither shows
                ' unless a material is chosen.
                DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelInfoMateriauFixe" & Tab), Label).Visible = False

            Else

                With DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau1SolK1Lab" & Tab), TextBox)
                    .DataBindings.Clear()
                    ' The binding goes through the MateriauxSol table. The box therefore follows
                    ' the current row of MateriauxSol in this form's binding context, not one
                    ' fixed row. Any control bound to the same table moves it.
                    .DataBindings.Add(New Binding("Text", Base_donnee.MateriauxSol, "k1", True))
                    ' Locking the box stops typed text from replacing the table value that the
                    ' binding shows.
                    .ReadOnly = True
                    .BackColor = SystemColors.ControlLightLight
                End With

                With DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau1SolK2Lab" & Tab), TextBox)
                    .DataBindings.Clear()
                    .DataBindings.Add(New Binding("Text", Base_donnee.MateriauxSol, "k2", True))
                    .ReadOnly = True
                    .BackColor = SystemColors.ControlLightLight
                End With

                With DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau1SolK3Lab" & Tab), TextBox)
                    .DataBindings.Clear()
                    .DataBindings.Add(New Binding("Text", Base_donnee.MateriauxSol, "k3", True))
                    .ReadOnly = True
                    .BackColor = SystemColors.ControlLightLight
                End With

                GroupBoxProprieteMecaniqueSol = TabCouchePage.Controls("GroupBoxCommentaire" & Tab)
                With DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelInfoMateriau" & Tab), Label)
                    .DataBindings.Clear()
                    ' Description follows the same current row as k1 to k3, so the label always
                    ' describes the material whose values are on screen.
                    .DataBindings.Add(New Binding("Text", Base_donnee.MateriauxSol, "Description", True))
                    .Visible = True
                End With
                DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelInfoMateriauFixe" & Tab), Label).Visible = True

            End If

        ElseIf DirectCast(GroupBoxProprieteMecaniqueSol.Controls("RadioButtonNiveau1TerrainSol" & Tab), RadioButton).Checked Then

            ' The field branch works like the lab branch, but only one box is involved.
            If DirectCast(GroupBoxProprieteMecaniqueSol.Controls("ComboBoxNiveau1SolTerrainDonnee" & Tab), ComboBox).SelectedIndex = -1 Then

                ' The field value becomes a plain editable box with no binding, ready for a
                ' measured value typed by hand.
                With DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau1SolTerrain" & Tab), TextBox)
                    .Text = ""
                    .DataBindings.Clear()
                    .ReadOnly = False
                    .BackColor = SystemColors.Window
                    .DataBindings.Clear()
                End With

                GroupBoxProprieteMecaniqueSol = TabCouchePage.Controls("GroupBoxCommentaire" & Tab)
                ' Hiding and unbinding the description means no stale material text shows next to
                ' a hand-typed field value.
                With DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelInfoMateriau" & Tab), Label)
                    .Visible = False
                    .DataBindings.Clear()
                End With
                DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelInfoMateriauFixe" & Tab), Label).Visible = False

            Else

                With DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau1SolTerrain" & Tab), TextBox)
                    .DataBindings.Clear()
                    ' The field branch binds only Deflecto, against the same table and current row
                    ' as the lab branch.
                    .DataBindings.Add(New Binding("Text", Base_donnee.MateriauxSol, "Deflecto", True))
                    .ReadOnly = True
                    .BackColor = SystemColors.ControlLightLight
                End With

                GroupBoxProprieteMecaniqueSol = TabCouchePage.Controls("GroupBoxCommentaire" & Tab)
                With DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelInfoMateriau" & Tab), Label)
                    .DataBindings.Clear()
                    .DataBindings.Add(New Binding("Text", Base_donnee.MateriauxSol, "Description", True))
                    .Visible = True
                End With
                DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelInfoMateriauFixe" & Tab), Label).Visible = True

            End If

        End If
    End Sub

    ''' <summary>
    ''' Refills MateriauxSol with the rows FillBySolNiveau2 returns for the soil type text in
    ''' ComboBoxSol, then makes the level-2 combo list them by NomMateriau. The combo starts with no
    ''' selection, so a following call to DeterminerParametreMateriauSolNiveau2Selectionne takes its
    ''' empty branch until the user picks a material.
    ''' </summary>
    Private Sub DeterminerParametreMateriauSolNiveau2(Tab As String, Base_donnee As donnee_logicielDataSet)
        Dim TabCouchePage As TabPage = TabCouche.Controls(Tab)
        ' The type is read from the combo's Text, so whatever text is shown, even empty, goes to
        ' the query as it stands.
        Dim TypeSol As String = DirectCast(DirectCast(TabCouchePage.Controls("GroupBoxPropriétéSol" & Tab), GroupBox).Controls("ComboBoxSol" & Tab), ComboBox).Text
        Dim ComboboxSolGeorge As ComboBox = DirectCast(DirectCast(TabCouchePage.Controls("GroupBoxProprieteMecaniqueSol" & Tab), GroupBox).Controls("ComboBoxNiveau2SolGeorge" & Tab), ComboBox)

        ' After this refill, the combo and every box bound to MateriauxSol see only the rows for
        ' this soil type.
        MateriauxSolTableAdapter.FillBySolNiveau2(Base_donnee.MateriauxSol, TypeSol)

        With ComboboxSolGeorge
            .DataBindings.Clear()
            ' The combo and the property text boxes bind to the same MateriauxSol table, so the
            ' boxes share this combo's current row.
            .DataSource = Base_donnee.MateriauxSol
            .DisplayMember = "NomMateriau"
            ' Setting SelectedIndex after DataSource undoes the automatic selection of the first
            ' row.
            .SelectedIndex = -1
        End With
    End Sub

    ''' <summary>
    ''' Level 3 needs only one value: the _Module of the first row FillBySolNiveau3 returns for the
    ''' soil type, copied into the module spinner. For example, if the query returns rows with
    ''' modules 50 and 80, the spinner shows 50; if it returns no rows, the spinner shows 0.
    ''' </summary>
    Private Sub DeterminerParametreMateriauSolNiveau3(Tab As String, Base_donnee As donnee_logicielDataSet)

        Dim TabCouchePage As TabPage = TabCouche.Controls(Tab)
        Dim TypeSol As String = DirectCast(DirectCast(TabCouchePage.Controls("GroupBoxPropriétéSol" & Tab), GroupBox).Controls("ComboBoxSol" & Tab), ComboBox).Text
        ' This is the same table that levels 1 and 2 use, so this refill also changes what every
        ' MateriauxSol binding on the form shows.
        MateriauxSolTableAdapter.FillBySolNiveau3(Base_donnee.MateriauxSol, TypeSol)

        If Base_donnee.MateriauxSol.Count >= 1 Then
            ' ElementAt(0) reads the first row in table order, so the query's row order decides
            ' which module is used.
            Dim value As Double = Base_donnee.MateriauxSol.ElementAt(0)._Module
            ' NumericUpDown.Value raises ArgumentOutOfRangeException when the value is outside the
            ' spinner's Minimum and Maximum, so a stored module must fit that range.
            DirectCast(DirectCast(TabCouchePage.Controls("GroupBoxProprieteMecaniqueSol" & Tab), GroupBox).Controls("NumericUpDownNiveau3SolModule" & Tab), NumericUpDown).Value = CDec(value)
        Else
            ' With an empty result the spinner is set to 0, which likewise has to lie within its
            ' range.
            DirectCast(DirectCast(TabCouchePage.Controls("GroupBoxProprieteMecaniqueSol" & Tab), GroupBox).Controls("NumericUpDownNiveau3SolModule" & Tab), NumericUpDown).Value = 0
        End If

    End Sub

    ''' <summary>
    ''' The level-2 counterpart of the level-1 method, covering seven properties: Fine, Wopt, W, Cu,
    ''' Rhodmax, Rhod and IL. Unlike level 1 it checks no radio button. The selection state of
    ''' ComboBoxNiveau2SolGeorge alone decides between editable empty boxes and locked bound ones.
    ''' </summary>
    Private Sub DeterminerParametreMateriauSolNiveau2Selectionne(Tab As String, Base_donnee As donnee_logicielDataSet)
        Dim TabCouchePage As TabPage = TabCouche.Controls(Tab)
        Dim GroupBoxProprieteMecaniqueSol As GroupBox = TabCouchePage.Controls("GroupBoxProprieteMecaniqueSol" & Tab)

        ' -1 is also the state DeterminerParametreMateriauSolNiveau2 leaves behind after refilling
        ' the list, so a fresh list always lands here first.
        If DirectCast(GroupBoxProprieteMecaniqueSol.Controls("ComboBoxNiveau2SolGeorge" & Tab), ComboBox).SelectedIndex = -1 Then

            With DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolFineGeorge" & Tab), TextBox)
                .Text = ""
                .ReadOnly = False
                .BackColor = SystemColors.Window
                .DataBindings.Clear()
            End With

            With DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolWoptGeorge" & Tab), TextBox)
                .Text = ""
                .ReadOnly = False
                .BackColor = SystemColors.Window
                .DataBindings.Clear()
            End With

            With DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolWGeorge" & Tab), TextBox)
                .Text = ""
                .ReadOnly = False
                .BackColor = SystemColors.Window
                .DataBindings.Clear()
            End With

            With DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolCuGeorge" & Tab), TextBox)
                .Text = ""
                .ReadOnly = False
                .BackColor = SystemColors.Window
                .DataBindings.Clear()
            End With

            With DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolRhodmaxGeorge" & Tab), TextBox)
                .Text = ""
                .ReadOnly = False
                .BackColor = SystemColors.Window
                .DataBindings.Clear()
            End With

            With DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolRhodGeorge" & Tab), TextBox)
                .Text = ""
                .ReadOnly = False
                .BackColor = SystemColors.Window
                .DataBindings.Clear()
            End With

            With DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolILGeorge" & Tab), TextBox)
                .Text = ""
                .ReadOnly = False
                .BackColor = SystemColors.Window
                .DataBindings.Clear()
            End With

            ' As at level 1, the variable is switched to the comment group box before the labels
            ' are looked up.
            GroupBoxProprieteMecaniqueSol = TabCouchePage.Controls("GroupBoxCommentaire" & Tab)
            With DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelInfoMateriau" & Tab), Label)
                .Visible = False
                .DataBindings.Clear()
            End With
            DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelInfoMateriauFixe" & Tab), Label).Visible = False

        Else

            With DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolFineGeorge" & Tab), TextBox)
                .DataBindings.Clear()
                ' This box uses the same MateriauxSol table as
                ' ComboBoxNiveau2SolGeorge (set in DeterminerParametreMateriauSolNiveau2). They
                ' share one currency manager, so picking a material in that combo moves the row
                ' these seven boxes show.
                .DataBindings.Add(New Binding("Text", Base_donnee.MateriauxSol, "Fine", True))
                ' Each bound box is locked and tinted ControlLightLight, so its look marks it as a
                ' table value rather than typed input.
                .ReadOnly = True
                .BackColor = SystemColors.ControlLightLight
            End With

            With DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolWoptGeorge" & Tab), TextBox)
                .DataBindings.Clear()
                .DataBindings.Add(New Binding("Text", Base_donnee.MateriauxSol, "Wopt", True))
                .ReadOnly = True
                .BackColor = SystemColors.ControlLightLight
            End With

            With DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolWGeorge" & Tab), TextBox)
                .DataBindings.Clear()
                .DataBindings.Add(New Binding("Text", Base_donnee.MateriauxSol, "W", True))
                .ReadOnly = True
                .BackColor = SystemColors.ControlLightLight
            End With

            With DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolCuGeorge" & Tab), TextBox)
                .DataBindings.Clear()
                .DataBindings.Add(New Binding("Text", Base_donnee.MateriauxSol, "Cu", True))
                .ReadOnly = True
                .BackColor = SystemColors.ControlLightLight
            End With

            With DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolRhodmaxGeorge" & Tab), TextBox)
                .DataBindings.Clear()
                .DataBindings.Add(New Binding("Text", Base_donnee.MateriauxSol, "Rhodmax", True))
                .ReadOnly = True
                .BackColor = SystemColors.ControlLightLight
            End With

            With DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolRhodGeorge" & Tab), TextBox)
                .DataBindings.Clear()
                .DataBindings.Add(New Binding("Text", Base_donnee.MateriauxSol, "Rhod", True))
                .ReadOnly = True
                .BackColor = SystemColors.ControlLightLight
            End With

            With DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolILGeorge" & Tab), TextBox)
                .DataBindings.Clear()
                .DataBindings.Add(New Binding("Text", Base_donnee.MateriauxSol, "IL", True))
                .ReadOnly = True
                .BackColor = SystemColors.ControlLightLight
            End With

            ' The description label binds to the same current row as the seven property boxes
            ' above.
            GroupBoxProprieteMecaniqueSol = TabCouchePage.Controls("GroupBoxCommentaire" & Tab)
            With DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelInfoMateriau" & Tab), Label)
                .DataBindings.Clear()
                .DataBindings.Add(New Binding("Text", Base_donnee.MateriauxSol, "Description", True))
                .Visible = True
            End With
            DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelInfoMateriauFixe" & Tab), Label).Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Chooses which query loads MateriauxSol for the tab from the three level check boxes. They
    ''' are tested in the order 1, 2, 3, so the lowest checked level wins if more than one is
    ''' checked. Level 2 splits further on the Soto radio: with it checked, only
    ''' VerifierSiParametrebSoto runs and the level-2 combo is not rebound. With no level checked,
    ''' Fill loads the whole table unfiltered.
    ''' </summary>
    Private Sub MettreAJourParametreMateriauSol(Tab As String, Base_donnee As donnee_logicielDataSet)
        Dim GroupBoxProprieteMecaniqueSol As GroupBox = DirectCast(TabCouche.Controls(Tab), TabPage).Controls("GroupBoxProprieteMecaniqueSol" & Tab)

        If DirectCast(GroupBoxProprieteMecaniqueSol.Controls("CheckBoxNiveau1Sol" & Tab), CheckBox).Checked Then
            'DETERMINER LES PARAMETRES NIVEAU 1
            DeterminerParametreMateriauSolNiveau1(Tab, Base_donnee)

        ElseIf DirectCast(GroupBoxProprieteMecaniqueSol.Controls("CheckBoxNiveau2Sol" & Tab), CheckBox).Checked Then
            'DÉTERMINER LES PARAMÈTRES NIVEAU 2
            If DirectCast(GroupBoxProprieteMecaniqueSol.Controls("RadioButtonNiveau2SotoSol" & Tab), RadioButton).Checked Then
                VerifierSiParametrebSoto(Tab, Base_donnee)
            Else
                ' This rebinds the level-2 combo with nothing selected, which leaves the property
                ' boxes in their editable empty state.
                DeterminerParametreMateriauSolNiveau2(Tab, Base_donnee)
            End If

        ElseIf DirectCast(GroupBoxProprieteMecaniqueSol.Controls("CheckBoxNiveau3Sol" & Tab), CheckBox).Checked Then
            'DÉTERMINER LES PARAMÈTRES NIVEAU 3
            DeterminerParametreMateriauSolNiveau3(Tab, Base_donnee)

        Else
            ' Any control still bound to MateriauxSol then sees every row, with no soil filter.
            MateriauxSolTableAdapter.Fill(Base_donnee.MateriauxSol)

        End If
    End Sub

    ''' <summary>
    ''' Shows or hides the Soto b controls according to the soil's Type_Cheminement. It acts only
    ''' when a soil type is selected; with SelectedIndex -1 the visibility of those controls stays
    ''' as it was. The check refills MateriauxSol through FillByTypeCheminement, so anything bound
    ''' to that table now follows these rows.
    ''' </summary>
    Private Sub VerifierSiParametrebSoto(Tab As String, Base_donnee As donnee_logicielDataSet)
        Dim TabCouchePage As TabPage = TabCouche.Controls(Tab)
        Dim ComboBoxSol As ComboBox = DirectCast(DirectCast(TabCouchePage.Controls("GroupBoxPropriétéSol" & Tab), GroupBox).Controls("ComboBoxSol" & Tab), ComboBox)

        If ComboBoxSol.SelectedIndex <> -1 Then
            ' The filter value is the combo's display text, not its index.
            MateriauxSolTableAdapter.FillByTypeCheminement(Base_donnee.MateriauxSol, ComboBoxSol.Text)

            ' AndAlso stops before ElementAt(0) when no row came back, so an empty result goes to
            ' the hide branch. Only the first row is tested, and under Option Compare Text "sable"
            ' also matches.
            If Base_donnee.MateriauxSol.Count >= 1 AndAlso Base_donnee.MateriauxSol.ElementAt(0).Type_Cheminement = "Sable" Then
                With DirectCast(TabCouchePage.Controls("GroupBoxProprieteMecaniqueSol" & Tab), GroupBox)
                    ' Only the label and the button are shown; the parameter label and text box
                    ' keep whatever visibility they already have.
                    DirectCast(.Controls("LabelNiveau2SolbSoto" & Tab), Label).Visible = True
                    DirectCast(.Controls("ButtonNiveau2SolbSoto" & Tab), Button).Visible = True
                End With
            Else
                With DirectCast(TabCouchePage.Controls("GroupBoxProprieteMecaniqueSol" & Tab), GroupBox)
                    DirectCast(.Controls("LabelNiveau2SolbSoto" & Tab), Label).Visible = False
                    DirectCast(.Controls("LabelNiveau2SolParametreBSoto" & Tab), Label).Visible = False
                    DirectCast(.Controls("ButtonNiveau2SolbSoto" & Tab), Button).Visible = False
                    ' The text is emptied so a b value from an earlier sandy soil is not left
                    ' behind in the hidden box.
                    With DirectCast(.Controls("TextBoNiveau2SolParametreBSoto" & Tab), TextBox)
                        .Visible = False
                        .Text = ""
                    End With
                End With
            End If
        End If

    End Sub

    ''' <summary>
    ''' Lists only the AutreMateriau rows of type "isolant" in the tab's material combo, shown by
    ''' NomMateriau, with nothing selected at first. As a result, ActualiserParametreAutreMateriau
    ''' shows empty boxes until the user chooses.
    ''' </summary>
    Private Sub DeterminerParametreAutreMateriau(Tab As String, Base_donnee As donnee_logicielDataSet)
        Dim TabCouchePage As TabPage = TabCouche.Controls(Tab)
        Dim NomMateriau As ComboBox = DirectCast(DirectCast(TabCouchePage.Controls("GroupBoxProprieteCoucheAutre" & Tab), GroupBox).Controls("ComboBoxAutreMateriau" & Tab), ComboBox)

        ' FillByType refills the AutreMateriau table that all the insulation property boxes bind
        ' to.
        AutreMateriauTableAdapter.FillByType(Base_donnee.AutreMateriau, "isolant")

        With NomMateriau
            .DataBindings.Clear()
            .DataSource = Base_donnee.AutreMateriau
            .DisplayMember = "NomMateriau"
            .SelectedIndex = -1
        End With
    End Sub

    ''' <summary>
    ''' Binds the nine insulation property boxes to the current AutreMateriau row when a material is
    ''' picked, or unbinds and empties them when none is. The first four boxes (module, resistance,
    ''' Ku, Kf) are set read-only in both cases, so they never take typed input. The other five only
    ''' have their binding and text changed and keep whatever ReadOnly state and colour they already
    ''' have.
    ''' </summary>
    Private Sub ActualiserParametreAutreMateriau(Tab As String, Base_donnee As donnee_logicielDataSet)
        ' The variable holds GroupBoxProprieteCoucheAutre; every box below is looked up inside
        ' that group.
        Dim GroupBoxProprieteRevetement As GroupBox = DirectCast(TabCouche.Controls(Tab), TabPage).Controls("GroupBoxProprieteCoucheAutre" & Tab)

        If DirectCast(GroupBoxProprieteRevetement.Controls("ComboBoxAutreMateriau" & Tab), ComboBox).SelectedIndex = -1 Then

            With DirectCast(GroupBoxProprieteRevetement.Controls("TextBoxModuleC" & Tab), TextBox)
                ' Bindings are cleared before Text is set, so the empty string is not tied to any
                ' row.
                .DataBindings.Clear()
                .ReadOnly = True
                .BackColor = SystemColors.Control
                .Text = ""
            End With

            With DirectCast(GroupBoxProprieteRevetement.Controls("TextBoxResistanceC" & Tab), TextBox)
                .DataBindings.Clear()
                .ReadOnly = True
                .BackColor = SystemColors.Control
                .Text = ""
            End With

            With DirectCast(GroupBoxProprieteRevetement.Controls("TextBoxKu" & Tab), TextBox)
                .DataBindings.Clear()
                .ReadOnly = True
                .BackColor = SystemColors.Control
                .Text = ""
            End With

            With DirectCast(GroupBoxProprieteRevetement.Controls("TextBoxKf" & Tab), TextBox)
                .DataBindings.Clear()
                .ReadOnly = True
                .BackColor = SystemColors.Control
                .Text = ""
            End With

            ' From here on the boxes are only unbound and emptied; their ReadOnly state is not
            ' touched.
            With DirectCast(GroupBoxProprieteRevetement.Controls("TextBoxW" & Tab), TextBox)
                .DataBindings.Clear()
                .Text = ""
            End With

            With DirectCast(GroupBoxProprieteRevetement.Controls("TextBoxMasseVolumique" & Tab), TextBox)
                .DataBindings.Clear()
                .Text = ""
            End With

            With DirectCast(GroupBoxProprieteRevetement.Controls("textboxfine" & Tab), TextBox)
                .DataBindings.Clear()
                .Text = ""
            End With

            With DirectCast(GroupBoxProprieteRevetement.Controls("TextBoxSp0" & Tab), TextBox)
                .DataBindings.Clear()
                .Text = ""
            End With

            With DirectCast(GroupBoxProprieteRevetement.Controls("TextBoxKs" & Tab), TextBox)
                .DataBindings.Clear()
                .Text = ""
            End With
        Else
            'CHARGEMENT DES PROPRIÉTÉS DU MATÉRIAU
            With DirectCast(GroupBoxProprieteRevetement.Controls("TextBoxModuleC" & Tab), TextBox)
                .DataBindings.Clear()
                ' The Module column feeds TextBoxModuleC. Column and box names differ, so keep
                ' this mapping when renaming either one.
                .DataBindings.Add(New Binding("Text", Base_donnee.AutreMateriau, "Module", True))
                .ReadOnly = True
                .BackColor = SystemColors.Control
            End With

            With DirectCast(GroupBoxProprieteRevetement.Controls("TextBoxResistanceC" & Tab), TextBox)
                .DataBindings.Clear()
                .DataBindings.Add(New Binding("Text", Base_donnee.AutreMateriau, "ResistanceC", True))
                .ReadOnly = True
                .BackColor = SystemColors.Control
            End With

            With DirectCast(GroupBoxProprieteRevetement.Controls("TextBoxKu" & Tab), TextBox)
                .DataBindings.Clear()
                .DataBindings.Add(New Binding("Text", Base_donnee.AutreMateriau, "GelKu", True))
                .ReadOnly = True
                .BackColor = SystemColors.Control
            End With

            With DirectCast(GroupBoxProprieteRevetement.Controls("TextBoxKf" & Tab), TextBox)
                .DataBindings.Clear()
                .DataBindings.Add(New Binding("Text", Base_donnee.AutreMateriau, "GelKf", True))
                .ReadOnly = True
                .BackColor = SystemColors.Control
            End With

            ' The Gel columns and Ks feed the last five boxes, which are bound without being
            ' locked or recoloured.
            With DirectCast(GroupBoxProprieteRevetement.Controls("TextBoxW" & Tab), TextBox)
                .DataBindings.Clear()
                .DataBindings.Add(New Binding("Text", Base_donnee.AutreMateriau, "Gelw", True))
            End With

            With DirectCast(GroupBoxProprieteRevetement.Controls("TextBoxMasseVolumique" & Tab), TextBox)
                .DataBindings.Clear()
                .DataBindings.Add(New Binding("Text", Base_donnee.AutreMateriau, "GelMvSeche", True))
            End With

            With DirectCast(GroupBoxProprieteRevetement.Controls("textboxfine" & Tab), TextBox)
                .DataBindings.Clear()
                .DataBindings.Add(New Binding("Text", Base_donnee.AutreMateriau, "GelFines", True))
            End With

            With DirectCast(GroupBoxProprieteRevetement.Controls("TextBoxSp0" & Tab), TextBox)
                .DataBindings.Clear()
                .DataBindings.Add(New Binding("Text", Base_donnee.AutreMateriau, "GelSpo", True))
            End With

            With DirectCast(GroupBoxProprieteRevetement.Controls("TextBoxKs" & Tab), TextBox)
                .DataBindings.Clear()
                .DataBindings.Add(New Binding("Text", Base_donnee.AutreMateriau, "Ks", True))
            End With

        End If
    End Sub

    ''' <summary>
    ''' Hides 17 insulation controls, including the two information lines inside
    ''' GroupBoxInformation. TextBoxW, TextBoxMasseVolumique, textboxfine, TextBoxSp0 and TextBoxKs
    ''' are not in this list, so their visibility is left unchanged.
    ''' </summary>
    Private Sub FaireDisparaitreCaseIsolant(Tab As String)
        With DirectCast(DirectCast(TabCouche.Controls(Tab), TabPage).Controls("GroupBoxProprieteCoucheAutre" & Tab), GroupBox)
            DirectCast(.Controls("ComboBoxAutreMateriau" & Tab), ComboBox).Visible = False
            DirectCast(.Controls("TextBoxModuleC" & Tab), TextBox).Visible = False
            DirectCast(.Controls("TextBoxResistanceC" & Tab), TextBox).Visible = False
            DirectCast(.Controls("TextBoxKu" & Tab), TextBox).Visible = False
            DirectCast(.Controls("TextBoxKf" & Tab), TextBox).Visible = False
            DirectCast(.Controls("LabelAutreCoucheSelection" & Tab), Label).Visible = False
            DirectCast(.Controls("LabelModuleC" & Tab), Label).Visible = False
            DirectCast(.Controls("LabelResistanceC" & Tab), Label).Visible = False
            DirectCast(.Controls("LabelKu" & Tab), Label).Visible = False
            DirectCast(.Controls("LabelKf" & Tab), Label).Visible = False
            DirectCast(.Controls("LabelMethodeProtection" & Tab), Label).Visible = False
            DirectCast(.Controls("RadioButtonMethode2" & Tab), RadioButton).Visible = False
            DirectCast(.Controls("RadioButtonMethode1" & Tab), RadioButton).Visible = False
            DirectCast(.Controls("LabelEpaisseurIsolant" & Tab), Label).Visible = False
            DirectCast(.Controls("NumericUpDownEpaisseurIsolant" & Tab), NumericUpDown).Visible = False

            ' The two information labels sit inside a nested group box, so they are found through
            ' that box's own Controls collection.
            With DirectCast(.Controls("GroupBoxInformation" & Tab), GroupBox)
                DirectCast(.Controls("LabelInformationLigne1" & Tab), Label).Visible = False
                DirectCast(.Controls("LabelInformationLigne2" & Tab), Label).Visible = False
            End With
        End With
    End Sub

    ''' <summary>
    ''' Mirrors FaireDisparaitreCaseIsolant by setting the same 17 controls visible. A control added
    ''' to one list must be added to the other to keep showing and hiding in step.
    ''' </summary>
    Private Sub FaireApparaitreCaseIsolant(Tab As String)
        With DirectCast(DirectCast(TabCouche.Controls(Tab), TabPage).Controls("GroupBoxProprieteCoucheAutre" & Tab), GroupBox)
            DirectCast(.Controls("ComboBoxAutreMateriau" & Tab), ComboBox).Visible = True
            DirectCast(.Controls("TextBoxModuleC" & Tab), TextBox).Visible = True
            DirectCast(.Controls("TextBoxResistanceC" & Tab), TextBox).Visible = True
            DirectCast(.Controls("TextBoxKu" & Tab), TextBox).Visible = True
            DirectCast(.Controls("TextBoxKf" & Tab), TextBox).Visible = True
            DirectCast(.Controls("LabelAutreCoucheSelection" & Tab), Label).Visible = True
            DirectCast(.Controls("LabelModuleC" & Tab), Label).Visible = True
            DirectCast(.Controls("LabelResistanceC" & Tab), Label).Visible = True
            DirectCast(.Controls("LabelKu" & Tab), Label).Visible = True
            DirectCast(.Controls("LabelKf" & Tab), Label).Visible = True
            DirectCast(.Controls("LabelMethodeProtection" & Tab), Label).Visible = True
            DirectCast(.Controls("RadioButtonMethode2" & Tab), RadioButton).Visible = True
            DirectCast(.Controls("RadioButtonMethode1" & Tab), RadioButton).Visible = True
            DirectCast(.Controls("LabelEpaisseurIsolant" & Tab), Label).Visible = True
            DirectCast(.Controls("NumericUpDownEpaisseurIsolant" & Tab), NumericUpDown).Visible = True

            With DirectCast(.Controls("GroupBoxInformation" & Tab), GroupBox)
                DirectCast(.Controls("LabelInformationLigne1" & Tab), Label).Visible = True
                DirectCast(.Controls("LabelInformationLigne2" & Tab), Label).Visible = True
            End With
        End With

    End Sub

End Class
