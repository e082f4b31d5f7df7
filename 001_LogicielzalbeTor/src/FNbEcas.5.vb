' Collects the traffic inputs of the ÉCAS (ESAL) form, turns the median ÉCAS count into a
' reliability-adjusted count, and on validation stores the design objective and the allowable
' frost heave for the rest of the program. Option Compare Text makes the string comparisons in
' this file case-insensitive, and that includes the placeholder checks and the road-type Select
' Case. Fiabilite reruns on each event in its Handles clause and writes its whole-number result to
' TextBoxECASr. The validate click later reads that text, so the stored count reflects the last
' Fiabilite run. language, YearDesign_MTQ and the reliability checkbox handler all key off
' positions 0 to 4 of the road-type list.
Option Compare Text

Partial Public Class FNbEcas
    Inherits System.Windows.Forms.Form

    'BOUTON VALIDER LE MODULE
    Private Sub BoutonValiderNbEcas_Click_1(sender As Object, e As EventArgs) Handles BoutonValiderNbEcas.Click
        ' The calculation labels are read as text so the check below can tell whether they still
        ' show their placeholder captions instead of computed figures.
        Dim strCalculLineaireDjma As String = Me.LabelCalculDJMA.Text 'recupere la valeur de la case de saisie DJMA en string
        Dim strCalculLineaireD As String = Me.LabelCalculD.Text
        Dim strCalculLineaireV As String = Me.LabelCalculV.Text
        Dim strCalculLineaireC As String = Me.LabelCalculC.Text
        Dim strCalculLineaireCA As String = Me.LabelCalculCA.Text
        Dim strCalculLineaireJ As String = Me.LabelCalculJ.Text
        Dim strCalculLineaireFA As String = Me.LabelCalculFA.Text
        Dim strCalculLineaireCalculTotal As String = Me.LabelCalculTotal.Text

        ' Reset first so an orange highlight left by an earlier failed click disappears once the
        ' service life is valid.
        Me.TextBoxDureeVie.BackColor = Color.White
        ' The text is checked and converted to a number for this test. A service life that is
        ' empty, not numeric or 0 counts as an incomplete form.
        If Not IsNumeric(Me.TextBoxDureeVie.Text) OrElse CDbl(Me.TextBoxDureeVie.Text) = 0.0 Then
            'Globalization labels
            If FHome.ChangeToFrancais.Checked = True Then
                Me.LabelAlerte.Text = "L'ensemble du formulaire n'est pas complet."
            Else
                Me.LabelAlerte.Text = "The form is not complete."
            End If

            ' Orange marks the offending box; the early exit leaves the objective unvalidated and
            ' the form open.
            Me.TextBoxDureeVie.BackColor = Color.Orange
            Me.LabelAlerte.Visible = True
            Exit Sub
        End If

        ' Two entry modes: calculated total or direct entry. If neither box is checked, the click
        ' does nothing and shows no alert.
        If Me.CheckBoxCalculEcas.Checked = True Then
            'verification de la valeur de la saisie DJMA
            If strCalculLineaireDjma = "DJMA" Or strCalculLineaireD = "D" Or strCalculLineaireV = "V" Or strCalculLineaireC = "C" Or strCalculLineaireCA = "CA" Or strCalculLineaireJ = "J" Or strCalculLineaireFA = "FA" Or strCalculLineaireCalculTotal = "______________" Then
                'Globalization labels
                If FHome.ChangeToFrancais.Checked = True Then
                    Me.LabelAlerte.Text = "L'ensemble du formulaire n'est pas complet."
                Else
                    Me.LabelAlerte.Text = "The form is not complete."
                End If

                Me.LabelAlerte.Visible = True
                Exit Sub
            End If

            ' SelectedIndex -1 means no road type is chosen; the Select Case below needs one to
            ' pick an allowable heave.
            If ComboBoxTypeRoute.SelectedIndex = -1 Then
                'Globalization labels
                If FHome.ChangeToFrancais.Checked = True Then
                    Me.LabelAlerte.Text = "L'ensemble du formulaire n'est pas complet."
                Else
                    Me.LabelAlerte.Text = "The form is not complete."
                End If

                Me.LabelAlerte.Visible = True
                Exit Sub
            End If

            ' Validation passed, so any alert from an earlier click is hidden before the results
            ' are published.
            Me.LabelAlerte.Visible = False

            StructureObjectifConception.TypeRoute = CType(Me.ComboBoxTypeRoute.Text, String)
            StructureObjectifConception.ClasseRoute = CType(Me.ComboBoxClasseRoute.Text, String)
            ' TextBoxECASr holds the whole-number count written by Fiabilite; dividing by
            ' 1,000,000 stores it in millions, e.g. 18900000 becomes 18.9. Val reads leading
            ' digits and gives 0 for empty text.
            StructureObjectifConception.ParametreNBECAS = Val(CType(Me.TextBoxECASr.Text, String)) / 1000000.0
            ' Valide = 1 and the green light on the home form mark this objective as complete.
            StructureObjectifConception.Valide = 1
            FHome.PictureBoxFeuxObjectifs.Image = My.Resources.FeuVert

            ' Allowable heave as a fraction, matched against the French or the English road name
            ' so either language list works; a name matching no case leaves Value at 0, which
            ' displays as 0.00.
            Dim Value As Double
            Select Case StructureObjectifConception.TypeRoute
                Case "Autoroute", "Highway"
                    Value = 0.05
                Case "Nationale", "National"
                    Value = 0.055
                Case "Régionale", "Regional"
                    Value = 0.06
                Case "Collectrice", "Collector"
                    Value = 0.06
                Case "Locale", "Local"
                    Value = 0.07
            End Select
            ' Shown as a percentage with two decimals: Nationale gives 0.055 × 100 = 5.5,
            ' displayed as 5.50.
            FGel.LabelResultatSoulevementAdmissible.Text = Format(Math.Round((Value * 100), 2), "f")

            ' The form is hidden rather than closed, so its entered values remain on the same
            ' instance.
            Me.Hide()

        ElseIf CheckBoxSaisieEcas.Checked = True Then

            ' In direct-entry mode the calculation labels are not checked; only the road type and
            ' the typed count are.
            If ComboBoxTypeRoute.SelectedIndex = -1 Then
                'Globalization labels
                If FHome.ChangeToFrancais.Checked = True Then
                    Me.LabelAlerte.Text = "L'ensemble du formulaire n'est pas complet."
                Else
                    Me.LabelAlerte.Text = "The form is not complete"
                End If

                Me.LabelAlerte.Visible = True
                Exit Sub
            End If

            ' IsNumeric already rejects empty text; the typed count is in millions, as its caption
            ' says.
            If Not IsNumeric(CType(Me.TextBoxSaisieEcas.Text, String)) Or TextBoxSaisieEcas.Text = "" Then
                'Globalization labels
                If FHome.ChangeToFrancais.Checked = True Then
                    Me.LabelAlerte.Text = "L'ensemble du formulaire n'est pas complet."
                Else
                    Me.LabelAlerte.Text = "The form is not complete"
                End If

                Me.LabelAlerte.Visible = True
                Exit Sub
            End If

            Me.LabelAlerte.Visible = False

            StructureObjectifConception.TypeRoute = CType(Me.ComboBoxTypeRoute.Text, String)
            StructureObjectifConception.ClasseRoute = CType(Me.ComboBoxClasseRoute.Text, String)
            ' The stored value still comes from TextBoxECASr, which Fiabilite fills from
            ' TextBoxSaisieEcas times 1,000,000 while the calculation box is unchecked, so a typed
            ' 2.5 comes back as 2.5 unless the reliability factor is applied.
            StructureObjectifConception.ParametreNBECAS = Val(CType(Me.TextBoxECASr.Text, String)) / 1000000.0
            FHome.PictureBoxFeuxObjectifs.Image = My.Resources.FeuVert
            StructureObjectifConception.Valide = 1

            Dim Value As Double
            Select Case StructureObjectifConception.TypeRoute
                Case "Autoroute", "Highway"
                    Value = 0.05
                Case "Nationale", "National"
                    Value = 0.055
                Case "Régionale", "Regional"
                    Value = 0.06
                Case "Collectrice", "Collector"
                    Value = 0.06
                Case "Locale", "Local"
                    Value = 0.07
            End Select
            ' Same mapping as the calculated branch, e.g. Locale gives 0.07, displayed as 7.00.
            FGel.LabelResultatSoulevementAdmissible.Text = Format(Math.Round((Value * 100), 2), "f")

            Me.Hide()

        End If
    End Sub

    ''' <summary>
    ''' Sets every caption from the home form's French option. The road-type items are replaced in
    ''' place at positions 0 to 4, so the selected index survives and the index-based defaults keep
    ''' pointing at the same road type. The list must already hold five items.
    ''' </summary>
    Private Sub language()
        If FHome.ChangeToFrancais.Checked = True Then
            Me.Text = "Détermination du nombre d'Équivalent Charge Axiale Simple (ÉCAS)"
            GroupBoxCaracteristiqueRoute.Text = "Caractéristique de la route"
            LabelTypeRoute.Text = "Type de route :"
            LabelClasseRoute.Text = "Classe de la route :"
            GroupBoxNombreEcas.Text = "Détermination du nombre d'écas admissible"
            CheckBoxCalculEcas.Text = "Calcul du nombre d'Écas_____________________________________________________________"
            LabelDJMA.Text = "Débit Journalier Moyen Annuel (DJMA):"
            LabelProportionD.Text = "Proportion des véhicules dans la direction 1: D (en %)"
            LabelProportionD2.Text = "Direction 2 (en %)"
            LabelNbVoies.Text = "Nombre de voies par direction:"
            LabelProportionV.Text = "Proportion de véhicules par voie V (en %):"
            LabelProportionC.Text = "Proportion de véhicules lourds : C (en %)"
            LabelCA.Text = "Coefficient d'agressivité CA:"
            RadioButtonOutilCalcul.Text = "Utiliser l'outil de calcul"
            RadioButtonValeurDefault.Text = "Valeur par defaut"
            RadioButtonSaisieDirecte.Text = "Saisie directe"
            LabelNBJourJ.Text = "Nombre de jours par années J :"
            LabelDureeVie.Text = "Durée de vie (en années) :"
            LabelTauxAccr.Text = "Taux d'accroissement (en %) :"
            LabelFacAccr.Text = "Facteur d'accroissement: FA (en %)"
            GroupBoxCalculEcas.Text = "Calcul du nombre d'écas pour la voie la plus sollicitée"
            LabelCalculNEcas.Text = "N (ÉCAS) = "
            LabelCalculDJMA.Text = "DJMA"
            CheckBoxSaisieEcas.Text = "Saisie directe du nombre d'Écas_____________________________________________________________"
            LabelSaisieEcas.Text = "Écas (en millions) :"
            BoutonValiderNbEcas.Text = "VALIDER " & vbNewLine & "LE MODULE"
            ComboBoxTypeRoute.Items(0) = "Autoroute"
            ComboBoxTypeRoute.Items(1) = "Nationale"
            ComboBoxTypeRoute.Items(2) = "Régionale"
            ComboBoxTypeRoute.Items(3) = "Collectrice"
            ComboBoxTypeRoute.Items(4) = "Locale"

            FichierToolStripMenuItem1.Text = "&Fichier"
            NouveauToolStripMenuItem.Text = "&Nouveau M2"
            OuvrirToolStripMenuItem.Text = "&Ouvrir M2"
            EnregistrerToolStripMenuItem.Text = "&Enregistrer M2"
            EnregistrersousToolStripMenuItem.Text = "Enregistrer &sous M2"
            QuitterToolStripMenuItem.Text = "&Quitter"
            AideToolStripMenuItem.Text = "&Aide"
            ToolStripGuideUtilisateur.Text = "Guide utilisateur"


            LabelR.Text = "Fiabilité (R) :"
            LabelS0.Text = "Écart-type (S0) :"
            ' Placeholder caption; Fiabilite overwrites it with the actual Z and So.
            LabelECASr.Text = "Écas [Z=-0.000,So=0.00] :"
            CheckBox1.Text = "Analyse de fiabilité"


        Else

            Me.Text = "Determination of the number of Equivalent Single Axial Load (ESAL)"
            GroupBoxCaracteristiqueRoute.Text = "Road characteristic"
            LabelTypeRoute.Text = "Type of road :"
            LabelClasseRoute.Text = "Road class :"
            GroupBoxNombreEcas.Text = "Determination of the admissible number of ESAL"
            CheckBoxCalculEcas.Text = "Calculation of the number ESAL_____________________________________________________________"
            LabelDJMA.Text = "Average Annual Daily Traffic (AADT):"
            LabelProportionD.Text = "Proportion of vehicles in direction 1: D (in %)"
            LabelProportionD2.Text = "Direction 2 (in %)"
            LabelNbVoies.Text = "Number of lanes per direction:"
            LabelProportionV.Text = "Proportion of vehicles per lane V (in %):"
            LabelProportionC.Text = "Proportion of heavy vehicles : C (in %)"
            LabelCA.Text = "Coefficient of aggressiveness" & vbNewLine & "CA:"
            RadioButtonOutilCalcul.Text = "Use the calculation tool"
            RadioButtonValeurDefault.Text = "Default value"
            RadioButtonSaisieDirecte.Text = "Direct input"
            LabelNBJourJ.Text = "Number of days per year J :"
            LabelDureeVie.Text = "Service life (in years) :"
            LabelTauxAccr.Text = "Rate of growth (in %) :"
            LabelFacAccr.Text = "Growth factor: FA (in %)"
            GroupBoxCalculEcas.Text = "Calculation of the number of ESALs in critical lane"
            LabelCalculNEcas.Text = "N (ESAL) = "
            LabelCalculDJMA.Text = "AADT"
            CheckBoxSaisieEcas.Text = "Direct entry of the number of ESAL_____________________________________________________________"
            LabelSaisieEcas.Text = "ESAL (in millions) :"
            BoutonValiderNbEcas.Text = "VALIDATE " & vbNewLine & "THE MODULE"
            ComboBoxTypeRoute.Items(0) = "Highway"
            ComboBoxTypeRoute.Items(1) = "National"
            ComboBoxTypeRoute.Items(2) = "Regional"
            ComboBoxTypeRoute.Items(3) = "Collector"
            ComboBoxTypeRoute.Items(4) = "Local"

            FichierToolStripMenuItem1.Text = "&File"
            NouveauToolStripMenuItem.Text = "&New M2"
            OuvrirToolStripMenuItem.Text = "&Open M2"
            EnregistrerToolStripMenuItem.Text = "&Save M2"
            EnregistrersousToolStripMenuItem.Text = "Save &As M2"
            QuitterToolStripMenuItem.Text = "&Exit"
            AideToolStripMenuItem.Text = "&Help"
            ToolStripGuideUtilisateur.Text = "User's guide"


            LabelR.Text = "Reliability (R) :"
            LabelS0.Text = "Std deviation (S0) :"
            LabelECASr.Text = "ESAL [Z=-0.000,So=0.00] :"
            CheckBox1.Text = "Reliability analysis"
        End If


        ' After the captions are applied, the home form's language switches are disabled, so the
        ' language cannot change while this form holds these captions.
        FHome.ChangeToAnglais.Enabled = False
        FHome.ChangeToFrancais.Enabled = False

    End Sub
    ''' <summary>
    ''' Fills in the default service life (years) and reliability R (%) from the road type, refined
    ''' by class only for Autoroute and Nationale; e.g. Nationale with class index 1 gives 25 years
    ''' and 90 %. With no road type selected nothing changes. A changed NumericUpDownR value raises
    ''' ValueChanged, which reruns Fiabilite.
    ''' </summary>
    Private Sub YearDesign_MTQ()
        'Valeurs par defaut selon les nouvelles chartes(MTQ)

        'Autoroute
        If Me.ComboBoxTypeRoute.SelectedIndex = 0 Then
            Me.TextBoxDureeVie.Text = 30
            If Me.ComboBoxClasseRoute.SelectedIndex = 2 Then
                ' Each value assigned to NumericUpDownR must lie within the control's Minimum and
                ' Maximum, or the setter throws.
                Me.NumericUpDownR.Value = 90
                Exit Sub
            End If
            Me.NumericUpDownR.Value = 95
            Exit Sub
        End If

        'Nationale
        If Me.ComboBoxTypeRoute.SelectedIndex = 1 Then
            If Me.ComboBoxClasseRoute.SelectedIndex = 1 Then
                Me.TextBoxDureeVie.Text = 25
                Me.NumericUpDownR.Value = 90
                Exit Sub
            End If
            Me.TextBoxDureeVie.Text = 30
            Me.NumericUpDownR.Value = 95
            Exit Sub
        End If

        'Regionale
        If Me.ComboBoxTypeRoute.SelectedIndex = 2 Then
            Me.TextBoxDureeVie.Text = 25
            Me.NumericUpDownR.Value = 90
            Exit Sub
        End If

        'Colllector
        If Me.ComboBoxTypeRoute.SelectedIndex = 3 Then
            Me.TextBoxDureeVie.Text = 25
            Me.NumericUpDownR.Value = 85
            Exit Sub
        End If

        'Locale
        If Me.ComboBoxTypeRoute.SelectedIndex = 4 Then
            Me.TextBoxDureeVie.Text = 25
            Me.NumericUpDownR.Value = 65
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Runs on any change to the typed count, the calculation box, the calculated total, So or R,
    ''' and rewrites TextBoxECASr and the Z/So caption each time.
    ''' </summary>
    Private Sub Fiabilite(sender As Object, e As EventArgs) Handles TextBoxSaisieEcas.TextChanged, CheckBoxCalculEcas.CheckedChanged, LabelCalculTotal.TextChanged, _
                                                                    NumericUpDownS0.ValueChanged, NumericUpDownR.ValueChanged
        'Prompt Reliability analysis
        Dim EcasMedian, EcasAdjust, EcasReliability As Double
        Dim ZR, So As Double
        Dim ZValues(,) As Double
        Dim i As Integer

        If Me.CheckBoxCalculEcas.Checked = True Then

            ' The unformatted total CalculNecas kept, not the label with its digit grouping; no
            ' total (the underscores) gives 0.
            EcasMedian = If(Me.LabelCalculTotal.Text = "______________", 0, EcasSauvegarde)
        Else
            ' The typed count is in millions; e.g. 2.5 becomes 2,500,000, and empty or non-numeric
            ' text gives 0 through Val.
            EcasMedian = Val(Me.TextBoxSaisieEcas.Text) * 1000000.0
        End If

        ' R is a percentage, e.g. 90 for 90 % reliability.
        ZR = Convert.ToDouble(Me.NumericUpDownR.Value)

        ' Rows 1 to 18 pair a reliability percentage with its Z value; row 0 stays 0 and the
        ' search never reaches it. The rows must stay in ascending R order for the search below to
        ' bracket R.
        ReDim ZValues(18, 1)
        ZValues(1, 0) = 50 : ZValues(1, 1) = 0
        ZValues(2, 0) = 60 : ZValues(2, 1) = -0.253
        ZValues(3, 0) = 70 : ZValues(3, 1) = -0.524
        ZValues(4, 0) = 75 : ZValues(4, 1) = -0.674
        ZValues(5, 0) = 80 : ZValues(5, 1) = -0.841
        ZValues(6, 0) = 85 : ZValues(6, 1) = -1.037
        ZValues(7, 0) = 90 : ZValues(7, 1) = -1.282
        ZValues(8, 0) = 91 : ZValues(8, 1) = -1.34
        ZValues(9, 0) = 92 : ZValues(9, 1) = -1.405
        ZValues(10, 0) = 93 : ZValues(10, 1) = -1.476
        ZValues(11, 0) = 94 : ZValues(11, 1) = -1.555
        ZValues(12, 0) = 95 : ZValues(12, 1) = -1.645
        ZValues(13, 0) = 96 : ZValues(13, 1) = -1.754
        ZValues(14, 0) = 97 : ZValues(14, 1) = -1.881
        ZValues(15, 0) = 98 : ZValues(15, 1) = -2.054
        ZValues(16, 0) = 99 : ZValues(16, 1) = -2.327
        ZValues(17, 0) = 99.9 : ZValues(17, 1) = -3.09
        ZValues(18, 0) = 99.99 : ZValues(18, 1) = -3.75


        ' The search starts at row 1 and stops at the first row whose R is at least the input, or
        ' at row 18 when the input exceeds 99.99.
        i = 1

        'Cycle Through Array to locate the appropriate value.
        Do Until ZValues(i, 0) >= ZR Or i = 18
            i = i + 1
        Loop
        ' Steps back to the row below R, so rows i and i + 1 bracket it.
        If i > 1 Then i = i - 1


        ' Example: R = 92.5 stops at row 10 (93), steps back to row 9 (92) and gives −1.405 +
        ' (−1.476 + 1.405) × 0.5 = −1.4405. An exact R such as 90 lands on the upper row and
        ' returns −1.282. R below 50 extrapolates from rows 1 and 2, so 40 gives +0.253.
        Dim Zqt As Double = 0
        'Interpolate between surrounding fields values to obtain actual value.
        If Not (ZR = 0) Then
            ' With R = 0 this is skipped and Z stays 0, giving a factor of 1.
            Zqt = CDbl(Interpolate((ZValues(i, 0)), (ZValues(i, 1)), (ZValues(i + 1, 0)), (ZValues(i + 1, 1)), (ZR), True))
        End If

        ' So is the standard deviation taken from its up-down control.
        So = Val(Me.NumericUpDownS0.Value)

        EcasAdjust = Math.Log10(EcasMedian)
        ' The factor is 10^(−Z × So). Z is negative above 50 %, so the factor exceeds 1 and raises
        ' the count. At 50 % Z is 0 and the factor is 1, and below 50 % it drops under 1.
        EcasReliability = 10 ^ ((-Zqt) * (So))

        ' A zero median yields 0 whether or not reliability analysis is on.
        If EcasMedian = 0 Then
            EcasReliability = 0
        ElseIf Me.CheckBox1.Checked = True Then
            ' With reliability analysis on, the result is the median times the factor.
            ' Example: median 5,000,000, Z = −1.282 and So = 0.45
            ' give a factor of about 3.78, so the result is about 18,900,000.
            EcasReliability = EcasMedian * System.Math.Abs((EcasReliability))
        Else
            EcasReliability = EcasMedian
        End If

        ' Rounded to a whole count; this is the text the validate click converts to millions.
        TextBoxECASr.Text = CStr(Math.Round(EcasReliability, 0))
        If FHome.ChangeToFrancais.Checked = True Then
            ' Z is shown to three decimals and So to two; Format follows the current culture's
            ' decimal separator.
            Me.LabelECASr.Text = "Écas [Z=" & Format(Math.Round(Zqt, 3), "0.000") & ",So=" & Format(Math.Round(So, 2), "0.00") & "]"
        Else
            Me.LabelECASr.Text = "ESAL [Z=" & Format(Math.Round(Zqt, 3), "0.000") & ",So=" & Format(Math.Round(So, 2), "0.00") & "]"

        End If

    End Sub
    ''' <summary>
    ''' Straight-line interpolation through (dblIndex1, dblValue1) and (dblIndex2, dblValue2); a
    ''' dblFindIndex outside the pair extrapolates along the same line. Equal indices would divide
    ''' by zero, and the table's R values are all distinct.
    ''' </summary>
    Private Function Interpolate(dblIndex1 As Double, dblValue1 As Double, dblIndex2 As Double, dblValue2 As Double, _
                                             dblFindIndex As Double, Optional boolExtrapolate As Boolean = True) As Double
        'Purpose: Interpolates between two data points given

        Return dblValue1 + (dblValue2 - dblValue1) * _
               (dblFindIndex - dblIndex1) / (dblIndex2 - dblIndex1)

    End Function
    ''' <summary>
    ''' Expands or collapses the reliability group and sets R to the road-type default, the same R
    ''' values YearDesign_MTQ uses but without touching service life. Fiabilite is not wired to this
    ''' checkbox; the result refreshes through NumericUpDownR's ValueChanged event when R actually
    ''' changes.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If Me.CheckBox1.Checked = True Then

            ' Height 57 expands the group; the unchecked branch shrinks it back to 20.
            Me.GroupBoxFiabilite.Height = 57

            'Autoroute
            If Me.ComboBoxTypeRoute.SelectedIndex = 0 Then
                If Me.ComboBoxClasseRoute.SelectedIndex = 2 Then
                    Me.NumericUpDownR.Value = 90
                    Exit Sub
                End If
                Me.NumericUpDownR.Value = 95
                Exit Sub
            End If

            'Nationale
            If Me.ComboBoxTypeRoute.SelectedIndex = 1 Then
                If Me.ComboBoxClasseRoute.SelectedIndex = 1 Then
                    Me.NumericUpDownR.Value = 90
                    Exit Sub
                End If
                Me.NumericUpDownR.Value = 95
                Exit Sub
            End If

            'Regionale
            If Me.ComboBoxTypeRoute.SelectedIndex = 2 Then
                Me.NumericUpDownR.Value = 90
                Exit Sub
            End If

            'Colllector
            If Me.ComboBoxTypeRoute.SelectedIndex = 3 Then
                Me.NumericUpDownR.Value = 85
                Exit Sub
            End If

            'Locale
            If Me.ComboBoxTypeRoute.SelectedIndex = 4 Then
                Me.NumericUpDownR.Value = 65
                Exit Sub
            End If
        Else
            Me.GroupBoxFiabilite.Height = 20
            ' R = 50 maps to Z = 0 in Fiabilite's table, so the caption shows Z=0.000 once
            ' reliability analysis is off.
            Me.NumericUpDownR.Value = 50
        End If

    End Sub

End Class
