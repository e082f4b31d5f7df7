Imports Logiciel_zalbeTor

''' <summary>
''' The design-objectives file (.zalbetorM2) from FNbEcas's File menu, and the
''' whole project (.zalbetor) saved through FHome's save prompt at exit, then opened again.
''' </summary>
Public Class ProjectFileTests

    Private Shared Function TempFile(ext As String) As String
        Return IO.Path.Combine(IO.Path.GetTempPath(), "p" & Guid.NewGuid().ToString("N").Substring(0, 8) & ext)
    End Function

    ''' <summary>Module 2 by direct entry: National road, urban, 20 years, 5 million ESALs.</summary>
    Private Shared Function Objectives() As FNbEcas
        Dim h = Home(False)
        Click(h.PictureBoxModuleObjectifs)
        Dim f = Logiciel_zalbeTor.My.MyProject.Forms.FNbEcas
        f.ComboBoxTypeRoute.SelectedIndex = 1
        Ctl(Of ComboBox)(f, "ComboBoxClasseRoute").SelectedIndex = 0
        f.TextBoxDureeVie.Text = "20"
        f.CheckBoxSaisieEcas.Checked = True
        f.TextBoxSaisieEcas.Text = "5"
        Application.DoEvents()
        Return f
    End Function

    <Fact>
    Public Sub DesignObjectivesFileIsSavedAndReadBack()
        NewProject()
        Dim f = Objectives()
        Dim path = TempFile(".zalbetorM2")
        FileDialog(path, Sub() f.EnregistrersousToolStripMenuItem.PerformClick())
        Assert.True(IO.File.Exists(path), String.Join(", ", IO.Directory.GetFiles(IO.Path.GetTempPath(), "*.zalbetorM2")))
        Assert.Equal("Module 2_Objectif de conception", IO.File.ReadAllLines(path)(0))
        ' A name typed with another extension (a Windows path, as the dialog gives it there) loses
        ' only that extension to .zalbetorM2.
        Dim typed = TempFile(".txt")
        FileDialog(typed.Replace("/", "\"), Sub() f.EnregistrersousToolStripMenuItem.PerformClick())
        Assert.True(IO.File.Exists(IO.Path.ChangeExtension(typed, ".zalbetorM2")))

        f.ReinitialiserFormulaire()
        Assert.Equal(-1, f.ComboBoxTypeRoute.SelectedIndex)
        Assert.Empty(Messages(Sub() FileDialog(path, Sub() f.OuvrirToolStripMenuItem.PerformClick())))
        Assert.Equal(1, f.ComboBoxTypeRoute.SelectedIndex)
        Assert.Equal(0, Ctl(Of ComboBox)(f, "ComboBoxClasseRoute").SelectedIndex)
        Assert.Equal("20", f.TextBoxDureeVie.Text)
        Assert.True(f.CheckBoxSaisieEcas.Checked)
        Assert.Equal("5", f.TextBoxSaisieEcas.Text)
        f.Hide()
        IO.File.Delete(path)
    End Sub

    ''' <summary>
    ''' Module 2 by calculation: National rural road, DJMA 12000, D 55 %, 2 lanes, C 18 %,
    ''' default CA, J 300, 20 years, 2.5 %; the design ESALs, as typed and from its saved file.
    ''' </summary>
    <Fact>
    Public Sub CalculatedTrafficGivesItsDesignEsals()
        NewProject()
        Dim f = Objectives()
        Dim path = TempFile(".zalbetorM2")
        f.CheckBoxCalculEcas.Checked = True
        Ctl(Of ComboBox)(f, "ComboBoxClasseRoute").SelectedIndex = 1
        f.TextBoxDJMA.Text = "12000" : f.TextBoxProportionD.Text = "55"
        Ctl(Of ComboBox)(f, "ComboBoxNbVoies").SelectedIndex = 1
        f.TextBoxProportionC.Text = "18" : f.RadioButtonValeurDefault.Checked = True
        f.TextBoxNbJourJ.Text = "300" : f.TextBoxDureeVie.Text = "20" : f.TextBoxTauxAccr.Text = "2.5"
        FileDialog(path, Sub() f.EnregistrersousToolStripMenuItem.PerformClick())
        f.BoutonValiderNbEcas.PerformClick()
        Dim typed = CalculSetup.StructureObjectifConception.ParametreNBECAS
        Assert.InRange(typed, 90.5, 90.6)
        ' A rate of 0, below 0 or of text, then a new life: no factor.
        f.TextBoxTauxAccr.Text = "0" : f.TextBoxDureeVie.Text = "25"
        Assert.Equal("FA", f.LabelCalculFA.Text)
        f.TextBoxTauxAccr.Text = "-2" : f.TextBoxDureeVie.Text = "20"
        Assert.Equal("FA", f.LabelCalculFA.Text)
        f.TextBoxTauxAccr.Text = "x" : f.TextBoxDureeVie.Text = "25"
        Assert.Equal("FA", f.LabelCalculFA.Text)
        ' A life of text, then a new rate: no factor either.
        f.TextBoxDureeVie.Text = "x" : f.TextBoxTauxAccr.Text = "3"
        Assert.Equal("FA", f.LabelCalculFA.Text)
        f.TextBoxDureeVie.Text = "20" : f.TextBoxTauxAccr.Text = "2.5"
        Assert.Equal("25.54", f.LabelCalculFA.Text)
        f.TextBoxDJMA.Text = "" : Assert.Equal("______________", f.LabelCalculTotal.Text)

        ' File, New; module 2 opens the file.
        NewProject()
        Click(Home().PictureBoxModuleObjectifs)
        f = Logiciel_zalbeTor.My.MyProject.Forms.FNbEcas
        FileDialog(path, Sub() f.OuvrirToolStripMenuItem.PerformClick())
        f.BoutonValiderNbEcas.PerformClick()
        Assert.Equal(typed, CalculSetup.StructureObjectifConception.ParametreNBECAS)
        ' File, New, then direct entry: module 2 saves its direct-entry branch.
        NewProject()
        IO.File.Delete(path)
        FileDialog(path, Sub() Objectives().EnregistrersousToolStripMenuItem.PerformClick())
        Assert.Equal("UnChecked", IO.File.ReadAllLines(path)(4))
        ' A local road's R of 65 lies between the rows 60 and 70: Z -0.3885, so 5 x 10^(0.3885 x 0.45).
        Logiciel_zalbeTor.My.MyProject.Forms.FNbEcas.ComboBoxTypeRoute.SelectedIndex = 4
        Logiciel_zalbeTor.My.MyProject.Forms.FNbEcas.BoutonValiderNbEcas.PerformClick()
        Assert.InRange(CalculSetup.StructureObjectifConception.ParametreNBECAS, 7.47, 7.49)
        IO.File.Delete(path)
    End Sub

    ''' <summary>Modules 1 to 5 filled and validated from their tiles.</summary>
    Private Shared Sub FiveModules(nom As String)
        Dim h = Home(False)
        Click(h.PictureBoxModuleInformation)
        Dim info = Logiciel_zalbeTor.My.MyProject.Forms.FInformationGenerale
        info.TextBoxNomProjet.Text = nom
        info.TextBoxVille.Text = "Québec"
        info.BoutonValiderInformation.PerformClick()
        Objectives().BoutonValiderNbEcas.PerformClick()
        Click(h.PictureBoxModuleCharge)
        Dim c = Logiciel_zalbeTor.My.MyProject.Forms.FCharge
        c.ComboBox1.SelectedIndex = 1
        c.BoutonValiderCharge.PerformClick()
        ValidClimate()
        ValidStructure()
        Assert.Equal({1, 1, 1, 1, 1}, {CalculSetup.StructureModule1.Valide, CalculSetup.StructureObjectifConception.Valide, CalculSetup.StructureModule3.Valide, CalculSetup.StructureTemperature.Valide, CalculSetup.StructureChaussee.Valide})
    End Sub

    <Fact>
    Public Sub ProjectIsSavedAtExitAndOpenedAfterARestart()
        NewProject()
        FiveModules("Route 132")
        Dim h = Home()
        Dim path = TempFile(".zalbetor")
        FileDialog(path, Sub() h.EnregistrersousToolStripMenuItem.PerformClick())
        Assert.Equal("Module 1_Informations générales", IO.File.ReadAllLines(path)(0))

        ' A change, then File, Quit: the prompt's Yes saves it to the same file.
        Dim info = Logiciel_zalbeTor.My.MyProject.Forms.FInformationGenerale
        info.Show()
        info.TextBoxNomProjet.Text = "Route 133"
        info.TextBoxNote.Text = "Chaussée neuve"
        info.BoutonValiderInformation.PerformClick()
        Dim m = Messages(Sub() h.QuitterToolStripMenuItem.PerformClick(), "Yes")
        Assert.Equal(1, m.Count)
        Assert.Contains("Do you want to save the changes before closing?", m(0))
        Assert.True(h.IsDisposed)
        Dim lines = IO.File.ReadAllLines(path)
        Assert.Equal("Route 133", lines(1))
        Assert.Contains("Module 5_Structure de chaussee", lines)

        ' Start again (a new home form resets every module) and open the file.
        h = Home(False)
        Assert.NotSame(h, Nothing)
        Assert.Equal(0, CalculSetup.StructureModule1.Valide)
        m = Messages(Sub() FileDialog(path, Sub() h.OuvrirToolStripMenuItem.PerformClick()))
        Assert.Equal(1, m.Count)
        Assert.Contains("It is necessary to open each module", m(0))
        info = Logiciel_zalbeTor.My.MyProject.Forms.FInformationGenerale
        Assert.Equal("Route 133", info.TextBoxNomProjet.Text)
        Assert.Equal("Québec", info.TextBoxVille.Text)
        Assert.Equal("Chaussée neuve", info.TextBoxNote.Text)
        Dim f = Logiciel_zalbeTor.My.MyProject.Forms.FNbEcas
        Assert.Equal(1, f.ComboBoxTypeRoute.SelectedIndex)
        Assert.Equal("5", f.TextBoxSaisieEcas.Text)
        Assert.Equal("40", Logiciel_zalbeTor.My.MyProject.Forms.FCharge.TextBoxCharge.Text)
        Assert.Equal(0, Logiciel_zalbeTor.My.MyProject.Forms.FClimat.CleComboBox.SelectedIndex)
        Dim s = Logiciel_zalbeTor.My.MyProject.Forms.FStructure
        Assert.Equal(300D, s.NumericUpDownEpaisseur2.Value)
        Assert.Equal(1, Ctl(Of ComboBox)(s, "ComboBoxSolTab3").SelectedIndex)
        IO.File.Delete(path)
    End Sub
End Class
