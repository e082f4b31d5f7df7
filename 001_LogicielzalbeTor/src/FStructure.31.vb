' Routes user actions on the soil-layer controls of tabs Tab7 to Tab10, and on the layer-type
' controls of Tab1, to routines that take a tab key string and the matching dataset. Each handler
' passes a key such as "Tab8" together with that tab's dataset (Donnee_logicielDataSet8 for
' "Tab8", and so on), so one set of routines serves every tab; the key and the dataset must always
' name the same tab. Check boxes for levels 1, 2 and 3 reveal or clear their groups of choices.
' Radio buttons pick one method within a level and switch which inputs are shown, combo boxes push
' the selected material into the parameter fields, and text boxes are checked for numeric content
' on every change. Clearing a level's check box also clears its radio buttons, which raises their
' own CheckedChanged handlers and can start a parameter refresh.
Option Strict On

Imports CalculLineaireClassLib.CalculLineaireClass
Imports CalculLineaireClassLib.FonctionsDirectes


Partial Class FStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Tab7 handlers re-run the numeric check with the "Tab7" key on every keystroke and
    ''' recalculate nothing else.
    ''' </summary>
    Private Sub TextBoxNiveau2SolFineSotoTab7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau2SolFineSotoTab7.TextChanged
        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau2SolFineSotoTab7)
    End Sub


    Private Sub TextBoxNiveau2SolSatSotoTab7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau2SolSatSotoTab7.TextChanged
        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau2SolSatSotoTab7)
    End Sub


    ''' <summary>
    ''' The soil modulus field for the Soto inputs on Tab7 gets the same per-keystroke numeric check
    ''' as the other Tab7 fields.
    ''' </summary>
    Private Sub TextBoxNiveau2SolModuleSotoTab7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau2SolModuleSotoTab7.TextChanged
        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau2SolModuleSotoTab7)
    End Sub

    ''' <summary>
    ''' Validates the CBR value on Tab7; no parameter refresh is started from here.
    ''' </summary>
    Private Sub TextBoxNiveau2SolCBRTab7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau2SolCBRTab7.TextChanged
        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau2SolCBRTab7)
    End Sub

    ''' <summary>
    ''' Show opens FParametreb without blocking, so this handler returns at once and the structure
    ''' form stays usable; the Tab8, Tab9 and Tab10 Soto buttons all call Show on the same
    ''' FParametreb reference.
    ''' </summary>
    Private Sub ButtonNiveau2SolbSotoTab8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNiveau2SolbSotoTab8.Click
        FParametreb.Show()
    End Sub


    ''' <summary>
    ''' Level-1 soil switch for Tab8: checking it only makes the laboratory and field radio buttons
    ''' available, and the inputs appear later, when one of those radios is chosen.
    ''' </summary>
    Private Sub CheckBoxNiveau1SolTab8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxNiveau1SolTab8.CheckedChanged

        If (CheckBoxNiveau1SolTab8.Checked = True) Then  'Seconde coche
            FaireApparaitreBoutonNiveau1Sol("Tab8")

        Else  'Si on se trouve dans le cas où l'on passe d'un sol 2 + sol 1 à un sol 3 + sol 1 on réinitialise et fait disparaître tout les boutons, radio bouton et et combobox du sol 1
            ' Both input groups are hidden, whichever one was showing, so no laboratory or field
            ' inputs stay on screen after level 1 is switched off.
            FaireDisparaitreCaseNiveau1LabSol("Tab8")
            FaireDisparaitreCaseNiveau1TerrainSol("Tab8")

            ' CBool(0) evaluates to False, as CBool(1) gives True. Setting Checked to False raises
            ' a radio's CheckedChanged only if the radio was checked; that handler then takes its
            ' else branch and calls MettreAJourParametreMateriauSol for Tab8. A radio that was
            ' already clear raises nothing.
            RadioButtonNiveau1LabSolTab8.Checked = CBool(0)
            RadioButtonNiveau1TerrainSolTab8.Checked = CBool(0)

            ' The radios are hidden after being cleared, so when level 1 is checked again both
            ' start out unselected.
            RadioButtonNiveau1LabSolTab8.Visible = CBool(0)
            RadioButtonNiveau1TerrainSolTab8.Visible = CBool(0)

        End If

    End Sub

    ''' <summary>
    ''' Level-2 soil switch for Tab8. On unchecking, all three method groups are hidden and the
    ''' three radios are cleared and hidden.
    ''' </summary>
    Private Sub CheckBoxNiveau2SolTab8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxNiveau2SolTab8.CheckedChanged

        If (CheckBoxNiveau2SolTab8.Checked = True) Then
            FaireApparaitreBoutonNiveau2Sol("Tab8")

        Else
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab8")
            FaireDisparaitreCaseNiveau2SotoSol("Tab8")
            FaireDisparaitreCaseNiveau2CBRSol("Tab8")
            ' Clearing the George or Soto radio, if it was checked, runs its else branch and
            ' refreshes the Tab8 parameters. The CBR handler has no else branch, so clearing the
            ' CBR radio starts no refresh.
            RadioButtonNiveau2CBRSolTab8.Checked = CBool(0)
            RadioButtonNiveau2GeorgeSolTab8.Checked = CBool(0)
            RadioButtonNiveau2SotoSolTab8.Checked = CBool(0)
            RadioButtonNiveau2CBRSolTab8.Visible = CBool(0)
            RadioButtonNiveau2GeorgeSolTab8.Visible = CBool(0)
            RadioButtonNiveau2SotoSolTab8.Visible = CBool(0)
        End If

    End Sub

    ''' <summary>
    ''' Level-3 switch for Tab8: the parameters are looked up right after the inputs are shown,
    ''' since level 3 has no radio choice to trigger the lookup. Unchecking only hides the inputs
    ''' and recomputes nothing.
    ''' </summary>
    Private Sub CheckBoxNiveau3SolTab8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxNiveau3SolTab8.CheckedChanged

        If (CheckBoxNiveau3SolTab8.Checked = True) Then
            FaireApparaitreBoutonNiveau3Sol("Tab8")
            DeterminerParametreMateriauSolNiveau3("Tab8", Donnee_logicielDataSet8)

        Else
            FaireDisparaitreCaseNiveau3Sol("Tab8")
        End If

    End Sub

    ''' <summary>
    ''' The else branch runs whenever this radio loses its check, either because the field radio was
    ''' chosen or because the level-1 check box cleared it. In both cases the Tab8 parameters are
    ''' rebuilt through MettreAJourParametreMateriauSol.
    ''' </summary>
    Private Sub RadioButtonNiveau1LabSolTab8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonNiveau1LabSolTab8.CheckedChanged

        'Si le radio bouton niveau 1 sol lab. est checked alors
        If (RadioButtonNiveau1LabSolTab8.Checked = True) Then

            FaireApparaitreCaseNiveau1LabSol("Tab8")           'On fait apparaître les combobox concernant le niveau 1 sol laboratoire

            FaireDisparaitreCaseNiveau1TerrainSol("Tab8")       'On fait disparaître les cases concernant le niveau 1 sol terrain

            'Attribution des valeurs de la combobox niveau 1 sol lab. aux cases K1, K2 et K3
            DeterminerParametreMateriauSolNiveau1("Tab8", Donnee_logicielDataSet8)

        Else

            MettreAJourParametreMateriauSol("Tab8", Donnee_logicielDataSet8)

        End If

    End Sub

    ''' <summary>
    ''' Mirror of the laboratory handler: the field inputs are shown and the laboratory inputs
    ''' hidden before the level-1 lookup, and losing the check triggers the same refresh.
    ''' </summary>
    Private Sub RadioButtonNiveau1TerrainSolTab8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonNiveau1TerrainSolTab8.CheckedChanged

        'Si le radio bouton niveau 1 sol terrain est checked alors
        If (RadioButtonNiveau1TerrainSolTab8.Checked = True) Then

            FaireApparaitreCaseNiveau1TerrainSol("Tab8")         'On fait apparaître les text box concernant le niveau 1 sol terrain

            FaireDisparaitreCaseNiveau1LabSol("Tab8")            'On fait disparaître les combobox concernant le niveau 1 sol lab.

            'Attribution des valeurs de la combobox niveau 1 sol terrain aux cases K1, K2 et K3
            DeterminerParametreMateriauSolNiveau1("Tab8", Donnee_logicielDataSet8)

        Else
            MettreAJourParametreMateriauSol("Tab8", Donnee_logicielDataSet8)

        End If

    End Sub

    ''' <summary>
    ''' George method for Tab8: the George inputs are shown and the CBR and Soto inputs hidden, so
    ''' only one level-2 method is visible. The level-2 parameters are then determined from
    ''' DataSet8.
    ''' </summary>
    Private Sub RadioButtonNiveau2GeorgeSolTab8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonNiveau2GeorgeSolTab8.CheckedChanged

        'Si le radio bouton niveau 2 sol george est checked alors
        If (RadioButtonNiveau2GeorgeSolTab8.Checked = True) Then

            FaireApparaitreCaseNiveau2GeorgeSol("Tab8")             'On fait apparaître les text box, combobox et label de george
            FaireDisparaitreCaseNiveau2CBRSol("Tab8")               'On fait disparaître les cases CBR...
            FaireDisparaitreCaseNiveau2SotoSol("Tab8")              'On fait disparaître les cases Soto

            DeterminerParametreMateriauSolNiveau2("Tab8", Donnee_logicielDataSet8)

        Else
            MettreAJourParametreMateriauSol("Tab8", Donnee_logicielDataSet8)

        End If


    End Sub

    ''' <summary>
    ''' Soto method for Tab8: the other two groups are hidden before the Soto inputs are shown.
    ''' </summary>
    Private Sub RadioButtonNiveau2SotoSolTab8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonNiveau2SotoSolTab8.CheckedChanged

        'Si le radio bouton niveau 2 sol soto est checked alors
        If (RadioButtonNiveau2SotoSolTab8.Checked = True) Then

            FaireDisparaitreCaseNiveau2GeorgeSol("Tab8")
            FaireDisparaitreCaseNiveau2CBRSol("Tab8")
            FaireApparaitreCaseNiveau2SotoSol("Tab8")


            ' Unlike the George path, no Determiner routine is called here;
            ' VerifierSiParametrebSoto runs instead, with the same key and dataset.
            VerifierSiParametrebSoto("Tab8", Donnee_logicielDataSet8)

        Else
            MettreAJourParametreMateriauSol("Tab8", Donnee_logicielDataSet8)

        End If

    End Sub

    ''' <summary>
    ''' The CBR method only switches visibility. It makes no parameter call and has no else branch,
    ''' so losing the check here changes nothing else.
    ''' </summary>
    Private Sub RadioButtonNiveau2CBRSolTab8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonNiveau2CBRSolTab8.CheckedChanged

        'Si le radio bouton niveau 2 sol CBR est checked alors
        If (RadioButtonNiveau2CBRSolTab8.Checked = True) Then

            FaireDisparaitreCaseNiveau2GeorgeSol("Tab8")        'De même
            FaireApparaitreCaseNiveau2CBRSol("Tab8")            'On fait apparaître les text box, combobox du cas CBR
            FaireDisparaitreCaseNiveau2SotoSol("Tab8")          'De même

        End If


    End Sub

    ''' <summary>
    ''' Any change of the main soil selection on Tab8 rebuilds the material parameters from
    ''' DataSet8.
    ''' </summary>
    Private Sub ComboBoxSolTab8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSolTab8.SelectedIndexChanged

        MettreAJourParametreMateriauSol("Tab8", Donnee_logicielDataSet8)

    End Sub


    ''' <summary>
    ''' The laboratory and field combo boxes both call the same routine with only the key and
    ''' dataset, so it is not told which combo fired. VB names are case-insensitive, so the
    ''' lower-case "sol" in this name refers to the same routine as any other casing.
    ''' </summary>
    Private Sub ComboBoxNiveau1SolLabTab8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxNiveau1SolLabTab8.SelectedIndexChanged
        DeterminerParametreMateriausolNiveau1Selectionne("Tab8", Donnee_logicielDataSet8)
    End Sub

    Private Sub ComboBoxNiveau1SolTerrainDonneeTab8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxNiveau1SolTerrainDonneeTab8.SelectedIndexChanged
        DeterminerParametreMateriausolNiveau1Selectionne("Tab8", Donnee_logicielDataSet8)
    End Sub

    ''' <summary>
    ''' A new George material choice re-runs the level-2 selection lookup for Tab8.
    ''' </summary>
    Private Sub ComboBoxNiveau2SolGeorgeTab8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxNiveau2SolGeorgeTab8.SelectedIndexChanged
        DeterminerParametreMateriauSolNiveau2Selectionne("Tab8", Donnee_logicielDataSet8)
    End Sub

    ''' <summary>
    ''' The K1, K2 and K3 laboratory values and the field value are checked for numeric content on
    ''' each keystroke.
    ''' </summary>
    Private Sub TextBoxNiveau1SolK1LabTab8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau1SolK1LabTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau1SolK1LabTab8)
    End Sub

    Private Sub TextBoxNiveau1SolK2LabTab8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau1SolK2LabTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau1SolK2LabTab8)
    End Sub

    Private Sub TextBoxNiveau1SolK3LabTab8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau1SolK3LabTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau1SolK3LabTab8)
    End Sub

    Private Sub TextBoxNiveau1SolTerrainTab8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau1SolTerrainTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau1SolTerrainTab8)
    End Sub

    ''' <summary>
    ''' After the numeric check, the fines value decides whether the Cu input for George is shown.
    ''' </summary>
    Private Sub TextBoxNiveau2SolFineGeorgeTab8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau2SolFineGeorgeTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau2SolFineGeorgeTab8)

        ' The IsNumeric guard runs before CDbl, which would throw InvalidCastException on text
        ' such as "abc". IsNumeric returns False for an empty box, so clearing the box hides the
        ' Cu input.
        If (IsNumeric(TextBoxNiveau2SolFineGeorgeTab8.Text) = True) Then

            ' The test is strictly below 35. For example, "20" or "34.9" shows the Cu input, while
            ' "35" or "60" hides it. The text is parsed with the current culture, so the decimal
            ' separator follows the system settings.
            If (CDbl(TextBoxNiveau2SolFineGeorgeTab8.Text) < 35) Then
                FaireApparaitreCaseNiveau2GeorgeSolCu("Tab8")
            Else
                FaireDisparaitreCaseNiveau2GeorgeSolCu("Tab8")
            End If
        Else
            FaireDisparaitreCaseNiveau2GeorgeSolCu("Tab8")
        End If

    End Sub

    ''' <summary>
    ''' The optimum water content field for George is checked for numeric content only.
    ''' </summary>
    Private Sub TextBoxNiveau2SolWoptGeorgeTab8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau2SolWoptGeorgeTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau2SolWoptGeorgeTab8)
    End Sub

    Private Sub TextBoxNiveau2SolWGeorgeTab8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau2SolWGeorgeTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau2SolWGeorgeTab8)
    End Sub

    ''' <summary>
    ''' The Cu box is checked like the others, even while it is hidden by the fines rule above.
    ''' </summary>
    Private Sub TextBoxNiveau2SolCuGeorgeTab8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau2SolCuGeorgeTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau2SolCuGeorgeTab8)
    End Sub

    ''' <summary>
    ''' Both density fields, maximum and actual, go through the same numeric check with the Tab8
    ''' key.
    ''' </summary>
    Private Sub TextBoxNiveau2SolRhodmaxGeorgeTab8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau2SolRhodmaxGeorgeTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau2SolRhodmaxGeorgeTab8)
    End Sub

    Private Sub TextBoxNiveau2SolRhodGeorgeTab8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau2SolRhodGeorgeTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau2SolRhodGeorgeTab8)
    End Sub

    ''' <summary>
    ''' The plasticity field for George is validated the same way; nothing is recomputed on change.
    ''' </summary>
    Private Sub TextBoxNiveau2SolILGeorgeTab8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau2SolILGeorgeTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau2SolILGeorgeTab8)
    End Sub


    ''' <summary>
    ''' Soto inputs for Tab8: fines, saturation and modulus are each validated on change.
    ''' </summary>
    Private Sub TextBoxNiveau2SolFineSotoTab8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau2SolFineSotoTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau2SolFineSotoTab8)
    End Sub

    Private Sub TextBoxNiveau2SolSatSotoTab8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau2SolSatSotoTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau2SolSatSotoTab8)
    End Sub

    Private Sub TextBoxNiveau2SolModuleSotoTab8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau2SolModuleSotoTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau2SolModuleSotoTab8)
    End Sub

    ''' <summary>
    ''' Validates the CBR value on Tab8.
    ''' </summary>
    Private Sub TextBoxNiveau2SolCBRTab8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau2SolCBRTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau2SolCBRTab8)
    End Sub

    ''' <summary>
    ''' Tab9 copy of the Soto button. It opens the same FParametreb through a modeless Show.
    ''' </summary>
    Private Sub ButtonNiveau2SolbSotoTab9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNiveau2SolbSotoTab9.Click
        FParametreb.Show()
    End Sub


    ''' <summary>
    ''' Level-1 switch for Tab9, behaving as on Tab8 but with the "Tab9" key.
    ''' </summary>
    Private Sub CheckBoxNiveau1SolTab9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxNiveau1SolTab9.CheckedChanged

        If (CheckBoxNiveau1SolTab9.Checked = True) Then
            FaireApparaitreBoutonNiveau1Sol("Tab9")

        Else
            FaireDisparaitreCaseNiveau1LabSol("Tab9")
            FaireDisparaitreCaseNiveau1TerrainSol("Tab9")

            ' Clearing a checked radio here raises its handler, which refreshes the parameters
            ' from Donnee_logicielDataSet9.
            RadioButtonNiveau1LabSolTab9.Checked = CBool(0)
            RadioButtonNiveau1TerrainSolTab9.Checked = CBool(0)

            RadioButtonNiveau1LabSolTab9.Visible = CBool(0)
            RadioButtonNiveau1TerrainSolTab9.Visible = CBool(0)

        End If

    End Sub

    ''' <summary>
    ''' Level-2 switch for Tab9. When it is unchecked, the three method groups are hidden and their
    ''' radios cleared and hidden.
    ''' </summary>
    Private Sub CheckBoxNiveau2SolTab9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxNiveau2SolTab9.CheckedChanged

        If (CheckBoxNiveau2SolTab9.Checked = True) Then
            FaireApparaitreBoutonNiveau2Sol("Tab9")

        Else
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab9")
            FaireDisparaitreCaseNiveau2SotoSol("Tab9")
            FaireDisparaitreCaseNiveau2CBRSol("Tab9")
            ' Only the George and Soto radios start a refresh when cleared, because their handlers
            ' have an else branch and the CBR handler does not.
            RadioButtonNiveau2CBRSolTab9.Checked = CBool(0)
            RadioButtonNiveau2GeorgeSolTab9.Checked = CBool(0)
            RadioButtonNiveau2SotoSolTab9.Checked = CBool(0)
            RadioButtonNiveau2CBRSolTab9.Visible = CBool(0)
            RadioButtonNiveau2GeorgeSolTab9.Visible = CBool(0)
            RadioButtonNiveau2SotoSolTab9.Visible = CBool(0)
        End If

    End Sub

    ''' <summary>
    ''' Level 3 on Tab9: the inputs are shown, then the parameters are looked up at once from
    ''' DataSet9. Unchecking only hides them.
    ''' </summary>
    Private Sub CheckBoxNiveau3SolTab9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxNiveau3SolTab9.CheckedChanged

        If (CheckBoxNiveau3SolTab9.Checked = True) Then
            FaireApparaitreBoutonNiveau3Sol("Tab9")
            DeterminerParametreMateriauSolNiveau3("Tab9", Donnee_logicielDataSet9)

        Else
            FaireDisparaitreCaseNiveau3Sol("Tab9")
        End If

    End Sub

    ''' <summary>
    ''' Laboratory method on Tab9: the laboratory inputs are shown and the field inputs hidden, then
    ''' the level-1 parameters are determined. Losing the check refreshes from DataSet9.
    ''' </summary>
    Private Sub RadioButtonNiveau1LabSolTab9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonNiveau1LabSolTab9.CheckedChanged

        If (RadioButtonNiveau1LabSolTab9.Checked = True) Then

            FaireApparaitreCaseNiveau1LabSol("Tab9")

            FaireDisparaitreCaseNiveau1TerrainSol("Tab9")

            DeterminerParametreMateriauSolNiveau1("Tab9", Donnee_logicielDataSet9)

        Else

            MettreAJourParametreMateriauSol("Tab9", Donnee_logicielDataSet9)

        End If

    End Sub

    ''' <summary>
    ''' Field method on Tab9: the reverse visibility swap, with the same lookup and the same refresh
    ''' on losing the check.
    ''' </summary>
    Private Sub RadioButtonNiveau1TerrainSolTab9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonNiveau1TerrainSolTab9.CheckedChanged

        If (RadioButtonNiveau1TerrainSolTab9.Checked = True) Then

            FaireApparaitreCaseNiveau1TerrainSol("Tab9")

            FaireDisparaitreCaseNiveau1LabSol("Tab9")

            DeterminerParametreMateriauSolNiveau1("Tab9", Donnee_logicielDataSet9)

        Else
            MettreAJourParametreMateriauSol("Tab9", Donnee_logicielDataSet9)

        End If

    End Sub

    ''' <summary>
    ''' George on Tab9: only the George group is left visible before the level-2 lookup runs against
    ''' DataSet9.
    ''' </summary>
    Private Sub RadioButtonNiveau2GeorgeSolTab9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonNiveau2GeorgeSolTab9.CheckedChanged

        If (RadioButtonNiveau2GeorgeSolTab9.Checked = True) Then

            FaireApparaitreCaseNiveau2GeorgeSol("Tab9")
            FaireDisparaitreCaseNiveau2CBRSol("Tab9")
            FaireDisparaitreCaseNiveau2SotoSol("Tab9")

            DeterminerParametreMateriauSolNiveau2("Tab9", Donnee_logicielDataSet9)

        Else
            MettreAJourParametreMateriauSol("Tab9", Donnee_logicielDataSet9)

        End If


    End Sub

    ''' <summary>
    ''' Soto on Tab9: the other groups are hidden first, then VerifierSiParametrebSoto runs with the
    ''' Tab9 key and dataset.
    ''' </summary>
    Private Sub RadioButtonNiveau2SotoSolTab9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonNiveau2SotoSolTab9.CheckedChanged

        If (RadioButtonNiveau2SotoSolTab9.Checked = True) Then

            FaireDisparaitreCaseNiveau2GeorgeSol("Tab9")
            FaireDisparaitreCaseNiveau2CBRSol("Tab9")
            FaireApparaitreCaseNiveau2SotoSol("Tab9")


            VerifierSiParametrebSoto("Tab9", Donnee_logicielDataSet9)

        Else
            MettreAJourParametreMateriauSol("Tab9", Donnee_logicielDataSet9)

        End If

    End Sub

    ''' <summary>
    ''' CBR on Tab9 changes visibility only and has no else branch.
    ''' </summary>
    Private Sub RadioButtonNiveau2CBRSolTab9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonNiveau2CBRSolTab9.CheckedChanged

        If (RadioButtonNiveau2CBRSolTab9.Checked = True) Then

            FaireDisparaitreCaseNiveau2GeorgeSol("Tab9")
            FaireApparaitreCaseNiveau2CBRSol("Tab9")
            FaireDisparaitreCaseNiveau2SotoSol("Tab9")

        End If


    End Sub

    ''' <summary>
    ''' A change of the Tab9 soil selection rebuilds its material parameters.
    ''' </summary>
    Private Sub ComboBoxSolTab9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSolTab9.SelectedIndexChanged

        MettreAJourParametreMateriauSol("Tab9", Donnee_logicielDataSet9)

    End Sub


    ''' <summary>
    ''' Both level-1 combo boxes on Tab9 feed the same selection routine.
    ''' </summary>
    Private Sub ComboBoxNiveau1SolLabTab9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxNiveau1SolLabTab9.SelectedIndexChanged
        DeterminerParametreMateriausolNiveau1Selectionne("Tab9", Donnee_logicielDataSet9)
    End Sub

    Private Sub ComboBoxNiveau1SolTerrainDonneeTab9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxNiveau1SolTerrainDonneeTab9.SelectedIndexChanged
        DeterminerParametreMateriausolNiveau1Selectionne("Tab9", Donnee_logicielDataSet9)
    End Sub

    ''' <summary>
    ''' A new George material choice on Tab9 re-runs the level-2 selection lookup.
    ''' </summary>
    Private Sub ComboBoxNiveau2SolGeorgeTab9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxNiveau2SolGeorgeTab9.SelectedIndexChanged
        DeterminerParametreMateriauSolNiveau2Selectionne("Tab9", Donnee_logicielDataSet9)
    End Sub

    ''' <summary>
    ''' The Tab9 K1 to K3 laboratory fields and the field value get the per-keystroke numeric check.
    ''' </summary>
    Private Sub TextBoxNiveau1SolK1LabTab9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau1SolK1LabTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau1SolK1LabTab9)
    End Sub

    Private Sub TextBoxNiveau1SolK2LabTab9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau1SolK2LabTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau1SolK2LabTab9)
    End Sub

    Private Sub TextBoxNiveau1SolK3LabTab9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau1SolK3LabTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau1SolK3LabTab9)
    End Sub

    Private Sub TextBoxNiveau1SolTerrainTab9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau1SolTerrainTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau1SolTerrainTab9)
    End Sub

    ''' <summary>
    ''' Same fines threshold as Tab8: a numeric value below 35 shows the Cu input, and 35, anything
    ''' above it, or non-numeric text hides it.
    ''' </summary>
    Private Sub TextBoxNiveau2SolFineGeorgeTab9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau2SolFineGeorgeTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau2SolFineGeorgeTab9)

        If (IsNumeric(TextBoxNiveau2SolFineGeorgeTab9.Text) = True) Then

            If (CDbl(TextBoxNiveau2SolFineGeorgeTab9.Text) < 35) Then
                FaireApparaitreCaseNiveau2GeorgeSolCu("Tab9")
            Else
                FaireDisparaitreCaseNiveau2GeorgeSolCu("Tab9")
            End If
        Else
            FaireDisparaitreCaseNiveau2GeorgeSolCu("Tab9")
        End If

    End Sub

    ''' <summary>
    ''' The remaining George fields on Tab9 (optimum and actual water content, Cu, both densities,
    ''' plasticity) are only validated.
    ''' </summary>
    Private Sub TextBoxNiveau2SolWoptGeorgeTab9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau2SolWoptGeorgeTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau2SolWoptGeorgeTab9)
    End Sub

    Private Sub TextBoxNiveau2SolWGeorgeTab9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau2SolWGeorgeTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau2SolWGeorgeTab9)
    End Sub

    Private Sub TextBoxNiveau2SolCuGeorgeTab9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau2SolCuGeorgeTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau2SolCuGeorgeTab9)
    End Sub

    Private Sub TextBoxNiveau2SolRhodmaxGeorgeTab9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau2SolRhodmaxGeorgeTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau2SolRhodmaxGeorgeTab9)
    End Sub

    Private Sub TextBoxNiveau2SolRhodGeorgeTab9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau2SolRhodGeorgeTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau2SolRhodGeorgeTab9)
    End Sub

    Private Sub TextBoxNiveau2SolILGeorgeTab9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau2SolILGeorgeTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau2SolILGeorgeTab9)
    End Sub


    ''' <summary>
    ''' The Soto and CBR fields on Tab9 are only validated.
    ''' </summary>
    Private Sub TextBoxNiveau2SolFineSotoTab9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau2SolFineSotoTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau2SolFineSotoTab9)
    End Sub

    Private Sub TextBoxNiveau2SolSatSotoTab9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau2SolSatSotoTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau2SolSatSotoTab9)
    End Sub

    Private Sub TextBoxNiveau2SolModuleSotoTab9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau2SolModuleSotoTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau2SolModuleSotoTab9)
    End Sub

    Private Sub TextBoxNiveau2SolCBRTab9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau2SolCBRTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau2SolCBRTab9)
    End Sub

    ''' <summary>
    ''' Tab10 copy of the Soto button, opening the same FParametreb.
    ''' </summary>
    Private Sub ButtonNiveau2SolbSotoTab10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNiveau2SolbSotoTab10.Click
        FParametreb.Show()
    End Sub


    ''' <summary>
    ''' Level-1 switch for Tab10, following the Tab8 pattern with the "Tab10" key.
    ''' </summary>
    Private Sub CheckBoxNiveau1SolTab10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxNiveau1SolTab10.CheckedChanged

        If (CheckBoxNiveau1SolTab10.Checked = True) Then
            FaireApparaitreBoutonNiveau1Sol("Tab10")

        Else
            FaireDisparaitreCaseNiveau1LabSol("Tab10")
            FaireDisparaitreCaseNiveau1TerrainSol("Tab10")

            ' Clearing a radio that was checked raises its else branch, which refreshes from
            ' Donnee_logicielDataSet10.
            RadioButtonNiveau1LabSolTab10.Checked = CBool(0)
            RadioButtonNiveau1TerrainSolTab10.Checked = CBool(0)

            RadioButtonNiveau1LabSolTab10.Visible = CBool(0)
            RadioButtonNiveau1TerrainSolTab10.Visible = CBool(0)

        End If

    End Sub

    ''' <summary>
    ''' Level-2 switch for Tab10: all three method groups are hidden and their radios reset when it
    ''' is unchecked.
    ''' </summary>
    Private Sub CheckBoxNiveau2SolTab10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxNiveau2SolTab10.CheckedChanged

        If (CheckBoxNiveau2SolTab10.Checked = True) Then
            FaireApparaitreBoutonNiveau2Sol("Tab10")

        Else
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab10")
            FaireDisparaitreCaseNiveau2SotoSol("Tab10")
            FaireDisparaitreCaseNiveau2CBRSol("Tab10")
            ' As on the other tabs, clearing the George or Soto radio refreshes the parameters,
            ' and clearing CBR does not.
            RadioButtonNiveau2CBRSolTab10.Checked = CBool(0)
            RadioButtonNiveau2GeorgeSolTab10.Checked = CBool(0)
            RadioButtonNiveau2SotoSolTab10.Checked = CBool(0)
            RadioButtonNiveau2CBRSolTab10.Visible = CBool(0)
            RadioButtonNiveau2GeorgeSolTab10.Visible = CBool(0)
            RadioButtonNiveau2SotoSolTab10.Visible = CBool(0)
        End If

    End Sub

    ''' <summary>
    ''' Level 3 on Tab10 looks up its parameters immediately after showing the inputs. Unchecking
    ''' only hides them.
    ''' </summary>
    Private Sub CheckBoxNiveau3SolTab10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxNiveau3SolTab10.CheckedChanged

        If (CheckBoxNiveau3SolTab10.Checked = True) Then
            FaireApparaitreBoutonNiveau3Sol("Tab10")
            DeterminerParametreMateriauSolNiveau3("Tab10", Donnee_logicielDataSet10)

        Else
            FaireDisparaitreCaseNiveau3Sol("Tab10")
        End If

    End Sub

    ''' <summary>
    ''' Laboratory method on Tab10: visibility swap, then the level-1 lookup. Losing the check
    ''' refreshes from DataSet10.
    ''' </summary>
    Private Sub RadioButtonNiveau1LabSolTab10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonNiveau1LabSolTab10.CheckedChanged

        If (RadioButtonNiveau1LabSolTab10.Checked = True) Then

            FaireApparaitreCaseNiveau1LabSol("Tab10")

            FaireDisparaitreCaseNiveau1TerrainSol("Tab10")

            DeterminerParametreMateriauSolNiveau1("Tab10", Donnee_logicielDataSet10)

        Else

            MettreAJourParametreMateriauSol("Tab10", Donnee_logicielDataSet10)

        End If

    End Sub

    ''' <summary>
    ''' Field method on Tab10, the mirror of the laboratory handler.
    ''' </summary>
    Private Sub RadioButtonNiveau1TerrainSolTab10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonNiveau1TerrainSolTab10.CheckedChanged

        If (RadioButtonNiveau1TerrainSolTab10.Checked = True) Then

            FaireApparaitreCaseNiveau1TerrainSol("Tab10")

            FaireDisparaitreCaseNiveau1LabSol("Tab10")

            DeterminerParametreMateriauSolNiveau1("Tab10", Donnee_logicielDataSet10)

        Else
            MettreAJourParametreMateriauSol("Tab10", Donnee_logicielDataSet10)

        End If

    End Sub

    ''' <summary>
    ''' George on Tab10 hides CBR and Soto, then runs the level-2 lookup.
    ''' </summary>
    Private Sub RadioButtonNiveau2GeorgeSolTab10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonNiveau2GeorgeSolTab10.CheckedChanged

        If (RadioButtonNiveau2GeorgeSolTab10.Checked = True) Then

            FaireApparaitreCaseNiveau2GeorgeSol("Tab10")
            FaireDisparaitreCaseNiveau2CBRSol("Tab10")
            FaireDisparaitreCaseNiveau2SotoSol("Tab10")

            DeterminerParametreMateriauSolNiveau2("Tab10", Donnee_logicielDataSet10)

        Else
            MettreAJourParametreMateriauSol("Tab10", Donnee_logicielDataSet10)

        End If


    End Sub

    ''' <summary>
    ''' Soto on Tab10 hides George and CBR, shows Soto, then runs VerifierSiParametrebSoto for
    ''' Tab10.
    ''' </summary>
    Private Sub RadioButtonNiveau2SotoSolTab10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonNiveau2SotoSolTab10.CheckedChanged

        If (RadioButtonNiveau2SotoSolTab10.Checked = True) Then

            FaireDisparaitreCaseNiveau2GeorgeSol("Tab10")
            FaireDisparaitreCaseNiveau2CBRSol("Tab10")
            FaireApparaitreCaseNiveau2SotoSol("Tab10")


            VerifierSiParametrebSoto("Tab10", Donnee_logicielDataSet10)

        Else
            MettreAJourParametreMateriauSol("Tab10", Donnee_logicielDataSet10)

        End If

    End Sub

    ''' <summary>
    ''' CBR on Tab10 changes visibility only.
    ''' </summary>
    Private Sub RadioButtonNiveau2CBRSolTab10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonNiveau2CBRSolTab10.CheckedChanged

        If (RadioButtonNiveau2CBRSolTab10.Checked = True) Then

            FaireDisparaitreCaseNiveau2GeorgeSol("Tab10")
            FaireApparaitreCaseNiveau2CBRSol("Tab10")
            FaireDisparaitreCaseNiveau2SotoSol("Tab10")

        End If


    End Sub

    ''' <summary>
    ''' A change of the Tab10 soil selection rebuilds its material parameters.
    ''' </summary>
    Private Sub ComboBoxSolTab10_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSolTab10.SelectedIndexChanged

        MettreAJourParametreMateriauSol("Tab10", Donnee_logicielDataSet10)

    End Sub


    ''' <summary>
    ''' Both level-1 combo boxes on Tab10 call the same selection routine.
    ''' </summary>
    Private Sub ComboBoxNiveau1SolLabTab10_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxNiveau1SolLabTab10.SelectedIndexChanged
        DeterminerParametreMateriausolNiveau1Selectionne("Tab10", Donnee_logicielDataSet10)
    End Sub

    Private Sub ComboBoxNiveau1SolTerrainDonneeTab10_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxNiveau1SolTerrainDonneeTab10.SelectedIndexChanged
        DeterminerParametreMateriausolNiveau1Selectionne("Tab10", Donnee_logicielDataSet10)
    End Sub

    ''' <summary>
    ''' The George combo on Tab10 re-runs the level-2 selection lookup.
    ''' </summary>
    Private Sub ComboBoxNiveau2SolGeorgeTab10_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxNiveau2SolGeorgeTab10.SelectedIndexChanged
        DeterminerParametreMateriauSolNiveau2Selectionne("Tab10", Donnee_logicielDataSet10)
    End Sub

    ''' <summary>
    ''' The Tab10 level-1 input fields get the per-keystroke numeric check.
    ''' </summary>
    Private Sub TextBoxNiveau1SolK1LabTab10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau1SolK1LabTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau1SolK1LabTab10)
    End Sub

    Private Sub TextBoxNiveau1SolK2LabTab10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau1SolK2LabTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau1SolK2LabTab10)
    End Sub

    Private Sub TextBoxNiveau1SolK3LabTab10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau1SolK3LabTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau1SolK3LabTab10)
    End Sub

    Private Sub TextBoxNiveau1SolTerrainTab10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau1SolTerrainTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau1SolTerrainTab10)
    End Sub

    ''' <summary>
    ''' Tab10 fines threshold: a numeric value below 35 shows the Cu input; otherwise it is hidden.
    ''' </summary>
    Private Sub TextBoxNiveau2SolFineGeorgeTab10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau2SolFineGeorgeTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau2SolFineGeorgeTab10)

        If (IsNumeric(TextBoxNiveau2SolFineGeorgeTab10.Text) = True) Then

            If (CDbl(TextBoxNiveau2SolFineGeorgeTab10.Text) < 35) Then
                FaireApparaitreCaseNiveau2GeorgeSolCu("Tab10")
            Else
                FaireDisparaitreCaseNiveau2GeorgeSolCu("Tab10")
            End If
        Else
            FaireDisparaitreCaseNiveau2GeorgeSolCu("Tab10")
        End If

    End Sub

    ''' <summary>
    ''' The remaining George fields on Tab10 are only validated.
    ''' </summary>
    Private Sub TextBoxNiveau2SolWoptGeorgeTab10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau2SolWoptGeorgeTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau2SolWoptGeorgeTab10)
    End Sub

    Private Sub TextBoxNiveau2SolWGeorgeTab10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau2SolWGeorgeTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau2SolWGeorgeTab10)
    End Sub

    Private Sub TextBoxNiveau2SolCuGeorgeTab10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau2SolCuGeorgeTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau2SolCuGeorgeTab10)
    End Sub

    Private Sub TextBoxNiveau2SolRhodmaxGeorgeTab10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau2SolRhodmaxGeorgeTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau2SolRhodmaxGeorgeTab10)
    End Sub

    Private Sub TextBoxNiveau2SolRhodGeorgeTab10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau2SolRhodGeorgeTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau2SolRhodGeorgeTab10)
    End Sub

    Private Sub TextBoxNiveau2SolILGeorgeTab10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau2SolILGeorgeTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau2SolILGeorgeTab10)
    End Sub


    ''' <summary>
    ''' The Soto and CBR fields on Tab10 are only validated.
    ''' </summary>
    Private Sub TextBoxNiveau2SolFineSotoTab10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau2SolFineSotoTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau2SolFineSotoTab10)
    End Sub

    Private Sub TextBoxNiveau2SolSatSotoTab10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau2SolSatSotoTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau2SolSatSotoTab10)
    End Sub

    Private Sub TextBoxNiveau2SolModuleSotoTab10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau2SolModuleSotoTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau2SolModuleSotoTab10)
    End Sub

    Private Sub TextBoxNiveau2SolCBRTab10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNiveau2SolCBRTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau2SolCBRTab10)
    End Sub

    ''' <summary>
    ''' Layer-type choice on Tab1. Choosing the insulating layer hides the AVenir label and picture,
    ''' shows the insulation inputs, and fills the other-material parameters from
    ''' Donnee_logicielDataSet1. Losing the check only hides those inputs.
    ''' </summary>
    Private Sub RadioButtonCoucheIsolanteTab1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCoucheIsolanteTab1.CheckedChanged

        If (RadioButtonCoucheIsolanteTab1.Checked = True) Then
            LabelAVenirTab1.Visible = CBool(0)
            PictureBoxAVenirTab1.Visible = CBool(0)

            FaireApparaitreCaseIsolant("Tab1")
            DeterminerParametreAutreMateriau("Tab1", Donnee_logicielDataSet1)


        Else
            FaireDisparaitreCaseIsolant("Tab1")
        End If

    End Sub


    ''' <summary>
    ''' The drainage layer also hides the AVenir label and picture, but it shows its inputs without
    ''' any parameter lookup.
    ''' </summary>
    Private Sub RadioButtonCoucheDrainanteTab1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCoucheDrainanteTab1.CheckedChanged
        If (RadioButtonCoucheDrainanteTab1.Checked = True) Then
            LabelAVenirTab1.Visible = CBool(0)
            PictureBoxAVenirTab1.Visible = CBool(0)

            FaireApparaitreCaseDrainante("Tab1")
        Else
            FaireDisparaitreCaseDrainante("Tab1")
        End If

    End Sub


    ''' <summary>
    ''' CBool(1) evaluates to True, so choosing reinforcement shows the AVenir label and picture.
    ''' There is no else branch: they stay visible until the insulating or drainage radio is checked
    ''' and hides them.
    ''' </summary>
    Private Sub RadioButtonCoucheRenforcementTab1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCoucheRenforcementTab1.CheckedChanged
        If (RadioButtonCoucheRenforcementTab1.Checked = True) Then

            LabelAVenirTab1.Visible = CBool(1)
            PictureBoxAVenirTab1.Visible = CBool(1)

        End If
    End Sub

    ''' <summary>
    ''' Copies the insulation thickness into NumericUpDownEpaisseur1. Setting Value outside that
    ''' control's Minimum or Maximum throws ArgumentOutOfRangeException. A change in value also
    ''' raises that control's ValueChanged event.
    ''' </summary>
    Private Sub NumericUpDownEpaisseurIsolantTab1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownEpaisseurIsolantTab1.ValueChanged
        NumericUpDownEpaisseur1.Value = NumericUpDownEpaisseurIsolantTab1.Value
    End Sub


    ''' <summary>
    ''' A new material choice in the other-material list refreshes the Tab1 parameters from
    ''' DataSet1.
    ''' </summary>
    Private Sub ComboBoxAutreMateriauTab1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxAutreMateriauTab1.SelectedIndexChanged
        ActualiserParametreAutreMateriau("Tab1", Donnee_logicielDataSet1)
    End Sub

End Class
