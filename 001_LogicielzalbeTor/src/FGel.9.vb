' Drives one frost run of the form: the freezing index from the selected tab only decides whether
' the run goes ahead, while the simulation itself is fed from the hourly rows in the form-level
' TableauValeur. Before LancerCalculGel is called, StructureGel must already hold NCouche,
' MateriauCouche and EpaisseurCouche. NuevaCapa must also be filled, because its entries equal to
' 1 give the number of layers read from the form. The method writes layer values and the time
' series into StructureGel, then passes them to SSR_zalbeTor through inputDataSSR before calling
' calculate. Option Compare Text makes every string test here ignore case, including tab names,
' material names and layer labels.
Option Compare Text

Partial Public Class FGel
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the chosen freezing-index method, locates the asphalt and soil interfaces in
    ''' StructureGel, copies the per-layer inputs from the form, runs SSR_zalbeTor, and plots frost
    ''' depth, heave and interface positions against day. It returns early, leaving the charts
    ''' untouched, when the index is zero or negative or when calculate returns -1.
    ''' </summary>
    Private Sub LancerCalculGel()

        ' Ncouchedep sizes every per-layer array below, so the later loop over Ncapas needs Ncapas
        ' to be no larger than StructureGel.NCouche; index 0 of each array is never filled.
        Dim Ncouchedep As Integer = StructureGel.NCouche

        ' ajout is a Single that collects the freezing index from whichever tab is selected; it is
        ' used only in the gate further down that decides whether the run continues.
        Dim ajout As Single
        Dim TabControleMethodeGel As TabPage
        Dim Colonnenew As DataColumn
        Dim NBL As Integer

        Dim a(Ncouchedep) As Double

        Dim Wc(Ncouchedep) As Double
        Dim dz(Ncouchedep) As Double
        Dim rho(Ncouchedep) As Double
        Dim ku(Ncouchedep) As Double
        Dim kf(Ncouchedep) As Double
        Dim We(Ncouchedep) As Double
        Dim Wi(Ncouchedep) As Double
        Dim Sp0(Ncouchedep) As Double
        Dim Csa(Ncouchedep) As Double
        Dim Csf(Ncouchedep) As Double
        Dim n0(Ncouchedep) As Double
        Dim numcou(Ncouchedep) As Double

        Dim i As Integer

        Dim Tableau(101, 3) As Double
        ' Lookup for the probabilistic method: the row number equals the truncated return period,
        ' and column 2 supplies K0, so a period of 10 reads 1.281551566. This literal replaces the
        ' array from the Dim and has rows 0 to 100 only, so the period control must stay within
        ' that range.
        Tableau = {{0, 0, 0},
              {1, 0, 0}, {2, 0.5, 0}, {3, 0.666666667, 0.430727299}, {4, 0.75, 0.67448975}, {5, 0.8, 0.841621234},
              {6, 0.833333333, 0.967421566}, {7, 0.857142857, 1.067570524}, {8, 0.875, 1.15034938},
              {9, 0.888888889, 1.220640349}, {10, 0.9, 1.281551566}, {11, 0.909090909, 1.335177736},
              {12, 0.916666667, 1.382994127}, {13, 0.923076923, 1.426076872}, {14, 0.928571429, 1.465233793},
              {15, 0.933333333, 1.501085946}, {16, 0.9375, 1.534120544}, {17, 0.941176471, 1.564726471},
              {18, 0.944444444, 1.593218818}, {19, 0.947368421, 1.619856259}, {20, 0.95, 1.644853627},
              {21, 0.952380952, 1.668391194}, {22, 0.954545455, 1.69062163}, {23, 0.956521739, 1.711675307},
              {24, 0.958333333, 1.731664396}, {25, 0.96, 1.750686071}, {26, 0.961538462, 1.768825039},
              {27, 0.962962963, 1.786155561}, {28, 0.964285714, 1.802743091}, {29, 0.965517241, 1.818645593},
              {30, 0.966666667, 1.833914636}, {31, 0.967741935, 1.848596289}, {32, 0.96875, 1.862731867},
              {33, 0.96969697, 1.876358562}, {34, 0.970588235, 1.88950996}, {35, 0.971428571, 1.902216496},
              {36, 0.972222222, 1.914505825}, {37, 0.972972973, 1.926403153}, {38, 0.973684211, 1.937931511},
              {39, 0.974358974, 1.949111997}, {40, 0.975, 1.959963985}, {41, 0.975609756, 1.970505303},
              {42, 0.976190476, 1.980752397}, {43, 0.976744186, 1.990720462}, {44, 0.977272727, 2.000423569},
              {45, 0.977777778, 2.009874772}, {46, 0.97826087, 2.019086201}, {47, 0.978723404, 2.028069145},
              {48, 0.979166667, 2.036834132}, {49, 0.979591837, 2.04539099}, {50, 0.98, 2.053748911},
              {51, 0.980392157, 2.061916501}, {52, 0.980769231, 2.069901831}, {53, 0.981132075, 2.077712478},
              {54, 0.981481481, 2.085355566}, {55, 0.981818182, 2.092837799}, {56, 0.982142857, 2.100165493},
              {57, 0.98245614, 2.107344608}, {58, 0.982758621, 2.114380772}, {59, 0.983050847, 2.121279302},
              {60, 0.983333333, 2.128045234}, {61, 0.983606557, 2.134683334}, {62, 0.983870968, 2.141198121},
              {63, 0.984126984, 2.147593884}, {64, 0.984375, 2.153874694}, {65, 0.984615385, 2.160044423},
              {66, 0.984848485, 2.166106753}, {67, 0.985074627, 2.172065188}, {68, 0.985294118, 2.177923069},
              {69, 0.985507246, 2.183683579}, {70, 0.985714286, 2.189349756}, {71, 0.985915493, 2.194924499},
              {72, 0.986111111, 2.200410581}, {73, 0.98630137, 2.20581065}, {74, 0.986486486, 2.211127241},
              {75, 0.986666667, 2.216362779}, {76, 0.986842105, 2.221519588}, {77, 0.987012987, 2.226599895},
              {78, 0.987179487, 2.231605835}, {79, 0.987341772, 2.236539457}, {80, 0.9875, 2.241402728},
              {81, 0.987654321, 2.246197536}, {82, 0.987804878, 2.250925697}, {83, 0.987951807, 2.255588955},
              {84, 0.988095238, 2.260188991}, {85, 0.988235294, 2.26472742}, {86, 0.988372093, 2.269205796},
              {87, 0.988505747, 2.273625619}, {88, 0.988636364, 2.277988333}, {89, 0.988764045, 2.282295329},
              {90, 0.988888889, 2.286547951}, {91, 0.989010989, 2.290747494}, {92, 0.989130435, 2.294895209},
              {93, 0.989247312, 2.298992304}, {94, 0.989361702, 2.303039945}, {95, 0.989473684, 2.307039259},
              {96, 0.989583333, 2.310991338}, {97, 0.989690722, 2.314897235}, {98, 0.989795918, 2.318757971},
              {99, 0.98989899, 2.322574532}, {100, 0.99, 2.326347874}
              }

        Dim Latitude As Double
        Dim NG0 As Double

        Dim K0 As Double
        Dim IgCalcul As Double

        Latitude = System.Convert.ToDouble(NumericUpDownCoefficientN.Value)

        TabControleMethodeGel = TabMethodeCalculGel.SelectedTab

        ' The branch is chosen by the selected tab's Name, compared without regard to case.
        If TabControleMethodeGel.Name = "TabMethode1" Then

            NG0 = System.Convert.ToDouble(NumericUpDownIGnMethode1.Value)

            If RadioButtonIGEstimation.Checked = True Then
                ' Estimation: for NG0 = 1000 the index is 1.143 * 1000 + 220 = 1363. If neither
                ' radio button is checked, IgCalcul stays 0 and the run stops at the gate further
                ' down.
                IgCalcul = 1.143 * NG0 + 220
            End If

            If RadioButtonIGProbabiliste.Checked = True Then
                Dim EcartTypesaisi As Double
                Dim PeriodeRecurencesaisie As Double

                EcartTypesaisi = System.Convert.ToDouble(NumericUpDownEcartTypeIG.Value)
                ' Fractions of the return period are dropped here, because the value is then used
                ' as a row index into Tableau.
                PeriodeRecurencesaisie = System.Convert.ToDouble(Math.Truncate(NumericUpDownPeriodeRecurenceIG.Value))

                K0 = Tableau(PeriodeRecurencesaisie, 2)

                ' Example: NG0 = 1000, a standard deviation of 200 and a period of 10 give 1000 +
                ' 1.281551566 * 200 = 1256.3.
                IgCalcul = NG0 + K0 * EcartTypesaisi
            End If

            ajout = IgCalcul

        ElseIf TabControleMethodeGel.Name = "TabMethode2" Then
            ' Sums the six monthly boxes: inputs of 300 and 500 with four blank boxes give an
            ' index of 800.
            ajout = 0

            'Verifie si le TextBox ne contient pas de valeur
            If Not IsNumeric(TextBoxIGairMois1.Text) Then
                ajout = 0
            Else
                ' Adding Text to a Single relies on implicit string conversion. Blank or
                ' non-numeric boxes are skipped, as CreerFonctionMensuelle skips them.
                ajout = ajout + TextBoxIGairMois1.Text
            End If
            If Not IsNumeric(TextBoxIGairMois2.Text) Then
            Else
                ajout = ajout + TextBoxIGairMois2.Text
            End If
            If Not IsNumeric(TextBoxIGairMois3.Text) Then
            Else
                ajout = ajout + TextBoxIGairMois3.Text
            End If
            If Not IsNumeric(TextBoxIGairMois4.Text) Then
            Else
                ajout = ajout + TextBoxIGairMois4.Text
            End If
            If Not IsNumeric(TextBoxIGairMois5.Text) Then
            Else
                ajout = ajout + TextBoxIGairMois5.Text
            End If
            If Not IsNumeric(TextBoxIGairMois6.Text) Then
            Else
                ajout = ajout + TextBoxIGairMois6.Text
            End If

        ElseIf TabControleMethodeGel.Name = "TabMethode3" Then
            Dim Nombre_Ligne As Integer

            Nombre_Ligne = DataGridViewMethode3.Rows.Count
            ajout = 0

            ' Create Table
            TableauValeur = New DataTable("DonneeCalcul")
            ' Clear rows & columns
            TableauValeur.Clear()

            ' Colonne 1 : jour
            Colonnenew = New DataColumn()
            Colonnenew.DataType = System.Type.GetType("System.Int32")
            Colonnenew.ColumnName = "jour"
            Colonnenew.ReadOnly = False
            ' Because jour is unique, two kept grid rows with the same day make the assignment
            ' into the table throw a ConstraintException.
            Colonnenew.Unique = True
            ' Add jour Column to Table
            TableauValeur.Columns.Add(Colonnenew)

            ' Column 2heure
            Colonnenew = New DataColumn()
            Colonnenew.DataType = System.Type.GetType("System.Double")
            Colonnenew.ColumnName = "heure"
            Colonnenew.ReadOnly = False
            Colonnenew.Unique = False
            ' Add heure Column to Table
            TableauValeur.Columns.Add(Colonnenew)

            ' Column 3 : Temperature de l'air
            Colonnenew = New DataColumn()
            Colonnenew.DataType = System.Type.GetType("System.Double")
            Colonnenew.ColumnName = "Tair"
            Colonnenew.ReadOnly = False
            Colonnenew.Unique = False
            ' Add Tair Column to Table
            TableauValeur.Columns.Add(Colonnenew)

            ' Column 4 : Temperature de la surface de la chaussée
            Colonnenew = New DataColumn()
            Colonnenew.DataType = System.Type.GetType("System.Double")
            Colonnenew.ColumnName = "Tp"
            Colonnenew.ReadOnly = False
            Colonnenew.Unique = False
            ' Add Tp Column to Table
            TableauValeur.Columns.Add(Colonnenew)


            ' Grid cells are read by position: 0 is the day, 1 the hours, 2 the air temperature
            ' and 3 the surface temperature. Rows with a blank Tp cell are skipped entirely.
            For i = 0 To Nombre_Ligne - 1 Step 1
                If Not DataGridViewMethode3.Rows(i).Cells(3).Value = "" Then        'Verification que la case Taps(C) n'est pas vide
                    If (DataGridViewMethode3.Rows(i).Cells(3).Value) < 0 Then
                        ' Only a negative Tp adds to the index, weighted by hours over 24: 12
                        ' hours at -10 adds 12 * 10 / 24 = 5.
                        ajout = ajout - (DataGridViewMethode3.Rows(i).Cells(1).Value * (DataGridViewMethode3.Rows(i).Cells(3).Value) / 24)
                    End If

                    ' Each kept row is appended first and then filled through the last row index,
                    ' so the grid values are converted to the column types as they are stored.
                    TableauValeur.Rows.Add()
                    TableauValeur.Rows(TableauValeur.Rows.Count - 1)("jour") = DataGridViewMethode3.Rows(i).Cells(0).Value
                    TableauValeur.Rows(TableauValeur.Rows.Count - 1)("heure") = DataGridViewMethode3.Rows(i).Cells(1).Value
                    TableauValeur.Rows(TableauValeur.Rows.Count - 1)("Tair") = DataGridViewMethode3.Rows(i).Cells(2).Value
                    TableauValeur.Rows(TableauValeur.Rows.Count - 1)("Tp") = DataGridViewMethode3.Rows(i).Cells(3).Value
                End If
            Next
        End If

        Dim SommeEpaisseurRevetement As Double = 0
        Dim ProfondeurRevetement As Double = 0
        Dim ProfondeurFondation As Double = 0
        Dim SoulevementFondation As Double = 0
        Dim SoulevementCouche As Double = 0
        Dim SoulevementSurCouche As Double = 0
        Dim LigneFondation As String = ""
        Dim LigneCouche As String = ""
        Dim LigneSurCouche As String = ""
        Dim LigneSousCouche As String = ""
        Dim SommeSoulevementRevetement As Double = 0
        Dim SoulevementEpaisseur As Double = 0
        Dim CoupeSoulevementTotal As Double = 0

        Dim j As Integer
        Dim nc As Integer
        Dim Materiau As String


        ' nc equals Ncouchedep, so the scan below works on raw layer indexes 1 to nc.
        nc = StructureGel.NCouche

        ' Scans layers from the surface down, looking only at layers where NuevaCapa flags the
        ' next index, and at the last layer. The loop runs to nc so the bottom layer is checked
        ' too.
        For i = 1 To nc
            ' Because OrElse short-circuits, NuevaCapa(i + 1) is not read when i = nc.
            If i = nc OrElse NuevaCapa(i + 1) = 1 Then
                Materiau = StructureGel.MateriauCouche(i)
                ' Only the text before the first colon is tested for a soil label, and the
                ' trailing space in "Sol " and "Soil " has to match the stored material text.
                Dim CoucheMateriau() As String = Materiau.Split(":")

                If CoucheMateriau(0) = "Sol " Or CoucheMateriau(0) = "Soil " Then
                    Materiau = "Sol"
                End If

                ' For an asphalt layer, the bottom depth is the negated sum of its own thickness
                ' and all upper thicknesses, divided by 1000: thicknesses 100 and 200 with asphalt
                ' at i = 2 give -0.3. A later asphalt match overwrites an earlier one.
                If Materiau = "Enrobé bitumineux" Or Materiau = "Asphalt mixture" Then
                    SommeEpaisseurRevetement = 0
                    For j = i - 1 To 1 Step -1
                        SommeEpaisseurRevetement = SommeEpaisseurRevetement + StructureGel.EpaisseurCouche(j)
                    Next

                    ProfondeurRevetement = -(SommeEpaisseurRevetement + StructureGel.EpaisseurCouche(i)) / 1000

                End If

                ' The first soil layer found sets the foundation top and up to three interface
                ' depths below it; each depth is the previous one minus the next layer's thickness
                ' over 1000.
                If Materiau = "Sol" Or Materiau = "Soil" Then
                    SommeEpaisseurRevetement = 0
                    For j = i - 1 To 1 Step -1
                        SommeEpaisseurRevetement = SommeEpaisseurRevetement + StructureGel.EpaisseurCouche(j)
                    Next

                    ' When soil is layer 1 the sum is 0, so ProfondeurFondation is 0 and the
                    ' plotting code treats that interface as absent.
                    ProfondeurFondation = -(SommeEpaisseurRevetement) / 1000

                    LigneFondation = "Couche N°" + CStr(i)
                    ' The number of interfaces set depends on how many layers lie below i; a soil
                    ' layer at the bottom sets none of them.
                    If i = nc Then
                    Else
                        If i = nc - 1 Then
                            SoulevementFondation = ProfondeurFondation - StructureGel.EpaisseurCouche(i) / 1000

                            LigneCouche = "Couche N°" + CStr(i + 1)

                        ElseIf i = nc - 2 Then
                            SoulevementFondation = ProfondeurFondation - StructureGel.EpaisseurCouche(i) / 1000

                            SoulevementCouche = SoulevementFondation - (StructureGel.EpaisseurCouche(i + 1) / 1000)

                            LigneCouche = "Couche N°" + CStr(i + 1)
                            LigneSurCouche = "Couche N°" + CStr(i + 2)

                        ElseIf i <= (nc - 3) Then
                            ' Example: nc = 5, soil at i = 2, and thicknesses 150, 300, 400, 500
                            ' give ProfondeurFondation -0.15, SoulevementFondation -0.45,
                            ' SoulevementCouche -0.85 and SoulevementSurCouche -1.35.
                            SoulevementFondation = ProfondeurFondation - StructureGel.EpaisseurCouche(i) / 1000

                            SoulevementCouche = SoulevementFondation - (StructureGel.EpaisseurCouche(i + 1) / 1000)

                            SoulevementSurCouche = SoulevementCouche - (StructureGel.EpaisseurCouche(i + 2) / 1000)

                            LigneCouche = "Couche N°" + CStr(i + 1)
                            LigneSurCouche = "Couche N°" + CStr(i + 2)
                            LigneSousCouche = "Couche N°" + CStr(i + 3)
                        End If
                    End If

                    ' Setting the loop variable to nc ends the scan after the first soil layer, so
                    ' any deeper soil layers are ignored.
                    i = nc
                End If
            End If
        Next
        ' Every tab reaches this gate. On the third tab, ajout is the sum built from rows with
        ' negative Tp, so a series with no such rows ends the run here.
        If ajout <= 0 Then
            Exit Sub
        Else
            SSR_zalbeTor.Tma = System.Convert.ToDouble(NumericUpDownTma.Value)

            ' Tma is chosen by tab position here, while the freezing-index branch above goes by
            ' tab name, so both must still agree if the tabs are reordered; position 2 forces Tma
            ' to 0.
            If TabMethodeCalculGel.SelectedIndex = 2 Then
                SSR_zalbeTor.Tma = 0
            Else
                SSR_zalbeTor.Tma = System.Convert.ToDouble(NumericUpDownTma.Value)
            End If
            SSR_zalbeTor.ng = System.Convert.ToDouble(NumericUpDownCoefficientN.Value)

            Dim GroupBoxStructure As GroupBox
            Dim GroupBoxParametreGeotechnique As GroupBox
            Dim GroupBoxParametreThermique As GroupBox
            Dim GroupBoxParametreCalculé As GroupBox

            Dim NumericUpDownA As NumericUpDownNoArrow
            Dim NumericUpDownSP0 As NumericUpDownNoArrow
            Dim NumericUpDownVolumique As NumericUpDownNoArrow
            Dim NumericUpDownKu As NumericUpDownNoArrow
            Dim NumericUpDownKf As NumericUpDownNoArrow
            Dim NumericUpDownSr As NumericUpDownNoArrow

            Dim TextBoxCouche As System.Windows.Forms.TextBox

            Dim micheweight As Double
            Dim gravity As Double
            Dim wCalcul As Double
            Dim washeigth As Double
            Dim pw As Double
            Dim wSl As Double


            ' Controls.Item searches only the form's direct children by name; if a group box is
            ' missing it returns Nothing, and the first property access on it fails.
            GroupBoxStructure = Controls.Item("GroupBoxStructure")
            GroupBoxParametreGeotechnique = Controls.Item("GroupBoxParametreGeotechnique")
            GroupBoxParametreThermique = Controls.Item("GroupBoxParametreThermique")
            GroupBoxParametreCalculé = Controls.Item("GroupBoxParametreCalculé")

            ' Ncapas counts every 1 in NuevaCapa from index 1 on, and it, not nc, bounds the
            ' per-layer loop. Each control name is a base name followed by that layer number.
            Ncapas = 0
            For i = 1 To NuevaCapa.Length - 1
                Ncapas = Ncapas + NuevaCapa(i)
            Next

            For i = 1 To Ncapas
                numcou(i) = i

                GroupBoxParametreThermique = Controls.Item("GroupBoxParametreThermique")
                NumericUpDownA = GroupBoxParametreThermique.Controls("NumericUpDownA" & i)
                a(i) = System.Convert.ToDouble(NumericUpDownA.Value)
                ' a, MasseVolumique, SP0 and Sr are written into StructureGel at the same layer
                ' index, so StructureGel keeps the inputs of the latest run.
                StructureGel.a(i) = a(i)

                ' Epaisseur couche sous revetement
                TextBoxCouche = GroupBoxStructure.Controls("TextBoxCouche" & i)

                If TextBoxCouche.Text = "Couche Isolante" Or TextBoxCouche.Text = "Insulating Layer" Then
                    ' dz is 50 for insulating layers and 20 for all others, and the label is
                    ' compared case-insensitively.
                    dz(i) = 50
                Else
                    dz(i) = 20
                End If


                NumericUpDownVolumique = GroupBoxParametreGeotechnique.Controls("NumericUpDownVolumique" & i)
                ' rho is the density control value divided by 1000, while micheweight below keeps
                ' the raw control value.
                rho(i) = System.Convert.ToDouble(NumericUpDownVolumique.Value / 1000)
                StructureGel.MasseVolumique(i) = rho(i)

                NumericUpDownSP0 = GroupBoxParametreThermique.Controls("NumericUpDownSPo" & i)
                Sp0(i) = System.Convert.ToDouble(NumericUpDownSP0.Value)
                StructureGel.SP0(i) = Sp0(i)

                NumericUpDownSr = GroupBoxParametreCalculé.Controls("NumericUpDownSr" & i)
                StructureGel.Sr(i) = System.Convert.ToDouble(NumericUpDownSr.Value)

                NumericUpDownKu = GroupBoxParametreCalculé.Controls("NumericUpDownKu" & i)
                ku(i) = System.Convert.ToDouble(NumericUpDownKu.Value)

                NumericUpDownKf = GroupBoxParametreCalculé.Controls("NumericUpDownKf" & i)
                kf(i) = System.Convert.ToDouble(NumericUpDownKf.Value)

                We(i) = 0
                Wi(i) = 0

                Dim NumericUpDownWsat As NumericUpDownNoArrow

                NumericUpDownWsat = GroupBoxParametreGeotechnique.Controls("NumericUpDownTeneurEau" & i)
                micheweight = System.Convert.ToDouble(NumericUpDownVolumique.Value)
                gravity = System.Convert.ToDouble(CType(GroupBoxParametreGeotechnique.Controls("NumericUpDownVolumiqueS" & i), NumericUpDownNoArrow).Value)

                washeigth = System.Convert.ToDouble(NumericUpDownWsat.Value)
                pw = micheweight / gravity
                ' wSl scales the water content percentage by the raw density: 5 at a density of
                ' 2000 gives 0.05 * 92778 * 2 = 9277.8.
                wSl = washeigth / 100 * 92778 * micheweight / 1000

                ' The threshold is 180 for insulating layers and 1250 for all others. At or below
                ' it, Wc is a fixed constant divided by the raw density and multiplied by 1000,
                ' and StructureGel.TeneurEnEau keeps its earlier value. Above it, Wc is the
                ' entered percentage over 100 and is written back. Example: a non-insulating layer
                ' at 5 and 2000 exceeds 1250, so Wc = 0.05.
                If TextBoxCouche.Text = "Couche Isolante" Or TextBoxCouche.Text = "Insulating Layer" Then
                    If wSl <= 180 Then
                        wCalcul = 0.0019401151134967342 / micheweight * 1000
                        Wc(i) = wCalcul
                    Else
                        Wc(i) = System.Convert.ToDouble((NumericUpDownWsat.Value / 100))
                        StructureGel.TeneurEnEau(i) = Wc(i)
                    End If
                Else
                    If wSl <= 1250 Then
                        wCalcul = 0.013473021621505097 / micheweight * 1000
                        Wc(i) = wCalcul
                    Else
                        Wc(i) = System.Convert.ToDouble((NumericUpDownWsat.Value / 100))
                        StructureGel.TeneurEnEau(i) = Wc(i)
                    End If

                End If

                ' The last material layer gets a fixed Csa of 2200; every other layer takes its
                ' thickness from StructureGel.EpaisseurCouche at the same index.
                If i = Ncapas Then
                    Csa(i) = 2200
                Else
                    Csa(i) = StructureGel.EpaisseurCouche(i)
                End If
            Next

            ' NBL counts the rows TableauValeur holds now, whether it was rebuilt above or left
            ' from an earlier run.
            NBL = TableauValeur.Rows.Count


            Dim Tair1(NBL) As Double
            Dim tp(NBL) As Double
            Dim Toutput(NBL) As Double
            Dim Zgel(NBL) As Double
            Dim Soulevement(NBL) As Double

            ' These arrays have NBL + 1 slots; only slots 1 to NBL - 1 are filled below, so slot 0
            ' and slot NBL stay 0.
            StructureGel.Hrs = New Double(NBL) {}
            StructureGel.Tp = New Double(NBL) {}
            StructureGel.ProfondeurGel = New Double(NBL) {}
            StructureGel.Soulevement = New Double(NBL) {}

            Dim MatriceTA(NBL - 1, 2)

            ' The loop starts at 1, so TableauValeur's first row is not copied: with 5 rows, rows
            ' 1 to 4 fill slots 1 to 4.
            For i = 1 To NBL - 1
                MatriceTA(i, 1) = TableauValeur.Rows(i)("heure")
                StructureGel.Hrs(i) = TableauValeur.Rows(i)("heure")

                MatriceTA(i, 2) = TableauValeur.Rows(i)("Tair")
                StructureGel.Tp(i) = TableauValeur.Rows(i)("Tp")
            Next

            ' inputDataSSR must come before calculate; the output arrays and totals read
            ' afterwards are the ones that calculate fills.
            SSR_zalbeTor.inputDataSSR(StructureGel.Hrs, StructureGel.Tp)
            If SSR_zalbeTor.calculate() = -1 Then
                Exit Sub
            Else
                ' The local result arrays are resized to the length of Tp_output, because the
                ' number of solver outputs need not match NBL.
                ReDim Tair1(SSR_zalbeTor.Tp_output.Length - 1 - 0)
                ReDim tp(SSR_zalbeTor.Tp_output.Length - 1 - 0)
                ReDim Zgel(SSR_zalbeTor.Tp_output.Length - 1 - 0)
                ReDim Soulevement(SSR_zalbeTor.Tp_output.Length - 1 - 0)
                Dim MaxProfondeur As Double
                Dim MaxSoulevement As Double
                ' Both totals are stored in StructureGel before any plotting starts.
                MaxProfondeur = SSR_zalbeTor.ZgelTotal
                StructureGel.ResultatProfondeur = MaxProfondeur
                MaxSoulevement = SSR_zalbeTor.SoulevementTotal
                StructureGel.ResultatSoulevement = MaxSoulevement

                ' Only Series(0) of ChartGraphique is cleared here; points for every other series
                ' of both charts are added to whatever those series already hold.
                ChartGraphique.Series(0).Points.Clear()
                For i = 1 To SSR_zalbeTor.Tp_output.Length - 1
                    Tair1(i) = SSR_zalbeTor.Tp_output(i)
                    tp(i) = -1.0 * SSR_zalbeTor.dZo_output(i)
                    ' Zgel_output is negated so that frost depth plots below zero, which matches
                    ' the negative interface depths from the layer scan.
                    Zgel(i) = -1.0 * SSR_zalbeTor.Zgel_output(i)
                    Soulevement(i) = SSR_zalbeTor.Soulev_output(i)

                    ChartGraphique.Series(0).Points.AddXY(SSR_zalbeTor.jour_output(i), Tair1(i))
                    ChartGraphique.Series(1).Points.AddXY(SSR_zalbeTor.jour_output(i), Zgel(i))
                    ' AJOUT COTE
                    ChartSoulevement.Series(1).Points.AddXY(SSR_zalbeTor.jour_output(i), Zgel(i))
                    ' Heave is drawn multiplied by 100 on ChartSoulevement but unscaled as
                    ' Series(2) of ChartGraphique.
                    ChartSoulevement.Series(0).Points.AddXY(SSR_zalbeTor.jour_output(i), CDbl(Soulevement(i)) * 100)
                    ChartGraphique.Series(2).Points.AddXY(SSR_zalbeTor.jour_output(i), Soulevement(i))


                    ' A depth of 0 marks an interface the layer scan did not find, so its series
                    ' is skipped; otherwise the line drawn is that interface moved up by the day's
                    ' heave.
                    If ProfondeurRevetement <> 0 Then
                        ChartGraphique.Series(3).Points.AddXY(SSR_zalbeTor.jour_output(i), ProfondeurRevetement + Soulevement(i))
                    End If
                    If ProfondeurFondation <> 0 Then
                        ChartGraphique.Series(4).Points.AddXY(SSR_zalbeTor.jour_output(i), ProfondeurFondation + Soulevement(i))
                        ChartGraphique.Series(4).LegendText = "Interface Fondation-" + LigneFondation
                    End If
                    ' Each of these keeps the heave from the last day, in output order, on which
                    ' the frost line is still above that interface. The second loop needs these
                    ' values from the whole run, which is why series 5 to 7 are plotted only after
                    ' this loop ends.
                    If SoulevementFondation <> 0 Then
                        If Math.Abs(Zgel(i)) < Math.Abs(SoulevementFondation) Then
                            SommeSoulevementRevetement = Soulevement(i)
                        End If
                    End If
                    If SoulevementCouche <> 0 Then
                        If Math.Abs(Zgel(i)) < Math.Abs(SoulevementCouche) Then
                            SoulevementEpaisseur = Soulevement(i)
                        End If
                    End If
                    If SoulevementSurCouche <> 0 Then
                        If Math.Abs(Zgel(i)) < Math.Abs(SoulevementSurCouche) Then
                            CoupeSoulevementTotal = Soulevement(i)
                        End If
                    End If
                Next
                For i = 1 To SSR_zalbeTor.Tp_output.Length - 1
                    If SoulevementFondation <> 0 Then
                        If Math.Abs(Zgel(i)) < Math.Abs(SoulevementFondation) Then
                            ' Example: an interface at -0.45, frost depths -0.2, -0.4, -0.5 and
                            ' heave 0.001, 0.003, 0.006 set SommeSoulevementRevetement to 0.003.
                            ' Days 1 and 2 plot -0.45, and day 3 plots -0.45 + 0.006 - 0.003 =
                            ' -0.447, so the interface rises only by the heave gained after frost
                            ' passes it.
                            ChartGraphique.Series(5).Points.AddXY(SSR_zalbeTor.jour_output(i), SoulevementFondation)
                        Else
                            ChartGraphique.Series(5).Points.AddXY(SSR_zalbeTor.jour_output(i), SoulevementFondation + Soulevement(i) - SommeSoulevementRevetement)
                        End If
                        ChartGraphique.Series(5).LegendText = "Interface " + LigneFondation + "-" + LigneCouche
                    End If
                    ' Series 6 and 7 repeat the same rule for the next two interfaces down, using
                    ' SoulevementEpaisseur and CoupeSoulevementTotal.
                    If SoulevementCouche <> 0 Then
                        If Math.Abs(Zgel(i)) < Math.Abs(SoulevementCouche) Then
                            ChartGraphique.Series(6).Points.AddXY(SSR_zalbeTor.jour_output(i), SoulevementCouche)
                        Else
                            ChartGraphique.Series(6).Points.AddXY(SSR_zalbeTor.jour_output(i), SoulevementCouche + Soulevement(i) - SoulevementEpaisseur)
                        End If
                        ChartGraphique.Series(6).LegendText = "Interface " + LigneCouche + "-" + LigneSurCouche

                    End If
                    If SoulevementSurCouche <> 0 Then
                        If Math.Abs(Zgel(i)) < Math.Abs(SoulevementSurCouche) Then
                            ChartGraphique.Series(7).Points.AddXY(SSR_zalbeTor.jour_output(i), SoulevementSurCouche)
                        Else
                            ChartGraphique.Series(7).Points.AddXY(SSR_zalbeTor.jour_output(i), SoulevementSurCouche + Soulevement(i) - CoupeSoulevementTotal)
                        End If
                        ChartGraphique.Series(7).LegendText = "Interface " + LigneSurCouche + "-" + LigneSousCouche
                    End If
                Next
            End If
        End If
    End Sub

End Class
