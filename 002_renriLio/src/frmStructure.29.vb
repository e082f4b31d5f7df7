Partial Class frmStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Tab4 handlers shown here only validate input; each passes "Tab4" so VerifierSiNumeriqueTab
    ''' reports against the right tab.
    ''' </summary>
    Private Sub TextBoxNiveau1SolK3LabTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolK3LabTab4.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau1SolK3LabTab4)
    End Sub

    Private Sub TextBoxNiveau1SolTerrainTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolTerrainTab4.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau1SolTerrainTab4)
    End Sub

    ''' <summary>
    ''' This runs on every edit, so the Cu box follows the fines value as it is typed. Typing "3"
    ''' then "34" shows it, and adding a digit to get "345" hides it again.
    ''' </summary>
    Private Sub TextBoxNiveau2SolFineGeorgeTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolFineGeorgeTab4.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        'cette procedure permet de faire apparaitre ou non la case Cu en fonction de da valeur de fine
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau2SolFineGeorgeTab4)
        ' IsNumeric guards the CDbl below, which would throw on an empty box or on text such as
        ' "3a". Any non-numeric entry therefore hides the Cu box instead of failing.
        If IsNumeric(TextBoxNiveau2SolFineGeorgeTab4.Text) Then
            ' The Cu box shows only when fines are strictly below 35. For example, 34.9 shows it,
            ' while 35 and 60 hide it.
            If CDbl(TextBoxNiveau2SolFineGeorgeTab4.Text) < 35 Then
                FaireApparaitreCaseNiveau2GeorgeSolCu("Tab4")
            Else
                FaireDisparaitreCaseNiveau2GeorgeSolCu("Tab4")
            End If
        Else
            FaireDisparaitreCaseNiveau2GeorgeSolCu("Tab4")
        End If
    End Sub

    Private Sub TextBoxNiveau2SolWoptGeorgeTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolWoptGeorgeTab4.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau2SolWoptGeorgeTab4)
    End Sub

    Private Sub TextBoxNiveau2SolWGeorgeTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolWGeorgeTab4.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau2SolWGeorgeTab4)
    End Sub

    Private Sub TextBoxNiveau2SolCuGeorgeTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolCuGeorgeTab4.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau2SolCuGeorgeTab4)
    End Sub

    Private Sub TextBoxNiveau2SolRhodmaxGeorgeTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolRhodmaxGeorgeTab4.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau2SolRhodmaxGeorgeTab4)
    End Sub

    Private Sub TextBoxNiveau2SolRhodGeorgeTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolRhodGeorgeTab4.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau2SolRhodGeorgeTab4)
    End Sub

    Private Sub TextBoxNiveau2SolILGeorgeTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolILGeorgeTab4.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau2SolILGeorgeTab4)
    End Sub

    Private Sub TextBoxNiveau2SolFineSotoTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolFineSotoTab4.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau2SolFineSotoTab4)
    End Sub

    Private Sub TextBoxNiveau2SolSatSotoTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolSatSotoTab4.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau2SolSatSotoTab4)
    End Sub

    Private Sub TextBoxNiveau2SolModuleSotoTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolModuleSotoTab4.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau2SolModuleSotoTab4)
    End Sub

    ''' <summary>
    ''' The CBR value is only validated as a number here. Picking the CBR method looks nothing up,
    ''' so this box is its sole input.
    ''' </summary>
    Private Sub TextBoxNiveau2SolCBRTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolCBRTab4.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau2SolCBRTab4)
    End Sub

    ''' <summary>
    ''' The b buttons on tabs 5, 6 and 7 all open the same FParametreb and pass it no tab, so this
    ''' handler does not say which layer b is for.
    ''' </summary>
    Private Sub ButtonNiveau2SolbSotoTab5_Click(sender As Object, e As EventArgs) Handles ButtonNiveau2SolbSotoTab5.Click
        'cette procedure permet de faire apparaitre la petite fenetre d'aide à la determination de b selon l'abaque de Soto
        FParametreb.Show()
    End Sub

    Private Sub CheckBoxNiveau1SolTab5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1SolTab5.CheckedChanged
        'cette procedure permet de faire apparaitre le bouton radio absico/ordo en fonction de la checkbox de reference
        If CheckBoxNiveau1SolTab5.Checked = True Then
            ' Checking level 1 only shows the two source buttons; no boxes appear and nothing is
            ' looked up until one of them is picked.
            FaireApparaitreBoutonNiveau1Sol("Tab5")
        Else
            FaireDisparaitreCaseNiveau1LabSol("Tab5")
            FaireDisparaitreCaseNiveau1TerrainSol("Tab5")
            ' Clearing the checks matters. CheckedChanged fires only on a change, so a button left
            ' checked would not rerun its handler when picked again after the level is re-enabled,
            ' and its input boxes would stay hidden.
            RadioButtonNiveau1LabSolTab5.Checked = False
            ' Unchecking the selected button raises its CheckedChanged with Checked False, which
            ' runs MettreAJourParametreMateriauSol for this tab. Unchecking a button that was
            ' already clear raises nothing.
            RadioButtonNiveau1TerrainSolTab5.Checked = False
            RadioButtonNiveau1LabSolTab5.Visible = False
            RadioButtonNiveau1TerrainSolTab5.Visible = False

        End If

    End Sub

    Private Sub CheckBoxNiveau2SolTab5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2SolTab5.CheckedChanged
        'cette procedure permet de faire apparaitre le bouton radio absico/ordo en fonction de la checkbox de reference
        If CheckBoxNiveau2SolTab5.Checked = True Then
            ' Level 2 likewise shows only the three method buttons; their handlers bring in the
            ' boxes and the values.
            FaireApparaitreBoutonNiveau2Sol("Tab5")
        Else
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab5")
            FaireDisparaitreCaseNiveau2SotoSol("Tab5")
            FaireDisparaitreCaseNiveau2CBRSol("Tab5")
            ' Only an unchecked George or Soto button refreshes the material parameters through
            ' its own handler. CBR has no branch for losing its check, so clearing it here
            ' refreshes nothing.
            RadioButtonNiveau2CBRSolTab5.Checked = False
            RadioButtonNiveau2GeorgeSolTab5.Checked = False
            RadioButtonNiveau2SotoSolTab5.Checked = False
            RadioButtonNiveau2CBRSolTab5.Visible = False
            RadioButtonNiveau2GeorgeSolTab5.Visible = False
            RadioButtonNiveau2SotoSolTab5.Visible = False
        End If
    End Sub

    Private Sub CheckBoxNiveau3SolTab5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3SolTab5.CheckedChanged
        'cette procedure permet de faire apparaitre le bouton radio absico/ordo en fonction de la checkbox de reference
        If CheckBoxNiveau3SolTab5.Checked = True Then
            FaireApparaitreBoutonNiveau3Sol("Tab5")
            ' Level 3 has no method choice here, so checking the box both shows its controls and
            ' fills its parameters in one step.
            DeterminerParametreMateriauSolNiveau3("Tab5", BD_renriLioDataSet5)
        Else
            ' Unchecking level 3 only hides its controls. No parameter refresh runs, unlike levels
            ' 1 and 2, whose cleared radio buttons trigger one.
            FaireDisparaitreCaseNiveau3Sol("Tab5")
        End If
    End Sub

    Private Sub RadioButtonNiveau1LabSolTab5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1LabSolTab5.CheckedChanged
        ''cette procedure permet de faire apparaitre les cases texte E, Ro, s, c,, phi,Mc1et Kc1(calculer) en fonction du radiobox appele
        If RadioButtonNiveau1LabSolTab5.Checked = True Then
            ' The lab boxes are shown and the field boxes hidden before the lookup, so only one
            ' level-1 source is visible at a time.
            FaireApparaitreCaseNiveau1LabSol("Tab5")
            FaireDisparaitreCaseNiveau1TerrainSol("Tab5")
            DeterminerParametreMateriauSolNiveau1("Tab5", BD_renriLioDataSet5)
        Else
            ' This branch runs whenever the button loses its check, either because the field
            ' button was picked or because the level checkbox cleared it. The material boxes are
            ' then refilled from the tab's soil selection.
            MettreAJourParametreMateriauSol("Tab5", BD_renriLioDataSet5)
        End If
    End Sub

    Private Sub RadioButtonNiveau1TerrainSolTab5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1TerrainSolTab5.CheckedChanged
        'cette procedure permet de faire apparaitre les cases texte E, Ro, s, c,, phi,Mc1et Kc1(calculer) en fonction du radiobox appele
        If RadioButtonNiveau1TerrainSolTab5.Checked = True Then
            ' Mirror of the lab handler: field boxes in, lab boxes out, then the same level-1
            ' lookup.
            FaireApparaitreCaseNiveau1TerrainSol("Tab5")
            FaireDisparaitreCaseNiveau1LabSol("Tab5")
            DeterminerParametreMateriauSolNiveau1("Tab5", BD_renriLioDataSet5)
        Else
            ' Losing the check, including when the lab button is picked instead, refills the
            ' material boxes through the same routine the soil combo uses.
            MettreAJourParametreMateriauSol("Tab5", BD_renriLioDataSet5)
        End If
    End Sub

    Private Sub RadioButtonNiveau2GeorgeSolTab5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2GeorgeSolTab5.CheckedChanged
        ''cette procedure permet de faire apparaitre les cases texte E, Ro, s, c,, phi,Mc1et Kc1(calculer) en fonction du radiobox appele
        If RadioButtonNiveau2GeorgeSolTab5.Checked = True Then
            ' George's boxes are shown and the other two methods hidden before the lookup, so
            ' exactly one level-2 method is on screen.
            FaireApparaitreCaseNiveau2GeorgeSol("Tab5")
            FaireDisparaitreCaseNiveau2CBRSol("Tab5")
            FaireDisparaitreCaseNiveau2SotoSol("Tab5")
            DeterminerParametreMateriauSolNiveau2("Tab5", BD_renriLioDataSet5)
        Else
            ' Switching from George to Soto or CBR, or switching level 2 off, lands here and
            ' resets the material values for Tab5.
            MettreAJourParametreMateriauSol("Tab5", BD_renriLioDataSet5)
        End If
    End Sub

    Private Sub RadioButtonNiveau2SotoSolTab5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2SotoSolTab5.CheckedChanged
        ''cette procedure permet de faire apparaitre les cases texte E, Ro, s, c,, phi,Mc1et Kc1(calculer) en fonction du radiobox appele
        If RadioButtonNiveau2SotoSolTab5.Checked = True Then
            ' Here the two hides come before the show, unlike the George handler. The end state is
            ' the same: only Soto's boxes visible.
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab5")
            FaireDisparaitreCaseNiveau2CBRSol("Tab5")
            FaireApparaitreCaseNiveau2SotoSol("Tab5")
            ' Soto does not look up parameters the way George does. Instead b is checked through
            ' VerifierSiParametrebSoto, and it can be worked out in FParametreb from the b button.
            VerifierSiParametrebSoto("Tab5", BD_renriLioDataSet5)
        Else
            ' Losing the Soto check refreshes the parameters just like George does. Only CBR skips
            ' this.
            MettreAJourParametreMateriauSol("Tab5", BD_renriLioDataSet5)
        End If
    End Sub

    ''' <summary>
    ''' Unlike the other method buttons, losing the check here refreshes nothing, and checking it
    ''' fills no parameters from the database. Only the CBR boxes are switched in.
    ''' </summary>
    Private Sub RadioButtonNiveau2CBRSolTab5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2CBRSolTab5.CheckedChanged
        ''cette procedure permet de faire apparaitre les cases texte E, Ro, s, c,, phi,Mc1et Kc1(calculer) en fonction du radiobox appele
        If RadioButtonNiveau2CBRSolTab5.Checked = True Then
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab5")
            FaireApparaitreCaseNiveau2CBRSol("Tab5")
            FaireDisparaitreCaseNiveau2SotoSol("Tab5")
        End If

    End Sub

    ''' <summary>
    ''' SelectedIndexChanged also fires when the index is set in code, so filling or resetting this
    ''' combo can trigger the lookup too.
    ''' </summary>
    Private Sub ComboBoxSolTab5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxSolTab5.SelectedIndexChanged
        'cette procedure permet de remplir les cases texte d'E, Hproto, Ro, s, c,, phi,K1, K2 et K3(selon CSTC2010)  en fonction du materiau selectionne
        MettreAJourParametreMateriauSol("Tab5", BD_renriLioDataSet5)
    End Sub

    ''' <summary>
    ''' Both the lab and field combos call the same routine with only the tab and dataset, so that
    ''' routine, not this handler, decides which level-1 source applies.
    ''' </summary>
    Private Sub ComboBoxNiveau1SolLabTab5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1SolLabTab5.SelectedIndexChanged
        'cette procedure permet de remplir les cases texte E, Ro, s, c,, phi,K1, K2 et K3(selon CSTC, 2010)  en fonction du materiau selectionne au niveau 1 avec essai de laboratoire
        DeterminerParametreMateriausolNiveau1Selectionne("Tab5", BD_renriLioDataSet5)
    End Sub

    ''' <summary>
    ''' Same call as the lab combo: the handler passes no sign of which combo changed.
    ''' </summary>
    Private Sub ComboBoxNiveau1SolTerrainDonneeTab5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1SolTerrainDonneeTab5.SelectedIndexChanged
        'cette procedure permet de remplir les cases texte E, Ro, s, c,, phi,K1, K2 et K3(selon CSTC,2010)  en fonction du materiau selectionne au niveau 1 avec donnees du terrain
        DeterminerParametreMateriausolNiveau1Selectionne("Tab5", BD_renriLioDataSet5)
    End Sub

    ''' <summary>
    ''' George's combo uses its own level-2 routine; Soto and CBR have no combo handler here.
    ''' </summary>
    Private Sub ComboBoxNiveau2SolGeorgeTab5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau2SolGeorgeTab5.SelectedIndexChanged
        'cette procedure permet de remplir les cases texte E, K, w, I, B, Cu, phi et Ic (selon les abaques de George)  en fonction du materiau selectionne
        DeterminerParametreMateriauSolNiveau2Selectionne("Tab5", BD_renriLioDataSet5)

    End Sub


    ''' <summary>
    ''' TextChanged fires on each keystroke and also when the box is filled in code, so database
    ''' values written here pass through the same numeric check.
    ''' </summary>
    Private Sub TextBoxNiveau1SolK1LabTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolK1LabTab5.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab5", TextBoxNiveau1SolK1LabTab5)
    End Sub

    Private Sub TextBoxNiveau1SolK2LabTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolK2LabTab5.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab5", TextBoxNiveau1SolK2LabTab5)
    End Sub

    Private Sub TextBoxNiveau1SolK3LabTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolK3LabTab5.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab5", TextBoxNiveau1SolK3LabTab5)
    End Sub

    Private Sub TextBoxNiveau1SolTerrainTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolTerrainTab5.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab5", TextBoxNiveau1SolTerrainTab5)
    End Sub

    ''' <summary>
    ''' The numeric check runs before the Cu decision, so an invalid fines value is reported and Cu
    ''' is hidden in the same edit.
    ''' </summary>
    Private Sub TextBoxNiveau2SolFineGeorgeTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolFineGeorgeTab5.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        'cette procedure permet de faire apparqitre ou non la case Cu en fonction de da valeur de fine
        VerifierSiNumeriqueTab("Tab5", TextBoxNiveau2SolFineGeorgeTab5)
        ' CDbl is only reached after IsNumeric, so a cleared box hides Cu instead of raising an
        ' error.
        If IsNumeric(TextBoxNiveau2SolFineGeorgeTab5.Text) Then
            ' Same threshold as the other tabs: below 35 shows Cu, and 35 or more hides it.
            ' Changing the limit means changing it on every tab.
            If CDbl(TextBoxNiveau2SolFineGeorgeTab5.Text) < 35 Then
                FaireApparaitreCaseNiveau2GeorgeSolCu("Tab5")
            Else
                FaireDisparaitreCaseNiveau2GeorgeSolCu("Tab5")
            End If
        Else
            FaireDisparaitreCaseNiveau2GeorgeSolCu("Tab5")
        End If
    End Sub

    Private Sub TextBoxNiveau2SolWoptGeorgeTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolWoptGeorgeTab5.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab5", TextBoxNiveau2SolWoptGeorgeTab5)
    End Sub

    Private Sub TextBoxNiveau2SolWGeorgeTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolWGeorgeTab5.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab5", TextBoxNiveau2SolWGeorgeTab5)
    End Sub

    Private Sub TextBoxNiveau2SolCuGeorgeTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolCuGeorgeTab5.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab5", TextBoxNiveau2SolCuGeorgeTab5)
    End Sub

    Private Sub TextBoxNiveau2SolRhodmaxGeorgeTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolRhodmaxGeorgeTab5.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab5", TextBoxNiveau2SolRhodmaxGeorgeTab5)
    End Sub

    Private Sub TextBoxNiveau2SolRhodGeorgeTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolRhodGeorgeTab5.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab5", TextBoxNiveau2SolRhodGeorgeTab5)
    End Sub

    Private Sub TextBoxNiveau2SolILGeorgeTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolILGeorgeTab5.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab5", TextBoxNiveau2SolILGeorgeTab5)
    End Sub

    Private Sub TextBoxNiveau2SolFineSotoTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolFineSotoTab5.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab5", TextBoxNiveau2SolFineSotoTab5)
    End Sub

    Private Sub TextBoxNiveau2SolSatSotoTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolSatSotoTab5.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab5", TextBoxNiveau2SolSatSotoTab5)
    End Sub

    Private Sub TextBoxNiveau2SolModuleSotoTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolModuleSotoTab5.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab5", TextBoxNiveau2SolModuleSotoTab5)
    End Sub

    Private Sub TextBoxNiveau2SolCBRTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolCBRTab5.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab5", TextBoxNiveau2SolCBRTab5)
    End Sub

    ''' <summary>
    ''' Same window as the Tab5 and Tab7 buttons; clicking here carries no Tab6 information to it.
    ''' </summary>
    Private Sub ButtonNiveau2SolbSotoTab6_Click(sender As Object, e As EventArgs) Handles ButtonNiveau2SolbSotoTab6.Click
        'cette procedure permet de faire apparaitre la petite fenetre d'aide à la determination de b selon l'abaque de Soto
        FParametreb.Show()
    End Sub

    Private Sub CheckBoxNiveau1SolTab6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1SolTab6.CheckedChanged
        'cette procedure permet de faire apparaitre le bouton radio absico/ordo en fonction de la checkbox de reference
        If CheckBoxNiveau1SolTab6.Checked = True Then
            ' Re-enabling level 1 shows the buttons with no choice made, because unchecking the
            ' level earlier cleared them.
            FaireApparaitreBoutonNiveau1Sol("Tab6")
        Else
            FaireDisparaitreCaseNiveau1LabSol("Tab6")
            FaireDisparaitreCaseNiveau1TerrainSol("Tab6")
            ' The checks are cleared before the buttons are hidden, so that re-enabling level 1
            ' shows both buttons unselected and the user must pick a source again.
            RadioButtonNiveau1LabSolTab6.Checked = False
            RadioButtonNiveau1TerrainSolTab6.Checked = False
            RadioButtonNiveau1LabSolTab6.Visible = False
            RadioButtonNiveau1TerrainSolTab6.Visible = False

        End If

    End Sub

    Private Sub CheckBoxNiveau2SolTab6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2SolTab6.CheckedChanged
        'cette procedure permet de faire apparaitre le bouton radio absico/ordo en fonction de la checkbox de reference
        If CheckBoxNiveau2SolTab6.Checked = True Then
            ' Level-2 buttons reappear unselected after the level was switched off, so the user
            ' must choose a method again.
            FaireApparaitreBoutonNiveau2Sol("Tab6")
        Else
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab6")
            FaireDisparaitreCaseNiveau2SotoSol("Tab6")
            FaireDisparaitreCaseNiveau2CBRSol("Tab6")
            ' Unchecking these three raises CheckedChanged only for the one that was selected.
            ' With CBR selected, no parameter refresh follows from this block.
            RadioButtonNiveau2CBRSolTab6.Checked = False
            RadioButtonNiveau2GeorgeSolTab6.Checked = False
            RadioButtonNiveau2SotoSolTab6.Checked = False
            RadioButtonNiveau2CBRSolTab6.Visible = False
            RadioButtonNiveau2GeorgeSolTab6.Visible = False
            RadioButtonNiveau2SotoSolTab6.Visible = False
        End If
    End Sub

    Private Sub CheckBoxNiveau3SolTab6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3SolTab6.CheckedChanged
        'cette procedure permet de faire apparaitre le bouton radio absico/ordo en fonction de la checkbox de reference
        If CheckBoxNiveau3SolTab6.Checked = True Then
            FaireApparaitreBoutonNiveau3Sol("Tab6")
            ' The lookup runs after the controls are shown, so the values are written into visible
            ' boxes.
            DeterminerParametreMateriauSolNiveau3("Tab6", BD_renriLioDataSet6)
        Else
            ' Values filled for level 3 remain in the hidden boxes after this; nothing here clears
            ' them.
            FaireDisparaitreCaseNiveau3Sol("Tab6")
        End If
    End Sub

    Private Sub RadioButtonNiveau1LabSolTab6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1LabSolTab6.CheckedChanged
        ''cette procedure permet de faire apparaitre les cases texte E, Ro, s, c,, phi,Mc1et Kc1(calculer) en fonction du radiobox appele
        If RadioButtonNiveau1LabSolTab6.Checked = True Then
            FaireApparaitreCaseNiveau1LabSol("Tab6")
            FaireDisparaitreCaseNiveau1TerrainSol("Tab6")
            ' Level-1 lookup for Tab6 uses BD_renriLioDataSet6; copying this handler to another
            ' tab means changing both the tab string and the dataset.
            DeterminerParametreMateriauSolNiveau1("Tab6", BD_renriLioDataSet6)
        Else
            MettreAJourParametreMateriauSol("Tab6", BD_renriLioDataSet6)
        End If
    End Sub

    Private Sub RadioButtonNiveau1TerrainSolTab6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1TerrainSolTab6.CheckedChanged
        'cette procedure permet de faire apparaitre les cases texte E, Ro, s, c,, phi,Mc1et Kc1(calculer) en fonction du radiobox appele
        If RadioButtonNiveau1TerrainSolTab6.Checked = True Then
            FaireApparaitreCaseNiveau1TerrainSol("Tab6")
            FaireDisparaitreCaseNiveau1LabSol("Tab6")
            DeterminerParametreMateriauSolNiveau1("Tab6", BD_renriLioDataSet6)
        Else
            MettreAJourParametreMateriauSol("Tab6", BD_renriLioDataSet6)
        End If
    End Sub

    Private Sub RadioButtonNiveau2GeorgeSolTab6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2GeorgeSolTab6.CheckedChanged
        ''cette procedure permet de faire apparaitre les cases texte E, Ro, s, c,, phi,Mc1et Kc1(calculer) en fonction du radiobox appele
        If RadioButtonNiveau2GeorgeSolTab6.Checked = True Then
            FaireApparaitreCaseNiveau2GeorgeSol("Tab6")
            FaireDisparaitreCaseNiveau2CBRSol("Tab6")
            FaireDisparaitreCaseNiveau2SotoSol("Tab6")
            ' George fills its parameters from the database as soon as it is picked, whereas Soto
            ' only checks b and CBR looks nothing up.
            DeterminerParametreMateriauSolNiveau2("Tab6", BD_renriLioDataSet6)
        Else
            MettreAJourParametreMateriauSol("Tab6", BD_renriLioDataSet6)
        End If
    End Sub

    Private Sub RadioButtonNiveau2SotoSolTab6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2SotoSolTab6.CheckedChanged
        ''cette procedure permet de faire apparaitre les cases texte E, Ro, s, c,, phi,Mc1et Kc1(calculer) en fonction du radiobox appele
        If RadioButtonNiveau2SotoSolTab6.Checked = True Then
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab6")
            FaireDisparaitreCaseNiveau2CBRSol("Tab6")
            FaireApparaitreCaseNiveau2SotoSol("Tab6")
            ' The Soto boxes are shown before b is checked, so whatever VerifierSiParametrebSoto
            ' does with them happens on visible controls.
            VerifierSiParametrebSoto("Tab6", BD_renriLioDataSet6)
        Else
            MettreAJourParametreMateriauSol("Tab6", BD_renriLioDataSet6)
        End If
    End Sub

    ''' <summary>
    ''' Same as the other tabs: there is no Else branch and no parameter lookup, so the CBR value
    ''' typed by the user is the only input this method gets here.
    ''' </summary>
    Private Sub RadioButtonNiveau2CBRSolTab6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2CBRSolTab6.CheckedChanged
        ''cette procedure permet de faire apparaitre les cases texte E, Ro, s, c,, phi,Mc1et Kc1(calculer) en fonction du radiobox appele
        If RadioButtonNiveau2CBRSolTab6.Checked = True Then
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab6")
            FaireApparaitreCaseNiveau2CBRSol("Tab6")
            FaireDisparaitreCaseNiveau2SotoSol("Tab6")
        End If

    End Sub

    ''' <summary>
    ''' The soil combo and the unchecked branches of the method buttons share
    ''' MettreAJourParametreMateriauSol, so changes to that routine affect both paths.
    ''' </summary>
    Private Sub ComboBoxSolTab6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxSolTab6.SelectedIndexChanged
        'cette procedure permet de remplir les cases texte d'E, Hproto, Ro, s, c,, phi,K1, K2 et K3(selon CSTC2010)  en fonction du materiau selectionne
        MettreAJourParametreMateriauSol("Tab6", BD_renriLioDataSet6)
    End Sub

    ''' <summary>
    ''' Lab and field selections on Tab6 end in the same call; any difference between them must come
    ''' from inside that routine.
    ''' </summary>
    Private Sub ComboBoxNiveau1SolLabTab6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1SolLabTab6.SelectedIndexChanged
        'cette procedure permet de remplir les cases texte E, Ro, s, c,, phi,K1, K2 et K3(selon CSTC, 2010)  en fonction du materiau selectionne au niveau 1 avec essai de laboratoire
        DeterminerParametreMateriausolNiveau1Selectionne("Tab6", BD_renriLioDataSet6)
    End Sub

    Private Sub ComboBoxNiveau1SolTerrainDonneeTab6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1SolTerrainDonneeTab6.SelectedIndexChanged
        'cette procedure permet de remplir les cases texte E, Ro, s, c,, phi,K1, K2 et K3(selon CSTC,2010)  en fonction du materiau selectionne au niveau 1 avec donnees du terrain
        DeterminerParametreMateriausolNiveau1Selectionne("Tab6", BD_renriLioDataSet6)
    End Sub

    ''' <summary>
    ''' A selection here refills the George values for Tab6 even when the George boxes are hidden,
    ''' because this handler does not check which method is picked.
    ''' </summary>
    Private Sub ComboBoxNiveau2SolGeorgeTab6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau2SolGeorgeTab6.SelectedIndexChanged
        'cette procedure permet de remplir les cases texte E, K, w, I, B, Cu, phi et Ic (selon les abaques de George)  en fonction du materiau selectionne
        DeterminerParametreMateriauSolNiveau2Selectionne("Tab6", BD_renriLioDataSet6)
    End Sub


    ''' <summary>
    ''' Runs while K1 is filled from the database as well as while typing, since both change Text.
    ''' </summary>
    Private Sub TextBoxNiveau1SolK1LabTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolK1LabTab6.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab6", TextBoxNiveau1SolK1LabTab6)
    End Sub

    Private Sub TextBoxNiveau1SolK2LabTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolK2LabTab6.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab6", TextBoxNiveau1SolK2LabTab6)
    End Sub

    Private Sub TextBoxNiveau1SolK3LabTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolK3LabTab6.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab6", TextBoxNiveau1SolK3LabTab6)
    End Sub

    Private Sub TextBoxNiveau1SolTerrainTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolTerrainTab6.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab6", TextBoxNiveau1SolTerrainTab6)
    End Sub

    ''' <summary>
    ''' Both duties run on every keystroke: reporting bad text and showing or hiding Cu.
    ''' </summary>
    Private Sub TextBoxNiveau2SolFineGeorgeTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolFineGeorgeTab6.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        'cette procedure permet de faire apparaitre ou non la case Cu en fonction de da valeur de fine
        VerifierSiNumeriqueTab("Tab6", TextBoxNiveau2SolFineGeorgeTab6)
        ' Non-numeric or empty text takes the outer Else and hides Cu. The numeric check above has
        ' already run in either case.
        If IsNumeric(TextBoxNiveau2SolFineGeorgeTab6.Text) Then
            ' Strictly less than 35: a fines value of exactly 35 hides the Cu box on this tab too.
            If CDbl(TextBoxNiveau2SolFineGeorgeTab6.Text) < 35 Then
                FaireApparaitreCaseNiveau2GeorgeSolCu("Tab6")
            Else
                FaireDisparaitreCaseNiveau2GeorgeSolCu("Tab6")
            End If
        Else
            FaireDisparaitreCaseNiveau2GeorgeSolCu("Tab6")
        End If
    End Sub

    Private Sub TextBoxNiveau2SolWoptGeorgeTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolWoptGeorgeTab6.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab6", TextBoxNiveau2SolWoptGeorgeTab6)
    End Sub

    Private Sub TextBoxNiveau2SolWGeorgeTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolWGeorgeTab6.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab6", TextBoxNiveau2SolWGeorgeTab6)
    End Sub

    Private Sub TextBoxNiveau2SolCuGeorgeTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolCuGeorgeTab6.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab6", TextBoxNiveau2SolCuGeorgeTab6)
    End Sub

    Private Sub TextBoxNiveau2SolRhodmaxGeorgeTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolRhodmaxGeorgeTab6.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab6", TextBoxNiveau2SolRhodmaxGeorgeTab6)
    End Sub

    Private Sub TextBoxNiveau2SolRhodGeorgeTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolRhodGeorgeTab6.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab6", TextBoxNiveau2SolRhodGeorgeTab6)
    End Sub

    Private Sub TextBoxNiveau2SolILGeorgeTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolILGeorgeTab6.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab6", TextBoxNiveau2SolILGeorgeTab6)
    End Sub

    Private Sub TextBoxNiveau2SolFineSotoTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolFineSotoTab6.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab6", TextBoxNiveau2SolFineSotoTab6)
    End Sub

    Private Sub TextBoxNiveau2SolSatSotoTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolSatSotoTab6.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab6", TextBoxNiveau2SolSatSotoTab6)
    End Sub

    Private Sub TextBoxNiveau2SolModuleSotoTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolModuleSotoTab6.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab6", TextBoxNiveau2SolModuleSotoTab6)
    End Sub

    ''' <summary>
    ''' The check runs on every change, including intermediate text such as "-" while a number is
    ''' being typed.
    ''' </summary>
    Private Sub TextBoxNiveau2SolCBRTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolCBRTab6.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab6", TextBoxNiveau2SolCBRTab6)
    End Sub

    ''' <summary>
    ''' Show is called without any tab argument, so nothing in this handler ties the b chosen in
    ''' FParametreb back to Tab7.
    ''' </summary>
    Private Sub ButtonNiveau2SolbSotoTab7_Click(sender As Object, e As EventArgs) Handles ButtonNiveau2SolbSotoTab7.Click
        'cette procedure permet de faire apparaitre la petite fenetre d'aide à la determination de b selon l'abaque de Soto
        FParametreb.Show()
    End Sub

    Private Sub CheckBoxNiveau1SolTab7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1SolTab7.CheckedChanged
        'cette procedure permet de faire apparaitre le bouton radio absico/ordo en fonction de la checkbox de reference
        If CheckBoxNiveau1SolTab7.Checked = True Then
            ' As on the other tabs, nothing is filled until a source button is picked.
            FaireApparaitreBoutonNiveau1Sol("Tab7")
        Else
            FaireDisparaitreCaseNiveau1LabSol("Tab7")
            FaireDisparaitreCaseNiveau1TerrainSol("Tab7")
            ' When level 1 is switched off, the selected button's own Else branch refills the
            ' tab's material boxes from the soil combo.
            RadioButtonNiveau1LabSolTab7.Checked = False
            RadioButtonNiveau1TerrainSolTab7.Checked = False
            RadioButtonNiveau1LabSolTab7.Visible = False
            RadioButtonNiveau1TerrainSolTab7.Visible = False

        End If

    End Sub

    Private Sub CheckBoxNiveau2SolTab7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2SolTab7.CheckedChanged
        'cette procedure permet de faire apparaitre le bouton radio absico/ordo en fonction de la checkbox de reference
        If CheckBoxNiveau2SolTab7.Checked = True Then
            ' Showing the buttons does not select one, so no level-2 boxes are visible yet.
            FaireApparaitreBoutonNiveau2Sol("Tab7")
        Else
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab7")
            FaireDisparaitreCaseNiveau2SotoSol("Tab7")
            FaireDisparaitreCaseNiveau2CBRSol("Tab7")
            ' The CBR button is cleared first, but order among the three does not matter: at most
            ' one of them is checked in its group.
            RadioButtonNiveau2CBRSolTab7.Checked = False
            RadioButtonNiveau2GeorgeSolTab7.Checked = False
            RadioButtonNiveau2SotoSolTab7.Checked = False
            RadioButtonNiveau2CBRSolTab7.Visible = False
            RadioButtonNiveau2GeorgeSolTab7.Visible = False
            RadioButtonNiveau2SotoSolTab7.Visible = False
        End If
    End Sub

    Private Sub CheckBoxNiveau3SolTab7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3SolTab7.CheckedChanged
        'cette procedure permet de faire apparaitre le bouton radio absico/ordo en fonction de la checkbox de reference
        If CheckBoxNiveau3SolTab7.Checked = True Then
            FaireApparaitreBoutonNiveau3Sol("Tab7")
            ' Every time level 3 is re-checked, the parameters are looked up again, overwriting
            ' what the boxes hold.
            DeterminerParametreMateriauSolNiveau3("Tab7", BD_renriLioDataSet7)
        Else
            ' Only hiding happens on uncheck; the Tab7 material values are not reset here.
            FaireDisparaitreCaseNiveau3Sol("Tab7")
        End If
    End Sub

    Private Sub RadioButtonNiveau1LabSolTab7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1LabSolTab7.CheckedChanged
        ''cette procedure permet de faire apparaitre les cases texte E, Ro, s, c,, phi,Mc1et Kc1(calculer) en fonction du radiobox appele
        If RadioButtonNiveau1LabSolTab7.Checked = True Then
            FaireApparaitreCaseNiveau1LabSol("Tab7")
            FaireDisparaitreCaseNiveau1TerrainSol("Tab7")
            ' The lookup happens on every re-selection, so picking lab again overwrites any values
            ' the user typed into the lab boxes.
            DeterminerParametreMateriauSolNiveau1("Tab7", BD_renriLioDataSet7)
        Else
            MettreAJourParametreMateriauSol("Tab7", BD_renriLioDataSet7)
        End If
    End Sub

    Private Sub RadioButtonNiveau1TerrainSolTab7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1TerrainSolTab7.CheckedChanged
        'cette procedure permet de faire apparaitre les cases texte E, Ro, s, c,, phi,Mc1et Kc1(calculer) en fonction du radiobox appele
        If RadioButtonNiveau1TerrainSolTab7.Checked = True Then
            FaireApparaitreCaseNiveau1TerrainSol("Tab7")
            FaireDisparaitreCaseNiveau1LabSol("Tab7")
            DeterminerParametreMateriauSolNiveau1("Tab7", BD_renriLioDataSet7)
        Else
            MettreAJourParametreMateriauSol("Tab7", BD_renriLioDataSet7)
        End If
    End Sub

    Private Sub RadioButtonNiveau2GeorgeSolTab7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2GeorgeSolTab7.CheckedChanged
        ''cette procedure permet de faire apparaitre les cases texte E, Ro, s, c,, phi,Mc1et Kc1(calculer) en fonction du radiobox appele
        If RadioButtonNiveau2GeorgeSolTab7.Checked = True Then
            FaireApparaitreCaseNiveau2GeorgeSol("Tab7")
            FaireDisparaitreCaseNiveau2CBRSol("Tab7")
            FaireDisparaitreCaseNiveau2SotoSol("Tab7")
            DeterminerParametreMateriauSolNiveau2("Tab7", BD_renriLioDataSet7)
        Else
            MettreAJourParametreMateriauSol("Tab7", BD_renriLioDataSet7)
        End If
    End Sub

    Private Sub RadioButtonNiveau2SotoSolTab7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2SotoSolTab7.CheckedChanged
        ''cette procedure permet de faire apparaitre les cases texte E, Ro, s, c,, phi,Mc1et Kc1(calculer) en fonction du radiobox appele
        If RadioButtonNiveau2SotoSolTab7.Checked = True Then
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab7")
            FaireDisparaitreCaseNiveau2CBRSol("Tab7")
            FaireApparaitreCaseNiveau2SotoSol("Tab7")
            ' Tab7 uses BD_renriLioDataSet7 for the b check; the tab string and dataset have to
            ' stay paired.
            VerifierSiParametrebSoto("Tab7", BD_renriLioDataSet7)
        Else
            MettreAJourParametreMateriauSol("Tab7", BD_renriLioDataSet7)
        End If
    End Sub

    ''' <summary>
    ''' Picking CBR hides the George and Soto boxes but leaves any values already written in them
    ''' untouched. This handler does not call MettreAJourParametreMateriauSol.
    ''' </summary>
    Private Sub RadioButtonNiveau2CBRSolTab7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2CBRSolTab7.CheckedChanged
        ''cette procedure permet de faire apparaitre les cases texte E, Ro, s, c,, phi,Mc1et Kc1(calculer) en fonction du radiobox appele
        If RadioButtonNiveau2CBRSolTab7.Checked = True Then
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab7")
            FaireApparaitreCaseNiveau2CBRSol("Tab7")
            FaireDisparaitreCaseNiveau2SotoSol("Tab7")
        End If

    End Sub

    ''' <summary>
    ''' Fires for code-set indexes too, so clearing the Tab7 soil combo also reruns the lookup.
    ''' </summary>
    Private Sub ComboBoxSolTab7_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxSolTab7.SelectedIndexChanged
        'cette procedure permet de remplir les cases texte d'E, Hproto, Ro, s, c,, phi,K1, K2 et K3(selon CSTC2010)  en fonction du materiau selectionne
        MettreAJourParametreMateriauSol("Tab7", BD_renriLioDataSet7)
    End Sub

    ''' <summary>
    ''' Tab7's lab combo passes only "Tab7" and its dataset, the same arguments as the field combo
    ''' below.
    ''' </summary>
    Private Sub ComboBoxNiveau1SolLabTab7_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1SolLabTab7.SelectedIndexChanged
        'cette procedure permet de remplir les cases texte E, Ro, s, c,, phi,K1, K2 et K3(selon CSTC, 2010)  en fonction du materiau selectionne au niveau 1 avec essai de laboratoire
        DeterminerParametreMateriausolNiveau1Selectionne("Tab7", BD_renriLioDataSet7)
    End Sub

    Private Sub ComboBoxNiveau1SolTerrainDonneeTab7_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1SolTerrainDonneeTab7.SelectedIndexChanged
        'cette procedure permet de remplir les cases texte E, Ro, s, c,, phi,K1, K2 et K3(selon CSTC,2010)  en fonction du materiau selectionne au niveau 1 avec donnees du terrain
        DeterminerParametreMateriausolNiveau1Selectionne("Tab7", BD_renriLioDataSet7)
    End Sub

    ''' <summary>
    ''' The George lookup runs on every index change, including changes made in code.
    ''' </summary>
    Private Sub ComboBoxNiveau2SolGeorgeTab7_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau2SolGeorgeTab7.SelectedIndexChanged
        'cette procedure permet de remplir les cases texte E, K, w, I, B, Cu, phi et Ic (selon les abaques de George)  en fonction du materiau selectionne
        DeterminerParametreMateriauSolNiveau2Selectionne("Tab7", BD_renriLioDataSet7)
    End Sub


    ''' <summary>
    ''' Each Tab7 box passes "Tab7" along with the box itself, so the check can tell which tab a bad
    ''' value belongs to.
    ''' </summary>
    Private Sub TextBoxNiveau1SolK1LabTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolK1LabTab7.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau1SolK1LabTab7)
    End Sub

    Private Sub TextBoxNiveau1SolK2LabTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolK2LabTab7.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau1SolK2LabTab7)
    End Sub

    Private Sub TextBoxNiveau1SolK3LabTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolK3LabTab7.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau1SolK3LabTab7)
    End Sub

    Private Sub TextBoxNiveau1SolTerrainTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolTerrainTab7.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau1SolTerrainTab7)
    End Sub

    Private Sub TextBoxNiveau2SolFineGeorgeTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolFineGeorgeTab7.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        'cette procedure permet de faire apparaitre ou non la case Cu en fonction de da valeur de fine
        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau2SolFineGeorgeTab7)
        ' The IsNumeric test must stay before CDbl, or an empty box would throw while the user
        ' deletes the value.
        If IsNumeric(TextBoxNiveau2SolFineGeorgeTab7.Text) Then
            ' The 35 limit and the show/hide rule match tabs 4, 5 and 6, so the tabs behave alike.
            If CDbl(TextBoxNiveau2SolFineGeorgeTab7.Text) < 35 Then
                FaireApparaitreCaseNiveau2GeorgeSolCu("Tab7")
            Else
                FaireDisparaitreCaseNiveau2GeorgeSolCu("Tab7")
            End If
        Else
            FaireDisparaitreCaseNiveau2GeorgeSolCu("Tab7")
        End If
    End Sub

    Private Sub TextBoxNiveau2SolWoptGeorgeTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolWoptGeorgeTab7.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau2SolWoptGeorgeTab7)
    End Sub

    Private Sub TextBoxNiveau2SolWGeorgeTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolWGeorgeTab7.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau2SolWGeorgeTab7)
    End Sub

    Private Sub TextBoxNiveau2SolCuGeorgeTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolCuGeorgeTab7.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau2SolCuGeorgeTab7)
    End Sub

    Private Sub TextBoxNiveau2SolRhodmaxGeorgeTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolRhodmaxGeorgeTab7.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau2SolRhodmaxGeorgeTab7)
    End Sub

    Private Sub TextBoxNiveau2SolRhodGeorgeTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolRhodGeorgeTab7.TextChanged
        'cette procedure permet de verifier que la valeur rentree dans la case texte ne polluent pas le programme et dans le cas contraire cela le casse et signale l'erreur
        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau2SolRhodGeorgeTab7)
    End Sub

End Class
