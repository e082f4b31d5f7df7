' Wires the soil-data controls on four tabs of the form to shared helper methods that show or hide
' input groups and fill in material parameters. Each handler passes a tab name from "Tab1" to
' "Tab4" together with the typed dataset of the same number, so the helpers know which controls
' and data to use; the name and the dataset index must always match. Ticking a level checkbox
' reveals that level's choices. Picking a method radio button shows its input group, hides the
' other methods' groups and derives parameters from the dataset. Losing a radio check or changing
' the soil combo refreshes the parameters, and each text box is validated as numeric on every
' change.
Imports CalculLineaireClassLib
Imports GMap.NET
Imports System.Data.SqlClient
Imports System.Web
Imports GMap.NET.MapProviders
Imports System.Math
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers
Imports System.Data.OleDb
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.DataVisualization
Imports System.Web.UI.DataVisualization.Charting
Imports System.Drawing.Printing
Imports System.Security.AccessControl
Imports System.Data.Common

Partial Class FStructure
    Inherits Form


#Region "Sol Tab donnee sol"

#Region "Programme Tab Donnée"

    ''' <summary>
    ''' Soto method on Tab1: the George and CBR groups are hidden before the Soto group is shown, so
    ''' only one level-2 method group is visible at a time.
    ''' </summary>
    Private Sub RadioButtonNiveau2SotoSolTab1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2SotoSolTab1.CheckedChanged
        If RadioButtonNiveau2SotoSolTab1.Checked Then
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab1")
            FaireDisparaitreCaseNiveau2CBRSol("Tab1")
            FaireApparaitreCaseNiveau2SotoSol("Tab1")
            ' Soto goes through VerifierSiParametrebSoto rather than
            ' DeterminerParametreMateriauSolNiveau2, which the George handlers use; the separate
            ' b-parameter window opened by the ButtonNiveau2SolbSoto buttons belongs to this path.
            VerifierSiParametrebSoto("Tab1", Donnee_logicielDataSet1)

        Else
            ' This branch runs whenever this button loses its check, for example when another
            ' option takes over. The material parameters are then recomputed from
            ' Donnee_logicielDataSet1 so they stop reflecting the deselected method.
            MettreAJourParametreMateriauSol("Tab1", Donnee_logicielDataSet1)
        End If
    End Sub

    ''' <summary>
    ''' The CBR choice only switches which input group is visible. It has no Else branch, so
    ''' deselecting CBR never triggers a parameter refresh, unlike the Soto and George buttons.
    ''' </summary>
    Private Sub RadioButtonNiveau2CBRSolTab1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2CBRSolTab1.CheckedChanged
        If RadioButtonNiveau2CBRSolTab1.Checked Then
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab1")
            FaireApparaitreCaseNiveau2CBRSol("Tab1")
            FaireDisparaitreCaseNiveau2SotoSol("Tab1")
        End If
    End Sub

    ''' <summary>
    ''' Changing the soil type invalidates every derived parameter, so the same refresh used on
    ''' radio deselection runs here against dataset 1.
    ''' </summary>
    Private Sub ComboBoxSolTab1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxSolTab1.SelectedIndexChanged

        MettreAJourParametreMateriauSol("Tab1", Donnee_logicielDataSet1)
    End Sub

    'Detecte si un élement change dans la combobox
    Private Sub ComboBoxNiveau1SolLabTab1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1SolLabTab1.SelectedIndexChanged
        ' The lab and field combos both go through the same Selectionne helper. That helper, not
        ' this handler, decides which of the two selections applies.
        DeterminerParametreMateriausolNiveau1Selectionne("Tab1", Donnee_logicielDataSet1)
    End Sub

    'Detecte si un élement change dans la combobox
    Private Sub ComboBoxNiveau1SolTerrainDonneeTab1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1SolTerrainDonneeTab1.SelectedIndexChanged
        ' Identical call to the lab combo's handler; both level-1 data sources feed one
        ' recomputation for Tab1.
        DeterminerParametreMateriausolNiveau1Selectionne("Tab1", Donnee_logicielDataSet1)
    End Sub

    'Detecte si un élement change dans la combobox
    Private Sub ComboBoxNiveau2SolGeorgeTab1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau2SolGeorgeTab1.SelectedIndexChanged
        ' A new George material choice recomputes level-2 parameters through the
        ' Niveau2Selectionne helper, separate from the level-1 one.
        DeterminerParametreMateriauSolNiveau2Selectionne("Tab1", Donnee_logicielDataSet1)
    End Sub

    ''' <summary>
    ''' TextChanged fires on each keystroke and on programmatic assignments too, so
    ''' VerifierSiNumeriqueTab runs for every intermediate value typed into the box.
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
    ''' Besides validating, this box controls whether the George Cu input is offered, based on the
    ''' fines value typed.
    ''' </summary>
    Private Sub TextBoxNiveau2SolFineGeorgeTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolFineGeorgeTab1.TextChanged
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau2SolFineGeorgeTab1)

        ' IsNumeric guards the comparison below: with a non-numeric string, comparing Text to 35
        ' would need a string-to-Double conversion that throws.
        If IsNumeric(TextBoxNiveau2SolFineGeorgeTab1.Text) = True Then
            ' Text is converted to a number for the comparison with 35. For example, "20" shows
            ' the Cu box, while "35" or "60" hides it, because the test is strictly less than.
            ' Both IsNumeric and this conversion follow the current culture's number format.
            If TextBoxNiveau2SolFineGeorgeTab1.Text < 35 Then
                FaireApparaitreCaseNiveau2GeorgeSolCu("Tab1")
            Else
                FaireDisparaitreCaseNiveau2GeorgeSolCu("Tab1")
            End If
        Else
            ' Empty or non-numeric text, such as a partly typed value, also hides the Cu box, so
            ' it never stays visible on unparseable input.
            FaireDisparaitreCaseNiveau2GeorgeSolCu("Tab1")
        End If

    End Sub
    ''' <summary>
    ''' Only numeric validation here; this value does not toggle any other control.
    ''' </summary>
    Private Sub TextBoxNiveau2SolWoptGeorgeTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolWoptGeorgeTab1.TextChanged
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau2SolWoptGeorgeTab1)
    End Sub
    Private Sub TextBoxNiveau2SolWGeorgeTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolWGeorgeTab1.TextChanged
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau2SolWGeorgeTab1)

    End Sub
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
    ''' The Soto inputs are validated the same way as the George ones; none of them changes
    ''' visibility.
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
    ''' The CBR value is only validated. Since the CBR radio triggers no recomputation, nothing here
    ''' derives parameters from it either.
    ''' </summary>
    Private Sub TextBoxNiveau2SolCBRTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolCBRTab1.TextChanged
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau2SolCBRTab1)
    End Sub
#End Region

#Region "Programme Tab1"

    ''' <summary>
    ''' Despite the region title, the handlers from here on drive Tab2 and Donnee_logicielDataSet2.
    ''' Show opens the b-parameter form without blocking, so the user can keep editing this form
    ''' while it is open.
    ''' </summary>
    Private Sub ButtonNiveau2SolbSotoTab2_Click(sender As Object, e As EventArgs) Handles ButtonNiveau2SolbSotoTab2.Click
        FParametreb.Show()
    End Sub

    ''' <summary>
    ''' Unticking level 1 hides both level-1 groups and resets its radio buttons, so re-ticking
    ''' starts from a state where neither Lab nor Terrain is chosen.
    ''' </summary>
    Private Sub CheckBoxNiveau1SolTab2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1SolTab2.CheckedChanged
        If CheckBoxNiveau1SolTab2.Checked Then
            FaireApparaitreBoutonNiveau1Sol("Tab2")
        Else
            FaireDisparaitreCaseNiveau1LabSol("Tab2")
            FaireDisparaitreCaseNiveau1TerrainSol("Tab2")
            ' Clearing Checked on a button that was selected raises its CheckedChanged, whose Else
            ' branch calls MettreAJourParametreMateriauSol. Unticking the level therefore
            ' refreshes the parameters as a side effect.
            RadioButtonNiveau1LabSolTab2.Checked = False
            RadioButtonNiveau1TerrainSolTab2.Checked = False
            RadioButtonNiveau1LabSolTab2.Visible = False
            RadioButtonNiveau1TerrainSolTab2.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Level 2 has three methods, so all three groups are hidden and all three radios are cleared
    ''' and hidden when the level is unticked.
    ''' </summary>
    Private Sub CheckBoxNiveau2SolTab2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2SolTab2.CheckedChanged
        If CheckBoxNiveau2SolTab2.Checked Then
            FaireApparaitreBoutonNiveau2Sol("Tab2")
        Else
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab2")
            FaireDisparaitreCaseNiveau2SotoSol("Tab2")
            FaireDisparaitreCaseNiveau2CBRSol("Tab2")
            ' Clearing the George or Soto button refreshes parameters through its Else branch, but
            ' clearing CBR does not, since that handler has no Else.
            RadioButtonNiveau2CBRSolTab2.Checked = False
            RadioButtonNiveau2GeorgeSolTab2.Checked = False
            RadioButtonNiveau2SotoSolTab2.Checked = False
            RadioButtonNiveau2CBRSolTab2.Visible = False
            RadioButtonNiveau2GeorgeSolTab2.Visible = False
            RadioButtonNiveau2SotoSolTab2.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Level 3 has no method choice, so ticking it both shows its controls and computes its
    ''' parameters straight away from dataset 2.
    ''' </summary>
    Private Sub CheckBoxNiveau3SolTab2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3SolTab2.CheckedChanged
        If CheckBoxNiveau3SolTab2.Checked Then
            FaireApparaitreBoutonNiveau3Sol("Tab2")
            ' Runs only on ticking. Unticking just hides the level-3 controls and leaves any
            ' values already derived untouched.
            DeterminerParametreMateriauSolNiveau3("Tab2", Donnee_logicielDataSet2)
        Else
            FaireDisparaitreCaseNiveau3Sol("Tab2")
        End If
    End Sub

    ''' <summary>
    ''' Lab and Terrain are exclusive views of level 1: showing one hides the other before
    ''' parameters are derived for the Lab choice.
    ''' </summary>
    Private Sub RadioButtonNiveau1LabSolTab2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1LabSolTab2.CheckedChanged
        If RadioButtonNiveau1LabSolTab2.Checked Then
            FaireApparaitreCaseNiveau1LabSol("Tab2")
            FaireDisparaitreCaseNiveau1TerrainSol("Tab2")
            ' The same Niveau1 helper serves both the Lab and Terrain buttons, so it must work out
            ' which source is active from the tab's controls.
            DeterminerParametreMateriauSolNiveau1("Tab2", Donnee_logicielDataSet2)

        Else
            ' Reached when Lab loses its check, including through the level-1 checkbox being
            ' unticked.
            MettreAJourParametreMateriauSol("Tab2", Donnee_logicielDataSet2)
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the Lab handler: the field group is shown, the lab group hidden, then the same
    ''' level-1 derivation runs.
    ''' </summary>
    Private Sub RadioButtonNiveau1TerrainSolTab2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1TerrainSolTab2.CheckedChanged
        If RadioButtonNiveau1TerrainSolTab2.Checked Then
            FaireApparaitreCaseNiveau1TerrainSol("Tab2")
            FaireDisparaitreCaseNiveau1LabSol("Tab2")
            DeterminerParametreMateriauSolNiveau1("Tab2", Donnee_logicielDataSet2)
        Else
            MettreAJourParametreMateriauSol("Tab2", Donnee_logicielDataSet2)
        End If
    End Sub

    ''' <summary>
    ''' George is the only level-2 method that derives parameters on selection, through
    ''' DeterminerParametreMateriauSolNiveau2.
    ''' </summary>
    Private Sub RadioButtonNiveau2GeorgeSolTab2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2GeorgeSolTab2.CheckedChanged
        If RadioButtonNiveau2GeorgeSolTab2.Checked Then
            FaireApparaitreCaseNiveau2GeorgeSol("Tab2")
            FaireDisparaitreCaseNiveau2CBRSol("Tab2")
            FaireDisparaitreCaseNiveau2SotoSol("Tab2")
            ' Called after the group is made visible, so the helper sees the George inputs in
            ' their shown state.
            DeterminerParametreMateriauSolNiveau2("Tab2", Donnee_logicielDataSet2)

        Else
            MettreAJourParametreMateriauSol("Tab2", Donnee_logicielDataSet2)
        End If
    End Sub

    ''' <summary>
    ''' Same sequence as the Tab1 Soto handler, applied to Tab2 and dataset 2.
    ''' </summary>
    Private Sub RadioButtonNiveau2SotoSolTab2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2SotoSolTab2.CheckedChanged
        If RadioButtonNiveau2SotoSolTab2.Checked Then
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab2")
            FaireDisparaitreCaseNiveau2CBRSol("Tab2")
            FaireApparaitreCaseNiveau2SotoSol("Tab2")
            ' Checks for the Soto b parameter instead of deriving level-2 values directly.
            VerifierSiParametrebSoto("Tab2", Donnee_logicielDataSet2)

        Else
            MettreAJourParametreMateriauSol("Tab2", Donnee_logicielDataSet2)
        End If
    End Sub

    ''' <summary>
    ''' Visibility switch only; selecting or clearing CBR does not touch the parameters.
    ''' </summary>
    Private Sub RadioButtonNiveau2CBRSolTab2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2CBRSolTab2.CheckedChanged
        If RadioButtonNiveau2CBRSolTab2.Checked Then
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab2")
            FaireApparaitreCaseNiveau2CBRSol("Tab2")
            FaireDisparaitreCaseNiveau2SotoSol("Tab2")
        End If
    End Sub

    ''' <summary>
    ''' The soil-type combo of Tab2 triggers a full parameter refresh against dataset 2.
    ''' </summary>
    Private Sub ComboBoxSolTab2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxSolTab2.SelectedIndexChanged

        MettreAJourParametreMateriauSol("Tab2", Donnee_logicielDataSet2)
    End Sub

    'Detecte si un élement change dans la combobox
    Private Sub ComboBoxNiveau1SolLabTab2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1SolLabTab2.SelectedIndexChanged
        ' Lab and field combos share one recomputation path for Tab2.
        DeterminerParametreMateriausolNiveau1Selectionne("Tab2", Donnee_logicielDataSet2)
    End Sub

    'Detecte si un élement change dans la combobox
    Private Sub ComboBoxNiveau1SolTerrainDonneeTab2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1SolTerrainDonneeTab2.SelectedIndexChanged
        DeterminerParametreMateriausolNiveau1Selectionne("Tab2", Donnee_logicielDataSet2)
    End Sub

    'Detecte si un élement change dans la combobox
    Private Sub ComboBoxNiveau2SolGeorgeTab2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau2SolGeorgeTab2.SelectedIndexChanged
        ' The George material list recomputes level-2 values for Tab2.
        DeterminerParametreMateriauSolNiveau2Selectionne("Tab2", Donnee_logicielDataSet2)
    End Sub

    'tab2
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
    ''' Same fines rule as Tab1: the Cu box is offered only for a numeric value below 35.
    ''' </summary>
    Private Sub TextBoxNiveau2SolFineGeorgeTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolFineGeorgeTab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau2SolFineGeorgeTab2)

        If IsNumeric(TextBoxNiveau2SolFineGeorgeTab2.Text) = True Then
            ' Numeric conversion of Text; for example "34.5" is below 35 and shows Cu, while "35"
            ' hides it.
            If TextBoxNiveau2SolFineGeorgeTab2.Text < 35 Then
                FaireApparaitreCaseNiveau2GeorgeSolCu("Tab2")
            Else
                FaireDisparaitreCaseNiveau2GeorgeSolCu("Tab2")
            End If
        Else
            FaireDisparaitreCaseNiveau2GeorgeSolCu("Tab2")
        End If

    End Sub
    Private Sub TextBoxNiveau2SolWoptGeorgeTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolWoptGeorgeTab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau2SolWoptGeorgeTab2)
    End Sub
    Private Sub TextBoxNiveau2SolWGeorgeTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolWGeorgeTab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau2SolWGeorgeTab2)

    End Sub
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
    Private Sub TextBoxNiveau2SolFineSotoTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolFineSotoTab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau2SolFineSotoTab2)
    End Sub
    Private Sub TextBoxNiveau2SolSatSotoTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolSatSotoTab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau2SolSatSotoTab2)
    End Sub
    Private Sub TextBoxNiveau2SolModuleSotoTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolModuleSotoTab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau2SolModuleSotoTab2)
    End Sub
    Private Sub TextBoxNiveau2SolCBRTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolCBRTab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau2SolCBRTab2)
    End Sub
#End Region

#Region "Programme Tab 3"

    ''' <summary>
    ''' Tab3 handlers start here; each one targets "Tab3" and Donnee_logicielDataSet3, and the
    ''' b-parameter form opens without blocking.
    ''' </summary>
    Private Sub ButtonNiveau2SolbSotoTab3_Click(sender As Object, e As EventArgs) Handles ButtonNiveau2SolbSotoTab3.Click
        FParametreb.Show()
    End Sub

    ''' <summary>
    ''' Unticking clears both level-1 radios. Any button that was checked refreshes parameters
    ''' through its own Else branch before it is hidden.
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
    ''' Resets all three level-2 method buttons and groups for Tab3. Only a cleared George or Soto
    ''' button triggers a refresh.
    ''' </summary>
    Private Sub CheckBoxNiveau2SolTab3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2SolTab3.CheckedChanged
        If CheckBoxNiveau2SolTab3.Checked Then
            FaireApparaitreBoutonNiveau2Sol("Tab3")
        Else
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab3")
            FaireDisparaitreCaseNiveau2SotoSol("Tab3")
            FaireDisparaitreCaseNiveau2CBRSol("Tab3")
            RadioButtonNiveau2CBRSolTab3.Checked = False
            RadioButtonNiveau2GeorgeSolTab3.Checked = False
            RadioButtonNiveau2SotoSolTab3.Checked = False
            RadioButtonNiveau2CBRSolTab3.Visible = False
            RadioButtonNiveau2GeorgeSolTab3.Visible = False
            RadioButtonNiveau2SotoSolTab3.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Ticking level 3 shows and computes at once, because there is no method to pick first.
    ''' </summary>
    Private Sub CheckBoxNiveau3SolTab3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3SolTab3.CheckedChanged
        If CheckBoxNiveau3SolTab3.Checked Then
            FaireApparaitreBoutonNiveau3Sol("Tab3")
            DeterminerParametreMateriauSolNiveau3("Tab3", Donnee_logicielDataSet3)
        Else
            FaireDisparaitreCaseNiveau3Sol("Tab3")
        End If
    End Sub

    ''' <summary>
    ''' Shows the lab group, hides the field group, then derives level-1 parameters from dataset 3.
    ''' </summary>
    Private Sub RadioButtonNiveau1LabSolTab3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1LabSolTab3.CheckedChanged
        If RadioButtonNiveau1LabSolTab3.Checked Then
            FaireApparaitreCaseNiveau1LabSol("Tab3")
            FaireDisparaitreCaseNiveau1TerrainSol("Tab3")
            DeterminerParametreMateriauSolNiveau1("Tab3", Donnee_logicielDataSet3)
        Else
            MettreAJourParametreMateriauSol("Tab3", Donnee_logicielDataSet3)
        End If
    End Sub

    ''' <summary>
    ''' Field variant of level 1 for Tab3; it uses the same derivation helper as Lab.
    ''' </summary>
    Private Sub RadioButtonNiveau1TerrainSolTab3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1TerrainSolTab3.CheckedChanged
        If RadioButtonNiveau1TerrainSolTab3.Checked Then
            FaireApparaitreCaseNiveau1TerrainSol("Tab3")
            FaireDisparaitreCaseNiveau1LabSol("Tab3")
            DeterminerParametreMateriauSolNiveau1("Tab3", Donnee_logicielDataSet3)
        Else
            MettreAJourParametreMateriauSol("Tab3", Donnee_logicielDataSet3)
        End If
    End Sub

    ''' <summary>
    ''' The George selection derives level-2 parameters immediately after revealing its inputs.
    ''' </summary>
    Private Sub RadioButtonNiveau2GeorgeSolTab3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2GeorgeSolTab3.CheckedChanged
        If RadioButtonNiveau2GeorgeSolTab3.Checked Then
            FaireApparaitreCaseNiveau2GeorgeSol("Tab3")
            FaireDisparaitreCaseNiveau2CBRSol("Tab3")
            FaireDisparaitreCaseNiveau2SotoSol("Tab3")
            DeterminerParametreMateriauSolNiveau2("Tab3", Donnee_logicielDataSet3)

        Else
            MettreAJourParametreMateriauSol("Tab3", Donnee_logicielDataSet3)
        End If
    End Sub

    ''' <summary>
    ''' Soto on Tab3 hides the other method groups and then checks for the b parameter in dataset 3.
    ''' </summary>
    Private Sub RadioButtonNiveau2SotoSolTab3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2SotoSolTab3.CheckedChanged
        If RadioButtonNiveau2SotoSolTab3.Checked Then
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab3")
            FaireDisparaitreCaseNiveau2CBRSol("Tab3")
            FaireApparaitreCaseNiveau2SotoSol("Tab3")
            VerifierSiParametrebSoto("Tab3", Donnee_logicielDataSet3)

        Else
            MettreAJourParametreMateriauSol("Tab3", Donnee_logicielDataSet3)
        End If
    End Sub

    ''' <summary>
    ''' CBR on Tab3 changes visibility only and has no deselection branch.
    ''' </summary>
    Private Sub RadioButtonNiveau2CBRSolTab3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2CBRSolTab3.CheckedChanged
        If RadioButtonNiveau2CBRSolTab3.Checked Then
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab3")
            FaireApparaitreCaseNiveau2CBRSol("Tab3")
            FaireDisparaitreCaseNiveau2SotoSol("Tab3")
        End If
    End Sub

    ''' <summary>
    ''' Refreshes Tab3 parameters whenever the soil type changes.
    ''' </summary>
    Private Sub ComboBoxSolTab3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxSolTab3.SelectedIndexChanged

        MettreAJourParametreMateriauSol("Tab3", Donnee_logicielDataSet3)
    End Sub

    'Detecte si un élement change dans la combobox
    Private Sub ComboBoxNiveau1SolLabTab3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1SolLabTab3.SelectedIndexChanged
        DeterminerParametreMateriausolNiveau1Selectionne("Tab3", Donnee_logicielDataSet3)
    End Sub

    'Detecte si un élement change dans la combobox
    Private Sub ComboBoxNiveau1SolTerrainDonneeTab3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1SolTerrainDonneeTab3.SelectedIndexChanged
        DeterminerParametreMateriausolNiveau1Selectionne("Tab3", Donnee_logicielDataSet3)
    End Sub

    'Detecte si un élement change dans la combobox
    Private Sub ComboBoxNiveau2SolGeorgeTab3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau2SolGeorgeTab3.SelectedIndexChanged
        DeterminerParametreMateriauSolNiveau2Selectionne("Tab3", Donnee_logicielDataSet3)
    End Sub

    'tab3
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
    ''' Validates the fines value and shows the Cu input only for numbers strictly below 35;
    ''' non-numeric text hides it.
    ''' </summary>
    Private Sub TextBoxNiveau2SolFineGeorgeTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolFineGeorgeTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau2SolFineGeorgeTab3)

        If IsNumeric(TextBoxNiveau2SolFineGeorgeTab3.Text) = True Then
            ' The string is compared numerically. "10" shows Cu, while "35" and anything above
            ' hide it.
            If TextBoxNiveau2SolFineGeorgeTab3.Text < 35 Then
                FaireApparaitreCaseNiveau2GeorgeSolCu("Tab3")
            Else
                FaireDisparaitreCaseNiveau2GeorgeSolCu("Tab3")
            End If
        Else
            FaireDisparaitreCaseNiveau2GeorgeSolCu("Tab3")
        End If

    End Sub
    Private Sub TextBoxNiveau2SolWoptGeorgeTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolWoptGeorgeTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau2SolWoptGeorgeTab3)
    End Sub
    Private Sub TextBoxNiveau2SolWGeorgeTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolWGeorgeTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau2SolWGeorgeTab3)

    End Sub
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
    Private Sub TextBoxNiveau2SolFineSotoTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolFineSotoTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau2SolFineSotoTab3)
    End Sub
    Private Sub TextBoxNiveau2SolSatSotoTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolSatSotoTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau2SolSatSotoTab3)
    End Sub
    Private Sub TextBoxNiveau2SolModuleSotoTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolModuleSotoTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau2SolModuleSotoTab3)
    End Sub
    Private Sub TextBoxNiveau2SolCBRTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolCBRTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau2SolCBRTab3)
    End Sub
#End Region

#Region "Programme Tab4"

    ''' <summary>
    ''' Tab4 handlers use "Tab4" with Donnee_logicielDataSet4; this button opens the b-parameter
    ''' form without blocking.
    ''' </summary>
    Private Sub ButtonNiveau2SolbSotoTab4_Click(sender As Object, e As EventArgs) Handles ButtonNiveau2SolbSotoTab4.Click
        FParametreb.Show()
    End Sub

    ''' <summary>
    ''' Unticking resets both level-1 radios for Tab4; a previously checked one triggers a refresh
    ''' through its Else branch.
    ''' </summary>
    Private Sub CheckBoxNiveau1SolTab4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1SolTab4.CheckedChanged
        If CheckBoxNiveau1SolTab4.Checked Then
            FaireApparaitreBoutonNiveau1Sol("Tab4")
        Else
            FaireDisparaitreCaseNiveau1LabSol("Tab4")
            FaireDisparaitreCaseNiveau1TerrainSol("Tab4")
            RadioButtonNiveau1LabSolTab4.Checked = False
            RadioButtonNiveau1TerrainSolTab4.Checked = False
            RadioButtonNiveau1LabSolTab4.Visible = False
            RadioButtonNiveau1TerrainSolTab4.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Clears and hides every level-2 method for Tab4, leaving no method selected when the level is
    ''' re-ticked.
    ''' </summary>
    Private Sub CheckBoxNiveau2SolTab4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2SolTab4.CheckedChanged
        If CheckBoxNiveau2SolTab4.Checked Then
            FaireApparaitreBoutonNiveau2Sol("Tab4")
        Else
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab4")
            FaireDisparaitreCaseNiveau2SotoSol("Tab4")
            FaireDisparaitreCaseNiveau2CBRSol("Tab4")
            RadioButtonNiveau2CBRSolTab4.Checked = False
            RadioButtonNiveau2GeorgeSolTab4.Checked = False
            RadioButtonNiveau2SotoSolTab4.Checked = False
            RadioButtonNiveau2CBRSolTab4.Visible = False
            RadioButtonNiveau2GeorgeSolTab4.Visible = False
            RadioButtonNiveau2SotoSolTab4.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Level 3 for Tab4 shows its controls and derives parameters in one step.
    ''' </summary>
    Private Sub CheckBoxNiveau3SolTab4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3SolTab4.CheckedChanged
        If CheckBoxNiveau3SolTab4.Checked Then
            FaireApparaitreBoutonNiveau3Sol("Tab4")
            DeterminerParametreMateriauSolNiveau3("Tab4", Donnee_logicielDataSet4)
        Else
            FaireDisparaitreCaseNiveau3Sol("Tab4")
        End If
    End Sub

    ''' <summary>
    ''' The Lab choice on Tab4 swaps the visible level-1 group and recomputes from dataset 4.
    ''' </summary>
    Private Sub RadioButtonNiveau1LabSolTab4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1LabSolTab4.CheckedChanged
        If RadioButtonNiveau1LabSolTab4.Checked Then
            FaireApparaitreCaseNiveau1LabSol("Tab4")
            FaireDisparaitreCaseNiveau1TerrainSol("Tab4")
            DeterminerParametreMateriauSolNiveau1("Tab4", Donnee_logicielDataSet4)

        Else
            MettreAJourParametreMateriauSol("Tab4", Donnee_logicielDataSet4)
        End If
    End Sub

    ''' <summary>
    ''' The Terrain choice mirrors Lab; both call the same level-1 helper.
    ''' </summary>
    Private Sub RadioButtonNiveau1TerrainSolTab4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1TerrainSolTab4.CheckedChanged
        If RadioButtonNiveau1TerrainSolTab4.Checked Then
            FaireApparaitreCaseNiveau1TerrainSol("Tab4")
            FaireDisparaitreCaseNiveau1LabSol("Tab4")
            DeterminerParametreMateriauSolNiveau1("Tab4", Donnee_logicielDataSet4)
        Else
            MettreAJourParametreMateriauSol("Tab4", Donnee_logicielDataSet4)
        End If
    End Sub

    ''' <summary>
    ''' The George choice shows its inputs and then derives level-2 values for Tab4.
    ''' </summary>
    Private Sub RadioButtonNiveau2GeorgeSolTab4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2GeorgeSolTab4.CheckedChanged
        If RadioButtonNiveau2GeorgeSolTab4.Checked Then
            FaireApparaitreCaseNiveau2GeorgeSol("Tab4")
            FaireDisparaitreCaseNiveau2CBRSol("Tab4")
            FaireDisparaitreCaseNiveau2SotoSol("Tab4")
            DeterminerParametreMateriauSolNiveau2("Tab4", Donnee_logicielDataSet4)

        Else
            MettreAJourParametreMateriauSol("Tab4", Donnee_logicielDataSet4)
        End If
    End Sub

    ''' <summary>
    ''' The Soto choice hides the George and CBR groups and then runs the b-parameter check on
    ''' dataset 4.
    ''' </summary>
    Private Sub RadioButtonNiveau2SotoSolTab4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2SotoSolTab4.CheckedChanged
        If RadioButtonNiveau2SotoSolTab4.Checked Then
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab4")
            FaireDisparaitreCaseNiveau2CBRSol("Tab4")
            FaireApparaitreCaseNiveau2SotoSol("Tab4")
            VerifierSiParametrebSoto("Tab4", Donnee_logicielDataSet4)

        Else
            MettreAJourParametreMateriauSol("Tab4", Donnee_logicielDataSet4)
        End If
    End Sub

    ''' <summary>
    ''' CBR on Tab4 only changes which group is visible.
    ''' </summary>
    Private Sub RadioButtonNiveau2CBRSolTab4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2CBRSolTab4.CheckedChanged
        If RadioButtonNiveau2CBRSolTab4.Checked Then
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab4")
            FaireApparaitreCaseNiveau2CBRSol("Tab4")
            FaireDisparaitreCaseNiveau2SotoSol("Tab4")
        End If
    End Sub

    ''' <summary>
    ''' A soil-type change on Tab4 refreshes the parameters from dataset 4.
    ''' </summary>
    Private Sub ComboBoxSolTab4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxSolTab4.SelectedIndexChanged

        MettreAJourParametreMateriauSol("Tab4", Donnee_logicielDataSet4)
    End Sub

    'Detecte si un élement change dans la combobox
    Private Sub ComboBoxNiveau1SolLabTab4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1SolLabTab4.SelectedIndexChanged
        ' The lab and field combos of Tab4 both feed the shared level-1 selection helper.
        DeterminerParametreMateriausolNiveau1Selectionne("Tab4", Donnee_logicielDataSet4)
    End Sub

    'Detecte si un élement change dans la combobox
    Private Sub ComboBoxNiveau1SolTerrainDonneeTab4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1SolTerrainDonneeTab4.SelectedIndexChanged
        DeterminerParametreMateriausolNiveau1Selectionne("Tab4", Donnee_logicielDataSet4)
    End Sub

    'Detecte si un élement change dans la combobox
    Private Sub ComboBoxNiveau2SolGeorgeTab4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau2SolGeorgeTab4.SelectedIndexChanged
        ' Recomputes level-2 values when the George material changes on Tab4.
        DeterminerParametreMateriauSolNiveau2Selectionne("Tab4", Donnee_logicielDataSet4)
    End Sub

    'tab4
    Private Sub TextBoxNiveau1SolK1LabTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolK1LabTab4.TextChanged
        ' Each keystroke in the K1 box runs numeric validation scoped to Tab4.
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau1SolK1LabTab4)
    End Sub
    Private Sub TextBoxNiveau1SolK2LabTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolK2LabTab4.TextChanged
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau1SolK2LabTab4)
    End Sub

    ''' <summary>
    ''' Same validation for the K3 lab value; like K1 and K2, it changes no visibility.
    ''' </summary>
    Private Sub TextBoxNiveau1SolK3LabTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolK3LabTab4.TextChanged
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau1SolK3LabTab4)
    End Sub
#End Region

#End Region
End Class
