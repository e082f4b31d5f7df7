' Refreshes the frost calculation on the form. Once the structure and climate checks pass, it
' clears the charts and runs the frost computation when the pavement structure is valid. It then
' rescales both charts' axes from the plotted points and writes the penetration and heave results
' to labels here and on the results sheet. The secondary temperature axis is picked from a fixed
' ladder of ranges, and the heave label is coloured against a limit that depends on road type.
' StructureGel.Valide ends at 1 only when the pavement structure is valid and no step after the
' checks threw.
Option Compare Text
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Runtime.InteropServices
Partial Public Class FGel
    Inherits System.Windows.Forms.Form

    Public Sub ActualiserlesCalculs()

        ' Without the trigger set, the method returns at once and leaves charts, labels and
        ' StructureGel.Valide untouched.
        If SSR_zalbeTor.trigger = True Then

            ' Reset before the checks so an earlier failure does not block this run. A throw from
            ' either check sets it to 1, and any value other than 0 afterwards skips everything
            ' below, so the charts keep their old points and Valide keeps its old value.
            VerificationErreur = 0
            LabelWarningNumeriqueStructure.Visible = False

            Try
                VerifierParamètreStructure()
                VerifierParamètreClimatique()
            Catch ex As Exception
                VerificationErreur = 1
            End Try

            If VerificationErreur = 0 Then
                Try

                    ' Starts at 1, so series 0 of ChartGraphique keeps its points, while every
                    ' heave series is cleared.
                    For i As Integer = 1 To ChartGraphique.Series.Count - 1
                        ChartGraphique.Series(i).Points.Clear()
                    Next

                    For i As Integer = 0 To ChartSoulevement.Series.Count - 1
                        ChartSoulevement.Series(i).Points.Clear()
                    Next

                    '--------------------------------------------------------
                    If CalculSetup.StructureChaussee.Valide = 1 Then
                        ' When the structure is not valid the charts stay empty. The scans below
                        ' then find no points and both extremes stay 0, so the heave axis becomes
                        ' 0 to 1 and the temperature axis -0.4 to 0.1.
                        LancerCalculGel()
                    End If

                    Dim YMaximum_ = ChartGraphique.ChartAreas(0).AxisY.Maximum
                    Dim YMinimum_ = ChartGraphique.ChartAreas(0).AxisY.Minimum
                    Dim Intervale_ As Double
                    Intervale_ = ((YMaximum_ - YMinimum_) + 5) / 5

                    Dim YMaximumisoT_ = ChartGraphique.ChartAreas(0).AxisY2.Maximum
                    Dim YMinimumisoT_ = ChartGraphique.ChartAreas(0).AxisY2.Minimum

                    Dim TotalPointTemperature_ As Double = ChartGraphique.Series(1).Points.Count

                    ' Starting both extremes at 0 means the maximum is never below 0 and the
                    ' minimum never above 0, whatever the points hold.
                    YMaximumisoT_ = 0
                    YMinimumisoT_ = 0

                    ' Runs from index 1 to Count - 2, so the first and last points are left out of
                    ' the extremes; with fewer than three points the loop does not run.
                    For i As Double = 1 To TotalPointTemperature_ - 2

                        If YMaximumisoT_ < ChartGraphique.Series(1).Points(CInt(i)).YValues(0) Then
                            YMaximumisoT_ = ChartGraphique.Series(1).Points(CInt(i)).YValues(0)
                        End If

                        If YMinimumisoT_ > ChartGraphique.Series(1).Points(CInt(i)).YValues(0) Then
                            YMinimumisoT_ = ChartGraphique.Series(1).Points(CInt(i)).YValues(0)
                        End If

                    Next

                    Dim YMaximumSoulevement = ChartSoulevement.ChartAreas(0).AxisY.Maximum
                    Dim YMinimumSoulevement = ChartSoulevement.ChartAreas(0).AxisY.Minimum

                    ' Same scan as above over heave series 0, again skipping its first and last
                    ' points.
                    Dim TotalPoint_ As Double = ChartSoulevement.Series(0).Points.Count

                    YMaximumSoulevement = 0
                    YMinimumSoulevement = 0

                    For i As Double = 1 To TotalPoint_ - 2

                        If YMaximumSoulevement < ChartSoulevement.Series(0).Points(CInt(i)).YValues(0) Then
                            YMaximumSoulevement = ChartSoulevement.Series(0).Points(CInt(i)).YValues(0)
                        End If

                        If YMinimumSoulevement > ChartSoulevement.Series(0).Points(CInt(i)).YValues(0) Then
                            YMinimumSoulevement = ChartSoulevement.Series(0).Points(CInt(i)).YValues(0)
                        End If

                    Next

                    YMaximumSoulevement = YMaximumSoulevement
                    ' Truncating and adding 1 gives the next whole number above a positive
                    ' maximum, e.g. 2.3 gives 3 and exactly 2 also gives 3. The heave axis then
                    ' runs from 0 to that value.
                    YMaximumSoulevement = Math.Truncate(YMaximumSoulevement) + 1

                    ChartSoulevement.ChartAreas(0).AxisY.Minimum = 0
                    ChartSoulevement.ChartAreas(0).AxisY.Maximum = CDbl(FormatNumber(YMaximumSoulevement, 0))

                    ' Cuts the minimum toward zero at one decimal and steps 0.1 lower, e.g. -1.37
                    ' gives (-13 - 1) / 10 = -1.4, and 0 gives -0.1, so the result is at most
                    ' -0.1.
                    YMinimumisoT_ = (Math.Truncate((YMinimumisoT_ * 10)) - 1) / 10

                    ' The If/Else picks a starting range, then each later test overwrites it
                    ' whenever the minimum is above a higher threshold. The last passing test
                    ' wins, so the axis minimum is the nearest listed step strictly below the
                    ' value, and each maximum is a quarter of its minimum's size. Both charts get
                    ' the same secondary range. Example: -1.4 passes the -1.6 test but not the
                    ' -1.4 one, giving -1.6 to 0.4; a value at or below -3 keeps -8 to 2.
                    If YMinimumisoT_ > -3 Then
                        ChartGraphique.ChartAreas(0).AxisY2.Maximum = 0.75
                        ChartGraphique.ChartAreas(0).AxisY2.Minimum = -3

                        ChartSoulevement.ChartAreas(0).AxisY2.Maximum = 0.75
                        ChartSoulevement.ChartAreas(0).AxisY2.Minimum = -3
                    Else
                        ChartGraphique.ChartAreas(0).AxisY2.Maximum = 2
                        ChartGraphique.ChartAreas(0).AxisY2.Minimum = -8

                        ChartSoulevement.ChartAreas(0).AxisY2.Maximum = 2
                        ChartSoulevement.ChartAreas(0).AxisY2.Minimum = -8
                    End If

                    If YMinimumisoT_ > -2.8 Then
                        ChartGraphique.ChartAreas(0).AxisY2.Maximum = 0.7
                        ChartGraphique.ChartAreas(0).AxisY2.Minimum = -2.8

                        ChartSoulevement.ChartAreas(0).AxisY2.Maximum = 0.7
                        ChartSoulevement.ChartAreas(0).AxisY2.Minimum = -2.8

                    End If


                    If YMinimumisoT_ > -2.6 Then
                        ChartGraphique.ChartAreas(0).AxisY2.Maximum = 0.65
                        ChartGraphique.ChartAreas(0).AxisY2.Minimum = -2.6

                        ChartSoulevement.ChartAreas(0).AxisY2.Maximum = 0.65
                        ChartSoulevement.ChartAreas(0).AxisY2.Minimum = -2.6

                    End If


                    If YMinimumisoT_ > -2.4 Then
                        ChartGraphique.ChartAreas(0).AxisY2.Maximum = 0.6
                        ChartGraphique.ChartAreas(0).AxisY2.Minimum = -2.4

                        ChartSoulevement.ChartAreas(0).AxisY2.Maximum = 0.6
                        ChartSoulevement.ChartAreas(0).AxisY2.Minimum = -2.4
                    End If

                    If YMinimumisoT_ > -2.2 Then
                        ChartGraphique.ChartAreas(0).AxisY2.Maximum = 0.55
                        ChartGraphique.ChartAreas(0).AxisY2.Minimum = -2.2


                        ChartSoulevement.ChartAreas(0).AxisY2.Maximum = 0.55
                        ChartSoulevement.ChartAreas(0).AxisY2.Minimum = -2.2

                    End If

                    If YMinimumisoT_ > -2 Then
                        ChartGraphique.ChartAreas(0).AxisY2.Maximum = 0.5
                        ChartGraphique.ChartAreas(0).AxisY2.Minimum = -2

                        ChartSoulevement.ChartAreas(0).AxisY2.Maximum = 0.5
                        ChartSoulevement.ChartAreas(0).AxisY2.Minimum = -2
                    End If

                    If YMinimumisoT_ > -1.8 Then
                        ChartGraphique.ChartAreas(0).AxisY2.Maximum = 0.45
                        ChartGraphique.ChartAreas(0).AxisY2.Minimum = -1.8

                        ChartSoulevement.ChartAreas(0).AxisY2.Maximum = 0.45
                        ChartSoulevement.ChartAreas(0).AxisY2.Minimum = -1.8
                    End If

                    If YMinimumisoT_ > -1.6 Then
                        ChartGraphique.ChartAreas(0).AxisY2.Maximum = 0.4
                        ChartGraphique.ChartAreas(0).AxisY2.Minimum = -1.6

                        ChartSoulevement.ChartAreas(0).AxisY2.Maximum = 0.4
                        ChartSoulevement.ChartAreas(0).AxisY2.Minimum = -1.6

                    End If

                    If YMinimumisoT_ > -1.4 Then
                        ChartGraphique.ChartAreas(0).AxisY2.Maximum = 0.35
                        ChartGraphique.ChartAreas(0).AxisY2.Minimum = -1.4

                        ChartSoulevement.ChartAreas(0).AxisY2.Maximum = 0.35
                        ChartSoulevement.ChartAreas(0).AxisY2.Minimum = -1.4

                    End If

                    If YMinimumisoT_ > -1.2 Then
                        ChartGraphique.ChartAreas(0).AxisY2.Maximum = 0.3
                        ChartGraphique.ChartAreas(0).AxisY2.Minimum = -1.2

                        ChartSoulevement.ChartAreas(0).AxisY2.Maximum = 0.3
                        ChartSoulevement.ChartAreas(0).AxisY2.Minimum = -1.2

                    End If

                    If YMinimumisoT_ > -1 Then
                        ChartGraphique.ChartAreas(0).AxisY2.Maximum = 0.25
                        ChartGraphique.ChartAreas(0).AxisY2.Minimum = -1

                        ChartSoulevement.ChartAreas(0).AxisY2.Maximum = 0.25
                        ChartSoulevement.ChartAreas(0).AxisY2.Minimum = -1
                    End If

                    If YMinimumisoT_ > -0.8 Then
                        ChartGraphique.ChartAreas(0).AxisY2.Maximum = 0.2
                        ChartGraphique.ChartAreas(0).AxisY2.Minimum = -0.8


                        ChartSoulevement.ChartAreas(0).AxisY2.Maximum = 0.2
                        ChartSoulevement.ChartAreas(0).AxisY2.Minimum = -0.8
                    End If

                    ' There is no -0.6 step, so minima from -0.7 up to -0.4 all give -0.8 to 0.2,
                    ' and only -0.3 or above reaches this range.
                    If YMinimumisoT_ > -0.4 Then
                        ChartGraphique.ChartAreas(0).AxisY2.Maximum = 0.1
                        ChartGraphique.ChartAreas(0).AxisY2.Minimum = -0.4


                        ChartSoulevement.ChartAreas(0).AxisY2.Maximum = 0.1
                        ChartSoulevement.ChartAreas(0).AxisY2.Minimum = -0.4
                    End If


                    LabelResultatPenetration.Visible = True
                    ' Depth rounded to 3 decimals.
                    LabelResultatPenetration.Text = CStr(Math.Round(CalculSetup.StructureGel.ResultatProfondeur, 3))

                    LabelResultatSoulevement.Visible = True
                    ' Heave on this form is multiplied by 100 and rounded to 2 decimals, whereas
                    ' the results sheet below shows the unscaled value to 3 decimals.
                    LabelResultatSoulevement.Text = CStr(Math.Round((CalculSetup.StructureGel.ResultatSoulevement * 100), 2))

                    ' Option Compare Text makes this match case-insensitive; "Non disponible"
                    ' leaves the heave in black with no limit check.
                    If LabelResultatSoulevementAdmissible.Text = "Non disponible" Then
                        LabelResultatSoulevement.ForeColor = Color.Black
                    Else
                        Dim SoulevementTotalMaximum As Double
                        Dim TypeRoute As String
                        TypeRoute = CalculSetup.StructureObjectifConception.TypeRoute


                        ' Limits are in the unscaled units of ResultatSoulevement, 0.05 to 0.07 by
                        ' road type, each matched case-insensitively in French or English. A type
                        ' matching none leaves the limit at 0, so any positive heave turns red.
                        ' Example: Autoroute with 0.052 shows 5.2 in red.
                        If (TypeRoute = "Autoroute" Or TypeRoute = "Highway") Then
                            SoulevementTotalMaximum = 5 / 100
                        End If

                        If (TypeRoute = "Nationale" Or TypeRoute = "National") Then
                            SoulevementTotalMaximum = 5.5 / 100
                        End If

                        If (TypeRoute = "Régionale" Or TypeRoute = "Regional") Then
                            SoulevementTotalMaximum = 6 / 100
                        End If

                        If (TypeRoute = "Collectrice" Or TypeRoute = "Collector") Then
                            SoulevementTotalMaximum = 6 / 100
                        End If

                        If (TypeRoute = "Locale" Or TypeRoute = "Local") Then
                            SoulevementTotalMaximum = 7 / 100
                        End If

                        If CalculSetup.StructureGel.ResultatSoulevement > SoulevementTotalMaximum Then
                            LabelResultatSoulevement.ForeColor = Color.Red
                        Else
                            LabelResultatSoulevement.ForeColor = Color.Green
                        End If

                    End If


                    ' The two tests are separate, so when both methods are flagged the structure
                    ' is saved twice.
                    If CalculSetup.Structureisolant.PresenceIsolantMethode1 = True Then
                        EnregistrerStructurePourIsolantThermique()
                    End If

                    If CalculSetup.Structureisolant.PresenceIsolantMethode2 = True Then
                        EnregistrerStructurePourIsolantThermique()
                    End If


                    ' Reached only when nothing above threw. The Catch clears
                    ' Valide, leaving the labels and the results sheet as they were.
                    If CalculSetup.StructureChaussee.Valide = 1 Then
                    CalculSetup.StructureGel.Valide = 1
                    If My.Forms.FHome.ChangeToFrancais.Checked = True Then
                        ' The language checkbox on FHome only chooses the unit suffix; the values
                        ' are the same in both branches.
                        My.Forms.FFeuilleResultat.LabelResultatPenetration.Text = CStr(Math.Round(CalculSetup.StructureGel.ResultatProfondeur, 3)) & " (en m)"
                        My.Forms.FFeuilleResultat.LabelResultatSoulevement.Text = CStr(Math.Round(CalculSetup.StructureGel.ResultatSoulevement, 3)) & " (en m)"
                    Else
                        My.Forms.FFeuilleResultat.LabelResultatPenetration.Text = CStr(Math.Round(CalculSetup.StructureGel.ResultatProfondeur, 3)) & " (in m)"
                        My.Forms.FFeuilleResultat.LabelResultatSoulevement.Text = CStr(Math.Round(CalculSetup.StructureGel.ResultatSoulevement, 3)) & " (in m)"
                    End If
                    Else
                        ' An invalid structure leaves the results sheet labels as they were.
                        CalculSetup.StructureGel.Valide = 0
                    End If

                Catch ex As Exception
                    ' Any exception after the checks, from the calculation, axis setup or labels,
                    ' marks the frost result invalid; labels already written above stay as
                    ' written.
                    CalculSetup.StructureGel.Valide = 0
                End Try

            End If

        End If

    End Sub

End Class
