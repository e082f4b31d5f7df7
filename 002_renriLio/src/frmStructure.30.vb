' Event handlers for the soil and layer inputs on several tabs of the structure form. Each handler
' forwards to shared helpers that take a tab name and, where material parameters are read, that
' tab's dataset. The soil level check boxes show their choice controls when set. When cleared,
' they hide the level's field groups and uncheck and hide its radios. Method radios show their own
' fields, hide the others and compute parameters; losing the check refreshes them with
' MettreAJourParametreMateriauSol. Text boxes go to VerifierSiNumeriqueTab on every text change,
' and the Tab1 handlers switch between layer types and mirror one thickness value.
Partial Friend Class frmStructure
    Inherits System.Windows.Forms.Form

#Region "Tab7"

    ''' <summary>
    ''' TextChanged fires for edits made from code as well as typing, so the Tab7 check runs however
    ''' the text is set; each handler passes only its own box with the "Tab7" name.
    ''' </summary>
    Private Sub TextBoxNiveau2SolILGeorgeTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolILGeorgeTab7.TextChanged
        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau2SolILGeorgeTab7)
    End Sub

    Private Sub TextBoxNiveau2SolFineSotoTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolFineSotoTab7.TextChanged
        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau2SolFineSotoTab7)
    End Sub

    Private Sub TextBoxNiveau2SolSatSotoTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolSatSotoTab7.TextChanged
        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau2SolSatSotoTab7)
    End Sub

    Private Sub TextBoxNiveau2SolModuleSotoTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolModuleSotoTab7.TextChanged
        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau2SolModuleSotoTab7)
    End Sub

    Private Sub TextBoxNiveau2SolCBRTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolCBRTab7.TextChanged
        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau2SolCBRTab7)
    End Sub

#End Region

#Region "Tab8"
    ''' <summary>
    ''' The handler passes FParametreb no tab name or dataset and reads nothing back. The Tab8 Soto
    ''' parameter check runs in the Soto radio handler through VerifierSiParametrebSoto, not here.
    ''' </summary>
    Private Sub ButtonNiveau2SolbSotoTab8_Click(sender As Object, e As EventArgs) Handles ButtonNiveau2SolbSotoTab8.Click
        FParametreb.Show()
    End Sub

    ''' <summary>
    ''' Every call in this region passes "Tab8" together with BD_renriLioDataSet8. The helpers
    ''' receive the tab name and the dataset separately, so keep the pair matched when copying these
    ''' handlers to another tab.
    ''' </summary>
    Private Sub CheckBoxNiveau1SolTab8_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1SolTab8.CheckedChanged
        ' Setting the box checks no radio and reads no parameters, so level 1 values are only
        ' determined once the user picks Lab or Terrain.
        If CheckBoxNiveau1SolTab8.Checked Then
            FaireApparaitreBoutonNiveau1Sol("Tab8")

        Else
            ' Both field groups are hidden before the radios are cleared, so the radio handlers
            ' that fire next find them already hidden and only refresh parameters.
            FaireDisparaitreCaseNiveau1LabSol("Tab8")
            FaireDisparaitreCaseNiveau1TerrainSol("Tab8")

            ' If Lab was the chosen method, this line runs the Lab handler's Else and so
            ' MettreAJourParametreMateriauSol for Tab8. If Terrain was chosen, the next line does
            ' the same. If neither was chosen, neither line triggers anything.
            RadioButtonNiveau1LabSolTab8.Checked = False
            RadioButtonNiveau1TerrainSolTab8.Checked = False

            ' Radios are hidden only after being cleared, leaving level 1 with no visible and no
            ' remembered choice. The checked branch above restores no previous selection.
            RadioButtonNiveau1LabSolTab8.Visible = False
            RadioButtonNiveau1TerrainSolTab8.Visible = False
        End If
    End Sub

    Private Sub CheckBoxNiveau2SolTab8_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2SolTab8.CheckedChanged
        If CheckBoxNiveau2SolTab8.Checked Then
            ' As with level 1, checking only calls FaireApparaitreBoutonNiveau2Sol. Level 2
            ' parameters wait until George or Soto is selected.
            FaireApparaitreBoutonNiveau2Sol("Tab8")

        Else
            ' All three method field groups are hidden whichever method was active, so none stays
            ' visible once level 2 is off.
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab8")
            FaireDisparaitreCaseNiveau2SotoSol("Tab8")
            FaireDisparaitreCaseNiveau2CBRSol("Tab8")

            ' Only the George and Soto radios have an Else branch. With CBR selected, unchecking
            ' level 2 hides its fields but these lines cause no parameter refresh. With George or
            ' Soto selected, one MettreAJourParametreMateriauSol call follows.
            RadioButtonNiveau2CBRSolTab8.Checked = False
            RadioButtonNiveau2GeorgeSolTab8.Checked = False
            RadioButtonNiveau2SotoSolTab8.Checked = False

            ' Hiding after clearing leaves the three level 2 radios unchecked, so rechecking the
            ' box starts with no method chosen.
            RadioButtonNiveau2CBRSolTab8.Visible = False
            RadioButtonNiveau2GeorgeSolTab8.Visible = False
            RadioButtonNiveau2SotoSolTab8.Visible = False
        End If
    End Sub

    Private Sub CheckBoxNiveau3SolTab8_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3SolTab8.CheckedChanged
        ' Level 3 has no method choice, so parameters are determined as soon as the box is set,
        ' unlike levels 1 and 2.
        If CheckBoxNiveau3SolTab8.Checked Then
            FaireApparaitreBoutonNiveau3Sol("Tab8")
            DeterminerParametreMateriauSolNiveau3("Tab8", BD_renriLioDataSet8)

        Else
            ' Clearing level 3 only hides its fields. No MettreAJourParametreMateriauSol call
            ' follows, unlike levels 1 and 2, whose radios refresh parameters when they are
            ' cleared.
            FaireDisparaitreCaseNiveau3Sol("Tab8")
        End If
    End Sub

    'Niveau 1 du sol
    Private Sub RadioButtonNiveau1LabSolTab8_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1LabSolTab8.CheckedChanged
        ' Lab and Terrain both end in DeterminerParametreMateriauSolNiveau1. The only difference
        ' this handler makes before that call is which field group is visible.
        If RadioButtonNiveau1LabSolTab8.Checked Then
            ' Showing Lab and hiding Terrain before the parameter call keeps a single level 1
            ' field group visible when the parameters are determined.
            FaireApparaitreCaseNiveau1LabSol("Tab8")
            FaireDisparaitreCaseNiveau1TerrainSol("Tab8")
            DeterminerParametreMateriauSolNiveau1("Tab8", BD_renriLioDataSet8)

        Else
            ' This branch runs whenever the radio loses its check, whether the other method took
            ' it or the level 1 box cleared it.
            MettreAJourParametreMateriauSol("Tab8", BD_renriLioDataSet8)
        End If

    End Sub

    Private Sub RadioButtonNiveau1TerrainSolTab8_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1TerrainSolTab8.CheckedChanged
        ' Mirror of the Lab handler with the two field groups swapped; any change to one should be
        ' matched in the other.
        If RadioButtonNiveau1TerrainSolTab8.Checked Then
            FaireApparaitreCaseNiveau1TerrainSol("Tab8")
            FaireDisparaitreCaseNiveau1LabSol("Tab8")
            DeterminerParametreMateriauSolNiveau1("Tab8", BD_renriLioDataSet8)

        Else
            MettreAJourParametreMateriauSol("Tab8", BD_renriLioDataSet8)
        End If
    End Sub

    'Niveau 2 du sol

    Private Sub RadioButtonNiveau2GeorgeSolTab8_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2GeorgeSolTab8.CheckedChanged
        ' George shows its own fields first and then hides CBR and Soto. The visible state is the
        ' same as for the Soto handler, which hides before it shows.
        If RadioButtonNiveau2GeorgeSolTab8.Checked Then
            FaireApparaitreCaseNiveau2GeorgeSol("Tab8")
            FaireDisparaitreCaseNiveau2CBRSol("Tab8")
            FaireDisparaitreCaseNiveau2SotoSol("Tab8")
            ' The determination runs after the field swap, so it always sees the George group as
            ' the visible one.
            DeterminerParametreMateriauSolNiveau2("Tab8", BD_renriLioDataSet8)

        Else
            MettreAJourParametreMateriauSol("Tab8", BD_renriLioDataSet8)
        End If

    End Sub

    Private Sub RadioButtonNiveau2SotoSolTab8_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2SotoSolTab8.CheckedChanged
        ' Soto hides the other two groups before showing its own, then calls
        ' VerifierSiParametrebSoto with the dataset in place of a level 2 determination call.
        If RadioButtonNiveau2SotoSolTab8.Checked Then
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab8")
            FaireDisparaitreCaseNiveau2CBRSol("Tab8")
            FaireApparaitreCaseNiveau2SotoSol("Tab8")
            VerifierSiParametrebSoto("Tab8", BD_renriLioDataSet8)

        Else
            MettreAJourParametreMateriauSol("Tab8", BD_renriLioDataSet8)
        End If
    End Sub

    Private Sub RadioButtonNiveau2CBRSolTab8_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2CBRSolTab8.CheckedChanged
        ' CBR only switches the visible field group. It reads no parameters when chosen and, with
        ' no Else branch, refreshes nothing when it loses its check. The CBR value is only
        ' validated by its text handler.
        If RadioButtonNiveau2CBRSolTab8.Checked Then
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab8")
            FaireApparaitreCaseNiveau2CBRSol("Tab8")
            FaireDisparaitreCaseNiveau2SotoSol("Tab8")
        End If
    End Sub

    Private Sub ComboBoxSolTab8_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxSolTab8.SelectedIndexChanged
        ' A new soil selection refreshes parameters whatever level or method is active. It uses
        ' the same call the radios make when they are cleared.
        MettreAJourParametreMateriauSol("Tab8", BD_renriLioDataSet8)
    End Sub

    Private Sub ComboBoxNiveau1SolLabTab8_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1SolLabTab8.SelectedIndexChanged
        ' The lab and terrain-data combos both use this helper. It receives only the tab name and
        ' dataset, not which combo changed. VB names are case-insensitive, so the lowercase "sol"
        ' spelling resolves to the same method however it is written.
        DeterminerParametreMateriausolNiveau1Selectionne("Tab8", BD_renriLioDataSet8)
    End Sub

    Private Sub ComboBoxNiveau1SolTerrainDonneeTab8_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1SolTerrainDonneeTab8.SelectedIndexChanged
        DeterminerParametreMateriausolNiveau1Selectionne("Tab8", BD_renriLioDataSet8)
    End Sub

    Private Sub ComboBoxNiveau2SolGeorgeTab8_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau2SolGeorgeTab8.SelectedIndexChanged
        ' Only the George method has a level 2 selection combo here; Soto and CBR have none.
        DeterminerParametreMateriauSolNiveau2Selectionne("Tab8", BD_renriLioDataSet8)
    End Sub

    Private Sub TextBoxNiveau1SolK1LabTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolK1LabTab8.TextChanged
        ' The result of the check is not used by this handler; K1, K2 and K3 affect no visibility
        ' here.
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau1SolK1LabTab8)
    End Sub

    Private Sub TextBoxNiveau1SolK2LabTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolK2LabTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau1SolK2LabTab8)
    End Sub

    Private Sub TextBoxNiveau1SolK3LabTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolK3LabTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau1SolK3LabTab8)
    End Sub

    Private Sub TextBoxNiveau1SolTerrainTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolTerrainTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau1SolTerrainTab8)
    End Sub

    Private Sub TextBoxNiveau2SolFineGeorgeTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolFineGeorgeTab8.TextChanged
        ' Validation runs first and on its own. The Cu field decision below makes its own
        ' IsNumeric test rather than relying on VerifierSiNumeriqueTab.
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau2SolFineGeorgeTab8)

        ' IsNumeric guards the comparison below, because converting text such as "abc" or an empty
        ' box to a number throws InvalidCastException. Non-numeric text goes to the Else branch.
        If IsNumeric(TextBoxNiveau2SolFineGeorgeTab8.Text) Then
            ' The text is converted to Double under the current culture and compared with 35,
            ' strictly. "20" or "34.9" shows the Cu field, while "35" and "40" hide it.
            If TextBoxNiveau2SolFineGeorgeTab8.Text < 35 Then
                FaireApparaitreCaseNiveau2GeorgeSolCu("Tab8")
            Else
                FaireDisparaitreCaseNiveau2GeorgeSolCu("Tab8")
            End If
        Else
            ' A partly typed entry such as "-" is not numeric, so the Cu field stays hidden until
            ' the text becomes a number below 35.
            FaireDisparaitreCaseNiveau2GeorgeSolCu("Tab8")
        End If
    End Sub

    Private Sub TextBoxNiveau2SolWoptGeorgeTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolWoptGeorgeTab8.TextChanged
        ' The remaining George boxes (Wopt, W, Cu, Rhodmax, Rhod, IL) only validate; none of them
        ' changes visibility.
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau2SolWoptGeorgeTab8)
    End Sub

    Private Sub TextBoxNiveau2SolWGeorgeTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolWGeorgeTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau2SolWGeorgeTab8)
    End Sub

    Private Sub TextBoxNiveau2SolCuGeorgeTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolCuGeorgeTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau2SolCuGeorgeTab8)
    End Sub

    Private Sub TextBoxNiveau2SolRhodmaxGeorgeTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolRhodmaxGeorgeTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau2SolRhodmaxGeorgeTab8)
    End Sub

    Private Sub TextBoxNiveau2SolRhodGeorgeTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolRhodGeorgeTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau2SolRhodGeorgeTab8)
    End Sub

    Private Sub TextBoxNiveau2SolILGeorgeTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolILGeorgeTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau2SolILGeorgeTab8)
    End Sub

    ''' <summary>
    ''' The Soto boxes are validated the same way. Their values are not read by any handler here.
    ''' </summary>
    Private Sub TextBoxNiveau2SolFineSotoTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolFineSotoTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau2SolFineSotoTab8)
    End Sub

    Private Sub TextBoxNiveau2SolSatSotoTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolSatSotoTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau2SolSatSotoTab8)
    End Sub

    Private Sub TextBoxNiveau2SolModuleSotoTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolModuleSotoTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau2SolModuleSotoTab8)
    End Sub

    ''' <summary>
    ''' The CBR box is the only input tied to the CBR method in these handlers, since choosing CBR
    ''' computes nothing.
    ''' </summary>
    Private Sub TextBoxNiveau2SolCBRTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolCBRTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau2SolCBRTab8)
    End Sub
#End Region

#Region "Tab9"
    ''' <summary>
    ''' The Tab8, Tab9 and Tab10 buttons all show the same FParametreb. Nothing here records which
    ''' tab opened it.
    ''' </summary>
    Private Sub ButtonNiveau2SolbSotoTab9_Click(sender As Object, e As EventArgs) Handles ButtonNiveau2SolbSotoTab9.Click
        FParametreb.Show()
    End Sub

    ''' <summary>
    ''' Calls here pair "Tab9" with BD_renriLioDataSet9, and the two must stay matched.
    ''' </summary>
    Private Sub CheckBoxNiveau1SolTab9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1SolTab9.CheckedChanged
        If CheckBoxNiveau1SolTab9.Checked Then
            FaireApparaitreBoutonNiveau1Sol("Tab9")

        Else
            FaireDisparaitreCaseNiveau1LabSol("Tab9")
            FaireDisparaitreCaseNiveau1TerrainSol("Tab9")

            ' Clearing the radios runs their Else branches, which refresh the parameters from
            ' BD_renriLioDataSet9. A radio that was already clear raises no event.
            RadioButtonNiveau1LabSolTab9.Checked = False
            RadioButtonNiveau1TerrainSolTab9.Checked = False

            RadioButtonNiveau1LabSolTab9.Visible = False
            RadioButtonNiveau1TerrainSolTab9.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The Tab9 handlers repeat Tab8 with the "Tab9" name. A behaviour change in one tab's copy has
    ''' to be made in every tab's copy to keep the tabs consistent.
    ''' </summary>
    Private Sub CheckBoxNiveau2SolTab9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2SolTab9.CheckedChanged
        If CheckBoxNiveau2SolTab9.Checked Then
            FaireApparaitreBoutonNiveau2Sol("Tab9")

        Else
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab9")
            FaireDisparaitreCaseNiveau2SotoSol("Tab9")
            FaireDisparaitreCaseNiveau2CBRSol("Tab9")

            ' With CBR chosen, clearing it fires nothing because its handler has no Else. With
            ' George or Soto chosen, the matching Else refreshes parameters from
            ' BD_renriLioDataSet9.
            RadioButtonNiveau2CBRSolTab9.Checked = False
            RadioButtonNiveau2GeorgeSolTab9.Checked = False
            RadioButtonNiveau2SotoSolTab9.Checked = False

            RadioButtonNiveau2CBRSolTab9.Visible = False
            RadioButtonNiveau2GeorgeSolTab9.Visible = False
            RadioButtonNiveau2SotoSolTab9.Visible = False
        End If
    End Sub

    Private Sub CheckBoxNiveau3SolTab9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3SolTab9.CheckedChanged
        If CheckBoxNiveau3SolTab9.Checked Then
            FaireApparaitreBoutonNiveau3Sol("Tab9")
            ' Each time the box becomes checked the determination runs again, so clearing and
            ' rechecking level 3 repeats it with the current dataset 9 contents.
            DeterminerParametreMateriauSolNiveau3("Tab9", BD_renriLioDataSet9)
        Else
            FaireDisparaitreCaseNiveau3Sol("Tab9")
        End If
    End Sub

    'Niveau 1 du sol
    Private Sub RadioButtonNiveau1LabSolTab9_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1LabSolTab9.CheckedChanged
        If RadioButtonNiveau1LabSolTab9.Checked Then
            FaireApparaitreCaseNiveau1LabSol("Tab9")
            FaireDisparaitreCaseNiveau1TerrainSol("Tab9")
            DeterminerParametreMateriauSolNiveau1("Tab9", BD_renriLioDataSet9)

        Else
            ' If checking Terrain is what clears this radio, one switch runs both a Niveau1
            ' determination and this refresh. Their order follows the order in which the two
            ' radios raise their events.
            MettreAJourParametreMateriauSol("Tab9", BD_renriLioDataSet9)
        End If

    End Sub

    Private Sub RadioButtonNiveau1TerrainSolTab9_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1TerrainSolTab9.CheckedChanged
        If RadioButtonNiveau1TerrainSolTab9.Checked Then
            FaireApparaitreCaseNiveau1TerrainSol("Tab9")
            FaireDisparaitreCaseNiveau1LabSol("Tab9")
            DeterminerParametreMateriauSolNiveau1("Tab9", BD_renriLioDataSet9)

        Else
            MettreAJourParametreMateriauSol("Tab9", BD_renriLioDataSet9)
        End If
    End Sub

    'Niveau 2 du sol

    Private Sub RadioButtonNiveau2GeorgeSolTab9_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2GeorgeSolTab9.CheckedChanged
        If RadioButtonNiveau2GeorgeSolTab9.Checked Then
            FaireApparaitreCaseNiveau2GeorgeSol("Tab9")
            FaireDisparaitreCaseNiveau2CBRSol("Tab9")
            FaireDisparaitreCaseNiveau2SotoSol("Tab9")
            DeterminerParametreMateriauSolNiveau2("Tab9", BD_renriLioDataSet9)

        Else
            MettreAJourParametreMateriauSol("Tab9", BD_renriLioDataSet9)
        End If

    End Sub

    Private Sub RadioButtonNiveau2SotoSolTab9_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2SotoSolTab9.CheckedChanged
        If RadioButtonNiveau2SotoSolTab9.Checked Then
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab9")
            FaireDisparaitreCaseNiveau2CBRSol("Tab9")
            FaireApparaitreCaseNiveau2SotoSol("Tab9")
            ' Soto on Tab9 also goes through VerifierSiParametrebSoto rather than a determination
            ' call, so its parameter handling differs from George.
            VerifierSiParametrebSoto("Tab9", BD_renriLioDataSet9)

        Else
            MettreAJourParametreMateriauSol("Tab9", BD_renriLioDataSet9)
        End If
    End Sub

    Private Sub RadioButtonNiveau2CBRSolTab9_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2CBRSolTab9.CheckedChanged
        ' As on Tab8, CBR switches field groups only; a later refresh comes from the soil combo or
        ' from another level control.
        If RadioButtonNiveau2CBRSolTab9.Checked Then
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab9")
            FaireApparaitreCaseNiveau2CBRSol("Tab9")
            FaireDisparaitreCaseNiveau2SotoSol("Tab9")
        End If
    End Sub

    Private Sub ComboBoxSolTab9_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxSolTab9.SelectedIndexChanged
        ' Runs on every selection change, including one made from code, so filling or resetting
        ' this combo also refreshes Tab9 parameters.
        MettreAJourParametreMateriauSol("Tab9", BD_renriLioDataSet9)
    End Sub

    Private Sub ComboBoxNiveau1SolLabTab9_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1SolLabTab9.SelectedIndexChanged
        DeterminerParametreMateriausolNiveau1Selectionne("Tab9", BD_renriLioDataSet9)
    End Sub

    Private Sub ComboBoxNiveau1SolTerrainDonneeTab9_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1SolTerrainDonneeTab9.SelectedIndexChanged
        ' The lab and terrain-data combos share one helper, as on the other tabs.
        DeterminerParametreMateriausolNiveau1Selectionne("Tab9", BD_renriLioDataSet9)
    End Sub

    Private Sub ComboBoxNiveau2SolGeorgeTab9_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau2SolGeorgeTab9.SelectedIndexChanged
        DeterminerParametreMateriauSolNiveau2Selectionne("Tab9", BD_renriLioDataSet9)
    End Sub

    Private Sub TextBoxNiveau1SolK1LabTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolK1LabTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau1SolK1LabTab9)
    End Sub

    Private Sub TextBoxNiveau1SolK2LabTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolK2LabTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau1SolK2LabTab9)
    End Sub

    Private Sub TextBoxNiveau1SolK3LabTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolK3LabTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau1SolK3LabTab9)
    End Sub

    Private Sub TextBoxNiveau1SolTerrainTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolTerrainTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau1SolTerrainTab9)
    End Sub

    Private Sub TextBoxNiveau2SolFineGeorgeTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolFineGeorgeTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau2SolFineGeorgeTab9)
        ' The threshold of 35 is repeated in each tab's copy, so changing it means editing the
        ' Tab8, Tab9 and Tab10 handlers alike.
        If IsNumeric(TextBoxNiveau2SolFineGeorgeTab9.Text) Then
            ' Strict comparison: exactly 35 hides the Cu field, the same as on Tab8.
            If TextBoxNiveau2SolFineGeorgeTab9.Text < 35 Then
                FaireApparaitreCaseNiveau2GeorgeSolCu("Tab9")
            Else
                FaireDisparaitreCaseNiveau2GeorgeSolCu("Tab9")
            End If
        Else
            FaireDisparaitreCaseNiveau2GeorgeSolCu("Tab9")
        End If
    End Sub

    Private Sub TextBoxNiveau2SolWoptGeorgeTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolWoptGeorgeTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau2SolWoptGeorgeTab9)
    End Sub

    Private Sub TextBoxNiveau2SolWGeorgeTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolWGeorgeTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau2SolWGeorgeTab9)
    End Sub

    Private Sub TextBoxNiveau2SolCuGeorgeTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolCuGeorgeTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau2SolCuGeorgeTab9)
    End Sub

    Private Sub TextBoxNiveau2SolRhodmaxGeorgeTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolRhodmaxGeorgeTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau2SolRhodmaxGeorgeTab9)
    End Sub

    Private Sub TextBoxNiveau2SolRhodGeorgeTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolRhodGeorgeTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau2SolRhodGeorgeTab9)
    End Sub

    Private Sub TextBoxNiveau2SolILGeorgeTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolILGeorgeTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau2SolILGeorgeTab9)
    End Sub

    Private Sub TextBoxNiveau2SolFineSotoTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolFineSotoTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau2SolFineSotoTab9)
    End Sub

    Private Sub TextBoxNiveau2SolSatSotoTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolSatSotoTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau2SolSatSotoTab9)
    End Sub

    Private Sub TextBoxNiveau2SolModuleSotoTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolModuleSotoTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau2SolModuleSotoTab9)
    End Sub

    Private Sub TextBoxNiveau2SolCBRTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolCBRTab9.TextChanged
        ' Last Tab9 input; like the other simple boxes, it only validates and changes nothing
        ' else.
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau2SolCBRTab9)
    End Sub
#End Region

#Region "Tab10"
    Private Sub ButtonNiveau2SolbSotoTab10_Click(sender As Object, e As EventArgs) Handles ButtonNiveau2SolbSotoTab10.Click
        ' Shows the same FParametreb as the Tab8 and Tab9 buttons; there is no separate instance
        ' for Tab10.
        FParametreb.Show()
    End Sub

    ''' <summary>
    ''' Calls here pair "Tab10" with BD_renriLioDataSet10, and the two must stay matched.
    ''' </summary>
    Private Sub CheckBoxNiveau1SolTab10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1SolTab10.CheckedChanged
        If CheckBoxNiveau1SolTab10.Checked Then
            FaireApparaitreBoutonNiveau1Sol("Tab10")

        Else
            FaireDisparaitreCaseNiveau1LabSol("Tab10")
            FaireDisparaitreCaseNiveau1TerrainSol("Tab10")

            ' Clearing the radios runs their Else branches, which refresh the parameters from
            ' BD_renriLioDataSet10. A radio that was already clear raises no event.
            RadioButtonNiveau1LabSolTab10.Checked = False
            ' When both radios are already clear, these two lines do nothing beyond the hiding
            ' above, and Tab10 parameters are not refreshed.
            RadioButtonNiveau1TerrainSolTab10.Checked = False

            RadioButtonNiveau1LabSolTab10.Visible = False
            RadioButtonNiveau1TerrainSolTab10.Visible = False
        End If
    End Sub

    Private Sub CheckBoxNiveau2SolTab10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2SolTab10.CheckedChanged
        If CheckBoxNiveau2SolTab10.Checked Then
            ' Only the choice controls appear; no level 2 parameters are read until a method radio
            ' is checked.
            FaireApparaitreBoutonNiveau2Sol("Tab10")

        Else
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab10")
            FaireDisparaitreCaseNiveau2SotoSol("Tab10")
            FaireDisparaitreCaseNiveau2CBRSol("Tab10")

            ' Clearing CBR first has no side effect because its handler has no Else. Any refresh
            ' comes from the George or Soto line, whichever was checked.
            RadioButtonNiveau2CBRSolTab10.Checked = False
            RadioButtonNiveau2GeorgeSolTab10.Checked = False
            RadioButtonNiveau2SotoSolTab10.Checked = False

            RadioButtonNiveau2CBRSolTab10.Visible = False
            RadioButtonNiveau2GeorgeSolTab10.Visible = False
            RadioButtonNiveau2SotoSolTab10.Visible = False
        End If
    End Sub

    Private Sub CheckBoxNiveau3SolTab10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3SolTab10.CheckedChanged
        If CheckBoxNiveau3SolTab10.Checked Then
            FaireApparaitreBoutonNiveau3Sol("Tab10")
            ' Runs right after the level 3 fields are shown, with BD_renriLioDataSet10 as the
            ' source.
            DeterminerParametreMateriauSolNiveau3("Tab10", BD_renriLioDataSet10)

        Else
            ' No refresh on clearing, so values determined for level 3 are left as the helper set
            ' them.
            FaireDisparaitreCaseNiveau3Sol("Tab10")
        End If
    End Sub

    'Niveau 1 du sol
    Private Sub RadioButtonNiveau1LabSolTab10_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1LabSolTab10.CheckedChanged
        If RadioButtonNiveau1LabSolTab10.Checked Then
            FaireApparaitreCaseNiveau1LabSol("Tab10")
            FaireDisparaitreCaseNiveau1TerrainSol("Tab10")
            ' Same helper as for Terrain; the visible field group is what distinguishes the two
            ' methods when it runs.
            DeterminerParametreMateriauSolNiveau1("Tab10", BD_renriLioDataSet10)

        Else
            MettreAJourParametreMateriauSol("Tab10", BD_renriLioDataSet10)
        End If

    End Sub

    Private Sub RadioButtonNiveau1TerrainSolTab10_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1TerrainSolTab10.CheckedChanged
        If RadioButtonNiveau1TerrainSolTab10.Checked Then
            FaireApparaitreCaseNiveau1TerrainSol("Tab10")
            FaireDisparaitreCaseNiveau1LabSol("Tab10")
            DeterminerParametreMateriauSolNiveau1("Tab10", BD_renriLioDataSet10)

        Else
            ' Also runs when unchecking the level 1 box clears this radio, as that handler's
            ' cleanup does.
            MettreAJourParametreMateriauSol("Tab10", BD_renriLioDataSet10)
        End If
    End Sub

    'Niveau 2 du sol

    Private Sub RadioButtonNiveau2GeorgeSolTab10_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2GeorgeSolTab10.CheckedChanged
        If RadioButtonNiveau2GeorgeSolTab10.Checked Then
            FaireApparaitreCaseNiveau2GeorgeSol("Tab10")
            FaireDisparaitreCaseNiveau2CBRSol("Tab10")
            FaireDisparaitreCaseNiveau2SotoSol("Tab10")
            ' Determination runs after the CBR and Soto fields are hidden, leaving George as the
            ' only visible level 2 group.
            DeterminerParametreMateriauSolNiveau2("Tab10", BD_renriLioDataSet10)

        Else
            MettreAJourParametreMateriauSol("Tab10", BD_renriLioDataSet10)
        End If

    End Sub

    Private Sub RadioButtonNiveau2SotoSolTab10_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2SotoSolTab10.CheckedChanged
        If RadioButtonNiveau2SotoSolTab10.Checked Then
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab10")
            FaireDisparaitreCaseNiveau2CBRSol("Tab10")
            FaireApparaitreCaseNiveau2SotoSol("Tab10")
            ' VerifierSiParametrebSoto takes the tab name and dataset like the other helpers. The
            ' FParametreb button passes it nothing.
            VerifierSiParametrebSoto("Tab10", BD_renriLioDataSet10)

        Else
            MettreAJourParametreMateriauSol("Tab10", BD_renriLioDataSet10)
        End If
    End Sub

    Private Sub RadioButtonNiveau2CBRSolTab10_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2CBRSolTab10.CheckedChanged
        If RadioButtonNiveau2CBRSolTab10.Checked Then
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab10")
            ' No parameter work here; the CBR text box handler below only validates its value.
            FaireApparaitreCaseNiveau2CBRSol("Tab10")
            FaireDisparaitreCaseNiveau2SotoSol("Tab10")
        End If
    End Sub

    Private Sub ComboBoxSolTab10_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxSolTab10.SelectedIndexChanged
        ' Any soil change on Tab10 refreshes parameters regardless of which levels or methods are
        ' checked.
        MettreAJourParametreMateriauSol("Tab10", BD_renriLioDataSet10)
    End Sub

    Private Sub ComboBoxNiveau1SolLabTab10_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1SolLabTab10.SelectedIndexChanged
        ' Same helper for lab and terrain-data selections; it is not told which of the two combos
        ' changed.
        DeterminerParametreMateriausolNiveau1Selectionne("Tab10", BD_renriLioDataSet10)
    End Sub

    Private Sub ComboBoxNiveau1SolTerrainDonneeTab10_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1SolTerrainDonneeTab10.SelectedIndexChanged
        DeterminerParametreMateriausolNiveau1Selectionne("Tab10", BD_renriLioDataSet10)
    End Sub

    Private Sub ComboBoxNiveau2SolGeorgeTab10_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau2SolGeorgeTab10.SelectedIndexChanged
        ' Level 2 selection refresh exists only for George, matching the other tabs.
        DeterminerParametreMateriauSolNiveau2Selectionne("Tab10", BD_renriLioDataSet10)
    End Sub

    Private Sub TextBoxNiveau1SolK1LabTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolK1LabTab10.TextChanged
        ' Validation only; K values change nothing else in these handlers.
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau1SolK1LabTab10)
    End Sub

    Private Sub TextBoxNiveau1SolK2LabTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolK2LabTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau1SolK2LabTab10)
    End Sub

    Private Sub TextBoxNiveau1SolK3LabTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolK3LabTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau1SolK3LabTab10)
    End Sub

    Private Sub TextBoxNiveau1SolTerrainTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolTerrainTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau1SolTerrainTab10)
    End Sub

    Private Sub TextBoxNiveau2SolFineGeorgeTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolFineGeorgeTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau2SolFineGeorgeTab10)
        If IsNumeric(TextBoxNiveau2SolFineGeorgeTab10.Text) Then
            ' Same strict test as the other tabs: text such as "30" shows the Cu field, while "35"
            ' or anything non-numeric hides it.
            If TextBoxNiveau2SolFineGeorgeTab10.Text < 35 Then
                FaireApparaitreCaseNiveau2GeorgeSolCu("Tab10")
            Else
                FaireDisparaitreCaseNiveau2GeorgeSolCu("Tab10")
            End If
        Else
            FaireDisparaitreCaseNiveau2GeorgeSolCu("Tab10")
        End If
    End Sub

    Private Sub TextBoxNiveau2SolWoptGeorgeTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolWoptGeorgeTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau2SolWoptGeorgeTab10)
    End Sub

    Private Sub TextBoxNiveau2SolWGeorgeTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolWGeorgeTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau2SolWGeorgeTab10)
    End Sub

    Private Sub TextBoxNiveau2SolCuGeorgeTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolCuGeorgeTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau2SolCuGeorgeTab10)
    End Sub

    Private Sub TextBoxNiveau2SolRhodmaxGeorgeTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolRhodmaxGeorgeTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau2SolRhodmaxGeorgeTab10)
    End Sub

    Private Sub TextBoxNiveau2SolRhodGeorgeTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolRhodGeorgeTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau2SolRhodGeorgeTab10)
    End Sub

    Private Sub TextBoxNiveau2SolILGeorgeTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolILGeorgeTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau2SolILGeorgeTab10)
    End Sub

    Private Sub TextBoxNiveau2SolFineSotoTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolFineSotoTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau2SolFineSotoTab10)
    End Sub

    Private Sub TextBoxNiveau2SolSatSotoTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolSatSotoTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau2SolSatSotoTab10)
    End Sub

    Private Sub TextBoxNiveau2SolModuleSotoTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolModuleSotoTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau2SolModuleSotoTab10)
    End Sub

    Private Sub TextBoxNiveau2SolCBRTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolCBRTab10.TextChanged
        ' Like the other simple boxes, the CBR box only validates.
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau2SolCBRTab10)
    End Sub
#End Region

#Region "Tab1"
    ''' <summary>
    ''' The insulating, drainage and reinforcement radios each drive their own display. Only the
    ''' checked branches touch the placeholder label and picture.
    ''' </summary>
    Private Sub RadioButtonCoucheIsolanteTab1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonCoucheIsolanteTab1.CheckedChanged
        If RadioButtonCoucheIsolanteTab1.Checked Then
            ' Choosing a real layer hides the placeholder that the reinforcement choice shows.
            ' Without these two lines, a switch away from reinforcement would leave it visible.
            LabelAVenirTab1.Visible = False
            PictureBoxAVenirTab1.Visible = False
            FaireApparaitreCaseIsolant("Tab1")
            ' Only the insulating choice reads material parameters from BD_renriLioDataSet1. The
            ' drainage choice below only shows its fields.
            DeterminerParametreAutreMateriau("Tab1", BD_renriLioDataSet1)
        Else
            ' When this radio loses its check, the insulation fields go away, so moving to
            ' drainage or reinforcement leaves only the new choice's controls.
            FaireDisparaitreCaseIsolant("Tab1")
        End If
    End Sub

    Private Sub RadioButtonCoucheDrainanteTab1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonCoucheDrainanteTab1.CheckedChanged
        If RadioButtonCoucheDrainanteTab1.Checked Then
            LabelAVenirTab1.Visible = False
            PictureBoxAVenirTab1.Visible = False
            ' Drainage shows its fields and reads no material parameters from any dataset.
            FaireApparaitreCaseDrainante("Tab1")

        Else
            ' The drainage fields are hidden as soon as another layer type takes the check.
            FaireDisparaitreCaseDrainante("Tab1")

        End If
    End Sub

    ''' <summary>
    ''' Reinforcement has no field group here. It only reveals the placeholder and, with no Else
    ''' branch, relies on the other two radios' checked branches to hide it again.
    ''' </summary>
    Private Sub RadioButtonCoucheRenforcementTab1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonCoucheRenforcementTab1.CheckedChanged
        If RadioButtonCoucheRenforcementTab1.Checked Then
            LabelAVenirTab1.Visible = True
            PictureBoxAVenirTab1.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The copy is one-way: this control feeds NumericUpDownEpaisseur1, and nothing here writes
    ''' changes back from it.
    ''' </summary>
    Private Sub NumericUpDownEpaisseurIsolantTab1_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownEpaisseurIsolantTab1.ValueChanged
        ' Setting Value outside the target's Minimum to Maximum range throws
        ' ArgumentOutOfRangeException, so the target's range must cover this control's range. For
        ' example, 0.5 copied into a target whose minimum is 1 would throw. An unchanged value
        ' raises no ValueChanged on the target.
        NumericUpDownEpaisseur1.Value = NumericUpDownEpaisseurIsolantTab1.Value
    End Sub
#End Region
End Class
