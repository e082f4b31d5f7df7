''' <summary>
''' Drives a pavement analysis that compares a superheavy vehicle with a reference vehicle: it sets
''' its captions in English, French or Spanish, opens the input forms, and refuses to calculate
''' until the info, load, pavement and conditions panels are all LightGreen. A calculation runs in a
''' fixed order: reinicializarVariables sizes the result arrays, Solve_Structuralmodel iterates
''' layer moduli until they settle, Solve_PerformanceModels_JALVETRA and then
''' Solve_PerformanceModels_Reference fill FinalResp and FinalResp_Reference, and
''' TablaPavement_Results writes both into frmResults as values and ratios. These steps share state
''' through module-level globals such as StrChaussee, StrLoiEndommagement, FinalResp, NuevaCapa and
''' the English, French and Spanish flags, and through the default instances of the other forms.
''' frmWait shows progress throughout and is closed once the results form is up.
''' </summary>
Public Class frmMain
    'Global variables
    Dim FHomeActivated As Boolean 'It is used to verify that the home is being activated. 

    ''' <summary>
    ''' Created in frmMain_Load and also stored in DemarrerCalcul, so that global and this field
    ''' refer to the same clsCalculLineaire instance.
    ''' </summary>
    WithEvents RunCalculLinEvent As clsCalculLineaire
    Dim StructureDir As String 'variable to assign the StructureDir value. It bring us the path where the application is running. 
    Dim NTabIndex As Integer
    Dim IStructure As Integer = 1
    Dim WorkingDir As String

    ''' <summary>
    ''' Runs once when the form loads: it creates the calculation object and sets the Valide flag of
    ''' six input structures to False, so any check of those flags sees False until other code sets
    ''' them True.
    ''' </summary>
    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RunCalculLinEvent = New clsCalculLineaire
        DemarrerCalcul = RunCalculLinEvent

        StructureModule1.Valide = False
        StrChaussee.Valide = False
        StrLoiEndommagement.Valide = False
        StrTemperature.Valide = False
        StrObjectifConception.Valide = False
        StructureModule3.Valide = False

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)
        'Button manual
        pnlButtomInfo.BackColor = Color.GreenYellow

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs)
        Me.Close()

    End Sub

    ''' <summary>
    ''' language_Info runs before Show on every click, so the information form's captions follow the
    ''' language flags current at each opening, not only the first.
    ''' </summary>
    Private Sub btnInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInfo.Click
        frmInfo.language_Info()
        frmInfo.Show()


    End Sub

    ''' <summary>
    ''' Same pattern as btnInfo: the load form's captions are refreshed from the language flags
    ''' before it is shown.
    ''' </summary>
    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click
        frmLoad.language_Load()
        frmLoad.Show()

    End Sub

    ''' <summary>
    ''' Shows the pavement structure form directly; unlike the info and load buttons, no language
    ''' routine is called first.
    ''' </summary>
    Private Sub btnPavement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPavement.Click
        frmStructure.Show()
    End Sub


    ''' <summary>
    ''' Sets every caption and grid header of this form from the global language flags. The tests
    ''' run English, then French, then Spanish, so the first True flag wins, and if none is True the
    ''' designer's texts stay. The button texts keep two leading spaces, and btnCalcul_Click reuses
    ''' those same texts to list incomplete forms, so changing them here changes that message too.
    ''' </summary>
    Sub language_main()
        If English = True Then
            Me.Text = "zalbeTor-JALVETRA: Analysis tool to quantify the effect of superheavy vehicles on pavements "

            btnInfo.Text = "  Information"
            btnLoad.Text = "  Axle configuration"
            btnPavement.Text = "  Pavement and materials"
            btnConditions.Text = "  Analysis parameters"
            btnCalcul.Text = "  Begin calculation"

            ' Expertise report
            LabelInfo.Text = "Information"
            lblReportId.Text = "Expertise report (Id) "
            LabelNom.Text = "Project name"
            LabelChargeProjet.Text = "Project Manager"
            LabelDate.Text = "Project date"
            'Load
            LabelConfig.Text = "Axle configuration"
            LabelGVW.Text = "Gross vehicle weight (kg)"
            LabelSpeed.Text = "Speed (km/h) "
            ' The column indexes must exist in tbl_Axles, tablePavement and tblPerformance; an
            ' index past the last column throws when the language is applied.
            tbl_Axles.Columns.Item(0).HeaderText = "Wheels per axle"
            tbl_Axles.Columns.Item(1).HeaderText = "Equal axles"
            tbl_Axles.Columns.Item(2).HeaderText = "Avg. Axle Load (kg)"
            'Pavement
            LabelPavement.Text = "Pavement and materials"
            ' tablePavement headers start at column 1, so column 0 keeps its designer header in
            ' every language.
            tablePavement.Columns.Item(1).HeaderText = "Material"
            tablePavement.Columns.Item(2).HeaderText = "Depth (mm)"
            tablePavement.Columns.Item(3).HeaderText = "Thickness (mm)"
            tablePavement.Columns.Item(4).HeaderText = "Level of analysis"
            'Analysis parameters
            LabelParameters.Text = "Analysis parameters"
            lbSeason.Text = "Season"
            lbAirTemp.Text = "Air Temp. (°C)"
            tblPerformance.Columns.Item(0).HeaderText = "Material"
            tblPerformance.Columns.Item(1).HeaderText = "Criterion"
            tblPerformance.Columns.Item(2).HeaderText = "Performance model"

        ElseIf French = True Then
            Me.Text = "zalbeTor-JALVETRA: Outil d'analyse pour quantifier l'effet des véhicules super-lourds sur les chaussées"

            btnInfo.Text = "  Information"
            btnLoad.Text = "  Configuration des essieux"
            btnPavement.Text = "  Chaussées et matériaux"
            btnConditions.Text = "  Paramètres d'analyse"
            btnCalcul.Text = "  Démarrer le calcul"

            'Expertise report
            LabelInfo.Text = "Information"
            lblReportId.Text = "Rapport d'expertise (Id)"
            LabelNom.Text = "Nom du projet"
            LabelDate.Text = "Date du projet"
            LabelChargeProjet.Text = "Chargé de projet"
            'Load
            LabelConfig.Text = "Configuration des essieux"
            LabelGVW.Text = "Masse totale du convoi (kg)"
            LabelSpeed.Text = "Vitesse (km/h) "
            tbl_Axles.Columns.Item(0).HeaderText = "Roues par essieu"
            tbl_Axles.Columns.Item(1).HeaderText = "Essieux identiques"
            tbl_Axles.Columns.Item(2).HeaderText = "Charge à l'essieu (kg)"
            'Pavement
            LabelPavement.Text = "Chaussées et matériaux"
            tablePavement.Columns.Item(1).HeaderText = "Matériaux"
            tablePavement.Columns.Item(2).HeaderText = "Profondeur (mm)"
            tablePavement.Columns.Item(3).HeaderText = "Épaisseur (mm)"
            tablePavement.Columns.Item(4).HeaderText = "Niveau d'analyse"
            'Analysis parameters
            LabelParameters.Text = "Paramètres d'analyse"
            lbSeason.Text = "Saison"
            lbAirTemp.Text = "Temp. de l'air (°C)"
            tblPerformance.Columns.Item(0).HeaderText = "Matériaux"
            tblPerformance.Columns.Item(1).HeaderText = "Critère"
            tblPerformance.Columns.Item(2).HeaderText = "Modèle d'endommagement"
        ElseIf Spanish = True Then
            Me.Text = "zalbeTor-JALVETRA: Herramienta de análisis para cuantificar el efecto de los vehículos superpesados en los pavimentos"

            btnInfo.Text = "  Información"
            btnLoad.Text = "  Configuración de ejes"
            btnPavement.Text = "  Pavimento y materiales"
            btnConditions.Text = "  Parámetros de análisis"
            btnCalcul.Text = "  Comenzar el cálculo"

            'Expertise report
            LabelInfo.Text = "Información"
            lblReportId.Text = "Informe Nro. (Id)"
            LabelNom.Text = "Proyecto"
            LabelChargeProjet.Text = "Responsable"
            LabelDate.Text = "Fecha del proyecto"
            'Load
            LabelConfig.Text = "Configuración de ejes"
            LabelGVW.Text = "Peso bruto del vehículo (kg)"
            LabelSpeed.Text = "Velocidad (km/h) "
            tbl_Axles.Columns.Item(0).HeaderText = "Ruedas por eje"
            tbl_Axles.Columns.Item(1).HeaderText = "Ejes iguales"
            tbl_Axles.Columns.Item(2).HeaderText = "Carga por eje (kg)"
            'Pavement
            LabelPavement.Text = "Pavimento y materiales"
            tablePavement.Columns.Item(1).HeaderText = "Material"
            tablePavement.Columns.Item(2).HeaderText = "Profundidad (mm)"
            tablePavement.Columns.Item(3).HeaderText = "Espesor (mm)"
            tablePavement.Columns.Item(4).HeaderText = "Nivel de análisis"
            'Analysis parameters
            LabelParameters.Text = "Parámetros de análisis"
            lbSeason.Text = "Temporada"
            lbAirTemp.Text = "Temp. del aire. (°C)"
            tblPerformance.Columns.Item(0).HeaderText = "Material"
            tblPerformance.Columns.Item(1).HeaderText = "Criterio"
            tblPerformance.Columns.Item(2).HeaderText = "Modelo de desempeño"


        End If
    End Sub

    ''' <summary>
    ''' Starts a calculation only when all four input panels are LightGreen; otherwise it lists the
    ''' forms still to complete and stops. With the single axle configuration the solvers use,
    ''' ProgressBar_Total receives 15 increments from here and from the three solver routines, so
    ''' its Maximum must be at least 15 or setting Value throws. After the results are shown, every
    ''' panel goes back to Yellow, so the next calculation needs each panel turned LightGreen again.
    ''' </summary>
    Private Sub btnCalcul_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalcul.Click
        Dim IverifyBeforeCalculate As Integer = 0
        Dim verification As String = ""

        ' A panel's colour is the completion signal: any colour other than LightGreen appends that
        ' form's button caption on a new line. With the pavement and conditions panels still
        ' Yellow in English, verification becomes a line break, "  Pavement and materials", a line
        ' break and "  Analysis parameters".
        If pnlButtomInfo.BackColor <> Color.LightGreen Then
            IverifyBeforeCalculate = 1
            verification = verification + vbCrLf + btnInfo.Text
        End If

        If pnlLoad.BackColor <> Color.LightGreen Then
            IverifyBeforeCalculate = 1
            verification = verification + vbCrLf + btnLoad.Text
        End If

        If pnlPavement.BackColor <> Color.LightGreen Then
            IverifyBeforeCalculate = 1
            verification = verification + vbCrLf + btnPavement.Text
        End If

        If pnlCondition.BackColor <> Color.LightGreen Then
            IverifyBeforeCalculate = 1
            verification = verification + vbCrLf + btnConditions.Text
        End If

        ' The OK or Cancel result of the dialog is not read, so either choice returns without
        ' calculating; with no language flag set, no message appears and the click still does
        ' nothing.
        If IverifyBeforeCalculate = 1 Then
            If French Then
                MsgBox("Veuillez vérifier les formulaires suivants avant de continuer :" + vbCrLf + verification, MsgBoxStyle.OkCancel + MsgBoxStyle.Critical + MsgBoxStyle.Question, "Information incomplète")
            ElseIf English Then
                MsgBox("Please verify the following forms before proceeding :" + vbCrLf + verification, MsgBoxStyle.OkCancel + MsgBoxStyle.Critical + MsgBoxStyle.Question, "Missing information")
            ElseIf Spanish Then
                MsgBox("Por favor, verifique los siguientes formularios antes de proceder :" + vbCrLf + verification, MsgBoxStyle.OkCancel + MsgBoxStyle.Critical + MsgBoxStyle.Question, "Información incompleta")

            End If
            Exit Sub
        Else
            ' The wait form is shown first and its total bar reset to 0, because every later step,
            ' including those inside the solver routines, advances that same bar by one.
            frmWait.Show()
            frmWait.ProgressBar_Total.Value = 0
            frmWait.ProgressBar_Total.Refresh()

            'Initialisation des variables
            reinicializarVariables()


            ' The steps between these progress updates keep a fixed order: the solvers write into
            ' arrays that reinicializarVariables has just sized and cleared, the performance
            ' models run only after the structural iteration has settled the layer moduli, and the
            ' reference pass reads the per-layer granular parameters that the superheavy pass
            ' writes.
            frmWait.ProgressBar_Total.Value = Val(frmWait.ProgressBar_Total.Value) + 1
            frmWait.ProgressBar_Total.Refresh()

            'règles de calcul
            Solve_Structuralmodel()

            frmWait.ProgressBar_Total.Value = Val(frmWait.ProgressBar_Total.Value) + 1
            frmWait.ProgressBar_Total.Refresh()

            Solve_PerformanceModels_JALVETRA()

            frmWait.ProgressBar_Total.Value = Val(frmWait.ProgressBar_Total.Value) + 1
            frmWait.ProgressBar_Total.Refresh()

            Solve_PerformanceModels_Reference()

            frmWait.ProgressBar_Total.Value = Val(frmWait.ProgressBar_Total.Value) + 1
            frmWait.ProgressBar_Total.Refresh()

            ' Reads FinalResp, FinalResp_Reference and the max_def globals, so it can only run
            ' after both performance passes.
            TablaPavement_Results()

            frmWait.ProgressBar_Total.Value = Val(frmWait.ProgressBar_Total.Value) + 1
            frmWait.ProgressBar_Total.Refresh()

            ' The cross-section list is rebuilt on every run: "Total" comes first only when at
            ' least one permanent-deformation model is on, followed by the granular and soil
            ' entries in the current language. With both models on the list holds three entries;
            ' with only the soil model it holds "Total" and the soil entry.
            frmResults.cb_CrossSection.Items.Clear()
            If PerformanceModel_Granular_PermDef = True Or PerformanceModel_Soil_PermDef = True Then
                frmResults.cb_CrossSection.Items.Add("Total")
            End If
            If PerformanceModel_Granular_PermDef = True Then
                If French = True Then
                    frmResults.cb_CrossSection.Items.Add("Couches granulaires")
                ElseIf English = True Then
                    frmResults.cb_CrossSection.Items.Add("Granular layers")
                ElseIf Spanish = True Then
                    frmResults.cb_CrossSection.Items.Add("Capas granulares")
                End If
            End If
            If PerformanceModel_Soil_PermDef = True Then
                If French Then
                    frmResults.cb_CrossSection.Items.Add("Sol d'infrastructure")
                ElseIf English Then
                    frmResults.cb_CrossSection.Items.Add("Subgrade soil")
                ElseIf Spanish Then
                    frmResults.cb_CrossSection.Items.Add("Suelo de la subrasante")
                End If
            End If
            ' Whenever the list isn't empty, index 0 is "Total"; with no entries the combo box is
            ' hidden instead of being left without a selection.
            If frmResults.cb_CrossSection.Items.Count <> 0 Then
                frmResults.cb_CrossSection.SelectedIndex = 0
            Else
                frmResults.cb_CrossSection.Visible = False
            End If

            ' Setting TopMost before closing the wait form and clearing it right after keeps the
            ' results form in front of other windows at the moment frmWait disappears.
            frmResults.Show()
            frmResults.TopMost = True
            frmWait.Close()
            frmResults.TopMost = False
            ' Yellow makes every input count as unconfirmed again, since btnCalcul_Click and
            ' Button4_Click test for LightGreen only.
            pnlButtomInfo.BackColor = Color.Yellow
            pnlLoad.BackColor = Color.Yellow
            pnlPavement.BackColor = Color.Yellow
            pnlCondition.BackColor = Color.Yellow

            ' Val turns a non-numeric weight into 0, and 0.00980665 is standard gravity divided by
            ' 1000, turning kilograms into kilonewtons: 50000 kg gives 490.3325, rounded to 490.
            frmResults.TextBoxL.Text = Math.Round(Val(txtGVW.Text) * 0.00980665, 0)
            ' CInt throws if the axle count text on frmLoad is empty or not a number, and this
            ' line runs after the results form is already shown.
            frmResults.TextBoxNess.Text = CInt(frmLoad.NAxles.Text)

        End If

    End Sub

    ''' <summary>
    ''' Sizes the result arrays of both vehicles before a run; ReDim without Preserve also resets
    ''' every element to 0, so nothing from an earlier calculation carries over. The sizes come from
    ''' the globals Ncapas and NEvalPoints and from StrChaussee.NCouche, which must already describe
    ''' the current structure. c_Granulares is reset because both performance routines add it to the
    ''' row index of q_limite and p_limite.
    ''' </summary>
    Sub reinicializarVariables()
        'Entrées et Initialisations des variables
        c_Granulares = 0

        ' Arrays are declared by upper bound, so Ncapas = 5 and NEvalPoints = 20 give 6 by 21
        ' elements, with row and column 0 included.
        ReDim FinalResp.Zeval(Ncapas)
        ReDim FinalResp.StressX(Ncapas, NEvalPoints)
        ReDim FinalResp.StressY(Ncapas, NEvalPoints)
        ReDim FinalResp.StressZ(Ncapas, NEvalPoints)
        ReDim FinalResp.StrainX(Ncapas, NEvalPoints)
        ReDim FinalResp.StrainY(Ncapas, NEvalPoints)
        ReDim FinalResp.StrainZ(Ncapas, NEvalPoints)
        ReDim FinalResp.StressPrin1(Ncapas, NEvalPoints)
        ReDim FinalResp.StressPrin2(Ncapas, NEvalPoints)
        ReDim FinalResp.StressPrin3(Ncapas, NEvalPoints)
        ' The second bound 10 gives 11 columns, one per confining-stress rank returned by
        ' LimitState_PerezModel.
        ReDim FinalResp.q_limite(Ncapas, 10)
        ReDim FinalResp.p_limite(Ncapas, 10)

        ReDim FinalResp_Reference.Zeval(Ncapas)
        ReDim FinalResp_Reference.StressX(Ncapas, NEvalPoints)
        ReDim FinalResp_Reference.StressY(Ncapas, NEvalPoints)
        ReDim FinalResp_Reference.StressZ(Ncapas, NEvalPoints)
        ReDim FinalResp_Reference.StrainX(Ncapas, NEvalPoints)
        ReDim FinalResp_Reference.StrainY(Ncapas, NEvalPoints)
        ReDim FinalResp_Reference.StrainZ(Ncapas, NEvalPoints)
        ReDim FinalResp_Reference.StressPrin1(Ncapas, NEvalPoints)
        ReDim FinalResp_Reference.StressPrin2(Ncapas, NEvalPoints)
        ReDim FinalResp_Reference.StressPrin3(Ncapas, NEvalPoints)
        ReDim FinalResp_Reference.q_limite(Ncapas, 10)
        ReDim FinalResp_Reference.p_limite(Ncapas, 10)

        ' Only indexes 1 to 3 are set, index 0 stays 0. Each starts at -9999, and
        ' TablaPavement_Results prints indexes 1 and 2 multiplied by 1E6, so a value left at -9999
        ' would show as -9999000000.00.
        ReDim FinalResp.criticalStrain(3)
        FinalResp.criticalStrain(1) = -9999 'Critical TEV
        FinalResp.criticalStrain(2) = -9999 'Critical TSV
        FinalResp.criticalStrain(3) = -9999 'Critical PD

        ReDim FinalResp_Reference.criticalStrain(3)
        FinalResp_Reference.criticalStrain(1) = -9999 'Critical TEV
        FinalResp_Reference.criticalStrain(2) = -9999 'Critical TSV
        FinalResp_Reference.criticalStrain(3) = -9999 'Critical PD

        ' These damage arrays are sized by layer count and evaluation point for both vehicles; the
        ' fatigue and rutting arrays are sized separately in Solve_Structuralmodel by axle
        ' configuration.
        ReDim StrLoiEndommagement.DureedeVieGranular(StrChaussee.NCouche, NEvalPoints)
        ReDim StrLoiEndommagement.DureedeVieACDeform(StrChaussee.NCouche, NEvalPoints)

        ReDim StrLoiEndommagement.DureedeVieGranular_Reference(StrChaussee.NCouche, NEvalPoints)
        ReDim StrLoiEndommagement.DureedeVieACDeform_Reference(StrChaussee.NCouche, NEvalPoints)

    End Sub

    ''' <summary>
    ''' Finds the layer moduli by repeated passes: a first pass stores the response of each granular
    ''' and soil layer under iteration 0, then each loop pass recomputes those responses with the
    ''' structure of the previous iteration, carries unchanged layers forward, calls
    ''' CalculerModuleDesCouchesIteration with the new iteration index and measures how far the
    ''' moduli moved. The loop stops once the RMSE of that change over all layers is below 5, or
    ''' after 24 passes. ModuleE and StrReponse grow along their last dimension, so the moduli of
    ''' every iteration stay stored.
    ''' </summary>
    Sub Solve_Structuralmodel()


        ''''''''''''''''''''''''''''''''''''
        'Initialiser les variables
        ''''''''''''''''''''''''''''''''''''
        Dim NumberOfAxleConfigurations As Integer = 1

        ' All layer loops here start at 1, so index 0 of the layer dimension is never written.
        Dim NumberOfLayers As Integer = StrChaussee.NCouche

        ' The third dimension is the iteration index; it starts with iteration 0 only and is
        ' widened by ReDim Preserve inside the convergence loop.
        ReDim StrReponse(NumberOfLayers, NumberOfAxleConfigurations, 0)

        ' Sized by axle configuration and evaluation point, so with one configuration each has
        ' rows 0 and 1; ResistanceIsolant has one entry per configuration.
        ReDim StrLoiEndommagement.DureedeVieFatigue(NumberOfAxleConfigurations, NEvalPoints)
        ReDim StrLoiEndommagement.DureedeVieOrniere(NumberOfAxleConfigurations, NEvalPoints)
        ReDim StrLoiEndommagement.ContrainteIsolant(NumberOfAxleConfigurations, NEvalPoints)
        ReDim StrLoiEndommagement.ResistanceIsolant(NumberOfAxleConfigurations)

        ReDim StrLoiEndommagement.DureedeVieFatigue_Reference(NumberOfAxleConfigurations, NEvalPoints)
        ReDim StrLoiEndommagement.DureedeVieOrniere_Reference(NumberOfAxleConfigurations, NEvalPoints)


        'Initialization of horizontal strains
        Dim k As Integer
        ' Zeroes rows 1 to 10 of ex_Nf and ez_Nd for second index 1 and 2 and third index 1 to 5;
        ' those arrays are not resized here, so they must already be at least that large.
        For k = 1 To 5
            Dim n As Integer
            For n = 1 To 10
                ex_Nf(n, 1, k) = 0
                ez_Nd(n, 1, k) = 0 'Nf and Nd
                ex_Nf(n, 2, k) = 0
                ez_Nd(n, 2, k) = 0 'Nf and Nd
            Next
        Next


        Dim layerDepth As Double
        ' For each axle configuration the first pass prepares moduli, depths and the static load,
        ' then stores the starting response of each granular and soil layer as iteration 0.
        For Ilevel1 As Integer = 1 To NumberOfAxleConfigurations
            InitialiserModuleDesCouches(Ilevel1)
            ProfondeurDeCalculModule()
            ProfondeurDeCalculDureeDeVie()


            ' Arrays are reference types, so ProfondeurCalculDureeDeVieGranulares becomes the very
            ' array held in ProfondeurCalculModule; the granular depth loops of both performance
            ' routines then walk the modulus depths, and a change made through either name is seen
            ' through both.
            StrChaussee.ProfondeurCalculDureeDeVieGranulares = StrChaussee.ProfondeurCalculModule

            CalculChargeStatique()


            If French Then
                frmWait.lblMsg.Text = "Initialisation des variables"
            ElseIf English Then
                frmWait.lblMsg.Text = "Variable initialization"
            ElseIf Spanish Then
                frmWait.lblMsg.Text = "Inicializando las variables"

            End If
            frmWait.ProgressBar_Total.Value = Val(frmWait.ProgressBar_Total.Value) + 1
            frmWait.ProgressBar_Total.Refresh()

            ' Only granular and soil layers get a starting response; asphalt and insulating layers
            ' are skipped here and only have their modulus carried forward in the loop below.
            For Isolvedlayer As Integer = 1 To NumberOfLayers

                ' The division is done in Double and rounded when stored as Value: layer 1 of 3
                ' gives 33, layer 3 of 3 gives 100.
                frmWait.ProgressBar_Parcial.Value = (Isolvedlayer / NumberOfLayers) * 100
                frmWait.ProgressBar_Parcial.Refresh()


                ' Materials are matched on their French or English labels; a layer whose label
                ' matches neither case gets no response.
                Select Case StrChaussee.MateriauCouche(Isolvedlayer)
                    Case "Matériaux granulaire", "Granular material", "Sol", "Soil"
                        Dim layerLevel As Integer = StrChaussee.NiveauCouche(Isolvedlayer)

                        'We only need one interface at each level, because we use variable k = 0.
                        Dim sub_level As Integer = StrChaussee.SousNiveauCouche(Isolvedlayer)

                        Select Case StrChaussee.MateriauCouche(Isolvedlayer)
                            Case "Matériaux granulaire", "Granular material"

                                ' Granular layers at level 1 are computed for every sub-level,
                                ' while at level 2 only sub-level 1 is computed.
                                If layerLevel = 1 Then
                                    layerDepth = StrChaussee.ProfondeurCalculModule(Isolvedlayer)
                                    EnregistrementStructure(Ilevel1, 0, layerDepth)

                                    'Run LEAF
                                    RunLEAFResponses()
                                    ' The response at point FinalResp.PEval_Mr(0) in row 1 of
                                    ' AllResp is stored for this layer under iteration 0.
                                    StrReponse(Isolvedlayer, Ilevel1, 0) = AllResp(1, FinalResp.PEval_Mr(0))

                                ElseIf layerLevel = 2 Then
                                    If sub_level = 1 Then
                                        layerDepth = StrChaussee.ProfondeurCalculModule(Isolvedlayer)
                                        EnregistrementStructure(Ilevel1, 0, layerDepth)

                                        'Run LEAF
                                        RunLEAFResponses()
                                        StrReponse(Isolvedlayer, Ilevel1, 0) = AllResp(1, FinalResp.PEval_Mr(0))
                                    End If
                                End If
                            Case "Sol", "Soil"
                                If layerLevel = 1 Then
                                    If sub_level = 1 Then
                                        layerDepth = StrChaussee.ProfondeurCalculModule(Isolvedlayer)
                                        EnregistrementStructure(Ilevel1, 0, layerDepth)

                                        'Run LEAF
                                        RunLEAFResponses()
                                        StrReponse(Isolvedlayer, Ilevel1, 0) = AllResp(1, FinalResp.PEval_Mr(0))
                                    End If
                                ElseIf layerLevel = 2 Then
                                    If sub_level = 1 Then
                                        layerDepth = StrChaussee.ProfondeurCalculModule(Isolvedlayer)
                                        EnregistrementStructure(Ilevel1, 0, layerDepth)

                                        'Run LEAF
                                        RunLEAFResponses()
                                        StrReponse(Isolvedlayer, Ilevel1, 0) = AllResp(1, FinalResp.PEval_Mr(0))
                                    End If
                                End If


                        End Select

                End Select

            Next 'numberOfLayers
        Next 'numberOfLevels

        '-----------------------------
        Dim N_iteration(NumberOfAxleConfigurations) As Integer
        ' Deviation_calculated keeps the squared change of each layer for the last pass;
        ' N_iteration holds a separate pass counter per axle configuration.
        Dim Deviation_calculated(NumberOfLayers) As Double
        Dim Deviation As Double


        If French Then
            frmWait.lblMsg.Text = "Résoudre le modèle structurel"
        ElseIf English Then
            frmWait.lblMsg.Text = "Solving structural model"
        ElseIf Spanish Then
            frmWait.lblMsg.Text = "Resolviendo el modelo estructural"

        End If
        frmWait.ProgressBar_Total.Value = Val(frmWait.ProgressBar_Total.Value) + 1
        frmWait.ProgressBar_Total.Refresh()


        ' Each axle configuration runs its own loop, with the same threshold of 5 and the same cap
        ' of 25 applied to each.
        For Ilevel As Integer = 1 To NumberOfAxleConfigurations
            N_iteration(Ilevel) = 1

            ' Starting at 400, above the threshold of 5, forces at least one pass; this value also
            ' appears as the RMSE in the first progress messages.
            Deviation = 400
            While Deviation >= 5 'minimum convergence criterion

                ' GetLength(2) is the number of iterations the arrays can hold now; since they are
                ' declared by upper bound, an N_iteration equal to that length means index
                ' N_iteration doesn't exist yet.
                Dim Nombre_de_configuration_dessieu As Integer = StrReponse.GetLength(2)
                Dim Nombre_de_itérationModule As Integer = StrChaussee.ModuleE.GetLength(2)

                ' At N_iteration = 1, StrReponse has length 1 on its last dimension, so it is
                ' widened to upper bound 1; each later pass widens it by one more.
                If N_iteration(Ilevel) >= Nombre_de_configuration_dessieu Then
                    'Actualizando el tamaño de los arreglos
                    ReDim Preserve StrReponse(NumberOfLayers, NumberOfAxleConfigurations, N_iteration(Ilevel))
                End If

                ' ReDim Preserve may change only the last dimension, so ModuleE must already have
                ' upper bounds NumberOfLayers and 5 on its first two dimensions, or this throws.
                If N_iteration(Ilevel) >= Nombre_de_itérationModule Then
                    'Actualizando el tamaño de los arreglos
                    ReDim Preserve StrChaussee.ModuleE(NumberOfLayers, 5, N_iteration(Ilevel))
                End If

                For Isolvedlayer As Integer = 1 To NumberOfLayers
                    If French Then
                        frmWait.lblMsg.Text = "Résoudre le modèle structurel" + "  - Itération " + CStr(N_iteration(Ilevel)) + "(RMSE:" + Format(Deviation, "0.0") + " )" + " - Couche " + CStr(Isolvedlayer)
                    ElseIf English Then
                        frmWait.lblMsg.Text = "Solving structural model" + " - Iteration " + CStr(N_iteration(Ilevel)) + "(RMSE:" + Format(Deviation, "0.0") + " )" + " - Layer " + CStr(Isolvedlayer)
                    ElseIf Spanish Then
                        frmWait.lblMsg.Text = "Resolviendo el modelo estructural" + " - Iteración " + CStr(N_iteration(Ilevel)) + "(RMSE:" + Format(Deviation, "0.0") + " )" + " - Capa " + CStr(Isolvedlayer)

                    End If
                    frmWait.ProgressBar_Parcial.Value = (Isolvedlayer / NumberOfLayers) * 100
                    frmWait.ProgressBar_Parcial.Refresh()

                    ' For asphalt layers, for deeper sub-levels and for level 3 layers, the
                    ' modulus at the new iteration is copied from the previous one, so those
                    ' layers keep the same value through the whole iteration.
                    Select Case StrChaussee.MateriauCouche(Isolvedlayer)
                        Case "Enrobé bitumineux", "Asphalt mixture"
                            Dim layerLevel As Integer = StrChaussee.NiveauCouche(Isolvedlayer)
                            Dim sub_level As Integer = StrChaussee.SousNiveauCouche(Isolvedlayer)
                            If layerLevel = 1 Or layerLevel = 2 Then
                                If sub_level = 1 Then
                                    ' At N_iteration = 1 this copies iteration 0 into iteration 1;
                                    ' both branches of this test copy the same way.
                                    StrChaussee.ModuleE(Isolvedlayer, Ilevel, N_iteration(Ilevel)) = StrChaussee.ModuleE(Isolvedlayer, Ilevel, N_iteration(Ilevel) - 1)
                                Else
                                    StrChaussee.ModuleE(Isolvedlayer, Ilevel, N_iteration(Ilevel)) = StrChaussee.ModuleE(Isolvedlayer, Ilevel, N_iteration(Ilevel) - 1)
                                End If
                            ElseIf layerLevel = 3 Then
                                StrChaussee.ModuleE(Isolvedlayer, Ilevel, N_iteration(Ilevel)) = StrChaussee.ModuleE(Isolvedlayer, Ilevel, N_iteration(Ilevel) - 1)
                            End If

                        Case "Matériaux granulaire", "Granular material" 'Here corresponds to unbound granular material
                            Dim layerLevel As Integer = StrChaussee.NiveauCouche(Isolvedlayer)
                            'We only need one interface at each level, because we use variable k = 0.
                            Dim sub_level As Integer = StrChaussee.SousNiveauCouche(Isolvedlayer)
                            ' Granular and soil layers are evaluated with the structure recorded
                            ' for the previous iteration, N_iteration - 1, and their response is
                            ' stored under that same index, not under the new one.
                            If layerLevel = 1 Then
                                layerDepth = StrChaussee.ProfondeurCalculModule(Isolvedlayer)
                                EnregistrementStructure(Ilevel, N_iteration(Ilevel) - 1, layerDepth)
                                'Run LEAF
                                RunLEAFResponses()
                                StrReponse(Isolvedlayer, Ilevel, N_iteration(Ilevel) - 1) = AllResp(1, FinalResp.PEval_Mr(0))
                            ElseIf layerLevel = 2 Then
                                If sub_level = 1 Then
                                    layerDepth = StrChaussee.ProfondeurCalculModule(Isolvedlayer)
                                    EnregistrementStructure(Ilevel, N_iteration(Ilevel) - 1, layerDepth)
                                    'Run LEAF

                                    RunLEAFResponses()
                                    StrReponse(Isolvedlayer, Ilevel, N_iteration(Ilevel) - 1) = AllResp(1, FinalResp.PEval_Mr(0))
                                Else
                                    StrChaussee.ModuleE(Isolvedlayer, Ilevel, N_iteration(Ilevel)) = StrChaussee.ModuleE(Isolvedlayer, Ilevel, N_iteration(Ilevel) - 1)

                                End If
                            ElseIf layerLevel = 3 Then
                                StrChaussee.ModuleE(Isolvedlayer, Ilevel, N_iteration(Ilevel)) = StrChaussee.ModuleE(Isolvedlayer, Ilevel, N_iteration(Ilevel) - 1)
                            End If

                        Case "Sol", "Soil"
                            Dim layerLevel As Integer = StrChaussee.NiveauCouche(Isolvedlayer)
                            Dim sub_level As Integer = StrChaussee.SousNiveauCouche(Isolvedlayer)
                            If layerLevel = 1 Then
                                If sub_level = 1 Then
                                    layerDepth = StrChaussee.ProfondeurCalculModule(Isolvedlayer)
                                    EnregistrementStructure(Ilevel, N_iteration(Ilevel) - 1, layerDepth)
                                    'Run LEAF
                                    RunLEAFResponses()
                                    StrReponse(Isolvedlayer, Ilevel, N_iteration(Ilevel) - 1) = AllResp(1, FinalResp.PEval_Mr(0))
                                Else
                                    StrChaussee.ModuleE(Isolvedlayer, Ilevel, N_iteration(Ilevel)) = StrChaussee.ModuleE(Isolvedlayer, Ilevel, N_iteration(Ilevel) - 1)
                                End If
                            ElseIf layerLevel = 2 Then
                                If sub_level = 1 Then
                                    layerDepth = StrChaussee.ProfondeurCalculModule(Isolvedlayer)
                                    EnregistrementStructure(Ilevel, N_iteration(Ilevel) - 1, layerDepth)
                                    'run LEAF
                                    RunLEAFResponses()
                                    StrReponse(Isolvedlayer, Ilevel, N_iteration(Ilevel) - 1) = AllResp(1, FinalResp.PEval_Mr(0))
                                ElseIf sub_level = 2 Then
                                    StrChaussee.ModuleE(Isolvedlayer, Ilevel, N_iteration(Ilevel)) = StrChaussee.ModuleE(Isolvedlayer, Ilevel, N_iteration(Ilevel) - 1)
                                ElseIf sub_level = 3 Then
                                    StrChaussee.ModuleE(Isolvedlayer, Ilevel, N_iteration(Ilevel)) = StrChaussee.ModuleE(Isolvedlayer, Ilevel, N_iteration(Ilevel) - 1)
                                End If
                            ElseIf layerLevel = 3 Then
                                StrChaussee.ModuleE(Isolvedlayer, Ilevel, N_iteration(Ilevel)) = StrChaussee.ModuleE(Isolvedlayer, Ilevel, N_iteration(Ilevel) - 1)
                            End If

                        ' Insulating and draining layers are carried forward only at level 1,
                        ' sub-level 0; other insulating or draining layers get no copy here.
                        Case "Couche isolante", "Insulating Layer", "Couche drainante", "Draining layer"
                            Dim layerLevel As Integer = StrChaussee.NiveauCouche(Isolvedlayer)
                            Dim sub_level As Integer = StrChaussee.SousNiveauCouche(Isolvedlayer)
                            If layerLevel = 1 And sub_level = 0 Then 'only the drainage layer is considered in the mechanistic model
                                StrChaussee.ModuleE(Isolvedlayer, Ilevel, N_iteration(Ilevel)) = StrChaussee.ModuleE(Isolvedlayer, Ilevel, N_iteration(Ilevel) - 1)
                            End If

                    End Select
                Next Isolvedlayer


                ' Called after every layer's response for the previous iteration is stored; the
                ' deviation below then compares iterations N_iteration - 1 and N_iteration over
                ' all layers, so copied layers add 0 to the sum.
                CalculerModuleDesCouchesIteration(Ilevel, N_iteration(Ilevel))
                '---------------------------------------------------------------------


                'le calcul de la deviation ------------------------------------------
                Deviation = 0
                For Isolvedlayer As Integer = 1 To NumberOfLayers
                    Deviation_calculated(Isolvedlayer) = (StrChaussee.ModuleE(Isolvedlayer, Ilevel, N_iteration(Ilevel) - 1) - StrChaussee.ModuleE(Isolvedlayer, Ilevel, N_iteration(Ilevel))) ^ 2 'calculer le carré de la différence
                    Deviation = Deviation + Deviation_calculated(Isolvedlayer) 'summation
                Next
                ' With three layers whose moduli moved by 6, 3 and 0, the sum of squares is 45, 45
                ' / 3 = 15 and the root is about 3.87, below 5, so the loop ends after this pass.
                Deviation = Math.Sqrt(Deviation / NumberOfLayers) 'calculate RMSE


                ' The counter advances even on the last pass, so after the loop N_iteration is one
                ' past the highest iteration written.
                N_iteration(Ilevel) = N_iteration(Ilevel) + 1


                'Condition to stop the while loop
                If N_iteration(Ilevel) = 25 Then
                    ' Forcing Deviation to 0 ends the loop once the counter reaches 25, so at most
                    ' 24 passes run and the highest modulus index written is 24.
                    Deviation = 0
                End If

            End While

        Next Ilevel


    End Sub

    ''' <summary>
    ''' Runs the damage models for the superheavy vehicle: asphalt fatigue and asphalt permanent
    ''' deformation at the first lifetime depth, soil permanent deformation at the second, and
    ''' granular permanent deformation at each granular depth strictly between the two. Each step
    ''' records the structure at a depth with EnregistrementStructure and then calls
    ''' RunLEAFResponsesDureeDeVie with a mode number, so the record must come first. For soil and
    ''' granular layers whose model switch is 1 it also stores the limit-state curve from
    ''' LimitState_PerezModel. On the way it rewrites ParametrePermDefGranular from one row per
    ''' granular group to one row per layer.
    ''' </summary>
    Sub Solve_PerformanceModels_JALVETRA()

        Dim NumberOfAxleConfigurations As Integer = 1
        ' layer_0 and layerDepth are the upper and lower limits of the granular evaluation band,
        ' both taken from ProfondeurCalculDureeDeVie.
        Dim layer_0 As Double
        Dim layerDepth As Double
        Dim layer_next As Double

        frmWait.ProgressBar_Total.Value = Val(frmWait.ProgressBar_Total.Value) + 1
        frmWait.ProgressBar_Total.Refresh()


        For Ilevel As Integer = 1 To NumberOfAxleConfigurations
            'Solve performance model for asphalt mixtures
            If French Then
                frmWait.lblMsg.Text = "Résoudre le modèle de performance" + " - Véhicule hors-norme : " + StrLoiEndommagement.LoiFatigue
            ElseIf English Then
                frmWait.lblMsg.Text = "Solving performance model" + " - Superheavy vehicle : " + StrLoiEndommagement.LoiFatigue
            ElseIf Spanish Then
                frmWait.lblMsg.Text = "Resolviendo el modelo de desempeño" + " - Vehículo no estándar : " + StrLoiEndommagement.LoiFatigue

            End If


            frmWait.ProgressBar_Parcial.Value = 0
            frmWait.ProgressBar_Parcial.Refresh()
            ' Index 1 of the lifetime depths is used both for the asphalt models and as the upper
            ' limit of the granular band.
            layer_0 = StrChaussee.ProfondeurCalculDureeDeVie(1)

            frmWait.ProgressBar_Parcial.Value = 25
            frmWait.ProgressBar_Parcial.Refresh()
            EnregistrementStructure(Ilevel, 1, layer_0)

            frmWait.ProgressBar_Parcial.Value = 50
            frmWait.ProgressBar_Parcial.Refresh()

            ' Mode 1 runs only when the asphalt fatigue model is on; the structure is recorded at
            ' layer_0 beforehand either way.
            If PerformanceModel_AC_Nf = True Then
                RunLEAFResponsesDureeDeVie(1, Ilevel, 1)
            End If

            frmWait.ProgressBar_Parcial.Value = 75
            frmWait.ProgressBar_Parcial.Refresh()

            If French Then
                frmWait.lblMsg.Text = "Résoudre le modèle de performance " + " - Véhicule hors-norme : " + StrLoiEndommagement.LoiPermDefAC
            ElseIf English Then
                frmWait.lblMsg.Text = "Solving performance model" + " - Superheavy vehicle : " + StrLoiEndommagement.LoiPermDefAC
            ElseIf Spanish Then
                frmWait.lblMsg.Text = "Resolviendo el modelo de desempeño" + " - Vehículo no estándar : " + StrLoiEndommagement.LoiPermDefAC

            End If
            ' No EnregistrementStructure call comes between the two asphalt modes, so mode 5 runs
            ' on the structure recorded at layer_0.
            If PerformanceModel_AC_PermDef = True Then
                RunLEAFResponsesDureeDeVie(5, Ilevel, 1)
            End If

            frmWait.ProgressBar_Parcial.Value = 100
            frmWait.ProgressBar_Parcial.Refresh()

            frmWait.ProgressBar_Total.Value = Val(frmWait.ProgressBar_Total.Value) + 1
            frmWait.ProgressBar_Total.Refresh()

            'Solve performance model for soil - superheavy vehicle
            'We are assuming that calculate damage for soil is just with superheavy 
            Dim Num_layer As Integer = StrChaussee.NCouche
            ' These six arrays, indexed 0 To NCouche, build the per-layer copy of the granular
            ' parameters; they start at 0, and a 0 in the switch column later skips the limit
            ' state for layers outside any granular group.
            Dim ParametrePermDef_0(Num_layer) As Double 'alpha
            Dim ParametrePermDef_1(Num_layer) As Double 'b
            Dim ParametrePermDef_2(Num_layer) As Double 'c
            Dim ParametrePermDef_3(Num_layer) As Double 'm
            Dim ParametrePermDef_4(Num_layer) As Double 'gd
            Dim ParametrePermDef_5(Num_layer) As Double 'w

            'ramdomly depth into subgrade soil for the time being 
            '400 mm to inifinite 
            layerDepth = StrChaussee.ProfondeurCalculDureeDeVie(2)
            ' The soil step runs only when the structure has soil; mode 2 then runs whether or not
            ' the soil permanent-deformation model is on, while mode 6 and the limit state need
            ' PerformanceModel_Soil_PermDef.
            If StrChaussee.verificationPresenceSol = True Then
                If French Then
                    frmWait.lblMsg.Text = "Résoudre le modèle de performance " + " - Véhicule hors-norme : " + StrLoiEndommagement.LoiOrniere
                ElseIf English Then
                    frmWait.lblMsg.Text = "Solving performance model" + " - Superheavy vehicle : " + StrLoiEndommagement.LoiOrniere
                ElseIf Spanish Then
                    frmWait.lblMsg.Text = "Resolviendo el modelo de desempeño" + " - Vehículo no estándar : " + StrLoiEndommagement.LoiOrniere

                End If
                frmWait.ProgressBar_Parcial.Value = 0
                frmWait.ProgressBar_Parcial.Refresh()
                EnregistrementStructure(Ilevel, 1, layerDepth)
                frmWait.ProgressBar_Parcial.Value = 33
                frmWait.ProgressBar_Parcial.Refresh()

                RunLEAFResponsesDureeDeVie(2, Ilevel, 1) 'Pour la déformation permanente   
                frmWait.ProgressBar_Parcial.Value = 67
                frmWait.ProgressBar_Parcial.Refresh()

                If PerformanceModel_Soil_PermDef = True Then

                    'Calculate deformation_soil for each coordinate with Perez Model
                    'Set up variables to store them
                    ReDim FinalResp.q_limite_Soil(10)
                    ReDim FinalResp.p_limite_Soil(10)
                    ' The stress-path arrays are sized from the number of critical evaluation
                    ' points and the transversal one from the transversal points, so their indexes
                    ' line up with PEval_Critico and PEval_Transv.
                    ReDim FinalResp.StressPath_q_Soil(FinalResp.PEval_Critico.Length - 1)
                    ReDim FinalResp.StressPath_p_Soil(FinalResp.PEval_Critico.Length - 1)
                    ReDim FinalResp.StressPath_s3_Soil(FinalResp.PEval_Critico.Length - 1)
                    ReDim FinalResp.StressPath_ep_Soil(FinalResp.PEval_Critico.Length - 1)
                    ReDim FinalResp.Transversal_ep_Soil(FinalResp.PEval_Transv.Length - 1)

                    ' The last argument is the index of the last element of Zeval.
                    RunLEAFResponsesDureeDeVie(6, Ilevel, FinalResp.Zeval.Length - 1)

                    ' ParametreOrniere(0) acts as a switch: only the value 1 computes the limit
                    ' state, and entries 1 to 5 are read as b1, c1, m, gd and Sw, with m passed as
                    ' the exponent parameter b2.
                    If StrLoiEndommagement.ParametreOrniere(0) = 1 Then

                        'calculate limit state, STRESS and STRAIN
                        'new_element contains the modifiedCAM model from perez dis/strain function of micro stress state

                        Dim new_element(2, 10) As Double
                        Dim b1 As Double = StrLoiEndommagement.ParametreOrniere(1)
                        Dim c1 As Double = StrLoiEndommagement.ParametreOrniere(2)
                        Dim m As Double = StrLoiEndommagement.ParametreOrniere(3)
                        Dim gd As Double = StrLoiEndommagement.ParametreOrniere(4)
                        Dim Sw As Double = StrLoiEndommagement.ParametreOrniere(5)
                        ' The strain rate given to the limit state is fixed at 0.225 in all four
                        ' calls of this file, whatever the inputs.
                        Dim ep_rate As Double = 0.225

                        new_element = LimitState_PerezModel(ep_rate, b1, c1, m, gd, Sw)

                        For sv_po As Integer = 0 To 10
                            FinalResp.q_limite_Soil(sv_po) = new_element(1, sv_po)
                            FinalResp.p_limite_Soil(sv_po) = new_element(2, sv_po)
                        Next

                    End If
                End If
                frmWait.ProgressBar_Parcial.Value = 100
                frmWait.ProgressBar_Parcial.Refresh()

            End If

            frmWait.ProgressBar_Total.Value = Val(frmWait.ProgressBar_Total.Value) + 1
            frmWait.ProgressBar_Total.Refresh()

            'For granular layers superheavy vehicle

            ReDim FinalResp.q_limite(StrChaussee.NCouche, 10)
            ReDim FinalResp.p_limite(StrChaussee.NCouche, 10)
            ReDim FinalResp.StressPath_q(StrChaussee.NCouche, FinalResp.PEval_Critico.Length - 1)
            ReDim FinalResp.StressPath_p(StrChaussee.NCouche, FinalResp.PEval_Critico.Length - 1)
            ReDim FinalResp.StressPath_s3(StrChaussee.NCouche, FinalResp.PEval_Critico.Length - 1)
            ReDim FinalResp.StressPath_ep(StrChaussee.NCouche, FinalResp.PEval_Critico.Length - 1)
            ReDim FinalResp.Transversal_ep(StrChaussee.NCouche, FinalResp.PEval_Transv.Length - 1)

            'Solve performance model for unbound granular materials 
            '-into performance model, it*dt*Nf 

            '-based on strain as figure 11 from DeepEn's deliverable II 

            '-based on stress of wheel path
            If PerformanceModel_Granular_PermDef = True Then

                ' iAC_count is the row in the per-group parameter table, starting at 1 for the
                ' first granular group met from layer 0 down.
                Dim iAC_count As Integer = 1 ' modify part crack propagation
                If French Then
                    frmWait.lblMsg.Text = "Résoudre le modèle de performance " + " - Véhicule hors-norme : " + StrLoiEndommagement.LoiPermDefGranular
                ElseIf English Then
                    frmWait.lblMsg.Text = "Solving performance model" + " - Superheavy vehicle : " + StrLoiEndommagement.LoiPermDefGranular
                ElseIf Spanish Then
                    frmWait.lblMsg.Text = "Resolviendo el modelo de desempeño" + " - Vehículo no estándar : " + StrLoiEndommagement.LoiPermDefGranular

                End If

                frmWait.ProgressBar_Parcial.Value = 0
                frmWait.ProgressBar_Parcial.Refresh()

                ' Layer 0 is included, so NuevaCapa and MateriauCouche must accept index 0.
                For Isolvedlayer As Integer = 0 To StrChaussee.NCouche
                    Dim i_layer As Integer = 1
                    frmWait.ProgressBar_Parcial.Value = (Isolvedlayer / StrChaussee.NCouche) * 100
                    frmWait.ProgressBar_Parcial.Refresh()

                    ' A granular group starts at a layer with NuevaCapa = 1; the following layers
                    ' with NuevaCapa = 0 belong to the same group.
                    If NuevaCapa(Isolvedlayer) = 1 And (StrChaussee.MateriauCouche(Isolvedlayer) = "Matériaux granulaire" Or StrChaussee.MateriauCouche(Isolvedlayer) = "Granular material") Then
                        If StrLoiEndommagement.ParametrePermDefGranular(iAC_count, 1) <> 0 Then 'Prevent parameter 1 = 0, which causes q_limite = 0 below
                            ParametrePermDef_0(Isolvedlayer) = StrLoiEndommagement.ParametrePermDefGranular(iAC_count, 0)
                            ParametrePermDef_1(Isolvedlayer) = StrLoiEndommagement.ParametrePermDefGranular(iAC_count, 1)
                            ParametrePermDef_2(Isolvedlayer) = StrLoiEndommagement.ParametrePermDefGranular(iAC_count, 2)
                            ParametrePermDef_3(Isolvedlayer) = StrLoiEndommagement.ParametrePermDefGranular(iAC_count, 3)
                            ParametrePermDef_4(Isolvedlayer) = StrLoiEndommagement.ParametrePermDefGranular(iAC_count, 4)
                            ParametrePermDef_5(Isolvedlayer) = StrLoiEndommagement.ParametrePermDefGranular(iAC_count, 5)

                            ' Copies the group's parameters to each following layer until the next
                            ' layer whose NuevaCapa isn't 0. With NuevaCapa(2) = 1, NuevaCapa(3) =
                            ' 0 and NuevaCapa(4) = 1, layers 2 and 3 both receive row 1 of the
                            ' group table. Such a stopping layer must exist within 0 To NCouche,
                            ' or the index runs past the arrays.
                            While NuevaCapa(Isolvedlayer + i_layer) = 0
                                ParametrePermDef_0(Isolvedlayer + i_layer) = StrLoiEndommagement.ParametrePermDefGranular(iAC_count, 0)
                                ParametrePermDef_1(Isolvedlayer + i_layer) = StrLoiEndommagement.ParametrePermDefGranular(iAC_count, 1)
                                ParametrePermDef_2(Isolvedlayer + i_layer) = StrLoiEndommagement.ParametrePermDefGranular(iAC_count, 2)
                                ParametrePermDef_3(Isolvedlayer + i_layer) = StrLoiEndommagement.ParametrePermDefGranular(iAC_count, 3)
                                ParametrePermDef_4(Isolvedlayer + i_layer) = StrLoiEndommagement.ParametrePermDefGranular(iAC_count, 4)
                                ParametrePermDef_5(Isolvedlayer + i_layer) = StrLoiEndommagement.ParametrePermDefGranular(iAC_count, 5)
                                i_layer = i_layer + 1
                            End While

                        End If
                        ' iAC_count advances for every granular group. A group skipped above
                        ' still uses up its parameter row, and its own parameters stay 0.
                        iAC_count = iAC_count + 1
                    End If

                Next

                ' ReDim without Preserve discards the per-group table; from here on the rows of
                ' ParametrePermDefGranular are layer numbers.
                ReDim StrLoiEndommagement.ParametrePermDefGranular(StrChaussee.NCouche, 5)

                For Isolvedlayer As Integer = 0 To StrChaussee.NCouche
                    StrLoiEndommagement.ParametrePermDefGranular(Isolvedlayer, 0) = ParametrePermDef_0(Isolvedlayer)
                    StrLoiEndommagement.ParametrePermDefGranular(Isolvedlayer, 1) = ParametrePermDef_1(Isolvedlayer)
                    StrLoiEndommagement.ParametrePermDefGranular(Isolvedlayer, 2) = ParametrePermDef_2(Isolvedlayer)
                    StrLoiEndommagement.ParametrePermDefGranular(Isolvedlayer, 3) = ParametrePermDef_3(Isolvedlayer)
                    StrLoiEndommagement.ParametrePermDefGranular(Isolvedlayer, 4) = ParametrePermDef_4(Isolvedlayer)
                    StrLoiEndommagement.ParametrePermDefGranular(Isolvedlayer, 5) = ParametrePermDef_5(Isolvedlayer)
                    frmWait.ProgressBar_Parcial.Value = (Isolvedlayer / StrChaussee.NCouche) * 100
                    frmWait.ProgressBar_Parcial.Refresh()

                Next


                ReDim FinalResp.q_limite(StrChaussee.NCouche, 10)
                ReDim FinalResp.p_limite(StrChaussee.NCouche, 10)
                ReDim FinalResp.StressPath_q(StrChaussee.NCouche, FinalResp.PEval_Critico.Length - 1)
                ReDim FinalResp.StressPath_p(StrChaussee.NCouche, FinalResp.PEval_Critico.Length - 1)
                ReDim FinalResp.StressPath_s3(StrChaussee.NCouche, FinalResp.PEval_Critico.Length - 1)
                ReDim FinalResp.StressPath_ep(StrChaussee.NCouche, FinalResp.PEval_Critico.Length - 1)
                ReDim FinalResp.Transversal_ep(StrChaussee.NCouche, FinalResp.PEval_Transv.Length - 1)

                ' i_count numbers the granular depths that fall inside the band, starting at 1,
                ' and is passed to mode 4 and used for the parameter and limit-state rows.
                Dim i_count As Integer = 1

                For i_depth As Integer = 0 To StrChaussee.ProfondeurCalculDureeDeVieGranulares.Length - 1
                    'ProfondeurCalculDureeDeVieGranulares needs to be the same that Nouvelleprofondeur
                    frmWait.ProgressBar_Parcial.Value = (i_depth / (StrChaussee.ProfondeurCalculDureeDeVieGranulares.Length - 1)) * 100
                    frmWait.ProgressBar_Parcial.Refresh()

                    ' Only depths greater than layer_0 and less than layerDepth are evaluated:
                    ' with layer_0 = 150, layerDepth = 600 and depths 100, 200, 350 and 600, only
                    ' 200 and 350 run, as i_count 1 and 2.
                    layer_next = StrChaussee.ProfondeurCalculDureeDeVieGranulares(i_depth)

                    If layer_next > layer_0 And layer_next < layerDepth Then

                        EnregistrementStructure(Ilevel, 1, layer_next)
                        ' The parameter row is i_count + i_AC - 1, so the i_count-th evaluated
                        ' depth is read against that layer's row; with i_AC = 3, the first depth
                        ' uses row 3. Rows holding 0 in column 0 skip the limit state.
                        RunLEAFResponsesDureeDeVie(4, Ilevel, i_count)

                        'Calculate limit state and stress-strain path

                        If StrLoiEndommagement.ParametrePermDefGranular(i_count + i_AC - 1, 0) = 1 Then
                            Dim new_element(2, 10) As Double
                            Dim b1 As Double = StrLoiEndommagement.ParametrePermDefGranular(i_count + i_AC - 1, 1)
                            Dim c1 As Double = StrLoiEndommagement.ParametrePermDefGranular(i_count + i_AC - 1, 2)
                            Dim m As Double = StrLoiEndommagement.ParametrePermDefGranular(i_count + i_AC - 1, 3)
                            Dim gd As Double = StrLoiEndommagement.ParametrePermDefGranular(i_count + i_AC - 1, 4)
                            Dim Sw As Double = StrLoiEndommagement.ParametrePermDefGranular(i_count + i_AC - 1, 5) 'Sw=-37 and gd =145 from the delivrable 3.4
                            Dim ep_rate As Double = 0.225

                            new_element = LimitState_PerezModel(ep_rate, b1, c1, m, gd, Sw)

                            For sv_po2 As Integer = 0 To 10
                                ' The limit state of the i_count-th depth goes to row i_count +
                                ' c_Granulares; c_Granulares is 0 after reinicializarVariables.
                                FinalResp.q_limite(i_count + c_Granulares, sv_po2) = new_element(1, sv_po2)
                                FinalResp.p_limite(i_count + c_Granulares, sv_po2) = new_element(2, sv_po2)
                            Next
                        End If

                        ' i_count advances only for depths inside the band, so depths outside it
                        ' leave no gap in the numbering.
                        i_count = i_count + 1


                    End If
                Next
            End If
            ' The total bar advances after the granular step even when that model is off, so the
            ' increment count stays the same whichever models are enabled.
            frmWait.ProgressBar_Total.Value = Val(frmWait.ProgressBar_Total.Value) + 1
            frmWait.ProgressBar_Total.Refresh()

        Next 'NumberAxleConfigs
    End Sub

    ''' <summary>
    ''' Same sequence for the reference vehicle. Its arrays are sized from FinalResp (the superheavy
    ''' results), so both vehicles share evaluation points. It reads ParametrePermDefGranular by
    ''' layer as rewritten in Solve_PerformanceModels_JALVETRA; calling it first would read the per-group
    ''' table.
    ''' </summary>
    Sub Solve_PerformanceModels_Reference()

        Dim NumberOfAxleConfigurations As Integer = 1
        frmWait.ProgressBar_Total.Value = Val(frmWait.ProgressBar_Total.Value) + 1
        frmWait.ProgressBar_Total.Refresh()

        Dim layer_0 As Double
        Dim layerDepth As Double
        Dim layer_next As Double
        For Ilevel As Integer = 1 To NumberOfAxleConfigurations
            'Solve performance model for asphalt mixtures
            If French Then
                frmWait.lblMsg.Text = "Résoudre le modèle de performance" + " - Véhicule de référence : " + StrLoiEndommagement.LoiFatigue
            ElseIf English Then
                frmWait.lblMsg.Text = "Solving performance model" + " - Reference vehicle : " + StrLoiEndommagement.LoiFatigue
            ElseIf Spanish Then
                frmWait.lblMsg.Text = "Resolviendo el modelo de desempeño" + " - Vehiculo de referencia : " + StrLoiEndommagement.LoiFatigue

            End If
            frmWait.ProgressBar_Parcial.Value = 0
            frmWait.ProgressBar_Parcial.Refresh()
            ' As in the superheavy pass, layer_0 is the upper limit of the granular band and
            ' layerDepth, read below, the lower one.
            layer_0 = StrChaussee.ProfondeurCalculDureeDeVie(1)

            frmWait.ProgressBar_Parcial.Value = 25
            frmWait.ProgressBar_Parcial.Refresh()
            EnregistrementStructure(Ilevel, 1, layer_0)

            frmWait.ProgressBar_Parcial.Value = 50
            frmWait.ProgressBar_Parcial.Refresh()

            If PerformanceModel_AC_Nf = True Then
                If French Then
                    frmWait.lblMsg.Text = "Résoudre le modèle de performance" + " - Véhicule de référence : " + StrLoiEndommagement.LoiFatigue
                ElseIf English Then
                    frmWait.lblMsg.Text = "Solving performance model" + " - Reference vehicle : " + StrLoiEndommagement.LoiFatigue
                ElseIf Spanish Then
                    frmWait.lblMsg.Text = "Resolviendo el modelo de desempeño" + " - Vehiculo de referencia : " + StrLoiEndommagement.LoiFatigue

                End If
                RunLEAFResponsesDureeDeVie_Reference(1, Ilevel, 1)
            End If

            frmWait.ProgressBar_Parcial.Value = 75
            frmWait.ProgressBar_Parcial.Refresh()

            If PerformanceModel_AC_PermDef = True Then
                If French Then
                    frmWait.lblMsg.Text = "Résoudre le modèle de performance" + " - Véhicule de référence : " + StrLoiEndommagement.LoiPermDefAC
                ElseIf English Then
                    frmWait.lblMsg.Text = "Solving performance model" + " - Reference vehicle : " + StrLoiEndommagement.LoiPermDefAC
                ElseIf Spanish Then
                    frmWait.lblMsg.Text = "Resolviendo el modelo de desempeño" + " - Vehiculo de referencia : " + StrLoiEndommagement.LoiPermDefAC

                End If
                RunLEAFResponsesDureeDeVie_Reference(5, Ilevel, 1)
            End If


            frmWait.ProgressBar_Parcial.Value = 100
            frmWait.ProgressBar_Parcial.Refresh()

            frmWait.ProgressBar_Total.Value = Val(frmWait.ProgressBar_Total.Value) + 1
            frmWait.ProgressBar_Total.Refresh()


            'Solve performance model for soil
            Dim Num_layer As Integer = StrChaussee.NCouche

            ' en.soil
            layerDepth = StrChaussee.ProfondeurCalculDureeDeVie(2)

            ' Same gating as the superheavy soil step: mode 2 whenever soil is present, mode 6 and
            ' the limit state only with the soil permanent-deformation model.
            If StrChaussee.verificationPresenceSol = True Then
                If French Then
                    frmWait.lblMsg.Text = "Résoudre le modèle de performance" + " - Véhicule de référence : " + StrLoiEndommagement.LoiOrniere
                ElseIf English Then
                    frmWait.lblMsg.Text = "Solving performance model" + " - Reference vehicle : " + StrLoiEndommagement.LoiOrniere
                ElseIf Spanish Then
                    frmWait.lblMsg.Text = "Resolviendo el modelo de desempeño" + " - Vehiculo de referencia : " + StrLoiEndommagement.LoiOrniere

                End If
                frmWait.ProgressBar_Parcial.Value = 0
                frmWait.ProgressBar_Parcial.Refresh()

                EnregistrementStructure(Ilevel, 1, layerDepth)

                frmWait.ProgressBar_Parcial.Value = 33
                frmWait.ProgressBar_Parcial.Refresh()


                RunLEAFResponsesDureeDeVie_Reference(2, Ilevel, 1) 'Pour la déformation permanente  
                frmWait.ProgressBar_Parcial.Value = 67
                frmWait.ProgressBar_Parcial.Refresh()

                If PerformanceModel_Soil_PermDef = True Then

                    'Calculate deformation_soil for each coordinate with Perez Model
                    'Set up variables to store them
                    ReDim FinalResp_Reference.q_limite_Soil(10)
                    ReDim FinalResp_Reference.p_limite_Soil(10)
                    ReDim FinalResp_Reference.StressPath_q_Soil(FinalResp.PEval_Critico.Length - 1)
                    ReDim FinalResp_Reference.StressPath_p_Soil(FinalResp.PEval_Critico.Length - 1)
                    ReDim FinalResp_Reference.StressPath_s3_Soil(FinalResp.PEval_Critico.Length - 1)
                    ReDim FinalResp_Reference.StressPath_ep_Soil(FinalResp.PEval_Critico.Length - 1)
                    ReDim FinalResp_Reference.Transversal_ep_Soil(FinalResp.PEval_Transv.Length - 1)

                    RunLEAFResponsesDureeDeVie_Reference(6, Ilevel, FinalResp.Zeval.Length - 1)

                    If StrLoiEndommagement.ParametreOrniere(0) = 1 Then

                        'calculate limit state, STRESS and STRAIN
                        'new_element contains the modifiedCAM model from perez dis/strain function of micro stress state
                        Dim new_element(2, 10) As Double
                        Dim b1 As Double = StrLoiEndommagement.ParametreOrniere(1)
                        Dim c1 As Double = StrLoiEndommagement.ParametreOrniere(2)
                        Dim m As Double = StrLoiEndommagement.ParametreOrniere(3)
                        Dim gd As Double = StrLoiEndommagement.ParametreOrniere(4)
                        Dim Sw As Double = StrLoiEndommagement.ParametreOrniere(5)
                        Dim ep_rate As Double = 0.225

                        new_element = LimitState_PerezModel(ep_rate, b1, c1, m, gd, Sw)

                        For sv_po As Integer = 0 To 10
                            FinalResp_Reference.q_limite_Soil(sv_po) = new_element(1, sv_po)
                            FinalResp_Reference.p_limite_Soil(sv_po) = new_element(2, sv_po)
                        Next
                    End If
                End If
                frmWait.ProgressBar_Parcial.Value = 100
                frmWait.ProgressBar_Parcial.Refresh()

            End If

            frmWait.ProgressBar_Total.Value = Val(frmWait.ProgressBar_Total.Value) + 1
            frmWait.ProgressBar_Total.Refresh()

            '2.Solve permanent deformation for unbound granular materials
            '-into performance model, it*dt*Nf 

            '-based on strain as figure 11 from DeepEn's deliverable II 

            '-based on stress of wheel path

            If PerformanceModel_Granular_PermDef = True Then

                If French = True Then
                    frmWait.lblMsg.Text = "Résoudre le modèle de performance" + " - Véhicule de référence : " + StrLoiEndommagement.LoiPermDefGranular
                ElseIf English = True Then
                    frmWait.lblMsg.Text = "Solving performance model" + " - Reference vehicle : " + StrLoiEndommagement.LoiPermDefGranular
                ElseIf Spanish = True Then
                    frmWait.lblMsg.Text = "Resolviendo el modelo de desempeño" + " - Vehiculo de referencia : " + StrLoiEndommagement.LoiPermDefGranular

                End If
                frmWait.ProgressBar_Parcial.Value = 0
                frmWait.ProgressBar_Parcial.Refresh()

                ' Unlike the superheavy pass, these reference arrays are sized only when the
                ' granular model is on.
                ReDim FinalResp_Reference.q_limite(StrChaussee.NCouche, 10)
                ReDim FinalResp_Reference.p_limite(StrChaussee.NCouche, 10)
                ReDim FinalResp_Reference.StressPath_q(StrChaussee.NCouche, FinalResp.PEval_Critico.Length - 1)
                ReDim FinalResp_Reference.StressPath_p(StrChaussee.NCouche, FinalResp.PEval_Critico.Length - 1)
                ReDim FinalResp_Reference.StressPath_s3(StrChaussee.NCouche, FinalResp.PEval_Critico.Length - 1)
                ReDim FinalResp_Reference.StressPath_ep(StrChaussee.NCouche, FinalResp.PEval_Critico.Length - 1)
                ReDim FinalResp_Reference.Transversal_ep(StrChaussee.NCouche, FinalResp.PEval_Transv.Length - 1)

                ' iAC_count plays the role i_count has in the superheavy pass: it counts depths
                ' inside the band and selects parameter row iAC_count + i_AC - 1 and limit-state
                ' row iAC_count + c_Granulares.
                Dim iAC_count As Integer = 1
                For i_depth As Integer = 0 To StrChaussee.ProfondeurCalculDureeDeVieGranulares.Length - 1
                    'ProfondeurCalculDureeDeVieGranulares needs to be the same that Nouvelleprofondeur

                    frmWait.ProgressBar_Parcial.Value = (i_depth / Num_layer) * 100
                    frmWait.ProgressBar_Parcial.Refresh()

                    layer_next = StrChaussee.ProfondeurCalculDureeDeVieGranulares(i_depth)

                    ' The same strict band test as the superheavy pass, so both vehicles are
                    ' evaluated at the same granular depths and each depth gets the same count in
                    ' both.
                    If layer_next > layer_0 And layer_next < layerDepth Then

                        EnregistrementStructure(Ilevel, 1, layer_next)
                        RunLEAFResponsesDureeDeVie_Reference(4, Ilevel, iAC_count)
                        'Calculate limit state and stress-strain path
                        If StrLoiEndommagement.ParametrePermDefGranular(iAC_count + i_AC - 1, 0) = 1 Then
                            Dim new_element(2, 10) As Double
                            Dim b1 As Double = StrLoiEndommagement.ParametrePermDefGranular(iAC_count + i_AC - 1, 1)
                            Dim c1 As Double = StrLoiEndommagement.ParametrePermDefGranular(iAC_count + i_AC - 1, 2)
                            Dim m As Double = StrLoiEndommagement.ParametrePermDefGranular(iAC_count + i_AC - 1, 3)
                            Dim gd As Double = StrLoiEndommagement.ParametrePermDefGranular(iAC_count + i_AC - 1, 4)
                            Dim Sw As Double = StrLoiEndommagement.ParametrePermDefGranular(iAC_count + i_AC - 1, 5) 'Sw=-37 and gd =145 from the delivrable 3.4

                            Dim ep_rate As Double = 0.225

                            new_element = LimitState_PerezModel(ep_rate, b1, c1, m, gd, Sw)

                            For sv_po2 As Integer = 0 To 10
                                ' Rows match the superheavy pass, so both vehicles' curves for one
                                ' depth sit in the same row of q_limite and p_limite.
                                FinalResp_Reference.q_limite(iAC_count + c_Granulares, sv_po2) = new_element(1, sv_po2)
                                FinalResp_Reference.p_limite(iAC_count + c_Granulares, sv_po2) = new_element(2, sv_po2)
                            Next

                        End If

                        iAC_count = iAC_count + 1


                    End If
                Next

            End If

            frmWait.ProgressBar_Total.Value = Val(frmWait.ProgressBar_Total.Value) + 1
            frmWait.ProgressBar_Total.Refresh()


        Next 'NumberAxleConfigs
    End Sub

    ''' <summary>
    ''' Analysis parameters need the pavement structure, so the form opens only once the pavement
    ''' panel is LightGreen. The first opening builds the granular and soil lists; later openings
    ''' only switch the paved or unpaved view. The station and model lists are filled by the form's
    ''' Load, or by an opened project, whose choices they keep.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConditions.Click
        ' The conditions form always opens on its first tab.
        frmConditions.TabControl1.SelectedIndex = 0


        ' Only the pavement panel is checked here; the info and load panels may still be
        ' incomplete.
        If pnlPavement.BackColor = Color.LightGreen Then
            frmConditions.language_Conditions()
            ' FirstTime_Conditions is a global, so the full list build runs once unless other code
            ' sets the flag True again.
            If FirstTime_Conditions = True Then
                Call frmConditions.update_GranularesAndSoil()
                FirstTime_Conditions = False
            Else
                Call frmConditions.show_unpaved_paved()
            End If

            ' The label colours are set after Show on every opening: asphalt green, granular and
            ' subgrade red.
            frmConditions.Show()
            frmConditions.lbl_AC.ForeColor = Color.Green
            frmConditions.lbl_Granular.ForeColor = Color.Red
            frmConditions.lbl_Subgrade.ForeColor = Color.Red


        Else
            ' As in btnCalcul_Click, the result of the dialog is not read.
            If French Then
                MsgBox("Vous devez déclarer la structure de la chaussée avant de fixer les paramètres d'analyse", MsgBoxStyle.OkCancel + MsgBoxStyle.Critical + MsgBoxStyle.Question, "Information incomplète")
            ElseIf English Then
                MsgBox("You must declare the pavement structure before setting the analysis parameters", MsgBoxStyle.OkCancel + MsgBoxStyle.Critical + MsgBoxStyle.Question, "Missing information")
            ElseIf Spanish Then
                MsgBox("Debe declarar la estructura del pavimento antes de establecer los parámetros de análisis", MsgBoxStyle.OkCancel + MsgBoxStyle.Critical + MsgBoxStyle.Question, "Información incompleta")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Fills the results form from the solved model. Rows are addressed from index 0 in both grids,
    ''' so both are cleared on entry.
    ''' </summary>
    Sub TablaPavement_Results()
        Dim lastLayerDepth As Double

        Dim frStructureRules As clsCalculLineaire.StructureChaussee = StrChaussee
        Dim layerLevel As Integer = 0
        Dim new_level As Integer = 0
        Dim k As Integer = 0
        Dim cumulativeDepth As Double = 0
        Dim cumulativeDepthString As String
        'Fatigue, permanent deformation - superheavy vehicle
        Dim NumberOfLayers As Integer = frStructureRules.NCouche
        frmResults.tablePavement.Rows.Clear()
        frmResults.DataGridView1.Rows.Clear()
        ' Each layer becomes row i - 1 of tablePavement; the last layer's thickness is taken as 0,
        ' so its depth shows as "∞". With thicknesses 100 and 250 above the last layer, the depth
        ' column reads 100.0, 350.0 and ∞, and the last thickness 0.0.
        For i As Integer = 1 To NumberOfLayers 'Nombre de couche
            layerLevel = i
            If i < frStructureRules.NCouche Then
                lastLayerDepth = frStructureRules.EpaisseurCouche(layerLevel)

            Else
                lastLayerDepth = 0
            End If
            ' A thickness of 0 on any layer also shows "∞" and adds nothing to the running depth.
            If lastLayerDepth <> 0 Then
                cumulativeDepth = cumulativeDepth + lastLayerDepth
                cumulativeDepthString = Format(cumulativeDepth, "0.0")
            Else
                cumulativeDepthString = "∞"
            End If

            ' Layer numbers come from NuevaCapa: each 1 starts a new level and restarts the
            ' sub-count. NuevaCapa 1, 0, 1, 0, 0 for five layers numbers them 1.1, 1.2, 2.1, 2.2,
            ' 2.3; if the first layer isn't 1, it is numbered 0.1.
            If NuevaCapa(i) = 1 Then
                new_level = new_level + 1
                k = 0
            End If
            k = k + 1
            frmResults.tablePavement.Rows.Add()
            frmResults.tablePavement.Rows(layerLevel - 1).Cells(0).Value = LPad(7, CStr(new_level) & "." & CStr(k))
            frmResults.tablePavement.Rows(layerLevel - 1).Cells(1).Value = StrChaussee.MateriauCouche(layerLevel)
            frmResults.tablePavement.Rows(layerLevel - 1).Cells(2).Value = cumulativeDepthString
            frmResults.tablePavement.Rows(layerLevel - 1).Cells(3).Value = Format(lastLayerDepth, "0.0")
            ' The modulus column reads ModuleE at axle configuration 1 and iteration index 1, and
            ' Poisson's ratio at configuration 1.
            frmResults.tablePavement.Rows(layerLevel - 1).Cells(4).Value = Format(frStructureRules.ModuleE(layerLevel, 1, 1), "#,###,###.0")
            frmResults.tablePavement.Rows(layerLevel - 1).Cells(5).Value = Format(frStructureRules.PoissonCouche(layerLevel, 1), "0.00")

            ' Column 6 shows a critical strain times 1E6, so 0.000125 becomes 125.00. Layer i_AC -
            ' 1 gets criticalStrain(1), soil layers criticalStrain(2), and every other layer is
            ' blank.
            If layerLevel = i_AC - 1 Then
                frmResults.tablePavement.Rows(layerLevel - 1).Cells(6).Value = Format(FinalResp.criticalStrain(1) * 1000000.0, "0.00")
            ElseIf StrChaussee.MateriauCouche(layerLevel) = "Sol" Or StrChaussee.MateriauCouche(layerLevel) = "Soil" Then
                frmResults.tablePavement.Rows(layerLevel - 1).Cells(6).Value = Format(FinalResp.criticalStrain(2) * 1000000.0, "0.00")
            Else
                frmResults.tablePavement.Rows(layerLevel - 1).Cells(6).Value = ""
            End If

            ' Column 7 shows each layer's interface value with one decimal.
            frmResults.tablePavement.Rows(layerLevel - 1).Cells(7).Value = Format(frStructureRules.InterfaceCouche(layerLevel), "0.0")
        Next i

        'permanent deformation - unbound granular materials
        If PerformanceModel_Granular_PermDef = True Then

            ' Runs only with the granular model on, before DataGridView1 is filled.
            Call frmResults.deformacion_transv_granulares()

        End If

        'resultados
        'Permanent deformation - SHV
        Dim row As Integer = 0

        ' Rows of DataGridView1 follow a fixed order (asphalt fatigue, asphalt deformation,
        ' granular, soil Nr, soil deformation), and row holds the next index, so each enabled
        ' model takes the next free row.
        If PerformanceModel_AC_Nf = True Then
            frmResults.DataGridView1.Rows.Add()

            If French = True Then
                frmResults.DataGridView1.Rows(row).Cells(0).Value = "Enrobé bitumineux (fatigue), Nf (1E-6)"
            ElseIf English = True Then
                frmResults.DataGridView1.Rows(row).Cells(0).Value = "Asphalt concrete (fatigue), Nf (1E-6)"
            ElseIf Spanish = True Then
                frmResults.DataGridView1.Rows(row).Cells(0).Value = "Mezcla asfáltica (fatiga), Nf (1E-6)"
            End If

            ' Lifetimes are shown in millions: an Nf of 2,500,000 displays as 2.50.
            Dim Nf As Double = FinalResp.Nf / 1000000
            Dim Nf_ref As Double = FinalResp_Reference.Nf / 1000000


            ' The criterion compares NAxle / Nf for the superheavy vehicle with 3 / Nf for the
            ' reference. With NAxle = 9, Nf = 1,000,000 and reference Nf = 2,000,000 this is
            ' 0.000009 / 0.0000015 = 6.0.
            Dim criterionNormal As Double = Val(NAxle / FinalResp.Nf) / Val(3 / FinalResp_Reference.Nf)
            frmResults.DataGridView1.Rows(row).Cells(1).Value = Format(Nf, "0.00")
            frmResults.DataGridView1.Rows(row).Cells(2).Value = Format(Nf_ref, "0.00")
            ' A negative ratio displays N/A, and so does a NaN ratio such as 0 / 0, since every
            ' comparison with NaN is False.
            If criterionNormal >= 0 Then
                frmResults.DataGridView1.Rows(row).Cells(3).Value = Format(criterionNormal, "0.0")
            Else
                frmResults.DataGridView1.Rows(row).Cells(3).Value = "N/A"
            End If

            row = row + 1
        End If

        'permanent deformation - Asphalt concrete - superheavy
        If PerformanceModel_AC_PermDef = True Then
            frmResults.DataGridView1.Rows.Add()
            If French Then
                frmResults.DataGridView1.Rows(row).Cells(0).Value = "Enrobé bitumineux (déformation permanente), (microstrain)"
            ElseIf English Then
                frmResults.DataGridView1.Rows(row).Cells(0).Value = "Asphalt concrete (permanent deformation), (microstrain)"
            ElseIf Spanish Then
                frmResults.DataGridView1.Rows(row).Cells(0).Value = "Mezcla asfáltica (deformación permanente), (microdeformación)"
            End If
            ' Both deformations scale criticalStrain(3) by IRI_Hbb and 1000, while the ratio
            ' divides the raw strains, so IRI_Hbb drops out of column 3.
            Dim defm_AC_mm As Double = FinalResp.criticalStrain(3) * IRI_Hbb * 1000
            Dim defm_AC_mm_Ref As Double = FinalResp_Reference.criticalStrain(3) * IRI_Hbb * 1000
            ' Superheavy strain over reference strain: 0.0006 against 0.0004 shows 1.5.
            Dim crit_ACPermDef As Double = Val(FinalResp.criticalStrain(3)) / Val(FinalResp_Reference.criticalStrain(3))
            frmResults.DataGridView1.Rows(row).Cells(1).Value = Format(defm_AC_mm, "0.00")
            frmResults.DataGridView1.Rows(row).Cells(2).Value = Format(defm_AC_mm_Ref, "0.00")
            If crit_ACPermDef >= 0 Then
                frmResults.DataGridView1.Rows(row).Cells(3).Value = Format(crit_ACPermDef, "0.0")
            Else
                frmResults.DataGridView1.Rows(row).Cells(3).Value = "N/A"
            End If

            row = row + 1
        End If

        If PerformanceModel_Granular_PermDef = True Then
            frmResults.DataGridView1.Rows.Add()
            If French Then
                frmResults.DataGridView1.Rows(row).Cells(0).Value = "Matériaux granulaires (déformation permanente), (1E-6 m)"
            ElseIf English Then
                frmResults.DataGridView1.Rows(row).Cells(0).Value = "Granular materials (permanent deformation), (1E-6 m)"
            ElseIf Spanish Then
                frmResults.DataGridView1.Rows(row).Cells(0).Value = "Materiales granulares (deformación permanente), (1E-6 m)"
            End If
            ' Sign flipped for display, so max_def_JALVETRA = -0.0125 shows 12.500. The ratio uses the
            ' raw values, so the signs cancel.
            Dim defGr_JALVETRA As Double = -max_def_JALVETRA * 1000
            Dim defGr_REF As Double = -max_def_Reference * 1000
            Dim critGr_PermDef As Double = Val(max_def_JALVETRA) / Val(max_def_Reference)

            frmResults.DataGridView1.Rows(row).Cells(1).Value = Format(defGr_JALVETRA, "0.000")
            frmResults.DataGridView1.Rows(row).Cells(2).Value = Format(defGr_REF, "0.000")
            If critGr_PermDef >= 0 Then
                frmResults.DataGridView1.Rows(row).Cells(3).Value = Format(critGr_PermDef, "0.0")
            Else
                frmResults.DataGridView1.Rows(row).Cells(3).Value = "N/A"
            End If

            row = row + 1
        End If

        'Permanent deformation - Superheavy
        If PerformanceModel_Soil_Nr = True Then

            frmResults.DataGridView1.Rows.Add()
            If French Then
                frmResults.DataGridView1.Rows(row).Cells(0).Value = "Sol (déformation permanente), Nr (1E-6)"
            ElseIf English Then
                frmResults.DataGridView1.Rows(row).Cells(0).Value = "Subgrade soil (permanent deformation), Nr (1E-6)"
            ElseIf Spanish Then
                frmResults.DataGridView1.Rows(row).Cells(0).Value = "Suelo de la subrasante (deformación permanente), Nr (1E-6)"
            End If
            ' Uses the same scale and criterion as asphalt fatigue: millions in columns 1 and 2,
            ' and (NAxle / Nr) / (3 / reference Nr) in column 3.
            Dim Nr_JALVETRA As Double = FinalResp.Nr / 1000000
            Dim Nr_REF As Double = FinalResp_Reference.Nr / 1000000
            Dim critNr_PermDef As Double = Val(NAxle / FinalResp.Nr) / Val(3 / FinalResp_Reference.Nr)

            frmResults.DataGridView1.Rows(row).Cells(1).Value = Format(Nr_JALVETRA, "0.00")
            frmResults.DataGridView1.Rows(row).Cells(2).Value = Format(Nr_REF, "0.00")
            If critNr_PermDef >= 0 Then
                frmResults.DataGridView1.Rows(row).Cells(3).Value = Format(critNr_PermDef, "0.0")
            Else
                frmResults.DataGridView1.Rows(row).Cells(3).Value = "N/A"
            End If

            row = row + 1
        End If

        If PerformanceModel_Soil_PermDef = True Then
            frmResults.DataGridView1.Rows.Add()
            If French Then
                frmResults.DataGridView1.Rows(row).Cells(0).Value = "Sol (déformation permanente), Nr (1E-6)"
            ElseIf English Then
                frmResults.DataGridView1.Rows(row).Cells(0).Value = "Subgrade soil (permanent deformation), (1E-6 m)"
            ElseIf Spanish Then
                frmResults.DataGridView1.Rows(row).Cells(0).Value = "Suelo de la subrasante (deformación permanente), (1E-6 m)"
            End If

            ' As in the granular row, the sign is flipped for display only and the ratio below
            ' uses the raw values.
            Dim defSoil_JALVETRA As Double = -max_def_JALVETRA_Soil * 1000
            Dim defSoil_REF As Double = -max_def_Reference_Soil * 1000
            ' With -0.012 for the superheavy vehicle and -0.004 for the reference, the ratio is
            ' 3.0.
            Dim critSoil_PermDef As Double = Val(max_def_JALVETRA_Soil) / Val(max_def_Reference_Soil)

            frmResults.DataGridView1.Rows(row).Cells(1).Value = Format(defSoil_JALVETRA, "0.000")
            frmResults.DataGridView1.Rows(row).Cells(2).Value = Format(defSoil_REF, "0.000")
            If critSoil_PermDef >= 0 Then
                frmResults.DataGridView1.Rows(row).Cells(3).Value = Format(critSoil_PermDef, "0.0")
            Else
                frmResults.DataGridView1.Rows(row).Cells(3).Value = "N/A"
            End If

            row = row + 1
        End If
        ' The combined ratio sums granular and soil before dividing, so it is not the mean of the
        ' two ratios. Superheavy 3 and 1 over reference 1 and 3 gives 4 / 4 = 1.0. With neither
        ' model on, defJALVETRA_defREF keeps its previous value.
        If PerformanceModel_Granular_PermDef = True And PerformanceModel_Soil_PermDef = True Then

            defJALVETRA_defREF = (max_def_JALVETRA + max_def_JALVETRA_Soil) / (max_def_Reference + max_def_Reference_Soil)
        ElseIf PerformanceModel_Granular_PermDef = True And PerformanceModel_Soil_PermDef = False Then

            defJALVETRA_defREF = max_def_JALVETRA / max_def_Reference

        ElseIf PerformanceModel_Granular_PermDef = False And PerformanceModel_Soil_PermDef = True Then

            defJALVETRA_defREF = max_def_JALVETRA_Soil / max_def_Reference_Soil

        End If

    End Sub

    ''' <summary>
    ''' Returns an array (2, 10) with one column per rank in tab_rank_limitstate; row 0 stays 0.
    ''' The rank is the confining stress: row 1 is the deviator stress q of the limit state and
    ''' row 2 the mean stress q / 3 + rank that goes with it, so the callers store row 1 as
    ''' q_limite and row 2 as p_limite (the local p_limit holds q and q_limit holds p).
    ''' Callers loop 0 To 10, so the rank table must keep 11 entries.
    ''' </summary>
    Public Function LimitState_PerezModel(ep_rate As Double, b1 As Double, c1 As Double, b2 As Double, gd As Double, Sw As Double) As Double(,)
        'This function return the limit state and it corresponding stress and strain
        ' given a Sw and gd value

        Dim tab_rank_limitstate As Double() = {0.01, 1, 5, 10, 25, 50, 75, 100, 200, 300, 400}

        Dim p_limit(tab_rank_limitstate.Length - 1) As Double
        Dim q_limit(tab_rank_limitstate.Length - 1) As Double
        Dim new_element(2, tab_rank_limitstate.Length - 1) As Double

        ' update_Stress_limite depends only on Sw and gd, with gd divided by 1000: Sw = -37 and gd
        ' = 145 give 0.0241425 - 0.5809 = -0.5567575.
        Dim update_Stress_limite As Double
        update_Stress_limite = (-0.0045 * Sw * (gd / 1000) + 0.0157 * Sw)

        For loop_index = 0 To tab_rank_limitstate.Length - 1
            ' For each rank r, the first value is r * (ep_rate / (b1 * 0.001 * U * r)) ^ (1 / b2)
            ' + c1, with U the value above. With r = 10, ep_rate = 0.225, b1 = 45 and U = 0.5 the
            ' base is 1, so the result is 10 + c1, or 15 with c1 = 5, whatever b2 is. A b1 or U of
            ' 0 makes the base infinite.
            p_limit(loop_index) = tab_rank_limitstate(loop_index) * ((ep_rate / (b1 * 0.001 * update_Stress_limite * tab_rank_limitstate(loop_index))) ^ (1 / b2)) + c1
            ' The second value is the first divided by 3 plus r; continuing the example, (15 + 30)
            ' / 3 = 15.
            q_limit(loop_index) = (p_limit(loop_index) + 3 * tab_rank_limitstate(loop_index)) / 3

            ' Column index equals the rank index, so column 0 holds the values for rank 0.01 and
            ' column 10 those for rank 400.
            new_element(1, loop_index) = p_limit(loop_index)
            new_element(2, loop_index) = q_limit(loop_index)

        Next

        Return new_element

    End Function

    ''' <summary>
    ''' Toggles the information panel between a 20-pixel strip and 145 pixels high at a fixed width
    ''' of 715; any height other than exactly 145, including one set elsewhere, expands it.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If pnl_Info.Size.Height = 145 Then
            pnl_Info.Size = New Size(715, 20)
        Else
            pnl_Info.Size = New Size(715, 145)
        End If
    End Sub

    ''' <summary>
    ''' Same toggle for the load panel, with 150 as the expanded height.
    ''' </summary>
    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
        If pnl_Load.Size.Height = 150 Then
            pnl_Load.Size = New Size(715, 20)
        Else
            pnl_Load.Size = New Size(715, 150)
        End If
    End Sub

    ''' <summary>
    ''' Same toggle for the structure panel, expanded to 150.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If pnl_Structure.Size.Height = 150 Then
            pnl_Structure.Size = New Size(715, 20)
        Else
            pnl_Structure.Size = New Size(715, 150)
        End If
    End Sub

    ''' <summary>
    ''' Same toggle for the conditions panel, expanded to 150.
    ''' </summary>
    Private Sub Button6_Click_1(sender As Object, e As EventArgs) Handles Button6.Click
        If pnl_Conditions.Size.Height = 150 Then
            pnl_Conditions.Size = New Size(715, 20)
        Else
            pnl_Conditions.Size = New Size(715, 150)
        End If


    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub
End Class
