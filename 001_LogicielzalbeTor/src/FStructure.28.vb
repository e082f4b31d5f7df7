' Event handlers of the FStructure form for the granular-material section of tabs 7 to 10 and the
' soil section of tab 1. Each handler passes its tab name string, and the matching numbered
' dataset when parameters are recomputed, to shared routines. Those routines show or hide groups
' of input boxes, derive material parameters or check that an entry is numeric. A check box
' reveals its level's choice buttons. A radio button shows its own input group, hides the
' competing ones and derives parameters, while unchecking a radio or changing a combo selection
' refreshes them. Setting Checked or Text from code raises the same events, so clearing a level's
' check box cascades into the radio handlers below it.
Partial Class FStructure
    Inherits System.Windows.Forms.Form

#Region "Tab7"

    'Ce qui suit traite de la sélection des données pour la granulaire

    'Dans la tab7
    Private Sub RadioButtonNiveau2MellizoGranulaireTab7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2MellizoGranulaireTab7.CheckedChanged
        ' CheckedChanged fires both when this button gains the check and when it loses it to a
        ' sibling, so the two branches cover check and uncheck. On check, the level-1 data group
        ' and the CBR group are hidden and the Mellizo group is shown. Only then are the level-2
        ' parameters derived from the tab 7 dataset, so the visibility changes are finished before
        ' the derivation runs.
        If (RadioButtonNiveau2MellizoGranulaireTab7.Checked = True) Then
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab7")
            FaireApparaitreCaseNiveau2MellizoGranulaire("Tab7")
            FaireDisparaitreCaseNiveau2CBRGranulaire("Tab7")
            DeterminerParametreMateriauGranulaireNiveau2("Tab7", Donnee_logicielDataSet7)
        Else
            ' Reached when this button loses its check. The general update routine recomputes the
            ' tab 7 parameters from the current state of the tab. When the check moves from
            ' Mellizo to CBR, this is the only recompute, because the CBR handler calls no
            ' parameter routine.
            MettreAJourParametreMateriauGranulaire("Tab7", Donnee_logicielDataSet7)
        End If
    End Sub

    ''' <summary>
    ''' This handler only changes visibility: on check the CBR group appears and the Mellizo and
    ''' level-1 data groups are hidden. It has no Else branch, so losing the check runs nothing
    ''' here. Any recompute after leaving CBR comes from the handler of the button that receives the
    ''' check.
    ''' </summary>
    Private Sub RadioButtonNiveau2CBRGranulaireTab7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2CBRGranulaireTab7.CheckedChanged
        If (RadioButtonNiveau2CBRGranulaireTab7.Checked = True) Then
            FaireapparaitreCaseNiveau2CBRGranulaire("Tab7")
            FaireDisparaitreCaseNiveau2MellizoGranulaire("Tab7")
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab7")
        End If
    End Sub

    ''' <summary>
    ''' SelectedIndexChanged is raised by user picks and also by index changes made from code.
    ''' Either way, the tab 7 parameters are recomputed through the same routine that runs when a
    ''' radio button loses its check.
    ''' </summary>
    Private Sub ComboBoxGranulaireTab7_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxGranulaireTab7.SelectedIndexChanged
        MettreAJourParametreMateriauGranulaire("Tab7", Donnee_logicielDataSet7)
    End Sub

    ''' <summary>
    ''' The level-1 combo hands the selection, with the tab 7 dataset, to the routine that derives
    ''' parameters for a chosen level-1 entry.
    ''' </summary>
    Private Sub ComboBoxNiveau1GranulaireTab7_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1GranulaireTab7.SelectedIndexChanged
        DeterminerParametreMateriauGranulaireNiveau1Selectionne("Tab7", Donnee_logicielDataSet7)
    End Sub

    ''' <summary>
    ''' This is the level-2 counterpart of the combo above. The choice in the level-2 data list goes
    ''' to the level-2 selection routine along with dataset 7.
    ''' </summary>
    Private Sub ComboBoxNiveau2GranulaireDonneeTab7_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau2GranulaireDonneeTab7.SelectedIndexChanged
        DeterminerParametreMateriauGranulaireNiveau2Selectionne("Tab7", Donnee_logicielDataSet7)
    End Sub

    'Verification si l'entree est numerique
    Private Sub TextBoxNiveau1GranulaireK1LabTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK1LabTab7.TextChanged
        ' TextChanged fires on every keystroke and whenever code assigns Text, so partial entries
        ' and values written by other routines all go through the same numeric check. The tab name
        ' and the box itself are passed, which lets one shared check serve every box on every tab.
        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau1GranulaireK1LabTab7)
    End Sub

    Private Sub TextBoxNiveau1GranulaireK2LabTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK2LabTab7.TextChanged
        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau1GranulaireK2LabTab7)
    End Sub

    Private Sub TextBoxNiveau1GranulaireK3LabTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK3LabTab7.TextChanged
        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau1GranulaireK3LabTab7)
    End Sub

    ''' <summary>
    ''' The level-2 boxes, from fines through absorption, are each wired by their own Handles
    ''' clause. A new input box on this tab gets checked only if it has a handler of its own like
    ''' these.
    ''' </summary>
    Private Sub TextBoxNiveau2GranulaireFineTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireFineTab7.TextChanged
        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau2GranulaireFineTab7)
    End Sub

    Private Sub TextBoxNiveau2GranulaireCuTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireCuTab7.TextChanged
        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau2GranulaireCuTab7)
    End Sub

    Private Sub TextBoxNiveau2GranulaireWoptTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireWoptTab7.TextChanged
        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau2GranulaireWoptTab7)
    End Sub

    Private Sub TextBoxNiveau2GranulaireSatTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireSatTab7.TextChanged
        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau2GranulaireSatTab7)
    End Sub

    Private Sub TextBoxNiveau2GranulaireWTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireWTab7.TextChanged
        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau2GranulaireWTab7)
    End Sub

    Private Sub TextBoxNiveau2GranulaireDensiteTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireDensiteTab7.TextChanged
        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau2GranulaireDensiteTab7)
    End Sub

    Private Sub TextBoxNiveau2GranulaireDensiteGrainTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireDensiteGrainTab7.TextChanged
        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau2GranulaireDensiteGrainTab7)
    End Sub

    Private Sub TextBoxNiveau2GranulaireDensiteSecheTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireDensiteSecheTab7.TextChanged
        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau2GranulaireDensiteSecheTab7)
    End Sub

    Private Sub TextBoxNiveau2GranulaireCBRTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireCBRTab7.TextChanged
        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau2GranulaireCBRTab7)
    End Sub

    Private Sub TextBoxNiveau2GranulaireAbsTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireAbsTab7.TextChanged
        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau2GranulaireAbsTab7)
    End Sub

#End Region

#Region "Tab8"
    'Ce qui suit traite de la sélection des données pour la granulaire

    Private Sub CheckBoxNiveau1GranulaireTab8_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1GranulaireTab8.CheckedChanged
        ' Checking level 1 only reveals the level-1 choice buttons, and no input group appears
        ' until one of them is picked. Clearing it hides only the lab input group. The radio
        ' buttons themselves are not unchecked or hidden here.
        If (CheckBoxNiveau1GranulaireTab8.Checked = True) Then
            FaireApparaitreBoutonNiveau1Granulaire("Tab8")
        Else
            FaireDisparaitreCaseNiveau1LabGranulaire("Tab8")
        End If
    End Sub

    ''' <summary>
    ''' Clearing level 2 undoes every group its choices may have shown: the level-1 data group with
    ''' its radio button, plus the CBR and Mellizo groups and their radio buttons. On this side the
    ''' level-1 data choice is cleared by the level-2 box, not the level-1 box.
    ''' </summary>
    Private Sub CheckBoxNiveau2GranulaireTab8_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2GranulaireTab8.CheckedChanged
        If (CheckBoxNiveau2GranulaireTab8.Checked = True) Then
            FaireApparaitreBoutonNiveau2Granulaire("Tab8")
        Else
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab8")
            ' The button is hidden first, then unchecked. If it was checked, setting Checked to
            ' False from code raises its CheckedChanged, and the Else branch recomputes the tab 8
            ' parameters. If it was already unchecked, no event fires and nothing is recomputed.
            RadioButtonNiveau1DonneeGranulaireTab8.Visible = False
            RadioButtonNiveau1DonneeGranulaireTab8.Checked = False
            FaireDisparaitreCaseNiveau2CBRGranulaire("Tab8")
            FaireDisparaitreCaseNiveau2MellizoGranulaire("Tab8")
            RadioButtonNiveau2CBRGranulaireTab8.Visible = False
            RadioButtonNiveau2MellizoGranulaireTab8.Visible = False
            ' This is the same cascade for level 2. A checked Mellizo button being cleared runs
            ' its Else branch and recomputes. Clearing CBR triggers no recompute, because that
            ' handler has no Else branch.
            RadioButtonNiveau2CBRGranulaireTab8.Checked = False
            RadioButtonNiveau2MellizoGranulaireTab8.Checked = False
        End If
    End Sub

    Private Sub CheckBoxNiveau3GranulaireTab8_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3GranulaireTab8.CheckedChanged
        ' Level 3 works like level 1: checking reveals its button and clearing hides its input
        ' group. No granular level-3 parameters are derived in this handler.
        If (CheckBoxNiveau3GranulaireTab8.Checked = True) Then
            FaireApparaitreBoutonNiveau3Granulaire("Tab8")
        Else
            FaireDisparaitreCaseNiveau3Granulaire("Tab8")
        End If
    End Sub

    'Dans la tab8
    Private Sub RadioButtonNiveau1LabGranulaireTab8_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1LabGranulaireTab8.CheckedChanged
        ' The lab choice of level 1 shows the lab input group and hides the data group. It derives
        ' no parameters on check and does nothing on uncheck. In this handler, the K1 to K3 boxes
        ' shown by this choice are not read.
        If (RadioButtonNiveau1LabGranulaireTab8.Checked = True) Then
            FaireApparaitreCaseNiveau1LabGranulaire("Tab8")
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab8")
        End If
    End Sub

    ' Faire apparaitre les donnees et verification selectionne
    Private Sub RadioButtonNiveau1DonneeGranulaireTab8_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1DonneeGranulaireTab8.CheckedChanged
        ' The data choice of level 1 hides the Mellizo, CBR and lab groups and shows the data
        ' group. After that, the level-1 parameters are derived from dataset 8, once the screen
        ' matches the choice.
        If (RadioButtonNiveau1DonneeGranulaireTab8.Checked = True) Then
            FaireDisparaitreCaseNiveau2MellizoGranulaire("tab8")
            FaireDisparaitreCaseNiveau2CBRGranulaire("tab8")
            FaireApparaitreCaseNiveau1DonneeGranulaire("Tab8")
            FaireDisparaitreCaseNiveau1LabGranulaire("Tab8")
            DeterminerParametreMateriauGranulaireNiveau1("Tab8", Donnee_logicielDataSet8)
        Else
            ' This branch also runs when clearing the level-2 check box sets this button's Checked
            ' to False, since that assignment raises the same event.
            MettreAJourParametreMateriauGranulaire("Tab8", Donnee_logicielDataSet8)
        End If
    End Sub

    Private Sub RadioButtonNiveau2MellizoGranulaireTab8_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2MellizoGranulaireTab8.CheckedChanged
        ' This is the Mellizo choice for tab 8. Picking it hides the level-1 data and CBR groups,
        ' shows the Mellizo inputs and derives level-2 parameters from dataset 8.
        If (RadioButtonNiveau2MellizoGranulaireTab8.Checked = True) Then
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab8")
            FaireApparaitreCaseNiveau2MellizoGranulaire("Tab8")
            FaireDisparaitreCaseNiveau2CBRGranulaire("Tab8")
            DeterminerParametreMateriauGranulaireNiveau2("Tab8", Donnee_logicielDataSet8)
        Else
            ' Moving from Mellizo to the level-1 data choice runs this branch and then the other
            ' button's check branch. One switch can therefore compute the parameters twice: first
            ' the general update, then the level-1 derivation.
            MettreAJourParametreMateriauGranulaire("Tab8", Donnee_logicielDataSet8)
        End If
    End Sub

    Private Sub RadioButtonNiveau2CBRGranulaireTab8_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2CBRGranulaireTab8.CheckedChanged
        ' This handler only changes visibility, as on tab 7. Choosing CBR derives nothing here.
        If (RadioButtonNiveau2CBRGranulaireTab8.Checked = True) Then
            FaireapparaitreCaseNiveau2CBRGranulaire("Tab8")
            FaireDisparaitreCaseNiveau2MellizoGranulaire("Tab8")
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab8")
        End If
    End Sub

    Private Sub ComboBoxGranulaireTab8_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxGranulaireTab8.SelectedIndexChanged
        ' The granular selection for tab 8 always triggers a full recompute, whatever the radio
        ' state.
        MettreAJourParametreMateriauGranulaire("Tab8", Donnee_logicielDataSet8)
    End Sub

    Private Sub ComboBoxNiveau1GranulaireTab8_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1GranulaireTab8.SelectedIndexChanged
        ' Level-1 list changes on tab 8 are routed with dataset 8, so the tab name and the dataset
        ' number must stay paired in each call.
        DeterminerParametreMateriauGranulaireNiveau1Selectionne("Tab8", Donnee_logicielDataSet8)
    End Sub

    Private Sub ComboBoxNiveau2GranulaireDonneeTab8_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau2GranulaireDonneeTab8.SelectedIndexChanged
        ' The level-2 list goes to the level-2 selection routine with dataset 8.
        DeterminerParametreMateriauGranulaireNiveau2Selectionne("Tab8", Donnee_logicielDataSet8)
    End Sub

    'Verification si l'entree est numerique
    Private Sub TextBoxNiveau1GranulaireK1LabTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK1LabTab8.TextChanged
        ' This is the same numeric check as on tab 7, reported under the name "Tab8". Values
        ' filled in by code pass through it too.
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau1GranulaireK1LabTab8)
    End Sub

    Private Sub TextBoxNiveau1GranulaireK2LabTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK2LabTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau1GranulaireK2LabTab8)
    End Sub

    Private Sub TextBoxNiveau1GranulaireK3LabTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK3LabTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau1GranulaireK3LabTab8)
    End Sub

    Private Sub TextBoxNiveau2GranulaireFineTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireFineTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau2GranulaireFineTab8)
    End Sub

    Private Sub TextBoxNiveau2GranulaireCuTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireCuTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau2GranulaireCuTab8)
    End Sub

    Private Sub TextBoxNiveau2GranulaireWoptTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireWoptTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau2GranulaireWoptTab8)
    End Sub

    Private Sub TextBoxNiveau2GranulaireSatTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireSatTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau2GranulaireSatTab8)
    End Sub

    Private Sub TextBoxNiveau2GranulaireWTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireWTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau2GranulaireWTab8)
    End Sub

    Private Sub TextBoxNiveau2GranulaireDensiteTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireDensiteTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau2GranulaireDensiteTab8)
    End Sub

    Private Sub TextBoxNiveau2GranulaireDensiteGrainTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireDensiteGrainTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau2GranulaireDensiteGrainTab8)
    End Sub

    Private Sub TextBoxNiveau2GranulaireDensiteSecheTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireDensiteSecheTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau2GranulaireDensiteSecheTab8)
    End Sub

    Private Sub TextBoxNiveau2GranulaireCBRTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireCBRTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau2GranulaireCBRTab8)
    End Sub

    Private Sub TextBoxNiveau2GranulaireAbsTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireAbsTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau2GranulaireAbsTab8)
    End Sub

#End Region

#Region "Tab9"
    'Ce qui suit traite de la sélection des données pour la granulaire

    Private Sub CheckBoxNiveau1GranulaireTab9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1GranulaireTab9.CheckedChanged
        ' Tab 9 follows the same pattern as tab 8. The level-1 box only reveals its buttons, and
        ' clearing it hides just the lab group.
        If (CheckBoxNiveau1GranulaireTab9.Checked = True) Then
            FaireApparaitreBoutonNiveau1Granulaire("Tab9")
        Else
            FaireDisparaitreCaseNiveau1LabGranulaire("Tab9")
        End If
    End Sub

    Private Sub CheckBoxNiveau2GranulaireTab9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2GranulaireTab9.CheckedChanged
        ' When level 2 is cleared, the whole level-2 state of tab 9 is reset: its groups are
        ' hidden and its radio buttons are both hidden and unchecked.
        If (CheckBoxNiveau2GranulaireTab9.Checked = True) Then
            FaireApparaitreBoutonNiveau2Granulaire("Tab9")
        Else
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab9")
            RadioButtonNiveau1DonneeGranulaireTab9.Visible = False
            ' Unchecking a checked data button here raises its CheckedChanged, which recomputes
            ' the tab 9 parameters through its Else branch.
            RadioButtonNiveau1DonneeGranulaireTab9.Checked = False
            FaireDisparaitreCaseNiveau2CBRGranulaire("Tab9")
            FaireDisparaitreCaseNiveau2MellizoGranulaire("Tab9")
            RadioButtonNiveau2CBRGranulaireTab9.Visible = False
            RadioButtonNiveau2MellizoGranulaireTab9.Visible = False
            ' Of the two unchecks, only Mellizo's handler recomputes on losing the check; CBR's
            ' handler does nothing then.
            RadioButtonNiveau2CBRGranulaireTab9.Checked = False
            RadioButtonNiveau2MellizoGranulaireTab9.Checked = False
        End If
    End Sub

    Private Sub CheckBoxNiveau3GranulaireTab9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3GranulaireTab9.CheckedChanged
        ' Checking level 3 only shows its button, and unchecking only hides the level-3 group; no
        ' parameters change.
        If (CheckBoxNiveau3GranulaireTab9.Checked = True) Then
            FaireApparaitreBoutonNiveau3Granulaire("Tab9")
        Else
            FaireDisparaitreCaseNiveau3Granulaire("Tab9")
        End If
    End Sub

    'Dans la tab9
    Private Sub RadioButtonNiveau1LabGranulaireTab9_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1LabGranulaireTab9.CheckedChanged
        ' Choosing the lab inputs of level 1 hides the data group, but the level-2 groups stay as
        ' they are.
        If (RadioButtonNiveau1LabGranulaireTab9.Checked = True) Then
            FaireApparaitreCaseNiveau1LabGranulaire("Tab9")
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab9")
        End If
    End Sub

    ' Faire apparaitre les donnees et verification selectionne
    Private Sub RadioButtonNiveau1DonneeGranulaireTab9_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1DonneeGranulaireTab9.CheckedChanged
        ' Choosing the data inputs hides both level-2 groups and the lab group before deriving
        ' from dataset 9. Screen state and computed state therefore change in the same handler
        ' call.
        If (RadioButtonNiveau1DonneeGranulaireTab9.Checked = True) Then
            FaireDisparaitreCaseNiveau2MellizoGranulaire("tab9")
            FaireDisparaitreCaseNiveau2CBRGranulaire("tab9")
            FaireApparaitreCaseNiveau1DonneeGranulaire("Tab9")
            FaireDisparaitreCaseNiveau1LabGranulaire("Tab9")
            DeterminerParametreMateriauGranulaireNiveau1("Tab9", Donnee_logicielDataSet9)
        Else
            ' Losing the data choice refreshes the tab 9 parameters.
            MettreAJourParametreMateriauGranulaire("Tab9", Donnee_logicielDataSet9)
        End If
    End Sub

    Private Sub RadioButtonNiveau2MellizoGranulaireTab9_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2MellizoGranulaireTab9.CheckedChanged
        ' The Mellizo choice for tab 9 hides the competing groups first, then derives level-2
        ' parameters from dataset 9.
        If (RadioButtonNiveau2MellizoGranulaireTab9.Checked = True) Then
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab9")
            FaireApparaitreCaseNiveau2MellizoGranulaire("Tab9")
            FaireDisparaitreCaseNiveau2CBRGranulaire("Tab9")
            DeterminerParametreMateriauGranulaireNiveau2("Tab9", Donnee_logicielDataSet9)
        Else
            ' An uncheck, whether by the user or by the level-2 box being cleared, recomputes
            ' here.
            MettreAJourParametreMateriauGranulaire("Tab9", Donnee_logicielDataSet9)
        End If
    End Sub

    Private Sub RadioButtonNiveau2CBRGranulaireTab9_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2CBRGranulaireTab9.CheckedChanged
        ' The CBR choice swaps visible groups only. Its own inputs are checked as they are typed,
        ' further down.
        If (RadioButtonNiveau2CBRGranulaireTab9.Checked = True) Then
            FaireapparaitreCaseNiveau2CBRGranulaire("Tab9")
            FaireDisparaitreCaseNiveau2MellizoGranulaire("Tab9")
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab9")
        End If
    End Sub

    Private Sub ComboBoxGranulaireTab9_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxGranulaireTab9.SelectedIndexChanged
        ' A new granular selection on tab 9 recomputes from dataset 9.
        MettreAJourParametreMateriauGranulaire("Tab9", Donnee_logicielDataSet9)
    End Sub

    Private Sub ComboBoxNiveau1GranulaireTab9_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1GranulaireTab9.SelectedIndexChanged
        ' Level-1 list changes are routed to the level-1 selection routine with dataset 9.
        DeterminerParametreMateriauGranulaireNiveau1Selectionne("Tab9", Donnee_logicielDataSet9)
    End Sub

    Private Sub ComboBoxNiveau2GranulaireDonneeTab9_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau2GranulaireDonneeTab9.SelectedIndexChanged
        ' Level-2 list changes are routed to the level-2 selection routine with dataset 9.
        DeterminerParametreMateriauGranulaireNiveau2Selectionne("Tab9", Donnee_logicielDataSet9)
    End Sub

    'Verification si l'entree est numerique
    Private Sub TextBoxNiveau1GranulaireK1LabTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK1LabTab9.TextChanged
        ' Every keystroke in the lab K1 box of tab 9 is checked, so an empty box or a lone minus
        ' sign is also passed to the check while typing.
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau1GranulaireK1LabTab9)
    End Sub

    Private Sub TextBoxNiveau1GranulaireK2LabTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK2LabTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau1GranulaireK2LabTab9)
    End Sub

    Private Sub TextBoxNiveau1GranulaireK3LabTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK3LabTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau1GranulaireK3LabTab9)
    End Sub

    Private Sub TextBoxNiveau2GranulaireFineTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireFineTab9.TextChanged
        ' The level-2 inputs of tab 9 each route to the shared check under "Tab9".
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau2GranulaireFineTab9)
    End Sub

    Private Sub TextBoxNiveau2GranulaireCuTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireCuTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau2GranulaireCuTab9)
    End Sub

    Private Sub TextBoxNiveau2GranulaireWoptTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireWoptTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau2GranulaireWoptTab9)
    End Sub

    Private Sub TextBoxNiveau2GranulaireSatTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireSatTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau2GranulaireSatTab9)
    End Sub

    Private Sub TextBoxNiveau2GranulaireWTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireWTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau2GranulaireWTab9)
    End Sub

    Private Sub TextBoxNiveau2GranulaireDensiteTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireDensiteTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau2GranulaireDensiteTab9)
    End Sub

    Private Sub TextBoxNiveau2GranulaireDensiteGrainTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireDensiteGrainTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau2GranulaireDensiteGrainTab9)
    End Sub

    Private Sub TextBoxNiveau2GranulaireDensiteSecheTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireDensiteSecheTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau2GranulaireDensiteSecheTab9)
    End Sub

    Private Sub TextBoxNiveau2GranulaireCBRTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireCBRTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau2GranulaireCBRTab9)
    End Sub

    Private Sub TextBoxNiveau2GranulaireAbsTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireAbsTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau2GranulaireAbsTab9)
    End Sub

#End Region

#Region "Tab10"
    'Ce qui suit traite de la sélection des données pour la granulaire

    Private Sub CheckBoxNiveau1GranulaireTab10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1GranulaireTab10.CheckedChanged
        ' On tab 10 the level-1 box likewise reveals its buttons. Unchecking hides only the lab
        ' group.
        If (CheckBoxNiveau1GranulaireTab10.Checked = True) Then
            FaireApparaitreBoutonNiveau1Granulaire("Tab10")
        Else
            FaireDisparaitreCaseNiveau1LabGranulaire("Tab10")
        End If
    End Sub

    Private Sub CheckBoxNiveau2GranulaireTab10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2GranulaireTab10.CheckedChanged
        ' Clearing level 2 on tab 10 resets the data, CBR and Mellizo choices together.
        If (CheckBoxNiveau2GranulaireTab10.Checked = True) Then
            FaireApparaitreBoutonNiveau2Granulaire("Tab10")
        Else
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab10")
            RadioButtonNiveau1DonneeGranulaireTab10.Visible = False
            ' Setting Checked to False here raises the button's event only if it was checked.
            ' Calling this again when the button is already clear runs nothing.
            RadioButtonNiveau1DonneeGranulaireTab10.Checked = False
            FaireDisparaitreCaseNiveau2CBRGranulaire("Tab10")
            FaireDisparaitreCaseNiveau2MellizoGranulaire("Tab10")
            RadioButtonNiveau2CBRGranulaireTab10.Visible = False
            RadioButtonNiveau2MellizoGranulaireTab10.Visible = False
            ' Unchecking Mellizo recomputes the tab 10 parameters through its handler, while
            ' unchecking CBR does not.
            RadioButtonNiveau2CBRGranulaireTab10.Checked = False
            RadioButtonNiveau2MellizoGranulaireTab10.Checked = False
        End If
    End Sub

    Private Sub CheckBoxNiveau3GranulaireTab10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3GranulaireTab10.CheckedChanged
        ' Level 3 on tab 10 only toggles visibility.
        If (CheckBoxNiveau3GranulaireTab10.Checked = True) Then
            FaireApparaitreBoutonNiveau3Granulaire("Tab10")
        Else
            FaireDisparaitreCaseNiveau3Granulaire("Tab10")
        End If
    End Sub

    'Dans la tab10
    Private Sub RadioButtonNiveau1LabGranulaireTab10_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1LabGranulaireTab10.CheckedChanged
        If (RadioButtonNiveau1LabGranulaireTab10.Checked = True) Then
            ' The lab choice of level 1 hides the level-1 data group, and that is the only group
            ' it hides.
            FaireApparaitreCaseNiveau1LabGranulaire("Tab10")
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab10")
        End If
    End Sub

    ' Faire apparaitre les donnees et verification selectionne
    Private Sub RadioButtonNiveau1DonneeGranulaireTab10_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1DonneeGranulaireTab10.CheckedChanged
        If (RadioButtonNiveau1DonneeGranulaireTab10.Checked = True) Then
            ' The data choice hides the level-2 and lab groups, shows its own and then derives
            ' from dataset 10.
            FaireDisparaitreCaseNiveau2MellizoGranulaire("tab10")
            FaireDisparaitreCaseNiveau2CBRGranulaire("tab10")
            FaireApparaitreCaseNiveau1DonneeGranulaire("Tab10")
            FaireDisparaitreCaseNiveau1LabGranulaire("Tab10")
            DeterminerParametreMateriauGranulaireNiveau1("Tab10", Donnee_logicielDataSet10)
        Else
            ' When the data choice is lost, the tab 10 parameters are recomputed.
            MettreAJourParametreMateriauGranulaire("Tab10", Donnee_logicielDataSet10)
        End If
    End Sub

    Private Sub RadioButtonNiveau2MellizoGranulaireTab10_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2MellizoGranulaireTab10.CheckedChanged
        ' The Mellizo choice for tab 10 shows its inputs and derives level-2 parameters once the
        ' other groups are hidden.
        If (RadioButtonNiveau2MellizoGranulaireTab10.Checked = True) Then
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab10")
            FaireApparaitreCaseNiveau2MellizoGranulaire("Tab10")
            FaireDisparaitreCaseNiveau2CBRGranulaire("Tab10")
            DeterminerParametreMateriauGranulaireNiveau2("Tab10", Donnee_logicielDataSet10)
        Else
            ' This branch also runs when the level-2 box is cleared and resets this button from
            ' code.
            MettreAJourParametreMateriauGranulaire("Tab10", Donnee_logicielDataSet10)
        End If
    End Sub

    Private Sub RadioButtonNiveau2CBRGranulaireTab10_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2CBRGranulaireTab10.CheckedChanged
        ' This handler changes visibility only, with no parameter routine in either direction.
        If (RadioButtonNiveau2CBRGranulaireTab10.Checked = True) Then
            FaireapparaitreCaseNiveau2CBRGranulaire("Tab10")
            FaireDisparaitreCaseNiveau2MellizoGranulaire("Tab10")
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab10")
        End If
    End Sub

    Private Sub ComboBoxGranulaireTab10_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxGranulaireTab10.SelectedIndexChanged
        ' A new granular selection on tab 10 always recomputes from dataset 10.
        MettreAJourParametreMateriauGranulaire("Tab10", Donnee_logicielDataSet10)
    End Sub

    Private Sub ComboBoxNiveau1GranulaireTab10_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1GranulaireTab10.SelectedIndexChanged
        ' The level-1 list for tab 10 is routed with dataset 10.
        DeterminerParametreMateriauGranulaireNiveau1Selectionne("Tab10", Donnee_logicielDataSet10)
    End Sub

    Private Sub ComboBoxNiveau2GranulaireDonneeTab10_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau2GranulaireDonneeTab10.SelectedIndexChanged
        ' The level-2 list for tab 10 is routed with dataset 10.
        DeterminerParametreMateriauGranulaireNiveau2Selectionne("Tab10", Donnee_logicielDataSet10)
    End Sub

    'Verification si l'entree est numerique
    Private Sub TextBoxNiveau1GranulaireK1LabTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK1LabTab10.TextChanged
        ' The level-1 lab boxes of tab 10 go through the shared numeric check on each change of
        ' text.
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau1GranulaireK1LabTab10)
    End Sub

    Private Sub TextBoxNiveau1GranulaireK2LabTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK2LabTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau1GranulaireK2LabTab10)
    End Sub

    Private Sub TextBoxNiveau1GranulaireK3LabTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK3LabTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau1GranulaireK3LabTab10)
    End Sub

    Private Sub TextBoxNiveau2GranulaireFineTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireFineTab10.TextChanged
        ' The level-2 boxes of tab 10 use the same check, one handler per box.
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau2GranulaireFineTab10)
    End Sub

    Private Sub TextBoxNiveau2GranulaireCuTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireCuTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau2GranulaireCuTab10)
    End Sub

    Private Sub TextBoxNiveau2GranulaireWoptTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireWoptTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau2GranulaireWoptTab10)
    End Sub

    Private Sub TextBoxNiveau2GranulaireSatTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireSatTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau2GranulaireSatTab10)
    End Sub

    Private Sub TextBoxNiveau2GranulaireWTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireWTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau2GranulaireWTab10)
    End Sub

    Private Sub TextBoxNiveau2GranulaireDensiteTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireDensiteTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau2GranulaireDensiteTab10)
    End Sub

    Private Sub TextBoxNiveau2GranulaireDensiteGrainTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireDensiteGrainTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau2GranulaireDensiteGrainTab10)
    End Sub

    Private Sub TextBoxNiveau2GranulaireDensiteSecheTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireDensiteSecheTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau2GranulaireDensiteSecheTab10)
    End Sub

    Private Sub TextBoxNiveau2GranulaireCBRTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireCBRTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau2GranulaireCBRTab10)
    End Sub

    Private Sub TextBoxNiveau2GranulaireAbsTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireAbsTab10.TextChanged
        ' Absorption is the last of the level-2 inputs checked on tab 10.
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau2GranulaireAbsTab10)
    End Sub

#End Region

    'Dans le sol
    ' Faire apparaître la fenêtre pour la donnée b
    Private Sub ButtonNiveau2SolbSotoTab1_Click(sender As Object, e As EventArgs) Handles ButtonNiveau2SolbSotoTab1.Click
        ' Show opens the b-parameter window non-modally. This form stays usable while it is open,
        ' and the handler returns at once without reading any value back.
        FParametreb.Show()
    End Sub


    Private Sub CheckBoxNiveau1SolTab1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1SolTab1.CheckedChanged
        ' Checking level 1 reveals the lab and field choice buttons. Clearing it hides both input
        ' groups, then unchecks and hides both buttons.
        If (CheckBoxNiveau1SolTab1.Checked = True) Then
            FaireApparaitreBoutonNiveau1Sol("Tab1")
        Else
            FaireDisparaitreCaseNiveau1LabSol("Tab1")
            FaireDisparaitreCaseNiveau1TerrainSol("Tab1")
            ' Unchecking comes before hiding here, the reverse of the granular tabs. Either order
            ' raises the uncheck event, since Checked changes regardless of visibility. A checked
            ' lab or field button therefore triggers a recompute from dataset 1.
            RadioButtonNiveau1LabSolTab1.Checked = False
            RadioButtonNiveau1TerrainSolTab1.Checked = False
            RadioButtonNiveau1LabSolTab1.Visible = False
            RadioButtonNiveau1TerrainSolTab1.Visible = False
        End If
    End Sub

    Private Sub CheckBoxNiveau2SolTab1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2SolTab1.CheckedChanged
        ' Level 2 on the soil side has three choices, George, Soto and CBR, and clearing the box
        ' hides all three groups.
        If (CheckBoxNiveau2SolTab1.Checked = True) Then
            FaireApparaitreBoutonNiveau2Sol("Tab1")
        Else
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab1")
            FaireDisparaitreCaseNiveau2SotoSol("Tab1")
            FaireDisparaitreCaseNiveau2CBRSol("Tab1")
            ' Of the three handlers that can fire from these unchecks, the George handler below
            ' recomputes when it loses its check.
            RadioButtonNiveau2CBRSolTab1.Checked = False
            RadioButtonNiveau2GeorgeSolTab1.Checked = False
            RadioButtonNiveau2SotoSolTab1.Checked = False
            RadioButtonNiveau2CBRSolTab1.Visible = False
            RadioButtonNiveau2GeorgeSolTab1.Visible = False
            RadioButtonNiveau2SotoSolTab1.Visible = False

        End If
    End Sub

    Private Sub CheckBoxNiveau3SolTab1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3SolTab1.CheckedChanged
        ' Unlike the granular tabs, checking level 3 for soil shows its button and then derives
        ' level-3 parameters at once from dataset 1. Clearing it only hides the input group, with
        ' no recompute.
        If (CheckBoxNiveau3SolTab1.Checked = True) Then
            FaireApparaitreBoutonNiveau3Sol("Tab1")
            DeterminerParametreMateriauSolNiveau3("Tab1", Donnee_logicielDataSet1)
        Else
            FaireDisparaitreCaseNiveau3Sol("Tab1")
        End If
    End Sub

    ' Faire apparaitre les donnees et verification selectionne
    Private Sub RadioButtonNiveau1LabSolTab1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1LabSolTab1.CheckedChanged
        ' Lab and field both call the same level-1 routine with identical arguments. The only
        ' difference between them is which input group is shown and which is hidden before the
        ' call.
        If (RadioButtonNiveau1LabSolTab1.Checked = True) Then
            FaireApparaitreCaseNiveau1LabSol("Tab1")
            FaireDisparaitreCaseNiveau1TerrainSol("Tab1")
            DeterminerParametreMateriauSolNiveau1("Tab1", Donnee_logicielDataSet1)
        Else
            ' Switching from lab to field runs this Else and then the field handler's check
            ' branch. The parameters are therefore computed twice in one switch: an update first,
            ' then a level-1 derivation.
            MettreAJourParametreMateriauSol("Tab1", Donnee_logicielDataSet1)
        End If
    End Sub

    Private Sub RadioButtonNiveau1TerrainSolTab1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1TerrainSolTab1.CheckedChanged
        ' The field choice of level 1 mirrors the lab choice, with the groups swapped.
        If (RadioButtonNiveau1TerrainSolTab1.Checked = True) Then
            FaireApparaitreCaseNiveau1TerrainSol("Tab1")
            FaireDisparaitreCaseNiveau1LabSol("Tab1")
            DeterminerParametreMateriauSolNiveau1("Tab1", Donnee_logicielDataSet1)
        Else
            ' When the field choice is lost, the soil parameters are refreshed from dataset 1.
            MettreAJourParametreMateriauSol("Tab1", Donnee_logicielDataSet1)
        End If
    End Sub

    Private Sub RadioButtonNiveau2GeorgeSolTab1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2GeorgeSolTab1.CheckedChanged
        ' The George choice of level 2 shows its group, hides the CBR and Soto groups and then
        ' derives level-2 soil parameters from dataset 1.
        If (RadioButtonNiveau2GeorgeSolTab1.Checked = True) Then
            FaireApparaitreCaseNiveau2GeorgeSol("Tab1")
            FaireDisparaitreCaseNiveau2CBRSol("Tab1")
            FaireDisparaitreCaseNiveau2SotoSol("Tab1")
            DeterminerParametreMateriauSolNiveau2("Tab1", Donnee_logicielDataSet1)
        Else
            ' When George loses its check, the general soil update runs, including when clearing
            ' the level-2 box unchecks this button from code.
            MettreAJourParametreMateriauSol("Tab1", Donnee_logicielDataSet1)
        End If
    End Sub


End Class
