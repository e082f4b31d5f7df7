' Builds a fixed-width text report of a layered pavement calculation from module-level state that
' must already be filled: the layer table from LEAStructure, then one tire table per load case in
' CallAC, then a stress, strain and displacement block for each case and evaluation point in
' AllResp. The module's Public fields are shared across the program, and WriteLEAFData only reads
' them, finishing by assigning the whole report to LEAFOutputText. Load cases, layers, tires and
' evaluation points are all walked from index 1, so slot 0 of each array is never printed.
Imports renriLio.clsCalculLineaire
Imports System.Math

Module CalculSetup

    Public DatFileName As String
    Public libAC() As LEAFACParms
    Public CallAC() As LEAFACParms
    Public LEAStructure As LEAFStrParms
    ''' <summary>
    ''' Indexed as (load case, evaluation point); WriteLEAFData reads it for every case up to
    ''' UBound(CallAC) and every point up to that case's NEvalPoints, so it must be dimensioned at
    ''' least that large.
    ''' </summary>
    Public AllResp(,) As LEAFAllResponses
    Public StrChaussee As StructureChaussee
    Public StrTemperature As StructureTemperature
    Public StrReponse(,,) As LEAFAllResponses
    Public StrLoiEndommagement As StructureLoiEndommagement
    Public StrObjectifConception As StructureObjectifConception
    Public StrModule1 As General.StructureModule1
    Public StrModule3 As General.StructureModule3
    Public StrHome As General.StructureHome
    Public StrIsolant As General.StructureIsolant
    Public StrEcritureModule4 As General.StructureEcritureModule4
    Public DemarrerCalcul As clsCalculLineaire

    Public Sub WriteLEAFData()
        ' NOTE: WriteLEAFData is meant to be used only to write data into the txt file.  It does not
        ' save data to the Library or Structure arrays. This module (procedure) uses several
        ' common variables used in this module.

        Dim K As Integer          ' ### Evaluation point Index
        Dim OutStr As String           ' ### Output String (based on Request)
        Dim NumLayer As Integer         ' ### Number of Layer
        Dim NumAC As Integer            ' ### Number of El Case
        Dim Z As Double
        Dim NumEvalPts As Integer
        Dim Slen As Integer
        Dim ZCode As String
        Dim AC As Integer       ' ### Applied Gear Case index
        Dim RR As Double
        Dim TotalX As Integer       ' ### Temporary calculation value

        ' --- Verify Parameter ----
        OutStr = ""
        ' The file name heads the report only when one is set; otherwise the report starts
        ' directly with the layer header.
        If DatFileName <> "" Then
            OutStr = DatFileName & vbCrLf
        End If
        OutStr = OutStr & "     Layer No.  Thickness,    ELasticity    Poisson's  Interface" & vbCrLf
        OutStr = OutStr & Space(20) & "mm"
        OutStr = OutStr & "        Modulus,MPa"
        OutStr = OutStr & "    Ratio    Condition" & vbCrLf
        OutStr = OutStr & "     ----------------------------------------------------------" & vbCrLf

        With LEAStructure
            For NumLayer = 1 To .NLayers
                ' Every layer but the last prints its Thick value; the last layer always prints
                ' 0.00 whatever Thick holds for it.
                If NumLayer < .NLayers Then
                    Z = .Thick(NumLayer)
                Else
                    Z = 0
                End If
                ' ---
                OutStr = OutStr & LPad(9, Format(NumLayer, "0"))
                OutStr = OutStr & LPad(14, Format(Z, "0.00"))
                OutStr = OutStr & LPad(18, Format(.Modulus(NumLayer), "#,###,###.00"))
                OutStr = OutStr & LPad(11, Format(.Poisson(NumLayer), "0.0000"))
                OutStr = OutStr & LPad(11, Format(.InterfaceParm(NumLayer), "0.0000")) & vbCrLf
            Next
        End With


        OutStr = OutStr & vbCrLf & vbCrLf

        ' Cases run from 1 to UBound(CallAC), so element 0 is ignored, and CallAC must be
        ' allocated or UBound raises an error.
        NumAC = UBound(CallAC)

        For AC = 1 To NumAC
            With CallAC(AC)
                OutStr = OutStr & "          Load, KN" & Space(16) & ":"
                OutStr = OutStr & LPad(14, Format(.GearLoad, "#,###,##0.00")) & vbCrLf
                OutStr = OutStr & "          Number of tires              :"
                OutStr = OutStr & LPad(14, Format(.NTires, "0")) & vbCrLf & vbCrLf
                OutStr = OutStr & " Tire  Radius  Cont.Area  Cont.Press   Tire Load    X-Coord   Y-Coord" & vbCrLf
                OutStr = OutStr & " No.    (mm)    (sq.mm)     (MPa)      (Newtons)     (mm)      (mm)" & vbCrLf
                OutStr = OutStr & " --------------------------------------------------------------------" & vbCrLf
                ' NumLayer is reused here as the tire index, from 1 to NTires.
                For NumLayer = 1 To .NTires
                    ' ---
                    RR = Sqrt(.GearLoad / .NTires / (.TirePress(NumLayer) * 3.14159265358979))
                    OutStr = OutStr & LPad(3, Format(NumLayer, "0"))
                    OutStr = OutStr & LPad(9, Format(RR, "#,##0"))
                    ' π·RR² gives back the same area used to find RR, i.e. load per tire over
                    ' pressure.
                    OutStr = OutStr & LPad(11, Format(3.14159265358979 * RR ^ 2, "#,##0"))
                    OutStr = OutStr & LPad(11, Format(.TirePress(NumLayer), "#,##0.00"))
                    ' The tire load column always shows an equal share of GearLoad, even when
                    ' tires have different pressures.
                    OutStr = OutStr & LPad(14, Format(.GearLoad / .NTires, "#,##0.00"))
                    OutStr = OutStr & LPad(10, Format(.TireX(NumLayer), "#,##0"))
                    OutStr = OutStr & LPad(10, Format(.TireY(NumLayer), "#,##0"))
                    OutStr = OutStr & vbCrLf
                Next
            End With
            OutStr = OutStr & vbCrLf
        Next


        ZCode = "0.000000"

        ' Each result column is the format length plus 3, so "0.000000" gives 11 characters per
        ' column.
        Slen = Len(ZCode) + 3
        For AC = 1 To NumAC
            NumEvalPts = CallAC(AC).NEvalPoints
            For K = 1 To NumEvalPts
                With AllResp(AC, K)
                    OutStr = OutStr & " Eval Point = " & LPad(4, Format(K, "0")) & "      "
                    ' Layer and depth come from LEAStructure and are the same for every point;
                    ' only X and Y differ per evaluation point.
                    OutStr = OutStr & " Layer No. = " & LPad(4, Format(LEAStructure.EvalLayer, "0")) & vbCrLf
                    OutStr = OutStr & " X-Coord.   = " & LPad(8, Format(CallAC(AC).EvalX(K), "0.000")) & "  "
                    OutStr = OutStr & " Y-Coord.  = " & LPad(8, Format(CallAC(AC).EvalY(K), "0.000")) & "  "
                    OutStr = OutStr & " Z-Depth = " & LPad(8, Format(LEAStructure.EvalDepth, "0.0000")) & vbCrLf
                    OutStr = OutStr & vbCrLf

                    ' With Slen = 11, TotalX = 2, so each heading plus its trailing spaces fills
                    ' exactly 11 characters, e.g. "HOR Y STR" (9) + 2 and "XZ SHEAR" (8) + 3,
                    ' keeping labels over their numbers. Headings are sized against this, so
                    ' changing ZCode shifts them together.
                    TotalX = Slen - 9
                    OutStr = OutStr & "         VERT STR" & Space(TotalX + 1) & "HOR Y STR" & Space(TotalX) & "HOR X STR" & Space(TotalX) &
                             "XZ SHEAR" & Space(TotalX + 1) & "YZ SHEAR" & Space(TotalX + 1) & "XY SHEAR" & vbCrLf

                    OutStr = OutStr & "Stress"
                    OutStr = OutStr & LPad(Slen, Format(.StressZ, ZCode))
                    OutStr = OutStr & LPad(Slen, Format(.StressY, ZCode))
                    OutStr = OutStr & LPad(Slen, Format(.StressX, ZCode))
                    OutStr = OutStr & LPad(Slen, Format(.StressXZ, ZCode))
                    OutStr = OutStr & LPad(Slen, Format(.StressYZ, ZCode))
                    OutStr = OutStr & LPad(Slen, Format(.StressXY, ZCode)) & vbCrLf

                    OutStr = OutStr & "Strain"
                    OutStr = OutStr & LPad(Slen, Format(.StrainZ, ZCode))
                    OutStr = OutStr & LPad(Slen, Format(.StrainY, ZCode))
                    OutStr = OutStr & LPad(Slen, Format(.StrainX, ZCode))
                    OutStr = OutStr & LPad(Slen, Format(.StrainXZ, ZCode))
                    OutStr = OutStr & LPad(Slen, Format(.StrainYZ, ZCode))
                    OutStr = OutStr & LPad(Slen, Format(.StrainXY, ZCode)) & vbCrLf

                    ' Displacement has only three values, so they fall under the first three
                    ' columns of the heading above.
                    OutStr = OutStr & "Displt"
                    OutStr = OutStr & LPad(Slen, Format(.DeflZ, ZCode))
                    OutStr = OutStr & LPad(Slen, Format(.DeflY, ZCode))
                    OutStr = OutStr & LPad(Slen, Format(.DeflX, ZCode)) & vbCrLf

                    OutStr = OutStr & vbCrLf

                    ' Space(TotalX - 1) needs TotalX of at least 1, so ZCode must be at least 7
                    ' characters long or Space raises an error.
                    OutStr = OutStr & "         PRIN 1" & Space(TotalX + 3) & "PRIN 2" & Space(TotalX + 3) & "PRIN 3" & Space(TotalX + 2) &
                             "MAX SHEAR" & Space(TotalX) & "OCT NORMAL" & Space(TotalX - 1) & "OCT SHEAR" & vbCrLf

                    OutStr = OutStr & "Stress"
                    OutStr = OutStr & LPad(Slen, Format(.StressPrin1, ZCode))
                    OutStr = OutStr & LPad(Slen, Format(.StressPrin2, ZCode))
                    OutStr = OutStr & LPad(Slen, Format(.StressPrin3, ZCode))
                    OutStr = OutStr & LPad(Slen, Format(.StressMaxShear, ZCode))
                    OutStr = OutStr & LPad(Slen, Format(.StressOctNormal, ZCode))
                    OutStr = OutStr & LPad(Slen, Format(.StressOctShear, ZCode)) & vbCrLf

                    ' Only the three principal strains are printed; the shear and octahedral
                    ' columns stay empty for strain.
                    OutStr = OutStr & "Strain"
                    OutStr = OutStr & LPad(Slen, Format(.StrainPrin1, ZCode))
                    OutStr = OutStr & LPad(Slen, Format(.StrainPrin2, ZCode))
                    OutStr = OutStr & LPad(Slen, Format(.StrainPrin3, ZCode)) & vbCrLf

                    OutStr = OutStr & vbCrLf
                End With
            Next
        Next
        ' The finished report is only assigned to LEAFOutputText; nothing in this method writes it
        ' to disk.
        LEAFOutputText = OutStr
    End Sub
End Module
