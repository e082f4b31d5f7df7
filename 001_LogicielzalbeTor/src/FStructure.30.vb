' Event handlers for the soil section of the FStructure form, repeated once per tab from Tab4
' through Tab7, where each copy passes its tab name as a string key to shared helpers. Check boxes
' for levels 1, 2 and 3 show or hide the choices for their level. Radio buttons pick one method
' per level: Lab or Terrain for level 1, and George, Soto or CBR for level 2. Picking one shows
' its panel, hides the others and asks a helper to work out material parameters from that tab's
' DataSet. Combo boxes rerun the parameter lookup when their selection changes, and text boxes
' send their contents to the numeric check. Much of the flow runs through WinForms events, because
' code that clears a radio button's Checked property also raises that radio's own handler.
Imports System.Data.OleDb
Partial Friend Class FStructure
    Inherits Form

    ''' <summary>
    ''' Every text box handler passes the tab key and the control itself to VerifierSiNumeriquetab,
    ''' so one check serves all tabs. The key has to name the tab the control sits on. The Tab4
    ''' handlers pass no DataSet.
    ''' </summary>
    Private Sub TextBoxNiveau1SolTerrainTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolTerrainTab4.TextChanged
        VerifierSiNumeriquetab("Tab4", TextBoxNiveau1SolTerrainTab4)
    End Sub

    Private Sub TextBoxNiveau2SolFineGeorgeTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolFineGeorgeTab4.TextChanged
        VerifierSiNumeriquetab("Tab4", TextBoxNiveau2SolFineGeorgeTab4)
        ' This guard must come before the comparison below. Comparing the String Text with the
        ' number 35 makes Visual Basic convert the text to Double, and text that is not a number
        ' would throw InvalidCastException. With "" or "abc", IsNumeric is False and the Else
        ' branch hides the Cu case.
        If IsNumeric(TextBoxNiveau2SolFineGeorgeTab4.Text) Then
            ' The test is strictly less than, so "34.5" shows the Cu case and "35" hides it.
            ' IsNumeric and the conversion both follow the current culture, so under a French
            ' culture the user types "34,5".
            If TextBoxNiveau2SolFineGeorgeTab4.Text < 35 Then
                FaireApparaitreCaseNiveau2GeorgeSolCu("Tab4")
            Else
                FaireDisparaitreCaseNiveau2GeorgeSolCu("Tab4")
            End If
        Else
            ' Non-numeric text hides the Cu case as well, so the case stays visible only while the
            ' box holds a number below 35.
            FaireDisparaitreCaseNiveau2GeorgeSolCu("Tab4")
        End If
    End Sub
    Private Sub TextBoxNiveau2SolWoptGeorgeTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolWoptGeorgeTab4.TextChanged
        VerifierSiNumeriquetab("Tab4", TextBoxNiveau2SolWoptGeorgeTab4)
    End Sub

    Private Sub TextBoxNiveau2SolWGeorgeTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolWGeorgeTab4.TextChanged
        VerifierSiNumeriquetab("Tab4", TextBoxNiveau2SolWGeorgeTab4)
    End Sub
    ''' <summary>
    ''' This Cu box is on the panel that the Fine handler above shows or hides. Its own handler only
    ''' runs the numeric check and does not test the value against anything.
    ''' </summary>
    Private Sub TextBoxNiveau2SolCuGeorgeTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolCuGeorgeTab4.TextChanged
        VerifierSiNumeriquetab("Tab4", TextBoxNiveau2SolCuGeorgeTab4)
    End Sub

    Private Sub TextBoxNiveau2SolRhodmaxGeorgeTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolRhodmaxGeorgeTab4.TextChanged
        VerifierSiNumeriquetab("Tab4", TextBoxNiveau2SolRhodmaxGeorgeTab4)
    End Sub

    Private Sub TextBoxNiveau2SolRhodGeorgeTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolRhodGeorgeTab4.TextChanged
        VerifierSiNumeriquetab("Tab4", TextBoxNiveau2SolRhodGeorgeTab4)
    End Sub

    Private Sub TextBoxNiveau2SolILGeorgeTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolILGeorgeTab4.TextChanged
        VerifierSiNumeriquetab("Tab4", TextBoxNiveau2SolILGeorgeTab4)
    End Sub

    Private Sub TextBoxNiveau2SolFineSotoTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolFineSotoTab4.TextChanged
        VerifierSiNumeriquetab("Tab4", TextBoxNiveau2SolFineSotoTab4)
    End Sub

    Private Sub TextBoxNiveau2SolSatSotoTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolSatSotoTab4.TextChanged
        VerifierSiNumeriquetab("Tab4", TextBoxNiveau2SolSatSotoTab4)
    End Sub

    Private Sub TextBoxNiveau2SolModuleSotoTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolModuleSotoTab4.TextChanged
        VerifierSiNumeriquetab("Tab4", TextBoxNiveau2SolModuleSotoTab4)
    End Sub

    Private Sub TextBoxNiveau2SolCBRTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolCBRTab4.TextChanged
        VerifierSiNumeriquetab("Tab4", TextBoxNiveau2SolCBRTab4)
    End Sub

    ''' <summary>
    ''' FParametreb is used here without creating a new one, so the b buttons on Tab5, Tab6 and Tab7
    ''' all show the same object. Show opens it modeless, so the form stays usable while it is open.
    ''' </summary>
    Private Sub ButtonNiveau2SolbSotoTab5_Click(sender As Object, e As EventArgs) Handles ButtonNiveau2SolbSotoTab5.Click
        FParametreb.Show()
    End Sub


    ''' <summary>
    ''' Checking only reveals the level 1 choices. No parameters are worked out until one of the Lab
    ''' or Terrain radios is picked.
    ''' </summary>
    Private Sub CheckBoxNiveau1SolTab5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1SolTab5.CheckedChanged
        If CheckBoxNiveau1SolTab5.Checked Then
            FaireApparaitreBoutonNiveau1Sol("Tab5")
        Else
            ' Both panels are hidden before the radios are touched. Clearing a radio that was
            ' checked raises its CheckedChanged, and that handler's Else branch calls
            ' MettreAJourParametreMateriauSol for Tab5. If neither radio was checked, setting
            ' False raises nothing.
            FaireDisparaitreCaseNiveau1LabSol("Tab5")
            FaireDisparaitreCaseNiveau1TerrainSol("Tab5")
            RadioButtonNiveau1LabSolTab5.Checked = False
            RadioButtonNiveau1TerrainSolTab5.Checked = False
            ' The radios are cleared before they are hidden, so neither stays selected while it
            ' cannot be seen.
            RadioButtonNiveau1LabSolTab5.Visible = False
            RadioButtonNiveau1TerrainSolTab5.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' This works the same way as level 1, but with three methods. Checking only reveals the
    ''' George, Soto and CBR radios.
    ''' </summary>
    Private Sub CheckBoxNiveau2SolTab5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2SolTab5.CheckedChanged
        If CheckBoxNiveau2SolTab5.Checked Then
            FaireApparaitreBoutonNiveau2Sol("Tab5")
        Else
            ' All three panels are hidden whichever one was open. Clearing the George or Soto
            ' radio then runs MettreAJourParametreMateriauSol through their handlers. The CBR
            ' handler has no Else branch, so clearing it triggers nothing more.
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab5")
            FaireDisparaitreCaseNiveau2SotoSol("Tab5")
            FaireDisparaitreCaseNiveau2CBRSol("Tab5")
            RadioButtonNiveau2CBRSolTab5.Checked = False
            RadioButtonNiveau2GeorgeSolTab5.Checked = False
            RadioButtonNiveau2SotoSolTab5.Checked = False
            RadioButtonNiveau2CBRSolTab5.Visible = False
            RadioButtonNiveau2GeorgeSolTab5.Visible = False
            RadioButtonNiveau2SotoSolTab5.Visible = False

        End If
    End Sub
    ''' <summary>
    ''' Level 3 has no method radios. Checking shows its controls and at once computes parameters
    ''' from Donnee_logicielDataSet5. Unchecking only hides them and makes no
    ''' MettreAJourParametreMateriauSol call, unlike the level 1 and 2 radios.
    ''' </summary>
    Private Sub CheckBoxNiveau3SolTab5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3SolTab5.CheckedChanged
        If CheckBoxNiveau3SolTab5.Checked Then
            FaireApparaitreBoutonNiveau3Sol("Tab5")
            DeterminerParametreMateriauSolNiveau3("Tab5", Donnee_logicielDataSet5)
        Else
            FaireDisparaitreCaseNiveau3Sol("Tab5")
        End If
    End Sub
    ''' <summary>
    ''' The panels are switched first, then the level 1 lookup runs. The Else branch runs whenever
    ''' this radio loses its check. That includes the level 1 check box clearing it, and the user
    ''' picking Terrain if both radios share a container.
    ''' </summary>
    Private Sub RadioButtonNiveau1LabSolTab5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1LabSolTab5.CheckedChanged
        If RadioButtonNiveau1LabSolTab5.Checked Then
            FaireApparaitreCaseNiveau1LabSol("Tab5")
            FaireDisparaitreCaseNiveau1TerrainSol("Tab5")
            DeterminerParametreMateriauSolNiveau1("Tab5", Donnee_logicielDataSet5)
        Else
            MettreAJourParametreMateriauSol("Tab5", Donnee_logicielDataSet5)
        End If
    End Sub
    ''' <summary>
    ''' This mirrors the Lab handler with the panels swapped. Both call the same
    ''' DeterminerParametreMateriauSolNiveau1, which gets only the tab key and the DataSet.
    ''' </summary>
    Private Sub RadioButtonNiveau1TerrainSolTab5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1TerrainSolTab5.CheckedChanged
        If RadioButtonNiveau1TerrainSolTab5.Checked Then
            FaireApparaitreCaseNiveau1TerrainSol("Tab5")
            FaireDisparaitreCaseNiveau1LabSol("Tab5")
            DeterminerParametreMateriauSolNiveau1("Tab5", Donnee_logicielDataSet5)
        Else
            MettreAJourParametreMateriauSol("Tab5", Donnee_logicielDataSet5)
        End If
    End Sub
    ''' <summary>
    ''' The George panel is shown before the other two are hidden, and the level 2 lookup runs last.
    ''' Losing the check falls back to MettreAJourParametreMateriauSol, as the level 1 radios do.
    ''' </summary>
    Private Sub RadioButtonNiveau2GeorgeSolTab5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2GeorgeSolTab5.CheckedChanged
        If RadioButtonNiveau2GeorgeSolTab5.Checked Then
            FaireApparaitreCaseNiveau2GeorgeSol("Tab5")
            FaireDisparaitreCaseNiveau2CBRSol("Tab5")
            FaireDisparaitreCaseNiveau2SotoSol("Tab5")
            DeterminerParametreMateriauSolNiveau2("Tab5", Donnee_logicielDataSet5)
        Else
            MettreAJourParametreMateriauSol("Tab5", Donnee_logicielDataSet5)
        End If
    End Sub
    ''' <summary>
    ''' Soto calls VerifierSiParametrebSoto rather than a Determiner method. The hide and show calls
    ''' run first, so the Soto panel is already visible when that check runs.
    ''' </summary>
    Private Sub RadioButtonNiveau2SotoSolTab5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2SotoSolTab5.CheckedChanged
        If RadioButtonNiveau2SotoSolTab5.Checked Then
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab5")
            FaireDisparaitreCaseNiveau2CBRSol("Tab5")
            FaireApparaitreCaseNiveau2SotoSol("Tab5")
            VerifierSiParametrebSoto("Tab5", Donnee_logicielDataSet5)
        Else
            MettreAJourParametreMateriauSol("Tab5", Donnee_logicielDataSet5)
        End If
    End Sub
    ''' <summary>
    ''' CBR only switches panels. No lookup runs when it is checked, and nothing runs when it is
    ''' cleared.
    ''' </summary>
    Private Sub RadioButtonNiveau2CBRSolTab5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2CBRSolTab5.CheckedChanged
        If RadioButtonNiveau2CBRSolTab5.Checked Then
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab5")
            FaireApparaitreCaseNiveau2CBRSol("Tab5")
            FaireDisparaitreCaseNiveau2SotoSol("Tab5")
        End If
    End Sub


    ''' <summary>
    ''' SelectedIndexChanged also fires when code changes the selection, so filling or resetting
    ''' this combo from code also recomputes parameters for Tab5.
    ''' </summary>
    Private Sub ComboBoxSolTab5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxSolTab5.SelectedIndexChanged
        MettreAJourParametreMateriauSol("Tab5", Donnee_logicielDataSet5)
    End Sub
    ''' <summary>
    ''' The Lab and Terrain combos both call DeterminerParametreMateriausolNiveau1Selectionne with
    ''' the same arguments, so the call itself does not say which combo changed. Visual Basic
    ''' ignores case, so the lowercase "sol" here still resolves to a single method name.
    ''' </summary>
    Private Sub ComboBoxNiveau1SolLabTab5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1SolLabTab5.SelectedIndexChanged
        DeterminerParametreMateriausolNiveau1Selectionne("Tab5", Donnee_logicielDataSet5)
    End Sub
    Private Sub ComboBoxNiveau1SolTerrainDonneeTab5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1SolTerrainDonneeTab5.SelectedIndexChanged
        DeterminerParametreMateriausolNiveau1Selectionne("Tab5", Donnee_logicielDataSet5)
    End Sub
    ''' <summary>
    ''' At level 2 only the George method has a combo handler. The Soto and CBR panels have none
    ''' here.
    ''' </summary>
    Private Sub ComboBoxNiveau2SolGeorgeTab5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau2SolGeorgeTab5.SelectedIndexChanged
        DeterminerParametreMateriauSolNiveau2Selectionne("Tab5", Donnee_logicielDataSet5)
    End Sub


    ''' <summary>
    ''' The three Lab text boxes K1, K2 and K3 each send their own control, so the check can act on
    ''' the box that changed.
    ''' </summary>
    Private Sub TextBoxNiveau1SolK1LabTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolK1LabTab5.TextChanged
        VerifierSiNumeriquetab("Tab5", TextBoxNiveau1SolK1LabTab5)
    End Sub

    Private Sub TextBoxNiveau1SolK2LabTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolK2LabTab5.TextChanged
        VerifierSiNumeriquetab("Tab5", TextBoxNiveau1SolK2LabTab5)
    End Sub

    Private Sub TextBoxNiveau1SolK3LabTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolK3LabTab5.TextChanged
        VerifierSiNumeriquetab("Tab5", TextBoxNiveau1SolK3LabTab5)
    End Sub

    Private Sub TextBoxNiveau1SolTerrainTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolTerrainTab5.TextChanged
        VerifierSiNumeriquetab("Tab5", TextBoxNiveau1SolTerrainTab5)
    End Sub
    ''' <summary>
    ''' This is the same 35 threshold as on Tab4, copied into every tab. A change to the limit or to
    ''' the guard order has to be repeated in each tab's Fine George handler.
    ''' </summary>
    Private Sub TextBoxNiveau2SolFineGeorgeTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolFineGeorgeTab5.TextChanged
        VerifierSiNumeriquetab("Tab5", TextBoxNiveau2SolFineGeorgeTab5)
        If IsNumeric(TextBoxNiveau2SolFineGeorgeTab5.Text) Then
            If TextBoxNiveau2SolFineGeorgeTab5.Text < 35 Then
                FaireApparaitreCaseNiveau2GeorgeSolCu("Tab5")
            Else
                FaireDisparaitreCaseNiveau2GeorgeSolCu("Tab5")
            End If
        Else
            FaireDisparaitreCaseNiveau2GeorgeSolCu("Tab5")
        End If
    End Sub
    Private Sub TextBoxNiveau2SolWoptGeorgeTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolWoptGeorgeTab5.TextChanged
        VerifierSiNumeriquetab("Tab5", TextBoxNiveau2SolWoptGeorgeTab5)
    End Sub

    Private Sub TextBoxNiveau2SolWGeorgeTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolWGeorgeTab5.TextChanged
        VerifierSiNumeriquetab("Tab5", TextBoxNiveau2SolWGeorgeTab5)
    End Sub
    Private Sub TextBoxNiveau2SolCuGeorgeTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolCuGeorgeTab5.TextChanged
        VerifierSiNumeriquetab("Tab5", TextBoxNiveau2SolCuGeorgeTab5)
    End Sub

    Private Sub TextBoxNiveau2SolRhodmaxGeorgeTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolRhodmaxGeorgeTab5.TextChanged
        VerifierSiNumeriquetab("Tab5", TextBoxNiveau2SolRhodmaxGeorgeTab5)
    End Sub

    Private Sub TextBoxNiveau2SolRhodGeorgeTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolRhodGeorgeTab5.TextChanged
        VerifierSiNumeriquetab("Tab5", TextBoxNiveau2SolRhodGeorgeTab5)
    End Sub

    Private Sub TextBoxNiveau2SolILGeorgeTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolILGeorgeTab5.TextChanged
        VerifierSiNumeriquetab("Tab5", TextBoxNiveau2SolILGeorgeTab5)
    End Sub

    ''' <summary>
    ''' These are the Soto panel's inputs. Like the CBR box below, they only pass through the
    ''' numeric check and start no parameter lookup.
    ''' </summary>
    Private Sub TextBoxNiveau2SolFineSotoTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolFineSotoTab5.TextChanged
        VerifierSiNumeriquetab("Tab5", TextBoxNiveau2SolFineSotoTab5)
    End Sub

    Private Sub TextBoxNiveau2SolSatSotoTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolSatSotoTab5.TextChanged
        VerifierSiNumeriquetab("Tab5", TextBoxNiveau2SolSatSotoTab5)
    End Sub

    Private Sub TextBoxNiveau2SolModuleSotoTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolModuleSotoTab5.TextChanged
        VerifierSiNumeriquetab("Tab5", TextBoxNiveau2SolModuleSotoTab5)
    End Sub

    Private Sub TextBoxNiveau2SolCBRTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolCBRTab5.TextChanged
        VerifierSiNumeriquetab("Tab5", TextBoxNiveau2SolCBRTab5)
    End Sub

    ''' <summary>
    ''' The Tab6 handlers mirror Tab5, passing "Tab6" together with Donnee_logicielDataSet6. The tab
    ''' key and the DataSet number must stay paired in every call, or a helper would read one tab's
    ''' data for another tab's controls.
    ''' </summary>
    Private Sub ButtonNiveau2SolbSotoTab6_Click(sender As Object, e As EventArgs) Handles ButtonNiveau2SolbSotoTab6.Click
        FParametreb.Show()
    End Sub
    ''' <summary>
    ''' As on Tab5, checking only shows the Lab and Terrain radios, and unchecking tears down both
    ''' panels before resetting the radios.
    ''' </summary>
    Private Sub CheckBoxNiveau1SolTab6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1SolTab6.CheckedChanged
        If CheckBoxNiveau1SolTab6.Checked Then
            FaireApparaitreBoutonNiveau1Sol("Tab6")
        Else
            FaireDisparaitreCaseNiveau1LabSol("Tab6")
            FaireDisparaitreCaseNiveau1TerrainSol("Tab6")
            ' Each assignment can raise that radio's handler, which calls
            ' MettreAJourParametreMateriauSol for Tab6. If Lab was checked, clearing it runs that
            ' update once before the Terrain line runs.
            RadioButtonNiveau1LabSolTab6.Checked = False
            RadioButtonNiveau1TerrainSolTab6.Checked = False
            RadioButtonNiveau1LabSolTab6.Visible = False
            RadioButtonNiveau1TerrainSolTab6.Visible = False

        End If
    End Sub
    Private Sub CheckBoxNiveau2SolTab6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2SolTab6.CheckedChanged
        If CheckBoxNiveau2SolTab6.Checked Then
            FaireApparaitreBoutonNiveau2Sol("Tab6")
        Else
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab6")
            FaireDisparaitreCaseNiveau2SotoSol("Tab6")
            FaireDisparaitreCaseNiveau2CBRSol("Tab6")
            ' The CBR radio is cleared first, and its handler does nothing when cleared. Of the
            ' three, only the George or Soto radio can start a MettreAJourParametreMateriauSol
            ' call here.
            RadioButtonNiveau2CBRSolTab6.Checked = False
            RadioButtonNiveau2GeorgeSolTab6.Checked = False
            RadioButtonNiveau2SotoSolTab6.Checked = False
            RadioButtonNiveau2CBRSolTab6.Visible = False
            RadioButtonNiveau2GeorgeSolTab6.Visible = False
            RadioButtonNiveau2SotoSolTab6.Visible = False

        End If
    End Sub
    ''' <summary>
    ''' Checking runs DeterminerParametreMateriauSolNiveau3 right away, with no radio step.
    ''' Rechecking the box later runs the lookup again on the current Tab6 data.
    ''' </summary>
    Private Sub CheckBoxNiveau3SolTab6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3SolTab6.CheckedChanged
        If CheckBoxNiveau3SolTab6.Checked Then
            FaireApparaitreBoutonNiveau3Sol("Tab6")
            DeterminerParametreMateriauSolNiveau3("Tab6", Donnee_logicielDataSet6)
        Else
            FaireDisparaitreCaseNiveau3Sol("Tab6")
        End If
    End Sub
    Private Sub RadioButtonNiveau1LabSolTab6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1LabSolTab6.CheckedChanged
        If RadioButtonNiveau1LabSolTab6.Checked Then
            FaireApparaitreCaseNiveau1LabSol("Tab6")
            FaireDisparaitreCaseNiveau1TerrainSol("Tab6")
            ' The Lab lookup for Tab6 reads Donnee_logicielDataSet6. It runs after the Terrain
            ' panel is hidden, matching the order used on the other tabs.
            DeterminerParametreMateriauSolNiveau1("Tab6", Donnee_logicielDataSet6)
        Else
            MettreAJourParametreMateriauSol("Tab6", Donnee_logicielDataSet6)
        End If
    End Sub
    Private Sub RadioButtonNiveau1TerrainSolTab6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1TerrainSolTab6.CheckedChanged
        If RadioButtonNiveau1TerrainSolTab6.Checked Then
            FaireApparaitreCaseNiveau1TerrainSol("Tab6")
            FaireDisparaitreCaseNiveau1LabSol("Tab6")
            DeterminerParametreMateriauSolNiveau1("Tab6", Donnee_logicielDataSet6)
        Else
            MettreAJourParametreMateriauSol("Tab6", Donnee_logicielDataSet6)
        End If
    End Sub
    Private Sub RadioButtonNiveau2GeorgeSolTab6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2GeorgeSolTab6.CheckedChanged
        If RadioButtonNiveau2GeorgeSolTab6.Checked Then
            FaireApparaitreCaseNiveau2GeorgeSol("Tab6")
            FaireDisparaitreCaseNiveau2CBRSol("Tab6")
            FaireDisparaitreCaseNiveau2SotoSol("Tab6")
            ' When the George radio is checked for Tab6, the lookup runs only after both other
            ' panels are hidden.
            DeterminerParametreMateriauSolNiveau2("Tab6", Donnee_logicielDataSet6)
        Else
            MettreAJourParametreMateriauSol("Tab6", Donnee_logicielDataSet6)
        End If
    End Sub
    Private Sub RadioButtonNiveau2SotoSolTab6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2SotoSolTab6.CheckedChanged
        If RadioButtonNiveau2SotoSolTab6.Checked Then
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab6")
            FaireDisparaitreCaseNiveau2CBRSol("Tab6")
            FaireApparaitreCaseNiveau2SotoSol("Tab6")
            ' This runs the Soto b check against Tab6 data. The Tab6 b button opens the same
            ' FParametreb object as the other tabs.
            VerifierSiParametrebSoto("Tab6", Donnee_logicielDataSet6)
        Else
            MettreAJourParametreMateriauSol("Tab6", Donnee_logicielDataSet6)
        End If
    End Sub

    ''' <summary>
    ''' Checking shows the CBR panel and hides the other two. Like the other CBR handlers, it runs
    ''' no parameter call.
    ''' </summary>
    Private Sub RadioButtonNiveau2CBRSolTab6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2CBRSolTab6.CheckedChanged
        If RadioButtonNiveau2CBRSolTab6.Checked Then
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab6")
            FaireApparaitreCaseNiveau2CBRSol("Tab6")
            FaireDisparaitreCaseNiveau2SotoSol("Tab6")
        End If
    End Sub

    ''' <summary>
    ''' Any change of soil for Tab6 recomputes through MettreAJourParametreMateriauSol, whichever
    ''' level or method is currently chosen.
    ''' </summary>
    Private Sub ComboBoxSolTab6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxSolTab6.SelectedIndexChanged
        MettreAJourParametreMateriauSol("Tab6", Donnee_logicielDataSet6)
    End Sub
    ''' <summary>
    ''' Both level 1 combos on Tab6 lead to the same Selectionne call, so changing either one reruns
    ''' the whole level 1 lookup for this tab.
    ''' </summary>
    Private Sub ComboBoxNiveau1SolLabTab6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1SolLabTab6.SelectedIndexChanged
        DeterminerParametreMateriausolNiveau1Selectionne("Tab6", Donnee_logicielDataSet6)
    End Sub
    Private Sub ComboBoxNiveau1SolTerrainDonneeTab6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1SolTerrainDonneeTab6.SelectedIndexChanged
        DeterminerParametreMateriausolNiveau1Selectionne("Tab6", Donnee_logicielDataSet6)
    End Sub
    Private Sub ComboBoxNiveau2SolGeorgeTab6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau2SolGeorgeTab6.SelectedIndexChanged
        DeterminerParametreMateriauSolNiveau2Selectionne("Tab6", Donnee_logicielDataSet6)
    End Sub


    Private Sub TextBoxNiveau1SolK1LabTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolK1LabTab6.TextChanged
        VerifierSiNumeriquetab("Tab6", TextBoxNiveau1SolK1LabTab6)
    End Sub
    Private Sub TextBoxNiveau1SolK2LabTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolK2LabTab6.TextChanged
        VerifierSiNumeriquetab("Tab6", TextBoxNiveau1SolK2LabTab6)
    End Sub
    Private Sub TextBoxNiveau1SolK3LabTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolK3LabTab6.TextChanged
        VerifierSiNumeriquetab("Tab6", TextBoxNiveau1SolK3LabTab6)
    End Sub
    Private Sub TextBoxNiveau1SolTerrainTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolTerrainTab6.TextChanged
        VerifierSiNumeriquetab("Tab6", TextBoxNiveau1SolTerrainTab6)
    End Sub
    ''' <summary>
    ''' The Cu visibility rule for Tab6 depends only on this box's text and ignores the state of the
    ''' level 2 check box or radios.
    ''' </summary>
    Private Sub TextBoxNiveau2SolFineGeorgeTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolFineGeorgeTab6.TextChanged
        VerifierSiNumeriquetab("Tab6", TextBoxNiveau2SolFineGeorgeTab6)
        If IsNumeric(TextBoxNiveau2SolFineGeorgeTab6.Text) Then
            ' For example, "12" shows the Tab6 Cu case, while "40" or an empty box hides it.
            If TextBoxNiveau2SolFineGeorgeTab6.Text < 35 Then
                FaireApparaitreCaseNiveau2GeorgeSolCu("Tab6")
            Else
                FaireDisparaitreCaseNiveau2GeorgeSolCu("Tab6")
            End If
        Else
            FaireDisparaitreCaseNiveau2GeorgeSolCu("Tab6")
        End If
    End Sub
    Private Sub TextBoxNiveau2SolWoptGeorgeTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolWoptGeorgeTab6.TextChanged
        VerifierSiNumeriquetab("Tab6", TextBoxNiveau2SolWoptGeorgeTab6)
    End Sub
    Private Sub TextBoxNiveau2SolWGeorgeTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolWGeorgeTab6.TextChanged
        VerifierSiNumeriquetab("Tab6", TextBoxNiveau2SolWGeorgeTab6)
    End Sub
    Private Sub TextBoxNiveau2SolCuGeorgeTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolCuGeorgeTab6.TextChanged
        VerifierSiNumeriquetab("Tab6", TextBoxNiveau2SolCuGeorgeTab6)
    End Sub
    Private Sub TextBoxNiveau2SolRhodmaxGeorgeTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolRhodmaxGeorgeTab6.TextChanged
        VerifierSiNumeriquetab("Tab6", TextBoxNiveau2SolRhodmaxGeorgeTab6)
    End Sub
    Private Sub TextBoxNiveau2SolRhodGeorgeTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolRhodGeorgeTab6.TextChanged
        VerifierSiNumeriquetab("Tab6", TextBoxNiveau2SolRhodGeorgeTab6)
    End Sub
    Private Sub TextBoxNiveau2SolILGeorgeTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolILGeorgeTab6.TextChanged
        VerifierSiNumeriquetab("Tab6", TextBoxNiveau2SolILGeorgeTab6)
    End Sub
    Private Sub TextBoxNiveau2SolFineSotoTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolFineSotoTab6.TextChanged
        VerifierSiNumeriquetab("Tab6", TextBoxNiveau2SolFineSotoTab6)
    End Sub
    Private Sub TextBoxNiveau2SolSatSotoTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolSatSotoTab6.TextChanged
        VerifierSiNumeriquetab("Tab6", TextBoxNiveau2SolSatSotoTab6)
    End Sub
    Private Sub TextBoxNiveau2SolModuleSotoTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolModuleSotoTab6.TextChanged
        VerifierSiNumeriquetab("Tab6", TextBoxNiveau2SolModuleSotoTab6)
    End Sub
    Private Sub TextBoxNiveau2SolCBRTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolCBRTab6.TextChanged
        VerifierSiNumeriquetab("Tab6", TextBoxNiveau2SolCBRTab6)
    End Sub

    ''' <summary>
    ''' The Tab7 handlers repeat the pattern with "Tab7" and Donnee_logicielDataSet7. This b button
    ''' also shows the one shared FParametreb object.
    ''' </summary>
    Private Sub ButtonNiveau2SolbSotoTab7_Click(sender As Object, e As EventArgs) Handles ButtonNiveau2SolbSotoTab7.Click
        FParametreb.Show()
    End Sub
    ''' <summary>
    ''' When the check box is cleared, both Lab and Terrain panels are hidden, then both radios are
    ''' cleared and hidden. Clearing a checked radio fires its Tab7 handler before the radios are
    ''' hidden.
    ''' </summary>
    Private Sub CheckBoxNiveau1SolTab7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1SolTab7.CheckedChanged
        If CheckBoxNiveau1SolTab7.Checked Then
            FaireApparaitreBoutonNiveau1Sol("Tab7")
        Else
            FaireDisparaitreCaseNiveau1LabSol("Tab7")
            FaireDisparaitreCaseNiveau1TerrainSol("Tab7")
            RadioButtonNiveau1LabSolTab7.Checked = False
            RadioButtonNiveau1TerrainSolTab7.Checked = False
            RadioButtonNiveau1LabSolTab7.Visible = False
            RadioButtonNiveau1TerrainSolTab7.Visible = False

        End If
    End Sub
    ''' <summary>
    ''' When the Tab7 level 2 check box is cleared, all three method panels are hidden, whichever
    ''' one was open.
    ''' </summary>
    Private Sub CheckBoxNiveau2SolTab7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2SolTab7.CheckedChanged
        If CheckBoxNiveau2SolTab7.Checked Then
            FaireApparaitreBoutonNiveau2Sol("Tab7")
        Else
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab7")
            FaireDisparaitreCaseNiveau2SotoSol("Tab7")
            FaireDisparaitreCaseNiveau2CBRSol("Tab7")
            ' The radios are cleared in the order CBR, George, Soto, so at most one update call
            ' comes from the George or Soto handler.
            RadioButtonNiveau2CBRSolTab7.Checked = False
            RadioButtonNiveau2GeorgeSolTab7.Checked = False
            RadioButtonNiveau2SotoSolTab7.Checked = False
            RadioButtonNiveau2CBRSolTab7.Visible = False
            RadioButtonNiveau2GeorgeSolTab7.Visible = False
            RadioButtonNiveau2SotoSolTab7.Visible = False

        End If
    End Sub
    ''' <summary>
    ''' The level 3 lookup here uses Donnee_logicielDataSet7. Unchecking only hides the level 3
    ''' controls.
    ''' </summary>
    Private Sub CheckBoxNiveau3SolTab7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3SolTab7.CheckedChanged
        If CheckBoxNiveau3SolTab7.Checked Then
            FaireApparaitreBoutonNiveau3Sol("Tab7")
            DeterminerParametreMateriauSolNiveau3("Tab7", Donnee_logicielDataSet7)
        Else
            FaireDisparaitreCaseNiveau3Sol("Tab7")
        End If
    End Sub
    ''' <summary>
    ''' When Lab is checked, the Terrain panel is hidden before the Tab7 lookup runs. When Lab loses
    ''' its check, Tab7's parameters are recomputed.
    ''' </summary>
    Private Sub RadioButtonNiveau1LabSolTab7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1LabSolTab7.CheckedChanged
        If RadioButtonNiveau1LabSolTab7.Checked Then
            FaireApparaitreCaseNiveau1LabSol("Tab7")
            FaireDisparaitreCaseNiveau1TerrainSol("Tab7")
            DeterminerParametreMateriauSolNiveau1("Tab7", Donnee_logicielDataSet7)
        Else
            MettreAJourParametreMateriauSol("Tab7", Donnee_logicielDataSet7)
        End If
    End Sub
    Private Sub RadioButtonNiveau1TerrainSolTab7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1TerrainSolTab7.CheckedChanged
        If RadioButtonNiveau1TerrainSolTab7.Checked Then
            FaireApparaitreCaseNiveau1TerrainSol("Tab7")
            FaireDisparaitreCaseNiveau1LabSol("Tab7")
            DeterminerParametreMateriauSolNiveau1("Tab7", Donnee_logicielDataSet7)
        Else
            MettreAJourParametreMateriauSol("Tab7", Donnee_logicielDataSet7)
        End If
    End Sub
    Private Sub RadioButtonNiveau2GeorgeSolTab7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2GeorgeSolTab7.CheckedChanged
        If RadioButtonNiveau2GeorgeSolTab7.Checked Then
            FaireApparaitreCaseNiveau2GeorgeSol("Tab7")
            FaireDisparaitreCaseNiveau2CBRSol("Tab7")
            FaireDisparaitreCaseNiveau2SotoSol("Tab7")
            DeterminerParametreMateriauSolNiveau2("Tab7", Donnee_logicielDataSet7)
        Else
            MettreAJourParametreMateriauSol("Tab7", Donnee_logicielDataSet7)
        End If
    End Sub
    ''' <summary>
    ''' Soto on Tab7 runs VerifierSiParametrebSoto after the panels are switched, and falls back to
    ''' MettreAJourParametreMateriauSol when cleared.
    ''' </summary>
    Private Sub RadioButtonNiveau2SotoSolTab7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2SotoSolTab7.CheckedChanged
        If RadioButtonNiveau2SotoSolTab7.Checked Then
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab7")
            FaireDisparaitreCaseNiveau2CBRSol("Tab7")
            FaireApparaitreCaseNiveau2SotoSol("Tab7")
            VerifierSiParametrebSoto("Tab7", Donnee_logicielDataSet7)
        Else
            MettreAJourParametreMateriauSol("Tab7", Donnee_logicielDataSet7)
        End If
    End Sub

    ''' <summary>
    ''' Neither branch of this handler computes parameters, so choosing CBR on Tab7 changes only
    ''' which panel is visible.
    ''' </summary>
    Private Sub RadioButtonNiveau2CBRSolTab7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2CBRSolTab7.CheckedChanged
        If RadioButtonNiveau2CBRSolTab7.Checked Then
            FaireDisparaitreCaseNiveau2GeorgeSol("Tab7")
            FaireApparaitreCaseNiveau2CBRSol("Tab7")
            FaireDisparaitreCaseNiveau2SotoSol("Tab7")
        End If
    End Sub

    ''' <summary>
    ''' Programmatic selection changes also trigger this Tab7 recompute, as on the other tabs.
    ''' </summary>
    Private Sub ComboBoxSolTab7_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxSolTab7.SelectedIndexChanged
        MettreAJourParametreMateriauSol("Tab7", Donnee_logicielDataSet7)
    End Sub
    ''' <summary>
    ''' The Tab7 Lab combo shares DeterminerParametreMateriausolNiveau1Selectionne with the Terrain
    ''' combo below.
    ''' </summary>
    Private Sub ComboBoxNiveau1SolLabTab7_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1SolLabTab7.SelectedIndexChanged
        DeterminerParametreMateriausolNiveau1Selectionne("Tab7", Donnee_logicielDataSet7)
    End Sub
    Private Sub ComboBoxNiveau1SolTerrainDonneeTab7_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1SolTerrainDonneeTab7.SelectedIndexChanged
        DeterminerParametreMateriausolNiveau1Selectionne("Tab7", Donnee_logicielDataSet7)
    End Sub
    ''' <summary>
    ''' Only the George combo starts a level 2 lookup on selection. Its call passes the Tab7 key
    ''' with DataSet7.
    ''' </summary>
    Private Sub ComboBoxNiveau2SolGeorgeTab7_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau2SolGeorgeTab7.SelectedIndexChanged
        DeterminerParametreMateriauSolNiveau2Selectionne("Tab7", Donnee_logicielDataSet7)
    End Sub


    Private Sub TextBoxNiveau1SolK1LabTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolK1LabTab7.TextChanged
        VerifierSiNumeriquetab("Tab7", TextBoxNiveau1SolK1LabTab7)
    End Sub
    Private Sub TextBoxNiveau1SolK2LabTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolK2LabTab7.TextChanged
        VerifierSiNumeriquetab("Tab7", TextBoxNiveau1SolK2LabTab7)
    End Sub
    Private Sub TextBoxNiveau1SolK3LabTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolK3LabTab7.TextChanged
        VerifierSiNumeriquetab("Tab7", TextBoxNiveau1SolK3LabTab7)
    End Sub

    Private Sub TextBoxNiveau1SolTerrainTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1SolTerrainTab7.TextChanged
        VerifierSiNumeriquetab("Tab7", TextBoxNiveau1SolTerrainTab7)
    End Sub
    ''' <summary>
    ''' This copies the Tab4, Tab5 and Tab6 Fine George handlers for Tab7. The numeric check runs
    ''' first, then the IsNumeric guard protects the comparison with 35.
    ''' </summary>
    Private Sub TextBoxNiveau2SolFineGeorgeTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolFineGeorgeTab7.TextChanged
        VerifierSiNumeriquetab("Tab7", TextBoxNiveau2SolFineGeorgeTab7)
        If IsNumeric(TextBoxNiveau2SolFineGeorgeTab7.Text) Then
            ' With "34.9" the Tab7 Cu case shows. With "35.0" it is hidden, because the comparison
            ' is strictly less than.
            If TextBoxNiveau2SolFineGeorgeTab7.Text < 35 Then
                FaireApparaitreCaseNiveau2GeorgeSolCu("Tab7")
            Else
                FaireDisparaitreCaseNiveau2GeorgeSolCu("Tab7")
            End If
        Else
            FaireDisparaitreCaseNiveau2GeorgeSolCu("Tab7")
        End If
    End Sub
    Private Sub TextBoxNiveau2SolWoptGeorgeTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolWoptGeorgeTab7.TextChanged
        VerifierSiNumeriquetab("Tab7", TextBoxNiveau2SolWoptGeorgeTab7)
    End Sub

    Private Sub TextBoxNiveau2SolWGeorgeTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolWGeorgeTab7.TextChanged
        VerifierSiNumeriquetab("Tab7", TextBoxNiveau2SolWGeorgeTab7)
    End Sub
    Private Sub TextBoxNiveau2SolCuGeorgeTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolCuGeorgeTab7.TextChanged
        VerifierSiNumeriquetab("Tab7", TextBoxNiveau2SolCuGeorgeTab7)
    End Sub

    Private Sub TextBoxNiveau2SolRhodmaxGeorgeTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolRhodmaxGeorgeTab7.TextChanged
        VerifierSiNumeriquetab("Tab7", TextBoxNiveau2SolRhodmaxGeorgeTab7)
    End Sub
    Private Sub TextBoxNiveau2SolRhodGeorgeTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolRhodGeorgeTab7.TextChanged
        VerifierSiNumeriquetab("Tab7", TextBoxNiveau2SolRhodGeorgeTab7)
    End Sub
    ''' <summary>
    ''' As with the other George inputs, this box only runs the numeric check for Tab7 and does not
    ''' start any parameter lookup itself.
    ''' </summary>
    Private Sub TextBoxNiveau2SolILGeorgeTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2SolILGeorgeTab7.TextChanged
        VerifierSiNumeriquetab("Tab7", TextBoxNiveau2SolILGeorgeTab7)
    End Sub

End Class
