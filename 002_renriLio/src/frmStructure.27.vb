' Routes the user's actions on the granular-material tabs Tab7 to Tab10, and on the soil section
' of Tab1, to shared helper methods that take the tab name as a string. Check boxes for levels 1,
' 2 and 3 call the Bouton helpers when checked and the Case hiding helpers when cleared. Radio
' buttons choose one input method within a level, and combo boxes and text boxes pass their
' changes on to the parameter and numeric-check helpers. Each handler pairs its tab string with
' the data set of the same number, so Tab8 goes with BD_renriLioDataSet8 and Tab1 with
' BD_renriLioDataSet1. Clearing a radio button in code raises its CheckedChanged event again, so
' several handlers indirectly run the Else branches of others.
Imports System.Drawing.Text
Imports iTextSharp.text.pdf
Imports iTextSharp.text
Imports System.Data.SqlClient


Partial Class frmStructure
    Inherits System.Windows.Forms.Form

#Region "Partie Tab7"
    ''' <summary>
    ''' The Else branch runs whenever this button loses its check. That happens when another option
    ''' in its group is picked or when code sets Checked to False. Each switch away from Mellizo on
    ''' Tab7 therefore ends in a call to MettreAJourParametreMateriauGranulaire with
    ''' BD_renriLioDataSet7.
    ''' </summary>
    Private Sub RadioButtonNiveau2MellizoGranulaireTab7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2MellizoGranulaireTab7.CheckedChanged
        ' Of the three group helpers called here, only the Mellizo one is an Apparaitre call. The
        ' level 1 data group and the CBR group both go through Disparaitre helpers.
        If RadioButtonNiveau2MellizoGranulaireTab7.Checked = True Then
            FaireDisparaitreCaseNiveau1DonneeGranulaire(Tab:="Tab7")
            FaireApparaitreCaseNiveau2MellizoGranulaire(Tab:="Tab7")
            FaireDisparaitreCaseNiveau2CBRGranulaire(Tab:="Tab7")
            ' The parameters are determined only after the Mellizo fields are made visible. The
            ' tab name and the data set travel together: "Tab7" always goes with
            ' BD_renriLioDataSet7, and every handler of a tab has to keep that pair.
            DeterminerParametreMateriauGranulaireNiveau2(Tab:="Tab7", BD_renriLioDataSet7)
        Else
            MettreAJourParametreMateriauGranulaire(Tab:="Tab7", BD_renriLioDataSet7)
        End If
    End Sub

    ''' <summary>
    ''' This handler has no Else branch and calls no Determiner method, unlike the Mellizo handler.
    ''' Neither selecting nor leaving the CBR option calls a parameter helper with
    ''' BD_renriLioDataSet7.
    ''' </summary>
    Private Sub RadioButtonNiveau2CBRGranulaireTab7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2CBRGranulaireTab7.CheckedChanged
        If RadioButtonNiveau2CBRGranulaireTab7.Checked = True Then
            FaireapparaitreCaseNiveau2CBRGranulaire(Tab:="Tab7")
            FaireDisparaitreCaseNiveau2MellizoGranulaire(Tab:="Tab7")
            FaireDisparaitreCaseNiveau1DonneeGranulaire(Tab:="Tab7")
        End If
    End Sub

    ''' <summary>
    ''' SelectedIndexChanged is raised by a user choice and also whenever code changes
    ''' SelectedIndex. The update for Tab7 therefore also runs during any programmatic change of
    ''' this combo box, not only on clicks.
    ''' </summary>
    Private Sub ComboBoxGranulaireTab7_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxGranulaireTab7.SelectedIndexChanged
        MettreAJourParametreMateriauGranulaire(Tab:="Tab7", BD_renriLioDataSet7)
    End Sub

    ''' <summary>
    ''' The level 1 choice goes to the Selectionne variant, which takes the same tab string and data
    ''' set pair as the radio handlers. The level 2 data combo below has its own Selectionne method.
    ''' </summary>
    Private Sub ComboBoxNiveau1GranulaireTab7_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1GranulaireTab7.SelectedIndexChanged
        DeterminerParametreMateriauGranulaireNiveau1Selectionne(Tab:="Tab7", BD_renriLioDataSet7)
    End Sub

    ''' <summary>
    ''' A change in the level 2 data combo box is handled separately from the Mellizo radio button,
    ''' even though both lead to level 2 parameter methods for Tab7.
    ''' </summary>
    Private Sub ComboBoxNiveau2GranulaireDonneeTab7_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau2GranulaireDonneeTab7.SelectedIndexChanged
        DeterminerParametreMateriauGranulaireNiveau2Selectionne(Tab:="Tab7", BD_renriLioDataSet7)
    End Sub

    ''' <summary>
    ''' Every text box on the tab goes through VerifierSiNumeriqueTab, with the tab name and its own
    ''' control passed explicitly. TextChanged fires on each keystroke and also when code assigns
    ''' Text. A partial entry such as "1." or "-" therefore reaches the check before the user has
    ''' finished typing.
    ''' </summary>
    Private Sub TextBoxNiveau1GranulaireK1LabTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK1LabTab7.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab7", TextboxEntree:=TextBoxNiveau1GranulaireK1LabTab7)
    End Sub

    Private Sub TextBoxNiveau1GranulaireK2LabTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK2LabTab7.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab7", TextboxEntree:=TextBoxNiveau1GranulaireK2LabTab7)
    End Sub

    Private Sub TextBoxNiveau1GranulaireK3LabTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK3LabTab7.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab7", TextboxEntree:=TextBoxNiveau1GranulaireK3LabTab7)
    End Sub

    ''' <summary>
    ''' The level 2 fields start here and follow the same one-line pattern as the level 1 K fields
    ''' above. The check is the same whichever level 2 method, Mellizo or CBR, is selected.
    ''' </summary>
    Private Sub TextBoxNiveau2GranulaireFineTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireFineTab7.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab7", TextboxEntree:=TextBoxNiveau2GranulaireFineTab7)
    End Sub

    Private Sub TextBoxNiveau2GranulaireCuTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireCuTab7.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab7", TextboxEntree:=TextBoxNiveau2GranulaireCuTab7)
    End Sub

    Private Sub TextBoxNiveau2GranulaireWoptTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireWoptTab7.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab7", TextboxEntree:=TextBoxNiveau2GranulaireWoptTab7)
    End Sub

    Private Sub TextBoxNiveau2GranulaireSatTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireSatTab7.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab7", TextboxEntree:=TextBoxNiveau2GranulaireSatTab7)
    End Sub

    Private Sub TextBoxNiveau2GranulaireWTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireWTab7.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab7", TextboxEntree:=TextBoxNiveau2GranulaireWTab7)
    End Sub

    Private Sub TextBoxNiveau2GranulaireDensiteTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireDensiteTab7.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab7", TextboxEntree:=TextBoxNiveau2GranulaireDensiteTab7)
    End Sub

    Private Sub TextBoxNiveau2GranulaireDensiteGrainTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireDensiteGrainTab7.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab7", TextboxEntree:=TextBoxNiveau2GranulaireDensiteGrainTab7)
    End Sub

    Private Sub TextBoxNiveau2GranulaireDensiteSecheTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireDensiteSecheTab7.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab7", TextboxEntree:=TextBoxNiveau2GranulaireDensiteSecheTab7)
    End Sub

    Private Sub TextBoxNiveau2GranulaireCBRTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireCBRTab7.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab7", TextboxEntree:=TextBoxNiveau2GranulaireCBRTab7)
    End Sub

    ''' <summary>
    ''' A new field added to this tab needs its own handler like this one, with the matching tab
    ''' string. Each handler passes the tab name by hand rather than taking it from the sender.
    ''' </summary>
    Private Sub TextBoxNiveau2GranulaireAbsTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireAbsTab7.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab7", TextboxEntree:=TextBoxNiveau2GranulaireAbsTab7)
    End Sub

#End Region

#Region "Partie Tab8"


    ''' <summary>
    ''' Checking calls the level 1 Bouton helper, and clearing calls only
    ''' FaireDisparaitreCaseNiveau1LabGranulaire. This handler does not change Checked or Visible on
    ''' any radio button. The level 1 data radio button is reset by the level 2 check box handler
    ''' instead.
    ''' </summary>
    Private Sub CheckBoxNiveau1GranulaireTab8_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1GranulaireTab8.CheckedChanged
        If CheckBoxNiveau1GranulaireTab8.Checked Then
            FaireApparaitreBoutonNiveau1Granulaire(Tab:="Tab8")
        Else
            FaireDisparaitreCaseNiveau1LabGranulaire(Tab:="Tab8")
        End If
    End Sub

    ''' <summary>
    ''' Clearing level 2 hides the level 1 data group and its radio button as well as both level 2
    ''' groups. On this tab, the level 1 data option is tied to the level 2 check box rather than to
    ''' the level 1 one.
    ''' </summary>
    Private Sub CheckBoxNiveau2GranulaireTab8_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2GranulaireTab8.CheckedChanged
        If CheckBoxNiveau2GranulaireTab8.Checked Then
            FaireApparaitreBoutonNiveau2Granulaire(Tab:="Tab8")
        Else
            FaireDisparaitreCaseNiveau1DonneeGranulaire(Tab:="Tab8")
            RadioButtonNiveau1DonneeGranulaireTab8.Visible = False
            ' Setting Checked to False on a checked button raises its CheckedChanged event. The
            ' Else branch of RadioButtonNiveau1DonneeGranulaireTab8 then calls
            ' MettreAJourParametreMateriauGranulaire with BD_renriLioDataSet8. If the button was
            ' already unchecked, no event fires and no update happens.
            RadioButtonNiveau1DonneeGranulaireTab8.Checked = False

            FaireDisparaitreCaseNiveau2CBRGranulaire(Tab:="Tab8")
            FaireDisparaitreCaseNiveau2MellizoGranulaire(Tab:="Tab8")
            RadioButtonNiveau2CBRGranulaireTab8.Visible = False
            RadioButtonNiveau2MellizoGranulaireTab8.Visible = False
            ' Clearing CBR leads to no parameter call, because the CBR handler has no Else branch.
            ' Clearing Mellizo, when it was checked, runs its Else branch and updates the Tab8
            ' parameters.
            RadioButtonNiveau2CBRGranulaireTab8.Checked = False
            RadioButtonNiveau2MellizoGranulaireTab8.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Level 3 only switches between the Bouton and Case helpers and passes no data set. The soil
    ''' level 3 handler further down also calls a Determiner method.
    ''' </summary>
    Private Sub CheckBoxNiveau3GranulaireTab8_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3GranulaireTab8.CheckedChanged

        If CheckBoxNiveau3GranulaireTab8.Checked Then
            FaireApparaitreBoutonNiveau3Granulaire(Tab:="Tab8")
        Else
            FaireDisparaitreCaseNiveau3Granulaire(Tab:="Tab8")
        End If
    End Sub

    ''' <summary>
    ''' There is no Else branch and no parameter call here. Choosing the lab option swaps the
    ''' visible level 1 group and passes nothing to the parameter helpers from this handler.
    ''' </summary>
    Private Sub RadioButtonNiveau1LabGranulaireTab8_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1LabGranulaireTab8.CheckedChanged
        If RadioButtonNiveau1LabGranulaireTab8.Checked = True Then
            FaireApparaitreCaseNiveau1LabGranulaire(Tab:="Tab8")
            FaireDisparaitreCaseNiveau1DonneeGranulaire(Tab:="Tab8")
        End If
    End Sub

    ''' <summary>
    ''' When checked, this handler hides both level 2 groups first, then shows the level 1 data
    ''' group and hides the lab group. Only after that does it call
    ''' DeterminerParametreMateriauGranulaireNiveau1. The Else branch also runs on the reset done by
    ''' the level 2 check box handler.
    ''' </summary>
    Private Sub RadioButtonNiveau1DonneeGranulaireTab8_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1DonneeGranulaireTab8.CheckedChanged
        If RadioButtonNiveau1DonneeGranulaireTab8.Checked Then
            FaireDisparaitreCaseNiveau2MellizoGranulaire(Tab:="tab8")
            FaireDisparaitreCaseNiveau2CBRGranulaire(Tab:="tab8")
            FaireApparaitreCaseNiveau1DonneeGranulaire(Tab:="Tab8")
            FaireDisparaitreCaseNiveau1LabGranulaire(Tab:="Tab8")
            DeterminerParametreMateriauGranulaireNiveau1(Tab:="Tab8", BD_renriLioDataSet8)

        Else
            MettreAJourParametreMateriauGranulaire(Tab:="Tab8", BD_renriLioDataSet8)
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the Tab7 handler, using BD_renriLioDataSet8. If Mellizo and CBR share a container,
    ''' checking CBR clears this button, and this Else branch is then the only update call, since
    ''' the CBR handler makes none.
    ''' </summary>
    Private Sub RadioButtonNiveau2MellizoGranulaireTab8_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2MellizoGranulaireTab8.CheckedChanged
        If RadioButtonNiveau2MellizoGranulaireTab8.Checked = True Then
            FaireDisparaitreCaseNiveau1DonneeGranulaire(Tab:="Tab8")
            FaireApparaitreCaseNiveau2MellizoGranulaire(Tab:="Tab8")
            FaireDisparaitreCaseNiveau2CBRGranulaire(Tab:="Tab8")
            DeterminerParametreMateriauGranulaireNiveau2(Tab:="Tab8", BD_renriLioDataSet8)
        Else
            MettreAJourParametreMateriauGranulaire(Tab:="Tab8", BD_renriLioDataSet8)
        End If
    End Sub

    ''' <summary>
    ''' Shows the CBR group and hides the Mellizo and level 1 data groups. Nothing is passed to a
    ''' parameter helper here.
    ''' </summary>
    Private Sub RadioButtonNiveau2CBRGranulaireTab8_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2CBRGranulaireTab8.CheckedChanged
        If RadioButtonNiveau2CBRGranulaireTab8.Checked = True Then
            FaireapparaitreCaseNiveau2CBRGranulaire(Tab:="Tab8")
            FaireDisparaitreCaseNiveau2MellizoGranulaire(Tab:="Tab8")
            FaireDisparaitreCaseNiveau1DonneeGranulaire(Tab:="Tab8")

        End If
    End Sub

    ''' <summary>
    ''' Any change of the main material combo box, whether by the user or by code, triggers an
    ''' update for Tab8. The handler does not look at which level check boxes are checked before
    ''' doing so.
    ''' </summary>
    Private Sub ComboBoxGranulaireTab8_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxGranulaireTab8.SelectedIndexChanged
        MettreAJourParametreMateriauGranulaire(Tab:="Tab8", BD_renriLioDataSet8)
    End Sub

    ''' <summary>
    ''' Runs the level 1 Selectionne method for Tab8 even if the level 1 data option is not the
    ''' selected radio button.
    ''' </summary>
    Private Sub ComboBoxNiveau1GranulaireTab8_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1GranulaireTab8.SelectedIndexChanged
        DeterminerParametreMateriauGranulaireNiveau1Selectionne(Tab:="Tab8", BD_renriLioDataSet8)
    End Sub

    ''' <summary>
    ''' Runs the level 2 Selectionne method for Tab8 whichever level 2 radio button is checked.
    ''' </summary>
    Private Sub ComboBoxNiveau2GranulaireDonneeTab8_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau2GranulaireDonneeTab8.SelectedIndexChanged
        DeterminerParametreMateriauGranulaireNiveau2Selectionne(Tab:="Tab8", BD_renriLioDataSet8)
    End Sub

    ''' <summary>
    ''' Numeric checks for Tab8 pass the string "Tab8" together with the text box itself. These
    ''' handlers never pass BD_renriLioDataSet8.
    ''' </summary>
    Private Sub TextBoxNiveau1GranulaireK1LabTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK1LabTab8.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab8", TextboxEntree:=TextBoxNiveau1GranulaireK1LabTab8)
    End Sub

    Private Sub TextBoxNiveau1GranulaireK2LabTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK2LabTab8.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab8", TextboxEntree:=TextBoxNiveau1GranulaireK2LabTab8)
    End Sub

    Private Sub TextBoxNiveau1GranulaireK3LabTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK3LabTab8.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab8", TextboxEntree:=TextBoxNiveau1GranulaireK3LabTab8)
    End Sub

    ''' <summary>
    ''' The level 2 fine, Cu, Wopt, Sat, W, density, CBR and Abs fields each have one handler, in
    ''' the same order as on Tab7.
    ''' </summary>
    Private Sub TextBoxNiveau2GranulaireFineTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireFineTab8.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab8", TextboxEntree:=TextBoxNiveau2GranulaireFineTab8)
    End Sub

    Private Sub TextBoxNiveau2GranulaireCuTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireCuTab8.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab8", TextboxEntree:=TextBoxNiveau2GranulaireCuTab8)
    End Sub

    Private Sub TextBoxNiveau2GranulaireWoptTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireWoptTab8.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab8", TextboxEntree:=TextBoxNiveau2GranulaireWoptTab8)
    End Sub

    Private Sub TextBoxNiveau2GranulaireSatTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireSatTab8.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab8", TextboxEntree:=TextBoxNiveau2GranulaireSatTab8)
    End Sub

    Private Sub TextBoxNiveau2GranulaireWTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireWTab8.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab8", TextboxEntree:=TextBoxNiveau2GranulaireWTab8)
    End Sub

    Private Sub TextBoxNiveau2GranulaireDensiteTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireDensiteTab8.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab8", TextboxEntree:=TextBoxNiveau2GranulaireDensiteTab8)
    End Sub

    Private Sub TextBoxNiveau2GranulaireDensiteGrainTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireDensiteGrainTab8.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab8", TextboxEntree:=TextBoxNiveau2GranulaireDensiteGrainTab8)
    End Sub

    Private Sub TextBoxNiveau2GranulaireDensiteSecheTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireDensiteSecheTab8.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab8", TextboxEntree:=TextBoxNiveau2GranulaireDensiteSecheTab8)
    End Sub

    Private Sub TextBoxNiveau2GranulaireCBRTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireCBRTab8.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab8", TextboxEntree:=TextBoxNiveau2GranulaireCBRTab8)
    End Sub

    ''' <summary>
    ''' This is the last numeric check on Tab8. Any field added to the tab needs a matching handler
    ''' here.
    ''' </summary>
    Private Sub TextBoxNiveau2GranulaireAbsTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireAbsTab8.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab8", TextboxEntree:=TextBoxNiveau2GranulaireAbsTab8)
    End Sub


#End Region

#Region "Partie Tab9"

    ''' <summary>
    ''' As on Tab8, this handler does not change the level 1 radio buttons itself. It only calls the
    ''' Bouton or Case helper for Tab9.
    ''' </summary>
    Private Sub CheckBoxNiveau1GranulaireTab9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1GranulaireTab9.CheckedChanged
        If CheckBoxNiveau1GranulaireTab9.Checked Then
            FaireApparaitreBoutonNiveau1Granulaire(Tab:="Tab9")
        Else
            FaireDisparaitreCaseNiveau1LabGranulaire(Tab:="Tab9")
        End If
    End Sub

    ''' <summary>
    ''' The resets follow the same order as on Tab8. Keep the Visible and Checked changes together,
    ''' because clearing the check is what fires the radio handlers' update branches.
    ''' </summary>
    Private Sub CheckBoxNiveau2GranulaireTab9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2GranulaireTab9.CheckedChanged
        If CheckBoxNiveau2GranulaireTab9.Checked Then
            FaireApparaitreBoutonNiveau2Granulaire(Tab:="Tab9")
        Else
            FaireDisparaitreCaseNiveau1DonneeGranulaire(Tab:="Tab9")
            RadioButtonNiveau1DonneeGranulaireTab9.Visible = False
            ' Example: with the level 1 data button checked, clearing
            ' CheckBoxNiveau2GranulaireTab9 reaches this line and sets Checked to False. That runs
            ' the Else branch of its handler, which calls MettreAJourParametreMateriauGranulaire
            ' once with Tab9 and BD_renriLioDataSet9.
            RadioButtonNiveau1DonneeGranulaireTab9.Checked = False

            FaireDisparaitreCaseNiveau2CBRGranulaire(Tab:="Tab9")
            FaireDisparaitreCaseNiveau2MellizoGranulaire(Tab:="Tab9")
            RadioButtonNiveau2CBRGranulaireTab9.Visible = False
            RadioButtonNiveau2MellizoGranulaireTab9.Visible = False
            RadioButtonNiveau2CBRGranulaireTab9.Checked = False
            RadioButtonNiveau2MellizoGranulaireTab9.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Level 3 on Tab9 works like Tab8: Bouton helper when checked, Case helper when cleared, and
    ''' no parameter call either way.
    ''' </summary>
    Private Sub CheckBoxNiveau3GranulaireTab9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3GranulaireTab9.CheckedChanged

        If CheckBoxNiveau3GranulaireTab9.Checked Then
            FaireApparaitreBoutonNiveau3Granulaire(Tab:="Tab9")
        Else
            FaireDisparaitreCaseNiveau3Granulaire(Tab:="Tab9")
        End If
    End Sub

    ''' <summary>
    ''' Selecting the lab option on Tab9 only changes which level 1 group is visible. Leaving it
    ''' runs nothing, since there is no Else branch.
    ''' </summary>
    Private Sub RadioButtonNiveau1LabGranulaireTab9_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1LabGranulaireTab9.CheckedChanged
        If RadioButtonNiveau1LabGranulaireTab9.Checked = True Then
            FaireApparaitreCaseNiveau1LabGranulaire(Tab:="Tab9")
            FaireDisparaitreCaseNiveau1DonneeGranulaire(Tab:="Tab9")
        End If
    End Sub

    ''' <summary>
    ''' Both level 2 groups are hidden before the level 1 data group is shown, so only the level 1
    ''' data fields remain when DeterminerParametreMateriauGranulaireNiveau1 runs for Tab9.
    ''' </summary>
    Private Sub RadioButtonNiveau1DonneeGranulaireTab9_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1DonneeGranulaireTab9.CheckedChanged
        If RadioButtonNiveau1DonneeGranulaireTab9.Checked Then
            FaireDisparaitreCaseNiveau2MellizoGranulaire(Tab:="tab9")
            FaireDisparaitreCaseNiveau2CBRGranulaire(Tab:="tab9")
            FaireApparaitreCaseNiveau1DonneeGranulaire(Tab:="Tab9")
            FaireDisparaitreCaseNiveau1LabGranulaire(Tab:="Tab9")
            DeterminerParametreMateriauGranulaireNiveau1(Tab:="Tab9", BD_renriLioDataSet9)

        Else
            MettreAJourParametreMateriauGranulaire(Tab:="Tab9", BD_renriLioDataSet9)
        End If
    End Sub

    ''' <summary>
    ''' Same as Tab7 and Tab8. Being checked determines the level 2 parameters, and being unchecked
    ''' updates them, both with BD_renriLioDataSet9.
    ''' </summary>
    Private Sub RadioButtonNiveau2MellizoGranulaireTab9_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2MellizoGranulaireTab9.CheckedChanged
        If RadioButtonNiveau2MellizoGranulaireTab9.Checked = True Then
            FaireDisparaitreCaseNiveau1DonneeGranulaire(Tab:="Tab9")
            FaireApparaitreCaseNiveau2MellizoGranulaire(Tab:="Tab9")
            FaireDisparaitreCaseNiveau2CBRGranulaire(Tab:="Tab9")
            DeterminerParametreMateriauGranulaireNiveau2(Tab:="Tab9", BD_renriLioDataSet9)
        Else
            MettreAJourParametreMateriauGranulaire(Tab:="Tab9", BD_renriLioDataSet9)
        End If
    End Sub

    ''' <summary>
    ''' No Else branch, so leaving the CBR option on Tab9 calls no parameter helper.
    ''' </summary>
    Private Sub RadioButtonNiveau2CBRGranulaireTab9_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2CBRGranulaireTab9.CheckedChanged
        If RadioButtonNiveau2CBRGranulaireTab9.Checked = True Then
            FaireapparaitreCaseNiveau2CBRGranulaire(Tab:="Tab9")
            FaireDisparaitreCaseNiveau2MellizoGranulaire(Tab:="Tab9")
            FaireDisparaitreCaseNiveau1DonneeGranulaire(Tab:="Tab9")

        End If
    End Sub

    ''' <summary>
    ''' Updates the Tab9 parameters on every index change of the main material combo box, including
    ''' changes made by code.
    ''' </summary>
    Private Sub ComboBoxGranulaireTab9_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxGranulaireTab9.SelectedIndexChanged
        MettreAJourParametreMateriauGranulaire(Tab:="Tab9", BD_renriLioDataSet9)
    End Sub

    ''' <summary>
    ''' Routes the level 1 combo choice for Tab9 with its own data set.
    ''' </summary>
    Private Sub ComboBoxNiveau1GranulaireTab9_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1GranulaireTab9.SelectedIndexChanged
        DeterminerParametreMateriauGranulaireNiveau1Selectionne(Tab:="Tab9", BD_renriLioDataSet9)
    End Sub

    ''' <summary>
    ''' Routes the level 2 combo choice for Tab9 with its own data set.
    ''' </summary>
    Private Sub ComboBoxNiveau2GranulaireDonneeTab9_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau2GranulaireDonneeTab9.SelectedIndexChanged
        DeterminerParametreMateriauGranulaireNiveau2Selectionne(Tab:="Tab9", BD_renriLioDataSet9)
    End Sub

    ''' <summary>
    ''' Every Tab9 field checks on each TextChanged, so a value written by code is checked in the
    ''' same way as one typed by the user.
    ''' </summary>
    Private Sub TextBoxNiveau1GranulaireK1LabTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK1LabTab9.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab9", TextboxEntree:=TextBoxNiveau1GranulaireK1LabTab9)
    End Sub

    Private Sub TextBoxNiveau1GranulaireK2LabTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK2LabTab9.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab9", TextboxEntree:=TextBoxNiveau1GranulaireK2LabTab9)
    End Sub

    Private Sub TextBoxNiveau1GranulaireK3LabTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK3LabTab9.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab9", TextboxEntree:=TextBoxNiveau1GranulaireK3LabTab9)
    End Sub

    Private Sub TextBoxNiveau2GranulaireFineTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireFineTab9.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab9", TextboxEntree:=TextBoxNiveau2GranulaireFineTab9)
    End Sub

    Private Sub TextBoxNiveau2GranulaireCuTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireCuTab9.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab9", TextboxEntree:=TextBoxNiveau2GranulaireCuTab9)
    End Sub

    Private Sub TextBoxNiveau2GranulaireWoptTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireWoptTab9.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab9", TextboxEntree:=TextBoxNiveau2GranulaireWoptTab9)
    End Sub

    Private Sub TextBoxNiveau2GranulaireSatTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireSatTab9.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab9", TextboxEntree:=TextBoxNiveau2GranulaireSatTab9)
    End Sub

    Private Sub TextBoxNiveau2GranulaireWTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireWTab9.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab9", TextboxEntree:=TextBoxNiveau2GranulaireWTab9)
    End Sub

    Private Sub TextBoxNiveau2GranulaireDensiteTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireDensiteTab9.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab9", TextboxEntree:=TextBoxNiveau2GranulaireDensiteTab9)
    End Sub

    Private Sub TextBoxNiveau2GranulaireDensiteGrainTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireDensiteGrainTab9.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab9", TextboxEntree:=TextBoxNiveau2GranulaireDensiteGrainTab9)
    End Sub

    Private Sub TextBoxNiveau2GranulaireDensiteSecheTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireDensiteSecheTab9.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab9", TextboxEntree:=TextBoxNiveau2GranulaireDensiteSecheTab9)
    End Sub

    Private Sub TextBoxNiveau2GranulaireCBRTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireCBRTab9.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab9", TextboxEntree:=TextBoxNiveau2GranulaireCBRTab9)
    End Sub

    ''' <summary>
    ''' This is the last numeric check on Tab9, and it follows the same pattern as the Abs field on
    ''' the other tabs.
    ''' </summary>
    Private Sub TextBoxNiveau2GranulaireAbsTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireAbsTab9.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab9", TextboxEntree:=TextBoxNiveau2GranulaireAbsTab9)
    End Sub

#End Region

#Region "Partie Tab10"

    ''' <summary>
    ''' The Tab10 section repeats the Tab8 and Tab9 structure with the string "Tab10" and
    ''' BD_renriLioDataSet10. A change made to one tab's handlers usually has to be repeated in each
    ''' of the others.
    ''' </summary>
    Private Sub CheckBoxNiveau1GranulaireTab10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1GranulaireTab10.CheckedChanged
        If CheckBoxNiveau1GranulaireTab10.Checked Then
            FaireApparaitreBoutonNiveau1Granulaire(Tab:="Tab10")
        Else
            FaireDisparaitreCaseNiveau1LabGranulaire(Tab:="Tab10")
        End If
    End Sub

    ''' <summary>
    ''' Clearing level 2 on Tab10 resets the level 1 data button and both level 2 buttons. Each
    ''' reset of a checked button fires that button's handler.
    ''' </summary>
    Private Sub CheckBoxNiveau2GranulaireTab10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2GranulaireTab10.CheckedChanged
        If CheckBoxNiveau2GranulaireTab10.Checked Then
            FaireApparaitreBoutonNiveau2Granulaire(Tab:="Tab10")
        Else
            FaireDisparaitreCaseNiveau1DonneeGranulaire(Tab:="Tab10")
            RadioButtonNiveau1DonneeGranulaireTab10.Visible = False
            RadioButtonNiveau1DonneeGranulaireTab10.Checked = False

            FaireDisparaitreCaseNiveau2CBRGranulaire(Tab:="Tab10")
            FaireDisparaitreCaseNiveau2MellizoGranulaire(Tab:="Tab10")
            RadioButtonNiveau2CBRGranulaireTab10.Visible = False
            RadioButtonNiveau2MellizoGranulaireTab10.Visible = False
            RadioButtonNiveau2CBRGranulaireTab10.Checked = False
            RadioButtonNiveau2MellizoGranulaireTab10.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Level 3 on Tab10 only switches between the Bouton and Case helpers.
    ''' </summary>
    Private Sub CheckBoxNiveau3GranulaireTab10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3GranulaireTab10.CheckedChanged

        If CheckBoxNiveau3GranulaireTab10.Checked Then
            FaireApparaitreBoutonNiveau3Granulaire(Tab:="Tab10")
        Else
            FaireDisparaitreCaseNiveau3Granulaire(Tab:="Tab10")
        End If
    End Sub

    ''' <summary>
    ''' Choosing the lab option on Tab10 swaps the level 1 groups without any parameter call.
    ''' </summary>
    Private Sub RadioButtonNiveau1LabGranulaireTab10_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1LabGranulaireTab10.CheckedChanged
        If RadioButtonNiveau1LabGranulaireTab10.Checked = True Then
            FaireApparaitreCaseNiveau1LabGranulaire(Tab:="Tab10")
            FaireDisparaitreCaseNiveau1DonneeGranulaire(Tab:="Tab10")
        End If
    End Sub

    ''' <summary>
    ''' When checked, this handler shows the level 1 data group and then determines the level 1
    ''' parameters for Tab10. When cleared, whether by the user or by the level 2 check box handler,
    ''' it updates them.
    ''' </summary>
    Private Sub RadioButtonNiveau1DonneeGranulaireTab10_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1DonneeGranulaireTab10.CheckedChanged
        If RadioButtonNiveau1DonneeGranulaireTab10.Checked Then
            FaireDisparaitreCaseNiveau2MellizoGranulaire(Tab:="tab10")
            FaireDisparaitreCaseNiveau2CBRGranulaire(Tab:="tab10")
            FaireApparaitreCaseNiveau1DonneeGranulaire(Tab:="Tab10")
            FaireDisparaitreCaseNiveau1LabGranulaire(Tab:="Tab10")
            DeterminerParametreMateriauGranulaireNiveau1(Tab:="Tab10", BD_renriLioDataSet10)

        Else
            MettreAJourParametreMateriauGranulaire(Tab:="Tab10", BD_renriLioDataSet10)
        End If
    End Sub

    ''' <summary>
    ''' Same sequence as on the other tabs: the Mellizo group is shown before
    ''' DeterminerParametreMateriauGranulaireNiveau2 runs with BD_renriLioDataSet10.
    ''' </summary>
    Private Sub RadioButtonNiveau2MellizoGranulaireTab10_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2MellizoGranulaireTab10.CheckedChanged
        If RadioButtonNiveau2MellizoGranulaireTab10.Checked = True Then
            FaireDisparaitreCaseNiveau1DonneeGranulaire(Tab:="Tab10")
            FaireApparaitreCaseNiveau2MellizoGranulaire(Tab:="Tab10")
            FaireDisparaitreCaseNiveau2CBRGranulaire(Tab:="Tab10")
            DeterminerParametreMateriauGranulaireNiveau2(Tab:="Tab10", BD_renriLioDataSet10)
        Else
            MettreAJourParametreMateriauGranulaire(Tab:="Tab10", BD_renriLioDataSet10)
        End If
    End Sub

    ''' <summary>
    ''' Shows only the CBR group for Tab10 and makes no parameter call.
    ''' </summary>
    Private Sub RadioButtonNiveau2CBRGranulaireTab10_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2CBRGranulaireTab10.CheckedChanged
        If RadioButtonNiveau2CBRGranulaireTab10.Checked = True Then
            FaireapparaitreCaseNiveau2CBRGranulaire(Tab:="Tab10")
            FaireDisparaitreCaseNiveau2MellizoGranulaire(Tab:="Tab10")
            FaireDisparaitreCaseNiveau1DonneeGranulaire(Tab:="Tab10")

        End If
    End Sub

    ''' <summary>
    ''' Every index change of the Tab10 main combo box triggers an update with BD_renriLioDataSet10.
    ''' </summary>
    Private Sub ComboBoxGranulaireTab10_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxGranulaireTab10.SelectedIndexChanged
        MettreAJourParametreMateriauGranulaire(Tab:="Tab10", BD_renriLioDataSet10)
    End Sub

    ''' <summary>
    ''' Routes the level 1 combo choice for Tab10.
    ''' </summary>
    Private Sub ComboBoxNiveau1GranulaireTab10_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1GranulaireTab10.SelectedIndexChanged
        DeterminerParametreMateriauGranulaireNiveau1Selectionne(Tab:="Tab10", BD_renriLioDataSet10)
    End Sub

    ''' <summary>
    ''' Routes the level 2 combo choice for Tab10.
    ''' </summary>
    Private Sub ComboBoxNiveau2GranulaireDonneeTab10_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau2GranulaireDonneeTab10.SelectedIndexChanged
        DeterminerParametreMateriauGranulaireNiveau2Selectionne(Tab:="Tab10", BD_renriLioDataSet10)
    End Sub

    ''' <summary>
    ''' The Tab10 numeric checks cover the same fields as the other tabs, K1 to K3 and the level 2
    ''' values.
    ''' </summary>
    Private Sub TextBoxNiveau1GranulaireK1LabTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK1LabTab10.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab10", TextboxEntree:=TextBoxNiveau1GranulaireK1LabTab10)
    End Sub

    Private Sub TextBoxNiveau1GranulaireK2LabTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK2LabTab10.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab10", TextboxEntree:=TextBoxNiveau1GranulaireK2LabTab10)
    End Sub

    Private Sub TextBoxNiveau1GranulaireK3LabTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK3LabTab10.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab10", TextboxEntree:=TextBoxNiveau1GranulaireK3LabTab10)
    End Sub

    Private Sub TextBoxNiveau2GranulaireFineTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireFineTab10.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab10", TextboxEntree:=TextBoxNiveau2GranulaireFineTab10)
    End Sub

    Private Sub TextBoxNiveau2GranulaireCuTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireCuTab10.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab10", TextboxEntree:=TextBoxNiveau2GranulaireCuTab10)
    End Sub

    Private Sub TextBoxNiveau2GranulaireWoptTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireWoptTab10.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab10", TextboxEntree:=TextBoxNiveau2GranulaireWoptTab10)
    End Sub

    Private Sub TextBoxNiveau2GranulaireSatTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireSatTab10.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab10", TextboxEntree:=TextBoxNiveau2GranulaireSatTab10)
    End Sub

    Private Sub TextBoxNiveau2GranulaireWTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireWTab10.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab10", TextboxEntree:=TextBoxNiveau2GranulaireWTab10)
    End Sub

    Private Sub TextBoxNiveau2GranulaireDensiteTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireDensiteTab10.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab10", TextboxEntree:=TextBoxNiveau2GranulaireDensiteTab10)
    End Sub

    Private Sub TextBoxNiveau2GranulaireDensiteGrainTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireDensiteGrainTab10.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab10", TextboxEntree:=TextBoxNiveau2GranulaireDensiteGrainTab10)
    End Sub

    Private Sub TextBoxNiveau2GranulaireDensiteSecheTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireDensiteSecheTab10.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab10", TextboxEntree:=TextBoxNiveau2GranulaireDensiteSecheTab10)
    End Sub

    Private Sub TextBoxNiveau2GranulaireCBRTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireCBRTab10.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab10", TextboxEntree:=TextBoxNiveau2GranulaireCBRTab10)
    End Sub

    ''' <summary>
    ''' This is the last granular field handler in this class part. The soil section that follows
    ''' works on Tab1 only.
    ''' </summary>
    Private Sub TextBoxNiveau2GranulaireAbsTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireAbsTab10.TextChanged
        VerifierSiNumeriqueTab(Tab:="Tab10", TextboxEntree:=TextBoxNiveau2GranulaireAbsTab10)
    End Sub

#End Region

#Region "Section sol sous chaussée"

    ''' <summary>
    ''' My.Forms.FParametreb returns the default instance of that form and creates a new one when
    ''' none exists or the previous one was disposed. Show is modeless, so the click returns at
    ''' once. A second click while the window is open does not open another window.
    ''' </summary>
    Private Sub ButtonNiveau2SolbSotoTab1_Click(sender As Object, e As EventArgs) Handles ButtonNiveau2SolbSotoTab1.Click
        My.Forms.FParametreb.Show()

    End Sub

    ''' <summary>
    ''' The soil section works only on Tab1 and uses BD_renriLioDataSet1 for every parameter call.
    ''' </summary>
    Private Sub CheckBoxNiveau1SolTab1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1SolTab1.CheckedChanged

        ' Here Checked is cleared before Visible, the reverse of the order used on the granular
        ' tabs. Clearing a checked Lab or Terrain button runs that button's Else branch, so
        ' MettreAJourParametreMateriauSol is called for Tab1 once for each button that was
        ' checked.
        If CheckBoxNiveau1SolTab1.Checked Then
            FaireApparaitreBoutonNiveau1Sol(Tab:="Tab1")
        Else
            FaireDisparaitreCaseNiveau1LabSol(Tab:="Tab1")
            FaireDisparaitreCaseNiveau1TerrainSol(Tab:="Tab1")
            RadioButtonNiveau1LabSolTab1.Checked = False
            RadioButtonNiveau1TerrainSolTab1.Checked = False
            RadioButtonNiveau1LabSolTab1.Visible = False
            RadioButtonNiveau1TerrainSolTab1.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Soil level 2 has three options: CBR, George and Soto. Clearing George when it was checked
    ''' runs the Else branch of the George handler below and updates the Tab1 parameters.
    ''' </summary>
    Private Sub CheckBoxNiveau2SolTab1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2SolTab1.CheckedChanged
        If CheckBoxNiveau2SolTab1.Checked Then
            FaireApparaitreBoutonNiveau2Sol(Tab:="Tab1")
        Else
            FaireDisparaitreCaseNiveau2GeorgeSol(Tab:="Tab1")
            FaireDisparaitreCaseNiveau2SotoSol(Tab:="Tab1")
            FaireDisparaitreCaseNiveau2CBRSol(Tab:="Tab1")
            RadioButtonNiveau2CBRSolTab1.Checked = False
            RadioButtonNiveau2GeorgeSolTab1.Checked = False
            RadioButtonNiveau2SotoSolTab1.Checked = False
            RadioButtonNiveau2CBRSolTab1.Visible = False
            RadioButtonNiveau2GeorgeSolTab1.Visible = False
            RadioButtonNiveau2SotoSolTab1.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Unlike the granular tabs, checking soil level 3 also calls
    ''' DeterminerParametreMateriauSolNiveau3 right after the Bouton helper. Clearing it calls only
    ''' the Case helper and makes no parameter call.
    ''' </summary>
    Private Sub CheckBoxNiveau3SolTab1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3SolTab1.CheckedChanged

        If CheckBoxNiveau3SolTab1.Checked Then
            FaireApparaitreBoutonNiveau3Sol(Tab:="Tab1")
            DeterminerParametreMateriauSolNiveau3(Tab:="Tab1", BD_renriLioDataSet1)
        Else
            FaireDisparaitreCaseNiveau3Sol(Tab:="Tab1")

        End If
    End Sub

    ''' <summary>
    ''' Shows the lab group and hides the terrain group before calling
    ''' DeterminerParametreMateriauSolNiveau1. The terrain handler calls the same method, so the two
    ''' handlers differ only in which group is made visible. Clearing this button runs
    ''' MettreAJourParametreMateriauSol.
    ''' </summary>
    Private Sub RadioButtonNiveau1LabSolTab1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1LabSolTab1.CheckedChanged
        If RadioButtonNiveau1LabSolTab1.Checked Then
            FaireApparaitreCaseNiveau1LabSol(Tab:="Tab1")
            FaireDisparaitreCaseNiveau1TerrainSol(Tab:="Tab1")

            DeterminerParametreMateriauSolNiveau1(Tab:="Tab1", BD_renriLioDataSet1)
        Else
            MettreAJourParametreMateriauSol(Tab:="Tab1", BD_renriLioDataSet1)
        End If
    End Sub

    ''' <summary>
    ''' Example: if Lab and Terrain share a container, switching from Lab to Terrain clears Lab,
    ''' whose Else branch calls MettreAJourParametreMateriauSol. It also checks Terrain, which calls
    ''' DeterminerParametreMateriauSolNiveau1. One click therefore makes two parameter calls with
    ''' BD_renriLioDataSet1.
    ''' </summary>
    Private Sub RadioButtonNiveau1TerrainSolTab1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1TerrainSolTab1.CheckedChanged
        If RadioButtonNiveau1TerrainSolTab1.Checked Then
            FaireApparaitreCaseNiveau1TerrainSol(Tab:="Tab1")
            FaireDisparaitreCaseNiveau1LabSol(Tab:="Tab1")

            DeterminerParametreMateriauSolNiveau1(Tab:="Tab1", BD_renriLioDataSet1)

        Else
            MettreAJourParametreMateriauSol(Tab:="Tab1", BD_renriLioDataSet1)
        End If
    End Sub

    ''' <summary>
    ''' Shows the George group and hides the CBR and Soto groups before
    ''' DeterminerParametreMateriauSolNiveau2 runs. Leaving George, by the user or by the level 2
    ''' check box reset, calls MettreAJourParametreMateriauSol for Tab1.
    ''' </summary>
    Private Sub RadioButtonNiveau2GeorgeSolTab1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2GeorgeSolTab1.CheckedChanged
        If RadioButtonNiveau2GeorgeSolTab1.Checked Then
            FaireApparaitreCaseNiveau2GeorgeSol(Tab:="Tab1")
            FaireDisparaitreCaseNiveau2CBRSol(Tab:="Tab1")
            FaireDisparaitreCaseNiveau2SotoSol(Tab:="Tab1")

            DeterminerParametreMateriauSolNiveau2(Tab:="Tab1", BD_renriLioDataSet1)
        Else
            MettreAJourParametreMateriauSol(Tab:="Tab1", BD_renriLioDataSet1)
        End If
    End Sub

#End Region

End Class
