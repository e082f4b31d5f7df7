Option Compare Text

Imports System.ComponentModel
Imports GMap.NET
Imports GMap.NET.MapProviders
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers

Partial Public Class FClimat
    Inherits System.Windows.Forms.Form

#Region "Update colonnes données climatiques de calcul dans DataGridView1"
    Public Sub refresh_dataclima()
        'Rafraichissement des saisons, durées, tempériatures de conception 
        If DataGridView1.Rows().Count <> 5 Then
            DataGridView1.Rows().Clear()
            DataGridView1.Rows().Add(5)
        End If
        ' Headers and season names come from label text, so they follow whatever language the
        ' labels are set to.
        DataGridView1.Columns().Item(0).HeaderCell.Value = Label4.Text
        DataGridView1.Columns().Item(1).HeaderCell.Value = Label7.Text & " " & Label3.Text
        DataGridView1.Columns().Item(2).HeaderCell.Value = Label2.Text
        DataGridView1.Columns().Item(3).HeaderCell.Value = Label1.Text

        DataGridView1.Columns.Item(1).HeaderCell.Style.Alignment =
                DataGridViewContentAlignment.MiddleCenter
        DataGridView1.Columns.Item(2).HeaderCell.Style.Alignment =
            DataGridViewContentAlignment.MiddleCenter
        DataGridView1.Columns.Item(3).HeaderCell.Style.Alignment =
            DataGridViewContentAlignment.MiddleCenter

        DataGridView1.Rows().Item(0).Cells(0).Value = Label12.Text
        DataGridView1.Rows().Item(1).Cells(0).Value = Label11.Text
        DataGridView1.Rows().Item(2).Cells(0).Value = Label10.Text
        DataGridView1.Rows().Item(3).Cells(0).Value = Label9.Text
        DataGridView1.Rows().Item(4).Cells(0).Value = Label8.Text

        DataGridView1.Rows().Item(0).Cells(1).Value = DureeAutomneNumericUpDown.Value
        DataGridView1.Rows().Item(1).Cells(1).Value = DureeHiversNumericUpDown.Value
        DataGridView1.Rows().Item(2).Cells(1).Value = DureeDebutPrintempsNumericUpDown.Value
        DataGridView1.Rows().Item(3).Cells(1).Value = DureeFinPrintempsNumericUpDown.Value
        DataGridView1.Rows().Item(4).Cells(1).Value = DureeEteNumericUpDown.Value

        ' Val takes the period as the decimal separator whatever the culture, so "-23,5" reads as
        ' -23. Format "f" then shows two decimals, for example -23.50.
        DataGridView1.Rows().Item(0).Cells(2).Value = Format(Val(TextBoxTAutomneEnrTab2.Text), "f")
        DataGridView1.Rows().Item(1).Cells(2).Value = Format(Val(TextBoxTHiversEnrTab2.Text), "f")
        DataGridView1.Rows().Item(2).Cells(2).Value = Format(Val(TextBoxTPrintemps1EnrTab2.Text), "f")
        DataGridView1.Rows().Item(3).Cells(2).Value = Format(Val(TextBoxTPrintemps2EnrTab2.Text), "f")
        DataGridView1.Rows().Item(4).Cells(2).Value = Format(Val(TextBoxTEteEnrTab2.Text), "f")


        DataGridView1.Rows().Item(0).Cells(3).Value = Format(Val(TextBoxTAutomneAirTab2.Text), "f")
        DataGridView1.Rows().Item(1).Cells(3).Value = Format(Val(TextBoxTHiversAirTab2.Text), "f")
        DataGridView1.Rows().Item(2).Cells(3).Value = Format(Val(TextBoxTPrintemps1AirTab2.Text), "f")
        DataGridView1.Rows().Item(3).Cells(3).Value = Format(Val(TextBoxTPrintemps2AirTab2.Text), "f")
        DataGridView1.Rows().Item(4).Cells(3).Value = Format(Val(TextBoxTEteAirTab2.Text), "f")

    End Sub
#End Region

#Region "Chargement des stations dans la carte"
    ''' <summary>
    ''' Cette procédure crée la carte sur laquelle les stations seont affichées. Chaque station est un marqueur. 
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Vérifier si les coordonnées du projet sont valides
        Dim valeur As Double
        If Not Double.TryParse(TextBox1.Text, valeur) Or Not Double.TryParse(TextBox2.Text, valeur) Then
            ' The message language follows the checkbox on FHome.
            If FHome.ChangeToFrancais.Checked Then
                MsgBox("Vous devez indiquer des coordonnées valides pour le projet.", MsgBoxStyle.Information, "Coordonnées du projet non valides")
                Exit Sub
            Else
                MsgBox("You must provide valid coordinates for the project.", MsgBoxStyle.Information, "Invalid project coordinates")
                Exit Sub
            End If
        End If

        'on dÃ©finit un zoom min et max
        GMapControl1.MinZoom = 1
        GMapControl1.MaxZoom = 20
        'on dÃ©finit le zoom actuel
        GMapControl1.Zoom = 8

        'on centre la carte Ã  un point donnÃ©
        Dim lat As Double = TextBox1.Text
        Dim lon As Double = TextBox2.Text
        ' Only the displayed text is rounded to 3 decimals; the search and the map centre use the
        ' unrounded values.
        TextBox1.Text = Math.Round(CDbl(TextBox1.Text), 3)
        TextBox2.Text = Math.Round(CDbl(TextBox2.Text), 3)

        'on détermine la station le plus proche des coordonnées inscrites
        distances_stations(lat, lon)

        GMapControl1.Position = New PointLatLng(lat, lon)
        GMapControl1.Manager.Mode = AccessMode.ServerAndCache

        ' On ajoute l'overlay au contrÃ´le
        If GMapControl1.Overlays.Count <> 2 Then
            GMapControl1.Overlays.Add(New GMapOverlay())
        End If

        ' Clearing first keeps a single project marker, so Markers(0) below is always the one just
        ' added.
        GMapControl1.Overlays(1).Clear()

        '-- on crÃ©e chaque marqueur
        '-- on prÃ©cise quel icÃ´ne utiliser
        GMapControl1.Overlays(1).Markers.Add(
            New GMarkerGoogle(
                New PointLatLng(lat, lon),
                GMarkerGoogleType.blue
            )
            )


        'on affiche bien le marqueur prÃ©sent sur la carte
        GMapControl1.Overlays(1).Markers(0).IsVisible = True ' pas vraiment utile d'ailleurs, vu que si la position est mauvaise on ne le verra pas !
        Label15.Text = GMapControl1.Overlays(1).Markers(0).Position.ToString

    End Sub

    ''' <summary>Cette procédure est utilisée lorsque l'utilisateur clique sur un marqueur (station météo). </summary>
    Private Sub GMapControl1_OnMarkerClick(ByVal item As GMapMarker, ByVal e As MouseEventArgs) _
        Handles GMapControl1.OnMarkerClick

        ' on affiche la position sur la carte
        Dim position As String = item.Position.ToString()
        ' A click on a station marker gives that station a distance of 0, so it becomes the
        ' selection unless another station ties. A click on the project marker searches from the
        ' project point.
        Dim lat As Double = item.Position.Lat
        Dim lon As Double = item.Position.Lng

        ' on affiche
        Label15.Text = position


        'on détermine la station le plus proche des coordonnées de la carte
        distances_stations(lat, lon)

    End Sub

    Private Sub distances_stations(ByVal lat_map As Double, ByVal lon_map As Double)
        Dim lat_station, lon_station As Double
        Dim dist As Double

        'on calcule la distance entre le point de la carte et les points de station
        For i = 0 To DataGridView2.Rows.Count - 1
            lat_station = DataGridView2.Rows(i).Cells(2).Value
            lon_station = DataGridView2.Rows(i).Cells(3).Value
            ' Distance is plain Euclidean distance in degrees, with no great-circle math and no
            ' scaling of longitude by latitude. For example, a point at (50, -68.5) and a station
            ' at (51, -70) give sqrt(1 + 2.25) = 1.803.
            dist = Math.Sqrt((lat_map - lat_station) ^ 2 + (lon_map - lon_station) ^ 2)
            ' Rounding to 3 decimals makes stations closer than about 0.0005 degree apart tie in
            ' the sort.
            DataGridView2.Rows(i).Cells(4).Value = Math.Round(dist, 3)
        Next

        'on range le DataGridView2 selon la distance aux stations
        DataGridView2.Sort(DataGridView2.Columns(4), ListSortDirection.Ascending)
        'on sélectionne la station la plus proche (the row of least distance: Mono's
        ' DataGridView.Sort leaves the rows only partly in order)
        CleComboBox.SelectedIndex = DataGridView2.Rows.Cast(Of DataGridViewRow)().OrderBy(Function(r) CDbl(r.Cells(4).Value)).First().Cells(0).Value
    End Sub
#End Region

#Region "Chargement de la carte"
    Public Sub load_map()


        'on supprime les anciens marqueurs de la carte
        GMapControl1.Overlays.Clear()

        '-- on change de service de carte (ici on utilisera Bing Maps)
        GMapControl1.MapProvider = BingMapProvider.Instance
        Singleton(Of GMaps).Instance.Mode = AccessMode.ServerOnly

        'on dÃ©finit un zoom min et max
        GMapControl1.MinZoom = 1
        GMapControl1.MaxZoom = 20
        'on dÃ©finit le zoom actuel
        GMapControl1.Zoom = 5

        'on centre la carte Ã  un point donnÃ©
        Dim lat As Double = 50
        Dim lon As Double = -68.5

        GMapControl1.Position = New PointLatLng(lat, lon)
        GMapControl1.Manager.Mode = AccessMode.ServerAndCache

        ' The station count is read once, and one marker and one grid row are added per station.
        Dim nbstation As Integer = Donnee_logicielDataSet.ConditionClimatique1.Count

        ' On ajoute l'overlay au contrÃ´le
        GMapControl1.Overlays.Add(New GMapOverlay())
        ' Defers map repaints while the markers are added.
        GMapControl1.HoldInvalidation = True

        'on efface les anciennes coordonnÃ©es
        DataGridView2.Rows.Clear()

        ' -- Pour chaque point
        For i = 0 To nbstation - 1
            Dim el As Double
            ' on rÃ©cupÃ¨re 3 infos sur le point
            Dim nom As String = Donnee_logicielDataSet.ConditionClimatique1.Rows(i).Item(0)
            lat = Val(Donnee_logicielDataSet.ConditionClimatique1.Rows(i).Item(1))
            lon = Val(Donnee_logicielDataSet.ConditionClimatique1.Rows(i).Item(2))
            ' Only the elevation read is guarded; if it fails, the tooltip shows 0 m.
            Try
                el = Val(Donnee_logicielDataSet.ConditionClimatique1.Rows(i).Item(3))
            Catch ex As Exception
                el = 0
            End Try

            'on ajoute sur le data sources les coordonnées de chaque station
            DataGridView2.Rows.Add()
            ' Keeps the dataset row index with the station so it survives the distance sort and
            ' can drive CleComboBox.SelectedIndex.
            DataGridView2.Rows(i).Cells(0).Value = i
            DataGridView2.Rows(i).Cells(1).Value = nom
            DataGridView2.Rows(i).Cells(2).Value = lat
            DataGridView2.Rows(i).Cells(3).Value = lon

            '-- on crÃ©e chaque marqueur
            '-- on prÃ©cise quel icÃ´ne utiliser
            GMapControl1.Overlays(0).Markers.Add(
            New GMarkerGoogle(
                New PointLatLng(lat, lon),
                GMarkerGoogleType.red_dot
            )
            )

            '-- Pour la bulle d'info, plusieurs sous-cas
            ' - le mode doit permettre l'affichage par mouse over, 
            ' - le texte du tip doit contenir elv. + code_station.


            ' - on met le tooltip.
            ' - noter ici la gestion du CR-LF, le formatage des dÃ©cimales
            Dim T As String = nom & vbCrLf &
                              Format(lat, "f") & "º N" & vbCrLf &
                              Format(lon, "f") & "º E" & vbCrLf &
                              "Elv.: " & Format(el, "f") & " m"
            ' Markers(i) matches station i because the overlay is new and one marker is added per
            ' loop pass.
            GMapControl1.Overlays(0).Markers(i).ToolTipText = T

            ' - optionnel : la police pour l'aspect
            GMapControl1.Overlays(0).Markers(i).ToolTip.Font =
                New Font("Arial", 8, FontStyle.Regular)

            GMapControl1.Overlays(0).Markers(i).ToolTipMode = MarkerTooltipMode.OnMouseOver

            'on affiche bien le marqueur prÃ©sent sur la carte
            GMapControl1.Overlays(0).Markers(i).IsVisible = True ' pas vraiment utile d'ailleurs, vu que si la position est mauvaise on ne le verra pas !
            ' The Tag carries the same dataset row index as Cells(0) of the grid.
            GMapControl1.Overlays(0).Markers(i).Tag = i

        Next
        GMapControl1.HoldInvalidation = False
        GMapControl1.Refresh()
    End Sub
#End Region

#Region "Update automatique chiffres DB de la page bilan thermique"
    Public Sub update_ChartTemp()
        ChartTemp0.Series("SerieAutomne").Points.Clear()
        ChartTemp0.Series("SerieHiver").Points.Clear()
        ChartTemp0.Series("SerieDebutPrintemps").Points.Clear()
        ChartTemp0.Series("SerieFinPrintemps").Points.Clear()
        ChartTemp0.Series("SerieEte").Points.Clear()

        ChartTemp0.ChartAreas(0).AxisY.Title = LabelTemperatureDegres.Text
        ChartTemp0.ChartAreas(0).AxisX.Title = LabelSaisonJour.Text
        ChartTemp0.Series("SerieAutomne").LegendText = LabelAutomne.Text
        ChartTemp0.Series("SerieHiver").LegendText = LabelHivers.Text
        ChartTemp0.Series("SerieDebutPrintemps").LegendText = LabelDebutPrintemps.Text
        ChartTemp0.Series("SerieFinPrintemps").LegendText = LabelFinDuPrintemps.Text
        ChartTemp0.Series("SerieEte").LegendText = LabelEte.Text

        ' Decimal to Integer conversion rounds half to even.
        Dim Lautomne As Integer = NumericUpDownAutomne.Value
        Dim LHivers As Integer = NumericUpDownHivers.Value
        Dim LdPrintemps As Integer = NumericUpDownDebutPrintemps.Value
        Dim LfPrintemps As Integer = NumericUpDownFinPrintemps.Value
        Dim LEte As Integer = NumericUpDownEte.Value
        ' Val reads only a leading number with a period decimal, and gives 0 for text that is not
        ' a number. The Integer conversion then rounds half to even: -22.5 becomes -22 and -23.5
        ' becomes -24.
        Dim Tautomne As Integer = Val(TextBoxTAutomneEnr.Text)
        Dim THiver As Integer = Val(TextBoxTHiversEnr.Text)
        Dim TdPrintemps As Integer = Val(TextBoxTDPrintempsEnr.Text)
        Dim TfPrintemps As Integer = Val(TextBoxTFPrintempsEnr.Text)
        Dim TEte As Integer = Val(TextBoxTEteEnr.Text)

        'remplire le graph
        Dim fin As Integer = 1 + Lautomne - 1
        For i = 1 To fin
            ChartTemp0.Series("SerieAutomne").Points.AddXY(i, Tautomne)
        Next
        fin = fin + 1
        fin = fin + LHivers - 1
        For i = fin - LHivers + 1 To fin
            ChartTemp0.Series("SerieHiver").Points.AddXY(i, THiver)
        Next
        fin = fin + 1
        fin = fin + LdPrintemps - 1
        For i = fin - LdPrintemps + 1 To fin
            ChartTemp0.Series("SerieDebutPrintemps").Points.AddXY(i, TdPrintemps)
        Next
        fin = fin + 1
        fin = fin + LfPrintemps - 1
        For i = fin - LfPrintemps + 1 To fin
            ChartTemp0.Series("SerieFinPrintemps").Points.AddXY(i, TfPrintemps)
        Next
        fin = fin + 1
        fin = fin + LEte - 1
        For i = fin - LEte + 1 To fin
            ChartTemp0.Series("SerieEte").Points.AddXY(i, TEte)
        Next

    End Sub
#End Region

    Private Sub TextBoxLat_TextChanged(sender As Object, e As EventArgs) Handles TextBoxLon.TextChanged
        Dim ind As Integer
        ind = CleComboBox.SelectedIndex
        Dim lat As Double
        Dim lon As Double
        ' This handler is wired only to TextBoxLon.TextChanged. Latitude is read at the same time
        ' but does not trigger it by itself.
        If loadClima = False Then
            lat = Val(TextBoxLat.Text)
            lon = Val(TextBoxLon.Text)
            GMapControl1.Position = New PointLatLng(lat, lon)
            GMapControl1.Zoom = 8
            Label15.Text = "{Lat=" & lat & ", Lng=" & lon & "}"
        Else
            ' Same default centre and zoom as load_map.
            lat = 50
            lon = -68.5
            GMapControl1.Position = New PointLatLng(lat, lon)
            GMapControl1.Zoom = 5
            Label15.Text = ""
        End If

    End Sub


    Private Sub AideToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AideToolStripMenuItem.Click

    End Sub
End Class
