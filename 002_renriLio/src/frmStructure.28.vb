' Wires the controls on each tab of frmStructure to shared helper routines. Each call passes a tab
' string and, for lookups and refreshes, that tab's dataset. Ticking a level checkbox shows that
' level's radio buttons, and unticking it clears them. A checked radio button chooses which case
' group of its level is visible and then runs a lookup, while a cleared one runs a refresh. Combo
' boxes rerun their level's lookup, and every text box sends each edit to VerifierSiNumeriqueTab.
' The handlers keep no fields and talk only through the controls' Checked and Visible states, and
' setting Checked from code raises CheckedChanged again, so one handler can set off others.
Partial Class frmStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each tab repeats this set of handlers with its own control names, tab string and dataset.
    ''' Tab1 always pairs "Tab1" with BD_renriLioDataSet1. When copying a handler to another tab,
    ''' change the string and the dataset together.
    ''' </summary>
    Private Sub RadioButtonNiveau2SotoSolTab1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2SotoSolTab1.CheckedChanged
        ' Checked is tested because CheckedChanged fires both when this button becomes checked and
        ' when it is cleared. A clear can come from the user picking another button in the same
        ' container or from code setting Checked to False.
        If RadioButtonNiveau2SotoSolTab1.Checked = True Then
            ' The George and CBR groups are hidden before the Soto group is shown, so only the
            ' Soto group is left visible at this level once the branch ends.
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab1")
            FaireDisparaitreCaseNiveau2CBRSol("Tab1")
            FaireApparaitreCaseNiveau2SotoSol("Tab1")
            ' The George button calls DeterminerParametreMateriauSolNiveau2, but this branch calls
            ' VerifierSiParametrebSoto with the same tab and dataset pair.
            VerifierSiParametrebSoto("Tab1", BD_renriLioDataSet1)
        Else
            ' Leaving Soto for another level 2 choice raises two events, this cleared branch and
            ' the new button's checked branch. The order of the two is set by the framework, not
            ' by this code.
            MettreAJourParametreMateriauSol("Tab1", BD_renriLioDataSet1)
        End If
    End Sub

    ''' <summary>
    ''' CBR swaps the visible level 2 group but calls no lookup. With no Else branch, clearing CBR
    ''' triggers no refresh either.
    ''' </summary>
    Private Sub RadioButtonNiveau2CBRSolTab1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2CBRSolTab1.CheckedChanged
        If RadioButtonNiveau2CBRSolTab1.Checked = True Then
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab1")
            FaireApparaitreCaseNiveau2CBRSol("Tab1")
            FaireDisparaitreCaseNiveau2SotoSol("Tab1")
        End If
    End Sub

    ''' <summary>
    ''' SelectedIndexChanged also fires when the index is set from code or by data binding, so the
    ''' refresh runs for those changes as well as for user picks.
    ''' </summary>
    Private Sub ComboBoxSolTab1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxSolTab1.SelectedIndexChanged
        MettreAJourParametreMateriauSol("Tab1", BD_renriLioDataSet1)
    End Sub

    ''' <summary>
    ''' The Lab and Terrain level 1 combo boxes make the identical call, so nothing here tells the
    ''' routine which one changed. VB identifiers ignore case, so the lower-case "sol" in this name
    ''' matters only for reading.
    ''' </summary>
    Private Sub ComboBoxNiveau1SolLabTab1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1SolLabTab1.SelectedIndexChanged
        DeterminerParametreMateriausolNiveau1Selectionne("Tab1", BD_renriLioDataSet1)
    End Sub

    Private Sub ComboBoxNiveau1SolTerrainDonneeTab1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1SolTerrainDonneeTab1.SelectedIndexChanged
        DeterminerParametreMateriausolNiveau1Selectionne("Tab1", BD_renriLioDataSet1)
    End Sub

    ''' <summary>
    ''' The level 2 lookup reruns on every George selection change, without checking whether the
    ''' George radio button is currently checked.
    ''' </summary>
    Private Sub ComboBoxNiveau2SolGeorgeTab1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau2SolGeorgeTab1.SelectedIndexChanged
        DeterminerParametreMateriauSolNiveau2Selectionne("Tab1", BD_renriLioDataSet1)
    End Sub

    ''' <summary>
    ''' TextChanged fires on each keystroke and on assignments to Text from code, so the check runs
    ''' on every partial value. Typing 12.5 checks 1, 12, 12. and 12.5 in turn.
    ''' </summary>
    Private Sub TextBoxNiveau1SolK1LabTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolK1LabTab1.TextChanged
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau1SolK1LabTab1)
    End Sub

    Private Sub TextBoxNiveau1SolK2LabTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolK2LabTab1.TextChanged
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau1SolK2LabTab1)
    End Sub

    Private Sub TextBoxNiveau1SolK3LabTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolK3LabTab1.TextChanged
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau1SolK3LabTab1)
    End Sub

    Private Sub TextBoxNiveau1SolTerrainTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolTerrainTab1.TextChanged
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau1SolTerrainTab1)
    End Sub

    ''' <summary>
    ''' After validating, this handler also decides whether the Cu case of the George group is
    ''' visible. It does so whatever VerifierSiNumeriqueTab concluded.
    ''' </summary>
    Private Sub TextBoxNiveau2SolFineGeorgeTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolFineGeorgeTab1.TextChanged
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau2SolFineGeorgeTab1)

        ' IsNumeric guards the comparison below. Without it, text such as abc would fail the
        ' implicit conversion to a number and throw, instead of hiding Cu.
        If IsNumeric(TextBoxNiveau2SolFineGeorgeTab1.Text) = True Then
            ' The String Text is compared with the Integer 35, which needs implicit
            ' string-to-number conversion (Option Strict Off). For example, 20 shows Cu, while 35
            ' and 40 hide it because they are not below 35.
            If TextBoxNiveau2SolFineGeorgeTab1.Text < 35 Then
                FaireApparaitreCaseNiveau2GeorgeSolCu("Tab1")
            Else
                FaireDisparaitreCaseNiveau2GeorgeSolCu("Tab1")
            End If
        Else
            ' Non-numeric text, including an empty box, hides Cu, so clearing the Fine value also
            ' removes the Cu case from view.
            FaireDisparaitreCaseNiveau2GeorgeSolCu("Tab1")
        End If
    End Sub

    Private Sub TextBoxNiveau2SolWoptGeorgeTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolWoptGeorgeTab1.TextChanged
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau2SolWoptGeorgeTab1)
    End Sub

    Private Sub TextBoxNiveau2SolWGeorgeTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolWGeorgeTab1.TextChanged
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau2SolWGeorgeTab1)
    End Sub

    ''' <summary>
    ''' Cu is validated even while its case is hidden, because TextChanged still fires when a hidden
    ''' box's text is set from code.
    ''' </summary>
    Private Sub TextBoxNiveau2SolCuGeorgeTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolCuGeorgeTab1.TextChanged
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau2SolCuGeorgeTab1)
    End Sub

    Private Sub TextBoxNiveau2SolRhodmaxGeorgeTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolRhodmaxGeorgeTab1.TextChanged
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau2SolRhodmaxGeorgeTab1)
    End Sub

    Private Sub TextBoxNiveau2SolRhodGeorgeTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolRhodGeorgeTab1.TextChanged
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau2SolRhodGeorgeTab1)
    End Sub

    Private Sub TextBoxNiveau2SolILGeorgeTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolILGeorgeTab1.TextChanged
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau2SolILGeorgeTab1)
    End Sub

    ''' <summary>
    ''' Soto fields use the same validation routine as the George fields. Besides the control
    ''' itself, only the tab string tells the routine which tab is involved.
    ''' </summary>
    Private Sub TextBoxNiveau2SolFineSotoTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolFineSotoTab1.TextChanged
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau2SolFineSotoTab1)
    End Sub

    Private Sub TextBoxNiveau2SolSatSotoTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolSatSotoTab1.TextChanged
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau2SolSatSotoTab1)
    End Sub

    Private Sub TextBoxNiveau2SolModuleSotoTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolModuleSotoTab1.TextChanged
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau2SolModuleSotoTab1)
    End Sub

    ''' <summary>
    ''' The CBR value is only validated here. Checking or clearing the CBR radio button starts no
    ''' lookup or refresh that would use it.
    ''' </summary>
    Private Sub TextBoxNiveau2SolCBRTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolCBRTab1.TextChanged
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau2SolCBRTab1)
    End Sub

    ''' <summary>
    ''' Every tab's bSoto button calls Show on the same FParametreb reference, passing no tab or
    ''' dataset. Show is modeless, so this handler returns at once.
    ''' </summary>
    Private Sub ButtonNiveau2SolbSotoTab2_Click(sender As Object, e As EventArgs) Handles ButtonNiveau2SolbSotoTab2.Click
        FParametreb.Show()
    End Sub

    ''' <summary>
    ''' Ticking only brings back the Lab and Terrain radio buttons. No case group appears until one
    ''' of them is checked and its own handler runs.
    ''' </summary>
    Private Sub CheckBoxNiveau1SolTab2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1SolTab2.CheckedChanged
        If CheckBoxNiveau1SolTab2.Checked Then
            FaireApparaitreBoutonNiveau1Sol("Tab2")
        Else
            ' Both level 1 groups are hidden whichever one was showing, so this branch does not
            ' need to know the current choice.
            FaireDisparaitreCaseNiveau1LabSol("Tab2")
            FaireDisparaitreCaseNiveau1TerrainSol("Tab2")
            ' Setting Checked to False on a checked button raises its CheckedChanged, whose Else
            ' branch runs MettreAJourParametreMateriauSol for Tab2. A button that is already
            ' cleared raises nothing. That refresh runs after both groups are hidden but before
            ' the buttons are.
            RadioButtonNiveau1LabSolTab2.Checked = False
            RadioButtonNiveau1TerrainSolTab2.Checked = False
            ' The buttons are hidden last. They come back only when the checkbox is ticked again
            ' and FaireApparaitreBoutonNiveau1Sol runs.
            RadioButtonNiveau1LabSolTab2.Visible = False
            RadioButtonNiveau1TerrainSolTab2.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The level 2 version of the level 1 checkbox. Ticking shows the three level 2 choices through
    ''' one call; unticking hides all three groups, then clears and hides the buttons.
    ''' </summary>
    Private Sub CheckBoxNiveau2SolTab2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2SolTab2.CheckedChanged
        If CheckBoxNiveau2SolTab2.Checked Then
            FaireApparaitreBoutonNiveau2Sol("Tab2")
        Else
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab2")
            FaireDisparaitreCaseNiveau2SotoSol("Tab2")
            FaireDisparaitreCaseNiveau2CBRSol("Tab2")
            ' Clearing CBR raises no refresh because its handler has no Else branch. Clearing a
            ' checked George or Soto button runs a refresh through its own handler.
            RadioButtonNiveau2CBRSolTab2.Checked = False
            RadioButtonNiveau2GeorgeSolTab2.Checked = False
            RadioButtonNiveau2SotoSolTab2.Checked = False
            RadioButtonNiveau2CBRSolTab2.Visible = False
            RadioButtonNiveau2GeorgeSolTab2.Visible = False
            RadioButtonNiveau2SotoSolTab2.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Level 3 has no radio buttons here. Ticking shows its controls and runs the lookup at once;
    ''' unticking only hides them, with no refresh.
    ''' </summary>
    Private Sub CheckBoxNiveau3SolTab2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3SolTab2.CheckedChanged
        If CheckBoxNiveau3SolTab2.Checked Then
            FaireApparaitreBoutonNiveau3Sol("Tab2")
            DeterminerParametreMateriauSolNiveau3("Tab2", BD_renriLioDataSet2)
        Else
            FaireDisparaitreCaseNiveau3Sol("Tab2")
        End If
    End Sub

    ''' <summary>
    ''' The lookup runs last, after the Lab group is shown and the Terrain group is hidden.
    ''' </summary>
    Private Sub RadioButtonNiveau1LabSolTab2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1LabSolTab2.CheckedChanged
        If RadioButtonNiveau1LabSolTab2.Checked = True Then
            FaireApparaitreCaseNiveau1LabSol("Tab2")
            FaireDisparaitreCaseNiveau1TerrainSol("Tab2")
            DeterminerParametreMateriauSolNiveau1("Tab2", BD_renriLioDataSet2)
        Else
            ' Switching from Lab to Terrain runs this refresh and the Terrain handler's lookup, so
            ' a single click calls both routines.
            MettreAJourParametreMateriauSol("Tab2", BD_renriLioDataSet2)
        End If
    End Sub

    ''' <summary>
    ''' The Lab sequence with the two groups swapped. Both buttons call
    ''' DeterminerParametreMateriauSolNiveau1 with identical arguments.
    ''' </summary>
    Private Sub RadioButtonNiveau1TerrainSolTab2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1TerrainSolTab2.CheckedChanged
        If RadioButtonNiveau1TerrainSolTab2.Checked = True Then
            FaireApparaitreCaseNiveau1TerrainSol("Tab2")
            FaireDisparaitreCaseNiveau1LabSol("Tab2")
            DeterminerParametreMateriauSolNiveau1("Tab2", BD_renriLioDataSet2)
        Else
            MettreAJourParametreMateriauSol("Tab2", BD_renriLioDataSet2)
        End If
    End Sub

    ''' <summary>
    ''' George shows its own group first and then hides CBR and Soto, the reverse of the Soto
    ''' handler's order. Both orders end with only one level 2 group visible.
    ''' </summary>
    Private Sub RadioButtonNiveau2GeorgeSolTab2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2GeorgeSolTab2.CheckedChanged
        If RadioButtonNiveau2GeorgeSolTab2.Checked = True Then
            FaireApparaitreCaseNiveau2GeorgeSol("Tab2")
            FaireDisparaitreCaseNiveau2CBRSol("Tab2")
            FaireDisparaitreCaseNiveau2SotoSol("Tab2")
            ' Checking George calls this lookup directly. The George combo box reaches
            ' DeterminerParametreMateriauSolNiveau2Selectionne instead.
            DeterminerParametreMateriauSolNiveau2("Tab2", BD_renriLioDataSet2)
        Else
            MettreAJourParametreMateriauSol("Tab2", BD_renriLioDataSet2)
        End If
    End Sub

    ''' <summary>
    ''' Same sequence as Tab1's Soto handler, with BD_renriLioDataSet2 passed alongside "Tab2".
    ''' </summary>
    Private Sub RadioButtonNiveau2SotoSolTab2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2SotoSolTab2.CheckedChanged
        If RadioButtonNiveau2SotoSolTab2.Checked = True Then
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab2")
            FaireDisparaitreCaseNiveau2CBRSol("Tab2")
            FaireApparaitreCaseNiveau2SotoSol("Tab2")
            VerifierSiParametrebSoto("Tab2", BD_renriLioDataSet2)
        Else
            MettreAJourParametreMateriauSol("Tab2", BD_renriLioDataSet2)
        End If
    End Sub

    ''' <summary>
    ''' Unticking level 2 sets this button's Checked to False, but with no Else branch nothing
    ''' further runs.
    ''' </summary>
    Private Sub RadioButtonNiveau2CBRSolTab2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2CBRSolTab2.CheckedChanged
        If RadioButtonNiveau2CBRSolTab2.Checked = True Then
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab2")
            FaireApparaitreCaseNiveau2CBRSol("Tab2")
            FaireDisparaitreCaseNiveau2SotoSol("Tab2")
        End If
    End Sub

    ''' <summary>
    ''' Picking a new Sol entry on Tab2 runs the same refresh that cleared radio buttons use. It
    ''' runs without checking which level choices are active.
    ''' </summary>
    Private Sub ComboBoxSolTab2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxSolTab2.SelectedIndexChanged
        MettreAJourParametreMateriauSol("Tab2", BD_renriLioDataSet2)
    End Sub

    ''' <summary>
    ''' As on Tab1, the Lab and Terrain data combos share this call, so a change in either gives the
    ''' same result here.
    ''' </summary>
    Private Sub ComboBoxNiveau1SolLabTab2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1SolLabTab2.SelectedIndexChanged
        DeterminerParametreMateriausolNiveau1Selectionne("Tab2", BD_renriLioDataSet2)
    End Sub

    Private Sub ComboBoxNiveau1SolTerrainDonneeTab2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1SolTerrainDonneeTab2.SelectedIndexChanged
        DeterminerParametreMateriausolNiveau1Selectionne("Tab2", BD_renriLioDataSet2)
    End Sub

    ''' <summary>
    ''' A George selection change on Tab2 reruns the level 2 lookup against BD_renriLioDataSet2.
    ''' </summary>
    Private Sub ComboBoxNiveau2SolGeorgeTab2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau2SolGeorgeTab2.SelectedIndexChanged
        DeterminerParametreMateriauSolNiveau2Selectionne("Tab2", BD_renriLioDataSet2)
    End Sub

    ''' <summary>
    ''' Level 1 lab inputs K1 to K3 are each validated on every edit with the Tab2 string.
    ''' </summary>
    Private Sub TextBoxNiveau1SolK1LabTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolK1LabTab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau1SolK1LabTab2)
    End Sub

    Private Sub TextBoxNiveau1SolK2LabTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolK2LabTab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau1SolK2LabTab2)
    End Sub

    Private Sub TextBoxNiveau1SolK3LabTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolK3LabTab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau1SolK3LabTab2)
    End Sub

    Private Sub TextBoxNiveau1SolTerrainTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolTerrainTab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau1SolTerrainTab2)
    End Sub

    ''' <summary>
    ''' Tab2's copy of the Cu rule. IsNumeric and the conversion both follow the current culture, so
    ''' the accepted decimal separator depends on system settings.
    ''' </summary>
    Private Sub TextBoxNiveau2SolFineGeorgeTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolFineGeorgeTab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau2SolFineGeorgeTab2)

        If IsNumeric(TextBoxNiveau2SolFineGeorgeTab2.Text) = True Then
            ' Fractional values are compared as numbers. For example, 34.9 is below 35 and shows
            ' Cu, while 35.0 is not and hides it.
            If TextBoxNiveau2SolFineGeorgeTab2.Text < 35 Then
                FaireApparaitreCaseNiveau2GeorgeSolCu("Tab2")
            Else
                FaireDisparaitreCaseNiveau2GeorgeSolCu("Tab2")
            End If
        Else
            ' An empty or non-numeric Fine value hides the Tab2 Cu case.
            FaireDisparaitreCaseNiveau2GeorgeSolCu("Tab2")
        End If
    End Sub

    Private Sub TextBoxNiveau2SolWoptGeorgeTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolWoptGeorgeTab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau2SolWoptGeorgeTab2)
    End Sub

    Private Sub TextBoxNiveau2SolWGeorgeTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolWGeorgeTab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau2SolWGeorgeTab2)
    End Sub

    ''' <summary>
    ''' Cu is validated whether or not the Fine value currently makes its case visible.
    ''' </summary>
    Private Sub TextBoxNiveau2SolCuGeorgeTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolCuGeorgeTab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau2SolCuGeorgeTab2)
    End Sub

    Private Sub TextBoxNiveau2SolRhodmaxGeorgeTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolRhodmaxGeorgeTab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau2SolRhodmaxGeorgeTab2)
    End Sub

    Private Sub TextBoxNiveau2SolRhodGeorgeTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolRhodGeorgeTab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau2SolRhodGeorgeTab2)
    End Sub

    Private Sub TextBoxNiveau2SolILGeorgeTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolILGeorgeTab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau2SolILGeorgeTab2)
    End Sub

    ''' <summary>
    ''' The Soto inputs Fine, Sat and Module are validated here. None of their handlers changes
    ''' visibility.
    ''' </summary>
    Private Sub TextBoxNiveau2SolFineSotoTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolFineSotoTab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau2SolFineSotoTab2)
    End Sub

    Private Sub TextBoxNiveau2SolSatSotoTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolSatSotoTab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau2SolSatSotoTab2)
    End Sub

    Private Sub TextBoxNiveau2SolModuleSotoTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolModuleSotoTab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau2SolModuleSotoTab2)
    End Sub

    ''' <summary>
    ''' The CBR text box is validated alone, with no link to the CBR radio button's state.
    ''' </summary>
    Private Sub TextBoxNiveau2SolCBRTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolCBRTab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau2SolCBRTab2)
    End Sub

    ''' <summary>
    ''' This calls the same FParametreb as the other tabs. Calling Show on a form instance that is
    ''' already open does not open a second window for it.
    ''' </summary>
    Private Sub ButtonNiveau2SolbSotoTab3_Click(sender As Object, e As EventArgs) Handles ButtonNiveau2SolbSotoTab3.Click
        FParametreb.Show()
    End Sub

    ''' <summary>
    ''' Tab3 level 1 toggle. If Lab or Terrain was checked when the box is unticked, that button's
    ''' Else branch refreshes from BD_renriLioDataSet3.
    ''' </summary>
    Private Sub CheckBoxNiveau1SolTab3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1SolTab3.CheckedChanged
        If CheckBoxNiveau1SolTab3.Checked Then
            FaireApparaitreBoutonNiveau1Sol("Tab3")
        Else
            FaireDisparaitreCaseNiveau1LabSol("Tab3")
            FaireDisparaitreCaseNiveau1TerrainSol("Tab3")
            RadioButtonNiveau1LabSolTab3.Checked = False
            RadioButtonNiveau1TerrainSolTab3.Checked = False
            RadioButtonNiveau1LabSolTab3.Visible = False
            RadioButtonNiveau1TerrainSolTab3.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Unticking level 2 on Tab3 hides the George, Soto and CBR groups before clearing and hiding
    ''' the three buttons.
    ''' </summary>
    Private Sub CheckBoxNiveau2SolTab3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2SolTab3.CheckedChanged
        If CheckBoxNiveau2SolTab3.Checked Then
            FaireApparaitreBoutonNiveau2Sol("Tab3")
        Else
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab3")
            FaireDisparaitreCaseNiveau2SotoSol("Tab3")
            FaireDisparaitreCaseNiveau2CBRSol("Tab3")
            ' As on Tab2, clearing CBR starts nothing, while clearing a checked George or Soto
            ' button starts a refresh from BD_renriLioDataSet3.
            RadioButtonNiveau2CBRSolTab3.Checked = False
            RadioButtonNiveau2GeorgeSolTab3.Checked = False
            RadioButtonNiveau2SotoSolTab3.Checked = False
            RadioButtonNiveau2CBRSolTab3.Visible = False
            RadioButtonNiveau2GeorgeSolTab3.Visible = False
            RadioButtonNiveau2SotoSolTab3.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The lookup runs on every tick, so unticking and ticking again repeats it against
    ''' BD_renriLioDataSet3.
    ''' </summary>
    Private Sub CheckBoxNiveau3SolTab3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3SolTab3.CheckedChanged
        If CheckBoxNiveau3SolTab3.Checked Then
            FaireApparaitreBoutonNiveau3Sol("Tab3")
            DeterminerParametreMateriauSolNiveau3("Tab3", BD_renriLioDataSet3)
        Else
            FaireDisparaitreCaseNiveau3Sol("Tab3")
        End If
    End Sub

    ''' <summary>
    ''' Tab3 Lab choice: show Lab, hide Terrain, then run the level 1 lookup with the Tab3 dataset.
    ''' </summary>
    Private Sub RadioButtonNiveau1LabSolTab3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1LabSolTab3.CheckedChanged
        If RadioButtonNiveau1LabSolTab3.Checked = True Then
            FaireApparaitreCaseNiveau1LabSol("Tab3")
            FaireDisparaitreCaseNiveau1TerrainSol("Tab3")
            DeterminerParametreMateriauSolNiveau1("Tab3", BD_renriLioDataSet3)
        Else
            MettreAJourParametreMateriauSol("Tab3", BD_renriLioDataSet3)
        End If
    End Sub

    ''' <summary>
    ''' Tab3 Terrain choice, the mirror of the Lab handler. Its cleared branch runs the same
    ''' refresh.
    ''' </summary>
    Private Sub RadioButtonNiveau1TerrainSolTab3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1TerrainSolTab3.CheckedChanged
        If RadioButtonNiveau1TerrainSolTab3.Checked = True Then
            FaireApparaitreCaseNiveau1TerrainSol("Tab3")
            FaireDisparaitreCaseNiveau1LabSol("Tab3")
            DeterminerParametreMateriauSolNiveau1("Tab3", BD_renriLioDataSet3)
        Else
            MettreAJourParametreMateriauSol("Tab3", BD_renriLioDataSet3)
        End If
    End Sub

    ''' <summary>
    ''' Tab3 George choice. The lookup runs only after the other two groups are hidden.
    ''' </summary>
    Private Sub RadioButtonNiveau2GeorgeSolTab3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2GeorgeSolTab3.CheckedChanged
        If RadioButtonNiveau2GeorgeSolTab3.Checked = True Then
            FaireApparaitreCaseNiveau2GeorgeSol("Tab3")
            FaireDisparaitreCaseNiveau2CBRSol("Tab3")
            FaireDisparaitreCaseNiveau2SotoSol("Tab3")
            DeterminerParametreMateriauSolNiveau2("Tab3", BD_renriLioDataSet3)
        Else
            MettreAJourParametreMateriauSol("Tab3", BD_renriLioDataSet3)
        End If
    End Sub

    ''' <summary>
    ''' Tab3 Soto choice. The check goes to VerifierSiParametrebSoto with BD_renriLioDataSet3.
    ''' </summary>
    Private Sub RadioButtonNiveau2SotoSolTab3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2SotoSolTab3.CheckedChanged
        If RadioButtonNiveau2SotoSolTab3.Checked = True Then
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab3")
            FaireDisparaitreCaseNiveau2CBRSol("Tab3")
            FaireApparaitreCaseNiveau2SotoSol("Tab3")
            VerifierSiParametrebSoto("Tab3", BD_renriLioDataSet3)
        Else
            MettreAJourParametreMateriauSol("Tab3", BD_renriLioDataSet3)
        End If
    End Sub

    ''' <summary>
    ''' Tab3 CBR choice only changes visibility. There is no lookup on checking and no refresh on
    ''' clearing.
    ''' </summary>
    Private Sub RadioButtonNiveau2CBRSolTab3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2CBRSolTab3.CheckedChanged
        If RadioButtonNiveau2CBRSolTab3.Checked = True Then
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab3")
            FaireApparaitreCaseNiveau2CBRSol("Tab3")
            FaireDisparaitreCaseNiveau2SotoSol("Tab3")
        End If
    End Sub

    ''' <summary>
    ''' Any Tab3 Sol selection change, from the user or from code, refreshes against
    ''' BD_renriLioDataSet3.
    ''' </summary>
    Private Sub ComboBoxSolTab3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxSolTab3.SelectedIndexChanged
        MettreAJourParametreMateriauSol("Tab3", BD_renriLioDataSet3)
    End Sub

    ''' <summary>
    ''' Lab data combo on Tab3. The Terrain data combo below makes the identical call.
    ''' </summary>
    Private Sub ComboBoxNiveau1SolLabTab3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1SolLabTab3.SelectedIndexChanged
        DeterminerParametreMateriausolNiveau1Selectionne("Tab3", BD_renriLioDataSet3)
    End Sub

    Private Sub ComboBoxNiveau1SolTerrainDonneeTab3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1SolTerrainDonneeTab3.SelectedIndexChanged
        DeterminerParametreMateriausolNiveau1Selectionne("Tab3", BD_renriLioDataSet3)
    End Sub

    ''' <summary>
    ''' George combo on Tab3. It runs the Selectionne level 2 lookup whether or not George is
    ''' checked.
    ''' </summary>
    Private Sub ComboBoxNiveau2SolGeorgeTab3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau2SolGeorgeTab3.SelectedIndexChanged
        DeterminerParametreMateriauSolNiveau2Selectionne("Tab3", BD_renriLioDataSet3)
    End Sub

    ''' <summary>
    ''' Tab3 level 1 inputs are validated per keystroke like those on the other tabs.
    ''' </summary>
    Private Sub TextBoxNiveau1SolK1LabTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolK1LabTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau1SolK1LabTab3)
    End Sub

    Private Sub TextBoxNiveau1SolK2LabTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolK2LabTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau1SolK2LabTab3)
    End Sub

    Private Sub TextBoxNiveau1SolK3LabTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolK3LabTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau1SolK3LabTab3)
    End Sub

    Private Sub TextBoxNiveau1SolTerrainTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolTerrainTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau1SolTerrainTab3)
    End Sub

    ''' <summary>
    ''' Each tab has its own copy of this handler, so a change to the limit of 35 has to be made in
    ''' every copy.
    ''' </summary>
    Private Sub TextBoxNiveau2SolFineGeorgeTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolFineGeorgeTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau2SolFineGeorgeTab3)

        If IsNumeric(TextBoxNiveau2SolFineGeorgeTab3.Text) = True Then
            ' For example, 10 shows the Tab3 Cu case and 35 hides it.
            If TextBoxNiveau2SolFineGeorgeTab3.Text < 35 Then
                FaireApparaitreCaseNiveau2GeorgeSolCu("Tab3")
            Else
                FaireDisparaitreCaseNiveau2GeorgeSolCu("Tab3")
            End If
        Else
            ' An empty box goes through this branch, because IsNumeric returns False for an empty
            ' string.
            FaireDisparaitreCaseNiveau2GeorgeSolCu("Tab3")
        End If
    End Sub

    Private Sub TextBoxNiveau2SolWoptGeorgeTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolWoptGeorgeTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau2SolWoptGeorgeTab3)
    End Sub

    Private Sub TextBoxNiveau2SolWGeorgeTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolWGeorgeTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau2SolWGeorgeTab3)
    End Sub

    ''' <summary>
    ''' Cu on Tab3 is validated on every edit, visible or not.
    ''' </summary>
    Private Sub TextBoxNiveau2SolCuGeorgeTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolCuGeorgeTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau2SolCuGeorgeTab3)
    End Sub

    Private Sub TextBoxNiveau2SolRhodmaxGeorgeTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolRhodmaxGeorgeTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau2SolRhodmaxGeorgeTab3)
    End Sub

    Private Sub TextBoxNiveau2SolRhodGeorgeTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolRhodGeorgeTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau2SolRhodGeorgeTab3)
    End Sub

    Private Sub TextBoxNiveau2SolILGeorgeTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolILGeorgeTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau2SolILGeorgeTab3)
    End Sub

    ''' <summary>
    ''' The Tab3 Soto inputs only validate; showing or hiding them is left to the Soto radio button.
    ''' </summary>
    Private Sub TextBoxNiveau2SolFineSotoTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolFineSotoTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau2SolFineSotoTab3)
    End Sub

    Private Sub TextBoxNiveau2SolSatSotoTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolSatSotoTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau2SolSatSotoTab3)
    End Sub

    Private Sub TextBoxNiveau2SolModuleSotoTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolModuleSotoTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau2SolModuleSotoTab3)
    End Sub

    ''' <summary>
    ''' The Tab3 CBR value is validated with no other effect.
    ''' </summary>
    Private Sub TextBoxNiveau2SolCBRTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolCBRTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau2SolCBRTab3)
    End Sub

    ''' <summary>
    ''' The Tab4 bSoto button opens the same shared FParametreb without passing Tab4 or its dataset.
    ''' </summary>
    Private Sub ButtonNiveau2SolbSotoTab4_Click(sender As Object, e As EventArgs) Handles ButtonNiveau2SolbSotoTab4.Click
        FParametreb.Show()
    End Sub

    ''' <summary>
    ''' Tab4 level 1 toggle. Ticking shows the Lab and Terrain buttons; unticking hides both groups
    ''' and then clears and hides the buttons.
    ''' </summary>
    Private Sub CheckBoxNiveau1SolTab4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1SolTab4.CheckedChanged
        If CheckBoxNiveau1SolTab4.Checked Then
            FaireApparaitreBoutonNiveau1Sol("Tab4")
        Else
            FaireDisparaitreCaseNiveau1LabSol("Tab4")
            FaireDisparaitreCaseNiveau1TerrainSol("Tab4")
            ' Clearing a checked button here runs its Else branch, which refreshes from
            ' BD_renriLioDataSet4 before the buttons are hidden.
            RadioButtonNiveau1LabSolTab4.Checked = False
            RadioButtonNiveau1TerrainSolTab4.Checked = False
            RadioButtonNiveau1LabSolTab4.Visible = False
            RadioButtonNiveau1TerrainSolTab4.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Tab4 level 2 toggle. A single call shows all three choices.
    ''' </summary>
    Private Sub CheckBoxNiveau2SolTab4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2SolTab4.CheckedChanged
        If CheckBoxNiveau2SolTab4.Checked Then
            FaireApparaitreBoutonNiveau2Sol("Tab4")
        Else
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab4")
            FaireDisparaitreCaseNiveau2SotoSol("Tab4")
            FaireDisparaitreCaseNiveau2CBRSol("Tab4")
            ' Only a checked George or Soto button causes a refresh when cleared here; CBR causes
            ' none.
            RadioButtonNiveau2CBRSolTab4.Checked = False
            RadioButtonNiveau2GeorgeSolTab4.Checked = False
            RadioButtonNiveau2SotoSolTab4.Checked = False
            RadioButtonNiveau2CBRSolTab4.Visible = False
            RadioButtonNiveau2GeorgeSolTab4.Visible = False
            RadioButtonNiveau2SotoSolTab4.Visible = False
        End If
    End Sub

    Private Sub CheckBoxNiveau3SolTab4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3SolTab4.CheckedChanged
        If CheckBoxNiveau3SolTab4.Checked Then
            FaireApparaitreBoutonNiveau3Sol("Tab4")
            ' As on the other tabs, level 3 parameters are determined at once on ticking, here
            ' from BD_renriLioDataSet4.
            DeterminerParametreMateriauSolNiveau3("Tab4", BD_renriLioDataSet4)
        Else
            ' Unticking level 3 only calls the hide routine. Unlike clearing a level 1 or 2 radio
            ' button, no refresh follows.
            FaireDisparaitreCaseNiveau3Sol("Tab4")
        End If
    End Sub

    ''' <summary>
    ''' Tab4 Lab choice: show Lab, hide Terrain, then run the lookup from BD_renriLioDataSet4.
    ''' </summary>
    Private Sub RadioButtonNiveau1LabSolTab4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1LabSolTab4.CheckedChanged
        If RadioButtonNiveau1LabSolTab4.Checked = True Then
            FaireApparaitreCaseNiveau1LabSol("Tab4")
            FaireDisparaitreCaseNiveau1TerrainSol("Tab4")
            DeterminerParametreMateriauSolNiveau1("Tab4", BD_renriLioDataSet4)
        Else
            MettreAJourParametreMateriauSol("Tab4", BD_renriLioDataSet4)
        End If
    End Sub

    ''' <summary>
    ''' Tab4 Terrain choice. Its checked branch runs the same lookup as Lab.
    ''' </summary>
    Private Sub RadioButtonNiveau1TerrainSolTab4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1TerrainSolTab4.CheckedChanged
        If RadioButtonNiveau1TerrainSolTab4.Checked = True Then
            FaireApparaitreCaseNiveau1TerrainSol("Tab4")
            FaireDisparaitreCaseNiveau1LabSol("Tab4")
            DeterminerParametreMateriauSolNiveau1("Tab4", BD_renriLioDataSet4)
        Else
            MettreAJourParametreMateriauSol("Tab4", BD_renriLioDataSet4)
        End If
    End Sub

    ''' <summary>
    ''' Tab4 George choice. It shows its own group, hides the others, then runs the level 2 lookup.
    ''' </summary>
    Private Sub RadioButtonNiveau2GeorgeSolTab4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2GeorgeSolTab4.CheckedChanged
        If RadioButtonNiveau2GeorgeSolTab4.Checked = True Then
            FaireApparaitreCaseNiveau2GeorgeSol("Tab4")
            FaireDisparaitreCaseNiveau2CBRSol("Tab4")
            FaireDisparaitreCaseNiveau2SotoSol("Tab4")
            DeterminerParametreMateriauSolNiveau2("Tab4", BD_renriLioDataSet4)
        Else
            MettreAJourParametreMateriauSol("Tab4", BD_renriLioDataSet4)
        End If
    End Sub

    ''' <summary>
    ''' Tab4 Soto choice. It hides George and CBR, shows Soto, then calls VerifierSiParametrebSoto
    ''' with BD_renriLioDataSet4.
    ''' </summary>
    Private Sub RadioButtonNiveau2SotoSolTab4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2SotoSolTab4.CheckedChanged
        If RadioButtonNiveau2SotoSolTab4.Checked = True Then
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab4")
            FaireDisparaitreCaseNiveau2CBRSol("Tab4")
            FaireApparaitreCaseNiveau2SotoSol("Tab4")
            VerifierSiParametrebSoto("Tab4", BD_renriLioDataSet4)
        Else
            MettreAJourParametreMateriauSol("Tab4", BD_renriLioDataSet4)
        End If
    End Sub

    ''' <summary>
    ''' Tab4 CBR choice. It changes visibility only and has no cleared branch.
    ''' </summary>
    Private Sub RadioButtonNiveau2CBRSolTab4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2CBRSolTab4.CheckedChanged
        If RadioButtonNiveau2CBRSolTab4.Checked = True Then
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab4")
            FaireApparaitreCaseNiveau2CBRSol("Tab4")
            FaireDisparaitreCaseNiveau2SotoSol("Tab4")
        End If
    End Sub

    ''' <summary>
    ''' A Tab4 Sol selection change refreshes from BD_renriLioDataSet4, as the cleared radio
    ''' branches do.
    ''' </summary>
    Private Sub ComboBoxSolTab4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxSolTab4.SelectedIndexChanged
        MettreAJourParametreMateriauSol("Tab4", BD_renriLioDataSet4)
    End Sub

    ''' <summary>
    ''' The Tab4 Lab and Terrain data combos share one call and tell the routine nothing about which
    ''' changed.
    ''' </summary>
    Private Sub ComboBoxNiveau1SolLabTab4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1SolLabTab4.SelectedIndexChanged
        DeterminerParametreMateriausolNiveau1Selectionne("Tab4", BD_renriLioDataSet4)
    End Sub

    Private Sub ComboBoxNiveau1SolTerrainDonneeTab4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1SolTerrainDonneeTab4.SelectedIndexChanged
        DeterminerParametreMateriausolNiveau1Selectionne("Tab4", BD_renriLioDataSet4)
    End Sub

    ''' <summary>
    ''' The George combo on Tab4 drives the Selectionne level 2 lookup.
    ''' </summary>
    Private Sub ComboBoxNiveau2SolGeorgeTab4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau2SolGeorgeTab4.SelectedIndexChanged
        DeterminerParametreMateriauSolNiveau2Selectionne("Tab4", BD_renriLioDataSet4)
    End Sub

    ''' <summary>
    ''' Tab4 K1 is validated on every keystroke and on any assignment from code.
    ''' </summary>
    Private Sub TextBoxNiveau1SolK1LabTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolK1LabTab4.TextChanged
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau1SolK1LabTab4)
    End Sub

    ''' <summary>
    ''' Tab4 K2 uses the same per-edit validation call with the Tab4 string.
    ''' </summary>
    Private Sub TextBoxNiveau1SolK2LabTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolK2LabTab4.TextChanged
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau1SolK2LabTab4)
    End Sub

End Class
