' Event handlers on the structure form keep each layer tab's inputs consistent while the user
' edits them. Most handlers pass a tab key such as "Tab1" to shared helpers of the class, and the
' material handlers also pass that tab's own dataset, so each tab's controls drive only their own
' key. Thickness changes on layers 8 to 10 go to a thickness limit check, or are copied into the
' insulation thickness box. Per-tab checkboxes set the Poisson flag in PoissonCorregido and show
' or hide the level 1 to 3 radio buttons and input boxes, and the radio buttons then choose
' between the Wit and HS input sets. Option Compare Text makes every = test on ComboBox text below
' case-insensitive.
Option Compare Text

Imports CalculLineaireClassLib
Imports GMap.NET
Imports GMap.NET.MapProviders
Imports GMap.NET.WindowsForms

Partial Class FStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Affiche l'erreur de saisie si l'épaisseur entrée est incorrecte au niveau de la couche 8
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub NumericUpDownEpaisseur8_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDownEpaisseur8.ValueChanged
        ' The layer type is matched against both its French and English labels, so the check works
        ' in either interface language. Asphalt and granular layers lead to the same call. Any
        ' other text, including an empty ComboBox, leads to no action.
        If ComboBoxCouche8.Text = "Enrobé bitumineux" Or ComboBoxCouche8.Text = "Asphalt mixture" Then
            ' The limit check is keyed by the tab string, not by the control, so it reads the
            ' layer 8 controls itself. The key must match the tab these controls belong to.
            VerifierEpaisseurLimiteCouche("Tab8")
        ElseIf ComboBoxCouche8.Text = "Matériaux granulaire" Or ComboBoxCouche8.Text = "Granular material" Then
            VerifierEpaisseurLimiteCouche("Tab8")
        ElseIf ComboBoxCouche8.Text = "Autre Couche" Or ComboBoxCouche8.Text = "Other layer" Then
            ' For an "other layer", the thickness is copied only when the insulating option is
            ' selected and a material has been picked. SelectedIndex -1 means nothing is selected,
            ' and in that case the insulation box is left unchanged.
            If RadioButtonCoucheIsolanteTab8.Checked = True Then
                If ComboBoxAutreMateriauTab8.SelectedIndex <> -1 Then
                    ' This keeps the insulation thickness equal to the layer thickness. Both are
                    ' NumericUpDown values, so assigning a value outside the target's
                    ' Minimum/Maximum range raises an ArgumentOutOfRangeException instead of
                    ' clamping.
                    NumericUpDownEpaisseurIsolantTab8.Value = NumericUpDownEpaisseur8.Value
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Affiche l'erreur de saisie si l'épaisseur entrée est incorrecte au niveau de la couche 9
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub NumericUpDownEpaisseur9_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDownEpaisseur9.ValueChanged
        ' Same logic as layer 8, applied to the layer 9 controls and the "Tab9" key.
        If ComboBoxCouche9.Text = "Enrobé bitumineux" Or ComboBoxCouche9.Text = "Asphalt mixture" Then
            VerifierEpaisseurLimiteCouche("Tab9")
        ElseIf ComboBoxCouche9.Text = "Matériaux granulaire" Or ComboBoxCouche9.Text = "Granular material" Then
            VerifierEpaisseurLimiteCouche("Tab9")
        ElseIf ComboBoxCouche9.Text = "Autre Couche" Or ComboBoxCouche9.Text = "Other layer" Then
            ' The copy into the insulation thickness needs both the insulating radio button and a
            ' chosen material (SelectedIndex not -1).
            If RadioButtonCoucheIsolanteTab9.Checked = True Then
                If ComboBoxAutreMateriauTab9.SelectedIndex <> -1 Then
                    NumericUpDownEpaisseurIsolantTab9.Value = NumericUpDownEpaisseur9.Value
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Affiche l'erreur de saisie si l'épaisseur entrée est incorrecte au niveau de la couche 10
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub NumericUpDownEpaisseur10_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDownEpaisseur10.ValueChanged
        ' Same logic as layer 8, applied to the layer 10 controls and the "Tab10" key.
        If ComboBoxCouche10.Text = "Enrobé bitumineux" Or ComboBoxCouche10.Text = "Asphalt mixture" Then
            VerifierEpaisseurLimiteCouche("Tab10")
        ElseIf ComboBoxCouche10.Text = "Matériaux granulaire" Or ComboBoxCouche10.Text = "Granular material" Then
            VerifierEpaisseurLimiteCouche("Tab10")
        ElseIf ComboBoxCouche10.Text = "Autre Couche" Or ComboBoxCouche10.Text = "Other layer" Then
            ' As for layers 8 and 9, the thickness is copied into the insulation box only for an
            ' insulating other-layer that has a material selected.
            If RadioButtonCoucheIsolanteTab10.Checked = True Then
                If ComboBoxAutreMateriauTab10.SelectedIndex <> -1 Then
                    NumericUpDownEpaisseurIsolantTab10.Value = NumericUpDownEpaisseur10.Value
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Changing the bitumen recomputes the asphalt material parameters for tab 1 from
    ''' Donnee_logicielDataSet1. Each tab passes its own dataset, so tabs do not share lookups.
    ''' </summary>
    Private Sub ComboBoxBitumeTab1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxBitumeTab1.SelectedIndexChanged
        Call DeterminerParametreMateriauEnrobe("Tab1", Donnee_logicielDataSet1)
    End Sub

    ''' <summary>
    ''' Changing the mix type triggers the same recomputation as changing the bitumen, so the
    ''' parameters always reflect both current selections.
    ''' </summary>
    Private Sub ComboBoxEnrobéTab1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEnrobéTab1.SelectedIndexChanged
        Call DeterminerParametreMateriauEnrobe("Tab1", Donnee_logicielDataSet1)
    End Sub

    ''' <summary>
    ''' Checking the box locks Poisson's ratio at 0 and sets flag 1 in PoissonCorregido(1).
    ''' Unchecking it unlocks the field and resets the flag to 0. Index 1 of the array belongs to
    ''' tab 1.
    ''' </summary>
    Private Sub CheckBoxPoissonTab1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxPoissonTab1.CheckedChanged
        If CheckBoxPoissonTab1.Checked = True Then
            ' The value is set before the control is disabled, so the greyed-out field shows 0 and
            ' not the last value typed.
            NumericUpDownPoisson1.Value = 0
            NumericUpDownPoisson1.Enabled = False
            ' The flag, not the displayed 0, records that the corrected option is active. Code
            ' that reads the ratio has to look at PoissonCorregido to tell the two states apart.
            PoissonCorregido(1) = 1
        Else
            NumericUpDownPoisson1.Enabled = True
            ' Unchecking always overwrites the field with 0.35, so any value the user entered
            ' before checking the box is lost.
            NumericUpDownPoisson1.Value = 0.35D 'Valeur par défaut 
            PoissonCorregido(1) = 0
        End If
    End Sub

    ''' <summary>
    ''' Checking level 1 shows the level 1 radio buttons and hides both level 2 input sets.
    ''' Unchecking clears and hides everything for level 1. This handler does not change the Checked
    ''' state of the level 2 or level 3 checkboxes.
    ''' </summary>
    Private Sub CheckBoxNiveau1Tab1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1Tab1.CheckedChanged
        If CheckBoxNiveau1Tab1.Checked = True Then
            Call FaireApparaitreBoutonNiveau1("Tab1")
            ' Both level 2 sets are hidden because only one level's input boxes should be visible
            ' at a time. The level 1 boxes themselves appear only later, when a level 1 radio
            ' button is chosen.
            Call FaireDisparaitreCaseNiveau2Wit("Tab1")
            Call FaireDisparaitreCaseNiveau2HS("Tab1")
        Else
            ' The radio buttons are hidden and also unchecked. A later re-check of level 1 then
            ' starts with neither the Wit nor the HS option selected, and no stale input set is
            ' left.
            RadioButtonNiveau1HSTab1.Visible = False
            RadioButtonNiveau1WitTab1.Visible = False
            ' Clearing Checked raises the radio buttons' CheckedChanged events. Their handlers act
            ' only when Checked is True, so these calls do nothing beyond the explicit hides that
            ' follow.
            RadioButtonNiveau1HSTab1.Checked = False
            RadioButtonNiveau1WitTab1.Checked = False
            Call FaireDisparaitreCaseNiveau1Wit("Tab1")
            Call FaireDisparaitreCaseNiveau1HS("Tab1")
        End If
    End Sub

    ''' <summary>
    ''' Level 2 shows its radio buttons, hides the level 1 input sets, and recomputes the asphalt
    ''' parameters, so the level 2 fields are filled from the current bitumen and mix selections.
    ''' </summary>
    Private Sub CheckBoxNiveau2Tab1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2Tab1.CheckedChanged
        If CheckBoxNiveau2Tab1.Checked = True Then
            Call FaireApparaitreBoutonNiveau2("Tab1")
            Call FaireDisparaitreCaseNiveau1Wit("Tab1")
            Call FaireDisparaitreCaseNiveau1HS("Tab1")
            ' The recomputation runs after the visibility changes, so whatever it sets up applies
            ' to the level 2 layout now on screen.
            Call DeterminerParametreMateriauEnrobe("Tab1", Donnee_logicielDataSet1)
        Else
            RadioButtonNiveau2HSTab1.Visible = False
            RadioButtonNiveau2WitTab1.Visible = False
            RadioButtonNiveau2HSTab1.Checked = False
            RadioButtonNiveau2WitTab1.Checked = False
            ' Unchecking level 2 also hides the mix-name label and ComboBox. Level 1 and level 3
            ' have no equivalent controls to hide.
            LabelNiveau2NomEnrobeTab1.Visible = False
            ComboBoxNiveau2NomEnrobeTab1.Visible = False
            Call FaireDisparaitreCaseNiveau2Wit("Tab1")
            Call FaireDisparaitreCaseNiveau2HS("Tab1")
        End If
    End Sub

    ''' <summary>
    ''' Level 3 hides every level 1 and level 2 input set, which leaves only its own buttons
    ''' visible.
    ''' </summary>
    Private Sub CheckBoxNiveau3Tab1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3Tab1.CheckedChanged
        If CheckBoxNiveau3Tab1.Checked = True Then
            Call FaireApparaitreBoutonNiveau3("Tab1")
            Call FaireDisparaitreCaseNiveau1Wit("Tab1")
            Call FaireDisparaitreCaseNiveau1HS("Tab1")
            Call FaireDisparaitreCaseNiveau2Wit("Tab1")
            Call FaireDisparaitreCaseNiveau2HS("Tab1")
        Else

            ' When level 3 is unchecked, only its two labels are hidden. No radio buttons or input
            ' sets are reset here.
            Label1Niveau3Tab1.Visible = False
            Label2Niveau3Tab1.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Work is done only on the Checked = True edge. The event raised when this radio button is
    ''' cleared is ignored, which keeps the programmatic unchecks in the level handlers free of side
    ''' effects.
    ''' </summary>
    Private Sub RadioButtonNiveau1WitTab1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1WitTab1.CheckedChanged
        If RadioButtonNiveau1WitTab1.Checked = True Then
            Call FaireApparaitreCaseNiveau1Wit("Tab1")
            Call FaireDisparaitreCaseNiveau1HS("Tab1")
        End If
    End Sub

    Private Sub RadioButtonNiveau1HSTab1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1HSTab1.CheckedChanged
        If RadioButtonNiveau1HSTab1.Checked = True Then
            ' VB names are case-insensitive, so "Faireapparaitre" refers to the same helper
            ' whatever its declared capitalisation. Showing the HS set and hiding the Wit set
            ' keeps the two level 1 input sets mutually exclusive.
            Call FaireapparaitreCaseNiveau1HS("Tab1")
            Call FaireDisparaitreCaseNiveau1Wit("Tab1")
        End If
    End Sub

    ''' <summary>
    ''' Level 2 follows the same pattern as level 1: the chosen model's input set is shown and the
    ''' other one is hidden.
    ''' </summary>
    Private Sub RadioButtonNiveau2WitTab1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2WitTab1.CheckedChanged
        If RadioButtonNiveau2WitTab1.Checked = True Then
            Call FaireApparaitreCaseNiveau2Wit("Tab1")
            Call FaireDisparaitreCaseNiveau2HS("Tab1")
        End If
    End Sub

    Private Sub RadioButtonNiveau2HSTab1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2HSTab1.CheckedChanged
        If RadioButtonNiveau2HSTab1.Checked = True Then
            Call FaireapparaitreCaseNiveau2HS("Tab1")
            Call FaireDisparaitreCaseNiveau2Wit("Tab1")
        End If
    End Sub

    ''' <summary>
    ''' Each level 1 text box is validated on every keystroke by VerifierSiNumeriqueTab, with the
    ''' tab key and the box itself. The check therefore also runs on partial entries, such as a lone
    ''' sign or decimal separator.
    ''' </summary>
    Private Sub TextBoxNiveau1DeltaTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1DeltaTab1.TextChanged
        Call VerifierSiNumeriqueTab("Tab1", TextBoxNiveau1DeltaTab1)
    End Sub

    Private Sub TextBoxNiveau1AlphaTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1AlphaTab1.TextChanged
        Call VerifierSiNumeriqueTab("Tab1", TextBoxNiveau1AlphaTab1)
    End Sub
    Private Sub TextBoxNiveau1BetaTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1BetaTab1.TextChanged
        Call VerifierSiNumeriqueTab("Tab1", TextBoxNiveau1BetaTab1)
    End Sub
    Private Sub TextBoxNiveau1GammaTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GammaTab1.TextChanged
        Call VerifierSiNumeriqueTab("Tab1", TextBoxNiveau1GammaTab1)
    End Sub
    Private Sub TextBoxNiveau1Coeffa1Tab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa1Tab1.TextChanged
        Call VerifierSiNumeriqueTab("Tab1", TextBoxNiveau1Coeffa1Tab1)
    End Sub
    Private Sub TextBoxNiveau1Coeffa2Tab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa2Tab1.TextChanged
        Call VerifierSiNumeriqueTab("Tab1", TextBoxNiveau1Coeffa2Tab1)
    End Sub

    ''' <summary>
    ''' The HS parameter boxes use the same per-keystroke numeric check as the Wit boxes, on tab 1.
    ''' </summary>
    Private Sub TextBoxNiveau1EoHSTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1EoHSTab1.TextChanged
        Call VerifierSiNumeriqueTab("Tab1", TextBoxNiveau1EoHSTab1)
    End Sub

    Private Sub TextBoxNiveau1EinfHSTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1EinfHSTab1.TextChanged
        Call VerifierSiNumeriqueTab("Tab1", TextBoxNiveau1EinfHSTab1)
    End Sub

    Private Sub TextBoxNiveau1DeltaHSTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1DeltaHSTab1.TextChanged
        Call VerifierSiNumeriqueTab("Tab1", TextBoxNiveau1DeltaHSTab1)
    End Sub

    Private Sub TextBoxNiveau1kHSTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1kHSTab1.TextChanged
        Call VerifierSiNumeriqueTab("Tab1", TextBoxNiveau1kHSTab1)
    End Sub

    Private Sub TextBoxNiveau1hHSTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1hHSTab1.TextChanged
        Call VerifierSiNumeriqueTab("Tab1", TextBoxNiveau1hHSTab1)
    End Sub

    ''' <summary>
    ''' The tab key passed here must match the box's tab. A wrong key would make the validation act
    ''' on another tab's state.
    ''' </summary>
    Private Sub TextBoxNiveau1TauHSTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1TauHSTab1.TextChanged
        Call VerifierSiNumeriqueTab("Tab1", TextBoxNiveau1TauHSTab1)
    End Sub

    Private Sub TextBoxNiveau1Coeffa1HSTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa1HSTab1.TextChanged
        Call VerifierSiNumeriqueTab("Tab1", TextBoxNiveau1Coeffa1HSTab1)
    End Sub

    Private Sub TextBoxNiveau1Coeffa2HSTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa2HSTab1.TextChanged
        Call VerifierSiNumeriqueTab("Tab1", TextBoxNiveau1Coeffa2HSTab1)
    End Sub
    ''' <summary>
    ''' From here to the end, tab 2 repeats tab 1's handlers, with "Tab2", Donnee_logicielDataSet2
    ''' and PoissonCorregido(2).
    ''' </summary>
    Private Sub ComboBoxBitumeTab2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxBitumeTab2.SelectedIndexChanged
        Call DeterminerParametreMateriauEnrobe("Tab2", Donnee_logicielDataSet2)
    End Sub

    Private Sub ComboBoxEnrobéTab2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEnrobéTab2.SelectedIndexChanged
        Call DeterminerParametreMateriauEnrobe("Tab2", Donnee_logicielDataSet2)
    End Sub

    ''' <summary>
    ''' Tab 2's Poisson lock writes index 2 of the shared PoissonCorregido array. Unchecking resets
    ''' the field to 0.35 and the flag to 0.
    ''' </summary>
    Private Sub CheckBoxPoissonTab2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxPoissonTab2.CheckedChanged
        If CheckBoxPoissonTab2.Checked = True Then
            NumericUpDownPoisson2.Value = 0
            NumericUpDownPoisson2.Enabled = False
            PoissonCorregido(2) = 1
        Else
            NumericUpDownPoisson2.Enabled = True
            NumericUpDownPoisson2.Value = 0.35D 'Valeur par défaut
            PoissonCorregido(2) = 0
        End If
    End Sub

    ''' <summary>
    ''' Checking level 1 on tab 2 hides both level 2 input sets. Unchecking clears the level 1 radio
    ''' buttons, and their handlers ignore that change because they act only when Checked is True.
    ''' </summary>
    Private Sub CheckBoxNiveau1Tab2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1Tab2.CheckedChanged
        If CheckBoxNiveau1Tab2.Checked = True Then
            Call FaireApparaitreBoutonNiveau1("Tab2")
            Call FaireDisparaitreCaseNiveau2Wit("Tab2")
            Call FaireDisparaitreCaseNiveau2HS("Tab2")
        Else
            RadioButtonNiveau1HSTab2.Visible = False
            RadioButtonNiveau1WitTab2.Visible = False
            RadioButtonNiveau1HSTab2.Checked = False
            RadioButtonNiveau1WitTab2.Checked = False
            Call FaireDisparaitreCaseNiveau1Wit("Tab2")
            Call FaireDisparaitreCaseNiveau1HS("Tab2")
        End If
    End Sub

    ''' <summary>
    ''' Checking level 2 on tab 2 also recomputes the asphalt parameters from
    ''' Donnee_logicielDataSet2. Unchecking hides the mix-name controls as well.
    ''' </summary>
    Private Sub CheckBoxNiveau2Tab2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2Tab2.CheckedChanged
        If CheckBoxNiveau2Tab2.Checked = True Then
            Call FaireApparaitreBoutonNiveau2("Tab2")
            Call FaireDisparaitreCaseNiveau1Wit("Tab2")
            Call FaireDisparaitreCaseNiveau1HS("Tab2")
            Call DeterminerParametreMateriauEnrobe("Tab2", Donnee_logicielDataSet2)
        Else
            RadioButtonNiveau2HSTab2.Visible = False
            RadioButtonNiveau2WitTab2.Visible = False
            RadioButtonNiveau2HSTab2.Checked = False
            RadioButtonNiveau2WitTab2.Checked = False
            LabelNiveau2NomEnrobeTab2.Visible = False
            ComboBoxNiveau2NomEnrobeTab2.Visible = False
            Call FaireDisparaitreCaseNiveau2Wit("Tab2")
            Call FaireDisparaitreCaseNiveau2HS("Tab2")
        End If
    End Sub

    ''' <summary>
    ''' Level 3 on tab 2 hides all four lower-level input sets. Unchecking it only hides its two
    ''' labels.
    ''' </summary>
    Private Sub CheckBoxNiveau3Tab2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3Tab2.CheckedChanged
        If CheckBoxNiveau3Tab2.Checked = True Then
            Call FaireApparaitreBoutonNiveau3("Tab2")
            Call FaireDisparaitreCaseNiveau1Wit("Tab2")
            Call FaireDisparaitreCaseNiveau1HS("Tab2")
            Call FaireDisparaitreCaseNiveau2Wit("Tab2")
            Call FaireDisparaitreCaseNiveau2HS("Tab2")
        Else

            Label1Niveau3Tab2.Visible = False
            Label2Niveau3Tab2.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Each tab 2 radio button acts only when it becomes checked, and it hides the other model's
    ''' input set at the same level.
    ''' </summary>
    Private Sub RadioButtonNiveau1WitTab2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1WitTab2.CheckedChanged
        If RadioButtonNiveau1WitTab2.Checked = True Then
            Call FaireApparaitreCaseNiveau1Wit("Tab2")
            Call FaireDisparaitreCaseNiveau1HS("Tab2")
        End If
    End Sub

    Private Sub RadioButtonNiveau1HSTab2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1HSTab2.CheckedChanged
        If RadioButtonNiveau1HSTab2.Checked = True Then
            Call FaireapparaitreCaseNiveau1HS("Tab2")
            Call FaireDisparaitreCaseNiveau1Wit("Tab2")
        End If
    End Sub

    Private Sub RadioButtonNiveau2WitTab2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2WitTab2.CheckedChanged
        If RadioButtonNiveau2WitTab2.Checked = True Then
            Call FaireApparaitreCaseNiveau2Wit("Tab2")
            Call FaireDisparaitreCaseNiveau2HS("Tab2")
        End If
    End Sub

    Private Sub RadioButtonNiveau2HSTab2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2HSTab2.CheckedChanged
        If RadioButtonNiveau2HSTab2.Checked = True Then
            Call FaireapparaitreCaseNiveau2HS("Tab2")
            Call FaireDisparaitreCaseNiveau2Wit("Tab2")
        End If
    End Sub

    ''' <summary>
    ''' Tab 2's level 1 text boxes are validated keystroke by keystroke with the "Tab2" key.
    ''' </summary>
    Private Sub TextBoxNiveau1DeltaTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1DeltaTab2.TextChanged
        Call VerifierSiNumeriqueTab("Tab2", TextBoxNiveau1DeltaTab2)
    End Sub

    Private Sub TextBoxNiveau1AlphaTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1AlphaTab2.TextChanged
        Call VerifierSiNumeriqueTab("Tab2", TextBoxNiveau1AlphaTab2)
    End Sub

    Private Sub TextBoxNiveau1BetaTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1BetaTab2.TextChanged
        Call VerifierSiNumeriqueTab("Tab2", TextBoxNiveau1BetaTab2)
    End Sub
    Private Sub TextBoxNiveau1GammaTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GammaTab2.TextChanged
        Call VerifierSiNumeriqueTab("Tab2", TextBoxNiveau1GammaTab2)
    End Sub

    Private Sub TextBoxNiveau1Coeffa1Tab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa1Tab2.TextChanged
        Call VerifierSiNumeriqueTab("Tab2", TextBoxNiveau1Coeffa1Tab2)
    End Sub

    Private Sub TextBoxNiveau1Coeffa2Tab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa2Tab2.TextChanged
        Call VerifierSiNumeriqueTab("Tab2", TextBoxNiveau1Coeffa2Tab2)
    End Sub

    ''' <summary>
    ''' The tab 2 HS boxes use the same numeric check as the tab 2 Wit boxes.
    ''' </summary>
    Private Sub TextBoxNiveau1EoHSTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1EoHSTab2.TextChanged
        Call VerifierSiNumeriqueTab("Tab2", TextBoxNiveau1EoHSTab2)
    End Sub

    Private Sub TextBoxNiveau1EinfHSTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1EinfHSTab2.TextChanged
        Call VerifierSiNumeriqueTab("Tab2", TextBoxNiveau1EinfHSTab2)
    End Sub

    Private Sub TextBoxNiveau1DeltaHSTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1DeltaHSTab2.TextChanged
        Call VerifierSiNumeriqueTab("Tab2", TextBoxNiveau1DeltaHSTab2)
    End Sub

    Private Sub TextBoxNiveau1kHSTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1kHSTab2.TextChanged
        Call VerifierSiNumeriqueTab("Tab2", TextBoxNiveau1kHSTab2)
    End Sub

    Private Sub TextBoxNiveau1hHSTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1hHSTab2.TextChanged
        Call VerifierSiNumeriqueTab("Tab2", TextBoxNiveau1hHSTab2)
    End Sub

    Private Sub TextBoxNiveau1TauHSTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1TauHSTab2.TextChanged
        Call VerifierSiNumeriqueTab("Tab2", TextBoxNiveau1TauHSTab2)
    End Sub

    Private Sub TextBoxNiveau1Coeffa1HSTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa1HSTab2.TextChanged
        Call VerifierSiNumeriqueTab("Tab2", TextBoxNiveau1Coeffa1HSTab2)
    End Sub

    Private Sub TextBoxNiveau1Coeffa2HSTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa2HSTab2.TextChanged
        Call VerifierSiNumeriqueTab("Tab2", TextBoxNiveau1Coeffa2HSTab2)
    End Sub
    ''' <summary>
    ''' Tab 3 repeats the pattern with "Tab3" and its own dataset, Donnee_logicielDataSet3.
    ''' </summary>
    Private Sub ComboBoxBitumeTab3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxBitumeTab3.SelectedIndexChanged
        Call DeterminerParametreMateriauEnrobe("Tab3", Donnee_logicielDataSet3)
    End Sub

    Private Sub ComboBoxEnrobéTab3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEnrobéTab3.SelectedIndexChanged
        Call DeterminerParametreMateriauEnrobe("Tab3", Donnee_logicielDataSet3)
    End Sub

    ''' <summary>
    ''' Tab 3's Poisson lock writes PoissonCorregido(3). When checked, the value 0 is set before the
    ''' field is disabled.
    ''' </summary>
    Private Sub CheckBoxPoissonTab3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxPoissonTab3.CheckedChanged
        If CheckBoxPoissonTab3.Checked = True Then
            NumericUpDownPoisson3.Value = 0
            NumericUpDownPoisson3.Enabled = False
            PoissonCorregido(3) = 1
        Else
            NumericUpDownPoisson3.Enabled = True
            NumericUpDownPoisson3.Value = 0.35D 'Valeur par défaut
            PoissonCorregido(3) = 0
        End If
    End Sub

    ''' <summary>
    ''' Level 1 on tab 3 shows its radio buttons and hides the level 2 sets. Unchecking resets both
    ''' level 1 radio buttons and hides both level 1 input sets.
    ''' </summary>
    Private Sub CheckBoxNiveau1Tab3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1Tab3.CheckedChanged
        If CheckBoxNiveau1Tab3.Checked = True Then
            Call FaireApparaitreBoutonNiveau1("Tab3")
            Call FaireDisparaitreCaseNiveau2Wit("Tab3")
            Call FaireDisparaitreCaseNiveau2HS("Tab3")
        Else
            RadioButtonNiveau1HSTab3.Visible = False
            RadioButtonNiveau1WitTab3.Visible = False
            RadioButtonNiveau1HSTab3.Checked = False
            RadioButtonNiveau1WitTab3.Checked = False
            Call FaireDisparaitreCaseNiveau1Wit("Tab3")
            Call FaireDisparaitreCaseNiveau1HS("Tab3")
        End If
    End Sub

    ''' <summary>
    ''' Level 2 on tab 3 recomputes the asphalt parameters from Donnee_logicielDataSet3 after
    ''' switching the visible controls.
    ''' </summary>
    Private Sub CheckBoxNiveau2Tab3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2Tab3.CheckedChanged
        If CheckBoxNiveau2Tab3.Checked = True Then
            Call FaireApparaitreBoutonNiveau2("Tab3")
            Call FaireDisparaitreCaseNiveau1Wit("Tab3")
            Call FaireDisparaitreCaseNiveau1HS("Tab3")
            Call DeterminerParametreMateriauEnrobe("Tab3", Donnee_logicielDataSet3)
        Else
            RadioButtonNiveau2HSTab3.Visible = False
            RadioButtonNiveau2WitTab3.Visible = False
            RadioButtonNiveau2HSTab3.Checked = False
            RadioButtonNiveau2WitTab3.Checked = False
            LabelNiveau2NomEnrobeTab3.Visible = False
            ComboBoxNiveau2NomEnrobeTab3.Visible = False
            Call FaireDisparaitreCaseNiveau2Wit("Tab3")
            Call FaireDisparaitreCaseNiveau2HS("Tab3")
        End If
    End Sub

    ''' <summary>
    ''' Level 3 on tab 3 hides every level 1 and level 2 input set. Its unchecked branch hides only
    ''' its two labels.
    ''' </summary>
    Private Sub CheckBoxNiveau3Tab3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3Tab3.CheckedChanged
        If CheckBoxNiveau3Tab3.Checked = True Then
            Call FaireApparaitreBoutonNiveau3("Tab3")
            Call FaireDisparaitreCaseNiveau1Wit("Tab3")
            Call FaireDisparaitreCaseNiveau1HS("Tab3")
            Call FaireDisparaitreCaseNiveau2Wit("Tab3")
            Call FaireDisparaitreCaseNiveau2HS("Tab3")
        Else

            Label1Niveau3Tab3.Visible = False
            Label2Niveau3Tab3.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The tab 3 radio handlers act only on the checked edge, so the Wit and HS sets of a level are
    ''' never both shown by these handlers.
    ''' </summary>
    Private Sub RadioButtonNiveau1WitTab3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1WitTab3.CheckedChanged
        If RadioButtonNiveau1WitTab3.Checked = True Then
            Call FaireApparaitreCaseNiveau1Wit("Tab3")
            Call FaireDisparaitreCaseNiveau1HS("Tab3")
        End If
    End Sub

    Private Sub RadioButtonNiveau1HSTab3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1HSTab3.CheckedChanged
        If RadioButtonNiveau1HSTab3.Checked = True Then
            Call FaireapparaitreCaseNiveau1HS("Tab3")
            Call FaireDisparaitreCaseNiveau1Wit("Tab3")
        End If
    End Sub

    Private Sub RadioButtonNiveau2WitTab3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2WitTab3.CheckedChanged
        If RadioButtonNiveau2WitTab3.Checked = True Then
            Call FaireApparaitreCaseNiveau2Wit("Tab3")
            Call FaireDisparaitreCaseNiveau2HS("Tab3")
        End If
    End Sub

    Private Sub RadioButtonNiveau2HSTab3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2HSTab3.CheckedChanged
        If RadioButtonNiveau2HSTab3.Checked = True Then
            Call FaireapparaitreCaseNiveau2HS("Tab3")
            Call FaireDisparaitreCaseNiveau2Wit("Tab3")
        End If
    End Sub

    ''' <summary>
    ''' Tab 3's level 1 text boxes are validated on each change with the "Tab3" key.
    ''' </summary>
    Private Sub TextBoxNiveau1DeltaTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1DeltaTab3.TextChanged
        Call VerifierSiNumeriqueTab("Tab3", TextBoxNiveau1DeltaTab3)
    End Sub

    Private Sub TextBoxNiveau1AlphaTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1AlphaTab3.TextChanged
        Call VerifierSiNumeriqueTab("Tab3", TextBoxNiveau1AlphaTab3)
    End Sub

    Private Sub TextBoxNiveau1BetaTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1BetaTab3.TextChanged
        Call VerifierSiNumeriqueTab("Tab3", TextBoxNiveau1BetaTab3)
    End Sub
    Private Sub TextBoxNiveau1GammaTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GammaTab3.TextChanged
        Call VerifierSiNumeriqueTab("Tab3", TextBoxNiveau1GammaTab3)
    End Sub

    Private Sub TextBoxNiveau1Coeffa1Tab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa1Tab3.TextChanged
        Call VerifierSiNumeriqueTab("Tab3", TextBoxNiveau1Coeffa1Tab3)
    End Sub

    Private Sub TextBoxNiveau1Coeffa2Tab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa2Tab3.TextChanged
        Call VerifierSiNumeriqueTab("Tab3", TextBoxNiveau1Coeffa2Tab3)
    End Sub

    ''' <summary>
    ''' The tab 3 HS parameter boxes use the same per-keystroke validation.
    ''' </summary>
    Private Sub TextBoxNiveau1EoHSTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1EoHSTab3.TextChanged
        Call VerifierSiNumeriqueTab("Tab3", TextBoxNiveau1EoHSTab3)
    End Sub

    Private Sub TextBoxNiveau1EinfHSTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1EinfHSTab3.TextChanged
        Call VerifierSiNumeriqueTab("Tab3", TextBoxNiveau1EinfHSTab3)
    End Sub

    Private Sub TextBoxNiveau1DeltaHSTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1DeltaHSTab3.TextChanged
        Call VerifierSiNumeriqueTab("Tab3", TextBoxNiveau1DeltaHSTab3)
    End Sub

    Private Sub TextBoxNiveau1kHSTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1kHSTab3.TextChanged
        Call VerifierSiNumeriqueTab("Tab3", TextBoxNiveau1kHSTab3)
    End Sub

    Private Sub TextBoxNiveau1hHSTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1hHSTab3.TextChanged
        Call VerifierSiNumeriqueTab("Tab3", TextBoxNiveau1hHSTab3)
    End Sub

    Private Sub TextBoxNiveau1TauHSTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1TauHSTab3.TextChanged
        Call VerifierSiNumeriqueTab("Tab3", TextBoxNiveau1TauHSTab3)
    End Sub

    Private Sub TextBoxNiveau1Coeffa1HSTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa1HSTab3.TextChanged
        Call VerifierSiNumeriqueTab("Tab3", TextBoxNiveau1Coeffa1HSTab3)
    End Sub

    Private Sub TextBoxNiveau1Coeffa2HSTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa2HSTab3.TextChanged
        Call VerifierSiNumeriqueTab("Tab3", TextBoxNiveau1Coeffa2HSTab3)
    End Sub
    ''' <summary>
    ''' Tab 4 repeats the pattern with "Tab4" and Donnee_logicielDataSet4. A change to the bitumen
    ''' or mix recomputes the tab 4 asphalt parameters.
    ''' </summary>
    Private Sub ComboBoxBitumeTab4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxBitumeTab4.SelectedIndexChanged
        Call DeterminerParametreMateriauEnrobe("Tab4", Donnee_logicielDataSet4)
    End Sub

    Private Sub ComboBoxEnrobéTab4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEnrobéTab4.SelectedIndexChanged
        Call DeterminerParametreMateriauEnrobe("Tab4", Donnee_logicielDataSet4)
    End Sub

    ''' <summary>
    ''' Tab 4's Poisson lock uses index 4 of PoissonCorregido. Unchecking it resets the displayed
    ''' ratio to 0.35.
    ''' </summary>
    Private Sub CheckBoxPoissonTab4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxPoissonTab4.CheckedChanged
        If CheckBoxPoissonTab4.Checked = True Then
            NumericUpDownPoisson4.Value = 0
            NumericUpDownPoisson4.Enabled = False
            PoissonCorregido(4) = 1
        Else
            NumericUpDownPoisson4.Enabled = True
            NumericUpDownPoisson4.Value = 0.35D 'Valeur par défaut
            PoissonCorregido(4) = 0
        End If
    End Sub

    ''' <summary>
    ''' Level 1 on tab 4 behaves like the other tabs: the level 2 sets are hidden when it is
    ''' checked, and the level 1 controls are cleared when it is unchecked.
    ''' </summary>
    Private Sub CheckBoxNiveau1Tab4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1Tab4.CheckedChanged
        If CheckBoxNiveau1Tab4.Checked = True Then
            Call FaireApparaitreBoutonNiveau1("Tab4")
            Call FaireDisparaitreCaseNiveau2Wit("Tab4")
            Call FaireDisparaitreCaseNiveau2HS("Tab4")
        Else
            RadioButtonNiveau1HSTab4.Visible = False
            RadioButtonNiveau1WitTab4.Visible = False
            RadioButtonNiveau1HSTab4.Checked = False
            RadioButtonNiveau1WitTab4.Checked = False
            Call FaireDisparaitreCaseNiveau1Wit("Tab4")
            Call FaireDisparaitreCaseNiveau1HS("Tab4")
        End If
    End Sub

    ''' <summary>
    ''' Level 2 on tab 4 recomputes the parameters from Donnee_logicielDataSet4 and hides the
    ''' mix-name controls when unchecked.
    ''' </summary>
    Private Sub CheckBoxNiveau2Tab4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2Tab4.CheckedChanged
        If CheckBoxNiveau2Tab4.Checked = True Then
            Call FaireApparaitreBoutonNiveau2("Tab4")
            Call FaireDisparaitreCaseNiveau1Wit("Tab4")
            Call FaireDisparaitreCaseNiveau1HS("Tab4")
            Call DeterminerParametreMateriauEnrobe("Tab4", Donnee_logicielDataSet4)
        Else
            RadioButtonNiveau2HSTab4.Visible = False
            RadioButtonNiveau2WitTab4.Visible = False
            RadioButtonNiveau2HSTab4.Checked = False
            RadioButtonNiveau2WitTab4.Checked = False
            LabelNiveau2NomEnrobeTab4.Visible = False
            ComboBoxNiveau2NomEnrobeTab4.Visible = False
            Call FaireDisparaitreCaseNiveau2Wit("Tab4")
            Call FaireDisparaitreCaseNiveau2HS("Tab4")
        End If
    End Sub

    ''' <summary>
    ''' Level 3 on tab 4 hides all lower-level input sets and, when unchecked, only its two labels.
    ''' </summary>
    Private Sub CheckBoxNiveau3Tab4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3Tab4.CheckedChanged
        If CheckBoxNiveau3Tab4.Checked = True Then
            Call FaireApparaitreBoutonNiveau3("Tab4")
            Call FaireDisparaitreCaseNiveau1Wit("Tab4")
            Call FaireDisparaitreCaseNiveau1HS("Tab4")
            Call FaireDisparaitreCaseNiveau2Wit("Tab4")
            Call FaireDisparaitreCaseNiveau2HS("Tab4")
        Else

            Label1Niveau3Tab4.Visible = False
            Label2Niveau3Tab4.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The tab 4 level 1 Wit radio button shows its set and hides the HS set, and only when it
    ''' becomes checked.
    ''' </summary>
    Private Sub RadioButtonNiveau1WitTab4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1WitTab4.CheckedChanged
        If RadioButtonNiveau1WitTab4.Checked = True Then
            Call FaireApparaitreCaseNiveau1Wit("Tab4")
            Call FaireDisparaitreCaseNiveau1HS("Tab4")
        End If
    End Sub

    Private Sub RadioButtonNiveau1HSTab4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1HSTab4.CheckedChanged
        If RadioButtonNiveau1HSTab4.Checked = True Then
            Call FaireapparaitreCaseNiveau1HS("Tab4")
            Call FaireDisparaitreCaseNiveau1Wit("Tab4")
        End If
    End Sub

    Private Sub RadioButtonNiveau2WitTab4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2WitTab4.CheckedChanged
        If RadioButtonNiveau2WitTab4.Checked = True Then
            Call FaireApparaitreCaseNiveau2Wit("Tab4")
            Call FaireDisparaitreCaseNiveau2HS("Tab4")
        End If
    End Sub

    ''' <summary>
    ''' The tab 4 level 2 HS radio button hides the Wit set so that only one level 2 model is shown.
    ''' </summary>
    Private Sub RadioButtonNiveau2HSTab4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2HSTab4.CheckedChanged
        If RadioButtonNiveau2HSTab4.Checked = True Then
            Call FaireapparaitreCaseNiveau2HS("Tab4")
            Call FaireDisparaitreCaseNiveau2Wit("Tab4")
        End If
    End Sub

    ''' <summary>
    ''' The tab 4 level 1 text boxes are validated keystroke by keystroke with the "Tab4" key.
    ''' </summary>
    Private Sub TextBoxNiveau1DeltaTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1DeltaTab4.TextChanged
        Call VerifierSiNumeriqueTab("Tab4", TextBoxNiveau1DeltaTab4)
    End Sub

    Private Sub TextBoxNiveau1AlphaTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1AlphaTab4.TextChanged
        Call VerifierSiNumeriqueTab("Tab4", TextBoxNiveau1AlphaTab4)
    End Sub

    ''' <summary>
    ''' Same per-keystroke numeric check on tab 4, with the box passed so that the helper can flag
    ''' that specific field.
    ''' </summary>
    Private Sub TextBoxNiveau1BetaTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1BetaTab4.TextChanged
        Call VerifierSiNumeriqueTab("Tab4", TextBoxNiveau1BetaTab4)
    End Sub
End Class
