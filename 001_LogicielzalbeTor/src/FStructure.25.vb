' Handles user interaction on tabs Tab4 to Tab8 of the form, where each tab repeats one pattern of
' controls tied to its own tab key, dataset and array slot. A change in the bitumen or enrobé
' combo box, or switching level 2 on, passes the key "TabN" and that tab's Donnee_logicielDataSetN
' to DeterminerParametreMateriauEnrobe. Every edit of a parameter text box goes to
' VerifierSiNumeriqueTab with the same key. The Poisson checkbox toggles the tab's NumericUpDown
' and writes a 0/1 flag into PoissonCorregido at the tab's number. The three level checkboxes and
' the Wit/HS radio pairs show and hide groups of inputs through the shared
' FaireApparaitre/FaireDisparaitre helpers, so the key string, dataset suffix and array index must
' stay in step for each tab.
Partial Class FStructure
    Inherits Form

    ''' <summary>
    ''' TextChanged fires on every keystroke and on any code that assigns Text, so
    ''' VerifierSiNumeriqueTab sees each partial entry; typing -0.5 reaches it as -, -0, -0. and
    ''' -0.5 in turn.
    ''' </summary>
    Private Sub TextBoxNiveau1GammaTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GammaTab4.TextChanged
        Call VerifierSiNumeriqueTab("Tab4", TextBoxNiveau1GammaTab4)
    End Sub

    Private Sub TextBoxNiveau1Coeffa1Tab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa1Tab4.TextChanged
        Call VerifierSiNumeriqueTab("Tab4", TextBoxNiveau1Coeffa1Tab4)
    End Sub

    Private Sub TextBoxNiveau1Coeffa2Tab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa2Tab4.TextChanged
        Call VerifierSiNumeriqueTab("Tab4", TextBoxNiveau1Coeffa2Tab4)
    End Sub

    ''' <summary>
    ''' The HS boxes (Eo, Einf, Delta, k, h, Tau and the two coefficients) use the same call as the
    ''' Wit boxes; only the textbox argument differs and the key stays "Tab4".
    ''' </summary>
    Private Sub TextBoxNiveau1EoHSTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1EoHSTab4.TextChanged
        Call VerifierSiNumeriqueTab("Tab4", TextBoxNiveau1EoHSTab4)
    End Sub

    Private Sub TextBoxNiveau1EinfHSTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1EinfHSTab4.TextChanged
        Call VerifierSiNumeriqueTab("Tab4", TextBoxNiveau1EinfHSTab4)
    End Sub

    Private Sub TextBoxNiveau1DeltaHSTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1DeltaHSTab4.TextChanged
        Call VerifierSiNumeriqueTab("Tab4", TextBoxNiveau1DeltaHSTab4)
    End Sub

    Private Sub TextBoxNiveau1kHSTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1kHSTab4.TextChanged
        Call VerifierSiNumeriqueTab("Tab4", TextBoxNiveau1kHSTab4)
    End Sub

    Private Sub TextBoxNiveau1hHSTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1hHSTab4.TextChanged
        Call VerifierSiNumeriqueTab("Tab4", TextBoxNiveau1hHSTab4)
    End Sub

    Private Sub TextBoxNiveau1TauHSTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1TauHSTab4.TextChanged
        Call VerifierSiNumeriqueTab("Tab4", TextBoxNiveau1TauHSTab4)
    End Sub

    Private Sub TextBoxNiveau1Coeffa1HSTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa1HSTab4.TextChanged
        Call VerifierSiNumeriqueTab("Tab4", TextBoxNiveau1Coeffa1HSTab4)
    End Sub

    Private Sub TextBoxNiveau1Coeffa2HSTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa2HSTab4.TextChanged
        Call VerifierSiNumeriqueTab("Tab4", TextBoxNiveau1Coeffa2HSTab4)
    End Sub

    '==============================================================================
    'TAB5
    '==============================================================================
    Private Sub ComboBoxBitumeTab5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxBitumeTab5.SelectedIndexChanged
        ' Picking a bitumen re-runs DeterminerParametreMateriauEnrobe with Tab5's key and its own
        ' Donnee_logicielDataSet5; SelectedIndexChanged also fires when the index is set from code
        ' or cleared to -1, so the routine is reached in those cases too.
        Call DeterminerParametreMateriauEnrobe("Tab5", Donnee_logicielDataSet5)
    End Sub

    ''' <summary>
    ''' The enrobé combo makes the identical call, so a change in either combo triggers the same
    ''' refresh for Tab5.
    ''' </summary>
    Private Sub ComboBoxEnrobéTab5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEnrobéTab5.SelectedIndexChanged
        Call DeterminerParametreMateriauEnrobe("Tab5", Donnee_logicielDataSet5)
    End Sub

    ''' <summary>
    ''' Links the Poisson checkbox to NumericUpDownPoisson5 and to slot 5 of PoissonCorregido, the
    ''' slot number matching the tab number; the array must have an index 5 or the assignment throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Private Sub CheckBoxPoissonTab5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxPoissonTab5.CheckedChanged
        If CheckBoxPoissonTab5.Checked Then
            ' Value is written before the control is disabled; NumericUpDown throws
            ' ArgumentOutOfRangeException for a value outside Minimum to Maximum, so its range
            ' must admit 0 here and 0.35 in the other branch.
            NumericUpDownPoisson5.Value = 0
            NumericUpDownPoisson5.Enabled = False
            ' This handler only ever stores 1 (checked) or 0 (cleared) in the tab's slot, so code
            ' reading PoissonCorregido(5) can treat it as a flag.
            PoissonCorregido(5) = 1
        Else
            NumericUpDownPoisson5.Enabled = True
            ' Clearing the checkbox does not restore what the user had typed; the value becomes
            ' 0.35 every time, so 0.30, then check (0), then uncheck gives 0.35, not 0.30.
            NumericUpDownPoisson5.Value = 0.35D
            PoissonCorregido(5) = 0
        End If
    End Sub

    ''' <summary>
    ''' Level 1 on: after FaireApparaitreBoutonNiveau1 both level-2 input groups are hidden, but
    ''' CheckBoxNiveau2Tab5 and its radio buttons are left as they are.
    ''' </summary>
    Private Sub CheckBoxNiveau1Tab5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1Tab5.CheckedChanged
        If CheckBoxNiveau1Tab5.Checked = True Then
            Call FaireApparaitreBoutonNiveau1("Tab5")
            FaireDisparaitreCaseNiveau2Wit("Tab5")
            FaireDisparaitreCaseNiveau2HS("Tab5")
        Else
            ' Level 1 off: the radio buttons are hidden and also unchecked. Clicking a radio
            ' button that is already checked raises no CheckedChanged, so a stale selection would
            ' stop its cases from reappearing when level 1 is turned back on.
            RadioButtonNiveau1HSTab5.Visible = False
            RadioButtonNiveau1WitTab5.Visible = False
            ' Setting Checked to False raises CheckedChanged on these buttons, but their handlers
            ' act only when Checked is True, so these lines trigger no show or hide calls.
            RadioButtonNiveau1HSTab5.Checked = False
            RadioButtonNiveau1WitTab5.Checked = False
            ' Both level-1 groups are hidden regardless of which radio button had been selected,
            ' since after the reset neither one is chosen.
            FaireDisparaitreCaseNiveau1Wit("Tab5")
            FaireDisparaitreCaseNiveau1HS("Tab5")
        End If
    End Sub

    ''' <summary>
    ''' Level 2 on: the level-1 input cases are hidden, while the level-1 checkbox and radio buttons
    ''' keep their state.
    ''' </summary>
    Private Sub CheckBoxNiveau2Tab5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2Tab5.CheckedChanged
        If CheckBoxNiveau2Tab5.Checked = True Then
            FaireApparaitreBoutonNiveau2("Tab5")
            FaireDisparaitreCaseNiveau1Wit("Tab5")
            FaireDisparaitreCaseNiveau1HS("Tab5")
            ' Runs after the show and hide calls, so the material parameters for Tab5 are
            ' recomputed each time level 2 is switched on, not only when a combo changes.
            Call DeterminerParametreMateriauEnrobe("Tab5", Donnee_logicielDataSet5)
        Else
            RadioButtonNiveau2HSTab5.Visible = False
            RadioButtonNiveau2WitTab5.Visible = False
            RadioButtonNiveau2HSTab5.Checked = False
            RadioButtonNiveau2WitTab5.Checked = False
            ' The enrobé-name label and combo are hidden only in this branch; nothing in this
            ' handler sets them visible, so their display on switch-on rests on the calls in the
            ' checked branch.
            LabelNiveau2NomEnrobeTab5.Visible = False
            ComboBoxNiveau2NomEnrobeTab5.Visible = False
            FaireDisparaitreCaseNiveau2Wit("Tab5")
            FaireDisparaitreCaseNiveau2HS("Tab5")
        End If
    End Sub

    ''' <summary>
    ''' Level 3 on hides every level-1 and level-2 input case but leaves those levels' checkboxes
    ''' checked; turning it off hides only the two level-3 labels and does not bring the earlier
    ''' cases back.
    ''' </summary>
    Private Sub CheckBoxNiveau3Tab5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3Tab5.CheckedChanged
        If CheckBoxNiveau3Tab5.Checked = True Then
            FaireApparaitreBoutonNiveau3("Tab5")
            FaireDisparaitreCaseNiveau1Wit("Tab5")
            FaireDisparaitreCaseNiveau1HS("Tab5")
            FaireDisparaitreCaseNiveau2Wit("Tab5")
            FaireDisparaitreCaseNiveau2HS("Tab5")
        Else
            Label1Niveau3Tab5.Visible = False
            Label2Niveau3Tab5.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Only the button that becomes checked does anything; a button losing its check raises
    ''' CheckedChanged too but falls through the If, so each switch shows one group and hides the
    ''' other.
    ''' </summary>
    Private Sub RadioButtonNiveau1WitTab5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1WitTab5.CheckedChanged
        If RadioButtonNiveau1WitTab5.Checked = True Then
            FaireApparaitreCaseNiveau1Wit("Tab5")
            FaireDisparaitreCaseNiveau1HS("Tab5")
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the Wit handler: the HS cases are shown and the Wit cases hidden, so after
    ''' checking either button only one level-1 group remains visible.
    ''' </summary>
    Private Sub RadioButtonNiveau1HSTab5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1HSTab5.CheckedChanged
        If RadioButtonNiveau1HSTab5.Checked = True Then
            FaireapparaitreCaseNiveau1HS("Tab5")
            FaireDisparaitreCaseNiveau1Wit("Tab5")
        End If
    End Sub

    ''' <summary>
    ''' Same Wit/HS exclusion for level 2; these buttons are reset to unchecked whenever the level-2
    ''' checkbox is cleared, so a fresh choice is needed each time level 2 comes back.
    ''' </summary>
    Private Sub RadioButtonNiveau2WitTab5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2WitTab5.CheckedChanged
        If RadioButtonNiveau2WitTab5.Checked = True Then
            FaireApparaitreCaseNiveau2Wit("Tab5")
            FaireDisparaitreCaseNiveau2HS("Tab5")
        End If
    End Sub

    Private Sub RadioButtonNiveau2HSTab5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2HSTab5.CheckedChanged
        If RadioButtonNiveau2HSTab5.Checked = True Then
            FaireapparaitreCaseNiveau2HS("Tab5")
            FaireDisparaitreCaseNiveau2Wit("Tab5")
        End If
    End Sub

    ''' <summary>
    ''' Each of these handlers passes the literal "Tab5" together with the control it handles;
    ''' copying a block for another tab means changing both the key and the control name, or the
    ''' check runs against the wrong tab's key.
    ''' </summary>
    Private Sub TextBoxNiveau1DeltaTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1DeltaTab5.TextChanged
        Call VerifierSiNumeriqueTab("Tab5", TextBoxNiveau1DeltaTab5)
    End Sub

    Private Sub TextBoxNiveau1AlphaTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1AlphaTab5.TextChanged
        Call VerifierSiNumeriqueTab("Tab5", TextBoxNiveau1AlphaTab5)
    End Sub

    Private Sub TextBoxNiveau1BetaTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1BetaTab5.TextChanged
        Call VerifierSiNumeriqueTab("Tab5", TextBoxNiveau1BetaTab5)
    End Sub

    Private Sub TextBoxNiveau1GammaTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GammaTab5.TextChanged
        Call VerifierSiNumeriqueTab("Tab5", TextBoxNiveau1GammaTab5)
    End Sub

    Private Sub TextBoxNiveau1Coeffa1Tab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa1Tab5.TextChanged
        Call VerifierSiNumeriqueTab("Tab5", TextBoxNiveau1Coeffa1Tab5)
    End Sub

    Private Sub TextBoxNiveau1Coeffa2Tab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa2Tab5.TextChanged
        Call VerifierSiNumeriqueTab("Tab5", TextBoxNiveau1Coeffa2Tab5)
    End Sub

    ''' <summary>
    ''' VerifierSiNumeriqueTab is called for HS boxes even while they are hidden, because Visible
    ''' does not stop TextChanged from firing when code assigns Text.
    ''' </summary>
    Private Sub TextBoxNiveau1EoHSTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1EoHSTab5.TextChanged
        Call VerifierSiNumeriqueTab("Tab5", TextBoxNiveau1EoHSTab5)
    End Sub

    Private Sub TextBoxNiveau1EinfHSTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1EinfHSTab5.TextChanged
        Call VerifierSiNumeriqueTab("Tab5", TextBoxNiveau1EinfHSTab5)
    End Sub

    Private Sub TextBoxNiveau1DeltaHSTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1DeltaHSTab5.TextChanged
        Call VerifierSiNumeriqueTab("Tab5", TextBoxNiveau1DeltaHSTab5)
    End Sub

    Private Sub TextBoxNiveau1kHSTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1kHSTab5.TextChanged
        Call VerifierSiNumeriqueTab("Tab5", TextBoxNiveau1kHSTab5)
    End Sub

    Private Sub TextBoxNiveau1hHSTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1hHSTab5.TextChanged
        Call VerifierSiNumeriqueTab("Tab5", TextBoxNiveau1hHSTab5)
    End Sub

    Private Sub TextBoxNiveau1TauHSTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1TauHSTab5.TextChanged
        Call VerifierSiNumeriqueTab("Tab5", TextBoxNiveau1TauHSTab5)
    End Sub

    Private Sub TextBoxNiveau1Coeffa1HSTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa1HSTab5.TextChanged
        Call VerifierSiNumeriqueTab("Tab5", TextBoxNiveau1Coeffa1HSTab5)
    End Sub

    Private Sub TextBoxNiveau1Coeffa2HSTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa2HSTab5.TextChanged
        Call VerifierSiNumeriqueTab("Tab5", TextBoxNiveau1Coeffa2HSTab5)
    End Sub

    '==============================================================================
    'TAB6
    '==============================================================================
    Private Sub ComboBoxBitumeTab6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxBitumeTab6.SelectedIndexChanged
        ' Tab6 restarts the pattern with key "Tab6" and Donnee_logicielDataSet6; passing another
        ' tab's dataset here would give the routine that tab's data.
        Call DeterminerParametreMateriauEnrobe("Tab6", Donnee_logicielDataSet6)
    End Sub

    Private Sub ComboBoxEnrobéTab6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEnrobéTab6.SelectedIndexChanged
        Call DeterminerParametreMateriauEnrobe("Tab6", Donnee_logicielDataSet6)
    End Sub

    ''' <summary>
    ''' Uses slot 6 of PoissonCorregido; with one slot per tab number up to 8 in this file, the
    ''' array's upper bound must reach 8 for every Poisson handler to work.
    ''' </summary>
    Private Sub CheckBoxPoissonTab6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxPoissonTab6.CheckedChanged
        If CheckBoxPoissonTab6.Checked Then
            ' Assigning Value raises ValueChanged on NumericUpDownPoisson6 before Enabled turns
            ' off, so any handler on that event sees 0 while the control is still enabled.
            NumericUpDownPoisson6.Value = 0
            NumericUpDownPoisson6.Enabled = False
            PoissonCorregido(6) = 1
        Else
            ' Enabled is restored before the reset value of 0.35 is written, the reverse of the
            ' order used in the checked branch.
            NumericUpDownPoisson6.Enabled = True
            NumericUpDownPoisson6.Value = 0.35D
            PoissonCorregido(6) = 0
        End If
    End Sub

    ''' <summary>
    ''' Switching level 1 on does not clear CheckBoxNiveau2Tab6, so both level checkboxes can be
    ''' checked together; since each switch-on hides the other level's cases, the one switched on
    ''' last decides which level's cases can still show.
    ''' </summary>
    Private Sub CheckBoxNiveau1Tab6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1Tab6.CheckedChanged
        If CheckBoxNiveau1Tab6.Checked = True Then
            Call FaireApparaitreBoutonNiveau1("Tab6")
            FaireDisparaitreCaseNiveau2Wit("Tab6")
            FaireDisparaitreCaseNiveau2HS("Tab6")
        Else
            RadioButtonNiveau1HSTab6.Visible = False
            RadioButtonNiveau1WitTab6.Visible = False
            RadioButtonNiveau1HSTab6.Checked = False
            RadioButtonNiveau1WitTab6.Checked = False
            FaireDisparaitreCaseNiveau1Wit("Tab6")
            FaireDisparaitreCaseNiveau1HS("Tab6")
        End If
    End Sub

    ''' <summary>
    ''' The parameter refresh against Donnee_logicielDataSet6 is the last step, the same call the
    ''' two Tab6 combos make.
    ''' </summary>
    Private Sub CheckBoxNiveau2Tab6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2Tab6.CheckedChanged
        If CheckBoxNiveau2Tab6.Checked = True Then
            FaireApparaitreBoutonNiveau2("Tab6")
            FaireDisparaitreCaseNiveau1Wit("Tab6")
            FaireDisparaitreCaseNiveau1HS("Tab6")
            Call DeterminerParametreMateriauEnrobe("Tab6", Donnee_logicielDataSet6)
        Else
            RadioButtonNiveau2HSTab6.Visible = False
            RadioButtonNiveau2WitTab6.Visible = False
            RadioButtonNiveau2HSTab6.Checked = False
            RadioButtonNiveau2WitTab6.Checked = False
            LabelNiveau2NomEnrobeTab6.Visible = False
            ComboBoxNiveau2NomEnrobeTab6.Visible = False
            FaireDisparaitreCaseNiveau2Wit("Tab6")
            FaireDisparaitreCaseNiveau2HS("Tab6")
        End If
    End Sub

    ''' <summary>
    ''' Level 3 for Tab6 has no radio buttons here; its off branch touches only Label1Niveau3Tab6
    ''' and Label2Niveau3Tab6.
    ''' </summary>
    Private Sub CheckBoxNiveau3Tab6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3Tab6.CheckedChanged
        If CheckBoxNiveau3Tab6.Checked = True Then
            FaireApparaitreBoutonNiveau3("Tab6")
            FaireDisparaitreCaseNiveau1Wit("Tab6")
            FaireDisparaitreCaseNiveau1HS("Tab6")
            FaireDisparaitreCaseNiveau2Wit("Tab6")
            FaireDisparaitreCaseNiveau2HS("Tab6")
        Else
            Label1Niveau3Tab6.Visible = False
            Label2Niveau3Tab6.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Checking Wit shows the level-1 Wit cases and then hides the HS cases, so whatever was
    ''' visible before, only the Wit group of level 1 ends up shown.
    ''' </summary>
    Private Sub RadioButtonNiveau1WitTab6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1WitTab6.CheckedChanged
        If RadioButtonNiveau1WitTab6.Checked = True Then
            FaireApparaitreCaseNiveau1Wit("Tab6")
            FaireDisparaitreCaseNiveau1HS("Tab6")
        End If
    End Sub

    Private Sub RadioButtonNiveau1HSTab6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1HSTab6.CheckedChanged
        If RadioButtonNiveau1HSTab6.Checked = True Then
            FaireapparaitreCaseNiveau1HS("Tab6")
            FaireDisparaitreCaseNiveau1Wit("Tab6")
        End If
    End Sub

    Private Sub RadioButtonNiveau2WitTab6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2WitTab6.CheckedChanged
        If RadioButtonNiveau2WitTab6.Checked = True Then
            FaireApparaitreCaseNiveau2Wit("Tab6")
            FaireDisparaitreCaseNiveau2HS("Tab6")
        End If
    End Sub

    Private Sub RadioButtonNiveau2HSTab6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2HSTab6.CheckedChanged
        If RadioButtonNiveau2HSTab6.Checked = True Then
            FaireapparaitreCaseNiveau2HS("Tab6")
            FaireDisparaitreCaseNiveau2Wit("Tab6")
        End If
    End Sub

    ''' <summary>
    ''' These handlers ignore sender and name their own textbox; merging them into one handler would
    ''' require taking the textbox from sender and the key from the control.
    ''' </summary>
    Private Sub TextBoxNiveau1DeltaTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1DeltaTab6.TextChanged
        Call VerifierSiNumeriqueTab("Tab6", TextBoxNiveau1DeltaTab6)
    End Sub

    Private Sub TextBoxNiveau1AlphaTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1AlphaTab6.TextChanged
        Call VerifierSiNumeriqueTab("Tab6", TextBoxNiveau1AlphaTab6)
    End Sub

    Private Sub TextBoxNiveau1BetaTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1BetaTab6.TextChanged
        Call VerifierSiNumeriqueTab("Tab6", TextBoxNiveau1BetaTab6)
    End Sub

    Private Sub TextBoxNiveau1GammaTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GammaTab6.TextChanged
        Call VerifierSiNumeriqueTab("Tab6", TextBoxNiveau1GammaTab6)
    End Sub

    Private Sub TextBoxNiveau1Coeffa1Tab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa1Tab6.TextChanged
        Call VerifierSiNumeriqueTab("Tab6", TextBoxNiveau1Coeffa1Tab6)
    End Sub

    Private Sub TextBoxNiveau1Coeffa2Tab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa2Tab6.TextChanged
        Call VerifierSiNumeriqueTab("Tab6", TextBoxNiveau1Coeffa2Tab6)
    End Sub

    ''' <summary>
    ''' An emptied box also reaches VerifierSiNumeriqueTab, since deleting all text raises
    ''' TextChanged with an empty Text.
    ''' </summary>
    Private Sub TextBoxNiveau1EoHSTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1EoHSTab6.TextChanged
        Call VerifierSiNumeriqueTab("Tab6", TextBoxNiveau1EoHSTab6)
    End Sub

    Private Sub TextBoxNiveau1EinfHSTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1EinfHSTab6.TextChanged
        Call VerifierSiNumeriqueTab("Tab6", TextBoxNiveau1EinfHSTab6)
    End Sub

    Private Sub TextBoxNiveau1DeltaHSTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1DeltaHSTab6.TextChanged
        Call VerifierSiNumeriqueTab("Tab6", TextBoxNiveau1DeltaHSTab6)
    End Sub

    Private Sub TextBoxNiveau1kHSTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1kHSTab6.TextChanged
        Call VerifierSiNumeriqueTab("Tab6", TextBoxNiveau1kHSTab6)
    End Sub

    Private Sub TextBoxNiveau1hHSTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1hHSTab6.TextChanged
        Call VerifierSiNumeriqueTab("Tab6", TextBoxNiveau1hHSTab6)
    End Sub

    Private Sub TextBoxNiveau1TauHSTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1TauHSTab6.TextChanged
        Call VerifierSiNumeriqueTab("Tab6", TextBoxNiveau1TauHSTab6)
    End Sub

    Private Sub TextBoxNiveau1Coeffa1HSTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa1HSTab6.TextChanged
        Call VerifierSiNumeriqueTab("Tab6", TextBoxNiveau1Coeffa1HSTab6)
    End Sub

    Private Sub TextBoxNiveau1Coeffa2HSTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa2HSTab6.TextChanged
        Call VerifierSiNumeriqueTab("Tab6", TextBoxNiveau1Coeffa2HSTab6)
    End Sub

    '==============================================================================
    'TAB7
    '==============================================================================
    Private Sub ComboBoxBitumeTab7_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxBitumeTab7.SelectedIndexChanged
        ' Tab7 block with key "Tab7" and Donnee_logicielDataSet7; selection events can also fire
        ' while the combo's data source is filled, so this call can run before the user touches
        ' Tab7.
        Call DeterminerParametreMateriauEnrobe("Tab7", Donnee_logicielDataSet7)
    End Sub

    Private Sub ComboBoxEnrobéTab7_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEnrobéTab7.SelectedIndexChanged
        Call DeterminerParametreMateriauEnrobe("Tab7", Donnee_logicielDataSet7)
    End Sub

    ''' <summary>
    ''' Slot 7 holds 1 while the box is checked and 0 once it is cleared; before the first toggle
    ''' the slot keeps whatever value it was given elsewhere.
    ''' </summary>
    Private Sub CheckBoxPoissonTab7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxPoissonTab7.CheckedChanged
        If CheckBoxPoissonTab7.Checked Then
            NumericUpDownPoisson7.Value = 0
            NumericUpDownPoisson7.Enabled = False
            PoissonCorregido(7) = 1
        Else
            NumericUpDownPoisson7.Enabled = True
            NumericUpDownPoisson7.Value = 0.35D
            PoissonCorregido(7) = 0
        End If
    End Sub

    ''' <summary>
    ''' On the way in, level 1 for Tab7 hides both level-2 groups; on the way out it resets its own
    ''' radio buttons so that none is pre-selected next time.
    ''' </summary>
    Private Sub CheckBoxNiveau1Tab7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1Tab7.CheckedChanged
        If CheckBoxNiveau1Tab7.Checked = True Then
            Call FaireApparaitreBoutonNiveau1("Tab7")
            FaireDisparaitreCaseNiveau2Wit("Tab7")
            FaireDisparaitreCaseNiveau2HS("Tab7")
        Else
            RadioButtonNiveau1HSTab7.Visible = False
            RadioButtonNiveau1WitTab7.Visible = False
            RadioButtonNiveau1HSTab7.Checked = False
            RadioButtonNiveau1WitTab7.Checked = False
            FaireDisparaitreCaseNiveau1Wit("Tab7")
            FaireDisparaitreCaseNiveau1HS("Tab7")
        End If
    End Sub

    ''' <summary>
    ''' Clearing level 2 hides the radio buttons, the name label and combo, and both input groups;
    ''' hiding does not change the combo's selection, which is still there when it is shown again.
    ''' </summary>
    Private Sub CheckBoxNiveau2Tab7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2Tab7.CheckedChanged
        If CheckBoxNiveau2Tab7.Checked = True Then
            FaireApparaitreBoutonNiveau2("Tab7")
            FaireDisparaitreCaseNiveau1Wit("Tab7")
            FaireDisparaitreCaseNiveau1HS("Tab7")
            Call DeterminerParametreMateriauEnrobe("Tab7", Donnee_logicielDataSet7)
        Else
            RadioButtonNiveau2HSTab7.Visible = False
            RadioButtonNiveau2WitTab7.Visible = False
            RadioButtonNiveau2HSTab7.Checked = False
            RadioButtonNiveau2WitTab7.Checked = False
            LabelNiveau2NomEnrobeTab7.Visible = False
            ComboBoxNiveau2NomEnrobeTab7.Visible = False
            FaireDisparaitreCaseNiveau2Wit("Tab7")
            FaireDisparaitreCaseNiveau2HS("Tab7")
        End If
    End Sub

    ''' <summary>
    ''' Level 3 hides four groups, level-1 Wit and HS then level-2 Wit and HS, while the level-1 and
    ''' level-2 radio buttons stay visible; clicking one that is not already checked brings its
    ''' cases back.
    ''' </summary>
    Private Sub CheckBoxNiveau3Tab7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3Tab7.CheckedChanged
        If CheckBoxNiveau3Tab7.Checked = True Then
            FaireApparaitreBoutonNiveau3("Tab7")
            FaireDisparaitreCaseNiveau1Wit("Tab7")
            FaireDisparaitreCaseNiveau1HS("Tab7")
            FaireDisparaitreCaseNiveau2Wit("Tab7")
            FaireDisparaitreCaseNiveau2HS("Tab7")
        Else
            Label1Niveau3Tab7.Visible = False
            Label2Niveau3Tab7.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Nothing happens when this button is unchecked from code, as the level-1 checkbox handler
    ''' does; that handler hides the input cases through its own calls.
    ''' </summary>
    Private Sub RadioButtonNiveau1WitTab7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1WitTab7.CheckedChanged
        If RadioButtonNiveau1WitTab7.Checked = True Then
            FaireApparaitreCaseNiveau1Wit("Tab7")
            FaireDisparaitreCaseNiveau1HS("Tab7")
        End If
    End Sub

    Private Sub RadioButtonNiveau1HSTab7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1HSTab7.CheckedChanged
        If RadioButtonNiveau1HSTab7.Checked = True Then
            FaireapparaitreCaseNiveau1HS("Tab7")
            FaireDisparaitreCaseNiveau1Wit("Tab7")
        End If
    End Sub

    Private Sub RadioButtonNiveau2WitTab7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2WitTab7.CheckedChanged
        If RadioButtonNiveau2WitTab7.Checked = True Then
            FaireApparaitreCaseNiveau2Wit("Tab7")
            FaireDisparaitreCaseNiveau2HS("Tab7")
        End If
    End Sub

    Private Sub RadioButtonNiveau2HSTab7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2HSTab7.CheckedChanged
        If RadioButtonNiveau2HSTab7.Checked = True Then
            FaireapparaitreCaseNiveau2HS("Tab7")
            FaireDisparaitreCaseNiveau2Wit("Tab7")
        End If
    End Sub

    ''' <summary>
    ''' Tab7 level-1 parameters; the Tab7 key is fixed and the textbox is the only argument that
    ''' varies.
    ''' </summary>
    Private Sub TextBoxNiveau1DeltaTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1DeltaTab7.TextChanged
        Call VerifierSiNumeriqueTab("Tab7", TextBoxNiveau1DeltaTab7)
    End Sub

    Private Sub TextBoxNiveau1AlphaTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1AlphaTab7.TextChanged
        Call VerifierSiNumeriqueTab("Tab7", TextBoxNiveau1AlphaTab7)
    End Sub

    Private Sub TextBoxNiveau1BetaTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1BetaTab7.TextChanged
        Call VerifierSiNumeriqueTab("Tab7", TextBoxNiveau1BetaTab7)
    End Sub

    Private Sub TextBoxNiveau1GammaTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GammaTab7.TextChanged
        Call VerifierSiNumeriqueTab("Tab7", TextBoxNiveau1GammaTab7)
    End Sub

    Private Sub TextBoxNiveau1Coeffa1Tab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa1Tab7.TextChanged
        Call VerifierSiNumeriqueTab("Tab7", TextBoxNiveau1Coeffa1Tab7)
    End Sub

    Private Sub TextBoxNiveau1Coeffa2Tab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa2Tab7.TextChanged
        Call VerifierSiNumeriqueTab("Tab7", TextBoxNiveau1Coeffa2Tab7)
    End Sub

    ''' <summary>
    ''' Tab7's HS boxes go through the same call as its Wit boxes; the two groups differ only in
    ''' which helper makes them visible.
    ''' </summary>
    Private Sub TextBoxNiveau1EoHSTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1EoHSTab7.TextChanged
        Call VerifierSiNumeriqueTab("Tab7", TextBoxNiveau1EoHSTab7)
    End Sub

    Private Sub TextBoxNiveau1EinfHSTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1EinfHSTab7.TextChanged
        Call VerifierSiNumeriqueTab("Tab7", TextBoxNiveau1EinfHSTab7)
    End Sub

    Private Sub TextBoxNiveau1DeltaHSTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1DeltaHSTab7.TextChanged
        Call VerifierSiNumeriqueTab("Tab7", TextBoxNiveau1DeltaHSTab7)
    End Sub

    Private Sub TextBoxNiveau1kHSTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1kHSTab7.TextChanged
        Call VerifierSiNumeriqueTab("Tab7", TextBoxNiveau1kHSTab7)
    End Sub

    Private Sub TextBoxNiveau1hHSTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1hHSTab7.TextChanged
        Call VerifierSiNumeriqueTab("Tab7", TextBoxNiveau1hHSTab7)
    End Sub

    Private Sub TextBoxNiveau1TauHSTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1TauHSTab7.TextChanged
        Call VerifierSiNumeriqueTab("Tab7", TextBoxNiveau1TauHSTab7)
    End Sub

    Private Sub TextBoxNiveau1Coeffa1HSTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa1HSTab7.TextChanged
        Call VerifierSiNumeriqueTab("Tab7", TextBoxNiveau1Coeffa1HSTab7)
    End Sub

    Private Sub TextBoxNiveau1Coeffa2HSTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa2HSTab7.TextChanged
        Call VerifierSiNumeriqueTab("Tab7", TextBoxNiveau1Coeffa2HSTab7)
    End Sub

    '==============================================================================
    'TAB8
    '==============================================================================
    Private Sub ComboBoxBitumeTab8_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxBitumeTab8.SelectedIndexChanged
        ' Tab8 repeats the pattern with key "Tab8" and Donnee_logicielDataSet8; its two combos
        ' share this single refresh path.
        Call DeterminerParametreMateriauEnrobe("Tab8", Donnee_logicielDataSet8)
    End Sub

    Private Sub ComboBoxEnrobéTab8_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEnrobéTab8.SelectedIndexChanged
        Call DeterminerParametreMateriauEnrobe("Tab8", Donnee_logicielDataSet8)
    End Sub

    ''' <summary>
    ''' Writes PoissonCorregido(8), the highest index used in this file; 0 and 0.35 follow the same
    ''' reset rule as the other tabs.
    ''' </summary>
    Private Sub CheckBoxPoissonTab8_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxPoissonTab8.CheckedChanged
        If CheckBoxPoissonTab8.Checked Then
            NumericUpDownPoisson8.Value = 0
            NumericUpDownPoisson8.Enabled = False
            PoissonCorregido(8) = 1
        Else
            NumericUpDownPoisson8.Enabled = True
            NumericUpDownPoisson8.Value = 0.35D
            PoissonCorregido(8) = 0
        End If
    End Sub

    ''' <summary>
    ''' Unlike level 2, switching level 1 on makes no call to DeterminerParametreMateriauEnrobe;
    ''' Tab8's parameters are refreshed only through the combos or level 2.
    ''' </summary>
    Private Sub CheckBoxNiveau1Tab8_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1Tab8.CheckedChanged
        If CheckBoxNiveau1Tab8.Checked = True Then
            Call FaireApparaitreBoutonNiveau1("Tab8")
            FaireDisparaitreCaseNiveau2Wit("Tab8")
            FaireDisparaitreCaseNiveau2HS("Tab8")
        Else
            RadioButtonNiveau1HSTab8.Visible = False
            RadioButtonNiveau1WitTab8.Visible = False
            RadioButtonNiveau1HSTab8.Checked = False
            RadioButtonNiveau1WitTab8.Checked = False
            FaireDisparaitreCaseNiveau1Wit("Tab8")
            FaireDisparaitreCaseNiveau1HS("Tab8")
        End If
    End Sub

    ''' <summary>
    ''' Level 2 for Tab8: show and hide first, then refresh from Donnee_logicielDataSet8; clearing
    ''' it takes the matching hide path below.
    ''' </summary>
    Private Sub CheckBoxNiveau2Tab8_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2Tab8.CheckedChanged
        If CheckBoxNiveau2Tab8.Checked = True Then
            FaireApparaitreBoutonNiveau2("Tab8")
            FaireDisparaitreCaseNiveau1Wit("Tab8")
            FaireDisparaitreCaseNiveau1HS("Tab8")
            Call DeterminerParametreMateriauEnrobe("Tab8", Donnee_logicielDataSet8)
        Else
            RadioButtonNiveau2HSTab8.Visible = False
            RadioButtonNiveau2WitTab8.Visible = False
            RadioButtonNiveau2HSTab8.Checked = False
            RadioButtonNiveau2WitTab8.Checked = False
            LabelNiveau2NomEnrobeTab8.Visible = False
            ComboBoxNiveau2NomEnrobeTab8.Visible = False
            FaireDisparaitreCaseNiveau2Wit("Tab8")
            FaireDisparaitreCaseNiveau2HS("Tab8")
        End If
    End Sub

    ''' <summary>
    ''' As on the other tabs, unchecking level 3 restores none of the groups it hid; they return
    ''' only through a radio button or level checkbox handler.
    ''' </summary>
    Private Sub CheckBoxNiveau3Tab8_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3Tab8.CheckedChanged
        If CheckBoxNiveau3Tab8.Checked = True Then
            FaireApparaitreBoutonNiveau3("Tab8")
            FaireDisparaitreCaseNiveau1Wit("Tab8")
            FaireDisparaitreCaseNiveau1HS("Tab8")
            FaireDisparaitreCaseNiveau2Wit("Tab8")
            FaireDisparaitreCaseNiveau2HS("Tab8")
        Else
            Label1Niveau3Tab8.Visible = False
            Label2Niveau3Tab8.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Level-1 Wit for Tab8 shows its cases and then hides HS; the level-2 groups are not touched
    ''' here.
    ''' </summary>
    Private Sub RadioButtonNiveau1WitTab8_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1WitTab8.CheckedChanged
        If RadioButtonNiveau1WitTab8.Checked = True Then
            FaireApparaitreCaseNiveau1Wit("Tab8")
            FaireDisparaitreCaseNiveau1HS("Tab8")
        End If
    End Sub

    Private Sub RadioButtonNiveau1HSTab8_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1HSTab8.CheckedChanged
        If RadioButtonNiveau1HSTab8.Checked = True Then
            FaireapparaitreCaseNiveau1HS("Tab8")
            FaireDisparaitreCaseNiveau1Wit("Tab8")
        End If
    End Sub

    Private Sub RadioButtonNiveau2WitTab8_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2WitTab8.CheckedChanged
        If RadioButtonNiveau2WitTab8.Checked = True Then
            FaireApparaitreCaseNiveau2Wit("Tab8")
            FaireDisparaitreCaseNiveau2HS("Tab8")
        End If
    End Sub

    ''' <summary>
    ''' Level-2 HS for Tab8: the HS cases are shown first, then the level-2 Wit cases are hidden.
    ''' </summary>
    Private Sub RadioButtonNiveau2HSTab8_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2HSTab8.CheckedChanged
        If RadioButtonNiveau2HSTab8.Checked = True Then
            FaireapparaitreCaseNiveau2HS("Tab8")
            FaireDisparaitreCaseNiveau2Wit("Tab8")
        End If
    End Sub

    ''' <summary>
    ''' Tab8 level-1 parameter boxes begin here, each passing "Tab8" and its own control.
    ''' </summary>
    Private Sub TextBoxNiveau1DeltaTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1DeltaTab8.TextChanged
        Call VerifierSiNumeriqueTab("Tab8", TextBoxNiveau1DeltaTab8)
    End Sub

    Private Sub TextBoxNiveau1AlphaTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1AlphaTab8.TextChanged
        Call VerifierSiNumeriqueTab("Tab8", TextBoxNiveau1AlphaTab8)
    End Sub

    Private Sub TextBoxNiveau1BetaTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1BetaTab8.TextChanged
        Call VerifierSiNumeriqueTab("Tab8", TextBoxNiveau1BetaTab8)
    End Sub

    Private Sub TextBoxNiveau1GammaTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GammaTab8.TextChanged
        Call VerifierSiNumeriqueTab("Tab8", TextBoxNiveau1GammaTab8)
    End Sub

    Private Sub TextBoxNiveau1Coeffa1Tab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa1Tab8.TextChanged
        Call VerifierSiNumeriqueTab("Tab8", TextBoxNiveau1Coeffa1Tab8)
    End Sub

    Private Sub TextBoxNiveau1Coeffa2Tab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa2Tab8.TextChanged
        Call VerifierSiNumeriqueTab("Tab8", TextBoxNiveau1Coeffa2Tab8)
    End Sub

    ''' <summary>
    ''' HS boxes for Tab8 follow the same rule; every keystroke, and every Text assigned from code,
    ''' triggers a check.
    ''' </summary>
    Private Sub TextBoxNiveau1EoHSTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1EoHSTab8.TextChanged
        Call VerifierSiNumeriqueTab("Tab8", TextBoxNiveau1EoHSTab8)
    End Sub

    Private Sub TextBoxNiveau1EinfHSTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1EinfHSTab8.TextChanged
        Call VerifierSiNumeriqueTab("Tab8", TextBoxNiveau1EinfHSTab8)
    End Sub

    Private Sub TextBoxNiveau1DeltaHSTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1DeltaHSTab8.TextChanged
        Call VerifierSiNumeriqueTab("Tab8", TextBoxNiveau1DeltaHSTab8)
    End Sub

    Private Sub TextBoxNiveau1kHSTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1kHSTab8.TextChanged
        Call VerifierSiNumeriqueTab("Tab8", TextBoxNiveau1kHSTab8)
    End Sub

    Private Sub TextBoxNiveau1hHSTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1hHSTab8.TextChanged
        Call VerifierSiNumeriqueTab("Tab8", TextBoxNiveau1hHSTab8)
    End Sub

    ''' <summary>
    ''' Tau goes through VerifierSiNumeriqueTab like the other HS parameters, with the same "Tab8"
    ''' key.
    ''' </summary>
    Private Sub TextBoxNiveau1TauHSTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1TauHSTab8.TextChanged
        Call VerifierSiNumeriqueTab("Tab8", TextBoxNiveau1TauHSTab8)
    End Sub

End Class
