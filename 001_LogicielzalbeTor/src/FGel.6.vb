Option Compare Text

Imports System.Windows.Forms.DataVisualization
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class FGel
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds TableauValeur and the surface curve from scratch out of all six months each time
    ''' any month changes. Months with an empty duration are skipped, and later months shift down to
    ''' close the gap.
    ''' </summary>
    Private Sub CreerFonctionMensuelle()

        Dim Coefficientn As Double
        Dim Dureemois1 As Double
        Dim Dureemois2 As Double
        Dim Dureemois3 As Double
        Dim Dureemois4 As Double
        Dim Dureemois5 As Double
        Dim Dureemois6 As Double
        Dim i As Double
        Dim j As Integer
        Dim Maximumy As Double
        Dim Minimumy As Double 'Minimumy et Maximumy permettent de gérer les limites du graphique
        Dim Dureetotalengelderegionetude As Double 'Correspond à la somme des mois ou la température journaliere est inferieur à zéro

        TableauValeur = New DataTable("DonneeCalcul")
        TableauValeur.Clear()

        Dim Datetemps25 As New DataColumn
        Datetemps25.DataType = Type.GetType("System.Int32")
        Datetemps25.ColumnName = "jour"
        Datetemps25.ReadOnly = False
        ' Day numbers must stay distinct; setting a jour value already used raises a
        ' ConstraintException.
        Datetemps25.Unique = True
        TableauValeur.Columns.Add(Datetemps25)

        Dim Datetemps As New DataColumn
        Datetemps.DataType = Type.GetType("System.Double")
        Datetemps.ColumnName = "heure"
        Datetemps.ReadOnly = False
        Datetemps.Unique = False
        TableauValeur.Columns.Add(Datetemps)

        Dim DatetypeTair As New DataColumn
        DatetypeTair.DataType = Type.GetType("System.Double")
        DatetypeTair.ColumnName = "Tair"
        DatetypeTair.ReadOnly = False
        DatetypeTair.Unique = False
        TableauValeur.Columns.Add(DatetypeTair)

        Dim DatetypeTP As New DataColumn
        DatetypeTP.DataType = Type.GetType("System.Double")
        DatetypeTP.ColumnName = "Tp"
        DatetypeTP.ReadOnly = False
        DatetypeTP.Unique = False
        TableauValeur.Columns.Add(DatetypeTP)
        TableauValeur.Rows.Add()
        ' Day 0 at 0 degrees anchors the curve at the origin before the first frost day.
        TableauValeur.Rows(0).Item("jour") = 0
        TableauValeur.Rows(0).Item("heure") = 24
        TableauValeur.Rows(0).Item("Tair") = 0
        TableauValeur.Rows(0).Item("Tp") = 0

        ChartGraphique.Series(0).Points.Clear()

        ' The other series and ChartSoulevement are cleared only when the chart holds exactly 8
        ' series; otherwise only Series(0) is reset.
        If ChartGraphique.Series.Count = 8 Then
            ChartGraphique.Series(1).Points.Clear()
            ChartGraphique.Series(2).Points.Clear()
            ChartGraphique.Series(3).Points.Clear()
            ChartGraphique.Series(4).Points.Clear()
            ChartGraphique.Series(5).Points.Clear()
            ChartGraphique.Series(6).Points.Clear()
            ChartGraphique.Series(7).Points.Clear()
            ChartSoulevement.Series(1).Points.Clear()
            ChartSoulevement.Series(0).Points.Clear()
        End If

        Dim NbMoisCourant As Double = ChartGraphique.Series(0).Points.Count
        ChartGraphique.Series(0).Points.Clear()
        ChartGraphique.Series(0).Points.AddXY(TableauValeur.Rows(0).Item("jour"), TableauValeur.Rows(0).Item("Tp"))
        ' The coefficient is read once per rebuild and applied to every month.
        Coefficientn = NumericUpDownCoefficientN.Value

        If Not IsNumeric(TextBoxDureeMois1.Text) OrElse Not IsNumeric(TextBoxIGairMois1.Text) Then
            Dureemois1 = 0
        Else
            Dureemois1 = CInt(CDbl(TextBoxDureeMois1.Text))

            ' A duration of "0" gives an empty range, so the month adds no rows and no division
            ' runs. A month whose duration or IG text is not numeric is skipped like an empty one.
            For j = 1 To Dureemois1
                TableauValeur.Rows.Add()
                ' Rows(j) is the row just added only while j equals the row count minus one; this
                ' holds when every duration is a whole number, since each month starts at the
                ' previous months' total plus one.
                TableauValeur.Rows(j).Item("jour") = j
                TableauValeur.Rows(j).Item("heure") = 24
                ' The daily air temperature is -IG/duration and the surface value is that times n.
                ' Example: IG 300 over 30 days gives Tair -10, and with n 0.9, Tp -9.
                TableauValeur.Rows(j).Item("Tp") = (-(CDbl(TextBoxIGairMois1.Text) / CDbl(TextBoxDureeMois1.Text))) * (Coefficientn)
                TableauValeur.Rows(j).Item("Tair") = (-(CDbl(TextBoxIGairMois1.Text) / CDbl(TextBoxDureeMois1.Text)))
                ChartGraphique.Series(0).Points.AddXY(TableauValeur.Rows(j).Item("jour"), TableauValeur.Rows(j).Item("Tp"))
                ' After the last month with rows, this holds the highest day number, which is the
                ' total frost duration; after all six months it is set again from the row count.
                TextBoxDureeGelTotalMethode2.Text = CStr(j) ' durée du gel total
            Next
        End If

        'Verification de la grandeur du texte dans la zone 2
        If Not IsNumeric(TextBoxDureeMois2.Text) OrElse Not IsNumeric(TextBoxIGairMois2.Text) Then
            Dureemois2 = 0
        Else
            Dureemois2 = CInt(CDbl(TextBoxDureeMois2.Text))

            ' Month 2 days continue right after month 1; an empty month 1 counts as 0 days, so
            ' month 2 then starts at day 1.
            For j = Dureemois1 + 1 To Dureemois1 + Dureemois2
                TableauValeur.Rows.Add()
                TableauValeur.Rows(j).Item("jour") = j
                TableauValeur.Rows(j).Item("heure") = 24
                TableauValeur.Rows(j).Item("Tp") = (-(CDbl(TextBoxIGairMois2.Text) / CDbl(TextBoxDureeMois2.Text))) * (Coefficientn)
                TableauValeur.Rows(j).Item("Tair") = (-(CDbl(TextBoxIGairMois2.Text) / CDbl(TextBoxDureeMois2.Text)))
                ChartGraphique.Series(0).Points.AddXY(TableauValeur.Rows(j).Item("jour"), TableauValeur.Rows(j).Item("Tp"))
                TextBoxDureeGelTotalMethode2.Text = CStr(j) ' durée du gel total
            Next
        End If

        'Verifications de la grandeur du texte dans la zone 3
        If Not IsNumeric(TextBoxDureeMois3.Text) OrElse Not IsNumeric(TextBoxIGairMois3.Text) Then
            Dureemois3 = 0
        Else
            Dureemois3 = CInt(CDbl(TextBoxDureeMois3.Text))

            For j = Dureemois1 + Dureemois2 + 1 To Dureemois1 + Dureemois2 + Dureemois3
                TableauValeur.Rows.Add()
                TableauValeur.Rows(j).Item("jour") = j
                TableauValeur.Rows(j).Item("heure") = 24
                TableauValeur.Rows(j).Item("Tp") = (-(CDbl(TextBoxIGairMois3.Text) / CDbl(TextBoxDureeMois3.Text))) * (Coefficientn)
                TableauValeur.Rows(j).Item("Tair") = (-(CDbl(TextBoxIGairMois3.Text) / CDbl(TextBoxDureeMois3.Text)))
                ChartGraphique.Series(0).Points.AddXY(TableauValeur.Rows(j).Item("jour"), TableauValeur.Rows(j).Item("Tp"))
                TextBoxDureeGelTotalMethode2.Text = CStr(j) ' durée du gel total
            Next
        End If

        'Verifications de la grandeur du texte dans la zone 4
        If Not IsNumeric(TextBoxDureeMois4.Text) OrElse Not IsNumeric(TextBoxIGairMois4.Text) Then
            Dureemois4 = 0
        Else
            Dureemois4 = CInt(CDbl(TextBoxDureeMois4.Text))

            For j = Dureemois1 + Dureemois2 + Dureemois3 + 1 To Dureemois1 + Dureemois2 + Dureemois3 + Dureemois4
                TableauValeur.Rows.Add()
                TableauValeur.Rows(j).Item("jour") = j
                TableauValeur.Rows(j).Item("heure") = 24
                TableauValeur.Rows(j).Item("Tp") = (-(CDbl(TextBoxIGairMois4.Text) / CDbl(TextBoxDureeMois4.Text))) * (Coefficientn)
                TableauValeur.Rows(j).Item("Tair") = (-(CDbl(TextBoxIGairMois4.Text) / CDbl(TextBoxDureeMois4.Text)))
                ChartGraphique.Series(0).Points.AddXY(TableauValeur.Rows(j).Item("jour"), TableauValeur.Rows(j).Item("Tp"))
                TextBoxDureeGelTotalMethode2.Text = CStr(j) ' durée du gel total
            Next
        End If

        'Verifications de la grandeur du texte dans la zone 5
        If Not IsNumeric(TextBoxDureeMois5.Text) OrElse Not IsNumeric(TextBoxIGairMois5.Text) Then
            Dureemois5 = 0
        Else
            Dureemois5 = CInt(CDbl(TextBoxDureeMois5.Text))
            For j = Dureemois1 + Dureemois2 + Dureemois3 + Dureemois4 + 1 To Dureemois1 + Dureemois2 + Dureemois3 + Dureemois4 + Dureemois5
                TableauValeur.Rows.Add()
                TableauValeur.Rows(j).Item("jour") = j
                TableauValeur.Rows(j).Item("heure") = 24
                TableauValeur.Rows(j).Item("Tp") = (-(CDbl(TextBoxIGairMois5.Text) / CDbl(TextBoxDureeMois5.Text))) * (Coefficientn)
                TableauValeur.Rows(j).Item("Tair") = (-(CDbl(TextBoxIGairMois5.Text) / CDbl(TextBoxDureeMois5.Text)))
                ChartGraphique.Series(0).Points.AddXY(TableauValeur.Rows(j).Item("jour"), TableauValeur.Rows(j).Item("Tp"))
                TextBoxDureeGelTotalMethode2.Text = CStr(j) ' durée du gel total
            Next
        End If

        'Verifications de la grandeur du texte dans la zone 6
        If Not IsNumeric(TextBoxDureeMois6.Text) OrElse Not IsNumeric(TextBoxIGairMois6.Text) Then
            Dureemois6 = 0
        Else
            Dureemois6 = CDbl(TextBoxDureeMois6.Text)
            For j = Dureemois1 + Dureemois2 + Dureemois3 + Dureemois4 + Dureemois5 + 1 To Dureemois1 + Dureemois2 + Dureemois3 + Dureemois4 + Dureemois5 + Dureemois6
                TableauValeur.Rows.Add()
                TableauValeur.Rows(j).Item("jour") = j
                TableauValeur.Rows(j).Item("heure") = 24
                TableauValeur.Rows(j).Item("Tp") = ((-CDbl(TextBoxIGairMois6.Text) / CDbl(TextBoxDureeMois6.Text)) * (Coefficientn))
                TableauValeur.Rows(j).Item("Tair") = ((-CDbl(TextBoxIGairMois6.Text) / CDbl(TextBoxDureeMois6.Text)))
                ChartGraphique.Series(0).Points.AddXY(TableauValeur.Rows(j).Item("jour"), TableauValeur.Rows(j).Item("Tp"))
                TextBoxDureeGelTotalMethode2.Text = CStr(j) ' durée du gel total
            Next
        End If

        TextBoxDureeGelTotalMethode2.Text = CStr(TableauValeur.Rows.Count - 1) ' durée du gel total

        'Revérification des maximums et nimimums du graphique pour mieux le visualiser
        ChartGraphique.ChartAreas(0).AxisX.Minimum = FormatNumber(0, 0)

        ' The row count is the total number of days plus one for the day-0 row.
        Dureetotalengelderegionetude = TableauValeur.Rows.Count
        ' The count includes the day-0 row, so more than 1 row means at least 1 entered day; the
        ' scan covers rows 1 to Count-1, leaving out only day 0.
        If Dureetotalengelderegionetude > (1) Then
            For i = 1 To Dureetotalengelderegionetude - 1
                ' Both bounds start at 0 and the comparisons run opposite to their names: Minimumy
                ' keeps the highest Tp and Maximumy the lowest, so 0 always stays inside the axis
                ' range.
                If (Minimumy < TableauValeur.Rows(i).Item("Tp")) Then
                    Minimumy = TableauValeur.Rows(i).Item("Tp")
                End If
                If (Maximumy > TableauValeur.Rows(i).Item("Tp")) Then
                    Maximumy = TableauValeur.Rows(i).Item("Tp")
                End If
            Next
            ' Each bound is pushed out to the next multiple of 5 after truncating toward zero.
            ' Example: a lowest Tp of -9 gives -1.8, truncated to -1, minus one is -2, so -10; a
            ' highest Tp of 0 gives (0+1)*5 = 5.
            Minimumy = Minimumy / 5
            Minimumy = (Math.Truncate(Minimumy) + 1) * 5
            Maximumy = Maximumy / 5
            ' An exact multiple still moves a full step: a lowest Tp of -10 gives -2 - 1 = -3, so
            ' the axis goes down to -15.
            Maximumy = (Math.Truncate(Maximumy) - 1) * 5
            ' Maximumy holds the lowest value, so it feeds AxisY.Minimum; both bounds are
            ' multiples of 5, so formatting with no decimals loses nothing.
            ChartGraphique.ChartAreas(0).AxisY.Minimum = FormatNumber(Maximumy, 0)
            ChartGraphique.ChartAreas(0).AxisY.Maximum = FormatNumber(Minimumy, 0)
        End If


        ChartGraphique.Visible = True
        LabelPenetrationGel.Visible = True
        LabelSoulevementGel.Visible = True
        ' Runs last, after the table and the curve have been rebuilt from all six months.
        ActualiserlesCalculs()
    End Sub
    '########################Textbox#####################################################
    Private Sub TextBoxIGairMois1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxIGairMois1.TextChanged
        'Verification de la grandeur du texte
        If IsNumeric(TextBoxIGairMois1.Text) Then
            ' The warning label is shared by every month field.
            TextWarningTemperatureMethode2.Visible = False
            TextBoxIGairMois1.ForeColor = Color.Black
            'Le code pour l'auto calcul
            If IsNumeric(TextBoxDureeMois1.Text) Then
                ' The box shows the rounded value while the table keeps the unrounded one: IG 100
                ' over 3 days shows -33.33. A duration of 0 passes IsNumeric, and Double division
                ' then gives an infinite or NaN value here instead of an error.
                TextBoxTemperatureMois1.Text = (Math.Round((-CDbl(TextBoxIGairMois1.Text)) / (CDbl(TextBoxDureeMois1.Text)), 2))
                ' Rebuilds every month, not only month 1.
                CreerFonctionMensuelle() 'On créer les nouvelles courbes de températures
            End If
        Else
            ' An empty field is not an error: it clears the warning and the red colour, and the
            ' curve is rebuilt without that month.
            If TextBoxIGairMois1.Text = "" Then
                TextWarningTemperatureMethode2.Visible = False
                TextBoxIGairMois1.ForeColor = Color.Black
                CreerFonctionMensuelle()
            Else
                TextWarningTemperatureMethode2.Visible = True
                TextBoxIGairMois1.ForeColor = Color.Red
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same rules as the IG handler, with the roles of the two fields swapped.
    ''' </summary>
    Private Sub TextBoxDureeMois1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxDureeMois1.TextChanged
        'Verification de la grandeur du texte
        If IsNumeric(TextBoxDureeMois1.Text) Then
            TextWarningTemperatureMethode2.Visible = False
            TextBoxDureeMois1.ForeColor = Color.Black
            'Le code pour l'auto calcul
            If IsNumeric(TextBoxIGairMois1.Text) Then
                TextBoxTemperatureMois1.Text = (Math.Round((-CDbl(TextBoxIGairMois1.Text)) / (CDbl(TextBoxDureeMois1.Text)), 2))
                CreerFonctionMensuelle() 'On créer les nouvelles courbes de températures
            End If
        Else
            If TextBoxDureeMois1.Text = "" Then
                TextWarningTemperatureMethode2.Visible = False
                TextBoxDureeMois1.ForeColor = Color.Black
                CreerFonctionMensuelle()
            Else
                TextWarningTemperatureMethode2.Visible = True
                TextBoxDureeMois1.ForeColor = Color.Red
            End If
        End If
    End Sub
    Private Sub TextBoxIGairMois2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxIGairMois2.TextChanged
        'Verificaiton de la grandeur du texte
        If IsNumeric(TextBoxIGairMois2.Text) Then
            TextWarningTemperatureMethode2.Visible = False
            TextBoxIGairMois2.ForeColor = Color.Black
            'Le code pour l'auto calcul
            If IsNumeric(TextBoxDureeMois2.Text) Then
                TextBoxTemperatureMois2.Text = (Math.Round((-CDbl(TextBoxIGairMois2.Text)) / (CDbl(TextBoxDureeMois2.Text)), 2))
                CreerFonctionMensuelle() 'On créer les nouvelles courbes de températures
            End If
        Else
            If TextBoxIGairMois2.Text = "" Then
                TextWarningTemperatureMethode2.Visible = False
                TextBoxIGairMois2.ForeColor = Color.Black
                CreerFonctionMensuelle()
            Else
                TextWarningTemperatureMethode2.Visible = True
                TextBoxIGairMois2.ForeColor = Color.Red
            End If
        End If
    End Sub
    Private Sub TextBoxDureeMois2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxDureeMois2.TextChanged
        'Verificaiton de la grandeur du texte
        If IsNumeric(TextBoxDureeMois2.Text) Then
            TextWarningTemperatureMethode2.Visible = False
            TextBoxDureeMois2.ForeColor = Color.Black
            'Le code pour l'auto calcul
            If IsNumeric(TextBoxIGairMois2.Text) Then
                TextBoxTemperatureMois2.Text = (Math.Round((-CDbl(TextBoxIGairMois2.Text)) / (CDbl(TextBoxDureeMois2.Text)), 2))
                CreerFonctionMensuelle() 'On créer les nouvelles courbes de températures
            End If
        Else
            If TextBoxDureeMois2.Text = "" Then
                TextWarningTemperatureMethode2.Visible = False
                TextBoxDureeMois2.ForeColor = Color.Black
                CreerFonctionMensuelle()
            Else
                TextWarningTemperatureMethode2.Visible = True
                TextBoxDureeMois2.ForeColor = Color.Red
            End If
        End If
    End Sub
    Private Sub TextBoxIGairMois3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxIGairMois3.TextChanged
        'Verification de la grandeur du texte
        If IsNumeric(TextBoxIGairMois3.Text) Then
            TextWarningTemperatureMethode2.Visible = False
            TextBoxIGairMois3.ForeColor = Color.Black
            'Le code pour l'auto calcul
            If IsNumeric(TextBoxDureeMois3.Text) Then
                TextBoxTemperatureMois3.Text = (Math.Round((-CDbl(TextBoxIGairMois3.Text)) / (CDbl(TextBoxDureeMois3.Text)), 2))
                CreerFonctionMensuelle() 'On créer les nouvelles courbes de températures
            End If
        Else
            If TextBoxIGairMois3.Text = "" Then
                TextWarningTemperatureMethode2.Visible = False
                TextBoxIGairMois3.ForeColor = Color.Black
                CreerFonctionMensuelle()
            Else
                TextWarningTemperatureMethode2.Visible = True
                TextBoxIGairMois3.ForeColor = Color.Red
            End If
        End If
    End Sub
    Private Sub TextBoxDureeMois3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxDureeMois3.TextChanged
        'Verification de la grandeur du texte
        If IsNumeric(TextBoxDureeMois3.Text) Then
            TextWarningTemperatureMethode2.Visible = False
            TextBoxDureeMois3.ForeColor = Color.Black

            'Le code pour l'auto calcul
            If IsNumeric(TextBoxIGairMois3.Text) Then
                TextBoxTemperatureMois3.Text = (Math.Round((-CDbl(TextBoxIGairMois3.Text)) / (CDbl(TextBoxDureeMois3.Text)), 2))
                CreerFonctionMensuelle() 'On créer les nouvelles courbes de températures
            End If
        Else
            If TextBoxDureeMois3.Text = "" Then
                TextWarningTemperatureMethode2.Visible = False
                TextBoxDureeMois3.ForeColor = Color.Black
                CreerFonctionMensuelle()
            Else
                TextWarningTemperatureMethode2.Visible = True
                TextBoxDureeMois3.ForeColor = Color.Red
            End If
        End If
    End Sub
    Private Sub TextBoxIGairMois4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxIGairMois4.TextChanged
        'Verification de la grandeur du texte
        If IsNumeric(TextBoxIGairMois4.Text) Then
            TextWarningTemperatureMethode2.Visible = False
            TextBoxIGairMois4.ForeColor = Color.Black
            'Le code pour l'auto calcul
            If IsNumeric(TextBoxDureeMois4.Text) Then
                TextBoxTemperatureMois4.Text = (Math.Round((-CDbl(TextBoxIGairMois4.Text)) / (CDbl(TextBoxDureeMois4.Text)), 2))
                CreerFonctionMensuelle() 'On créer les nouvelles courbes de températures
            End If
        Else
            If TextBoxIGairMois4.Text = "" Then
                TextWarningTemperatureMethode2.Visible = False
                TextBoxIGairMois4.ForeColor = Color.Black
                CreerFonctionMensuelle()
            Else
                TextWarningTemperatureMethode2.Visible = True
                TextBoxIGairMois4.ForeColor = Color.Red
            End If
        End If
    End Sub
    Private Sub TextBoxDureeMois4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxDureeMois4.TextChanged
        'Verification de la grandeur du texte
        If IsNumeric(TextBoxDureeMois4.Text) Then
            TextWarningTemperatureMethode2.Visible = False
            TextBoxDureeMois4.ForeColor = Color.Black
            'Le code pour l'auto calcul
            If IsNumeric(TextBoxIGairMois4.Text) Then
                TextBoxTemperatureMois4.Text = (Math.Round((-CDbl(TextBoxIGairMois4.Text)) / (CDbl(TextBoxDureeMois4.Text)), 2))
                CreerFonctionMensuelle() 'On Calcul les nouvelles courbes
            End If
        Else
            If TextBoxDureeMois4.Text = "" Then
                TextWarningTemperatureMethode2.Visible = False
                TextBoxDureeMois4.ForeColor = Color.Black
                CreerFonctionMensuelle()
            Else
                TextWarningTemperatureMethode2.Visible = True
                TextBoxDureeMois4.ForeColor = Color.Red
            End If
        End If
    End Sub
    Private Sub TextBoxIGairMois5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxIGairMois5.TextChanged
        'Verification de la grandeur du texte
        If IsNumeric(TextBoxIGairMois5.Text) Then
            TextWarningTemperatureMethode2.Visible = False
            TextBoxIGairMois5.ForeColor = Color.Black
            If IsNumeric(TextBoxDureeMois5.Text) Then
                TextBoxTemperatureMois5.Text = (Math.Round((-CDbl(TextBoxIGairMois5.Text)) / (CDbl(TextBoxDureeMois5.Text)), 2))
                CreerFonctionMensuelle() 'On créer les nouvelles courbes de températures
            End If
        Else
            If TextBoxIGairMois5.Text = "" Then
                TextWarningTemperatureMethode2.Visible = False
                TextBoxIGairMois5.ForeColor = Color.Black
                CreerFonctionMensuelle()
            Else
                TextWarningTemperatureMethode2.Visible = True
                TextBoxIGairMois5.ForeColor = Color.Red
            End If
        End If
    End Sub
    Private Sub TextBoxDureeMois5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxDureeMois5.TextChanged
        'Verification de la grandeur du texte
        If IsNumeric(TextBoxDureeMois5.Text) Then
            TextWarningTemperatureMethode2.Visible = False
            TextBoxDureeMois5.ForeColor = Color.Black
            'Le code pour l'auto calcul
            If IsNumeric(TextBoxIGairMois5.Text) Then
                TextBoxTemperatureMois5.Text = (Math.Round((-CDbl(TextBoxIGairMois5.Text)) / (CDbl(TextBoxDureeMois5.Text)), 2))
                CreerFonctionMensuelle() 'On créer les nouvelles courbes de températures
            End If
        Else
            If TextBoxDureeMois5.Text = "" Then
                TextWarningTemperatureMethode2.Visible = False
                TextBoxDureeMois5.ForeColor = Color.Black
                CreerFonctionMensuelle()
            Else
                TextWarningTemperatureMethode2.Visible = True
                TextBoxDureeMois5.ForeColor = Color.Red
            End If
        End If
    End Sub

End Class
