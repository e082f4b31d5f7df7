Imports Logiciel_zalbeTor

''' <summary>
''' Modules 1 to 6 filled through their forms, the calculation started from FHome's tile,
''' the results sheet with its charts, its text export and its report.
''' </summary>
Public Class CalculationTests

    Private Shared ReadOnly Forms As Logiciel_zalbeTor.My.MyProject.MyForms = Logiciel_zalbeTor.My.MyProject.Forms

    ''' <summary>
    ''' Modules 1 to 6 as a user fills them, in English: a project name, 5 million ESALs, a dual-tire
    ''' half axle of 80 kN, four seasons of pavement temperatures (no late spring), asphalt of the
    ''' given thickness on 300 mm of granular material on soil, and the first fatigue and rutting
    ''' laws of the database.
    ''' </summary>
    Private Shared Function Home(asphalte As Decimal) As FHome
        Dim h = Ui.Home(False)

        Click(h.PictureBoxModuleInformation)
        Forms.FInformationGenerale.TextBoxNomProjet.Text = "Route 132"
        Forms.FInformationGenerale.BoutonValiderInformation.PerformClick()

        Click(h.PictureBoxModuleObjectifs)
        With Forms.FNbEcas
            .CheckBoxSaisieEcas.Checked = True
            .TextBoxSaisieEcas.Text = "5"
            .BoutonValiderNbEcas.PerformClick()
        End With

        Click(h.PictureBoxModuleCharge)
        With Forms.FCharge
            .ComboBox1.SelectedIndex = 1
            .CheckPneuDouble.Checked = True
            .CheckDemiEssieu.Checked = True
            .NumericInflation.Value = 700
            .NumericLoad.Value = 20
            .BoutonValiderCharge.PerformClick()
        End With

        Click(h.PictureBoxModuleClimat)
        With Forms.FClimat
            .TabControlTemperature.SelectedIndex = 0
            .RadioButtonRevetement.Checked = True
            .NumericUpDownAutomne.Value = 60 : .TextBoxTAutomneEnr.Text = "8"
            .NumericUpDownHivers.Value = 120 : .TextBoxTHiversEnr.Text = "-5"
            .NumericUpDownDebutPrintemps.Value = 30 : .TextBoxTDPrintempsEnr.Text = "5"
            .NumericUpDownFinPrintemps.Value = 0
            .NumericUpDownEte.Value = 155 : .TextBoxTEteEnr.Text = "25"
            .BoutonValider.PerformClick()
        End With

        Click(h.PictureBoxModuleStructure)
        ValidStructure(asphalte)

        Click(h.PictureBoxModuleEndommagement)
        With Forms.FLoiEndommagement
            .ComboBoxFatigue.SelectedIndex = 0
            .ComboBoxOrniere.SelectedIndex = 0
            .BoutonValider.PerformClick()
        End With
        ' The pointer comes back onto the home screen.
        MouseEnter(h.TableLayoutPanelAccueil)
        Return h
    End Function

    ''' <summary>Starts the calculation from FHome's tile; returns the results sheet it opens.</summary>
    Private Shared Function Calculate(h As FHome) As FFeuilleResultat
        Assert.True(h.PictureBoxLancerCalcul.Enabled)
        Click(h.PictureBoxLancerCalcul)
        Application.DoEvents()
        Return Forms.FFeuilleResultat
    End Function

    ''' <summary>Closes the sheet with its own button and hides FHome, whatever the test did.</summary>
    Private Shared Sub Done(h As FHome)
        If Application.OpenForms.OfType(Of FFeuilleResultat)().Any() Then Forms.FFeuilleResultat.ButtonQuitter.PerformClick()
        h.Hide()
    End Sub

    ''' <summary>Leading number of a label such as "450.104 (in millions of ESAL's)".</summary>
    Private Shared Function Nombre(l As Label) As Double
        Return Val(l.Text)
    End Function

    <Fact>
    Public Sub CalculationFillsTheResultsSheetWithFiniteLivesAndCharts()
        Dim h = Home(100)
        Try
            Assert.Equal(1, CalculSetup.StructureLoiEndommagement.Valide)
            Dim r = Calculate(h)
            Assert.True(r.Visible)
            Assert.False(Application.OpenForms.OfType(Of FCalculEnCours)().Any(Function(f) f.Visible))
            ' English captions.
            Assert.Equal("Calculation results", r.Text)
            Assert.Equal("Generate a report", r.ButtonReport.Text)

            ' Lives in millions of ESALs, finite and positive, fatigue and rutting alike.
            For Each l In {r.LabelEcasFatigue, r.LabelEcasOrniere}
                Assert.EndsWith("(in millions of ESAL's)", l.Text)
                Assert.InRange(Nombre(l), 0.001, Double.MaxValue)
            Next
            Assert.InRange(ModuleZalreno.Nd_season(0), 0.001, Double.MaxValue)
            Assert.InRange(ModuleZalreno.Nf_season(0), 0.001, Double.MaxValue)
            Assert.EndsWith("(in %)", r.LabeltexteVieOrniereSaison5.Text)

            ' Charts: summer is the fourth season entered and is drawn as summer; late spring,
            ' left out, has no damage.
            Dim orniere = r.Chart_session.Series("Orniérage").Points
            Assert.Equal(ModuleZalreno.Nd_season(5), orniere(4).YValues(0))
            Assert.True(orniere(4).YValues(0) > 0)
            Assert.Equal(0.0, orniere(3).YValues(0))
            Dim temperatures = r.ChartTemp.Series("SerieAsfalto").Points
            Assert.Equal(4, temperatures.Count)
            Assert.Equal(25.0, temperatures(3).YValues(0))
            Assert.Equal(3, r.ChartStructure.Series.Count)
        Finally
            Done(h)
        End Try
    End Sub

    <Fact>
    Public Sub ThickerAsphaltGivesLongerLives()
        Dim h = Home(100)
        Try
            Dim r = Calculate(h)
            Dim fatigue100 = Nombre(r.LabelEcasFatigue), orniere100 = Nombre(r.LabelEcasOrniere)
            r.ButtonQuitter.PerformClick()

            ' The user changes the asphalt thickness in module 5 and starts again.
            Click(h.PictureBoxModuleStructure)
            Forms.FStructure.NumericUpDownEpaisseur1.Value = 150
            Application.DoEvents()
            Forms.FStructure.BoutonValiderStructure.PerformClick()
            Assert.Equal(150.0, CalculSetup.StructureChaussee.EpaisseurCouche(1))
            MouseEnter(h.TableLayoutPanelAccueil)
            r = Calculate(h)
            Assert.True(Nombre(r.LabelEcasFatigue) > fatigue100, r.LabelEcasFatigue.Text & " <= " & fatigue100)
            Assert.True(Nombre(r.LabelEcasOrniere) > orniere100, r.LabelEcasOrniere.Text & " <= " & orniere100)
        Finally
            Done(h)
        End Try
    End Sub

    ''' <summary>Module 3's Tools › frequency: 25 Hz imposed there is the frequency module 3 stores.</summary>
    <Fact>
    Public Sub ImposedFrequencyIsStoredByModule3()
        NewProject()
        Click(Ui.Home(False).PictureBoxModuleCharge)
        Forms.FCharge.OptionsToolStripMenuItem.PerformClick()
        With Forms.FFrequenceSollicitation
            .RadioButtonImposerFrequence.Checked = True
            .NumericUpDownFrequence.Value = 25
            .BoutonValider.PerformClick()
        End With
        Forms.FCharge.BoutonValiderCharge.PerformClick()
        Assert.Equal(25.0, CalculSetup.StructureModule3.FrequenceSollicitation)
        NewProject()
    End Sub

    ''' <summary>Module 3: single tires at the least load, 10 kN, then dual tires keep 10 kN.</summary>
    <Fact>
    Public Sub DualTiresKeepTheLeastLoad()
        NewProject()
        Click(Ui.Home(False).PictureBoxModuleCharge)
        With Forms.FCharge
            .ComboBox1.SelectedIndex = 1
            .CheckPneuSimple.Checked = True
            .NumericLoad.Value = 10
            .CheckPneuDouble.Checked = True
            Assert.Equal(10D, .NumericLoad.Value)
        End With
        NewProject()
    End Sub

    ''' <summary>11R22.5 duals 34 cm apart on a 250 cm full axle: the right pair mirrors the left.</summary>
    <Fact>
    Public Sub DualTiresOfAFullAxleReachTheSolverSymmetric()
        Dim h = Home(100)
        Try
            Click(h.PictureBoxModuleCharge)
            With Forms.FCharge
                .CheckEssieuComplet.Checked = True
                .TextDistTires1.Value = 34
                .TextDistAxle.Value = 250
                .BoutonValiderCharge.PerformClick()
            End With
            MouseEnter(h.TableLayoutPanelAccueil)
            Calculate(h)
            Dim x = CalculSetup.CallAC(1).TireX
            Assert.Equal({0.0, 340.0}, {x(1), x(2)})
            Assert.Equal(x(4) - 340.0, x(3))
        Finally
            Done(h)
        End Try
    End Sub

    <Fact>
    Public Sub ExportWritesTheResultsToTheChosenTextFile()
        Dim h = Home(100)
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "j19-" & Guid.NewGuid().ToString("N") & ".txt")
        Try
            Dim r = Calculate(h)
            ' The user types a file name in the Save dialog and clicks Save.
            FileDialog(path, Sub() r.ButtonExporter.PerformClick())
            Dim texte = IO.File.ReadAllText(path)
            Assert.Contains("Project name: Route 132", texte)
            Assert.Contains("Season n° 4 : Summer", texte)
            Assert.Contains(r.LabelEcasFatigueText.Text & r.LabelEcasFatigue.Text, texte)
            Assert.Contains(r.LabelEcasOrniereText.Text & r.LabelEcasOrniere.Text, texte)
        Finally
            Done(h)
            IO.File.Delete(path)
        End Try
    End Sub

    <Fact>
    Public Sub ReportGivesTheResultsText()
        Dim h = Home(100)
        Dim rapport = IO.Path.Combine(IO.Path.GetTempPath(), "Rapport.txt")
        Try
            IO.File.Delete(rapport)
            Dim r = Calculate(h)
            ' Where no viewer can open the report, a message names the file; it is closed here.
            Messages(Sub() r.ButtonReport.PerformClick())
            Application.DoEvents()
            Dim texte = IO.File.ReadAllText(rapport)
            Assert.Contains("Project name: Route 132", texte)
            Assert.Contains(r.LabelEcasOrniereText.Text & r.LabelEcasOrniere.Text, texte)
            Assert.True(r.Visible)
        Finally
            Done(h)
        End Try
    End Sub
End Class
