' Connects the controls on tabs 4 to 8 of the structure form to shared helper routines. Each
' handler names its tab with a string such as "Tab5", so one routine can serve every tab.
' Parameter text boxes pass their tab name and themselves to VerifierSiNumeriqueTab on every text
' change. On tabs 5 to 8, the bitumen and mix combo boxes and the level-2 check box call
' DeterminerParametreMateriauEnrobe with the tab name and that tab's numbered dataset. Each
' Poisson check box moves its NumericUpDown between a locked 0 and an editable 0.35, and records
' the state as 1 or 0 in PoissonCorregido at the tab's number. Level check boxes and Wit/HS radio
' buttons choose which input groups are shown, using show/hide helpers.
Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports OxyPlot
Imports OxyPlot.Axes

Partial Friend Class frmStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each Tab4 handler passes the literal "Tab4" together with its own text box, so the string
    ''' and the control must name the same tab. The compiler cannot check the string, so a handler
    ''' copied from another tab and left with the wrong literal still builds and runs. TextChanged
    ''' fires on every keystroke and also when code assigns Text, so this check also runs while
    ''' fields are filled from code.
    ''' </summary>
    Private Sub TextBoxNiveau1GammaTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GammaTab4.TextChanged
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau1GammaTab4)
    End Sub

    ''' <summary>
    ''' The a1 and a2 coefficient boxes go through the same check as the other Tab4 parameters. The
    ''' handler does not parse or store the value; it only forwards the box.
    ''' </summary>
    Private Sub TextBoxNiveau1Coeffa1Tab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa1Tab4.TextChanged
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau1Coeffa1Tab4)
    End Sub

    Private Sub TextBoxNiveau1Coeffa2Tab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa2Tab4.TextChanged
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau1Coeffa2Tab4)
    End Sub

    ''' <summary>
    ''' The HS-suffixed boxes (Eo, Einf, Delta, k, h, Tau, a1, a2) form a second level-1 parameter
    ''' set on this tab. They use the same validator as the plain set and differ only in the control
    ''' passed.
    ''' </summary>
    Private Sub TextBoxNiveau1EoHSTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1EoHSTab4.TextChanged
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau1EoHSTab4)
    End Sub

    Private Sub TextBoxNiveau1EinfHSTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1EinfHSTab4.TextChanged
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau1EinfHSTab4)
    End Sub

    Private Sub TextBoxNiveau1DeltaHSTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1DeltaHSTab4.TextChanged
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau1DeltaHSTab4)
    End Sub

    Private Sub TextBoxNiveau1kHSTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1kHSTab4.TextChanged
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau1kHSTab4)
    End Sub
    Private Sub TextBoxNiveau1hHSTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1hHSTab4.TextChanged
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau1hHSTab4)
    End Sub

    Private Sub TextBoxNiveau1TauHSTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1TauHSTab4.TextChanged
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau1TauHSTab4)
    End Sub

    Private Sub TextBoxNiveau1Coeffa1HSTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa1HSTab4.TextChanged
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau1Coeffa1HSTab4)
    End Sub

    Private Sub TextBoxNiveau1Coeffa2HSTab4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa2HSTab4.TextChanged
        VerifierSiNumeriqueTab("Tab4", TextBoxNiveau1Coeffa2HSTab4)
    End Sub

    ''' <summary>
    ''' The bitumen combo and the mix combo both trigger the same lookup with the same arguments, so
    ''' the routine is not told which combo changed. SelectedIndexChanged also fires when the index
    ''' is changed from code, so the lookup can run during setup as well as after a user choice.
    ''' </summary>
    Private Sub ComboBoxBitumeTab5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxBitumeTab5.SelectedIndexChanged
        DeterminerParametreMateriauEnrobe("Tab5", BD_renriLioDataSet5)
    End Sub

    ''' <summary>
    ''' The same call as the bitumen handler, so changing either selection reruns the lookup for the
    ''' whole tab.
    ''' </summary>
    Private Sub ComboBoxEnrobéTab5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEnrobéTab5.SelectedIndexChanged
        DeterminerParametreMateriauEnrobe("Tab5", BD_renriLioDataSet5)
    End Sub

    ''' <summary>
    ''' The Poisson check box keeps three things in step: the control's value, whether the control
    ''' is editable, and the flag PoissonCorregido(5). When checked: value 0, control locked, flag
    ''' 1. When unchecked: control editable, value 0.35, flag 0. A user can also type 0 while the
    ''' box is unchecked, so the flag, not the value, tells which state holds. The index is the tab
    ''' number, so PoissonCorregido needs an upper bound of at least 8 to serve tabs 5 to 8.
    ''' </summary>
    Private Sub CheckBoxPoissonTab5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxPoissonTab5.CheckedChanged
        If (CheckBoxPoissonTab5.Checked = True) Then
            ' NumericUpDown.Value throws ArgumentOutOfRangeException when it is given a number
            ' outside Minimum..Maximum, so this control's range must include both 0 and 0.35.
            NumericUpDownPoisson5.Value = 0
            NumericUpDownPoisson5.Enabled = False
            PoissonCorregido(5) = 1
        Else
            ' The control is enabled before its value is restored, the reverse of the checked
            ' branch, so it is editable again by the time it shows 0.35.
            NumericUpDownPoisson5.Enabled = True
            ' CDec turns the Double literal into the Decimal that Value needs. Whatever the user
            ' entered before ticking the box is not kept: unticking always restores 0.35. For
            ' example, 0.30 becomes 0 on tick and 0.35 on untick.
            NumericUpDownPoisson5.Value = CDec(0.35)
            PoissonCorregido(5) = 0
        End If

    End Sub

    ''' <summary>
    ''' When level 1 is ticked, the helper shows the level-1 choice buttons and both level-2 groups
    ''' are hidden, so inputs from the two levels do not appear together. This handler does not
    ''' untick the level-2 or level-3 check boxes.
    ''' </summary>
    Private Sub CheckBoxNiveau1Tab5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1Tab5.CheckedChanged
        If CheckBoxNiveau1Tab5.Checked = True Then
            FaireApparaitreBoutonNiveau1("Tab5")
            FaireDisparaitreCaseNiveau2Wit("Tab5")
            FaireDisparaitreCaseNiveau2HS("Tab5")
        Else
            ' When level 1 is unticked, the two radio buttons are hidden and cleared, and both
            ' level-1 groups are hidden directly. Clearing a radio button does not hide its group,
            ' because the radio handlers below act only when a button becomes checked.
            RadioButtonNiveau1HSTab5.Visible = False
            RadioButtonNiveau1WitTab5.Visible = False
            ' Setting Checked to False raises each radio button's CheckedChanged, but those
            ' handlers test for True and do nothing. These lines therefore only clear the
            ' selection, and the next tick of level 1 starts with neither Wit nor HS chosen.
            RadioButtonNiveau1HSTab5.Checked = False
            RadioButtonNiveau1WitTab5.Checked = False
            FaireDisparaitreCaseNiveau1Wit("Tab5")
            FaireDisparaitreCaseNiveau1HS("Tab5")
        End If
    End Sub

    ''' <summary>
    ''' When level 2 is ticked, it mirrors level 1: the level-2 buttons are shown, both level-1
    ''' groups are hidden, and then the material lookup runs.
    ''' </summary>
    Private Sub CheckBoxNiveau2Tab5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2Tab5.CheckedChanged
        If CheckBoxNiveau2Tab5.Checked = True Then
            FaireApparaitreBoutonNiveau2("Tab5")
            FaireDisparaitreCaseNiveau1Wit("Tab5")
            FaireDisparaitreCaseNiveau1HS("Tab5")
            ' This runs the same lookup that the bitumen and mix combo boxes trigger, so it also
            ' runs when level 2 is ticked with no combo change. The dataset must be this tab's
            ' own: Tab5 goes with BD_renriLioDataSet5.
            DeterminerParametreMateriauEnrobe("Tab5", BD_renriLioDataSet5)
        Else
            ' When level 2 is unticked, the mix-name label and combo are hidden as well; level 1
            ' has no counterpart to these. The level-2 groups are hidden explicitly for the same
            ' reason as on level 1: clearing the radio buttons does nothing in their handlers.
            RadioButtonNiveau2HSTab5.Visible = False
            RadioButtonNiveau2WitTab5.Visible = False
            RadioButtonNiveau2HSTab5.Checked = False
            RadioButtonNiveau2WitTab5.Checked = False
            LabelNiveau2NomEnrobeTab5.Visible = False
            ComboBoxNiveau2NomEnrobeTab5.Visible = False
            FaireDisparaitreCaseNiveau2Wit("Tab5")
            FaireDisparaitreCaseNiveau2HS("Tab5")
        End If
    End Sub

    ''' <summary>
    ''' When level 3 is ticked, all four Wit/HS groups of levels 1 and 2 are hidden. Their check
    ''' boxes and radio buttons keep their state.
    ''' </summary>
    Private Sub CheckBoxNiveau3Tab5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3Tab5.CheckedChanged
        If CheckBoxNiveau3Tab5.Checked = True Then
            FaireApparaitreBoutonNiveau3("Tab5")
            FaireDisparaitreCaseNiveau1Wit("Tab5")
            FaireDisparaitreCaseNiveau1HS("Tab5")
            FaireDisparaitreCaseNiveau2Wit("Tab5")
            FaireDisparaitreCaseNiveau2HS("Tab5")
        Else
            ' When level 3 is unticked, only the two level-3 labels are hidden. Groups hidden when
            ' level 3 was ticked do not come back here; in these handlers they reappear only when
            ' a level-1 or level-2 radio button is turned on.
            Label1Niveau3Tab5.Visible = False
            Label2Niveau3Tab5.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Wit and HS are exclusive within a level: turning one on shows its group and hides the other.
    ''' The False transition is ignored, so when one button going on turns the other off, only the
    ''' handler of the button being turned on changes visibility, and the two handlers never undo
    ''' each other.
    ''' </summary>
    Private Sub RadioButtonNiveau1WitTab5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1WitTab5.CheckedChanged
        If RadioButtonNiveau1WitTab5.Checked = True Then
            FaireApparaitreCaseNiveau1Wit("Tab5")
            FaireDisparaitreCaseNiveau1HS("Tab5")
        End If
    End Sub

    ''' <summary>
    ''' The helper is spelled FaireapparaitreCaseNiveau1HS. VB identifiers are case-insensitive, so
    ''' this binds to the same routine as the FaireApparaitre spelling used for Wit.
    ''' </summary>
    Private Sub RadioButtonNiveau1HSTab5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1HSTab5.CheckedChanged
        If RadioButtonNiveau1HSTab5.Checked = True Then
            FaireapparaitreCaseNiveau1HS("Tab5")
            FaireDisparaitreCaseNiveau1Wit("Tab5")
        End If
    End Sub

    ''' <summary>
    ''' The level-2 pair follows the same rule: turning on Wit shows the level-2 Wit group and hides
    ''' the level-2 HS group.
    ''' </summary>
    Private Sub RadioButtonNiveau2WitTab5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2WitTab5.CheckedChanged
        If RadioButtonNiveau2WitTab5.Checked = True Then
            FaireApparaitreCaseNiveau2Wit("Tab5")
            FaireDisparaitreCaseNiveau2HS("Tab5")
        End If
    End Sub

    ''' <summary>
    ''' Turning on HS shows the level-2 HS group and hides Wit; a False transition leaves visibility
    ''' as it is.
    ''' </summary>
    Private Sub RadioButtonNiveau2HSTab5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2HSTab5.CheckedChanged
        If RadioButtonNiveau2HSTab5.Checked = True Then
            FaireapparaitreCaseNiveau2HS("Tab5")
            FaireDisparaitreCaseNiveau2Wit("Tab5")
        End If
    End Sub

    ''' <summary>
    ''' Tab 5's level-1 boxes each send "Tab5" and themselves to the validator on every change, with
    ''' the same rule as the Tab4 handlers: the string and the control must belong to the same tab.
    ''' </summary>
    Private Sub TextBoxNiveau1DeltaTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1DeltaTab5.TextChanged

        VerifierSiNumeriqueTab("Tab5", TextBoxNiveau1DeltaTab5)

    End Sub

    Private Sub TextBoxNiveau1AlphaTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1AlphaTab5.TextChanged
        VerifierSiNumeriqueTab("Tab5", TextBoxNiveau1AlphaTab5)

    End Sub

    Private Sub TextBoxNiveau1BetaTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1BetaTab5.TextChanged
        VerifierSiNumeriqueTab("Tab5", TextBoxNiveau1BetaTab5)

    End Sub

    Private Sub TextBoxNiveau1GammaTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GammaTab5.TextChanged

        VerifierSiNumeriqueTab("Tab5", TextBoxNiveau1GammaTab5)

    End Sub

    ''' <summary>
    ''' The coefficient boxes a1 and a2 of the plain level-1 set use the same check; only the
    ''' control differs.
    ''' </summary>
    Private Sub TextBoxNiveau1Coeffa1Tab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa1Tab5.TextChanged
        VerifierSiNumeriqueTab("Tab5", TextBoxNiveau1Coeffa1Tab5)

    End Sub

    Private Sub TextBoxNiveau1Coeffa2Tab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa2Tab5.TextChanged
        VerifierSiNumeriqueTab("Tab5", TextBoxNiveau1Coeffa2Tab5)

    End Sub

    ''' <summary>
    ''' The HS parameter set on tab 5 starts here and is checked in the same way, box by box.
    ''' </summary>
    Private Sub TextBoxNiveau1EoHSTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1EoHSTab5.TextChanged
        VerifierSiNumeriqueTab("Tab5", TextBoxNiveau1EoHSTab5)

    End Sub

    Private Sub TextBoxNiveau1EinfHSTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1EinfHSTab5.TextChanged
        VerifierSiNumeriqueTab("Tab5", TextBoxNiveau1EinfHSTab5)

    End Sub

    Private Sub TextBoxNiveau1DeltaHSTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1DeltaHSTab5.TextChanged
        VerifierSiNumeriqueTab("Tab5", TextBoxNiveau1DeltaHSTab5)

    End Sub

    Private Sub TextBoxNiveau1kHSTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1kHSTab5.TextChanged
        VerifierSiNumeriqueTab("Tab5", TextBoxNiveau1kHSTab5)

    End Sub

    Private Sub TextBoxNiveau1hHSTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1hHSTab5.TextChanged
        VerifierSiNumeriqueTab("Tab5", TextBoxNiveau1hHSTab5)

    End Sub

    Private Sub TextBoxNiveau1TauHSTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1TauHSTab5.TextChanged
        VerifierSiNumeriqueTab("Tab5", TextBoxNiveau1TauHSTab5)

    End Sub

    Private Sub TextBoxNiveau1Coeffa1HSTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa1HSTab5.TextChanged
        VerifierSiNumeriqueTab("Tab5", TextBoxNiveau1Coeffa1HSTab5)

    End Sub

    ''' <summary>
    ''' The last tab-5 handler; tab 6 below repeats the whole block with "Tab6" and its own
    ''' controls.
    ''' </summary>
    Private Sub TextBoxNiveau1Coeffa2HSTab5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa2HSTab5.TextChanged
        VerifierSiNumeriqueTab("Tab5", TextBoxNiveau1Coeffa2HSTab5)
    End Sub

    ''' <summary>
    ''' Tab 6 repeats tab 5 with its own controls, PoissonCorregido slot 6 and BD_renriLioDataSet6.
    ''' A change to one tab's logic has to be made in each of tabs 5 to 8.
    ''' </summary>
    Private Sub ComboBoxBitumeTab6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxBitumeTab6.SelectedIndexChanged
        ' Passing another tab's dataset here would still compile, because the tab string and the
        ' dataset are separate arguments that nothing here ties together.
        DeterminerParametreMateriauEnrobe("Tab6", BD_renriLioDataSet6)
    End Sub

    Private Sub ComboBoxEnrobéTab6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEnrobéTab6.SelectedIndexChanged
        DeterminerParametreMateriauEnrobe("Tab6", BD_renriLioDataSet6)
    End Sub

    ''' <summary>
    ''' Same two states as on tab 5, kept in PoissonCorregido(6): value 0 with flag 1 when checked,
    ''' 0.35 with flag 0 when unchecked. The value range must include both numbers.
    ''' </summary>
    Private Sub CheckBoxPoissonTab6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxPoissonTab6.CheckedChanged
        If (CheckBoxPoissonTab6.Checked = True) Then
            NumericUpDownPoisson6.Value = 0
            NumericUpDownPoisson6.Enabled = False
            PoissonCorregido(6) = 1
        Else
            NumericUpDownPoisson6.Enabled = True
            NumericUpDownPoisson6.Value = CDec(0.35)
            PoissonCorregido(6) = 0
        End If

    End Sub

    ''' <summary>
    ''' Ticking level 1 on tab 6 shows the level-1 buttons and hides both level-2 groups, leaving
    ''' the other level check boxes as they are.
    ''' </summary>
    Private Sub CheckBoxNiveau1Tab6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1Tab6.CheckedChanged
        If CheckBoxNiveau1Tab6.Checked = True Then
            FaireApparaitreBoutonNiveau1("Tab6")
            FaireDisparaitreCaseNiveau2Wit("Tab6")
            FaireDisparaitreCaseNiveau2HS("Tab6")
        Else
            ' The radio buttons are hidden before they are cleared, as on tab 5. Because the radio
            ' handlers ignore False, this order does not change which groups end up hidden.
            RadioButtonNiveau1HSTab6.Visible = False
            RadioButtonNiveau1WitTab6.Visible = False
            RadioButtonNiveau1HSTab6.Checked = False
            RadioButtonNiveau1WitTab6.Checked = False
            FaireDisparaitreCaseNiveau1Wit("Tab6")
            FaireDisparaitreCaseNiveau1HS("Tab6")
        End If
    End Sub

    ''' <summary>
    ''' Example trace on tab 6. The user ticks level 1 and picks HS, so the level-1 HS group shows.
    ''' The user then ticks level 2: both level-1 groups are hidden, the level-2 buttons appear, and
    ''' the lookup runs with BD_renriLioDataSet6. Level 1 stays ticked and HS stays checked, so
    ''' unticking level 2 later hides the level-2 groups but does not bring back the level-1 HS
    ''' group.
    ''' </summary>
    Private Sub CheckBoxNiveau2Tab6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2Tab6.CheckedChanged
        If CheckBoxNiveau2Tab6.Checked = True Then
            FaireApparaitreBoutonNiveau2("Tab6")
            FaireDisparaitreCaseNiveau1Wit("Tab6")
            FaireDisparaitreCaseNiveau1HS("Tab6")
            ' Same pairing rule as on tab 5: tab 6 must pass BD_renriLioDataSet6.
            DeterminerParametreMateriauEnrobe("Tab6", BD_renriLioDataSet6)
        Else
            ' Unticking level 2 clears both level-2 radio buttons and hides the mix-name controls,
            ' so ticking level 2 again starts with no Wit/HS choice made.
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
    ''' On tab 6, ticking level 3 hides every level-1 and level-2 group; unticking it hides only its
    ''' own two labels.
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
    ''' Only the button being turned on does any work, which keeps Wit and HS on tab 6 from both
    ''' being shown.
    ''' </summary>
    Private Sub RadioButtonNiveau1WitTab6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1WitTab6.CheckedChanged
        If RadioButtonNiveau1WitTab6.Checked = True Then
            FaireApparaitreCaseNiveau1Wit("Tab6")
            FaireDisparaitreCaseNiveau1HS("Tab6")
        End If
    End Sub

    ''' <summary>
    ''' Same case-insensitive binding of FaireapparaitreCaseNiveau1HS as on tab 5.
    ''' </summary>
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
    ''' Tab 6 parameter boxes forward "Tab6" and themselves to the validator on each text change,
    ''' including text set from code.
    ''' </summary>
    Private Sub TextBoxNiveau1DeltaTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1DeltaTab6.TextChanged

        VerifierSiNumeriqueTab("Tab6", TextBoxNiveau1DeltaTab6)

    End Sub

    Private Sub TextBoxNiveau1AlphaTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1AlphaTab6.TextChanged
        VerifierSiNumeriqueTab("Tab6", TextBoxNiveau1AlphaTab6)

    End Sub

    Private Sub TextBoxNiveau1BetaTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1BetaTab6.TextChanged
        VerifierSiNumeriqueTab("Tab6", TextBoxNiveau1BetaTab6)

    End Sub

    Private Sub TextBoxNiveau1GammaTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GammaTab6.TextChanged

        VerifierSiNumeriqueTab("Tab6", TextBoxNiveau1GammaTab6)

    End Sub

    Private Sub TextBoxNiveau1Coeffa1Tab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa1Tab6.TextChanged
        VerifierSiNumeriqueTab("Tab6", TextBoxNiveau1Coeffa1Tab6)

    End Sub

    Private Sub TextBoxNiveau1Coeffa2Tab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa2Tab6.TextChanged
        VerifierSiNumeriqueTab("Tab6", TextBoxNiveau1Coeffa2Tab6)

    End Sub

    ''' <summary>
    ''' The HS parameter set on tab 6 is checked in the same way, one handler per box.
    ''' </summary>
    Private Sub TextBoxNiveau1EoHSTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1EoHSTab6.TextChanged
        VerifierSiNumeriqueTab("Tab6", TextBoxNiveau1EoHSTab6)

    End Sub

    Private Sub TextBoxNiveau1EinfHSTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1EinfHSTab6.TextChanged
        VerifierSiNumeriqueTab("Tab6", TextBoxNiveau1EinfHSTab6)

    End Sub

    Private Sub TextBoxNiveau1DeltaHSTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1DeltaHSTab6.TextChanged
        VerifierSiNumeriqueTab("Tab6", TextBoxNiveau1DeltaHSTab6)

    End Sub

    Private Sub TextBoxNiveau1kHSTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1kHSTab6.TextChanged
        VerifierSiNumeriqueTab("Tab6", TextBoxNiveau1kHSTab6)

    End Sub

    Private Sub TextBoxNiveau1hHSTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1hHSTab6.TextChanged
        VerifierSiNumeriqueTab("Tab6", TextBoxNiveau1hHSTab6)

    End Sub

    Private Sub TextBoxNiveau1TauHSTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1TauHSTab6.TextChanged
        VerifierSiNumeriqueTab("Tab6", TextBoxNiveau1TauHSTab6)

    End Sub

    Private Sub TextBoxNiveau1Coeffa1HSTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa1HSTab6.TextChanged
        VerifierSiNumeriqueTab("Tab6", TextBoxNiveau1Coeffa1HSTab6)

    End Sub

    ''' <summary>
    ''' The last tab-6 handler; tab 7 follows with the same layout.
    ''' </summary>
    Private Sub TextBoxNiveau1Coeffa2HSTab6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa2HSTab6.TextChanged
        VerifierSiNumeriqueTab("Tab6", TextBoxNiveau1Coeffa2HSTab6)

    End Sub

    ''' <summary>
    ''' Tab 7 uses slot 7 and BD_renriLioDataSet7.
    ''' </summary>
    Private Sub ComboBoxBitumeTab7_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxBitumeTab7.SelectedIndexChanged
        ' Both tab-7 combos make this identical call, so the lookup reruns whichever selection
        ' changes.
        DeterminerParametreMateriauEnrobe("Tab7", BD_renriLioDataSet7)
    End Sub

    Private Sub ComboBoxEnrobéTab7_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEnrobéTab7.SelectedIndexChanged
        DeterminerParametreMateriauEnrobe("Tab7", BD_renriLioDataSet7)
    End Sub

    ''' <summary>
    ''' Tab 7 keeps its Poisson state in PoissonCorregido(7). Ticking sets the value to 0, locks the
    ''' control and sets the flag to 1. Unticking unlocks the control, restores 0.35 and clears the
    ''' flag. An earlier entry such as 0.30 is not kept.
    ''' </summary>
    Private Sub CheckBoxPoissonTab7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxPoissonTab7.CheckedChanged
        If (CheckBoxPoissonTab7.Checked = True) Then
            NumericUpDownPoisson7.Value = 0
            NumericUpDownPoisson7.Enabled = False
            PoissonCorregido(7) = 1
        Else
            NumericUpDownPoisson7.Enabled = True
            NumericUpDownPoisson7.Value = CDec(0.35)
            PoissonCorregido(7) = 0
        End If
    End Sub

    ''' <summary>
    ''' Ticking level 1 on tab 7 hides the level-2 groups but does not untick level 2 or level 3.
    ''' </summary>
    Private Sub CheckBoxNiveau1Tab7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1Tab7.CheckedChanged
        If CheckBoxNiveau1Tab7.Checked = True Then
            FaireApparaitreBoutonNiveau1("Tab7")
            FaireDisparaitreCaseNiveau2Wit("Tab7")
            FaireDisparaitreCaseNiveau2HS("Tab7")
        Else
            ' The level-1 radio buttons are hidden and cleared, and their groups are hidden
            ' directly, because clearing a radio button triggers no hiding in its handler.
            RadioButtonNiveau1HSTab7.Visible = False
            RadioButtonNiveau1WitTab7.Visible = False
            RadioButtonNiveau1HSTab7.Checked = False
            RadioButtonNiveau1WitTab7.Checked = False
            FaireDisparaitreCaseNiveau1Wit("Tab7")
            FaireDisparaitreCaseNiveau1HS("Tab7")
        End If
    End Sub

    ''' <summary>
    ''' Ticking level 2 hides the level-1 groups and runs the material lookup, even if neither combo
    ''' has changed since the last run.
    ''' </summary>
    Private Sub CheckBoxNiveau2Tab7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2Tab7.CheckedChanged
        If CheckBoxNiveau2Tab7.Checked = True Then
            FaireApparaitreBoutonNiveau2("Tab7")
            FaireDisparaitreCaseNiveau1Wit("Tab7")
            FaireDisparaitreCaseNiveau1HS("Tab7")
            ' Tab 7 must pass BD_renriLioDataSet7, as the combo handlers above do.
            DeterminerParametreMateriauEnrobe("Tab7", BD_renriLioDataSet7)
        Else
            ' Unticking level 2 also hides the mix-name label and combo, which only level 2 has.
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
    ''' Ticking level 3 hides all four level-1 and level-2 groups but keeps their check boxes and
    ''' radio buttons in their current state.
    ''' </summary>
    Private Sub CheckBoxNiveau3Tab7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3Tab7.CheckedChanged
        If CheckBoxNiveau3Tab7.Checked = True Then
            FaireApparaitreBoutonNiveau3("Tab7")
            FaireDisparaitreCaseNiveau1Wit("Tab7")
            FaireDisparaitreCaseNiveau1HS("Tab7")
            FaireDisparaitreCaseNiveau2Wit("Tab7")
            FaireDisparaitreCaseNiveau2HS("Tab7")
        Else
            ' Only the two level-3 labels are hidden when level 3 is unticked; nothing here shows
            ' the groups again.
            Label1Niveau3Tab7.Visible = False
            Label2Niveau3Tab7.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' On tab 7, Wit and HS stay exclusive because each handler shows its own group and hides the
    ''' other only on the True transition.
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
    ''' Tab 7 parameter boxes forward "Tab7" and themselves; the string has to match the control's
    ''' tab, as elsewhere.
    ''' </summary>
    Private Sub TextBoxNiveau1DeltaTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1DeltaTab7.TextChanged

        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau1DeltaTab7)

    End Sub

    Private Sub TextBoxNiveau1AlphaTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1AlphaTab7.TextChanged
        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau1AlphaTab7)

    End Sub

    Private Sub TextBoxNiveau1BetaTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1BetaTab7.TextChanged
        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau1BetaTab7)

    End Sub

    Private Sub TextBoxNiveau1GammaTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GammaTab7.TextChanged

        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau1GammaTab7)

    End Sub

    Private Sub TextBoxNiveau1Coeffa1Tab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa1Tab7.TextChanged
        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau1Coeffa1Tab7)

    End Sub

    Private Sub TextBoxNiveau1Coeffa2Tab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa2Tab7.TextChanged
        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau1Coeffa2Tab7)

    End Sub

    ''' <summary>
    ''' The HS parameter set on tab 7 starts here.
    ''' </summary>
    Private Sub TextBoxNiveau1EoHSTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1EoHSTab7.TextChanged
        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau1EoHSTab7)

    End Sub

    Private Sub TextBoxNiveau1EinfHSTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1EinfHSTab7.TextChanged
        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau1EinfHSTab7)

    End Sub

    Private Sub TextBoxNiveau1DeltaHSTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1DeltaHSTab7.TextChanged
        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau1DeltaHSTab7)

    End Sub

    Private Sub TextBoxNiveau1kHSTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1kHSTab7.TextChanged
        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau1kHSTab7)

    End Sub

    Private Sub TextBoxNiveau1hHSTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1hHSTab7.TextChanged
        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau1hHSTab7)

    End Sub

    Private Sub TextBoxNiveau1TauHSTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1TauHSTab7.TextChanged
        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau1TauHSTab7)

    End Sub

    Private Sub TextBoxNiveau1Coeffa1HSTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa1HSTab7.TextChanged
        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau1Coeffa1HSTab7)

    End Sub

    Private Sub TextBoxNiveau1Coeffa2HSTab7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa2HSTab7.TextChanged
        VerifierSiNumeriqueTab("Tab7", TextBoxNiveau1Coeffa2HSTab7)

    End Sub

    ''' <summary>
    ''' Tab 8 uses slot 8 and BD_renriLioDataSet8.
    ''' </summary>
    Private Sub ComboBoxBitumeTab8_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxBitumeTab8.SelectedIndexChanged
        ' The last tab again sends the same call from both combos, paired with
        ' BD_renriLioDataSet8.
        DeterminerParametreMateriauEnrobe("Tab8", BD_renriLioDataSet8)
    End Sub

    Private Sub ComboBoxEnrobéTab8_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEnrobéTab8.SelectedIndexChanged
        DeterminerParametreMateriauEnrobe("Tab8", BD_renriLioDataSet8)
    End Sub

    ''' <summary>
    ''' Tab 8 keeps its Poisson state in PoissonCorregido(8), the highest index written here. When
    ''' checked, the value is locked at 0 with flag 1; when unchecked, it is editable at 0.35 with
    ''' flag 0.
    ''' </summary>
    Private Sub CheckBoxPoissonTab8_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxPoissonTab8.CheckedChanged
        If (CheckBoxPoissonTab8.Checked = True) Then
            NumericUpDownPoisson8.Value = 0
            NumericUpDownPoisson8.Enabled = False
            PoissonCorregido(8) = 1
        Else
            NumericUpDownPoisson8.Enabled = True
            NumericUpDownPoisson8.Value = CDec(0.35)
            PoissonCorregido(8) = 0
        End If
    End Sub

    ''' <summary>
    ''' Tab 8 repeats the level-1 rule: its buttons are shown and the level-2 groups hidden, while
    ''' the other level check boxes are left alone.
    ''' </summary>
    Private Sub CheckBoxNiveau1Tab8_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1Tab8.CheckedChanged
        If CheckBoxNiveau1Tab8.Checked = True Then
            FaireApparaitreBoutonNiveau1("Tab8")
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
    ''' On tab 8, ticking level 2 runs the material lookup after the level-1 groups are hidden, as
    ''' on the other tabs.
    ''' </summary>
    Private Sub CheckBoxNiveau2Tab8_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2Tab8.CheckedChanged
        If CheckBoxNiveau2Tab8.Checked = True Then
            FaireApparaitreBoutonNiveau2("Tab8")
            FaireDisparaitreCaseNiveau1Wit("Tab8")
            FaireDisparaitreCaseNiveau1HS("Tab8")
            ' Tab 8 must pass BD_renriLioDataSet8, as the combo handlers above do.
            DeterminerParametreMateriauEnrobe("Tab8", BD_renriLioDataSet8)
        Else
            ' Clearing both level-2 radio buttons leaves no Wit/HS choice on tab 8 until one is
            ' picked again.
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
    ''' Ticking level 3 on tab 8 hides every level-1 and level-2 group; unticking it later hides
    ''' only the two labels.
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
    ''' As on the other tabs, only the radio button being turned on changes which tab-8 group is
    ''' visible.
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

    Private Sub RadioButtonNiveau2HSTab8_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2HSTab8.CheckedChanged
        If RadioButtonNiveau2HSTab8.Checked = True Then
            FaireapparaitreCaseNiveau2HS("Tab8")
            FaireDisparaitreCaseNiveau2Wit("Tab8")
        End If
    End Sub

    ''' <summary>
    ''' Tab 8 parameter boxes forward "Tab8" and themselves to the validator on each text change.
    ''' </summary>
    Private Sub TextBoxNiveau1DeltaTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1DeltaTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau1DeltaTab8)
    End Sub


    Private Sub TextBoxNiveau1AlphaTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1AlphaTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau1AlphaTab8)
    End Sub

    Private Sub TextBoxNiveau1BetaTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1BetaTab8.TextChanged

        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau1BetaTab8)

    End Sub

    Private Sub TextBoxNiveau1GammaTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GammaTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau1GammaTab8)
    End Sub

    Private Sub TextBoxNiveau1Coeffa1Tab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa1Tab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau1Coeffa1Tab8)
    End Sub

    Private Sub TextBoxNiveau1Coeffa2Tab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa2Tab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau1Coeffa2Tab8)
    End Sub

    ''' <summary>
    ''' The HS parameter set on tab 8 is checked box by box in the same way.
    ''' </summary>
    Private Sub TextBoxNiveau1EoHSTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1EoHSTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau1EoHSTab8)
    End Sub

    Private Sub TextBoxNiveau1EinfHSTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1EinfHSTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau1EinfHSTab8)
    End Sub

    Private Sub TextBoxNiveau1DeltaHSTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1DeltaHSTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau1DeltaHSTab8)
    End Sub

    Private Sub TextBoxNiveau1kHSTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1kHSTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau1kHSTab8)
    End Sub

    Private Sub TextBoxNiveau1hHSTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1hHSTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau1hHSTab8)
    End Sub

    ''' <summary>
    ''' The last handler in the class; like every other one here, it forwards only the tab string
    ''' and its own text box.
    ''' </summary>
    Private Sub TextBoxNiveau1TauHSTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1TauHSTab8.TextChanged
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau1TauHSTab8)
    End Sub


End Class
