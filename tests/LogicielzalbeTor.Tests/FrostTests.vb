Imports Logiciel_zalbeTor

''' <summary>
''' Module 7 (FGel) from FHome's frost tile, with each of its three climate methods,
''' and the export of the SSR table.
''' </summary>
Public Class FrostTests

    ''' <summary>A new project with a valid structure and climate, FGel opened by its tile.</summary>
    Private Shared Function Frost() As FGel
        NewProject()
        Dim h = Home(False)
        ValidStructure()
        ValidClimate()
        Click(h.PictureBoxModuleGel)
        Dim g = Logiciel_zalbeTor.My.MyProject.Forms.FGel
        Assert.True(g.Visible)
        Return g
    End Function

    Private Shared Function Depth(g As FGel) As Double
        Application.DoEvents()
        Return CalculSetup.StructureGel.ResultatProfondeur
    End Function

    <Fact>
    Public Sub FrostTileBeforeTheClimateGivesItsMessage()
        NewProject()
        Dim h = Home(False)
        ValidStructure()
        Assert.True(h.PictureBoxModuleGel.Enabled)
        Assert.Equal({"Attention: You must indicate the climatic data before performing this analysis."}, Messages(Sub() Click(h.PictureBoxModuleGel)))
        Assert.False(Logiciel_zalbeTor.My.MyProject.Forms.FGel.Visible)
    End Sub

    <Fact>
    Public Sub SineMethodGivesFrostDepthAndValidates()
        Dim g = Frost()
        Assert.Equal("TabMethode1", g.TabMethodeCalculGel.SelectedTab.Name)
        Assert.True(g.DataGridView1.Rows.Count > 50)
        Dim z = Depth(g)
        Assert.InRange(z, 0.5, 3.0)
        ' A frost-susceptible silt (segregation potential) heaves.
        Ctl(Of NumericUpDown)(g, "NumericUpDownSPo3").Value = 3
        g.BoutonValider.PerformClick()
        Assert.False(g.Visible)
        Assert.Equal(1, CalculSetup.StructureGel.Valide)
        Assert.Equal(1, ModuleZalreno.calculoGel)
        Assert.True(CalculSetup.StructureGel.ResultatSoulevement > 0)
        ' VALIDATE keeps the layer thicknesses it was given by the structure.
        Assert.Equal({100.0, 300.0}, CalculSetup.StructureGel.EpaisseurCouche.Skip(1).Take(2).ToArray())
        Assert.Equal(100D, Logiciel_zalbeTor.My.MyProject.Forms.FStructure.NumericUpDownEpaisseur1.Value)
        Assert.StartsWith(Math.Round(CalculSetup.StructureGel.ResultatProfondeur, 3).ToString(), Logiciel_zalbeTor.My.MyProject.Forms.FFeuilleResultat.LabelResultatPenetration.Text)
    End Sub

    <Fact>
    Public Sub EachStepIsListedOnce()
        Dim g = Frost()
        ' The front crosses two layer bottoms; each step is one row, none repeated as the day's end.
        Dim rows = g.DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.Value)))).ToList()
        Assert.NotEmpty(rows)
        Assert.Empty(rows.Skip(1).Where(Function(r, i) r = rows(i)))
        g.Hide()
    End Sub

    <Fact>
    Public Sub MonthlyMethodFreezesDeeperWithALargerIndex()
        Dim g = Frost()
        g.TabMethodeCalculGel.SelectedTab = g.TabMethode2
        Dim durees = {30, 31, 31, 28, 31, 30}
        Dim indices = {50, 250, 400, 350, 150, 20}
        For i = 1 To 6
            Ctl(Of TextBox)(g, "TextBoxDureeMois" & i).Text = durees(i - 1).ToString()
            Ctl(Of TextBox)(g, "TextBoxIGairMois" & i).Text = (indices(i - 1) \ 2).ToString()
        Next
        Dim z1 = Depth(g)
        Assert.Equal("-6.25", Ctl(Of TextBox)(g, "TextBoxTemperatureMois4").Text.Replace(",", "."))
        For i = 1 To 6
            Ctl(Of TextBox)(g, "TextBoxIGairMois" & i).Text = indices(i - 1).ToString()
        Next
        Dim z2 = Depth(g)
        Assert.InRange(z1, 0.2, 3.0)
        Assert.True(z2 > z1, z2 & " <= " & z1)
        ' A month of 30.5 days counts 30 whole days, and the next month follows on.
        Ctl(Of TextBox)(g, "TextBoxDureeMois1").Text = (30.5).ToString()
        Assert.Equal("181", Ctl(Of TextBox)(g, "TextBoxDureeGelTotalMethode2").Text)
        g.Hide()
    End Sub

    <Fact>
    Public Sub DailyWeatherFileIsReadAndComputed()
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "meteo-" & Guid.NewGuid().ToString("N") & ".txt")
        ' A header line and a line of three columns are skipped; 120 days of 24 h remain.
        Dim lines As New List(Of String) From {"heures" & vbTab & "Tair", "24" & vbTab & "1" & vbTab & "2"}
        For d = 1 To 120
            lines.Add("24" & vbTab & (1 - 14 * Math.Sin(Math.PI * d / 120)).ToString("0.0", Globalization.CultureInfo.InvariantCulture))
        Next
        IO.File.WriteAllLines(path, lines)
        Dim g = Frost()
        g.TabMethodeCalculGel.SelectedTab = g.TabMethode3
        FileDialog(path, Sub() g.ButtonMeteo.PerformClick())
        Assert.Equal(121, g.DataGridViewMethode3.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        ' Ts = Tair x n (0.9); day 60 is the coldest (-13.0).
        Assert.Equal("-11.70", CStr(g.DataGridViewMethode3.Rows(60).Cells(3).Value).Replace(",", "."))
        Assert.InRange(Depth(g), 0.5, 3.0)
        g.Hide()
        IO.File.Delete(path)
    End Sub

    <Fact>
    Public Sub ExportWritesTheSsrTable()
        Dim g = Frost()
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "SSR.txt")
        IO.File.Delete(file)
        ' Under Mono, Process.Start refuses a document that is not executable: the table is
        ' written and its place told.
        Dim lines = IO.File.ReadAllLines(Messages(Sub() g.ButtonExport.PerformClick()).Single().Replace("The SSR file was saved in: ", ""))
        Assert.Equal({"Jour", "Tp", "Z", "h", "ThBal"}, lines(0).Split(ControlChars.Tab).Where(Function(x) x <> "").ToArray())
        Assert.Equal(g.DataGridView1.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow), lines.Length - 1)
        g.Hide()
    End Sub
End Class
