' Part of the frost-depth and frost-heave form. On load it shows the two charts and the result
' labels, centres the form and applies the interface language, then runs the first recalculation.
' Language writes French or English text into every caption, menu item, grid header and chart
' legend, then locks the home form's language checkboxes. The two Ku/Kf menu handlers keep exactly
' one calculation method checked, give each layer a model code from its manual checkbox or
' material name, and recompute that layer's Ku/Kf and Sr/Lf. Option Compare Text makes the
' material-name comparisons below ignore case.
Option Compare Text

Imports System.Windows.Forms.DataVisualization.Charting



Partial Public Class FGel
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Layout is suspended here and resumed only after the recalculation, so the visibility and
    ''' text changes are laid out in one pass.
    ''' </summary>
    Private Sub FGel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.SuspendLayout()
        ' trigger stays False while the form is being prepared and becomes True only just before
        ' ActualiserlesCalculs, so that recalculation is the first one to run with the flag set.
        trigger = False

        ChartGraphique.Visible = True
        ChartSoulevement.Visible = True
        LabelPenetrationGel.Visible = True
        LabelSoulevementGel.Visible = True

        Me.CenterToScreen()
        ' Setting TopMost to True and then straight back to False brings the window to the front
        ' without leaving it pinned above other windows.
        Me.TopMost = True
        Me.TopMost = False
        ' Language runs before the first calculation, so the result labels already carry their
        ' final caption text when the results are displayed.
        Language()

        trigger = True
        ' This is the only recalculation started from the load handler, and it happens after every
        ' control has been made visible and given its text.
        ActualiserlesCalculs()
        Me.ResumeLayout()
    End Sub

    ''' <summary>
    ''' The choice depends only on FHome.ChangeToFrancais. Any state other than checked, including
    ''' both language boxes being unchecked, produces the English text in the Else branch.
    ''' </summary>
    Public Sub Language()

        'Si la case à cocher ChangeToFrancais est cochée par l'utilisateur, le texte s'affichera en français dans la session.
        If FHome.ChangeToFrancais.Checked = True Then

            ' vbCrLf splits the button caption over two lines. Every multi-line caption below uses
            ' the same method.
            BoutonValider.Text = "VALIDER" & vbCrLf & "LE MODULE"
            ButtonExport.Text = "Résultats du SSR"
            Me.Text = "Détermination de la profondeur de gel et du soulevement associé"

            'Module Gel et Shakedown aux différents moments du calcul
            '----------------------------------------------------------------------------
            'Outils 
            OutilsToolStripMenuItem.Text = "&Outils"
            ChoixDeLaMéthodeDeCalculDeKuKfToolStripMenuItem.Text = "Méthode de calcul de Ku, Kf"
            AideToolStripMenuItem.Text = "&Aide"
            GuideUtilisateurToolStripMenuItem.Text = "Guide utilisateur"

            'GroupBoxStructure
            GroupBoxStructure.Text = "Structure de chaussée"
            LabelMateriau.Text = "Matériau"
            LabelEpaisseur.Text = "Epaisseur" & vbCrLf & "(mm)"

            'GroupParametreGeotechnique
            GroupBoxParametreGeotechnique.Text = "Paramètres géotechniques d'entrée"
            LabelTeneurEau.Text = "Teneur en" & vbCrLf & " eau (%)"

            'GroupBoxParaletreThermique
            GroupBoxParametreThermique.Text = "Paramètres thermiques d'entrée"

            'GroupBoxParametreCalculé
            GroupBoxParametreCalculé.Text = "Paramètres d'entrée calculés"

            'GroupBoxDonneeBase
            GroupBoxDonneeBase.Text = "Données climatiques de base"
            LabelTma.Text = "Température moyenne annuelle de l'air (°C) :"
            LabelCoefficientN.Text = "Coefficient de transfert air ->Surface :"

            'Résultats
            LabelWarningNumeriqueStructure.Text = "Attention: Veuillez corriger les cases en rouge"
            LabelPenetrationGel.Text = "Penetration du gel (en m) : "
            LabelSoulevementGel.Text = "Soulèvement engendré par le gel (en cm) : "
            LabelSoulevementGelAdmissible.Text = "Soulèvement admissible (en cm) : "

            'TabMéthode1
            TabMethode1.Text = "Méthode 1: Simulation Sinus"
            ' The three string pieces are joined with vbCrLf, so the description label shows three
            ' lines in this exact layout.
            LabelDetailMethode1.Text = "Méthode 1: A partir de l'indice de gel et de la température moyenne annuelle, l'amplitude" & vbCrLf & _
                " du sinus par rapport à sa moyenne  ainsi que la durée du gel sont calculés et une courbe " & vbCrLf & _
                "sinus théorique est déterminée"
            LabelIGAirMethode1.Text = "Indice de gel normal de l'air:"

            LabelMethodeDeterminationIG.Text = "Détermination de l'indice de gel rigoureux :"
            RadioButtonIGProbabiliste.Text = "Approche probabiliste"
            RadioButtonIGEstimation.Text = "Estimation"
            LabelEcartTypeIG.Text = "Écart type de l'indice de gel:"
            LabelPeriodeRecurenceIG.Text = "Période de récurence"
            LabelIGSolMethode1.Text = "Indice de gel rigoureux de surface :"
            LabelAmplitudeSinMethode1.Text = "Amplitude du sinus par rapport à sa moyenne :"
            LabelDureeGelMethode1.Text = "Durée de la période de gel ( en jours) :"
            TextWarningTemperature.Text = "Attention: La température moyenne et l'indice de gel de surface ne sont pas compatibles." & vbCrLf & "Veuillez verifier la valeur de ces paramètres"
            LabelThéoriqueMethode1.Text = "(Théorique)"
            LabelSimuleMethode1.Text = "(Simulé)"

            'Tabméthode2
            TabMethode2.Text = "Méthode 2: Calcul mensuel"
            LabelDetailMethode2.Text = "Méthode 2: Pour chaque période donnée, le calcul de gel sera fait en fonction de la durée" & vbCrLf & _
                "et de l'indice de gel mensuel"
            ' Method 2 expects one air freezing index and one day count per month row. The six
            ' month rows are labelled just below.
            LabelMethode2.Text = "Entrer les indices de gel de l'air pour chaque mois ainsi que le nombre de jours"
            LabelDureeGelTotalMethode2.Text = "Durée de la période de gel ( en jours) :"
            TextWarningTemperatureMethode2.Text = "Attention: Entrer une valeur numerique"

            TextBoxMois.Text = "Mois :"
            TextBoxIGair.Text = "IGair (°C.jours)"
            TextBoxDuree.Text = "Durée (jours)"
            TextBoxTemperature.Text = "T (°C)"

            ' The month captions run from November to April in winter order, filling TextBoxMois1
            ' to TextBoxMois6.
            TextBoxMois1.Text = "Novembre"
            TextBoxMois2.Text = "Décembre"
            TextBoxMois3.Text = "Janvier"
            TextBoxMois4.Text = "Février"
            TextBoxMois5.Text = "Mars"
            TextBoxMois6.Text = "Avril"

            'TabMéthode3
            TabMethode3.Text = "Méthode 3: Saisie journalière"
            ' The third line of this text introduces ButtonMeteo, which is the alternative to
            ' typing each period into the grid by hand.
            LabelDetailMethode3.Text = "Méthode 3: Pour chaque jour, indiquez la durée ainsi que la température de l'air. Le calcul" & vbCrLf & _
                "se fera pour chaque incrément de temps et de température. " & vbCrLf & _
                "Ou selectionner un fichier météo présent sur votre ordinateur:"
            ButtonMeteo.Text = "Ouvrir Fichier Météo"

            'Datagrid
            ColumnJour.HeaderText = "Periode N°"
            ' The duration column is labelled in hours, while the chart axes below count frost
            ' duration in days.
            ColonneDurée.HeaderText = "Durée (Heure)"
            ColonneT.HeaderText = "T° (air)"
            ColonneTS.HeaderText = "Ts"

            'Graph de température et profondeur de pénétration
            ChartGraphique.Titles("Title1").Text = "Évolution de la température et de la profondeur de gel"
            ' Chart titles and series are looked up by name, so these strings must match the names
            ' given to the series in the chart designer. The same names are used again in the
            ' English branch.
            ChartGraphique.Series("Series1").LegendText = "Température de surface"
            ChartGraphique.Series("SeriesPenetration").LegendText = "Pénétration du gel"

            ChartGraphique.Series("SeriesSurface").LegendText = "Surface"
            ' Each series from SeriesSurface to SeriesSol4 stands for one layer interface drawn
            ' against elevation. The legend text describes the pavement from the surface down to
            ' the fourth soil.
            ChartGraphique.Series("SeriesFondation").LegendText = "Interface Enrobé bitumineux - Fondation"
            ChartGraphique.Series("SeriesSol").LegendText = "Interface Fondation- Sol d'infrastructure"
            ChartGraphique.Series("SeriesSol2").LegendText = "Interface Sol 1 - Sol 2"
            ChartGraphique.Series("SeriesSol3").LegendText = "Interface Sol 2 - Sol 3"
            ChartGraphique.Series("SeriesSol4").LegendText = "Interface Sol 3 - Sol 4"

            ' Only the first chart area is labelled. The secondary Y axis carries elevation in
            ' metres beside the primary temperature axis.
            ChartGraphique.ChartAreas(0).AxisX.Title = "Durée du gel (jour)"
            ChartGraphique.ChartAreas(0).AxisY.Title = "Température (°C)"
            ChartGraphique.ChartAreas(0).AxisY2.Title = "Élévation (m)"

            'Graphique du soulevement
            ChartSoulevement.Titles("Title1").Text = "Évolution du soulèvement et de la profondeur de gel"
            ' The heave chart reuses the name SeriesPenetration, so its frost penetration curve
            ' shares the legend wording of the temperature chart.
            ChartSoulevement.Series("Series1").LegendText = "Soulèvement"
            ChartSoulevement.Series("SeriesPenetration").LegendText = "Pénétration du gel"

            ChartSoulevement.ChartAreas(0).AxisX.Title = "Durée du gel (jour)"
            ChartSoulevement.ChartAreas(0).AxisY.Title = "Soulèvement (cm)"
            ChartSoulevement.ChartAreas(0).AxisY2.Title = "Élévation (m)"

            'Attention couche drainante
            LabelCapaDrenante.Text = "Attention : la couche drainante n'est pas incluse dans l'analyse du gel. " & vbCrLf & _
           "           Son influence est considérée comme négligeable dans ce cas."


            'Si la case à cocher ChangeToAnglais est cochée par l'utilisateur, le texte s'affichera en anglais dans la session entière.
        Else

            '--------------------------------------------------
            BoutonValider.Text = "VALIDATE" & vbCrLf & "THE MODULE"
            ' The English branch sets the same controls as the French branch, in the same order. A
            ' control added to one branch needs a matching line in the other, or it keeps whatever
            ' text it had before.
            ButtonExport.Text = "SSR results"
            Me.Text = "Determination of frost depth and associated heave"

            'Outils 
            OutilsToolStripMenuItem.Text = "&Tools"
            ChoixDeLaMéthodeDeCalculDeKuKfToolStripMenuItem.Text = "Method of calculating Ku, Kf"
            AideToolStripMenuItem.Text = "&Help"
            GuideUtilisateurToolStripMenuItem.Text = "User's guide"

            'GroupBoxStructure
            GroupBoxStructure.Text = "Pavement structure"
            LabelMateriau.Text = "Material"
            LabelEpaisseur.Text = "Thickness" & vbCrLf & "(mm)"

            'GroupParametreGeotechnique
            GroupBoxParametreGeotechnique.Text = "Geotechnical input parameters"
            LabelTeneurEau.Text = "Water content" & vbCrLf & "(%)"

            'GroupBoxParaletreThermique
            GroupBoxParametreThermique.Text = "Thermal input parameters"

            'GroupBoxParametreCalcule
            GroupBoxParametreCalculé.Text = "Calculated input parameters"

            'GroupBoxDonneeBase
            GroupBoxDonneeBase.Text = "Basic climatic data"
            LabelTma.Text = "Average annual air temperature (°C) :"
            LabelCoefficientN.Text = "Air transfer coefficient ->Surface :"

            'Résultats
            LabelWarningNumeriqueStructure.Text = "Caution: Please correct the red boxes"
            ' The result labels end with ": " because the numeric value is presumably written
            ' after this text elsewhere. The units stated here are metres for frost penetration
            ' and centimetres for heave.
            LabelPenetrationGel.Text = "Frost penetration (in m) : "
            LabelSoulevementGel.Text = "Frost heave (in cm) : "
            LabelSoulevementGelAdmissible.Text = "Allowable heave (in cm) : "

            'TabMéthode1
            TabMethode1.Text = "Method 1: Sinus Simulation"
            LabelDetailMethode1.Text = "Method 1: From the freezing index and the annual average temperature, the amplitude" & vbCrLf & _
                "of the sinus in relation to its average and the duration of the freezing are calculated and a theoretical" & vbCrLf & _
                "sinus curve is determined"
            LabelIGAirMethode1.Text = "Normal air freezing index:"

            LabelMethodeDeterminationIG.Text = "Determination of the freezing index :"
            RadioButtonIGProbabiliste.Text = "Probabilistic approach"
            RadioButtonIGEstimation.Text = "Estimation"
            LabelEcartTypeIG.Text = "Standard deviation (FI) :"
            LabelPeriodeRecurenceIG.Text = "Recurence period"
            LabelIGSolMethode1.Text = "Rigorous surface freezing index :"
            LabelAmplitudeSinMethode1.Text = "Amplitude of the sinus in relation to its average :"
            LabelDureeGelMethode1.Text = "Duration of the freeze period (in days) :"
            TextWarningTemperature.Text = "Caution: The average temperature and the surface freezing index are not compatible." & vbCrLf & "Please check the value of these parameters"
            LabelThéoriqueMethode1.Text = "(Theoretical)"
            LabelSimuleMethode1.Text = "(Simulated)"

            'TabMéthode2
            TabMethode2.Text = "Method 2: Monthly calculation"
            LabelDetailMethode2.Text = "Method 2: For each given period, the freeze calculation will be based on the duration " & vbCrLf & _
                "                    and monthly freeze index"
            LabelMethode2.Text = "Enter the air freezing indices for each month and the number of days"
            LabelDureeGelTotalMethode2.Text = "Duration of the freeze period (in days) :"
            TextWarningTemperatureMethode2.Text = "Caution: Enter a numeric value"

            TextBoxMois.Text = "Months :"
            TextBoxIGair.Text = "FIair (°C.days)"
            TextBoxDuree.Text = "Duration (days)"
            TextBoxTemperature.Text = "T (°C)"

            TextBoxMois1.Text = "November"
            TextBoxMois2.Text = "December"
            TextBoxMois3.Text = "January"
            TextBoxMois4.Text = "February"
            TextBoxMois5.Text = "March"
            TextBoxMois6.Text = "April"

            'TabMéthode3
            TabMethode3.Text = "Method 3: Daily entry"
            LabelDetailMethode3.Text = "Method 3: For each day, indicate the duration and temperature of the air. Calculation" & vbCrLf & _
                "will be done for each time and temperature increment. " & vbCrLf & _
                "Or select a weather file on your computer:"
            ButtonMeteo.Text = "Open Weather File"


            'Datagrid
            ColumnJour.HeaderText = "Period N°"
            ColonneDurée.HeaderText = "Duration (Hour)"
            ColonneT.HeaderText = "T° (air)"
            ColonneTS.HeaderText = "Ts"

            'Graph de température et profondeur de pénétration
            ChartGraphique.Titles("Title1").Text = "Evolution of temperature and freezing depth"
            ChartGraphique.Series("Series1").LegendText = "Surface temperature"
            ChartGraphique.Series("SeriesPenetration").LegendText = "Frost penetration"

            ' The interface legends follow the same surface-to-fourth-soil order as the French
            ' branch, so each series keeps the same meaning in both languages.
            ChartGraphique.Series("SeriesSurface").LegendText = "Surface"
            ChartGraphique.Series("SeriesFondation").LegendText = "Interface Asphalt layer - Foundation"
            ChartGraphique.Series("SeriesSol").LegendText = "Interface Foundation - Infrastructure soil"
            ChartGraphique.Series("SeriesSol2").LegendText = "Interface Soil 1 - Soil 2"
            ChartGraphique.Series("SeriesSol3").LegendText = "Interface Soil 2 - Soil 3"
            ChartGraphique.Series("SeriesSol4").LegendText = "Interface Soil 3 - Soil 4"

            ChartGraphique.ChartAreas(0).AxisX.Title = "Frost duration (day)"
            ChartGraphique.ChartAreas(0).AxisY.Title = "Temperature (°C)"
            ChartGraphique.ChartAreas(0).AxisY2.Title = "Elevation (m)"

            'Graphique du soulevement
            ChartSoulevement.Titles("Title1").Text = "Evolution of frost heave and depth"
            ChartSoulevement.Series("Series1").LegendText = "Heave"
            ChartSoulevement.Series("SeriesPenetration").LegendText = "Frost penetration"
            ChartSoulevement.ChartAreas(0).AxisX.Title = "Frost duration (day)"
            ChartSoulevement.ChartAreas(0).AxisY.Title = "Heave (cm)"
            ChartSoulevement.ChartAreas(0).AxisY2.Title = "Elevation (m)"

            'Attention couche drainante
            LabelCapaDrenante.Text = "Attention: the draining layer is not included in the frost analysis. " & vbCrLf & _
           "           Its influence is considered negligible in this case."

        End If

        ' Both language checkboxes on the home form are disabled once this form has applied its
        ' text, so the language chosen here stays fixed for the rest of the session.
        FHome.ChangeToAnglais.Enabled = False
        FHome.ChangeToFrancais.Enabled = False
    End Sub

    ''' <summary>
    ''' CheckedChanged also fires when Checked is changed from code. Unchecking Kersten below
    ''' therefore runs the Kersten handler, and re-checking this item at the end runs this handler
    ''' again through its Checked branch.
    ''' </summary>
    Private Sub MéthodeDeCotéKonrad2009ToolStripMenuItem_CheckedChanged(sender As Object, e As EventArgs) Handles MéthodeDeCotéKonrad2009ToolStripMenuItem.CheckedChanged
        Dim Nbre_couches As Integer

        ' Layers are numbered from 1 to NCouche, and the loop below uses the same 1-based indices
        ' for MateriauCouche, ModeleAUtiliser and the CheckBoxManuel controls.
        Nbre_couches = StructureGel.NCouche
        If MéthodeDeCotéKonrad2009ToolStripMenuItem.CheckState = CheckState.Checked Then
            'S'assure que les deux méthodes ne sont pas sélectionnées en même temps
            MéthodeDeKerstenToolStripMenuItem.Checked = False

            Dim Materiau As String
            ' The group box is looked up by name among the form's direct child controls only. If
            ' no such control is found there, the whole per-layer update is skipped.
            Dim GroupBox1 As GroupBox = DirectCast(Controls("GroupBoxParametreCalculé"), GroupBox)
            If GroupBox1 IsNot Nothing Then
                For i = 1 To Nbre_couches

                    Materiau = StructureGel.MateriauCouche(i)
                    'Prise en compte de la modification du modèle de l'utilisateur
                    If DirectCast(GroupBox1.Controls("CheckBoxManuel" & i), CheckBox).Checked Then
                        StructureGel.ModeleAUtiliser(i) = 3
                    Else
                        ' Both the French and English material names are accepted, and Option
                        ' Compare Text makes the match ignore case. Example: "ASPHALT MIXTURE"
                        ' still gets code 0.
                        If Materiau = "Enrobé Bitumineux" Or Materiau = "Asphalt mixture" Then
                            StructureGel.ModeleAUtiliser(i) = 0
                        ElseIf Materiau = "Couche Isolante" Or Materiau = "Insulating Layer" Then
                            StructureGel.ModeleAUtiliser(i) = 3
                        Else
                            ' Any material that is neither asphalt nor an insulating layer gets
                            ' code 1 under this method. For example, layers asphalt, granular base
                            ' and clay soil with no manual box become 0, 1, 1.
                            StructureGel.ModeleAUtiliser(i) = 1
                        End If
                    End If


                    ' The layer's model code is written before these two calls, so both of them
                    ' work from the code chosen for the method that has just been selected.
                    CalculerKuKfCouche(i)
                    CalculSrLfCouche(i)
                Next
            End If
        End If

        ' If the user clears this item while Kersten is also cleared, it is checked again, so one
        ' of the two methods is always selected. The re-check fires this handler again, which
        ' recomputes every layer with the Côté-Konrad codes.
        If MéthodeDeCotéKonrad2009ToolStripMenuItem.CheckState = CheckState.Unchecked And MéthodeDeKerstenToolStripMenuItem.Checked = False Then MéthodeDeCotéKonrad2009ToolStripMenuItem.Checked = True
    End Sub

    ''' <summary>
    ''' This handler mirrors the Côté-Konrad one. It differs only in which item it unchecks and in
    ''' the code it gives to ordinary materials.
    ''' </summary>
    Private Sub MéthodeDeKerstenToolStripMenuItem_CheckedChanged(sender As Object, e As EventArgs) Handles MéthodeDeKerstenToolStripMenuItem.CheckedChanged
        Dim Nbre_couches As Integer

        Nbre_couches = StructureGel.NCouche
        ' Checking this item unchecks Côté-Konrad. That triggers the Côté-Konrad handler, which
        ' then finds Kersten checked and leaves the selection as it is.
        If MéthodeDeKerstenToolStripMenuItem.CheckState = CheckState.Checked Then
            'S'assure que les deux méthodes ne sont pas sélectionnées en même temps
            MéthodeDeCotéKonrad2009ToolStripMenuItem.Checked = False

            Dim Materiau As String
            Dim GroupBox1 As GroupBox = DirectCast(Controls("GroupBoxParametreCalculé"), GroupBox)
            If GroupBox1 IsNot Nothing Then

                For i = 1 To Nbre_couches

                    Materiau = StructureGel.MateriauCouche(i)
                    'Prise en compte de la modification du modèle de l'utilisateur
                    If DirectCast(GroupBox1.Controls("CheckBoxManuel" & i), CheckBox).Checked Then
                        StructureGel.ModeleAUtiliser(i) = 3
                    Else
                        If Materiau = "Enrobé Bitumineux" Or Materiau = "Asphalt mixture" Then
                            StructureGel.ModeleAUtiliser(i) = 0
                        ElseIf Materiau = "Couche Isolante" Or Materiau = "Insulating Layer" Then
                            StructureGel.ModeleAUtiliser(i) = 3
                        Else
                            ' Under Kersten, ordinary materials get code 2 instead of 1. The same
                            ' asphalt, granular base and clay soil example therefore becomes 0, 2,
                            ' 2, while manual and insulating layers stay at 3.
                            StructureGel.ModeleAUtiliser(i) = 2
                        End If
                    End If

                    ' The two calls run in the same order as in the Côté-Konrad handler, so
                    ' switching method recomputes every layer from 1 to NCouche with its new code.
                    CalculerKuKfCouche(i)
                    CalculSrLfCouche(i)
                Next
            End If
        End If

        ' This is the same guard as in the Côté-Konrad handler: clearing Kersten while Côté-Konrad
        ' is unchecked re-checks Kersten. This prevents the state where no method is selected.
        If MéthodeDeKerstenToolStripMenuItem.CheckState = CheckState.Unchecked And MéthodeDeCotéKonrad2009ToolStripMenuItem.Checked = False Then MéthodeDeKerstenToolStripMenuItem.Checked = True
    End Sub

End Class
