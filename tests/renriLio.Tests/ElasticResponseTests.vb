Imports renriLio
Imports Solveur = renriLio.clsCalculLineaire

''' <summary>
''' The layered elastic responses as the program computes them: the load cases and the structure
''' in the program's CalculSetup, modDemarrerCalcul.RunLEAFResponses (the call frmMain's
''' structural model makes), the solver frmMain's Load creates, results in AllResp and
''' General.FinalResp.
''' </summary>
Public Class ElasticResponseTests

    ''' <summary>One axle: tires (x, y) of equal load at pressure p (MPa) and radius a (mm), evaluated at the points x.</summary>
    Private Shared Sub Charge(p As Double, a As Double, pneus As Double(,), points As Double())
        Dim n = pneus.GetLength(0)
        ReDim CalculSetup.CallAC(1)
        NAxle = 1
        ReDim radioTires(1) : radioTires(1) = a
        With CalculSetup.CallAC(1)
            .NTires = n
            .GearLoad = n * p * Math.PI * a * a
            ReDim .TirePress(n), .TireX(n), .TireY(n)
            For i = 1 To n
                .TirePress(i) = p : .TireX(i) = pneus(i - 1, 0) : .TireY(i) = pneus(i - 1, 1)
            Next
            .NEvalPoints = points.Length
            ReDim .EvalX(points.Length), .EvalY(points.Length)
            For i = 1 To points.Length
                .EvalX(i) = points(i - 1)
            Next
        End With
    End Sub

    ''' <summary>Layers (thickness, modulus, Poisson), the last a half-space, all bonded; responses at depth z.</summary>
    Private Shared Function Reponses(z As Double, ParamArray couches As Double()()) As Solveur.LEAFAllResponses()
        Dim n = couches.Length
        With CalculSetup.LEAStructure
            .NLayers = n
            ReDim .Thick(n), .Modulus(n), .Poisson(n), .InterfaceParm(n)
            Dim haut = 0.0
            .EvalLayer = 1
            For i = 1 To n
                .Thick(i) = If(i = n, 0, couches(i - 1)(0)) : .Modulus(i) = couches(i - 1)(1)
                .Poisson(i) = couches(i - 1)(2) : .InterfaceParm(i) = 1
                If z >= haut Then .EvalLayer = i
                haut += .Thick(i)
            Next
            .EvalDepth = z
        End With
        Assert.NotNull(CalculSetup.DemarrerCalcul)
        modDemarrerCalcul.RunLEAFResponses()
        Assert.DoesNotContain("Fatal Error", If(CalculSetup.DemarrerCalcul.LEAFError, ""))
        Return Enumerable.Range(1, CalculSetup.CallAC(1).NEvalPoints).Select(Function(i) CalculSetup.AllResp(1, i)).ToArray()
    End Function

    Private Shared Sub Proche(attendu As Double, obtenu As Double, tolerance As Double)
        Assert.True(Math.Abs(obtenu - attendu) <= tolerance * Math.Abs(attendu), $"expected {attendu}, got {obtenu}")
    End Sub

    <Fact>
    Public Sub OneLayerReproducesBoussinesqOnTheAxis()
        Session(Sub(start, main)
                    Const p = 0.7, a = 150.0, E = 100.0, nu = 0.35
                    Charge(p, a, {{0.0, 0.0}}, {0.0})
                    For Each z In {75.0, 150.0, 450.0}
                        Dim r = Reponses(z, {0, E, nu})(0)
                        Proche(-p * (1 - z ^ 3 / (a * a + z * z) ^ 1.5), r.StressZ, 0.01)
                    Next
                    ' Surface deflection under the centre of a flexible circular load.
                    Proche(2 * (1 - nu * nu) * p * a / E, Reponses(0, {0, E, nu})(0).DeflZ, 0.01)
                    ' The response also reaches the program's FinalResp, row EvalLayer + 1.
                    Dim s = Reponses(150, {0, E, nu})(0)
                    Assert.Equal(150.0, General.FinalResp.Zeval(2))
                    Assert.Equal(s.StrainZ, General.FinalResp.StrainZ(2, 1))
                End Sub)
    End Sub

    <Fact>
    Public Sub EqualLayersReproduceTheHalfSpace()
        Session(Sub(start, main)
                    Charge(0.7, 150, {{0.0, 0.0}}, {0.0, 200.0, 600.0})
                    Dim couches = Reponses(250, {100, 300, 0.3}, {200, 300, 0.3}, {0, 300, 0.3})
                    Dim demiEspace = Reponses(250, {0, 300, 0.3})
                    For i = 0 To 2
                        Proche(demiEspace(i).StressZ, couches(i).StressZ, 0.01)
                        Proche(demiEspace(i).StrainZ, couches(i).StrainZ, 0.01)
                        Proche(demiEspace(i).StrainX, couches(i).StrainX, 0.02)
                        Proche(demiEspace(i).DeflZ, couches(i).DeflZ, 0.01)
                    Next
                End Sub)
    End Sub

    ''' <summary>Accueil.vb's default structure: 127/203/304/2413 mm on a half-space.</summary>
    Private Shared ReadOnly Accueil As Double()() = {
        New Double() {127, 1379, 0.35}, New Double() {203, 517.11, 0.35}, New Double() {304, 275.8, 0.35},
        New Double() {2413, 62.05, 0.35}, New Double() {0, 413.7, 0.35}}

    <Fact>
    Public Sub AccueilDefaultStructureGivesRightSignsUnderOneTireAndSymmetryUnderTwo()
        Session(Sub(start, main)
                    ' 48.645 kN at 689 kPa, evaluated at (0, 0, 635), just inside the fourth layer.
                    Dim a = Math.Sqrt(48645 / (Math.PI * 0.689))
                    Charge(0.689, a, {{0.0, 0.0}}, {0.0})
                    Assert.Equal(48645, CalculSetup.CallAC(1).GearLoad, 0)
                    Dim r = Reponses(635, Accueil)(0)
                    Assert.Equal(4, CalculSetup.LEAStructure.EvalLayer)
                    For Each v In {r.StressX, r.StressY, r.StressZ, r.StrainX, r.StrainY, r.StrainZ, r.DeflZ, r.StressPrin1, r.StressPrin3, r.StrainPrin1}
                        Assert.False(Double.IsNaN(v) OrElse Double.IsInfinity(v))
                    Next
                    Assert.InRange(r.StressZ, -0.689, -0.001)
                    Assert.True(r.StrainZ < 0)
                    Assert.True(r.DeflZ > 0)
                    Assert.True(r.StressPrin1 <= r.StressPrin2 AndAlso r.StressPrin2 <= r.StressPrin3)
                    ' Under the axis, in the soft layer below stiffer ones, the horizontal strain is
                    ' tensile where the vertical one is compressive.
                    Assert.True(r.StrainX > 0)

                    ' Duals 340 mm apart; points mirrored about the middle (x = 170).
                    Charge(0.689, 150, {{0.0, 0.0}, {340.0, 0.0}}, {-100.0, 440.0, 50.0, 290.0})
                    Dim deux = Reponses(126, Accueil)
                    For Each paire In {(0, 1), (2, 3)}
                        Proche(deux(paire.Item1).StressZ, deux(paire.Item2).StressZ, 0.001)
                        Proche(deux(paire.Item1).StrainZ, deux(paire.Item2).StrainZ, 0.001)
                        Proche(deux(paire.Item1).StrainX, deux(paire.Item2).StrainX, 0.001)
                        Proche(deux(paire.Item1).DeflZ, deux(paire.Item2).DeflZ, 0.001)
                        Proche(deux(paire.Item1).StressXZ, -deux(paire.Item2).StressXZ, 0.001)
                    Next
                End Sub)
    End Sub
End Class
