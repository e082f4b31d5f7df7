' Routes edits on a multi-tab layer form to shared helper routines, each call naming its tab with
' a key string such as "Tab1" that matches the number in the control names. On tabs 8 to 10, a
' thickness change on an asphalt or granular layer runs VerifierEpaisseurLimiteCouche. On an
' insulating "other" layer with a material chosen, the thickness is copied into the insulation
' thickness control instead. Tabs 1 to 4 refresh mix parameters through
' DeterminerParametreMateriauEnrobe with their own numbered dataset, and keep one slot of the
' shared PoissonCorregido array in step with a Poisson check box. Their level 1, 2 and 3 check
' boxes and Wit/HS radio buttons show one group of inputs and hide the others. Each level 1
' parameter text box is passed to VerifierSiNumeriqueTab whenever its text changes.
Partial Friend Class frmStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The layer type is recognised only by the combo's displayed text, in either its French or its
    ''' English wording. If the text matches none of the three pairs, nothing happens on a thickness
    ''' change. The asphalt and granular branches make the identical call, and "Tab8" must stay in
    ''' step with the 8 in every control name used here.
    ''' </summary>
    Private Sub NumericUpDownEpaisseur8_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownEpaisseur8.ValueChanged

        If ComboBoxCouche8.Text = "Enrobé bitumineux" Or ComboBoxCouche8.Text = "Asphalt mixture" Then

            VerifierEpaisseurLimiteCouche("Tab8")

        ElseIf ComboBoxCouche8.Text = "Matériaux granulaire" Or ComboBoxCouche8.Text = "Granular material" Then

            ' Granular layers get the same call and argument as asphalt layers, so this handler
            ' treats the two types the same; only the tab key is passed, not the layer type.
            VerifierEpaisseurLimiteCouche("Tab8")

        ElseIf ComboBoxCouche8.Text = "Autre Couche" Or ComboBoxCouche8.Text = "Other layer" Then

            ' The copy needs both conditions: the insulating radio checked and a material picked,
            ' since SelectedIndex -1 means no item is selected. Example: with 120 in the main box,
            ' the radio on and material index 0, the insulation box becomes 120. With no material
            ' chosen, it keeps its previous value.
            If RadioButtonCoucheIsolanteTab8.Checked AndAlso ComboBoxAutreMateriauTab8.SelectedIndex <> -1 Then
                ' NumericUpDown.Value throws ArgumentOutOfRangeException when given a number
                ' outside the target's Minimum and Maximum, so this copy relies on the insulation
                ' control's range covering the main control's. A real change here also raises the
                ' insulation control's own ValueChanged event.
                NumericUpDownEpaisseurIsolantTab8.Value = NumericUpDownEpaisseur8.Value
            End If

        End If

    End Sub

    ''' <summary>
    ''' Tab 9 follows tab 8's rules with its own controls and the key "Tab9". A thickness edit on an
    ''' "other" layer that is not insulating, or has no material chosen, leaves the insulation value
    ''' untouched.
    ''' </summary>
    Private Sub NumericUpDownEpaisseur9_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownEpaisseur9.ValueChanged

        If ComboBoxCouche9.Text = "Enrobé bitumineux" Or ComboBoxCouche9.Text = "Asphalt mixture" Then

            VerifierEpaisseurLimiteCouche("Tab9")

        ElseIf ComboBoxCouche9.Text = "Matériaux granulaire" Or ComboBoxCouche9.Text = "Granular material" Then

            VerifierEpaisseurLimiteCouche("Tab9")

        ElseIf ComboBoxCouche9.Text = "Autre Couche" Or ComboBoxCouche9.Text = "Other layer" Then

            ' The handler only ever writes the insulation thickness and never clears it.
            ' Unchecking the insulating radio later therefore leaves the last copied number in
            ' place.
            If RadioButtonCoucheIsolanteTab9.Checked AndAlso ComboBoxAutreMateriauTab9.SelectedIndex <> -1 Then
                NumericUpDownEpaisseurIsolantTab9.Value = NumericUpDownEpaisseur9.Value
            End If

        End If

    End Sub
    ''' <summary>
    ''' Tab 10 repeats the pattern with the key "Tab10". That string is the only argument the limit
    ''' check receives, so it must match the tab whose combo was tested.
    ''' </summary>
    Private Sub NumericUpDownEpaisseur10_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownEpaisseur10.ValueChanged

        If ComboBoxCouche10.Text = "Enrobé bitumineux" Or ComboBoxCouche10.Text = "Asphalt mixture" Then

            VerifierEpaisseurLimiteCouche("Tab10")

        ElseIf ComboBoxCouche10.Text = "Matériaux granulaire" Or ComboBoxCouche10.Text = "Granular material" Then

            VerifierEpaisseurLimiteCouche("Tab10")

        ElseIf ComboBoxCouche10.Text = "Autre Couche" Or ComboBoxCouche10.Text = "Other layer" Then

            If RadioButtonCoucheIsolanteTab10.Checked AndAlso ComboBoxAutreMateriauTab10.SelectedIndex <> -1 Then
                NumericUpDownEpaisseurIsolantTab10.Value = NumericUpDownEpaisseur10.Value
            End If
        End If

    End Sub
    ''' <summary>
    ''' A change to either the binder combo or the mix combo runs the same refresh, whichever of the
    ''' two selections moved. Tab 1 is always paired with BD_renriLioDataSet1; each tab passes its
    ''' own numbered dataset.
    ''' </summary>
    Private Sub ComboBoxBitumeTab1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxBitumeTab1.SelectedIndexChanged

        DeterminerParametreMateriauEnrobe("Tab1", BD_renriLioDataSet1)
    End Sub
    ''' <summary>
    ''' SelectedIndexChanged also fires when the index is set in code or by data binding. This
    ''' refresh can therefore run while the combo is being filled, not only on a user pick.
    ''' </summary>
    Private Sub ComboBoxEnrobéTab1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEnrobéTab1.SelectedIndexChanged
        DeterminerParametreMateriauEnrobe("Tab1", BD_renriLioDataSet1)
    End Sub
    ''' <summary>
    ''' Checked zeroes and locks the Poisson box and sets slot 1 of PoissonCorregido to 1. Unchecked
    ''' unlocks it, restores 0.35 and sets the slot to 0, so after any toggle the slot mirrors the
    ''' check box. Example: a user value of 0.40 becomes 0 on checking and 0.35, not 0.40, on
    ''' unchecking.
    ''' </summary>
    Private Sub CheckBoxPoissonTab1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxPoissonTab1.CheckedChanged

        If CheckBoxPoissonTab1.Checked = True Then
            ' Zero must lie within the control's Minimum and Maximum or the assignment throws. The
            ' value is written before Enabled is cleared, and a real change raises the box's
            ' ValueChanged like a user edit.
            NumericUpDownPoisson1.Value = 0
            NumericUpDownPoisson1.Enabled = False
            PoissonCorregido(1) = 1
        Else
            ' The box is re-enabled before the default is written. The D suffix makes 0.35 a
            ' Decimal literal, the type NumericUpDown.Value holds.
            NumericUpDownPoisson1.Enabled = True
            NumericUpDownPoisson1.Value = 0.35D
            ' Among these handlers, only indices 1 to 4 of PoissonCorregido are written, each
            ' matching its tab number; index 0 is never set here.
            PoissonCorregido(1) = 0
        End If

    End Sub
    ''' <summary>
    ''' Checking level 1 hides level 2's Wit and HS inputs but does not uncheck the level 2 or level
    ''' 3 check boxes. In this code, the level check boxes do not exclude one another.
    ''' </summary>
    Private Sub CheckBoxNiveau1Tab1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1Tab1.CheckedChanged
        If CheckBoxNiveau1Tab1.Checked = True Then
            ' No level 1 parameter boxes are shown at this step. They appear only when a model
            ' radio is selected and its handler calls FaireApparaitreCaseNiveau1Wit or the HS
            ' routine.
            FaireApparaitreBoutonNiveau1("Tab1")
            FaireDisparaitreCaseNiveau2Wit("Tab1")
            FaireDisparaitreCaseNiveau2HS("Tab1")
        Else
            ' Turning level 1 off hides and unchecks both radios, so re-enabling it starts with no
            ' model chosen. Setting Checked to False raises each radio's CheckedChanged, but those
            ' handlers act only on True, so they reopen nothing while the boxes are being hidden.
            RadioButtonNiveau1HSTab1.Visible = False
            RadioButtonNiveau1WitTab1.Visible = False
            RadioButtonNiveau1HSTab1.Checked = False
            RadioButtonNiveau1WitTab1.Checked = False
            FaireDisparaitreCaseNiveau1Wit("Tab1")
            FaireDisparaitreCaseNiveau1HS("Tab1")
        End If
    End Sub
    ''' <summary>
    ''' Level 2 shows its radios and hides level 1's inputs. Then the mix routine runs, so this
    ''' tab's mix data is refreshed at the moment level 2 is enabled and not only on a combo change.
    ''' </summary>
    Private Sub CheckBoxNiveau2Tab1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2Tab1.CheckedChanged
        If CheckBoxNiveau2Tab1.Checked = True Then
            FaireApparaitreBoutonNiveau2("Tab1")
            FaireDisparaitreCaseNiveau1Wit("Tab1")
            FaireDisparaitreCaseNiveau1HS("Tab1")
            ' Faire appraitre le menu Enrobé
            DeterminerParametreMateriauEnrobe("Tab1", BD_renriLioDataSet1)
        Else
            ' Unchecking level 2 also hides the mix-name label and combo, which level 1 lacks,
            ' before hiding both parameter groups. The mix combo's selected item is not reset, so
            ' it is still there if level 2 is checked again.
            RadioButtonNiveau2HSTab1.Visible = False
            RadioButtonNiveau2WitTab1.Visible = False
            RadioButtonNiveau2HSTab1.Checked = False
            RadioButtonNiveau2WitTab1.Checked = False
            LabelNiveau2NomEnrobeTab1.Visible = False
            ComboBoxNiveau2NomEnrobeTab1.Visible = False
            FaireDisparaitreCaseNiveau2Wit("Tab1")
            FaireDisparaitreCaseNiveau2HS("Tab1")
        End If
    End Sub
    ''' <summary>
    ''' Level 3 shows its own controls and hides all four level 1 and level 2 parameter groups. It
    ''' leaves those levels' radios and check boxes as they were.
    ''' </summary>
    Private Sub CheckBoxNiveau3Tab1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3Tab1.CheckedChanged
        If CheckBoxNiveau3Tab1.Checked = True Then
            FaireApparaitreBoutonNiveau3("Tab1")
            FaireDisparaitreCaseNiveau1Wit("Tab1")
            FaireDisparaitreCaseNiveau1HS("Tab1")
            FaireDisparaitreCaseNiveau2Wit("Tab1")
            FaireDisparaitreCaseNiveau2HS("Tab1")
        Else
            ' Unchecking level 3 hides only these two labels. Level 1 or 2 inputs hidden when
            ' level 3 was checked stay hidden until their own check box or radio is toggled again.
            Label1Niveau3Tab1.Visible = False
            Label2Niveau3Tab1.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Acts only when this button becomes checked and ignores the event for becoming unchecked.
    ''' When the user switches models, the newly selected button's handler alone sets visibility,
    ''' showing its group and hiding the other.
    ''' </summary>
    Private Sub RadioButtonNiveau1WitTab1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1WitTab1.CheckedChanged
        If RadioButtonNiveau1WitTab1.Checked = True Then
            ' faire apparaitre les cases niveau 1 Wit
            FaireApparaitreCaseNiveau1Wit("Tab1")
            FaireDisparaitreCaseNiveau1HS("Tab1")
        End If
    End Sub
    Private Sub RadioButtonNiveau1HSTab1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1HSTab1.CheckedChanged
        ' Visual Basic identifiers are case-insensitive, so the lowercase "apparaitre" spelling in
        ' the next call binds exactly as any other casing of the same name would. HS is shown
        ' first, then Wit is hidden.
        If RadioButtonNiveau1HSTab1.Checked = True Then
            ' faire apparaitre les cases niveau 1 HS
            FaireapparaitreCaseNiveau1HS("Tab1")
            FaireDisparaitreCaseNiveau1Wit("Tab1")

        End If
    End Sub
    ''' <summary>
    ''' The level 2 models follow the same show-one, hide-the-other rule. The mix-name controls are
    ''' not touched here, so they keep whatever visibility the level 2 check box handler left them
    ''' with.
    ''' </summary>
    Private Sub RadioButtonNiveau2WitTab1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2WitTab1.CheckedChanged
        If RadioButtonNiveau2WitTab1.Checked = True Then
            ' faire apparaitre les cases niveau 2 Wit
            FaireApparaitreCaseNiveau2Wit("Tab1")
            FaireDisparaitreCaseNiveau2HS("Tab1")
        End If

    End Sub
    Private Sub RadioButtonNiveau2HSTab1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2HSTab1.CheckedChanged
        If RadioButtonNiveau2HSTab1.Checked = True Then
            ' faire apparaitre les cases niveau 2 HS
            FaireapparaitreCaseNiveau2HS("Tab1")
            FaireDisparaitreCaseNiveau2Wit("Tab1")
        End If
    End Sub
    ''' <summary>
    ''' TextChanged fires on every keystroke, paste or assignment in code, so the numeric check also
    ''' sees partial input. Example: typing "-0.5" passes "-", then "-0", then "-0." before the full
    ''' value. Both the tab key and the text box are passed, so one routine serves every field.
    ''' </summary>
    Private Sub TextBoxNiveau1DeltaTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1DeltaTab1.TextChanged
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau1DeltaTab1)
    End Sub
    Private Sub TextBoxNiveau1AlphaTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1AlphaTab1.TextChanged
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau1AlphaTab1)
    End Sub
    Private Sub TextBoxNiveau1BetaTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1BetaTab1.TextChanged
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau1BetaTab1)
    End Sub
    Private Sub TextBoxNiveau1GammaTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GammaTab1.TextChanged
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau1GammaTab1)
    End Sub
    Private Sub TextBoxNiveau1Coeffa1Tab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa1Tab1.TextChanged
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau1Coeffa1Tab1)
    End Sub
    Private Sub TextBoxNiveau1Coeffa2Tab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa2Tab1.TextChanged
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau1Coeffa2Tab1)
    End Sub
    Private Sub TextBoxNiveau1EoHSTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1EoHSTab1.TextChanged
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau1EoHSTab1)
    End Sub
    Private Sub TextBoxNiveau1EinfHSTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1EinfHSTab1.TextChanged
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau1EinfHSTab1)
    End Sub
    Private Sub TextBoxNiveau1DeltaHSTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1DeltaHSTab1.TextChanged
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau1DeltaHSTab1)
    End Sub
    Private Sub TextBoxNiveau1kHSTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1kHSTab1.TextChanged
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau1kHSTab1)
    End Sub
    Private Sub TextBoxNiveau1hHSTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1hHSTab1.TextChanged
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau1hHSTab1)
    End Sub
    Private Sub TextBoxNiveau1TauHSTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1TauHSTab1.TextChanged
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau1TauHSTab1)
    End Sub
    ''' <summary>
    ''' The HS fields share the per-keystroke check used by the Wit fields; only the text box
    ''' argument differs between handlers.
    ''' </summary>
    Private Sub TextBoxNiveau1Coeffa1HSTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa1HSTab1.TextChanged
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau1Coeffa1HSTab1)
    End Sub
    Private Sub TextBoxNiveau1Coeffa2HSTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa2HSTab1.TextChanged
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau1Coeffa2HSTab1)
    End Sub
    ''' <summary>
    ''' Tab 2 repeats Tab 1's handlers with its own controls, with PoissonCorregido(2) and
    ''' BD_renriLioDataSet2.
    ''' </summary>
    Private Sub ComboBoxBitumeTab2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxBitumeTab2.SelectedIndexChanged
        ' The key "Tab2" and BD_renriLioDataSet2 travel together. When a handler is copied to
        ' another tab, both the key and the dataset name must be renumbered.
        DeterminerParametreMateriauEnrobe("Tab2", BD_renriLioDataSet2)
    End Sub
    Private Sub ComboBoxEnrobéTab2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEnrobéTab2.SelectedIndexChanged
        DeterminerParametreMateriauEnrobe("Tab2", BD_renriLioDataSet2)
    End Sub
    ''' <summary>
    ''' Slot 2 of PoissonCorregido follows check box 2. Checked gives value 0, a locked box and flag
    ''' 1; unchecked gives 0.35, an unlocked box and flag 0, whatever value was there before.
    ''' </summary>
    Private Sub CheckBoxPoissonTab2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxPoissonTab2.CheckedChanged
        If CheckBoxPoissonTab2.Checked = True Then
            NumericUpDownPoisson2.Value = 0
            NumericUpDownPoisson2.Enabled = False
            PoissonCorregido(2) = 1
        Else
            NumericUpDownPoisson2.Enabled = True
            NumericUpDownPoisson2.Value = 0.35D
            PoissonCorregido(2) = 0
        End If
    End Sub
    ''' <summary>
    ''' As on tab 1, turning level 1 off leaves its model radios unchecked and hidden, so checking
    ''' it again shows the radios with no model chosen yet.
    ''' </summary>
    Private Sub CheckBoxNiveau1Tab2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1Tab2.CheckedChanged
        If CheckBoxNiveau1Tab2.Checked = True Then
            FaireApparaitreBoutonNiveau1("Tab2")
            FaireDisparaitreCaseNiveau2Wit("Tab2")
            FaireDisparaitreCaseNiveau2HS("Tab2")
        Else
            RadioButtonNiveau1HSTab2.Visible = False
            RadioButtonNiveau1WitTab2.Visible = False
            RadioButtonNiveau1HSTab2.Checked = False
            RadioButtonNiveau1WitTab2.Checked = False
            FaireDisparaitreCaseNiveau1Wit("Tab2")
            FaireDisparaitreCaseNiveau1HS("Tab2")
        End If
    End Sub
    ''' <summary>
    ''' Same level 2 rules as Tab 1, including the mix refresh against BD_renriLioDataSet2.
    ''' </summary>
    Private Sub CheckBoxNiveau2Tab2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2Tab2.CheckedChanged
        ' Enabling level 2 on tab 2 also reruns the mix routine against this tab's dataset, as the
        ' binder and mix combo handlers do.
        If CheckBoxNiveau2Tab2.Checked = True Then
            FaireApparaitreBoutonNiveau2("Tab2")
            FaireDisparaitreCaseNiveau1Wit("Tab2")
            FaireDisparaitreCaseNiveau1HS("Tab2")
            ' Faire appraitre le menu Enrobé
            DeterminerParametreMateriauEnrobe("Tab2", BD_renriLioDataSet2)
        Else
            RadioButtonNiveau2HSTab2.Visible = False
            RadioButtonNiveau2WitTab2.Visible = False
            RadioButtonNiveau2HSTab2.Checked = False
            RadioButtonNiveau2WitTab2.Checked = False
            LabelNiveau2NomEnrobeTab2.Visible = False
            ComboBoxNiveau2NomEnrobeTab2.Visible = False
            FaireDisparaitreCaseNiveau2Wit("Tab2")
            FaireDisparaitreCaseNiveau2HS("Tab2")
        End If
    End Sub
    ''' <summary>
    ''' Checking level 3 hides every level 1 and 2 parameter group. Unchecking it hides only
    ''' Label1Niveau3Tab2 and Label2Niveau3Tab2.
    ''' </summary>
    Private Sub CheckBoxNiveau3Tab2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3Tab2.CheckedChanged
        If CheckBoxNiveau3Tab2.Checked = True Then
            FaireApparaitreBoutonNiveau3("Tab2")
            FaireDisparaitreCaseNiveau1Wit("Tab2")
            FaireDisparaitreCaseNiveau1HS("Tab2")
            FaireDisparaitreCaseNiveau2Wit("Tab2")
            FaireDisparaitreCaseNiveau2HS("Tab2")
        Else
            Label1Niveau3Tab2.Visible = False
            Label2Niveau3Tab2.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Only the transition to checked is handled; the unchecked event from the sibling radio does
    ''' nothing, so the two handlers never undo each other.
    ''' </summary>
    Private Sub RadioButtonNiveau1WitTab2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1WitTab2.CheckedChanged
        If RadioButtonNiveau1WitTab2.Checked = True Then
            ' faire apparaitre les cases niveau 1 Wit
            FaireApparaitreCaseNiveau1Wit("Tab2")
            FaireDisparaitreCaseNiveau1HS("Tab2")
        End If
    End Sub
    Private Sub RadioButtonNiveau1HSTab2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1HSTab2.CheckedChanged
        If RadioButtonNiveau1HSTab2.Checked = True Then
            ' faire apparaitre les cases niveau 1 HS
            FaireapparaitreCaseNiveau1HS("Tab2")
            FaireDisparaitreCaseNiveau1Wit("Tab2")

        End If
    End Sub
    Private Sub RadioButtonNiveau2WitTab2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2WitTab2.CheckedChanged
        If RadioButtonNiveau2WitTab2.Checked = True Then
            ' faire apparaitre les cases niveau 2 Wit
            FaireApparaitreCaseNiveau2Wit("Tab2")
            FaireDisparaitreCaseNiveau2HS("Tab2")
        End If

    End Sub
    Private Sub RadioButtonNiveau2HSTab2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2HSTab2.CheckedChanged
        If RadioButtonNiveau2HSTab2.Checked = True Then
            ' faire apparaitre les cases niveau 2 HS
            FaireapparaitreCaseNiveau2HS("Tab2")
            FaireDisparaitreCaseNiveau2Wit("Tab2")
        End If
    End Sub
    ''' <summary>
    ''' "Tab2" tells VerifierSiNumeriqueTab which tab the text box belongs to. Together with the box
    ''' itself, that is all the check receives.
    ''' </summary>
    Private Sub TextBoxNiveau1DeltaTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1DeltaTab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau1DeltaTab2)
    End Sub
    Private Sub TextBoxNiveau1AlphaTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1AlphaTab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau1AlphaTab2)
    End Sub
    Private Sub TextBoxNiveau1BetaTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1BetaTab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau1BetaTab2)
    End Sub
    Private Sub TextBoxNiveau1GammaTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GammaTab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau1GammaTab2)
    End Sub
    Private Sub TextBoxNiveau1Coeffa1Tab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa1Tab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau1Coeffa1Tab2)
    End Sub
    Private Sub TextBoxNiveau1Coeffa2Tab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa2Tab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau1Coeffa2Tab2)
    End Sub
    Private Sub TextBoxNiveau1EoHSTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1EoHSTab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau1EoHSTab2)
    End Sub
    Private Sub TextBoxNiveau1EinfHSTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1EinfHSTab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau1EinfHSTab2)
    End Sub
    Private Sub TextBoxNiveau1DeltaHSTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1DeltaHSTab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau1DeltaHSTab2)
    End Sub
    Private Sub TextBoxNiveau1kHSTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1kHSTab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau1kHSTab2)
    End Sub
    Private Sub TextBoxNiveau1hHSTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1hHSTab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau1hHSTab2)
    End Sub
    Private Sub TextBoxNiveau1TauHSTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1TauHSTab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau1TauHSTab2)
    End Sub
    Private Sub TextBoxNiveau1Coeffa1HSTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa1HSTab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau1Coeffa1HSTab2)
    End Sub
    Private Sub TextBoxNiveau1Coeffa2HSTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa2HSTab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau1Coeffa2HSTab2)
    End Sub
    ''' <summary>
    ''' Tab 3 mirrors Tab 1, with PoissonCorregido(3) and BD_renriLioDataSet3.
    ''' </summary>
    Private Sub ComboBoxBitumeTab3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxBitumeTab3.SelectedIndexChanged
        ' Either combo on tab 3 triggers the same refresh with the key "Tab3" and
        ' BD_renriLioDataSet3; the key and the dataset number must match.
        DeterminerParametreMateriauEnrobe("Tab3", BD_renriLioDataSet3)
    End Sub
    Private Sub ComboBoxEnrobéTab3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEnrobéTab3.SelectedIndexChanged
        DeterminerParametreMateriauEnrobe("Tab3", BD_renriLioDataSet3)
    End Sub
    ''' <summary>
    ''' Toggling writes slot 3 of PoissonCorregido, keeping it equal to 1 while the box is checked
    ''' and 0 otherwise. Unchecking always restores 0.35 rather than the user's earlier value.
    ''' </summary>
    Private Sub CheckBoxPoissonTab3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxPoissonTab3.CheckedChanged
        If CheckBoxPoissonTab3.Checked = True Then
            NumericUpDownPoisson3.Value = 0
            NumericUpDownPoisson3.Enabled = False
            PoissonCorregido(3) = 1
        Else
            NumericUpDownPoisson3.Enabled = True
            NumericUpDownPoisson3.Value = 0.35D
            PoissonCorregido(3) = 0
        End If
    End Sub
    ''' <summary>
    ''' Checking level 1 hides level 2's groups but does not clear level 2's radios, so their
    ''' checked state survives and shows again the next time level 2's radios are made visible.
    ''' </summary>
    Private Sub CheckBoxNiveau1Tab3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1Tab3.CheckedChanged
        If CheckBoxNiveau1Tab3.Checked = True Then
            FaireApparaitreBoutonNiveau1("Tab3")
            FaireDisparaitreCaseNiveau2Wit("Tab3")
            FaireDisparaitreCaseNiveau2HS("Tab3")
        Else
            RadioButtonNiveau1HSTab3.Visible = False
            RadioButtonNiveau1WitTab3.Visible = False
            RadioButtonNiveau1HSTab3.Checked = False
            RadioButtonNiveau1WitTab3.Checked = False
            FaireDisparaitreCaseNiveau1Wit("Tab3")
            FaireDisparaitreCaseNiveau1HS("Tab3")
        End If
    End Sub
    ''' <summary>
    ''' Same level 2 rules as Tab 1, including the mix refresh against BD_renriLioDataSet3.
    ''' </summary>
    Private Sub CheckBoxNiveau2Tab3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2Tab3.CheckedChanged
        ' The level 2 check box on tab 3 shows its radios, hides level 1's inputs and refreshes
        ' the mix from BD_renriLioDataSet3. Unchecking resets both radios and hides the mix-name
        ' controls.
        If CheckBoxNiveau2Tab3.Checked = True Then
            FaireApparaitreBoutonNiveau2("Tab3")
            FaireDisparaitreCaseNiveau1Wit("Tab3")
            FaireDisparaitreCaseNiveau1HS("Tab3")
            ' Faire appraitre le menu Enrobé
            DeterminerParametreMateriauEnrobe("Tab3", BD_renriLioDataSet3)
        Else
            RadioButtonNiveau2HSTab3.Visible = False
            RadioButtonNiveau2WitTab3.Visible = False
            RadioButtonNiveau2HSTab3.Checked = False
            RadioButtonNiveau2WitTab3.Checked = False
            LabelNiveau2NomEnrobeTab3.Visible = False
            ComboBoxNiveau2NomEnrobeTab3.Visible = False
            FaireDisparaitreCaseNiveau2Wit("Tab3")
            FaireDisparaitreCaseNiveau2HS("Tab3")
        End If
    End Sub
    ''' <summary>
    ''' Level 3 hides all lower-level groups. Its uncheck branch restores none of them and hides
    ''' only its own two labels.
    ''' </summary>
    Private Sub CheckBoxNiveau3Tab3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3Tab3.CheckedChanged
        If CheckBoxNiveau3Tab3.Checked = True Then
            FaireApparaitreBoutonNiveau3("Tab3")
            FaireDisparaitreCaseNiveau1Wit("Tab3")
            FaireDisparaitreCaseNiveau1HS("Tab3")
            FaireDisparaitreCaseNiveau2Wit("Tab3")
            FaireDisparaitreCaseNiveau2HS("Tab3")
        Else
            Label1Niveau3Tab3.Visible = False
            Label2Niveau3Tab3.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Showing Wit and hiding HS happens only when this radio becomes checked. Becoming unchecked
    ''' leaves visibility to the newly checked sibling.
    ''' </summary>
    Private Sub RadioButtonNiveau1WitTab3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1WitTab3.CheckedChanged
        If RadioButtonNiveau1WitTab3.Checked = True Then
            ' faire apparaitre les cases niveau 1 Wit
            FaireApparaitreCaseNiveau1Wit("Tab3")
            FaireDisparaitreCaseNiveau1HS("Tab3")
        End If
    End Sub
    Private Sub RadioButtonNiveau1HSTab3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1HSTab3.CheckedChanged
        If RadioButtonNiveau1HSTab3.Checked = True Then
            ' faire apparaitre les cases niveau 1 HS
            FaireapparaitreCaseNiveau1HS("Tab3")
            FaireDisparaitreCaseNiveau1Wit("Tab3")

        End If
    End Sub
    Private Sub RadioButtonNiveau2WitTab3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2WitTab3.CheckedChanged
        If RadioButtonNiveau2WitTab3.Checked = True Then
            ' faire apparaitre les cases niveau 2 Wit
            FaireApparaitreCaseNiveau2Wit("Tab3")
            FaireDisparaitreCaseNiveau2HS("Tab3")
        End If
    End Sub
    Private Sub RadioButtonNiveau2HSTab3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2HSTab3.CheckedChanged
        If RadioButtonNiveau2HSTab3.Checked = True Then
            ' faire apparaitre les cases niveau 2 HS
            FaireapparaitreCaseNiveau2HS("Tab3")
            FaireDisparaitreCaseNiveau2Wit("Tab3")
        End If
    End Sub
    ''' <summary>
    ''' Each tab 3 level 1 field is checked on every text change with the key "Tab3", including
    ''' changes made in code.
    ''' </summary>
    Private Sub TextBoxNiveau1DeltaTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1DeltaTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau1DeltaTab3)
    End Sub
    Private Sub TextBoxNiveau1AlphaTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1AlphaTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau1AlphaTab3)
    End Sub
    Private Sub TextBoxNiveau1BetaTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1BetaTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau1BetaTab3)
    End Sub
    Private Sub TextBoxNiveau1GammaTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GammaTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau1GammaTab3)
    End Sub
    Private Sub TextBoxNiveau1Coeffa1Tab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa1Tab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau1Coeffa1Tab3)
    End Sub
    Private Sub TextBoxNiveau1Coeffa2Tab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa2Tab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau1Coeffa2Tab3)
    End Sub
    Private Sub TextBoxNiveau1EoHSTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1EoHSTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau1EoHSTab3)
    End Sub
    Private Sub TextBoxNiveau1EinfHSTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1EinfHSTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau1EinfHSTab3)
    End Sub
    Private Sub TextBoxNiveau1DeltaHSTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1DeltaHSTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau1DeltaHSTab3)
    End Sub
    Private Sub TextBoxNiveau1kHSTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1kHSTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau1kHSTab3)
    End Sub
    Private Sub TextBoxNiveau1hHSTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1hHSTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau1hHSTab3)
    End Sub
    Private Sub TextBoxNiveau1TauHSTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1TauHSTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau1TauHSTab3)
    End Sub
    Private Sub TextBoxNiveau1Coeffa1HSTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa1HSTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau1Coeffa1HSTab3)
    End Sub
    Private Sub TextBoxNiveau1Coeffa2HSTab3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa2HSTab3.TextChanged
        VerifierSiNumeriqueTab("Tab3", TextBoxNiveau1Coeffa2HSTab3)
    End Sub
    ''' <summary>
    ''' Tab 4 mirrors Tab 1, with PoissonCorregido(4) and BD_renriLioDataSet4.
    ''' </summary>
    Private Sub ComboBoxBitumeTab4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxBitumeTab4.SelectedIndexChanged
        ' Tab 4 pairs "Tab4" with BD_renriLioDataSet4 for both the binder and the mix combo, so
        ' either change reruns the same material routine.
        DeterminerParametreMateriauEnrobe("Tab4", BD_renriLioDataSet4)
    End Sub
    Private Sub ComboBoxEnrobéTab4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEnrobéTab4.SelectedIndexChanged
        DeterminerParametreMateriauEnrobe("Tab4", BD_renriLioDataSet4)
    End Sub
    ''' <summary>
    ''' Slot 4 of PoissonCorregido follows this check box. Example: checked sets the value to 0 and
    ''' the flag to 1; unchecked sets 0.35 and the flag to 0.
    ''' </summary>
    Private Sub CheckBoxPoissonTab4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxPoissonTab4.CheckedChanged
        If CheckBoxPoissonTab4.Checked = True Then
            NumericUpDownPoisson4.Value = 0
            NumericUpDownPoisson4.Enabled = False
            PoissonCorregido(4) = 1
        Else
            NumericUpDownPoisson4.Enabled = True
            NumericUpDownPoisson4.Value = 0.35D
            PoissonCorregido(4) = 0
        End If
    End Sub
    ''' <summary>
    ''' Checking level 1 on tab 4 shows its model radios and hides level 2's inputs. Unchecking
    ''' clears and hides both radios, then hides both level 1 groups.
    ''' </summary>
    Private Sub CheckBoxNiveau1Tab4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1Tab4.CheckedChanged
        If CheckBoxNiveau1Tab4.Checked = True Then
            FaireApparaitreBoutonNiveau1("Tab4")
            FaireDisparaitreCaseNiveau2Wit("Tab4")
            FaireDisparaitreCaseNiveau2HS("Tab4")
        Else
            RadioButtonNiveau1HSTab4.Visible = False
            RadioButtonNiveau1WitTab4.Visible = False
            RadioButtonNiveau1HSTab4.Checked = False
            RadioButtonNiveau1WitTab4.Checked = False
            FaireDisparaitreCaseNiveau1Wit("Tab4")
            FaireDisparaitreCaseNiveau1HS("Tab4")
        End If
    End Sub
    ''' <summary>
    ''' Same level 2 rules as Tab 1, including the mix refresh against BD_renriLioDataSet4.
    ''' </summary>
    Private Sub CheckBoxNiveau2Tab4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2Tab4.CheckedChanged
        ' Same level 2 sequence as the other tabs. Radios appear, level 1 inputs hide, then the
        ' mix routine runs. Unchecking hides the mix-name label and combo along with both
        ' parameter groups.
        If CheckBoxNiveau2Tab4.Checked = True Then
            FaireApparaitreBoutonNiveau2("Tab4")
            FaireDisparaitreCaseNiveau1Wit("Tab4")
            FaireDisparaitreCaseNiveau1HS("Tab4")
            ' Faire appraitre le menu Enrobé
            DeterminerParametreMateriauEnrobe("Tab4", BD_renriLioDataSet4)
        Else
            RadioButtonNiveau2HSTab4.Visible = False
            RadioButtonNiveau2WitTab4.Visible = False
            RadioButtonNiveau2HSTab4.Checked = False
            RadioButtonNiveau2WitTab4.Checked = False
            LabelNiveau2NomEnrobeTab4.Visible = False
            ComboBoxNiveau2NomEnrobeTab4.Visible = False
            FaireDisparaitreCaseNiveau2Wit("Tab4")
            FaireDisparaitreCaseNiveau2HS("Tab4")
        End If
    End Sub
    ''' <summary>
    ''' Level 3 on tab 4 hides all four level 1 and 2 groups when checked. Unchecked, it hides only
    ''' Label1Niveau3Tab4 and Label2Niveau3Tab4.
    ''' </summary>
    Private Sub CheckBoxNiveau3Tab4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3Tab4.CheckedChanged
        If CheckBoxNiveau3Tab4.Checked = True Then
            FaireApparaitreBoutonNiveau3("Tab4")
            FaireDisparaitreCaseNiveau1Wit("Tab4")
            FaireDisparaitreCaseNiveau1HS("Tab4")
            FaireDisparaitreCaseNiveau2Wit("Tab4")
            FaireDisparaitreCaseNiveau2HS("Tab4")
        Else
            Label1Niveau3Tab4.Visible = False
            Label2Niveau3Tab4.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Reacting only to Checked = True keeps the Wit and HS handlers from each hiding the group the
    ''' other has just shown when the selection moves between them.
    ''' </summary>
    Private Sub RadioButtonNiveau1WitTab4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1WitTab4.CheckedChanged
        If RadioButtonNiveau1WitTab4.Checked = True Then
            ' faire apparaitre les cases niveau 1 Wit
            FaireApparaitreCaseNiveau1Wit("Tab4")
            FaireDisparaitreCaseNiveau1HS("Tab4")
        End If
    End Sub
    Private Sub RadioButtonNiveau1HSTab4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1HSTab4.CheckedChanged
        If RadioButtonNiveau1HSTab4.Checked = True Then
            ' faire apparaitre les cases niveau 1 HS
            FaireapparaitreCaseNiveau1HS("Tab4")
            FaireDisparaitreCaseNiveau1Wit("Tab4")

        End If
    End Sub
    Private Sub RadioButtonNiveau2WitTab4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2WitTab4.CheckedChanged
        If RadioButtonNiveau2WitTab4.Checked = True Then
            ' faire apparaitre les cases niveau 2 Wit
            FaireApparaitreCaseNiveau2Wit("Tab4")
            FaireDisparaitreCaseNiveau2HS("Tab4")
        End If
    End Sub
    Private Sub RadioButtonNiveau2HSTab4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2HSTab4.CheckedChanged
        If RadioButtonNiveau2HSTab4.Checked = True Then
            ' faire apparaitre les cases niveau 2 HS
            FaireapparaitreCaseNiveau2HS("Tab4")
            FaireDisparaitreCaseNiveau2Wit("Tab4")
        End If
    End Sub
    ''' <summary>
    ''' The tab 4 level 1 fields use the same per-change numeric check, keyed "Tab4", with the text
    ''' box passed so the routine knows which field changed.
    ''' </summary>
    Private Sub TextBoxNiveau1DeltaTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1DeltaTab4.TextChanged
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau1DeltaTab4)
    End Sub
    Private Sub TextBoxNiveau1AlphaTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1AlphaTab4.TextChanged
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau1AlphaTab4)
    End Sub
    ''' <summary>
    ''' Beta is validated on every change, like Delta and Alpha, so the check also sees intermediate
    ''' text while the user is still typing.
    ''' </summary>
    Private Sub TextBoxNiveau1BetaTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1BetaTab4.TextChanged
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau1BetaTab4)
    End Sub

End Class
