' Routes events from the granular-material controls of several layer tabs into shared helpers,
' with one block of handlers per tab, each block built the same way. Level check boxes call the
' FaireApparaitreBouton… or FaireDisparaitreCase… helpers. Radio buttons choose one input mode per
' level, switching panels through the FaireApparaitre/FaireDisparaitre helpers. The Donnee and
' Mellizo modes load parameters from the tab's dataset when checked and refresh them through
' MettreAJourParametreMateriauGranulaire when unchecked. Combo boxes trigger the same lookups and
' refreshes on any index change, and text boxes are passed to VerifierSiNumeriqueTab on every text
' change. All state lives in the controls' Checked and Visible flags and in the per-tab datasets;
' the Handles clauses require the named controls to be WithEvents fields of this form.
Partial Friend Class frmStructure
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Handlers for the granular-material controls, repeated once per layer tab. Each one passes
    ''' its tab name and the matching BD_renriLioDataSetN to shared helpers. When copying a handler,
    ''' change the control names, the tab string and the dataset number together, or the call acts
    ''' on another tab.
    ''' </summary>
    Private Sub RadioButtonNiveau1LabGranulaireTab3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1LabGranulaireTab3.CheckedChanged

        ' CheckedChanged fires both when this button gains its check and when it loses it, so the
        ' test limits the panel swap to the gaining case; losing the Lab check runs nothing here.
        If RadioButtonNiveau1LabGranulaireTab3.Checked Then
            ' Lab is shown before Donnee is hidden, and both calls use the same "Tab3" key, so
            ' they act on controls of one tab only.
            FaireApparaitreCaseNiveau1LabGranulaire("Tab3")
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab3")
        End If

    End Sub

    ''' <summary>
    ''' Unlike the Lab handler, this one has an Else branch, so it also runs when Donnee loses its
    ''' check, whether the user picks a sibling button or code sets Checked to False.
    ''' </summary>
    Private Sub RadioButtonNiveau1DonneeGranulaireTab3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1DonneeGranulaireTab3.CheckedChanged

        ' Donnee, Mellizo and CBR behave as one set of exclusive modes: each one's checked branch
        ' hides the other two panels.
        If RadioButtonNiveau1DonneeGranulaireTab3.Checked Then
            FaireDisparaitreCaseNiveau2MellizoGranulaire("tab3")
            FaireDisparaitreCaseNiveau2CBRGranulaire("tab3")
            FaireApparaitreCaseNiveau1DonneeGranulaire("Tab3")
            ' Hiding the Lab panel mirrors the Lab handler, which hides Donnee, so whichever of
            ' the two was chosen last keeps its panel.
            FaireDisparaitreCaseNiveau1LabGranulaire("Tab3")
            ' This reads from BD_renriLioDataSet3 only, so the tab string and the dataset must
            ' name the same tab.
            DeterminerParametreMateriauGranulaireNiveau1("Tab3", BD_renriLioDataSet3)
        Else
            ' Reached on uncheck; the fields are refreshed through the same routine the material
            ' combo box triggers, using the same tab's dataset.
            MettreAJourParametreMateriauGranulaire("Tab3", BD_renriLioDataSet3)
        End If

    End Sub

    ''' <summary>
    ''' Follows the Donnee pattern but loads through the level-2 routine. Its Else branch likewise
    ''' fires when the button loses its check.
    ''' </summary>
    Private Sub RadioButtonNiveau2MellizoGranulaireTab3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2MellizoGranulaireTab3.CheckedChanged

        ' Only the checking case switches panels; on uncheck the panels stay as they are and only
        ' the refresh in the Else branch runs.
        If RadioButtonNiveau2MellizoGranulaireTab3.Checked Then
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab3")
            FaireApparaitreCaseNiveau2MellizoGranulaire("Tab3")
            FaireDisparaitreCaseNiveau2CBRGranulaire("Tab3")
            ' Runs after the panels are switched, so the Mellizo panel is already requested
            ' visible and CBR hidden when parameters are loaded from BD_renriLioDataSet3.
            DeterminerParametreMateriauGranulaireNiveau2("Tab3", BD_renriLioDataSet3)
        Else
            ' Example: if Donnee and Mellizo share a container and Mellizo is checked, clicking
            ' Donnee unchecks Mellizo, which lands here, while Donnee's own handler loads through
            ' DeterminerParametreMateriauGranulaireNiveau1. Both events use BD_renriLioDataSet3.
            MettreAJourParametreMateriauGranulaire("Tab3", BD_renriLioDataSet3)
        End If

    End Sub

    ''' <summary>
    ''' CBR only switches panels and loads nothing from the dataset. With no Else branch, losing its
    ''' check triggers no refresh.
    ''' </summary>
    Private Sub RadioButtonNiveau2CBRGranulaireTab3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2CBRGranulaireTab3.CheckedChanged

        If RadioButtonNiveau2CBRGranulaireTab3.Checked Then
            ' The lowercase "apparaitre" still binds to FaireApparaitreCaseNiveau2CBRGranulaire,
            ' because Visual Basic identifiers are case-insensitive.
            FaireapparaitreCaseNiveau2CBRGranulaire("Tab3")
            FaireDisparaitreCaseNiveau2MellizoGranulaire("Tab3")
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab3")
        End If

    End Sub

    ''' <summary>
    ''' SelectedIndexChanged also fires when code sets SelectedIndex, including -1 when the list is
    ''' cleared or rebound, so MettreAJourParametreMateriauGranulaire can be reached with no item
    ''' selected.
    ''' </summary>
    Private Sub ComboBoxGranulaireTab3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxGranulaireTab3.SelectedIndexChanged
        MettreAJourParametreMateriauGranulaire("Tab3", BD_renriLioDataSet3)
    End Sub

    ''' <summary>
    ''' Picking a level-1 entry looks up that entry in BD_renriLioDataSet3. This fires whichever
    ''' mode button is checked, not only when Donnee is active.
    ''' </summary>
    Private Sub ComboBoxNiveau1GranulaireTab3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1GranulaireTab3.SelectedIndexChanged
        DeterminerParametreMateriauGranulaireNiveau1Selectionne("Tab3", BD_renriLioDataSet3)
    End Sub

    ''' <summary>
    ''' Mirrors the level-1 list: any index change on the level-2 list calls the level-2 lookup
    ''' against the same dataset, regardless of which mode is showing.
    ''' </summary>
    Private Sub ComboBoxNiveau2GranulaireDonneeTab3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau2GranulaireDonneeTab3.SelectedIndexChanged
        DeterminerParametreMateriauGranulaireNiveau2Selectionne("Tab3", BD_renriLioDataSet3)
    End Sub

    ''' <summary>
    ''' TextChanged fires on user edits and on every assignment to Text from code, so values written
    ''' into these boxes by the parameter routines are validated too. The box is passed by name
    ''' rather than through sender, so each copied handler must name its own control.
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
    ''' The level-2 boxes use the same validator and the same "Tab3" key as the level-1 boxes; only
    ''' the control passed differs.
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
    ''' <summary>
    ''' The CBR value box is validated even while the CBR panel is hidden, because TextChanged does
    ''' not depend on Visible.
    ''' </summary>
    Private Sub TextBoxNiveau2GranulaireCBRTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireCBRTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau2GranulaireCBRTab3)
    End Sub
    Private Sub TextBoxNiveau2GranulaireAbsTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireAbsTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau2GranulaireAbsTab3)
    End Sub

    ''' <summary>
    ''' Starts the Tab4 block, which adds level check boxes. Checking the level-1 box calls
    ''' FaireApparaitreBoutonNiveau1Granulaire. Clearing it calls only
    ''' FaireDisparaitreCaseNiveau1LabGranulaire and sets no radio button here, unlike the level-2
    ''' box below.
    ''' </summary>
    Private Sub CheckBoxNiveau1GranulaireTab4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1GranulaireTab4.CheckedChanged

        ' Comparing with True tests the same thing as testing Checked alone. Checked is also True
        ' when CheckState is Indeterminate, so an indeterminate box takes this branch.
        If CheckBoxNiveau1GranulaireTab4.Checked = True Then
            FaireApparaitreBoutonNiveau1Granulaire("Tab4")
        Else
            FaireDisparaitreCaseNiveau1LabGranulaire("Tab4")
        End If

    End Sub

    ''' <summary>
    ''' Clearing the level-2 box undoes all three level-2 modes in one pass: it hides each panel,
    ''' then hides and unchecks each radio button directly.
    ''' </summary>
    Private Sub CheckBoxNiveau2GranulaireTab4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2GranulaireTab4.CheckedChanged

        If CheckBoxNiveau2GranulaireTab4.Checked = True Then
            FaireApparaitreBoutonNiveau2Granulaire("Tab4")
        Else
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab4")
            ' Visible is set to False before Checked, so if Donnee was checked, the button is
            ' already hidden when unchecking it raises CheckedChanged and runs that handler's Else
            ' branch with BD_renriLioDataSet4.
            RadioButtonNiveau1DonneeGranulaireTab4.Visible = False
            RadioButtonNiveau1DonneeGranulaireTab4.Checked = False
            ' The CBR and Mellizo panels are hidden before their buttons, in the same
            ' panel-then-button order used for Donnee above.
            FaireDisparaitreCaseNiveau2CBRGranulaire("Tab4")
            FaireDisparaitreCaseNiveau2MellizoGranulaire("Tab4")
            RadioButtonNiveau2CBRGranulaireTab4.Visible = False
            RadioButtonNiveau2MellizoGranulaireTab4.Visible = False
            ' Unchecking raises CheckedChanged only on a button that was checked. Example: with
            ' Mellizo checked, clearing the box gives one refresh from BD_renriLioDataSet4; with
            ' CBR checked, none, since the CBR handler has no Else.
            RadioButtonNiveau2CBRGranulaireTab4.Checked = False
            RadioButtonNiveau2MellizoGranulaireTab4.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Level 3 uses a single show helper and a single hide helper; neither branch touches a radio
    ''' button.
    ''' </summary>
    Private Sub CheckBoxNiveau3GranulaireTab4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3GranulaireTab4.CheckedChanged

        ' Like the level-1 and level-2 boxes, the decision rests only on Checked, so setting
        ' Checked from code runs the same branch as a click.
        If CheckBoxNiveau3GranulaireTab4.Checked = True Then
            FaireApparaitreBoutonNiveau3Granulaire("Tab4")
        Else
            FaireDisparaitreCaseNiveau3Granulaire("Tab4")
        End If

    End Sub

    ''' <summary>
    ''' Same shape as the Tab3 Lab handler. The checked test matters because this handler also runs
    ''' when the button loses its check to a sibling.
    ''' </summary>
    Private Sub RadioButtonNiveau1LabGranulaireTab4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1LabGranulaireTab4.CheckedChanged

        If RadioButtonNiveau1LabGranulaireTab4.Checked Then
            FaireApparaitreCaseNiveau1LabGranulaire("Tab4")
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab4")
        End If

    End Sub

    ''' <summary>
    ''' Same two-branch shape as the Tab3 Donnee handler. BD_renriLioDataSet4 must stay paired with
    ''' "Tab4".
    ''' </summary>
    Private Sub RadioButtonNiveau1DonneeGranulaireTab4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1DonneeGranulaireTab4.CheckedChanged

        ' In this block, the Donnee handler refreshes from BD_renriLioDataSet4 whenever the
        ' level-2 box is cleared while Donnee is checked, because that clearing sets Checked to
        ' False.
        If RadioButtonNiveau1DonneeGranulaireTab4.Checked Then
            FaireDisparaitreCaseNiveau2MellizoGranulaire("tab4")
            FaireDisparaitreCaseNiveau2CBRGranulaire("tab4")
            ' The Donnee panel is requested visible even when called from the checked branch after
            ' the level-2 box re-showed the buttons; the panel helpers keep no state in this
            ' handler.
            FaireApparaitreCaseNiveau1DonneeGranulaire("Tab4")
            FaireDisparaitreCaseNiveau1LabGranulaire("Tab4")
            ' Loads after the panel changes. The level-1 combo box of this tab later repeats
            ' lookups against the same BD_renriLioDataSet4 on each selection.
            DeterminerParametreMateriauGranulaireNiveau1("Tab4", BD_renriLioDataSet4)
        Else
            ' Runs for every loss of the check, including the one caused by
            ' CheckBoxNiveau2GranulaireTab4 being cleared.
            MettreAJourParametreMateriauGranulaire("Tab4", BD_renriLioDataSet4)
        End If

    End Sub

    ''' <summary>
    ''' Mellizo for Tab4: the level-2 lookup runs when the button is checked, and a refresh runs
    ''' when it loses its check. Both use BD_renriLioDataSet4.
    ''' </summary>
    Private Sub RadioButtonNiveau2MellizoGranulaireTab4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2MellizoGranulaireTab4.CheckedChanged

        If RadioButtonNiveau2MellizoGranulaireTab4.Checked Then
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab4")
            FaireApparaitreCaseNiveau2MellizoGranulaire("Tab4")
            FaireDisparaitreCaseNiveau2CBRGranulaire("Tab4")
            ' Example: checking Mellizo right after Donnee runs this lookup, and also runs the
            ' Donnee Else refresh when the two buttons share a group, so two dataset reads happen
            ' for one click.
            DeterminerParametreMateriauGranulaireNiveau2("Tab4", BD_renriLioDataSet4)
        Else
            MettreAJourParametreMateriauGranulaire("Tab4", BD_renriLioDataSet4)
        End If

    End Sub

    ''' <summary>
    ''' Switches panels only; the dataset is neither read nor refreshed by this handler, whether the
    ''' button gains or loses its check.
    ''' </summary>
    Private Sub RadioButtonNiveau2CBRGranulaireTab4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2CBRGranulaireTab4.CheckedChanged

        If RadioButtonNiveau2CBRGranulaireTab4.Checked Then
            ' Same case-insensitive binding as in the Tab3 block; the lowercase spelling reaches
            ' the same helper.
            FaireapparaitreCaseNiveau2CBRGranulaire("Tab4")
            FaireDisparaitreCaseNiveau2MellizoGranulaire("Tab4")
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab4")
        End If

    End Sub

    ''' <summary>
    ''' Changing the material selection refreshes from BD_renriLioDataSet4 whatever mode is checked.
    ''' Code that rebinds the list raises it as well.
    ''' </summary>
    Private Sub ComboBoxGranulaireTab4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxGranulaireTab4.SelectedIndexChanged
        MettreAJourParametreMateriauGranulaire("Tab4", BD_renriLioDataSet4)
    End Sub

    ''' <summary>
    ''' A level-1 entry change reads from the Tab4 dataset even if the Donnee panel is hidden.
    ''' </summary>
    Private Sub ComboBoxNiveau1GranulaireTab4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1GranulaireTab4.SelectedIndexChanged
        DeterminerParametreMateriauGranulaireNiveau1Selectionne("Tab4", BD_renriLioDataSet4)
    End Sub

    ''' <summary>
    ''' Level-2 entry changes go to the level-2 lookup, keyed by "Tab4".
    ''' </summary>
    Private Sub ComboBoxNiveau2GranulaireDonneeTab4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau2GranulaireDonneeTab4.SelectedIndexChanged
        DeterminerParametreMateriauGranulaireNiveau2Selectionne("Tab4", BD_renriLioDataSet4)
    End Sub

    ''' <summary>
    ''' Each Tab4 box passes itself and "Tab4" to the shared validator. Text written by the loaders
    ''' above also passes through here.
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
    ''' Level-2 numeric boxes follow; each handler names its own box, and the Handles clause and the
    ''' argument must refer to the same control.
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
    ''' <summary>
    ''' The CBR box is checked on every change, even when the CBR mode is not the one selected.
    ''' </summary>
    Private Sub TextBoxNiveau2GranulaireCBRTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireCBRTab4.TextChanged
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau2GranulaireCBRTab4)
    End Sub
    Private Sub TextBoxNiveau2GranulaireAbsTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireAbsTab4.TextChanged
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau2GranulaireAbsTab4)
    End Sub

    ''' <summary>
    ''' Tab5 block: the same wiring as Tab4, with the "Tab5" key throughout and BD_renriLioDataSet5
    ''' wherever a dataset is passed.
    ''' </summary>
    Private Sub CheckBoxNiveau1GranulaireTab5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1GranulaireTab5.CheckedChanged

        If CheckBoxNiveau1GranulaireTab5.Checked = True Then
            FaireApparaitreBoutonNiveau1Granulaire("Tab5")
        Else
            ' Clearing the level-1 box hides the Lab panel only;
            ' RadioButtonNiveau1LabGranulaireTab5 keeps its Checked value, as in the other tabs.
            FaireDisparaitreCaseNiveau1LabGranulaire("Tab5")
        End If

    End Sub

    ''' <summary>
    ''' Same as Tab4. Clearing a checked Donnee or Mellizo button here triggers that button's
    ''' refresh against BD_renriLioDataSet5.
    ''' </summary>
    Private Sub CheckBoxNiveau2GranulaireTab5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2GranulaireTab5.CheckedChanged

        ' Checking the box calls the level-2 button helper, which is the only path in this block
        ' back to the hidden radio buttons.
        If CheckBoxNiveau2GranulaireTab5.Checked = True Then
            FaireApparaitreBoutonNiveau2Granulaire("Tab5")
        Else
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab5")
            ' Hiding before unchecking keeps the order used in the Tab4 handler. The Donnee Else
            ' branch then runs with the button already hidden.
            RadioButtonNiveau1DonneeGranulaireTab5.Visible = False
            RadioButtonNiveau1DonneeGranulaireTab5.Checked = False
            FaireDisparaitreCaseNiveau2CBRGranulaire("Tab5")
            FaireDisparaitreCaseNiveau2MellizoGranulaire("Tab5")
            ' The CBR and Mellizo buttons are both hidden before either is unchecked, so the
            ' Mellizo refresh runs with all three buttons hidden.
            RadioButtonNiveau2CBRGranulaireTab5.Visible = False
            RadioButtonNiveau2MellizoGranulaireTab5.Visible = False
            RadioButtonNiveau2CBRGranulaireTab5.Checked = False
            RadioButtonNiveau2MellizoGranulaireTab5.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Level 3 has one show helper and one hide helper for "Tab5"; no dataset is involved.
    ''' </summary>
    Private Sub CheckBoxNiveau3GranulaireTab5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3GranulaireTab5.CheckedChanged

        If CheckBoxNiveau3GranulaireTab5.Checked = True Then
            FaireApparaitreBoutonNiveau3Granulaire("Tab5")
        Else
            FaireDisparaitreCaseNiveau3Granulaire("Tab5")
        End If

    End Sub

    ''' <summary>
    ''' The Lab button only swaps panels; nothing is read from BD_renriLioDataSet5 in either case.
    ''' </summary>
    Private Sub RadioButtonNiveau1LabGranulaireTab5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1LabGranulaireTab5.CheckedChanged

        If RadioButtonNiveau1LabGranulaireTab5.Checked Then
            FaireApparaitreCaseNiveau1LabGranulaire("Tab5")
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab5")
        End If

    End Sub

    ''' <summary>
    ''' Same two-branch shape as the other tabs. "Tab5" stays paired with BD_renriLioDataSet5.
    ''' </summary>
    Private Sub RadioButtonNiveau1DonneeGranulaireTab5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1DonneeGranulaireTab5.CheckedChanged

        ' When Donnee gains its check, the four calls below run before the dataset lookup, in the
        ' same order as in every tab shown.
        If RadioButtonNiveau1DonneeGranulaireTab5.Checked Then
            FaireDisparaitreCaseNiveau2MellizoGranulaire("tab5")
            FaireDisparaitreCaseNiveau2CBRGranulaire("tab5")
            FaireApparaitreCaseNiveau1DonneeGranulaire("Tab5")
            FaireDisparaitreCaseNiveau1LabGranulaire("Tab5")
            ' Reads level-1 parameters for Tab5 from BD_renriLioDataSet5 after the panels are set.
            DeterminerParametreMateriauGranulaireNiveau1("Tab5", BD_renriLioDataSet5)
        Else
            ' Reached when Donnee loses its check, for example when the level-2 box is cleared or
            ' a sibling mode is picked.
            MettreAJourParametreMateriauGranulaire("Tab5", BD_renriLioDataSet5)
        End If

    End Sub

    ''' <summary>
    ''' Same as the Tab3 Mellizo handler, against BD_renriLioDataSet5.
    ''' </summary>
    Private Sub RadioButtonNiveau2MellizoGranulaireTab5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2MellizoGranulaireTab5.CheckedChanged

        ' Hides the Donnee panel first, then shows Mellizo and hides CBR, so the Mellizo panel is
        ' the only level-2 panel requested visible.
        If RadioButtonNiveau2MellizoGranulaireTab5.Checked Then
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab5")
            FaireApparaitreCaseNiveau2MellizoGranulaire("Tab5")
            FaireDisparaitreCaseNiveau2CBRGranulaire("Tab5")
            DeterminerParametreMateriauGranulaireNiveau2("Tab5", BD_renriLioDataSet5)
        Else
            ' Example: clearing CheckBoxNiveau2GranulaireTab5 while Mellizo is checked sets
            ' Checked to False, which lands here once.
            MettreAJourParametreMateriauGranulaire("Tab5", BD_renriLioDataSet5)
        End If

    End Sub

    ''' <summary>
    ''' Like the other CBR handlers, this one has no uncheck branch and no dataset call.
    ''' </summary>
    Private Sub RadioButtonNiveau2CBRGranulaireTab5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2CBRGranulaireTab5.CheckedChanged

        If RadioButtonNiveau2CBRGranulaireTab5.Checked Then
            FaireapparaitreCaseNiveau2CBRGranulaire("Tab5")
            FaireDisparaitreCaseNiveau2MellizoGranulaire("Tab5")
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab5")
        End If

    End Sub

    ''' <summary>
    ''' Any index change, including one set by code, refreshes Tab5 parameters from its dataset.
    ''' </summary>
    Private Sub ComboBoxGranulaireTab5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxGranulaireTab5.SelectedIndexChanged
        MettreAJourParametreMateriauGranulaire("Tab5", BD_renriLioDataSet5)
    End Sub

    ''' <summary>
    ''' Level-1 list changes for Tab5 go to the level-1 lookup with BD_renriLioDataSet5.
    ''' </summary>
    Private Sub ComboBoxNiveau1GranulaireTab5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1GranulaireTab5.SelectedIndexChanged
        DeterminerParametreMateriauGranulaireNiveau1Selectionne("Tab5", BD_renriLioDataSet5)
    End Sub

    ''' <summary>
    ''' Level-2 list changes for Tab5 go to the level-2 lookup with the same dataset.
    ''' </summary>
    Private Sub ComboBoxNiveau2GranulaireDonneeTab5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau2GranulaireDonneeTab5.SelectedIndexChanged
        DeterminerParametreMateriauGranulaireNiveau2Selectionne("Tab5", BD_renriLioDataSet5)
    End Sub

    ''' <summary>
    ''' The Tab5 numeric boxes start here. Each validation gets "Tab5" and the box itself, and also
    ''' runs when code fills the box.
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
    ''' The level-2 numeric boxes use the same validator as the K boxes above; only the control
    ''' argument changes.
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
    ''' <summary>
    ''' The CBR value box is validated regardless of mode, as in the earlier tabs.
    ''' </summary>
    Private Sub TextBoxNiveau2GranulaireCBRTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireCBRTab5.TextChanged
        VerifierSiNumeriqueTab("Tab5", TextBoxNiveau2GranulaireCBRTab5)
    End Sub
    Private Sub TextBoxNiveau2GranulaireAbsTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireAbsTab5.TextChanged
        VerifierSiNumeriqueTab("Tab5", TextBoxNiveau2GranulaireAbsTab5)
    End Sub

    ''' <summary>
    ''' Tab6 block: identical wiring keyed by "Tab6", with BD_renriLioDataSet6 wherever a dataset is
    ''' passed.
    ''' </summary>
    Private Sub CheckBoxNiveau1GranulaireTab6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1GranulaireTab6.CheckedChanged

        If CheckBoxNiveau1GranulaireTab6.Checked = True Then
            FaireApparaitreBoutonNiveau1Granulaire("Tab6")
        Else
            ' Clearing level 1 only hides the Lab panel for Tab6 and leaves the Lab radio button's
            ' state unchanged.
            FaireDisparaitreCaseNiveau1LabGranulaire("Tab6")
        End If

    End Sub

    ''' <summary>
    ''' Same as Tab4. Clearing a checked Donnee or Mellizo button here triggers that button's
    ''' refresh against BD_renriLioDataSet6.
    ''' </summary>
    Private Sub CheckBoxNiveau2GranulaireTab6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2GranulaireTab6.CheckedChanged

        ' Checking level 2 calls the button helper; clearing it takes the reset path below.
        If CheckBoxNiveau2GranulaireTab6.Checked = True Then
            FaireApparaitreBoutonNiveau2Granulaire("Tab6")
        Else
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab6")
            ' As in Tab4 and Tab5, Visible is cleared before Checked for the Donnee button.
            RadioButtonNiveau1DonneeGranulaireTab6.Visible = False
            RadioButtonNiveau1DonneeGranulaireTab6.Checked = False
            FaireDisparaitreCaseNiveau2CBRGranulaire("Tab6")
            FaireDisparaitreCaseNiveau2MellizoGranulaire("Tab6")
            ' The two remaining level-2 buttons are hidden first and unchecked after, so each
            ' resulting CheckedChanged sees its button already hidden.
            RadioButtonNiveau2CBRGranulaireTab6.Visible = False
            RadioButtonNiveau2MellizoGranulaireTab6.Visible = False
            RadioButtonNiveau2CBRGranulaireTab6.Checked = False
            RadioButtonNiveau2MellizoGranulaireTab6.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Level 3 for Tab6 shows or hides through single helpers, with no dataset work.
    ''' </summary>
    Private Sub CheckBoxNiveau3GranulaireTab6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3GranulaireTab6.CheckedChanged

        If CheckBoxNiveau3GranulaireTab6.Checked = True Then
            FaireApparaitreBoutonNiveau3Granulaire("Tab6")
        Else
            FaireDisparaitreCaseNiveau3Granulaire("Tab6")
        End If

    End Sub

    ''' <summary>
    ''' The Lab button for Tab6 acts only when it gains its check.
    ''' </summary>
    Private Sub RadioButtonNiveau1LabGranulaireTab6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1LabGranulaireTab6.CheckedChanged

        If RadioButtonNiveau1LabGranulaireTab6.Checked Then
            FaireApparaitreCaseNiveau1LabGranulaire("Tab6")
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab6")
        End If

    End Sub

    ''' <summary>
    ''' Same two-branch shape as the other tabs. "Tab6" stays paired with BD_renriLioDataSet6.
    ''' </summary>
    Private Sub RadioButtonNiveau1DonneeGranulaireTab6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1DonneeGranulaireTab6.CheckedChanged

        ' The checked branch switches four panels and then loads; the Else branch only refreshes.
        If RadioButtonNiveau1DonneeGranulaireTab6.Checked Then
            FaireDisparaitreCaseNiveau2MellizoGranulaire("tab6")
            FaireDisparaitreCaseNiveau2CBRGranulaire("tab6")
            FaireApparaitreCaseNiveau1DonneeGranulaire("Tab6")
            FaireDisparaitreCaseNiveau1LabGranulaire("Tab6")
            ' The level-1 lookup for Tab6 uses BD_renriLioDataSet6; the key and the dataset number
            ' must match.
            DeterminerParametreMateriauGranulaireNiveau1("Tab6", BD_renriLioDataSet6)
        Else
            ' This refresh also runs when CheckBoxNiveau2GranulaireTab6 is cleared while Donnee is
            ' checked.
            MettreAJourParametreMateriauGranulaire("Tab6", BD_renriLioDataSet6)
        End If

    End Sub

    ''' <summary>
    ''' Same as the Tab3 Mellizo handler, against BD_renriLioDataSet6.
    ''' </summary>
    Private Sub RadioButtonNiveau2MellizoGranulaireTab6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2MellizoGranulaireTab6.CheckedChanged

        ' The order matches the other Mellizo handlers: Donnee is hidden, Mellizo shown, CBR
        ' hidden, then the level-2 lookup runs.
        If RadioButtonNiveau2MellizoGranulaireTab6.Checked Then
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab6")
            FaireApparaitreCaseNiveau2MellizoGranulaire("Tab6")
            FaireDisparaitreCaseNiveau2CBRGranulaire("Tab6")
            DeterminerParametreMateriauGranulaireNiveau2("Tab6", BD_renriLioDataSet6)
        Else
            ' Runs whenever Mellizo loses its check, by a sibling click or by the level-2 reset.
            MettreAJourParametreMateriauGranulaire("Tab6", BD_renriLioDataSet6)
        End If

    End Sub

    ''' <summary>
    ''' CBR for Tab6 switches panels only; its loss of check does nothing.
    ''' </summary>
    Private Sub RadioButtonNiveau2CBRGranulaireTab6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2CBRGranulaireTab6.CheckedChanged

        If RadioButtonNiveau2CBRGranulaireTab6.Checked Then
            FaireapparaitreCaseNiveau2CBRGranulaire("Tab6")
            FaireDisparaitreCaseNiveau2MellizoGranulaire("Tab6")
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab6")
        End If

    End Sub

    ''' <summary>
    ''' Material changes for Tab6 refresh from BD_renriLioDataSet6, including changes made by code.
    ''' </summary>
    Private Sub ComboBoxGranulaireTab6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxGranulaireTab6.SelectedIndexChanged
        MettreAJourParametreMateriauGranulaire("Tab6", BD_renriLioDataSet6)
    End Sub

    ''' <summary>
    ''' Level-1 selection changes for Tab6 reach the level-1 lookup.
    ''' </summary>
    Private Sub ComboBoxNiveau1GranulaireTab6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1GranulaireTab6.SelectedIndexChanged
        DeterminerParametreMateriauGranulaireNiveau1Selectionne("Tab6", BD_renriLioDataSet6)
    End Sub

    ''' <summary>
    ''' Level-2 selection changes for Tab6 reach the level-2 lookup.
    ''' </summary>
    Private Sub ComboBoxNiveau2GranulaireDonneeTab6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau2GranulaireDonneeTab6.SelectedIndexChanged
        DeterminerParametreMateriauGranulaireNiveau2Selectionne("Tab6", BD_renriLioDataSet6)
    End Sub

    ''' <summary>
    ''' The Tab6 numeric boxes are validated with the "Tab6" key on every text change.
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
    ''' The level-2 boxes for Tab6 follow the same validator pattern.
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
    ''' The CBR box for Tab6 is validated even when the CBR panel is hidden.
    ''' </summary>
    Private Sub TextBoxNiveau2GranulaireCBRTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireCBRTab6.TextChanged
        VerifierSiNumeriqueTab("Tab6", TextBoxNiveau2GranulaireCBRTab6)
    End Sub
    Private Sub TextBoxNiveau2GranulaireAbsTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireAbsTab6.TextChanged
        VerifierSiNumeriqueTab("Tab6", TextBoxNiveau2GranulaireAbsTab6)
    End Sub

    ''' <summary>
    ''' Tab7 block: the same check-box and Lab/Donnee wiring, keyed by "Tab7".
    ''' </summary>
    Private Sub CheckBoxNiveau1GranulaireTab7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1GranulaireTab7.CheckedChanged

        If CheckBoxNiveau1GranulaireTab7.Checked = True Then
            FaireApparaitreBoutonNiveau1Granulaire("Tab7")
        Else
            ' Clearing level 1 on Tab7 hides only the Lab panel.
            FaireDisparaitreCaseNiveau1LabGranulaire("Tab7")
        End If

    End Sub

    ''' <summary>
    ''' Same as Tab4. Clearing a checked Donnee button here triggers its refresh against
    ''' BD_renriLioDataSet7.
    ''' </summary>
    Private Sub CheckBoxNiveau2GranulaireTab7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2GranulaireTab7.CheckedChanged

        ' Checking level 2 on Tab7 brings the buttons back through the shared helper; clearing it
        ' runs the reset below.
        If CheckBoxNiveau2GranulaireTab7.Checked = True Then
            FaireApparaitreBoutonNiveau2Granulaire("Tab7")
        Else
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab7")
            ' As in the other tabs, the Donnee button is hidden before it is unchecked.
            RadioButtonNiveau1DonneeGranulaireTab7.Visible = False
            RadioButtonNiveau1DonneeGranulaireTab7.Checked = False
            FaireDisparaitreCaseNiveau2CBRGranulaire("Tab7")
            FaireDisparaitreCaseNiveau2MellizoGranulaire("Tab7")
            ' Both the CBR and Mellizo buttons are hidden before either Checked value is cleared.
            RadioButtonNiveau2CBRGranulaireTab7.Visible = False
            RadioButtonNiveau2MellizoGranulaireTab7.Visible = False
            RadioButtonNiveau2CBRGranulaireTab7.Checked = False
            RadioButtonNiveau2MellizoGranulaireTab7.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Level 3 on Tab7 uses the single show and hide helpers.
    ''' </summary>
    Private Sub CheckBoxNiveau3GranulaireTab7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3GranulaireTab7.CheckedChanged

        If CheckBoxNiveau3GranulaireTab7.Checked = True Then
            FaireApparaitreBoutonNiveau3Granulaire("Tab7")
        Else
            FaireDisparaitreCaseNiveau3Granulaire("Tab7")
        End If

    End Sub

    ''' <summary>
    ''' The Lab button on Tab7 swaps panels only when it gains its check.
    ''' </summary>
    Private Sub RadioButtonNiveau1LabGranulaireTab7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1LabGranulaireTab7.CheckedChanged

        If RadioButtonNiveau1LabGranulaireTab7.Checked Then
            FaireApparaitreCaseNiveau1LabGranulaire("Tab7")
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab7")
        End If

    End Sub

    ''' <summary>
    ''' Same two-branch shape as the other tabs. "Tab7" stays paired with BD_renriLioDataSet7.
    ''' </summary>
    Private Sub RadioButtonNiveau1DonneeGranulaireTab7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1DonneeGranulaireTab7.CheckedChanged

        ' The same two branches as in the other tabs: a lookup on check and a refresh on uncheck,
        ' both against BD_renriLioDataSet7.
        If RadioButtonNiveau1DonneeGranulaireTab7.Checked Then
            FaireDisparaitreCaseNiveau2MellizoGranulaire("tab7")
            FaireDisparaitreCaseNiveau2CBRGranulaire("tab7")
            FaireApparaitreCaseNiveau1DonneeGranulaire("Tab7")
            FaireDisparaitreCaseNiveau1LabGranulaire("Tab7")
            ' Loads after the panel changes, so the Donnee panel is already requested visible.
            DeterminerParametreMateriauGranulaireNiveau1("Tab7", BD_renriLioDataSet7)
        Else
            ' Reached when Donnee loses its check, including through the Tab7 level-2 reset above.
            MettreAJourParametreMateriauGranulaire("Tab7", BD_renriLioDataSet7)
        End If

    End Sub

End Class
