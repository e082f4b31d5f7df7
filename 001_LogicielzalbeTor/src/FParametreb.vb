' Collects up to ten x/y pairs from text boxes, plots them as Series(1) of Chart1, fits a
' least-squares line drawn as Series(2) with its rounded slope and intercept, and lets the
' validate button copy the intercept into the selected tab of FStructure.TabCouche. A complete
' numeric pair goes to AjouterPoint, which writes slot pair−1, rescales the axes and calls
' InterpolationLineaire to refit over every point. The form keeps no fields; the chart series and
' the text boxes hold all state. Pairs unlock in order, and emptying one clears its point and
' later ones; setting a box's Text from code raises its own TextChanged, so clears cascade.
Option Compare Text
Public Class FParametreb
    ''' <summary>
    ''' Runs each time the window becomes the active one, not only when it first opens: returning to
    ''' it from another window, or showing it again after BoutonValider hides it, empties every
    ''' pair, both coefficient labels and the drawn line.
    ''' </summary>
    Private Sub FParametreb_activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        Dim GroupBoxDonnee = Me.Controls("GroupBoxDonnee")
        ' Pairs are emptied from 10 down to 1. Where a box held text, emptying it raises its
        ' TextChanged handler; the X box goes first, so the Y box's handler sees the pair fully
        ' empty and clears that pair's point from the tail of Series(1) before lower pairs are
        ' touched. The boxes are found by name, so they must be direct children of GroupBoxDonnee
        ' named TextBoxX1 to TextBoxX10 and TextBoxY1 to TextBoxY10.
        For i = 10 To 1 Step -1
            CType(GroupBoxDonnee.Controls("TextBoxX" & i), TextBox).Text = ""
            CType(GroupBoxDonnee.Controls("TextBoxY" & i), TextBox).Text = ""
            CType(GroupBoxDonnee.Controls("TextBoxX" & i), TextBox).Enabled = False
            CType(GroupBoxDonnee.Controls("TextBoxY" & i), TextBox).Enabled = False
        Next

        ' Only pair 1 is open after a reset; each later pair is enabled by the handlers of the
        ' pair before it, once that pair holds a valid point.
        TextBoxX1.Enabled = True
        TextBoxY1.Enabled = True

        ' Empty labels mean no fit yet; BoutonValider copies LabelCoefficientb.Text as it stands,
        ' so validating before any fit passes an empty string.
        LabelCoefficienta.Text = ""
        LabelCoefficientb.Text = ""

        ' Slots 0 and 1 of both series are overwritten rather than removed, so this code needs
        ' Series(1) and Series(2) to already hold at least two points each; the pair-1 and pair-2
        ' paths of AjouterPoint write into these same two slots.
        Chart1.Series(1).Points(0).XValue = 0
        Chart1.Series(1).Points(0).YValues(0) = 0
        Chart1.Series(1).Points(1).XValue = 0
        Chart1.Series(1).Points(1).YValues(0) = 0

        ' Series(2) is the fitted line: InterpolationLineaire writes its two points as the ends of
        ' the segment, and here both collapse onto the origin so no line shows.
        Chart1.Series(2).Points(0).XValue = 0
        Chart1.Series(2).Points(0).YValues(0) = 0
        Chart1.Series(2).Points(1).XValue = 0
        Chart1.Series(2).Points(1).YValues(0) = 0
        ' '' max de X de l'echelle du graphique
        Chart1.ChartAreas(0).AxisX.Maximum = FormatNumber(50, 0)
        ' '' max de Y de l'echelle du graphique
        Chart1.ChartAreas(0).AxisY.Maximum = FormatNumber(50, 0)
        '' Min de Y de l'echelle du graphique
        Chart1.ChartAreas(0).AxisY.Minimum = 0
    End Sub

    ''' <summary>
    ''' Stores one point at index NumeroPoint of Series(1), where pair k of the form passes k−1,
    ''' widens the axes for it and refits through InterpolationLineaire. The callers pass the boxes'
    ''' Text, which is converted to Double implicitly under the current culture.
    ''' </summary>
    Private Sub AjouterPoint(NumeroPoint As Integer, coordonneeX As Double, coordonneeY As Double)

        ' Captured before any write, so the overwrite-or-append choice further down compares
        ' NumeroPoint with the count as it was on entry.
        Dim nombrePoint As Integer = Chart1.Series(1).Points.Count
        Dim valeurMaxX As Double
        Dim valeurMaxY As Double
        ''''valeur du maximum de X de la serie 1 : series point
        If NumeroPoint = 0 Then
            Chart1.Series(1).Points.Item(0).XValue = coordonneeX
            Chart1.Series(1).Points.Item(0).YValues(0) = coordonneeY
            valeurMaxX = coordonneeX
            valeurMaxY = coordonneeY
            ' FormatNumber rounds to no decimals and returns a string, which is converted back to
            ' Double for the axis property, so the maximum is a whole number.
            Chart1.ChartAreas(0).AxisX.Maximum = FormatNumber(valeurMaxX + 10, 0)

            Chart1.ChartAreas(0).AxisY.Maximum = FormatNumber(valeurMaxY + 10, 0)
            Chart1.ChartAreas(0).AxisY.Minimum = 0
        End If
        ' Index 1 takes the larger coordinate of points 1 and 2 on each axis: with (12.4, 30) and
        ' (20, 15) the X maximum becomes 30 and the Y maximum 40.
        If NumeroPoint = 1 Then
            Chart1.Series(1).Points.Item(1).XValue = coordonneeX
            Chart1.Series(1).Points.Item(1).YValues(0) = coordonneeY

            ' The comparison reads the values back from the chart, so slot 0 must already hold
            ' point 1; a zeroed slot 0 counts as (0, 0).
            If Chart1.Series(1).Points.Item(1).XValue > Chart1.Series(1).Points.Item(0).XValue Then
                valeurMaxX = Chart1.Series(1).Points.Item(1).XValue
            Else
                valeurMaxX = Chart1.Series(1).Points.Item(0).XValue
            End If
            If Chart1.Series(1).Points.Item(1).YValues(0) > Chart1.Series(1).Points.Item(0).YValues(0) Then
                valeurMaxY = Chart1.Series(1).Points.Item(1).YValues(0)
            Else
                valeurMaxY = Chart1.Series(1).Points.Item(0).YValues(0)
            End If
            Chart1.ChartAreas(0).AxisX.Maximum = FormatNumber(valeurMaxX + 10, 0)

            Chart1.ChartAreas(0).AxisY.Maximum = FormatNumber(valeurMaxY + 10, 0)
            Chart1.ChartAreas(0).AxisY.Minimum = 0
            ' This is the only refit for index 1, since the block below excludes it, so the slot
            ' is written and fitted once.
            InterpolationLineaire()
        End If
        ' Catches index 0 and every index from 2 upward. Indexes 2 and up set no axes here and
        ' leave scaling to InterpolationLineaire.
        If NumeroPoint <> 1 Then
            ' An index that already exists is overwritten in place, so retyping a pair moves its
            ' point instead of adding another.
            If NumeroPoint <= nombrePoint - 1 Then
                Chart1.Series(1).Points.Item(NumeroPoint).XValue = coordonneeX
                Chart1.Series(1).Points.Item(NumeroPoint).YValues(0) = coordonneeY
                InterpolationLineaire()
            End If
            ' AddXY appends at the current end, so the new point lands at NumeroPoint only when
            ' every lower slot exists: with four points and NumeroPoint 4 it lands at index 4, but
            ' with three points it would land at index 3.
            If NumeroPoint >= nombrePoint Then
                Chart1.Series(1).Points.AddXY(coordonneeX, coordonneeY)
                InterpolationLineaire()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Fits y = a·x + b by least squares over every point of Series(1), including any slot zeroed
    ''' to (0, 0) by the clear handlers, draws the fit as a segment from x = 0 to 10 past the
    ''' largest X, shows both coefficients rounded to two decimals and resets the axis maxima. Its
    ''' only input is Series(1), so it can follow any change to that series.
    ''' </summary>
    Private Sub InterpolationLineaire()
        'donnees pour l'equation de la courbe d'interpolation lineaire
        Dim taillePoint As Double = Chart1.Series(1).Points.Count ' n
        Dim somme_x As Double = 0 ' >x
        Dim somme_y As Double = 0 ' >y
        Dim somme_xcarre As Double = 0 '>x^2
        Dim somme_xy As Double = 0 ' >x*y
        Dim coeff_a As Double
        Dim coeff_b As Double
        Dim x_axe As Double = 0
        Dim y_axe As Double
        ' Both maxima start at 0, so points with negative coordinates never lower them: with every
        ' X negative the segment still ends at x = 10.
        Dim valeurMaxX As Double = 0
        Dim valeurMaxY As Double = 0

        ' Each point adds its x, y, x² and x·y to the four sums and may raise the two maxima.
        For i = 0 To taillePoint - 1
            somme_x = somme_x + Chart1.Series(1).Points.Item(i).XValue
            somme_y = somme_y + Chart1.Series(1).Points.Item(i).YValues(0)
            somme_xcarre = somme_xcarre + Chart1.Series(1).Points.Item(i).XValue *
                          Chart1.Series(1).Points.Item(i).XValue
            somme_xy = somme_xy + Chart1.Series(1).Points.Item(i).XValue *
                         Chart1.Series(1).Points.Item(i).YValues(0)
            If Chart1.Series(1).Points.Item(i).XValue > valeurMaxX Then
                valeurMaxX = Chart1.Series(1).Points.Item(i).XValue
            End If
            If Chart1.Series(1).Points.Item(i).YValues(0) > valeurMaxY Then
                valeurMaxY = Chart1.Series(1).Points.Item(i).YValues(0)
            End If
        Next i

        ' Slope a = (nΣxy − ΣxΣy) / (nΣx² − (Σx)²). For (0, 1), (1, 3), (2, 5): n = 3, Σx = 3, Σy
        ' = 9, Σx² = 5, Σxy = 13, so a = (39 − 27) / (15 − 9) = 2. With one point, or with all X
        ' equal, the denominator is 0 and Double division yields NaN or an infinity instead of an
        ' exception.
        coeff_a = ((somme_xy * taillePoint) - (somme_x * somme_y)) /
                   ((somme_xcarre * taillePoint) - (somme_x * somme_x))

        ' Intercept b = (ΣxyΣx − ΣyΣx²) / ((Σx)² − nΣx²), the same denominator with its sign
        ' flipped. The example above gives b = (39 − 45) / (9 − 15) = 1, so the line is y = 2x +
        ' 1.
        coeff_b = ((somme_xy * somme_x) - (somme_y * somme_xcarre)) /
                  ((somme_x * somme_x) - (taillePoint * somme_xcarre))

        ' In that example the largest X is 2, so the segment ends at x = 12, where y = 2·12 + 1 =
        ' 25.
        x_axe = valeurMaxX + 10 ' valeur max en X de toutes les points du serire 1
        y_axe = coeff_a * x_axe + coeff_b ' valeur de Y pour la x maximal de toutes points
        'droite d'interpolation lineaire
        Chart1.Series(2).Points(0).XValue = 0
        ' The left end sits on the Y axis, where y equals the intercept.
        Chart1.Series(2).Points(0).YValues(0) = coeff_b
        Chart1.Series(2).Points(1).XValue = x_axe
        Chart1.Series(2).Points(1).YValues(0) = y_axe

        ' The Y axis must reach both the highest data point and the right end of the line; only
        ' that right end is compared, not the left end at b.
        If y_axe > valeurMaxY Then
            valeurMaxY = y_axe
        End If
        ' Rounds to a whole number through the string FormatNumber returns; in the example 25
        ' stays 25 and the Y axis maximum becomes 35.
        valeurMaxY = FormatNumber(valeurMaxY, 0)
        ' Math.Round with two digits rounds halves to even by default; the Double is then turned
        ' into label text under the current culture, and that text is what BoutonValider copies.
        LabelCoefficienta.Text = Math.Round(coeff_a, 2)
        LabelCoefficientb.Text = Math.Round(coeff_b, 2)
        ' Overrides the maxima AjouterPoint set just before the call: the X maximum becomes
        ' largest X + 20 and is not rounded, so the example gives 22. The Y minimum is left as
        ' AjouterPoint or the Activated handler set it.
        Chart1.ChartAreas(0).AxisX.Maximum = x_axe + 10
        Chart1.ChartAreas(0).AxisY.Maximum = valeurMaxY + 10
    End Sub
    ''' <summary>
    ''' Pair 1 feeds slot 0. Each keystroke that leaves both boxes numeric re-sends the pair to
    ''' AjouterPoint, so the point follows the typing, and pair 2 is unlocked.
    ''' </summary>
    Private Sub TextBoxX1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxX1.TextChanged
        With TextBoxX1
            If IsNumeric(.Text) Then
                LabelAlerte.Visible = False
                If IsNumeric(TextBoxY1.Text) And TextBoxY1.Text <> "" Then
                    AjouterPoint(0, TextBoxX1.Text, TextBoxY1.Text)
                    TextBoxX2.Enabled = True
                    TextBoxY2.Enabled = True
                End If
            ' An empty X box does nothing until the Y box is empty too, so a half-cleared pair
            ' keeps its plotted point.
            ElseIf .Text = "" Then
                If TextBoxY1.Text = "" Then
                    ' Points 1 and 2 are zeroed rather than removed, matching the two fixed slots
                    ' the Activated handler resets. Emptying pair 2's boxes from here, when they
                    ' hold text, raises pair 2's handlers, which remove the points from index 2
                    ' upward and lock pair 3.
                    If Chart1.Series(1).Points.Count > 0 Then
                        Chart1.Series(1).Points.Item(1).XValue = 0
                        Chart1.Series(1).Points.Item(1).YValues(0) = 0
                        Chart1.Series(1).Points.Item(0).XValue = 0
                        Chart1.Series(1).Points.Item(0).YValues(0) = 0
                        TextBoxX1.Enabled = True
                        TextBoxY1.Enabled = True
                        TextBoxX2.Text = ""
                        TextBoxY2.Text = ""
                        TextBoxX2.Enabled = False
                        TextBoxY2.Enabled = False
                        ' These resets run after pair 2's boxes are emptied, so they replace
                        ' whatever line and labels a refit from pair 2's handlers produced over
                        ' the zeroed slots.
                        Chart1.Series(2).Points(0).XValue = 0
                        Chart1.Series(2).Points(0).YValues(0) = 0
                        Chart1.Series(2).Points(1).XValue = 0
                        Chart1.Series(2).Points(1).YValues(0) = 0
                        LabelCoefficienta.Text = ""
                        LabelCoefficientb.Text = ""
                    Else
                        ' With no points plotted, only pair 2 is emptied and locked.
                        TextBoxX2.Text = ""
                        TextBoxY2.Text = ""
                        TextBoxX2.Enabled = False
                        TextBoxY2.Enabled = False
                    End If
                End If
            Else
                ' Non-numeric text shows the warning and locks pair 2, but pair 2 keeps its text
                ' and point 1 stays plotted.
                LabelAlerte.Text = "Entrer une valeur numérique pour la coordonnée X du point N°1"
                LabelAlerte.Visible = True
                TextBoxX2.Enabled = False
                TextBoxY2.Enabled = False
            End If
        End With

    End Sub

    ''' <summary>
    ''' Pair 1's Y box, handled like TextBoxX1_TextChanged with the two boxes' roles swapped; both
    ''' send the pair to slot 0.
    ''' </summary>
    Private Sub TextBoxY1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxY1.TextChanged

        With TextBoxY1
            If IsNumeric(.Text) Then
                LabelAlerte.Visible = False

                ' Whichever of the two boxes is typed last completes the pair and sends it.
                If IsNumeric(TextBoxX1.Text) And TextBoxX1.Text <> "" Then
                    AjouterPoint(0, TextBoxX1.Text, TextBoxY1.Text)
                    TextBoxX2.Enabled = True
                    TextBoxY2.Enabled = True
                End If
            ElseIf .Text = "" Then
                If TextBoxX1.Text = "" Then
                    If Chart1.Series(1).Points.Count > 0 Then
                        Chart1.Series(1).Points.Item(1).XValue = 0
                        Chart1.Series(1).Points.Item(1).YValues(0) = 0
                        Chart1.Series(1).Points.Item(0).XValue = 0
                        Chart1.Series(1).Points.Item(0).YValues(0) = 0
                        TextBoxX1.Enabled = True
                        TextBoxY1.Enabled = True
                        TextBoxX2.Text = ""
                        TextBoxY2.Text = ""
                        TextBoxX2.Enabled = False
                        TextBoxY2.Enabled = False
                        ' As in the X box handler, these resets follow the emptying of pair 2 so
                        ' they win over any refit it caused.
                        Chart1.Series(2).Points(0).XValue = 0
                        Chart1.Series(2).Points(0).YValues(0) = 0
                        Chart1.Series(2).Points(1).XValue = 0
                        Chart1.Series(2).Points(1).YValues(0) = 0
                        LabelCoefficienta.Text = ""
                        LabelCoefficientb.Text = ""
                    Else
                        TextBoxX2.Text = ""
                        TextBoxY2.Text = ""
                        TextBoxX2.Enabled = False
                        TextBoxY2.Enabled = False
                    End If
                End If
            Else
                ' Same lock of pair 2 as the X box handler, with a message naming the Y
                ' coordinate.
                LabelAlerte.Text = "Entrer une valeur numérique pour la coordonnée Y du point N°1"
                LabelAlerte.Visible = True
                TextBoxX2.Enabled = False
                TextBoxY2.Enabled = False
            End If
        End With

    End Sub

    ''' <summary>
    ''' Pair 2, index 1. Clearing both boxes removes every point from index 2 upward and empties and
    ''' locks the matching pairs. Point 2's slot is then zeroed instead of removed, since Series(1)
    ''' keeps two slots, and the line is refitted.
    ''' </summary>
    Private Sub TextBoxX2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxX2.TextChanged

        With TextBoxX2
            ' Pair 2 feeds slot 1, which already exists, so the point overwrites it and
            ' AjouterPoint refits at once; pair 3 is then unlocked.
            If IsNumeric(.Text) Then
                LabelAlerte.Visible = False
                If IsNumeric(TextBoxY2.Text) And TextBoxY2.Text <> "" Then
                    AjouterPoint(1, TextBoxX2.Text, TextBoxY2.Text)
                    TextBoxX3.Enabled = True
                    TextBoxY3.Enabled = True
                End If

            ElseIf .Text = "" Then
                If TextBoxY2.Text = "" Then
                    ' More than one point means slot 1 exists; otherwise only pair 3 is emptied
                    ' and locked.
                    If Chart1.Series(1).Points.Count > 1 Then
                        Dim nombrePoint As Integer = Chart1.Series(1).Points.Count
                        ' Runs from the last point down to index 2 so each RemoveAt takes the
                        ' current last item and the lower indexes stay valid. With exactly two
                        ' points it does nothing.
                        For i = nombrePoint - 1 To 2 Step -1
                            Chart1.Series(1).Points.RemoveAt(i)
                            Dim GroupBoxDonnee = Me.Controls("GroupBoxDonnee")
                            ' Box names count from 1 while indexes count from 0, so removing index
                            ' 4 empties TextBoxX5 and TextBoxY5. Emptying a box from code raises
                            ' its handler inside this loop, and that handler sees the series
                            ' already shortened.
                            With CType(GroupBoxDonnee.Controls("TextBoxX" & CStr(i + 1)), TextBox)
                                .Text = ""
                                .Enabled = False
                            End With
                            With CType(GroupBoxDonnee.Controls("TextBoxY" & CStr(i + 1)), TextBox)
                                .Text = ""
                                .Enabled = False
                            End With

                            ' Slot 1 is zeroed, not removed, and the refit below counts it as a
                            ' point at (0, 0).
                            Chart1.Series(1).Points.Item(1).XValue = 0
                            Chart1.Series(1).Points.Item(1).YValues(0) = 0

                            ' Keeps pair 2 open after the later pairs are locked, so a new point 2
                            ' can be typed.
                            TextBoxX2.Enabled = True
                            TextBoxY2.Enabled = True
                        Next
                        ' Repeated after the loop so slot 1 is zeroed even when the loop had
                        ' nothing to remove.
                        Chart1.Series(1).Points.Item(1).XValue = 0
                        Chart1.Series(1).Points.Item(1).YValues(0) = 0
                        ' Pair 3 is emptied and locked here as well, since with exactly two points
                        ' the loop never reaches its boxes.
                        TextBoxX3.Text = ""
                        TextBoxY3.Text = ""
                        TextBoxX3.Enabled = False
                        TextBoxY3.Enabled = False
                        ' Refits over point 1 and the zeroed slot 1.
                        InterpolationLineaire()
                    Else
                        TextBoxX3.Text = ""
                        TextBoxY3.Text = ""
                        TextBoxX3.Enabled = False
                        TextBoxY3.Enabled = False
                    End If
                End If
            Else
                LabelAlerte.Text = "Entrer une valeur numérique pour la coordonnée X du point N°2"
                LabelAlerte.Visible = True
                TextBoxX3.Enabled = False
                TextBoxY3.Enabled = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Pair 2's Y box, handled like TextBoxX2_TextChanged with the roles swapped.
    ''' </summary>
    Private Sub TextBoxY2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxY2.TextChanged

        With TextBoxY2
            If IsNumeric(.Text) Then
                LabelAlerte.Visible = False
                If IsNumeric(TextBoxX2.Text) And TextBoxX2.Text <> "" Then
                    AjouterPoint(1, TextBoxX2.Text, TextBoxY2.Text)
                    TextBoxX3.Enabled = True
                    TextBoxY3.Enabled = True
                End If
            ElseIf .Text = "" Then
                If TextBoxX2.Text = "" Then
                    If Chart1.Series(1).Points.Count > 1 Then
                        Dim nombrePoint As Integer = Chart1.Series(1).Points.Count
                        For i = nombrePoint - 1 To 2 Step -1
                            ' Same tail-first removal as in TextBoxX2_TextChanged; here the
                            ' zeroing of slot 1 and the re-enabling of pair 2 sit inside the With
                            ' block for the Y box, which changes nothing since those lines do not
                            ' use the With target.
                            Chart1.Series(1).Points.RemoveAt(i)
                            Dim GroupBoxDonnee = Me.Controls("GroupBoxDonnee")
                            With CType(GroupBoxDonnee.Controls("TextBoxX" & CStr(i + 1)), TextBox)
                                .Text = ""
                                .Enabled = False
                            End With
                            With CType(GroupBoxDonnee.Controls("TextBoxY" & CStr(i + 1)), TextBox)
                                .Text = ""
                                .Enabled = False

                                Chart1.Series(1).Points.Item(1).XValue = 0
                                Chart1.Series(1).Points.Item(1).YValues(0) = 0

                                TextBoxX2.Enabled = True
                                TextBoxY2.Enabled = True
                            End With
                        Next
                        ' Zeroed again after the loop for the case where exactly two points exist.
                        Chart1.Series(1).Points.Item(1).XValue = 0
                        Chart1.Series(1).Points.Item(1).YValues(0) = 0
                        TextBoxX3.Text = ""
                        TextBoxY3.Text = ""
                        TextBoxX3.Enabled = False
                        TextBoxY3.Enabled = False
                        InterpolationLineaire()
                    Else
                        TextBoxX3.Text = ""
                        TextBoxY3.Text = ""
                        TextBoxX3.Enabled = False
                        TextBoxY3.Enabled = False
                    End If
                End If
            Else
                LabelAlerte.Text = "Entrer une valeur numérique pour la coordonnée Y du point N°2"
                LabelAlerte.Visible = True
                TextBoxX3.Enabled = False
                TextBoxY3.Enabled = False
            End If
        End With

    End Sub

    ''' <summary>
    ''' Pair 3 feeds index 2, the first index AjouterPoint appends instead of overwriting when
    ''' Series(1) holds only its two fixed slots; pair 4 is then unlocked.
    ''' </summary>
    Private Sub TextBoxX3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxX3.TextChanged

        With TextBoxX3
            If IsNumeric(.Text) Then
                LabelAlerte.Visible = False
                If IsNumeric(TextBoxY3.Text) And TextBoxY3.Text <> "" Then
                    AjouterPoint(2, TextBoxX3.Text, TextBoxY3.Text)
                    TextBoxX4.Enabled = True
                    TextBoxY4.Enabled = True
                End If
            ElseIf .Text = "" Then
                If TextBoxY3.Text = "" Then
                    ' More than two points means point 3 is plotted. The loop goes down to index
                    ' 2, so point 3 itself is removed with every later point, unlike pair 2, whose
                    ' slot is only zeroed.
                    If Chart1.Series(1).Points.Count > 2 Then
                        Dim nombrePoint As Integer = Chart1.Series(1).Points.Count
                        For i = nombrePoint - 1 To 2 Step -1
                            Chart1.Series(1).Points.RemoveAt(i)
                            Dim GroupBoxDonnee = Me.Controls("GroupBoxDonnee")
                            ' On the last pass, i = 2 names pair 3's own boxes, which are already
                            ' empty; they are disabled here and enabled again below.
                            With CType(GroupBoxDonnee.Controls("TextBoxX" & CStr(i + 1)), TextBox)
                                .Text = ""
                                .Enabled = False
                            End With
                            With CType(GroupBoxDonnee.Controls("TextBoxY" & CStr(i + 1)), TextBox)
                                .Text = ""
                                .Enabled = False
                                ' InterpolationLineaire runs again after a removal, so the line and
                                ' the coefficients are fitted over the points that remain. This
                                ' repeats on each pass of the loop.
                                InterpolationLineaire()

                                ' Re-enables pair 3 after the loop's last pass disabled it, so a
                                ' new point 3 can be typed.
                                TextBoxX3.Enabled = True
                                TextBoxY3.Enabled = True

                            End With
                        Next
                    Else
                        ' Point 3 was never plotted: only pair 4 is emptied and locked. Where pair
                        ' 4 held text, its handlers then run and do the same for pair 5, and so on
                        ' up the pairs.
                        TextBoxX4.Text = ""
                        TextBoxY4.Text = ""
                        TextBoxX4.Enabled = False
                        TextBoxY4.Enabled = False
                    End If
                End If

            Else
                ' Pair 4 is locked but keeps its text, and the points already plotted stay.
                LabelAlerte.Text = "Entrer une valeur numérique pour la coordonnée X du point N°3"
                LabelAlerte.Visible = True
                TextBoxX4.Enabled = False
                TextBoxY4.Enabled = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Pair 3's Y box, handled like the X box with the roles swapped.
    ''' </summary>
    Private Sub TextBoxY3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxY3.TextChanged
        With TextBoxY3
            If IsNumeric(.Text) Then
                LabelAlerte.Visible = False
                If IsNumeric(TextBoxX3.Text) And TextBoxX3.Text <> "" Then
                    AjouterPoint(2, TextBoxX3.Text, TextBoxY3.Text)
                    TextBoxX4.Enabled = True
                    TextBoxY4.Enabled = True
                End If
            ElseIf .Text = "" Then
                If TextBoxX3.Text = "" Then
                    If Chart1.Series(1).Points.Count > 2 Then
                        Dim nombrePoint As Integer = Chart1.Series(1).Points.Count
                        For i = nombrePoint - 1 To 2 Step -1
                            Chart1.Series(1).Points.RemoveAt(i)
                            Dim GroupBoxDonnee = Me.Controls("GroupBoxDonnee")
                            With CType(GroupBoxDonnee.Controls("TextBoxX" & CStr(i + 1)), TextBox)
                                .Text = ""
                                .Enabled = False
                            End With
                            With CType(GroupBoxDonnee.Controls("TextBoxY" & CStr(i + 1)), TextBox)
                                .Text = ""
                                .Enabled = False
                                ' As in TextBoxX3_TextChanged, the fit is redone after each
                                ' removal, so after the last pass it covers only the points below
                                ' index 2.
                                InterpolationLineaire()

                                TextBoxX3.Enabled = True
                                TextBoxY3.Enabled = True
                            End With
                        Next
                    Else
                        TextBoxX4.Text = ""
                        TextBoxY4.Text = ""
                        TextBoxX4.Enabled = False
                        TextBoxY4.Enabled = False
                    End If
                End If
            Else
                LabelAlerte.Text = "Entrer une valeur numérique pour la coordonnée Y du point N°3"
                LabelAlerte.Visible = True
                TextBoxX4.Enabled = False
                TextBoxY4.Enabled = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Pair 4 feeds index 3 and, once complete, unlocks pair 5.
    ''' </summary>
    Private Sub TextBoxX4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxX4.TextChanged
        With TextBoxX4
            If IsNumeric(.Text) Then
                LabelAlerte.Visible = False
                If IsNumeric(TextBoxY4.Text) And TextBoxY4.Text <> "" Then
                    AjouterPoint(3, TextBoxX4.Text, TextBoxY4.Text)
                    TextBoxX5.Enabled = True
                    TextBoxY5.Enabled = True
                End If
            ElseIf .Text = "" Then
                If TextBoxY4.Text = "" Then
                    ' More than three points means point 4 is plotted; the loop down to index 3
                    ' removes it and every later point, emptying and disabling boxes 4 up to the
                    ' last plotted pair.
                    If Chart1.Series(1).Points.Count > 3 Then
                        Dim nombrePoint As Integer = Chart1.Series(1).Points.Count
                        For i = nombrePoint - 1 To 3 Step -1
                            Chart1.Series(1).Points.RemoveAt(i)
                            Dim GroupBoxDonnee = Me.Controls("GroupBoxDonnee")
                            With CType(GroupBoxDonnee.Controls("TextBoxX" & CStr(i + 1)), TextBox)
                                .Text = ""
                                .Enabled = False
                            End With
                            With CType(GroupBoxDonnee.Controls("TextBoxY" & CStr(i + 1)), TextBox)
                                .Text = ""
                                .Enabled = False
                                InterpolationLineaire()

                                ' Pair 4's boxes were disabled on the loop's final pass, when i +
                                ' 1 = 4, and are enabled again here.
                                TextBoxX4.Enabled = True
                                TextBoxY4.Enabled = True
                            End With
                        Next
                    Else
                        ' Point 4 absent: pair 5 is emptied and locked, and any text there sets
                        ' off the same step in pair 5's handlers.
                        TextBoxX5.Text = ""
                        TextBoxY5.Text = ""
                        TextBoxX5.Enabled = False
                        TextBoxY5.Enabled = False
                    End If
                End If
            Else
                LabelAlerte.Text = "Entrer une valeur numérique pour la coordonnée X du point N°4"
                LabelAlerte.Visible = True
                TextBoxX5.Enabled = False
                TextBoxY5.Enabled = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Pair 4's Y box, handled like the X box with the roles swapped.
    ''' </summary>
    Private Sub TextBoxY4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxY4.TextChanged
        With TextBoxY4
            If IsNumeric(.Text) Then
                LabelAlerte.Visible = False
                If IsNumeric(TextBoxX4.Text) And TextBoxX4.Text <> "" Then
                    AjouterPoint(3, TextBoxX4.Text, TextBoxY4.Text)
                    TextBoxX5.Enabled = True
                    TextBoxY5.Enabled = True
                End If
            ElseIf .Text = "" Then
                If TextBoxX4.Text = "" Then
                    If Chart1.Series(1).Points.Count > 3 Then
                        Dim nombrePoint As Integer = Chart1.Series(1).Points.Count
                        For i = nombrePoint - 1 To 3 Step -1
                            Chart1.Series(1).Points.RemoveAt(i)
                            Dim GroupBoxDonnee = Me.Controls("GroupBoxDonnee")
                            With CType(GroupBoxDonnee.Controls("TextBoxX" & CStr(i + 1)), TextBox)
                                .Text = ""
                                .Enabled = False
                            End With
                            With CType(GroupBoxDonnee.Controls("TextBoxY" & CStr(i + 1)), TextBox)
                                .Text = ""
                                .Enabled = False
                                ' Each pass refits over the points still in the series.
                                InterpolationLineaire()

                                TextBoxX4.Enabled = True
                                TextBoxY4.Enabled = True
                            End With
                        Next
                    Else
                        TextBoxX5.Text = ""
                        TextBoxY5.Text = ""
                        TextBoxX5.Enabled = False
                        TextBoxY5.Enabled = False
                    End If
                End If
            Else
                LabelAlerte.Text = "Entrer une valeur numérique pour la coordonnée Y du point N°4"
                LabelAlerte.Visible = True
                TextBoxX5.Enabled = False
                TextBoxY5.Enabled = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Pair 5 feeds index 4 and, once complete, unlocks pair 6.
    ''' </summary>
    Private Sub TextBoxX5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxX5.TextChanged
        With TextBoxX5
            If IsNumeric(.Text) Then
                LabelAlerte.Visible = False
                If IsNumeric(TextBoxY5.Text) And TextBoxY5.Text <> "" Then
                    AjouterPoint(4, TextBoxX5.Text, TextBoxY5.Text)
                    TextBoxX6.Enabled = True
                    TextBoxY6.Enabled = True
                End If
            ElseIf .Text = "" Then
                If TextBoxY5.Text = "" Then
                    ' More than four points means point 5 is plotted; the loop down to index 4
                    ' removes it and all later points.
                    If Chart1.Series(1).Points.Count > 4 Then
                        Dim nombrePoint As Integer = Chart1.Series(1).Points.Count
                        For i = nombrePoint - 1 To 4 Step -1
                            Chart1.Series(1).Points.RemoveAt(i)
                            Dim GroupBoxDonnee = Me.Controls("GroupBoxDonnee")
                            With CType(GroupBoxDonnee.Controls("TextBoxX" & CStr(i + 1)), TextBox)
                                .Text = ""
                                .Enabled = False
                            End With
                            With CType(GroupBoxDonnee.Controls("TextBoxY" & CStr(i + 1)), TextBox)
                                .Text = ""
                                .Enabled = False
                                InterpolationLineaire()

                                ' The loop's final pass, i = 4, disabled pair 5's own boxes; they
                                ' are enabled again.
                                TextBoxX5.Enabled = True
                                TextBoxY5.Enabled = True
                            End With
                        Next
                    Else
                        ' Point 5 absent: pair 6 is emptied and locked, cascading upward where
                        ' later boxes held text.
                        TextBoxX6.Text = ""
                        TextBoxY6.Text = ""
                        TextBoxX6.Enabled = False
                        TextBoxY6.Enabled = False
                    End If
                End If
            Else
                LabelAlerte.Text = "Entrer une valeur numérique pour la coordonnée X du point N°5"
                LabelAlerte.Visible = True
                TextBoxX6.Enabled = False
                TextBoxY6.Enabled = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Pair 5's Y box, handled like the X box with the roles swapped.
    ''' </summary>
    Private Sub TextBoxY5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxY5.TextChanged
        With TextBoxY5
            If IsNumeric(.Text) Then
                LabelAlerte.Visible = False
                If IsNumeric(TextBoxX5.Text) And TextBoxX5.Text <> "" Then
                    AjouterPoint(4, TextBoxX5.Text, TextBoxY5.Text)
                    TextBoxX6.Enabled = True
                    TextBoxY6.Enabled = True
                End If
            ElseIf .Text = "" Then
                If TextBoxX5.Text = "" Then
                    If Chart1.Series(1).Points.Count > 4 Then
                        Dim nombrePoint As Integer = Chart1.Series(1).Points.Count
                        For i = nombrePoint - 1 To 4 Step -1
                            Chart1.Series(1).Points.RemoveAt(i)
                            Dim GroupBoxDonnee = Me.Controls("GroupBoxDonnee")
                            With CType(GroupBoxDonnee.Controls("TextBoxX" & CStr(i + 1)), TextBox)
                                .Text = ""
                                .Enabled = False
                            End With
                            With CType(GroupBoxDonnee.Controls("TextBoxY" & CStr(i + 1)), TextBox)
                                .Text = ""
                                .Enabled = False
                                InterpolationLineaire()

                                TextBoxX5.Enabled = True
                                TextBoxY5.Enabled = True
                            End With
                        Next
                    Else
                        TextBoxX6.Text = ""
                        TextBoxY6.Text = ""
                        TextBoxX6.Enabled = False
                        TextBoxY6.Enabled = False
                    End If
                End If
            Else
                LabelAlerte.Text = "Entrer une valeur numérique pour la coordonnée Y du point N°5"
                LabelAlerte.Visible = True
                TextBoxX6.Enabled = False
                TextBoxY6.Enabled = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Pair 6 feeds index 5 and, once complete, unlocks pair 7.
    ''' </summary>
    Private Sub TextBoxX6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxX6.TextChanged
        With TextBoxX6
            If IsNumeric(.Text) Then
                LabelAlerte.Visible = False
                If IsNumeric(TextBoxY6.Text) And TextBoxY6.Text <> "" Then
                    AjouterPoint(5, TextBoxX6.Text, TextBoxY6.Text)
                    TextBoxX7.Enabled = True
                    TextBoxY7.Enabled = True
                End If
            ElseIf .Text = "" Then
                If TextBoxY6.Text = "" Then
                    ' More than five points means point 6 is plotted; the loop down to index 5
                    ' removes it and all later points.
                    If Chart1.Series(1).Points.Count > 5 Then
                        Dim nombrePoint As Integer = Chart1.Series(1).Points.Count
                        For i = nombrePoint - 1 To 5 Step -1
                            Chart1.Series(1).Points.RemoveAt(i)
                            Dim GroupBoxDonnee = Me.Controls("GroupBoxDonnee")
                            With CType(GroupBoxDonnee.Controls("TextBoxX" & CStr(i + 1)), TextBox)
                                .Text = ""
                                .Enabled = False
                            End With
                            With CType(GroupBoxDonnee.Controls("TextBoxY" & CStr(i + 1)), TextBox)
                                .Text = ""
                                .Enabled = False
                                InterpolationLineaire()

                                ' Re-enables pair 6, disabled when the loop reached i = 5.
                                TextBoxX6.Enabled = True
                                TextBoxY6.Enabled = True
                            End With
                        Next
                    Else
                        ' Point 6 absent: pair 7 is emptied and locked.
                        TextBoxX7.Text = ""
                        TextBoxY7.Text = ""
                        TextBoxX7.Enabled = False
                        TextBoxY7.Enabled = False
                    End If
                End If
            Else
                LabelAlerte.Text = "Entrer une valeur numérique pour la coordonnée X du point N°6"
                LabelAlerte.Visible = True
                TextBoxX7.Enabled = False
                TextBoxY7.Enabled = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' The lowercase y in the method name has no effect; the Handles clause binds it to TextBoxY6,
    ''' and it mirrors the pair-6 X handler.
    ''' </summary>
    Private Sub TextBoxy6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxY6.TextChanged
        With TextBoxY6
            If IsNumeric(.Text) Then
                LabelAlerte.Visible = False
                If IsNumeric(TextBoxX6.Text) And TextBoxX6.Text <> "" Then
                    AjouterPoint(5, TextBoxX6.Text, TextBoxY6.Text)
                    TextBoxX7.Enabled = True
                    TextBoxY7.Enabled = True
                End If
            ElseIf .Text = "" Then
                If TextBoxX6.Text = "" Then
                    If Chart1.Series(1).Points.Count > 5 Then
                        Dim nombrePoint As Integer = Chart1.Series(1).Points.Count
                        For i = nombrePoint - 1 To 5 Step -1
                            Chart1.Series(1).Points.RemoveAt(i)
                            Dim GroupBoxDonnee = Me.Controls("GroupBoxDonnee")
                            With CType(GroupBoxDonnee.Controls("TextBoxX" & CStr(i + 1)), TextBox)
                                .Text = ""
                                .Enabled = False
                            End With
                            With CType(GroupBoxDonnee.Controls("TextBoxY" & CStr(i + 1)), TextBox)
                                .Text = ""
                                .Enabled = False
                                InterpolationLineaire()

                                TextBoxX6.Enabled = True
                                TextBoxY6.Enabled = True
                            End With
                        Next
                    Else
                        TextBoxX7.Text = ""
                        TextBoxY7.Text = ""
                        TextBoxX7.Enabled = False
                        TextBoxY7.Enabled = False
                    End If
                End If
            Else
                LabelAlerte.Text = "Entrer une valeur numérique pour la coordonnée Y du point N°6"
                LabelAlerte.Visible = True
                TextBoxX7.Enabled = False
                TextBoxY7.Enabled = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Pair 7 feeds index 6 and, once complete, unlocks pair 8.
    ''' </summary>
    Private Sub TextBoxX7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxX7.TextChanged
        With TextBoxX7
            If IsNumeric(.Text) Then
                LabelAlerte.Visible = False
                If IsNumeric(TextBoxY7.Text) And TextBoxY7.Text <> "" Then
                    AjouterPoint(6, TextBoxX7.Text, TextBoxY7.Text)
                    TextBoxX8.Enabled = True
                    TextBoxY8.Enabled = True
                End If
            ElseIf .Text = "" Then
                If TextBoxY7.Text = "" Then
                    ' More than six points means point 7 is plotted; the loop down to index 6
                    ' removes it and all later points.
                    If Chart1.Series(1).Points.Count > 6 Then
                        Dim nombrePoint As Integer = Chart1.Series(1).Points.Count
                        For i = nombrePoint - 1 To 6 Step -1
                            Chart1.Series(1).Points.RemoveAt(i)
                            Dim GroupBoxDonnee = Me.Controls("GroupBoxDonnee")
                            With CType(GroupBoxDonnee.Controls("TextBoxX" & CStr(i + 1)), TextBox)
                                .Text = ""
                                .Enabled = False
                            End With
                            With CType(GroupBoxDonnee.Controls("TextBoxY" & CStr(i + 1)), TextBox)
                                .Text = ""
                                .Enabled = False
                                InterpolationLineaire()

                                ' Re-enables pair 7, disabled when the loop reached i = 6.
                                TextBoxX7.Enabled = True
                                TextBoxY7.Enabled = True
                            End With
                        Next
                    Else
                        TextBoxX8.Text = ""
                        TextBoxY8.Text = ""
                        TextBoxX8.Enabled = False
                        TextBoxY8.Enabled = False
                    End If
                End If
            Else
                LabelAlerte.Text = "Entrer une valeur numérique pour la coordonnée X du point N°7"
                LabelAlerte.Visible = True
                TextBoxX8.Enabled = False
                TextBoxY8.Enabled = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Bound to TextBoxY7 by its Handles clause despite the lowercase y; it mirrors the pair-7 X
    ''' handler.
    ''' </summary>
    Private Sub TextBoxy7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxY7.TextChanged
        With TextBoxY7
            If IsNumeric(.Text) Then
                LabelAlerte.Visible = False
                If IsNumeric(TextBoxX7.Text) And TextBoxX7.Text <> "" Then
                    AjouterPoint(6, TextBoxX7.Text, TextBoxY7.Text)
                    TextBoxX8.Enabled = True
                    TextBoxY8.Enabled = True
                End If
            ElseIf .Text = "" Then
                If TextBoxX7.Text = "" Then
                    If Chart1.Series(1).Points.Count > 6 Then
                        Dim nombrePoint As Integer = Chart1.Series(1).Points.Count
                        For i = nombrePoint - 1 To 6 Step -1
                            Chart1.Series(1).Points.RemoveAt(i)
                            Dim GroupBoxDonnee = Me.Controls("GroupBoxDonnee")
                            With CType(GroupBoxDonnee.Controls("TextBoxX" & CStr(i + 1)), TextBox)
                                .Text = ""
                                .Enabled = False
                            End With
                            With CType(GroupBoxDonnee.Controls("TextBoxY" & CStr(i + 1)), TextBox)
                                .Text = ""
                                .Enabled = False
                                InterpolationLineaire()

                                TextBoxX7.Enabled = True
                                TextBoxY7.Enabled = True
                            End With
                        Next
                    Else
                        TextBoxX8.Text = ""
                        TextBoxY8.Text = ""
                        TextBoxX8.Enabled = False
                        TextBoxY8.Enabled = False
                    End If
                End If
            Else
                LabelAlerte.Text = "Entrer une valeur numérique pour la coordonnée Y du point N°7"
                LabelAlerte.Visible = True
                TextBoxX8.Enabled = False
                TextBoxY8.Enabled = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Pair 8 feeds index 7 and, once complete, unlocks pair 9.
    ''' </summary>
    Private Sub TextBoxX8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxX8.TextChanged
        With TextBoxX8
            If IsNumeric(.Text) Then
                LabelAlerte.Visible = False
                If IsNumeric(TextBoxY8.Text) And TextBoxY8.Text <> "" Then
                    AjouterPoint(7, TextBoxX8.Text, TextBoxY8.Text)
                    TextBoxX9.Enabled = True
                    TextBoxY9.Enabled = True
                End If
            ElseIf .Text = "" Then
                If TextBoxY8.Text = "" Then
                    ' More than seven points means point 8 is plotted; the loop down to index 7
                    ' removes it and all later points.
                    If Chart1.Series(1).Points.Count > 7 Then
                        Dim nombrePoint As Integer = Chart1.Series(1).Points.Count
                        For i = nombrePoint - 1 To 7 Step -1
                            Chart1.Series(1).Points.RemoveAt(i)
                            Dim GroupBoxDonnee = Me.Controls("GroupBoxDonnee")
                            With CType(GroupBoxDonnee.Controls("TextBoxX" & CStr(i + 1)), TextBox)
                                .Text = ""
                                .Enabled = False
                            End With
                            With CType(GroupBoxDonnee.Controls("TextBoxY" & CStr(i + 1)), TextBox)
                                .Text = ""
                                .Enabled = False
                                InterpolationLineaire()

                                ' Re-enables pair 8, disabled when the loop reached i = 7.
                                TextBoxX8.Enabled = True
                                TextBoxY8.Enabled = True
                            End With
                        Next
                    Else
                        TextBoxX9.Text = ""
                        TextBoxY9.Text = ""
                        TextBoxX9.Enabled = False
                        TextBoxY9.Enabled = False
                    End If
                End If
            Else
                LabelAlerte.Text = "Entrer une valeur numérique pour la coordonnée X du point N°8"
                LabelAlerte.Visible = True
                TextBoxX9.Enabled = False
                TextBoxY9.Enabled = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Bound to TextBoxY8 by its Handles clause; it mirrors the pair-8 X handler.
    ''' </summary>
    Private Sub TextBoxy8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxY8.TextChanged
        With TextBoxY8
            If IsNumeric(.Text) Then
                LabelAlerte.Visible = False
                If IsNumeric(TextBoxX8.Text) And TextBoxX8.Text <> "" Then
                    AjouterPoint(7, TextBoxX8.Text, TextBoxY8.Text)
                    TextBoxX9.Enabled = True
                    TextBoxY9.Enabled = True
                End If
            ElseIf .Text = "" Then
                If TextBoxX8.Text = "" Then
                    If Chart1.Series(1).Points.Count > 7 Then
                        Dim nombrePoint As Integer = Chart1.Series(1).Points.Count
                        For i = nombrePoint - 1 To 7 Step -1
                            Chart1.Series(1).Points.RemoveAt(i)
                            Dim GroupBoxDonnee = Me.Controls("GroupBoxDonnee")
                            With CType(GroupBoxDonnee.Controls("TextBoxX" & CStr(i + 1)), TextBox)
                                .Text = ""
                                .Enabled = False
                            End With
                            With CType(GroupBoxDonnee.Controls("TextBoxY" & CStr(i + 1)), TextBox)
                                .Text = ""
                                .Enabled = False
                                InterpolationLineaire()

                                TextBoxX8.Enabled = True
                                TextBoxY8.Enabled = True
                            End With
                        Next
                    Else
                        TextBoxX9.Text = ""
                        TextBoxY9.Text = ""
                        TextBoxX9.Enabled = False
                        TextBoxY9.Enabled = False
                    End If
                End If
            Else
                LabelAlerte.Text = "Entrer une valeur numérique pour la coordonnée Y du point N°8"
                LabelAlerte.Visible = True
                TextBoxX9.Enabled = False
                TextBoxY9.Enabled = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Pair 9 feeds index 8 and, once complete, unlocks pair 10, the last one.
    ''' </summary>
    Private Sub TextBoxX9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxX9.TextChanged
        With TextBoxX9
            If IsNumeric(.Text) Then
                LabelAlerte.Visible = False
                If IsNumeric(TextBoxY9.Text) And TextBoxY9.Text <> "" Then
                    AjouterPoint(8, TextBoxX9.Text, TextBoxY9.Text)
                    TextBoxX10.Enabled = True
                    TextBoxY10.Enabled = True
                End If
            ElseIf .Text = "" Then
                If TextBoxY9.Text = "" Then
                    ' More than eight points means point 9 is plotted; the loop down to index 8
                    ' removes it and point 10 when present.
                    If Chart1.Series(1).Points.Count > 8 Then
                        Dim nombrePoint As Integer = Chart1.Series(1).Points.Count
                        For i = nombrePoint - 1 To 8 Step -1
                            Chart1.Series(1).Points.RemoveAt(i)
                            Dim GroupBoxDonnee = Me.Controls("GroupBoxDonnee")
                            With CType(GroupBoxDonnee.Controls("TextBoxX" & CStr(i + 1)), TextBox)
                                .Text = ""
                                .Enabled = False
                            End With
                            With CType(GroupBoxDonnee.Controls("TextBoxY" & CStr(i + 1)), TextBox)
                                .Text = ""
                                .Enabled = False
                                InterpolationLineaire()

                                ' Re-enables pair 9, disabled when the loop reached i = 8.
                                TextBoxX9.Enabled = True
                                TextBoxY9.Enabled = True
                            End With
                        Next
                    Else
                        TextBoxX10.Text = ""
                        TextBoxY10.Text = ""
                        TextBoxX10.Enabled = False
                        TextBoxY10.Enabled = False
                    End If
                End If
            Else
                LabelAlerte.Text = "Entrer une valeur numérique pour la coordonnée X du point N°9"
                LabelAlerte.Visible = True
                TextBoxX10.Enabled = False
                TextBoxY10.Enabled = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Bound to TextBoxY9 by its Handles clause; it mirrors the pair-9 X handler.
    ''' </summary>
    Private Sub TextBoxy9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxY9.TextChanged
        With TextBoxY9
            If IsNumeric(.Text) Then
                LabelAlerte.Visible = False
                If IsNumeric(TextBoxX9.Text) And TextBoxX9.Text <> "" Then
                    AjouterPoint(8, TextBoxX9.Text, TextBoxY9.Text)
                    TextBoxX10.Enabled = True
                    TextBoxY10.Enabled = True
                End If
            ElseIf .Text = "" Then
                If TextBoxX9.Text = "" Then
                    If Chart1.Series(1).Points.Count > 8 Then
                        Dim nombrePoint As Integer = Chart1.Series(1).Points.Count
                        For i = nombrePoint - 1 To 8 Step -1
                            Chart1.Series(1).Points.RemoveAt(i)
                            Dim GroupBoxDonnee = Me.Controls("GroupBoxDonnee")
                            With CType(GroupBoxDonnee.Controls("TextBoxX" & CStr(i + 1)), TextBox)
                                .Text = ""
                                .Enabled = False
                            End With
                            With CType(GroupBoxDonnee.Controls("TextBoxY" & CStr(i + 1)), TextBox)
                                .Text = ""
                                .Enabled = False
                                InterpolationLineaire()

                                TextBoxX9.Enabled = True
                                TextBoxY9.Enabled = True
                            End With
                        Next
                    Else
                        TextBoxX10.Text = ""
                        TextBoxY10.Text = ""
                        TextBoxX10.Enabled = False
                        TextBoxY10.Enabled = False
                    End If
                End If
            Else
                LabelAlerte.Text = "Entrer une valeur numérique pour la coordonnée Y du point N°9"
                LabelAlerte.Visible = True
                TextBoxX10.Enabled = False
                TextBoxY10.Enabled = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Last pair: there is no following pair to open or lock. Emptying both boxes removes point 10
    ''' and refits the line.
    ''' </summary>
    Private Sub TextBoxX10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxX10.TextChanged

        With TextBoxX10
            If IsNumeric(.Text) Then
                LabelAlerte.Visible = False
                If IsNumeric(TextBoxY10.Text) And TextBoxY10.Text <> "" Then
                    ' AjouterPoint appends when only nine points exist and overwrites index 9
                    ' afterwards, so retyping point 10 moves it rather than adding an eleventh
                    ' point.
                    AjouterPoint(9, TextBoxX10.Text, TextBoxY10.Text)
                End If
            ElseIf .Text = "" Then
                ' Both boxes must be empty and a tenth point present; with fewer points, emptying
                ' the pair does nothing.
                If TextBoxY10.Text = "" And Chart1.Series(1).Points.Count > 9 Then
                    Chart1.Series(1).Points.RemoveAt(9)
                    InterpolationLineaire()
                End If
            ' Reached only for non-empty text that is not numeric, the case the Else branches of
            ' the other handlers cover.
            ElseIf .Text <> "" Then
                LabelAlerte.Text = "Entrer une valeur numérique pour la coordonnée X du point N°10"
                LabelAlerte.Visible = True
            End If
        End With
    End Sub

    ''' <summary>
    ''' Bound to TextBoxY10 by its Handles clause; it mirrors TextBoxX10_TextChanged with the roles
    ''' swapped.
    ''' </summary>
    Private Sub TextBoxy10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxY10.TextChanged

        With TextBoxY10
            If IsNumeric(.Text) Then
                LabelAlerte.Visible = False
                If IsNumeric(TextBoxX10.Text) And TextBoxX10.Text <> "" Then
                    AjouterPoint(9, TextBoxX10.Text, TextBoxY10.Text)
                End If
            ElseIf .Text = "" Then
                If TextBoxX10.Text = "" And Chart1.Series(1).Points.Count > 9 Then
                    Chart1.Series(1).Points.RemoveAt(9)
                    InterpolationLineaire()
                End If
            ElseIf .Text <> "" Then
                LabelAlerte.Text = "Entrer une valeur numérique pour la coordonnée Y du point N°10"
                LabelAlerte.Visible = True
            End If
        End With
    End Sub

    ''' <summary>
    ''' Fits the window to the screen's working area, the desktop minus taskbars, with a floor of
    ''' 800 by 600, then sets the captions.
    ''' </summary>
    Private Sub FParametreb_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            'recupere la resolution de l'ecran en pixel
            Dim resolution As Size = SystemInformation.PrimaryMonitorSize
            ' recupere les dimension de l'ecran sans le menu des applications
            Dim workArea As Rectangle = SystemInformation.WorkingArea
            'recupere les dimension defini au conception de la fenetre l'orsqu'elle est ouverte
            Dim FormSize As Size = Me.Size

            ' Only shrinks when the designed height exceeds the working area: a 900 by 800 form on
            ' a 1366 by 728 working area becomes 900 by 728.
            If workArea.Height < FormSize.Height Then

                ' A working area under 600 high still gets a 600-pixel window, taller than the
                ' space available.
                If workArea.Height < 600 Then
                    ' definie une nouvelle taille si l'ecran est inferieur à 600 pixel
                    Me.Size = New Size(FormSize.Width, 600)
                Else
                    Me.Size = New Size(FormSize.Width, workArea.Height)
                End If

            End If

            ' Uses Me.Size.Height so the height chosen above is kept; a form wider than a
            ' 700-pixel working area becomes 800 wide.
            If workArea.Width < FormSize.Width Then
                'definie une nouvelle taille pour les ecrans inferieur à 800 pixel
                If workArea.Width < 800 Then
                    Me.Size = New Size(800, Me.Size.Height)
                Else
                    Me.Size = New Size(workArea.Width, Me.Size.Height)
                End If
            End If
        Catch ex As Exception

        End Try
        ' Called outside the Try, so the captions are set even when the sizing throws; such an
        ' exception is caught and dropped.
        language()
    End Sub

    ''' <summary>
    ''' Sets the translated captions from the check state of ChangeToFrancais on FHome (in
    ''' renriLio, which also compiles this file, from General.French, as frmStructure does). Labela,
    ''' Labelb and LabelEquation keep their designer text in both languages. Within this class it
    ''' runs only from Load, which fires once per instance, so a window that is hidden and shown
    ''' again keeps its first language.
    ''' </summary>
    Public Function language()
#If RENRILIO Then
        ' RENRILIO is a compile-time constant: only one of the two If lines is compiled, and both
        ' share the branches below.
        If General.French = True Then
#Else
        If FHome.ChangeToFrancais.Checked = True Then
#End If
            ' Both branches set the same eight captions, so a caption added to one language must
            ' be added to the other.
            Me.Text = "Détermination du paramètre b"
            Label1.Text = "Entrez au minimum 3 points obtenus par l'essai Contrainte-Déflexion"
            GroupBoxDonnee.Text = "Données expérimentales"
            ' vbCrLf breaks the label over two lines, with each language's own word order.
            Label2.Text = "Contrainte " & vbCrLf & "Verticale"
            Label3.Text = "Déflexion"
            GroupBox1.Text = "Courbe d'interpolation linéaire"
            LabelequationDroite.Text = "Équation de la droite:"
            BoutonValider.Text = "VALIDER"
        Else
            Me.Text = "Determination of parameter b"
            Label1.Text = "Enter at least 3 points obtained by the Stress Deflection Test"
            GroupBoxDonnee.Text = "Experimental data"
            Label2.Text = "Vertical" & vbCrLf & "Stress"
            Label3.Text = "Deflection"
            GroupBox1.Text = "Linear interpolation curve"
            LabelequationDroite.Text = "Equation of the line:"
            BoutonValider.Text = "VALIDATE"
        End If

    End Function


    ''' <summary>
    ''' Copies the fitted intercept into the selected layer on FStructure (frmStructure in renriLio,
    ''' joined by an Import alias). Controls there are found
    ''' by name: the selected tab's Name is the suffix, the group box must be a direct child of the
    ''' tab page, and the text box and label must be direct children of the group box. A name that
    ''' does not match gives Nothing, and the next member access throws NullReferenceException.
    ''' </summary>
    Private Sub BoutonValider_Click_1(sender As Object, e As EventArgs) Handles BoutonValider.Click

        ' SelectedTab is read at click time, so the value goes to whichever tab is selected on
        ' FStructure at that moment.
        Dim tabcouche = FStructure.TabCouche.SelectedTab
        ' The tab's Name is the suffix for every control looked up below: a tab named "3" leads to
        ' GroupBoxProprieteMecaniqueSol3, TextBoNiveau2SolParametreBSoto3 and
        ' LabelNiveau2SolParametreBSoto3.
        Dim numeroTabCouche = tabcouche.Name
        Dim groupBoxProprieteMecaniqueSol As GroupBox = tabcouche.Controls("GroupBoxProprieteMecaniqueSol" & numeroTabCouche)
        Dim TextBoNiveau2SolParametreBTemp As TextBox = groupBoxProprieteMecaniqueSol.Controls("TextBoNiveau2SolParametreBSoto" & numeroTabCouche)
        ' The copied text is the label's rounded two-decimal text, not the unrounded intercept,
        ' and it is empty when no fit has run since the last activation.
        TextBoNiveau2SolParametreBTemp.Text = LabelCoefficientb.Text
        TextBoNiveau2SolParametreBTemp.Visible = True
        ' Shown but disabled, so the copied value cannot be edited in that box.
        TextBoNiveau2SolParametreBTemp.Enabled = False
        Dim LabelNiveau2SolParametreBTemp As Label = groupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolParametreBSoto" & numeroTabCouche)
        LabelNiveau2SolParametreBTemp.Visible = True

        ' Hide keeps this instance; showing it again raises Activated, which clears all entered
        ' data, but not Load.
        Me.Hide()
    End Sub
End Class
