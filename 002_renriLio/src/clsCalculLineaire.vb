''' <summary>
''' The program's calculation class, built on the calculation library (CalculLineaireClassLib,
''' stubs/CalculLineaireClassLib): the solver, the data structures and the load superposition are the
''' library's. This class adds the truck runs: every axle of the truck (or of the reference vehicle)
''' acts at once on the common evaluation grid, and the responses also go to General.FinalResp
''' (General.FinalResp_Reference for the reference vehicle), row EvalLayer + 1, one column per point.
''' The contact radius comes from GearLoad / NTires / TirePress; TireRadius(j) is used only where it
''' agrees with it.
''' </summary>
Public Class clsCalculLineaire
    Inherits CalculLineaireClassLib.clsCalculLineaire

    ''' <summary>
    ''' Reference vehicle (the program holds none, and its damage ratio counts it as 3 axles): three
    ''' standard 80 kN single axles with dual tires, four tires of 20 kN at 700 kPa each, tires at the
    ''' program's 4-tire positions across the axle (x = 0, 300, 2200, 2500 mm), axles 1300 mm apart
    ''' from the first axle line (y = 0, 1300, 2600 mm).
    ''' </summary>
    Private Const NEssieuxReference As Integer = 3
    Private Const ChargeEssieuReference As Double = 80000.0#      ' N
    Private Const PressionReference As Double = 0.7               ' MPa
    Private Const EspacementReference As Double = 1300.0#         ' mm
    Private Shared ReadOnly PneusXReference() As Double = {0.0#, 300.0#, 2200.0#, 2500.0#}

    Public Sub ComputeResponseErdrick(ByVal Options As LEAFoptions, ByVal NAC As Integer, ByRef AC() As LEAFACParms, ByRef Str As LEAFStrParms, ByRef UniformTemps(,) As Double, ByRef AllResp(,) As LEAFAllResponses, ByRef TireRadius() As Double)
        If ComputeCases(NAC, AC, Str, AllResp, TireRadius, True) Then
            EcrireReponses(Str, AllResp, AC(1).NEvalPoints, General.FinalResp.Zeval, General.FinalResp.StressX, General.FinalResp.StressY, General.FinalResp.StressZ, General.FinalResp.StrainX, General.FinalResp.StrainY, General.FinalResp.StrainZ, General.FinalResp.StressPrin1, General.FinalResp.StressPrin2, General.FinalResp.StressPrin3)
        End If
    End Sub

    Public Sub ComputeResponseErdrick_Reference(ByVal Options As LEAFoptions, ByVal NAC As Integer, ByRef AC() As LEAFACParms, ByRef Str As LEAFStrParms, ByRef UniformTemps(,) As Double, ByRef AllResp(,) As LEAFAllResponses, ByRef TireRadius() As Double)
        ' The reference vehicle on the truck's evaluation grid (the points of AC(1)).
        Dim RefAC() As LEAFACParms = Nothing
        If AC IsNot Nothing AndAlso NAC >= 1 AndAlso AC.Length > NAC Then
            ReDim RefAC(NEssieuxReference)
            Dim nP As Integer = PneusXReference.Length
            For j As Integer = 1 To NEssieuxReference
                With RefAC(j)
                    .NTires = nP
                    .GearLoad = ChargeEssieuReference
                    ReDim .TirePress(nP), .TireX(nP), .TireY(nP)
                    For i As Integer = 1 To nP
                        .TirePress(i) = PressionReference
                        .TireX(i) = PneusXReference(i - 1)
                        .TireY(i) = (j - 1) * EspacementReference
                    Next
                    .NEvalPoints = AC(1).NEvalPoints
                    .EvalX = AC(1).EvalX
                    .EvalY = AC(1).EvalY
                End With
            Next
        End If
        If ComputeCases(NEssieuxReference, RefAC, Str, AllResp, Nothing, True) Then
            EcrireReponses(Str, AllResp, RefAC(1).NEvalPoints, General.FinalResp_Reference.Zeval, General.FinalResp_Reference.StressX, General.FinalResp_Reference.StressY, General.FinalResp_Reference.StressZ, General.FinalResp_Reference.StrainX, General.FinalResp_Reference.StrainY, General.FinalResp_Reference.StrainZ, General.FinalResp_Reference.StressPrin1, General.FinalResp_Reference.StressPrin2, General.FinalResp_Reference.StressPrin3)
        End If
    End Sub

    ''' <summary>
    ''' Writes AllResp(1, 1..nPts) into row EvalLayer + 1 of the result arrays, with Zeval(row) = the
    ''' depth. The arrays grow to NLayers + 1 rows (the soil row the readers take) or more when the
    ''' row or the points do not fit; the rows already written stay.
    ''' </summary>
    Private Shared Sub EcrireReponses(ByRef Str As LEAFStrParms, ByVal AllResp(,) As LEAFAllResponses, ByVal nPts As Integer, ByRef Zeval() As Double, ByRef StressX(,) As Double, ByRef StressY(,) As Double, ByRef StressZ(,) As Double, ByRef StrainX(,) As Double, ByRef StrainY(,) As Double, ByRef StrainZ(,) As Double, ByRef StressPrin1(,) As Double, ByRef StressPrin2(,) As Double, ByRef StressPrin3(,) As Double)
        Dim Ligne As Integer = Math.Max(1, Str.EvalLayer) + 1
        ' Rows up to NCouche + 1 always exist, since the life laws read the soil row (i_Suelo) at once.
        Dim nLignes As Integer = Math.Max(Ligne, Str.NLayers + 1)
        If Zeval IsNot Nothing Then nLignes = Math.Max(nLignes, Zeval.Length - 1)
        If StressX IsNot Nothing Then nLignes = Math.Max(nLignes, StressX.GetUpperBound(0))
        If Zeval Is Nothing OrElse Zeval.Length <= nLignes Then ReDim Preserve Zeval(nLignes)
        Zeval(Ligne) = Math.Abs(Str.EvalDepth)
        StressX = Agrandir(StressX, nLignes, nPts) : StressY = Agrandir(StressY, nLignes, nPts) : StressZ = Agrandir(StressZ, nLignes, nPts)
        StrainX = Agrandir(StrainX, nLignes, nPts) : StrainY = Agrandir(StrainY, nLignes, nPts) : StrainZ = Agrandir(StrainZ, nLignes, nPts)
        StressPrin1 = Agrandir(StressPrin1, nLignes, nPts) : StressPrin2 = Agrandir(StressPrin2, nLignes, nPts) : StressPrin3 = Agrandir(StressPrin3, nLignes, nPts)
        For q As Integer = 1 To nPts
            With AllResp(1, q)
                StressX(Ligne, q) = .StressX : StressY(Ligne, q) = .StressY : StressZ(Ligne, q) = .StressZ
                StrainX(Ligne, q) = .StrainX : StrainY(Ligne, q) = .StrainY : StrainZ(Ligne, q) = .StrainZ
                StressPrin1(Ligne, q) = .StressPrin1 : StressPrin2(Ligne, q) = .StressPrin2 : StressPrin3(Ligne, q) = .StressPrin3
            End With
        Next
    End Sub

    ''' <summary>The array itself when it holds (nLignes, nCols), else a larger copy of it.</summary>
    Private Shared Function Agrandir(ByVal T(,) As Double, ByVal nLignes As Integer, ByVal nCols As Integer) As Double(,)
        If T IsNot Nothing AndAlso T.GetUpperBound(0) >= nLignes AndAlso T.GetUpperBound(1) >= nCols Then Return T
        Dim N(,) As Double
        If T Is Nothing Then
            ReDim N(nLignes, nCols)
        Else
            ReDim N(Math.Max(nLignes, T.GetUpperBound(0)), Math.Max(nCols, T.GetUpperBound(1)))
            For i As Integer = 0 To T.GetUpperBound(0)
                For j As Integer = 0 To T.GetUpperBound(1)
                    N(i, j) = T(i, j)
                Next
            Next
        End If
        Return N
    End Function

End Class
