' Cleans the stress and strain results, removes duplicate rows and sorts them by Zeval, then turns
' one row of those results into a heat map shown in an OxyPlot view. limpiarResultados and
' limpiarResultados_Reference do the same work, one on General.FinalResp and the other on
' General.FinalResp_Reference. Each drops rows whose Zeval is zero, merges rows with equal Zeval,
' and reorders every array so that row numbers follow ascending Zeval. plot3D first calls
' ActualizarPlotZ, which spreads one result row over the shared General.plotZ grid laid on
' General.plotX and General.plotY, and then builds a new plot model from that grid. The damage
' handler at the end redraws the damage plots whenever the depth, the damage type or the reference
' box changes.
Imports OxyPlot
Imports OxyPlot.Axes
Imports OxyPlot.Series
Imports OxyPlot.WindowsForms
Imports System.Windows.Forms.DataVisualization.Charting
Imports iTextSharp.text.pdf.PdfFileSpecification
Partial Public Class frmResults
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds every FinalResp array in place. Only rows with a nonzero Zeval are kept, rows that
    ''' share a Zeval value collapse into one, and the rows that remain are reordered by ascending
    ''' Zeval. All ten arrays share the same row index, so each step moves a whole row across all of
    ''' them together. The column count for every array is taken from StressPrin1.
    ''' </summary>
    Public Sub limpiarResultados()

        Dim i As Integer = 0
        Dim j As Integer = 0
        Dim k As Integer = 0
        Dim vec_PosZero As Integer = 0
        Dim NElementosZeval As Integer = 0
        Dim NElementosVectPrincipal As Integer = 0

        ' Both counts are last indices, not lengths. An empty Zeval gives -1, and then every loop
        ' below is skipped.
        NElementosZeval = General.FinalResp.Zeval.Length - 1
        NElementosVectPrincipal = General.FinalResp.StressPrin1.GetLength(1) - 1

        'Encuentro las posiciones de los elementos que son distintos de cero
        Dim Zeval_temp() As Double
        Dim StressXtemp(,) As Double
        Dim StressYtemp(,) As Double
        Dim StressZtemp(,) As Double

        Dim StrainXtemp(,) As Double
        Dim StrainYtemp(,) As Double
        Dim StrainZtemp(,) As Double

        Dim StressPrin1Temp(,) As Double
        Dim StressPrin2Temp(,) As Double
        Dim StressPrin3Temp(,) As Double

        ' These are references to the current arrays, not copies. The ReDim statements below give
        ' FinalResp new zero-filled arrays, so after that point the original data can only be
        ' reached through these temp variables.
        Zeval_temp = General.FinalResp.Zeval
        StressXtemp = General.FinalResp.StressX
        StressYtemp = General.FinalResp.StressY
        StressZtemp = General.FinalResp.StressZ
        StrainXtemp = General.FinalResp.StrainX
        StrainYtemp = General.FinalResp.StrainY
        StrainZtemp = General.FinalResp.StrainZ
        StressPrin1Temp = General.FinalResp.StressPrin1
        StressPrin2Temp = General.FinalResp.StressPrin2
        StressPrin3Temp = General.FinalResp.StressPrin3

        ' Counts the nonzero Zeval entries, which is the largest number of rows that can survive
        ' the cleanup.
        For i = 0 To NElementosZeval
            If Zeval_temp(i) <> 0 Then
                vec_PosZero += 1
            End If
        Next

        ' c_Granulares is the last index minus the nonzero count. For example, 10 entries with 3
        ' zeros give 9 - 7 = 2. limpiarResultados_Reference writes the same field, so its value
        ' comes from whichever method ran last.
        General.c_Granulares = NElementosZeval - vec_PosZero
        ' ReDim without Preserve throws away the old contents. If there are no nonzero entries,
        ' the upper bound is -1 and the arrays become empty.
        ReDim General.FinalResp.Zeval(vec_PosZero - 1)
        ReDim General.FinalResp.StressX(vec_PosZero - 1, NElementosVectPrincipal)
        ReDim General.FinalResp.StressY(vec_PosZero - 1, NElementosVectPrincipal)
        ReDim General.FinalResp.StressZ(vec_PosZero - 1, NElementosVectPrincipal)

        ReDim General.FinalResp.StrainX(vec_PosZero - 1, NElementosVectPrincipal)
        ReDim General.FinalResp.StrainY(vec_PosZero - 1, NElementosVectPrincipal)
        ReDim General.FinalResp.StrainZ(vec_PosZero - 1, NElementosVectPrincipal)

        ReDim General.FinalResp.StressPrin1(vec_PosZero - 1, NElementosVectPrincipal)
        ReDim General.FinalResp.StressPrin2(vec_PosZero - 1, NElementosVectPrincipal)
        ReDim General.FinalResp.StressPrin3(vec_PosZero - 1, NElementosVectPrincipal)
        Dim VectZevalPos As Integer = 0
        Dim encontrado As Integer = 0
        ' Copies each nonzero row into the next free slot k, unless its Zeval is already stored.
        ' The new Zeval array starts as all zeros and only nonzero values are searched for, so
        ' slots that have not been filled never match.
        For i = 0 To NElementosZeval

            If Zeval_temp(i) <> 0 Then
                VectZevalPos = 0
                encontrado = 0
                For So = 0 To General.FinalResp.Zeval.Length - 1
                    If General.FinalResp.Zeval(So) = Zeval_temp(i) Then
                        encontrado = 1
                        VectZevalPos = So
                        Exit For
                    End If
                Next

                If encontrado = 0 Then
                    ' Stores the row as a new distinct depth. k counts how many distinct values
                    ' have been stored so far.
                    General.FinalResp.Zeval(k) = Zeval_temp(i)
                    For Ij = 0 To NElementosVectPrincipal
                        General.FinalResp.StressX(k, Ij) = StressXtemp(i, Ij)
                        General.FinalResp.StressY(k, Ij) = StressYtemp(i, Ij)
                        General.FinalResp.StressZ(k, Ij) = StressZtemp(i, Ij)

                        General.FinalResp.StrainX(k, Ij) = StrainXtemp(i, Ij)
                        General.FinalResp.StrainY(k, Ij) = StrainYtemp(i, Ij)
                        General.FinalResp.StrainZ(k, Ij) = StrainZtemp(i, Ij)

                        General.FinalResp.StressPrin1(k, Ij) = StressPrin1Temp(i, Ij)
                        General.FinalResp.StressPrin2(k, Ij) = StressPrin2Temp(i, Ij)
                        General.FinalResp.StressPrin3(k, Ij) = StressPrin3Temp(i, Ij)
                    Next
                    k += 1
                Else
                    ' A repeated Zeval overwrites the row stored at its first occurrence. The last
                    ' input row with that value supplies the data, while the position is the one
                    ' of the first occurrence. For example, Zeval 5, 3, 5 gives rows [5 (data from
                    ' the third input), 3] and k = 2.
                    General.FinalResp.Zeval(VectZevalPos) = Zeval_temp(i)
                    For Ij = 0 To NElementosVectPrincipal
                        General.FinalResp.StressX(VectZevalPos, Ij) = StressXtemp(i, Ij)
                        General.FinalResp.StressY(VectZevalPos, Ij) = StressYtemp(i, Ij)
                        General.FinalResp.StressZ(VectZevalPos, Ij) = StressZtemp(i, Ij)

                        General.FinalResp.StrainX(VectZevalPos, Ij) = StrainXtemp(i, Ij)
                        General.FinalResp.StrainY(VectZevalPos, Ij) = StrainYtemp(i, Ij)
                        General.FinalResp.StrainZ(VectZevalPos, Ij) = StrainZtemp(i, Ij)

                        General.FinalResp.StressPrin1(VectZevalPos, Ij) = StressPrin1Temp(i, Ij)
                        General.FinalResp.StressPrin2(VectZevalPos, Ij) = StressPrin2Temp(i, Ij)
                        General.FinalResp.StressPrin3(VectZevalPos, Ij) = StressPrin3Temp(i, Ij)
                    Next
                End If
            End If

        Next

        'ordeno los valores en función de Zeval  de menor a mayor 

        'creo un vector temporal
        vec_PosZero = k
        ' k is now the number of distinct depths. If duplicates were merged, the FinalResp arrays
        ' still have zero rows after index k - 1, so only the first k Zeval values are copied and
        ' the temp arrays are sized to k rows.
        ReDim Zeval_temp(vec_PosZero - 1)
        System.Array.Copy(General.FinalResp.Zeval, Zeval_temp, vec_PosZero)
        'se reordena cada vector
        ReDim StressXtemp(vec_PosZero - 1, NElementosVectPrincipal)
        ReDim StressYtemp(vec_PosZero - 1, NElementosVectPrincipal)
        ReDim StressZtemp(vec_PosZero - 1, NElementosVectPrincipal)

        ReDim StrainXtemp(vec_PosZero - 1, NElementosVectPrincipal)
        ReDim StrainYtemp(vec_PosZero - 1, NElementosVectPrincipal)
        ReDim StrainZtemp(vec_PosZero - 1, NElementosVectPrincipal)

        ReDim StressPrin1Temp(vec_PosZero - 1, NElementosVectPrincipal)
        ReDim StressPrin2Temp(vec_PosZero - 1, NElementosVectPrincipal)
        ReDim StressPrin3Temp(vec_PosZero - 1, NElementosVectPrincipal)


        Dim cont2 As Double = 0.0
        Dim n As Integer

        ' Sorts Zeval_temp in ascending order with a full double loop that swaps whenever the
        ' outer element is smaller than the inner one. Every pair is visited, so the result ends
        ' up ascending. For example, 3, 1, 2 becomes 1, 3, 2 at i = 1 and then 1, 2, 3 at i = 2.
        For i = 0 To Zeval_temp.Length - 1
            For j = 0 To Zeval_temp.Length - 1
                If Zeval_temp(i) < Zeval_temp(j) Then
                    cont2 = Zeval_temp(i)
                    Zeval_temp(i) = Zeval_temp(j)
                    Zeval_temp(j) = cont2
                End If
            Next
        Next

        ' Finds each sorted depth in the unsorted FinalResp.Zeval and copies that row into row i
        ' of the temp arrays. The stored values are distinct, so each one matches exactly one row.
        ' The trailing zero slots never match, because every sorted value is nonzero.
        For i = 0 To Zeval_temp.Length - 1
            For j = 0 To General.FinalResp.Zeval.Length - 1

                If Zeval_temp(i) = General.FinalResp.Zeval(j) Then

                    For n = 0 To NElementosVectPrincipal
                        StressXtemp(i, n) = General.FinalResp.StressX(j, n)
                        StressYtemp(i, n) = General.FinalResp.StressY(j, n)
                        StressZtemp(i, n) = General.FinalResp.StressZ(j, n)

                        StrainXtemp(i, n) = General.FinalResp.StrainX(j, n)
                        StrainYtemp(i, n) = General.FinalResp.StrainY(j, n)
                        StrainZtemp(i, n) = General.FinalResp.StrainZ(j, n)

                        StressPrin1Temp(i, n) = General.FinalResp.StressPrin1(j, n)
                        StressPrin2Temp(i, n) = General.FinalResp.StressPrin2(j, n)
                        StressPrin3Temp(i, n) = General.FinalResp.StressPrin3(j, n)
                    Next
                    Exit For
                End If
            Next
        Next

        ' Swaps the sorted arrays into FinalResp. From here on, row i of every array belongs to
        ' the i-th smallest Zeval.
        General.FinalResp.Zeval = Zeval_temp

        General.FinalResp.StressX = StressXtemp
        General.FinalResp.StressY = StressYtemp
        General.FinalResp.StressZ = StressZtemp

        General.FinalResp.StrainX = StrainXtemp
        General.FinalResp.StrainY = StrainYtemp
        General.FinalResp.StrainZ = StrainZtemp

        General.FinalResp.StressPrin1 = StressPrin1Temp
        General.FinalResp.StressPrin2 = StressPrin2Temp
        General.FinalResp.StressPrin3 = StressPrin3Temp

    End Sub

    ''' <summary>
    ''' Runs the same cleanup as limpiarResultados, but on General.FinalResp_Reference. That is the
    ''' data set ActualizarPlotZ reads when ck_reference is checked. Keeping the two methods
    ''' identical means both result sets are filtered, merged and ordered the same way.
    ''' </summary>
    Public Sub limpiarResultados_Reference()

        Dim i As Integer = 0
        Dim j As Integer = 0
        Dim k As Integer = 0
        Dim vec_PosZero As Integer = 0
        Dim NElementosZeval As Integer = 0
        Dim NElementosVectPrincipal As Integer = 0

        NElementosZeval = General.FinalResp_Reference.Zeval.Length - 1
        NElementosVectPrincipal = General.FinalResp_Reference.StressPrin1.GetLength(1) - 1

        'Encuentro las posiciones de los elementos que son distintos de cero
        Dim Zeval_temp() As Double
        Dim StressXtemp(,) As Double
        Dim StressYtemp(,) As Double
        Dim StressZtemp(,) As Double

        Dim StrainXtemp(,) As Double
        Dim StrainYtemp(,) As Double
        Dim StrainZtemp(,) As Double

        Dim StressPrin1Temp(,) As Double
        Dim StressPrin2Temp(,) As Double
        Dim StressPrin3Temp(,) As Double

        ' As above, these only keep references to the reference arrays so the data survives the
        ' ReDim statements that follow.
        Zeval_temp = General.FinalResp_Reference.Zeval
        StressXtemp = General.FinalResp_Reference.StressX
        StressYtemp = General.FinalResp_Reference.StressY
        StressZtemp = General.FinalResp_Reference.StressZ
        StrainXtemp = General.FinalResp_Reference.StrainX
        StrainYtemp = General.FinalResp_Reference.StrainY
        StrainZtemp = General.FinalResp_Reference.StrainZ
        StressPrin1Temp = General.FinalResp_Reference.StressPrin1
        StressPrin2Temp = General.FinalResp_Reference.StressPrin2
        StressPrin3Temp = General.FinalResp_Reference.StressPrin3

        For i = 0 To NElementosZeval
            If Zeval_temp(i) <> 0 Then
                vec_PosZero += 1
            End If
        Next

        ' This overwrites the same c_Granulares that limpiarResultados sets, using the reference
        ' set's counts.
        General.c_Granulares = NElementosZeval - vec_PosZero
        ReDim General.FinalResp_Reference.Zeval(vec_PosZero - 1)
        ReDim General.FinalResp_Reference.StressX(vec_PosZero - 1, NElementosVectPrincipal)
        ReDim General.FinalResp_Reference.StressY(vec_PosZero - 1, NElementosVectPrincipal)
        ReDim General.FinalResp_Reference.StressZ(vec_PosZero - 1, NElementosVectPrincipal)

        ReDim General.FinalResp_Reference.StrainX(vec_PosZero - 1, NElementosVectPrincipal)
        ReDim General.FinalResp_Reference.StrainY(vec_PosZero - 1, NElementosVectPrincipal)
        ReDim General.FinalResp_Reference.StrainZ(vec_PosZero - 1, NElementosVectPrincipal)

        ReDim General.FinalResp_Reference.StressPrin1(vec_PosZero - 1, NElementosVectPrincipal)
        ReDim General.FinalResp_Reference.StressPrin2(vec_PosZero - 1, NElementosVectPrincipal)
        ReDim General.FinalResp_Reference.StressPrin3(vec_PosZero - 1, NElementosVectPrincipal)
        Dim VectZevalPos As Integer = 0
        Dim encontrado As Integer = 0
        For i = 0 To NElementosZeval

            If Zeval_temp(i) <> 0 Then
                VectZevalPos = 0
                encontrado = 0
                ' Searches the partly filled reference Zeval for this value. Zero slots cannot
                ' match a nonzero value, so a match always means a true duplicate.
                For So = 0 To General.FinalResp_Reference.Zeval.Length - 1
                    If General.FinalResp_Reference.Zeval(So) = Zeval_temp(i) Then
                        encontrado = 1
                        VectZevalPos = So
                        Exit For
                    End If
                Next

                If encontrado = 0 Then
                    General.FinalResp_Reference.Zeval(k) = Zeval_temp(i)
                    For Ij = 0 To NElementosVectPrincipal
                        General.FinalResp_Reference.StressX(k, Ij) = StressXtemp(i, Ij)
                        General.FinalResp_Reference.StressY(k, Ij) = StressYtemp(i, Ij)
                        General.FinalResp_Reference.StressZ(k, Ij) = StressZtemp(i, Ij)

                        General.FinalResp_Reference.StrainX(k, Ij) = StrainXtemp(i, Ij)
                        General.FinalResp_Reference.StrainY(k, Ij) = StrainYtemp(i, Ij)
                        General.FinalResp_Reference.StrainZ(k, Ij) = StrainZtemp(i, Ij)

                        General.FinalResp_Reference.StressPrin1(k, Ij) = StressPrin1Temp(i, Ij)
                        General.FinalResp_Reference.StressPrin2(k, Ij) = StressPrin2Temp(i, Ij)
                        General.FinalResp_Reference.StressPrin3(k, Ij) = StressPrin3Temp(i, Ij)
                    Next
                    k += 1
                Else
                    ' A duplicate depth replaces the stored row with the later input row and keeps
                    ' its first position.
                    General.FinalResp_Reference.Zeval(VectZevalPos) = Zeval_temp(i)
                    For Ij = 0 To NElementosVectPrincipal
                        General.FinalResp_Reference.StressX(VectZevalPos, Ij) = StressXtemp(i, Ij)
                        General.FinalResp_Reference.StressY(VectZevalPos, Ij) = StressYtemp(i, Ij)
                        General.FinalResp_Reference.StressZ(VectZevalPos, Ij) = StressZtemp(i, Ij)

                        General.FinalResp_Reference.StrainX(VectZevalPos, Ij) = StrainXtemp(i, Ij)
                        General.FinalResp_Reference.StrainY(VectZevalPos, Ij) = StrainYtemp(i, Ij)
                        General.FinalResp_Reference.StrainZ(VectZevalPos, Ij) = StrainZtemp(i, Ij)

                        General.FinalResp_Reference.StressPrin1(VectZevalPos, Ij) = StressPrin1Temp(i, Ij)
                        General.FinalResp_Reference.StressPrin2(VectZevalPos, Ij) = StressPrin2Temp(i, Ij)
                        General.FinalResp_Reference.StressPrin3(VectZevalPos, Ij) = StressPrin3Temp(i, Ij)
                    Next
                End If
            End If

        Next

        'ordeno los valores en función de Zeval  de menor a mayor 

        'creo un vector temporal
        vec_PosZero = k
        ' Only the k distinct depths go on to the sort. Any trailing zero rows left by merged
        ' duplicates are dropped here.
        ReDim Zeval_temp(vec_PosZero - 1)
        System.Array.Copy(General.FinalResp_Reference.Zeval, Zeval_temp, vec_PosZero)
        'se reordena cada vector
        ReDim StressXtemp(vec_PosZero - 1, NElementosVectPrincipal)
        ReDim StressYtemp(vec_PosZero - 1, NElementosVectPrincipal)
        ReDim StressZtemp(vec_PosZero - 1, NElementosVectPrincipal)

        ReDim StrainXtemp(vec_PosZero - 1, NElementosVectPrincipal)
        ReDim StrainYtemp(vec_PosZero - 1, NElementosVectPrincipal)
        ReDim StrainZtemp(vec_PosZero - 1, NElementosVectPrincipal)

        ReDim StressPrin1Temp(vec_PosZero - 1, NElementosVectPrincipal)
        ReDim StressPrin2Temp(vec_PosZero - 1, NElementosVectPrincipal)
        ReDim StressPrin3Temp(vec_PosZero - 1, NElementosVectPrincipal)


        Dim cont2 As Double = 0.0
        Dim n As Integer

        ' This is the same ascending swap sort as in limpiarResultados.
        For i = 0 To Zeval_temp.Length - 1
            For j = 0 To Zeval_temp.Length - 1
                If Zeval_temp(i) < Zeval_temp(j) Then
                    cont2 = Zeval_temp(i)
                    Zeval_temp(i) = Zeval_temp(j)
                    Zeval_temp(j) = cont2
                End If
            Next
        Next

        ' Maps each sorted depth back to its unique row in the reference arrays and copies the
        ' whole row.
        For i = 0 To Zeval_temp.Length - 1
            For j = 0 To General.FinalResp_Reference.Zeval.Length - 1

                If Zeval_temp(i) = General.FinalResp_Reference.Zeval(j) Then

                    For n = 0 To NElementosVectPrincipal
                        StressXtemp(i, n) = General.FinalResp_Reference.StressX(j, n)
                        StressYtemp(i, n) = General.FinalResp_Reference.StressY(j, n)
                        StressZtemp(i, n) = General.FinalResp_Reference.StressZ(j, n)

                        StrainXtemp(i, n) = General.FinalResp_Reference.StrainX(j, n)
                        StrainYtemp(i, n) = General.FinalResp_Reference.StrainY(j, n)
                        StrainZtemp(i, n) = General.FinalResp_Reference.StrainZ(j, n)

                        StressPrin1Temp(i, n) = General.FinalResp_Reference.StressPrin1(j, n)
                        StressPrin2Temp(i, n) = General.FinalResp_Reference.StressPrin2(j, n)
                        StressPrin3Temp(i, n) = General.FinalResp_Reference.StressPrin3(j, n)
                    Next
                    Exit For
                End If
            Next
        Next

        General.FinalResp_Reference.Zeval = Zeval_temp

        General.FinalResp_Reference.StressX = StressXtemp
        General.FinalResp_Reference.StressY = StressYtemp
        General.FinalResp_Reference.StressZ = StressZtemp

        General.FinalResp_Reference.StrainX = StrainXtemp
        General.FinalResp_Reference.StrainY = StrainYtemp
        General.FinalResp_Reference.StrainZ = StrainZtemp

        General.FinalResp_Reference.StressPrin1 = StressPrin1Temp
        General.FinalResp_Reference.StressPrin2 = StressPrin2Temp
        General.FinalResp_Reference.StressPrin3 = StressPrin3Temp

    End Sub

    ''' <summary>
    ''' Redraws PlotView1 as a heat map of result row pos for output type tipo. Types 0 to 2 are
    ''' stress X/Y/Z, 3 to 5 are strain X/Y/Z, and 6 and 7 are principal stress 1 and 3. plotZ must
    ''' be refreshed first, because the series below uses General.plotZ as its data. A new PlotModel
    ''' is built on every call and replaces the previous one.
    ''' </summary>
    Public Sub plot3D(ByVal pos As Integer, ByVal tipo As Integer)

        '======================================================
        'Prepare the data for the new plot 
        '======================================================
        'Actualice PlotZ in function of pos and tipo
        ActualizarPlotZ(pos, tipo)

        '======================================================
        'Plot the window with the actualized information
        '======================================================
        Dim Myplot As PlotModel = New PlotModel
        ' Colors come from a 500-step rainbow palette. Values above the axis range are drawn gray,
        ' and values below it are drawn black.
        Dim myColorAxis = New LinearColorAxis() With {
         .HighColor = OxyColors.Gray,
         .LowColor = OxyColors.Black,
         .Position = AxisPosition.Right,
         .Palette = OxyPalettes.Rainbow(500)
        }

        ' Titles follow the language flag. If neither French nor English is set, or tipo is
        ' outside 0 to 7, the plot and the color axis stay untitled.
        If General.French = True Then
            'Verification of which kind of output is chosen  

            If tipo = 0 Then
                Myplot.Title = "Contrainte X"
                myColorAxis.Title = "kPa"
            ElseIf tipo = 1 Then
                Myplot.Title = "Contrainte Y"
                myColorAxis.Title = "kPa"
            ElseIf tipo = 2 Then
                Myplot.Title = "Contrainte Z"
                myColorAxis.Title = "kPa"


            ElseIf tipo = 3 Then
                Myplot.Title = "Déformation X"
                myColorAxis.Title = "με"

            ElseIf tipo = 4 Then
                Myplot.Title = "Déformation Y"
                myColorAxis.Title = "με"
            ElseIf tipo = 5 Then
                Myplot.Title = "Déformation Z"
                myColorAxis.Title = "με"
            ElseIf tipo = 6 Then
                Myplot.Title = "Contrainte princ. 1"
                myColorAxis.Title = "kPa"
            ElseIf tipo = 7 Then
                Myplot.Title = "Contrainte princ. 3"
                myColorAxis.Title = "kPa"
            End If

        ElseIf General.English = True Then

            'Verification of which kind of output is chosen  
            If tipo = 0 Then
                Myplot.Title = "Stress X"
                myColorAxis.Title = "kPa"
            ElseIf tipo = 1 Then
                Myplot.Title = "Stress Y"
                myColorAxis.Title = "kPa"
            ElseIf tipo = 2 Then
                Myplot.Title = "Stress Z"
                myColorAxis.Title = "kPa"

            ElseIf tipo = 3 Then
                Myplot.Title = "Strain X"
                myColorAxis.Title = "με"
            ElseIf tipo = 4 Then
                Myplot.Title = "Strain Y"
                myColorAxis.Title = "με"
            ElseIf tipo = 5 Then
                Myplot.Title = "Strain Z"
                myColorAxis.Title = "με"

            ElseIf tipo = 6 Then
                Myplot.Title = "Princ.Stress 1"
                myColorAxis.Title = "kPa"
            ElseIf tipo = 7 Then
                Myplot.Title = "Princ.Stress 3"
                myColorAxis.Title = "kPa"

            End If

        End If

        Myplot.TitleFontSize = 13

        Myplot.Axes.Add(myColorAxis)
        ' Despite its name, this axis is placed at the bottom, so it is the horizontal axis of the
        ' plot. It carries the transversal distance label.
        Dim yAxis = New LinearAxis()
        yAxis.Position = AxisPosition.Bottom
        If General.French = True Then
            yAxis.Title = "Distance transversale (mm)"
        ElseIf General.English = True Then
            yAxis.Title = "Transversal distance (mm)"
        End If
        yAxis.MajorGridlineStyle = LineStyle.Solid
        yAxis.MinorGridlineStyle = LineStyle.LongDash

        yAxis.Position = AxisPosition.Bottom

        Myplot.Axes.Add(yAxis)


        ' No position is set, so this axis takes OxyPlot's default position, the left side, and
        ' acts as the vertical axis with the longitudinal label.
        Dim xAxis = New LinearAxis()
        xAxis.MajorGridlineStyle = LineStyle.Solid
        xAxis.MinorGridlineStyle = LineStyle.LongDash

        If General.French = True Then
            xAxis.Title = "Distance longitudinale (mm)"
        ElseIf General.English = True Then
            xAxis.Title = "Longitudinal distance (mm)"
        End If

        Myplot.Axes.Add(xAxis)

        Myplot.Background = OxyColors.White
        Myplot.PlotAreaBackground = OxyColors.White

        ' The heat map spans from the first to the last grid coordinate in each direction, and
        ' OxyPlot spreads the plotZ cells evenly over that range. The first index of plotZ runs
        ' from X0 to X1 and the second from Y0 to Y1, which matches the plotX by plotY size that
        ' ActualizarPlotZ gives the grid.
        Dim serie1 As HeatMapSeries = New HeatMapSeries()
        serie1.Y0 = General.plotY(0)
        serie1.Y1 = General.plotY(General.plotY.Length - 1)
        serie1.X0 = General.plotX(0)
        serie1.X1 = General.plotX(General.plotX.Length - 1)
        serie1.Data = General.plotZ

        Myplot.Series.Add(serie1)
        PlotView1.Model = Myplot

    End Sub

    ''' <summary>
    ''' Fills General.plotZ with the values from row pos of the chosen result array. It reads the
    ''' reference set when ck_reference is checked and FinalResp otherwise. When the cleanup methods
    ''' have run, pos counts depths in ascending Zeval order.
    ''' </summary>
    Public Sub ActualizarPlotZ(ByVal pos As Integer, ByVal tipo As Integer)

        'PlotZ() as function of all variables to plot  
        '-------------------------------------------
        ReDim General.plotZ(Val(General.plotX.Length) - 1, Val(General.plotY.Length) - 1)

        ' i walks the plotY index (second dimension) and j walks the plotX index (first
        ' dimension).
        Dim i As Integer = 0
        Dim j As Integer = 0

        If ck_reference.Checked = True Then

            ' Reads columns 1 to NEvalPoints of the row, so column 0 is never plotted. NEvalPoints
            ' must not exceed plotX.Length times plotY.Length, or j runs past the end of the grid.
            For k = 1 To General.NEvalPoints

                If tipo = 0 Then
                    ' Stresses are multiplied by 1000 and strains by 1000000 so the numbers match
                    ' the kPa and με color-axis labels set in plot3D.
                    General.plotZ(j, i) = General.FinalResp_Reference.StressX(pos, k) * 1000

                ElseIf tipo = 1 Then
                    General.plotZ(j, i) = General.FinalResp_Reference.StressY(pos, k) * 1000

                ElseIf tipo = 2 Then
                    General.plotZ(j, i) = General.FinalResp_Reference.StressZ(pos, k) * 1000

                ElseIf tipo = 3 Then
                    General.plotZ(j, i) = General.FinalResp_Reference.StrainX(pos, k) * 1000000

                ElseIf tipo = 4 Then
                    General.plotZ(j, i) = General.FinalResp_Reference.StrainY(pos, k) * 1000000

                ElseIf tipo = 5 Then
                    General.plotZ(j, i) = General.FinalResp_Reference.StrainZ(pos, k) * 1000000

                ElseIf tipo = 6 Then
                    General.plotZ(j, i) = General.FinalResp_Reference.StressPrin1(pos, k) * 1000
                ElseIf tipo = 7 Then
                    General.plotZ(j, i) = General.FinalResp_Reference.StressPrin3(pos, k) * 1000

                End If

                ' Moves through the grid with plotY varying fastest. With a plotY of length 3,
                ' points 1, 2 and 3 land at (0,0), (0,1) and (0,2), and point 4 wraps to (1,0).
                If i = General.plotY.Length - 1 Then
                    i = 0
                    j = j + 1
                Else
                    i = i + 1
                End If
            Next
        Else
            ' This is the same fill and the same wrap order as above, reading General.FinalResp
            ' instead of the reference set.
            For k = 1 To General.NEvalPoints

                If tipo = 0 Then
                    General.plotZ(j, i) = General.FinalResp.StressX(pos, k) * 1000

                ElseIf tipo = 1 Then
                    General.plotZ(j, i) = General.FinalResp.StressY(pos, k) * 1000

                ElseIf tipo = 2 Then
                    General.plotZ(j, i) = General.FinalResp.StressZ(pos, k) * 1000

                ElseIf tipo = 3 Then
                    General.plotZ(j, i) = General.FinalResp.StrainX(pos, k) * 1000000

                ElseIf tipo = 4 Then
                    General.plotZ(j, i) = General.FinalResp.StrainY(pos, k) * 1000000

                ElseIf tipo = 5 Then
                    General.plotZ(j, i) = General.FinalResp.StrainZ(pos, k) * 1000000

                ElseIf tipo = 6 Then
                    General.plotZ(j, i) = General.FinalResp.StressPrin1(pos, k) * 1000
                ElseIf tipo = 7 Then
                    General.plotZ(j, i) = General.FinalResp.StressPrin3(pos, k) * 1000

                End If

                If i = General.plotY.Length - 1 Then
                    i = 0
                    j = j + 1
                Else
                    i = i + 1
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Handles changes to the depth combo, the damage type combo and the reference check box by
    ''' redrawing the damage plots for the selected type. Type 2 passes the selected depth index and
    ''' also draws the limit state plot. Type 3 with PerformanceModel_Soil_PermDef set passes a
    ''' fixed first argument of 1 and also draws the limit state plot.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxDepthDamageGranular.SelectedIndexChanged, ComboBoxTypeDamage.SelectedIndexChanged, CheckBoxReferenceDamage.CheckedChanged

        If ComboBoxTypeDamage.SelectedIndex = 2 Then
            plot_3DPerezModel(ComboBoxDepthDamageGranular.SelectedIndex, ComboBoxTypeDamage.SelectedIndex)
            Plot_LimitState_PerezModel(ComboBoxDepthDamageGranular.SelectedIndex, ComboBoxTypeDamage.SelectedIndex)
        ElseIf ComboBoxTypeDamage.SelectedIndex = 3 And General.PerformanceModel_Soil_PermDef = True Then
            plot_3DPerezModel(1, ComboBoxTypeDamage.SelectedIndex)
            Plot_LimitState_PerezModel(ComboBoxDepthDamageGranular.SelectedIndex, ComboBoxTypeDamage.SelectedIndex)
        Else
            ' Every other type, including type 3 when PerformanceModel_Soil_PermDef is off, only
            ' redraws the 3D plot with 1 as the first argument and skips the limit state plot.
            plot_3DPerezModel(1, ComboBoxTypeDamage.SelectedIndex)
        End If

    End Sub

End Class
