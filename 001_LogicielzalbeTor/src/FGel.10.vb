' Checks the rows of the method-3 grid, rebuilds the chart and runs the calculations; switches the
' cursor over the two charts; and on close or validation updates the home form's frost light and
' calculoGel. Actualisergraphique recomputes column 3 as column 2 times the coefficient N and
' plots one point per valid row. It sets the Y axis from the plotted values and then calls
' ActualiserlesCalculs. BoutonValider first runs BoutonEffectuerCalcul_Click and reads
' CalculSetup.StructureGel.Valide, then copies the layer thicknesses back and hides the form.
' Option Compare Text makes string comparisons in this file, such as those against "",
' case-insensitive.
Option Compare Text

Partial Public Class FGel
    Inherits Form

    Private Sub Actualisergraphique()
        Dim minValeurdeformationverticale As Double = 0
        Dim maxValeurdeformationverticale As Double = 0
        Dim NbreligneDatagrid As Integer
        Dim CoefNarrow As Double
        ' gel is reset for each row and set to 1 when column 1 or column 2 is not numeric; only
        ' rows still at 0 get a computed column 3 and a chart point.
        Dim gel As Integer = 0
        NbreligneDatagrid = DataGridViewMethode3.Rows.Count
        CoefNarrow = CDbl(NumericUpDownCoefficientN.Value)
        ChartGraphique.Series(0).Points.Clear()
        For ligne = 0 To NbreligneDatagrid - 1
            gel = 0
            ' VerificateurChangementCase is set to 1 around each write this method makes into the
            ' grid and set back to 0 right after.
            VerificateurChangementCase = 1
            ' Column 0 is renumbered from 1 on every refresh, so the numbers stay in order after
            ' rows are added or removed.
            DataGridViewMethode3.Rows(ligne).Cells(0).Value = FormatNumber(ligne + 1, 0, TriState.False)
            VerificateurChangementCase = 0
            'partie formatage datagrid
            If IsNumeric(DataGridViewMethode3.Rows(ligne).Cells(1).Value) Then
                DataGridViewMethode3.Rows(ligne).Cells(1).Style.ForeColor = Color.Black

                If DataGridViewMethode3.Rows(ligne).Cells(1).Value = "" Then
                    gel = 1
                End If
            Else
                gel = 1
                DataGridViewMethode3.Rows(ligne).Cells(1).Style.ForeColor = Color.Red
            End If

            If IsNumeric(DataGridViewMethode3.Rows(ligne).Cells(2).Value) Then
                DataGridViewMethode3.Rows(ligne).Cells(2).Style.ForeColor = Color.Black
                If DataGridViewMethode3.Rows(ligne).Cells(2).Value = "" Then
                    gel = 1
                End If
            Else
                gel = 1

                VerificateurChangementCase = 1
                DataGridViewMethode3.Rows(ligne).Cells(2).Style.ForeColor = Color.Red
                ' Column 3 is cleared when column 2 is not numeric, so the min/max pass below
                ' skips that row.
                DataGridViewMethode3.Rows(ligne).Cells(3).Value = ""
                VerificateurChangementCase = 0
            End If

            If (gel = 0) Then
                VerificateurChangementCase = 1
                ' Example: column 2 = 14.2 with coefficient 1.5 gives "21.3", rounded to one
                ' decimal.
                DataGridViewMethode3.Rows(ligne).Cells(3).Value =
                    FormatNumber(DataGridViewMethode3.Rows(ligne).Cells(2).Value * CoefNarrow, 1, TriState.False)

                Dim valeurdeformation = CDbl(DataGridViewMethode3.Rows(ligne).Cells(3).Value)

                ' X is the 1-based row number, so points line up with the numbers in column 0.
                ChartGraphique.Series(0).Points.AddXY(CDbl(ligne + 1), valeurdeformation)
                ChartGraphique.ChartAreas(0).AxisX.Minimum = FormatNumber(0, 0)

                VerificateurChangementCase = 0
            End If

        Next

        'on determine ici le min et max de l'ensemble du datagridviewMethode3 pour l'affichage adequat de l'axe y du graphe
        For ligne = 0 To NbreligneDatagrid - 1
            ' Both bounds start at 0, so the Y range always includes 0. After this loop,
            ' minValeurdeformationverticale holds the largest value in column 3 and
            ' maxValeurdeformationverticale holds the smallest.
            If Not (DataGridViewMethode3.Rows(ligne).Cells(3).Value = "") Then

                If (minValeurdeformationverticale < DataGridViewMethode3.Rows(ligne).Cells(3).Value) Then
                    minValeurdeformationverticale = DataGridViewMethode3.Rows(ligne).Cells(3).Value
                End If
                If (maxValeurdeformationverticale > DataGridViewMethode3.Rows(ligne).Cells(3).Value) Then
                    maxValeurdeformationverticale = DataGridViewMethode3.Rows(ligne).Cells(3).Value
                End If
            End If
        Next

        ' Rounds the largest value up to the next multiple of 5, and always up by at least one
        ' step: 12.3 gives 15, and 10 also gives 15.
        minValeurdeformationverticale = minValeurdeformationverticale / 5
        minValeurdeformationverticale = (Math.Truncate(minValeurdeformationverticale) + 1) * 5
        ' Rounds the smallest value down the same way: -7.2 gives -10, and 0 gives -5. So an
        ' all-positive grid still shows the axis from -5.
        maxValeurdeformationverticale = maxValeurdeformationverticale / 5
        maxValeurdeformationverticale = (Math.Truncate(maxValeurdeformationverticale) - 1) * 5
        ChartGraphique.ChartAreas(0).AxisY.Minimum = FormatNumber(maxValeurdeformationverticale, 0)
        ChartGraphique.ChartAreas(0).AxisY.Maximum = FormatNumber(minValeurdeformationverticale, 0)

        ChartGraphique.Visible = True
        LabelPenetrationGel.Visible = True
        LabelSoulevementGel.Visible = True

        ' Called last, after the grid and chart are updated.
        ActualiserlesCalculs()
    End Sub

    Private Sub ChartGraphique_MouseMove(sender As Object, e As EventArgs) Handles ChartGraphique.MouseMove
        Dim positionX As Integer = ChartGraphique.PointToClient(MousePosition).X
        Dim positionY As Integer = ChartGraphique.PointToClient(MousePosition).Y
        ' Pixel edges of the plot area. ChartArea.Position is a percentage of the chart, and
        ' InnerPlotPosition is a percentage of that area. Example: area X 0 and width 100, inner X
        ' 10 and width 80, chart 500 px wide: Xref1 = 50 and Xref2 = 450.
        Dim Xref1 As Integer = CInt((ChartGraphique.ChartAreas(0).InnerPlotPosition.X / 100! * ChartGraphique.ChartAreas(0).Position.Width / 100! + ChartGraphique.ChartAreas(0).Position.X / 100!) * ChartGraphique.Size.Width)
        Dim Xref2 As Integer = CInt(Xref1 + ChartGraphique.ChartAreas(0).InnerPlotPosition.Width / 100! * ChartGraphique.ChartAreas(0).Position.Width / 100! * ChartGraphique.Size.Width)
        Dim Yref1 As Integer = CInt((ChartGraphique.ChartAreas(0).InnerPlotPosition.Y / 100! * ChartGraphique.ChartAreas(0).Position.Height / 100! + ChartGraphique.ChartAreas(0).Position.Y / 100!) * ChartGraphique.Size.Height)
        Dim Yref2 As Integer = CInt(Yref1 + ChartGraphique.ChartAreas(0).InnerPlotPosition.Height / 100! * ChartGraphique.ChartAreas(0).Position.Height / 100! * ChartGraphique.Size.Height)

        'affiche la croix
        If positionX > Xref1 And (positionX < Xref2) Then
            If positionY > Yref1 And (positionY < Yref2) Then
                ChartGraphique.Cursor = System.Windows.Forms.Cursors.Cross
            Else : ChartGraphique.Cursor = System.Windows.Forms.Cursors.Arrow
            End If
        Else : ChartGraphique.Cursor = System.Windows.Forms.Cursors.Arrow
        End If

    End Sub

    ''' <summary>
    ''' Same plot-area test as ChartGraphique_MouseMove, applied to ChartSoulevement.
    ''' </summary>
    Private Sub ChartSoulevement_MouseMove(sender As Object, e As EventArgs) Handles ChartSoulevement.MouseMove
        Dim positionX As Integer = ChartSoulevement.PointToClient(MousePosition).X
        Dim positionY As Integer = ChartSoulevement.PointToClient(MousePosition).Y
        Dim Xref1 As Integer = CInt((ChartSoulevement.ChartAreas(0).InnerPlotPosition.X / 100! * ChartSoulevement.ChartAreas(0).Position.Width / 100! + ChartSoulevement.ChartAreas(0).Position.X / 100!) * ChartSoulevement.Size.Width)
        Dim Xref2 As Integer = CInt(Xref1 + ChartSoulevement.ChartAreas(0).InnerPlotPosition.Width / 100! * ChartSoulevement.ChartAreas(0).Position.Width / 100! * ChartSoulevement.Size.Width)
        Dim Yref1 As Integer = CInt((ChartSoulevement.ChartAreas(0).InnerPlotPosition.Y / 100! * ChartSoulevement.ChartAreas(0).Position.Height / 100! + ChartSoulevement.ChartAreas(0).Position.Y / 100!) * ChartSoulevement.Size.Height)
        Dim Yref2 As Integer = CInt(Yref1 + ChartSoulevement.ChartAreas(0).InnerPlotPosition.Height / 100! * ChartSoulevement.ChartAreas(0).Position.Height / 100! * ChartSoulevement.Size.Height)

        'affiche la croix
        If (positionX > Xref1) And (positionX < Xref2) Then
            If (positionY > Yref1) And (positionY < Yref2) Then
                ChartSoulevement.Cursor = System.Windows.Forms.Cursors.Cross
            Else : ChartSoulevement.Cursor = System.Windows.Forms.Cursors.Arrow
            End If
        Else : ChartSoulevement.Cursor = System.Windows.Forms.Cursors.Arrow
        End If
    End Sub

    Private Sub FGel_closing(sender As Object, ByVal eventArgs As FormClosingEventArgs) Handles Me.FormClosing
        ' When NouveauProjet is False, the close is cancelled and the form is only hidden, so its
        ' values stay for a later Show. The light turns yellow and calculoGel is 0 until the form
        ' is validated again. When NouveauProjet is True, the form closes normally.
        If CalculSetup.StructureHome.NouveauProjet = False Then
            eventArgs.Cancel = True
            FMessageTemporaire.Show()
            FHome.PictureBoxFeuxGel.Image = My.Resources.FeuJaune
            calculoGel = 0
            Hide()
        End If
    End Sub

    Private Sub BoutonValider_Click(sender As Object, e As EventArgs) Handles BoutonValider.Click
        ' Runs the calculation first, because StructureGel.Valide is read right after.
        BoutonEffectuerCalcul_Click(sender, e)

        If (CalculSetup.StructureGel.Valide = 1) Then
            FHome.PictureBoxFeuxGel.Image = My.Resources.FeuVert
            calculoGel = 1

            ' The structure is saved for the thermal insulation when either presence flag is set;
            ' with both set it is saved twice.
            If CalculSetup.Structureisolant.PresenceIsolantMethode1 = True Then
                EnregistrerStructurePourIsolantThermique()
                CalculSetup.Structureisolant.valide = True
            End If
            If CalculSetup.Structureisolant.PresenceIsolantMethode2 = True Then
                EnregistrerStructurePourIsolantThermique()
                CalculSetup.Structureisolant.valide = True
            End If
        Else
            FHome.PictureBoxFeuxGel.Image = My.Resources.FeuJaune
            calculoGel = 0
        End If

        Dim MyGroupBox As GroupBox = CType(Controls("GroupBoxStructure"), GroupBox)
        ' Layers are numbered from 1 to NCouche. Each needs a NumericUpDown named
        ' "TextBoxEpaisseur" plus its number inside GroupBoxStructure, or .Value fails on Nothing.
        For NE = 1 To CalculSetup.StructureGel.NCouche
            Dim NumericUpDownEpaisseur = CType(MyGroupBox.Controls("TextBoxEpaisseur" & NE), NumericUpDown)
            CalculSetup.StructureGel.EpaisseurCouche(NE) = NumericUpDownEpaisseur.Value
        Next
        ' The thicknesses are stored first so that both refresh calls see the new values.
        Act_espesorStructure()
        FStructure.actualizar_estructura()

        Hide()
    End Sub

End Class
