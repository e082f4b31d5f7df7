' Sets up the pavement conditions form, fills the granular-layer table from the validated
' structure and, on validation, copies the chosen conditions onto the active main window. Load
' runs updateConditions, picks starting combo entries and then runs CalculerCoefficient.
' update_GranularesAndSoil reads the shared StrChaussee and NuevaCapa and writes NGranulares,
' which later steps read. Validation depends on the green status labels, on corre_temperature and
' corre_PerformanceModels, and on the Valide flags they leave behind. Only when all of these pass
' is the main form's performance table rebuilt and this form hidden.
Partial Public Class frmConditions
    Inherits System.Windows.Forms.Form

#Region "Update bd_Perez and Bd_Homsi BD "
    '==================================================================================
    '------------------------ FORM CONDITIONS ----------------------------------------
    '==================================================================================
    Sub frmConditions_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        updateConditions()
        ' Index 80 needs the station list to hold at least 81 items, or setting SelectedIndex
        ' throws ArgumentOutOfRangeException; the other combos need at least one item.
        cbStation.SelectedIndex = 80
        cbSeason.SelectedIndex = 0
        cbAC_Fatigue.SelectedIndex = 0
        cbGranular_PD.SelectedIndex = 0
        cbSoil_PD.SelectedIndex = 0
        'Calculer les coefficients de conversion a partir des équations.
        CalculerCoefficient()
    End Sub
    ''' <summary>
    ''' Builds the granular layer rows from the new layers of StrChaussee, loads the default and
    ''' material parameters for each row, sets NGranulares to the number of rows shown, and takes
    ''' the asphalt volumes of the structure.
    ''' </summary>
    Sub update_GranularesAndSoil()
        ' ngComparer numbers the granular rows being filled, and iden counts every new layer. For
        ' new layers asphalt, granular, granular, iden becomes 1, 2, 3 and ngComparer 1, 2, so
        ' table row 1 shows layer 2 and row 2 shows layer 3.
        Dim ngComparer As Integer = 0
        Dim iden As Integer = 0
        ' The soil dataset is filled twice into the same table, first for the key "Default" and
        ' then for "Soil", always in that order.
        PerezBilodeauDoreTableAdapter.FillByMaterial(PerezModel_SoilDS.PerezBilodeauDore, "Default", True)
        PerezBilodeauDoreTableAdapter.FillByMaterial(PerezModel_SoilDS.PerezBilodeauDore, "Soil", False)
        'Vider toutes les couches
        For i = 1 To 10 Step 1
            Dim Layer = DirectCast(pnlTablaGranular.Controls("Layer" & i), Label)
            Dim Material = DirectCast(pnlTablaGranular.Controls("Material" & i), Label)
            Dim cbMaterial = DirectCast(pnlTablaGranular.Controls("cbMaterial" & i), ComboBox)
            Dim ckLimitState = DirectCast(pnlTablaGranular.Controls("ckLimitState" & i), CheckBox)
            Dim b1 = DirectCast(pnlTablaGranular.Controls("b1_" & i), Label)
            Dim c1 = DirectCast(pnlTablaGranular.Controls("c1_" & i), Label)
            Dim b2 = DirectCast(pnlTablaGranular.Controls("b2_" & i), Label)
            Dim dg = DirectCast(pnlTablaGranular.Controls("gd_" & i), TextBox)
            Dim Sw = DirectCast(pnlTablaGranular.Controls("Sw_" & i), TextBox)

            Layer.Visible = False
            Material.Visible = False
            cbMaterial.Visible = False
            ckLimitState.Visible = False
            b1.Visible = False
            c1.Visible = False
            b2.Visible = False
            dg.Visible = False
            Sw.Visible = False
        Next

        ' Index 0 of MateriauCouche is never visited, and NuevaCapa is read with the same index,
        ' so it must be at least as long as MateriauCouche.
        For i = 1 To StrChaussee.MateriauCouche.Length - 1 Step 1
            'Vérifier si les couches sont des nouvelles couches
            If NuevaCapa(i) = 1 Then
                iden = iden + 1
                'Vérifier si la couche est de granulaire ou sol
                If StrChaussee.MateriauCouche(i) = "Matériaux granulaire" Or StrChaussee.MateriauCouche(i) = "Granular material" Then
                    ngComparer = ngComparer + 1
                    'Renommer tous les labels avec les paramètres de la couche actuelle
                    Dim Layer = DirectCast(pnlTablaGranular.Controls("Layer" & ngComparer.ToString), Label)
                    Dim Material = DirectCast(pnlTablaGranular.Controls("Material" & ngComparer.ToString), Label)
                    Dim cbMaterial = DirectCast(pnlTablaGranular.Controls("cbMaterial" & ngComparer.ToString), ComboBox)
                    Dim ckLimitState = DirectCast(pnlTablaGranular.Controls("ckLimitState" & ngComparer.ToString), CheckBox)
                    Dim b1 = DirectCast(pnlTablaGranular.Controls("b1_" & ngComparer.ToString), Label)
                    Dim c1 = DirectCast(pnlTablaGranular.Controls("c1_" & ngComparer.ToString), Label)
                    Dim b2 = DirectCast(pnlTablaGranular.Controls("b2_" & ngComparer.ToString), Label)
                    Dim dg = DirectCast(pnlTablaGranular.Controls("gd_" & ngComparer), TextBox)
                    Dim Sw = DirectCast(pnlTablaGranular.Controls("Sw_" & ngComparer), TextBox)

                    ' The Integer iden is converted implicitly to text, so the label shows the
                    ' layer's position among all new layers, not among granular rows.
                    Layer.Text = iden
                    Material.Text = StrChaussee.typeMaterial(i)
                    'Remplir les valeurs par défaut dans les labels k1 et n1 selon le materiau
                    If ngComparer = 1 Then
                        PerezBilodeauDoreTableAdapter.FillByMaterial(PerezModel_DS_1.PerezBilodeauDore, "Default", True)
                        PerezBilodeauDoreTableAdapter.FillByMaterial(PerezModel_DS_1.PerezBilodeauDore, Material.Text, False)
                    ElseIf ngComparer = 2 Then
                        PerezBilodeauDoreTableAdapter.FillByMaterial(PerezModel_DS_2.PerezBilodeauDore, "Default", True)
                        PerezBilodeauDoreTableAdapter.FillByMaterial(PerezModel_DS_2.PerezBilodeauDore, Material.Text, False)
                    ElseIf ngComparer = 3 Then
                        PerezBilodeauDoreTableAdapter.FillByMaterial(PerezModel_DS_3.PerezBilodeauDore, "Default", True)
                        PerezBilodeauDoreTableAdapter.FillByMaterial(PerezModel_DS_3.PerezBilodeauDore, Material.Text, False)
                    ElseIf ngComparer = 4 Then
                        PerezBilodeauDoreTableAdapter.FillByMaterial(PerezModel_DS_4.PerezBilodeauDore, "Default", True)
                        PerezBilodeauDoreTableAdapter.FillByMaterial(PerezModel_DS_4.PerezBilodeauDore, Material.Text, False)
                    ElseIf ngComparer = 5 Then
                        PerezBilodeauDoreTableAdapter.FillByMaterial(PerezModel_DS_5.PerezBilodeauDore, "Default", True)
                        PerezBilodeauDoreTableAdapter.FillByMaterial(PerezModel_DS_5.PerezBilodeauDore, Material.Text, False)
                    ElseIf ngComparer = 6 Then
                        PerezBilodeauDoreTableAdapter.FillByMaterial(PerezModel_DS_6.PerezBilodeauDore, "Default", True)
                        PerezBilodeauDoreTableAdapter.FillByMaterial(PerezModel_DS_6.PerezBilodeauDore, Material.Text, False)
                    ElseIf ngComparer = 7 Then
                        PerezBilodeauDoreTableAdapter.FillByMaterial(PerezModel_DS_7.PerezBilodeauDore, "Default", True)
                        PerezBilodeauDoreTableAdapter.FillByMaterial(PerezModel_DS_7.PerezBilodeauDore, Material.Text, False)
                    ElseIf ngComparer = 8 Then
                        PerezBilodeauDoreTableAdapter.FillByMaterial(PerezModel_DS_8.PerezBilodeauDore, "Default", True)
                        PerezBilodeauDoreTableAdapter.FillByMaterial(PerezModel_DS_8.PerezBilodeauDore, Material.Text, False)
                    ElseIf ngComparer = 9 Then
                        PerezBilodeauDoreTableAdapter.FillByMaterial(PerezModel_DS_9.PerezBilodeauDore, "Default", True)
                        PerezBilodeauDoreTableAdapter.FillByMaterial(PerezModel_DS_9.PerezBilodeauDore, Material.Text, False)
                    ElseIf ngComparer = 10 Then
                        PerezBilodeauDoreTableAdapter.FillByMaterial(PerezModel_DS_10.PerezBilodeauDore, "Default", True)
                        PerezBilodeauDoreTableAdapter.FillByMaterial(PerezModel_DS_10.PerezBilodeauDore, Material.Text, False)
                    End If

                    ' A row becomes visible only after its dataset has been filled, so rows for
                    ' layers that are not granular stay hidden.
                    Layer.Visible = True
                    Material.Visible = True
                    cbMaterial.Visible = True
                    ckLimitState.Visible = True
                    b1.Visible = True
                    c1.Visible = True
                    b2.Visible = True
                    dg.Visible = True
                    Sw.Visible = True
                End If
            End If
        Next
        'Nombre de couche sélectionées
        NGranulares = ngComparer
        ' The asphalt volumes, and the Kf1 they give, come from the validated structure, also under
        ' the model that an opened project chose before its structure was validated.
        cbAC_Fatigue_SelectedIndexChanged(cbAC_Fatigue, EventArgs.Empty)
    End Sub
#End Region

#Region "Boutons des Conditions"
    '###################################################################################
    'Section des boutons d'événements
    '================ Button Validate Conditions =======================
    Private Sub btnValidate_Click(sender As System.Object, e As System.EventArgs) Handles btnValidate.Click
        ' The active MDI child of frmStart must be a frmMain. A different form type makes the
        ' implicit conversion throw InvalidCastException, and having no active child leaves Form
        ' as Nothing when it is used later in this method.
        Dim Form As frmMain
        Form = frmStart.ActiveMdiChild

        ' The three status labels serve as validity flags: only when all three are green do the
        ' correction routines run.
        If lbl_AC.ForeColor = Color.Green And lbl_Granular.ForeColor = Color.Green And lbl_Subgrade.ForeColor = Color.Green Then
            ' Both correction routines run before the flags are read, because the next check uses
            ' the StrLoiEndommagement and StrTemperature Valide values they leave behind.
            corre_temperature()
            corre_PerformanceModels()
            ' When either flag is not 1, nothing is copied and the form stays open without any
            ' message.
            If (StrLoiEndommagement.Valide = 1 And StrTemperature.Valide = 1) Then
                TablaCondiciones_Main()
                Form.pnlCondition.BackColor = Color.LightGreen
                'Liberer le formulaire
                Me.Hide()
            End If
        Else
            ' Exactly one language flag is expected to be set; when none is, no message appears.
            ' The OkCancel result is ignored, so either button simply closes the dialog.
            If French = True Then
                MsgBox("Vérifiez les paramètres sélectionnés avant de continuer", MsgBoxStyle.OkCancel + MsgBoxStyle.Critical)
            ElseIf English = True Then
                MsgBox("Review the selected parameters before continuing", MsgBoxStyle.OkCancel + MsgBoxStyle.Critical)
            ElseIf Spanish = True Then
                MsgBox("Compruebe los parámetros seleccionados antes de continuar", MsgBoxStyle.OkCancel + MsgBoxStyle.Critical)
            End If
        End If
    End Sub
#End Region

#Region "Tablas d'affichage des conditions dans MAIN form"
    ''' <summary>
    ''' Copies the station, season and air temperature text onto the active frmMain, then rebuilds
    ''' its performance table with one row for each checked model.
    ''' </summary>
    Sub TablaCondiciones_Main()
        'Poner el nopmbre de la estacion
        Dim SFrm As frmMain
        SFrm = frmStart.ActiveMdiChild
        SFrm.txtStation.Text = cbStation.Text
        SFrm.txtSeason.Text = cbSeason.Text
        SFrm.txtTemperature.Text = AirTemp.Text

        ' The table is cleared first, so validating again replaces the rows instead of adding
        ' more.
        SFrm.tblPerformance.Rows.Clear()
        SFrm.tblPerformance.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        Dim Materiaux_Durcie As String = ""
        Dim Materiaux_granulaire As String = ""
        Dim Sol As String = ""
        Dim Fatigue As String = ""
        Dim ovralage As String = ""

        ' The material and mode names follow the language flags; when none is set, these cells are
        ' filled with empty strings.
        If French Then
            Materiaux_Durcie = "Enrobé bitumineux"
            Materiaux_granulaire = "Matériaux granulaire"
            Sol = "Sol"
            Fatigue = "Fatigue"
            ovralage = "Déformation permanente"
        ElseIf English Then
            Materiaux_Durcie = "Asphalt concrete"
            Materiaux_granulaire = "Granular Material"
            Sol = "Soil"
            Fatigue = "Fatigue"
            ovralage = "Permanent Deformation"
        ElseIf Spanish Then
            Materiaux_Durcie = "Concreto asfáltico"
            Materiaux_granulaire = "Material granular"
            Sol = "Suelo"
            Fatigue = "Fatiga"
            ovralage = "Deformación permanente"
        End If

        ' compteur2 holds the index of the row just added. This works because the grid starts
        ' empty after Clear and Rows.Add appends each row at the end. For example, with AC fatigue
        ' unchecked and AC permanent deformation checked, the deformation model lands in row 0.
        Dim compteur2 As Integer = 0

        ' Rows always appear in the fixed order AC fatigue, AC permanent deformation, granular,
        ' soil, with at most four rows. Column 2 takes the combo's displayed text, not its index.
        If ckAC_Fatigue.Checked = True Then
            SFrm.tblPerformance.Rows.Add()
            SFrm.tblPerformance.Rows(compteur2).Cells(0).Value = Materiaux_Durcie
            SFrm.tblPerformance.Rows(compteur2).Cells(1).Value = Fatigue
            SFrm.tblPerformance.Rows(compteur2).Cells(2).Value = cbAC_Fatigue.Text
            compteur2 += 1
        End If

        If ckAC_PD.Checked = True Then
            SFrm.tblPerformance.Rows.Add()
            SFrm.tblPerformance.Rows(compteur2).Cells(0).Value = Materiaux_Durcie
            SFrm.tblPerformance.Rows(compteur2).Cells(1).Value = ovralage
            SFrm.tblPerformance.Rows(compteur2).Cells(2).Value = cbAC_PD.Text
            compteur2 += 1
        End If

        If ckGranular_PD.Checked = True Then
            SFrm.tblPerformance.Rows.Add()
            SFrm.tblPerformance.Rows(compteur2).Cells(0).Value = Materiaux_granulaire
            SFrm.tblPerformance.Rows(compteur2).Cells(1).Value = ovralage
            SFrm.tblPerformance.Rows(compteur2).Cells(2).Value = cbGranular_PD.Text
            compteur2 += 1
        End If

        ' The soil row names its material with Sol, separate from the granular label, so the two
        ' permanent deformation rows can be told apart in the table.
        If ckSoil_PD.Checked = True Then
            SFrm.tblPerformance.Rows.Add()
            SFrm.tblPerformance.Rows(compteur2).Cells(0).Value = Sol
            SFrm.tblPerformance.Rows(compteur2).Cells(1).Value = ovralage
            SFrm.tblPerformance.Rows(compteur2).Cells(2).Value = cbSoil_PD.Text
            compteur2 += 1
        End If

    End Sub
#End Region

End Class
