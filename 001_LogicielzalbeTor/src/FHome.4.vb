' Fills the result form FFeuilleResultat after a calculation from results held outside this
' method: seasonal temperatures, the damage percentages Nd_season and Nf_season, frost heave, the
' IRI inputs and projection, and the strain profiles. It also reads the layer controls on
' FStructure. chart_results clears each series or grid it writes before refilling it, so it can
' run again after a new calculation without points piling up. The ChangeToFrancais checkbox picks
' one of two parallel blocks for the temperature, structure, performance and seasonal charts. The
' IRI table, IRI chart and strain charts are then built once, with only their captions switched by
' language. With Option Compare Text, every string equality test below, such as the material and
' season names, ignores case.
Option Compare Text
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class FHome
    Inherits System.Windows.Forms.Form
#Region "Chart"

    ''' <summary>
    ''' Needs the arrays it reads to be filled: Nd_season and Nf_season at indices 0 to 5, ex_Nf and
    ''' ez_Nd at points 1 to 10 for seasons 1 to 5, and IRI_acum at rows 0 to 10. FStructure must
    ''' hold one numbered tab per layer. Besides the result form, it writes ex_critico and
    ''' ez_critico.
    ''' </summary>
    Public Sub chart_results()
        'Personalice el eje
        FFeuilleResultat.Chart_Perf.ChartAreas("ChartArea1").AxisY.Maximum = 120
        FFeuilleResultat.Chart_Perf.ChartAreas("ChartArea1").AxisY.Minimum = 0

        Dim div As Integer
        ' sader and norn are reused. First they hold the admissible frost heave and its
        ' percentage, later the major and minor IRI limits of the road type.
        Dim sader, norn As Double
        Dim phrase, seasons, NameSerie As String
        Dim thickness As Double

        ' Each language has its own full copy of the first four charts. The two branches differ
        ' only in captions and labels, so any change to the chart logic has to be made in both.
        If ChangeToFrancais.Checked = True Then 'idioma Francais
            'Modification Francais
            '1) Graphique Temperature
            FFeuilleResultat.ChartTemp.Series("SerieAire").Points.Clear()
            FFeuilleResultat.ChartTemp.Series("SerieAsfalto").Points.Clear()
            FFeuilleResultat.ChartTemp.ChartAreas(0).AxisY.Title = "Température (C°)"
            FFeuilleResultat.ChartTemp.Series("SerieAire").LegendText = "l'air"
            FFeuilleResultat.ChartTemp.Series("SerieAsfalto").LegendText = "Asphalte"

            ' t starts at 1. Each label comes from the season's stored name, so a season left
            ' out of the climate does not shift the names of those after it.
            For t = 1 To StructureTemperature.NSaison
                ' Any name not matched below falls back to the autumn label.
                seasons = "Automne"
                If StructureTemperature.NomSaison(t) = "Hiver" Then seasons = "Hiver"
                If StructureTemperature.NomSaison(t) = "Début Printemps" Then seasons = "Début printemps"
                If StructureTemperature.NomSaison(t) = "Fin Printemps" Then seasons = "Fin printemps"
                If StructureTemperature.NomSaison(t) = "Été" Then seasons = "Été"
                ' Each season adds one point to both series under the same category label, so the
                ' air and asphalt temperatures line up per season.
                FFeuilleResultat.ChartTemp.Series("SerieAire").Points.AddXY(seasons, StructureTemperature.TemperatureAir(t))
                FFeuilleResultat.ChartTemp.Series("SerieAsfalto").Points.AddXY(seasons, StructureTemperature.Temperature(t))
            Next
            '2) Graphique IRI
            '---------
            '3) Graphique Structure
            Dim b As Integer = 0 'Indica N° de coche
            'je met un nombre H,S, B, couleur distinct pour chaque couche
            ' Enrobé
            Dim enrobeR As Integer = 57 : Dim enrobeV As Integer = 61 : Dim enrobeB As Integer = 66
            ' Granular
            Dim granularR As Integer = 192 : Dim granularV As Integer = 128 : Dim granularB As Integer = 65
            ' Soil
            Dim soilR As Integer = 255 : Dim soilV As Integer = 128 : Dim soilB As Integer = 0

            ' Whole series are removed rather than their points, because one series is created per
            ' layer and the number of layers can change between runs.
            FFeuilleResultat.ChartStructure.Series.Clear()
            FFeuilleResultat.ChartStructure.ChartAreas(0).AxisY.Title = "Profondeur (mm)"
            ' The structure chart has a single column, so its X axis line, labels, grid and ticks
            ' are hidden and only the depth axis stays readable.
            FFeuilleResultat.ChartStructure.ChartAreas(0).AxisX.LineWidth = 0 'enlever axe horizontal
            FFeuilleResultat.ChartStructure.ChartAreas(0).AxisX.LabelStyle.Enabled = False ' enlever axe vertical
            FFeuilleResultat.ChartStructure.ChartAreas(0).AxisX.MajorGrid.Enabled = False 'enlever les lignes horizontales
            FFeuilleResultat.ChartStructure.ChartAreas(0).AxisX.MinorGrid.Enabled = False 'enlever les lignes horizontales
            FFeuilleResultat.ChartStructure.ChartAreas(0).AxisX.MajorTickMark.Enabled = False 'enlever les lignes verticales
            FFeuilleResultat.ChartStructure.ChartAreas(0).AxisX.MinorTickMark.Enabled = False 'enlever les lignes verticales

            ' NuevaCapa is scanned from index 1, and an entry equal to 1 marks an active layer. b
            ' is the tab number used to find that layer's controls on FStructure.
            For j = 1 To NuevaCapa.Length - 1
                ' At the DrainingLayer position, b advances before the active check, so that
                ' position takes a tab number whether it is active or not. For example, with
                ' layers 1 to 3 active and DrainingLayer = 2, b takes 1, then 3, then 4.
                If j = DrainingLayer Then b += 1
                If NuevaCapa(j) = 1 Then

                    b += 1
                    ' The stored material name picks the branch below. Both the French and the
                    ' English spelling are tested, so a structure entered in either language draws
                    ' the same way.
                    phrase = StructureChaussee.MateriauCouche(j)
                    NameSerie = phrase

                    ' With Option Strict Off, the Control found by name is converted to TabPage
                    ' implicitly. The tab and the property controls inside it use the same b,
                    ' which keeps them paired.
                    Dim TbpCouche As TabPage = FStructure.TabCouche.Controls("Tab" & b)
                    'selecciono el tipo de material
                    If phrase = "Enrobé bitumineux" Or phrase = "Asphalt mixture" Then
                        ' Thickness comes from the NumericUpDownEpaisseur control with the same
                        ' number b inside the GroupBoxMateriau group, not from the layer's tab.
                        thickness = CType(CType(FStructure.Controls("GroupBoxMateriau"), GroupBox).Controls("NumericUpDownEpaisseur" & b), NumericUpDown).Value
                        Dim GroupProp As GroupBox = TbpCouche.Controls("GroupBoxPropriétéTab" & b)
                        Dim CbPo_Enrobe As ComboBox = GroupProp.Controls("ComboBoxEnrobéTab" & b)
                        Dim CbPo_Bitume As ComboBox = GroupProp.Controls("ComboBoxBitumeTab" & b)
                        ' The layer number b goes into every series name, so two layers with the
                        ' same mix still get distinct names; each series is looked up by this name
                        ' just after it is added.
                        NameSerie = "Couche N° " & b & ": " & CbPo_Enrobe.Text & "(" & CbPo_Bitume.Text & ")"
                    ElseIf phrase = "Matériaux granulaire" Or phrase = "Granular material" Then
                        thickness = CType(CType(FStructure.Controls("GroupBoxMateriau"), GroupBox).Controls("NumericUpDownEpaisseur" & b), NumericUpDown).Value
                        Dim CbPo_Granulaire As ComboBox = CType(TbpCouche.Controls("GroupBoxPropriétéGranulaireTab" & b), GroupBox).Controls("ComboBoxGranulaireTab" & b)
                        NameSerie = "Couche N° " & b & ": " & CbPo_Granulaire.Text
                    ElseIf phrase = "Sol" Or phrase = "Soil" Then
                        Dim CbPo_Sol As ComboBox = CType(TbpCouche.Controls("GroupBoxPropriétéSolTab" & b), GroupBox).Controls("ComboBoxSolTab" & b)
                        NameSerie = "Couche N° " & b & ": " & CbPo_Sol.Text
                        thickness = 200 'for sol layer, there is not a thickness value. By default, I put 200mm
                    ElseIf phrase = "Couche isolante" Or phrase = "Insulating Layer" Then
                        thickness = CType(CType(FStructure.Controls("GroupBoxMateriau"), GroupBox).Controls("NumericUpDownEpaisseur" & b), NumericUpDown).Value
                        NameSerie = "Couche N° " & b & ": Couche isolante"
                    ElseIf phrase = "Couche drainante" Or phrase = "Draining layer" Then
                        NameSerie = "Couche N° " & b & ": Couche drainante"
                        thickness = 1 ' put the name with a short thickness to verify in the graphique
                    End If
                    'Creo Series
                    FFeuilleResultat.ChartStructure.Series.Add(NameSerie)
                    ' Each layer is its own series holding a single point. StackedColumn piles
                    ' these points into one column in the order the series were added, each
                    ' segment as tall as its thickness.
                    FFeuilleResultat.ChartStructure.Series(NameSerie).ChartType = DataVisualization.Charting.SeriesChartType.StackedColumn
                    ' If the material matches no branch, NameSerie stays the raw material name and
                    ' thickness keeps the value set for the previous layer.
                    FFeuilleResultat.ChartStructure.Series(NameSerie).Points.AddY(thickness)

                    ' Each material family steps its own colour from a base, so neighbouring
                    ' layers of one family can be told apart. A channel stops changing once adding
                    ' 15 would pass 255. Asphalt adds only 10 per step: 57,61,66 becomes 67,71,76
                    ' for the first asphalt layer and 77,81,86 for the second.
                    Dim v_cambio As Integer = 15
                    If phrase = "Enrobé bitumineux" Or phrase = "Asphalt mixture" Then  'Materiau enrobé bitumineux
                        If enrobeR + v_cambio <= 255 Then enrobeR += (v_cambio - 5)
                        If enrobeV + v_cambio <= 255 Then enrobeV += (v_cambio - 5)
                        If enrobeB + v_cambio <= 255 Then enrobeB += (v_cambio - 5)
                        FFeuilleResultat.ChartStructure.Series(NameSerie).Color = System.Drawing.Color.FromArgb(enrobeR, enrobeV, enrobeB)

                    ElseIf phrase = "Matériaux granulaire" Or phrase = "Granular material" Then  'Materiau granulaire
                        ' Granular starts at 192,128,65 and adds 15 per layer. Red goes 207, 222,
                        ' 237, 252, then stays at 252 because 252 + 15 = 267 exceeds 255.
                        If granularR + v_cambio <= 255 Then granularR += v_cambio
                        If granularV + v_cambio <= 255 Then granularV += v_cambio
                        If granularB + v_cambio <= 255 Then granularB += v_cambio
                        FFeuilleResultat.ChartStructure.Series(NameSerie).Color = System.Drawing.Color.FromArgb(granularR, granularV, granularB)

                    ElseIf phrase = "Sol" Or phrase = "Soil" Then
                        ' Red already sits at 255, so only green and blue change, and the first
                        ' soil layer is 255,143,15. Insulating and draining layers get no colour
                        ' here and keep the chart's default.
                        If soilR + v_cambio <= 255 Then soilR += v_cambio
                        If soilV + v_cambio <= 255 Then soilV += v_cambio
                        If soilB + v_cambio <= 255 Then soilB += v_cambio
                        FFeuilleResultat.ChartStructure.Series(NameSerie).Color = System.Drawing.Color.FromArgb(soilR, soilV, soilB)
                    End If
                End If
            Next

            '4) Graphique Performance
            ' limpiao
            FFeuilleResultat.Chart_Perf.Series("Objectif").Points.Clear()
            ' Each performance category gets a target point of 100 and a result point, giving
            ' paired bars. The rounded percentage is also written into the category label.
            FFeuilleResultat.Chart_Perf.Series("Résultats").Points.Clear()
            ' Creao coordenada
            FFeuilleResultat.Chart_Perf.Series("Objectif").Points.AddXY("Orniérage (" & Math.Round(Nd_season(0), 1) & " %)", 100)   'graphique objectif
            ' Index 0 of Nd_season feeds this chart, while indices 1 to 5 feed the seasonal chart
            ' below.
            FFeuilleResultat.Chart_Perf.Series("Résultats").Points.AddXY("Orniérage (" & Math.Round(Nd_season(0), 1) & " %)", Nd_season(0)) 'graphique resultado
            ' On an unpaved road the fatigue category is still drawn, labelled N/A with a result
            ' of 0, so the chart keeps the same categories in both cases.
            If Unpaved = False Then 'pas route non revetu
                FFeuilleResultat.Chart_Perf.Series("Objectif").Points.AddXY("Fatigue (" & Math.Round(Nf_season(0), 1) & " %)", 100)
                FFeuilleResultat.Chart_Perf.Series("Résultats").Points.AddXY("Fatigue (" & Math.Round(Nf_season(0), 1) & " %)", Nf_season(0))
            Else
                FFeuilleResultat.Chart_Perf.Series("Objectif").Points.AddXY("Fatigue (N/A)", 100)
                FFeuilleResultat.Chart_Perf.Series("Résultats").Points.AddXY("Fatigue (N/A)", 0)
            End If

            ' Val reads the leading number in the label text, returns 0 when there is none and
            ' accepts only a period as decimal separator. norn is the admissible heave as a
            ' percentage of the computed heave: admissible 50 and computed 40 give 125 %.
            sader = Val(FFeuilleResultat.LabelResultatSoulevementAdmissible.Text)
            norn = (sader / Val(StructureGel.ResultatSoulevement)) * 100

            FFeuilleResultat.Chart_Perf.Series("Objectif").Points.AddXY("Soulèvement au gel (" & Math.Round(norn, 1) & " %)", 100)
            ' When the computed heave is 0, the result bar is left out while the target bar is
            ' still added.
            If StructureGel.ResultatSoulevement <> 0 Then
                FFeuilleResultat.Chart_Perf.Series("Résultats").Points.AddXY("Soulèvement au gel (" & Math.Round(norn, 1) & " %)", norn)
            End If
            FFeuilleResultat.Chart_Perf.ChartAreas("ChartArea1").AxisY.Title = "Vie utile prévue (%)"

            '5) Graphique Rendement
            FFeuilleResultat.Chart_session.Series("Orniérage").Points.Clear()
            FFeuilleResultat.Chart_session.Series("Fatigue").Points.Clear()

            ' Here the seasons follow the fixed index order 1 to 5, while the temperature chart
            ' follows the stored season names.
            FFeuilleResultat.Chart_session.Series("Orniérage").Points.AddXY("Automne", Nd_season(1))
            FFeuilleResultat.Chart_session.Series("Orniérage").Points.AddXY("Hiver", Nd_season(2))
            FFeuilleResultat.Chart_session.Series("Orniérage").Points.AddXY("Début printemps", Nd_season(3))
            FFeuilleResultat.Chart_session.Series("Orniérage").Points.AddXY("Fin printemps", Nd_season(4))
            FFeuilleResultat.Chart_session.Series("Orniérage").Points.AddXY("Été", Nd_season(5))
            ' Unpaved roads get zero fatigue points for all five seasons, so the fatigue series
            ' keeps the same categories as the rutting series.
            If Unpaved = False Then 'pas route non revetu
                FFeuilleResultat.Chart_session.Series("Fatigue").Points.AddXY("Automne", Nf_season(1))
                FFeuilleResultat.Chart_session.Series("Fatigue").Points.AddXY("Hiver", Nf_season(2))
                FFeuilleResultat.Chart_session.Series("Fatigue").Points.AddXY("Début printemps", Nf_season(3))
                FFeuilleResultat.Chart_session.Series("Fatigue").Points.AddXY("Fin printemps", Nf_season(4))
                FFeuilleResultat.Chart_session.Series("Fatigue").Points.AddXY("Été", Nf_season(5))
            Else
                FFeuilleResultat.Chart_session.Series("Fatigue").Points.AddXY("Automne", 0)
                FFeuilleResultat.Chart_session.Series("Fatigue").Points.AddXY("Hiver", 0)
                FFeuilleResultat.Chart_session.Series("Fatigue").Points.AddXY("Début printemps", 0)
                FFeuilleResultat.Chart_session.Series("Fatigue").Points.AddXY("Fin printemps", 0)
                FFeuilleResultat.Chart_session.Series("Fatigue").Points.AddXY("Été", 0)
            End If
            FFeuilleResultat.Chart_session.ChartAreas("ChartArea1").AxisY.Title = "Vie consommée (%)"
        Else
            'Modification Anglais
            '1) Graphique Temperature
            FFeuilleResultat.ChartTemp.Series("SerieAire").Points.Clear()
            FFeuilleResultat.ChartTemp.Series("SerieAsfalto").Points.Clear()
            FFeuilleResultat.ChartTemp.ChartAreas(0).AxisY.Title = "Temperature (C°)"
            FFeuilleResultat.ChartTemp.Series("SerieAire").LegendText = "Air"
            FFeuilleResultat.ChartTemp.Series("SerieAsfalto").LegendText = "Asphalt"

            ' Same mapping as in the French branch, with English labels; unmatched names again
            ' fall back to the autumn label.
            For t = 1 To StructureTemperature.NSaison
                seasons = "Fall"
                If StructureTemperature.NomSaison(t) = "Hiver" Then seasons = "Winter"
                If StructureTemperature.NomSaison(t) = "Début Printemps" Then seasons = "Early spring"
                If StructureTemperature.NomSaison(t) = "Fin Printemps" Then seasons = "Late spring"
                If StructureTemperature.NomSaison(t) = "Été" Then seasons = "Summer"
                FFeuilleResultat.ChartTemp.Series("SerieAire").Points.AddXY(seasons, StructureTemperature.TemperatureAir(t))
                FFeuilleResultat.ChartTemp.Series("SerieAsfalto").Points.AddXY(seasons, StructureTemperature.Temperature(t))
            Next

            Dim b As Integer = 0 'Indica N° de coche
            'je met un nombre H,S, B, couleur distinct pour chaque couche
            ' Enrobé
            Dim enrobeR As Integer = 57 : Dim enrobeV As Integer = 61 : Dim enrobeB As Integer = 66
            ' Granular
            Dim granularR As Integer = 192 : Dim granularV As Integer = 128 : Dim granularB As Integer = 65
            ' Soil
            Dim soilR As Integer = 255 : Dim soilV As Integer = 128 : Dim soilB As Integer = 0

            FFeuilleResultat.ChartStructure.Series.Clear()
            FFeuilleResultat.ChartStructure.ChartAreas(0).AxisY.Title = "Depth (mm)"
            FFeuilleResultat.ChartStructure.ChartAreas(0).AxisX.LineWidth = 0 'enlever axe horizontal
            FFeuilleResultat.ChartStructure.ChartAreas(0).AxisX.LabelStyle.Enabled = False ' enlever axe vertical
            FFeuilleResultat.ChartStructure.ChartAreas(0).AxisX.MajorGrid.Enabled = False 'enlever les lignes horizontales
            FFeuilleResultat.ChartStructure.ChartAreas(0).AxisX.MinorGrid.Enabled = False 'enlever les lignes horizontales
            FFeuilleResultat.ChartStructure.ChartAreas(0).AxisX.MajorTickMark.Enabled = False 'enlever les lignes verticales
            FFeuilleResultat.ChartStructure.ChartAreas(0).AxisX.MinorTickMark.Enabled = False 'enlever les lignes verticales


            ' Same layer walk as in the French branch, including the extra step of b at
            ' DrainingLayer; only the series names are in English.
            For j = 1 To NuevaCapa.Length - 1
                If j = DrainingLayer Then b += 1
                If NuevaCapa(j) = 1 Then

                    b += 1
                    phrase = StructureChaussee.MateriauCouche(j)
                    NameSerie = phrase

                    Dim TbpCouche As TabPage = FStructure.TabCouche.Controls("Tab" & b)
                    'selecciono el tipo de material
                    If phrase = "Enrobé bitumineux" Or phrase = "Asphalt mixture" Then
                        thickness = CType(CType(FStructure.Controls("GroupBoxMateriau"), GroupBox).Controls("NumericUpDownEpaisseur" & b), NumericUpDown).Value
                        Dim GroupProp As GroupBox = TbpCouche.Controls("GroupBoxPropriétéTab" & b)
                        Dim CbPo_Enrobe As ComboBox = GroupProp.Controls("ComboBoxEnrobéTab" & b)
                        Dim CbPo_Bitume As ComboBox = GroupProp.Controls("ComboBoxBitumeTab" & b)
                        NameSerie = "Layer N° " & b & ": " & CbPo_Enrobe.Text & "(" & CbPo_Bitume.Text & ")"
                    ElseIf phrase = "Matériaux granulaire" Or phrase = "Granular material" Then
                        thickness = CType(CType(FStructure.Controls("GroupBoxMateriau"), GroupBox).Controls("NumericUpDownEpaisseur" & b), NumericUpDown).Value
                        Dim CbPo_Granulaire As ComboBox = CType(TbpCouche.Controls("GroupBoxPropriétéGranulaireTab" & b), GroupBox).Controls("ComboBoxGranulaireTab" & b)
                        NameSerie = "Layer N° " & b & ": " & CbPo_Granulaire.Text
                    ElseIf phrase = "Sol" Or phrase = "Soil" Then
                        Dim CbPo_Sol As ComboBox = CType(TbpCouche.Controls("GroupBoxPropriétéSolTab" & b), GroupBox).Controls("ComboBoxSolTab" & b)
                        NameSerie = "Layer N° " & b & ": " & CbPo_Sol.Text
                        ' As in the French branch, the soil layer is drawn 200 mm high.
                        thickness = 200
                    ElseIf phrase = "Couche isolante" Or phrase = "Insulating Layer" Then
                        thickness = CType(CType(FStructure.Controls("GroupBoxMateriau"), GroupBox).Controls("NumericUpDownEpaisseur" & b), NumericUpDown).Value
                        NameSerie = "Layer N° " & b & ": Insulating Layer"
                    ElseIf phrase = "Couche drainante" Or phrase = "Draining layer" Then
                        NameSerie = "Layer N° " & b & ": Draining layer"
                        thickness = 1
                    End If
                    'Creo Series
                    FFeuilleResultat.ChartStructure.Series.Add(NameSerie)
                    FFeuilleResultat.ChartStructure.Series(NameSerie).ChartType = DataVisualization.Charting.SeriesChartType.StackedColumn
                    FFeuilleResultat.ChartStructure.Series(NameSerie).Points.AddY(thickness)

                    Dim v_cambio As Integer = 15
                    If phrase = "Enrobé bitumineux" Or phrase = "Asphalt mixture" Then  'Materiau enrobé bitumineux
                        If enrobeR + v_cambio <= 255 Then enrobeR += (v_cambio - 5)
                        If enrobeV + v_cambio <= 255 Then enrobeV += (v_cambio - 5)
                        If enrobeB + v_cambio <= 255 Then enrobeB += (v_cambio - 5)
                        FFeuilleResultat.ChartStructure.Series(NameSerie).Color = System.Drawing.Color.FromArgb(enrobeR, enrobeV, enrobeB)

                    ElseIf phrase = "Matériaux granulaire" Or phrase = "Granular material" Then  'Materiau granulaire
                        If granularR + v_cambio <= 255 Then granularR += v_cambio
                        If granularV + v_cambio <= 255 Then granularV += v_cambio
                        If granularB + v_cambio <= 255 Then granularB += v_cambio
                        FFeuilleResultat.ChartStructure.Series(NameSerie).Color = System.Drawing.Color.FromArgb(granularR, granularV, granularB)

                    ElseIf phrase = "Sol" Or phrase = "Soil" Then
                        If soilR + v_cambio <= 255 Then soilR += v_cambio
                        If soilV + v_cambio <= 255 Then soilV += v_cambio
                        If soilB + v_cambio <= 255 Then soilB += v_cambio
                        FFeuilleResultat.ChartStructure.Series(NameSerie).Color = System.Drawing.Color.FromArgb(soilR, soilV, soilB)
                    End If
                End If
            Next


            FFeuilleResultat.Chart_Perf.Series("Objectif").Points.Clear()
            FFeuilleResultat.Chart_Perf.Series("Résultats").Points.Clear()
            FFeuilleResultat.Chart_Perf.Series("Objectif").Points.AddXY("Rutting (" & Math.Round(Nd_season(0), 1) & " %)", 100)   'graphique objectif
            FFeuilleResultat.Chart_Perf.Series("Résultats").Points.AddXY("Rutting (" & Math.Round(Nd_season(0), 1) & " %)", Nd_season(0)) 'graphique resultado
            If Unpaved = False Then 'pas route non revetu
                FFeuilleResultat.Chart_Perf.Series("Objectif").Points.AddXY("Fatigue (" & Math.Round(Nf_season(0), 1) & " %)", 100)
                FFeuilleResultat.Chart_Perf.Series("Résultats").Points.AddXY("Fatigue (" & Math.Round(Nf_season(0), 1) & " %)", Nf_season(0))
            Else
                FFeuilleResultat.Chart_Perf.Series("Objectif").Points.AddXY("Fatigue (N/A)", 100)
                FFeuilleResultat.Chart_Perf.Series("Résultats").Points.AddXY("Fatigue (N/A)", 0)
            End If

            sader = Val(FFeuilleResultat.LabelResultatSoulevementAdmissible.Text)
            ' Same ratio as in the French branch: admissible heave over computed heave, times 100.
            norn = sader / StructureGel.ResultatSoulevement * 100

            FFeuilleResultat.Chart_Perf.Series("Objectif").Points.AddXY("Frost heave (" & Math.Round(norn, 1) & " %)", 100)
            If StructureGel.ResultatSoulevement <> 0 Then
                FFeuilleResultat.Chart_Perf.Series("Résultats").Points.AddXY("Frost heave  (" & Math.Round(norn, 1) & " %)", norn)
            End If
            FFeuilleResultat.Chart_Perf.ChartAreas("ChartArea1").AxisY.Title = "Expected service life (%)"


            '5) Graphique Rendement
            FFeuilleResultat.Chart_session.Series("Orniérage").Points.Clear()
            FFeuilleResultat.Chart_session.Series("Fatigue").Points.Clear()
            ' English category labels for the same five seasonal indices.
            FFeuilleResultat.Chart_session.Series("Orniérage").Points.AddXY("Fall", Nd_season(1))
            FFeuilleResultat.Chart_session.Series("Orniérage").Points.AddXY("Winter", Nd_season(2))
            FFeuilleResultat.Chart_session.Series("Orniérage").Points.AddXY("Early spring", Nd_season(3))
            FFeuilleResultat.Chart_session.Series("Orniérage").Points.AddXY("Late spring", Nd_season(4))
            FFeuilleResultat.Chart_session.Series("Orniérage").Points.AddXY("Summer", Nd_season(5))
            If Unpaved = False Then 'pas route non revetu
                FFeuilleResultat.Chart_session.Series("Fatigue").Points.AddXY("Fall", Nf_season(1))
                FFeuilleResultat.Chart_session.Series("Fatigue").Points.AddXY("Winter", Nf_season(2))
                FFeuilleResultat.Chart_session.Series("Fatigue").Points.AddXY("Early spring", Nf_season(3))
                FFeuilleResultat.Chart_session.Series("Fatigue").Points.AddXY("Late spring", Nf_season(4))
                FFeuilleResultat.Chart_session.Series("Fatigue").Points.AddXY("Summer", Nf_season(5))
            Else
                FFeuilleResultat.Chart_session.Series("Fatigue").Points.AddXY("Fall", 0)
                FFeuilleResultat.Chart_session.Series("Fatigue").Points.AddXY("Winter", 0)
                FFeuilleResultat.Chart_session.Series("Fatigue").Points.AddXY("Early spring", 0)
                FFeuilleResultat.Chart_session.Series("Fatigue").Points.AddXY("Late spring", 0)
                FFeuilleResultat.Chart_session.Series("Fatigue").Points.AddXY("Summer", 0)
            End If
            FFeuilleResultat.Chart_session.ChartAreas("ChartArea1").AxisY.Title = "Life consumption (%)"
        End If

        '2) Graphique IRI
        '--------
        Dim form2 As DataGridView = FFeuilleResultat.DataGridViewIRI
        ' The IRI grid is rebuilt the same way for both languages. Rows are cleared, then added
        ' one by one, and each row holds the name, value, lower bound and upper bound in columns 0
        ' to 3. A row is shaded light yellow when its value falls outside its bounds, which are
        ' the same bounds tested together for the warning further down.
        form2.Rows.Clear()
        form2.Rows.Add()
        form2.Rows(0).Cells(0).Value = "IRI0" 'initial_IRI
        ' Format with "f" writes a fixed-point number; the bounds are formatted the same way so
        ' the three numeric columns read alike.
        form2.Rows(0).Cells(1).Value = VB.Format(IRI_IRI0, "f")
        form2.Rows(0).Cells(2).Value = VB.Format(1.05, "f")
        form2.Rows(0).Cells(3).Value = VB.Format(3.5, "f")
        If IRI_IRI0 < 1.05 Then
            form2.Rows(0).DefaultCellStyle.BackColor = Color.LightYellow
        ElseIf IRI_IRI0 > 3.5 Then
            form2.Rows(0).DefaultCellStyle.BackColor = Color.LightYellow
        End If
        '2
        form2.Rows.Add()
        form2.Rows(1).Cells(0).Value = "h (mm)" 'height
        form2.Rows(1).Cells(1).Value = VB.Format(IRI_h, "f")
        form2.Rows(1).Cells(2).Value = VB.Format(7, "f")
        form2.Rows(1).Cells(3).Value = VB.Format(172, "f")
        If IRI_h < 7 Then
            form2.Rows(1).DefaultCellStyle.BackColor = Color.LightYellow
        ElseIf IRI_h > 172 Then
            form2.Rows(1).DefaultCellStyle.BackColor = Color.LightYellow
        End If
        '3
        form2.Rows.Add()
        form2.Rows(2).Cells(0).Value = "CVg" 'variance_of_the_difference_in_M&Q_grade
        form2.Rows(2).Cells(1).Value = VB.Format(IRI_CVg, "f")
        form2.Rows(2).Cells(2).Value = VB.Format(0.1, "f")
        form2.Rows(2).Cells(3).Value = VB.Format(0.5, "f")
        If IRI_CVg < 0.1 Then
            form2.Rows(2).DefaultCellStyle.BackColor = Color.LightYellow
        ElseIf IRI_CVg > 0.5 Then
            form2.Rows(2).DefaultCellStyle.BackColor = Color.LightYellow
        End If
        '4
        form2.Rows.Add()
        form2.Rows(3).Cells(0).Value = "Age" 'age 
        ' Age is shown without decimals, so its value and bounds use the "0" format.
        form2.Rows(3).Cells(1).Value = VB.Format(IRI_age, "0")
        form2.Rows(3).Cells(2).Value = VB.Format(3, "0")
        form2.Rows(3).Cells(3).Value = VB.Format(24, "0")
        If IRI_age < 3 Then
            form2.Rows(3).DefaultCellStyle.BackColor = Color.LightYellow
        ElseIf IRI_age > 24 Then
            form2.Rows(3).DefaultCellStyle.BackColor = Color.LightYellow
        End If
        '5
        form2.Rows.Add()
        form2.Rows(4).Cells(0).Value = "Hbb (mm)" 'bituminous_base_thickness
        form2.Rows(4).Cells(1).Value = VB.Format(IRI_Hbb, "f")
        form2.Rows(4).Cells(2).Value = VB.Format(80, "f")
        form2.Rows(4).Cells(3).Value = VB.Format(480, "f")
        If IRI_Hbb < 80 Then
            form2.Rows(4).DefaultCellStyle.BackColor = Color.LightYellow
        ElseIf IRI_Hbb > 480 Then
            form2.Rows(4).DefaultCellStyle.BackColor = Color.LightYellow
        End If
        '6
        form2.Rows.Add()
        ' Each ECAS row picks a divisor to keep the number short: below one million it is shown in
        ' thousands, otherwise in millions, and the unit goes into the row name. For 250000 the
        ' row shows 250 with bounds 17.061 and 1470.778 before rounding. For 2500000 it shows 2.5
        ' with bounds 0.017061 and 1.470778.
        If IRI_ECASa < 1000000 Then
            div = 1000
            FFeuilleResultat.ECASa.Text = VB.Format(IRI_ECASa / div, "0.0")
            form2.Rows(5).Cells(0).Value = "ECASa (1E+3)"
        Else
            div = 1000000
            FFeuilleResultat.ECASa.Text = VB.Format(IRI_ECASa / div, "0.0")
            form2.Rows(5).Cells(0).Value = "ECASa (1E+6)"
        End If
        form2.Rows(5).Cells(1).Value = VB.Format(IRI_ECASa / div, "f") 'ECASa
        form2.Rows(5).Cells(2).Value = VB.Format(17061 / div, "f")
        form2.Rows(5).Cells(3).Value = VB.Format(1470778.0# / div, "f")
        ' The range test uses the raw count, not the divided value, so the shading does not depend
        ' on which divisor was chosen.
        If IRI_ECASa < 17061 Then
            form2.Rows(5).DefaultCellStyle.BackColor = Color.LightYellow
        ElseIf IRI_ECASa > 1470778.0# Then
            form2.Rows(5).DefaultCellStyle.BackColor = Color.LightYellow
        End If
        'start
        form2.Rows.Add()
        ' Same divisor rule as the row above, applied to IRI_ECASda. For example, 5000000 shows as
        ' 5 in millions with bounds 0.00328 and 315.70212 before rounding.
        If IRI_ECASda < 1000000 Then
            div = 1000
            FFeuilleResultat.ECASda.Text = VB.Format(IRI_ECASda / div, "0.0")
            form2.Rows(6).Cells(0).Value = "ECASda (1E+3)"
        Else
            div = 1000000
            FFeuilleResultat.ECASda.Text = VB.Format(IRI_ECASda / div, "0.0")
            form2.Rows(6).Cells(0).Value = "ECASda (1E+6)"
        End If
        form2.Rows(6).Cells(1).Value = VB.Format(IRI_ECASda / div, "f") 'ECASda
        form2.Rows(6).Cells(2).Value = VB.Format(3280.0# / div, "f")
        form2.Rows(6).Cells(3).Value = VB.Format(315702120 / div, "f")
        If IRI_ECASda < 3280 Then
            form2.Rows(6).DefaultCellStyle.BackColor = Color.LightYellow
        ElseIf IRI_ECASda > 315702120 Then
            form2.Rows(6).DefaultCellStyle.BackColor = Color.LightYellow
        End If
        'end

        form2 = Nothing

        ' These text boxes repeat the IRI inputs with one decimal, and age with none. The two ECAS
        ' boxes were already set while their grid rows were built.
        FFeuilleResultat.IRI0.Text = VB.Format(IRI_IRI0, "0.0") 'initial_IRI
        FFeuilleResultat.hmm.Text = VB.Format(IRI_h, "0.0") 'height
        FFeuilleResultat.CVg.Text = VB.Format(IRI_CVg, "0.0") 'variance_of_the_difference_in_M&Q_grade
        FFeuilleResultat.Age.Text = VB.Format(IRI_age, "0") 'age 
        FFeuilleResultat.Hbb.Text = VB.Format(IRI_Hbb, "0.0") 'bituminous_base_thickness

        FFeuilleResultat.Chart_IRI.Visible = True
        ' Repeats every range test of the grid rows. One value out of range is enough to show the
        ' warning; when all are inside, it is hidden.
        If IRI_IRI0 < 1.05 Or IRI_IRI0 > 3.5 Or
                            (IRI_h < 7 Or IRI_h > 172) Or
                            (IRI_CVg < 0.1 Or IRI_CVg > 0.5) Or
                            (IRI_age < 3 Or IRI_age > 24) Or
                            (IRI_Hbb < 80 Or IRI_Hbb > 480) Or
                            (IRI_ECASa < 17061 Or IRI_ECASa > 1470778.0#) Or
                            (IRI_ECASda < 3280 Or IRI_ECASda > 315702120) Then
            FFeuilleResultat.Warning0.Visible = True
            If ChangeToFrancais.Checked = True Then
                FFeuilleResultat.Warning0.Text = "Certaines variables se situent en dehors de la plage de validité du modèle de l'IRI." & vbCrLf &
                                                "Les résultats de la prédiction de l'IRI doivent être analysés en tenant compte de cette condition."
            Else
                FFeuilleResultat.Warning0.Text = "Some variables are outside the validity range of the IRI model." & vbCrLf &
                                                "The results of the IRI prediction should be analyzed considering this condition."
            End If
        Else
            FFeuilleResultat.Warning0.Visible = False
        End If
        ' The projection series is cleared in every case, so after an unpaved road or an
        ' insulating layer the chart holds only the limit lines.
        FFeuilleResultat.Chart_IRI.Series("Projection IRI").Points.Clear()

        ' Unpaved roads are tested first, so a road that is unpaved and has an insulating layer
        ' gets only the unpaved message. The Warning0 text set in these branches shows only if the
        ' range test above made Warning0 visible.
        If Unpaved = True Then 'route non revetu
            If ChangeToFrancais.Checked = True Then
                MsgBox("Le modèle IRI ne peut pas être utilisé sur les routes non revêtues." & vbCrLf &
                   "Le modèle ne peut pas être utilisé dans ce cas.", vbCritical + vbOKOnly, "Variable hors plage")
                FFeuilleResultat.Warning0.Text = "Le modèle IRI ne peut pas être utilisé sur les routes non revêtues."
            Else
                MsgBox("The IRI model cannot be used on unpaved roads." & vbCrLf &
                   "The model cannot be used in this case.", vbCritical + vbOKOnly, "Variable out of range")
                FFeuilleResultat.Warning0.Text = "The IRI model cannot be used on unpaved roads."
            End If
        ElseIf InsulationLayer <> -1 Then
            If ChangeToFrancais.Checked = True Then
                MsgBox("Le modèle IRI n'est pas calibré pour tenir compte des couches isolantes dans la chaussée." & vbCrLf &
                   "Le modèle ne peut pas être utilisé dans ce cas.", vbCritical + vbOKOnly, "Variable hors plage")
                FFeuilleResultat.Warning0.Text = "Le modèle IRI n'est pas calibré pour tenir compte des couches isolantes dans la chaussée."
            Else
                MsgBox("The IRI model is not calibrated to consider insulating layers in the pavement." & vbCrLf &
                       "The model cannot be used in this case.", vbCritical + vbOKOnly, "Variable out of range")
                FFeuilleResultat.Warning0.Text = "The IRI model is not calibrated to consider insulating layers in the pavement."
            End If
        Else
            ' IRI_h = 0 leaves the projection empty without a message. Otherwise rows 0 to 10 of
            ' IRI_acum give 11 points, with column 0 as time and column 1 as IRI.
            If IRI_h <> 0 Then 'SI EXISTE DEFORMATION
                For t = 0 To 10
                    FFeuilleResultat.Chart_IRI.Series("Projection IRI").Points.AddXY(IRI_acum(t, 0), IRI_acum(t, 1))
                Next
            End If
        End If
        ' Range
        phrase = FNbEcas.ComboBoxTypeRoute.Text
        ' The road type sets the minor limit (norn) and the major limit (sader); from here on
        ' these variables no longer hold the frost-heave values. A type not listed, or an empty
        ' selection, falls to 3.5 and 5.
        If phrase = "Autoroute" Or phrase = "Highway" Then 'Autouroute
            norn = 2.2
            sader = 3
        ElseIf phrase = "Nationale" Or phrase = "National" Then 'Nationale
            norn = 2.5
            sader = 4
        ElseIf phrase = "Régionale" Or phrase = "Regional" Then 'Regionale
            norn = 3
            sader = 4.5
        Else
            norn = 3.5
            sader = 5
        End If

        FFeuilleResultat.Chart_IRI.Series("Déficience mineure").Points.Clear()
        FFeuilleResultat.Chart_IRI.Series("Déficience majeure").Points.Clear()
        'Minima
        FFeuilleResultat.Chart_IRI.Series("Déficience mineure").Points.AddXY(0, norn) 'x=0
        FFeuilleResultat.Chart_IRI.Series("Déficience mineure").Points.AddXY(IRI_age, norn)
        'Mayor
        FFeuilleResultat.Chart_IRI.Series("Déficience majeure").Points.AddXY(0, sader) 'x=0
        FFeuilleResultat.Chart_IRI.Series("Déficience majeure").Points.AddXY(IRI_age, sader) 'y=sader

        ' Each value is the time at which a straight rise from IRI_IRI0 at rate IRI_dIRI reaches
        ' the limit. For a regional road with IRI_IRI0 = 1.5 and IRI_dIRI = 0.1, major is (4.5 -
        ' 1.5) / 0.1 = 30.0 and minor is (3 - 1.5) / 0.1 = 15.0. The test IRI_dIRI > 0 keeps zero
        ' and negative rates out of the division; those cases, like an insulating layer or an
        ' unpaved road, print a dash.
        If IRI_dIRI > 0 And InsulationLayer = -1 And Unpaved = False Then 'un diagnostique
            FFeuilleResultat.Def_Mayor.Text = VB.Format((sader - IRI_IRI0) / IRI_dIRI, "0.0")
            FFeuilleResultat.Def_Menor.Text = VB.Format((norn - IRI_IRI0) / IRI_dIRI, "0.0")
        Else
            FFeuilleResultat.Def_Mayor.Text = "-"
            FFeuilleResultat.Def_Menor.Text = "-"
        End If
        'Graphique
        FFeuilleResultat.Chart_IRI.ChartAreas("ChartArea1").AxisX.Minimum = 0
        ' The X axis runs from 0 to IRI_age, matching the limit lines.
        FFeuilleResultat.Chart_IRI.ChartAreas("ChartArea1").AxisX.Maximum = IRI_age
        FFeuilleResultat.Chart_IRI.ChartAreas("ChartArea1").AxisY.Title = "IRI (m/km)"
        If ChangeToFrancais.Checked = True Then
            FFeuilleResultat.Chart_IRI.ChartAreas("ChartArea1").AxisX.Title = "Temps (années)"
        Else
            FFeuilleResultat.Chart_IRI.ChartAreas("ChartArea1").AxisX.Title = "Time (years)"
        End If


        '-------------------------------------------------------------------------------------------
        '  EPSILON X
        FFeuilleResultat.Chart_signal_ex.Series("Point critique").Points.Clear()
        FFeuilleResultat.Chart_signal_ez.Series("Point critique").Points.Clear()


        For s = 1 To 5
            seasons = "Automne"
            If s = 2 Then seasons = "Hiver"
            If s = 3 Then seasons = "Debut Printemps"
            If s = 4 Then seasons = "Fin Printemps"
            If s = 5 Then seasons = "Été"

            FFeuilleResultat.Chart_signal_ex.Series(seasons).Points.Clear()
            FFeuilleResultat.Chart_signal_ez.Series(seasons).Points.Clear()

            ' Sentinels start each season's search. ex looks for the largest value, so it starts
            ' very low; ez looks for the most negative value, so it starts very high.
            ex_critico(0, s) = -999999
            ex_critico(1, s) = -999999
            ez_critico(0, s) = 999999
            ez_critico(1, s) = 999999

            For i = 1 To 10
                ' Column 1 of ex_Nf is the horizontal position and column 2 is the strain.
                ' Dividing by 0.000001 turns it into 1E-6 units, so 0.00012 becomes 120.
                FFeuilleResultat.Chart_signal_ex.Series(seasons).Points.AddXY(ex_Nf(i, 1, s), ex_Nf(i, 2, s) / 0.000001)
                'obtener punto critico
                If (ex_Nf(i, 2, s) / 0.000001) > ex_critico(1, s) Then
                    ex_critico(0, s) = ex_Nf(i, 1, s)
                    ex_critico(1, s) = ex_Nf(i, 2, s) / 0.000001
                End If

                FFeuilleResultat.Chart_signal_ez.Series(seasons).Points.AddXY(ez_Nd(i, 1, s), ez_Nd(i, 2, s) / 0.000001)
                'obtener punto critico
                If (-(ez_Nd(i, 2, s) / 0.000001)) > (-ez_critico(1, s)) Then
                    ez_critico(0, s) = ez_Nd(i, 1, s)
                    ez_critico(1, s) = ez_Nd(i, 2, s) / 0.000001
                End If
            Next
        Next

        'punto critico
        For s = 1 To 5
            'eje x
            If ex_critico(1, s) <> 0 Then
                ' A season whose critical strain is exactly 0 adds no critical point to either
                ' chart.
                FFeuilleResultat.Chart_signal_ex.Series("Point critique").Points.AddXY(ex_critico(0, s), ex_critico(1, s))
            End If
            'eje z
            If ez_critico(1, s) <> 0 Then
                FFeuilleResultat.Chart_signal_ez.Series("Point critique").Points.AddXY(ez_critico(0, s), ez_critico(1, s))
            End If

        Next

        ' Both X axes start at 0; their maxima are not set here.
        FFeuilleResultat.Chart_signal_ex.ChartAreas("ChartArea1").AxisX.Minimum = 0

        FFeuilleResultat.Chart_signal_ex.ChartAreas("ChartArea1").AxisY.Title = "ex (1E-6 mm/mm)"

        FFeuilleResultat.Chart_signal_ez.ChartAreas("ChartArea1").AxisX.Minimum = 0

        FFeuilleResultat.Chart_signal_ez.ChartAreas("ChartArea1").AxisY.Title = "ez (1E-6 mm/mm)"

        ' Titles and legend texts follow the language, while the series keys used to look them up
        ' stay the same.
        If ChangeToFrancais.Checked = True Then 'idioma Francais
            FFeuilleResultat.Chart_signal_ex.Titles("Title1").Text = "déformation horizontale à la base de l'enrobé bitumineux"
            FFeuilleResultat.Chart_signal_ex.ChartAreas("ChartArea1").AxisX.Title = "Distance horizontale (mm)"
            FFeuilleResultat.Chart_signal_ex.Series("Automne").LegendText = "Automne"
            FFeuilleResultat.Chart_signal_ex.Series("Hiver").LegendText = "Hiver"
            FFeuilleResultat.Chart_signal_ex.Series("Debut Printemps").LegendText = "Debut Printemps"
            FFeuilleResultat.Chart_signal_ex.Series("Fin Printemps").LegendText = "Fin Printemps"
            FFeuilleResultat.Chart_signal_ex.Series("Été").LegendText = "Été"
            FFeuilleResultat.Chart_signal_ex.Series("Point critique").LegendText = "Point critique"
            '
            FFeuilleResultat.Chart_signal_ez.Titles("Title1").Text = "Déformation verticale au sommet de la fondation."
            FFeuilleResultat.Chart_signal_ez.ChartAreas("ChartArea1").AxisX.Title = "Distance horizontale (mm)"
            FFeuilleResultat.Chart_signal_ez.Series("Automne").LegendText = "Automne"
            FFeuilleResultat.Chart_signal_ez.Series("Hiver").LegendText = "Hiver"
            FFeuilleResultat.Chart_signal_ez.Series("Debut Printemps").LegendText = "Debut Printemps"
            FFeuilleResultat.Chart_signal_ez.Series("Fin Printemps").LegendText = "Fin Printemps"
            FFeuilleResultat.Chart_signal_ez.Series("Été").LegendText = "Été"
            FFeuilleResultat.Chart_signal_ez.Series("Point critique").LegendText = "Point critique"
        Else
            FFeuilleResultat.Chart_signal_ex.Titles("Title1").Text = "Horizontal strain on the bottom of asphalt mix layer"
            FFeuilleResultat.Chart_signal_ex.ChartAreas("ChartArea1").AxisX.Title = "Horizontal distance (mm)"
            FFeuilleResultat.Chart_signal_ex.Series("Automne").LegendText = "Fall"
            FFeuilleResultat.Chart_signal_ex.Series("Hiver").LegendText = "Winter"
            FFeuilleResultat.Chart_signal_ex.Series("Debut Printemps").LegendText = "Early Spring"
            FFeuilleResultat.Chart_signal_ex.Series("Fin Printemps").LegendText = "Late Spring"
            FFeuilleResultat.Chart_signal_ex.Series("Été").LegendText = "Summer"
            FFeuilleResultat.Chart_signal_ex.Series("Point critique").LegendText = "Critical point"
            '
            FFeuilleResultat.Chart_signal_ez.Titles("Title1").Text = "Vertical strain at the top of the subgrade."
            FFeuilleResultat.Chart_signal_ez.ChartAreas("ChartArea1").AxisX.Title = "Horizontal distance (mm)"
            FFeuilleResultat.Chart_signal_ez.Series("Automne").LegendText = "Fall"
            FFeuilleResultat.Chart_signal_ez.Series("Hiver").LegendText = "Winter"
            FFeuilleResultat.Chart_signal_ez.Series("Debut Printemps").LegendText = "Early Spring"
            FFeuilleResultat.Chart_signal_ez.Series("Fin Printemps").LegendText = "Late Spring"
            FFeuilleResultat.Chart_signal_ez.Series("Été").LegendText = "Summer"
            FFeuilleResultat.Chart_signal_ez.Series("Point critique").LegendText = "Critical point"
        End If
    End Sub

#End Region
End Class
