' Fits a yearly sinusoid of air temperature to a target freezing index, then tabulates and charts
' it. The target ACTICE comes from the input index, either by a linear estimate or by adding a
' Student-table coefficient times a standard deviation, and is scaled by the coefficient N. For
' each candidate freezing duration, the amplitude and phase are set so the curve around the mean
' Tm crosses zero at day 0 and at that duration. The curve is integrated over the duration, the
' duration whose integral is closest to the target is kept, and a 0.01-day search within two days
' then refines it. The retained curve fills TableauValeur, the chart and the result boxes, and
' ActualiserlesCalculs runs last.
Option Compare Text

Partial Public Class FGel
    Inherits System.Windows.Forms.Form

    '*** Permet de créer une courbe sinusoïdale à partir de l'IG et de Tma connu
    '*** donne une courbe de l'évolution de la température de l'air en fonction du temps sur l'année

    ' variable pour creer un tableau de donnees

    Sub CreerFonctionSinus()

        ''''ATTENTION ne prends pas en compte les cas ou il meurt à 364 jours ou plus
        ''''gère le cas ou la temperature moyenne de l'air est plus petite que 0°C et mets donc un message d'erreur si c'est le cas

        Dim TableauLoiStudent(101, 3) As Double
        ' Rows are indexed by the truncated recurrence period (0 to 100), and only column 2 is
        ' read, as Kce; a period outside 0 to 100 throws IndexOutOfRangeException. Rows 0 to 2
        ' give a coefficient of 0.
        TableauLoiStudent =
          {
        {0, 0, 0},
        {1, 0, 0},
        {2, 0.5, 0},
        {3, 0.666666667, 0.430727299},
        {4, 0.75, 0.67448975},
        {5, 0.8, 0.841621234},
        {6, 0.833333333, 0.967421566},
        {7, 0.857142857, 1.067570524},
        {8, 0.875, 1.15034938},
        {9, 0.888888889, 1.220640349},
        {10, 0.9, 1.281551566},
        {11, 0.909090909, 1.335177736},
        {12, 0.916666667, 1.382994127},
        {13, 0.923076923, 1.426076872},
        {14, 0.928571429, 1.465233793},
        {15, 0.933333333, 1.501085946},
        {16, 0.9375, 1.534120544},
        {17, 0.941176471, 1.564726471},
        {18, 0.944444444, 1.593218818},
        {19, 0.947368421, 1.619856259},
        {20, 0.95, 1.644853627},
        {21, 0.952380952, 1.668391194},
        {22, 0.954545455, 1.69062163},
        {23, 0.956521739, 1.711675307},
        {24, 0.958333333, 1.731664396},
        {25, 0.96, 1.750686071},
        {26, 0.961538462, 1.768825039},
        {27, 0.962962963, 1.786155561},
        {28, 0.964285714, 1.802743091},
        {29, 0.965517241, 1.818645593},
        {30, 0.966666667, 1.833914636},
        {31, 0.967741935, 1.848596289},
        {32, 0.96875, 1.862731867},
        {33, 0.96969697, 1.876358562},
        {34, 0.970588235, 1.88950996},
        {35, 0.971428571, 1.902216496},
        {36, 0.972222222, 1.914505825},
        {37, 0.972972973, 1.926403153},
        {38, 0.973684211, 1.937931511},
        {39, 0.974358974, 1.949111997},
        {40, 0.975, 1.959963985},
        {41, 0.975609756, 1.970505303},
        {42, 0.976190476, 1.980752397},
        {43, 0.976744186, 1.990720462},
        {44, 0.977272727, 2.000423569},
        {45, 0.977777778, 2.009874772},
        {46, 0.97826087, 2.019086201},
        {47, 0.978723404, 2.028069145},
        {48, 0.979166667, 2.036834132},
        {49, 0.979591837, 2.04539099},
        {50, 0.98, 2.053748911},
        {51, 0.980392157, 2.061916501},
        {52, 0.980769231, 2.069901831},
        {53, 0.981132075, 2.077712478},
        {54, 0.981481481, 2.085355566},
        {55, 0.981818182, 2.092837799},
        {56, 0.982142857, 2.100165493},
        {57, 0.98245614, 2.107344608},
        {58, 0.982758621, 2.114380772},
        {59, 0.983050847, 2.121279302},
        {60, 0.983333333, 2.128045234},
        {61, 0.983606557, 2.134683334},
        {62, 0.983870968, 2.141198121},
        {63, 0.984126984, 2.147593884},
        {64, 0.984375, 2.153874694},
        {65, 0.984615385, 2.160044423},
        {66, 0.984848485, 2.166106753},
        {67, 0.985074627, 2.172065188},
        {68, 0.985294118, 2.177923069},
        {69, 0.985507246, 2.183683579},
        {70, 0.985714286, 2.189349756},
        {71, 0.985915493, 2.194924499},
        {72, 0.986111111, 2.200410581},
        {73, 0.98630137, 2.20581065},
        {74, 0.986486486, 2.211127241},
        {75, 0.986666667, 2.216362779},
        {76, 0.986842105, 2.221519588},
        {77, 0.987012987, 2.226599895},
        {78, 0.987179487, 2.231605835},
        {79, 0.987341772, 2.236539457},
        {80, 0.9875, 2.241402728},
        {81, 0.987654321, 2.246197536},
        {82, 0.987804878, 2.250925697},
        {83, 0.987951807, 2.255588955},
        {84, 0.988095238, 2.260188991},
        {85, 0.988235294, 2.26472742},
        {86, 0.988372093, 2.269205796},
        {87, 0.988505747, 2.273625619},
        {88, 0.988636364, 2.277988333},
        {89, 0.988764045, 2.282295329},
        {90, 0.988888889, 2.286547951},
        {91, 0.989010989, 2.290747494},
        {92, 0.989130435, 2.294895209},
        {93, 0.989247312, 2.298992304},
        {94, 0.989361702, 2.303039945},
        {95, 0.989473684, 2.307039259},
        {96, 0.989583333, 2.310991338},
        {97, 0.989690722, 2.314897235},
        {98, 0.989795918, 2.318757971},
        {99, 0.98989899, 2.322574532},
        {100, 0.99, 2.326347874}
}

        ' variable pour confirguer le tableau
        Dim col As DataColumn
        Dim Tm As Double
        Dim Tmax As Double = 0
        Dim Tmin As Double = 0

        ' variable pour creer la sinusoide
        Dim AINT As Double
        Dim ACTICE As Double
        Dim AVIRG As Double
        Dim delta As Double
        Dim Jice As Double
        Dim Tphase As Double
        Dim TphaseRetenue As Double

        ' variable pour trouver la bonne amplitude de la sinusoide
        Dim TTest As Object
        Dim AMP As Double
        Dim Jceffondre As Double
        Dim Tmac As Double
        Dim AMPceffondre As Double
        Dim Jicedegel As Double
        Dim JiceRetenu As Double
        Dim diff1 As Double

        'variable permettant de trouver l'amplitude probable
        Dim periodeRecurrence As Double
        Dim ecartType As Double

        ' Config le tableau

        TableauValeur = New DataTable("DonneeCalcul")
        ' Each call builds a fresh table, so after a run TableauValeur holds only that run's rows;
        ' the unique "jour" column allows each day number once.
        TableauValeur.Clear()

        col = New DataColumn()
        col.DataType = System.Type.GetType("System.Int32")
        col.ColumnName = "jour"
        col.ReadOnly = False
        col.Unique = True

        TableauValeur.Columns.Add(col)

        col = New DataColumn()
        col.DataType = System.Type.GetType("System.Double")
        col.ColumnName = "heure"
        col.ReadOnly = False
        col.Unique = False

        TableauValeur.Columns.Add(col)

        col = New DataColumn()
        col.DataType = System.Type.GetType("System.Double")
        col.ColumnName = "Tair"
        col.ReadOnly = False
        col.Unique = False

        TableauValeur.Columns.Add(col)

        col = New DataColumn()
        col.DataType = System.Type.GetType("System.Double")
        col.ColumnName = "Tp"
        col.ReadOnly = False
        col.Unique = False

        TableauValeur.Columns.Add(col)

        ' lecture des données
        AINT = NumericUpDownIGnMethode1.Value
        ' The sign of Tm picks the branch below: zero or positive scans durations upward, negative
        ' scans downward from 364.
        Tm = NumericUpDownTma.Value
        AVIRG = "0"
        delta = NumericUpDownCoefficientN.Value
        'calcul de CideffondreProba
        If RadioButtonIGEstimation.Checked = True Then
            ' Linear estimate: with AINT = 500 and N = 1, ACTICE = (571.5 + 220) × 1 = 791.5. If
            ' neither option is checked, ACTICE stays 0.
            ACTICE = (1.143 * AINT + 220) * delta
        End If
        If RadioButtonIGProbabiliste.Checked = True Then
            ecartType = NumericUpDownEcartTypeIG.Value
            ' The decimal part is dropped so the period can index a table row; 10.7 selects row
            ' 10.
            periodeRecurrence = Math.Truncate(NumericUpDownPeriodeRecurenceIG.Value)
            Dim Kce As Double = TableauLoiStudent(periodeRecurrence, 2)
            ' Example: period 10 reads 1.281551566; with AINT = 500 and a standard deviation of
            ' 50, 500 + 64.08 = 564.08, then times N.
            ACTICE = (AINT + Kce * ecartType) * delta
        End If

        ' début des boucles 
        Jice = 0
        ' Jceffondre holds the best simulated index so far; starting at 0 makes the first
        ' comparison against |ACTICE|, so any candidate closer than that is taken.
        Jceffondre = 0
        ' on compare Tmoy avec 0
        If Tm >= 0 Then

            TextWarningTemperature.Visible = False
            Jice = 1

            ' Coarse search over whole-day durations from 1 upward; TTest keeps the previous
            ' integral so the loop can stop once its magnitude starts to shrink.
            Do
                ' Jicedegel is still 0 on the first pass, so the first magnitude test always
                ' passes.
                TTest = Jicedegel
                ' il y a 2 cas suivant moyenne egale ou superieur à 0
                ' cas 1
                If Tm = 0 Then
                    ' With Tm = 0 the result is closed form: AMP = ACTICE·π/365, and over half a
                    ' year from phase 182.5 the integral is AMP·365/(2π)·(cos π − cos 2π) =
                    ' −ACTICE, so Jceffondre equals ACTICE exactly and the duration is 182.5 days.
                    AMP = ACTICE / 365 * Math.PI
                    Tphase = 182.5
                    Jice = 182.5
                    Jicedegel = AMP * 365 / 2 / Math.PI * (Math.Cos(2 * Math.PI * Tphase / 365) - Math.Cos(2 * Math.PI * (Tphase + Jice) / 365))
                    Jceffondre = -Jicedegel
                    Tmac = Jice
                    AMPceffondre = AMP
                    TphaseRetenue = Tphase
                    ' Forces the loop to end after this single pass (364 + 1 > 364); Tm never
                    ' changes inside the loop, so the zero case runs once.
                    Jice = 364
                Else

                    ' cas 2

                    ' calcul de AMP en partant de ( Tmoy= (2/pi)*AMP*sin(pi*(Ti_degel-Tmin)/365)
                    Dim Ampbis As Double
                    ' sqrt(1+t²)/|t| reduces to 1/|cos(π·Jice/365)|, so AMP =
                    ' Tm/|cos(π·Jice/365)|. Example: Tm = 5 and Jice = 100 give cos ≈ 0.652 and
                    ' AMP ≈ 7.67.
                    Ampbis = Math.Tan(-(Jice - 182.5) * Math.PI / 365)
                    AMP = Tm * Math.Sqrt(1 + Ampbis * Ampbis) / Math.Sqrt(Ampbis * Ampbis)

                    'calcul de Ti_degel ( Tice=-Tmoy*365/(2*pi)*Arccos(Tmoy/AMP))
                    Dim Ticetogetbis As Double
                    Ticetogetbis = -Tm / AMP
                    ' Atan(x/sqrt(1−x²)) is arcsin(x), which places the zero crossings of Tm +
                    ' AMP·sin at day 0 and day Jice. Continuing the example, arcsin(−0.652) ≈
                    ' −0.710 rad, or −41.3 days, so Tphase ≈ −41.3 + 365 − 100 = 223.7, and the
                    ' crossings at phases 223.7 and 323.7 sit symmetrically around 273.75.
                    Tphase = Math.Atan(Ticetogetbis / Math.Sqrt(-Ticetogetbis * Ticetogetbis + 1)) * 365 / 2 / Math.PI + 365 - Jice

                    'calcul IG avant gel
                    Jicedegel = Tm * Jice + AMP * 365 / 2 / Math.PI * (Math.Cos(2 * Math.PI * Tphase / 365) - Math.Cos(2 * Math.PI * (Tphase + Jice) / 365))

                    ' comparaison of AMP  
                    diff1 = -Jicedegel - ACTICE
                    ' Jicedegel is the exact integral of Tm + AMP·sin(2π(t+Tphase)/365) from 0 to
                    ' Jice, the same curve later written to Tp; it is negative while the curve is
                    ' below zero, so −Jicedegel is what gets compared with ACTICE, and diff2
                    ' measures the best candidate so far.
                    Dim diff2 As Double = Jceffondre - ACTICE
                    ' Once the integral's magnitude falls below the previous day's, longer
                    ' durations are not examined: Jice becomes 390 and the increment ends the
                    ' loop.
                    If Math.Abs(TTest) <= Math.Abs(Jicedegel) Then
                        ' Strict less-than keeps the earlier duration on ties; JiceRetenu is set
                        ' only here and seeds the fine search.
                        If Math.Abs(diff1) < Math.Abs(diff2) Then
                            Jceffondre = -Jicedegel
                            Tmac = Jice
                            AMPceffondre = AMP
                            JiceRetenu = Tmac
                            TphaseRetenue = Tphase
                        End If
                    Else
                        Jice = 390
                    End If

                End If

                ' Advances one whole day; the Tm = 0 and early-stop paths set Jice so that this
                ' step exits the loop.
                Jice = Jice + 1
            Loop While Jice <= 364

            ' test sur plus ou moins deux jours autour de i0
            Dim Jmax As Double
            Dim Jmin As Double

            ' Skipped for Tm = 0, whose closed-form result is used as is.
            If Tm <> 0 Then
                Jmin = JiceRetenu - 2
                Jmax = JiceRetenu + 2
                ' Fine search over a 4-day window in 0.01-day steps, e.g. 98 to 102 for JiceRetenu
                ' = 100. Jceffondre starts from the coarse best, so a fractional duration replaces
                ' it only if it lands closer to ACTICE, and Tmac may then be fractional.
                For Jice = Jmin To Jmax Step 0.01

                    Dim Ampbis4 As Double
                    Ampbis4 = Math.Tan(-(Jice - 182.5) * Math.PI / 365)

                    AMP = Tm * Math.Sqrt(1 + Ampbis4 * Ampbis4) / Math.Sqrt(Ampbis4 * Ampbis4)

                    Dim ticetogetbis4 As Double
                    ticetogetbis4 = -Tm / AMP
                    Tphase = Math.Atan(ticetogetbis4 / Math.Sqrt(-ticetogetbis4 * ticetogetbis4 + 1)) * 365 / 2 / Math.PI + 365 - Jice

                    Dim Jicedegel4 As Double
                    Jicedegel4 = Tm * Jice + AMP * 365 / 2 / Math.PI * (Math.Cos(2 * Math.PI * Tphase / 365) - Math.Cos(2 * Math.PI * (Tphase + Jice) / 365))
                    diff1 = -Jicedegel4 - ACTICE
                    Dim diff3 As Double = Jceffondre - ACTICE
                    If Math.Abs(diff1) < Math.Abs(diff3) Then
                        Jceffondre = -Jicedegel4
                        Tmac = Jice
                        AMPceffondre = AMP
                        TphaseRetenue = Tphase
                    End If
                Next
            End If

            ' AFFICHAGE Text

            ' creation du tableau tableau de donnee

            TableauValeur.Rows.Add()
            ' Row 0 is the start of the freezing period, where the fitted curve is 0 by
            ' construction.
            TableauValeur.Rows(0)("jour") = 0
            TableauValeur.Rows(0)("heure") = 24
            TableauValeur.Rows(0)("Tair") = 0
            TableauValeur.Rows(0)("Tp") = 0

            ' Rows after row 0, the chart and the result boxes are updated only when the chart has
            ' at least one series; otherwise the table keeps only row 0.
            If (ChartGraphique.Series.Count <> 0) Then

                Dim nbreElement As Double
                nbreElement = ChartGraphique.Series.Item(0).Points.Count
                ChartGraphique.Series.Item(0).Points.Clear()

                ' Runs only with two or more series; ChartSoulevement must then have series 0 and
                ' 1, which are cleared once per extra series.
                For i = 1 To ChartGraphique.Series.Count - 1
                    ChartGraphique.Series.Item(i).Points.Clear()
                    ChartSoulevement.Series.Item(1).Points.Clear()
                    ChartSoulevement.Series.Item(0).Points.Clear()
                Next
                ChartGraphique.Series(0).Points.AddXY(TableauValeur.Rows(0)("jour"), TableauValeur.Rows(0)("Tp"))

                ' Tmac is a Double converted to an Integer bound, so the table gets one row per
                ' whole day; the row index equals the day number because row 0 was added first.
                For i As Integer = 1 To Tmac

                    TableauValeur.Rows.Add()
                    TableauValeur.Rows(i)("jour") = i
                    TableauValeur.Rows(i)("heure") = 24
                    ' The same sinusoid whose integral was matched to ACTICE; Tair divides by N
                    ' because ACTICE was multiplied by it.
                    TableauValeur.Rows(i)("Tp") = Tm + AMPceffondre * Math.Sin(2 * Math.PI * (i + TphaseRetenue) / 365)
                    TableauValeur.Rows(i)("Tair") = TableauValeur.Rows(i)("Tp") / delta

                    ChartGraphique.Series(0).Points.AddXY(TableauValeur.Rows(i)("jour"), TableauValeur.Rows(i)("Tp"))

                    ChartGraphique.ChartAreas(0).AxisX.Minimum = FormatNumber(0, 0)
                Next

                ' trouver le temp min et max
                For i = 1 To Tmac - 2
                    ' Tmin and Tmax start at 0, so the axis range always includes zero; the last
                    ' two rows are not scanned.
                    If Tmax < TableauValeur.Rows(i)("Tp") Then
                        Tmax = TableauValeur.Rows(i)("Tp")
                    End If
                    If Tmin > TableauValeur.Rows(i)("Tp") Then
                        Tmin = TableauValeur.Rows(i)("Tp")
                    End If
                Next
                ' Rounds outward past the extremes to a multiple of 5: a maximum of 12.3 gives
                ' 2.46 → 2 → 15, a minimum of −7.8 gives −1.56 → −1 → −10, and an exact 10 still
                ' becomes 15.
                Tmax = Tmax / 5
                Tmax = (Math.Truncate(Tmax) + 1) * 5
                Tmin = Tmin / 5
                Tmin = (Math.Truncate(Tmin) - 1) * 5
                ChartGraphique.ChartAreas(0).AxisY.Minimum = FormatNumber(Tmin, 0)
                ChartGraphique.ChartAreas(0).AxisY.Maximum = FormatNumber(Tmax, 0)

                ' Shows the target index, the retained duration, the amplitude and the simulated
                ' index; the gap between the first and last is the fit error.
                TextBoxIGSolMethode1.Text = Math.Round(ACTICE, 2)
                TextBoxDureeGelMethode1.Text = Math.Round(Tmac, 1)
                TextBoxAmplitudeSinMethode1.Text = Math.Round(AMPceffondre, 2)
                TextBoxIGSolMethode1Simule.Text = Math.Round(Jceffondre, 2)

                ChartGraphique.Visible = True
                LabelPenetrationGel.Visible = True
                LabelSoulevementGel.Visible = True

            End If

        Else
            'dans ce cas la on regarde si la température à reellement suffit pour faire geler
            Jice = 364
            ' Negative mean: the coarse search runs downward from 364 days and again stops once
            ' the integral's magnitude starts to fall.
            Do
                ' A VB local declared in a loop body without an initializer keeps its value
                ' between passes, so TTest2 receives the previous pass's Jicedegel2, which is 0 on
                ' the first pass.
                Dim TTest2 As Object
                Dim Ampbis2 As Double
                Dim Ticetogetbis2 As Double
                Dim Jicedegel2 As Double
                Dim diff4 As Double

                TTest2 = Jicedegel2
                Ampbis2 = Math.Tan(-(Jice - 182.5) * Math.PI / 365)
                ' Abs keeps the amplitude positive while Tm < 0, which makes the arcsin argument
                ' −Tm/AMP positive.
                AMP = Math.Abs(Tm * Math.Sqrt(1 + Ampbis2 * Ampbis2) / Math.Sqrt(Ampbis2 * Ampbis2))
                Ticetogetbis2 = -Tm / AMP
                Tphase = Math.Atan(Ticetogetbis2 / Math.Sqrt(-Ticetogetbis2 * Ticetogetbis2 + 1)) * 365 / 2 / Math.PI + 365 - Jice
                'calcul IG avant gel
                Jicedegel2 = Tm * Jice + AMP * 365 / 2 / Math.PI * (Math.Cos(2 * Math.PI * Tphase / 365) - Math.Cos(2 * Math.PI * (Tphase + Jice) / 365))

                diff1 = -Jicedegel2 - ACTICE
                diff4 = Jceffondre - ACTICE

                ' Checked only on the first pass: the warning shows when a 364-day duration
                ' already yields an index magnitude larger than the target, and is hidden
                ' otherwise.
                If Jice = 364 Then
                    If Math.Abs(Jicedegel2) > Math.Abs(ACTICE) Then
                        TextWarningTemperature.Visible = True
                    Else
                        TextWarningTemperature.Visible = False
                    End If
                End If

                If Math.Abs(TTest2) <= Math.Abs(Jicedegel2) Then
                    If Math.Abs(diff1) < Math.Abs(diff4) Then
                        Jceffondre = -Jicedegel2
                        Tmac = Jice
                        AMPceffondre = AMP
                        JiceRetenu = Tmac
                        TphaseRetenue = Tphase
                    End If
                Else
                    ' Ends the loop: after the decrement Jice is 0 and the condition Jice >= 1
                    ' fails.
                    Jice = 1
                End If
                Jice = Jice - 1
            Loop While Jice >= 1

            ' test sur plus ou moins deux jours autour de i0
            Dim Jmax As Double
            Dim Jmin As Double


            Jmax = JiceRetenu + 2
            Jmin = JiceRetenu - 2
            ' The same 4-day, 0.01-step refinement as the positive case, scanned downward, so ties
            ' keep the longer duration found first.
            For Jice = Jmax To Jmin Step -0.01

                Dim Ampbis4 As Double
                Ampbis4 = Math.Tan(-(Jice - 182.5) * Math.PI / 365)

                AMP = Math.Abs(Tm * Math.Sqrt(1 + Ampbis4 * Ampbis4) / Math.Sqrt(Ampbis4 * Ampbis4))
                Dim ticetogetbis4 As Double
                ticetogetbis4 = -Tm / AMP
                Tphase = Math.Atan(ticetogetbis4 / Math.Sqrt(-ticetogetbis4 * ticetogetbis4 + 1)) * 365 / 2 / Math.PI + 365 - Jice
                Dim Jicedegel4 As Double
                Jicedegel4 = Tm * Jice + AMP * 365 / 2 / Math.PI * (Math.Cos(2 * Math.PI * Tphase / 365) - Math.Cos(2 * Math.PI * (Tphase + Jice) / 365))
                Dim diff3 As Double
                diff1 = -Jicedegel4 - ACTICE
                diff3 = Jceffondre - ACTICE
                If Math.Abs(diff1) < Math.Abs(diff3) Then
                    Jceffondre = -Jicedegel4
                    Tmac = Jice
                    AMPceffondre = AMP
                    TphaseRetenue = Tphase
                End If
            Next
            ' AFFICHAGE Text

            ' creation du tableau tableau de donnee

            TableauValeur.Rows.Add()
            ' From here the table, chart and text output repeat the positive-mean branch.
            TableauValeur.Rows(0)("jour") = 0
            TableauValeur.Rows(0)("heure") = 24
            TableauValeur.Rows(0)("Tair") = 0
            TableauValeur.Rows(0)("Tp") = 0

            If (ChartGraphique.Series.Count <> 0) Then

                Dim nbreElement As Double
                nbreElement = ChartGraphique.Series.Item(0).Points.Count
                ChartGraphique.Series.Item(0).Points.Clear()

                For i = 1 To ChartGraphique.Series.Count - 1
                    ChartGraphique.Series.Item(i).Points.Clear()
                    ChartSoulevement.Series.Item(1).Points.Clear()
                    ChartSoulevement.Series.Item(0).Points.Clear()
                Next

                ChartGraphique.Series(0).Points.AddXY(TableauValeur.Rows(0)("jour"), TableauValeur.Rows(0)("Tp"))

                For i As Integer = 1 To Tmac

                    TableauValeur.Rows.Add()
                    TableauValeur.Rows(i)("jour") = i
                    TableauValeur.Rows(i)("heure") = 24
                    TableauValeur.Rows(i)("Tp") = Tm + AMPceffondre * Math.Sin(2 * Math.PI * (i + TphaseRetenue) / 365)
                    TableauValeur.Rows(i)("Tair") = TableauValeur.Rows(i)("Tp") / delta

                    ChartGraphique.Series(0).Points.AddXY(TableauValeur.Rows(i)("jour"), TableauValeur.Rows(i)("Tp"))

                    ChartGraphique.ChartAreas(0).AxisX.Minimum = FormatNumber(0, 0)
                Next

                ' trouver le temp min et max
                For i = 1 To Tmac - 2
                    If Tmax < TableauValeur.Rows(i)("Tp") Then
                        Tmax = TableauValeur.Rows(i)("Tp")
                    End If
                    If Tmin > TableauValeur.Rows(i)("Tp") Then
                        Tmin = TableauValeur.Rows(i)("Tp")
                    End If
                Next
                Tmax = Tmax / 5
                Tmax = (Math.Truncate(Tmax) + 1) * 5
                Tmin = Tmin / 5
                Tmin = (Math.Truncate(Tmin) - 1) * 5
                ChartGraphique.ChartAreas(0).AxisY.Minimum = FormatNumber(Tmin, 0)
                ChartGraphique.ChartAreas(0).AxisY.Maximum = FormatNumber(Tmax, 0)

                TextBoxIGSolMethode1.Text = Math.Round(ACTICE, 2)
                TextBoxDureeGelMethode1.Text = Math.Round(Tmac, 1)
                TextBoxAmplitudeSinMethode1.Text = Math.Round(AMPceffondre, 2)
                TextBoxIGSolMethode1Simule.Text = Math.Round(Jceffondre, 2)

                ChartGraphique.Visible = True
                LabelPenetrationGel.Visible = True
                LabelSoulevementGel.Visible = True

            End If


        End If
        ' Runs after both branches, including when the chart has no series and only row 0 was
        ' written.
        ActualiserlesCalculs()

    End Sub

    ''' <summary>
    ''' Any change to the input index refits the curve.
    ''' </summary>
    Private Sub NumericUpDownIGnMethode1_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownIGnMethode1.ValueChanged
        CreerFonctionSinus()
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both radios when the selection moves, and only the one becoming
    ''' checked refits, so one toggle gives one recomputation. Enables the standard-deviation and
    ''' recurrence inputs used only by the probabilistic formula.
    ''' </summary>
    Private Sub RadioButtonIGProbabiliste_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonIGProbabiliste.CheckedChanged
        If RadioButtonIGProbabiliste.Checked = True Then
            LabelPeriodeRecurenceIG.Enabled = True
            LabelEcartTypeIG.Enabled = True
            NumericUpDownEcartTypeIG.Enabled = True
            NumericUpDownPeriodeRecurenceIG.Enabled = True
            CreerFonctionSinus()
        End If
    End Sub

    ''' <summary>
    ''' Disables the inputs the linear estimate ignores, then refits.
    ''' </summary>
    Private Sub RadioButtonIGEstimation_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonIGEstimation.CheckedChanged
        If RadioButtonIGEstimation.Checked = True Then
            LabelPeriodeRecurenceIG.Enabled = False
            LabelEcartTypeIG.Enabled = False
            NumericUpDownEcartTypeIG.Enabled = False
            NumericUpDownPeriodeRecurenceIG.Enabled = False
            CreerFonctionSinus()
        End If
    End Sub

    ''' <summary>
    ''' Refits on change even while the estimation option is selected, where this value does not
    ''' affect ACTICE.
    ''' </summary>
    Private Sub NumericUpDownEcartTypeIG_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownEcartTypeIG.ValueChanged
        CreerFonctionSinus()
    End Sub

    ''' <summary>
    ''' The period is truncated and used as a table row in the probabilistic formula, so only values
    ''' from 0 to 100 are valid there.
    ''' </summary>
    Private Sub NumericUpDownPeriodeRecurenceIG_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownPeriodeRecurenceIG.ValueChanged
        CreerFonctionSinus()
    End Sub

End Class
