' Stand-in solver of the calculation library, written for this project from textbook layered elastic
' theory (Burmister's multilayer problem solved by Hankel transform): not the original library's code.
'
' Model: layers 1..N-1 of thickness h_i on a half-space N, each isotropic linear elastic (E_i, nu_i).
' A uniform vertical pressure p over a circle of radius a acts on the surface. With
'   u_z = Int W(m,z) J0(mr) m dm,  u_r = Int U(m,z) J1(mr) m dm,
'   sigma_z = Int S(m,z) J0(mr) m dm,  tau_rz = Int T(m,z) J1(mr) m dm,
' the Navier equations give in each layer, with x1 = m(z - top), x2 = m(z - bottom), E1 = e^-x1,
' E2 = e^x2, kappa = 3 - 4 nu and constants A, B, C, D (scaled by m):
'   mW = (A + B x1) E1 + (C + D x2) E2
'   mU = (A - kappa B + B x1) E1 - (C + kappa D + D x2) E2
'   S  = 2 mu [(-A + (1 - 2nu) B - B x1) E1 + (C + (1 - 2nu) D + D x2) E2]
'   T  = 2 mu [(-A + 2(1 - nu) B - B x1) E1 - (C + 2(1 - nu) D + D x2) E2]
'   dW/dz = (B - A - B x1) E1 + (C + D + D x2) E2
' (the half-space keeps only the terms in E1). The surface load has transform S(m,0) = -p a J1(ma)/m.
' For each m the 4(N-1)+2 constants of the unit problem S(m,0) = -1, T(m,0) = 0 come from a banded
' linear system (surface and interface conditions), the kernels at the evaluation depth are tabulated
' on a grid in m, and each response is p a Int kernel(m) J1(ma) J0|1(mr) dm by Gauss-Legendre panels,
' up to m = min(40/z, 1000/a) with a raised-cosine taper over the upper half of that range.
' Stresses: sigma_rr = sigma_z + 2 mu (eps_rr - eps_zz), sigma_tt = sigma_z + 2 mu (eps_tt - eps_zz),
' which stays valid up to nu = 0.5.

Friend NotInheritable Class MulticoucheElastique

    Private Const RaideurInterface As Double = 10.0#   ' MPa/mm, k = RaideurInterface * q / (1 - q)
    Private Const SeuilTable As Integer = 120           ' more distinct radii than this for one load radius: table in r

    ' Reduced structure (zero-thickness intermediate layers removed).
    Private nL As Integer
    Private h() As Double, zHaut() As Double
    Private mu() As Double, nu() As Double, q() As Double
    Private Lev As Integer, zEv As Double, zCalc As Double
    Private hMin As Double

    Public ModuleCouche As Double
    Public PoissonCouche As Double

    ' Kernel table on the grid s = 0, 1, 2, ... (geometric in m up to mLog, then uniform).
    Private m0 As Double, lnRho As Double, mLog As Double, dM As Double, nLog As Integer
    Private mMax As Double, aTable As Double = -1
    Private KmW(), KmU(), KWp(), KS(), KT() As Double

    Private Shared ReadOnly XG(7) As Double, WG(7) As Double

    Shared Sub New()
        ' Gauss-Legendre nodes and weights (8 points on [-1, 1]) by Newton's method on P8.
        Const n As Integer = 8
        For i As Integer = 1 To n
            Dim x As Double = Math.Cos(Math.PI * (i - 0.25) / (n + 0.5))
            Dim dp As Double = 0
            For iter As Integer = 1 To 100
                Dim p0 As Double = 1, p1 As Double = x
                For k As Integer = 2 To n
                    Dim p2 As Double = ((2 * k - 1) * x * p1 - (k - 1) * p0) / k
                    p0 = p1 : p1 = p2
                Next
                dp = n * (x * p1 - p0) / (x * x - 1)
                Dim dx As Double = p1 / dp
                x -= dx
                If Math.Abs(dx) < 1.0E-16 Then Exit For
            Next
            XG(i - 1) = x
            WG(i - 1) = 2 / ((1 - x * x) * dp * dp)
        Next
    End Sub

    Private Sub New()
    End Sub

    ''' <summary>Checks and reduces the structure; returns Nothing with a message when it is unusable.</summary>
    Public Shared Function Creer(ByVal Str As clsCalculLineaire.LEAFStrParms, ByRef Message As String) As MulticoucheElastique
        Dim N As Integer = Str.NLayers
        If N < 1 Then Message = "number of layers " & N : Return Nothing
        If Str.Modulus Is Nothing OrElse Str.Poisson Is Nothing OrElse Str.Modulus.Length <= N OrElse Str.Poisson.Length <= N Then
            Message = "moduli or Poisson's ratios not set" : Return Nothing
        End If
        If N > 1 AndAlso (Str.Thick Is Nothing OrElse Str.Thick.Length < N) Then Message = "thicknesses not set" : Return Nothing
        For i As Integer = 1 To N
            If Not (Str.Modulus(i) > 0) OrElse Double.IsInfinity(Str.Modulus(i)) Then Message = "modulus of layer " & i & " = " & Str.Modulus(i) : Return Nothing
            If Not (Str.Poisson(i) > -1 AndAlso Str.Poisson(i) <= 0.5) Then Message = "Poisson's ratio of layer " & i & " = " & Str.Poisson(i) : Return Nothing
            If i < N AndAlso (Not (Str.Thick(i) >= 0) OrElse Double.IsInfinity(Str.Thick(i))) Then Message = "thickness of layer " & i & " = " & Str.Thick(i) : Return Nothing
        Next
        If Double.IsNaN(Str.EvalDepth) OrElse Double.IsInfinity(Str.EvalDepth) Then Message = "evaluation depth " & Str.EvalDepth : Return Nothing

        Dim S As New MulticoucheElastique
        Dim z As Double = Math.Abs(Str.EvalDepth)
        ' Evaluation layer as given; when out of range, the layer holding the depth (the deeper one on an interface).
        Dim L As Integer = Str.EvalLayer
        If L < 1 OrElse L > N Then
            L = 1
            Dim zc As Double = 0
            For i As Integer = 1 To N - 1
                zc += Str.Thick(i)
                If z >= zc Then L = i + 1
            Next
        End If

        ' Keep the layers of non-zero thickness and the half-space. Interfaces in series take the weakest bond.
        Dim hs As New System.Collections.Generic.List(Of Double), Es As New System.Collections.Generic.List(Of Double)
        Dim ns As New System.Collections.Generic.List(Of Double), qs As New System.Collections.Generic.List(Of Double)
        Dim Lr As Integer = -1
        For i As Integer = 1 To N
            Dim qi As Double = 1
            If i < N AndAlso Str.InterfaceParm IsNot Nothing AndAlso Str.InterfaceParm.Length > i Then
                qi = Str.InterfaceParm(i)
                If Double.IsNaN(qi) Then qi = 1
                qi = Math.Max(0.0#, Math.Min(1.0#, qi))
            End If
            If i < N AndAlso Str.Thick(i) <= 0 Then
                If qs.Count > 0 Then qs(qs.Count - 1) = Math.Min(qs(qs.Count - 1), qi)
                If i = L Then Lr = hs.Count   ' the next kept layer, at this depth
                Continue For
            End If
            If i = L Then Lr = hs.Count
            hs.Add(If(i < N, Str.Thick(i), 0.0#)) : Es.Add(Str.Modulus(i)) : ns.Add(Str.Poisson(i)) : qs.Add(qi)
        Next
        If Lr < 0 OrElse Lr >= hs.Count Then Lr = hs.Count - 1
        S.ModuleCouche = Es(Lr)
        S.PoissonCouche = ns(Lr)

        S.nL = hs.Count
        ReDim S.h(S.nL), S.zHaut(S.nL + 1), S.mu(S.nL), S.nu(S.nL), S.q(S.nL)
        S.hMin = Double.MaxValue
        For i As Integer = 1 To S.nL
            S.h(i) = hs(i - 1)
            S.nu(i) = ns(i - 1)
            S.mu(i) = Es(i - 1) / (2 * (1 + S.nu(i)))
            S.q(i) = qs(i - 1)
            S.zHaut(i + 1) = S.zHaut(i) + S.h(i)
            If i < S.nL Then S.hMin = Math.Min(S.hMin, S.h(i))
        Next
        S.Lev = Lr + 1
        S.zEv = z
        ' The kernel of the evaluation layer is evaluated inside that layer.
        Dim zc2 As Double = Math.Max(z, S.zHaut(S.Lev))
        If S.Lev < S.nL Then zc2 = Math.Min(zc2, S.zHaut(S.Lev + 1))
        S.zCalc = zc2
        Return S
    End Function

    ' ------------------------------------------------------------------ kernels in the transform domain

    ''' <summary>Kernels mW, mU, dW/dz, S, T at the evaluation point for the unit problem, at one m.</summary>
    Private Sub Noyaux(ByVal m As Double, ByVal Mat(,) As Double, ByVal b() As Double, ByRef kmW As Double, ByRef kmU As Double, ByRef kWp As Double, ByRef kS As Double, ByRef kT As Double)
        Dim n As Integer = 4 * (nL - 1) + 2
        Array.Clear(Mat, 0, Mat.Length)
        Array.Clear(b, 0, b.Length)
        Dim c(3) As Double
        ' Surface: S = -1, T = 0 (layer 1 at its top).
        LigneS(1, 0, m, c) : Poser(Mat, 0, 1, c, 1.0#) : b(0) = -1
        LigneT(1, 0, m, c) : Poser(Mat, 1, 1, c, 1.0#)
        Dim r As Integer = 2
        For i As Integer = 1 To nL - 1
            Dim zb As Double = zHaut(i + 1)
            LigneW(i, zb, m, c) : Poser(Mat, r, i, c, 1) : LigneW(i + 1, zb, m, c) : Poser(Mat, r, i + 1, c, -1)
            LigneS(i, zb, m, c) : Poser(Mat, r + 1, i, c, 1) : LigneS(i + 1, zb, m, c) : Poser(Mat, r + 1, i + 1, c, -1)
            LigneT(i, zb, m, c) : Poser(Mat, r + 2, i, c, 1) : LigneT(i + 1, zb, m, c) : Poser(Mat, r + 2, i + 1, c, -1)
            If q(i) >= 1 Then
                LigneU(i, zb, m, c) : Poser(Mat, r + 3, i, c, 1) : LigneU(i + 1, zb, m, c) : Poser(Mat, r + 3, i + 1, c, -1)
            Else
                ' (1 - q) m T_i = k0 q (mU_(i+1) - mU_i)
                Dim k0q As Double = RaideurInterface * q(i)
                LigneT(i, zb, m, c) : Poser(Mat, r + 3, i, c, (1 - q(i)) * m)
                LigneU(i, zb, m, c) : Poser(Mat, r + 3, i, c, k0q)
                LigneU(i + 1, zb, m, c) : Poser(Mat, r + 3, i + 1, c, -k0q)
            End If
            r += 4
        Next
        Resoudre(Mat, b, n)
        Dim L As Integer = Lev
        LigneW(L, zCalc, m, c) : kmW = Produit(L, c, b)
        LigneU(L, zCalc, m, c) : kmU = Produit(L, c, b)
        LigneWp(L, zCalc, m, c) : kWp = Produit(L, c, b)
        LigneS(L, zCalc, m, c) : kS = Produit(L, c, b)
        LigneT(L, zCalc, m, c) : kT = Produit(L, c, b)
    End Sub

    Private Function Produit(ByVal i As Integer, ByVal c() As Double, ByVal x() As Double) As Double
        Dim j0 As Integer = 4 * (i - 1)
        Dim s As Double = c(0) * x(j0) + c(1) * x(j0 + 1)
        If i < nL Then s += c(2) * x(j0 + 2) + c(3) * x(j0 + 3)
        Return s
    End Function

    Private Sub Poser(ByVal Mat(,) As Double, ByVal ligne As Integer, ByVal i As Integer, ByVal c() As Double, ByVal f As Double)
        Dim j0 As Integer = 4 * (i - 1)
        Mat(ligne, j0) += f * c(0)
        Mat(ligne, j0 + 1) += f * c(1)
        If i < nL Then
            Mat(ligne, j0 + 2) += f * c(2)
            Mat(ligne, j0 + 3) += f * c(3)
        End If
    End Sub

    Private Sub Exposants(ByVal i As Integer, ByVal z As Double, ByVal m As Double, ByRef x1 As Double, ByRef e1 As Double, ByRef x2 As Double, ByRef e2 As Double)
        x1 = m * (z - zHaut(i))
        e1 = Math.Exp(-x1)
        If i < nL Then
            x2 = m * (z - zHaut(i + 1))
            e2 = Math.Exp(x2)
        Else
            x2 = 0 : e2 = 0
        End If
    End Sub

    Private Sub LigneW(ByVal i As Integer, ByVal z As Double, ByVal m As Double, ByVal c() As Double)
        Dim x1, e1, x2, e2 As Double
        Exposants(i, z, m, x1, e1, x2, e2)
        c(0) = e1 : c(1) = x1 * e1 : c(2) = e2 : c(3) = x2 * e2
    End Sub

    Private Sub LigneU(ByVal i As Integer, ByVal z As Double, ByVal m As Double, ByVal c() As Double)
        Dim x1, e1, x2, e2 As Double
        Exposants(i, z, m, x1, e1, x2, e2)
        Dim kap As Double = 3 - 4 * nu(i)
        c(0) = e1 : c(1) = (x1 - kap) * e1 : c(2) = -e2 : c(3) = -(kap + x2) * e2
    End Sub

    Private Sub LigneWp(ByVal i As Integer, ByVal z As Double, ByVal m As Double, ByVal c() As Double)
        Dim x1, e1, x2, e2 As Double
        Exposants(i, z, m, x1, e1, x2, e2)
        c(0) = -e1 : c(1) = (1 - x1) * e1 : c(2) = e2 : c(3) = (1 + x2) * e2
    End Sub

    Private Sub LigneS(ByVal i As Integer, ByVal z As Double, ByVal m As Double, ByVal c() As Double)
        Dim x1, e1, x2, e2 As Double
        Exposants(i, z, m, x1, e1, x2, e2)
        Dim g As Double = 2 * mu(i), t As Double = 1 - 2 * nu(i)
        c(0) = -g * e1 : c(1) = g * (t - x1) * e1 : c(2) = g * e2 : c(3) = g * (t + x2) * e2
    End Sub

    Private Sub LigneT(ByVal i As Integer, ByVal z As Double, ByVal m As Double, ByVal c() As Double)
        Dim x1, e1, x2, e2 As Double
        Exposants(i, z, m, x1, e1, x2, e2)
        Dim g As Double = 2 * mu(i), t As Double = 2 * (1 - nu(i))
        c(0) = -g * e1 : c(1) = g * (t - x1) * e1 : c(2) = -g * e2 : c(3) = -g * (t + x2) * e2
    End Sub

    ''' <summary>Gaussian elimination with row equilibration and partial pivoting, limited to the band.</summary>
    Private Shared Sub Resoudre(ByVal A(,) As Double, ByVal b() As Double, ByVal n As Integer)
        Const KL As Integer = 6, KU As Integer = 6
        For i As Integer = 0 To n - 1
            Dim mx As Double = 0
            For j As Integer = Math.Max(0, i - KL) To Math.Min(n - 1, i + KU)
                mx = Math.Max(mx, Math.Abs(A(i, j)))
            Next
            If mx > 0 Then
                For j As Integer = Math.Max(0, i - KL) To Math.Min(n - 1, i + KU)
                    A(i, j) /= mx
                Next
                b(i) /= mx
            End If
        Next
        For k As Integer = 0 To n - 1
            Dim iMax As Integer = Math.Min(n - 1, k + KL)
            Dim jMax As Integer = Math.Min(n - 1, k + KL + KU)
            Dim piv As Integer = k
            For i As Integer = k + 1 To iMax
                If Math.Abs(A(i, k)) > Math.Abs(A(piv, k)) Then piv = i
            Next
            If piv <> k Then
                For j As Integer = k To jMax
                    Dim t As Double = A(k, j) : A(k, j) = A(piv, j) : A(piv, j) = t
                Next
                Dim tb As Double = b(k) : b(k) = b(piv) : b(piv) = tb
            End If
            Dim d As Double = A(k, k)
            If d = 0 Then Throw New ArithmeticException("singular layer system")
            For i As Integer = k + 1 To iMax
                Dim f As Double = A(i, k) / d
                If f <> 0 Then
                    For j As Integer = k + 1 To jMax
                        A(i, j) -= f * A(k, j)
                    Next
                    b(i) -= f * b(k)
                End If
            Next
        Next
        For k As Integer = n - 1 To 0 Step -1
            Dim s As Double = b(k)
            For j As Integer = k + 1 To Math.Min(n - 1, k + KL + KU)
                s -= A(k, j) * b(j)
            Next
            b(k) = s / A(k, k)
        Next
    End Sub

    ''' <summary>Tabulates the kernels for loads of radius at least aMin.</summary>
    Private Sub Tabuler(ByVal aMin As Double)
        If aTable > 0 AndAlso aMin >= aTable Then Return
        aTable = aMin
        Dim zs As Double = zEv
        mMax = 1000 / aMin
        If zs > 0 Then mMax = Math.Min(mMax, 40 / zs)
        m0 = 0.0000001
        lnRho = 0.03
        dM = If(zs > 0, Math.Min(0.05 / zs, mMax / 800), mMax / 800)
        If hMin < Double.MaxValue Then dM = Math.Min(dM, 0.2 / Math.Max(hMin, 1))
        mLog = dM / lnRho
        nLog = Math.Max(1, CInt(Math.Ceiling(Math.Log(mLog / m0) / lnRho)))
        mLog = m0 * Math.Exp(nLog * lnRho)
        dM = mLog * lnRho
        Dim nG As Integer = nLog + CInt(Math.Ceiling(Math.Max(0, mMax - mLog) / dM)) + 3
        ReDim KmW(nG), KmU(nG), KWp(nG), KS(nG), KT(nG)
        Dim n As Integer = 4 * (nL - 1) + 2
        Dim Mat(n - 1, n - 1) As Double, b(n - 1) As Double
        For s As Integer = 0 To nG
            Noyaux(MDeS(s), Mat, b, KmW(s), KmU(s), KWp(s), KS(s), KT(s))
        Next
    End Sub

    Private Function MDeS(ByVal s As Integer) As Double
        If s <= nLog Then Return m0 * Math.Exp(s * lnRho)
        Return mLog + (s - nLog) * dM
    End Function

    ''' <summary>The seven integrals at (r, a): S J0, mW/m J0, W' J0, mU J0, T J1, mU/m J1, mU J1(mr)/(mr).</summary>
    Private Function Integrales(ByVal r As Double, ByVal a As Double) As Double()
        Dim I(6) As Double
        Dim wOsc As Double = 1.5 * Math.PI / (r + a)
        Dim wZ As Double = If(zEv > 0, 1.5 / zEv, Double.MaxValue)
        Dim wH As Double = If(hMin < Double.MaxValue, 1 / Math.Max(hMin, 1), Double.MaxValue)
        Dim wMax As Double = Math.Min(wOsc, Math.Min(wZ, wH))
        Dim b0 As Double = 0
        Dim nMax As Integer = KmW.Length - 1
        Do While b0 < mMax
            Dim w As Double = Math.Min(wMax, Math.Max(0.3 * b0, m0))
            Dim b1 As Double = Math.Min(b0 + w, mMax)
            Dim c As Double = (b0 + b1) / 2, d As Double = (b1 - b0) / 2
            For g As Integer = 0 To 7
                Dim m As Double = c + d * XG(g)
                ' Kernel interpolation (cubic, uniform in s).
                Dim s As Double
                If m < mLog Then
                    s = If(m > m0, Math.Log(m / m0) / lnRho, 0)
                Else
                    s = nLog + (m - mLog) / dM
                End If
                Dim k As Integer = CInt(Math.Floor(s))
                If k < 1 Then k = 1
                If k > nMax - 2 Then k = nMax - 2
                Dim t As Double = s - k
                Dim w0 As Double = -t * (t - 1) * (t - 2) / 6, w1 As Double = (t + 1) * (t - 1) * (t - 2) / 2
                Dim w2 As Double = -(t + 1) * t * (t - 2) / 2, w3 As Double = (t + 1) * t * (t - 1) / 6
                Dim vmW As Double = w0 * KmW(k - 1) + w1 * KmW(k) + w2 * KmW(k + 1) + w3 * KmW(k + 2)
                Dim vmU As Double = w0 * KmU(k - 1) + w1 * KmU(k) + w2 * KmU(k + 1) + w3 * KmU(k + 2)
                Dim vWp As Double = w0 * KWp(k - 1) + w1 * KWp(k) + w2 * KWp(k + 1) + w3 * KWp(k + 2)
                Dim vS As Double = w0 * KS(k - 1) + w1 * KS(k) + w2 * KS(k + 1) + w3 * KS(k + 2)
                Dim vT As Double = w0 * KT(k - 1) + w1 * KT(k) + w2 * KT(k + 1) + w3 * KT(k + 2)
                Dim j0r, j1r, j0a, j1a As Double
                Bessel01(m * r, j0r, j1r)
                Bessel01(m * a, j0a, j1a)
                Dim x As Double = m * r
                Dim j1sx As Double = If(x < 0.001, 0.5 - x * x / 16, j1r / x)
                Dim f As Double = WG(g) * d * j1a
                ' Raised-cosine taper over the upper half of the range (Gibbs oscillations near the surface).
                If m > 0.5 * mMax Then f *= 0.5 * (1 + Math.Cos(Math.PI * (2 * m / mMax - 1)))
                Dim f0 As Double = f * j0r, f1 As Double = f * j1r
                I(0) += f0 * vS
                I(1) += f0 * vmW / m
                I(2) += f0 * vWp
                I(3) += f0 * vmU
                I(4) += f1 * vT
                I(5) += f1 * vmU / m
                I(6) += f * j1sx * vmU
            Next
            b0 = b1
        Loop
        Return I
    End Function

    ''' <summary>Axisymmetric response per unit pressure at (r, a): sigma_rr, sigma_tt, sigma_zz, tau_rz, u_r, u_z.</summary>
    Private Function Axisymetrique(ByVal r As Double, ByVal a As Double) As Double()
        Dim I() As Double = Integrales(r, a)
        Dim g As Double = 2 * mu(Lev)
        Dim ett As Double = I(6) * a
        Dim err As Double = I(3) * a - ett
        Dim ezz As Double = I(2) * a
        Dim szz As Double = I(0) * a
        Return New Double() {szz + g * (err - ezz), szz + g * (ett - ezz), szz, I(4) * a, I(5) * a, I(1) * a}
    End Function

    ''' <summary>
    ''' Superposes the tires (x, y, a, p) at the points 1..n. Result (pt, k): k = 0..5 stresses
    ''' xx, yy, zz, xy, xz, yz; 6..8 displacements x, y, z.
    ''' </summary>
    Public Function Superposer(ByVal Pneus As System.Collections.Generic.List(Of Double()), ByVal EvalX() As Double, ByVal EvalY() As Double, ByVal n As Integer) As Double(,)
        Dim R(n, 8) As Double
        If Pneus.Count = 0 Then Return R
        Dim aMin As Double = Double.MaxValue
        For Each P As Double() In Pneus
            aMin = Math.Min(aMin, P(2))
        Next
        Tabuler(aMin)

        ' Distinct radii per load radius, then their responses (directly or through a table in r).
        Dim Reps As New System.Collections.Generic.Dictionary(Of Double, System.Collections.Generic.Dictionary(Of Double, Double()))
        For pt As Integer = 1 To n
            For Each P As Double() In Pneus
                Dim dx As Double = EvalX(pt) - P(0), dy As Double = EvalY(pt) - P(1)
                Dim rr As Double = Math.Sqrt(dx * dx + dy * dy)
                Dim D As System.Collections.Generic.Dictionary(Of Double, Double()) = Nothing
                If Not Reps.TryGetValue(P(2), D) Then
                    D = New System.Collections.Generic.Dictionary(Of Double, Double())
                    Reps.Add(P(2), D)
                End If
                If Not D.ContainsKey(rr) Then D.Add(rr, Nothing)
            Next
        Next
        For Each KV As System.Collections.Generic.KeyValuePair(Of Double, System.Collections.Generic.Dictionary(Of Double, Double())) In Reps
            Dim a As Double = KV.Key
            Dim Rayons As New System.Collections.Generic.List(Of Double)(KV.Value.Keys)
            If Rayons.Count > SeuilTable Then
                Dim rMax As Double = 0
                For Each rr As Double In Rayons
                    rMax = Math.Max(rMax, rr)
                Next
                Dim Tr As New System.Collections.Generic.List(Of Double), Tv As New System.Collections.Generic.List(Of Double())
                Dim x As Double = 0
                Do
                    Tr.Add(x) : Tv.Add(Axisymetrique(x, a))
                    If x > rMax AndAlso Tr.Count >= 4 Then Exit Do
                    Dim dr As Double = Math.Max(0.1 * Math.Sqrt((x - a) ^ 2 + zEv * zEv), Math.Max(0.005 * a, 0.2))
                    If x < a AndAlso x + 1.5 * dr >= a Then dr = a - x
                    x += dr
                Loop
                For Each rr As Double In Rayons
                    KV.Value(rr) = Interpoler(Tr, Tv, rr)
                Next
            Else
                For Each rr As Double In Rayons
                    KV.Value(rr) = Axisymetrique(rr, a)
                Next
            End If
        Next

        For pt As Integer = 1 To n
            For Each P As Double() In Pneus
                Dim dx As Double = EvalX(pt) - P(0), dy As Double = EvalY(pt) - P(1)
                Dim rr As Double = Math.Sqrt(dx * dx + dy * dy)
                Dim v() As Double = Reps(P(2))(rr)
                Dim pr As Double = P(3)
                Dim c As Double = 1, s As Double = 0
                If rr > 0 Then c = dx / rr : s = dy / rr
                Dim srr As Double = pr * v(0), stt As Double = pr * v(1), trz As Double = pr * v(3), ur As Double = pr * v(4)
                R(pt, 0) += srr * c * c + stt * s * s
                R(pt, 1) += srr * s * s + stt * c * c
                R(pt, 2) += pr * v(2)
                R(pt, 3) += (srr - stt) * s * c
                R(pt, 4) += trz * c
                R(pt, 5) += trz * s
                R(pt, 6) += ur * c
                R(pt, 7) += ur * s
                R(pt, 8) += pr * v(5)
            Next
        Next
        Return R
    End Function

    ''' <summary>Cubic (4-point Lagrange) interpolation in a table of radii.</summary>
    Private Shared Function Interpoler(ByVal Tr As System.Collections.Generic.List(Of Double), ByVal Tv As System.Collections.Generic.List(Of Double()), ByVal r As Double) As Double()
        Dim n As Integer = Tr.Count
        Dim k As Integer = Tr.BinarySearch(r)
        If k >= 0 Then Return Tv(k)
        k = (Not k) - 1                      ' Tr(k) < r < Tr(k + 1)
        Dim i0 As Integer = Math.Max(0, Math.Min(n - 4, k - 1))
        Dim res(5) As Double
        For i As Integer = i0 To i0 + 3
            Dim w As Double = 1
            For j As Integer = i0 To i0 + 3
                If j <> i Then w *= (r - Tr(j)) / (Tr(i) - Tr(j))
            Next
            For c As Integer = 0 To 5
                res(c) += w * Tv(i)(c)
            Next
        Next
        Return res
    End Function

    ''' <summary>Bessel functions J0(x) and J1(x), x >= 0: power series below 12, Hankel's asymptotic expansion above.</summary>
    Private Shared Sub Bessel01(ByVal x As Double, ByRef j0 As Double, ByRef j1 As Double)
        If x < 12 Then
            Dim y As Double = x * x / 4
            Dim t0 As Double = 1, t1 As Double = x / 2
            j0 = t0 : j1 = t1
            For k As Integer = 1 To 60
                t0 *= -y / (k * k)
                t1 *= -y / (k * (k + 1))
                j0 += t0 : j1 += t1
                If Math.Abs(t0) < 1.0E-17 AndAlso Math.Abs(t1) < 1.0E-17 Then Exit For
            Next
        Else
            ' P and Q of orders 0 and 1; t_k = t_(k-1) (4 nu^2 - (2k-1)^2) / (8 k x).
            Dim P0 As Double = 1, Q0 As Double = 0, P1 As Double = 1, Q1 As Double = 0
            Dim a0 As Double = 1, a1 As Double = 1
            Dim prec0 As Double = Double.MaxValue
            For k As Integer = 1 To 40
                Dim d As Double = (2 * k - 1) ^ 2
                Dim na0 As Double = a0 * (0 - d) / (8 * k * x)
                Dim na1 As Double = a1 * (4 - d) / (8 * k * x)
                If Math.Abs(na0) > prec0 Then Exit For
                a0 = na0 : a1 = na1 : prec0 = Math.Abs(na0)
                Select Case k Mod 4
                    Case 1 : Q0 += a0 : Q1 += a1
                    Case 2 : P0 -= a0 : P1 -= a1
                    Case 3 : Q0 -= a0 : Q1 -= a1
                    Case 0 : P0 += a0 : P1 += a1
                End Select
                If prec0 < 1.0E-16 AndAlso Math.Abs(a1) < 1.0E-16 Then Exit For
            Next
            Dim f As Double = Math.Sqrt(2 / (Math.PI * x))
            Dim ch As Double = x - Math.PI / 4
            Dim co As Double = Math.Cos(ch), si As Double = Math.Sin(ch)
            j0 = f * (P0 * co - Q0 * si)
            ' chi1 = chi0 - pi/2: cos chi1 = sin chi0, sin chi1 = -cos chi0
            j1 = f * (P1 * si + Q1 * co)
        End If
    End Sub

End Class
