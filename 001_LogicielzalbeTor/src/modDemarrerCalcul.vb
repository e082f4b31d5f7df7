' Prepares inputs for a layered elastic response calculation, runs it through
' CalculLineaireClassLib's DemarrerCalcul, and turns the results into pavement life and frost
' checks shown on the result forms. Load geometry is read from FCharge or Accueil into CallAC, and
' layer data from StructureChaussee or Accueil into LEAStructure. The library fills AllResp, which
' CalculDureeDeVie converts into per-season lives that CalculerdureedeVieFinale aggregates.
' Seasonal moduli live in StructureChaussee.ModuleE(layer, season, iteration):
' InitialiserModuleDesCouches writes iteration 0, and CalculerModuleDesCouchesIteration writes
' iteration k from the stresses of iteration k−1, after CalculChargeStatique has filled the static
' stresses. Option Compare Text makes every string equality in this module, including material and
' season names, case-insensitive.
Option Compare Text

Imports CalculLineaireClassLib
Imports CalculLineaireClassLib.clsCalculLineaire

Module modDemarrerCalcul
    Public Const ExternalFileFormat As String = "Format1"
    Public LEAFOutputText As String
    ''' <summary>
    ''' Depth of the top of each layer, with index 0 at the surface; rebuilt by RunLEAFResponses2
    ''' and EnregistrementStructure and used only to locate the layer that contains the evaluation
    ''' depth.
    ''' </summary>
    Public ZInterface() As Double
    ''' <summary>
    ''' Starts at 10 to match the ten layer text boxes read by RunLEAFResponses2, but
    ''' EnregistrementStructure overwrites it with the current layer count, and the four staging
    ''' arrays below are sized from whatever value it holds at the time.
    ''' </summary>
    Public NLayersMax As Integer = 10
    Public YoungsDefault() As Double
    ''' <summary>
    ''' Floor applied to the thickness of intermediate layers during validation; no value is
    ''' assigned to it in this module.
    ''' </summary>
    Public MinimumLayerThickness As Double
    Public LayerChangeableDefault() As Integer
    Public PoissonsDefault() As Double
    Public InterfaceParmDefault() As Double
    Public HLayerDefault() As Double

    ''' <summary>
    ''' Staging arrays of raw per-layer values, 1-based with index 0 unused; the validation loops
    ''' read them back as text and write the cleaned values into LEAStructure.
    ''' </summary>
    Public TextBoxEpaisseur() As Double
    Public TextBoxModule() As Double
    Public TextBoxPoisson() As Double
    Public TextBoxInterface() As Double

#Region "Calcul structure et charge"
    ''' <summary>
    ''' Subroutine building multiple call to a given load, time of loading, and number of tires per axle (as of January 2019)
    ''' Multiple call
    ''' Symetrical: y coordinates calculated at the center of the truck in both direction, and x coordinates symetrical to the line at the center of the truck between 2 tires
    ''' Evaluation points defined according to tires point: aligned in x with first tire point, and y coordinate same as with half the tires to the left
    ''' 
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub EnregistrementCharge()

        ' Only one load call is built, so CallAC is dimensioned to upper bound 1 and entry 0 is
        ' never filled; every per-tire and per-point array below also starts at index 1.
        Dim CallIndex As Integer = 1 'dans notre cas, ne traite qu'un seul appel de charge
        Dim NombreTotalRouePrecedent As Integer
        Dim NombrePneuSingleDual As Integer
        Dim NombreAxleFraction As Integer
        Dim DistanceBetweenTires1 As Double
        Dim DistanceBetweenAxel As Double
        Dim IndexSameLoad As Integer
        ' Fixed at 1, so the tire loop runs once and the y offset added at the end of each pass is
        ' never used by a stored tire.
        Dim NombreRepetitionMemeCategorie As Integer = 1

        ' Val returns 0 for text it cannot read instead of throwing, so a blank or bad field
        ' silently places tires at zero spacing; the factor 10 scales the entered distances and
        ' radius. radioTires is shared and later passed to ComputeResponseDamien.
        DistanceBetweenTires1 = Val(FCharge.TextDistTires1.Text) * 10
        DistanceBetweenAxel = Val(FCharge.TextDistAxle.Text) * 10
        radioTires = Val(FCharge.radioPneu.Text) * 10

        ' When neither box is checked the count stays 0, which makes NombreTotalRouePrecedent 0
        ' and leaves the tire arrays with only the unused index 0.
        If FCharge.CheckPneuSimple.Checked = True Then
            NombrePneuSingleDual = 1
        ElseIf FCharge.CheckPneuDouble.Checked = True Then
            NombrePneuSingleDual = 2
        End If

        If FCharge.CheckDemiEssieu.Checked = True Then
            NombreAxleFraction = 1
        ElseIf FCharge.CheckEssieuComplet.Checked = True Then
            NombreAxleFraction = 2
        End If
        ' Tires per side times axle fraction times repetitions; for example dual tires on a full
        ' axle give 2 × 2 × 1 = 4, and single tires on a half axle give 1 × 1 × 1 = 1.
        NombreTotalRouePrecedent = NombrePneuSingleDual * NombreAxleFraction * NombreRepetitionMemeCategorie

        'Dimensionnement des structures relatives aux charges
        ReDim CallAC(CallIndex)
        CallAC(CallIndex).NTires = NombreTotalRouePrecedent

        ' A half axle carries half the entered axle load: an entry of 80 gives 40000 here and
        ' 80000 for a full axle. The text is converted implicitly, which throws on non-numeric
        ' input, unlike the Val calls above.
        If FCharge.CheckDemiEssieu.Checked = True Then
            CallAC(CallIndex).GearLoad = FCharge.LoadAxle.Text * 1000 / 2
        Else
            CallAC(CallIndex).GearLoad = FCharge.LoadAxle.Text * 1000
        End If

        ' The element arrays are new after the ReDim of CallAC, so Preserve keeps nothing here;
        ' each array is sized to the tire count so that indices 1 to NombreTotalRouePrecedent are
        ' valid.
        ReDim Preserve CallAC(CallIndex).TirePress(NombreTotalRouePrecedent), CallAC(CallIndex).TireX(NombreTotalRouePrecedent), CallAC(CallIndex).TireY(NombreTotalRouePrecedent)
        ' All tires share this y value because the loop runs once; x alone separates them.
        Dim TireYBases As Double = 0
        Dim PneuCount As Integer = 0
        'calcul des charges pour chaque pneu (mêmes coordonnées pour les charges appartenant au même essieu)
        For i1 = 1 To NombreRepetitionMemeCategorie
            If FCharge.CheckDemiEssieu.Checked = True Then ' seulement un demi-essieu par axle
                If FCharge.CheckPneuSimple.Checked = True Then '--4 roues simples (seulement 1 pneu par essieu)
                    PneuCount = PneuCount + 1
                    ' Every tire gets the same pressure, the entered value divided by 1000.
                    CallAC(CallIndex).TirePress(PneuCount) = FCharge.TextBoxPression.Text / 1000
                    CallAC(CallIndex).TireY(PneuCount) = TireYBases
                    CallAC(CallIndex).TireX(PneuCount) = 0
                ElseIf FCharge.CheckPneuDouble.Checked = True Then '--8 roues (2 pneu par essieu)
                    PneuCount = PneuCount + 1
                    CallAC(CallIndex).TirePress(PneuCount) = FCharge.TextBoxPression.Text / 1000
                    CallAC(CallIndex).TireY(PneuCount) = TireYBases
                    CallAC(CallIndex).TireX(PneuCount) = 0
                    PneuCount = PneuCount + 1
                    CallAC(CallIndex).TirePress(PneuCount) = FCharge.TextBoxPression.Text / 1000
                    CallAC(CallIndex).TireY(PneuCount) = TireYBases
                    ' The second dual tire sits one dual spacing along x from the first, for
                    ' example an entry of 34 gives x = 340.
                    CallAC(CallIndex).TireX(PneuCount) = DistanceBetweenTires1
                End If
            Else ' deux demi-essieux (nous considérons le cas d'un essieu tandem)
                If FCharge.CheckPneuSimple.Checked = True Then ' --4 roues simples (2 pneu par essieu)
                    PneuCount = PneuCount + 1
                    CallAC(CallIndex).TirePress(PneuCount) = FCharge.TextBoxPression.Text / 1000
                    CallAC(CallIndex).TireY(PneuCount) = TireYBases
                    CallAC(CallIndex).TireX(PneuCount) = 0
                    PneuCount = PneuCount + 1
                    CallAC(CallIndex).TirePress(PneuCount) = FCharge.TextBoxPression.Text / 1000
                    CallAC(CallIndex).TireY(PneuCount) = TireYBases
                    ' Single tires on a full axle: the second tire is placed at the axle distance
                    ' minus one tire diameter, for example 180 and 15 entered give 1800 − 2 × 150
                    ' = 1500.
                    CallAC(CallIndex).TireX(PneuCount) = DistanceBetweenAxel - 2 * radioTires
                ElseIf FCharge.CheckPneuDouble.Checked = True Then ' --8 roues duales (4 pneu par essieu)
                    ' Dual tires on a full axle, with spacing 1800, radius 150 and dual spacing
                    ' 340, give X = 0, 340, 1160 and 1500.
                    PneuCount = PneuCount + 1
                    CallAC(CallIndex).TirePress(PneuCount) = FCharge.TextBoxPression.Text / 1000
                    CallAC(CallIndex).TireY(PneuCount) = TireYBases
                    CallAC(CallIndex).TireX(PneuCount) = 0
                    PneuCount = PneuCount + 1
                    CallAC(CallIndex).TirePress(PneuCount) = FCharge.TextBoxPression.Text / 1000
                    CallAC(CallIndex).TireY(PneuCount) = TireYBases
                    CallAC(CallIndex).TireX(PneuCount) = DistanceBetweenTires1
                    PneuCount = PneuCount + 1
                    CallAC(CallIndex).TirePress(PneuCount) = FCharge.TextBoxPression.Text / 1000
                    CallAC(CallIndex).TireY(PneuCount) = TireYBases
                    CallAC(CallIndex).TireX(PneuCount) = DistanceBetweenAxel - 2 * radioTires - DistanceBetweenTires1
                    PneuCount = PneuCount + 1
                    CallAC(CallIndex).TirePress(PneuCount) = FCharge.TextBoxPression.Text / 1000
                    CallAC(CallIndex).TireY(PneuCount) = TireYBases
                    CallAC(CallIndex).TireX(PneuCount) = DistanceBetweenAxel - 2 * radioTires
                End If
            End If
            'set y coordinates of each multiple back set of axle away from each other
            TireYBases = TireYBases + Val(FCharge.TextDistEssieux.Text)
        Next

        'Dimension et stockage des données relatives au pt d'évaluation
        NEvalPoints = 10
        CallAC(CallIndex).NEvalPoints = NEvalPoints
        ReDim Preserve CallAC(CallIndex).EvalX(NEvalPoints), CallAC(CallIndex).EvalY(NEvalPoints)

        ' Single tires: all points lie on y = 0, stepping outward from the tire centre in
        ' multiples of the radius; a radius of 150 gives x = 0, 75, 150, 225, 300, 450, 525, 600,
        ' 750 and 900. If neither tire box is checked no point is written and all stay at 0.
        If FCharge.CheckPneuSimple.Checked = True Then '--4 roues simples (1 pneu par essieu)
            CallAC(CallIndex).EvalY(1) = 0
            CallAC(CallIndex).EvalX(1) = 0
            CallAC(CallIndex).EvalY(2) = 0
            CallAC(CallIndex).EvalX(2) = radioTires / 2
            CallAC(CallIndex).EvalY(3) = 0
            CallAC(CallIndex).EvalX(3) = radioTires
            CallAC(CallIndex).EvalY(4) = 0
            CallAC(CallIndex).EvalX(4) = radioTires * 1.5
            CallAC(CallIndex).EvalY(5) = 0
            CallAC(CallIndex).EvalX(5) = radioTires * 2
            CallAC(CallIndex).EvalY(6) = 0
            CallAC(CallIndex).EvalX(6) = radioTires * 3
            CallAC(CallIndex).EvalY(7) = 0
            CallAC(CallIndex).EvalX(7) = radioTires * 3.5
            CallAC(CallIndex).EvalY(8) = 0
            CallAC(CallIndex).EvalX(8) = radioTires * 4
            CallAC(CallIndex).EvalY(9) = 0
            CallAC(CallIndex).EvalX(9) = radioTires * 5
            CallAC(CallIndex).EvalY(10) = 0
            CallAC(CallIndex).EvalX(10) = radioTires * 6

        ElseIf FCharge.CheckPneuDouble.Checked = True Then '--8 Roues (2 pneu par essieu)
            CallAC(CallIndex).EvalY(1) = 0
            CallAC(CallIndex).EvalX(1) = 0
            CallAC(CallIndex).EvalY(2) = 0
            CallAC(CallIndex).EvalX(2) = radioTires / 2
            CallAC(CallIndex).EvalY(3) = 0
            CallAC(CallIndex).EvalX(3) = radioTires
            CallAC(CallIndex).EvalY(4) = 0
            CallAC(CallIndex).EvalX(4) = DistanceBetweenTires1 / 2
            CallAC(CallIndex).EvalY(5) = 0
            CallAC(CallIndex).EvalX(5) = DistanceBetweenTires1 - radioTires
            CallAC(CallIndex).EvalY(6) = 0
            CallAC(CallIndex).EvalX(6) = DistanceBetweenTires1
            CallAC(CallIndex).EvalY(7) = 0
            CallAC(CallIndex).EvalX(7) = DistanceBetweenTires1 + radioTires
            CallAC(CallIndex).EvalY(8) = 0
            CallAC(CallIndex).EvalX(8) = DistanceBetweenTires1 + radioTires * 1.5
            CallAC(CallIndex).EvalY(9) = 0
            CallAC(CallIndex).EvalX(9) = DistanceBetweenTires1 + radioTires * 2.5
            CallAC(CallIndex).EvalY(10) = 0
            CallAC(CallIndex).EvalX(10) = DistanceBetweenTires1 + radioTires * 4.5
        End If

    End Sub

    ''' <summary>
    ''' Runs the library on whatever CallAC and LEAStructure currently hold, so EnregistrementCharge
    ''' and a structure setup must come first; unlike the other runners it also passes the tire
    ''' radius, and results land in AllResp.
    ''' </summary>
    Public Sub RunLEAFResponses()

        Dim CallIndex As Integer = 1
        Dim WeighingStation(,) As Double

        'call résolution de la marche à suivre pour
        DemarrerCalcul.ComputeResponseDamien(LEAFoptions.AllResponse, CallIndex, CallAC, LEAStructure, _
                                                WeighingStation, AllResp, radioTires)

        ' The library reports problems only through the LEAFError text; InStr returns the 1-based
        ' position of the marker or 0, so any match counts as True.
        If InStr(DemarrerCalcul.LEAFError, "Fatal Error") Then
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Runs the response for the structure set by EnregistrementStructure for season j and
    ''' iteration k, then computes the life selected by NumeroVie (1 fatigue, 2 rutting, 3
    ''' insulating layer stress) before checking the error text.
    ''' </summary>
    Public Sub RunLEAFResponsesDureeDeVie(ByVal NumeroVie As Integer, ByVal j As Integer, ByVal k As Integer)

        Dim CallIndex As Integer = 1
        Dim WeighingStation(,) As Double

        'call résolution de la marche à suivre pour
        DemarrerCalcul.ComputeResponse(LEAFoptions.AllResponse, CallIndex, CallAC, LEAStructure, _
                                                 WeighingStation, AllResp)

        'calcul duree de vie
        '################################################################################################################################################
        CalculDureeDeVie(NumeroVie, j, k)
        '################################################################################################################################################

        If InStr(DemarrerCalcul.LEAFError, "Fatal Error") Then
            Exit Sub
        Else
            ' Output is written only when the error text lacks the fatal marker; the values stored
            ' by CalculDureeDeVie remain in place either way.
            WriteLEAFDataDureeVie(NumeroVie, j)
        End If
    End Sub

    ''' <summary>
    ''' Single-tire, single-point calculation driven entirely by the Accueil form, ending with the
    ''' result sheet shown.
    ''' </summary>
    Public Sub RunLEAFResponses2()
        Dim Index As Integer
        Dim InputText As String = String.Empty
        Dim VInput As String = String.Empty

        ' The reads below fill indices 1 to 10, so NLayersMax must be at least 10 when this runs.
        ReDim TextBoxEpaisseur(NLayersMax)
        ReDim TextBoxModule(NLayersMax)
        ReDim TextBoxPoisson(NLayersMax)
        ReDim TextBoxInterface(NLayersMax)

        Dim CallIndex As Integer = 1
        Dim CoucheTotale As Integer
        Dim WeighingStation(,) As Double
        ' One tire and one evaluation point, so the load and point arrays are sized to 1.
        Dim NombreRoue As Integer = 1
        Dim NombrePointCalcul As Integer = 1

        'lecture de la charge
        ReDim CallAC(CallIndex)
        CallAC(CallIndex).NTires = 1
        ' The load is scaled by 1000 and multiplied by the single-wheel count of 1.
        CallAC(CallIndex).GearLoad = Accueil.TextBoxCharge.Text * 1000 * NombreRoue
        ReDim Preserve CallAC(CallIndex).TirePress(NombreRoue), CallAC(CallIndex).TireX(NombreRoue), CallAC(CallIndex).TireY(NombreRoue)

        'lecture de la structure
        TextBoxEpaisseur(1) = Accueil.TextBoxEpaisseur1.Text
        TextBoxEpaisseur(2) = Accueil.TextBoxEpaisseur2.Text
        TextBoxEpaisseur(3) = Accueil.TextBoxEpaisseur3.Text
        TextBoxEpaisseur(4) = Accueil.TextBoxEpaisseur4.Text
        TextBoxEpaisseur(5) = Accueil.TextBoxEpaisseur5.Text
        TextBoxEpaisseur(6) = Accueil.TextBoxEpaisseur6.Text
        TextBoxEpaisseur(7) = Accueil.TextBoxEpaisseur7.Text
        TextBoxEpaisseur(8) = Accueil.TextBoxEpaisseur8.Text
        TextBoxEpaisseur(9) = Accueil.TextBoxEpaisseur9.Text
        TextBoxEpaisseur(10) = Accueil.TextBoxEpaisseur10.Text

        ' Assigning text to these Double arrays converts it implicitly, so a non-numeric box
        ' raises InvalidCastException here rather than reaching the default values in the
        ' validation loop.
        TextBoxModule(1) = Accueil.TextBoxModule1.Text
        TextBoxModule(2) = Accueil.TextBoxModule2.Text
        TextBoxModule(3) = Accueil.TextBoxModule3.Text
        TextBoxModule(4) = Accueil.TextBoxModule4.Text
        TextBoxModule(5) = Accueil.TextBoxModule5.Text
        TextBoxModule(6) = Accueil.TextBoxModule6.Text
        TextBoxModule(7) = Accueil.TextBoxModule7.Text
        TextBoxModule(8) = Accueil.TextBoxModule8.Text
        TextBoxModule(9) = Accueil.TextBoxModule9.Text
        TextBoxModule(10) = Accueil.TextBoxModule10.Text

        TextBoxPoisson(1) = Accueil.TextBoxPoisson1.Text
        TextBoxPoisson(2) = Accueil.TextBoxPoisson2.Text
        TextBoxPoisson(3) = Accueil.TextBoxPoisson3.Text
        TextBoxPoisson(4) = Accueil.TextBoxPoisson4.Text
        TextBoxPoisson(5) = Accueil.TextBoxPoisson5.Text
        TextBoxPoisson(6) = Accueil.TextBoxPoisson6.Text
        TextBoxPoisson(7) = Accueil.TextBoxPoisson7.Text
        TextBoxPoisson(8) = Accueil.TextBoxPoisson8.Text
        TextBoxPoisson(9) = Accueil.TextBoxPoisson9.Text
        TextBoxPoisson(10) = Accueil.TextBoxPoisson10.Text

        TextBoxInterface(1) = Accueil.TextBoxInterface1.Text
        TextBoxInterface(2) = Accueil.TextBoxInterface2.Text
        TextBoxInterface(3) = Accueil.TextBoxInterface3.Text
        TextBoxInterface(4) = Accueil.TextBoxInterface4.Text
        TextBoxInterface(5) = Accueil.TextBoxInterface5.Text
        TextBoxInterface(6) = Accueil.TextBoxInterface6.Text
        TextBoxInterface(7) = Accueil.TextBoxInterface7.Text
        TextBoxInterface(8) = Accueil.TextBoxInterface8.Text
        TextBoxInterface(9) = Accueil.TextBoxInterface9.Text
        TextBoxInterface(10) = Accueil.TextBoxInterface10.Text

        'position et pression du pneu
        CallAC(CallIndex).TirePress(1) = Accueil.TextBoxPression.Text / 1000
        ' Tire and point coordinates are taken as entered, without the factor 10 applied in
        ' EnregistrementCharge.
        CallAC(CallIndex).TireX(1) = Accueil.TextBoxCoordonneeX.Text
        CallAC(CallIndex).TireY(1) = Accueil.TextBoxCoordonneeY.Text

        'point d'évaluation
        CallAC(CallIndex).NEvalPoints = 1
        ' Point arrays are sized to the single evaluation point, matching NEvalPoints set just
        ' above.
        ReDim Preserve CallAC(CallIndex).EvalX(NombrePointCalcul), CallAC(CallIndex).EvalY(NombrePointCalcul)
        CallAC(CallIndex).EvalX(1) = Accueil.TextBoxCalculCoordonneeX.Text
        CallAC(CallIndex).EvalY(1) = Accueil.TextBoxCalculCoordonneeY.Text

        'nombre de couches : jusqu'à la première épaisseur nulle
        For Index = 1 To NLayersMax
            ' The first zero thickness marks the bottom layer and its index becomes the layer
            ' count, so that layer is counted: thicknesses 50, 200, 0 give NLayers = 3. If none of
            ' the ten is zero, NLayers keeps its previous value.
            InputText = TextBoxEpaisseur(Index)
            ' InputText is a string compared with a number, so Visual Basic converts it to Double
            ' for a numeric comparison.
            If InputText = 0 Then
                LEAStructure.NLayers = Index
                Exit For
            End If
        Next Index

        With LEAStructure
            ReDim ZInterface(.NLayers)

            ' Preserve keeps earlier values, but every index from 1 to NLayers is overwritten by
            ' the loop that follows.
            ReDim Preserve .Thick(.NLayers)
            ReDim Preserve .Modulus(.NLayers)
            ReDim Preserve .Poisson(.NLayers)
            ReDim Preserve .InterfaceParm(.NLayers)
            For Index = 1 To .NLayers
                InputText = TextBoxModule(Index)
                If Not IsNumeric(InputText) Then
                    ' Unreadable moduli fall back to a value that decreases with depth, 400000 for
                    ' layer 1 and 200000 for layer 2; readable ones are rounded to whole numbers.
                    .Modulus(Index) = 400000 / Index
                Else
                    .Modulus(Index) = Math.Round(CDbl(InputText), 0)
                End If
                InputText = TextBoxPoisson(Index)
                If Not IsNumeric(InputText) Then
                    ' Poisson's ratio is made positive; anything above 2 is replaced by the
                    ' default 0.35, so values between 0.5 and 2 pass unchanged.
                    .Poisson(Index) = 0.35
                Else
                    .Poisson(Index) = Math.Abs(CDbl(InputText))
                    If .Poisson(Index) > 2 Then .Poisson(Index) = 0.35
                End If
                InputText = TextBoxInterface(Index)
                If Not IsNumeric(InputText) Then
                    ' The interface parameter is made positive and capped at 1, with 1 as the
                    ' default for unreadable input.
                    .InterfaceParm(Index) = 1
                Else
                    .InterfaceParm(Index) = Math.Abs(CDbl(InputText))
                    If .InterfaceParm(Index) > 1 Then .InterfaceParm(Index) = 1
                End If
                InputText = TextBoxEpaisseur(Index)
                If Not IsNumeric(InputText) Then
                    ' Unreadable thicknesses default to 4 × the layer index, and the top layer is
                    ' never thinner than 2.
                    .Thick(Index) = 4 * Index
                Else
                    .Thick(Index) = Math.Abs(CDbl(InputText))
                    If Index = 1 And .Thick(Index) < 2 Then
                        .Thick(Index) = 2
                    ElseIf Index > 1 And Index < CoucheTotale And .Thick(Index) < MinimumLayerThickness Then
                        .Thick(Index) = MinimumLayerThickness
                    End If
                End If
            Next
            ' ZInterface(n) is the bottom of layer n, the running sum of thicknesses; the last
            ' layer has no bottom, so the loop stops one short. Thicknesses 50 and 200 over a
            ' third layer give 0, 50 and 250.
            ZInterface(0) = 0
            For Index = 1 To .NLayers - 1
                ZInterface(Index) = ZInterface(Index - 1) + .Thick(Index)
            Next Index

            ' Default depth of 10 when the form value is not numeric.
            .EvalDepth = 10
            VInput = Accueil.TextBoxCalculCoordonneeZ.Text
            If IsNumeric(VInput) Then .EvalDepth = VInput

            ' Scans from the deepest layer upward and takes the first whose top is at or above
            ' |EvalDepth|; with tops 0, 50, 250 a depth of 60 gives layer 2, and a depth of
            ' exactly 250 gives layer 3.
            For Index = .NLayers To 1 Step -1
                If Math.Abs(.EvalDepth) >= ZInterface(Index - 1) Then
                    .EvalLayer = Index
                    ' A negative depth selects the layer above the one found, so −250 gives layer
                    ' 2; if that yields 0 (a negative depth inside the top layer), the next steps
                    ' reset it to 1.
                    If .EvalDepth < 0 Then .EvalLayer = Index - 1
                    If .EvalLayer <> 0 Then Exit For
                    .EvalLayer = 1
                    Exit For
                End If
            Next Index
        End With

        ' Fills AllResp for the single point; the result sheet is shown only if no fatal error
        ' text is returned.
        DemarrerCalcul.ComputeResponse(LEAFoptions.AllResponse, CallIndex, CallAC, LEAStructure, _
                                                 WeighingStation, AllResp)

        If InStr(DemarrerCalcul.LEAFError, "Fatal Error") Then
            Exit Sub
        Else
            WriteLEAFData()
            FFeuilleResultat.Show()
        End If
    End Sub

#End Region

#Region "Calcul Module de la resilience couches"
    ''' <summary>
    ''' Depth at which each layer's modulus is evaluated: mid-depth of the layer, except the bottom
    ''' layer, which uses 100 below its top. Thicknesses 100 and 300 above a bottom layer give 50,
    ''' 250 and 500.
    ''' </summary>
    Public Sub ProfondeurDeCalculModule()
        Dim EpaisseurTotal As Double

        Dim NCouche As Integer = StructureChaussee.NCouche
        ' ReDim without Preserve clears earlier depths; the array is 1-based by layer.
        ReDim StructureChaussee.ProfondeurCalculModule(NCouche)
        For i = 1 To NCouche
            EpaisseurTotal = 0
            If i = 1 Then
                StructureChaussee.ProfondeurCalculModule(i) = StructureChaussee.EpaisseurCouche(i) / 2
            Else
                ' Sum of the thicknesses of all layers above layer i, i.e. the depth of its top.
                For j = i - 1 To 1 Step -1
                    EpaisseurTotal = EpaisseurTotal + StructureChaussee.EpaisseurCouche(j)
                Next j
                If i = NCouche Then
                    StructureChaussee.ProfondeurCalculModule(i) = EpaisseurTotal + 100
                Else
                    StructureChaussee.ProfondeurCalculModule(i) = EpaisseurTotal + StructureChaussee.EpaisseurCouche(i) / 2
                End If
            End If
        Next
    End Sub
#End Region

#Region "Calcul structure resultat"
    ''' <summary>
    ''' Fills three critical depths: index 1 is 1 below the bottom of the asphalt, index 2 is 50
    ''' below the top of the soil, index 3 is 1 below the top of the insulating layer. The ReDim
    ''' zeroes all three, so 0 means the material was not found.
    ''' </summary>
    Public Sub ProfondeurDeCalculDureeDeVie()
        Dim EpaisseurTotal As Double
        Dim NCouche As Integer = StructureChaussee.NCouche
        Dim MateriauCoucheTempo As String
        Dim ProfondeurEnrobeBas As Double = 0
        Dim ProfondeurSolHaut As Double = 0
        Dim ProfondeurIsolantHaut As Double = 0

        ReDim StructureChaussee.ProfondeurCalculDureeDeVie(3)
        StructureChaussee.ProfondeurCalculDureeDeVie(3) = 0

        For i = 1 To NCouche
            MateriauCoucheTempo = StructureChaussee.MateriauCouche(i) 'materiau
            ' Each asphalt layer overwrites index 1, so the deepest one wins: asphalt layers of 60
            ' and 40 give 60 + 40 − 1 = 99.
            If MateriauCoucheTempo = "Enrobé bitumineux" Or MateriauCoucheTempo = "Asphalt mixture" Then
                EpaisseurTotal = 0
                For j = i - 1 To 1 Step -1
                    EpaisseurTotal = EpaisseurTotal + StructureChaussee.EpaisseurCouche(j)
                Next j
                ProfondeurEnrobeBas = EpaisseurTotal + StructureChaussee.EpaisseurCouche(i) - 1
                StructureChaussee.ProfondeurCalculDureeDeVie(1) = ProfondeurEnrobeBas

            ElseIf MateriauCoucheTempo = "Sol" Or MateriauCoucheTempo = "Soil" Then
                EpaisseurTotal = 0
                For j = i - 1 To 1 Step -1
                    EpaisseurTotal = EpaisseurTotal + StructureChaussee.EpaisseurCouche(j)
                Next j
                ProfondeurSolHaut = EpaisseurTotal + 50
                StructureChaussee.ProfondeurCalculDureeDeVie(2) = ProfondeurSolHaut
                ' Setting the loop variable to the last index ends the loop after this pass, so
                ' layers below the first soil layer, including any insulating layer there, are not
                ' examined.
                i = NCouche
            ElseIf MateriauCoucheTempo = "Couche isolante" Or MateriauCoucheTempo = "Insulating Layer" Then
                EpaisseurTotal = 0
                For j = i - 1 To 1 Step -1
                    EpaisseurTotal = EpaisseurTotal + StructureChaussee.EpaisseurCouche(j)
                Next j
                ProfondeurIsolantHaut = EpaisseurTotal + 1
                StructureChaussee.ProfondeurCalculDureeDeVie(3) = ProfondeurIsolantHaut
            End If

        Next i

    End Sub
#End Region

#Region "Calcul Module de la résilience granulaire saison"
#Region "depreciated simplified (not regarding points)"

    ''' <summary>
    ''' Combines the per-season lives into a cumulative damage ratio for fatigue and rutting,
    ''' publishes every figure on the result tabs with pass or fail colours, and checks frost heave
    ''' against a limit chosen by road type.
    ''' </summary>
    Public Sub CalculerdureedeVieFinale()

        Dim nsaison As Integer
        Dim dureetotal As Double = 0
        Dim Traffictotal As Double
        Dim ResultatFatigue As Double = 0
        Dim ResultatOrniere As Double = 0
        Dim AffichageTexte As String = ""
        Dim duree(), trafic(), dureeFatigue(), dureeOrniere() As Double
        Dim saison As String
        Dim InputText As Integer
        Dim PageTab As TabPage
        Dim LabelTab As Label
        ' Limit used when the road type matches none of the names tested below.
        Dim SoulevementAdmissible As Double = 0.07 'config with standards in case they evolve
        Dim RoadType As String

        'lecture
        AffichageTexte = ""

        ' The remark box is cleared here; the fatigue and rutting verdicts further down append to
        ' it in turn.
        FFeuilleResultat.TextBoxRemarque.Text = ""


        nsaison = StructureTemperature.NSaison
        Traffictotal = StructureObjectifConception.ParametreNBECAS

        ' One slot per season, 1-based, in the order of StructureTemperature.
        ReDim duree(nsaison), trafic(nsaison), dureeFatigue(nsaison), dureeOrniere(nsaison)

        ' Total days over all seasons; a zero total would make every share NaN rather than raise
        ' an error.
        For i = 1 To nsaison 'mettre en ordre pour le poids de la durée de vie pour chaque saison
            duree(i) = StructureTemperature.DureeSaison(i) 'donnée entrée par l'utilisateur sur le nombre de jour par saison
            dureetotal = dureetotal + duree(i)
        Next i

        For i = 1 To nsaison
            ' Design traffic is split by season length: 90 and 275 days with a total of 10 million
            ' give 2.47 and 7.53.
            trafic(i) = ((duree(i) / dureetotal)) * Traffictotal 'calcul du trafic associé à chaque saison
            ' Only evaluation point 1 of each season is used, and dividing by 1,000,000 puts the
            ' life in millions like the traffic, so 5,000,000 becomes 5.
            dureeFatigue(i) = StructureLoiEndommagement.DureedeVieFatigue(i, 1) / 1000000 'calcul de la durée de vie associée à la fatigue de l'enrobé en ESAL
            ' Adds this season's consumed fraction of life: 2.47 / 5 adds 0.49 to the total.
            ResultatFatigue = ResultatFatigue + (trafic(i) / dureeFatigue(i)) 'calcul du resutlat de l'utilisation de cette structure selon la fatigue de l'enrobé

            If StructureChaussee.verificationPresenceSol = True Then
                dureeOrniere(i) = StructureLoiEndommagement.DureedeVieOrniere(i, 1) / 1000000 'calcul de la durée de vie associée à la déformation permanente de la couche de sol en ESAL
                ResultatOrniere = ResultatOrniere + (trafic(i) / dureeOrniere(i)) 'calcul du resutlat de l'utilisation de cette structure selon la déformation permanente de la couche de sol
            End If

            'ajustement pour le retour par tab page 
            saison = StructureTemperature.NomSaison(i)

            ' Season names map to tab numbers 1 to 5; a name that matches none leaves InputText at
            ' its value from the previous season.
            If saison = "Automne" Or saison = "Fall" Then
                InputText = 1
            ElseIf saison = "Hiver" Or saison = "Winter" Then
                InputText = 2
            ElseIf saison = "Début Printemps" Or saison = "Early Spring" Then
                InputText = 3
            ElseIf saison = "Fin Printemps" Or saison = "Late Spring" Then
                InputText = 4
            ElseIf saison = "Été" Or saison = "Summer" Then
                InputText = 5
            End If

            ' Controls are found by name, for example TabPagesaison2 for winter, so the designer
            ' names must match these built strings exactly.
            PageTab = DirectCast(FFeuilleResultat.TabControlResultat.Controls("TabPagesaison" & InputText), TabPage)

            LabelTab = DirectCast(PageTab.Controls("LabelTextDureeSaison" & InputText), Label)
            If FHome.ChangeToFrancais.Checked = True Then
                ' Shows days and share of the year: 90 of 365 days reads as 24.7 %.
                LabelTab.Text = "La saison dure " & Format((duree(i)), "0") & " jours, soit " & Format((duree(i) / dureetotal) * 100, "0.0") & " % de l'année"
            Else
                LabelTab.Text = "The season lasts  " & Format((duree(i)), "0") & " days, or " & Format((duree(i) / dureetotal) * 100, "0.0") & " % of the year"
            End If

            LabelTab.Visible = True

            If FHome.ChangeToFrancais.Checked = True Then
                LabelTab = DirectCast(PageTab.Controls("LabelTexteFatigueSaison" & InputText), Label)
                ' Unpaved is a shared flag; for unpaved roads the fatigue labels are hidden and
                ' the fatigue share is stored as 0.
                If Unpaved = False Then
                    LabelTab.Text = Format((dureeFatigue(i)), "0.00") & " (en million)"
                    LabelTab.Visible = True
                Else
                    LabelTab.Visible = False
                End If

                LabelTab = DirectCast(PageTab.Controls("LabeltexteTraficSaison" & InputText), Label)
                LabelTab.Text = Format((trafic(i)), "0.00") & " (en million)"
                LabelTab.Visible = True

                LabelTab = DirectCast(PageTab.Controls("LabeltexteVieFatigueSaison" & InputText), Label)
                If Unpaved = False Then
                    ' Nf_season is indexed by tab number, not season order, and holds the
                    ' percentage of fatigue life used this season, for example 0.49 gives 49.3.
                    Nf_season(InputText) = (trafic(i) / dureeFatigue(i)) * 100
                    LabelTab.Text = Format(((trafic(i) / dureeFatigue(i)) * 100), "0.00") & " (en %)"
                    LabelTab.Visible = True
                Else
                    LabelTab.Visible = False
                    Nf_season(InputText) = 0
                End If

                ' Rutting figures exist only when a soil layer is present; otherwise both labels
                ' show a not-available text.
                If StructureChaussee.verificationPresenceSol = True Then
                    LabelTab = DirectCast(PageTab.Controls("LabelTexteOrniereSaison" & InputText), Label)
                    LabelTab.Text = Format((dureeOrniere(i)), "0.00") & " (en million)"
                    LabelTab.Visible = True

                    LabelTab = DirectCast(PageTab.Controls("LabeltexteVieOrniereSaison" & InputText), Label)
                    ' Nd_season holds the rutting percentage for this season, indexed the same way
                    ' as Nf_season.
                    Nd_season(InputText) = (trafic(i) / dureeOrniere(i)) * 100
                    LabelTab.Text = Format(((trafic(i) / dureeOrniere(i)) * 100), "0.00") & " (en %)"
                    LabelTab.Visible = True
                Else
                    LabelTab = DirectCast(PageTab.Controls("LabelTexteOrniereSaison" & InputText), Label)
                    LabelTab.Text = "Données non disponibles"
                    LabelTab.Visible = True

                    LabelTab = DirectCast(PageTab.Controls("LabeltexteVieOrniereSaison" & InputText), Label)
                    LabelTab.Text = "Données non disponibles"
                    LabelTab.Visible = True
                End If

            Else
                LabelTab = DirectCast(PageTab.Controls("LabelTexteFatigueSaison" & InputText), Label)
                If Unpaved = False Then
                    LabelTab.Text = Format((dureeFatigue(i)), "0.00") & " (in millions)"
                    LabelTab.Visible = True
                Else
                    LabelTab.Visible = False
                End If

                LabelTab = DirectCast(PageTab.Controls("LabeltexteTraficSaison" & InputText), Label)
                LabelTab.Text = Format((trafic(i)), "0.00") & " (in millions)"
                LabelTab.Visible = True

                LabelTab = DirectCast(PageTab.Controls("LabeltexteVieFatigueSaison" & InputText), Label)
                If Unpaved = False Then
                    Nf_season(InputText) = (trafic(i) / dureeFatigue(i)) * 100
                    LabelTab.Text = Format(((trafic(i) / dureeFatigue(i)) * 100), "0.00") & " (in %)"
                    LabelTab.Visible = True
                Else
                    Nf_season(InputText) = 0
                    LabelTab.Visible = False
                End If


                If StructureChaussee.verificationPresenceSol = True Then
                    LabelTab = DirectCast(PageTab.Controls("LabelTexteOrniereSaison" & InputText), Label)
                    LabelTab.Text = Format((dureeOrniere(i)), "0.00") & " (in millions)"
                    LabelTab.Visible = True

                    LabelTab = DirectCast(PageTab.Controls("LabeltexteVieOrniereSaison" & InputText), Label)
                    Nd_season(InputText) = (trafic(i) / dureeOrniere(i)) * 100
                    LabelTab.Text = Format(((trafic(i) / dureeOrniere(i)) * 100), "0.00") & " (in %)"
                    LabelTab.Visible = True
                Else
                    LabelTab = DirectCast(PageTab.Controls("LabelTexteOrniereSaison" & InputText), Label)
                    LabelTab.Text = "Data not available"
                    LabelTab.Visible = True

                    LabelTab = DirectCast(PageTab.Controls("LabeltexteVieOrniereSaison" & InputText), Label)
                    LabelTab.Text = "Data not available"
                    LabelTab.Visible = True
                End If
            End If

        Next i

        ' Index 0 holds the overall result, the inverse of the total damage as a percentage: a
        ' total of 0.8 gives 125.
        If Unpaved = False Then
            Nf_season(0) = (1 / ResultatFatigue) * 100
        Else
            Nf_season(0) = 0
        End If
        ' Computed whether or not soil is present; with no soil the total stays 0 and Double
        ' division gives positive infinity.
        Nd_season(0) = (1 / ResultatOrniere) * 100

        If FHome.ChangeToFrancais.Checked = True Then
            ' The reliability and standard deviation shown come straight from the FNbEcas
            ' controls.
            FFeuilleResultat.LabelEcasDimensionnement.Text = Format((StructureObjectifConception.ParametreNBECAS), "0.000") & " (en million d'écas)" & " " & "[Fiabilité : " & Format((FNbEcas.NumericUpDownR.Value), "0.0") & "%" & " ; " & "Ecart-type : " & Format((FNbEcas.NumericUpDownS0.Value), "0.00") & "]"
            If Unpaved = False Then
                ' Admissible traffic is design traffic divided by total damage: 10 million with
                ' damage 0.8 allows 12.5 million.
                FFeuilleResultat.LabelEcasFatigue.Text = Format((StructureObjectifConception.ParametreNBECAS / ResultatFatigue), "0.000") & " (en million d'écas)"
            Else
                FFeuilleResultat.LabelEcasFatigue.Text = "Route non revêtue"

            End If

            If StructureChaussee.verificationPresenceSol = True Then
                FFeuilleResultat.LabelEcasOrniere.Text = Format((StructureObjectifConception.ParametreNBECAS / ResultatOrniere), "0.000") & " (en million d'écas)"
            Else
                FFeuilleResultat.LabelEcasOrniere.Text = "Données non disponibles"
            End If
        Else
            FFeuilleResultat.LabelEcasDimensionnement.Text = Format((StructureObjectifConception.ParametreNBECAS), "0.000") & " (in millions of ESAL's)" & " " & "[Reliability : " & Format((FNbEcas.NumericUpDownR.Value), "0.0") & "%" & " ; " & "Std. deviation : " & Format((FNbEcas.NumericUpDownS0.Value), "0.00") & "]"

            If Unpaved = False Then
                FFeuilleResultat.LabelEcasFatigue.Text = Format((StructureObjectifConception.ParametreNBECAS / ResultatFatigue), "0.000") & " (in millions of ESAL's)"
            Else
                FFeuilleResultat.LabelEcasFatigue.Text = "Unpaved road"

            End If

            If StructureChaussee.verificationPresenceSol = True Then
                FFeuilleResultat.LabelEcasOrniere.Text = Format((StructureObjectifConception.ParametreNBECAS / ResultatOrniere), "0.000") & " (in millions of ESAL's)"
            Else
                FFeuilleResultat.LabelEcasOrniere.Text = "Data not available"
            End If
        End If

        If Unpaved = False Then
            ' A total above 1 fails and turns the label red; exactly 1 still passes.
            If ResultatFatigue > 1 Then
                ' The verdict is appended to the existing remark text, so fatigue and rutting
                ' messages accumulate in that order.
                AffichageTexte = FFeuilleResultat.TextBoxRemarque.Text
                FFeuilleResultat.LabelEcasFatigue.ForeColor = System.Drawing.Color.Red
                AffichageTexte = AffichageTexte & vbNewLine
                If FHome.ChangeToFrancais.Checked = True Then
                    AffichageTexte = AffichageTexte & " La structure de chaussée ne vérifie pas les objectifs" & vbNewLine
                    AffichageTexte = AffichageTexte & " considérant l'endommagement par fatigue de l'enrobé " & vbNewLine
                Else
                    AffichageTexte = AffichageTexte & " The pavement structure does not satisfy the objectives" & vbNewLine
                    AffichageTexte = AffichageTexte & " considering the fatigue damage to the asphalt " & vbNewLine
                End If
                FFeuilleResultat.TextBoxRemarque.Text = AffichageTexte
            Else
                AffichageTexte = FFeuilleResultat.TextBoxRemarque.Text
                FFeuilleResultat.LabelEcasFatigue.ForeColor = System.Drawing.Color.Green
                AffichageTexte = AffichageTexte & vbNewLine
                If FHome.ChangeToFrancais.Checked = True Then
                    AffichageTexte = AffichageTexte & " La structure de chaussée vérifie les objectifs considérant" & vbNewLine
                    AffichageTexte = AffichageTexte & " l'endommagement par fatigue de l'enrobé " & vbNewLine
                Else
                    AffichageTexte = AffichageTexte & " The pavement structure satisfies the objectives considering" & vbNewLine
                    AffichageTexte = AffichageTexte & " fatigue damage to the asphalt " & vbNewLine
                End If
                FFeuilleResultat.TextBoxRemarque.Text = AffichageTexte
            End If
        End If

        If StructureChaussee.verificationPresenceSol = True Then
            If ResultatOrniere > 1 Then
                AffichageTexte = FFeuilleResultat.TextBoxRemarque.Text
                FFeuilleResultat.LabelEcasOrniere.ForeColor = System.Drawing.Color.Red
                AffichageTexte = AffichageTexte & vbNewLine
                If FHome.ChangeToFrancais.Checked = True Then
                    AffichageTexte = AffichageTexte & " La structure de chaussée ne vérifie pas les objectifs" & vbNewLine
                    AffichageTexte = AffichageTexte & " considérant l'endommagement par déformation permanente des sols " & vbNewLine
                Else
                    AffichageTexte = AffichageTexte & " The pavement structure does not satisfy the objectives" & vbNewLine
                    AffichageTexte = AffichageTexte & " considering the damage caused by permanent deformation of the soil " & vbNewLine
                End If
                FFeuilleResultat.TextBoxRemarque.Text = AffichageTexte
            Else
                AffichageTexte = FFeuilleResultat.TextBoxRemarque.Text
                FFeuilleResultat.LabelEcasOrniere.ForeColor = System.Drawing.Color.Green
                AffichageTexte = AffichageTexte & vbNewLine
                If FHome.ChangeToFrancais.Checked = True Then
                    AffichageTexte = AffichageTexte & " La structure de chaussée vérifie les objectifs considérant" & vbNewLine
                    AffichageTexte = AffichageTexte & " l'endommagement par déformation permanente des sols " & vbNewLine
                Else
                    AffichageTexte = AffichageTexte & " The pavement structure satisfies the objectives considering" & vbNewLine
                    AffichageTexte = AffichageTexte & " damage by permanent deformation of the soil " & vbNewLine
                End If
                FFeuilleResultat.TextBoxRemarque.Text = AffichageTexte
            End If
        End If

        ' Admissible heave grows as road class drops; regional and collector roads share 0.06, and
        ' an unknown type keeps 0.07.
        RoadType = StructureObjectifConception.TypeRoute
        FFeuilleResultat.LabelResultatTypeDeRoute.Text = RoadType
        If RoadType = "Autoroute" Or RoadType = "Highway" Then
            SoulevementAdmissible = 0.05
        ElseIf RoadType = "Nationale" Or RoadType = "National" Then
            SoulevementAdmissible = 0.055
        ElseIf RoadType = "Régionale" Or RoadType = "Regional" Then
            SoulevementAdmissible = 0.06
        ElseIf RoadType = "Collectrice" Or RoadType = "Collector" Then
            SoulevementAdmissible = 0.06
        ElseIf RoadType = "Locale" Or RoadType = "Local" Then
            SoulevementAdmissible = 0.07
        End If

        If FHome.ChangeToFrancais.Checked = True Then
            FFeuilleResultat.LabelResultatSoulevementAdmissible.Text = Format((SoulevementAdmissible), "0.000") & " (en m)"
        Else
            FFeuilleResultat.LabelResultatSoulevementAdmissible.Text = Format((SoulevementAdmissible), "0.000") & " (in m)"
        End If

        ' Heave is judged only when StructureGel.Valide is 1; a result strictly above the limit
        ' fails.
        If StructureGel.Valide = 1 Then
            If StructureGel.ResultatSoulevement > SoulevementAdmissible Then
                FFeuilleResultat.LabelResultatSoulevement.ForeColor = System.Drawing.Color.Red
                If FHome.ChangeToFrancais.Checked = True Then
                    FFeuilleResultat.TextBoxResultatSoulevement.Text = " La structure de chaussée ne vérifie pas les critères de gel imposés"
                Else
                    FFeuilleResultat.TextBoxResultatSoulevement.Text = " The pavement structure does not satisfy the freezing criteria imposed"
                End If

            Else
                FFeuilleResultat.LabelResultatSoulevement.ForeColor = System.Drawing.Color.Green
                If FHome.ChangeToFrancais.Checked = True Then
                    FFeuilleResultat.TextBoxResultatSoulevement.Text = " La structure de chaussée vérifie les critères de gel imposés"
                Else
                    FFeuilleResultat.TextBoxResultatSoulevement.Text = " The pavement structure satisfies the freezing criteria imposed"
                End If
            End If
        End If
    End Sub

#End Region
#End Region

#Region "Calcul Module de la résilience couches"
    ''' <summary>
    ''' Sets the starting modulus, iteration 0, of every layer for season j, choosing the model by
    ''' material, level and sub-level; several branches read values straight from FStructure tab
    ''' controls. It ends by setting the bottom layer's thickness to 0.
    ''' </summary>
    Public Sub InitialiserModuleDesCouches(ByVal j As Integer)

        Dim NombreCouche, NCouche, NSousCouche As Integer
        Dim MateriauCoucheTempo As String
        ' The loading frequency feeds only the two asphalt master-curve models.
        Dim FrequenceSollicitationFWD As Double = StructureModule3.FrequenceSollicitation
        Dim NbodeESAL As Integer
        Dim saison As String
        Dim PageTab As TabPage
        Dim LabelTab As Label

        Dim LablModule As NumericUpDown
        Dim TextModule As TextBox
        ' Index of the FStructure tab that describes the current layer; several layers can share a
        ' tab, so it advances only when NuevaCapa marks a new tab and once more at the draining
        ' layer.
        Dim ngranulaire As Integer = 1

        NombreCouche = StructureChaussee.NCouche
        saison = StructureTemperature.NomSaison(j)
        For i = 1 To NombreCouche  'i est la boucle pour le nombre de couche totale
            MateriauCoucheTempo = StructureChaussee.MateriauCouche(i) 'materiau
            NCouche = StructureChaussee.NiveauCouche(i) 'niveau (groupement)
            NSousCouche = StructureChaussee.SousNiveauCouche(i) 'niveau (séparation encore plus spécifique)

            ' The draining layer adds one extra step to the tab index.
            If i = DrainingLayer Then
                ngranulaire = ngranulaire + 1
            End If

            If MateriauCoucheTempo = "Enrobé bitumineux" Or MateriauCoucheTempo = "Asphalt mixture" Then
                ' Asphalt at levels 1 and 2 uses CalculModuleWitczak for sub-level 1 and
                ' CalculModuleHuetSayegh otherwise; level 3 uses the temperature-only curve of
                ' CalculModuleTemperatureGenerale.
                If NCouche = 1 Or NCouche = 2 Then
                    If NSousCouche = 1 Then
                        CalculModuleWitczak(i, j, 0, FrequenceSollicitationFWD)
                    Else
                        CalculModuleHuetSayegh(i, j, 0, FrequenceSollicitationFWD)
                    End If
                End If
                If NCouche = 3 Then
                    CalculModuleTemperatureGenerale(i, j, 0)
                End If

            ElseIf MateriauCoucheTempo = "Matériaux granulaire" Or MateriauCoucheTempo = "Granular material" Then
                If NCouche = 1 Then
                    ' Fixed starting value of 200 for granular layers whose modulus
                    ' CalculerModuleDesCouchesIteration later recomputes from stress (level 1, and
                    ' level 2 sub-level 1).
                    StructureChaussee.ModuleE(i, j, 0) = 200
                ElseIf NCouche = 2 Then
                    If NSousCouche = 1 Then
                        StructureChaussee.ModuleE(i, j, 0) = 200
                    Else
                        ModuleGranulaireCBR(i, j, 0)
                    End If
                ElseIf NCouche = 3 Then 'granulaire non traité
                    ' Walks tab, group box and numeric control by name, so the three designer
                    ' names must exist for the current ngranulaire.
                    LablModule = CType(CType(CType(FStructure.TabCouche.Controls("Tab" & ngranulaire), TabPage).Controls("GroupBoxProprieteMecaniqueGranulaireTab" & ngranulaire), GroupBox).Controls("NumericUpDownNiveau3GranulaireTab" & ngranulaire), NumericUpDown)
                    Dim FasSaison As Double = 1
                    saison = StructureTemperature.NomSaison(j)

                    ' Unadjusted value first; a season name matching none of the cases below
                    ' leaves it without a seasonal factor.
                    StructureChaussee.ModuleE(i, j, 0) = LablModule.Value

                    If saison = "Automne" Or saison = "Fall" Then
                        FasSaison = StructureChaussee.FAS(i, 1)
                        StructureChaussee.ModuleE(i, j, 0) = LablModule.Value * FasSaison ' module longitudinal correspondant à chaque saison 

                    ElseIf saison = "Hiver" Or saison = "Winter" Then
                        ' In winter, with no insulating layer (−1) or for layers above it, the
                        ' granular layer takes the frozen value 800; layers below the insulation
                        ' keep the fall factor, so with insulation at layer 3, layer 5 gets the
                        ' entered value × FAS(5,1) and layer 2 gets 800.
                        If InsulationLayer = -1 Then 'isolant lambda = -1
                            FasSaison = StructureChaussee.FAS(i, 2)
                            StructureChaussee.ModuleE(i, j, 0) = 800

                        ElseIf i > InsulationLayer Then ' élément post-isolant lambda positif = numéro de la couche
                            FasSaison = StructureChaussee.FAS(i, 1)
                            StructureChaussee.ModuleE(i, j, 0) = LablModule.Value * FasSaison ' module longitudinal correspondant à chaque saison 

                        Else 'Pré-isolant lambda positif
                            FasSaison = StructureChaussee.FAS(i, 2)
                            StructureChaussee.ModuleE(i, j, 0) = 800

                        End If

                    ElseIf saison = "Début Printemps" Or saison = "Early Spring" Then
                        FasSaison = StructureChaussee.FAS(i, 3)
                        StructureChaussee.ModuleE(i, j, 0) = LablModule.Value * FasSaison ' module longitudinal correspondant à chaque saison 

                    ElseIf saison = "Fin Printemps" Or saison = "Late Spring" Then
                        FasSaison = StructureChaussee.FAS(i, 4)
                        StructureChaussee.ModuleE(i, j, 0) = LablModule.Value * FasSaison ' module longitudinal 

                    ElseIf saison = "Été" Or saison = "Summer" Then
                        FasSaison = StructureChaussee.FAS(i, 5)
                        StructureChaussee.ModuleE(i, j, 0) = LablModule.Value * FasSaison ' module longitudinal correspondant à chaque saison 
                    End If
                End If
            ElseIf MateriauCoucheTempo = "Sol" Or MateriauCoucheTempo = "Soil" Then
                If NCouche = 1 Then 'sol non traité
                    If NSousCouche = 1 Then
                        ' Fixed starting value of 100, later replaced by ModuleSolMEPDG in the
                        ' iteration.
                        StructureChaussee.ModuleE(i, j, 0) = 100

                    Else 'si c'est le sol terrain meuble
                        ' The soft-ground modulus is read from a text box and converted implicitly
                        ' on assignment.
                        TextModule = CType(CType(CType(FStructure.TabCouche.Controls("Tab" & ngranulaire), TabPage).Controls("GroupBoxProprieteMecaniqueSolTab" & ngranulaire), GroupBox).Controls("TextBoxNiveau1SolTerrainTab" & ngranulaire), TextBox)
                        Dim FasSaison As Double = 1
                        saison = StructureTemperature.NomSaison(j)

                        StructureChaussee.ModuleE(i, j, 0) = TextModule.Text

                        If saison = "Automne" Or saison = "Fall" Then
                            FasSaison = StructureChaussee.FAS(i, 1)
                            StructureChaussee.ModuleE(i, j, 0) = TextModule.Text * FasSaison ' module longitudinal correspondant à chaque saison 

                        ElseIf saison = "Hiver" Or saison = "Winter" Then
                            ' Soil uses the frozen value 500 in winter and also in early spring,
                            ' unless it lies below the insulating layer, where the fall factor
                            ' applies instead.
                            If InsulationLayer = -1 Then 'isolant lambda = -1
                                FasSaison = StructureChaussee.FAS(i, 2)
                                StructureChaussee.ModuleE(i, j, 0) = 500

                            ElseIf i > InsulationLayer Then ' élément post-isolant lambda positif = numéro de la couche
                                FasSaison = StructureChaussee.FAS(i, 1)
                                StructureChaussee.ModuleE(i, j, 0) = TextModule.Text * FasSaison ' module longitudinal correspondant à chaque saison 

                            Else 'Pré-isolant lambda positif
                                FasSaison = StructureChaussee.FAS(i, 2)
                                StructureChaussee.ModuleE(i, j, 0) = 500

                            End If
                        ElseIf saison = "Début Printemps" Or saison = "Early Spring" Then
                            If InsulationLayer = -1 Then 'isolant lambda = -1
                                FasSaison = StructureChaussee.FAS(i, 3)
                                StructureChaussee.ModuleE(i, j, 0) = 500

                            ElseIf i > InsulationLayer Then ' élément post-isolant lambda positif = numéro de la couche
                                FasSaison = StructureChaussee.FAS(i, 1)
                                StructureChaussee.ModuleE(i, j, 0) = TextModule.Text * FasSaison ' module longitudinal correspondant à chaque saison 

                            Else 'Pré-isolant lambda positif
                                FasSaison = StructureChaussee.FAS(i, 3)
                                StructureChaussee.ModuleE(i, j, 0) = 500

                            End If
                        ElseIf saison = "Fin Printemps" Or saison = "Late Spring" Then
                            FasSaison = StructureChaussee.FAS(i, 4)
                            StructureChaussee.ModuleE(i, j, 0) = TextModule.Text * FasSaison ' module longitudinal 

                        ElseIf saison = "Été" Or saison = "Summer" Then
                            FasSaison = StructureChaussee.FAS(i, 5)
                            StructureChaussee.ModuleE(i, j, 0) = TextModule.Text * FasSaison ' module longitudinal correspondant à chaque saison 
                        End If
                    End If
                ElseIf NCouche = 2 Then
                    ' Level 2 soil: sub-level 1 starts at 100 and is recomputed from stress by
                    ' ModuleRahimEtGeorge, sub-level 2 uses ModuleSoto, sub-level 3 the CBR
                    ' relation.
                    If NSousCouche = 1 Then 'si on cherche la valeur du sol normal de l'AASHTO
                        StructureChaussee.ModuleE(i, j, 0) = 100
                    ElseIf NSousCouche = 2 Then 'Si le module est calculé pour notre équation
                        TextModule = CType(CType(CType(FStructure.TabCouche.Controls("Tab" & ngranulaire), TabPage).Controls("GroupBoxProprieteMecaniqueSolTab" & ngranulaire), GroupBox).Controls("TextBoNiveau2SolParametreBSotoTab" & ngranulaire), TextBox)
                        ' And evaluates both sides, so the parameter box must hold numeric text
                        ' even when hidden; a visible, positive entry selects equation 1 of
                        ' ModuleSoto, otherwise equation 2.
                        If TextModule.Visible = True And TextModule.Text > 0 Then
                            ModuleSoto(i, j, 0, 1)
                        Else
                            ModuleSoto(i, j, 0, 2)
                        End If
                    ElseIf NSousCouche = 3 Then 'cbr
                        ModuleSolCBR(i, j, 0)
                    End If


                ElseIf NCouche = 3 Then 'sol non traité

                    LablModule = CType(CType(CType(FStructure.TabCouche.Controls("Tab" & ngranulaire), TabPage).Controls("GroupBoxProprieteMecaniqueSolTab" & ngranulaire), GroupBox).Controls("NumericUpDownNiveau3SolModuleTab" & ngranulaire), NumericUpDown)
                    Dim FasSaison As Double = 1

                    saison = StructureTemperature.NomSaison(j)


                    StructureChaussee.ModuleE(i, j, 0) = LablModule.Value


                    If saison = "Automne" Or saison = "Fall" Then
                        FasSaison = StructureChaussee.FAS(i, 1)
                        StructureChaussee.ModuleE(i, j, 0) = LablModule.Value * FasSaison ' module longitudinal correspondant à chaque saison 

                    ElseIf saison = "Hiver" Or saison = "Winter" Then
                        If InsulationLayer = -1 Then 'isolant lambda = -1
                            FasSaison = StructureChaussee.FAS(i, 2)
                            StructureChaussee.ModuleE(i, j, 0) = 500

                        ElseIf i > InsulationLayer Then ' élément post-isolant lambda positif = numéro de la couche
                            FasSaison = StructureChaussee.FAS(i, 1)
                            StructureChaussee.ModuleE(i, j, 0) = LablModule.Value * FasSaison ' module longitudinal correspondant à chaque saison 

                        Else 'Pré-isolant lambda positif
                            FasSaison = StructureChaussee.FAS(i, 2)
                            StructureChaussee.ModuleE(i, j, 0) = 500

                        End If
                    ElseIf saison = "Début Printemps" Or saison = "Early Spring" Then
                        If InsulationLayer = -1 Then 'isolant lambda = -1
                            FasSaison = StructureChaussee.FAS(i, 3)
                            StructureChaussee.ModuleE(i, j, 0) = 500

                        ElseIf i > InsulationLayer Then ' élément post-isolant lambda positif = numéro de la couche
                            FasSaison = StructureChaussee.FAS(i, 1)
                            StructureChaussee.ModuleE(i, j, 0) = LablModule.Value * FasSaison ' module longitudinal correspondant à chaque saison 

                        Else 'Pré-isolant lambda positif
                            FasSaison = StructureChaussee.FAS(i, 3)
                            StructureChaussee.ModuleE(i, j, 0) = 500

                        End If
                    ElseIf saison = "Fin Printemps" Or saison = "Later Spring" Then
                        FasSaison = StructureChaussee.FAS(i, 4)
                        StructureChaussee.ModuleE(i, j, 0) = LablModule.Value * FasSaison ' module longitudinal 

                    ElseIf saison = "Été" Or saison = "Summer" Then
                        FasSaison = StructureChaussee.FAS(i, 5)
                        StructureChaussee.ModuleE(i, j, 0) = LablModule.Value * FasSaison ' module longitudinal correspondant à chaque saison 
                    End If
                End If
            ElseIf (MateriauCoucheTempo = "Couche isolante" Or MateriauCoucheTempo = "Insulating Layer" Or (MateriauCoucheTempo = "Couche drainante" Or MateriauCoucheTempo = "Draining layer")) AndAlso NCouche = 1 AndAlso NSousCouche = 0 Then 'couche isolante
                TextModule = CType(CType(CType(FStructure.TabCouche.Controls("Tab" & ngranulaire), TabPage).Controls("GroupBoxProprieteCoucheAutreTab" & ngranulaire), GroupBox).Controls("TextBoxModuleCTab" & ngranulaire), TextBox)

                StructureChaussee.ModuleE(i, j, 0) = TextModule.Text 'module isolant S12 lié au sol pour 3 différentes caractéristique du sol

            End If

            ' Looks ahead at the next layer to decide whether it starts a new tab; the guard keeps
            ' the look-ahead inside the layer range.
            If i < NombreCouche Then

                If NuevaCapa(i + 1) = 1 Then
                    ngranulaire = ngranulaire + 1
                End If
            End If

        Next
        ' The bottom layer is given zero thickness in the shared structure, so later thickness
        ' sums and the copy into LEAStructure see it with thickness 0.
        StructureChaussee.EpaisseurCouche(NombreCouche) = 0

    End Sub

    ''' <summary>
    ''' Copies season j, iteration k layer data from StructureChaussee into LEAStructure and sets
    ''' the evaluation depth Z and its layer; it must run before each response calculation for that
    ''' season and iteration.
    ''' </summary>
    Public Sub EnregistrementStructure(ByVal j As Integer, ByVal k As Integer, ByVal Z As Double)
        Dim InputText As String = String.Empty 'standard

        Dim CoucheTotale As Integer
        Dim Index As Integer
        Dim VInput As String = String.Empty

        'lecture

        NLayersMax = StructureChaussee.NCouche 'valeur mis par défaut est 10, les fonctions iront donc jusqu'à concurrence du nombre de couche

        ReDim TextBoxEpaisseur(NLayersMax)
        ReDim TextBoxModule(NLayersMax)
        ReDim TextBoxPoisson(NLayersMax)
        ReDim TextBoxInterface(NLayersMax)

        ' The bound comes from the thickness array, so that array's upper bound must not exceed
        ' NCouche or the staging arrays overflow.
        For i = 1 To StructureChaussee.EpaisseurCouche.Length - 1
            ' Moduli come from the requested iteration k, while Poisson's ratio depends only on
            ' the season.
            TextBoxModule(i) = StructureChaussee.ModuleE(i, j, k) 'boite de dialogue de la page info qui est le module calculé pour chaque couche
            TextBoxEpaisseur(i) = StructureChaussee.EpaisseurCouche(i) 'épaisseur de la couche
            TextBoxPoisson(i) = StructureChaussee.PoissonCouche(i, j) 'coefficient de poisson pour chaque saison
            TextBoxInterface(i) = StructureChaussee.InterfaceCouche(i) 'module d'interface entre chaque couche
        Next

        ' Unlike RunLEAFResponses2, the layer count is taken from the structure rather than from
        ' the first zero thickness.
        LEAStructure.NLayers = StructureChaussee.NCouche
        With LEAStructure
            ReDim ZInterface(.NLayers)

            ReDim Preserve .Thick(.NLayers)
            ReDim Preserve .Modulus(.NLayers)
            ReDim Preserve .Poisson(.NLayers)
            ReDim Preserve .InterfaceParm(.NLayers)
            For Index = 1 To .NLayers
                InputText = TextBoxModule(Index)
                If Not IsNumeric(InputText) Then
                    .Modulus(Index) = 400000 / Index
                Else
                    .Modulus(Index) = Math.Round(CDbl(InputText), 0)
                End If
                InputText = TextBoxPoisson(Index)
                If Not IsNumeric(InputText) Then
                    .Poisson(Index) = 0.35
                Else
                    .Poisson(Index) = Math.Abs(CDbl(InputText))
                    If .Poisson(Index) > 2 Then .Poisson(Index) = 0.35
                End If
                InputText = TextBoxInterface(Index)
                If Not IsNumeric(InputText) Then
                    .InterfaceParm(Index) = 1
                Else
                    .InterfaceParm(Index) = Math.Abs(CDbl(InputText))
                    If .InterfaceParm(Index) > 1 Then .InterfaceParm(Index) = 1
                End If
                InputText = TextBoxEpaisseur(Index)
                If Not IsNumeric(InputText) Then
                    .Thick(Index) = 4 * Index
                Else
                    .Thick(Index) = Math.Abs(CDbl(InputText))
                    If Index = 1 And .Thick(Index) < 2 Then
                        .Thick(Index) = 2
                    ElseIf Index > 1 And Index < CoucheTotale And .Thick(Index) < MinimumLayerThickness Then
                        .Thick(Index) = MinimumLayerThickness
                    End If
                End If
            Next
            ZInterface(0) = 0
            For Index = 1 To .NLayers - 1
                ZInterface(Index) = ZInterface(Index - 1) + .Thick(Index)
            Next Index

            .EvalDepth = 10
            ' Z passes through a string; the default depth of 10 is kept only if that text is not
            ' numeric.
            VInput = Z
            If IsNumeric(VInput) Then .EvalDepth = VInput

            For Index = .NLayers To 1 Step -1
                If Math.Abs(.EvalDepth) >= ZInterface(Index - 1) Then
                    .EvalLayer = Index
                    ' For example, with layer tops 0, 50 and 250, Z = 250 selects layer 3 while Z
                    ' = −250 selects layer 2.
                    If .EvalDepth < 0 Then .EvalLayer = Index - 1 'signe donc il lira dans l'autre module
                    If .EvalLayer <> 0 Then Exit For
                    .EvalLayer = 1
                    Exit For
                End If
            Next Index
        End With

    End Sub

    ''' <summary>
    ''' Overburden stress at each layer's modulus depth, the same depths as
    ''' ProfondeurDeCalculModule: weight of all layers above plus half the layer's own thickness, or
    ''' 100 into the bottom layer. Asphalt 100 over granular 300 gives 100 × 0.024 / 1000 = 0.0024
    ''' at the top of the granular layer plus 150 × 0.022 / 1000, so 0.0057.
    ''' </summary>
    Public Sub CalculChargeStatique()
        Dim NCouche As Integer = StructureChaussee.NCouche
        ReDim StructureChaussee.ContrainteStatiqueSol(NCouche)
        ' Never reset, so a layer whose material matches none of the four names reuses the unit
        ' weight of the layer examined just before it, or 0 if it is the first.
        Dim PoidsVolumique As Double
        Dim ContrainteTotal As Double

        For i = 1 To NCouche
            ContrainteTotal = 0
            If i = 1 Then
                If StructureChaussee.MateriauCouche(i) = "Enrobé bitumineux" Or StructureChaussee.MateriauCouche(i) = "Asphalt mixture" Then
                    PoidsVolumique = 0.024
                ElseIf StructureChaussee.MateriauCouche(i) = "Matériaux granulaire" Or StructureChaussee.MateriauCouche(i) = "Granular material" Then
                    PoidsVolumique = 0.022
                ElseIf StructureChaussee.MateriauCouche(i) = "Sol" Or StructureChaussee.MateriauCouche(i) = "Soil" Then
                    PoidsVolumique = 0.016
                ElseIf StructureChaussee.MateriauCouche(i) = "Couche isolante" Or StructureChaussee.MateriauCouche(i) = "Insulating Layer" Then
                    PoidsVolumique = 0.0005
                End If
                StructureChaussee.ContrainteStatiqueSol(i) = StructureChaussee.EpaisseurCouche(i) / 2 * PoidsVolumique / 1000
            Else
                'contrainte des couches au-dessus
                For j = i - 1 To 1 Step -1
                    If StructureChaussee.MateriauCouche(j) = "Enrobé bitumineux" Or StructureChaussee.MateriauCouche(j) = "Asphalt mixture" Then
                        PoidsVolumique = 0.024
                    ElseIf StructureChaussee.MateriauCouche(j) = "Matériaux granulaire" Or StructureChaussee.MateriauCouche(j) = "Granular material" Then
                        PoidsVolumique = 0.022
                    ElseIf StructureChaussee.MateriauCouche(j) = "Sol" Or StructureChaussee.MateriauCouche(j) = "Soil" Then
                        PoidsVolumique = 0.016
                    ElseIf StructureChaussee.MateriauCouche(j) = "Couche isolante" Or StructureChaussee.MateriauCouche(j) = "Insulating Layer" Then
                        PoidsVolumique = 0.0005
                    End If
                    ContrainteTotal = ContrainteTotal + StructureChaussee.EpaisseurCouche(j) * PoidsVolumique / 1000
                Next j

                If StructureChaussee.MateriauCouche(i) = "Enrobé bitumineux" Or StructureChaussee.MateriauCouche(i) = "Asphalt mixture" Then
                    PoidsVolumique = 0.024
                ElseIf StructureChaussee.MateriauCouche(i) = "Matériaux granulaire" Or StructureChaussee.MateriauCouche(i) = "Granular material" Then
                    PoidsVolumique = 0.022
                ElseIf StructureChaussee.MateriauCouche(i) = "Sol" Or StructureChaussee.MateriauCouche(i) = "Soil" Then
                    PoidsVolumique = 0.016
                ElseIf StructureChaussee.MateriauCouche(i) = "Couche isolante" Or StructureChaussee.MateriauCouche(i) = "Insulating Layer" Then
                    PoidsVolumique = 0.0005
                End If

                ' The bottom layer is taken 100 below its top, matching the modulus depth used
                ' elsewhere.
                If i = NCouche Then
                    StructureChaussee.ContrainteStatiqueSol(i) = ContrainteTotal + 100 * PoidsVolumique / 1000
                Else
                    StructureChaussee.ContrainteStatiqueSol(i) = ContrainteTotal + StructureChaussee.EpaisseurCouche(i) / 2 * PoidsVolumique / 1000
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Recomputes the stress-dependent moduli of granular and soil layers for iteration k from the
    ''' principal stresses of iteration k−1, so k must be at least 1 and CalculChargeStatique must
    ''' have run; other layers are not written for index k here.
    ''' </summary>
    Public Sub CalculerModuleDesCouchesIteration(ByVal j As Integer, ByVal k As Integer)
        Dim MateriauCoucheTempo As String
        Dim NCouche, NSousCouche As Integer
        Dim BulkStress, OctaShearStress, DeviatorStress, ConfinStress, Sigma1, Sigma2, Sigma3 As Double

        For i = 1 To StructureChaussee.NCouche
            MateriauCoucheTempo = StructureChaussee.MateriauCouche(i) 'materiau
            NCouche = StructureChaussee.NiveauCouche(i) 'niveau (groupement)
            NSousCouche = StructureChaussee.SousNiveauCouche(i) 'niveau (séparation encore plus spécifique)

            'contraintes principales de l'itération précédente, moins la contrainte statique
            Sigma1 = StructureReponse(i, j, k - 1).StressPrin1 - StructureChaussee.ContrainteStatiqueSol(i)
            Sigma2 = StructureReponse(i, j, k - 1).StressPrin2 - 0.5 * StructureChaussee.ContrainteStatiqueSol(i)
            Sigma3 = StructureReponse(i, j, k - 1).StressPrin3 - 0.5 * StructureChaussee.ContrainteStatiqueSol(i)

            If MateriauCoucheTempo = "Matériaux granulaire" Or MateriauCoucheTempo = "Granular material" Then
                ' Absolute values make the bulk stress independent of sign convention; stresses
                ' 0.094, 0.017, 0.017 give a bulk stress of 0.128 and an octahedral shear of about
                ' 0.0363.
                BulkStress = Math.Abs(Sigma1) + Math.Abs(Sigma2) + Math.Abs(Sigma3)
                OctaShearStress = (1 / 3) * Math.Sqrt((Sigma1 - Sigma2) ^ 2 + (Sigma1 - Sigma3) ^ 2 + (Sigma2 - Sigma3) ^ 2)
                If NCouche = 1 Then
                    ModuleGranulaireMEPDG(i, j, k, BulkStress, OctaShearStress)
                ElseIf NCouche = 2 AndAlso NSousCouche = 1 Then
                    ' This model receives the bulk stress scaled by 1000, while the other models
                    ' take it unscaled.
                    ModuleGranulaireMellizo(i, j, k, BulkStress * 1000)
                End If
            ElseIf MateriauCoucheTempo = "Sol" Or MateriauCoucheTempo = "Soil" Then
                BulkStress = Math.Abs(Sigma1) + Math.Abs(Sigma2) + Math.Abs(Sigma3)
                ' Deviator is the difference of the absolute major and minor stresses, and the
                ' intermediate stress stands for the confining stress.
                DeviatorStress = Math.Abs(Sigma1) - Math.Abs(Sigma3)
                ConfinStress = Math.Abs(Sigma2)
                OctaShearStress = (1 / 3) * Math.Sqrt((Sigma1 - Sigma2) ^ 2 + (Sigma1 - Sigma3) ^ 2 + (Sigma2 - Sigma3) ^ 2)
                If NCouche = 1 Then
                    If NSousCouche = 1 Then
                        ModuleSolMEPDG(i, j, k, BulkStress, OctaShearStress)
                    End If
                ElseIf NCouche = 2 AndAlso NSousCouche = 1 Then
                    ModuleRahimEtGeorge(i, j, k, DeviatorStress, ConfinStress, BulkStress)
                End If
            End If
        Next
    End Sub

#Region "Module Nord Québec"
    ''' <summary>
    ''' Sigmoid master curve: an effective temperature one third into the layer sets a shift in
    ''' reduced frequency, and the sigmoid of that gives the log of the modulus. Parameters 1 to 6
    ''' of the layer drive the curve, and the result goes to ModuleE(i, j, k).
    ''' </summary>
    Public Sub CalculModuleWitczak(ByVal i As Integer, ByVal j As Integer, ByVal k As Integer, ByVal Frequence As Double)
        Dim v1, v2, v3, v4, v5, v6 As Double
        Dim w1, w2, w3, w4 As Double
        Dim Tref As Double = 10 ' °C

        v1 = StructureChaussee.Parametre(i, 1) 'Lire les 6 parametres 
        v2 = StructureChaussee.Parametre(i, 2)
        v3 = StructureChaussee.Parametre(i, 3)
        v4 = StructureChaussee.Parametre(i, 4)
        v5 = StructureChaussee.Parametre(i, 5)
        v6 = StructureChaussee.Parametre(i, 6)
        'Quelle saison On est 

        Dim Teff As Double
        Dim saison As String
        Dim Temperature As Double = StructureTemperature.TemperatureAir(j)
        Dim bp1 As Double
        Dim ModuleTemp As Double
        Dim ldp As Double
        Dim al1 As Double
        Dim al2 As Double
        Dim mm1 As Double
        Dim monpoisson As Double

        'Calcul de température effective en fonction de la température au pavement 
        Temperature = Temperature * (1.8) + 32 'Conversion en Farhenheit
        bp1 = 0
        For l = 1 To (i - 1)
            bp1 = bp1 + StructureChaussee.EpaisseurCouche(l)
        Next
        ' Depth of one third into the layer, in the thickness unit and then divided by 25.4: a
        ' first layer of 90 gives 30 / 25.4 ≈ 1.18.
        bp1 = bp1 + (StructureChaussee.EpaisseurCouche(i) * (1 / 3))
        bp1 = bp1 / 25.4 'Conversion en POUCE
        ' With air at 20 °C (68 °F) and depth 1.18, 68 × 1.193 − 6.56 + 6 − 32 = 48.56 °F above
        ' freezing, so Teff ≈ 27.0 °C.
        Teff = (Temperature * (1 + (1 / (bp1 + 4))) - (34 / (bp1 + 4)) + 6 - 32) * (5 / 9) 'Temperature effective en °C

        ' The shift is quadratic in Teff − 10 and added to log10 of the frequency; the sigmoid
        ' then keeps w3 between v1 and v1 + v2, and 10^w3 is the modulus.
        w1 = v5 * (Teff - Tref) + v6 * ((Teff - Tref) ^ 2)
        w2 = Math.Log10(Frequence) + w1
        w3 = v1 + (v2 / (1 + Math.Exp(v3 + (v4 * w2))))
        w4 = 10 ^ (w3)

        saison = StructureTemperature.NomSaison(j)
        'Calcul de poisson dynamique
        If PoissonCorregido(i) = 1 Then
            ' Poisson's ratio from modulus stays between 0.15 and 0.50; 145.038 is the psi-per-MPa
            ' factor.
            monpoisson = 0.15 + 0.35 / (1 + (Math.Exp(-12.452 + 2.291 * Math.Log10(w4 * 145.038)))) 'On convertie Pa to psi S*0.000145038
        Else
            monpoisson = StructureChaussee.PoissonCouche(i, j)
        End If

        ' Written back rounded to two decimals, so when no correction is applied the stored ratio
        ' is only rounded.
        StructureChaussee.PoissonCouche(i, j) = Math.Round(monpoisson, 2)
        StructureChaussee.ModuleE(i, j, k) = w4
    End Sub

#End Region

#Region "Original Module"
    ''' <summary>
    ''' Complex-modulus model from eight layer parameters: a temperature shift gives the reduced
    ''' time, two power terms with exponents v4 and v5 form a complex denominator, and the norm of
    ''' the resulting modulus is stored for iteration kModule.
    ''' </summary>
    Public Sub CalculModuleHuetSayegh(ByVal i As Integer, ByVal j As Integer, ByVal kModule As Integer, ByVal Frequence As Double)
        Dim v1, v2, v3, v4, v5, v6, v7, v8 As Double
        Dim w1a, w1r, w2a, w2r, w3r, w3a, w4, w5r, w5i, w5, w6 As Double
        Dim Tref As Double = 10 ' °C

        v1 = StructureChaussee.Parametre(i, 1) 'Lire les 8 paramètres
        v2 = StructureChaussee.Parametre(i, 2)
        v3 = StructureChaussee.Parametre(i, 3)
        v4 = StructureChaussee.Parametre(i, 4)
        v5 = StructureChaussee.Parametre(i, 5)
        v6 = StructureChaussee.Parametre(i, 6)
        v7 = StructureChaussee.Parametre(i, 7)
        v8 = StructureChaussee.Parametre(i, 8)

        'Quelle saison On est 

        Dim Teff As Double
        Dim saison As String
        Dim Temperature As Double = StructureTemperature.TemperatureAir(j)
        Dim bp1 As Double
        Dim ldp As Double
        Dim al1 As Double
        Dim al2 As Double
        Dim mm1 As Double
        Dim monpoisson As Double

        'Calcul de température effective en fonction de la température au pavement 
        Temperature = Temperature * (1.8) + 32 'Conversion en Farhenheit
        bp1 = 0
        For l = 1 To (i - 1)
            bp1 = bp1 + StructureChaussee.EpaisseurCouche(l)
        Next
        bp1 = bp1 + (StructureChaussee.EpaisseurCouche(i) * (1 / 3))
        bp1 = bp1 / 25.4 'Conversion en POUCE
        Teff = (Temperature * (1 + (1 / (bp1 + 4))) - (34 / (bp1 + 4)) + 6 - 32) * (5 / 9) 'Temperature effective en °C

        'Calcul de la fréquence 
        w1a = 2 * Math.PI * Frequence
        ' Angular frequency is 2πf; the shift is quadratic in Teff − 10 and scales v6 by 10^shift,
        ' so with Teff at 10 the reduced time w2r equals v6.
        w1r = v7 * (Teff - Tref) + v8 * ((Teff - Tref) ^ 2)
        ldp = Math.Log10(v6) 'LOG application sur la fonction
        w2a = ldp + w1r
        w2r = 10 ^ (w2a)
        'Calcul de E1
        w3r = (1 + ((Math.Cos(v4 * Math.PI / 2) * v3 * ((w1a * w2r) ^ (-v4)))) + ((Math.Cos(v5 * Math.PI / 2) * (w1a * w2r) ^ (-v5)))) / (v2 - v1)
        w3a = (((Math.Sin(v4 * Math.PI / 2) * v3 * ((w1a * w2r) ^ (-v4)))) + ((Math.Sin(v5 * Math.PI / 2) * (w1a * w2r) ^ (-v5)))) / (v2 - v1) 'Module d'élasticite en partie imaginaire
        w5r = v1 + (w3r) / (((w3r) ^ 2) + ((w3a) ^ 2))
        w5i = w3a / ((w3r) ^ 2 + (w3a) ^ 2) '
        ' Inverting the denominator and adding v1 gives real and imaginary parts; the stored
        ' modulus is their magnitude.
        w5 = Math.Sqrt((w5r) ^ 2 + (w5i) ^ 2) 'Module

        saison = StructureTemperature.NomSaison(j)
        'Calcul de poisson dynamique
        If PoissonCorregido(i) = 1 Then
            monpoisson = 0.15 + 0.35 / (1 + (Math.Exp(-12.452 + 2.291 * Math.Log10(w5 * 145.038)))) 'On convertie Pa to psi S*0.000145038
        Else
            monpoisson = StructureChaussee.PoissonCouche(i, j)
        End If
        'Métric
        StructureChaussee.PoissonCouche(i, j) = Math.Round(monpoisson, 2)
        StructureChaussee.ModuleE(i, j, kModule) = w5
    End Sub
#End Region

    ''' <summary>
    ''' Asphalt modulus from one exponential in the season temperature, with no depth correction: 0
    ''' °C gives 11437 and 10 °C about 6314.
    ''' </summary>
    Public Sub CalculModuleTemperatureGenerale(ByVal i As Integer, ByVal j As Double, ByVal k As Integer)
        'déterminer le type de module
        Dim Temperature, Module0, Poisson As Double

        Temperature = StructureTemperature.Temperature(j)
        Module0 = 11.437 * Math.Exp(-0.0594 * Temperature) * 1000
        'métric
        StructureChaussee.ModuleE(i, j, k) = Module0


        Dim saison As String = StructureTemperature.NomSaison(j)

        StructureChaussee.ModuleE(i, j, k) = Module0

        'Calcul de poisson dynamique
        If PoissonCorregido(i) = 1 Then
            Poisson = 0.15 + 0.35 / (1 + (Math.Exp(-12.452 + 2.291 * Math.Log10(Module0 * 145.038)))) 'On convertie Pa to psi S*0.000145038
        Else
            Poisson = StructureChaussee.PoissonCouche(i, j)
        End If

        StructureChaussee.PoissonCouche(i, j) = Math.Round(Poisson, 2)

    End Sub

#Region "Module granulaire CBR"
    ''' <summary>
    ''' Stress-dependent granular modulus k1 · pa · (θ/pa)^k2 · (τoct/pa + 1)^k3, then the seasonal
    ''' factor; k1 = 1000, k2 = 0.5, k3 = −0.1 with θ = 0.128 and τoct = 0.0363 give about 110.4.
    ''' </summary>
    Public Sub ModuleGranulaireMEPDG(ByVal i As Integer, ByVal j As Integer, ByVal k As Integer, ByVal BulkStress As Double, ByVal OctaShearStress As Double)

        Dim k1, k2, k3 As Double
        Dim PAtmospheric As Double = (101.325 / 1000) 'en MPa
        Dim ModuleTemp As Double
        Dim saison As String
        Dim FAS As Double = 1

        k1 = StructureChaussee.Parametre(i, 1)
        k2 = StructureChaussee.Parametre(i, 2)
        k3 = StructureChaussee.Parametre(i, 3)

        ModuleTemp = k1 * PAtmospheric * (BulkStress / PAtmospheric) ^ k2 * (OctaShearStress / PAtmospheric + 1) ^ k3

        StructureChaussee.ModuleE(i, j, k) = ModuleTemp
        saison = StructureTemperature.NomSaison(j)

        ' FAS columns 1 to 5 are fall, winter, early spring, late spring and summer; winter uses
        ' the frozen value 800 unless the layer lies below the insulating layer, where the fall
        ' factor applies. An unmatched season name leaves the unfactored value.
        If saison = "Automne" Or saison = "Fall" Then
            FAS = StructureChaussee.FAS(i, 1)
            StructureChaussee.ModuleE(i, j, k) = (ModuleTemp * FAS) ' module longitudinal correspondant à chaque saison 

        ElseIf saison = "Hiver" Or saison = "Winter" Then
            If InsulationLayer = -1 Then 'isolant n'est pas utilisé
                FAS = StructureChaussee.FAS(i, 2)
                StructureChaussee.ModuleE(i, j, k) = (800) ' module longitudinal correspondant à chaque saison 
            Else
                If i > InsulationLayer Then
                    FAS = StructureChaussee.FAS(i, 1)
                    StructureChaussee.ModuleE(i, j, k) = (ModuleTemp * FAS) ' module longitudinal correspondant à chaque saison 
                Else
                    FAS = StructureChaussee.FAS(i, 2)
                    StructureChaussee.ModuleE(i, j, k) = (800) ' module longitudinal correspondant à chaque saison 
                End If
            End If

        ElseIf saison = "Début Printemps" Or saison = "Early Spring" Then
            FAS = StructureChaussee.FAS(i, 3)
            StructureChaussee.ModuleE(i, j, k) = (ModuleTemp * FAS) ' module longitudinal correspondant à chaque saison 

        ElseIf saison = "Fin Printemps" Or saison = "Late Spring" Then
            FAS = StructureChaussee.FAS(i, 4)
            StructureChaussee.ModuleE(i, j, k) = (ModuleTemp * FAS) ' module longitudinal correspondant à chaque saison 

        ElseIf saison = "Été" Or saison = "Summer" Then
            FAS = StructureChaussee.FAS(i, 5)
            StructureChaussee.ModuleE(i, j, k) = (ModuleTemp * FAS) ' module longitudinal correspondant à chaque saison 

        End If

    End Sub

    ''' <summary>
    ''' Linear stress model whose slope and intercept come from regressions on nine layer
    ''' parameters; the result is adjusted by the seasonal factor like the other granular models.
    ''' </summary>
    Public Sub ModuleGranulaireMellizo(ByVal i As Integer, ByVal j As Integer, ByVal k As Integer, ByVal TotalStress As Double)

        Dim k1, k2, k3, k4, k5, k6, k7, k8, k9 As Double
        Dim ModuleTemp As Double
        Dim ModuleIntercept As Double
        Dim saison As String
        Dim FAS As Double = 1
        Dim WcWoptAdjust As Double
        Dim A1, A2, A3, A4, VMA As Double

        k1 = StructureChaussee.Parametre(i, 1) '%Gravel
        k2 = StructureChaussee.Parametre(i, 2) 'Voide remplit m3/m3
        k3 = StructureChaussee.Parametre(i, 3) 'psi
        k4 = StructureChaussee.Parametre(i, 4) '%passe 0.75mm
        k5 = StructureChaussee.Parametre(i, 5)
        k6 = StructureChaussee.Parametre(i, 6) 'Wc kg/kg
        k7 = StructureChaussee.Parametre(i, 7) 'Porosité m3/m3
        k8 = StructureChaussee.Parametre(i, 8) 'Wopt kg/kg
        k9 = StructureChaussee.Parametre(i, 9) 'Densité kg/m3

        ' Derived quantities shared by both regressions; k7 and k8 appear as divisors, so neither
        ' may be 0.
        A1 = 1 - (k8 / k7)
        A2 = A1 / (1 - A1)
        A3 = A1 * 100 + (1 - A1) * (k1)
        A4 = A1 * 100 * 100 / A3
        VMA = k9 + (100 * A2 * 1000 / k7)

        ModuleTemp = -8.9762 - (0.50796 * (k2 / A4)) + (0.02717 * k4) + ((7.72547) * (k6 / k8)) - (0.10661 * VMA) + (0.16825 * k3)
        ModuleIntercept = 672.4762 + (14.35277 * A1 * 100) - (6.21307 * A3) + (206.996) + (0.25323 * k6) - (0.55721 * k8) - (27.53324 * VMA)

        ' Modulus = slope × stress + intercept plus a correction proportional to k4 − 100, so the
        ' correction vanishes when k4 is 100.
        WcWoptAdjust = ModuleTemp * TotalStress + ModuleIntercept + (k4 - 100) * ((((3E-05) * TotalStress) + 0.0206) * (A4 - 113.636) + 0.31818)

        StructureChaussee.ModuleE(i, j, k) = WcWoptAdjust 'M0
        saison = StructureTemperature.NomSaison(j)

        If saison = "Automne" Or saison = "Fall" Then
            FAS = StructureChaussee.FAS(i, 1)
            StructureChaussee.ModuleE(i, j, k) = (WcWoptAdjust * FAS) ' module longitudinal correspondant à chaque saison 

        ElseIf saison = "Hiver" Or saison = "Winter" Then
            If InsulationLayer = -1 Then 'isolant n'est pas utilisé
                FAS = StructureChaussee.FAS(i, 2)
                StructureChaussee.ModuleE(i, j, k) = (800) ' module longitudinal correspondant à chaque saison 
            Else
                If i > InsulationLayer Then
                    FAS = StructureChaussee.FAS(i, 1)
                    StructureChaussee.ModuleE(i, j, k) = (WcWoptAdjust * FAS) ' module longitudinal correspondant à chaque saison 
                Else
                    FAS = StructureChaussee.FAS(i, 2)
                    StructureChaussee.ModuleE(i, j, k) = (800) ' module longitudinal correspondant à chaque saison 
                End If
            End If
        ElseIf saison = "Début Printemps" Or saison = "Early Spring" Then
            FAS = StructureChaussee.FAS(i, 3)
            StructureChaussee.ModuleE(i, j, k) = (WcWoptAdjust * FAS) ' module longitudinal correspondant à chaque saison 

        ElseIf saison = "Fin Printemps" Or saison = "Late Spring" Then
            FAS = StructureChaussee.FAS(i, 4)
            StructureChaussee.ModuleE(i, j, k) = (WcWoptAdjust * FAS) ' module longitudinal correspondant à chaque saison 

        ElseIf saison = "Été" Or saison = "Summer" Then
            FAS = StructureChaussee.FAS(i, 5)
            StructureChaussee.ModuleE(i, j, k) = (WcWoptAdjust * FAS) ' module longitudinal correspondant à chaque saison 

        End If

    End Sub

    ''' <summary>
    ''' Piecewise CBR relation: 10.3·CBR below 2, 13·CBR^0.69 from 2 to 15, 30.4·ln(CBR) + 1.9 from
    ''' 15; both sides give about 84.2 at 15, and CBR 10 gives about 63.7.
    ''' </summary>
    Public Sub ModuleGranulaireCBR(ByVal i As Integer, ByVal j As Integer, ByVal k As Integer)

        Dim cbr As Double

        Dim ModuleTemp As Double
        Dim saison As String
        Dim FAS As Double = 1

        cbr = StructureChaussee.Parametre(i, 1)

        If cbr < 2 Then
            ModuleTemp = 10.3 * cbr
        End If
        If 2 <= cbr And cbr < 15 Then
            ModuleTemp = 13 * (cbr ^ 0.69)
        End If
        If 15 <= cbr Then
            ModuleTemp = 30.4 * Math.Log(cbr) + 1.9
        End If

        StructureChaussee.ModuleE(i, j, k) = ModuleTemp
        saison = StructureTemperature.NomSaison(j)

        If saison = "Automne" Or saison = "Fall" Then
            FAS = StructureChaussee.FAS(i, 1)
            StructureChaussee.ModuleE(i, j, k) = (ModuleTemp * FAS) ' module longitudinal correspondant à chaque saison 

        ElseIf saison = "Hiver" Or saison = "Winter" Then
            If InsulationLayer = -1 Then 'isolant n'est pas utilisé
                FAS = StructureChaussee.FAS(i, 2)
                StructureChaussee.ModuleE(i, j, k) = (800) ' module longitudinal correspondant à chaque saison 
            Else
                If i > InsulationLayer Then
                    FAS = StructureChaussee.FAS(i, 1)
                    StructureChaussee.ModuleE(i, j, k) = (ModuleTemp * FAS) ' module longitudinal correspondant à chaque saison 
                Else
                    FAS = StructureChaussee.FAS(i, 2)
                    StructureChaussee.ModuleE(i, j, k) = (800) ' module longitudinal correspondant à chaque saison 
                End If
            End If

        ElseIf saison = "Début Printemps" Or saison = "Early Spring" Then
            FAS = StructureChaussee.FAS(i, 3)
            StructureChaussee.ModuleE(i, j, k) = (ModuleTemp * FAS) ' module longitudinal correspondant à chaque saison 

        ElseIf saison = "Fin Printemps" Or saison = "Late Spring" Then
            FAS = StructureChaussee.FAS(i, 4)
            StructureChaussee.ModuleE(i, j, k) = (ModuleTemp * FAS) ' module longitudinal correspondant à chaque saison 

        ElseIf saison = "Été" Or saison = "Summer" Then
            FAS = StructureChaussee.FAS(i, 5)
            StructureChaussee.ModuleE(i, j, k) = (ModuleTemp * FAS) ' module longitudinal correspondant à chaque saison 

        End If


    End Sub

#End Region

#Region "Module de sol: méthode non drainée"

#Region "module Mechanistic-Empirical Pavement Design Guide (MEPDG) (2004)"
    ''' <summary>
    ''' Same stress-dependent form as the granular version, but soil uses the frozen value 500 and
    ''' also treats early spring as frozen.
    ''' </summary>
    Public Sub ModuleSolMEPDG(ByVal i As Integer, ByVal j As Integer, ByVal k As Integer, ByVal BulkStress As Double, ByVal OctaShearStress As Double)

        Dim k1, k2, k3 As Double
        Dim PAtmospheric As Double = (101.325 / 1000) 'en MPa
        Dim ModuleTemp As Double = 0
        Dim saison As String
        Dim FAS As Double = 1

        k1 = StructureChaussee.Parametre(i, 1)
        k2 = StructureChaussee.Parametre(i, 2)
        k3 = StructureChaussee.Parametre(i, 3)

        ModuleTemp = k1 * PAtmospheric * (BulkStress / PAtmospheric) ^ k2 * (OctaShearStress / PAtmospheric + 1) ^ k3

        StructureChaussee.ModuleE(i, j, k) = ModuleTemp
        saison = StructureTemperature.NomSaison(j)

        If saison = "Automne" Or saison = "Fall" Then
            FAS = StructureChaussee.FAS(i, 1)
            StructureChaussee.ModuleE(i, j, k) = (ModuleTemp * FAS) ' module longitudinal correspondant à chaque saison 

        ElseIf saison = "Hiver" Or saison = "Winter" Then
            If InsulationLayer = -1 Then 'isolant n'est pas utilisé
                FAS = StructureChaussee.FAS(i, 2)
                StructureChaussee.ModuleE(i, j, k) = (500) ' module longitudinal correspondant à chaque saison 
            Else
                If i > InsulationLayer Then
                    FAS = StructureChaussee.FAS(i, 1)
                    StructureChaussee.ModuleE(i, j, k) = (ModuleTemp * FAS) ' module longitudinal correspondant à chaque saison 
                Else
                    FAS = StructureChaussee.FAS(i, 2)
                    StructureChaussee.ModuleE(i, j, k) = (500) ' module longitudinal correspondant à chaque saison 
                End If
            End If
        ElseIf saison = "Début Printemps" Or saison = "Early Spring" Then
            ' In early spring soil without insulation, or above it, stays at 500; below the
            ' insulation the fall factor applies.
            If InsulationLayer = -1 Then 'isolant n'est pas utilisé
                FAS = StructureChaussee.FAS(i, 3)
                StructureChaussee.ModuleE(i, j, k) = (500) ' module longitudinal correspondant à chaque saison 
            Else
                If i > InsulationLayer Then
                    FAS = StructureChaussee.FAS(i, 1)
                    StructureChaussee.ModuleE(i, j, k) = (ModuleTemp * FAS) ' module longitudinal correspondant à chaque saison 
                Else
                    FAS = StructureChaussee.FAS(i, 3)
                    StructureChaussee.ModuleE(i, j, k) = (500) ' module longitudinal correspondant à chaque saison 
                End If
            End If
        ElseIf saison = "Fin Printemps" Or saison = "Late Spring" Then
            FAS = StructureChaussee.FAS(i, 4)
            StructureChaussee.ModuleE(i, j, k) = (ModuleTemp * FAS) ' module longitudinal correspondant à chaque saison 

        ElseIf saison = "Été" Or saison = "Summer" Then
            FAS = StructureChaussee.FAS(i, 5)
            StructureChaussee.ModuleE(i, j, k) = (ModuleTemp * FAS) ' module longitudinal correspondant à chaque saison 

        End If
    End Sub

#End Region

#Region "module de Rahim et Georges (1990), cités par Yimsiri et al. (2004)"
    ''' <summary>
    ''' Two soil regimes chosen by parameter 1: above 35, n and m come from power ratios and the
    ''' stress term uses deviator over confining; at 35 or below, n is linear, and the stress term
    ''' uses bulk over deviator. Both scale by pa = 101.325 and then apply the seasonal factor.
    ''' </summary>
    Public Sub ModuleRahimEtGeorge(ByVal i As Integer, ByVal j As Integer, ByVal k As Integer, ByVal DeviatorStress As Double, ByVal ConfinStress As Double, ByVal BulkStress As Double)

        Dim k1, k2, k3, k4, k5, k6, k7, k8 As Double
        Dim PAtmospheric As Double = (101.325) 'en kPa
        Dim saison As String
        Dim FAS As Double = 1
        Dim TenenDhaouadiHimdingModule As Double
        Dim n, m As Double

        k1 = StructureChaussee.Parametre(i, 1) 'w%
        k2 = StructureChaussee.Parametre(i, 2) 'liquide limit %
        k3 = StructureChaussee.Parametre(i, 3) 'plasticity limit
        k4 = StructureChaussee.Parametre(i, 4) 'natural moisture content
        k5 = StructureChaussee.Parametre(i, 5) 'optimum moisture content
        k6 = StructureChaussee.Parametre(i, 6) 'clay
        k7 = StructureChaussee.Parametre(i, 7) 'plasticity index

        If k1 > 35 Then
            n = 1.12 * (k6 / k5) ^ 1.996 * (k7 / k3) ^ 0.639
            m = -0.27 * (k6 / k5) ^ 1.04 * (k3 / k2) ^ 1.46 * (k7 / k1) ^ 0.47
            TenenDhaouadiHimdingModule = n * PAtmospheric * (1 + (DeviatorStress / (1 + ConfinStress))) ^ m
            StructureChaussee.ModuleE(i, j, k) = TenenDhaouadiHimdingModule ' module longitudinal correspondant à chaque saison 
            saison = StructureTemperature.NomSaison(j)
            If saison = "Automne" Or saison = "Fall" Then
                FAS = StructureChaussee.FAS(i, 1)
                StructureChaussee.ModuleE(i, j, k) = (TenenDhaouadiHimdingModule * FAS) ' module longitudinal correspondant à chaque saison 
            ElseIf saison = "Hiver" Or saison = "Winter" Then
                If InsulationLayer = -1 Then 'isolant n'est pas utilisé
                    FAS = StructureChaussee.FAS(i, 2)
                    StructureChaussee.ModuleE(i, j, k) = (500) ' module longitudinal correspondant à chaque saison 
                Else
                    If i > InsulationLayer Then
                        FAS = StructureChaussee.FAS(i, 1)
                        StructureChaussee.ModuleE(i, j, k) = (TenenDhaouadiHimdingModule * FAS) ' module longitudinal correspondant à chaque saison 
                    Else
                        FAS = StructureChaussee.FAS(i, 2)
                        StructureChaussee.ModuleE(i, j, k) = (500) ' module longitudinal correspondant à chaque saison 
                    End If
                End If
            ElseIf saison = "Début Printemps" Or saison = "Early Spring" Then
                If InsulationLayer = -1 Then 'isolant n'est pas utilisé
                    FAS = StructureChaussee.FAS(i, 3)
                    StructureChaussee.ModuleE(i, j, k) = (500) ' module longitudinal correspondant à chaque saison 
                Else
                    If i > InsulationLayer Then
                        FAS = StructureChaussee.FAS(i, 1)
                        StructureChaussee.ModuleE(i, j, k) = (TenenDhaouadiHimdingModule * FAS) ' module longitudinal correspondant à chaque saison 
                    Else
                        FAS = StructureChaussee.FAS(i, 3)
                        StructureChaussee.ModuleE(i, j, k) = (500) ' module longitudinal correspondant à chaque saison 
                    End If
                End If
            ElseIf saison = "Fin Printemps" Or saison = "Later Spring" Then
                FAS = StructureChaussee.FAS(i, 4)
                StructureChaussee.ModuleE(i, j, k) = (TenenDhaouadiHimdingModule * FAS) ' module longitudinal correspondant à chaque saison 
            ElseIf saison = "Été" Or saison = "Summer" Then
                FAS = StructureChaussee.FAS(i, 5)
                StructureChaussee.ModuleE(i, j, k) = (TenenDhaouadiHimdingModule * FAS) ' module longitudinal correspondant à chaque saison 

            End If
            ' Ends the first regime so the second set of formulas is not applied.
            Exit Sub
        End If

        'For (W% < 35)
        n = 0.12 + 0.9 * (k6 / k5) - 0.53 * (k3 / k2) - 0.017 * k1 + 0.314 * Math.Log10(k4)
        ' k4 must exceed 1: at 1 the division by its logarithm gives infinity, and below 1 the
        ' base turns negative and the power is not a real number.
        m = 0.226 * ((k6 / k5) * (k3 / k2)) ^ (1.2385) * (k1 / Math.Log10(k4)) ^ (0.124)

        TenenDhaouadiHimdingModule = n * PAtmospheric * (1 + (BulkStress) / (1 + DeviatorStress)) ^ (m)
        StructureChaussee.ModuleE(i, j, k) = TenenDhaouadiHimdingModule
        saison = StructureTemperature.NomSaison(j)

        If saison = "Automne" Or saison = "Fall" Then
            FAS = StructureChaussee.FAS(i, 1)
            StructureChaussee.ModuleE(i, j, k) = (TenenDhaouadiHimdingModule * FAS) 'module longitudinal correspondant à chaque saison 
        End If

        If saison = "Hiver" Or saison = "Winter" Then
            If InsulationLayer = -1 Then
                FAS = StructureChaussee.FAS(i, 2)
                StructureChaussee.ModuleE(i, j, k) = (500) 'module longitudinal correspondant à chaque saison 
            ElseIf i > InsulationLayer Then
                FAS = StructureChaussee.FAS(i, 1)
                StructureChaussee.ModuleE(i, j, k) = (TenenDhaouadiHimdingModule * FAS) 'module longitudinal correspondant à chaque saison 
            Else
                FAS = StructureChaussee.FAS(i, 2)
                StructureChaussee.ModuleE(i, j, k) = (500) 'module longitudinal correspondant à chaque saison
            End If
        End If

        If saison = "Début Printemps" Or saison = "Early Spring" Then
            If InsulationLayer = -1 Then
                FAS = StructureChaussee.FAS(i, 3)
                StructureChaussee.ModuleE(i, j, k) = (500) 'module longitudinal correspondant à chaque saison
            ElseIf i > InsulationLayer Then
                FAS = StructureChaussee.FAS(i, 1)
                StructureChaussee.ModuleE(i, j, k) = (TenenDhaouadiHimdingModule * FAS) 'module longitudinal correspondant à chaque saison 
            Else
                FAS = StructureChaussee.FAS(i, 3)
                StructureChaussee.ModuleE(i, j, k) = (500) 'module longitudinal correspondant à chaque saison 
            End If
        End If

        If saison = "Fin Printemps" Or saison = "Later spring" Then
            FAS = StructureChaussee.FAS(i, 4)
            StructureChaussee.ModuleE(i, j, k) = (TenenDhaouadiHimdingModule * FAS) 'module longitudinal correspondant à chaque saison 
        End If

        If saison = "Été" Or saison = "Summer" Then
            FAS = StructureChaussee.FAS(i, 5)
            StructureChaussee.ModuleE(i, j, k) = (TenenDhaouadiHimdingModule * FAS) 'module longitudinal correspondant à chaque saison
        End If

    End Sub
#End Region

#Region "Module de Soto 1999"
    ''' <summary>
    ''' Log-linear regression for the soil modulus; b picks equation 1 or 2, and any other b leaves
    ''' the logarithm 0 and the modulus 1. With equation 1, k3 = 40, k2 = 80, k1 = 15 give a
    ''' logarithm of 2.063 and a modulus of about 115.6.
    ''' </summary>
    Public Sub ModuleSoto(ByVal i As Integer, ByVal j As Integer, ByVal k As Integer, ByVal b As Integer)
        Dim k1, k2, k3 As Double
        Dim ModuleMr_Tempo, Log10_Mr As Double
        Dim saison As String
        Dim FAS As Double = 1

        k1 = StructureChaussee.Parametre(i, 1) 'wopt
        k2 = StructureChaussee.Parametre(i, 2) 'gw%
        k3 = StructureChaussee.Parametre(i, 3) 'limite liquide

        If b = 1 Then
            Log10_Mr = 0.00514 * (k3) + 0.8278 * ((k2) / 100) - 0.298 * ((k1) / 100) ^ (0.615) + 1.288
        End If
        If b = 2 Then
            Log10_Mr = 0.2967 * Math.Log10(k3) - 3.0152 * ((k2) / 100) ^ (10) - 0.3642 * ((k1) / 100) ^ (3) + 1.505
        End If

        ModuleMr_Tempo = 10 ^ (Log10_Mr)

        StructureChaussee.ModuleE(i, j, k) = ModuleMr_Tempo
        saison = StructureTemperature.NomSaison(j)

        If saison = "Automne" Or saison = "Fall" Then
            FAS = StructureChaussee.FAS(i, 1)
            StructureChaussee.ModuleE(i, j, k) = (ModuleMr_Tempo * FAS) ' module longitudinal correspondant à chaque saison 

        ElseIf saison = "Hiver" Or saison = "Winter" Then
            If InsulationLayer = -1 Then 'isolant n'est pas utilisé
                FAS = StructureChaussee.FAS(i, 2)
                StructureChaussee.ModuleE(i, j, k) = (500) ' module longitudinal correspondant à chaque saison 
            Else
                If i > InsulationLayer Then
                    FAS = StructureChaussee.FAS(i, 1)
                    StructureChaussee.ModuleE(i, j, k) = (ModuleMr_Tempo * FAS) ' module longitudinal correspondant à chaque saison 
                Else
                    FAS = StructureChaussee.FAS(i, 2)
                    StructureChaussee.ModuleE(i, j, k) = (500) ' module longitudinal correspondant à chaque saison 
                End If
            End If
        ElseIf saison = "Début Printemps" Or saison = "Early Spring" Then
            If InsulationLayer = -1 Then 'isolant n'est pas utilisé
                FAS = StructureChaussee.FAS(i, 3)
                StructureChaussee.ModuleE(i, j, k) = (500) ' module longitudinal correspondant à chaque saison 
            Else
                If i > InsulationLayer Then
                    FAS = StructureChaussee.FAS(i, 1)
                    StructureChaussee.ModuleE(i, j, k) = (ModuleMr_Tempo * FAS) ' module longitudinal correspondant à chaque saison 
                Else
                    FAS = StructureChaussee.FAS(i, 3)
                    StructureChaussee.ModuleE(i, j, k) = (500) ' module longitudinal correspondant à chaque saison 
                End If
            End If
        ElseIf saison = "Fin Printemps" Or saison = "Late Spring" Then
            FAS = StructureChaussee.FAS(i, 4)
            StructureChaussee.ModuleE(i, j, k) = (ModuleMr_Tempo * FAS) ' module longitudinal correspondant à chaque saison 

        ElseIf saison = "Été" Or saison = "Summer" Then
            FAS = StructureChaussee.FAS(i, 5)
            StructureChaussee.ModuleE(i, j, k) = (ModuleMr_Tempo * FAS) ' module longitudinal correspondant à chaque saison 

        End If


    End Sub

    ''' <summary>
    ''' Same piecewise CBR relation as the granular version, with the soil frozen value 500 and
    ''' frozen handling in early spring.
    ''' </summary>
    Public Sub ModuleSolCBR(ByVal i As Integer, ByVal j As Integer, ByVal k As Integer)

        Dim cbr As Double

        Dim ModuleTemp As Double
        Dim saison As String
        Dim FAS As Double = 1

        cbr = StructureChaussee.Parametre(i, 1)

        If cbr < 2 Then
            ModuleTemp = 10.3 * cbr
        End If
        If 2 <= cbr And cbr < 15 Then
            ModuleTemp = 13 * (cbr ^ 0.69)
        End If
        If 15 <= cbr Then
            ModuleTemp = 30.4 * Math.Log(cbr) + 1.9
        End If

        StructureChaussee.ModuleE(i, j, k) = ModuleTemp
        saison = StructureTemperature.NomSaison(j)

        If saison = "Automne" Or saison = "Fall" Then
            FAS = StructureChaussee.FAS(i, 1)
            StructureChaussee.ModuleE(i, j, k) = (ModuleTemp * FAS) ' module longitudinal correspondant à chaque saison 

        ElseIf saison = "Hiver" Or saison = "Winter" Then
            If InsulationLayer = -1 Then 'isolant n'est pas utilisé
                FAS = StructureChaussee.FAS(i, 2)
                StructureChaussee.ModuleE(i, j, k) = (500) ' module longitudinal correspondant à chaque saison 
            Else
                If i > InsulationLayer Then
                    FAS = StructureChaussee.FAS(i, 1)
                    StructureChaussee.ModuleE(i, j, k) = (ModuleTemp * FAS) ' module longitudinal correspondant à chaque saison 
                Else
                    FAS = StructureChaussee.FAS(i, 2)
                    StructureChaussee.ModuleE(i, j, k) = (500) ' module longitudinal correspondant à chaque saison 
                End If
            End If

        ElseIf saison = "Début Printemps" Or saison = "Early Spring" Then
            If InsulationLayer = -1 Then 'isolant n'est pas utilisé
                FAS = StructureChaussee.FAS(i, 3)
                StructureChaussee.ModuleE(i, j, k) = (500) ' module longitudinal correspondant à chaque saison 
            Else
                If i > InsulationLayer Then
                    FAS = StructureChaussee.FAS(i, 1)
                    StructureChaussee.ModuleE(i, j, k) = (ModuleTemp * FAS) ' module longitudinal correspondant à chaque saison 
                Else
                    FAS = StructureChaussee.FAS(i, 3)
                    StructureChaussee.ModuleE(i, j, k) = (500) ' module longitudinal correspondant à chaque saison 
                End If
            End If

        ElseIf saison = "Fin Printemps" Or saison = "Late Spring" Then
            FAS = StructureChaussee.FAS(i, 4)
            StructureChaussee.ModuleE(i, j, k) = (ModuleTemp * FAS) ' module longitudinal correspondant à chaque saison 

        ElseIf saison = "Été" Or saison = "Summer" Then
            FAS = StructureChaussee.FAS(i, 5)
            StructureChaussee.ModuleE(i, j, k) = (ModuleTemp * FAS) ' module longitudinal correspondant à chaque saison 

        End If


    End Sub
#End Region

#End Region
#End Region

#Region "Calcul de la durée de vie"
    ''' <summary>
    ''' For season j and iteration k, reads response 1 at each of the NEvalPoints points and stores
    ''' per point either the asphalt fatigue life (NumeroVie 1, paved roads only), the soil rutting
    ''' life (2) or the vertical stress on the insulating layer (3).
    ''' </summary>
    Public Sub CalculDureeDeVie(ByVal NumeroVie As Integer, ByVal j As Integer, ByVal k As Integer)

        '##################### Variables commune pour saison ou accumulé

        Dim VieFatigue, Epsilon, VieOrniere, EpsilonZ, NombreBump(), ContrainteIsolantZ, Contraintehorizontale As Double
        Dim ModuleEnrobe, Temperature As Double

        Dim EpaisseurEnrobeCumule As Double

        '#####################  calcul durée de vie pour la FATIGUE du plancher de roulement ###############
        '###########################################################

        ' Analyse pour LEAF, en pavement FWD, en Unpaved Road

        '#####################  Paramètres enrobé ###############
        '###########################################################

        Dim k1, k2 As Double

        '#####################  Paramètres sol ###############
        '###########################################################

        Dim k3, k4 As Double

        '#####################  Paramètres isolant ###############
        '###########################################################
        Dim k5, k6, k7 As Double

        If NumeroVie = 1 And Unpaved = False Then
            k1 = StructureLoiEndommagement.ParametreFatigue(1)
            k2 = StructureLoiEndommagement.ParametreFatigue(2)
            k3 = StructureLoiEndommagement.ParametreFatigue(3)
            k4 = StructureLoiEndommagement.ParametreFatigue(4)

            Dim coucheFatigue As String

            coucheFatigue = StructureLoiEndommagement.LoiFatigue

            Dim nbCouches As Integer = StructureChaussee.NCouche

            '##########################################################################################
            '######################  Calcul durée de vie pour la FATIGUE #############################
            '##########################################################################################

            For i = 1 To NEvalPoints
                ' Horizontal strain at the point drives fatigue.
                Epsilon = AllResp(1, i).StrainX 'Lire la deformatión 

                ' The deepest asphalt layer wins; with no asphalt layer the modulus keeps its
                ' earlier value, 0 on first use.
                For l = 1 To nbCouches
                    If StructureChaussee.MateriauCouche(l) = "Enrobé bitumineux" Or StructureChaussee.MateriauCouche(l) = "Asphalt mixture" Then
                        ModuleEnrobe = StructureChaussee.ModuleE(l, j, k)
                    End If
                Next

                ' k2 = 0 selects a named law from LoiFatigue; otherwise the general law N =
                ' k1·k2·(1/ε)^k3·(1/E)^k4 applies, so k1·k2 = 0.001, k3 = 3, k4 = 0 and ε = 0.0001
                ' give 10^9.
                If k2 = 0 Then
                    If coucheFatigue = "Norwegian fatigue criteria" Then
                        Dim Epc, Epp, Hp As Double
                        Dim m1 As Double = 0
                        Dim m2 As Double = 0
                        ' m1 sums (h/10)·E^(1/3) over asphalt and m2 over asphalt plus granular:
                        ' asphalt 100 with E 8000 gives 200 to both, and granular 300 with E 125
                        ' adds 150 to m2.
                        For l = 1 To nbCouches
                            If StructureChaussee.MateriauCouche(l) = "Enrobé bitumineux" Or StructureChaussee.MateriauCouche(l) = "Asphalt mixture" Then
                                Epp = StructureChaussee.ModuleE(l, j, k)
                                Hp = StructureChaussee.EpaisseurCouche(l)
                                m1 = m1 + ((Hp / 10) * (Epp ^ (1 / 3)))
                                m2 = m2 + ((Hp / 10) * (Epp ^ (1 / 3)))
                            ElseIf StructureChaussee.MateriauCouche(l) = "Matériaux granulaire" Or StructureChaussee.MateriauCouche(l) = "Granular material" Then
                                Epp = StructureChaussee.ModuleE(l, j, k)
                                Hp = StructureChaussee.EpaisseurCouche(l)
                                m2 = m2 + ((Hp / 10) * (Epp ^ (1 / 3)))
                            End If
                        Next l

                        'variable aléatoire sur la position de la charge
                        Dim Z_fl As Double
                        If StructureTemperature.NomSaison(j) = "Début Printemps" Or StructureTemperature.NomSaison(j) = "Early Spring" Then
                            Z_fl = 2.56 - (4.03 * m1 / m2) - (0.006555 * (m2)) + (0.00743 * (m1))
                        Else
                            Z_fl = 1.99 - (3.37 * m1 / m2) - (0.00342 * (m2)) + (0.004 * (m1)) + (0.00153 * StructureChaussee.ModuleE(nbCouches, j, k))
                        End If
                        ' The load-position variable is clipped to the range −1 to 1.
                        If Z_fl < -1 Then Z_fl = -1
                        If Z_fl > 1 Then Z_fl = 1
                        '## Précision égale à 10 mm
                        Dim kVolume As Double = StructureLoiEndommagement.ParametreVolume(1)
                        Dim A As Double = StructureLoiEndommagement.ParametreVolume(2) ' variable aléatoire, voir équation 2.15
                        ' This law multiplies the strain by 1,000,000 before inverting it, unlike
                        ' the other two.
                        k2 = 10 ^ (0.3864 * Math.Log10(kVolume) * Z_fl - 0.0788 * A)

                        VieFatigue = k1 * k2 * ((1 / (Epsilon * 1000000)) ^ (k3)) * ((1 / ModuleEnrobe) ^ (k4))
                    End If
                    If coucheFatigue = "Sweden PMS Objekt" Then
                        Temperature = StructureTemperature.Temperature(j)
                        ' k2 grows with temperature in °F: 10 °C is 50 °F, so 1.16^50 ≈ 1670.
                        k2 = 1.16 ^ (1.8 * Temperature + 32)
                        VieFatigue = k1 * k2 * ((1 / Epsilon) ^ (k3)) * ((1 / ModuleEnrobe) ^ (k4))
                    End If
                Else
                    VieFatigue = k1 * k2 * ((1 / Epsilon) ^ (k3)) * ((1 / ModuleEnrobe) ^ (k4))
                End If
                ' Stored by season then point; CalculerdureedeVieFinale later reads point 1 only.
                StructureLoiEndommagement.DureedeVieFatigue(j, i) = VieFatigue

            Next

        End If

        '##########################################################################################
        '#####################  calcul durée de vie pour l'ORNIÈRE du sol #########################
        '##########################################################################################

        If NumeroVie = 2 Then
            k5 = StructureLoiEndommagement.ParametreOrniere(1)
            k6 = StructureLoiEndommagement.ParametreOrniere(2)
            k7 = StructureLoiEndommagement.ParametreOrniere(3)

            Dim nbCouches As Integer = StructureChaussee.NCouche
            For l = 1 To nbCouches
                If StructureChaussee.MateriauCouche(l) = "Sol" Or StructureChaussee.MateriauCouche(l) = "Soil" Then
                    ModuleEnrobe = StructureChaussee.ModuleE(l, j, k)
                    l = nbCouches
                End If
            Next

            For i = 1 To NEvalPoints
                EpsilonZ = AllResp(1, i).StrainZ 'Lire la deformation Z 

                ' Absolute strain keeps a compressive (negative) strain valid: k5·k6 = 10^−6, k7 =
                ' −4 and εz = 0.001 give 10^6.
                VieOrniere = k5 * k6 * ((Math.Abs(EpsilonZ)) ^ (k7))
                StructureLoiEndommagement.DureedeVieOrniere(j, i) = VieOrniere 'sauvegarder variable vieOrniere à la position i
            Next

        End If

        '###############################################################################################
        '#####################  calcul tension sur couche isolante (gel) #########################
        '###############################################################################################


        If NumeroVie = 3 Then
            Dim nbCouches As Integer = StructureChaussee.NCouche

            For l = 1 To nbCouches
                If StructureChaussee.MateriauCouche(l) = "Couche isolante" Or StructureChaussee.MateriauCouche(l) = "Insulating Layer" Then
                    ' Takes parameter 2 of the first insulating layer found; setting the loop
                    ' variable to the last index stops the search.
                    StructureLoiEndommagement.ResistanceIsolant(j) = StructureChaussee.Parametre(l, 2)
                    l = nbCouches
                End If
            Next

            For i = 1 To NEvalPoints
                ' Vertical stress scaled by 1000 and stored per point for later comparison with
                ' the resistance.
                ContrainteIsolantZ = (AllResp(1, i).StressZ) * 1000 'tension vertical

                StructureLoiEndommagement.ContrainteIsolant(j, i) = ContrainteIsolantZ
            Next

        End If

    End Sub

#End Region

#Region "Module permettant le calcul de féquivalence isolant"

#Region "Module de féquivalence thermique"
    ''' <summary>
    ''' Writes two possible messages to the same comment label: a fixed note when method 1 is
    ''' flagged, then a method 2 verdict that overwrites it when both are flagged. Method 2 builds a
    ''' required granular thickness from thickness-weighted conductivity and water content and
    ''' compares it with the actual total.
    ''' </summary>
    Public Sub CalculerEpaisseurGranulaireIsolant()

        Dim TextLabel As Label
        Dim pourcentage(), Conductiviteeffective, watercontenteffective, SommeTotal As Double
        Dim BaseFact, TMAFact, AirFact, NoSelCores, SoilFact As Double
        Dim result As Double

        If Structureisolant.PresenceIsolantMethode1 = True Then
            TextLabel = (CType(CType(FFeuilleResultat.TabControlResultat.Controls("TabPageResultat"), TabPage).Controls("GroupBoxCommentaires"), GroupBox).Controls("LabelCommentaire2"))
            TextLabel.ForeColor = SystemColors.ControlText
            If FHome.ChangeToFrancais.Checked = True Then
                TextLabel.Text = "La protection contre le givrage différentiel est assurée par une couche de matériaux granulaires supérieure au 450 mm minimum recommandé par le ministère des Transports du Québec"
            Else
                TextLabel.Text = "Protection against differential icing is provided by a layer of granular material greater than the minimum 450 mm recommended by the Ministère des Transports du Québec"
            End If
            TextLabel.Visible = True
        End If


        ' One share per granular layer, 1-based.
        ReDim pourcentage(Structureisolant.NbCoucheGranulaire)

        SommeTotal = 0
        ' Both start at 1 so the products below form thickness-weighted geometric means: layers
        ' 300 and 200 thick with conductivities 2 and 3 give 2^0.6 × 3^0.4 ≈ 2.35.
        Conductiviteeffective = 1
        watercontenteffective = 1

        If Structureisolant.PresenceIsolantMethode2 = True Then
            If Structureisolant.valide = True Then
                ' A zero total thickness would make every share NaN.
                For i = 1 To Structureisolant.NbCoucheGranulaire
                    SommeTotal = SommeTotal + Structureisolant.EpaisseurGranulaire(i)
                Next i

                For i = 1 To Structureisolant.NbCoucheGranulaire
                    pourcentage(i) = Structureisolant.EpaisseurGranulaire(i) / SommeTotal
                Next i
                For i = 1 To Structureisolant.NbCoucheGranulaire
                    Conductiviteeffective = Conductiviteeffective * ((Structureisolant.ConductiviteThermique(i)) ^ pourcentage(i))
                    watercontenteffective = watercontenteffective * ((Structureisolant.TeneurEnEau(i)) ^ pourcentage(i))
                Next i

                ' Each factor is centred on reference values (4 for Tma, 2.5 for conductivity, 50
                ' for insulation thickness), so those values cancel their terms.
                BaseFact = 23.737 * (watercontenteffective ^ (-0.134)) - 1.105 * (Structureisolant.Tma - 4) + 3.96 * (Conductiviteeffective - 2.5) + 2
                NoSelCores = 1.335 - 0.032 * watercontenteffective + 0.02 * (Structureisolant.Tma - 4) - 0.023 * (Conductiviteeffective - 2.5) + 0.0016 * (Structureisolant.EpaisseurIsolant - 50)
                TMAFact = -1.277 * Structureisolant.Tma + 24.71
                result = (NoSelCores * BaseFact * TMAFact) - Structureisolant.epaisseurEnrobe
                ' Truncation drops the fraction toward zero, so 612.8 becomes 612 mm.
                result = Math.Truncate(result)


                ' Only a requirement strictly above the existing thickness is reported as
                ' insufficient.
                If result > SommeTotal Then
                    TextLabel = (CType(CType(FFeuilleResultat.TabControlResultat.Controls("TabPageResultat"), TabPage).Controls("GroupBoxCommentaires"), GroupBox).Controls("LabelCommentaire2"))
                    TextLabel.ForeColor = Color.Red
                    If FHome.ChangeToFrancais.Checked = True Then
                        TextLabel.Text = "L'approche régionale de conception de la protection granulaire contre le givrage différentiel recommande une épaisseur minimale de " & result & " mm. La protection actuelle est insuffisante"
                    Else
                        TextLabel.Text = "The regional approach to the design of granular differential icing protection recommends a minimum thickness of " & result & " mm. The current protection is insufficient"
                    End If
                    TextLabel.Visible = True

                Else
                    TextLabel = (CType(CType(FFeuilleResultat.TabControlResultat.Controls("TabPageResultat"), TabPage).Controls("GroupBoxCommentaires"), GroupBox).Controls("LabelCommentaire2"))
                    TextLabel.ForeColor = SystemColors.ControlText
                    If FHome.ChangeToFrancais.Checked = True Then
                        TextLabel.Text = "L'approche régionale de conception de la protection granulaire contre le givrage différentiel recommande une épaisseur minimale de " & result & " mm. La protection actuelle est suffisante"
                    Else
                        TextLabel.Text = "The regional approach to the design of granular differential icing protection recommends a minimum thickness of " & result & " mm. The current protection is sufficient"
                    End If
                    TextLabel.Visible = True

                End If
            Else
                ' Without a validated frost check the required thickness is not computed and only
                ' a request to validate is shown.
                TextLabel = (CType(CType(FFeuilleResultat.TabControlResultat.Controls("TabPageResultat"), TabPage).Controls("GroupBoxCommentaires"), GroupBox).Controls("LabelCommentaire2"))
                TextLabel.ForeColor = SystemColors.ControlText
                If FHome.ChangeToFrancais.Checked = True Then
                    TextLabel.Text = "L'approche régionale de conception de la protection granulaire contre le givrage différentiel n'as pu être calculée, veuillez valider le module de vérification au gel"
                Else
                    TextLabel.Text = "The regional approach to the design of granular differential icing protection could not be calculated, please validate the freeze check module"
                End If
                TextLabel.Visible = True
            End If

        End If

    End Sub

#End Region
#End Region

End Module
