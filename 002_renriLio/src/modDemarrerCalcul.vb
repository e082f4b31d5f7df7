' Prepares layered-elastic response runs and turns their results into layer moduli and damage
' values, passing everything through shared state rather than return values. EnregistrementCharge
' turns frmLoad entries into CallAC, radioTires and a grid of evaluation points, and lists in
' FinalResp the critical points and the points that close each column; EnregistrementStructure
' copies one (j, k) state of StrChaussee into LEAStructure. The Run routines compute responses,
' then call the damage routines, which read FinalResp or FinalResp_Reference and fill
' StrLoiEndommagement. ModuleE is seeded from forms and seasonal factors, then refreshed from
' earlier stresses once CalculChargeStatique has filled ContrainteStatiqueSol;
' ProfondeurDeCalculDureeDeVie sets the i_AC and i_Suelo rows.
Imports renriLio.clsCalculLineaire
Imports System.Math
Imports System.Array
Module modDemarrerCalcul


    Public LEAFOutputText As String
    Public Const ExternalFileFormat As String = "Format1"
    ''' <summary>
    ''' EnregistrementStructure sizes this to NLayers + 1 and fills it with running thickness sums,
    ''' so ZInterface(i) is the depth at the bottom of layer i and ZInterface(0) = 0. The last slot
    ''' is left at 0, and only entries 0 to NLayers - 1 are read when the evaluation layer is
    ''' located.
    ''' </summary>
    Public ZInterface() As Double  'Variable en metre pour definir la profondeur de l'interface des couches
    Public YoungsDefault() As Double
    Public MinimumLayerThickness As Double
    Public LayerChangeableDefault() As Integer
    Public PoissonsDefault() As Double
    Public InterfaceParmDefault() As Double
    Public HLayerDefault() As Double
    ''' <summary>
    ''' Starts at 10, but EnregistrementStructure overwrites it with StrChaussee.NCouche before it
    ''' sizes the four staging arrays below.
    ''' </summary>
    Public NLayersMax As Integer = 10
    ''' <summary>
    ''' Staging values, indexed from 1 like the layers. EnregistrementStructure copies them from
    ''' StrChaussee for one (j, k) state, checks each one through its text form, and then stores it
    ''' in LEAStructure.
    ''' </summary>
    Public TextBoxEpaisseur() As Double
    Public TextBoxModule() As Double
    Public TextBoxPoisson() As Double
    Public TextBoxInterface() As Double


    ''' <summary>
    ''' Reads the axle count from frmLoad and, for each axle, the tire count, tire load and tire
    ''' surface. It fills CallAC(1 to NAxle), radioTires, the shared evaluation grid Truck.disDx and
    ''' Truck.disDy, and the point lists PEval_Critico, PEval_Mr and PEval_Transv that the damage
    ''' routines walk. Slot 0 of CallAC and of radioTires is not filled. Yaxe carries the summed
    ''' axle spacings, so every tire of an axle sits at that axle's Y position.
    ''' </summary>
    Public Sub EnregistrementCharge()
        ' Val reads the leading number of the text and gives 0 when there is none. With NAxle = 0
        ' there is one empty CallAC slot and the axle loop is skipped, but the grid below is still
        ' built.
        NAxle = Val(frmLoad.NAxles.Text)
        ReDim CallAC(NAxle)
        Dim TirePressure As Double          'Variable pour transformer la pression des pneus en Kilo-Pacal vers Pascal
        Dim Yaxe As Double                     'Variable d'espaces
        Dim NTires As Integer               'Variable pour suivre le numéro de pneus
        Dim LoadTire As Double              'Variable qui garde al charge d'un pneu 
        ReDim radioTires(NAxle)
        Yaxe = 0.0#


        ' Tire X offsets by gear type. The first index selects the column used for 2, 4 or 8
        ' tires, and the second index r gives the offset of tire r + 1. A 4-tire axle gets X = 0,
        ' 300, 2200 and 2500; an 8-tire axle gets the eight values from -300 to 2800.
        Dim p(2, 7) As Integer
        p(0, 0) = 0 : p(1, 0) = 0 : p(2, 0) = -300 '------------------ Premiere ligne du tableau; espace
        p(0, 1) = 2500 : p(1, 1) = 300 : p(2, 1) = 0 ''------------------ Disposition des essieux (distances en mm);)
        p(0, 2) = 0 : p(1, 2) = 2200 : p(2, 2) = 500 ''------------------ Dans cet ordre : Simple, tandem, triple
        p(0, 3) = 0 : p(1, 3) = 2500 : p(2, 3) = 800 ''------------------
        p(0, 4) = 0 : p(1, 4) = 0 : p(2, 4) = 1700 ''------------------
        p(0, 5) = 0 : p(1, 5) = 0 : p(2, 5) = 2000 ''------------------   
        p(0, 6) = 0 : p(1, 6) = 0 : p(2, 6) = 2500 ''------------------
        p(0, 7) = 0 : p(1, 7) = 0 : p(2, 7) = 2800 '-----------------Deuxieme ligne du tableau; espace

        ReDim Truck.disDx(11)
        ' Twelve fixed X offsets from -1500 to 4000, every 500. The entries 0 and 1000 are the
        ' ones marked as critical further down.
        Truck.disDx = New Double() {-1500.0#, -1000.0#, -500.0#, 0.0#, 500.0#, 1000.0#, 1500.0#, 2000.0#, 2500.0#, 3000.0#, 3500.0#, 4000.0#}
        '------------------------------ DISTANCE LONGITUDINALES, TRANSVERSALE DES RESEAUX
        ReDim Truck.disDy((TruckLength * 10 + 3500) / 500 - 1)
        ' The disDy array sized just above holds one slot per Y offset. For TruckLength = 1000 the
        ' run goes -1500, -1000, ..., 11500, which is 27 values, and (10000 + 3500) / 500 - 1 = 26
        ' gives exactly the 27 slots 0 to 26.
        Dim n As Integer = 0
        For i = (-1500.0#) To ((TruckLength * 10) + 1500.0#) Step 500.0#
            Truck.disDy(n) = i
            n = n + 1
        Next

        ' If the size expression rounds up, the last slot is never written and stays 0, so it is
        ' dropped here. For TruckLength = 1030, 13800 / 500 - 1 = 26.6 rounds to 27, which gives
        ' 28 slots while the loop writes only 27 values, so slot 27 is removed.
        If Truck.disDy((Truck.disDy.Length - 1)) = 0 Then
            ReDim Preserve Truck.disDy((Truck.disDy.Length - 2))
        End If
        ' plotX and plotY receive the same X and Y grids that the evaluation points use.
        ReDim plotX(Truck.disDx.Length - 1)
        ReDim plotY(Truck.disDy.Length - 1)

        plotX = Truck.disDx
        plotY = Truck.disDy

        ' One pass per axle. The tires, pressures and evaluation points of axle j are stored in
        ' CallAC(j), and the shared point lists are rebuilt.
        For j = 1 To NAxle
            ' Controls are found by name with the axle number appended, so frmLoad.Panel1 must
            ' hold Ntires, TireLoad, TireSurface and AxleDist controls for every axle number up to
            ' NAxle.
            NTires = Val(CType(frmLoad.Panel1.Controls("Ntires" & j.ToString), ComboBox).Text)
            CallAC(j).NTires = NTires
            Dim mtb1 As Label = CType(frmLoad.Panel1.Controls("TireLoad" & j.ToString), Label)
            Dim mtb2 As Label = CType(frmLoad.Panel1.Controls("TireSurface" & j.ToString), Label)
            LoadTire = Val(mtb1.Text) * 1000 '(1000 N dans 1 KN)               
            ' Treats the tire surface as a circle: area times 6.4516, divided by PI, square root,
            ' then times 10 and halved. A surface of 100 gives sqrt(205.4) = 14.33 and a stored
            ' value of about 71.7.
            radioTires(j) = (Val(mtb2.Text) * 6.4516 / PI) ^ 0.5 * 10 / 2  '(6,4516 cm2 dans 1 in2, 10 mm dans 1 cm, PI)
            ' Pressure is the per-tire load divided by the surface, times 0.01. A load entry of 25
            ' (25000 after scaling) on a surface of 100 gives 2.5. All operands are Double, so a
            ' zero surface gives Infinity instead of raising an error.
            TirePressure = LoadTire / Val(mtb2.Text) * 0.01
            ' GearLoad is the load of the whole axle: the per-tire load times the number of tires.
            CallAC(j).GearLoad = LoadTire * NTires
            ' The tire arrays are resized to NTires and filled from slot 1. ReDim Preserve keeps
            ' values already present, and any new slots start at 0.
            ReDim Preserve CallAC(j).TirePress(NTires)
            ReDim Preserve CallAC(j).TireX(NTires)
            ReDim Preserve CallAC(j).TireY(NTires)

            For i = 1 To NTires
                CallAC(j).TirePress(i) = TirePressure
                CallAC(j).TireY(i) = Yaxe
                ' Only tire counts of 2, 4 and 8 select a column of p. Any other count leaves
                ' TireX as it was, which is 0 for new slots.
                If (NTires = 2) Then
                    CallAC(j).TireX(i) = p(0, (i - 1))
                ElseIf (NTires = 4) Then
                    CallAC(j).TireX(i) = p(1, (i - 1))
                ElseIf (NTires = 8) Then
                    CallAC(j).TireX(i) = p(2, (i - 1))
                End If
            Next

            '*******************************************************************************************************************
            '2.CALCUL DES COORDONNEES DES POINTS D'EVALUATION POUR CHAQUE ESSIEU
            '*****************************************************************************************************************
            Dim NpointsXi As Integer = Truck.disDx.Length
            ' Every axle gets the same full grid of NpointsXi * NpointsY points. With 12 X offsets
            ' and 27 Y offsets that is 324 points, numbered 1 to 324, because slot 0 of EvalX and
            ' EvalY is not used.
            Dim NpointsY As Integer = Truck.disDy.Length
            NEvalPoints = NpointsXi * NpointsY
            CallAC(j).NEvalPoints = NEvalPoints
            ReDim Preserve CallAC(j).EvalX(NEvalPoints)
            ReDim Preserve CallAC(j).EvalY(NEvalPoints)
            Dim q As Integer = 0
            Dim e As Integer = 0
            Dim m As Integer = 0
            Dim nTransv As Integer = 0
            ' Points are numbered one X column at a time: q = i * NpointsY + k + 1. With 27 Y
            ' values, X = 0 (i = 3) covers q = 82 to 108 and X = 1000 (i = 5) covers q = 136 to
            ' 162. The damage routines walk the lists below in this ascending order of q.
            For i = 0 To NpointsXi - 1
                For k = 0 To NpointsY - 1
                    q = q + 1
                    CallAC(j).EvalY(q) = Truck.disDy(k)
                    CallAC(j).EvalX(q) = Truck.disDx(i)


                    ' Every point in the X = 0 and X = 1000 columns is recorded in PEval_Critico,
                    ' and those that also lie at the axle's own Y go into PEval_Mr. The Double
                    ' comparison is exact, so a PEval_Mr entry appears only when Yaxe equals a
                    ' grid Y: a running spacing of 1500 matches, while 1450 matches nothing.
                    If (Truck.disDx(i) = 0.0#) Or (Truck.disDx(i) = 1000.0#) Then
                        FinalResp.PEval_Critico(e) = q
                        ' Write then grow: the slot at index e must already exist when the first
                        ' point is stored, and each store adds one slot so the next index is
                        ' present. Because e, m and nTransv restart at 0 for every axle, each axle
                        ' rewrites the lists from index 0 while the arrays keep growing.
                        ReDim Preserve FinalResp.PEval_Critico(FinalResp.PEval_Critico.Length)
                        If (Truck.disDy(k) = Yaxe) Then
                            FinalResp.PEval_Mr(m) = q
                            ReDim Preserve FinalResp.PEval_Mr(FinalResp.PEval_Mr.Length)
                            m = m + 1
                        End If
                        e = e + 1
                    End If

                    ' The last Y of each X column closes that column. For 27 Y values and 12 X
                    ' offsets, PEval_Transv gets q = 27, 54, ..., 324, one entry per column. The
                    ' stress-path routines use these entries to reset their per-column sums.
                    If k = NpointsY - 1 Then
                        FinalResp.PEval_Transv(nTransv) = q
                        ReDim Preserve FinalResp.PEval_Transv(FinalResp.PEval_Transv.Length)
                        nTransv = nTransv + 1
                    End If
                Next
            Next
            NEvalPoints = q

            Dim VarTextBox As MaskedTextBox = CType(frmLoad.Panel1.Controls("AxleDist" & j.ToString), MaskedTextBox)
            ' Yaxe advances only after this axle's tires and points are stored. Axle 1 therefore
            ' sits at Y = 0, and axle 2 at ten times the first AxleDist entry; for example, 130
            ' gives 1300.
            Yaxe = Yaxe + Val(VarTextBox.Text) * 10


        Next j


    End Sub

    ''' <summary>
    ''' Runs the response computation for the current CallAC, LEAStructure and radioTires, with no
    ''' temperature table. EnregistrementCharge and EnregistrementStructure must run first so that
    ''' these hold the load and structure to compute.
    ''' </summary>
    Public Sub RunLEAFResponses()
        Dim UniformTemps(,) As Double = Nothing
        DemarrerCalcul.ComputeResponseErdrick(LEAFoptions.AllResponses, NAxle, CallAC, LEAStructure, UniformTemps, AllResp, radioTires)
    End Sub

    ''' <summary>
    ''' Computes responses, then dispatches on NumeroVie. Values 4 and 6 go to
    ''' CalculDureeDeVie_PerezEtAl; every other value goes to CalculDureeDeVie, which acts only on
    ''' 1, 2, 3 and 5. j and k are passed through unchanged.
    ''' </summary>
    Public Sub RunLEAFResponsesDureeDeVie(NumeroVie As Integer, j As Integer, k As Integer)
        Dim UniformTemps(,) As Double = Nothing
        DemarrerCalcul.ComputeResponseErdrick(LEAFoptions.AllResponses, NAxle, CallAC, LEAStructure, UniformTemps, AllResp, radioTires)
        If (NumeroVie = 4) Or (NumeroVie = 6) Then
            CalculDureeDeVie_PerezEtAl(NumeroVie, j, k)
        Else
            CalculDureeDeVie(NumeroVie, j, k)
        End If
    End Sub

    ''' <summary>
    ''' Same sequence using the reference response computation. NumeroVie 4 and 6 go to
    ''' CalculDureeDeVieGranular_Reference and all other values to CalculDureeDeVie_Reference; both
    ''' of these read FinalResp_Reference.
    ''' </summary>
    Public Sub RunLEAFResponsesDureeDeVie_Reference(NumeroVie As Integer, j As Integer, k As Integer)
        Dim UniformTemps(,) As Double = Nothing
        DemarrerCalcul.ComputeResponseErdrick_Reference(LEAFoptions.AllResponses, NAxle, CallAC, LEAStructure, UniformTemps, AllResp, radioTires)
        If (NumeroVie = 4) Or (NumeroVie = 6) Then
            CalculDureeDeVieGranular_Reference(NumeroVie, j, k)
        Else
            CalculDureeDeVie_Reference(NumeroVie, j, k)
        End If
    End Sub

    ''' <summary>
    ''' Seeds ModuleE(i, j, 0) for every layer before any stress is known. The choice depends on the
    ''' material name (French or English) and on NiveauCouche and SousNiveauCouche. Asphalt uses one
    ''' of three temperature routines. Granular and soil layers use fixed values, CBR relations,
    ''' ModuleSoto, or a form value times a seasonal factor. Insulating and draining layers take a
    ''' form text. Combinations not listed leave ModuleE untouched. Form controls are looked up on
    ''' tab NCoucheSol, which can differ from the layer index i.
    ''' </summary>
    Public Sub InitialiserModuleDesCouches(j As Integer)
        Dim NLayer As Integer
        Dim NMat As String
        Dim GeneralLevel As Integer
        Dim SubLevelLayer As Integer
        Dim CtrlNumericUpDown As NumericUpDown
        Dim CtrlTextBox As TextBox
        Dim FnameTemp As String
        Dim f As Double
        ' One loading frequency for all asphalt layers, passed to the two routines that use it.
        f = StructureModule3.FrequenceSollicitation

        NLayer = StrChaussee.NCouche
        FnameTemp = StrTemperature.NomSaison(j)
        Dim i As Integer = 1
        ' Tab counter. It goes up when the current layer is the draining layer and, after each
        ' layer, when NuevaCapa marks the next layer as starting a new tab, so several layers can
        ' share one tab's controls.
        Dim NCoucheSol As Integer = 1

        While i <= NLayer
            NMat = StrChaussee.MateriauCouche(i)
            GeneralLevel = StrChaussee.NiveauCouche(i)
            SubLevelLayer = StrChaussee.SousNiveauCouche(i)

            If (i = General.DrainingLayer) Then
                NCoucheSol = NCoucheSol + 1
            End If

            ' Asphalt: at levels 1 and 2, sub-level 1 uses CalculModuleWitczak and any other
            ' sub-level uses CalculModuleHuetSayegh; level 3 uses the temperature formula. Each of
            ' these routines also updates the layer's Poisson ratio for j.
            If (NMat = "Enrobé bitumineux") Or (NMat = "Asphalt mixture") Then
                If (GeneralLevel = 1) Or (GeneralLevel = 2) Then
                    If (SubLevelLayer = 1) Then
                        CalculModuleWitczak(i, j, 0, f)
                    Else
                        CalculModuleHuetSayegh(i, j, 0, f)
                    End If
                End If

                If (GeneralLevel = 3) Then
                    CalculModuleTemperatureGenerale(i, j, 0)
                End If
            ElseIf (NMat = "Matériaux granulaire") Or (NMat = "Granular material") Then
                ' Granular: level 1, and level 2 with sub-level 1, take a fixed 200. Level 2 with
                ' any other sub-level uses ModuleGranulaireCBR, which applies its own seasonal
                ' factor.
                If (GeneralLevel = 1) Then
                    StrChaussee.ModuleE(i, j, 0) = 200
                ElseIf (GeneralLevel = 2) Then
                    If (SubLevelLayer = 1) Then
                        StrChaussee.ModuleE(i, j, 0) = 200
                    Else
                        ModuleGranulaireCBR(i, j, 0)

                    End If
                ElseIf (GeneralLevel = 3) Then
                    ' The control is reached through a chain of names built from NCoucheSol.
                    ' ControlCollection returns Nothing for an unknown name, so an unknown tab,
                    ' group box or control name ends in a null reference here.
                    CtrlNumericUpDown = CType(CType(frmStructure.TabCouche.Controls("Tab" & NCoucheSol).Controls("GroupBoxProprieteMecaniqueGranulaireTab" & NCoucheSol), GroupBox).Controls("NumericUpDownNiveau3GranulaireTab" & NCoucheSol), NumericUpDown)
                    Dim fas As Double = 1
                    FnameTemp = StrTemperature.NomSaison(j)
                    StrChaussee.ModuleE(i, j, 0) = CtrlNumericUpDown.Value
                    ' FAS columns 1 to 5 belong to autumn, winter, early spring, late spring and
                    ' summer. In winter the value becomes a fixed 800 when InsulationLayer is -1
                    ' or the layer index is not past InsulationLayer; layers after it use the
                    ' autumn factor instead. A season name that matches none of the ten strings
                    ' keeps the unscaled form value.
                    If (FnameTemp = "Automne") Or (FnameTemp = "Fall") Then
                        fas = StrChaussee.FAS(i, 1)
                        StrChaussee.ModuleE(i, j, 0) = CtrlNumericUpDown.Value * fas
                    ElseIf (FnameTemp = "Hiver") Or (FnameTemp = "Winter") Then
                        If (General.InsulationLayer = -1) Then
                            fas = StrChaussee.FAS(i, 2)
                            StrChaussee.ModuleE(i, j, 0) = 800
                        Else
                            If (i > General.InsulationLayer) Then
                                fas = StrChaussee.FAS(i, 1)
                                StrChaussee.ModuleE(i, j, 0) = CtrlNumericUpDown.Value * fas
                            Else
                                fas = StrChaussee.FAS(i, 2)
                                StrChaussee.ModuleE(i, j, 0) = 800
                            End If

                        End If
                    ElseIf (FnameTemp = "Début Printemps") Or (FnameTemp = "Early Spring") Then
                        fas = StrChaussee.FAS(i, 3)
                        StrChaussee.ModuleE(i, j, 0) = CtrlNumericUpDown.Value * fas
                    ElseIf (FnameTemp = "Fin Printemps") Or (FnameTemp = "Late Spring") Then
                        fas = StrChaussee.FAS(i, 4)
                        StrChaussee.ModuleE(i, j, 0) = CtrlNumericUpDown.Value * fas
                    ElseIf (FnameTemp = "Été") Or (FnameTemp = "Summer") Then
                        fas = StrChaussee.FAS(i, 5)
                        StrChaussee.ModuleE(i, j, 0) = CtrlNumericUpDown.Value * fas
                    End If
                End If

            ElseIf (NMat = "Sol") Or (NMat = "Soil") Then
                ' Soil: level 1 with sub-level 1 takes a fixed 100. Any other level 1 sub-level
                ' uses the level 1 text box together with seasonal factors.
                If (GeneralLevel = 1) Then
                    If (SubLevelLayer = 1) Then
                        StrChaussee.ModuleE(i, j, 0) = 100
                    Else
                        CtrlTextBox = CType(CType(frmStructure.TabCouche.Controls("Tab" & NCoucheSol).Controls("GroupBoxProprieteMecaniqueSolTab" & NCoucheSol), GroupBox).Controls("TextBoxNiveau1SolTerrainTab" & NCoucheSol), TextBox)
                        Dim fas As Double = 1
                        FnameTemp = StrTemperature.NomSaison(j)
                        ' The text is converted implicitly to Double, so text that is not a number
                        ' raises a cast error instead of giving 0.
                        StrChaussee.ModuleE(i, j, 0) = CtrlTextBox.Text
                        If (FnameTemp = "Automne") Or (FnameTemp = "Fall") Then
                            fas = StrChaussee.FAS(i, 1)
                            StrChaussee.ModuleE(i, j, 0) = CtrlTextBox.Text * fas
                        ElseIf (FnameTemp = "Hiver") Or (FnameTemp = "Winter") Then
                            ' Soil uses 500 instead of 800 and applies the fixed value in early
                            ' spring as well as in winter. In both of these seasons, layers past
                            ' InsulationLayer use the autumn factor FAS(i, 1).
                            If (General.InsulationLayer = -1) Then
                                fas = StrChaussee.FAS(i, 2)
                                StrChaussee.ModuleE(i, j, 0) = 500
                            Else
                                If (i > General.InsulationLayer) Then
                                    fas = StrChaussee.FAS(i, 1)
                                    StrChaussee.ModuleE(i, j, 0) = CtrlTextBox.Text * fas
                                Else
                                    fas = StrChaussee.FAS(i, 2)
                                    StrChaussee.ModuleE(i, j, 0) = 500
                                End If
                            End If
                        ElseIf (FnameTemp = "Début Printemps") Or (FnameTemp = "Early Spring") Then
                            If (General.InsulationLayer = -1) Then
                                fas = StrChaussee.FAS(i, 3)
                                StrChaussee.ModuleE(i, j, 0) = 500
                            Else
                                If (i > General.InsulationLayer) Then
                                    fas = StrChaussee.FAS(i, 1)
                                    StrChaussee.ModuleE(i, j, 0) = CtrlTextBox.Text * fas
                                Else
                                    fas = StrChaussee.FAS(i, 3)
                                    StrChaussee.ModuleE(i, j, 0) = 500
                                End If
                            End If
                        ElseIf (FnameTemp = "Fin Printemps") Or (FnameTemp = "Late Spring") Then
                            fas = StrChaussee.FAS(i, 4)
                            StrChaussee.ModuleE(i, j, 0) = CtrlTextBox.Text * fas
                        ElseIf (FnameTemp = "Été") Or (FnameTemp = "Summer") Then
                            fas = StrChaussee.FAS(i, 5)
                            StrChaussee.ModuleE(i, j, 0) = CtrlTextBox.Text * fas
                        End If
                    End If
                ElseIf (GeneralLevel = 2) Then
                    ' Level 2 soil: sub-level 1 takes a fixed 100, sub-level 2 uses ModuleSoto,
                    ' and sub-level 3 uses ModuleSolCBR. Other sub-levels leave ModuleE untouched.
                    If (SubLevelLayer = 1) Then
                        StrChaussee.ModuleE(i, j, 0) = 100

                    ElseIf (SubLevelLayer = 2) Then

                        CtrlTextBox = CType(CType(frmStructure.TabCouche.Controls("Tab" & NCoucheSol).Controls("GroupBoxProprieteMecaniqueSolTab" & NCoucheSol), GroupBox).Controls("TextBoNiveau2SolParametreBSotoTab" & NCoucheSol), TextBox)
                        ' AndAlso prevents a hidden box's text from being read. A visible box
                        ' holding a positive number selects variant 1 of ModuleSoto; anything else
                        ' selects variant 2. The string-to-number comparison throws an error when
                        ' a visible box holds non-numeric text.
                        If CtrlTextBox.Visible AndAlso CtrlTextBox.Text > 0.0# Then
                            ModuleSoto(i, j, 0, 1)

                        Else
                            ModuleSoto(i, j, 0, 2)

                        End If
                    ElseIf (SubLevelLayer = 3) Then
                        ModuleSolCBR(i, j, 0)

                    End If
                ElseIf (GeneralLevel = 3) Then
                    ' Level 3 soil follows the same seasonal rules as level 1 soil, but reads a
                    ' NumericUpDown, whose Value is already numeric.
                    CtrlNumericUpDown = CType(CType(frmStructure.TabCouche.Controls("Tab" & NCoucheSol).Controls("GroupBoxProprieteMecaniqueSolTab" & NCoucheSol), GroupBox).Controls("NumericUpDownNiveau3SolModuleTab" & NCoucheSol), NumericUpDown)
                    Dim fas As Double = 1
                    FnameTemp = StrTemperature.NomSaison(j)
                    StrChaussee.ModuleE(i, j, 0) = CtrlNumericUpDown.Value
                    If (FnameTemp = "Automne") Or (FnameTemp = "Fall") Then
                        fas = StrChaussee.FAS(i, 1)
                        StrChaussee.ModuleE(i, j, 0) = CtrlNumericUpDown.Value * fas
                    ElseIf (FnameTemp = "Hiver") Or (FnameTemp = "Winter") Then
                        If (General.InsulationLayer = -1) Then
                            fas = StrChaussee.FAS(i, 2)
                            StrChaussee.ModuleE(i, j, 0) = 500
                        Else
                            If (i > General.InsulationLayer) Then
                                fas = StrChaussee.FAS(i, 1)
                                StrChaussee.ModuleE(i, j, 0) = CtrlNumericUpDown.Value * fas
                            Else
                                fas = StrChaussee.FAS(i, 2)
                                StrChaussee.ModuleE(i, j, 0) = 500
                            End If
                        End If
                    ElseIf (FnameTemp = "Début Printemps") Or (FnameTemp = "Early Spring") Then
                        If (General.InsulationLayer = -1) Then
                            fas = StrChaussee.FAS(i, 3)
                            StrChaussee.ModuleE(i, j, 0) = 500
                        Else
                            If (i > General.InsulationLayer) Then
                                fas = StrChaussee.FAS(i, 1)
                                StrChaussee.ModuleE(i, j, 0) = CtrlNumericUpDown.Value * fas
                            Else
                                fas = StrChaussee.FAS(i, 3)
                                StrChaussee.ModuleE(i, j, 0) = 500
                            End If
                        End If
                    ElseIf (FnameTemp = "Fin Printemps") Or (FnameTemp = "Late Spring") Then
                        fas = StrChaussee.FAS(i, 4)
                        StrChaussee.ModuleE(i, j, 0) = CtrlNumericUpDown.Value * fas
                    ElseIf (FnameTemp = "Été") Or (FnameTemp = "Summer") Then
                        fas = StrChaussee.FAS(i, 5)
                        StrChaussee.ModuleE(i, j, 0) = CtrlNumericUpDown.Value * fas
                    End If

                End If

            ElseIf ((NMat = "Couche isolante") Or (NMat = "Insulating Layer") Or ((NMat = "Couche drainante") Or (NMat = "Draining layer"))) And (GeneralLevel = 1) And (SubLevelLayer = 0) Then
                CtrlTextBox = CType(CType(frmStructure.TabCouche.Controls("Tab" & NCoucheSol).Controls("GroupBoxProprieteCoucheAutreTab" & NCoucheSol), GroupBox).Controls("TextBoxModuleCTab" & NCoucheSol), TextBox)
                StrChaussee.ModuleE(i, j, 0) = CtrlTextBox.Text
            End If
            ' NuevaCapa is checked for the layer about to be processed, and only while that index
            ' is still a valid layer, so it is never read past NLayer.
            i = i + 1

            If (i <= NLayer) Then
                If (NuevaCapa(i) = 1) Then
                    NCoucheSol = NCoucheSol + 1
                End If
            End If
        End While
        ' The bottom layer's thickness is set to 0 after the moduli are computed.
        ' EnregistrementStructure copies this 0 into LEAStructure.Thick, and
        ' ProfondeurDeCalculModule places the bottom layer 100 below its top rather than using its
        ' thickness.
        StrChaussee.EpaisseurCouche(NLayer) = 0.0#
    End Sub

    ''' <summary>
    ''' Builds LEAStructure for one modulus state: moduli from ModuleE(i, j, k), Poisson ratios from
    ''' PoissonCouche(i, j), and thicknesses and interface values from StrChaussee. Each value is
    ''' checked through its text form and replaced by a fallback when it is not numeric; then the
    ''' layer holding evaluation depth Z is found. Call this before each response run so that
    ''' LEAStructure matches the state being computed.
    ''' </summary>
    Public Sub EnregistrementStructure(j As Integer, k As Integer, Z As Double)
        Dim EntText As String = String.Empty
        Dim EntText1 As String = String.Empty
        NLayersMax = StrChaussee.NCouche
        ReDim TextBoxEpaisseur(NLayersMax)
        ReDim TextBoxModule(NLayersMax)
        ReDim TextBoxPoisson(NLayersMax)
        ReDim TextBoxInterface(NLayersMax)
        ' The copy loops run to EpaisseurCouche.Length - 1, while the staging arrays have NCouche
        ' + 1 slots. EpaisseurCouche must therefore not have more than NCouche + 1 slots; if it
        ' has fewer, the extra layers keep 0.
        For i = 1 To (StrChaussee.EpaisseurCouche.Length - 1)
            TextBoxModule(i) = StrChaussee.ModuleE(i, j, k)
        Next
        For i = 1 To (StrChaussee.EpaisseurCouche.Length - 1)
            TextBoxEpaisseur(i) = StrChaussee.EpaisseurCouche(i)
        Next
        For i = 1 To (StrChaussee.EpaisseurCouche.Length - 1)
            TextBoxPoisson(i) = StrChaussee.PoissonCouche(i, j)
        Next
        For i = 1 To (StrChaussee.EpaisseurCouche.Length - 1)
            TextBoxInterface(i) = StrChaussee.InterfaceCouche(i)
        Next
        LEAStructure.NLayers = StrChaussee.NCouche


        With LEAStructure
            ' ReDim Preserve keeps earlier values, but the loop below rewrites every slot from 1
            ' to NLayers. ZInterface is rebuilt from zeros.
            ReDim ZInterface(.NLayers)
            ReDim Preserve .Thick(.NLayers)
            ReDim Preserve .Modulus(.NLayers)
            ReDim Preserve .Poisson(.NLayers)
            ReDim Preserve .InterfaceParm(.NLayers)
            For i = 1 To .NLayers

                EntText = CStr(TextBoxModule(i))
                If Not IsNumeric(EntText) Then
                    .Modulus(i) = 400000 / i
                Else
                    ' Moduli are rounded to whole numbers with Math.Round, which rounds halves to
                    ' the even neighbour: 1234.5 becomes 1234 and 1235.5 becomes 1236. The
                    ' fallback 400000 / i gives 400000, 200000, and so on by layer.
                    .Modulus(i) = Math.Round(CDbl(EntText), 0)
                End If

                EntText = CStr(TextBoxPoisson(i))
                If Not IsNumeric(EntText) Then
                    .Poisson(i) = 0.35
                Else
                    ' The sign is dropped, and any value above 2 falls back to 0.35: -0.4 becomes
                    ' 0.4, and 2.5 becomes 0.35.
                    .Poisson(i) = Math.Abs(CDbl(EntText))
                    If (.Poisson(i) > 2.0#) Then
                        .Poisson(i) = 0.35
                    End If
                End If

                EntText = CStr(TextBoxInterface(i))
                If Not IsNumeric(EntText) Then
                    .InterfaceParm(i) = 1.0#
                Else
                    ' Interface values are kept between 0 and 1: -0.3 becomes 0.3, and 1.3 becomes
                    ' 1. A non-numeric value gives 1.
                    .InterfaceParm(i) = Math.Abs(CDbl(EntText))
                    If (.InterfaceParm(i) > 1.0#) Then
                        .InterfaceParm(i) = 1.0#
                    End If
                End If

                ' Thickness also loses its sign. The fallback 4 * i gives 4, 8, 12, and so on by
                ' layer.
                EntText = CStr(TextBoxEpaisseur(i))
                If Not IsNumeric(EntText) Then
                    .Thick(i) = 4 * i
                Else
                    .Thick(i) = Math.Abs(CDbl(EntText))
                End If
            Next i

            ZInterface(0) = 0.0#
            ' Running depths of each interface. Thicknesses 100, 200, 300 and 0 give ZInterface =
            ' 0, 100, 300, 600; the last slot stays 0 and is not read below.
            For i = 1 To (.NLayers - 1)
                ZInterface(i) = ZInterface(i - 1) + .Thick(i)
            Next
            ' Z replaces the default of 10 whenever its text form is numeric.
            .EvalDepth = 10.0#
            EntText1 = CStr(Z)
            If IsNumeric(EntText1) Then .EvalDepth = CDbl(EntText1)

            ' Scans from the bottom for the first layer whose top, ZInterface(i - 1), is not
            ' deeper than |EvalDepth|. With interfaces 0, 100, 300, 600, depths of 250 and of
            ' exactly 100 both give layer 2, so a depth on an interface belongs to the lower
            ' layer. A negative depth picks the layer above, and a result of 0 is raised to 1:
            ' -250 gives 1, and -50 gives 0, then 1.
            For i = .NLayers To 1 Step -1
                If (Abs(.EvalDepth) >= ZInterface(i - 1)) Then
                    .EvalLayer = i
                    If (.EvalDepth < 0.0#) Then .EvalLayer = (i - 1)
                    If (.EvalLayer = 0.0#) Then .EvalLayer = 1.0#
                    Exit For
                End If
            Next
        End With
    End Sub

    ''' <summary>
    ''' Fills ProfondeurCalculModule with one depth per layer: mid-depth for the first layer, top
    ''' plus half the thickness for middle layers, and top plus 100 for the bottom layer.
    ''' Thicknesses 100, 200, 300 and 0 give 50, 200, 450 and 700. A single-layer structure takes
    ''' half its own thickness, because the first-layer case is tested first.
    ''' </summary>
    Public Sub ProfondeurDeCalculModule()
        Dim NLayers As Integer = StrChaussee.NCouche
        ReDim StrChaussee.ProfondeurCalculModule(NLayers)

        For i As Integer = 1 To NLayers
            Dim Drapeau As Double = 0.0#
            If (i = 1) Then
                StrChaussee.ProfondeurCalculModule(i) = StrChaussee.EpaisseurCouche(i) / 2
            Else
                ' The top of layer i is the sum of all thicknesses above it, rebuilt from scratch
                ' for each layer.
                For j As Integer = i - 1 To 1 Step -1
                    Drapeau = Drapeau + StrChaussee.EpaisseurCouche(j)
                Next
                If (i = NLayers) Then
                    StrChaussee.ProfondeurCalculModule(i) = Drapeau + 100
                Else
                    StrChaussee.ProfondeurCalculModule(i) = Drapeau + StrChaussee.EpaisseurCouche(i) / 2
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Fills ProfondeurCalculDureeDeVie with three depths by material: slot 1 for asphalt, slot 2
    ''' for soil and slot 3 for the insulating layer. It also sets i_AC and i_Suelo. The array has
    ''' NLayers + 1 slots, so slot 3 exists only when NCouche is at least 3. Slots with no matching
    ''' layer stay 0.
    ''' </summary>
    Public Sub ProfondeurDeCalculDureeDeVie()
        Dim NLayers As Integer = StrChaussee.NCouche
        Dim Mat As String
        Dim ProfondeurAC As Double = 0.0#
        Dim ProfondeurSuelo As Double = 0.0#
        Dim ProfondeurIsolant As Double = 0.0#
        Dim Drapeau As Double = 0.0#
        ReDim StrChaussee.ProfondeurCalculDureeDeVie(NLayers)
        StrChaussee.ProfondeurCalculDureeDeVie(StrChaussee.ProfondeurCalculDureeDeVie.Length - 1) = 0.0#
        ' i_AC stays 0 when no layer is asphalt. Otherwise it ends as the index just below the
        ' last asphalt layer scanned, because each later asphalt layer overwrites it.
        i_AC = 0
        For i As Integer = 1 To NLayers
            Mat = StrChaussee.MateriauCouche(i)
            If (Mat = "Enrobé bitumineux") Or (Mat = "Asphalt mixture") Then
                Drapeau = 0.0#
                For j As Integer = i - 1 To 1 Step -1
                    Drapeau = Drapeau + StrChaussee.EpaisseurCouche(j)
                Next
                ' The depth is 1 above the bottom of the asphalt layer. With asphalt layers of 60
                ' and 40, the second one leaves slot 1 at 99 and i_AC at 3.
                ProfondeurAC = Drapeau + StrChaussee.EpaisseurCouche(i) - 1

                StrChaussee.ProfondeurCalculDureeDeVie(1) = ProfondeurAC
                i_AC = i + 1
            ElseIf (Mat = "Sol") Or (Mat = "Soil") Then
                Drapeau = 0.0#
                For j As Integer = i - 1 To 1 Step -1
                    Drapeau = Drapeau + StrChaussee.EpaisseurCouche(j)
                Next
                ' The soil depth is 50 below the top of the first soil layer. Setting i to NLayers
                ' makes this the last pass, so the layers below it, including any insulating
                ' layer, are not examined.
                ProfondeurSuelo = Drapeau + 50
                StrChaussee.ProfondeurCalculDureeDeVie(2) = ProfondeurSuelo
                i = NLayers
                i_Suelo = i + 1
            ElseIf (Mat = "Couche isolante") Or (Mat = "Insulating Layer") Then
                Drapeau = 0.0#
                For j As Integer = i - 1 To 1 Step -1
                    Drapeau = Drapeau + StrChaussee.EpaisseurCouche(j)
                Next
                ' The insulating depth is 1 below the layer's top. The last such layer met before
                ' any soil layer determines the value.
                ProfondeurIsolant = Drapeau + 1
                StrChaussee.ProfondeurCalculDureeDeVie(3) = ProfondeurIsolant
            End If
        Next
    End Sub

    ''' <summary>
    ''' Fills ContrainteStatiqueSol with the weight of material above each layer's mid-depth:
    ''' thickness times a per-material factor, divided by 1000, summed over the layers above plus
    ''' half of the layer itself. A 100 asphalt layer over 200 of granular gives 0.0012 for layer 1
    ''' and 0.0024 + 0.0022 = 0.0046 for layer 2. CalculerModuleDesCouchesIteration and the
    ''' stress-path routines subtract these values.
    ''' </summary>
    Public Sub CalculChargeStatique()
        Dim NLayers As Integer = StrChaussee.NCouche
        ReDim StrChaussee.ContrainteStatiqueSol(NLayers)
        Dim Densite As Double
        Dim Drapeau As Double = 0.0#
        ' Densite is not reset for each layer. A material that matches none of the four names
        ' reuses the previous layer's factor, or 0 if it is the first layer.
        For i As Integer = 1 To NLayers
            If (StrChaussee.MateriauCouche(i) = "Enrobé bitumineux") Or (StrChaussee.MateriauCouche(i) = "Asphalt mixture") Then
                Densite = 0.024
            ElseIf (StrChaussee.MateriauCouche(i) = "Matériaux granulaire") Or (StrChaussee.MateriauCouche(i) = "Granular material") Then
                Densite = 0.022
            ElseIf (StrChaussee.MateriauCouche(i) = "Sol") Or (StrChaussee.MateriauCouche(i) = "Soil") Then
                Densite = 0.016
            ElseIf (StrChaussee.MateriauCouche(i) = "Couche isolante") Or (StrChaussee.MateriauCouche(i) = "Insulating Layer") Then
                Densite = 0.0005
            End If
            ' Drapeau carries the full weight of all layers down to the bottom of layer i, so the
            ' next layer starts from that value.
            If (i = 1) Then
                StrChaussee.ContrainteStatiqueSol(i) = StrChaussee.EpaisseurCouche(i) / 2 * Densite / 1000
                Drapeau = StrChaussee.EpaisseurCouche(i) * Densite / 1000
            Else
                StrChaussee.ContrainteStatiqueSol(i) = Drapeau + StrChaussee.EpaisseurCouche(i) / 2 * Densite / 1000
                Drapeau = Drapeau + StrChaussee.EpaisseurCouche(i) * Densite / 1000
            End If
        Next
    End Sub

    ''' <summary>
    ''' Reads principal stresses from StrReponse(i, j, k - 1), the responses of the previous pass,
    ''' so k must be at least 1 and that pass must already be stored. Asphalt layers and
    ''' combinations not listed are not written here and keep whatever ModuleE(i, j, k) already
    ''' held.
    ''' </summary>
    Public Sub CalculerModuleDesCouchesIteration(ByVal j As Integer, ByVal k As Integer)
        '*********************************************************************************
        ' CE SOUS PROGRAMME CALCULE LE MODULE DE CHAQUE COUCHE
        ' SELON LA DISTRIBUTION DE CONTRAINTE CAUSE LES ESSIEUX EQUIVALENTS
        '*********************************************************************************

        Dim Mat As String
        Dim GeneralLevel As Integer
        Dim SubLevelLayer As Integer
        Dim TotalNormalStress As Double
        Dim OctaShearStress As Double
        Dim DeviatorStress As Double
        Dim ConfinStress As Double
        Dim LateralStress As Double
        Dim AxialStress As Double
        Dim ConfinedStress As Double

        Dim NLayer As Integer = StrChaussee.NCouche

        For i = 1 To NLayer
            Mat = StrChaussee.MateriauCouche(i)
            GeneralLevel = StrChaussee.NiveauCouche(i)
            SubLevelLayer = StrChaussee.SousNiveauCouche(i)
            ' The static load from CalculChargeStatique is removed in full from the first
            ' principal stress and by half from the other two.
            AxialStress = StrReponse(i, j, k - 1).StressPrin1 - StrChaussee.ContrainteStatiqueSol(i)
            LateralStress = StrReponse(i, j, k - 1).StressPrin2 - 0.5 * StrChaussee.ContrainteStatiqueSol(i)
            ConfinedStress = StrReponse(i, j, k - 1).StressPrin3 - 0.5 * StrChaussee.ContrainteStatiqueSol(i)
            If (Mat = "Matériaux granulaire") Or (Mat = "Granular material") Then
                ' Bulk stress is the sum of the magnitudes; octahedral shear is one third of the
                ' square root of the summed squared differences. Stresses of 0.3, 0.1 and 0.1 give
                ' 0.5 and (1/3) × sqrt(0.08) = 0.094.
                TotalNormalStress = Abs(AxialStress) + Abs(LateralStress) + Abs(ConfinedStress)
                OctaShearStress = ((1 / 3) * Sqrt((AxialStress - LateralStress) ^ 2 + (AxialStress - ConfinedStress) ^ 2 + (LateralStress - ConfinedStress) ^ 2))
                If (GeneralLevel = 1) Then
                    ModuleGranulaireMEPDG(i, j, k, TotalNormalStress, OctaShearStress)
                ElseIf (GeneralLevel = 2) Then
                    If (SubLevelLayer = 1) Then
                        ' This relation receives the bulk stress multiplied by 1000. Other level 2
                        ' sub-levels are not updated here.
                        ModuleGranulaireMellizo(i, j, k, TotalNormalStress * 1000)

                    End If
                End If
            ElseIf (Mat = "Sol") Or (Mat = "Soil") Then
                TotalNormalStress = Abs(AxialStress) + Abs(LateralStress) + Abs(ConfinedStress)
                ' For soils the deviator is |first| - |third| and the confining value is |second|;
                ' with 0.3, 0.1 and 0.1 these are 0.2 and 0.1.
                DeviatorStress = Abs(AxialStress) - Abs(ConfinedStress)
                ConfinStress = Abs(LateralStress)
                OctaShearStress = ((1 / 3) * Sqrt((AxialStress - LateralStress) ^ 2 + (AxialStress - ConfinedStress) ^ 2 + (LateralStress - ConfinedStress) ^ 2))
                ' Only sub-level 1 is updated, at level 1 and at level 2.
                If (GeneralLevel = 1) Then
                    If (SubLevelLayer = 1) Then
                        ModuleSolMEPDG(i, j, k, TotalNormalStress, OctaShearStress)
                    End If
                ElseIf (GeneralLevel = 2) Then
                    If (SubLevelLayer = 1) Then
                        ModuleRahimEtGeorge(i, j, k, DeviatorStress, ConfinStress, TotalNormalStress)
                    End If
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Reads six coefficients from Parametre(i, 1 to 6) and converts the air temperature for j with
    ''' T × 1.8 + 32. The layer temperature is evaluated one third of the way into the layer: the
    ''' thickness above plus a third of layer i, divided by 25.4. The shift term, log10 of Frequence
    ''' and the sigmoid a + b / (1 + exp(c + d × cm)) together give log10 of the modulus. Frequence
    ''' must be positive for Log10 to stay finite.
    ''' </summary>
    Public Sub CalculModuleWitczak(ByVal i As Integer, ByVal j As Integer, ByVal k As Integer, ByVal Frequence As Double)
        '********************************************************************************************************************************************************************
        ' CE SOUS PROGRAMME CELUCLE LE MODULE DE CHAQUE COUCHE ASPHALTIQUE SELON LE MODELE DE WITCZAK  (NCHRP 1-37A)
        '********************************************************************************************************************************************************************
        Dim aDjk, bDjk, cDjk, dDjk, eDjk, fDjk, UnequalShift, e10, cm, Temp, te20, DjkPara, ModuleAC As Double
        e10 = 10.0#

        aDjk = StrChaussee.Parametre(i, 1)
        bDjk = StrChaussee.Parametre(i, 2)
        cDjk = StrChaussee.Parametre(i, 3)
        dDjk = StrChaussee.Parametre(i, 4)
        eDjk = StrChaussee.Parametre(i, 5)
        fDjk = StrChaussee.Parametre(i, 6)


        Temp = StrTemperature.TemperatureAir(j)
        Temp = Temp * 1.8 + 32.0#

        Dim Epaisseurpouce As Double = 0.0#
        Dim k1 As Integer

        For k1 = 1 To i - 1
            Epaisseurpouce = Epaisseurpouce + StrChaussee.EpaisseurCouche(k1)
        Next

        Epaisseurpouce = Epaisseurpouce + StrChaussee.EpaisseurCouche(i) * (1 / 3)
        Epaisseurpouce = Epaisseurpouce / 25.4

        ' Worked case: air at 20 gives 68, and a first layer of 60 gives 20 / 25.4 = 0.787. Then
        ' te20 = (68 × (1 + 1/4.787) - 34/4.787 + 6 - 32) × 5/9 = (82.21 - 7.10 - 26) × 5/9 ≈
        ' 27.3, and the shift uses te20 - 10 = 17.3.
        te20 = (Temp * (1 + (1 / (Epaisseurpouce + 4))) - (34 / (Epaisseurpouce + 4)) + 6 - 32) * (5 / 9)

        '*** Shift ln(a T ) ***
        UnequalShift = eDjk * (te20 - e10) + fDjk * (te20 - e10) ^ 2

        cm = Log10(Frequence) + UnequalShift
        ' When b is positive, the sigmoid keeps DjkPara between a and a + b, so the modulus
        ' 10^DjkPara lies between 10^a and 10^(a + b).
        DjkPara = aDjk + bDjk / (1 + Exp(cDjk + dDjk * cm))

        Dim Str As String
        ' *** Calcul MOdule asphalte sans correction de poisson, dans (Mpa). Juste en fonction de la temperature spécifique par couche, et de ln([e20]*[aT]) ***
        ModuleAC = 10 ^ (DjkPara)
        ' *** Si la saison est l'hiver ---> On prend par defaut une couche asphatlique glacée ***
        ' The season is the one calculated, NomSaison(j), whatever the form's selector shows now.
        Str = StrTemperature.NomSaison(j)

        'si on decide de corriger le coefficient Poisson

        If (General.PoissonCorregido(i) = 1) Then
            Dim PoissonTemp As Double
            ' The corrected ratio is 0.15 + 0.35 / (1 + exp(...)). For any positive modulus it
            ' lies strictly between 0.15 and 0.5, and it rises toward 0.5 as the modulus falls.
            PoissonTemp = 0.15 + 0.35 / (1 + Exp(-12.452 + 2.291 * Log10(ModuleAC * 145.038)))
            StrChaussee.PoissonCouche(i, j) = PoissonTemp
        End If
        ' The ratio is rounded to two decimals whether or not it was corrected. It is written even
        ' when the season test below replaces the modulus.
        StrChaussee.PoissonCouche(i, j) = Math.Round(StrChaussee.PoissonCouche(i, j), 2)
        ' A season named "Hiver" replaces the computed modulus with 10000; any other name keeps
        ' ModuleAC.
        If (Str = "Hiver") Then
            StrChaussee.ModuleE(i, j, k) = 10000.0#
        Else
            StrChaussee.ModuleE(i, j, k) = ModuleAC
        End If
    End Sub

    ''' <summary>
    ''' Computes the modulus as the magnitude of a complex modulus. Parametre 1 to 4 give a, b, c
    ''' and d; 5 and 6 give e and the base time value; 7 and 8 give the temperature-shift
    ''' coefficients. The layer temperature uses the same one-third-depth rule as
    ''' CalculModuleWitczak. No seasonal override is applied. The Poisson ratio is either corrected
    ''' or kept, then rounded to two decimals.
    ''' </summary>
    Public Sub CalculModuleHuetSayegh(ByVal i As Integer, ByVal j As Integer, ByVal kmodule As Integer, ByVal Frequence As Double)
        '********************************************************************************************************************************************************************
        ' CE SOUS PROGRAMME CELUCLE LE MODULE DE CHAQUE COUCHE ASPHALTIQUE SELON LE MODELE DE Huet/Sayegh  (ENPC 1 16)
        '********************************************************************************************************************************************************************
        Dim aDjk, bDjk, cDjk, dDjk, PhiDjk, eDjk, fDjk, eDjk_Prime, fDjk_Prime, UnequalShift, NumComplex, DenominatorComplex, Num_ReelComplex, Num_ImaginaryComplex, HuetModule, OmegaAngularVelocity, Temp, te20 As Double
        Dim e10 As Double = 10.0#
        aDjk = StrChaussee.Parametre(i, 1)
        bDjk = StrChaussee.Parametre(i, 2)
        cDjk = StrChaussee.Parametre(i, 3)
        dDjk = StrChaussee.Parametre(i, 4)
        eDjk = StrChaussee.Parametre(i, 5)
        fDjk = StrChaussee.Parametre(i, 6)
        eDjk_Prime = StrChaussee.Parametre(i, 7)
        fDjk_Prime = StrChaussee.Parametre(i, 8)

        Temp = StrTemperature.TemperatureAir(j)
        Temp = Temp * 1.8 + 32.0#

        Dim Epaisseurpouce As Double = 0.0#
        Dim k1 As Integer

        For k1 = 1 To i - 1
            Epaisseurpouce = Epaisseurpouce + StrChaussee.EpaisseurCouche(k1)
        Next

        Epaisseurpouce = Epaisseurpouce + StrChaussee.EpaisseurCouche(i) * (1 / 3)
        Epaisseurpouce = Epaisseurpouce / 25.4

        te20 = (Temp * (1 + (1 / (Epaisseurpouce + 4))) - (34 / (Epaisseurpouce + 4)) + 6 - 32) * (5 / 9)

        '*** Vitesse angulaire du chargement     ***
        OmegaAngularVelocity = 2 * PI * Frequence
        '*** Shift ln(a T ) ***
        UnequalShift = eDjk_Prime * (te20 - e10) + fDjk_Prime * (te20 - e10) ^ 2
        ' The time value is the base value scaled by the shift, fDjk × 10^UnequalShift, so fDjk
        ' must be positive for Log10.
        PhiDjk = 10.0 ^ (Log10(fDjk) + UnequalShift)
        ' The real part uses the cosines and the imaginary part the sines of dπ/2 and eπ/2,
        ' applied to (ωΦ)^-d and (ωΦ)^-e; each part is divided by b - a. If b equals a, the
        ' division gives Infinity or NaN in Double arithmetic.
        NumComplex = 1.0 + Math.Cos(dDjk * PI / 2.0) * cDjk * (OmegaAngularVelocity * PhiDjk) ^ (-dDjk) + Math.Cos(eDjk * PI / 2.0) * (OmegaAngularVelocity * PhiDjk) ^ (-eDjk)
        DenominatorComplex = (bDjk - aDjk)
        Num_ReelComplex = NumComplex / DenominatorComplex
        NumComplex = Math.Sin(dDjk * PI / 2.0) * cDjk * (OmegaAngularVelocity * PhiDjk) ^ (-dDjk) + Math.Sin(eDjk * PI / 2.0) * (OmegaAngularVelocity * PhiDjk) ^ (-eDjk)
        DenominatorComplex = (bDjk - aDjk)
        Num_ImaginaryComplex = NumComplex / DenominatorComplex

        '*** calcul de Euler du module d'elasticité complexe *** 
        Dim Num_ReelEuler As Double
        ' Adds a to the real part of the reciprocal, X / (X² + Y²). The next line computes the
        ' size of the imaginary part, Y / (X² + Y²), still from the old Y. The sign is not kept,
        ' because only the magnitude is used.
        Num_ReelEuler = aDjk + Num_ReelComplex / ((Num_ReelComplex ^ 2) + (Num_ImaginaryComplex ^ 2))
        Num_ImaginaryComplex = Num_ImaginaryComplex / ((Num_ReelComplex ^ 2) + (Num_ImaginaryComplex ^ 2))

        '*** Calcul MOdule asphalte sans correction de poisson, dans (Mpa). Juste en fonction de la temperature spécifique par couche, et de ln([e20]*[aT]) ***       
        HuetModule = Sqrt((Num_ReelEuler ^ 2) + (Num_ImaginaryComplex ^ 2))
        Dim FNameTemp As String = StrTemperature.NomSaison(j)
        '*** si on decide de corriger le coefficient Poisson
        Dim PoissonTemp As Double
        ' Without correction, the ratio already stored for (i, j) is kept, but it is still rounded
        ' to two decimals and written back.
        If (General.PoissonCorregido(i) = 1) Then
            PoissonTemp = 0.15 + 0.35 / (1 + Exp(-12.452 + 2.291 * Log10(HuetModule * 145.038)))
        Else
            PoissonTemp = StrChaussee.PoissonCouche(i, j)
        End If
        StrChaussee.PoissonCouche(i, j) = Math.Round(PoissonTemp, 2)
        StrChaussee.ModuleE(i, j, kmodule) = HuetModule

    End Sub

    ''' <summary>
    ''' Computes the modulus from a single exponential of the temperature for j: 11.437 ×
    ''' exp(-0.0594 × T) × 1000. T = 20 gives about 3486, and T = 0 gives 11437. It reads
    ''' StrTemperature.Temperature rather than TemperatureAir and has no depth or frequency term.
    ''' The Poisson ratio follows the same correct-or-keep and rounding rule as the other asphalt
    ''' routines.
    ''' </summary>
    Public Sub CalculModuleTemperatureGenerale(ByVal i As Integer, ByVal j As Double, ByVal k As Integer)
        ' CE SOUS PROGRAMME CELUCLE LE MODULE DE CHAQUE COUCHE ASPHALTIQUE SELON LA FORMULE PRP 687
        ' ECOLE POLYTECHNIQUE MONTREAL
        '***********************************************************************************************
        Dim Temp As Double
        Dim MAC As Double
        Dim FNameTemp As String
        Dim PoissonTemp As Double
        Temp = StrTemperature.Temperature(j)
        MAC = 11.437 * Exp(-0.0594 * Temp) * 1000
        StrChaussee.ModuleE(i, j, k) = MAC
        FNameTemp = StrTemperature.NomSaison(j)
        StrChaussee.ModuleE(i, j, k) = MAC

        If (General.PoissonCorregido(i) = 1) Then
            PoissonTemp = 0.15 + 0.35 / (1 + Exp(-12.452 + 2.291 * Log10(MAC * 145.038)))
        Else
            PoissonTemp = StrChaussee.PoissonCouche(i, j)
        End If
        StrChaussee.PoissonCouche(i, j) = Math.Round(PoissonTemp, 2)
    End Sub

    ''' <summary>
    ''' Evaluates k1 · Pa · (θ/Pa)^k2 · (τ/Pa + 1)^k3, with Pa = 0.101325 and the coefficients from
    ''' Parametre(i, 1 to 3), then applies the seasonal rule with 800 as the winter value. With θ =
    ''' 0.5, τ = 0.094, k1 = 800, k2 = 0.6 and k3 = -0.1, the raw value is about 198 before the
    ''' season factor.
    ''' </summary>
    Public Sub ModuleGranulaireMEPDG(ByVal i As Integer, ByVal j As Integer, ByVal k As Integer, ByVal BulkStress As Double, ByVal OctaShearStress As Double)
        '*********************************************************************************
        ' CE SOUS PROGRAMME CELUCLE LE MODULE DE CHAQUE COUCHE GRANULAIRE
        ' SELON LE MODELE MEPDG
        '*********************************************************************************
        Dim k1, k2 As Double
        Dim RefStress As Double = 0.101325 ' Mpa or 14.7 psi
        Dim GranModule As Double
        Dim FNameTemp As String
        Dim fas As Double = 1
        k1 = StrChaussee.Parametre(i, 1)
        k2 = StrChaussee.Parametre(i, 2)
        Dim k3 As Double = StrChaussee.Parametre(i, 3)
        GranModule = k1 * RefStress * ((BulkStress / RefStress) ^ k2) * ((OctaShearStress / RefStress) + 1) ^ k3
        StrChaussee.ModuleE(i, j, k) = GranModule

        '*** Conversion de Module en fonction de la saison
        FNameTemp = StrTemperature.NomSaison(j)

        ' The unscaled GranModule is written first, so a season name that matches none of the ten
        ' strings leaves the raw value in place.
        If (FNameTemp = "Automne") Or (FNameTemp = "Fall") Then
            fas = StrChaussee.FAS(i, 1)
            StrChaussee.ModuleE(i, j, k) = GranModule * fas
        ElseIf (FNameTemp = "Hiver") Or (FNameTemp = "Winter") Then
            ' In winter the value is 800 when InsulationLayer is -1 or the layer index is not past
            ' InsulationLayer; deeper layers use the autumn factor FAS(i, 1).
            If (General.InsulationLayer = -1) Then
                fas = StrChaussee.FAS(i, 2)
                StrChaussee.ModuleE(i, j, k) = 800 '800 MPa dans le cas d'aucune couche isolante
            Else
                If (i > General.InsulationLayer) Then
                    fas = StrChaussee.FAS(i, 1)
                    StrChaussee.ModuleE(i, j, k) = GranModule * fas
                Else
                    fas = StrChaussee.FAS(i, 2)
                    StrChaussee.ModuleE(i, j, k) = 800 '800 MPa dans le cas dans le cas des couches au dessus de la couche isolante
                End If
            End If
        ElseIf (FNameTemp = "Début Printemps") Or (FNameTemp = "Early Spring") Then
            fas = StrChaussee.FAS(i, 3)
            StrChaussee.ModuleE(i, j, k) = GranModule * fas
        ElseIf (FNameTemp = "Fin Printemps") Or (FNameTemp = "Late Spring") Then
            fas = StrChaussee.FAS(i, 4)
            StrChaussee.ModuleE(i, j, k) = GranModule * fas
        ElseIf (FNameTemp = "Été") Or (FNameTemp = "Summer") Then
            fas = StrChaussee.FAS(i, 5)
            StrChaussee.ModuleE(i, j, k) = GranModule * fas
        End If

    End Sub

    ''' <summary>
    ''' Builds a linear relation in TotalStress from nine coefficients. PorDeVide = 1 - k8/k7 and
    ''' Genv = PorDeVide / (1 - PorDeVide), together with PeneFine, Teta and C, feed a slope
    ''' offsetMellizo and an intercept GamaD. With k7 = 2.65 and k8 = 2.12, PorDeVide = 0.2 and Genv
    ''' = 0.25. k7 = 0, or k8 = k7, makes divisions below give Infinity or NaN. The seasonal rule
    ''' with 800 as the winter value follows.
    ''' </summary>
    Public Sub ModuleGranulaireMellizo(ByVal i As Integer, ByVal j As Integer, ByVal k As Integer, ByVal TotalStress As Double)
        '*********************************************************************************
        ' CE SOUS PROGRAMME CELUCLE LE MODULE DE CHAQUE COUCHE GRANULAIRE
        ' SELON LE MODELE MELLIZO
        '*********************************************************************************
        Dim ak1, ak2, k3, k4, k5, k6, k7, k8, k9 As Double
        Dim GranModule, PeneFine, PorDeVide, Teta, Genv, C, offsetMellizo, GamaD As Double
        Dim FNameTemp As String
        Dim fas As Double = 1
        ak1 = StrChaussee.Parametre(i, 1)
        ak2 = StrChaussee.Parametre(i, 2)
        k3 = StrChaussee.Parametre(i, 3)
        k4 = StrChaussee.Parametre(i, 4)
        k5 = StrChaussee.Parametre(i, 5)
        k6 = StrChaussee.Parametre(i, 6)
        k7 = StrChaussee.Parametre(i, 7)
        k8 = StrChaussee.Parametre(i, 8)
        k9 = StrChaussee.Parametre(i, 9)


        PorDeVide = 1 - k8 / k7
        Genv = PorDeVide / (1 - PorDeVide)


        PeneFine = PorDeVide * 100 + (1 - PorDeVide) * ak1
        Teta = (PorDeVide * 100 * 100) / PeneFine
        C = k9 + 100 * Genv * 1000 / k7

        offsetMellizo = -8.9762 - 0.50796 * (ak2 / Teta) + 0.02717 * k4 + 7.72547 * (k6 / k8) - 0.10661 * C + 0.16825 * k3
        GamaD = 672.4762 + 14.35277 * PorDeVide * 100 - 6.21307 * PeneFine + 206.996 + 0.25323 * k6 - 0.55721 * k8 - 27.53324 * C
        ' The modulus is offsetMellizo × TotalStress + GamaD, plus a correction that vanishes when
        ' k4 = 100. The caller passes the bulk stress multiplied by 1000.
        GranModule = offsetMellizo * TotalStress + GamaD + (k4 - 100) * ((0.00003 * TotalStress + 0.0206) * (Teta - 113.636) + 0.31818)


        StrChaussee.ModuleE(i, j, k) = GranModule

        ' *** Conversion de Module en fonction de la saison

        FNameTemp = StrTemperature.NomSaison(j)

        If (FNameTemp = "Automne") Or (FNameTemp = "Fall") Then
            fas = StrChaussee.FAS(i, 1)
            StrChaussee.ModuleE(i, j, k) = GranModule * fas
        ElseIf (FNameTemp = "Hiver") Or (FNameTemp = "Winter") Then
            If (General.InsulationLayer = -1) Then
                fas = StrChaussee.FAS(i, 2)
                StrChaussee.ModuleE(i, j, k) = 800 '800 MPa dans le cas d'aucune couche isolante
            Else
                If (i > General.InsulationLayer) Then
                    fas = StrChaussee.FAS(i, 1)
                    StrChaussee.ModuleE(i, j, k) = GranModule * fas
                Else
                    fas = StrChaussee.FAS(i, 2)
                    StrChaussee.ModuleE(i, j, k) = 800 '800 dans le cas dans le cas des couches au dessus de la couche isolante
                End If
            End If
        ElseIf (FNameTemp = "Début Printemps") Or (FNameTemp = "Early Spring") Then
            fas = StrChaussee.FAS(i, 3)
            StrChaussee.ModuleE(i, j, k) = GranModule * fas
        ElseIf (FNameTemp = "Fin Printemps") Or (FNameTemp = "Late Spring") Then
            fas = StrChaussee.FAS(i, 4)
            StrChaussee.ModuleE(i, j, k) = GranModule * fas
        ElseIf (FNameTemp = "Été") Or (FNameTemp = "Summer") Then
            fas = StrChaussee.FAS(i, 5)
            StrChaussee.ModuleE(i, j, k) = GranModule * fas
        End If

    End Sub

    ''' <summary>
    ''' Piecewise relation in Parametre(i, 1): 10.3x below 2, 13x^0.69 from 2 up to 15, and 30.4 ln
    ''' x + 1.9 from 15 upward. The pieces nearly meet: x = 2 gives 20.6 and 21.0, and x = 15 gives
    ''' about 84.2 on both sides. x = 10 gives 63.7, and x = 20 gives 93.0. A NaN input matches no
    ''' test and leaves CBR at 0.
    ''' </summary>
    Public Sub ModuleGranulaireCBR(ByVal i As Integer, ByVal j As Integer, ByVal k As Integer)
        '*********************************************************************************
        ' CE SOUS PROGRAMME CELUCLE LE MODULE DE CHAQUE COUCHE GRANULAIRE
        ' SELON LE MODELE CBR
        '*********************************************************************************
        Dim ak1, CBR As Double
        Dim fas As Double
        Dim FNameTemp As String
        fas = 1
        ak1 = StrChaussee.Parametre(i, 1)
        If (ak1 < 2.0#) Then CBR = 10.3 * ak1
        If (2.0# <= ak1) And (ak1 < 15.0#) Then CBR = 13.0 * ak1 ^ 0.69
        If (15.0# <= ak1) Then CBR = 30.4 * Log(ak1) + 1.9
        ' The seasonal rule is the same as in the granular routines, with 800 in winter.
        StrChaussee.ModuleE(i, j, k) = CBR


        ' *** Conversion de Module en fonction de la saison

        FNameTemp = StrTemperature.NomSaison(j)

        If (FNameTemp = "Automne") Or (FNameTemp = "Fall") Then
            fas = StrChaussee.FAS(i, 1)
            StrChaussee.ModuleE(i, j, k) = CBR * fas
        ElseIf (FNameTemp = "Hiver") Or (FNameTemp = "Winter") Then
            If (General.InsulationLayer = -1) Then
                fas = StrChaussee.FAS(i, 2)
                StrChaussee.ModuleE(i, j, k) = 800 '800 MPa dans le cas d'aucune couche isolante
            Else
                If (i > General.InsulationLayer) Then
                    fas = StrChaussee.FAS(i, 1)
                    StrChaussee.ModuleE(i, j, k) = CBR * fas
                Else
                    fas = StrChaussee.FAS(i, 2)
                    StrChaussee.ModuleE(i, j, k) = 800 '800 dans le cas des couches au dessus de la couche isolante
                End If
            End If
        ElseIf (FNameTemp = "Début Printemps") Or (FNameTemp = "Early Spring") Then
            fas = StrChaussee.FAS(i, 3)
            StrChaussee.ModuleE(i, j, k) = CBR * fas
        ElseIf (FNameTemp = "Fin Printemps") Or (FNameTemp = "Late Spring") Then
            fas = StrChaussee.FAS(i, 4)
            StrChaussee.ModuleE(i, j, k) = CBR * fas
        ElseIf (FNameTemp = "Été") Or (FNameTemp = "Summer") Then
            fas = StrChaussee.FAS(i, 5)
            StrChaussee.ModuleE(i, j, k) = CBR * fas
        End If

    End Sub

    ''' <summary>
    ''' Uses the same stress relation as ModuleGranulaireMEPDG, but the seasonal rule uses 500 and
    ''' applies it in early spring as well as in winter.
    ''' </summary>
    Public Sub ModuleSolMEPDG(ByVal i As Integer, ByVal j As Integer, ByVal k As Integer, ByVal BulkStress As Double, ByVal OctaShearStress As Double)
        '*********************************************************************************
        ' CE SOUS PROGRAMME CELUCLE LE MODULE DE CHAQUE COUCHE GRANULAIRE
        ' SELON LE MODELE MEPDG
        '*********************************************************************************
        Dim k1, k2, k3 As Double
        Dim RefStress As Double = 0.101325 ' Mpa or 14.7 psi
        Dim GranModule As Double
        Dim FNameTemp As String
        Dim fas As Double = 1
        k1 = StrChaussee.Parametre(i, 1)
        k2 = StrChaussee.Parametre(i, 2)
        k3 = StrChaussee.Parametre(i, 3)
        GranModule = k1 * RefStress * ((BulkStress / RefStress) ^ k2) * ((OctaShearStress / RefStress) + 1) ^ k3
        StrChaussee.ModuleE(i, j, k) = GranModule

        '*** Conversion de Module en fonction de la saison
        FNameTemp = StrTemperature.NomSaison(j)

        If (FNameTemp = "Automne") Or (FNameTemp = "Fall") Then
            fas = StrChaussee.FAS(i, 1)
            StrChaussee.ModuleE(i, j, k) = GranModule * fas
        ElseIf (FNameTemp = "Hiver") Or (FNameTemp = "Winter") Then
            ' In winter and early spring, layers past InsulationLayer switch to the autumn factor
            ' FAS(i, 1). The other layers, or all layers when InsulationLayer is -1, get 500.
            If (General.InsulationLayer = -1) Then
                fas = StrChaussee.FAS(i, 2)
                StrChaussee.ModuleE(i, j, k) = 500 '500 MPa dans le cas d'aucune couche isolante
            Else
                If (i > General.InsulationLayer) Then
                    fas = StrChaussee.FAS(i, 1)
                    StrChaussee.ModuleE(i, j, k) = GranModule * fas
                Else
                    fas = StrChaussee.FAS(i, 2)
                    StrChaussee.ModuleE(i, j, k) = 500 '500 MPa dans le cas dans le cas des couches au dessus de la couche isolante
                End If
            End If
        ElseIf (FNameTemp = "Début Printemps") Or (FNameTemp = "Early Spring") Then
            If (General.InsulationLayer = -1) Then
                fas = StrChaussee.FAS(i, 3)
                StrChaussee.ModuleE(i, j, k) = 500 '500 MPa dans le cas d'aucune couche isolante
            Else
                If (i > General.InsulationLayer) Then
                    fas = StrChaussee.FAS(i, 1)
                    StrChaussee.ModuleE(i, j, k) = GranModule * fas
                Else
                    fas = StrChaussee.FAS(i, 3)
                    StrChaussee.ModuleE(i, j, k) = 500 '500 MPa dans le cas dans le cas des couches au dessus de la couche isolante
                End If
            End If
        ElseIf (FNameTemp = "Fin Printemps") Or (FNameTemp = "Late Spring") Then
            fas = StrChaussee.FAS(i, 4)
            StrChaussee.ModuleE(i, j, k) = GranModule * fas
        ElseIf (FNameTemp = "Été") Or (FNameTemp = "Summer") Then
            fas = StrChaussee.FAS(i, 5)
            StrChaussee.ModuleE(i, j, k) = GranModule * fas
        End If
    End Sub

    ''' <summary>
    ''' GA above 35 selects the first relation; GA of 35 or less selects the second. Each writes
    ''' ModuleE and then applies the 500-based seasonal rule. RefStress is 101.325 here rather than
    ''' the 0.101325 used by the other stress routines. The ratios divide by wn, UndrSh and qp, so
    ''' these must be non-zero.
    ''' </summary>
    Public Sub ModuleRahimEtGeorge(ByVal i As Integer, ByVal j As Integer, ByVal k As Integer, ByVal DeviatorStress As Double, ByVal ConfinStress As Double, ByVal BulkStress As Double)
        '*********************************************************************************
        ' CE SOUS PROGRAMME CELUCLE LE MODULE DE CHAQUE COUCHE DE SOL SELON
        ' RAHIM ET GEORGE
        '*********************************************************************************

        Dim GA, UndrSh, qp, LL, wn, W200, W40, k1, GB, Mr As Double
        Dim RefStress As Double = 101.325 'kPa or 14.7 psi
        Dim FNameTemp As String
        Dim fas As Double = 1
        'GB = stress dependant coefficient depending 
        GA = StrChaussee.Parametre(i, 1)           'of poisson's ratio
        UndrSh = StrChaussee.Parametre(i, 2)       'undrained shear strength
        qp = StrChaussee.Parametre(i, 3)           ' plastic limit
        LL = StrChaussee.Parametre(i, 4)           ' liquid limit
        wn = StrChaussee.Parametre(i, 5)           'natural moisture content
        W200 = StrChaussee.Parametre(i, 6)         'percentage of soil passing #200 sieve
        W40 = StrChaussee.Parametre(i, 7)          'percentage of soil passing #40 sieve

        If (GA > 35) Then
            'for cohesive soils
            k1 = 1.12 * (W200 / wn) ^ 1.996 * (W40 / qp) ^ 0.639
            GB = -0.27 * (W200 / wn) ^ 1.04 * (qp / UndrSh) ^ 1.46 * (W40 / GA) ^ 0.47
            ' With positive inputs GB is negative, so the modulus falls as the deviator grows.
            ' With a deviator of 0, the factor (1 + σd/(1 + σ3))^GB is 1 and the modulus is
            ' exactly k1 × RefStress. A base below zero with a fractional GB gives NaN.
            Mr = (k1 * RefStress) * (1 + DeviatorStress / (1 + ConfinStress)) ^ GB

            StrChaussee.ModuleE(i, j, k) = Mr


            '*** Conversion de Module en fonction de la saison

            FNameTemp = StrTemperature.NomSaison(j)
            If (FNameTemp = "Automne") Or (FNameTemp = "Fall") Then
                fas = StrChaussee.FAS(i, 1)
                StrChaussee.ModuleE(i, j, k) = Mr * fas
            ElseIf (FNameTemp = "Hiver") Or (FNameTemp = "Winter") Then
                If (General.InsulationLayer = -1) Then
                    fas = StrChaussee.FAS(i, 2)
                    StrChaussee.ModuleE(i, j, k) = 500 '500 MPa dans le cas d'aucune couche isolante
                Else
                    If (i > General.InsulationLayer) Then
                        fas = StrChaussee.FAS(i, 1)
                        StrChaussee.ModuleE(i, j, k) = Mr * fas
                    Else
                        fas = StrChaussee.FAS(i, 2)
                        StrChaussee.ModuleE(i, j, k) = 500 '500 MPa dans le cas dans le cas des couches au dessus de la couche isolante
                    End If
                End If
            ElseIf (FNameTemp = "Début Printemps") Or (FNameTemp = "Early Spring") Then
                If (General.InsulationLayer = -1) Then
                    fas = StrChaussee.FAS(i, 3)
                    StrChaussee.ModuleE(i, j, k) = 500 '500 MPa dans le cas d'aucune couche isolante
                Else
                    If (i > General.InsulationLayer) Then
                        fas = StrChaussee.FAS(i, 1)
                        StrChaussee.ModuleE(i, j, k) = Mr * fas
                    Else
                        fas = StrChaussee.FAS(i, 3)
                        StrChaussee.ModuleE(i, j, k) = 500 '500 MPa dans le cas dans le cas des couches au dessus de la couche isolante
                    End If
                End If
            ElseIf (FNameTemp = "Fin Printemps") Or (FNameTemp = "Late Spring") Then
                fas = StrChaussee.FAS(i, 4)
                StrChaussee.ModuleE(i, j, k) = Mr * fas
            ElseIf (FNameTemp = "Été") Or (FNameTemp = "Summer") Then
                fas = StrChaussee.FAS(i, 5)
                StrChaussee.ModuleE(i, j, k) = Mr * fas
            End If
        Else
            'for cohesionless soils
            k1 = 0.12 + 0.9 * (W200 / wn) - 0.53 * (qp / UndrSh) - 0.017 * GA + 0.314 * Math.Log10(LL)
            ' Log10(LL) must be positive, which requires LL above 1. Otherwise GA / Log10(LL) is
            ' negative or infinite, and the fractional power gives NaN or Infinity.
            GB = 0.226 * (W200 / wn * (qp / UndrSh)) ^ 1.2385 * ((GA / Log10(LL))) ^ 0.124
            ' This relation uses bulk stress over 1 + deviator, while the first relation uses
            ' deviator over 1 + confining stress.
            Mr = k1 * RefStress * (1 + BulkStress / (1 + DeviatorStress)) ^ GB
            StrChaussee.ModuleE(i, j, k) = Mr


            '*** Conversion de Module en fonction de la saison
            FNameTemp = StrTemperature.NomSaison(j)
            ' These separate If blocks behave like the ElseIf chain above, because the season
            ' names are mutually exclusive.
            If (FNameTemp = "Automne") Or (FNameTemp = "Fall") Then
                fas = StrChaussee.FAS(i, 1)
                StrChaussee.ModuleE(i, j, k) = Mr * fas
            End If

            If (FNameTemp = "Hiver") Or (FNameTemp = "Winter") Then
                If (General.InsulationLayer = -1) Then
                    fas = StrChaussee.FAS(i, 2)
                    StrChaussee.ModuleE(i, j, k) = 500 '500 MPa dans le cas d'aucune couche isolante
                Else
                    If (i > General.InsulationLayer) Then
                        fas = StrChaussee.FAS(i, 1)
                        StrChaussee.ModuleE(i, j, k) = Mr * fas
                    Else
                        fas = StrChaussee.FAS(i, 2)
                        StrChaussee.ModuleE(i, j, k) = 500 '500 MPa dans le cas dans le cas des couches au dessus de la couche isolante
                    End If
                End If
            End If

            If (FNameTemp = "Début Printemps") Or (FNameTemp = "Early Spring") Then
                If (General.InsulationLayer = -1) Then
                    fas = StrChaussee.FAS(i, 3)
                    StrChaussee.ModuleE(i, j, k) = 500 '500 MPa dans le cas d'aucune couche isolante
                Else
                    If (i > General.InsulationLayer) Then
                        fas = StrChaussee.FAS(i, 1)
                        StrChaussee.ModuleE(i, j, k) = Mr * fas
                    Else
                        fas = StrChaussee.FAS(i, 3)
                        StrChaussee.ModuleE(i, j, k) = 500 '500 MPa dans le cas dans le cas des couches au dessus de la couche isolante
                    End If
                End If
            End If

            If (FNameTemp = "Fin Printemps") Or (FNameTemp = "Late Spring") Then
                fas = StrChaussee.FAS(i, 4)
                StrChaussee.ModuleE(i, j, k) = Mr * fas
            End If

            If (FNameTemp = "Été") Or (FNameTemp = "Summer") Then
                fas = StrChaussee.FAS(i, 5)
                StrChaussee.ModuleE(i, j, k) = Mr * fas
            End If
        End If
    End Sub

    ''' <summary>
    ''' Two log-scale relations give log10 of the modulus from qp, wn and Cu (Parametre 1 to 3). b =
    ''' 1 is linear in Cu; b = 2 uses Log10(Cu) and needs Cu above 0. Any other b leaves log_M at 0
    ''' and the modulus at 1. With b = 1, Cu = 50, wn = 20 and qp = 25, log_M = 0.257 + 0.166 -
    ''' 0.127 + 1.288 = 1.584, which gives a modulus of about 38.3 before the season factor.
    ''' </summary>
    Public Sub ModuleSoto(ByVal i As Integer, ByVal j As Integer, ByVal k As Integer, ByVal b As Integer)

        Dim FNameTemp As String
        Dim Cu, wn, qp As Double
        Dim fas As Double = 1
        qp = StrChaussee.Parametre(i, 1)           ' plastic limit
        wn = StrChaussee.Parametre(i, 2)           'natural moisture content
        Cu = StrChaussee.Parametre(i, 3)
        Dim log_M As Double
        If b = 1 Then
            log_M = 0.00514 * Cu + 0.8278 * (wn / 100.0#) + (-0.298) * (qp / 100.0#) ^ 0.615 + 1.288
        End If
        If b = 2 Then
            log_M = 0.2967 * Log10(Cu) + (-3.0152) * (wn / 100.0#) ^ 10.0# + (-0.3642) * (qp / 100.0#) ^ 3.0# + (1.505)
        End If

        Dim Mr As Double = 10 ^ log_M

        StrChaussee.ModuleE(i, j, k) = Mr


        '*** Conversion de Module en fonction de la saison
        FNameTemp = StrTemperature.NomSaison(j)

        ' The seasonal rule is the same as in ModuleSolMEPDG: 500 in winter and early spring for
        ' layers not past the insulating layer.
        If (FNameTemp = "Automne") Or (FNameTemp = "Fall") Then
            fas = StrChaussee.FAS(i, 1)
            StrChaussee.ModuleE(i, j, k) = Mr * fas
        ElseIf (FNameTemp = "Hiver") Or (FNameTemp = "Winter") Then
            If (General.InsulationLayer = -1) Then
                fas = StrChaussee.FAS(i, 2)
                StrChaussee.ModuleE(i, j, k) = 500 '500 MPa dans le cas d'aucune couche isolante
            Else
                If (i > General.InsulationLayer) Then
                    fas = StrChaussee.FAS(i, 1)
                    StrChaussee.ModuleE(i, j, k) = Mr * fas
                Else
                    fas = StrChaussee.FAS(i, 2)
                    StrChaussee.ModuleE(i, j, k) = 500 '500 MPa dans le cas dans le cas des couches au dessus de la couche isolante
                End If
            End If
        ElseIf (FNameTemp = "Début Printemps") Or (FNameTemp = "Early Spring") Then
            If (General.InsulationLayer = -1) Then
                fas = StrChaussee.FAS(i, 3)
                StrChaussee.ModuleE(i, j, k) = 500 '500 MPa dans le cas d'aucune couche isolante
            Else
                If (i > General.InsulationLayer) Then
                    fas = StrChaussee.FAS(i, 1)
                    StrChaussee.ModuleE(i, j, k) = Mr * fas
                Else
                    fas = StrChaussee.FAS(i, 3)
                    StrChaussee.ModuleE(i, j, k) = 500 '500 MPa dans le cas dans le cas des couches au dessus de la couche isolante
                End If
            End If
        ElseIf (FNameTemp = "Fin Printemps") Or (FNameTemp = "Late Spring") Then
            fas = StrChaussee.FAS(i, 4)
            StrChaussee.ModuleE(i, j, k) = Mr * fas
        ElseIf (FNameTemp = "Été") Or (FNameTemp = "Summer") Then
            fas = StrChaussee.FAS(i, 5)
            StrChaussee.ModuleE(i, j, k) = Mr * fas
        End If

    End Sub

    ''' <summary>
    ''' Uses the same piecewise relation as ModuleGranulaireCBR. Only the fixed seasonal value
    ''' differs: 500 instead of 800, applied in early spring as well as in winter.
    ''' </summary>
    Public Sub ModuleSolCBR(ByVal i As Integer, ByVal j As Integer, ByVal k As Integer)
        '*********************************************************************************
        ' CE SOUS PROGRAMME CELUCLE LE MODULE DE CHAQUE COUCHE GRANULAIRE
        ' SELON LE MODELE CBR
        '*********************************************************************************
        Dim ak1, CBR As Double
        Dim fas As Double
        Dim FNameTemp As String
        fas = 1
        ak1 = StrChaussee.Parametre(i, 1)
        If (ak1 < 2.0#) Then CBR = 10.3 * ak1
        If (2.0# <= ak1) And (ak1 < 15.0#) Then CBR = 13.0 * ak1 ^ 0.69
        If (15.0# <= ak1) Then CBR = 30.4 * Log(ak1) + 1.9
        StrChaussee.ModuleE(i, j, k) = CBR


        ' *** Conversion de Module en fonction de la saison

        FNameTemp = StrTemperature.NomSaison(j)

        If (FNameTemp = "Automne") Or (FNameTemp = "Fall") Then
            fas = StrChaussee.FAS(i, 1)
            StrChaussee.ModuleE(i, j, k) = CBR * fas
        ElseIf (FNameTemp = "Hiver") Or (FNameTemp = "Winter") Then
            If (General.InsulationLayer = -1) Then
                fas = StrChaussee.FAS(i, 2)
                StrChaussee.ModuleE(i, j, k) = 500 '500 MPa dans le cas d'aucune couche isolante
            Else
                If (i > General.InsulationLayer) Then
                    fas = StrChaussee.FAS(i, 1)
                    StrChaussee.ModuleE(i, j, k) = CBR * fas
                Else
                    fas = StrChaussee.FAS(i, 2)
                    StrChaussee.ModuleE(i, j, k) = 500 '500 dans le cas des couches au dessus de la couche isolante
                End If
            End If
        ElseIf (FNameTemp = "Début Printemps") Or (FNameTemp = "Early Spring") Then
            If (General.InsulationLayer = -1) Then
                fas = StrChaussee.FAS(i, 3)
                StrChaussee.ModuleE(i, j, k) = 500 '500 MPa dans le cas d'aucune couche isolante
            Else
                If (i > General.InsulationLayer) Then
                    fas = StrChaussee.FAS(i, 1)
                    StrChaussee.ModuleE(i, j, k) = CBR * fas
                Else
                    fas = StrChaussee.FAS(i, 3)
                    StrChaussee.ModuleE(i, j, k) = 500 '500 dans le cas des couches au dessus de la couche isolante
                End If
            End If
        ElseIf (FNameTemp = "Fin Printemps") Or (FNameTemp = "Late Spring") Then
            fas = StrChaussee.FAS(i, 4)
            StrChaussee.ModuleE(i, j, k) = CBR * fas
        ElseIf (FNameTemp = "Été") Or (FNameTemp = "Summer") Then
            fas = StrChaussee.FAS(i, 5)
            StrChaussee.ModuleE(i, j, k) = CBR * fas
        End If
    End Sub

    ''' <summary>
    ''' Computes fatigue, rutting, asphalt permanent deformation and insulating-layer stresses for
    ''' index j and modulus state k, selected by NumeroVie 1, 2, 5 and 3. Any other value runs only
    ''' the first scan. Strains come from FinalResp at rows i_AC and i_Suelo, so
    ''' ProfondeurDeCalculDureeDeVie must have run first. The criticalStrain entries are raised but
    ''' never reset here.
    ''' </summary>
    Public Sub CalculDureeDeVie(ByVal NumeroVie As Integer, ByVal j As Integer, ByVal k As Integer)
        '*********************************************************************************
        ' CE SOUS PROGRAMME PERMET DE CALCULER LA DUREE DE VIE DES AC
        ' CRITERE DE FATIGUE DU LEAF
        '*********************************************************************************
        Dim permDef As Double
        Dim LoiDeFatigue As String
        Dim NLayer As Integer
        ' First pass over all points. criticalStrain(1) becomes the largest |StrainX| at row i_AC.
        ' criticalStrain(2) becomes the largest compression, the most negative StrainZ at row
        ' i_Suelo, stored as a positive number.
        For p = 1 To NEvalPoints

            ' cette section permet de trouver la deformation critique des AC par rapport à la direction X pour le calcul de la fatigue
            permDef = FinalResp.StrainX(i_AC, p)
            If (Math.Abs(permDef) > FinalResp.criticalStrain(1)) Then
                FinalResp.criticalStrain(1) = Math.Abs(permDef)
            End If

            ' cette section permet de trouver la deformation critique du sol par rapport à la direction Z pour l'orniérage
            permDef = FinalResp.StrainZ(i_Suelo, p)
            If (permDef < -FinalResp.criticalStrain(2)) Then
                FinalResp.criticalStrain(2) = -permDef
            End If
        Next

        If (NumeroVie = 1) And (Unpaved = False) Then
            '**************************************************************************************************
            'determination du dommage par la fatigue des couches bitumineuses- non bitume sol
            '**************************************************************************************************

            Dim a0, a1, a2, a3 As Double
            Dim deformationZA, Volume As Double
            Dim Module_in_s_bitum As Double
            Dim fatigueThickness, ThicknessTemp As Double
            Dim TempModule, NfTemp, b1, b2 As Double

            ' a0 to a3 are the fatigue law coefficients. a1 = 0 switches to one of the two named
            ' laws, each of which computes its own a1.
            a0 = StrLoiEndommagement.ParametreFatigue(1)
            a1 = StrLoiEndommagement.ParametreFatigue(2)
            a2 = StrLoiEndommagement.ParametreFatigue(3)
            a3 = StrLoiEndommagement.ParametreFatigue(4)

            LoiDeFatigue = StrLoiEndommagement.LoiFatigue
            NLayer = StrChaussee.NCouche

            For p = 1 To NEvalPoints
                deformationZA = FinalResp.StrainX(i_AC, p)

                ' The modulus used is that of the last asphalt layer in layer order, because each
                ' match overwrites the previous one. It does not depend on p but is recomputed for
                ' every point.
                For i = 1 To NLayer
                    If (StrChaussee.MateriauCouche(i) = "Enrobé bitumineux") Or (StrChaussee.MateriauCouche(i) = "Asphalt mixture") Then
                        Module_in_s_bitum = StrChaussee.ModuleE(i, j, k)
                    End If
                Next

                If (a1 = 0.0#) Then 'Acceptable pour ecarter la possibilite d'erreur d'arrondir avec a1=0


                    If (LoiDeFatigue = "Norwegian fatigue criteria") Then

                        Dim MasterTemp = 0.0#
                        fatigueThickness = 0.0#
                        Volume = 0.0#

                        ' fatigueThickness sums (h/10) × E^(1/3) over the asphalt layers, and
                        ' Volume sums the same quantity over asphalt and granular layers. For
                        ' positive moduli, fatigueThickness / Volume therefore lies between 0 and
                        ' 1; with no such layers Volume is 0 and the ratio is NaN.
                        For i = 1 To NLayer
                            If (StrChaussee.MateriauCouche(i) = "Enrobé bitumineux") Or (StrChaussee.MateriauCouche(i) = "Asphalt mixture") Then
                                TempModule = StrChaussee.ModuleE(i, j, k)
                                ThicknessTemp = StrChaussee.EpaisseurCouche(i)
                                fatigueThickness = fatigueThickness + (ThicknessTemp / 10.0#) * TempModule ^ (1 / 3)
                                Volume = Volume + (ThicknessTemp / 10.0#) * TempModule ^ (1 / 3)
                            ElseIf (StrChaussee.MateriauCouche(i) = "Matériaux granulaire") Or (StrChaussee.MateriauCouche(i) = "Granular material") Then
                                TempModule = StrChaussee.ModuleE(i, j, k)
                                ThicknessTemp = StrChaussee.EpaisseurCouche(i)
                                Volume = Volume + (ThicknessTemp / 10.0#) * TempModule ^ (1 / 3)
                            End If
                        Next

                        ' Early spring uses its own coefficients. Every other season adds a term
                        ' based on the bottom layer's modulus.
                        If (StrTemperature.NomSaison(j) = "Début Printemps") Or (StrTemperature.NomSaison(j) = "Early Spring") Then
                            MasterTemp = 2.56 - 4.03 * (fatigueThickness) / (Volume) - 0.006555 * (Volume) + 0.00743 * (fatigueThickness)
                        Else
                            MasterTemp = 1.99 - 3.37 * (fatigueThickness) / (Volume) - 0.00342 * (Volume) + 0.004 * (fatigueThickness) + 0.00153 * (StrChaussee.ModuleE(NLayer, j, k))
                        End If

                        ' MasterTemp is clamped to the range -1 to 1 before it is used.
                        If (MasterTemp < -1.0#) Then MasterTemp = -1.0#
                        If (MasterTemp > 1.0#) Then MasterTemp = 1.0#

                        b1 = StrLoiEndommagement.ParametreVolume(1)
                        b2 = StrLoiEndommagement.ParametreVolume(2)

                        ' a1 = 10^(0.3864 · log10(b1) · MasterTemp - 0.0788 · b2). This law
                        ' multiplies the strain by 10^6, so a strain of 0.0001 enters as 100.
                        a1 = 10 ^ (0.3864 * Log10(b1) * MasterTemp - 0.0788 * b2)
                        NfTemp = a0 * a1 * (1 / (deformationZA * 1000000.0#)) ^ a2 * (1 / Module_in_s_bitum) ^ a3
                    End If


                    ' a1 = 1.16^(1.8T + 32), using the temperature for j. T = 10 gives 1.16^50,
                    ' about 1670. The strain is used as is.
                    If (LoiDeFatigue = "Sweden PMS Objekt") Then
                        Dim tAverage = StrTemperature.Temperature(j)
                        a1 = 1.16 ^ (1.8 * tAverage + 32)
                        NfTemp = a0 * a1 * (1 / deformationZA) ^ a2 * (1 / Module_in_s_bitum) ^ a3

                    End If

                Else
                    ' General law: Nf = a0 · a1 · (1/ε)^a2 · (1/E)^a3. With a0 = 1, a1 = 0.08, a2
                    ' = 3, a3 = 1, ε = 0.0001 and E = 4000, Nf = 0.08 × 10^12 / 4000 = 2 × 10^7. A
                    ' negative strain with a fractional a2 gives NaN, which is stored as -1 below.
                    NfTemp = a0 * a1 * (1 / deformationZA) ^ a2 * (1 / Module_in_s_bitum) ^ a3
                End If


                ' NaN results are stored as -1; Infinity is stored unchanged.
                If Double.IsNaN(NfTemp) Then
                    StrLoiEndommagement.DureedeVieFatigue(j, p) = -1.0#
                Else
                    StrLoiEndommagement.DureedeVieFatigue(j, p) = NfTemp
                End If

                ' The first pass has already raised criticalStrain(1) to the largest |strain|, so
                ' only a point whose signed strain reaches that value (the last of any ties) sets
                ' Nf. When only a negative strain reaches that magnitude, Nf is left unchanged.
                If (deformationZA >= FinalResp.criticalStrain(1)) Then
                    FinalResp.criticalStrain(1) = deformationZA
                    FinalResp.Nf = StrLoiEndommagement.DureedeVieFatigue(j, p)
                End If
            Next
        End If


        If (NumeroVie = 5) Then

            NLayer = StrChaussee.NCouche

            Dim k1 As Double = StrLoiEndommagement.ParametrePermDefAC(1)
            Dim k2 As Double = StrLoiEndommagement.ParametrePermDefAC(2) 'Beta1
            Dim k3 As Double = StrLoiEndommagement.ParametrePermDefAC(3) 'Beta2
            Dim k4 As Double = StrLoiEndommagement.ParametrePermDefAC(4)
            Dim k5 As Double = StrLoiEndommagement.ParametrePermDefAC(5)
            Dim k6 As Double = StrLoiEndommagement.ParametrePermDefAC(6)

            Dim p200, p34 As Double
            Dim E000001(StrChaussee.NCouche) As Double
            Dim Delta(StrChaussee.NCouche) As Double
            Dim Thickness As Double = 0.0#
            Dim OldThickness, TotalThickness As Double
            Dim kk As Integer = 1

            Dim z As Double
            ' Thickness accumulates down to and including layer i, so each asphalt layer's factor
            ' uses the depth of its own bottom. OldThickness is the layer's own thickness.
            For i = 1 To NLayer
                Thickness = Thickness + StrChaussee.EpaisseurCouche(i) * 0.0393701
                If (StrChaussee.MateriauCouche(i) = "Enrobé bitumineux") Or (StrChaussee.MateriauCouche(i) = "Asphalt mixture") Then
                    OldThickness = StrChaussee.EpaisseurCouche(i) * 0.0393701
                    TotalThickness = StrTemperature.Temperature(1) * 1.8 + 32.0# 'Temperature in Degrees fahrenheit
                    ' p200 and p34 are quadratics in the layer's own thickness. E000001 = (p200 +
                    ' p34 · depth) · 0.328196^depth, a factor that shrinks with depth.
                    p200 = -0.1039 * OldThickness ^ 2 + 2.4868 * OldThickness - 17.342
                    p34 = 0.0172 * OldThickness ^ 2 - 1.7331 * OldThickness + 27.428
                    E000001(i) = (p200 + p34 * Thickness) * 0.328196 ^ Thickness
                    ' Delta multiplies in 10^k1, the Fahrenheit value of Temperature(1) raised to
                    ' k2 · k5, and kk^(k3 · k6). Here kk = 1, so that last factor is 1 whatever k3
                    ' and k6 are.
                    Delta(i) = E000001(i) * k4 * (10 ^ k1) * (TotalThickness) ^ (k2 * k5) * (kk) ^ (k3 * k6)
                    ' Each point's value is the vertical strain at row i_AC times Delta(i), so all
                    ' asphalt layers share one strain and differ only by Delta. criticalStrain(3)
                    ' keeps the largest product.
                    For p = 1 To NEvalPoints
                        z = FinalResp.StrainZ(i_AC, p)
                        StrLoiEndommagement.DureedeVieACDeform(i, p) = z * Delta(i)
                        If ((z * Delta(i)) > FinalResp.criticalStrain(3)) Then
                            FinalResp.criticalStrain(3) = (z * Delta(i))
                        End If
                    Next

                End If


            Next
        End If

        ' Rutting life per point is ni · mi · |ε|^vi, using the vertical strain at row i_Suelo.
        ' With ni = 1, mi = 10^-9, vi = -4 and ε = -0.0005, the result is 10^-9 / (6.25 × 10^-14)
        ' = 16000. The first loop finds only the first soil layer, because setting p = N ends it.
        If (NumeroVie = 2) Then
            'calcul de la durée de vie des sols pour provoquer l'orniérage

            Dim ni, mi, vi As Double
            Dim N As Integer
            Dim EdeForme, DeformationZS As Double
            Dim DureeVie As Double
            ni = StrLoiEndommagement.ParametreOrniere(1)
            mi = StrLoiEndommagement.ParametreOrniere(2)
            vi = StrLoiEndommagement.ParametreOrniere(3)
            N = StrChaussee.NCouche

            For p = 1 To N
                If (StrChaussee.MateriauCouche(p) = "Sol") Or (StrChaussee.MateriauCouche(p) = "Soil") Then
                    EdeForme = StrChaussee.ModuleE(p, j, k)
                    p = N
                End If
            Next

            For p = 1 To NEvalPoints
                DeformationZS = FinalResp.StrainZ(i_Suelo, p)
                DureeVie = ni * mi * Math.Abs(DeformationZS) ^ vi
                StrLoiEndommagement.DureedeVieOrniere(j, p) = DureeVie
                ' As with fatigue, criticalStrain(2) already holds the largest compression, so
                ' only the most compressive point (the last of any ties) sets Nr.
                If (DeformationZS <= -FinalResp.criticalStrain(2)) Then
                    FinalResp.criticalStrain(2) = -DeformationZS
                    FinalResp.Nr = DureeVie
                End If
            Next

        End If

        ' Insulating layer: ResistanceIsolant(j) takes Parametre(p, 2) of the first insulating
        ' layer, and every point stores the StressZ of AllResp row 1 times 1000. Without an
        ' insulating layer, ResistanceIsolant(j) is left unchanged.
        If (NumeroVie = 3) Then

            Dim ContEntrainte As Double
            Dim N As Integer
            N = StrChaussee.NCouche
            For p = 1 To N
                If (StrChaussee.MateriauCouche(p) = "Couche isolante") Or (StrChaussee.MateriauCouche(p) = "Insulating Layer") Then
                    StrLoiEndommagement.ResistanceIsolant(j) = StrChaussee.Parametre(p, 2)
                    p = N
                End If
            Next
            For p = 1 To NEvalPoints
                ContEntrainte = AllResp(1, p).StressZ * 1000
                StrLoiEndommagement.ContrainteIsolant(j, p) = ContEntrainte
            Next
        End If

    End Sub

    ''' <summary>
    ''' Reference counterpart of CalculDureeDeVie for NumeroVie 1, 5, 2 and 3. It reads
    ''' FinalResp_Reference, writes the _Reference life arrays and
    ''' FinalResp_Reference.criticalStrain, Nf and Nr, and uses kk = 3 in the deformation law. There
    ''' is no initial scan, so the critical strains act as a running maximum over the points. The
    ''' insulating branch writes the same ResistanceIsolant and ContrainteIsolant arrays, from
    ''' AllResp, as CalculDureeDeVie does.
    ''' </summary>
    Public Sub CalculDureeDeVie_Reference(ByVal NumeroVie As Integer, ByVal j As Integer, ByVal k As Integer)
        '*********************************************************************************
        ' CE SOUS PROGRAMME PERMET DE CALCULER LA DUREE DE VIE DES AC
        ' CRITERE DE FATIGUE DU LEAF
        '*********************************************************************************
        Dim LoiDeFatigue As String
        Dim NLayer As Integer

        If (NumeroVie = 1) And (Unpaved = False) Then
            '**************************************************************************************************
            'determination du dommage par la fatigue des couches bitumineuses- non bitume sol
            '**************************************************************************************************

            Dim a0, a1, a2, a3 As Double
            Dim deformationZA, Volume As Double
            Dim Module_in_s_bitum As Double
            Dim fatigueThickness, ThicknessTemp As Double
            Dim TempModule, NfTemp, b1, b2 As Double

            a0 = StrLoiEndommagement.ParametreFatigue(1)
            a1 = StrLoiEndommagement.ParametreFatigue(2)
            a2 = StrLoiEndommagement.ParametreFatigue(3)
            a3 = StrLoiEndommagement.ParametreFatigue(4)

            LoiDeFatigue = StrLoiEndommagement.LoiFatigue
            NLayer = StrChaussee.NCouche

            For p = 1 To NEvalPoints
                deformationZA = FinalResp_Reference.StrainX(i_AC, p)

                For i = 1 To NLayer
                    If (StrChaussee.MateriauCouche(i) = "Enrobé bitumineux") Or (StrChaussee.MateriauCouche(i) = "Asphalt mixture") Then
                        Module_in_s_bitum = StrChaussee.ModuleE(i, j, k)
                    End If
                Next

                If (a1 = 0.0#) Then 'Acceptable pour ecarter la possibilite d'erreur d'arrondir avec a1=0


                    If (LoiDeFatigue = "Norwegian fatigue criteria") Then

                        Dim MasterTemp = 0.0#
                        fatigueThickness = 0.0#
                        Volume = 0.0#

                        For i = 1 To NLayer
                            If (StrChaussee.MateriauCouche(i) = "Enrobé bitumineux") Or (StrChaussee.MateriauCouche(i) = "Asphalt mixture") Then
                                TempModule = StrChaussee.ModuleE(i, j, k)
                                ThicknessTemp = StrChaussee.EpaisseurCouche(i)
                                fatigueThickness = fatigueThickness + (ThicknessTemp / 10.0#) * TempModule ^ (1 / 3)
                                Volume = Volume + (ThicknessTemp / 10.0#) * TempModule ^ (1 / 3)
                            ElseIf (StrChaussee.MateriauCouche(i) = "Matériaux granulaire") Or (StrChaussee.MateriauCouche(i) = "Granular material") Then
                                TempModule = StrChaussee.ModuleE(i, j, k)
                                ThicknessTemp = StrChaussee.EpaisseurCouche(i)
                                Volume = Volume + (ThicknessTemp / 10.0#) * TempModule ^ (1 / 3)
                            End If
                        Next

                        If (StrTemperature.NomSaison(j) = "Début Printemps") Or (StrTemperature.NomSaison(j) = "Early Spring") Then
                            MasterTemp = 2.56 - 4.03 * (fatigueThickness) / (Volume) - 0.006555 * (Volume) + 0.00743 * (fatigueThickness)
                        Else
                            MasterTemp = 1.99 - 3.37 * (fatigueThickness) / (Volume) - 0.00342 * (Volume) + 0.004 * (fatigueThickness) + 0.00153 * (StrChaussee.ModuleE(NLayer, j, k))
                        End If

                        If (MasterTemp < -1.0#) Then MasterTemp = -1.0#
                        If (MasterTemp > 1.0#) Then MasterTemp = 1.0#

                        b1 = StrLoiEndommagement.ParametreVolume(1)
                        b2 = StrLoiEndommagement.ParametreVolume(2)

                        a1 = 10 ^ (0.3864 * Log10(b1) * MasterTemp - 0.0788 * b2)
                        NfTemp = a0 * a1 * (1 / (deformationZA * 1000000.0#)) ^ a2 * (1 / Module_in_s_bitum) ^ a3
                    End If


                    If (LoiDeFatigue = "Sweden PMS Objekt") Then
                        Dim tAverage = StrTemperature.Temperature(j)
                        a1 = 1.16 ^ (1.8 * tAverage + 32)
                        NfTemp = a0 * a1 * (1 / deformationZA) ^ a2 * (1 / Module_in_s_bitum) ^ a3

                    End If

                Else
                    NfTemp = a0 * a1 * (1 / deformationZA) ^ a2 * (1 / Module_in_s_bitum) ^ a3
                End If


                If Double.IsNaN(NfTemp) Then
                    StrLoiEndommagement.DureedeVieFatigue_Reference(j, p) = -1.0#
                Else
                    StrLoiEndommagement.DureedeVieFatigue_Reference(j, p) = NfTemp
                End If

                ' With no prior scan, each point whose signed strain reaches the running maximum
                ' updates both that maximum and Nf. Nf therefore ends at the point with the
                ' largest signed strain (the last of any ties), provided it reaches the value held
                ' on entry.
                If (deformationZA >= FinalResp_Reference.criticalStrain(1)) Then
                    FinalResp_Reference.criticalStrain(1) = deformationZA
                    FinalResp_Reference.Nf = StrLoiEndommagement.DureedeVieFatigue_Reference(j, p)
                End If
            Next
        End If


        If (NumeroVie = 5) Then

            NLayer = StrChaussee.NCouche

            Dim k1 As Double = StrLoiEndommagement.ParametrePermDefAC(1)
            Dim k2 As Double = StrLoiEndommagement.ParametrePermDefAC(2) 'Beta1
            Dim k3 As Double = StrLoiEndommagement.ParametrePermDefAC(3) 'Beta2
            Dim k4 As Double = StrLoiEndommagement.ParametrePermDefAC(4)
            Dim k5 As Double = StrLoiEndommagement.ParametrePermDefAC(5)
            Dim k6 As Double = StrLoiEndommagement.ParametrePermDefAC(6)

            Dim p200, p34 As Double
            Dim E000001(StrChaussee.NCouche) As Double
            Dim Delta(StrChaussee.NCouche) As Double
            Dim Thickness As Double = 0.0#
            Dim OldThickness, TotalThickness As Double
            Dim kk As Integer
            ' kk = 3 makes the last factor 3^(k3 · k6); for example, k3 · k6 = 0.5 gives 1.732,
            ' whereas kk = 1 in CalculDureeDeVie gives 1.
            kk = 3

            Dim z As Double
            For i = 1 To NLayer
                Thickness = Thickness + StrChaussee.EpaisseurCouche(i) * 0.0393701
                If (StrChaussee.MateriauCouche(i) = "Enrobé bitumineux") Or (StrChaussee.MateriauCouche(i) = "Asphalt mixture") Then
                    OldThickness = StrChaussee.EpaisseurCouche(i) * 0.0393701
                    TotalThickness = StrTemperature.Temperature(1) * 1.8 + 32.0# 'Temperature in Degrees fahrenheit
                    p200 = -0.1039 * OldThickness ^ 2 + 2.4868 * OldThickness - 17.342
                    p34 = 0.0172 * OldThickness ^ 2 - 1.7331 * OldThickness + 27.428
                    E000001(i) = (p200 + p34 * Thickness) * 0.328196 ^ Thickness
                    Delta(i) = E000001(i) * k4 * (10 ^ k1) * (TotalThickness) ^ (k2 * k5) * (kk) ^ (k3 * k6)
                    For p = 1 To NEvalPoints
                        z = FinalResp_Reference.StrainZ(i_AC, p)
                        StrLoiEndommagement.DureedeVieACDeform_Reference(i, p) = z * Delta(i)
                        If ((z * Delta(i)) > FinalResp_Reference.criticalStrain(3)) Then
                            FinalResp_Reference.criticalStrain(3) = (z * Delta(i))
                        End If
                    Next

                End If


            Next


        End If


        If (NumeroVie = 2) Then
            'calcul de la durée de vie des sols pour provoquer l'orniérage

            Dim ni, mi, vi As Double
            Dim N As Integer
            Dim EdeForme, DeformationZS As Double
            Dim DureeVie As Double
            ni = StrLoiEndommagement.ParametreOrniere(1)
            mi = StrLoiEndommagement.ParametreOrniere(2)
            vi = StrLoiEndommagement.ParametreOrniere(3)
            N = StrChaussee.NCouche
            For p = 1 To N
                If (StrChaussee.MateriauCouche(p) = "Sol") Or (StrChaussee.MateriauCouche(p) = "Soil") Then
                    EdeForme = StrChaussee.ModuleE(p, j, k)
                    p = N
                End If
            Next
            For p = 1 To NEvalPoints
                DeformationZS = FinalResp_Reference.StrainZ(i_Suelo, p)
                DureeVie = ni * mi * Math.Abs(DeformationZS) ^ vi
                StrLoiEndommagement.DureedeVieOrniere_Reference(j, p) = DureeVie
                ' Here criticalStrain(2) tracks the most compressive strain point by point, so Nr
                ' ends at the most negative strain (the last of any ties), unless the value held
                ' on entry is already larger.
                If (DeformationZS <= -FinalResp_Reference.criticalStrain(2)) Then
                    FinalResp_Reference.criticalStrain(2) = -DeformationZS
                    FinalResp_Reference.Nr = DureeVie
                End If
            Next
        End If

        If (NumeroVie = 3) Then

            Dim ContEntrainte As Double
            Dim N As Integer
            N = StrChaussee.NCouche
            For p = 1 To N
                If (StrChaussee.MateriauCouche(p) = "Couche isolante") Or (StrChaussee.MateriauCouche(p) = "Insulating Layer") Then
                    StrLoiEndommagement.ResistanceIsolant(j) = StrChaussee.Parametre(p, 2)
                    p = N
                End If
            Next
            For p = 1 To NEvalPoints
                ContEntrainte = AllResp(1, p).StressZ * 1000
                StrLoiEndommagement.ContrainteIsolant(j, p) = ContEntrainte
            Next
        End If

    End Sub

    ''' <summary>
    ''' Stress-path permanent deformation: NumeroVie 4 handles granular layer k below the asphalt,
    ''' and NumeroVie 6 handles soil row k. For each point it scales the principal stresses by 1000,
    ''' removes a reference deviator taken at the first critical point, and applies the strain
    ''' relation. It then fills the stress-path arrays at each PEval_Critico point and stores the
    ''' column sum at each PEval_Transv point. Both branches depend on the ascending point lists
    ''' built by EnregistrementCharge.
    ''' </summary>
    Public Sub CalculDureeDeVie_PerezEtAl(ByVal NumeroVie As Integer, ByVal j As Integer, ByVal k As Integer)
        '*********************************************************************************
        ' CE SOUS PROGRAMME PERMET DE CALCULER LA DUREE DE VIE DES COUCHES GRANULAIRES
        ' CRITERE DE FATIGUE SELON PEREZ-GARCIA ET MARTIN-MELLIZO
        '*********************************************************************************

        If (NumeroVie = 4) Then
            Dim Lambda, k1, k2, k3, k5 As Double
            ' The coefficients come from row i_AC + k - 1 of ParametrePermDefGranular, while the
            ' stresses and static loads below are read at row i_AC + k. Both rows shift together
            ' with k.
            k1 = StrLoiEndommagement.ParametrePermDefGranular(General.i_AC + k - 1, 1)         'Parametre k1 (coefficient sans dimension)
            k2 = StrLoiEndommagement.ParametrePermDefGranular(General.i_AC + k - 1, 2)      'Parametre k2 (coefficient sans dimension)
            k3 = StrLoiEndommagement.ParametrePermDefGranular(General.i_AC + k - 1, 3)       'Parametre k3 (coefficient sans dimension)
            Lambda = StrLoiEndommagement.ParametrePermDefGranular(General.i_AC + k - 1, 4)
            k5 = StrLoiEndommagement.ParametrePermDefGranular(General.i_AC + k - 1, 5)       'Parametre k5 GPa

            ' The local arrays match the bounds of FinalResp.StressPrin1, but only row k is
            ' filled.
            Dim Nl = FinalResp.StressPrin1.GetLength(0) - 1
            Dim Nc = FinalResp.StressPrin1.GetLength(1) - 1
            Dim DeviatorStress(Nl, Nc) As Double
            Dim OctahedStress(Nl, Nc) As Double
            Dim AxialStress(Nl, Nc) As Double
            Dim LateralStress(Nl, Nc) As Double
            Dim ConfinStress(Nl, Nc) As Double
            Dim PermDefCouche(Nl, Nc) As Double
            Dim PorcDenSec = 2.0#
            Dim MasaPorCiclo = 1.0#
            Dim ciclos As Integer = 500
            Dim Frequence As Double = StructureModule3.FrequenceSollicitation
            ' TSolCycle = 500 / (Frequence / 0.46) × 10^-6 × 3600. Frequence = 10 gives 23.0 ×
            ' 0.0036 ≈ 0.083.
            Dim TSolCycle As Double = ciclos / (Frequence / 0.46) * 0.000001 * 3600.0#
            ' c5 = k5 · (0.0157 - 0.0045 · Lambda / 1000). k5 = 1 and Lambda = 1000 give 0.0112.
            Dim c5 As Double = ((-0.0045 * k5) * (Lambda / 1000) + 0.0157 * k5)

            ' ReDim Preserve keeps earlier layers' values and makes slot k available for any k up
            ' to NCouche.
            ReDim Preserve FinalResp.q_minimo(StrChaussee.NCouche)
            ' q_minimo(k) starts at 9999 and is replaced by the deviator at PEval_Critico(0), the
            ' first critical point. If that point falls outside 1 to NEvalPoints, the 9999 stays
            ' and is subtracted from every deviator.
            FinalResp.q_minimo(k) = 9999 'Initialisation de la multiplication de chaque elemants de la distribution
            For p = 1 To NEvalPoints
                ' The first principal stress is taken whole; the other two have half the static
                ' load removed. All three are made positive and multiplied by 1000, and the
                ' deviator is the first minus the third.
                ConfinStress(k, p) = Math.Abs(1000 * FinalResp.StressPrin1(i_AC + k, p))
                LateralStress(k, p) = Math.Abs(1000 * (FinalResp.StressPrin2(i_AC + k, p) - 0.5 * (StrChaussee.ContrainteStatiqueSol(i_AC + k))))
                AxialStress(k, p) = Math.Abs(1000 * (FinalResp.StressPrin3(i_AC + k, p) - 0.5 * (StrChaussee.ContrainteStatiqueSol(i_AC + k))))
                DeviatorStress(k, p) = ConfinStress(k, p) - AxialStress(k, p)
                OctahedStress(k, p) = (ConfinStress(k, p) + LateralStress(k, p) + AxialStress(k, p)) / 3
                If (p = FinalResp.PEval_Critico(0)) Then
                    FinalResp.q_minimo(k) = DeviatorStress(k, p)
                End If
            Next
            Dim ContCiclos As Double = 0.0#

            Dim ContPointEvalCritigos As Integer = 0
            Dim ContPTransversal As Integer = 0
            For p = 1 To NEvalPoints
                DeviatorStress(k, p) = DeviatorStress(k, p) - FinalResp.q_minimo(k)
                ' With MasaPorCiclo = 1, Math.Cos(PI) is -1, so the value is 2 + PI × (q - 2) / 2;
                ' a shifted deviator of 10 gives 2 + 4PI ≈ 14.57. The result replaces
                ' LateralStress, after the mean stress above has already used the earlier value.
                LateralStress(k, p) = PorcDenSec - ((PI * ((DeviatorStress(k, p) * MasaPorCiclo) - PorcDenSec)) / (2.0# * Math.Cos(PI * MasaPorCiclo)))
                ' Strain = AxialStress × k1 × 0.001 × c5 × |(LateralStress - k2) /
                ' |AxialStress||^k3, where AxialStress comes from the third principal stress. An
                ' AxialStress of 0 divides by zero.
                PermDefCouche(k, p) = AxialStress(k, p) * (k1 * 0.001) * c5 * (Math.Abs((LateralStress(k, p) - k2) / Math.Abs(AxialStress(k, p))) ^ k3)
                ' Each of the two checks divides by 10 once: 50000 becomes 5000 and then 500,
                ' while 200000 ends at 2000, still above 1000.
                If (PermDefCouche(k, p) > 1000.0#) Then
                    PermDefCouche(k, p) = PermDefCouche(k, p) * 0.1
                End If
                If (PermDefCouche(k, p) > 1000.0#) Then
                    PermDefCouche(k, p) = PermDefCouche(k, p) * 0.1
                End If
                ' The value is scaled by TSolCycle, stored per point in DureedeVieGranular at row
                ' i_AC + k - 1, and added to the column sum.
                PermDefCouche(k, p) = PermDefCouche(k, p) * TSolCycle
                StrLoiEndommagement.DureedeVieGranular(General.i_AC + k - 1, p) = PermDefCouche(k, p)
                ContCiclos = ContCiclos + PermDefCouche(k, p)

                ' PEval_Critico is ascending, as are the p values, so each critical point is met
                ' once and in order, and ContPointEvalCritigos indexes the stress-path arrays 0,
                ' 1, 2, and so on. The stored s3 is the absolute third principal stress × 1000,
                ' without the static part.
                If (p = FinalResp.PEval_Critico(ContPointEvalCritigos)) Then


                    FinalResp.StressPath_q(k, ContPointEvalCritigos) = DeviatorStress(k, p)
                    FinalResp.StressPath_p(k, ContPointEvalCritigos) = OctahedStress(k, p)
                    FinalResp.StressPath_s3(k, ContPointEvalCritigos) = Math.Abs(1000 * FinalResp.StressPrin3(i_AC + k, p))
                    FinalResp.StressPath_ep(k, ContPointEvalCritigos) = PermDefCouche(k, p)

                    ContPointEvalCritigos = ContPointEvalCritigos + 1
                End If

                ' At each column end, the column's summed strain is stored and the sum restarts.
                ' With 27 Y values, Transversal_ep(k, 0) holds the sum over points 1 to 27.
                If p = FinalResp.PEval_Transv(ContPTransversal) Then
                    FinalResp.Transversal_ep(k, ContPTransversal) = ContCiclos
                    ContCiclos = 0.0#
                    ContPTransversal = ContPTransversal + 1
                End If

            Next

        End If

        ' Soil branch: coefficients come from ParametreOrniere 1 to 5, stresses from row k of
        ' FinalResp with the static load of layer k - 1, a single q_minimo_Soil is used, and the
        ' stress-path arrays are one-dimensional. Each point's strain is stored in
        ' DureedeVieOrniere(1, p), in row 1 whatever j is. The rest mirrors the granular branch.
        If (NumeroVie = 6) Then

            Dim Lambda, k1, k2, k3, k5 As Double
            k1 = StrLoiEndommagement.ParametreOrniere(1)       'Parametre k1 (coefficient sans dimension)
            k2 = StrLoiEndommagement.ParametreOrniere(2)       'Parametre k2 (coefficient sans dimension)
            k3 = StrLoiEndommagement.ParametreOrniere(3)       'Parametre k3 (coefficient sans dimension)
            Lambda = StrLoiEndommagement.ParametreOrniere(4)    'Parametre Lambda (coefficient sans dimension)
            k5 = StrLoiEndommagement.ParametreOrniere(5)       'Parametre k5 GPa

            Dim Nl = FinalResp.StressPrin1.GetLength(0) - 1
            Dim Nc = FinalResp.StressPrin1.GetLength(1) - 1
            Dim DeviatorStress_Soil(Nl, Nc) As Double
            Dim OctahedStress_Soil(Nl, Nc) As Double
            Dim AxialStress_Soil(Nl, Nc) As Double
            Dim LateralStress_Soil(Nl, Nc) As Double
            Dim ConfinStress_Soil(Nl, Nc) As Double
            Dim PermDefCouche(Nl, Nc) As Double
            Dim PorcDenSec = 2.0#
            Dim MasaPorCiclo = 1.0#
            Dim ciclos As Integer = 500
            Dim Frequence As Double = StructureModule3.FrequenceSollicitation
            Dim TSolCycle As Double = ciclos / (Frequence / 0.46) * 0.000001 * 3600.0#
            Dim c5 As Double = ((-0.0045 * k5) * (Lambda / 1000) + 0.0157 * k5)

            FinalResp.q_minimo_Soil = 9999 'Initialisation de la multiplication de chaque elemants de la distribution
            For p = 1 To NEvalPoints
                ConfinStress_Soil(k, p) = Math.Abs(1000 * FinalResp.StressPrin1(k, p))
                LateralStress_Soil(k, p) = Math.Abs(1000 * (FinalResp.StressPrin2(k, p) - 0.5 * (StrChaussee.ContrainteStatiqueSol(k - 1))))
                AxialStress_Soil(k, p) = Math.Abs(1000 * (FinalResp.StressPrin3(k, p) - 0.5 * (StrChaussee.ContrainteStatiqueSol(k - 1))))
                DeviatorStress_Soil(k, p) = ConfinStress_Soil(k, p) - AxialStress_Soil(k, p)
                OctahedStress_Soil(k, p) = (ConfinStress_Soil(k, p) + LateralStress_Soil(k, p) + AxialStress_Soil(k, p)) / 3
                If (p = FinalResp.PEval_Critico(0)) Then
                    FinalResp.q_minimo_Soil = DeviatorStress_Soil(k, p)
                End If
            Next
            Dim ContCiclos As Double = 0.0#
            Dim ContPointEvalCritigos As Integer = 0
            Dim ContPTransversal As Integer = 0
            For p = 1 To NEvalPoints
                DeviatorStress_Soil(k, p) = DeviatorStress_Soil(k, p) - FinalResp.q_minimo_Soil
                LateralStress_Soil(k, p) = PorcDenSec - ((PI * ((DeviatorStress_Soil(k, p) * MasaPorCiclo) - PorcDenSec)) / (2.0# * Math.Cos(PI * MasaPorCiclo)))
                PermDefCouche(k, p) = AxialStress_Soil(k, p) * (k1 * 0.001) * c5 * (Math.Abs((LateralStress_Soil(k, p) - k2) / Math.Abs(AxialStress_Soil(k, p))) ^ k3)
                If (PermDefCouche(k, p) > 1000.0#) Then
                    PermDefCouche(k, p) = PermDefCouche(k, p) * 0.1
                End If
                If (PermDefCouche(k, p) > 1000.0#) Then
                    PermDefCouche(k, p) = PermDefCouche(k, p) * 0.1
                End If

                PermDefCouche(k, p) = PermDefCouche(k, p) * TSolCycle
                StrLoiEndommagement.DureedeVieOrniere(1, p) = PermDefCouche(k, p)
                ContCiclos = ContCiclos + PermDefCouche(k, p)

                If (p = FinalResp.PEval_Critico(ContPointEvalCritigos)) Then
                    ' methode StressPath
                    FinalResp.StressPath_q_Soil(ContPointEvalCritigos) = DeviatorStress_Soil(k, p)
                    FinalResp.StressPath_p_Soil(ContPointEvalCritigos) = OctahedStress_Soil(k, p)
                    FinalResp.StressPath_s3_Soil(ContPointEvalCritigos) = Math.Abs(1000 * FinalResp.StressPrin3(k, p))
                    FinalResp.StressPath_ep_Soil(ContPointEvalCritigos) = PermDefCouche(k, p)

                    ContPointEvalCritigos = ContPointEvalCritigos + 1
                End If

                If p = FinalResp.PEval_Transv(ContPTransversal) Then
                    FinalResp.Transversal_ep_Soil(ContPTransversal) = ContCiclos
                    ContCiclos = 0.0#
                    ContPTransversal = ContPTransversal + 1
                End If
            Next

        End If

    End Sub

    ''' <summary>
    ''' Reference counterpart of CalculDureeDeVie_PerezEtAl. Stresses and outputs use
    ''' FinalResp_Reference and the _Reference arrays, but the critical and column-end point lists
    ''' are still read from FinalResp, as built by EnregistrementCharge for the shared grid.
    ''' </summary>
    Public Sub CalculDureeDeVieGranular_Reference(ByVal NumeroVie As Integer, ByVal j As Integer, ByVal k As Integer)
        '*********************************************************************************
        ' CE SOUS PROGRAMME PERMET DE CALCULER LA DUREE DE VIE DES COUCHES GRANULAIRES
        ' CRITERE DE FATIGUE SELON PEREZ-GARCIA ET MARTIN-MELLIZO
        '*********************************************************************************

        If (NumeroVie = 4) Then
            Dim Lambda, k1, k2, k3, k5 As Double
            k1 = StrLoiEndommagement.ParametrePermDefGranular(General.i_AC + k - 1, 1)         'Parametre k1 (coefficient sans dimension)
            k2 = StrLoiEndommagement.ParametrePermDefGranular(General.i_AC + k - 1, 2)      'Parametre k2 (coefficient sans dimension)
            k3 = StrLoiEndommagement.ParametrePermDefGranular(General.i_AC + k - 1, 3)       'Parametre k3 (coefficient sans dimension)
            Lambda = StrLoiEndommagement.ParametrePermDefGranular(General.i_AC + k - 1, 4)
            k5 = StrLoiEndommagement.ParametrePermDefGranular(General.i_AC + k - 1, 5)       'Parametre k5 GPa

            Dim Nl = FinalResp_Reference.StressPrin1.GetLength(0) - 1
            Dim Nc = FinalResp_Reference.StressPrin1.GetLength(1) - 1
            Dim DeviatorStress(Nl, Nc) As Double
            Dim OctahedStress(Nl, Nc) As Double
            Dim AxialStress(Nl, Nc) As Double
            Dim LateralStress(Nl, Nc) As Double
            Dim ConfinStress(Nl, Nc) As Double
            Dim PermDefCouche(Nl, Nc) As Double
            Dim PorcDenSec = 2.0#
            Dim MasaPorCiclo = 1.0#
            Dim ciclos As Integer = 500
            Dim Frequence As Double = StructureModule3.FrequenceSollicitation
            Dim TSolCycle As Double = ciclos / (Frequence / 0.46) * 0.000001 * 3600.0#
            Dim c5 As Double = ((-0.0045 * k5) * (Lambda / 1000) + 0.0157 * k5)

            ReDim Preserve FinalResp_Reference.q_minimo(StrChaussee.NCouche)
            FinalResp_Reference.q_minimo(k) = 9999 'Initialisation de la multiplication de chaque elemants de la distribution
            For p = 1 To NEvalPoints
                ConfinStress(k, p) = Math.Abs(1000 * FinalResp_Reference.StressPrin1(i_AC + k, p))
                LateralStress(k, p) = Math.Abs(1000 * (FinalResp_Reference.StressPrin2(i_AC + k, p) - 0.5 * (StrChaussee.ContrainteStatiqueSol(i_AC + k))))
                AxialStress(k, p) = Math.Abs(1000 * (FinalResp_Reference.StressPrin3(i_AC + k, p) - 0.5 * (StrChaussee.ContrainteStatiqueSol(i_AC + k))))
                DeviatorStress(k, p) = ConfinStress(k, p) - AxialStress(k, p)
                OctahedStress(k, p) = (ConfinStress(k, p) + LateralStress(k, p) + AxialStress(k, p)) / 3
                ' The reference point is still PEval_Critico(0) from FinalResp.
                If (p = FinalResp.PEval_Critico(0)) Then
                    FinalResp_Reference.q_minimo(k) = DeviatorStress(k, p)
                End If
            Next
            Dim ContCiclos As Double = 0.0#

            Dim ContPointEvalCritigos As Integer = 0
            Dim ContPTransversal As Integer = 0
            For p = 1 To NEvalPoints
                DeviatorStress(k, p) = DeviatorStress(k, p) - FinalResp_Reference.q_minimo(k)
                LateralStress(k, p) = PorcDenSec - ((PI * ((DeviatorStress(k, p) * MasaPorCiclo) - PorcDenSec)) / (2.0# * Math.Cos(PI * MasaPorCiclo)))
                PermDefCouche(k, p) = AxialStress(k, p) * (k1 * 0.001) * c5 * (Math.Abs((LateralStress(k, p) - k2) / Math.Abs(AxialStress(k, p))) ^ k3)
                If (PermDefCouche(k, p) > 1000.0#) Then
                    PermDefCouche(k, p) = PermDefCouche(k, p) * 0.1
                End If
                If (PermDefCouche(k, p) > 1000.0#) Then
                    PermDefCouche(k, p) = PermDefCouche(k, p) * 0.1
                End If
                PermDefCouche(k, p) = PermDefCouche(k, p) * TSolCycle
                StrLoiEndommagement.DureedeVieGranular_Reference(General.i_AC + k - 1, p) = PermDefCouche(k, p)
                ContCiclos = ContCiclos + PermDefCouche(k, p)

                If (p = FinalResp.PEval_Critico(ContPointEvalCritigos)) Then


                    FinalResp_Reference.StressPath_q(k, ContPointEvalCritigos) = DeviatorStress(k, p)
                    FinalResp_Reference.StressPath_p(k, ContPointEvalCritigos) = OctahedStress(k, p)
                    FinalResp_Reference.StressPath_s3(k, ContPointEvalCritigos) = Math.Abs(1000 * FinalResp_Reference.StressPrin3(i_AC + k, p))
                    FinalResp_Reference.StressPath_ep(k, ContPointEvalCritigos) = PermDefCouche(k, p)

                    ContPointEvalCritigos = ContPointEvalCritigos + 1
                End If

                If p = FinalResp.PEval_Transv(ContPTransversal) Then
                    FinalResp_Reference.Transversal_ep(k, ContPTransversal) = ContCiclos
                    ContCiclos = 0.0#
                    ContPTransversal = ContPTransversal + 1
                End If

            Next

        End If

        ' Soil branch on FinalResp_Reference, writing DureedeVieOrniere_Reference(1, p) and the
        ' reference _Soil arrays. The computation matches the soil branch of
        ' CalculDureeDeVie_PerezEtAl.
        If (NumeroVie = 6) Then

            Dim Lambda, k1, k2, k3, k5 As Double
            k1 = StrLoiEndommagement.ParametreOrniere(1)       'Parametre k1 (coefficient sans dimension)
            k2 = StrLoiEndommagement.ParametreOrniere(2)       'Parametre k2 (coefficient sans dimension)
            k3 = StrLoiEndommagement.ParametreOrniere(3)       'Parametre k3 (coefficient sans dimension)
            Lambda = StrLoiEndommagement.ParametreOrniere(4)    'Parametre Lambda (coefficient sans dimension)
            k5 = StrLoiEndommagement.ParametreOrniere(5)       'Parametre k5 GPa

            Dim Nl = FinalResp_Reference.StressPrin1.GetLength(0) - 1
            Dim Nc = FinalResp_Reference.StressPrin1.GetLength(1) - 1
            Dim DeviatorStress_Soil(Nl, Nc) As Double
            Dim OctahedStress_Soil(Nl, Nc) As Double
            Dim AxialStress_Soil(Nl, Nc) As Double
            Dim LateralStress_Soil(Nl, Nc) As Double
            Dim ConfinStress_Soil(Nl, Nc) As Double
            Dim PermDefCouche(Nl, Nc) As Double
            Dim PorcDenSec = 2.0#
            Dim MasaPorCiclo = 1.0#
            Dim ciclos As Integer = 500
            Dim Frequence As Double = StructureModule3.FrequenceSollicitation
            Dim TSolCycle As Double = ciclos / (Frequence / 0.46) * 0.000001 * 3600.0#
            Dim c5 As Double = ((-0.0045 * k5) * (Lambda / 1000) + 0.0157 * k5)

            FinalResp_Reference.q_minimo_Soil = 9999 'Initialisation de la multiplication de chaque elemants de la distribution
            For p = 1 To NEvalPoints
                ConfinStress_Soil(k, p) = Math.Abs(1000 * FinalResp_Reference.StressPrin1(k, p))
                LateralStress_Soil(k, p) = Math.Abs(1000 * (FinalResp_Reference.StressPrin2(k, p) - 0.5 * (StrChaussee.ContrainteStatiqueSol(k - 1))))
                AxialStress_Soil(k, p) = Math.Abs(1000 * (FinalResp_Reference.StressPrin3(k, p) - 0.5 * (StrChaussee.ContrainteStatiqueSol(k - 1))))
                DeviatorStress_Soil(k, p) = ConfinStress_Soil(k, p) - AxialStress_Soil(k, p)
                OctahedStress_Soil(k, p) = (ConfinStress_Soil(k, p) + LateralStress_Soil(k, p) + AxialStress_Soil(k, p)) / 3
                If (p = FinalResp.PEval_Critico(0)) Then
                    FinalResp_Reference.q_minimo_Soil = DeviatorStress_Soil(k, p)
                End If
            Next
            Dim ContCiclos As Double = 0.0#
            Dim ContPointEvalCritigos As Integer = 0
            Dim ContPTransversal As Integer = 0
            For p = 1 To NEvalPoints
                DeviatorStress_Soil(k, p) = DeviatorStress_Soil(k, p) - FinalResp_Reference.q_minimo_Soil
                LateralStress_Soil(k, p) = PorcDenSec - ((PI * ((DeviatorStress_Soil(k, p) * MasaPorCiclo) - PorcDenSec)) / (2.0# * Math.Cos(PI * MasaPorCiclo)))
                PermDefCouche(k, p) = AxialStress_Soil(k, p) * (k1 * 0.001) * c5 * (Math.Abs((LateralStress_Soil(k, p) - k2) / Math.Abs(AxialStress_Soil(k, p))) ^ k3)
                If (PermDefCouche(k, p) > 1000.0#) Then
                    PermDefCouche(k, p) = PermDefCouche(k, p) * 0.1
                End If
                If (PermDefCouche(k, p) > 1000.0#) Then
                    PermDefCouche(k, p) = PermDefCouche(k, p) * 0.1
                End If

                PermDefCouche(k, p) = PermDefCouche(k, p) * TSolCycle
                StrLoiEndommagement.DureedeVieOrniere_Reference(1, p) = PermDefCouche(k, p)
                ContCiclos = ContCiclos + PermDefCouche(k, p)

                If (p = FinalResp.PEval_Critico(ContPointEvalCritigos)) Then
                    ' methode StressPath
                    FinalResp_Reference.StressPath_q_Soil(ContPointEvalCritigos) = DeviatorStress_Soil(k, p)
                    FinalResp_Reference.StressPath_p_Soil(ContPointEvalCritigos) = OctahedStress_Soil(k, p)
                    FinalResp_Reference.StressPath_s3_Soil(ContPointEvalCritigos) = Math.Abs(1000 * FinalResp_Reference.StressPrin3(k, p))
                    FinalResp_Reference.StressPath_ep_Soil(ContPointEvalCritigos) = PermDefCouche(k, p)

                    ContPointEvalCritigos = ContPointEvalCritigos + 1
                End If

                If p = FinalResp.PEval_Transv(ContPTransversal) Then
                    FinalResp_Reference.Transversal_ep_Soil(ContPTransversal) = ContCiclos
                    ContCiclos = 0.0#
                    ContPTransversal = ContPTransversal + 1
                End If
            Next

        End If

    End Sub


    ''' <summary>
    ''' Evaluates the stress-path strain over every row and column of FinalResp's principal
    ''' stresses, index 0 included, using the caller's coefficients. b1, c1 and b2 take the places
    ''' of k1, k2 and k3, and gd and Sw take those of Lambda and k5 in c5. Unlike the life routines,
    ''' it uses the stresses as stored: no × 1000 or × 0.001 scaling, no absolute values, no static
    ''' load, no caps and no TSolCycle.
    ''' </summary>
    Public Sub calculPerezModel(ByVal b1 As Double, ByVal c1 As Double, ByVal b2 As Double, ByVal gd As Double, ByVal Sw As Double)

        Dim Nl = FinalResp.StressPrin1.GetLength(0) - 1
        Dim Nc = FinalResp.StressPrin1.GetLength(1) - 1
        Dim DeviatorStress(Nl, Nc) As Double
        Dim AxialStress(Nl, Nc) As Double
        Dim OctahedStress(Nl, Nc) As Double
        Dim LateralStress(Nl, Nc) As Double
        Dim PermDefCouche(Nl, Nc) As Double

        Dim PorcDenSec = 2.0#
        Dim MasaPorCiclo = 1.0#

        ' Sw = 1 and gd = 1000 give c5 = 0.0112, as in the life routines.
        Dim c5 As Double = ((-0.0045 * Sw) * (gd / 1000) + 0.0157 * Sw)
        For i = 0 To Nl
            For p = 0 To Nc
                ' The deviator is the first minus the third stress, and the mean stress is (first
                ' + 2 × third) / 3. Stresses of 0.3 and 0.1 give 0.2 and 0.167.
                DeviatorStress(i, p) = FinalResp.StressPrin1(i, p) - FinalResp.StressPrin3(i, p)
                OctahedStress(i, p) = (FinalResp.StressPrin1(i, p) + 2 * FinalResp.StressPrin3(i, p)) / 3
                LateralStress(i, p) = FinalResp.StressPrin3(i, p)
                ' This is the same transform as in the life routines, 2 + PI × (q - 2) / 2, but
                ' here it is stored under AxialStress, while the third stress is stored as
                ' LateralStress.
                AxialStress(i, p) = PorcDenSec - ((PI * ((DeviatorStress(i, p) * MasaPorCiclo) - PorcDenSec)) / (2.0# * Math.Cos(PI * MasaPorCiclo)))
                ' Strain = third × b1 × c5 × ((term - c1) / third)^b2. A third stress of 0 divides
                ' by zero, and a negative base with a fractional b2 gives NaN.
                PermDefCouche(i, p) = LateralStress(i, p) * b1 * c5 * ((AxialStress(i, p) - c1) / LateralStress(i, p)) ^ b2
            Next
        Next
    End Sub

End Module
