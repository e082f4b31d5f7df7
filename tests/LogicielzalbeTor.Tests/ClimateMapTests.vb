Imports GMap.NET
Imports Logiciel_zalbeTor

''' <summary>
''' Module 4 (FClimat), database tab: the nearest station to the project coordinates, a
''' click on a station's marker, and the search with empty coordinates.
''' </summary>
Public Class ClimateMapTests

    ' Opened as the module 4 tile opens it (FHome.PictureBoxModuleClimat_Click).
    Private Shared Function Form() As FClimat
        Language(False)
        Dim c = Logiciel_zalbeTor.My.MyProject.Forms.FClimat
        ModuleZalreno.loadClima = True
        c.load_map()
        c.Show()
        ModuleZalreno.loadClima = False
        ' The search and the map are on the database tab; the form keeps the tab a test before left.
        c.TabControlTemperature.SelectTab("TabPageBaseDonnee")
        Application.DoEvents()
        Return c
    End Function

    ' The station row of the ConditionClimatique table the form shows.
    Private Shared Function Station(c As FClimat, name As String) As donnee_logicielDataSet.ConditionClimatiqueRow
        Return c.Donnee_logicielDataSet.ConditionClimatique.First(Function(r) r.Cle = name)
    End Function

    ' The selected station's climate fills the database tab.
    Private Shared Sub AssertShows(c As FClimat, name As String)
        Dim r = Station(c, name)
        Assert.Equal(name, c.CleComboBox.Text)
        Assert.Equal(CDec(r.DureeHiver), c.DureeHiversNumericUpDown.Value)
        Dim hiver = If(r.DonneeEnrobé, c.TextBoxTHiversEnrTab2, c.TextBoxTHiversAirTab2)
        Assert.Equal(r.TemperatureHiver, CDbl(hiver.Text))
        Assert.Equal(r.Lat, CDbl(c.TextBoxLat.Text))
    End Sub

    <Fact>
    Public Sub SearchSelectsTheNearestStationThenAMarkerClickAnother()
        Dim c = Form()
        Try
            Dim montreal = Station(c, "Montréal")
            c.TextBox1.Text = CStr(montreal.Lat + 0.01)
            c.TextBox2.Text = CStr(montreal._Long - 0.01)
            c.Button1.PerformClick()
            AssertShows(c, "Montréal")
            Assert.Equal(2, c.GMapControl1.Overlays.Count)

            ' A click on Québec's dot: the map is centred on it and clicked in its middle.
            Dim quebec = Station(c, "Québec")
            Dim map = c.GMapControl1
            map.Position = New PointLatLng(quebec.Lat, quebec._Long)
            Dim click = GetType(Control).GetMethod("OnMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            click.Invoke(map, {New MouseEventArgs(MouseButtons.Left, 1, map.Width \ 2, map.Height \ 2, 0)})
            AssertShows(c, "Québec")
        Finally
            c.Hide()
        End Try
    End Sub

    <Fact>
    Public Sub ManualClimateSavedInTheDatabaseIsFoundByTheSearch()
        Dim c = Form()
        Try
            ' Manual tab, air temperatures, "save in the database" ticked.
            c.TabControlTemperature.SelectTab("TabPageManuel")
            c.RadioButtonAir.Checked = True
            c.NumericUpDownHivers.Value = 120 : c.TextBoxTHivers.Text = "-15"
            c.CheckBoxSauvegardeBaseDonnee.Checked = True
            Dim nom = "Essai " & Guid.NewGuid().ToString("N").Substring(0, 8)
            c.TextBoxNomSauvegarde.Text = nom
            ' Away from every station (and from the test's earlier ones).
            Dim lat = Math.Round(53 + New Random().NextDouble(), 3)
            c.TextBoxLatSauvegarde.Text = CStr(lat) : c.TextBoxLonSauvegarde.Text = "-58.3" : c.TextBoxElevSauvegarde.Text = "10"
            Assert.Empty(Messages(Sub() c.BoutonValider.PerformClick()))

            ' Module 4 again: it is the map's nearest station to a search 0.05° from it, and it
            ' shows when picked in the list.
            c = Form()
            c.TextBox1.Text = CStr(lat + 0.05) : c.TextBox2.Text = "-58.3"
            c.Button1.PerformClick()
            Assert.Equal(nom, c.DataGridView2.Rows.Cast(Of DataGridViewRow)().OrderBy(Function(r) CDbl(r.Cells(4).Value)).First().Cells(1).Value)
            c.CleComboBox.SelectedIndex = c.CleComboBox.FindStringExact(nom)
            AssertShows(c, nom)
        Finally
            c.Hide()
        End Try
    End Sub

    <Fact>
    Public Sub SearchWithoutCoordinatesAsksForThem()
        Dim c = Form()
        Try
            c.TextBox1.Text = "46.8" : c.TextBox2.Text = ""
            Dim before = c.CleComboBox.SelectedIndex
            Assert.Equal({"You must provide valid coordinates for the project."}, Messages(Sub() c.Button1.PerformClick()))
            Assert.Equal(before, c.CleComboBox.SelectedIndex)
            Assert.Equal("46.8", c.TextBox1.Text)
        Finally
            c.Hide()
        End Try
    End Sub
End Class
