' Stand-in for the external calculation library CalculLineaireClassLib, written for this project
' from its callers and from textbook layered elastic theory (it is not the original library).
' It holds the class clsCalculLineaire with the members the two programs use: the data structures
' and the Compute methods, which do the real work through the solver in MulticoucheElastique.vb
' (N elastic layers on a half-space, uniform circular tire loads, all tires superposed).
'
' Conventions: lengths mm, forces N, stresses and moduli MPa, strains dimensionless (shear strains
' StrainXY/XZ/YZ are tensor components, half the engineering shear), displacements mm.
' Tension positive, z positive downwards (DeflZ > 0 is a downward deflection).
' StressPrin1..3 and StrainPrin1..3 are in ascending algebraic order: Prin1 is the most compressive.
' Arrays are used 1-based, slot 0 unused, as the callers allocate them.
'
' InterfaceParm(i) describes the interface at the bottom of layer i, clamped to [0, 1]:
'   1 = fully bonded (u_r, u_z, sigma_z and tau_rz continuous), 0 = full slip (tau_rz = 0),
'   in between a horizontal shear spring tau_rz = k * (u_r below - u_r above) with
'   k = 10 MPa/mm * q / (1 - q), so q = 0.5 gives 10 MPa/mm and q = 0.9 gives 90 MPa/mm.
'
' The contact radius of a tire is Sqrt((GearLoad / NTires) / (Pi * TirePress(t))). A radius given by
' the caller is used only where it agrees with that value (within 1 mm or 2 %).
' AllResp is allocated on every call, even on failure; on failure LEAFError holds "Fatal Error ..."
' and the responses are zero. Nothing is thrown to the caller.

Public Class clsCalculLineaire

    Public Enum LEAFoptions
        AllResponse = 0
        AllResponses = 0
    End Enum

    Public Structure LEAFACParms
        Public GearLoad As Double          ' N, all tires of the case together
        Public NTires As Integer
        Public TirePress() As Double       ' MPa, 1..NTires
        Public TireX() As Double           ' mm, 1..NTires
        Public TireY() As Double           ' mm, 1..NTires
        Public NEvalPoints As Integer
        Public EvalX() As Double           ' mm, 1..NEvalPoints
        Public EvalY() As Double           ' mm, 1..NEvalPoints
    End Structure

    Public Structure LEAFStrParms
        Public NLayers As Integer
        Public Thick() As Double           ' mm, 1..NLayers (the last layer is a half-space)
        Public Modulus() As Double         ' MPa
        Public Poisson() As Double
        Public InterfaceParm() As Double   ' 0..1 at the bottom of layer i, 1 = bonded
        Public EvalDepth As Double         ' mm; the depth used is Abs(EvalDepth)
        Public EvalLayer As Integer        ' layer whose material holds the evaluation point
    End Structure

    Public Structure LEAFAllResponses
        Public StressX, StressY, StressZ, StressXY, StressXZ, StressYZ As Double
        Public StrainX, StrainY, StrainZ, StrainXY, StrainXZ, StrainYZ As Double
        Public DeflX, DeflY, DeflZ As Double
        Public StressPrin1, StressPrin2, StressPrin3 As Double
        Public StressMaxShear, StressOctNormal, StressOctShear As Double
        Public StrainPrin1, StrainPrin2, StrainPrin3 As Double
    End Structure

    Public Structure StructureChaussee
        Public NCouche As Integer
        Public MateriauCouche() As String
        Public EpaisseurCouche() As Double
        Public InterfaceCouche() As Double
        Public NiveauCouche() As Double
        Public SousNiveauCouche() As Double
        Public PoissonCouche(,) As Double
        Public Parametre(,) As Double
        Public FAS(,) As Double
        Public ModuleE(,,) As Double
        Public ProfondeurCalculModule() As Double
        Public ProfondeurCalculDureeDeVie() As Double
        Public ProfondeurCalculDureeDeVieGranulares() As Double
        Public ContrainteStatiqueSol() As Double
        Public verificationPresenceSol As Boolean
        Public typeMaterial() As String
        Public Valide As Integer
    End Structure

    Public Structure StructureTemperature
        Public NSaison As Integer
        Public NomSaison() As String
        Public DureeSaison() As Double
        Public Temperature() As Double
        Public TemperatureAir() As Double
        Public TypeTemperature As Integer
        Public Valide As Integer
    End Structure

    Public Structure StructureGel
        Public NCouche As Integer
        Public Valide As Integer
        Public TmoyenneAnnuelle As Double
        Public IndiceDeGel As Double
        Public EcartType As Double
        Public ResultatProfondeur As Double
        Public ResultatSoulevement As Double
        Public MateriauCouche() As String
        Public EpaisseurCouche() As Double
        Public a(), MasseVolumique(), TeneurEnEau(), PourcentageFine(), SP0(), Sr(), Ku(), Kf(), Lf(), RhoS(), SSSol(), Ks(), Chi(), Eta(), Kappau(), Kappuf() As Double
        Public TypeSol() As Integer
        Public OptKf() As Integer
        Public OptKu() As Integer
        Public ModeleAUtiliser() As Integer
        Public Hrs(), Tp(), ProfondeurGel(), Soulevement() As Double
    End Structure

    Public Structure StructureLoiEndommagement
        Public LoiFatigue As String
        Public LoiOrniere As String
        Public LoiPermDefAC As String
        Public LoiPermDefGranular As String
        Public ParametreFatigue() As Double
        Public ParametreOrniere() As Double
        Public ParametreVolume() As Double
        Public ParametrePermDefAC() As Double
        Public ParametrePermDefGranular(,) As Double
        Public DureedeVieFatigue(,) As Double
        Public DureedeVieOrniere(,) As Double
        Public DureedeVieFatigue_Reference(,) As Double
        Public DureedeVieOrniere_Reference(,) As Double
        Public DureedeVieACDeform(,) As Double
        Public DureedeVieACDeform_Reference(,) As Double
        Public DureedeVieGranular(,) As Double
        Public DureedeVieGranular_Reference(,) As Double
        Public ContrainteIsolant(,) As Double
        Public ResistanceIsolant() As Double
        Public Valide As Integer
    End Structure

    Public Structure StructureObjectifConception
        Public TypeRoute As String
        Public ClasseRoute As String
        Public ParametreNBECAS As Double
        Public Valide As Integer
    End Structure

    Public LEAFError As String = ""

    ''' <summary>Responses of each load case AC(1..NAC) at its own points; radius from load and pressure.</summary>
    Public Sub ComputeResponse(ByVal Options As LEAFoptions, ByVal NAC As Integer, ByRef AC() As LEAFACParms, ByRef Str As LEAFStrParms, ByRef WeighingStation(,) As Double, ByRef AllResp(,) As LEAFAllResponses)
        ComputeCases(NAC, AC, Str, AllResp, Nothing, False)
    End Sub

    ''' <summary>As ComputeResponse, with the contact radius TireRadius (mm) given by the caller.</summary>
    Public Sub ComputeResponseDamien(ByVal Options As LEAFoptions, ByVal NAC As Integer, ByRef AC() As LEAFACParms, ByRef Str As LEAFStrParms, ByRef WeighingStation(,) As Double, ByRef AllResp(,) As LEAFAllResponses, ByVal TireRadius As Double)
        Dim Rayons(Math.Max(NAC, 0)) As Double
        For i As Integer = 0 To Rayons.Length - 1
            Rayons(i) = TireRadius
        Next
        ComputeCases(NAC, AC, Str, AllResp, Rayons, False)
    End Sub

    ''' <summary>
    ''' Core shared by every Compute method. Allocates AllResp(NAC, max points) and fills
    ''' AllResp(ac, pt) at the point pt of case ac. With ToutesLesCharges False the response is that of
    ''' the tires of case ac; with True it is that of all tires of all cases (a whole vehicle).
    ''' Rayons(ac), when given, is the caller's contact radius for case ac (mm).
    ''' Returns False, with LEAFError set, when the results are unusable.
    ''' </summary>
    Protected Function ComputeCases(ByVal NAC As Integer, ByVal AC() As LEAFACParms, ByRef Str As LEAFStrParms, ByRef AllResp(,) As LEAFAllResponses, ByVal Rayons() As Double, ByVal ToutesLesCharges As Boolean) As Boolean
        LEAFError = ""
        Dim MaxPts As Integer = 1
        Dim CasValides As Boolean = (AC IsNot Nothing) AndAlso NAC >= 1 AndAlso AC.Length > NAC
        If CasValides Then
            For ic As Integer = 1 To NAC
                MaxPts = Math.Max(MaxPts, AC(ic).NEvalPoints)
            Next
        End If
        ReDim AllResp(Math.Max(NAC, 1), MaxPts)
        If Not CasValides Then
            LEAFError = "Fatal Error: no load case (NAC = " & NAC & ")"
            Return False
        End If

        Try
            Dim Message As String = ""
            Dim Solveur As MulticoucheElastique = MulticoucheElastique.Creer(Str, Message)
            If Solveur Is Nothing Then
                LEAFError = "Fatal Error: " & Message
                Return False
            End If

            ' The tires: centre, radius and pressure of every loaded tire of every case.
            Dim Pneus As New System.Collections.Generic.List(Of Double())
            Dim PneusDuCas(NAC) As System.Collections.Generic.List(Of Double())
            For ic As Integer = 1 To NAC
                PneusDuCas(ic) = New System.Collections.Generic.List(Of Double())
                With AC(ic)
                    If .NEvalPoints > 0 AndAlso (.EvalX Is Nothing OrElse .EvalY Is Nothing OrElse .EvalX.Length <= .NEvalPoints OrElse .EvalY.Length <= .NEvalPoints) Then
                        LEAFError = "Fatal Error: evaluation points of load case " & ic & " not set"
                        Return False
                    End If
                    If .NTires <= 0 Then Continue For
                    If .TirePress Is Nothing OrElse .TireX Is Nothing OrElse .TireY Is Nothing OrElse .TirePress.Length <= .NTires OrElse .TireX.Length <= .NTires OrElse .TireY.Length <= .NTires Then
                        LEAFError = "Fatal Error: tires of load case " & ic & " not set"
                        Return False
                    End If
                    Dim ChargePneu As Double = .GearLoad / .NTires
                    For t As Integer = 1 To .NTires
                        Dim p As Double = .TirePress(t)
                        If Not (p > 0.0#) OrElse Not (ChargePneu > 0.0#) OrElse Double.IsInfinity(p) OrElse Double.IsInfinity(ChargePneu) Then Continue For
                        Dim a As Double = Math.Sqrt(ChargePneu / (Math.PI * p))
                        If Rayons IsNot Nothing AndAlso ic < Rayons.Length Then
                            Dim ra As Double = Rayons(ic)
                            If ra > 0.0# AndAlso Math.Abs(ra - a) <= Math.Max(1.0#, 0.02 * a) Then a = ra
                        End If
                        Dim Pneu() As Double = {.TireX(t), .TireY(t), a, p}
                        PneusDuCas(ic).Add(Pneu)
                        Pneus.Add(Pneu)
                    Next
                End With
            Next

            For ic As Integer = 1 To NAC
                Dim n As Integer = AC(ic).NEvalPoints
                If n <= 0 Then Continue For
                ' A case whose points repeat those of an earlier case takes its row (whole vehicle only).
                Dim Copie As Integer = 0
                If ToutesLesCharges Then
                    For b As Integer = 1 To ic - 1
                        If MemesPoints(AC(b), AC(ic)) Then Copie = b : Exit For
                    Next
                End If
                If Copie > 0 Then
                    For pt As Integer = 1 To n
                        AllResp(ic, pt) = AllResp(Copie, pt)
                    Next
                    Continue For
                End If
                Dim Charges As System.Collections.Generic.List(Of Double()) = If(ToutesLesCharges, Pneus, PneusDuCas(ic))
                Dim Tenseurs(,) As Double = Solveur.Superposer(Charges, AC(ic).EvalX, AC(ic).EvalY, n)
                For pt As Integer = 1 To n
                    AllResp(ic, pt) = Reponse(Tenseurs, pt, Solveur.ModuleCouche, Solveur.PoissonCouche)
                Next
            Next
            Return True
        Catch ex As Exception
            ReDim AllResp(Math.Max(NAC, 1), MaxPts)
            LEAFError = "Fatal Error: " & ex.Message
            Return False
        End Try
    End Function

    Private Shared Function MemesPoints(ByRef A As LEAFACParms, ByRef B As LEAFACParms) As Boolean
        If A.NEvalPoints <> B.NEvalPoints Then Return False
        For i As Integer = 1 To A.NEvalPoints
            If A.EvalX(i) <> B.EvalX(i) OrElse A.EvalY(i) <> B.EvalY(i) Then Return False
        Next
        Return True
    End Function

    ''' <summary>All responses at one point from its stress tensor and displacement (xx, yy, zz, xy, xz, yz, ux, uy, uz).</summary>
    Private Shared Function Reponse(ByVal T(,) As Double, ByVal pt As Integer, ByVal E As Double, ByVal nu As Double) As LEAFAllResponses
        Dim R As New LEAFAllResponses
        R.StressX = T(pt, 0) : R.StressY = T(pt, 1) : R.StressZ = T(pt, 2)
        R.StressXY = T(pt, 3) : R.StressXZ = T(pt, 4) : R.StressYZ = T(pt, 5)
        R.DeflX = T(pt, 6) : R.DeflY = T(pt, 7) : R.DeflZ = T(pt, 8)
        ' Hooke's law with the material of the evaluation layer.
        Dim Trace As Double = R.StressX + R.StressY + R.StressZ
        R.StrainX = (R.StressX * (1 + nu) - nu * Trace) / E
        R.StrainY = (R.StressY * (1 + nu) - nu * Trace) / E
        R.StrainZ = (R.StressZ * (1 + nu) - nu * Trace) / E
        R.StrainXY = (1 + nu) * R.StressXY / E
        R.StrainXZ = (1 + nu) * R.StressXZ / E
        R.StrainYZ = (1 + nu) * R.StressYZ / E
        Dim v() As Double = ValeursPropres(R.StressX, R.StressY, R.StressZ, R.StressXY, R.StressXZ, R.StressYZ)
        R.StressPrin1 = v(0) : R.StressPrin2 = v(1) : R.StressPrin3 = v(2)
        R.StressMaxShear = (v(2) - v(0)) / 2
        R.StressOctNormal = (v(0) + v(1) + v(2)) / 3
        R.StressOctShear = Math.Sqrt((v(0) - v(1)) ^ 2 + (v(1) - v(2)) ^ 2 + (v(2) - v(0)) ^ 2) / 3
        v = ValeursPropres(R.StrainX, R.StrainY, R.StrainZ, R.StrainXY, R.StrainXZ, R.StrainYZ)
        R.StrainPrin1 = v(0) : R.StrainPrin2 = v(1) : R.StrainPrin3 = v(2)
        Return R
    End Function

    ''' <summary>Eigenvalues of a symmetric 3x3 tensor, ascending (trigonometric solution of the characteristic cubic).</summary>
    Private Shared Function ValeursPropres(ByVal xx As Double, ByVal yy As Double, ByVal zz As Double, ByVal xy As Double, ByVal xz As Double, ByVal yz As Double) As Double()
        Dim v(2) As Double
        Dim q As Double = (xx + yy + zz) / 3
        Dim hors As Double = xy * xy + xz * xz + yz * yz
        Dim p2 As Double = (xx - q) ^ 2 + (yy - q) ^ 2 + (zz - q) ^ 2 + 2 * hors
        Dim echelle As Double = Math.Abs(xx) + Math.Abs(yy) + Math.Abs(zz) + Math.Abs(xy) + Math.Abs(xz) + Math.Abs(yz)
        If p2 <= (1.0E-28 * echelle) ^ 2 Then
            v(0) = q : v(1) = q : v(2) = q
            Return v
        End If
        Dim p As Double = Math.Sqrt(p2 / 6)
        Dim b11 As Double = (xx - q) / p, b22 As Double = (yy - q) / p, b33 As Double = (zz - q) / p
        Dim b12 As Double = xy / p, b13 As Double = xz / p, b23 As Double = yz / p
        Dim detB As Double = b11 * (b22 * b33 - b23 * b23) - b12 * (b12 * b33 - b23 * b13) + b13 * (b12 * b23 - b22 * b13)
        Dim r As Double = Math.Max(-1.0#, Math.Min(1.0#, detB / 2))
        Dim phi As Double = Math.Acos(r) / 3
        v(2) = q + 2 * p * Math.Cos(phi)
        v(0) = q + 2 * p * Math.Cos(phi + 2 * Math.PI / 3)
        v(1) = 3 * q - v(0) - v(2)
        Array.Sort(v)
        Return v
    End Function

End Class

' Modules of the library that the programs import; nothing in them is called.
Public Module CalculLineaireClass
End Module

Public Module FonctionsDirectes
End Module

Public Module modHSMEhorizonale
End Module

Public Module modVecteurVitesse
End Module
