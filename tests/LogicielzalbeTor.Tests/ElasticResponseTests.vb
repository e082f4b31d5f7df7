Imports Logiciel_zalbeTor

''' <summary>
''' Layered elastic responses through 001's own calls: modDemarrerCalcul.RunLEAFResponses (the
''' modulus pass of the FHome calculation) and RunLEAFResponses2 (the single-load run of the
''' Accueil form), with the solver FHome's Load creates.
''' </summary>
Public Class ElasticResponseTests

    Private Shared Function Started() As FHome
        Dim h = Ui.Home()
        Assert.NotNull(CalculSetup.DemarrerCalcul)
        Return h
    End Function

    <Fact>
    Public Sub OneLayerReproducesBoussinesqOnTheAxis()
        Dim h = Started()
        Try
            Const p = 0.7, a = 150.0, E = 100.0, nu = 0.35
            ReDim CalculSetup.CallAC(1)
            With CalculSetup.CallAC(1)
                .NTires = 1 : .GearLoad = p * Math.PI * a * a
                ReDim .TirePress(1), .TireX(1), .TireY(1)
                .TirePress(1) = p
                .NEvalPoints = 1
                ReDim .EvalX(1), .EvalY(1)
            End With
            ModuleZalreno.radioTires = a
            With CalculSetup.LEAStructure
                .NLayers = 1 : .EvalLayer = 1
                ReDim .Thick(1), .Modulus(1), .Poisson(1), .InterfaceParm(1)
                .Modulus(1) = E : .Poisson(1) = nu : .InterfaceParm(1) = 1
            End With
            For Each z In {75.0, 300.0}
                CalculSetup.LEAStructure.EvalDepth = z
                modDemarrerCalcul.RunLEAFResponses()
                Dim attendu = -p * (1 - z ^ 3 / (a * a + z * z) ^ 1.5)
                Assert.InRange(CalculSetup.AllResp(1, 1).StressZ, attendu * 1.01, attendu * 0.99)
            Next
            CalculSetup.LEAStructure.EvalDepth = 0
            modDemarrerCalcul.RunLEAFResponses()
            Dim w = 2 * (1 - nu * nu) * p * a / E
            Assert.InRange(CalculSetup.AllResp(1, 1).DeflZ, w * 0.99, w * 1.01)
        Finally
            h.Hide()
        End Try
    End Sub

    <Fact>
    Public Sub AccueilDefaultStructureGivesFiniteResponsesOfTheRightSigns()
        Dim h = Started()
        Try
            ' The Accueil form's defaults: 127/203/304/2413 mm on a half-space, 48.645 kN at
            ' 689 kPa, point (0, 0, 635); the run ends on the results sheet.
            ' Its ten boxes need NLayersMax at its start value, which a FHome calculation lowers.
            modDemarrerCalcul.NLayersMax = 10
            Logiciel_zalbeTor.My.MyProject.Forms.Accueil.StartupDefaultsLoad()
            modDemarrerCalcul.RunLEAFResponses2()
            Assert.Equal(5, CalculSetup.LEAStructure.NLayers)
            Assert.Equal(4, CalculSetup.LEAStructure.EvalLayer)
            Dim r = CalculSetup.AllResp(1, 1)
            For Each v In {r.StressX, r.StressY, r.StressZ, r.StrainX, r.StrainZ, r.DeflZ, r.StressPrin1, r.StressPrin3}
                Assert.False(Double.IsNaN(v) OrElse Double.IsInfinity(v))
            Next
            Assert.InRange(r.StressZ, -0.689, -0.001)
            Assert.True(r.StrainZ < 0)
            Assert.True(r.DeflZ > 0)
            Assert.True(r.StressPrin1 <= r.StressPrin2 AndAlso r.StressPrin2 <= r.StressPrin3)
            Assert.True(Logiciel_zalbeTor.My.MyProject.Forms.FFeuilleResultat.Visible)
        Finally
            If Application.OpenForms.OfType(Of FFeuilleResultat)().Any() Then Logiciel_zalbeTor.My.MyProject.Forms.FFeuilleResultat.Close()
            h.Hide()
        End Try
    End Sub
End Class
