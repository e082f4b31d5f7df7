' Drives the frost calculation screen. The calculate button validates the structure and climate
' inputs, clears both charts and runs LancerCalculGel. It then sizes the chart axes from the
' plotted points and shows frost penetration and heave, colouring heave against a limit chosen by
' road type. Results go into shared state: StructureGel, Structureisolant for the insulation step,
' the home form's indicator image and the result sheet labels. Thickness edits copy every
' thickness into StructureGel and rebuild the sine function, while Ku/Kf edits recalculate only in
' manual mode. Option Compare Text makes the road type and material string tests ignore case.
Option Compare Text

Imports System.Windows.Forms.DataVisualization.Charting
Imports System.IO

Partial Public Class FGel
    Inherits System.Windows.Forms.Form

    Private Sub BoutonEffectuerCalcul_Click(sender As Object, e As EventArgs) Handles BoutonEffectuerCalcul.Click

        ' The flag is reset before both checks, and the rest of the handler runs only if it is
        ' still 0 after VerifierParamètreStructure and VerifierParamètreClimatique.
        VerificationErreur = 0
        LabelWarningNumeriqueStructure.Visible = False
        VerifierParamètreStructure()
        VerifierParamètreClimatique()

        If VerificationErreur = 0 Then

            ' Every series of both charts is emptied before LancerCalculGel, so points from an
            ' earlier run do not pile up with the new ones.
            ChartGraphique.Series(0).Points.Clear()
            Dim i As Integer
            For i = 1 To ChartGraphique.Series.Count - 1
                ChartGraphique.Series(i).Points.Clear()
            Next

            ChartSoulevement.Series(0).Points.Clear()
            ChartSoulevement.Series(1).Points.Clear()

            LancerCalculGel()

            Dim abs_etendue_axe_y1 As Double
            Dim min_value_y1 As Double

            ' The primary axis range is read after the calculation has filled the chart, so these
            ' are the limits the calculation left in place.
            abs_etendue_axe_y1 = ChartGraphique.ChartAreas(0).AxisY.Maximum
            min_value_y1 = ChartGraphique.ChartAreas(0).AxisY.Minimum
            Dim pas_cloison_axe_y1 As Double = (abs_etendue_axe_y1 - min_value_y1 + 5) / 5

            Dim abs_etendue_axe_y3 As Double
            Dim min_value_y3 As Double


            abs_etendue_axe_y3 = ChartGraphique.ChartAreas(0).AxisY2.Maximum
            min_value_y3 = ChartGraphique.ChartAreas(0).AxisY2.Minimum

            'boucle pour connaitre le max sur l'axe 3
            Dim j As Double
            Dim nombre_data As Double = ChartGraphique.Series(1).Points.Count
            ' Both extremes start at 0, so the maximum found is never below 0 and the minimum is
            ' never above 0, even when every point is positive or negative.
            abs_etendue_axe_y3 = 0
            min_value_y3 = 0
            ' The scan runs from index 1 to Count - 2, so the first and last points of series 1
            ' play no part in the secondary axis range.
            For j = 1 To nombre_data - 2
                If abs_etendue_axe_y3 < ChartGraphique.Series(1).Points(j).YValues(0) Then
                    abs_etendue_axe_y3 = ChartGraphique.Series(1).Points(j).YValues(0)
                End If
                If min_value_y3 > ChartGraphique.Series(1).Points(j).YValues(0) Then
                    min_value_y3 = ChartGraphique.Series(1).Points(j).YValues(0)
                End If
            Next
            'Boucle pour connaitre le max sur l'axe 1 du graphique de l'indice de soulevement
            Dim abs_etendue_axe_y1_S As Double
            Dim min_value_y1_S As Double
            Dim nombre_data_S As Double = ChartSoulevement.Series(0).Points.Count
            abs_etendue_axe_y1_S = 0
            min_value_y1_S = 0
            ' The same scan on the heave chart's first series also leaves out its first and last
            ' points.
            For i = 1 To nombre_data_S - 2
                If abs_etendue_axe_y1_S < ChartSoulevement.Series(0).Points(i).YValues(0) Then
                    abs_etendue_axe_y1_S = ChartSoulevement.Series(0).Points(i).YValues(0)
                End If
                If min_value_y1_S > ChartSoulevement.Series(0).Points(i).YValues(0) Then
                    min_value_y1_S = ChartSoulevement.Series(0).Points(i).YValues(0)
                End If
            Next

            'Si min_value_y3 > -3,....il faut ajuster l'echelle initial de -3
            abs_etendue_axe_y1_S = abs_etendue_axe_y1_S
            'Arrondi au dixiemes supérieur


            abs_etendue_axe_y1_S = Math.Truncate(abs_etendue_axe_y1_S) + 1
            ' The heave chart's primary axis always starts at 0 and ends at the truncated maximum
            ' plus one; for example, a peak of 3.4 gives a maximum of 4.
            ChartSoulevement.ChartAreas(0).AxisY.Minimum = 0
            ChartSoulevement.ChartAreas(0).AxisY.Maximum = FormatNumber(abs_etendue_axe_y1_S, 0)

            ' The minimum is pushed one tenth further down. For example, -1.23 gives
            ' Truncate(-12.3) = -12, then -13, then -1.3. A minimum of 0 gives -0.1.
            min_value_y3 = (((Math.Truncate(min_value_y3 * 10)) - 1) / 10)
            ' The range is picked by the threshold blocks that follow. Each If is independent, so
            ' the last threshold the minimum passes wins, and each Maximum is a quarter of the
            ' size of its Minimum. For example, with -1.3 the test passes down to -1.4 but fails
            ' at -1.2, giving -1.4 to 0.35. A minimum at or below -3 keeps the wider -8 to 2
            ' range. Both charts always get the same secondary range.
            If min_value_y3 > -3 Then
                ChartGraphique.ChartAreas(0).AxisY2.Maximum = 0.75
                ChartGraphique.ChartAreas(0).AxisY2.Minimum = -3
                ChartSoulevement.ChartAreas(0).AxisY2.Maximum = 0.75
                ChartSoulevement.ChartAreas(0).AxisY2.Minimum = -3
            Else
                ChartGraphique.ChartAreas(0).AxisY2.Maximum = 2
                ChartGraphique.ChartAreas(0).AxisY2.Minimum = -8
                ChartSoulevement.ChartAreas(0).AxisY2.Maximum = 2
                ChartSoulevement.ChartAreas(0).AxisY2.Minimum = -8
            End If

            If min_value_y3 > (-2.8) Then
                ChartGraphique.ChartAreas(0).AxisY2.Maximum = 0.7
                ChartGraphique.ChartAreas(0).AxisY2.Minimum = -2.8
                ChartSoulevement.ChartAreas(0).AxisY2.Maximum = 0.7
                ChartSoulevement.ChartAreas(0).AxisY2.Minimum = -2.8
            End If

            If min_value_y3 > (-2.6) Then
                ChartGraphique.ChartAreas(0).AxisY2.Maximum = 0.65
                ChartGraphique.ChartAreas(0).AxisY2.Minimum = -2.6
                ChartSoulevement.ChartAreas(0).AxisY2.Maximum = 0.65
                ChartSoulevement.ChartAreas(0).AxisY2.Minimum = -2.6
            End If

            If min_value_y3 > (-2.4) Then
                ChartGraphique.ChartAreas(0).AxisY2.Maximum = 0.6
                ChartGraphique.ChartAreas(0).AxisY2.Minimum = -2.4
                ChartSoulevement.ChartAreas(0).AxisY2.Maximum = 0.6
                ChartSoulevement.ChartAreas(0).AxisY2.Minimum = -2.4
            End If

            If min_value_y3 > (-2.2) Then
                ChartGraphique.ChartAreas(0).AxisY2.Maximum = 0.55
                ChartGraphique.ChartAreas(0).AxisY2.Minimum = -2.2
                ChartSoulevement.ChartAreas(0).AxisY2.Maximum = 0.55
                ChartSoulevement.ChartAreas(0).AxisY2.Minimum = -2.2
            End If
            If min_value_y3 > (-2) Then
                ChartGraphique.ChartAreas(0).AxisY2.Maximum = 0.5
                ChartGraphique.ChartAreas(0).AxisY2.Minimum = -2
                ChartSoulevement.ChartAreas(0).AxisY2.Maximum = 0.5
                ChartSoulevement.ChartAreas(0).AxisY2.Minimum = -2
            End If

            If min_value_y3 > (-1.8) Then
                ChartGraphique.ChartAreas(0).AxisY2.Maximum = 0.45
                ChartGraphique.ChartAreas(0).AxisY2.Minimum = -1.8
                ChartSoulevement.ChartAreas(0).AxisY2.Maximum = 0.45
                ChartSoulevement.ChartAreas(0).AxisY2.Minimum = -1.8
            End If

            If min_value_y3 > (-1.6) Then
                ChartGraphique.ChartAreas(0).AxisY2.Maximum = 0.4
                ChartGraphique.ChartAreas(0).AxisY2.Minimum = -1.6
                ChartSoulevement.ChartAreas(0).AxisY2.Maximum = 0.4
                ChartSoulevement.ChartAreas(0).AxisY2.Minimum = -1.6
            End If

            If min_value_y3 > (-1.4) Then
                ChartGraphique.ChartAreas(0).AxisY2.Maximum = 0.35
                ChartGraphique.ChartAreas(0).AxisY2.Minimum = -1.4
                ChartSoulevement.ChartAreas(0).AxisY2.Maximum = 0.35
                ChartSoulevement.ChartAreas(0).AxisY2.Minimum = -1.4
            End If

            If min_value_y3 > (-1.2) Then
                ChartGraphique.ChartAreas(0).AxisY2.Maximum = 0.3
                ChartGraphique.ChartAreas(0).AxisY2.Minimum = -1.2
                ChartSoulevement.ChartAreas(0).AxisY2.Maximum = 0.3
                ChartSoulevement.ChartAreas(0).AxisY2.Minimum = -1.2
            End If
            If min_value_y3 > (-1) Then
                ChartGraphique.ChartAreas(0).AxisY2.Maximum = 0.25
                ChartGraphique.ChartAreas(0).AxisY2.Minimum = -1
                ChartSoulevement.ChartAreas(0).AxisY2.Maximum = 0.25
                ChartSoulevement.ChartAreas(0).AxisY2.Minimum = -1
            End If

            If min_value_y3 > (-0.8) Then
                ChartGraphique.ChartAreas(0).AxisY2.Maximum = 0.2
                ChartGraphique.ChartAreas(0).AxisY2.Minimum = -0.8
                ChartSoulevement.ChartAreas(0).AxisY2.Maximum = 0.2
                ChartSoulevement.ChartAreas(0).AxisY2.Minimum = -0.8
            End If

            ' With a minimum of -0.1, which is the value reached whenever no point is negative,
            ' this last block applies and the axis runs from -0.4 to 0.1.
            If min_value_y3 > (-0.4) Then
                ChartGraphique.ChartAreas(0).AxisY2.Maximum = 0.1
                ChartGraphique.ChartAreas(0).AxisY2.Minimum = -0.4
                ChartSoulevement.ChartAreas(0).AxisY2.Maximum = 0.1
                ChartSoulevement.ChartAreas(0).AxisY2.Minimum = -0.4
            End If

            LabelResultatPenetration.Visible = True
            LabelResultatPenetration.Text = Math.Round(StructureGel.ResultatProfondeur, 3)


            LabelResultatSoulevement.Visible = True
            ' This label shows the heave multiplied by 100, but the limits below are compared with
            ' the unscaled ResultatSoulevement.
            LabelResultatSoulevement.Text = Math.Round(StructureGel.ResultatSoulevement * 100, 2)
            ' When no allowable heave is available, no limit check is done and the result is shown
            ' in black.
            If LabelResultatSoulevementAdmissible.Text = "Non disponible" Then
                LabelResultatSoulevement.ForeColor = Color.Black
            Else
                'On vérifie que la calcul de soulevement respecte la norme ou non
                Dim critereSoulevement As Double
                Dim TypeRoute As String
                ' Both the French and English road type labels are accepted. If the type matches
                ' none of them, critereSoulevement stays 0, and any positive heave shows red.
                ' Example: a heave of 0.052 on "Nationale" is under 0.055, so it shows green and
                ' the label reads 5.2.
                TypeRoute = StructureObjectifConception.TypeRoute
                If TypeRoute = "Autoroute" Or TypeRoute = "Highway" Then
                    critereSoulevement = 0.05
                End If
                If TypeRoute = "Nationale" Or TypeRoute = "National" Then
                    critereSoulevement = 0.055
                End If
                If TypeRoute = "Régionale" Or TypeRoute = "Regional" Then
                    critereSoulevement = 0.06
                End If
                If TypeRoute = "Collectrice" Or TypeRoute = "Collector" Then
                    critereSoulevement = 0.06
                End If
                If TypeRoute = "Locale" Or TypeRoute = "Local" Then
                    critereSoulevement = 0.07
                End If
                If StructureGel.ResultatSoulevement > critereSoulevement Then
                    LabelResultatSoulevement.ForeColor = Color.Red
                Else
                    LabelResultatSoulevement.ForeColor = Color.Green
                End If

            End If

            ' Either insulation method flag leads to the same save. When both flags are set,
            ' EnregistrerStructurePourIsolantThermique runs twice.
            If Structureisolant.PresenceIsolantMethode1 = True Then
                EnregistrerStructurePourIsolantThermique()
            End If
            If Structureisolant.PresenceIsolantMethode2 = True Then
                EnregistrerStructurePourIsolantThermique()
            End If

            ' After a successful run the home form's frost indicator turns yellow, calculoGel is
            ' reset to 0 and StructureGel is marked valid. The result sheet gets penetration and
            ' heave in metres, rounded to 3 decimals.
            FHome.PictureBoxFeuxGel.Image = My.Resources.FeuJaune
            ModuleZalreno.calculoGel = 0
            StructureGel.Valide = 1
            FFeuilleResultat.LabelResultatPenetration.Text = (Math.Round(StructureGel.ResultatProfondeur, 3) & " (en m)")
            FFeuilleResultat.LabelResultatSoulevement.Text = (Math.Round(StructureGel.ResultatSoulevement, 3) & " (en m)")

        End If



    End Sub

    ''' <summary>
    ''' Marks the insulation data as not valid, then copies each granular layer's values into
    ''' Structureisolant. The arrays are filled by position (1 to NbCoucheGranulaire). The controls
    ''' are found by the layer number held in NumeroCoucheGranulaire for that position. Each such
    ''' number needs a matching named control in both group boxes; otherwise the lookup gives
    ''' Nothing and reading Value fails.
    ''' </summary>
    Private Sub EnregistrerStructurePourIsolantThermique()
        Structureisolant.valide = False
        Dim epaisseurConductiviteStructure As Double
        Dim teneurEnEau As Double
        Dim indexCouche As Integer
        Dim NumeroCouche As Integer
        For indexCouche = 1 To Structureisolant.NbCoucheGranulaire

            NumeroCouche = Structureisolant.NumeroCoucheGranulaire(indexCouche)
            ' The NumericUpDownTeneurEau value goes through this local into TeneurEnEau, and the
            ' NumericUpDownKs value goes through teneurEnEau into ConductiviteThermique.
            epaisseurConductiviteStructure = Convert.ToDouble(CType(CType(Me.Controls("GroupBoxParametreGeotechnique"), GroupBox).Controls("NumericUpDownTeneurEau" & NumeroCouche), NumericUpDownNoArrow).Value)
            teneurEnEau = Convert.ToDouble(CType(CType(Me.Controls("GroupBoxParametreThermique"), GroupBox).Controls("NumericUpDownKs" & NumeroCouche), NumericUpDownNoArrow).Value)

            Structureisolant.ConductiviteThermique(indexCouche) = teneurEnEau
            Structureisolant.TeneurEnEau(indexCouche) = epaisseurConductiviteStructure
        Next
        ' The Tma value is saved along with the layer data so the insulation step has the same
        ' climate input.
        Structureisolant.Tma = Convert.ToDouble(NumericUpDownTma.Value)

    End Sub

    ''' <summary>
    ''' Each Ku/Kf handler, for layers 1 to 10, recalculates only while that layer's manual checkbox
    ''' is checked. Changes made while the box is cleared are just kept in the control.
    ''' </summary>
    Private Sub NumericUpDownKu1_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownKu1.ValueChanged
        If CheckBoxManuel1.Checked Then
            ActualiserlesCalculs()
        End If
    End Sub

    Private Sub NumericUpDownKf1_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownKf1.ValueChanged
        If CheckBoxManuel1.Checked Then
            ActualiserlesCalculs()
        End If
    End Sub

    Private Sub NumericUpDownKu2_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownKu2.ValueChanged
        If CheckBoxManuel2.Checked Then
            ActualiserlesCalculs()
        End If
    End Sub

    Private Sub NumericUpDownKf2_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownKf2.ValueChanged
        If CheckBoxManuel2.Checked Then
            ActualiserlesCalculs()
        End If
    End Sub

    Private Sub NumericUpDownKu3_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownKu3.ValueChanged
        If CheckBoxManuel3.Checked Then
            ActualiserlesCalculs()
        End If
    End Sub

    Private Sub NumericUpDownKf3_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownKf3.ValueChanged
        If CheckBoxManuel3.Checked Then
            ActualiserlesCalculs()
        End If
    End Sub

    Private Sub NumericUpDownKu4_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownKu4.ValueChanged
        If CheckBoxManuel4.Checked Then
            ActualiserlesCalculs()
        End If
    End Sub

    Private Sub NumericUpDownKf4_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownKf4.ValueChanged
        If CheckBoxManuel4.Checked Then
            ActualiserlesCalculs()
        End If
    End Sub

    Private Sub NumericUpDownKu5_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownKu5.ValueChanged
        If CheckBoxManuel5.Checked Then
            ActualiserlesCalculs()
        End If
    End Sub

    Private Sub NumericUpDownKf5_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownKf5.ValueChanged
        If CheckBoxManuel5.Checked Then
            ActualiserlesCalculs()
        End If
    End Sub

    Private Sub NumericUpDownKu6_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownKu6.ValueChanged
        If CheckBoxManuel6.Checked Then
            ActualiserlesCalculs()
        End If
    End Sub

    Private Sub NumericUpDownKf6_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownKf6.ValueChanged
        If CheckBoxManuel6.Checked Then
            ActualiserlesCalculs()
        End If
    End Sub

    Private Sub NumericUpDownKu7_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownKu7.ValueChanged
        If CheckBoxManuel7.Checked Then
            ActualiserlesCalculs()
        End If
    End Sub

    Private Sub NumericUpDownKf7_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownKf7.ValueChanged
        If CheckBoxManuel7.Checked Then
            ActualiserlesCalculs()
        End If
    End Sub

    Private Sub NumericUpDownKu8_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownKu8.ValueChanged
        If CheckBoxManuel8.Checked Then
            ActualiserlesCalculs()
        End If
    End Sub

    Private Sub NumericUpDownKf8_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownKf8.ValueChanged
        If CheckBoxManuel8.Checked Then
            ActualiserlesCalculs()
        End If
    End Sub

    Private Sub NumericUpDownKu9_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownKu9.ValueChanged
        If CheckBoxManuel9.Checked Then
            ActualiserlesCalculs()
        End If
    End Sub

    Private Sub NumericUpDownKf9_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownKf9.ValueChanged
        If CheckBoxManuel9.Checked Then
            ActualiserlesCalculs()
        End If
    End Sub

    Private Sub NumericUpDownKu10_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownKu10.ValueChanged
        If CheckBoxManuel10.Checked Then
            ActualiserlesCalculs()
        End If
    End Sub

    Private Sub NumericUpDownKf10_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownKf10.ValueChanged
        If CheckBoxManuel10.Checked Then
            ActualiserlesCalculs()
        End If
    End Sub

    ''' <summary>
    ''' Rereads every thickness from 1 to NCouche on each change, not just the one that changed, and
    ''' then rebuilds the sine function from the updated StructureGel. The GroupBoxStructure group
    ''' must hold a TextBoxEpaisseurN control, cast as NumericUpDown, for each layer up to NCouche.
    ''' </summary>
    Sub Act_espesorGel()
        'Dans le cas d'un ajout d'une couche granulaire par l'utilisateur
        'Cette couche doit apparaître dans les structures Gel et structure Zalreno

        Dim GroupBoxAjoutCouche As GroupBox = Me.Controls("GroupBoxStructure")
        Dim numericupdowncouche As NumericUpDown
        Dim index As Integer
        For index = 1 To StructureGel.NCouche
            numericupdowncouche = CType(GroupBoxAjoutCouche.Controls("TextBoxEpaisseur" & index), NumericUpDown)
            StructureGel.EpaisseurCouche(index) = Convert.ToDouble(numericupdowncouche.Value)
        Next
        CreerFonctionSinus()

    End Sub

    Sub Act_espesorStructure()
        'Dans le cas d'un ajout d'une couche granulaire par l'utilisateur
        'Cette couche doit apparaître dans les structures Gel et structure Zalreno

        Dim GroupBoxStructureEpaisseur As GroupBox = FStructure.Controls("GroupBoxMateriau")

        ' Syncing back to the structure form happens only when the layer at Ncapas - 1 has a
        ' nonzero thickness.
        If StructureGel.EpaisseurCouche(Ncapas - 1) <> 0 Then
            Dim numericUpDownCouche As NumericUpDown
            Dim nbCouche As Integer = 0
            Dim nbNumericUpDowncouche As Integer = 0
            ' Layer numbers in StructureGel are mapped to the structure form's control numbers by
            ' skipping the control at the drainage layer's position. Example with DrainingLayer0 =
            ' 2: layer 1 maps to control 1, layer 2 to control 3, and layer 3 to control 4.
            For nbCouche = 1 To StructureGel.NCouche
                nbNumericUpDowncouche = nbNumericUpDowncouche + 1
                If nbCouche = DrainingLayer0 Then
                    nbNumericUpDowncouche = nbNumericUpDowncouche + 1 'Si c'est au tour de la couche drainant, on passe au numéro de couche suivante
                End If
                numericUpDownCouche = CType(GroupBoxStructureEpaisseur.Controls("NumericUpDownEpaisseur" & nbNumericUpDowncouche), NumericUpDown)
                ' Insulating layers and asphalt layers, matched by French or English names, are
                ' raised to at least 25. The user is told in the language selected on the home
                ' form, once for each layer adjusted.
                If (StructureGel.MateriauCouche(nbCouche) = "Couche Isolante" Or StructureGel.MateriauCouche(nbCouche) = "Insulating Layer") And StructureGel.EpaisseurCouche(nbCouche) < 25 Then
                    StructureGel.EpaisseurCouche(nbCouche) = 25
                    If FHome.ChangeToFrancais.Checked Then
                        MsgBox("L'épaisseur minimale de la couche isolante est de 25 mm:" & vbNewLine & "L'épaisseur a été ajustée au minimum")
                    Else
                        MsgBox("The minimum thickness of the insulating layer is 25mm:" & vbNewLine & "The thickness has been adjusted to the minimum")
                    End If
                ElseIf (StructureGel.MateriauCouche(nbCouche) = "Enrobé bitumineux" Or StructureGel.MateriauCouche(nbCouche) = "Asphalt mixture") And StructureGel.EpaisseurCouche(nbCouche) < 25 Then
                    StructureGel.EpaisseurCouche(nbCouche) = 25
                    If FHome.ChangeToFrancais.Checked Then
                        MsgBox("L'épaisseur minimale de la couche d'enrobée bitumineux est de 25 mm:" & vbNewLine & "L'épaisseur a été ajustée au minimum")
                    Else
                        MsgBox("The minimum thickness of the asphalt concrete layer is 25mm:" & vbNewLine & "The thickness has been adjusted to the minimum")
                    End If
                End If

                ' CInt rounds half to even, so 24.5 would show as 24. The value must lie within
                ' the control's Minimum and Maximum, or setting it throws.
                numericUpDownCouche.Value = CInt(StructureGel.EpaisseurCouche(nbCouche)) 'Réaffiche les valeurs des épaisseurs dans le tableau
            Next
        End If


    End Sub

    ''' <summary>
    ''' All ten thickness handlers go through Act_espesorGel, so any single edit resyncs every layer
    ''' and rebuilds the sine function.
    ''' </summary>
    Private Sub TextBoxEpaisseur1_ValueChanged(sender As Object, e As EventArgs) Handles TextBoxEpaisseur1.ValueChanged
        Act_espesorGel()
    End Sub

    Private Sub TextBoxEpaisseur2_ValueChanged(sender As Object, e As EventArgs) Handles TextBoxEpaisseur2.ValueChanged
        Act_espesorGel()
    End Sub

    Private Sub TextBoxEpaisseur3_ValueChanged(sender As Object, e As EventArgs) Handles TextBoxEpaisseur3.ValueChanged
        Act_espesorGel()
    End Sub

    Private Sub TextBoxEpaisseur4_ValueChanged(sender As Object, e As EventArgs) Handles TextBoxEpaisseur4.ValueChanged
        Act_espesorGel()
    End Sub

    Private Sub TextBoxEpaisseur5_ValueChanged(sender As Object, e As EventArgs) Handles TextBoxEpaisseur5.ValueChanged
        Act_espesorGel()
    End Sub

    Private Sub TextBoxEpaisseur6_ValueChanged(sender As Object, e As EventArgs) Handles TextBoxEpaisseur6.ValueChanged
        Act_espesorGel()
    End Sub

    Private Sub TextBoxEpaisseur7_ValueChanged(sender As Object, e As EventArgs) Handles TextBoxEpaisseur7.ValueChanged
        Act_espesorGel()
    End Sub

    Private Sub TextBoxEpaisseur8_ValueChanged(sender As Object, e As EventArgs) Handles TextBoxEpaisseur8.ValueChanged
        Act_espesorGel()
    End Sub

    Private Sub TextBoxEpaisseur9_ValueChanged(sender As Object, e As EventArgs) Handles TextBoxEpaisseur9.ValueChanged
        Act_espesorGel()
    End Sub

    Private Sub TextBoxEpaisseur10_ValueChanged(sender As Object, e As EventArgs) Handles TextBoxEpaisseur10.ValueChanged
        Act_espesorGel()
    End Sub

    Private Sub GuideUtilisateurToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GuideUtilisateurToolStripMenuItem.Click
        'Sélection de la langue pour le guide utilisateur
        Dim helpfile As String
        ' The help file is picked by the language box on the home form and is looked for next to
        ' the application's executable.
        If FHome.ChangeToFrancais.Checked = True Then
            helpfile = Path.Combine(Application.StartupPath, "zalbetor_ME_FR.chm")
        Else
            helpfile = Path.Combine(Application.StartupPath, "zalbetor_ME_EN.chm")
        End If

        ' Opens the help at the frost criterion topic page instead of the table of contents.
        Help.ShowHelp(Me.ParentForm, helpfile, HelpNavigator.Topic, "MODULE7Criteredegel.htm")
    End Sub
End Class
