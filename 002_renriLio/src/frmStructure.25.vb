' Event handlers for the bituminous tabs (Tab8, Tab9, Tab10) and the granular tabs (Tab1, Tab2,
' Tab3) of a structure form send each control change to shared helpers. Each call passes a tab key
' string, and the calls that load material parameters also pass the numbered dataset that goes
' with that tab. Level checkboxes and method radio buttons call the FaireApparaitre and
' FaireDisparaitre helpers in a fixed order per tab. Every parameter TextBox passes its change to
' VerifierSiNumeriqueTab. PoissonCorregido is shared state indexed by tab number and holds 1 or 0.
' Each tab repeats the same wiring with its own controls, key and dataset.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Runtime.Remoting
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ProgressBar
Imports renriLio.frmAnalyseStructure
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports OxyPlot
Imports OxyPlot.Series

Partial Friend Class frmStructure
    Inherits System.Windows.Forms.Form


#Region " renriLio - Formations Fondations - Calcul des structures "
    'renriLio - MODULE DE GESTION DES FORMATIONS FONDATIONS

    '================================ INFORMATIONS ================================
#End Region
#Region "Event Programmé - Onglets -> Structure bitumineuse - Niveau 1 - Mise à jour des données"

    ''' <summary>
    ''' Runs on every change to this Tab8 box. That includes each keystroke and any Text assigned by
    ''' code, so partial entries such as "-" or "1." also reach VerifierSiNumeriqueTab, along with
    ''' the key "Tab8" and the box itself.
    ''' </summary>
    Private Sub TextBoxNiveau1Coeffa1HSTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa1HSTab8.TextChanged

        ' Handles hooks the handler as soon as the WithEvents control field is assigned, so a Text
        ' value set while the form is being built can also pass through this check.
        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau1Coeffa1HSTab8)

    End Sub

    ''' <summary>
    ''' This is the same check for the second coefficient box, and its key must stay "Tab8" to match
    ''' the tab the control lives on.
    ''' </summary>
    Private Sub TextBoxNiveau1Coeffa2HSTab8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa2HSTab8.TextChanged

        VerifierSiNumeriqueTab("Tab8", TextBoxNiveau1Coeffa2HSTab8)

    End Sub

#End Region
#Region "Event Programmé - Onglets -> Structure bitumineuse - Niveau 2 - Point specifique"

#Region "Niveau2 en Witczack"
    ''' <summary>
    ''' Both the bitumen combo and the mix combo make this same call. SelectedIndexChanged also
    ''' fires when code or data binding moves the index, including to -1 when the list is emptied,
    ''' so the reload can run with nothing selected.
    ''' </summary>
    Private Sub ComboBoxBitumeTab9_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxBitumeTab9.SelectedIndexChanged

        DeterminerParametreMateriauEnrobe("Tab9", BD_renriLioDataSet9)

    End Sub

    ''' <summary>
    ''' The call does not say which combo changed. DeterminerParametreMateriauEnrobe therefore gets
    ''' the same arguments whichever of the two combos the user touched.
    ''' </summary>
    Private Sub ComboBoxEnrobéTab9_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEnrobéTab9.SelectedIndexChanged

        DeterminerParametreMateriauEnrobe("Tab9", BD_renriLioDataSet9)

    End Sub

    ''' <summary>
    ''' Ticking sets PoissonCorregido(9) to 1 and locks the box at 0; unticking sets it to 0,
    ''' unlocks the box and writes 0.35. Index 9 in the shared array belongs to Tab9 alone.
    ''' </summary>
    Private Sub CheckBoxPoissonTab9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxPoissonTab9.CheckedChanged

        If CheckBoxPoissonTab9.Checked Then

            ' Value is written while the box is still enabled. A NumericUpDown throws
            ' ArgumentOutOfRangeException if Value falls outside its Minimum and Maximum, so 0 and
            ' 0.35 must both lie inside the range set on the control.
            NumericUpDownPoisson9.Value = 0
            NumericUpDownPoisson9.Enabled = False
            ' Trace: tick, then untick, and PoissonCorregido(9) goes 1 then 0 while the box shows
            ' 0 then 0.35. A value the user typed before ticking does not come back.
            PoissonCorregido(9) = 1

        Else

            NumericUpDownPoisson9.Enabled = True
            ' The box is enabled again first and then given the default, so unticking always
            ' replaces the old value with 0.35.
            NumericUpDownPoisson9.Value = 0.35D
            PoissonCorregido(9) = 0

        End If

    End Sub

    ''' <summary>
    ''' Checking level 1 offers its method buttons and calls the level 2 hide helpers. Unchecking
    ''' hides and clears both level 1 radios and then calls both level 1 hide helpers. Neither
    ''' branch changes the level 2 or level 3 checkboxes.
    ''' </summary>
    Private Sub CheckBoxNiveau1Tab9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1Tab9.CheckedChanged

        If CheckBoxNiveau1Tab9.Checked Then

            FaireApparaitreBoutonNiveau1("Tab9")
            FaireDisparaitreCaseNiveau2Wit("Tab9")
            FaireDisparaitreCaseNiveau2HS("Tab9")

        Else

            ' Hiding a radio does not stop its events. The Checked = False lines below still raise
            ' CheckedChanged on a radio that was checked, but the Tab9 radio handlers act only
            ' when Checked is True, so nothing runs.
            RadioButtonNiveau1HSTab9.Visible = False
            RadioButtonNiveau1WitTab9.Visible = False

            ' With both radios cleared, a later tick of level 1 starts with no method chosen, and
            ' the level 1 boxes stay hidden until a radio is picked again.
            RadioButtonNiveau1HSTab9.Checked = False
            RadioButtonNiveau1WitTab9.Checked = False

            FaireDisparaitreCaseNiveau1Wit("Tab9")
            FaireDisparaitreCaseNiveau1HS("Tab9")

        End If

    End Sub

    ''' <summary>
    ''' Checking level 2 calls the level 1 hide helpers before the parameter reload, so the reload
    ''' runs with level 1 already put away. Unchecking clears the level 2 radios and hides the
    ''' mix-name pair.
    ''' </summary>
    Private Sub CheckBoxNiveau2Tab9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2Tab9.CheckedChanged

        If CheckBoxNiveau2Tab9.Checked Then

            FaireApparaitreBoutonNiveau2("Tab9")
            FaireDisparaitreCaseNiveau1Wit("Tab9")
            FaireDisparaitreCaseNiveau1HS("Tab9")

            ' The tab string and the dataset must match: "Tab9" goes with BD_renriLioDataSet9.
            DeterminerParametreMateriauEnrobe("Tab9", BD_renriLioDataSet9)

        Else

            ' As for level 1, the radios are hidden and then cleared; their handlers ignore the
            ' unchecked state, so the two hide calls at the end are the only teardown of the
            ' boxes.
            RadioButtonNiveau2HSTab9.Visible = False
            RadioButtonNiveau2WitTab9.Visible = False

            RadioButtonNiveau2HSTab9.Checked = False
            RadioButtonNiveau2WitTab9.Checked = False

            ' The mix-name label and its combo are hidden together, so the label never stays on
            ' screen without the combo.
            LabelNiveau2NomEnrobeTab9.Visible = False
            ComboBoxNiveau2NomEnrobeTab9.Visible = False

            FaireDisparaitreCaseNiveau2Wit("Tab9")
            FaireDisparaitreCaseNiveau2HS("Tab9")

        End If

    End Sub

    ''' <summary>
    ''' Checking level 3 calls all four level 1 and level 2 hide helpers. Unchecking hides only the
    ''' two level 3 labels. Level 1 and 2 boxes come back only through the radio handlers, and a
    ''' radio that is still checked does not fire again until it changes state.
    ''' </summary>
    Private Sub CheckBoxNiveau3Tab9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3Tab9.CheckedChanged

        If CheckBoxNiveau3Tab9.Checked Then

            FaireApparaitreBoutonNiveau3("Tab9")
            FaireDisparaitreCaseNiveau1Wit("Tab9")
            FaireDisparaitreCaseNiveau1HS("Tab9")
            FaireDisparaitreCaseNiveau2Wit("Tab9")
            FaireDisparaitreCaseNiveau2HS("Tab9")

        Else

            Label1Niveau3Tab9.Visible = False
            Label2Niveau3Tab9.Visible = False

        End If

    End Sub

    ''' <summary>
    ''' The handler acts only when the radio becomes checked. The uncheck event raised when HS is
    ''' picked does nothing here, and the HS handler does the hiding instead.
    ''' </summary>
    Private Sub RadioButtonNiveau1WitTab9_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1WitTab9.CheckedChanged

        If RadioButtonNiveau1WitTab9.Checked Then

            FaireApparaitreCaseNiveau1Wit("Tab9")
            FaireDisparaitreCaseNiveau1HS("Tab9")

        End If

    End Sub

    ''' <summary>
    ''' The lowercase "a" in FaireapparaitreCaseNiveau1HS makes no difference, because Visual Basic
    ''' matches identifiers without regard to case.
    ''' </summary>
    Private Sub RadioButtonNiveau1HSTab9_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1HSTab9.CheckedChanged

        If RadioButtonNiveau1HSTab9.Checked Then

            FaireapparaitreCaseNiveau1HS("Tab9")
            FaireDisparaitreCaseNiveau1Wit("Tab9")

        End If

    End Sub

    ''' <summary>
    ''' Each level 2 radio calls the show helper for its own set and the hide helper for the other,
    ''' so these two handlers never leave both sets requested at once.
    ''' </summary>
    Private Sub RadioButtonNiveau2WitTab9_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2WitTab9.CheckedChanged

        If RadioButtonNiveau2WitTab9.Checked Then
            FaireApparaitreCaseNiveau2Wit("Tab9")
            FaireDisparaitreCaseNiveau2HS("Tab9")

        End If

    End Sub

    Private Sub RadioButtonNiveau2HSTab9_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2HSTab9.CheckedChanged

        If RadioButtonNiveau2HSTab9.Checked Then
            FaireapparaitreCaseNiveau2HS("Tab9")
            FaireDisparaitreCaseNiveau2Wit("Tab9")

        End If

    End Sub

    ''' <summary>
    ''' The Witczak level 1 inputs (delta, alpha, beta, gamma, a1, a2) all go through the same check
    ''' with "Tab9", so a change to VerifierSiNumeriqueTab applies to every one of them.
    ''' </summary>
    Private Sub TextBoxNiveau1DeltaTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1DeltaTab9.TextChanged

        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau1DeltaTab9)

    End Sub

    Private Sub TextBoxNiveau1AlphaTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1AlphaTab9.TextChanged

        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau1AlphaTab9)

    End Sub

    Private Sub TextBoxNiveau1BetaTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1BetaTab9.TextChanged

        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau1BetaTab9)

    End Sub

    Private Sub TextBoxNiveau1GammaTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GammaTab9.TextChanged

        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau1GammaTab9)

    End Sub

    Private Sub TextBoxNiveau1Coeffa1Tab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa1Tab9.TextChanged

        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau1Coeffa1Tab9)

    End Sub

    Private Sub TextBoxNiveau1Coeffa2Tab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa2Tab9.TextChanged

        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau1Coeffa2Tab9)

    End Sub

    ''' <summary>
    ''' The HS inputs (Eo, Einf, delta, k, h, tau, a1, a2) share that same check. The Witczak and HS
    ''' boxes differ only by name, so passing the wrong box here would check the wrong field.
    ''' </summary>
    Private Sub TextBoxNiveau1EoHSTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1EoHSTab9.TextChanged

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

        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau1TauHSTab9)

    End Sub

    Private Sub TextBoxNiveau1Coeffa1HSTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa1HSTab9.TextChanged

        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau1Coeffa1HSTab9)

    End Sub

    Private Sub TextBoxNiveau1Coeffa2HSTab9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1Coeffa2HSTab9.TextChanged

        VerifierSiNumeriqueTab("Tab9", TextBoxNiveau1Coeffa2HSTab9)

    End Sub

#End Region

#Region "Niveau2 en Shell"
    ''' <summary>
    ''' Tab10 repeats Tab9 handler for handler, using "Tab10", BD_renriLioDataSet10,
    ''' NumericUpDownPoisson10 and PoissonCorregido(10). A change on one tab has to be repeated on
    ''' the other.
    ''' </summary>
    Private Sub ComboBoxBitumeTab10_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxBitumeTab10.SelectedIndexChanged

        ' The bitumen and mix combos on Tab10 both send the same pair, "Tab10" and
        ' BD_renriLioDataSet10.
        DeterminerParametreMateriauEnrobe("Tab10", BD_renriLioDataSet10)

    End Sub

    Private Sub ComboBoxEnrobéTab10_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEnrobéTab10.SelectedIndexChanged

        DeterminerParametreMateriauEnrobe("Tab10", BD_renriLioDataSet10)

    End Sub

    Private Sub CheckBoxPoissonTab10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxPoissonTab10.CheckedChanged
        If CheckBoxPoissonTab10.Checked Then

            NumericUpDownPoisson10.Value = 0
            NumericUpDownPoisson10.Enabled = False
            ' Index 10 in PoissonCorregido is Tab10's flag. Trace: ticking stores 1 and shows 0,
            ' and unticking stores 0 and shows 0.35, just as index 9 does for Tab9.
            PoissonCorregido(10) = 1

        Else

            NumericUpDownPoisson10.Enabled = True
            NumericUpDownPoisson10.Value = 0.35D
            PoissonCorregido(10) = 0

        End If

    End Sub

    ''' <summary>
    ''' When level 1 is unchecked, the radios are cleared after they are hidden. Their handlers run
    ''' only on a True value, so clearing them calls no show helper.
    ''' </summary>
    Private Sub CheckBoxNiveau1Tab10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1Tab10.CheckedChanged

        If CheckBoxNiveau1Tab10.Checked Then

            FaireApparaitreBoutonNiveau1("Tab10")
            FaireDisparaitreCaseNiveau2Wit("Tab10")
            FaireDisparaitreCaseNiveau2HS("Tab10")

        Else

            RadioButtonNiveau1HSTab10.Visible = False
            RadioButtonNiveau1WitTab10.Visible = False

            RadioButtonNiveau1HSTab10.Checked = False
            RadioButtonNiveau1WitTab10.Checked = False

            FaireDisparaitreCaseNiveau1Wit("Tab10")
            FaireDisparaitreCaseNiveau1HS("Tab10")

        End If

    End Sub

    Private Sub CheckBoxNiveau2Tab10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2Tab10.CheckedChanged

        If CheckBoxNiveau2Tab10.Checked Then

            FaireApparaitreBoutonNiveau2("Tab10")
            FaireDisparaitreCaseNiveau1Wit("Tab10")
            FaireDisparaitreCaseNiveau1HS("Tab10")

            ' "Tab10" goes with BD_renriLioDataSet10. Mixing in another tab's dataset would load
            ' parameters from the wrong table set.
            DeterminerParametreMateriauEnrobe("Tab10", BD_renriLioDataSet10)

        Else

            RadioButtonNiveau2HSTab10.Visible = False
            RadioButtonNiveau2WitTab10.Visible = False

            RadioButtonNiveau2HSTab10.Checked = False
            RadioButtonNiveau2WitTab10.Checked = False

            LabelNiveau2NomEnrobeTab10.Visible = False
            ComboBoxNiveau2NomEnrobeTab10.Visible = False

            FaireDisparaitreCaseNiveau2Wit("Tab10")
            FaireDisparaitreCaseNiveau2HS("Tab10")

        End If

    End Sub

    ''' <summary>
    ''' Unchecking level 3 hides its labels but does not restore the level 1 or level 2 boxes hidden
    ''' when it was checked.
    ''' </summary>
    Private Sub CheckBoxNiveau3Tab10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3Tab10.CheckedChanged

        If CheckBoxNiveau3Tab10.Checked Then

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

        If RadioButtonNiveau1WitTab10.Checked Then

            FaireApparaitreCaseNiveau1Wit("Tab10")
            FaireDisparaitreCaseNiveau1HS("Tab10")

        End If

    End Sub

    Private Sub RadioButtonNiveau1HSTab10_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1HSTab10.CheckedChanged

        If RadioButtonNiveau1HSTab10.Checked Then

            FaireapparaitreCaseNiveau1HS("Tab10")
            FaireDisparaitreCaseNiveau1Wit("Tab10")

        End If

    End Sub

    Private Sub RadioButtonNiveau2WitTab10_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2WitTab10.CheckedChanged

        If RadioButtonNiveau2WitTab10.Checked Then
            FaireApparaitreCaseNiveau2Wit("Tab10")
            FaireDisparaitreCaseNiveau2HS("Tab10")

        End If

    End Sub

    Private Sub RadioButtonNiveau2HSTab10_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2HSTab10.CheckedChanged

        If RadioButtonNiveau2HSTab10.Checked Then
            FaireapparaitreCaseNiveau2HS("Tab10")
            FaireDisparaitreCaseNiveau2Wit("Tab10")

        End If

    End Sub

    ''' <summary>
    ''' The Tab10 input boxes pass "Tab10". The key has to change together with the box name, or the
    ''' check runs against the other tab.
    ''' </summary>
    Private Sub TextBoxNiveau1DeltaTab10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1DeltaTab10.TextChanged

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

        VerifierSiNumeriqueTab("Tab10", TextBoxNiveau1Coeffa2HSTab10)

    End Sub

#End Region

#End Region
#Region "Event Programmé - Onglets -> Structure Granulaire - Niveau 1 - Données Laboratoires"

    ''' <summary>
    ''' Checking level 1 only offers the method buttons. Unchecking calls the lab-box hide helper
    ''' and leaves the radio state exactly as it was.
    ''' </summary>
    Private Sub CheckBoxNiveau1GranulaireTab1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1GranulaireTab1.CheckedChanged

        If CheckBoxNiveau1GranulaireTab1.Checked Then

            FaireApparaitreBoutonNiveau1Granulaire("Tab1")

        Else

            FaireDisparaitreCaseNiveau1LabGranulaire("Tab1")

        End If

    End Sub

    'Niveau 2
    Private Sub CheckBoxNiveau2GranulaireTab1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2GranulaireTab1.CheckedChanged

        ' Unchecking level 2 also tears down the level 1 "Donnee" radio. Trace: if the Mellizo
        ' radio was checked, clearing it fires its handler with Checked False, which calls
        ' MettreAJourParametreMateriauGranulaire("Tab1", BD_renriLioDataSet1); clearing a checked
        ' Donnee radio calls the same helper with "tab1".
        If CheckBoxNiveau2GranulaireTab1.Checked Then

            FaireApparaitreBoutonNiveau2Granulaire("Tab1")

        Else

            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab1")

            ' The radio is hidden before it is cleared; visibility has no effect on whether
            ' CheckedChanged fires.
            RadioButtonNiveau1DonneeGranulaireTab1.Visible = False
            RadioButtonNiveau1DonneeGranulaireTab1.Checked = False

            FaireDisparaitreCaseNiveau2CBRGranulaire("Tab1")
            FaireDisparaitreCaseNiveau2MellizoGranulaire("Tab1")

            RadioButtonNiveau2CBRGranulaireTab1.Visible = False
            RadioButtonNiveau2MellizoGranulaireTab1.Visible = False

            ' These two assignments can each start a reload through the uncheck branches of the
            ' radio handlers, so unchecking level 2 can run MettreAJourParametreMateriauGranulaire
            ' up to twice, plus once more through the Donnee radio.
            RadioButtonNiveau2CBRGranulaireTab1.Checked = False
            RadioButtonNiveau2MellizoGranulaireTab1.Checked = False

        End If

    End Sub

    'Niveau 3
    Private Sub CheckBoxNiveau3GranulaireTab1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3GranulaireTab1.CheckedChanged

        If CheckBoxNiveau3GranulaireTab1.Checked Then

            FaireApparaitreBoutonNiveau3Granulaire("Tab1")

        Else

            FaireDisparaitreCaseNiveau3Granulaire("Tab1")

        End If

    End Sub

    ''' <summary>
    ''' The lowercase handler name still binds through Handles, because Visual Basic names ignore
    ''' case. This handler passes "tab1" in lowercase, while the other Tab1 handlers pass "Tab1".
    ''' </summary>
    Private Sub radiobuttonniveau1donneegranulairetab1_checkedchanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1DonneeGranulaireTab1.CheckedChanged

        If RadioButtonNiveau1DonneeGranulaireTab1.Checked Then

            ' The order when checked is: show the data boxes, hide the lab boxes, load level 1
            ' parameters from BD_renriLioDataSet1, then hide the two level 2 sets.
            FaireApparaitreCaseNiveau1DonneeGranulaire("tab1")
            FaireDisparaitreCaseNiveau1LabGranulaire("tab1")

            DeterminerParametreMateriauGranulaireNiveau1("tab1", BD_renriLioDataSet1)

            FaireDisparaitreCaseNiveau2MellizoGranulaire("tab1")
            FaireDisparaitreCaseNiveau2CBRGranulaire("tab1")

        Else

            ' The uncheck branch runs whenever this radio loses its check, whether the user picks
            ' another radio in its container or the code clears it when level 2 is unchecked.
            MettreAJourParametreMateriauGranulaire("tab1", BD_renriLioDataSet1)

        End If

    End Sub

    ''' <summary>
    ''' When checked, this hides the level 1 data, shows Mellizo, hides CBR and then derives the
    ''' level 2 parameters. When it loses the check it calls MettreAJourParametreMateriauGranulaire,
    ''' just as the Donnee radio does.
    ''' </summary>
    Private Sub RadioButtonNiveau2MellizoGranulaireTab1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2MellizoGranulaireTab1.CheckedChanged

        If RadioButtonNiveau2MellizoGranulaireTab1.Checked Then


            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab1")

            FaireApparaitreCaseNiveau2MellizoGranulaire("Tab1")

            FaireDisparaitreCaseNiveau2CBRGranulaire("Tab1")

            ' The level 2 parameters are worked out only after the Mellizo set is requested and
            ' CBR is hidden, so any values the helper writes land while that set is the active
            ' one.
            DeterminerParametreMateriauGranulaireNiveau2("Tab1", BD_renriLioDataSet1)

        Else

            MettreAJourParametreMateriauGranulaire("Tab1", BD_renriLioDataSet1)

        End If

    End Sub

    ''' <summary>
    ''' The CBR choice only switches visibility. It loads no parameters when checked and has no code
    ''' for the unchecked state.
    ''' </summary>
    Private Sub RadioButtonNiveau2CBRGranulaireTab1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2CBRGranulaireTab1.CheckedChanged

        If RadioButtonNiveau2CBRGranulaireTab1.Checked Then

            FaireapparaitreCaseNiveau2CBRGranulaire("Tab1")

            FaireDisparaitreCaseNiveau2MellizoGranulaire("Tab1")

            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab1")

        End If

    End Sub

    ''' <summary>
    ''' The main granular combo always calls MettreAJourParametreMateriauGranulaire, whichever level
    ''' or method is active on Tab1.
    ''' </summary>
    Private Sub ComboBoxGranulaireTab1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxGranulaireTab1.SelectedIndexChanged

        MettreAJourParametreMateriauGranulaire("Tab1", BD_renriLioDataSet1)

    End Sub

    ''' <summary>
    ''' This reloads the level 1 parameters for the newly selected item. "Tab1" must stay paired
    ''' with BD_renriLioDataSet1.
    ''' </summary>
    Private Sub ComboBoxNiveau1GranulaireTab1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1GranulaireTab1.SelectedIndexChanged

        DeterminerParametreMateriauGranulaireNiveau1Selectionne("Tab1", BD_renriLioDataSet1)

    End Sub

    Private Sub ComboBoxNiveau2GranulaireDonneeTab1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau2GranulaireDonneeTab1.SelectedIndexChanged

        ' This is a separate entry point from the Mellizo call above: it reloads level 2
        ' parameters for the item picked in this combo, with the same tab and dataset pair.
        DeterminerParametreMateriauGranulaireNiveau2Selectionne("Tab1", BD_renriLioDataSet1)

    End Sub

    'Modification des donnees
    Private Sub TextBoxNiveau1GranulaireK1LabTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK1LabTab1.TextChanged

        ' The K1, K2 and K3 lab inputs each pass their change to the shared check with "Tab1".
        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau1GranulaireK1LabTab1)

    End Sub

    Private Sub TextBoxNiveau1GranulaireK2LabTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK2LabTab1.TextChanged

        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau1GranulaireK2LabTab1)

    End Sub

    Private Sub TextBoxNiveau1GranulaireK3LabTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK3LabTab1.TextChanged

        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau1GranulaireK3LabTab1)

    End Sub

    ''' <summary>
    ''' The level 2 inputs (fines, Cu, Wopt, saturation, W, the three densities, CBR, absorption)
    ''' use the same check. A Text value written by code also passes through here.
    ''' </summary>
    Private Sub TextBoxNiveau2GranulaireFineTab1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireFineTab1.TextChanged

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

        VerifierSiNumeriqueTab("Tab1", TextBoxNiveau2GranulaireAbsTab1)

    End Sub

    ''' <summary>
    ''' The Tab2 handlers mirror Tab1 with "Tab2" and BD_renriLioDataSet2. A change on one tab has
    ''' to be repeated on the other.
    ''' </summary>
    Private Sub CheckBoxNiveau1GranulaireTab2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1GranulaireTab2.CheckedChanged

        If CheckBoxNiveau1GranulaireTab2.Checked Then

            ' Checking level 1 only offers the method buttons, as on Tab1, and the lab-box hide
            ' call on uncheck leaves the radios untouched.
            FaireApparaitreBoutonNiveau1Granulaire("Tab2")

        Else

            FaireDisparaitreCaseNiveau1LabGranulaire("Tab2")

        End If

    End Sub

    'Niveau 2
    Private Sub CheckBoxNiveau2GranulaireTab2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2GranulaireTab2.CheckedChanged

        ' The Tab2 teardown clears the same radios as Tab1. Each one that was checked fires its
        ' handler, and the Donnee and Mellizo handlers then call
        ' MettreAJourParametreMateriauGranulaire with Tab2's key and dataset.
        If CheckBoxNiveau2GranulaireTab2.Checked Then

            FaireApparaitreBoutonNiveau2Granulaire("Tab2")

        Else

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

    'Niveau 3
    Private Sub CheckBoxNiveau3GranulaireTab2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3GranulaireTab2.CheckedChanged

        If CheckBoxNiveau3GranulaireTab2.Checked Then

            FaireApparaitreBoutonNiveau3Granulaire("Tab2")

        Else

            FaireDisparaitreCaseNiveau3Granulaire("Tab2")

        End If

    End Sub

    ''' <summary>
    ''' This radio acts only when checked: it calls the lab-box show helper and then the data-box
    ''' hide helper.
    ''' </summary>
    Private Sub RadioButtonNiveau1LabGranulaireTab2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1LabGranulaireTab2.CheckedChanged

        If RadioButtonNiveau1LabGranulaireTab2.Checked Then

            FaireApparaitreCaseNiveau1LabGranulaire("Tab2")
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab2")

        End If

    End Sub

    ''' <summary>
    ''' This order differs from Tab1: the two level 2 sets are hidden first, with the key "tab2" in
    ''' lowercase, and the show, hide and load calls then use "Tab2".
    ''' </summary>
    Private Sub RadioButtonNiveau1DonneeGranulaireTab2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau1DonneeGranulaireTab2.CheckedChanged

        If RadioButtonNiveau1DonneeGranulaireTab2.Checked Then

            FaireDisparaitreCaseNiveau2MellizoGranulaire("tab2")
            FaireDisparaitreCaseNiveau2CBRGranulaire("tab2")

            FaireApparaitreCaseNiveau1DonneeGranulaire("Tab2")
            FaireDisparaitreCaseNiveau1LabGranulaire("Tab2")

            ' This loads level 1 parameters from BD_renriLioDataSet2 only after the data boxes are
            ' requested and the lab boxes hidden.
            DeterminerParametreMateriauGranulaireNiveau1("Tab2", BD_renriLioDataSet2)

        Else

            MettreAJourParametreMateriauGranulaire("Tab2", BD_renriLioDataSet2)

        End If

    End Sub

    ''' <summary>
    ''' It matches the Tab1 Mellizo handler. Losing the check runs
    ''' MettreAJourParametreMateriauGranulaire for Tab2, so moving from Mellizo to CBR triggers that
    ''' update.
    ''' </summary>
    Private Sub RadioButtonNiveau2MellizoGranulaireTab2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2MellizoGranulaireTab2.CheckedChanged

        If RadioButtonNiveau2MellizoGranulaireTab2.Checked Then

            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab2")

            FaireApparaitreCaseNiveau2MellizoGranulaire("Tab2")

            FaireDisparaitreCaseNiveau2CBRGranulaire("Tab2")

            DeterminerParametreMateriauGranulaireNiveau2("Tab2", BD_renriLioDataSet2)

        Else

            MettreAJourParametreMateriauGranulaire("Tab2", BD_renriLioDataSet2)

        End If

    End Sub

    ''' <summary>
    ''' The CBR choice loads nothing and has no uncheck branch, so leaving CBR runs no code in this
    ''' handler.
    ''' </summary>
    Private Sub RadioButtonNiveau2CBRGranulaireTab2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2CBRGranulaireTab2.CheckedChanged

        If RadioButtonNiveau2CBRGranulaireTab2.Checked Then

            FaireapparaitreCaseNiveau2CBRGranulaire("Tab2")

            FaireDisparaitreCaseNiveau2MellizoGranulaire("Tab2")
            FaireDisparaitreCaseNiveau1DonneeGranulaire("Tab2")

        End If

    End Sub

    Private Sub ComboBoxGranulaireTab2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxGranulaireTab2.SelectedIndexChanged

        ' It refreshes whatever level is active, using "Tab2" and BD_renriLioDataSet2 together.
        MettreAJourParametreMateriauGranulaire("Tab2", BD_renriLioDataSet2)

    End Sub

    Private Sub ComboBoxNiveau1GranulaireTab2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau1GranulaireTab2.SelectedIndexChanged

        DeterminerParametreMateriauGranulaireNiveau1Selectionne("Tab2", BD_renriLioDataSet2)

    End Sub

    Private Sub ComboBoxNiveau2GranulaireDonneeTab2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNiveau2GranulaireDonneeTab2.SelectedIndexChanged

        DeterminerParametreMateriauGranulaireNiveau2Selectionne("Tab2", BD_renriLioDataSet2)

    End Sub

    'Modification des données
    Private Sub TextBoxNiveau1GranulaireK1LabTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK1LabTab2.TextChanged

        ' The Tab2 input boxes pass "Tab2", and each keystroke or code assignment runs the check
        ' once.
        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau1GranulaireK1LabTab2)

    End Sub

    Private Sub TextBoxNiveau1GranulaireK2LabTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK2LabTab2.TextChanged

        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau1GranulaireK2LabTab2)

    End Sub

    Private Sub TextBoxNiveau1GranulaireK3LabTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau1GranulaireK3LabTab2.TextChanged

        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau1GranulaireK3LabTab2)

    End Sub

    Private Sub TextBoxNiveau2GranulaireFineTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNiveau2GranulaireFineTab2.TextChanged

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

        VerifierSiNumeriqueTab("Tab2", TextBoxNiveau2GranulaireAbsTab2)

    End Sub

    ''' <summary>
    ''' On Tab3 only the three level checkboxes are wired here. None of them passes a dataset, so no
    ''' parameter loading starts from these handlers.
    ''' </summary>
    Private Sub CheckBoxNiveau1GranulaireTab3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau1GranulaireTab3.CheckedChanged

        If CheckBoxNiveau1GranulaireTab3.Checked Then

            FaireApparaitreBoutonNiveau1Granulaire("Tab3")

        Else

            FaireDisparaitreCaseNiveau1LabGranulaire("Tab3")

        End If

    End Sub

    'Niveau 2
    Private Sub CheckBoxNiveau2GranulaireTab3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau2GranulaireTab3.CheckedChanged

        ' Unchecking level 2 clears the Tab3 radios after hiding them. Any CheckedChanged this
        ' raises goes to whatever handlers those radios have.
        If CheckBoxNiveau2GranulaireTab3.Checked Then

            FaireApparaitreBoutonNiveau2Granulaire("Tab3")

        Else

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

    'Niveau 3
    Private Sub CheckBoxNiveau3GranulaireTab3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNiveau3GranulaireTab3.CheckedChanged

        ' Unchecking level 3 calls only the level 3 hide helper. The level 1 and level 2 state are
        ' left as they are.
        If CheckBoxNiveau3GranulaireTab3.Checked Then

            FaireApparaitreBoutonNiveau3Granulaire("Tab3")

        Else

            FaireDisparaitreCaseNiveau3Granulaire("Tab3")

        End If

    End Sub

#End Region
#Region "Procédures CheckBoxNiveau1Tab"


#End Region
#Region "Procédures disparaitre Caractéristique couche"
#Region "Comportement granulaire"

#End Region
#Region "comportement bitumineux"

#End Region

#End Region
#Region "Procédures disparaitre Niveau et Point specifique"
#Region "Granulaire"

#End Region
#Region "Bitumineux"

#End Region

#End Region
#Region "Procédures disparaitre données"
#Region "Granulaire"

#End Region
#Region "Bitumineux"

#End Region

#End Region
#Region "Procédures paramètre Materiaux"
#Region "Granulaire"

#End Region
#Region "Bitumineux"

#End Region

#End Region
#Region "Procédures Vérification pour dialogue avec modules RDM et Fatigue"
#Region "Enrobe"

#End Region
#Region "Remplir une structure bitumineuse - Vérification Module RDM"

#End Region

#End Region
#Region "Bouton - Onglets - Démarrer Tous les calculs"


#End Region
#Region "Procedure - Continuer Analyse ... - Cas particulier pour le dimensionnement"


#End Region
#Region "Procédure - Sauvegarder Résultats Calculs - Base de données"

#End Region

End Class
