' Formats the results of the pavement response calculation as text reports and puts them into the
' result form. The public fields below hold the shared state. LEAStructure describes the layers,
' CallAC holds the load configurations and AllResp holds the responses per (load, point), and all
' three must be filled before any writer runs. WriteLEAFData builds a full fixed-width listing
' into LEAFOutputText. WriteLEAFDataDureeVie fills the general boxes on the first season's fatigue
' pass, then appends a fatigue, permanent-deformation or insulation section to the tab of season j
' and stores strains in ex_Nf or ez_Nd. WriteLEAFDataDureeVieNonSol appends a notice that no soil
' layer is present, and Option Compare Text makes every season-name comparison ignore case.
Option Compare Text

Imports CalculLineaireClassLib
Imports Microsoft.VisualBasic.ControlChars
Imports Logiciel_zalbeTor.ClassFichierText
Imports Logiciel_zalbeTor.ClassDonneeModule
Imports System.Windows.Forms
Imports System.Math
Imports System.Runtime.InteropServices.Marshal


''' <summary>
''' Every report writer reads and writes the same public fields, so whatever code fills CallAC,
''' LEAStructure, AllResp and the season structures must run before any of the Write routines below
''' is called.
''' </summary>
Module CalculSetup

    ''' <summary>
    ''' When non-empty, this becomes the first line of the WriteLEAFData listing. An empty value
    ''' just leaves that line out.
    ''' </summary>
    Public DatFileName As String
    Public libAC() As CalculLineaireClassLib.clsCalculLineaire.LEAFACParms
    ''' <summary>
    ''' Load configurations, read from index 1 to UBound, so element 0 is never read here. Each
    ''' entry supplies GearLoad and NTires, per-tire TirePress, TireX and TireY, and NEvalPoints
    ''' evaluation points given by EvalX and EvalY.
    ''' </summary>
    Public CallAC() As CalculLineaireClassLib.clsCalculLineaire.LEAFACParms
    ''' <summary>
    ''' Thick, Modulus, Poisson and InterfaceParm are read from 1 to NLayers. The single EvalLayer
    ''' and EvalDepth are printed for every evaluation point.
    ''' </summary>
    Public LEAStructure As CalculLineaireClassLib.clsCalculLineaire.LEAFStrParms
    ''' <summary>
    ''' Indexed as (load configuration JJ, evaluation point II), matching CallAC(JJ) and its point
    ''' II. The array bounds must cover NAC and the largest NEvalPoints, or the report loops run
    ''' past the end.
    ''' </summary>
    Public AllResp(,) As CalculLineaireClassLib.clsCalculLineaire.LEAFAllResponses
    Public StructureChaussee As CalculLineaireClassLib.clsCalculLineaire.StructureChaussee
    ''' <summary>
    ''' Season data indexed from 1 to NSaison. NomSaison(j) decides which result tab the season
    ''' writers read and fill.
    ''' </summary>
    Public StructureTemperature As CalculLineaireClassLib.clsCalculLineaire.StructureTemperature
    Public StructureReponse(,,) As CalculLineaireClassLib.clsCalculLineaire.LEAFAllResponses
    Public StructureGel As CalculLineaireClassLib.clsCalculLineaire.StructureGel
    ''' <summary>
    ''' Holds insulation strength per season and compressive stress per season and evaluation point.
    ''' Only the insulation check (NumeroVie = 3) reads it.
    ''' </summary>
    Public StructureLoiEndommagement As CalculLineaireClassLib.clsCalculLineaire.StructureLoiEndommagement
    Public StructureObjectifConception As CalculLineaireClassLib.clsCalculLineaire.StructureObjectifConception
    ''' <summary>
    ''' Its EcritureResultat text is copied as-is into the result information box on the first
    ''' fatigue pass.
    ''' </summary>
    Public StructureModule1 As ClassDonneeModule.StructureModule1
    ''' <summary>
    ''' Supplies the load speed and the loading frequency printed in the load-condition box.
    ''' </summary>
    Public StructureModule3 As ClassDonneeModule.StructureModule3
    Public StructureHome As ClassDonneeModule.StructureHome
    Public Structureisolant As ClassDonneeModule.StructureIsolant
    Public StructureEcritureModule4 As ClassFichierText.StructureEcritureModule4

    Public DemarrerCalcul As clsCalculLineaire     'Ajout de la classe calcul linéaire

    ''' <summary>
    ''' Appends to LEAFf in a fixed order: optional file name, layer table, one load and tire table
    ''' per configuration, then a stress, strain and displacement block per configuration and
    ''' evaluation point. The finished string replaces LEAFOutputText; nothing is shown on a form
    ''' here.
    ''' </summary>
    Public Sub WriteLEAFData()

        Dim T(3, 3) As Double
        Dim C(3) As Double
        Dim A(6) As Double

        Dim RunLEAF As String
        Dim JJ As Integer
        Dim II As Integer
        Dim Nlayers As Integer
        Dim LEAFf As String
        Dim Msg As MsgBoxResult
        Dim WorkingVariable As Double
        Dim NumericVariable As String
        Dim Format1 As String
        Dim StressLen As Integer
        Dim StressSpace As Integer


        '====================================================================================================================================

        LEAFf = ""

        If (DatFileName <> "") Then
            LEAFf = DatFileName + vbCrLf
        End If

        ' Column titles for the layer table. The LPad widths in the loop below (9, 14, 18, 11, 11)
        ' set where each value falls under them.
        LEAFf = LEAFf & "     Layer No.  Thickness,    ELasticity    Poisson's  Interface" & vbCrLf

        LEAFf = LEAFf & Space(20) & "mm"
        LEAFf = LEAFf & "        Modulus,MPa"
        LEAFf = LEAFf & "    Ratio    Condition" & vbCrLf

        LEAFf = LEAFf & "     ----------------------------------------------------------" & vbCrLf

        With LEAStructure

            Nlayers = .NLayers

            ' Every layer gets a row, but the last one is printed with thickness 0 whatever Thick
            ' holds for it. Example with three layers: rows 1 and 2 show Thick(1) and Thick(2),
            ' and row 3 shows 0.00.
            For JJ = 1 To Nlayers
                If (JJ < .NLayers) Then
                    WorkingVariable = .Thick(JJ)
                Else
                    WorkingVariable = 0.0
                End If
                LEAFf = LEAFf + LPad(9, Format(JJ, "0")) + LPad(14, Format(WorkingVariable, "0.00"))
                ' Modulus is printed with the current culture's group separator, so 3000 shows as
                ' 3,000.00. Poisson and the interface value keep four decimals.
                LEAFf = LEAFf + LPad(18, Format(.Modulus(JJ), "#,###,###.00")) + LPad(11, Format(.Poisson(JJ), "0.0000"))
                LEAFf = LEAFf + LPad(11, Format(.InterfaceParm(JJ), "0.0000")) + vbCrLf
            Next JJ

        End With

        LEAFf = LEAFf + vbCrLf + vbCrLf

        ' NAC is the upper bound of CallAC, and every loop runs from 1 to NAC. CallAC must already
        ' be allocated, because UBound fails on an array that was never created.
        Dim NAC As Integer = UBound(CallAC)

        For JJ = 1 To NAC

            With CallAC(JJ)

                LEAFf = LEAFf + "          Load, KN" + Space(16) + ":" + LPad(14, Format(.GearLoad, "#,###,##0.00")) + vbCrLf

                LEAFf = LEAFf + "          Number of tires              :" + LPad(14, Format(.NTires, "0")) + vbCrLf + vbCrLf

                LEAFf = LEAFf & " Tire  Radius  Cont.Area  Cont.Press   Tire Load    X-Coord   Y-Coord" & vbCrLf
                LEAFf = LEAFf & " No.    (mm)    (sq.mm)     (MPa)      (Newtons)     (mm)      (mm)" & vbCrLf
                LEAFf = LEAFf & " --------------------------------------------------------------------" & vbCrLf

                For II = 1 To .NTires

                    ' Contact radius of one tire, taking its footprint as a circle: load per tire
                    ' over pressure gives the area, and the square root of area over pi gives the
                    ' radius. Example: GearLoad 40000, NTires 2, TirePress 0.7 gives 20000 / 0.7 =
                    ' 28571.4 and a radius of about 95.4, printed as 95. A zero count or pressure
                    ' gives a non-finite result, not an error.
                    WorkingVariable = Sqrt(.GearLoad / .NTires / (.TirePress(II) * 3.14159265358979))

                    LEAFf = LEAFf + LPad(3, Format(II, "0"))
                    LEAFf = LEAFf + LPad(9, Format(WorkingVariable, "#,##0"))
                    ' The area uses the unrounded radius, so it equals load per tire over
                    ' pressure; it prints 28,571 in the example above, not pi times 95 squared.
                    LEAFf = LEAFf + LPad(11, Format(3.14159265358979 * Pow(WorkingVariable, 2), "#,##0"))
                    LEAFf = LEAFf + LPad(11, Format(.TirePress(II), "#,##0.00"))
                    ' Every tire is shown with an equal share of GearLoad. Pressure can differ per
                    ' tire, which is why the radius is recomputed for each II.
                    LEAFf = LEAFf + LPad(14, Format(.GearLoad / .NTires, "#,##0.00"))
                    LEAFf = LEAFf + LPad(10, Format(.TireX(II), "#,##0"))
                    LEAFf = LEAFf + LPad(10, Format(.TireY(II), "#,##0"))
                    LEAFf = LEAFf + vbCrLf

                Next II

                LEAFf = LEAFf + vbCrLf

            End With

        Next JJ

        ' Each value uses six decimals in a column StressLen = 8 + 3 = 11 characters wide.
        ' StressSpace = 11 - 9 = 2 sets the gaps between the header words, so changing Format1
        ' moves headers and columns together.
        Format1 = "0.000000"
        StressLen = Len(Format1) + 3

        For JJ = 1 To NAC
            With CallAC(JJ)

                ' One block per evaluation point. Layer number and depth come from LEAStructure
                ' and are the same for every point; only X and Y change.
                For II = 1 To .NEvalPoints

                    With AllResp(JJ, II)

                        LEAFf = LEAFf + " Eval Point = " + LPad(4, Format(II, "0")) + "      "
                        LEAFf = LEAFf + " Layer No. = " + LPad(4, Format(LEAStructure.EvalLayer, "0")) + vbCrLf

                        LEAFf = LEAFf + " X-Coord.   = " + LPad(8, Format(CallAC(JJ).EvalX(II), "0.000")) + "  "
                        LEAFf = LEAFf + " Y-Coord.  = " + LPad(8, Format(CallAC(JJ).EvalY(II), "0.000")) + "  "
                        LEAFf = LEAFf + " Z-Depth = " + LPad(8, Format(LEAStructure.EvalDepth, "0.0000")) + vbCrLf
                        LEAFf = LEAFf + vbCrLf

                        StressSpace = StressLen - 9

                        LEAFf = LEAFf + "         VERT STR" + Space(StressSpace + 1) + "HOR Y STR" + Space(StressSpace) + "HOR X STR" + Space(StressSpace)
                        LEAFf = LEAFf + "XZ SHEAR" + Space(StressSpace + 1) + "YZ SHEAR" + Space(StressSpace + 1) + "XY SHEAR" + vbCrLf

                        LEAFf = LEAFf + "Stress" + LPad(StressLen, Format(.StressZ, Format1))
                        LEAFf = LEAFf + LPad(StressLen, Format(.StressY, Format1)) + LPad(StressLen, Format(.StressX, Format1))
                        LEAFf = LEAFf + LPad(StressLen, Format(.StressXZ, Format1)) + LPad(StressLen, Format(.StressYZ, Format1))
                        LEAFf = LEAFf + LPad(StressLen, Format(.StressXY, Format1)) + vbCrLf

                        LEAFf = LEAFf + "Strain" + LPad(StressLen, Format(.StrainZ, Format1))
                        LEAFf = LEAFf + LPad(StressLen, Format(.StrainY, Format1)) + LPad(StressLen, Format(.StrainX, Format1))
                        LEAFf = LEAFf + LPad(StressLen, Format(.StrainXZ, Format1)) + LPad(StressLen, Format(.StrainYZ, Format1))
                        LEAFf = LEAFf + LPad(StressLen, Format(.StrainXY, Format1)) + vbCrLf

                        ' The displacement row has three values, vertical then Y then X, under the
                        ' first three stress columns.
                        LEAFf = LEAFf + "Displt" + LPad(StressLen, Format(.DeflZ, Format1))
                        LEAFf = LEAFf + LPad(StressLen, Format(.DeflY, Format1)) + LPad(StressLen, Format(.DeflX, Format1)) + vbCrLf
                        LEAFf = LEAFf + vbCrLf

                        ' The second table holds principal and derived values. The strain row has
                        ' only three principal values, so it stops after the third column.
                        LEAFf = LEAFf + "         PRIN 1" + Space(StressSpace + 3) + "PRIN 2" + Space(StressSpace + 3)
                        LEAFf = LEAFf + "PRIN 3" + Space(StressSpace + 2) + "MAX SHEAR" + Space(StressSpace)
                        LEAFf = LEAFf + "OCT NORMAL" + Space(StressSpace - 1) + "OCT SHEAR" + vbCrLf

                        LEAFf = LEAFf + "Stress" + LPad(StressLen, Format(.StressPrin1, Format1))
                        LEAFf = LEAFf + LPad(StressLen, Format(.StressPrin2, Format1))
                        LEAFf = LEAFf + LPad(StressLen, Format(.StressPrin3, Format1))
                        LEAFf = LEAFf + LPad(StressLen, Format(.StressMaxShear, Format1))
                        LEAFf = LEAFf + LPad(StressLen, Format(.StressOctNormal, Format1))
                        LEAFf = LEAFf + LPad(StressLen, Format(.StressOctShear, Format1)) + vbCrLf

                        LEAFf = LEAFf + "Strain" + LPad(StressLen, Format(.StrainPrin1, Format1))
                        LEAFf = LEAFf + LPad(StressLen, Format(.StrainPrin2, Format1))
                        LEAFf = LEAFf + LPad(StressLen, Format(.StrainPrin3, Format1)) + vbCrLf

                        LEAFf = LEAFf + vbCrLf

                    End With

                Next

            End With

        Next JJ

        ' Callers read the finished listing from LEAFOutputText once this returns.
        LEAFOutputText = LEAFf

    End Sub
    ''' <summary>
    ''' Appends a permanent-deformation notice for a structure without a soil layer to the tab of
    ''' season j. Only NumeroVie = 2 writes anything. Any other value only reads the tab text and
    ''' changes nothing.
    ''' </summary>
    Public Sub WriteLEAFDataDureeVieNonSol(NumeroVie As Integer, ByVal j As Integer)

        Dim T(3, 3) As Double
        Dim C(3) As Double
        Dim A(6) As Double

        Dim RunLEAF As String
        Dim JJ As Integer
        Dim II As Integer
        Dim LEAFf As String
        Dim Msg As MsgBoxResult
        Dim WorkingVariable As String
        Dim NumericVariable As String
        Dim Format1 As String
        Dim StressLen As Integer

        Dim NomSaison As String = StructureTemperature.NomSaison((j))
        Dim Nsaison As Integer
        Dim SaisonText As String

        ' Maps French or English season names to tab numbers 1 to 5. With Option Compare Text the
        ' match ignores case, so "été" also selects 5. Any other name leaves Nsaison at 0, and the
        ' lookups then ask for TabPagesaison0.
        Select Case NomSaison
            Case "Automne", "Fall"
                Nsaison = 1
            Case "Hiver", "Winter"
                Nsaison = 2
            Case "Début Printemps", "Early Spring"
                Nsaison = 3
            Case "Fin Printemps", "Late Spring"
                Nsaison = 4
            Case "Été", "Summer"
                Nsaison = 5
        End Select

        ' Reads the tab's current text so the new section goes after it rather than replacing it.
        ' The lookup depends on the controls being named TabPagesaisonN and TextBoxSaisonN.
        SaisonText = CType(FFeuilleResultat.TabControlResultat.Controls("TabPagesaison" & Nsaison).Controls("TextBoxSaison" & Nsaison), TextBox).Text
        '====================================================================================================================================

        LEAFf = ""

        ' The heading starts with the tab's existing text, so earlier passes for this season stay
        ' above it.
        If NumeroVie = 2 Then

            If FHome.ChangeToFrancais.Checked = True Then

                LEAFf = SaisonText + "            Calcul de la durée de vie en déformation permanente " & vbCrLf
                LEAFf = LEAFf & "--------------------------------------------------------------------------------" & vbCrLf
            Else
                LEAFf = SaisonText + "            Calculation of the lifetime in permanent deformation " & vbCrLf
                LEAFf = LEAFf & "--------------------------------------------------------------------------------" & vbCrLf
            End If


            Format1 = "0.000000"
            StressLen = Len(Format1) + 3

            Dim NAC As Integer = UBound(CallAC)

            For JJ = 1 To NAC
                With CallAC(JJ)

                    ' The notice is appended once per load configuration and evaluation point: two
                    ' configurations of three points each print it six times. No AllResp value is
                    ' read here.
                    For II = 1 To .NEvalPoints

                        With AllResp(JJ, II)

                            If FHome.ChangeToFrancais.Checked = True Then
                                LEAFf = LEAFf + "Aucune couche de sol n'est présente dans la structure" & vbCrLf
                                LEAFf = LEAFf + "Aucun calcul de durée de vie en déformation permanente n'a été effectué" & vbCrLf
                            Else
                                LEAFf = LEAFf + "No soil layer is present in the structure" & vbCrLf
                                LEAFf = LEAFf + "No calculation of the lifetime of permanent deformation has been made" & vbCrLf
                            End If
                            LEAFf = LEAFf + vbCrLf

                        End With

                    Next

                End With

            Next JJ

            ' Writes the whole accumulated text back, so calling this twice for the same season
            ' repeats the notice.
            CType(FFeuilleResultat.TabControlResultat.Controls("TabPagesaison" & Nsaison).Controls("TextBoxSaison" & Nsaison), TextBox).Text = LEAFf

        End If
    End Sub
    ''' <summary>
    ''' Writes the result form for season j and check NumeroVie: 1 is fatigue (bottom of the
    ''' evaluation layer), 2 is permanent deformation (top of the layer) and 3 is the insulation
    ''' stress check. Each call appends its section to the season tab's current text. Checks 1 and 2
    ''' also store per-point strains for that season in ex_Nf or ez_Nd, and the general boxes are
    ''' filled only when j = 1 and NumeroVie = 1.
    ''' </summary>
    Public Sub WriteLEAFDataDureeVie(NumeroVie As Integer, ByVal j As Integer)

        Dim T(3, 3) As Double
        Dim C(3) As Double
        Dim A(6) As Double

        Dim RunLEAF As String

        Dim JJ As Integer
        Dim II As Integer
        Dim Nlayers As Integer
        Dim LEAFf As String
        Dim Msg As MsgBoxResult
        Dim WorkingVariable As Double
        Dim NumericVariable As String
        Dim Format1 As String
        Dim StressLen As Integer
        Dim StressSpace As Integer

        Dim NomSaison As String
        Dim Nsaison As Integer
        Dim SaisonText As String
        ' This block runs once, on the first season of the fatigue pass. Later seasons and passes
        ' leave the load, climate and structure boxes unchanged.
        If j = 1 And NumeroVie = 1 Then

            LEAFf = ""
            Dim NAC As Integer = UBound(CallAC)

            For JJ = 1 To NAC
                With CallAC(JJ)
                    II = 1
                    ' Only tire 1 is used for the radius, contact area and pressure shown here.
                    ' Any different pressure on other tires does not appear in this box.
                    WorkingVariable = Sqrt(.GearLoad / .NTires / (.TirePress(II) * 3.14159265358979))

                    Dim NTires As Double
                    Dim Multiple As Double
                    ' With the half-axle box checked, tire count and load are doubled for display
                    ' only. Example: GearLoad 40000 on 2 tires prints an axle load of 80.00 kN
                    ' over 4 tires; unchecked, it prints 40.00 kN over 2.
                    If FCharge.CheckDemiEssieu.Checked = True Then
                        NTires = .NTires * 2
                        Multiple = 2

                    Else
                        NTires = .NTires
                        Multiple = 1
                    End If

                    If FHome.ChangeToFrancais.Checked = True Then
                        LEAFf = LEAFf & "                       Condition de charge                " & vbCrLf
                        LEAFf = LEAFf & "-----------------------------------------------------------------------" & vbCrLf
                        ' Dividing GearLoad by 1000 to print kN, and multiplying TirePress by 1000
                        ' to print kPa, means GearLoad is in newtons and TirePress in MPa, which
                        ' matches the radius in mm.
                        LEAFf = LEAFf + "La charge à l'essieu est de : " & Format(.GearLoad * Multiple / 1000, "0.00") & " KN" & vbCrLf
                        LEAFf = LEAFf + "La charge est répartie uniformément entre " & Format(NTires, "0") & "  pneus." & vbCrLf
                        If FCharge.CheckDemiEssieu.Checked = True Then
                            LEAFf = LEAFf + " - L'analyse est effectuée en tenant compte du demi-essieu." & vbCrLf
                        Else
                            LEAFf = LEAFf + " - L'analyse est effectuée en tenant compte de l'essieu complet." & vbCrLf
                        End If
                        LEAFf = LEAFf + vbCrLf
                        LEAFf = LEAFf & "Type de pneu :" & FCharge.ComboBox1.Text & vbCrLf
                        LEAFf = LEAFf + "Le rayon de la charge (par pneu) est de : " & Format(WorkingVariable, "#,##0") & " mm" & vbCrLf
                        LEAFf = LEAFf + "La surface de contact (par pneu) est de : " & Format(3.14159265358979 * Pow(WorkingVariable, 2), "#,##0") & " mm^2" & vbCrLf
                        LEAFf = LEAFf + "La pression de contact (par pneu) est de : " & Format(.TirePress(II) * 1000, "#,##0.00") & " kPa" & vbCrLf
                        LEAFf = LEAFf + vbCrLf
                        LEAFf = LEAFf + "La vitesse de la charge est : " & StructureModule3.NumericVitesse & " km/h" & vbCrLf
                        LEAFf = LEAFf + "La fréquence de sollicitation est de : " & Format(StructureModule3.FrequenceSollicitation, "0.00") & " Hz" & vbCrLf
                    Else
                        LEAFf = LEAFf & "                       Load condition                " & vbCrLf
                        LEAFf = LEAFf & "-----------------------------------------------------------------------" & vbCrLf
                        LEAFf = LEAFf + "Axle load is : " & Format(.GearLoad * Multiple / 1000, "0.00") & " KN" & vbCrLf
                        LEAFf = LEAFf + "The load is evenly distributed between " & Format(NTires, "0") & "  tires." & vbCrLf
                        If FCharge.CheckDemiEssieu.Checked = True Then
                            LEAFf = LEAFf + " - The analysis is performed considering half-axle." & vbCrLf
                        Else
                            LEAFf = LEAFf + " - The analysis is performed considering the complete axle." & vbCrLf
                        End If
                        LEAFf = LEAFf + vbCrLf
                        LEAFf = LEAFf & "Tire type :" & FCharge.ComboBox1.Text & vbCrLf
                        LEAFf = LEAFf + "The radius of the load (per tire) is : " & Format(WorkingVariable, "#,##0") & " mm" & vbCrLf
                        LEAFf = LEAFf + "The contact surface (per tire) is : " & Format(3.14159265358979 * Pow(WorkingVariable, 2), "#,##0") & " mm^2" & vbCrLf
                        LEAFf = LEAFf + "The contact pressure (per tire) is : " & Format(.TirePress(II) * 1000, "#,##0.00") & " kPa" & vbCrLf
                        LEAFf = LEAFf + vbCrLf
                        LEAFf = LEAFf + "The speed of the load is : " & StructureModule3.NumericVitesse & " km/h" & vbCrLf
                        LEAFf = LEAFf + "The frequency of solicitation is : " & Format(StructureModule3.FrequenceSollicitation, "0.00") & " Hz" & vbCrLf
                    End If


                End With
            Next JJ
            ' LEAFf grows across all load configurations, so several configurations give several
            ' blocks in this one box.
            FFeuilleResultat.TextBoxConditionCharge.Text = LEAFf

            If FHome.ChangeToFrancais.Checked = True Then

                LEAFf = ""
                LEAFf = LEAFf & "                       Conditions climatiques                " & vbCrLf
                LEAFf = LEAFf & "-----------------------------------------------------------------------" & vbCrLf
                LEAFf = LEAFf & "Le nombre de saison est de : " & StructureTemperature.NSaison & vbCrLf

            Else
                LEAFf = ""
                LEAFf = LEAFf & "                       Climatic conditions                " & vbCrLf
                LEAFf = LEAFf & "-----------------------------------------------------------------------" & vbCrLf
                LEAFf = LEAFf & "The number of seasons is : " & StructureTemperature.NSaison & vbCrLf
            End If

            For i = 1 To StructureTemperature.NSaison

                If FHome.ChangeToFrancais.Checked = True Then
                    LEAFf = LEAFf & "Saison n° " & i & " : " & StructureTemperature.NomSaison(i) & vbCrLf
                    LEAFf = LEAFf & "Durée de la saison : " & StructureTemperature.DureeSaison(i) & " jours" & vbCrLf
                    ' An air temperature of exactly 0 is treated as missing and printed as no
                    ' information instead of 0 °C. The asphalt temperature is always printed.
                    If StructureTemperature.TemperatureAir(i) = 0 Then
                        LEAFf = LEAFf & "Température de l'air : " + "Pas d'information" & vbCrLf
                    Else
                        LEAFf = LEAFf & "Température de l'air : " & StructureTemperature.TemperatureAir(i) & " °C" & vbCrLf
                    End If
                    LEAFf = LEAFf & "Température dans l'enrobé : " & StructureTemperature.Temperature(i) & " °C" & vbCrLf
                Else
                    Dim TranslateTextBox2 As String
                    TranslateTextBox2 = ""
                    ' English names come from the fixed French list of five. The comparison
                    ' ignores case, and any other name prints as "-".
                    If StructureTemperature.NomSaison(i) = "Automne" Then
                        TranslateTextBox2 = "Fall"
                    ElseIf StructureTemperature.NomSaison(i) = "Hiver" Then
                        TranslateTextBox2 = "Winter"
                    ElseIf StructureTemperature.NomSaison(i) = "Début Printemps" Then
                        TranslateTextBox2 = "Early spring"
                    ElseIf StructureTemperature.NomSaison(i) = "Fin Printemps" Then
                        TranslateTextBox2 = "Late spring"
                    ElseIf StructureTemperature.NomSaison(i) = "Été" Then
                        TranslateTextBox2 = "Summer"
                    Else
                        TranslateTextBox2 = "-"
                    End If
                    LEAFf = LEAFf & "Season n° " & i & " : " & TranslateTextBox2 & vbCrLf
                    LEAFf = LEAFf & "Duration of the season : " & StructureTemperature.DureeSaison(i) & " days" & vbCrLf
                    If StructureTemperature.TemperatureAir(i) = 0 Then
                        LEAFf = LEAFf & "Air temperature : " + "No information" & vbCrLf
                    Else
                        LEAFf = LEAFf & "Air temperature : " & StructureTemperature.TemperatureAir(i) & " °C" & vbCrLf
                    End If
                    LEAFf = LEAFf & "Temperature in the asphalt : " & StructureTemperature.Temperature(i) & " °C" & vbCrLf
                End If
                LEAFf = LEAFf & vbCrLf

            Next i
            FFeuilleResultat.TextBoxConditionClimatique.Text = LEAFf


            ' Structure description and result information arrive as ready-made text and are
            ' copied unchanged.
            FFeuilleResultat.TextBoxCaracteristiqueStructure.Text = EcritureStructureChaussee.EcritureStructureFeuilleResultat

            FFeuilleResultat.TextBoxResultatInformation.Text = StructureModule1.EcritureResultat

        End If


        ' Only the French season names set the tab number here. English names are not recognised,
        ' unlike in the no-soil writer, and leave Nsaison at 0.
        NomSaison = StructureTemperature.NomSaison((j))


        If NomSaison = "Automne" Then
            Nsaison = 1
        End If
        If NomSaison = "Hiver" Then
            Nsaison = 2
        End If
        If NomSaison = "Début Printemps" Then
            Nsaison = 3
        End If
        If NomSaison = "Fin Printemps" Then
            Nsaison = 4
        End If
        If NomSaison = "Été" Then
            Nsaison = 5
        End If

        ' Translation happens after Nsaison is set, so it changes only the printed heading. This
        ' test uses ChangeToAnglais, while the rest of the routine tests ChangeToFrancais.
        If FHome.ChangeToAnglais.Checked = True Then
            If NomSaison = "Automne" Then
                NomSaison = "Fall"
            ElseIf NomSaison = "Hiver" Then
                NomSaison = "Winter"
            ElseIf NomSaison = "Début Printemps" Then
                NomSaison = "Early spring"
            ElseIf NomSaison = "Fin Printemps" Then
                NomSaison = "Late spring"
            ElseIf NomSaison = "Été" Then
                NomSaison = "Summer"
            End If
        End If

        ' Starting from the tab's current text means each pass for this season appends to what
        ' earlier passes wrote.
        SaisonText = CType(FFeuilleResultat.TabControlResultat.Controls("TabPagesaison" & Nsaison).Controls("TextBoxSaison" & Nsaison), TextBox).Text
        LEAFf = SaisonText


        '============================================================================================================================================================
        'DETERMINATION DE LA DUREE DE VIE ATTENDUE EN FATIGUE DE L ENROBE BITUMINEUX
        If NumeroVie = 1 Then
            Dim NAC As Integer = UBound(CallAC)
            If FHome.ChangeToFrancais.Checked = True Then

                LEAFf = SaisonText
                LEAFf = LEAFf & "--------------------------------------------------------------------------------" & vbCrLf
                LEAFf = LEAFf + "                         Saison: " & NomSaison & vbCrLf
                LEAFf = LEAFf & "--------------------------------------------------------------------------------" & vbCrLf
                LEAFf = LEAFf & "--------------------------------------------------------------------------------" & vbCrLf
                LEAFf = LEAFf + "                         Structure de chaussée" & vbCrLf
                LEAFf = LEAFf + vbCrLf
                LEAFf = LEAFf & " Couche  Épaisseur          Module       Coefficient    Condition" & vbCrLf
                LEAFf = LEAFf & "   No.     (mm)          Élastique(MPa)    Poisson      Interface" & vbCrLf
                LEAFf = LEAFf & "--------------------------------------------------------------------------------" & vbCrLf
            Else

                LEAFf = SaisonText
                LEAFf = LEAFf & "--------------------------------------------------------------------------------" & vbCrLf
                LEAFf = LEAFf + "                         Season: " & NomSaison & vbCrLf
                LEAFf = LEAFf & "--------------------------------------------------------------------------------" & vbCrLf

                LEAFf = LEAFf & "--------------------------------------------------------------------------------" & vbCrLf
                LEAFf = LEAFf + "                         Pavement structure" & vbCrLf
                LEAFf = LEAFf + vbCrLf
                LEAFf = LEAFf & "  Layer  Thickness          Elastic       Poisson's     Interface" & vbCrLf
                LEAFf = LEAFf & "   No.     (mm)           Modulus(MPa)      ratio       condition" & vbCrLf
                LEAFf = LEAFf & "--------------------------------------------------------------------------------" & vbCrLf
            End If


            With LEAStructure
                Dim NSousCouche As Integer = 0
                Dim Nlayer As Integer = 0
                Nlayers = .NLayers

                For JJ = 1 To Nlayers
                    If (JJ < .NLayers) Then
                        WorkingVariable = .Thick(JJ)
                    Else
                        WorkingVariable = 0.0
                    End If
                    ' A flag of 1 starts a new group and restarts the sub-number, giving labels
                    ' such as group.sub. Example: flags 1,0,1,0,0 label the five layers 1.1, 1.2,
                    ' 2.1, 2.2 and 2.3. If the first flag is not 1, numbering begins at 0.1.
                    If NuevaCapa(JJ) = 1 Then
                        NSousCouche = NSousCouche + 1
                        Nlayer = 0
                    End If
                    Nlayer = Nlayer + 1
                    ' Thickness uses the format 000, so 50 prints as 050 and the last layer as
                    ' 000.
                    LEAFf = LEAFf + LPad(7, NSousCouche & "." & Nlayer) + LPad(12, Format(WorkingVariable, "000"))
                    LEAFf = LEAFf + LPad(21, Format(.Modulus(JJ), "#,###,###.00")) + LPad(13, Format(.Poisson(JJ), "0.00"))
                    LEAFf = LEAFf + LPad(13, Format(.InterfaceParm(JJ), "0.00")) + vbCrLf
                Next JJ

            End With


            LEAFf = LEAFf + vbCrLf + vbCrLf


            ' Fatigue responses are printed and stored only when Unpaved is False. Otherwise the
            ' tab gets the season heading and layer table alone.
            If Unpaved = False Then


                If FHome.ChangeToFrancais.Checked = True Then
                    LEAFf = LEAFf & "                   Calcul de la durée de vie en fatigue " & vbCrLf
                Else
                    LEAFf = LEAFf & "                   Calculation of fatigue life " & vbCrLf
                End If
                LEAFf = LEAFf & "--------------------------------------------------------------------------------------------------------------------------------" & vbCrLf + vbCrLf

                Format1 = "0.000000"
                StressLen = Len(Format1) + 3


                For JJ = 1 To NAC
                    If FHome.ChangeToFrancais.Checked = True Then
                        LEAFf = LEAFf + "Les déformations et les contraintes sont évaluées au bas de la couche N°" & LPad(2, Format(LEAStructure.EvalLayer, "0")) & vbCrLf
                    Else
                        LEAFf = LEAFf + "Strains and stresses are evaluated at the bottom of layer No." & LPad(2, Format(LEAStructure.EvalLayer, "0")) & vbCrLf
                    End If

                    With CallAC(JJ)

                        For II = 1 To .NEvalPoints

                            With AllResp(JJ, II)

                                LEAFf = LEAFf + "   [ X-Coord. = " + LPad(8, Format(CallAC(JJ).EvalX(II), "0.000")) + "   |   "
                                LEAFf = LEAFf + " Y-Coord. = " + LPad(8, Format(CallAC(JJ).EvalY(II), "0.000")) + " ]"
                                LEAFf = LEAFf + vbCrLf

                                StressSpace = StressLen - 9

                                ' The life sections show only the vertical and the two horizontal
                                ' components. Columns after the first are StressLen + 4 = 15 wide,
                                ' instead of the six-column layout of WriteLEAFData.
                                LEAFf = LEAFf + Space(22) + "VERTICALE" + Space(StressSpace + 6) + "HORIZ. Y" + Space(StressSpace + 5) + "HORIZ. X" + vbCrLf

                                If FHome.ChangeToFrancais.Checked = True Then
                                    LEAFf = LEAFf + "Contrainte      "
                                Else
                                    LEAFf = LEAFf + "Stress      "
                                End If

                                LEAFf = LEAFf + LPad(StressLen, Format(.StressZ, Format1))
                                LEAFf = LEAFf + LPad(StressLen + 4, Format(.StressY, Format1)) + LPad(StressLen + 4, Format(.StressX, Format1)) + vbCrLf
                                If FHome.ChangeToFrancais.Checked = True Then
                                    LEAFf = LEAFf + "Déformation   "
                                Else
                                    LEAFf = LEAFf + "Strain   "
                                End If
                                LEAFf = LEAFf + LPad(StressLen, Format(.StrainZ, Format1))
                                LEAFf = LEAFf + LPad(StressLen + 4, Format(.StrainY, Format1)) + LPad(StressLen + 4, Format(.StrainX, Format1)) + vbCrLf
                                ' Stores X and the horizontal strain StrainX per point and season.
                                ' The first index is only the point number, so with several load
                                ' configurations the last one's values remain for each point.
                                ex_Nf(II, 1, Nsaison) = CallAC(JJ).EvalX(II)
                                ex_Nf(II, 2, Nsaison) = .StrainX
                                LEAFf = LEAFf + vbCrLf

                            End With

                        Next

                    End With

                Next JJ
            End If

            ' The write-back includes the earlier tab text this pass started from.
            CType(FFeuilleResultat.TabControlResultat.Controls("TabPagesaison" & Nsaison).Controls("TextBoxSaison" & Nsaison), TextBox).Text = LEAFf
        End If

        'DETERMINATION DE LA DUREE DE VIE ATTENDUE EN DEFORMATION PERMANENTE DE L ENROBE BITUMINEUX
        If NumeroVie = 2 Then

            ' Continues from the tab text read above, with no season heading of its own.
            If FHome.ChangeToFrancais.Checked = True Then

                LEAFf = LEAFf & "            Calcul de la durée de vie en déformation permanente " & vbCrLf
            Else
                LEAFf = LEAFf & "            Calculation of the lifetime in permanent deformation " & vbCrLf
            End If
            LEAFf = LEAFf & "--------------------------------------------------------------------------------------------------------------------------------" & vbCrLf

            Format1 = "0.000000"
            StressLen = Len(Format1) + 3

            Dim NAC As Integer = UBound(CallAC)

            For JJ = 1 To NAC
                If FHome.ChangeToFrancais.Checked = True Then
                    LEAFf = LEAFf + "Les déformations et les contraintes sont évaluées au sommet de la couche N°" & LPad(2, Format(LEAStructure.EvalLayer, "0")) & vbCrLf
                Else
                    LEAFf = LEAFf + "Strains and stresses are evaluated at the top of the layer N°" & LPad(2, Format(LEAStructure.EvalLayer, "0")) & vbCrLf
                End If

                With CallAC(JJ)

                    For II = 1 To .NEvalPoints

                        With AllResp(JJ, II)

                            LEAFf = LEAFf + "   [ X-Coord. = " + LPad(8, Format(CallAC(JJ).EvalX(II), "0.000")) + "   |   "
                            LEAFf = LEAFf + " Y-Coord. = " + LPad(8, Format(CallAC(JJ).EvalY(II), "0.000")) + " ]"
                            LEAFf = LEAFf + vbCrLf

                            StressSpace = StressLen - 9

                            LEAFf = LEAFf + Space(22) + "VERTICALE" + Space(StressSpace + 6) + "HORIZ. Y" + Space(StressSpace + 5) + "HORIZ. X" + vbCrLf
                            If FHome.ChangeToFrancais.Checked = True Then
                                LEAFf = LEAFf + "Contrainte      "
                            Else
                                LEAFf = LEAFf + "Stress      "
                            End If
                            LEAFf = LEAFf + LPad(StressLen, Format(.StressZ, Format1))
                            LEAFf = LEAFf + LPad(StressLen + 4, Format(.StressY, Format1)) + LPad(StressLen + 4, Format(.StressX, Format1)) + vbCrLf
                            If FHome.ChangeToFrancais.Checked = True Then
                                LEAFf = LEAFf + "Déformation   "
                            Else
                                LEAFf = LEAFf + "Strain   "
                            End If
                            LEAFf = LEAFf + LPad(StressLen, Format(.StrainZ, Format1))
                            LEAFf = LEAFf + LPad(StressLen + 4, Format(.StrainY, Format1)) + LPad(StressLen + 4, Format(.StrainX, Format1)) + vbCrLf
                            LEAFf = LEAFf + vbCrLf

                            ' Same layout as ex_Nf but keeps the vertical strain StrainZ. Here too
                            ' the last load configuration's values remain for each point and
                            ' season.
                            ez_Nd(II, 1, Nsaison) = CallAC(JJ).EvalX(II)
                            ez_Nd(II, 2, Nsaison) = .StrainZ

                        End With

                    Next

                End With

            Next JJ

            CType(FFeuilleResultat.TabControlResultat.Controls("TabPagesaison" & Nsaison).Controls("TextBoxSaison" & Nsaison), TextBox).Text = LEAFf

        End If

        'DETERMINATION DE LA DUREE DE VIE EN VERIFIANT QUE L'ISOLANT EST PAS ENDOMMAGER POUR UNE CERTAINE SAISON
        If NumeroVie = 3 Then

            ' Summary comment label shared by all seasons. A local copy of its text is built up,
            ' and the label itself changes only when a point fails the check below.
            Dim LabelCommentaire1 As Label = CType(FFeuilleResultat.TabControlResultat.Controls("TabPageResultat").Controls("GroupBoxCommentaires").Controls("LabelCommentaire1"), Label)
            Dim LabelCommentaire1Text As String = LabelCommentaire1.Text

            If FHome.ChangeToFrancais.Checked = True Then
                ' The comparison includes the trailing space of the placeholder caption. Only a
                ' label still showing the placeholder in either language gets the base sentence.
                If LabelCommentaire1Text = "Commentaire n°1 " Or LabelCommentaire1Text = "Comment n°1 " Then
                    LabelCommentaire1Text = "Les dommages infligés à l'isolant sont trop élevés (la résistance en compression de l'isolant ou l'épaisseur granulaire protectrice est insuffisante) pour les saisons suivantes:"
                End If
                LEAFf = LEAFf & "            Verification structurale de l'isolant " & vbCrLf
            Else
                If LabelCommentaire1Text = "Commentaire n°1 " Or LabelCommentaire1Text = "Comment n°1 " Then
                    LabelCommentaire1Text = "Damage to the insulation is too high (the compressive strength of the insulation or the protective granular thickness is insufficient) for the following seasons:"
                End If
                LEAFf = LEAFf & "            Structural verification of the insulation " & vbCrLf
            End If

            LEAFf = LEAFf & "--------------------------------------------------------------------------------------------------------------------------------" & vbCrLf

            Format1 = "0.000000"
            StressLen = Len(Format1) + 3

            Dim NAC As Integer = UBound(CallAC)

            For JJ = 1 To NAC
                If FHome.ChangeToFrancais.Checked = True Then
                    LEAFf = LEAFf + "Les déformations et les contraintes sont évaluées au sommet de la couche N°" & LPad(2, Format(LEAStructure.EvalLayer, "0")) & vbCrLf
                Else
                    LEAFf = LEAFf + "Strains and stresses are evaluated at the top of the layer N°" & LPad(2, Format(LEAStructure.EvalLayer, "0")) & vbCrLf
                End If

                With CallAC(JJ)

                    For II = 1 To .NEvalPoints

                        With AllResp(JJ, II)


                            LEAFf = LEAFf + "   [ X-Coord. = " + LPad(8, Format(CallAC(JJ).EvalX(II), "0.00")) + "   |   "
                            LEAFf = LEAFf + " Y-Coord. = " + LPad(8, Format(CallAC(JJ).EvalY(II), "0.00")) + " ]"
                            LEAFf = LEAFf + vbCrLf

                            StressSpace = StressLen - 9

                            LEAFf = LEAFf + Space(22) + "VERTICALE" + Space(StressSpace + 6) + "HORIZ. Y" + Space(StressSpace + 5) + "HORIZ. X" + vbCrLf

                            If FHome.ChangeToFrancais.Checked = True Then
                                LEAFf = LEAFf + "Contrainte      "
                            Else
                                LEAFf = LEAFf + "Stress      "
                            End If

                            LEAFf = LEAFf + LPad(StressLen, Format(.StressZ, Format1))
                            LEAFf = LEAFf + LPad(StressLen + 4, Format(.StressY, Format1)) + LPad(StressLen + 4, Format(.StressX, Format1)) + vbCrLf

                            If FHome.ChangeToFrancais.Checked = True Then
                                LEAFf = LEAFf + "Déformation   "
                            Else
                                LEAFf = LEAFf + "Strain   "
                            End If

                            LEAFf = LEAFf + LPad(StressLen, Format(.StrainZ, Format1))
                            LEAFf = LEAFf + LPad(StressLen + 4, Format(.StrainY, Format1)) + LPad(StressLen + 4, Format(.StrainX, Format1)) + vbCrLf

                            LEAFf = LEAFf + vbCrLf


                            If FHome.ChangeToFrancais.Checked = True Then
                                ' Strength is printed unformatted and stress with the format 00.0,
                                ' so 7.46 shows as 07.5. Strength is indexed by season j and
                                ' stress by season and point II.
                                LEAFf = LEAFf + "La résistance en compression de l'isolant est de (en kPa) : " & StructureLoiEndommagement.ResistanceIsolant(j) & vbCrLf
                                LEAFf = LEAFf + "La contrainte en compression appliquée sur l'isolant est de : " & Format(Abs(StructureLoiEndommagement.ContrainteIsolant(j, II)), "00.0") & vbCrLf
                                LEAFf = LEAFf + "La contrainte appliquée doit être inférieure ou égale à 10% de résistance en compression" & vbCrLf
                            Else
                                LEAFf = LEAFf + "The compressive strength of the insulation is (in kPa) : " & StructureLoiEndommagement.ResistanceIsolant(j) & vbCrLf
                                LEAFf = LEAFf + "The compressive stress applied to the insulation is : " & Format(Abs(StructureLoiEndommagement.ContrainteIsolant(j, II)), "00.0") & vbCrLf
                                LEAFf = LEAFf + "The applied stress must be less than or equal to 10% of compressive strength" & vbCrLf
                            End If

                            ' Flags the season when the absolute compressive stress exceeds one
                            ' tenth of the insulation strength, equality excluded. Abs removes the
                            ' sign of the compressive stress. Both values must be in the same
                            ' unit. Example: strength 300 gives a limit of 30; a stress of -32.5
                            ' is flagged, -29.9 is not.
                            If (Abs(StructureLoiEndommagement.ContrainteIsolant(j, II)) > (StructureLoiEndommagement.ResistanceIsolant(j) / 10)) Then
                                ' The first failing point appends the season after the colon, and
                                ' later ones append ", " and the name. Two failing points in the
                                ' same season list it twice, e.g. ": Winter, Winter".
                                If FHome.ChangeToFrancais.Checked = True Then
                                    If LabelCommentaire1Text = "Les dommages infligés à l'isolant sont trop élevés (la résistance en compression de l'isolant ou l'épaisseur granulaire protectrice est insuffisante) pour les saisons suivantes:" Then
                                        LabelCommentaire1Text = "Les dommages infligés à l'isolant sont trop élevés (la résistance en compression de l'isolant ou l'épaisseur granulaire protectrice est insuffisante) pour les saisons suivantes: " & NomSaison
                                    Else
                                        LabelCommentaire1Text = LabelCommentaire1Text & ", " & NomSaison
                                    End If
                                Else
                                    If LabelCommentaire1Text = "Damage to the insulation is too high (the compressive strength of the insulation or the protective granular thickness is insufficient) for the following seasons:" Then
                                        LabelCommentaire1Text = "Damage to the insulation is too high (the compressive strength of the insulation or the protective granular thickness is insufficient) for the following seasons: " & NomSaison
                                    Else
                                        LabelCommentaire1Text = LabelCommentaire1Text & ", " & NomSaison
                                    End If
                                End If

                                ' The variable now points at this season's own label, which gets a
                                ' short red warning. It is then pointed back to the summary label
                                ' to store the grown list.
                                LabelCommentaire1 = CType(FFeuilleResultat.TabControlResultat.Controls("TabPagesaison" & Nsaison).Controls("LabelResistanceIsolantSaison" & Nsaison), Label)
                                If FHome.ChangeToFrancais.Checked = True Then
                                    LabelCommentaire1.Text = "Les dommages infligés à l'isolant sont trop élevés: la résistance en compression de l'isolant ou l'épaisseur granulaire protectrice est insuffisante."
                                Else
                                    LabelCommentaire1.Text = "Damage to the insulation is too high: the compressive strength of the insulation or the protective granular thickness is insufficient."
                                End If
                                LabelCommentaire1.ForeColor = Color.Red
                                LabelCommentaire1.Visible = True

                                LabelCommentaire1 = CType(FFeuilleResultat.TabControlResultat.Controls("TabPageResultat").Controls("GroupBoxCommentaires").Controls("LabelCommentaire1"), Label)
                                LabelCommentaire1.Text = LabelCommentaire1Text
                                LabelCommentaire1.ForeColor = Color.Red
                                LabelCommentaire1.Visible = True

                            End If

                            LEAFf = LEAFf & vbCrLf

                        End With

                    Next

                End With

            Next JJ


            ' Writes the season tab text with the insulation section added, whether or not any
            ' point failed.
            CType(FFeuilleResultat.TabControlResultat.Controls("TabPagesaison" & Nsaison).Controls("TextBoxSaison" & Nsaison), TextBox).Text = LEAFf

        End If

    End Sub

End Module
