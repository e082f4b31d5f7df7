' Collects the analysis settings chosen on the conditions form into the shared CalculSetup
' structure, and keeps the form's controls consistent with one another. corre_PerformanceModels
' checks the distress-model selections and copies their coefficients into
' CalculSetup.StrLoiEndommagement. corre_temperature stores the one-season air temperature, then
' converts it to a pavement temperature from the asphalt layers already held in
' CalculSetup.StrChaussee. Choosing a season rebinds the air temperature box to a column of
' climaBS, and updateConditions reloads the model lists for paved or unpaved mode. The
' CheckedChanged handlers cascade: a layer checkbox ticks its model checkboxes, which resize their
' panels and restack them.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Partial Public Class frmConditions
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills CalculSetup.StrLoiEndommagement from the form, one block per layer checkbox, and
    ''' records which models are active in the General.PerformanceModel_* booleans. The arrays are
    ''' 1-based. ReDim without Preserve clears them, so each call starts from zeros. The default
    ''' sizes set first are enlarged only for the Pérez-Bilodeau-Doré soil model and the Homsi
    ''' fatigue model.
    ''' </summary>
    Sub corre_PerformanceModels()
        'Procedure that prepares all calculation needed for build the model
        'into STRUCTURE CalculSetup
        Dim i As Integer
        Dim LA As Label
        ' Becomes 1 when a volume field fails its check, and then blocks every copy below.
        Dim cont As Integer = 0
        ' Set only for paved roads. For unpaved runs it stays empty, so none of the volume-based
        ' Kf1 branches further down can match.
        Dim volTypeAC As String = ""
        ReDim CalculSetup.StrLoiEndommagement.ParametreOrniere(3) 'Rutting distress model parameters
        ReDim CalculSetup.StrLoiEndommagement.ParametreFatigue(4) 'Fatigue cracking distress model parameters
        ReDim CalculSetup.StrLoiEndommagement.ParametreVolume(2) 'Volume calculation for dry fatigue criteria
        CalculSetup.StrLoiEndommagement.Valide = 0

        ' The OK/Cancel result is not read. Either button leaves Valide at 0.
        If cbSoil_PD.Text = "" Or cbAC_Fatigue.Text = "" Or cbAC_PD.Text = "" Or cbGranular_PD.Text = "" Then
            ' Reached when any of the four model combo boxes is blank, whether or not its layer
            ' checkbox is ticked; nothing is copied into CalculSetup.
            If General.French = True Then
                MsgBox("Vérifiez les paramètres sélectionnés avant de continuer", MsgBoxStyle.Critical + MsgBoxStyle.OkCancel)
            ElseIf General.English Then
                MsgBox("Check the selected parameters before continuing", MsgBoxStyle.Critical + MsgBoxStyle.OkCancel)
            ElseIf General.Spanish Then
                MsgBox("Compruebe los parámetros seleccionados antes de continuar", MsgBoxStyle.Critical + MsgBoxStyle.OkCancel)
            End If
        Else
            If General.Unpaved = False Then 'Verification the volume values in Asphalt material if dry fatigue model is selected
                volTypeAC = cbAC_Fatigue.Text
                ' Only these three fatigue models need the asphalt and void contents; any other
                ' model name skips both checks.
                Select Case volTypeAC
                    Case "Asphalt Institute", "AASHTO MEPDG 2002", "Norwegian fatigue criteria"
                        If IsNumeric(TextBoxVolumeAsphalt.Text) = False Or TextBoxVolumeAsphalt.Text = "" Then
                            LA = LabelWarning
                            If General.French Then
                                LA.Text = " Veuillez entrer une valeur numérique pour la teneur en bitume en % "
                            ElseIf General.English Then
                                LA.Text = " Please enter a numerical value for the asphalt content in %."
                            ElseIf General.Spanish Then
                                LA.Text = " Por favor, introduzca un valor numérico para el contenido de asfalto en %."
                            End If
                            LA.Visible = True
                            LA.ForeColor = Color.Red
                            cont = 1
                        End If

                        ' Both checks write to LabelWarning, so when both fields are invalid the
                        ' void-content message replaces the asphalt one.
                        If IsNumeric(TextBoxVolumeVide.Text) = False Or TextBoxVolumeVide.Text = "" Then
                            LA = LabelWarning
                            If General.French Then
                                LA.Text = " Veuillez entrer une valeur numérique pour la teneur en vide en % "
                            ElseIf General.English Then
                                LA.Text = " Please enter a numerical value for the void content in %. "
                            ElseIf General.Spanish Then
                                LA.Text = " Por favor, introduzca un valor numérico para el contenido del vacíos en %. "
                            End If
                            LA.Visible = True
                            LA.ForeColor = Color.Red
                            cont = 1
                        End If

                End Select
            End If

            ' Valide is set to 1 only on this path, after every check has passed.
            If cont = 0 Then
                If ckSoil.Checked = True Then 'Verification of soil parameter
                    CalculSetup.StrLoiEndommagement.LoiOrniere = cbSoil_PD.Text
                    ' The name must match the combo box item exactly, the same string
                    ' cbSoil_PD_SelectedIndexChanged tests to show the Pérez panel. Any other soil
                    ' model takes the three-coefficient branch.
                    If cbSoil_PD.Text = "Pérez-Bilodeau-Doré model" Then

                        General.PerformanceModel_Soil_PermDef = True
                        General.PerformanceModel_Soil_Nr = False

                        ' Enlarges the array to indices 0..5 and clears it. Index 0 holds the
                        ' limit-state flag as 1 or 0, and indices 1..5 hold the values read from
                        ' b1_soil through Sw_Soil.
                        ReDim CalculSetup.StrLoiEndommagement.ParametreOrniere(5)

                        If LimitState_Soil.Checked = True Then
                            CalculSetup.StrLoiEndommagement.ParametreOrniere(0) = 1
                        Else
                            CalculSetup.StrLoiEndommagement.ParametreOrniere(0) = 0
                        End If

                        CalculSetup.StrLoiEndommagement.ParametreOrniere(1) = b1_soil.Text
                        CalculSetup.StrLoiEndommagement.ParametreOrniere(2) = c1_Soil.Text
                        CalculSetup.StrLoiEndommagement.ParametreOrniere(3) = b2_Soil.Text
                        CalculSetup.StrLoiEndommagement.ParametreOrniere(4) = gd_Soil.Text
                        CalculSetup.StrLoiEndommagement.ParametreOrniere(5) = Sw_Soil.Text

                    Else
                        General.PerformanceModel_Soil_PermDef = False
                        General.PerformanceModel_Soil_Nr = True

                        ' Index 0 is not written on this branch and stays 0 from the initial
                        ' ReDim.
                        CalculSetup.StrLoiEndommagement.ParametreOrniere(1) = Cr.Text
                        CalculSetup.StrLoiEndommagement.ParametreOrniere(2) = Kr1.Text
                        CalculSetup.StrLoiEndommagement.ParametreOrniere(3) = Kr2.Text
                    End If


                End If

                If ckAC_Fatigue.Checked = True Then 'Verification of AC fatigue parameter
                    General.PerformanceModel_AC_Nf = True
                    CalculSetup.StrLoiEndommagement.LoiFatigue = cbAC_Fatigue.Text
                    If cbAC_Fatigue.Text = "Homsi et al. (2012)" Then
                        ' Homsi uses five coefficients at indices 1..5, so the array grows past
                        ' the default upper bound of 4.
                        ReDim CalculSetup.StrLoiEndommagement.ParametreFatigue(5)
                        CalculSetup.StrLoiEndommagement.ParametreFatigue(1) = Homsi_a.Text
                        CalculSetup.StrLoiEndommagement.ParametreFatigue(2) = Homsi_b.Text
                        CalculSetup.StrLoiEndommagement.ParametreFatigue(3) = Homsi_c.Text
                        CalculSetup.StrLoiEndommagement.ParametreFatigue(4) = Homsi_d.Text
                        CalculSetup.StrLoiEndommagement.ParametreFatigue(5) = Homsi_e.Text
                    Else
                        CalculSetup.StrLoiEndommagement.ParametreFatigue(1) = Cf.Text
                        CalculSetup.StrLoiEndommagement.ParametreFatigue(3) = Kf2.Text
                        CalculSetup.StrLoiEndommagement.ParametreFatigue(4) = Kf3.Text

                        ' A Kf1 box still showing its placeholder text "Kf1", or any text Val
                        ' reads as 0, stores 0 at index 2. For Asphalt Institute and AASHTO MEPDG
                        ' 2002, index 2 is then replaced by the volume-based value computed below.
                        If Kf1.Text = "Kf1" Or Val(Kf1.Text) = 0 Then
                            CalculSetup.StrLoiEndommagement.ParametreFatigue(2) = 0
                        Else
                            CalculSetup.StrLoiEndommagement.ParametreFatigue(2) = Kf1.Text
                        End If

                        If volTypeAC = "Asphalt Institute" Then 'Verification if volume is required for fatigue calculation
                            CalculSetup.StrLoiEndommagement.ParametreVolume(1) = TextBoxVolumeAsphalt.Text
                            CalculSetup.StrLoiEndommagement.ParametreVolume(2) = TextBoxVolumeVide.Text
                            Dim v_bitFAT As Double = TextBoxVolumeAsphalt.Text
                            Dim v_videFAT As Double = TextBoxVolumeVide.Text
                            ' Cd2 = 4.84 × (Vb/(Va+Vb) − 0.69), from asphalt content Vb and void
                            ' content Va, and index 2 becomes 10^Cd2. Example: Vb = 11 and Va = 5
                            ' give 11/16 = 0.6875, so Cd2 = 4.84 × −0.0025 = −0.0121 and index 2 ≈
                            ' 0.9725. The implicit Double conversions rely on the IsNumeric checks
                            ' above.
                            Dim Cd2 As Double = 4.84 * ((v_bitFAT / (v_videFAT + v_bitFAT)) - 0.69)
                            Dim CdFat As Double = Math.Pow(10, Cd2)
                            CalculSetup.StrLoiEndommagement.ParametreFatigue(2) = CdFat
                        End If

                        If volTypeAC = "Norwegian fatigue criteria" Then 'Verification if volume is required for fatigue calculation, in this case the asphalt value will be used for the calculation.
                            ' Index 2 keeps the Kf1 value chosen above; only the two contents are
                            ' passed on in ParametreVolume.
                            CalculSetup.StrLoiEndommagement.ParametreVolume(1) = TextBoxVolumeAsphalt.Text
                            CalculSetup.StrLoiEndommagement.ParametreVolume(2) = TextBoxVolumeVide.Text
                        End If

                        'For AASHTO 2002 model, the input values are used to correct the Kf1 coefficient according to the Eq. 4.44
                        If volTypeAC = "AASHTO MEPDG 2002" Then
                            Dim IRI_Actuel_fat As Double = General.IRI_Hbb
                            ' Cs_fat = 1 / (0.000398 + 0.003602 / (1 + e^(11.02 − 3.49·h/25.4))),
                            ' with h = General.IRI_Hbb. It therefore stays between 250 for large h
                            ' and about 2512.6 as h falls. Example: h = 25.4 gives e^7.53 ≈ 1863
                            ' and Cs ≈ 2500; h = 101.6 gives e^−2.94 ≈ 0.053 and Cs ≈ 262.
                            Dim Cs_fat As Double = 1 / (0.000398 + 0.003602 / (1 + (Math.Exp(11.02 - 3.49 * IRI_Actuel_fat / 25.4))))
                            Dim v_bitFAT As Double = TextBoxVolumeAsphalt.Text
                            Dim v_videFAT As Double = TextBoxVolumeVide.Text
                            Dim Cd2 As Double = 4.84 * ((v_bitFAT / (v_videFAT + v_bitFAT)) - 0.69)
                            Dim CdFat As Double = Math.Pow(10, Cd2)
                            ' Same Cd correction as the Asphalt Institute branch, multiplied by
                            ' Cs_fat. With Vb = 11, Va = 5 and h = 25.4, index 2 ≈ 0.9725 × 2500 ≈
                            ' 2431.
                            CalculSetup.StrLoiEndommagement.ParametreFatigue(2) = CdFat * Cs_fat
                        End If
                    End If
                Else
                    General.PerformanceModel_AC_Nf = False
                End If

                If ckAC_PD.Checked = True Then 'Verification of AC rutting parameter
                    General.PerformanceModel_AC_PermDef = True
                    CalculSetup.StrLoiEndommagement.LoiPermDefAC = cbAC_PD.Text
                    ' Six values go to indices 1..6, taken straight from the text boxes with no
                    ' check here; index 0 is unused.
                    ReDim CalculSetup.StrLoiEndommagement.ParametrePermDefAC(6)
                    CalculSetup.StrLoiEndommagement.ParametrePermDefAC(1) = AC_Kr1.Text
                    CalculSetup.StrLoiEndommagement.ParametrePermDefAC(2) = AC_Kr2.Text
                    CalculSetup.StrLoiEndommagement.ParametrePermDefAC(3) = AC_Kr3.Text
                    CalculSetup.StrLoiEndommagement.ParametrePermDefAC(4) = AC_br1.Text
                    CalculSetup.StrLoiEndommagement.ParametrePermDefAC(5) = AC_br2.Text
                    CalculSetup.StrLoiEndommagement.ParametrePermDefAC(6) = AC_br3.Text
                Else
                    General.PerformanceModel_AC_PermDef = False
                End If

                If ckGranular_PD.Checked = True Then 'Verification of granular layers parameters
                    General.PerformanceModel_Granular_PermDef = True
                    CalculSetup.StrLoiEndommagement.LoiPermDefGranular = cbGranular_PD.Text
                    ' Row i holds the parameters of granular layer i. Columns 0..5 follow the
                    ' Pérez soil layout: limit-state flag, then b1, c1, b2, gd, Sw. The first
                    ' dimension is sized by Ncapas while the loop runs to NGranulares, so
                    ' NGranulares must not exceed Ncapas.
                    ReDim CalculSetup.StrLoiEndommagement.ParametrePermDefGranular(General.Ncapas, 5)
                    For i = 1 To General.NGranulares
                        ' Controls are found by name in pnlTablaGranular, and all six must exist
                        ' for every row. A missing name returns Nothing, and reading its value
                        ' then throws.
                        Dim a1 As CheckBox = pnlTablaGranular.Controls.Item("ckLimitState" & i)
                        Dim b1 As Label = pnlTablaGranular.Controls.Item("b1_" & i)
                        Dim c1 As Label = pnlTablaGranular.Controls.Item("c1_" & i)
                        Dim b2 As Label = pnlTablaGranular.Controls.Item("b2_" & i)
                        Dim gd As TextBox = pnlTablaGranular.Controls.Item("gd_" & i)
                        Dim Sw As TextBox = pnlTablaGranular.Controls.Item("Sw_" & i)

                        If a1.Checked = True Then
                            CalculSetup.StrLoiEndommagement.ParametrePermDefGranular(i, 0) = 1
                        Else
                            CalculSetup.StrLoiEndommagement.ParametrePermDefGranular(i, 0) = 0
                        End If

                        CalculSetup.StrLoiEndommagement.ParametrePermDefGranular(i, 1) = b1.Text
                        CalculSetup.StrLoiEndommagement.ParametrePermDefGranular(i, 2) = c1.Text
                        CalculSetup.StrLoiEndommagement.ParametrePermDefGranular(i, 3) = b2.Text
                        CalculSetup.StrLoiEndommagement.ParametrePermDefGranular(i, 4) = gd.Text
                        CalculSetup.StrLoiEndommagement.ParametrePermDefGranular(i, 5) = Sw.Text
                    Next
                Else
                    General.PerformanceModel_Granular_PermDef = False
                End If

                CalculSetup.StrLoiEndommagement.Valide = 1

            End If
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds CalculSetup.StrTemperature. The arrays are cleared to one unused slot, then
    ''' Enregistrertemperature stores the season and air temperature.
    ''' RecalculerTemperatureRevetement reads TemperatureAir and NSaison, so it must run after that.
    ''' Valide is set to 1 even when the pavement conversion is skipped.
    ''' </summary>
    Sub corre_temperature()

        CalculSetup.StrTemperature.NSaison = 0
        ReDim CalculSetup.StrTemperature.Temperature(0)
        ReDim CalculSetup.StrTemperature.NomSaison(0)
        ReDim CalculSetup.StrTemperature.DureeSaison(0)

        ' lecture des temperatures mensuelles
        Enregistrertemperature()

        ' calcul des temperatures de revetement
        RecalculerTemperatureRevetement()

        CalculSetup.StrTemperature.Valide = 1


    End Sub

    ''' <summary>
    ''' Builds local 1-based arrays holding one season at index 1 and assigns them to CalculSetup,
    ''' so index 0 of each array is unused. Temperature and TemperatureAir both receive the air
    ''' value. Temperature keeps it unless the pavement conversion replaces it.
    ''' </summary>
    Private Sub Enregistrertemperature()

        Dim n, NSaison, i As Integer
        Dim Temperature() As Double
        Dim NomSaison() As String
        Dim DureeSaison() As Double
        Dim TemperatureAir() As Double

        ' Nombre de saison, un seul pour le moment
        NSaison = 1
        ReDim Temperature(NSaison)
        ReDim NomSaison(NSaison)
        ReDim DureeSaison(NSaison)
        ReDim TemperatureAir(NSaison)

        ' La saison,
        n = 1

        Temperature(n) = AirTemp.Value
        ' Index −1, when nothing is selected, is stored as summer, like the air temperature binding.
        If cbSeason.SelectedIndex <= 0 Then
            NomSaison(n) = "Été"
        ElseIf cbSeason.SelectedIndex = 1 Then
            NomSaison(n) = "Automne"
        ElseIf cbSeason.SelectedIndex = 2 Then
            NomSaison(n) = "Hiver"
        ElseIf cbSeason.SelectedIndex = 3 Then
            NomSaison(n) = "Début Printemps"
        Else
            NomSaison(n) = "Fin Printemps"
        End If

        ' The single season covers the whole year, 365 days. TypeTemperature 1 is the value
        ' RecalculerTemperatureRevetement requires before it converts anything.
        DureeSaison(n) = 365
        CalculSetup.StrTemperature.TypeTemperature = 1
        TemperatureAir(n) = AirTemp.Value

        CalculSetup.StrTemperature.NSaison = NSaison
        CalculSetup.StrTemperature.Temperature = Temperature
        CalculSetup.StrTemperature.TemperatureAir = TemperatureAir
        CalculSetup.StrTemperature.NomSaison = NomSaison
        CalculSetup.StrTemperature.DureeSaison = DureeSaison

    End Sub
    ''' <summary>
    ''' Converts each season's air temperature to a pavement temperature. This happens only when
    ''' StrChaussee.Valide is 1 and TypeTemperature is 1; otherwise Temperature keeps the air value.
    ''' </summary>
    Private Sub RecalculerTemperatureRevetement()
        'Procedure that recalcuate the air temperature in pavement temperatures dependent on the PISAC situations
        '08-09-2020 Remove condition cbLimitState

        Dim NCoucheAC As Double  'Variables declarations
        Dim ConstanteTemp As Double = 0
        Dim ConstanteVitesseVent As Double
        If CalculSetup.StrChaussee.Valide = 1 Then
            If CalculSetup.StrTemperature.TypeTemperature = 1 Then
                NCoucheAC = CalculSetup.StrChaussee.NCouche  ' Compute ACTot: the total thickness of AC layer (PISAC is carried out if > 0 )

                ' Sums the thickness of the consecutive asphalt layers from the top, matching the
                ' material name in French or English. Setting j to NCoucheAC ends the loop after
                ' the first non-asphalt layer, because Next then steps past the bound. Asphalt
                ' layers lower down are not counted.
                For j = 1 To NCoucheAC
                    If CalculSetup.StrChaussee.MateriauCouche(j) = "Enrobé bitumineux" Or CalculSetup.StrChaussee.MateriauCouche(j) = "Asphalt mixture" Then
                        ConstanteTemp = ConstanteTemp + CalculSetup.StrChaussee.EpaisseurCouche(j)  ' Compute ACTot from layers of AC
                    Else
                        j = NCoucheAC
                    End If
                Next j
                Dim Nsaisontemp As Double = CalculSetup.StrTemperature.NSaison   'Assigning values
                Dim TempAirMens(Nsaisontemp) As Double
                Dim TempesRev(Nsaisontemp) As Double
                Dim ConstanteVent As Double
                ' If the top layer is not asphalt, ConstanteTemp stays 0 and the divisor below is
                ' 4.
                ConstanteVent = ConstanteTemp / 3 'Determination of the constant value according to Eq. 4.37
                For i = 1 To Nsaisontemp
                    TempAirMens(i) = CalculSetup.StrTemperature.TemperatureAir(i)
                    TempAirMens(i) = (TempAirMens(i) * 9 / 5) + 32  ' Conversion to Fahrenheit
                    ' In °F: Tpav = Ta(1 + 1/(z+4)) − 34/(z+4) + 6, with z = thickness sum / 3.
                    ' Example: a sum of 12 gives z = 4, and air at 20 °C is 68 °F. Then 68 × 1.125
                    ' − 4.25 + 6 = 78.25 °F, which is 25.69 °C after conversion and rounding.
                    TempesRev(i) = TempAirMens(i) * (1 + (1 / (ConstanteVent + 4))) - (34 / (ConstanteVent + 4)) + 6 'Monthly temperature conversion according to Eq 4.36
                    TempesRev(i) = (TempesRev(i) - 32) * 5 / 9  ' Conversion to Celsius
                    TempesRev(i) = Math.Round(TempesRev(i), 2)  ' round 2 deci
                Next i

                ' Replaces the air values in Temperature with the rounded pavement values;
                ' TemperatureAir still holds the air values.
                CalculSetup.StrTemperature.Temperature = TempesRev
            End If
        End If

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cbSeason.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Wired to cbSeason. Rebinding here makes AirTemp show the chosen season's temperature, which
    ''' Enregistrertemperature reads later.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbSeason.SelectedIndexChanged
        update_Season()

    End Sub
    Sub update_Season()

        ' Clearing first is required because a control cannot hold two bindings to the same
        ' property; adding "Text" again would throw. The index order is 0 summer, 1 fall, 2
        ' winter, 3 early spring, 4 late spring, matching the season names Enregistrertemperature
        ' stores. Any other index, including −1, binds to summer.
        AirTemp.DataBindings.Clear()

        If cbSeason.SelectedIndex = 1 Then ' Automne
            AirTemp.DataBindings.Add("Text", climaBS, "TemperatureAutomne")
        ElseIf cbSeason.SelectedIndex = 2 Then ' Hiver
            AirTemp.DataBindings.Add("Text", climaBS, "TemperatureHiver")

        ElseIf cbSeason.SelectedIndex = 3 Then 'Début du printemps
            AirTemp.DataBindings.Add("Text", climaBS, "TemperatureDebutPrintemps")

        ElseIf cbSeason.SelectedIndex = 4 Then 'Fin du printemps
            AirTemp.DataBindings.Add("Text", climaBS, "TemperatureFinPrintemps")

        Else ' Été
            AirTemp.DataBindings.Add("Text", climaBS, "TemperatureEte")
        End If
    End Sub

    ''' <summary>
    ''' Does the same season rebinding as update_Season, then reloads the distress-model lists and
    ''' the climate table. The soil list is filled from category "Ornierage" for paved roads and
    ''' "Unpaved" otherwise. Setting ckAC and ckGranular raises their CheckedChanged handlers, which
    ''' tick or clear the model checkboxes under them.
    ''' </summary>
    Sub updateConditions()
        ' Mets a jour la temperature de revetement et les charges en fonction de la saison

        AirTemp.DataBindings.Clear()
        If cbSeason.SelectedIndex = 1 Then ' Automne
            AirTemp.DataBindings.Add("Text", climaBS, "TemperatureAutomne")
        ElseIf cbSeason.SelectedIndex = 2 Then ' Hiver
            AirTemp.DataBindings.Add("Text", climaBS, "TemperatureHiver")
        ElseIf cbSeason.SelectedIndex = 3 Then 'Début du printemps
            AirTemp.DataBindings.Add("Text", climaBS, "TemperatureDebutPrintemps")
        ElseIf cbSeason.SelectedIndex = 4 Then 'Fin du printemps
            AirTemp.DataBindings.Add("Text", climaBS, "TemperatureFinPrintemps")
        Else ' Été
            AirTemp.DataBindings.Add("Text", climaBS, "TemperatureEte")

        End If

        ' Mettre a jour les categories a aller chercher dans la BD 
        loiEndomagement_TA.FillByCategorie(climaDS.LoiEndommagement, "Fatigue")
        loiEndomagement_TA.FillByCategorie(PermDefAC_DS.LoiEndommagement, "ruttingAC")

        If General.Unpaved = False Then
            loiEndomagement_TA.FillByCategorie(Soil_DS.LoiEndommagement, "Ornierage")
            ckAC.Checked = True
            ckAC.Enabled = True
            ckGranular.Checked = True
            ckGranular.Enabled = True

        Else
            loiEndomagement_TA.FillByCategorie(Soil_DS.LoiEndommagement, "Unpaved")
            ckAC.Checked = False
            ckAC.Enabled = False
            ckGranular.Checked = False
            ckGranular.Enabled = False
        End If

        ' The climate table is filled after the rebinding, and CalculerCoefficient runs last, once
        ' that data is loaded.
        climaTA.Fill(climaDS.ConditionClimatique)

        CalculerCoefficient()

    End Sub

    ''' <summary>
    ''' Applies only the paved/unpaved checkbox states from updateConditions, without reloading any
    ''' data. The changes cascade through cbAC_CheckedChanged and cbGranular_CheckedChanged.
    ''' </summary>
    Sub show_unpaved_paved()

        If General.Unpaved = False Then
            ckAC.Checked = True
            ckAC.Enabled = True
            ckGranular.Checked = True
            ckGranular.Enabled = True
        Else
            ckAC.Checked = False
            ckAC.Enabled = False
            ckGranular.Checked = False
            ckGranular.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Marks the main window's condition panel yellow on every close attempt. Unless General.cierre
    ''' is True, the close is cancelled and the form is only hidden, so its selections survive for
    ''' the next showing. cierre is reset afterwards, so only the close that follows setting it
    ''' really closes the form. The active MDI child of frmStart must be a frmMain, or the cast
    ''' throws.
    ''' </summary>
    Private Sub frmConditions_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.FormClosing
        Dim LA As Panel
        Dim i As Integer

        LA = CType(frmStart.ActiveMdiChild, frmMain).pnlCondition
        LA.BackColor = Color.Yellow

        If General.cierre = False Then
            e.Cancel = True
            Me.Hide()
        End If

        General.cierre = False

    End Sub

    ''' <summary>
    ''' Sets captions for the current language. cbSeason must already hold five items, or the
    ''' indexed assignment throws. The Spanish branch changes only the season items, so every other
    ''' caption keeps its current text.
    ''' </summary>
    Sub language_Conditions()

        If General.French = True Then
            Me.Text = "Paramètres d'analyse"
            cbSeason.Items(0) = "Été"
            cbSeason.Items(1) = "Automne"
            cbSeason.Items(2) = "Hiver"
            cbSeason.Items(3) = "Début du printemps"
            cbSeason.Items(4) = "Fin du printemps"
            lbAirTemp.Text = "Temp. de l'air (°C)"
            ckDataBase.Text = "Température de la base de données"
            ckUserValue.Text = "Température définie par l'utilisateur"
            lbStation.Text = "Station météorologique "
            lbSeason.Text = "Saison"
            Label36.Text = "Vérifier les paramètres de"
            lbl_AC.Text = "- Enrobés bitumineux"
            lbl_Granular.Text = "- Matériaux granulaires"
            lbl_Subgrade.Text = "- Sol"

            TabControl1.TabPages.Item(0).Text = "Enrobé bitumineux"
            TabControl1.TabPages.Item(1).Text = "Matériaux granulaires"
            TabControl1.TabPages.Item(2).Text = "Sol"

            ckAC.Text = "Enrobé bitumineux"
            ckAC_Fatigue.Text = "Fatigue"
            ckAC_PD.Text = "Déformation permanente"
            Label53.Text = "Données pour le calcul de Kf1:"
            Label51.Text = "Teneur en bitume (%)"
            Label52.Text = "Teneur en vides (%)"


            ckGranular.Text = "Couches granulaires"
            ckGranular_PD.Text = "Déformation permanente"
            Label17.Text = "Couche"
            Label19.Text = "Paramètres"
            Label20.Text = "État limite"

            ckSoil.Text = "Sol"
            ckSoil_PD.Text = "Déformation permanente"
            Label37.Text = "Paramètres"
            LimitState_Soil.Text = "Inclure l'analyse de l'état limite"

            HelpToolStripMenuItem.Text = "Aide"
            ContentToolStripMenuItem.Text = "Guide utilisateur"

            btnValidate.Text = "Valider"


        ElseIf General.English = True Then
            Me.Text = "Analysis parameters"
            cbSeason.Items(0) = "Summer"
            cbSeason.Items(1) = "Fall"
            cbSeason.Items(2) = "Winter"
            cbSeason.Items(3) = "Early Spring"
            cbSeason.Items(4) = "Late Spring"
            lbAirTemp.Text = "Air Temp. (°C)"
            ckDataBase.Text = "Temperature from database"
            ckUserValue.Text = "User-defined temperature"
            lbStation.Text = "Reference weather station"
            lbSeason.Text = "Season"
            Label36.Text = "Review parameters"
            lbl_AC.Text = "- Asphalt concrete"
            lbl_Granular.Text = "- Granular material"
            lbl_Subgrade.Text = "- Subgrade"

            TabControl1.TabPages.Item(0).Text = "Asphalt concrete"
            TabControl1.TabPages.Item(1).Text = "Granular materials"
            TabControl1.TabPages.Item(2).Text = "Subgrade soil"

            ckAC.Text = "Asphalt concrete layer"
            ckAC_Fatigue.Text = "Fatigue"
            ckAC_PD.Text = "Permanent Deformation"
            Label53.Text = "Data for Kf1 calculation:"
            Label51.Text = "Asphalt content (%)"
            Label52.Text = "Voids content (%)"

            ckGranular.Text = "Granular layers"
            ckGranular_PD.Text = "Permanent Deformation"
            Label17.Text = "Layer"
            Label19.Text = "Parameters"
            Label20.Text = "Limit state"

            ckSoil.Text = "Subgrade soil"
            ckSoil_PD.Text = "Permanent Deformation"
            Label37.Text = "Parameters"
            LimitState_Soil.Text = "Include limit state analysis"


            btnValidate.Text = "Validate"

            HelpToolStripMenuItem.Text = "Help"
            ContentToolStripMenuItem.Text = "Content"
        ElseIf General.Spanish = True Then
            cbSeason.Items(0) = "Verano"
            cbSeason.Items(1) = "Otoño"
            cbSeason.Items(2) = "Invierno"
            cbSeason.Items(3) = "Primavera (principio)"
            cbSeason.Items(4) = "Primavera (finales)"

        End If

    End Sub

    ''' <summary>
    ''' Each of this pair of handlers ticks the other box when its own is cleared, and clears it
    ''' when its own is ticked. Setting the other box raises the other handler, but this stops after
    ''' one step because CheckedChanged fires only when the value actually changes.
    ''' </summary>
    Private Sub ckDataBase_CheckedChanged(sender As Object, e As EventArgs) Handles ckDataBase.CheckedChanged
        If ckDataBase.Checked = True Then
            ckUserValue.Checked = False
            cbStation.Enabled = True
            cbSeason.Enabled = True
            AirTemp.Enabled = False
            Try
                ' An index beyond the station list throws, and the empty Catch then leaves the
                ' station selection unchanged.
                cbStation.SelectedIndex = 80

            Catch ex As Exception

            End Try
        Else
            ckUserValue.Checked = True
            cbStation.Enabled = False
            cbSeason.Enabled = False
            AirTemp.Enabled = True
        End If
    End Sub

    Private Sub ckUserValue_CheckedChanged(sender As Object, e As EventArgs) Handles ckUserValue.CheckedChanged
        If ckUserValue.Checked = True Then
            ckDataBase.Checked = False
            cbStation.Enabled = False
            cbSeason.Enabled = False
            AirTemp.Enabled = True
        Else
            ckDataBase.Checked = True
            cbStation.Enabled = True
            cbSeason.Enabled = True
            AirTemp.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Ticking or clearing the layer box does the same to both model boxes. Their own handlers then
    ''' resize pnlFatigue and pnlDefPerm_AC and restack them.
    ''' </summary>
    Private Sub cbAC_CheckedChanged(sender As Object, e As EventArgs) Handles ckAC.CheckedChanged

        If ckAC.Checked = True Then
            ckAC_Fatigue.Checked = True
            ckAC_Fatigue.Enabled = True
            cbAC_Fatigue.Enabled = True
            ckAC_PD.Checked = True
            ckAC_PD.Enabled = True
            cbAC_PD.Enabled = True

        Else
            ckAC_Fatigue.Checked = False
            ckAC_Fatigue.Enabled = False
            cbAC_Fatigue.Enabled = False
            ckAC_PD.Checked = False
            ckAC_PD.Enabled = False
            cbAC_PD.Enabled = False
        End If

    End Sub

    Private Sub cbGranular_CheckedChanged(sender As Object, e As EventArgs) Handles ckGranular.CheckedChanged
        If ckGranular.Checked = True Then
            ckGranular_PD.Checked = True
            ckGranular_PD.Enabled = True
            cbGranular_PD.Enabled = True
        Else
            ckGranular_PD.Checked = False
            ckGranular_PD.Enabled = False
            cbGranular_PD.Enabled = False
        End If
    End Sub

    Private Sub cbSoil_CheckedChanged(sender As Object, e As EventArgs) Handles ckSoil.CheckedChanged
        If ckSoil.Checked = True Then

            ckSoil_PD.Checked = True
            ckSoil_PD.Enabled = True
            cbSoil_PD.Enabled = True

        Else
            ckSoil_PD.Checked = False
            ckSoil_PD.Enabled = False
            cbSoil_PD.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' reposicionar_AC must follow each resize, because the rutting panel's position depends on
    ''' this panel's height.
    ''' </summary>
    Private Sub ckAC_Fatigue_CheckedChanged(sender As Object, e As EventArgs) Handles ckAC_Fatigue.CheckedChanged
        If ckAC_Fatigue.Checked = True Then
            cbAC_Fatigue.Enabled = True
            pnlFatigue.Size = New Size(800, 145)
        Else
            cbAC_Fatigue.Enabled = False
            pnlFatigue.Size = New Size(165, 30)
        End If
        reposicionar_AC()
    End Sub

    Private Sub ckAC_PD_CheckedChanged(sender As Object, e As EventArgs) Handles ckAC_PD.CheckedChanged
        If ckAC_PD.Checked = True Then
            cbAC_PD.Enabled = True
            pnlDefPerm_AC.Size = New Size(800, 130)
        Else
            cbAC_PD.Enabled = False
            pnlDefPerm_AC.Size = New Size(165, 30)
        End If

        reposicionar_AC()
    End Sub
    ''' <summary>
    ''' Places pnlDefPerm_AC 10 pixels below the bottom of pnlFatigue, at the same X. Example: with
    ''' pnlFatigue at Y = 20, it lands at Y = 175 when expanded (height 145) and at Y = 60 when
    ''' collapsed (height 30).
    ''' </summary>
    Sub reposicionar_AC()
        Dim x_fat As Double = pnlFatigue.Location.X
        Dim y_fat As Double = pnlFatigue.Location.Y
        Dim tam_fat As Double = pnlFatigue.Size.Height
        pnlDefPerm_AC.Location = New Point(x_fat, y_fat + tam_fat + 10)

    End Sub
    ''' <summary>
    ''' Unlike the asphalt panels, the granular and soil panels are resized without moving any
    ''' neighbouring panel.
    ''' </summary>
    Private Sub ckGranular_PD_CheckedChanged(sender As Object, e As EventArgs) Handles ckGranular_PD.CheckedChanged
        If ckGranular_PD.Checked = True Then
            cbGranular_PD.Enabled = True
            pnlGranular.Size = New Size(820, 290)
        Else
            cbGranular_PD.Enabled = False
            pnlGranular.Size = New Size(165, 30)


        End If

    End Sub

    Private Sub ckSoil_PD_CheckedChanged(sender As Object, e As EventArgs) Handles ckSoil_PD.CheckedChanged
        If ckSoil_PD.Checked = True Then
            cbSoil_PD.Enabled = True
            pnlSoil.Size = New Size(820, 290)
        Else
            cbSoil_PD.Enabled = False
            pnlSoil.Size = New Size(165, 30)
        End If
    End Sub

    ''' <summary>
    ''' Shows the extra Pérez inputs only for that exact model name, the same test
    ''' corre_PerformanceModels uses before reading b1_soil through Sw_Soil.
    ''' </summary>
    Private Sub cbSoil_PD_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbSoil_PD.SelectedIndexChanged
        If cbSoil_PD.Text = "Pérez-Bilodeau-Doré model" Then pnlSoil_PerezModel.Visible = True Else pnlSoil_PerezModel.Visible = False

    End Sub

End Class
