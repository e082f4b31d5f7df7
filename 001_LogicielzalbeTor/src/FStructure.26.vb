' Wires each tab's controls on the form to shared helper routines, passing a string tab key such
' as "Tab9" and, where a lookup is needed, that tab's own dataset, so one set of helpers serves
' every tab. On the Enrobe tabs (Tab8 to Tab10), the level check boxes reveal choice radio
' buttons, the radio buttons swap between the Wit and HS entry groups, and the combo boxes rerun
' the material recomputation. The Poisson check box also writes a flag into the shared
' PoissonCorregido array, indexed by tab number. On the Granulaire tabs (Tab1 to Tab3), the radio
' buttons and combo boxes start level-specific parameter lookups, and clearing a Donnee or Mellizo
' button triggers a general refresh. Every coefficient text box runs the numeric checker on each
' change.
Imports System.Math
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Data.OleDb

Partial Friend Class FStructure
    Inherits System.Windows.Forms.Form

#Region "Tab 8"

    'Changement des text box des coefficient
    Private Sub TextBoxNiveau1Coeffa1HSTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa1HSTab8.TextChanged
        ' TextChanged fires on every keystroke and also whenever code assigns Text, so the checker
        ' runs on partial input such as an empty box or a lone sign. The tab key is passed so the
        ' shared checker knows which tab's box it received.
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau1Coeffa1HSTab8)
    End Sub

    Private Sub TextBoxNiveau1Coeffa2HSTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa2HSTab8.TextChanged
        ' This is the same pattern as the a1 box; both Tab8 boxes pass the key "Tab8", so they are
        ' checked in the same tab context.
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau1Coeffa2HSTab8)
    End Sub
#End Region

#Region "Tab 9"

    'Pour les combobox
    Private Sub ComboBoxBitumeTab9_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxBitumeTab9.SelectedIndexChanged
        ' Both combo boxes of this tab make the identical call, so changing either one reruns the
        ' whole recomputation for the tab. SelectedIndexChanged also fires when code or data
        ' binding changes the index, including to -1, so this call can run with nothing selected.
        DeterminerParametreMateriauEnrobe("Tab9", Donnee_logicielDataSet9)
    End Sub

    Private Sub ComboBoxEnrobéTab9_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEnrobéTab9.SelectedIndexChanged
        ' The key "Tab9" and Donnee_logicielDataSet9 travel together in every Tab9 handler; when
        ' copying a handler to another tab, both must be changed as a pair.
        DeterminerParametreMateriauEnrobe("Tab9", Donnee_logicielDataSet9)
    End Sub

    Private Sub CheckBoxPoissonTab9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxPoissonTab9.CheckedChanged
        ' Ticking forces the value to zero and locks the control; unticking unlocks it and puts
        ' back a fixed default rather than the value the user had before.
        If CheckBoxPoissonTab9.Checked = True Then
            ' Assigning Value throws ArgumentOutOfRangeException when the number lies outside the
            ' control's Minimum..Maximum, so 0 must be inside the designer range. The assignment
            ' also raises ValueChanged when the value actually changes.
            NumericUpDownPoisson9.Value = 0
            NumericUpDownPoisson9.Enabled = False
            ' PoissonCorregido is shared form state indexed by tab number (9 here, 10 in the Tab10
            ' handler). It holds 1 while the box is ticked and 0 otherwise, so the index must
            ' match the tab.
            PoissonCorregido(9) = 1
        Else
            ' Enabled is restored first, then the value is reset. For example, with 0.30 entered,
            ' ticking makes it 0 and unticking makes it 0.35, not 0.30.
            NumericUpDownPoisson9.Enabled = True
            ' 0.35 must also lie inside the control's range, or this assignment throws.
            NumericUpDownPoisson9.Value = 0.35D
            PoissonCorregido(9) = 0
        End If
    End Sub

    'Affichage des différents niveaux avec select
    Private Sub CheckBoxNiveau1Tab9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1Tab9.CheckedChanged
        ' Ticking level 1 shows its choice buttons and hides the level-2 entry groups, but it does
        ' not untick the level-2 or level-3 check boxes, so several level boxes can stay ticked at
        ' once.
        If CheckBoxNiveau1Tab9.Checked = True Then
            FaireApparaitreBoutonNiveau1("Tab9")
            FaireDisparaitreCaseNiveau2Wit("Tab9")
            FaireDisparaitreCaseNiveau2HS("Tab9")
        Else
            ' Clearing the two radio buttons raises their CheckedChanged, but those handlers act
            ' only when Checked is True. The explicit hide calls that follow are therefore what
            ' remove the level-1 entry groups.
            RadioButtonNiveau1HSTab9.Visible = False
            RadioButtonNiveau1WitTab9.Visible = False
            RadioButtonNiveau1HSTab9.Checked = False
            RadioButtonNiveau1WitTab9.Checked = False
            FaireDisparaitreCaseNiveau1Wit("Tab9")
            FaireDisparaitreCaseNiveau1HS("Tab9")
        End If
    End Sub

    Private Sub CheckBoxNiveau2Tab9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2Tab9.CheckedChanged
        ' Unlike level 1, ticking level 2 also reruns the material recomputation that the two
        ' combo boxes use, so that call runs with whatever the combos hold at the moment of
        ' ticking.
        If CheckBoxNiveau2Tab9.Checked = True Then
            FaireApparaitreBoutonNiveau2("Tab9")
            FaireDisparaitreCaseNiveau1Wit("Tab9")
            FaireDisparaitreCaseNiveau1HS("Tab9")
            DeterminerParametreMateriauEnrobe("Tab9", Donnee_logicielDataSet9)
        Else
            ' Besides clearing the radio buttons, unticking hides the level-2 name label and combo
            ' box; no other code in this file makes those two visible.
            RadioButtonNiveau2HSTab9.Visible = False
            RadioButtonNiveau2WitTab9.Visible = False
            RadioButtonNiveau2HSTab9.Checked = False
            RadioButtonNiveau2WitTab9.Checked = False
            LabelNiveau2NomEnrobeTab9.Visible = False
            ComboBoxNiveau2NomEnrobeTab9.Visible = False
            FaireDisparaitreCaseNiveau2Wit("Tab9")
            FaireDisparaitreCaseNiveau2HS("Tab9")
        End If
    End Sub

    Private Sub CheckBoxNiveau3Tab9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3Tab9.CheckedChanged
        ' Ticking level 3 hides the level-1 and level-2 entry groups but leaves their radio
        ' buttons checked. Clicking an already checked button again raises no CheckedChanged, so
        ' it will not bring its group back.
        If CheckBoxNiveau3Tab9.Checked = True Then
            FaireApparaitreBoutonNiveau3("Tab9")
            FaireDisparaitreCaseNiveau1Wit("Tab9")
            FaireDisparaitreCaseNiveau1HS("Tab9")
            FaireDisparaitreCaseNiveau2Wit("Tab9")
            FaireDisparaitreCaseNiveau2HS("Tab9")
        Else
            ' Unticking level 3 only hides its two labels; the level-1 and level-2 groups it hid
            ' stay hidden until a radio handler or level box shows them.
            Label1Niveau3Tab9.Visible = False
            Label2Niveau3Tab9.Visible = False
        End If
    End Sub

    Private Sub RadioButtonNiveau1WitTab9_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1WitTab9.CheckedChanged
        ' CheckedChanged fires both when this button becomes checked and when it is cleared, for
        ' example when its sibling is picked. The guard turns the cleared case into a no-op, so
        ' hiding is left to the sibling's handler.
        If RadioButtonNiveau1WitTab9.Checked = True Then
            FaireApparaitreCaseNiveau1Wit("Tab9")
            FaireDisparaitreCaseNiveau1HS("Tab9")
        End If
    End Sub

    Private Sub RadioButtonNiveau1HSTab9_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1HSTab9.CheckedChanged
        ' This mirrors the Wit handler with the groups swapped. The lowercase "a" in the helper
        ' call is harmless because VB identifiers are case-insensitive.
        If RadioButtonNiveau1HSTab9.Checked = True Then
            FaireapparaitreCaseNiveau1HS("Tab9")
            FaireDisparaitreCaseNiveau1Wit("Tab9")
        End If
    End Sub

    Private Sub RadioButtonNiveau2WitTab9_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2WitTab9.CheckedChanged
        ' This is the level-2 counterpart of the level-1 pair: it shows Wit and hides HS only on
        ' the checked transition.
        If RadioButtonNiveau2WitTab9.Checked = True Then
            FaireApparaitreCaseNiveau2Wit("Tab9")
            FaireDisparaitreCaseNiveau2HS("Tab9")
        End If
    End Sub

    Private Sub RadioButtonNiveau2HSTab9_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2HSTab9.CheckedChanged
        ' This mirrors the level-2 Wit handler; clearing the button does nothing here.
        If RadioButtonNiveau2HSTab9.Checked = True Then
            FaireapparaitreCaseNiveau2HS("Tab9")
            FaireDisparaitreCaseNiveau2Wit("Tab9")
        End If
    End Sub

    'Changement des text box des coefficient
    Private Sub TextBoxNiveau1DeltaTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1DeltaTab9.TextChanged
        ' Every coefficient box on this tab goes to the same checker with the key "Tab9", and the
        ' handlers differ only in the box they pass. A new box needs one more handler of this
        ' shape with its own Handles clause.
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau1DeltaTab9)
    End Sub

    Private Sub TextBoxNiveau1AlphaTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1AlphaTab9.TextChanged
        ' The same checker runs here, so a rule added to it applies at once to Alpha and to every
        ' other box on the form that calls it.
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau1AlphaTab9)
    End Sub

    Private Sub TextBoxNiveau1BetaTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1BetaTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau1BetaTab9)
    End Sub

    Private Sub TextBoxNiveau1GammaTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GammaTab9.TextChanged
        ' Each handler passes its own control rather than sender, so the Handles clause and the
        ' argument must name the same box.
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau1GammaTab9)
    End Sub

    Private Sub TextBoxNiveau1Coeffa1Tab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa1Tab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau1Coeffa1Tab9)
    End Sub

    Private Sub TextBoxNiveau1Coeffa2Tab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa2Tab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau1Coeffa2Tab9)
    End Sub

    Private Sub TextBoxNiveau1EoHSTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1EoHSTab9.TextChanged
        ' TextChanged is raised even while the box is hidden, whenever code writes its Text, so
        ' the checker can run for boxes the user cannot see.
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau1EoHSTab9)
    End Sub

    Private Sub TextBoxNiveau1EinfHSTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1EinfHSTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau1EinfHSTab9)
    End Sub

    Private Sub TextBoxNiveau1DeltaHSTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1DeltaHSTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau1DeltaHSTab9)
    End Sub

    Private Sub TextBoxNiveau1kHSTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1kHSTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau1kHSTab9)
    End Sub

    Private Sub TextBoxNiveau1hHSTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1hHSTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau1hHSTab9)
    End Sub

    Private Sub TextBoxNiveau1TauHSTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1TauHSTab9.TextChanged
        ' This follows the same pattern as the other HS boxes; the key must remain "Tab9" for
        ' every box inside this region.
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau1TauHSTab9)
    End Sub

    Private Sub TextBoxNiveau1Coeffa1HSTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa1HSTab9.TextChanged
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau1Coeffa1HSTab9)
    End Sub

    Private Sub TextBoxNiveau1Coeffa2HSTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa2HSTab9.TextChanged
        ' This is the last Tab9 box; Tab10 repeats this whole list with key "Tab10".
        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau1Coeffa2HSTab9)
    End Sub

#End Region

#Region "Tab 10"

    'Pour les combobox
    Private Sub ComboBoxBitumeTab10_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxBitumeTab10.SelectedIndexChanged
        ' Tab10 has the same wiring as Tab9, using key "Tab10", Donnee_logicielDataSet10 and
        ' PoissonCorregido(10). The two regions have to be edited together to keep the tabs
        ' behaving alike.
        DeterminerParametreMateriauEnrobe("Tab10", Donnee_logicielDataSet10)
    End Sub

    Private Sub ComboBoxEnrobéTab10_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEnrobéTab10.SelectedIndexChanged
        ' As on Tab9, either combo reruns the full recomputation, including when code or binding
        ' moves the index to -1.
        DeterminerParametreMateriauEnrobe("Tab10", Donnee_logicielDataSet10)
    End Sub

    Private Sub CheckBoxPoissonTab10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxPoissonTab10.CheckedChanged
        If CheckBoxPoissonTab10.Checked = True Then
            ' The same range rule applies: 0 must be within the control's Minimum..Maximum or the
            ' assignment throws.
            NumericUpDownPoisson10.Value = 0
            NumericUpDownPoisson10.Enabled = False
            ' Slot 10 of the shared flag array belongs to this tab.
            PoissonCorregido(10) = 1
        Else
            NumericUpDownPoisson10.Enabled = True
            ' Unticking discards the user's earlier value and restores the fixed 0.35.
            NumericUpDownPoisson10.Value = 0.35D
            PoissonCorregido(10) = 0
        End If
    End Sub

    'Affichage des différents niveaux avec select
    Private Sub CheckBoxNiveau1Tab10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1Tab10.CheckedChanged
        If CheckBoxNiveau1Tab10.Checked = True Then
            FaireApparaitreBoutonNiveau1("Tab10")
            FaireDisparaitreCaseNiveau2Wit("Tab10")
            FaireDisparaitreCaseNiveau2HS("Tab10")
        Else
            ' As on Tab9, clearing the radio buttons does not hide anything through their
            ' handlers, so the hide calls below do it.
            RadioButtonNiveau1HSTab10.Visible = False
            RadioButtonNiveau1WitTab10.Visible = False
            RadioButtonNiveau1HSTab10.Checked = False
            RadioButtonNiveau1WitTab10.Checked = False
            FaireDisparaitreCaseNiveau1Wit("Tab10")
            FaireDisparaitreCaseNiveau1HS("Tab10")
        End If
    End Sub

    Private Sub CheckBoxNiveau2Tab10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2Tab10.CheckedChanged
        If CheckBoxNiveau2Tab10.Checked = True Then
            FaireApparaitreBoutonNiveau2("Tab10")
            FaireDisparaitreCaseNiveau1Wit("Tab10")
            FaireDisparaitreCaseNiveau1HS("Tab10")
            ' The recomputation on ticking level 2 is what keeps this tab aligned with its combo
            ' boxes when level 2 is turned on.
            DeterminerParametreMateriauEnrobe("Tab10", Donnee_logicielDataSet10)
        Else
            RadioButtonNiveau2HSTab10.Visible = False
            RadioButtonNiveau2WitTab10.Visible = False
            RadioButtonNiveau2HSTab10.Checked = False
            RadioButtonNiveau2WitTab10.Checked = False
            ' These two controls are hidden here but not made visible anywhere in this file.
            LabelNiveau2NomEnrobeTab10.Visible = False
            ComboBoxNiveau2NomEnrobeTab10.Visible = False
            FaireDisparaitreCaseNiveau2Wit("Tab10")
            FaireDisparaitreCaseNiveau2HS("Tab10")
        End If
    End Sub

    Private Sub CheckBoxNiveau3Tab10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3Tab10.CheckedChanged
        If CheckBoxNiveau3Tab10.Checked = True Then
            ' This leaves the level-1 and level-2 radio buttons checked, so clicking one again
            ' will not reshow its group.
            FaireApparaitreBoutonNiveau3("Tab10")
            FaireDisparaitreCaseNiveau1Wit("Tab10")
            FaireDisparaitreCaseNiveau1HS("Tab10")
            FaireDisparaitreCaseNiveau2Wit("Tab10")
            FaireDisparaitreCaseNiveau2HS("Tab10")
        Else
            Label1Niveau3Tab10.Visible = False
            Label2Niveau3Tab10.Visible = False
        End If
    End Sub

    Private Sub RadioButtonNiveau1WitTab10_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1WitTab10.CheckedChanged
        If RadioButtonNiveau1WitTab10.Checked = True Then
            ' Only the checked transition acts; the cleared transition, raised when the sibling is
            ' picked, is ignored.
            FaireApparaitreCaseNiveau1Wit("Tab10")
            FaireDisparaitreCaseNiveau1HS("Tab10")
        End If
    End Sub

    Private Sub RadioButtonNiveau1HSTab10_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1HSTab10.CheckedChanged
        If RadioButtonNiveau1HSTab10.Checked = True Then
            ' This mirrors the Wit handler for the HS group.
            FaireapparaitreCaseNiveau1HS("Tab10")
            FaireDisparaitreCaseNiveau1Wit("Tab10")
        End If
    End Sub

    Private Sub RadioButtonNiveau2WitTab10_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2WitTab10.CheckedChanged
        If RadioButtonNiveau2WitTab10.Checked = True Then
            FaireApparaitreCaseNiveau2Wit("Tab10")
            FaireDisparaitreCaseNiveau2HS("Tab10")
        End If
    End Sub

    Private Sub RadioButtonNiveau2HSTab10_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2HSTab10.CheckedChanged
        If RadioButtonNiveau2HSTab10.Checked = True Then
            FaireapparaitreCaseNiveau2HS("Tab10")
            FaireDisparaitreCaseNiveau2Wit("Tab10")
        End If
    End Sub

    'Changement des text box des coefficient
    Private Sub TextBoxNiveau1DeltaTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1DeltaTab10.TextChanged
        ' All Tab10 boxes feed the same checker under the key "Tab10".
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau1DeltaTab10)
    End Sub

    Private Sub TextBoxNiveau1AlphaTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1AlphaTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau1AlphaTab10)
    End Sub

    Private Sub TextBoxNiveau1BetaTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1BetaTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau1BetaTab10)
    End Sub

    Private Sub TextBoxNiveau1GammaTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GammaTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau1GammaTab10)
    End Sub

    Private Sub TextBoxNiveau1Coeffa1Tab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa1Tab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau1Coeffa1Tab10)
    End Sub

    Private Sub TextBoxNiveau1Coeffa2Tab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa2Tab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau1Coeffa2Tab10)
    End Sub

    Private Sub TextBoxNiveau1EoHSTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1EoHSTab10.TextChanged
        ' The checker also runs for programmatic writes and hidden boxes.
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau1EoHSTab10)
    End Sub

    Private Sub TextBoxNiveau1EinfHSTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1EinfHSTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau1EinfHSTab10)
    End Sub

    Private Sub TextBoxNiveau1DeltaHSTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1DeltaHSTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau1DeltaHSTab10)
    End Sub

    Private Sub TextBoxNiveau1kHSTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1kHSTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau1kHSTab10)
    End Sub

    Private Sub TextBoxNiveau1hHSTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1hHSTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau1hHSTab10)
    End Sub

    Private Sub TextBoxNiveau1TauHSTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1TauHSTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau1TauHSTab10)
    End Sub

    Private Sub TextBoxNiveau1Coeffa1HSTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa1HSTab10.TextChanged
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau1Coeffa1HSTab10)
    End Sub

    Private Sub TextBoxNiveau1Coeffa2HSTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa2HSTab10.TextChanged
        ' This is the last Tab10 box, with the same shape as the Tab9 list.
        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau1Coeffa2HSTab10)
    End Sub
#End Region

#Region "Tab 1"

    'Affichage des différents niveaux avec select
    Private Sub CheckBoxNiveau1GranulaireTab1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1GranulaireTab1.CheckedChanged
        ' Ticking level 1 shows its buttons. Unticking hides only the Lab group; the Donnee radio
        ' button and its group are cleared by the level-2 check box below instead.
        If CheckBoxNiveau1GranulaireTab1.Checked = True Then
            FaireApparaitreBoutonNiveau1Granulaire("Tab1")
        Else
            FaireDisparaitreCaseNiveau1LabGranulaire("Tab1")
        End If
    End Sub

    Private Sub CheckBoxNiveau2GranulaireTab1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2GranulaireTab1.CheckedChanged
        If CheckBoxNiveau2GranulaireTab1.Checked = True Then
            FaireApparaitreBoutonNiveau2Granulaire("Tab1")
        Else
            ' Unticking level 2 clears the level-1 Donnee button as well as the level-2 pair.
            ' Setting Checked to False raises CheckedChanged only if the button was checked, and
            ' the Donnee and Mellizo handlers then run their Else branch. So unticking with
            ' Mellizo selected triggers one MettreAJourParametreMateriauGranulaire call, while
            ' with CBR selected it triggers none.
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab1")
            RadioButtonNiveau1DonneeGranulaireTab1.Visible = False
            RadioButtonNiveau1DonneeGranulaireTab1.Checked = False
            FaireDisparaitreCaseNiveau2CBRGranulaire("Tab1")
            FaireDisparaitreCaseNiveau2MellizoGranulaire("Tab1")
            RadioButtonNiveau2CBRGranulaireTab1.Visible = False
            RadioButtonNiveau2MellizoGranulaireTab1.Visible = False
            RadioButtonNiveau2CBRGranulaireTab1.Checked = False
            RadioButtonNiveau2MellizoGranulaireTab1.Checked = False

        End If
    End Sub

    Private Sub CheckBoxNiveau3GranulaireTab1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3GranulaireTab1.CheckedChanged
        ' Level 3 has single helpers for showing and hiding, with no radio buttons handled here.
        If CheckBoxNiveau3GranulaireTab1.Checked = True Then
            FaireApparaitreBoutonNiveau3Granulaire("Tab1")

        Else
            FaireDisparaitreCaseNiveau3Granulaire("Tab1")
        End If
    End Sub

    ''' <summary>
    ''' The all-lowercase method name is accepted because VB identifiers are case-insensitive; the
    ''' Handles clause is what binds it to the control.
    ''' </summary>
    Private Sub radiobuttonniveau1donneegranulairetab1_checkedchanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1DonneeGranulaireTab1.CheckedChanged
        If RadioButtonNiveau1DonneeGranulaireTab1.Checked = True Then
            ' These calls pass "tab1" in lowercase while the rest of the tab uses "Tab1". Any
            ' change to how the helpers match keys has to keep both spellings resolving to the
            ' same tab.
            FaireApparaitreCaseNiveau1DonneeGranulaire("tab1")
            FaireDisparaitreCaseNiveau1LabGranulaire("tab1")
            ' The level-1 lookup runs after the Donnee group is shown and Lab is hidden, but
            ' before the level-2 groups are hidden; Tab2 hides them first, so the two tabs differ
            ' in order.
            DeterminerParametreMateriauGranulaireNiveau1("tab1", Donnee_logicielDataSet1)
            FaireDisparaitreCaseNiveau2MellizoGranulaire("tab1")
            FaireDisparaitreCaseNiveau2CBRGranulaire("tab1")
        Else
            ' The Else branch runs when this button is cleared, either because another choice was
            ' picked or because the level-2 check box cleared it. It makes the same refresh call
            ' that ComboBoxGranulaireTab1 makes.
            MettreAJourParametreMateriauGranulaire("tab1", Donnee_logicielDataSet1)
        End If
    End Sub

    Private Sub RadioButtonNiveau2MellizoGranulaireTab1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2MellizoGranulaireTab1.CheckedChanged
        ' Picking Mellizo hides the Donnee and CBR groups, shows its own, and then runs the
        ' level-2 lookup on this tab's dataset.
        If RadioButtonNiveau2MellizoGranulaireTab1.Checked = True Then
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab1")
            FaireApparaitreCaseNiveau2MellizoGranulaire("Tab1")
            FaireDisparaitreCaseNiveau2CBRGranulaire("Tab1")
            DeterminerParametreMateriauGranulaireNiveau2("Tab1", Donnee_logicielDataSet1)
        Else
            ' Clearing Mellizo falls back to the general refresh, just as clearing Donnee does.
            MettreAJourParametreMateriauGranulaire("Tab1", Donnee_logicielDataSet1)
        End If
    End Sub

    Private Sub RadioButtonNiveau2CBRGranulaireTab1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2CBRGranulaireTab1.CheckedChanged
        ' Unlike the other two choices, CBR starts no parameter lookup when picked and does
        ' nothing when cleared. Any update on a switch comes only from the handler of the button
        ' being picked or cleared alongside it.
        If RadioButtonNiveau2CBRGranulaireTab1.Checked = True Then
            FaireapparaitreCaseNiveau2CBRGranulaire("Tab1")
            FaireDisparaitreCaseNiveau2MellizoGranulaire("Tab1")
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab1")
        End If
    End Sub

    Private Sub ComboBoxGranulaireTab1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxGranulaireTab1.SelectedIndexChanged
        ' Changing the main material combo triggers the same refresh that runs when a Donnee or
        ' Mellizo button is cleared.
        MettreAJourParametreMateriauGranulaire("Tab1", Donnee_logicielDataSet1)
    End Sub

    Private Sub ComboBoxNiveau1GranulaireTab1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1GranulaireTab1.SelectedIndexChanged
        ' The level-1 and level-2 data combos each call their own "Selectionne" variant, separate
        ' from the lookups the radio buttons start.
        DeterminerParametreMateriauGranulaireNiveau1Selectionne("Tab1", Donnee_logicielDataSet1)
    End Sub

    Private Sub ComboBoxNiveau2GranulaireDonneeTab1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau2GranulaireDonneeTab1.SelectedIndexChanged
        DeterminerParametreMateriauGranulaireNiveau2Selectionne("Tab1", Donnee_logicielDataSet1)
    End Sub

    Private Sub TextBoxNiveau1GranulaireK1LabTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK1LabTab1.TextChanged
        ' The Lab coefficient boxes K1 to K3 share the tab-wide numeric checker.
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau1GranulaireK1LabTab1)
    End Sub

    Private Sub TextBoxNiveau1GranulaireK2LabTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK2LabTab1.TextChanged
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau1GranulaireK2LabTab1)
    End Sub

    Private Sub TextBoxNiveau1GranulaireK3LabTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK3LabTab1.TextChanged
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau1GranulaireK3LabTab1)
    End Sub

    Private Sub TextBoxNiveau2GranulaireFineTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireFineTab1.TextChanged
        ' The level-2 property boxes use the same checker; it runs on each keystroke and on
        ' programmatic writes.
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau2GranulaireFineTab1)
    End Sub

    Private Sub TextBoxNiveau2GranulaireCuTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireCuTab1.TextChanged
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau2GranulaireCuTab1)
    End Sub

    Private Sub TextBoxNiveau2GranulaireWoptTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireWoptTab1.TextChanged
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau2GranulaireWoptTab1)
    End Sub

    Private Sub TextBoxNiveau2GranulaireSatTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireSatTab1.TextChanged
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau2GranulaireSatTab1)
    End Sub

    Private Sub TextBoxNiveau2GranulaireWTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireWTab1.TextChanged
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau2GranulaireWTab1)
    End Sub

    Private Sub TextBoxNiveau2GranulaireDensiteTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireDensiteTab1.TextChanged
        ' The three density boxes are separate controls, and each needs its own handler.
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau2GranulaireDensiteTab1)
    End Sub

    Private Sub TextBoxNiveau2GranulaireDensiteGrainTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireDensiteGrainTab1.TextChanged
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau2GranulaireDensiteGrainTab1)
    End Sub

    Private Sub TextBoxNiveau2GranulaireDensiteSecheTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireDensiteSecheTab1.TextChanged
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau2GranulaireDensiteSecheTab1)
    End Sub

    Private Sub TextBoxNiveau2GranulaireCBRTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireCBRTab1.TextChanged
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau2GranulaireCBRTab1)
    End Sub

    Private Sub TextBoxNiveau2GranulaireAbsTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireAbsTab1.TextChanged
        ' This is the last Tab1 box; Tab2 repeats the list with the key "Tab2".
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau2GranulaireAbsTab1)
    End Sub
#End Region

#Region "Tab 2"

    'Affichage des différents niveaux avec select
    Private Sub CheckBoxNiveau1GranulaireTab2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1GranulaireTab2.CheckedChanged
        ' This behaves as on Tab1: ticking shows the level-1 buttons, and unticking hides only the
        ' Lab group.
        If CheckBoxNiveau1GranulaireTab2.Checked = True Then
            FaireApparaitreBoutonNiveau1Granulaire("Tab2")
        Else
            FaireDisparaitreCaseNiveau1LabGranulaire("Tab2")
        End If
    End Sub

    Private Sub CheckBoxNiveau2GranulaireTab2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2GranulaireTab2.CheckedChanged
        If CheckBoxNiveau2GranulaireTab2.Checked = True Then
            FaireApparaitreBoutonNiveau2Granulaire("Tab2")
        Else
            ' The same cascade as Tab1 applies here: clearing a checked Donnee or Mellizo button
            ' fires its Else branch and refreshes the tab's parameters, while clearing CBR does
            ' not.
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab2")
            RadioButtonNiveau1DonneeGranulaireTab2.Visible = False
            RadioButtonNiveau1DonneeGranulaireTab2.Checked = False
            FaireDisparaitreCaseNiveau2CBRGranulaire("Tab2")
            FaireDisparaitreCaseNiveau2MellizoGranulaire("Tab2")
            RadioButtonNiveau2CBRGranulaireTab2.Visible = False
            RadioButtonNiveau2MellizoGranulaireTab2.Visible = False
            RadioButtonNiveau2CBRGranulaireTab2.Checked = False
            RadioButtonNiveau2MellizoGranulaireTab2.Checked = False
        End If
    End Sub

    Private Sub CheckBoxNiveau3GranulaireTab2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3GranulaireTab2.CheckedChanged
        If CheckBoxNiveau3GranulaireTab2.Checked = True Then
            FaireApparaitreBoutonNiveau3Granulaire("Tab2")

        Else
            FaireDisparaitreCaseNiveau3Granulaire("Tab2")
        End If
    End Sub

    Private Sub RadioButtonNiveau1LabGranulaireTab2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1LabGranulaireTab2.CheckedChanged
        ' Tab2 has a Lab button handler that Tab1 lacks in this file. Picking it shows the Lab
        ' group and hides Donnee, and clearing it does nothing.
        If RadioButtonNiveau1LabGranulaireTab2.Checked = True Then
            FaireApparaitreCaseNiveau1LabGranulaire("Tab2")
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab2")
        End If
    End Sub

    Private Sub RadioButtonNiveau1DonneeGranulaireTab2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1DonneeGranulaireTab2.CheckedChanged
        ' Here the level-2 groups are hidden first and the lookup runs last, after every
        ' visibility change. The first two calls pass "tab2" in lowercase.
        If RadioButtonNiveau1DonneeGranulaireTab2.Checked = True Then
            FaireDisparaitreCaseNiveau2MellizoGranulaire("tab2")
            FaireDisparaitreCaseNiveau2CBRGranulaire("tab2")
            FaireApparaitreCaseNiveau1DonneeGranulaire("Tab2")
            FaireDisparaitreCaseNiveau1LabGranulaire("Tab2")
            DeterminerParametreMateriauGranulaireNiveau1("Tab2", Donnee_logicielDataSet2)
        Else
            ' This is the clear branch, reached when another choice is picked or when the level-2
            ' check box clears this button.
            MettreAJourParametreMateriauGranulaire("Tab2", Donnee_logicielDataSet2)
        End If
    End Sub

    Private Sub RadioButtonNiveau2MellizoGranulaireTab2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2MellizoGranulaireTab2.CheckedChanged
        ' This matches Tab1's Mellizo handler, using Donnee_logicielDataSet2.
        If RadioButtonNiveau2MellizoGranulaireTab2.Checked = True Then
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab2")
            FaireApparaitreCaseNiveau2MellizoGranulaire("Tab2")
            FaireDisparaitreCaseNiveau2CBRGranulaire("Tab2")
            DeterminerParametreMateriauGranulaireNiveau2("Tab2", Donnee_logicielDataSet2)
        Else
            MettreAJourParametreMateriauGranulaire("Tab2", Donnee_logicielDataSet2)
        End If
    End Sub

    Private Sub RadioButtonNiveau2CBRGranulaireTab2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2CBRGranulaireTab2.CheckedChanged
        ' As on Tab1, CBR starts no lookup when picked and has no clear branch.
        If RadioButtonNiveau2CBRGranulaireTab2.Checked = True Then
            FaireapparaitreCaseNiveau2CBRGranulaire("Tab2")
            FaireDisparaitreCaseNiveau2MellizoGranulaire("Tab2")
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab2")

        End If
    End Sub

    Private Sub ComboBoxGranulaireTab2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxGranulaireTab2.SelectedIndexChanged
        ' Changing the main combo runs the same refresh as clearing Donnee or Mellizo.
        MettreAJourParametreMateriauGranulaire("Tab2", Donnee_logicielDataSet2)
    End Sub

    Private Sub ComboBoxNiveau1GranulaireTab2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1GranulaireTab2.SelectedIndexChanged
        ' Both data combos pair the key "Tab2" with Donnee_logicielDataSet2.
        DeterminerParametreMateriauGranulaireNiveau1Selectionne("Tab2", Donnee_logicielDataSet2)
    End Sub

    Private Sub ComboBoxNiveau2GranulaireDonneeTab2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau2GranulaireDonneeTab2.SelectedIndexChanged
        DeterminerParametreMateriauGranulaireNiveau2Selectionne("Tab2", Donnee_logicielDataSet2)
    End Sub

    Private Sub TextBoxNiveau1GranulaireK1LabTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK1LabTab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau1GranulaireK1LabTab2)
    End Sub

    Private Sub TextBoxNiveau1GranulaireK2LabTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK2LabTab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau1GranulaireK2LabTab2)
    End Sub
    Private Sub TextBoxNiveau1GranulaireK3LabTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK3LabTab2.TextChanged
        ' K3 follows the K1 and K2 pattern.
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau1GranulaireK3LabTab2)

    End Sub

    Private Sub TextBoxNiveau2GranulaireFineTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireFineTab2.TextChanged
        ' The level-2 property boxes on Tab2 mirror Tab1's list one for one.
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau2GranulaireFineTab2)
    End Sub

    Private Sub TextBoxNiveau2GranulaireCuTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireCuTab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau2GranulaireCuTab2)
    End Sub

    Private Sub TextBoxNiveau2GranulaireWoptTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireWoptTab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau2GranulaireWoptTab2)
    End Sub

    Private Sub TextBoxNiveau2GranulaireSatTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireSatTab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau2GranulaireSatTab2)
    End Sub

    Private Sub TextBoxNiveau2GranulaireWTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireWTab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau2GranulaireWTab2)
    End Sub

    Private Sub TextBoxNiveau2GranulaireDensiteTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireDensiteTab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau2GranulaireDensiteTab2)
    End Sub

    Private Sub TextBoxNiveau2GranulaireDensiteGrainTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireDensiteGrainTab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau2GranulaireDensiteGrainTab2)
    End Sub

    Private Sub TextBoxNiveau2GranulaireDensiteSecheTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireDensiteSecheTab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau2GranulaireDensiteSecheTab2)
    End Sub

    Private Sub TextBoxNiveau2GranulaireCBRTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireCBRTab2.TextChanged
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau2GranulaireCBRTab2)
    End Sub

    Private Sub TextBoxNiveau2GranulaireAbsTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireAbsTab2.TextChanged
        ' This is the last Tab2 box.
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau2GranulaireAbsTab2)
    End Sub

#End Region

#Region "Tab 3"
    'Affichage des différents niveaux avec select
    Private Sub CheckBoxNiveau1GranulaireTab3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1GranulaireTab3.CheckedChanged
        ' In this file, Tab3 wires only its three level check boxes, making the same show and hide
        ' calls as Tab1 and Tab2 under the key "Tab3".
        If CheckBoxNiveau1GranulaireTab3.Checked = True Then
            FaireApparaitreBoutonNiveau1Granulaire("Tab3")
        Else
            FaireDisparaitreCaseNiveau1LabGranulaire("Tab3")
        End If
    End Sub

    Private Sub CheckBoxNiveau2GranulaireTab3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2GranulaireTab3.CheckedChanged
        If CheckBoxNiveau2GranulaireTab3.Checked = True Then
            FaireApparaitreBoutonNiveau2Granulaire("Tab3")
        Else
            ' This clears the same controls as Tab1 and Tab2; each cleared radio button raises
            ' CheckedChanged only if it was checked.
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab3")
            RadioButtonNiveau1DonneeGranulaireTab3.Visible = False
            RadioButtonNiveau1DonneeGranulaireTab3.Checked = False
            FaireDisparaitreCaseNiveau2CBRGranulaire("Tab3")
            FaireDisparaitreCaseNiveau2MellizoGranulaire("Tab3")
            RadioButtonNiveau2CBRGranulaireTab3.Visible = False
            RadioButtonNiveau2MellizoGranulaireTab3.Visible = False
            RadioButtonNiveau2CBRGranulaireTab3.Checked = False
            RadioButtonNiveau2MellizoGranulaireTab3.Checked = False
        End If
    End Sub

    Private Sub CheckBoxNiveau3GranulaireTab3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3GranulaireTab3.CheckedChanged
        ' Level 3 on Tab3 uses the same single show and hide helpers as the other Granulaire tabs.
        If CheckBoxNiveau3GranulaireTab3.Checked = True Then
            FaireApparaitreBoutonNiveau3Granulaire("Tab3")

        Else
            FaireDisparaitreCaseNiveau3Granulaire("Tab3")
        End If
    End Sub

#End Region


End Class
