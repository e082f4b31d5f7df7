' Connects the granular-material controls on tabs 3 to 7 of the structure form to shared helpers.
' Each handler passes only a tab key string and, where parameters are involved, that tab's own
' dataset: Tab3 goes with Donnee_logicielDataSet3, Tab4 with Donnee_logicielDataSet4, and so on.
' Level check boxes show or hide the option buttons for levels 1, 2 and 3. The option radio
' buttons pick which input panel is visible, and the data-based and Mellizo options compute
' parameters when chosen and refresh them when left. Combo boxes recompute from their selection,
' and each numeric text box is checked on every text change.
Imports System.ComponentModel.Design
Imports System.Data.SqlClient
Imports System.Diagnostics.Eventing.Reader
Imports System.Net.Security
Imports System.Runtime.InteropServices.ComTypes
Imports CalculLineaireClassLib

Partial Friend Class FStructure
    Inherits Form

    ''' <summary>
    ''' Picks laboratory input for level 1 on Tab3: the lab panel is shown and the data-based level
    ''' 1 panel hidden. Nothing runs when this button loses its check, so leaving it does not
    ''' recompute parameters, unlike the data-based and Mellizo options.
    ''' </summary>
    Private Sub RadioButtonNiveau1LabGranulaireTab3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1LabGranulaireTab3.CheckedChanged

        If RadioButtonNiveau1LabGranulaireTab3.Checked Then

            FaireApparaitreCaseNiveau1LabGranulaire("Tab3")

            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab3")

        End If

    End Sub

    ''' <summary>
    ''' CheckedChanged fires both when this option becomes checked and when it becomes unchecked, so
    ''' both branches run over a session. Choosing it hides both level 2 panels and the lab panel
    ''' and shows the level 1 data panel, then derives parameters from Donnee_logicielDataSet3.
    ''' Leaving it refreshes the parameters instead.
    ''' </summary>
    Private Sub RadioButtonNiveau1DonneeGranulaireTab3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1DonneeGranulaireTab3.CheckedChanged

        If RadioButtonNiveau1DonneeGranulaireTab3.Checked Then

            FaireDisparaitreCaseNiveau2MellizoGranulaire("tab3")
            FaireDisparaitreCaseNiveau2CBRGranulaire("tab3")
            FaireApparaitreCaseNiveau1DonneeGranulaire("Tab3")
            FaireDisparaitreCaseNiveau1LabGranulaire("Tab3")

            ' Runs only after the panel switches above, so by the time parameters are determined
            ' the level 2 and lab panels are already hidden and the data panel shown.
            DeterminerParametreMateriauGranulaireNiveau1("Tab3", Donnee_logicielDataSet3)

        Else

            ' Reached when the option loses its check. ComboBoxGranulaireTab3 uses the same
            ' refresh, so leaving the option sends the parameters through the general update path
            ' again.
            MettreAJourParametreMateriauGranulaire("Tab3", Donnee_logicielDataSet3)

        End If

    End Sub


    ''' <summary>
    ''' Level 2 Mellizo option on Tab3: hides the level 1 data panel and the CBR panel, shows the
    ''' Mellizo panel, then determines level 2 parameters from Donnee_logicielDataSet3. On uncheck
    ''' it refreshes parameters, the same as the level 1 data option.
    ''' </summary>
    Private Sub RadioButtonNiveau2MellizoGranulaireTab3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2MellizoGranulaireTab3.CheckedChanged

        If RadioButtonNiveau2MellizoGranulaireTab3.Checked Then

            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab3")

            FaireApparaitreCaseNiveau2MellizoGranulaire("Tab3")

            FaireDisparaitreCaseNiveau2CBRGranulaire("Tab3")

            DeterminerParametreMateriauGranulaireNiveau2("Tab3", Donnee_logicielDataSet3)
        Else

            MettreAJourParametreMateriauGranulaire("Tab3", Donnee_logicielDataSet3)

        End If

    End Sub

    ''' <summary>
    ''' The level 2 CBR option only switches panels: the CBR panel is shown, and the Mellizo and
    ''' level 1 data panels are hidden. It makes no parameter call in either direction and has no
    ''' Else branch.
    ''' </summary>
    Private Sub RadioButtonNiveau2CBRGranulaireTab3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2CBRGranulaireTab3.CheckedChanged

        If RadioButtonNiveau2CBRGranulaireTab3.Checked Then

            FaireapparaitreCaseNiveau2CBRGranulaire("Tab3")
            FaireDisparaitreCaseNiveau2MellizoGranulaire("Tab3")

            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab3")

        End If
    End Sub

    ''' <summary>
    ''' A new material selection on Tab3 refreshes the parameters whichever level option is active
    ''' at the time.
    ''' </summary>
    Private Sub ComboBoxGranulaireTab3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxGranulaireTab3.SelectedIndexChanged

        MettreAJourParametreMateriauGranulaire("Tab3", Donnee_logicielDataSet3)
    End Sub

    ''' <summary>
    ''' The level 1 selection drives the Selectionne variant of the level 1 computation, which is
    ''' the selection-based counterpart of the call made when the level 1 data option is chosen.
    ''' </summary>
    Private Sub ComboBoxNiveau1GranulaireTab3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1GranulaireTab3.SelectedIndexChanged

        DeterminerParametreMateriauGranulaireNiveau1Selectionne("Tab3", Donnee_logicielDataSet3)

    End Sub

    ''' <summary>
    ''' Same idea for level 2: picking a different entry in the level 2 data combo recomputes the
    ''' level 2 parameters from Donnee_logicielDataSet3.
    ''' </summary>
    Private Sub ComboBoxNiveau2GranulaireDonneeTab3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau2GranulaireDonneeTab3.SelectedIndexChanged

        DeterminerParametreMateriauGranulaireNiveau2Selectionne("Tab3", Donnee_logicielDataSet3)

    End Sub

    ''' <summary>
    ''' TextChanged fires on each keystroke and whenever Text is assigned in code, so the check also
    ''' sees partial input while typing. Each box passes itself and its tab key, which lets one
    ''' helper serve every field on every tab.
    ''' </summary>
    Private Sub TextBoxNiveau1GranulaireK1LabTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK1LabTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau1GranulaireK1LabTab3)
    End Sub

    Private Sub TextBoxNiveau1GranulaireK2LabTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK2LabTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau1GranulaireK2LabTab3)
    End Sub

    Private Sub TextBoxNiveau1GranulaireK3LabTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK3LabTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau1GranulaireK3LabTab3)
    End Sub

    ''' <summary>
    ''' The level 2 inputs on Tab3 (fines, Cu, optimum and actual water content, saturation,
    ''' densities, CBR and absorption) use the same one-line check as the K1 to K3 lab fields above.
    ''' </summary>
    Private Sub TextBoxNiveau2GranulaireFineTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireFineTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau2GranulaireFineTab3)
    End Sub

    Private Sub TextBoxNiveau2GranulaireCuTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireCuTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau2GranulaireCuTab3)
    End Sub

    Private Sub TextBoxNiveau2GranulaireWoptTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireWoptTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau2GranulaireWoptTab3)
    End Sub

    Private Sub TextBoxNiveau2GranulaireSatTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireSatTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau2GranulaireSatTab3)
    End Sub

    Private Sub TextBoxNiveau2GranulaireWTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireWTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau2GranulaireWTab3)
    End Sub

    Private Sub TextBoxNiveau2GranulaireDensiteTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireDensiteTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau2GranulaireDensiteTab3)
    End Sub

    Private Sub TextBoxNiveau2GranulaireDensiteGrainTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireDensiteGrainTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau2GranulaireDensiteGrainTab3)
    End Sub

    Private Sub TextBoxNiveau2GranulaireDensiteSecheTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireDensiteSecheTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau2GranulaireDensiteSecheTab3)
    End Sub

    Private Sub TextBoxNiveau2GranulaireCBRTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireCBRTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau2GranulaireCBRTab3)
    End Sub

    Private Sub TextBoxNiveau2GranulaireAbsTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireAbsTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau2GranulaireAbsTab3)
    End Sub

    ''' <summary>
    ''' Checking level 1 on Tab4 only reveals the level 1 option buttons. Unchecking hides the lab
    ''' panel but leaves the level 1 buttons' check state alone.
    ''' RadioButtonNiveau1DonneeGranulaireTab4 is hidden and cleared by the level 2 check box below,
    ''' not here.
    ''' </summary>
    Private Sub CheckBoxNiveau1GranulaireTab4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1GranulaireTab4.CheckedChanged
        If CheckBoxNiveau1GranulaireTab4.Checked Then
            FaireApparaitreBoutonNiveau1Granulaire("Tab4")
        Else
            FaireDisparaitreCaseNiveau1LabGranulaire("Tab4")
        End If
    End Sub

    ''' <summary>
    ''' Unchecking level 2 takes down the level 1 data option and both level 2 options: each panel
    ''' is hidden, then each button is hidden, then unchecked. Setting Checked to False raises
    ''' CheckedChanged only on a real change. So if the data or Mellizo option was active, that
    ''' handler's Else branch runs and refreshes parameters from Donnee_logicielDataSet4. Clearing
    ''' CBR triggers nothing further.
    ''' </summary>
    Private Sub CheckBoxNiveau2GranulaireTab4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2GranulaireTab4.CheckedChanged
        If CheckBoxNiveau2GranulaireTab4.Checked Then
            FaireApparaitreBoutonNiveau2Granulaire("Tab4")
        Else

            ' boutons cachés puisqu'en niveau 1
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab4")
            ' Hidden before being unchecked. The uncheck on the next line is what routes control
            ' into RadioButtonNiveau1DonneeGranulaireTab4_CheckedChanged's refresh branch when
            ' this option was selected.
            RadioButtonNiveau1DonneeGranulaireTab4.Visible = False
            RadioButtonNiveau1DonneeGranulaireTab4.Checked = False

            ' boutons cachés puisque en niveau 2
            FaireDisparaitreCaseNiveau2CBRGranulaire("Tab4")
            FaireDisparaitreCaseNiveau2MellizoGranulaire("Tab4")

            RadioButtonNiveau2CBRGranulaireTab4.Visible = False
            RadioButtonNiveau2MellizoGranulaireTab4.Visible = False

            ' Clearing the Mellizo button after hiding it lets its handler refresh the parameters
            ' if Mellizo was the active choice. Clearing CBR has no such effect because that
            ' handler acts only on check.
            RadioButtonNiveau2CBRGranulaireTab4.Checked = False
            RadioButtonNiveau2MellizoGranulaireTab4.Checked = False


        End If

    End Sub
    ''' <summary>
    ''' Level 3 check box: checking shows the level 3 button and unchecking hides the level 3 panel.
    ''' No dataset is used in either direction.
    ''' </summary>
    Private Sub CheckBoxNiveau3GranulaireTab4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3GranulaireTab4.CheckedChanged
        If CheckBoxNiveau3GranulaireTab4.Checked Then

            FaireApparaitreBoutonNiveau3Granulaire("Tab4")

        Else

            FaireDisparaitreCaseNiveau3Granulaire("Tab4")

        End If

    End Sub

    ''' <summary>
    ''' Lab option on Tab4: the same panel swap as on Tab3, with no action when the button is
    ''' unchecked.
    ''' </summary>
    Private Sub RadioButtonNiveau1LabGranulaireTab4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1LabGranulaireTab4.CheckedChanged

        If RadioButtonNiveau1LabGranulaireTab4.Checked Then

            FaireApparaitreCaseNiveau1LabGranulaire("Tab4")

            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab4")

        End If

    End Sub

    ''' <summary>
    ''' The same sequence as the Tab3 handler, bound to Donnee_logicielDataSet4. This handler also
    ''' runs when CheckBoxNiveau2GranulaireTab4 unchecks this button, and it then takes the Else
    ''' branch.
    ''' </summary>
    Private Sub RadioButtonNiveau1DonneeGranulaireTab4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1DonneeGranulaireTab4.CheckedChanged

        If RadioButtonNiveau1DonneeGranulaireTab4.Checked Then
            FaireDisparaitreCaseNiveau2MellizoGranulaire("tab4")
            FaireDisparaitreCaseNiveau2CBRGranulaire("tab4")
            FaireApparaitreCaseNiveau1DonneeGranulaire("Tab4")
            FaireDisparaitreCaseNiveau1LabGranulaire("Tab4")

            ' Called after the visibility changes, so the level 1 data panel is the only level
            ' panel left visible when parameters are determined for Tab4.
            DeterminerParametreMateriauGranulaireNiveau1("Tab4", Donnee_logicielDataSet4)


        Else

            MettreAJourParametreMateriauGranulaire("Tab4", Donnee_logicielDataSet4)

        End If
    End Sub


    ''' <summary>
    ''' Mellizo on Tab4 hides the level 1 data and CBR panels, shows its own panel, and computes
    ''' level 2 parameters from Donnee_logicielDataSet4. Losing the check, including through the
    ''' level 2 check box, refreshes the parameters.
    ''' </summary>
    Private Sub RadioButtonNiveau2MellizoGranulaireTab4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2MellizoGranulaireTab4.CheckedChanged
        If RadioButtonNiveau2MellizoGranulaireTab4.Checked Then
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab4")
            FaireApparaitreCaseNiveau2MellizoGranulaire("Tab4")
            FaireDisparaitreCaseNiveau2CBRGranulaire("Tab4")
            DeterminerParametreMateriauGranulaireNiveau2("Tab4", Donnee_logicielDataSet4)
        Else

            MettreAJourParametreMateriauGranulaire("Tab4", Donnee_logicielDataSet4)

        End If

    End Sub

    ''' <summary>
    ''' CBR on Tab4 only swaps panels. With no parameter call, choosing CBR leaves whatever
    ''' parameters the previous option produced, apart from the refresh that option's own uncheck
    ''' triggers.
    ''' </summary>
    Private Sub RadioButtonNiveau2CBRGranulaireTab4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2CBRGranulaireTab4.CheckedChanged
        If RadioButtonNiveau2CBRGranulaireTab4.Checked Then
            FaireapparaitreCaseNiveau2CBRGranulaire("Tab4")
            FaireDisparaitreCaseNiveau2MellizoGranulaire("Tab4")
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab4")
        End If
    End Sub

    ''' <summary>
    ''' Material selection change on Tab4: the parameters are refreshed against
    ''' Donnee_logicielDataSet4.
    ''' </summary>
    Private Sub ComboBoxGranulaireTab4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxGranulaireTab4.SelectedIndexChanged

        MettreAJourParametreMateriauGranulaire("Tab4", Donnee_logicielDataSet4)
    End Sub

    ''' <summary>
    ''' Recomputes level 1 parameters for the newly selected level 1 entry on Tab4.
    ''' </summary>
    Private Sub ComboBoxNiveau1GranulaireTab4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1GranulaireTab4.SelectedIndexChanged

        DeterminerParametreMateriauGranulaireNiveau1Selectionne("Tab4", Donnee_logicielDataSet4)

    End Sub

    ''' <summary>
    ''' Recomputes level 2 parameters for the newly selected level 2 entry on Tab4.
    ''' </summary>
    Private Sub ComboBoxNiveau2GranulaireDonneeTab4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau2GranulaireDonneeTab4.SelectedIndexChanged

        DeterminerParametreMateriauGranulaireNiveau2Selectionne("Tab4", Donnee_logicielDataSet4)

    End Sub


    ''' <summary>
    ''' Numeric check for the Tab4 lab constant K1. The tab key must match the box's tab so that the
    ''' helper treats it as a Tab4 field.
    ''' </summary>
    Private Sub TextBoxNiveau1GranulaireK1LabTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK1LabTab4.TextChanged
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau1GranulaireK1LabTab4)

    End Sub

    Private Sub TextBoxNiveau1GranulaireK2LabTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK2LabTab4.TextChanged
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau1GranulaireK2LabTab4)

    End Sub

    Private Sub TextBoxNiveau1GranulaireK3LabTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK3LabTab4.TextChanged
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau1GranulaireK3LabTab4)

    End Sub

    ''' <summary>
    ''' Tab4 level 2 fields from here to absorption repeat the numeric check pattern, one handler
    ''' per box.
    ''' </summary>
    Private Sub TextBoxNiveau2GranulaireFineTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireFineTab4.TextChanged
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau2GranulaireFineTab4)

    End Sub

    Private Sub TextBoxNiveau2GranulaireCuTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireCuTab4.TextChanged
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau2GranulaireCuTab4)

    End Sub

    Private Sub TextBoxNiveau2GranulaireWoptTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireWoptTab4.TextChanged
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau2GranulaireWoptTab4)

    End Sub

    Private Sub TextBoxNiveau2GranulaireSatTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireSatTab4.TextChanged
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau2GranulaireSatTab4)
    End Sub

    Private Sub TextBoxNiveau2GranulaireWTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireWTab4.TextChanged
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau2GranulaireWTab4)
    End Sub

    Private Sub TextBoxNiveau2GranulaireDensiteTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireDensiteTab4.TextChanged
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau2GranulaireDensiteTab4)
    End Sub

    Private Sub TextBoxNiveau2GranulaireDensiteGrainTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireDensiteGrainTab4.TextChanged
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau2GranulaireDensiteGrainTab4)
    End Sub

    Private Sub TextBoxNiveau2GranulaireDensiteSecheTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireDensiteSecheTab4.TextChanged
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau2GranulaireDensiteSecheTab4)
    End Sub

    Private Sub TextBoxNiveau2GranulaireCBRTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireCBRTab4.TextChanged
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau2GranulaireCBRTab4)
    End Sub

    Private Sub TextBoxNiveau2GranulaireAbsTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireAbsTab4.TextChanged
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau2GranulaireAbsTab4)
    End Sub

    ''' <summary>
    ''' Tab5 level 1 check box: showing the buttons on check and hiding only the lab panel on
    ''' uncheck, as on Tab4.
    ''' </summary>
    Private Sub CheckBoxNiveau1GranulaireTab5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1GranulaireTab5.CheckedChanged
        If CheckBoxNiveau1GranulaireTab5.Checked Then
            FaireApparaitreBoutonNiveau1Granulaire("Tab5")
        Else
            FaireDisparaitreCaseNiveau1LabGranulaire("Tab5")
        End If
    End Sub

    ''' <summary>
    ''' Unchecking level 2 on Tab5 hides and clears the level 1 data button and both level 2
    ''' buttons. The data and Mellizo handlers then refresh parameters from Donnee_logicielDataSet5
    ''' if one of them was checked.
    ''' </summary>
    Private Sub CheckBoxNiveau2GranulaireTab5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2GranulaireTab5.CheckedChanged
        If CheckBoxNiveau2GranulaireTab5.Checked Then
            FaireApparaitreBoutonNiveau2Granulaire("Tab5")
        Else

            ' boutons cachés puisqu'en niveau 1
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab5")
            ' Visibility is set before the check state, as on the other tabs, so the button is
            ' already hidden when its uncheck handler runs.
            RadioButtonNiveau1DonneeGranulaireTab5.Visible = False
            RadioButtonNiveau1DonneeGranulaireTab5.Checked = False

            ' boutons cachés puisque en niveau 2
            FaireDisparaitreCaseNiveau2CBRGranulaire("Tab5")
            FaireDisparaitreCaseNiveau2MellizoGranulaire("Tab5")

            RadioButtonNiveau2CBRGranulaireTab5.Visible = False
            RadioButtonNiveau2MellizoGranulaireTab5.Visible = False

            RadioButtonNiveau2CBRGranulaireTab5.Checked = False
            RadioButtonNiveau2MellizoGranulaireTab5.Checked = False

        End If

    End Sub
    ''' <summary>
    ''' Level 3 on Tab5: the button appears on check, and the level 3 panel is hidden on uncheck.
    ''' </summary>
    Private Sub CheckBoxNiveau3GranulaireTab5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3GranulaireTab5.CheckedChanged
        If CheckBoxNiveau3GranulaireTab5.Checked Then

            FaireApparaitreBoutonNiveau3Granulaire("Tab5")

        Else

            FaireDisparaitreCaseNiveau3Granulaire("Tab5")

        End If

    End Sub
    ''' <summary>
    ''' Lab option on Tab5: shows the lab panel and hides the data panel, and does nothing on
    ''' uncheck.
    ''' </summary>
    Private Sub RadioButtonNiveau1LabGranulaireTab5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1LabGranulaireTab5.CheckedChanged

        If RadioButtonNiveau1LabGranulaireTab5.Checked Then

            FaireApparaitreCaseNiveau1LabGranulaire("Tab5")
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab5")

        End If

    End Sub

    ''' <summary>
    ''' Level 1 data option on Tab5: hides the level 2 and lab panels, shows the data panel, then
    ''' determines parameters from Donnee_logicielDataSet5. On uncheck it falls back to the general
    ''' refresh.
    ''' </summary>
    Private Sub RadioButtonNiveau1DonneeGranulaireTab5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1DonneeGranulaireTab5.CheckedChanged
        If RadioButtonNiveau1DonneeGranulaireTab5.Checked Then

            FaireDisparaitreCaseNiveau2MellizoGranulaire("tab5")
            FaireDisparaitreCaseNiveau2CBRGranulaire("tab5")
            FaireApparaitreCaseNiveau1DonneeGranulaire("Tab5")
            FaireDisparaitreCaseNiveau1LabGranulaire("Tab5")

            ' Runs last so the computation happens after the panel layout for level 1 data is in
            ' place.
            DeterminerParametreMateriauGranulaireNiveau1("Tab5", Donnee_logicielDataSet5)

        Else

            MettreAJourParametreMateriauGranulaire("Tab5", Donnee_logicielDataSet5)

        End If

    End Sub


    ''' <summary>
    ''' Mellizo on Tab5: the panel swap comes first, then level 2 parameters from
    ''' Donnee_logicielDataSet5. The uncheck path refreshes parameters.
    ''' </summary>
    Private Sub RadioButtonNiveau2MellizoGranulaireTab5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2MellizoGranulaireTab5.CheckedChanged

        If RadioButtonNiveau2MellizoGranulaireTab5.Checked Then

            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab5")
            FaireApparaitreCaseNiveau2MellizoGranulaire("Tab5")
            FaireDisparaitreCaseNiveau2CBRGranulaire("Tab5")

            DeterminerParametreMateriauGranulaireNiveau2("Tab5", Donnee_logicielDataSet5)

        Else

            MettreAJourParametreMateriauGranulaire("Tab5", Donnee_logicielDataSet5)

        End If

    End Sub

    ''' <summary>
    ''' CBR on Tab5 shows its panel and hides Mellizo and level 1 data. No parameters are touched.
    ''' </summary>
    Private Sub RadioButtonNiveau2CBRGranulaireTab5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2CBRGranulaireTab5.CheckedChanged

        If RadioButtonNiveau2CBRGranulaireTab5.Checked Then
            FaireapparaitreCaseNiveau2CBRGranulaire("Tab5")
            FaireDisparaitreCaseNiveau2MellizoGranulaire("Tab5")
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab5")

        End If
    End Sub

    ''' <summary>
    ''' Any change of material on Tab5 refreshes the parameters from Donnee_logicielDataSet5.
    ''' </summary>
    Private Sub ComboBoxGranulaireTab5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxGranulaireTab5.SelectedIndexChanged

        MettreAJourParametreMateriauGranulaire("Tab5", Donnee_logicielDataSet5)

    End Sub

    ''' <summary>
    ''' Level 1 entry change on Tab5 recomputes the level 1 parameters for that entry.
    ''' </summary>
    Private Sub ComboBoxNiveau1GranulaireTab5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1GranulaireTab5.SelectedIndexChanged

        DeterminerParametreMateriauGranulaireNiveau1Selectionne("Tab5", Donnee_logicielDataSet5)

    End Sub

    ''' <summary>
    ''' Level 2 entry change on Tab5 recomputes the level 2 parameters for that entry.
    ''' </summary>
    Private Sub ComboBoxNiveau2GranulaireDonneeTab5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau2GranulaireDonneeTab5.SelectedIndexChanged

        DeterminerParametreMateriauGranulaireNiveau2Selectionne("Tab5", Donnee_logicielDataSet5)

    End Sub

    ''' <summary>
    ''' Lab constants K1 to K3 on Tab5 are checked on every text change, including text set in code.
    ''' </summary>
    Private Sub TextBoxNiveau1GranulaireK1LabTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK1LabTab5.TextChanged

        VerifierSiNumeriqueTab("Tab5", TextBoxNiveau1GranulaireK1LabTab5)

    End Sub

    Private Sub TextBoxNiveau1GranulaireK2LabTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK2LabTab5.TextChanged

        VerifierSiNumeriqueTab("Tab5", TextBoxNiveau1GranulaireK2LabTab5)

    End Sub

    Private Sub TextBoxNiveau1GranulaireK3LabTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK3LabTab5.TextChanged

        VerifierSiNumeriqueTab("Tab5", TextBoxNiveau1GranulaireK3LabTab5)

    End Sub

    ''' <summary>
    ''' The Tab5 level 2 inputs below all route through VerifierSiNumeriqueTab with the key "Tab5".
    ''' </summary>
    Private Sub TextBoxNiveau2GranulaireFineTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireFineTab5.TextChanged

        VerifierSiNumeriqueTab("Tab5", TextBoxNiveau2GranulaireFineTab5)

    End Sub

    Private Sub TextBoxNiveau2GranulaireCuTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireCuTab5.TextChanged

        VerifierSiNumeriqueTab("Tab5", TextBoxNiveau2GranulaireCuTab5)

    End Sub

    Private Sub TextBoxNiveau2GranulaireWoptTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireWoptTab5.TextChanged

        VerifierSiNumeriqueTab("Tab5", TextBoxNiveau2GranulaireWoptTab5)

    End Sub

    Private Sub TextBoxNiveau2GranulaireSatTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireSatTab5.TextChanged

        VerifierSiNumeriqueTab("Tab5", TextBoxNiveau2GranulaireSatTab5)

    End Sub

    Private Sub TextBoxNiveau2GranulaireWTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireWTab5.TextChanged

        VerifierSiNumeriqueTab("Tab5", TextBoxNiveau2GranulaireWTab5)

    End Sub

    Private Sub TextBoxNiveau2GranulaireDensiteTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireDensiteTab5.TextChanged

        VerifierSiNumeriqueTab("Tab5", TextBoxNiveau2GranulaireDensiteTab5)

    End Sub

    Private Sub TextBoxNiveau2GranulaireDensiteGrainTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireDensiteGrainTab5.TextChanged

        VerifierSiNumeriqueTab("Tab5", TextBoxNiveau2GranulaireDensiteGrainTab5)

    End Sub

    Private Sub TextBoxNiveau2GranulaireDensiteSecheTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireDensiteSecheTab5.TextChanged

        VerifierSiNumeriqueTab("Tab5", TextBoxNiveau2GranulaireDensiteSecheTab5)

    End Sub

    Private Sub TextBoxNiveau2GranulaireCBRTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireCBRTab5.TextChanged

        VerifierSiNumeriqueTab("Tab5", TextBoxNiveau2GranulaireCBRTab5)

    End Sub

    ''' <summary>
    ''' Absorption is the last Tab5 level 2 field, checked like the rest.
    ''' </summary>
    Private Sub TextBoxNiveau2GranulaireAbsTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireAbsTab5.TextChanged

        VerifierSiNumeriqueTab("Tab5", TextBoxNiveau2GranulaireAbsTab5)

    End Sub

    ''' <summary>
    ''' Tab6 level 1 check box: reveals the level 1 buttons when checked and hides only the lab
    ''' panel when cleared.
    ''' </summary>
    Private Sub CheckBoxNiveau1GranulaireTab6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1GranulaireTab6.CheckedChanged
        If CheckBoxNiveau1GranulaireTab6.Checked Then
            FaireApparaitreBoutonNiveau1Granulaire("Tab6")
        Else
            FaireDisparaitreCaseNiveau1LabGranulaire("Tab6")
        End If

    End Sub

    ''' <summary>
    ''' Clearing level 2 on Tab6 resets the level 1 data button and both level 2 buttons: panels
    ''' first, then visibility, then check state. Any checked data or Mellizo button triggers its
    ''' refresh branch against Donnee_logicielDataSet6.
    ''' </summary>
    Private Sub CheckBoxNiveau2GranulaireTab6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2GranulaireTab6.CheckedChanged
        If CheckBoxNiveau2GranulaireTab6.Checked Then
            FaireApparaitreBoutonNiveau2Granulaire("Tab6")
        Else

            ' boutons cachés puisqu'en niveau 1
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab6")
            RadioButtonNiveau1DonneeGranulaireTab6.Visible = False
            RadioButtonNiveau1DonneeGranulaireTab6.Checked = False

            ' boutons cachés puisque en niveau 2
            FaireDisparaitreCaseNiveau2CBRGranulaire("Tab6")
            FaireDisparaitreCaseNiveau2MellizoGranulaire("Tab6")

            RadioButtonNiveau2CBRGranulaireTab6.Visible = False
            RadioButtonNiveau2MellizoGranulaireTab6.Visible = False

            ' Unchecking CBR raises its CheckedChanged, but that handler has no Else branch. Only
            ' the Mellizo uncheck on the next line can lead to a parameter refresh.
            RadioButtonNiveau2CBRGranulaireTab6.Checked = False
            RadioButtonNiveau2MellizoGranulaireTab6.Checked = False

        End If

    End Sub
    ''' <summary>
    ''' Level 3 on Tab6: checking shows the button and unchecking hides the level 3 panel.
    ''' </summary>
    Private Sub CheckBoxNiveau3GranulaireTab6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3GranulaireTab6.CheckedChanged
        If CheckBoxNiveau3GranulaireTab6.Checked Then

            FaireApparaitreBoutonNiveau3Granulaire("Tab6")

        Else

            FaireDisparaitreCaseNiveau3Granulaire("Tab6")

        End If

    End Sub
    ''' <summary>
    ''' Lab option on Tab6: the panel swap runs only on check.
    ''' </summary>
    Private Sub RadioButtonNiveau1LabGranulaireTab6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1LabGranulaireTab6.CheckedChanged

        If RadioButtonNiveau1LabGranulaireTab6.Checked Then

            FaireApparaitreCaseNiveau1LabGranulaire("Tab6")
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab6")

        End If

    End Sub

    ''' <summary>
    ''' Level 1 data on Tab6: the panel swap comes first, then parameters from
    ''' Donnee_logicielDataSet6. Leaving the option calls the general refresh for that dataset.
    ''' </summary>
    Private Sub RadioButtonNiveau1DonneeGranulaireTab6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1DonneeGranulaireTab6.CheckedChanged

        If RadioButtonNiveau1DonneeGranulaireTab6.Checked Then

            FaireDisparaitreCaseNiveau2MellizoGranulaire("tab6")
            FaireDisparaitreCaseNiveau2CBRGranulaire("tab6")
            FaireApparaitreCaseNiveau1DonneeGranulaire("Tab6")
            FaireDisparaitreCaseNiveau1LabGranulaire("Tab6")

            DeterminerParametreMateriauGranulaireNiveau1("Tab6", Donnee_logicielDataSet6)

        Else

            MettreAJourParametreMateriauGranulaire("Tab6", Donnee_logicielDataSet6)

        End If

    End Sub


    ''' <summary>
    ''' Mellizo on Tab6 mirrors the other tabs: the panel swap is followed by level 2 parameters,
    ''' and a refresh runs on uncheck, all with Donnee_logicielDataSet6.
    ''' </summary>
    Private Sub RadioButtonNiveau2MellizoGranulaireTab6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2MellizoGranulaireTab6.CheckedChanged

        If RadioButtonNiveau2MellizoGranulaireTab6.Checked Then

            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab6")
            FaireApparaitreCaseNiveau2MellizoGranulaire("Tab6")
            FaireDisparaitreCaseNiveau2CBRGranulaire("Tab6")

            DeterminerParametreMateriauGranulaireNiveau2("Tab6", Donnee_logicielDataSet6)


        Else

            MettreAJourParametreMateriauGranulaire("Tab6", Donnee_logicielDataSet6)

        End If

    End Sub

    ''' <summary>
    ''' CBR on Tab6: panel changes only, with no dataset access.
    ''' </summary>
    Private Sub RadioButtonNiveau2CBRGranulaireTab6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2CBRGranulaireTab6.CheckedChanged

        If RadioButtonNiveau2CBRGranulaireTab6.Checked Then
            FaireapparaitreCaseNiveau2CBRGranulaire("Tab6")
            FaireDisparaitreCaseNiveau2MellizoGranulaire("Tab6")
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab6")

        End If
    End Sub

    ''' <summary>
    ''' Material change on Tab6 refreshes the parameters from Donnee_logicielDataSet6.
    ''' </summary>
    Private Sub ComboBoxGranulaireTab6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxGranulaireTab6.SelectedIndexChanged

        MettreAJourParametreMateriauGranulaire("Tab6", Donnee_logicielDataSet6)

    End Sub

    ''' <summary>
    ''' Level 1 selection change on Tab6 drives the selection-based level 1 computation.
    ''' </summary>
    Private Sub ComboBoxNiveau1GranulaireTab6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1GranulaireTab6.SelectedIndexChanged

        DeterminerParametreMateriauGranulaireNiveau1Selectionne("Tab6", Donnee_logicielDataSet6)

    End Sub

    ''' <summary>
    ''' Level 2 selection change on Tab6 drives the selection-based level 2 computation.
    ''' </summary>
    Private Sub ComboBoxNiveau2GranulaireDonneeTab6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau2GranulaireDonneeTab6.SelectedIndexChanged

        DeterminerParametreMateriauGranulaireNiveau2Selectionne("Tab6", Donnee_logicielDataSet6)

    End Sub

    ''' <summary>
    ''' Tab6 lab constants K1 to K3 are checked one box at a time, each passing itself.
    ''' </summary>
    Private Sub TextBoxNiveau1GranulaireK1LabTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK1LabTab6.TextChanged

        VerifierSiNumeriqueTab("Tab6", TextBoxNiveau1GranulaireK1LabTab6)

    End Sub

    Private Sub TextBoxNiveau1GranulaireK2LabTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK2LabTab6.TextChanged

        VerifierSiNumeriqueTab("Tab6", TextBoxNiveau1GranulaireK2LabTab6)

    End Sub

    Private Sub TextBoxNiveau1GranulaireK3LabTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK3LabTab6.TextChanged

        VerifierSiNumeriqueTab("Tab6", TextBoxNiveau1GranulaireK3LabTab6)

    End Sub

    ''' <summary>
    ''' The Tab6 level 2 inputs follow, each validated with the key "Tab6".
    ''' </summary>
    Private Sub TextBoxNiveau2GranulaireFineTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireFineTab6.TextChanged

        VerifierSiNumeriqueTab("Tab6", TextBoxNiveau2GranulaireFineTab6)

    End Sub

    Private Sub TextBoxNiveau2GranulaireCuTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireCuTab6.TextChanged

        VerifierSiNumeriqueTab("Tab6", TextBoxNiveau2GranulaireCuTab6)

    End Sub

    Private Sub TextBoxNiveau2GranulaireWoptTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireWoptTab6.TextChanged

        VerifierSiNumeriqueTab("Tab6", TextBoxNiveau2GranulaireWoptTab6)

    End Sub

    Private Sub TextBoxNiveau2GranulaireSatTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireSatTab6.TextChanged

        VerifierSiNumeriqueTab("Tab6", TextBoxNiveau2GranulaireSatTab6)

    End Sub

    Private Sub TextBoxNiveau2GranulaireWTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireWTab6.TextChanged

        VerifierSiNumeriqueTab("Tab6", TextBoxNiveau2GranulaireWTab6)

    End Sub

    Private Sub TextBoxNiveau2GranulaireDensiteTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireDensiteTab6.TextChanged

        VerifierSiNumeriqueTab("Tab6", TextBoxNiveau2GranulaireDensiteTab6)

    End Sub

    Private Sub TextBoxNiveau2GranulaireDensiteGrainTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireDensiteGrainTab6.TextChanged

        VerifierSiNumeriqueTab("Tab6", TextBoxNiveau2GranulaireDensiteGrainTab6)

    End Sub

    Private Sub TextBoxNiveau2GranulaireDensiteSecheTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireDensiteSecheTab6.TextChanged

        VerifierSiNumeriqueTab("Tab6", TextBoxNiveau2GranulaireDensiteSecheTab6)

    End Sub

    ''' <summary>
    ''' The CBR value box on Tab6 is validated like the other level 2 inputs. The CBR radio handler
    ''' itself never reads it.
    ''' </summary>
    Private Sub TextBoxNiveau2GranulaireCBRTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireCBRTab6.TextChanged

        VerifierSiNumeriqueTab("Tab6", TextBoxNiveau2GranulaireCBRTab6)

    End Sub

    Private Sub TextBoxNiveau2GranulaireAbsTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireAbsTab6.TextChanged

        VerifierSiNumeriqueTab("Tab6", TextBoxNiveau2GranulaireAbsTab6)

    End Sub

    ''' <summary>
    ''' Tab7 level 1 check box: the same show-buttons and hide-lab-panel behaviour as the other
    ''' tabs.
    ''' </summary>
    Private Sub CheckBoxNiveau1GranulaireTab7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1GranulaireTab7.CheckedChanged
        If CheckBoxNiveau1GranulaireTab7.Checked Then
            FaireApparaitreBoutonNiveau1Granulaire("Tab7")
        Else
            FaireDisparaitreCaseNiveau1LabGranulaire("Tab7")
        End If
    End Sub

    ''' <summary>
    ''' Unchecking level 2 on Tab7 hides and clears the level 1 data and level 2 buttons. A checked
    ''' level 1 data button lands in its handler's refresh branch against Donnee_logicielDataSet7.
    ''' </summary>
    Private Sub CheckBoxNiveau2GranulaireTab7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2GranulaireTab7.CheckedChanged
        If CheckBoxNiveau2GranulaireTab7.Checked Then
            FaireApparaitreBoutonNiveau2Granulaire("Tab7")
        Else

            ' boutons cachés puisqu'en niveau 1
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab7")
            RadioButtonNiveau1DonneeGranulaireTab7.Visible = False
            RadioButtonNiveau1DonneeGranulaireTab7.Checked = False

            ' boutons cachés puisque en niveau 2
            FaireDisparaitreCaseNiveau2CBRGranulaire("Tab7")
            FaireDisparaitreCaseNiveau2MellizoGranulaire("Tab7")

            RadioButtonNiveau2CBRGranulaireTab7.Visible = False
            RadioButtonNiveau2MellizoGranulaireTab7.Visible = False

            RadioButtonNiveau2CBRGranulaireTab7.Checked = False
            RadioButtonNiveau2MellizoGranulaireTab7.Checked = False

        End If

    End Sub
    ''' <summary>
    ''' Level 3 on Tab7: the button appears on check, and the level 3 panel is hidden on uncheck.
    ''' </summary>
    Private Sub CheckBoxNiveau3GranulaireTab7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3GranulaireTab7.CheckedChanged
        If CheckBoxNiveau3GranulaireTab7.Checked Then

            FaireApparaitreBoutonNiveau3Granulaire("Tab7")

        Else

            FaireDisparaitreCaseNiveau3Granulaire("Tab7")

        End If

    End Sub
    ''' <summary>
    ''' Lab option on Tab7: shows the lab panel and hides the data panel, with no action on uncheck.
    ''' </summary>
    Private Sub RadioButtonNiveau1LabGranulaireTab7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1LabGranulaireTab7.CheckedChanged

        If RadioButtonNiveau1LabGranulaireTab7.Checked Then

            FaireApparaitreCaseNiveau1LabGranulaire("Tab7")
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab7")

        End If

    End Sub

    ''' <summary>
    ''' Level 1 data on Tab7: hides the level 2 and lab panels, shows the data panel, and then
    ''' determines parameters from Donnee_logicielDataSet7.
    ''' </summary>
    Private Sub RadioButtonNiveau1DonneeGranulaireTab7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1DonneeGranulaireTab7.CheckedChanged

        If RadioButtonNiveau1DonneeGranulaireTab7.Checked Then

            FaireDisparaitreCaseNiveau2MellizoGranulaire("tab7")
            FaireDisparaitreCaseNiveau2CBRGranulaire("tab7")
            FaireApparaitreCaseNiveau1DonneeGranulaire("Tab7")
            FaireDisparaitreCaseNiveau1LabGranulaire("Tab7")

            ' Comes after the visibility changes so the Tab7 data panel is the active level 1
            ' panel when parameters are derived.
            DeterminerParametreMateriauGranulaireNiveau1("Tab7", Donnee_logicielDataSet7)

        Else

            ' Reached when the Tab7 data option loses its check, either by user choice or by the
            ' level 2 check box clearing it, and refreshes parameters from
            ' Donnee_logicielDataSet7.
            MettreAJourParametreMateriauGranulaire("Tab7", Donnee_logicielDataSet7)

        End If

    End Sub

End Class
