' Runs the full pavement calculation when the launch picture is clicked, season by season, and
' then shows the results. For each season it first stores an iteration-0 LEAF response for
' granular and soil layers at their module depth. It then repeats module updates until the
' root-mean-square change in layer modulus falls below 5 or the iteration cap is reached. Fatigue,
' rutting and insulating-layer checks then run on the last iteration, and the final life, progress
' labels, IRI step and charts follow. Option Compare Text makes every material-name comparison
' below case-insensitive.
Option Compare Text

Imports CalculLineaireClassLib

Imports GMap.NET
Imports GMap.NET.MapProviders
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers
Imports System.Reflection

Partial Public Class FHome
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the season and layer counts and NEvalPoints as they stand, so the pavement structure
    ''' must be filled in before the click; the progress form is shown first and is closed at the
    ''' very end.
    ''' </summary>
    Private Sub PictureBoxLancerCalcul_Click(sender As Object, e As EventArgs) Handles PictureBoxLancerCalcul.Click


        ' Lancement du calcul
        ' ____________________________________________________


        ' Variables utiles
        ' ¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯

        Dim NSaison As Integer = StructureTemperature.NSaison
        ' Layers and seasons are indexed from 1 in every loop below, so index 0 of those
        ' dimensions is never written; the third dimension of StructureReponse starts with only
        ' slot 0, the iteration-0 response.
        Dim NCouche As Integer = StructureChaussee.NCouche

        ' Initialisation de la structure StructureReponse
        ' ¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯

        ' On initialise la structure StructureReponse, qui inclut toutes les réponses de la structure LEAF
        ' à un point d'évaluation donné (structure structAllResp). Cette structure de structure (😊) est dimesnionné par l'utilisateur
        ' (couches et saisons) mais également par l'algorithme (nombre d'itérations sur le module).

        ReDim StructureReponse(NCouche, NSaison, 0)

        ' Afficher la frome de calcul en cours
        ' ¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯

        FCalculEnCours.Show()


        ' Initialiser les matrices de la structure Loi d'endommagement
        ' ¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯

        ReDim StructureLoiEndommagement.DureedeVieFatigue(NSaison, NEvalPoints)
        ' ReDim without Preserve drops any values from a previous run, so each click starts these
        ' per-season arrays at zero; ResistanceIsolant is sized by season only.
        ReDim StructureLoiEndommagement.DureedeVieOrniere(NSaison, NEvalPoints)
        ReDim StructureLoiEndommagement.ContrainteIsolant(NSaison, NEvalPoints)
        ReDim StructureLoiEndommagement.ResistanceIsolant(NSaison)



        ' Reset here because the bar is driven from 0 to 100 again for every season and every
        ' iteration.
        FCalculEnCours.ProgressBar1.Value = 0

        ' Depth handed to EnregistrementStructure before each LEAF run; reused for every layer
        ' that gets one.
        Dim z As Double


        ' Initialization of variables "ex_Nf" and "ez_Nd" in the ModuleZalreno
        ' ¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯

        For t = 1 To 5 'Max number of seasons
            ' The bounds are fixed at 5 seasons and 10 points rather than NSaison, so every slot
            ' is cleared even when fewer seasons are used; only the middle indices 1 and 2 are
            ' reset.
            For b = 1 To 10 'Max number of points along the radial direction (on the surface of struct. material layers)
                ex_Nf(b, 1, t) = 0.0
                ez_Nd(b, 1, t) = 0.0
                ex_Nf(b, 2, t) = 0.0
                ez_Nd(b, 2, t) = 0.0
            Next b
            ' The season charts read the damage by season slot; a season left out stays at 0.
            Nf_season(t) = 0.0 : Nd_season(t) = 0.0
        Next t


        ' First pass per season: the module and depth routines and CalculChargeStatique run before
        ' any layer is evaluated, and the layer loop then fills slot 0 of StructureReponse.
        For u As Integer = 1 To NSaison

            InitialiserModuleDesCouches(u)
            ProfondeurDeCalculModule()
            ProfondeurDeCalculDureeDeVie()

            CalculChargeStatique()


            For i = 1 To NCouche


                ' The percentage is the share of layers reached, e.g. layer 1 of 4 shows "25%",
                ' layer 3 of 3 shows "100%".
                If ChangeToFrancais.Checked Then

                    FCalculEnCours.LabelProg.Text = "Saison " & u & " [" & Format(Math.Round((i / NCouche) * 100, 2), "0") & "%]"
                Else
                    FCalculEnCours.LabelProg.Text = "Season " & u & " [" & Format(Math.Round((i / NCouche) * 100, 2), "0") & "%]"
                End If

                ' The Double result is converted implicitly to Integer with banker's rounding,
                ' e.g. 1 of 3 layers gives 33.33 and sets 33; it never exceeds 100 because i stops
                ' at NCouche.
                FCalculEnCours.ProgressBar1.Value = (i / NCouche) * 100

                Dim Materiau As String
                Dim Niveau As Integer
                Dim Sous_Niveau As Integer

                Materiau = StructureChaussee.MateriauCouche(i)
                ' Only granular and soil layers get an iteration-0 response; asphalt, insulating
                ' and draining layers are skipped in this pass and keep the default value in slot
                ' 0.
                If Materiau = "Matériaux granulaire" Or Materiau = "Granular material" Or Materiau = "Sol" Or Materiau = "Soil" Then

                    Niveau = CInt(StructureChaussee.NiveauCouche(i))
                    Sous_Niveau = CInt(StructureChaussee.SousNiveauCouche(i))


                    ' Granular level 1 is evaluated whatever its sub-level, granular level 2 only
                    ' at sub-level 1; any other level leaves the slot untouched.
                    If Materiau = "Matériaux granulaire" Or Materiau = "Granular material" Then

                        If Niveau = 1 Then


                            z = StructureChaussee.ProfondeurCalculModule(i)

                            ' EnregistrementStructure must run before RunLEAFResponses, and
                            ' AllResp(1, 1) must be copied right after, because the next run
                            ' overwrites it.
                            EnregistrementStructure(u, 0, z)
                            RunLEAFResponses()


                            StructureReponse(i, u, 0) = AllResp(1, 1)


                        ElseIf Niveau = 2 Then

                            If Sous_Niveau = 1 Then

                                z = StructureChaussee.ProfondeurCalculModule(i)

                                EnregistrementStructure(u, 0, z)
                                RunLEAFResponses()

                                StructureReponse(i, u, 0) = AllResp(1, 1)
                            Else

                            End If


                        Else

                        End If

                    ElseIf Materiau = "Sol" Or Materiau = "Soil" Then


                        ' Soil layers are evaluated only at sub-level 1, at level 1 or 2.
                        If Niveau = 1 Then


                            If Sous_Niveau = 1 Then

                                z = StructureChaussee.ProfondeurCalculModule(i)

                                EnregistrementStructure(u, 0, z)
                                RunLEAFResponses()

                                StructureReponse(i, u, 0) = AllResp(1, 1)
                            Else

                            End If


                        ElseIf Niveau = 2 Then

                            If Sous_Niveau = 1 Then

                                z = StructureChaussee.ProfondeurCalculModule(i)
                                EnregistrementStructure(u, 0, z)
                                RunLEAFResponses()

                                StructureReponse(i, u, 0) = AllResp(1, 1)

                            Else

                            End If


                        Else

                        End If

                    End If
                End If

            Next i

        Next u


        ' Initialiser pour chaque saison le vecteur du nombre d'itérations nécessaires pour chaque saison.
        ' ¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯

        Dim NumberOfIteration(NSaison) As Integer



        ' Holds one squared modulus change per layer; rebuilt on every iteration, with index 0
        ' unused.
        Dim Array_element_square(NCouche) As Double
        Dim Ntested2 As Double


        ' Second pass per season: iterate the layer moduli to convergence, then run the life
        ' checks on the last iteration.
        For u = 1 To NSaison

            FCalculEnCours.NumericUpDownCompteurSaison.Value = u

            ' Initialisation du nombre d'itération à 1 (Bug)
            ' ¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯

            NumberOfIteration(u) = 1

            ' Initialiser le processus qui va calculer de façon itérative le module des couches en fonction du temps
            ' ¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯

            ' Initialiser à 400 psi l'écart entre deux modules consécutifs.
            ' ¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯

            Dim Ntested As Double = 400.0

            ' Ntested starts at 400 so the loop runs at least once; it ends when the RMS change is
            ' below 5, e.g. two layers changing by 6 and 2 give sqrt((36 + 4) / 2) ≈ 4.47 and stop
            ' the loop.
            Do Until Ntested < 5.0
                Dim I1 As Integer
                Dim I2 As Integer

                ' GetLength(2) is the size of the iteration dimension; after the initial ReDim it
                ' is 1, so iteration 1 grows StructureReponse to slots 0..1 and each later
                ' iteration adds one slot. The array is shared by all seasons, so a later season
                ' only grows it once it passes the size reached before.
                I1 = StructureReponse.GetLength(2)
                I2 = StructureChaussee.ModuleE.GetLength(2)
                'Store results of iterations every time NumberOfIteration is higher than index in vector
                If NumberOfIteration(u) >= I1 Then
                    ReDim Preserve StructureReponse(NCouche, NSaison, NumberOfIteration(u))
                End If
                'Store modulus of each layer in each season for each iteration
                If NumberOfIteration(u) >= I2 Then
                    ' ReDim Preserve may change only the last dimension, so the layer and season
                    ' bounds here must equal the array's current ones or the call fails at run
                    ' time.
                    ReDim Preserve StructureChaussee.ModuleE(NCouche, 5, NumberOfIteration(u))
                End If
                'Print results of iterations
                For i = 1 To NCouche
                    If ChangeToFrancais.Checked Then
                        FCalculEnCours.LabelProg.Text = "Saison " & u & " -   Itération " & NumberOfIteration(u) & " [" & Format(Math.Round((i / NCouche) * 100, 2), "0") & "%]"
                    Else
                        FCalculEnCours.LabelProg.Text = "Season " & u & " -   Iteration " & NumberOfIteration(u) & " [" & Format(Math.Round((i / NCouche) * 100, 2), "0") & "%]"
                    End If


                    FCalculEnCours.ProgressBar1.Value = (i / NCouche) * 100

                    Dim Materiau As String
                    Dim Niveau As Integer

                    Dim Sous_Niveau As Integer
                    Materiau = StructureChaussee.MateriauCouche(i)
                    Niveau = CInt(StructureChaussee.NiveauCouche(i))
                    Sous_Niveau = CInt(StructureChaussee.SousNiveauCouche(i))

                    ' Layers that get no LEAF run in this loop carry their previous modulus
                    ' forward into slot n; asphalt at levels 1 to 3 is always copied.
                    If Materiau = "Enrobé bitumineux" Or Materiau = "Asphalt mixture" Then
                        If Niveau = 1 Or Niveau = 2 Then
                            If Sous_Niveau = 1 Then
                                StructureChaussee.ModuleE(i, u, NumberOfIteration(u)) = StructureChaussee.ModuleE(i, u, NumberOfIteration(u) - 1)
                            Else
                                StructureChaussee.ModuleE(i, u, NumberOfIteration(u)) = StructureChaussee.ModuleE(i, u, NumberOfIteration(u) - 1)
                            End If
                        ElseIf Niveau = 3 Then
                            StructureChaussee.ModuleE(i, u, NumberOfIteration(u)) = StructureChaussee.ModuleE(i, u, NumberOfIteration(u) - 1)
                        End If
                    ElseIf Materiau = "Matériaux granulaire" Or Materiau = "Granular material" Then
                        If Niveau = 1 Then

                            z = StructureChaussee.ProfondeurCalculModule(i)
                            ' The response is computed with iteration n-1 and stored in slot n-1,
                            ' one step behind the modulus slot n written by
                            ' CalculerModuleDesCouchesIteration.
                            EnregistrementStructure(u, NumberOfIteration(u) - 1, z)
                            RunLEAFResponses()


                            StructureReponse(i, u, NumberOfIteration(u) - 1) = AllResp(1, 1)

                        ElseIf Niveau = 2 Then
                            If Sous_Niveau = 1 Then

                                z = StructureChaussee.ProfondeurCalculModule(i)
                                EnregistrementStructure(u, NumberOfIteration(u) - 1, z)
                                RunLEAFResponses()


                                StructureReponse(i, u, NumberOfIteration(u) - 1) = AllResp(1, 1)
                            Else
                                ' Granular level-2 layers below sub-level 1, and level 3, are not
                                ' evaluated and only carry the modulus forward.
                                StructureChaussee.ModuleE(i, u, NumberOfIteration(u)) = StructureChaussee.ModuleE(i, u, NumberOfIteration(u) - 1)
                            End If
                        ElseIf Niveau = 3 Then
                            StructureChaussee.ModuleE(i, u, NumberOfIteration(u)) = StructureChaussee.ModuleE(i, u, NumberOfIteration(u) - 1)
                        End If
                    ElseIf Materiau = "Sol" Or Materiau = "Soil" Then
                        If Niveau = 1 Then
                            If Sous_Niveau = 1 Then

                                z = StructureChaussee.ProfondeurCalculModule(i)
                                EnregistrementStructure(u, NumberOfIteration(u) - 1, z)
                                RunLEAFResponses()


                                StructureReponse(i, u, NumberOfIteration(u) - 1) = AllResp(1, 1)
                            Else
                                StructureChaussee.ModuleE(i, u, NumberOfIteration(u)) = StructureChaussee.ModuleE(i, u, NumberOfIteration(u) - 1)
                            End If
                        ElseIf Niveau = 2 Then
                            If Sous_Niveau = 1 Then

                                z = StructureChaussee.ProfondeurCalculModule(i)
                                EnregistrementStructure(u, NumberOfIteration(u) - 1, z)
                                RunLEAFResponses()


                                StructureReponse(i, u, NumberOfIteration(u) - 1) = AllResp(1, 1)
                            ElseIf Sous_Niveau = 2 Then
                                StructureChaussee.ModuleE(i, u, NumberOfIteration(u)) = StructureChaussee.ModuleE(i, u, NumberOfIteration(u) - 1)
                            ElseIf Sous_Niveau = 3 Then
                                StructureChaussee.ModuleE(i, u, NumberOfIteration(u)) = StructureChaussee.ModuleE(i, u, NumberOfIteration(u) - 1)
                            End If
                        ElseIf Niveau = 3 Then
                            StructureChaussee.ModuleE(i, u, NumberOfIteration(u)) = StructureChaussee.ModuleE(i, u, NumberOfIteration(u) - 1)
                        End If
                    ElseIf Materiau = "Couche isolante" Or Materiau = "Insulating Layer" Or Materiau = "Couche drainante" Or Materiau = "Draining layer" Then
                        ' Insulating and draining layers are carried forward only at level 1 with
                        ' sub-level 0.
                        If Niveau = 1 And Sous_Niveau = 0 Then
                            StructureChaussee.ModuleE(i, u, NumberOfIteration(u)) = StructureChaussee.ModuleE(i, u, NumberOfIteration(u) - 1)
                        End If
                    End If


                Next i

                ' Runs after every layer of this iteration has its response or carried-forward
                ' modulus in place.
                CalculerModuleDesCouchesIteration(u, NumberOfIteration(u))
                Ntested2 = 0.0
                For i = 1 To NCouche
                    ' Squared change of each layer's modulus between the previous and the current
                    ' iteration.
                    Array_element_square(i) = (StructureChaussee.ModuleE(i, u, NumberOfIteration(u) - 1) - StructureChaussee.ModuleE(i, u, NumberOfIteration(u))) ^ 2
                    Ntested2 += Array_element_square(i)
                Next i
                ' Root-mean-square change over all layers, compared with 5 by the loop condition.
                Ntested = Math.Sqrt(Ntested2 / NCouche)
                ' Incremented after the test, so once the loop ends NumberOfIteration(u) - 1 is
                ' the last iteration computed; every later call uses that index.
                NumberOfIteration(u) += 1

                ' Forcing Ntested to 0 ends the loop, so a season runs at most 24 iterations (1 to
                ' 24) even if it never converges.
                If NumberOfIteration(u) = 25 Then
                    Ntested = 0.0
                End If


            Loop


            ' Routine de vérification de la durée de vie en fatigue
            ' ¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯¯

            Dim z1 As Double
            Dim z2 As Double
            Dim z3 As Double


            ' Fatigue check at the first life depth, on the last iteration's structure.
            z1 = StructureChaussee.ProfondeurCalculDureeDeVie(1)
            EnregistrementStructure(u, NumberOfIteration(u) - 1, z1)
            RunLEAFResponsesDureeDeVie(1, u, NumberOfIteration(u) - 1)


            ' Routine de vérification de la durée de vie en ornière

            z2 = StructureChaussee.ProfondeurCalculDureeDeVie(2)


            ' Without a soil layer the rutting check makes no LEAF run and goes through
            ' WriteLEAFDataDureeVieNonSol instead.
            If StructureChaussee.verificationPresenceSol = True Then

                EnregistrementStructure(u, NumberOfIteration(u) - 1, z2)
                RunLEAFResponsesDureeDeVie(2, u, NumberOfIteration(u) - 1)
            Else

                WriteLEAFDataDureeVieNonSol(2, u)

            End If


            ' Routine de vérification de la contrainte dans la couche isolante

            z3 = StructureChaussee.ProfondeurCalculDureeDeVie(3)
            ' A zero third depth skips the insulating-layer check,
            ' CalculerEpaisseurGranulaireIsolant included.
            If z3 <> 0 Then
                EnregistrementStructure(u, NumberOfIteration(u) - 1, z3)
                RunLEAFResponsesDureeDeVie(3, u, NumberOfIteration(u) - 1)

                CalculerEpaisseurGranulaireIsolant()

            End If

        Next u

        ' Called once, after every season has finished its iterations and life checks.
        CalculerdureedeVieFinale()

        ' All five season labels are updated whatever NSaison is.
        FCalculEnCours.ButtonAfficherResultats.Visible = True
        FCalculEnCours.LabelCompleteeSaison1.ForeColor = Color.Green
        FCalculEnCours.LabelCompleteeSaison2.ForeColor = Color.Green
        FCalculEnCours.LabelCompleteeSaison3.ForeColor = Color.Green
        FCalculEnCours.LabelCompleteeSaison4.ForeColor = Color.Green
        FCalculEnCours.LabelCompleteeSaison5.ForeColor = Color.Green

        'French
        If ChangeToFrancais.Checked Then

            FCalculEnCours.LabelCompleteeSaison1.Text = "Calculs complétés"
            FCalculEnCours.LabelCompleteeSaison2.Text = "Calculs complétés"
            FCalculEnCours.LabelCompleteeSaison3.Text = "Calculs complétés"
            FCalculEnCours.LabelCompleteeSaison4.Text = "Calculs complétés"
            FCalculEnCours.LabelCompleteeSaison5.Text = "Calculs complétés"

            'english
        ElseIf ChangeToAnglais.Checked Then

            ' ElseIf here, unlike the Else used for the progress text, leaves the completion texts
            ' unchanged when neither language option is checked.
            FCalculEnCours.LabelCompleteeSaison1.Text = "Calculations completed"
            FCalculEnCours.LabelCompleteeSaison2.Text = "Calculations completed"
            FCalculEnCours.LabelCompleteeSaison3.Text = "Calculations completed"
            FCalculEnCours.LabelCompleteeSaison4.Text = "Calculations completed"
            FCalculEnCours.LabelCompleteeSaison5.Text = "Calculations completed"
        End If


        ' When calculoGel is not 1 the IRI list is emptied and its chart hidden, so no output from
        ' an earlier run stays on the result sheet.
        If calculoGel = 1 Then
            Call CalculoIRI_Erdrick()
        Else
            FFeuilleResultat.ListBox1.Items.Clear()
            FFeuilleResultat.Chart_IRI.Visible = False
        End If

        FFeuilleResultat.Show()

        ' The season labels are hidden only after the result sheet has been shown.
        FCalculEnCours.LabelSaison1.Visible = False
        FCalculEnCours.LabelSaison2.Visible = False
        FCalculEnCours.LabelSaison3.Visible = False
        FCalculEnCours.LabelSaison4.Visible = False
        FCalculEnCours.LabelSaison5.Visible = False
        FCalculEnCours.LabelCompleteeSaison1.Visible = False
        FCalculEnCours.LabelCompleteeSaison2.Visible = False
        FCalculEnCours.LabelCompleteeSaison3.Visible = False
        FCalculEnCours.LabelCompleteeSaison4.Visible = False
        FCalculEnCours.LabelCompleteeSaison5.Visible = False


        ' Charts are drawn from the season values computed above, before the progress form is
        ' closed.
        chart_results()

        FCalculEnCours.Close()
    End Sub


End Class
