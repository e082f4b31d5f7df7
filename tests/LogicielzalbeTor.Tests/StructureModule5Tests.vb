Imports Logiciel_zalbeTor

''' <summary>
''' Module 5 (FStructure): layers chosen in the combos, a gap between layers,
''' the VALIDATE button, and a structure written by 001's own writers then read back.
''' </summary>
Public Class StructureModule5Tests

    ''' <summary>
    ''' Tests for module 5, run against the one FStructure instance that the My.Forms collection
    ''' keeps. Form prepares that instance for each test: it sets English, shows the form and
    ''' empties all ten layer combos, so layers left by an earlier test don't leak in. Couche and
    ''' Ctl reach the controls, and Errors gathers the visible error texts to use as assertion
    ''' messages. Each test fills layers, then calls ValidarEstructura or the VALIDATE button, which
    ''' fill CalculSetup.StructureChaussee and ModuleZalreno. A structure is then written, either
    ''' through the menu with FileDialog or with SauvegarderModule5_Structure, and read back into a
    ''' freshly emptied form. Tests hide the form at the end instead of closing it.
    ''' </summary>
    Private Shared Function Form() As FStructure
        Language(False)
        Dim s = Logiciel_zalbeTor.My.MyProject.Forms.FStructure
        s.Show()
        For i = 1 To 10
            ' Index -1 leaves a row without material. ValidStructure clears the same ten rows
            ' again before it fills three of them.
            Couche(s, i).SelectedIndex = -1
        Next
        Return s
    End Function

    Private Shared Function Couche(s As FStructure, i As Integer) As ComboBox
        ' The Controls(key) indexer searches only the direct children of GroupBoxMateriau. Unlike
        ' Ctl, it does not recurse.
        Return DirectCast(s.GroupBoxMateriau.Controls("ComboBoxCouche" & i), ComboBox)
    End Function

    ''' <summary>
    ''' Reads LabelErreur1 to LabelErreur8 and joins the visible ones, each followed by a line feed.
    ''' It returns an empty string when none is shown, so a passing Assert.True carries an empty
    ''' message.
    ''' </summary>
    Private Shared Function Errors(s As FStructure) As String
        Dim t = ""
        For i = 1 To 8
            ' Each of the eight labels must be a direct child of GroupBoxInformation, or l is
            ' Nothing and reading Visible throws.
            Dim l = s.GroupBoxInformation.Controls("LabelErreur" & i)
            If l.Visible Then t &= l.Text & vbLf
        Next
        Return t
    End Function

    <Fact>
    Public Sub GapBetweenLayersShowsARedError()
        Dim s = Form()
        ' Combo indexes used throughout: 0 asphalt, 1 granular, 2 soil, 3 the other layer type.
        ' Row 2 is left empty, which makes the gap.
        Couche(s, 1).SelectedIndex = 0
        Couche(s, 3).SelectedIndex = 2
        Application.DoEvents()
        ' Returns False and reports on the first error label, which names the layer after the gap.
        Assert.False(s.ValidarEstructura())
        Assert.True(s.LabelErreur1.Visible)
        Assert.Equal(Color.Red, s.LabelErreur1.ForeColor)
        Assert.Contains("Layer3", s.LabelErreur1.Text)
        s.Hide()
    End Sub

    <Fact>
    Public Sub ValidateStoresTheStructureAndTurnsTheLightGreen()
        Form()
        ' ValidStructure clicks VALIDATE and already asserts Valide = 1. The assertions below
        ' check what validation does beyond that flag.
        ValidStructure()
        Assert.False(Logiciel_zalbeTor.My.MyProject.Forms.FStructure.Visible)
        Dim h = Logiciel_zalbeTor.My.MyProject.Forms.FHome
        Assert.True(h.PictureBoxModuleGel.Enabled)
        Assert.True(h.PictureBoxModuleEndommagement.Enabled)
        ' Typical values (level 3) are not split into sub-layers.
        With CalculSetup.StructureChaussee
            ' 3 layers: asphalt 100 mm, granular 300 mm and soil, kept as chosen.
            Assert.Equal(3, .NCouche)
            Assert.Equal("Asphalt mixture", .MateriauCouche(1))
            Assert.Equal("Granular material", .MateriauCouche(2))
            Assert.Equal("Soil", .MateriauCouche(3))
            ' These arrays are indexed from 1, in the same order as the combo rows.
            Assert.Equal(100.0, .EpaisseurCouche(1))
            Assert.Equal(3.0, .NiveauCouche(2))
        End With
        Assert.Equal(3, ModuleZalreno.NbcoucheGel)
        ' IRI_Hbb takes the asphalt thickness, 100 mm here.
        Assert.Equal(100.0, ModuleZalreno.IRI_Hbb)
        Assert.StartsWith("Module 5_Structure de chaussee", EnregistrementFichierText.EcritureStructureChaussee.EcritureStructure)
    End Sub

    Private Shared Sub AssertThreeLayers(s As FStructure)
        ' These are the values that ValidStructure sets.
        Assert.Equal(0, Couche(s, 1).SelectedIndex)
        Assert.Equal(1, Couche(s, 2).SelectedIndex)
        Assert.Equal(2, Couche(s, 3).SelectedIndex)
        Assert.Equal(-1, Couche(s, 4).SelectedIndex)
        Assert.Equal(100D, s.NumericUpDownEpaisseur1.Value)
        Assert.Equal(300D, s.NumericUpDownEpaisseur2.Value)
        Assert.True(Ctl(Of CheckBox)(s, "CheckBoxNiveau3Tab1").Checked)
        Assert.Equal(250D, Ctl(Of NumericUpDown)(s, "NumericUpDownNiveau3GranulaireTab2").Value)
        Assert.Equal(40D, Ctl(Of NumericUpDown)(s, "NumericUpDownNiveau3SolModuleTab3").Value)
        Assert.Equal(1, Ctl(Of ComboBox)(s, "ComboBoxSolTab3").SelectedIndex)
    End Sub

    <Fact>
    Public Sub StructureFileIsSavedAndOpenedThroughTheMenu()
        Dim s = Form()
        ' The form's own New item runs first, then ValidStructure fills and validates.
        s.NouveauToolStripMenuItem.PerformClick()
        ValidStructure()
        ' A base name without an extension, with the suffixes a, b and c giving three separate
        ' files.
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "j10-" & Guid.NewGuid().ToString("N"))
        ' With no file named yet, Save still opens the dialog, and the a file is written.
        FileDialog(path & "a.zalbetorM5", Sub() s.EnregistrerToolStripMenuItem.PerformClick())
        FileDialog(path & "b.zalbetorM5", Sub() s.EnregistrersousToolStripMenuItem.PerformClick())
        Assert.True(IO.File.Exists(path & "a.zalbetorM5"))
        ' Save as under a name typed with another extension (a Windows path, as the dialog gives
        ' it there): only that extension gives way to .zalbetorM5.
        FileDialog((path & "c.txt").Replace("/", "\"), Sub() s.EnregistrersousToolStripMenuItem.PerformClick())
        ' The dialog received the backslash path, yet the file appears at the slash path with only
        ' .txt replaced.
        Assert.True(IO.File.Exists(path & "c.zalbetorM5"))

        ' Emptied again, so any layers shown below come only from the b file.
        s = Form()
        FileDialog(path & "b.zalbetorM5", Sub() s.OuvrirToolStripMenuItem.PerformClick())
        AssertThreeLayers(s)
        Assert.True(s.ValidarEstructura(), Errors(s))
        s.Hide()
        IO.File.Delete(path & "a.zalbetorM5") : IO.File.Delete(path & "b.zalbetorM5") : IO.File.Delete(path & "c.zalbetorM5")
    End Sub

    <Fact>
    Public Sub AsphaltIsSubdividedAndTheDrainingLayerLeavesTheStructure()
        Dim s = Form()
        ' Asphalt 150 mm with the Witczak model (level 1), a draining layer, granular, soil.
        Couche(s, 1).SelectedIndex = 0 : s.NumericUpDownEpaisseur1.Value = 150
        Ctl(Of ComboBox)(s, "ComboBoxEnrobéTab1").SelectedIndex = 0
        Ctl(Of ComboBox)(s, "ComboBoxBitumeTab1").SelectedIndex = 0
        Ctl(Of CheckBox)(s, "CheckBoxNiveau1Tab1").Checked = True
        Ctl(Of RadioButton)(s, "RadioButtonNiveau1WitTab1").Checked = True
        For Each t In {"Delta", "Alpha", "Beta", "Gamma", "Coeffa1", "Coeffa2"}
            Ctl(Of TextBox)(s, "TextBoxNiveau1" & t & "Tab1").Text = "1"
        Next
        ' Row 2 uses the other layer type (index 3), 100 mm, marked as draining.
        Couche(s, 2).SelectedIndex = 3 : s.NumericUpDownEpaisseur2.Value = 100
        Ctl(Of RadioButton)(s, "RadioButtonCoucheDrainanteTab2").Checked = True
        ' Spring factor with drainage: 0.82 x (1 + 15.7 % gain x 25 % of the time saturated).
        Assert.Equal("0.852", Ctl(Of TextBox)(s, "Text_FactorS_dr_FPTab2").Text)
        Couche(s, 3).SelectedIndex = 1 : s.NumericUpDownEpaisseur3.Value = 200
        Ctl(Of ComboBox)(s, "ComboBoxGranulaireTab3").SelectedIndex = 0
        Ctl(Of CheckBox)(s, "CheckBoxNiveau3GranulaireTab3").Checked = True
        Ctl(Of NumericUpDown)(s, "NumericUpDownNiveau3GranulaireTab3").Value = 250
        ' The soil is the bottom layer and takes a thickness of 0, as in ValidStructure.
        Couche(s, 4).SelectedIndex = 2 : s.NumericUpDownEpaisseur4.Value = 0
        Ctl(Of ComboBox)(s, "ComboBoxSolTab4").SelectedIndex = 0
        Ctl(Of CheckBox)(s, "CheckBoxNiveau3SolTab4").Checked = True
        Ctl(Of NumericUpDown)(s, "NumericUpDownNiveau3SolModuleTab4").Value = 40
        Application.DoEvents()
        Assert.True(s.ValidarEstructura(), Errors(s))

        ' The 150 mm becomes 15 + 20 + 25 + 90 mm, which sums back to 150.
        Assert.Equal(New Double() {15, 20, 25, 90}, s.subdivide(150, "Asphalt mixture"))
        With CalculSetup.StructureChaussee
            ' 6 = four asphalt sub-layers, then granular and soil. The draining layer holds no
            ' entry, so granular moves up to 5.
            Assert.Equal(6, .NCouche)
            Assert.Equal(New Double() {15, 20, 25, 90}, .EpaisseurCouche.Skip(1).Take(4).ToArray())
            Assert.Equal("Granular material", .MateriauCouche(5))
            Assert.Equal("Soil", .MateriauCouche(6))
        End With
        ' Index 5 is where the draining layer would follow the four sub-layers.
        Assert.Equal(5, ModuleZalreno.DrainingLayer)
        ' The count matches the plain three-layer structure, so the draining layer is not counted.
        Assert.Equal(3, ModuleZalreno.NbcoucheGel)

        ' The written structure leaves the draining layer out; read back, the other layers follow
        ' one another.
        s.BoutonValiderStructure.PerformClick()
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "j10d-" & Guid.NewGuid().ToString("N") & ".zalbetorM5")
        ' Writes from the state just validated by the button click above. The next line reads the
        ' file back.
        EnregistrementFichierText.SauvegarderModule5_Structure(path, "")
        s = Form()
        ' The file's lines go straight to the reader, with no open dialog.
        s.abrir_estructura_Zalreno(IO.File.ReadAllLines(path).ToList())
        Assert.Equal(0, Couche(s, 1).SelectedIndex)
        Assert.Equal(150D, s.NumericUpDownEpaisseur1.Value)
        Assert.True(Ctl(Of RadioButton)(s, "RadioButtonNiveau1WitTab1").Checked)
        Assert.Equal("1", Ctl(Of TextBox)(s, "TextBoxNiveau1Coeffa2Tab1").Text)
        Assert.Equal(1, Couche(s, 2).SelectedIndex)
        Assert.Equal(2, Couche(s, 3).SelectedIndex)
        Assert.Equal(-1, Couche(s, 4).SelectedIndex)
        ' An "Autre couche" row (25 to 100 mm) can become granular again (300 mm).
        Couche(s, 2).SelectedIndex = 3
        Couche(s, 2).SelectedIndex = 1
        Assert.Equal(300D, s.NumericUpDownEpaisseur2.Value)
        ' A letter in the asphalt's a2, then validated from layer 3's tab: layer 1 is still sent
        ' to the warning at the bottom of its tab.
        s.TabCouche.SelectedTab = s.Tab1
        ' The letter o stands in a number field.
        Ctl(Of TextBox)(s, "TextBoxNiveau1Coeffa2Tab1").Text = "1o"
        s.TabCouche.SelectedTab = s.Tab3
        ' Validation runs with tab 3 selected, yet the error still names layer 1.
        Assert.False(s.ValidarEstructura())
        Assert.Contains("Couche 1- Correct the errors listed at the bottom of the tab", Errors(s))
        s.Hide()
        IO.File.Delete(path)
    End Sub

    <Fact>
    Public Sub AnOtherLayerBecomesAsphaltOfAnyThickness()
        Dim s = Form()
        For i = 1 To 10
            ' A row first becomes the other layer type, whose thickness range is 25 to 100 mm, and
            ' is then switched to asphalt.
            Couche(s, i).SelectedIndex = 3
            Couche(s, i).SelectedIndex = 0
            ' Setting 150 would throw ArgumentOutOfRangeException if the switch to asphalt kept
            ' the 25 to 100 mm range.
            Ctl(Of NumericUpDown)(s, "NumericUpDownEpaisseur" & i).Value = 150
        Next
        ' Nothing is asserted, so the test passes when none of the ten rows throws.
        s.Hide()
    End Sub

    <Fact>
    Public Sub LaboratoryAndCbrValuesAreReadBack()
        Dim s = Form()
        Couche(s, 1).SelectedIndex = 0 : s.NumericUpDownEpaisseur1.Value = 100
        Ctl(Of ComboBox)(s, "ComboBoxEnrobéTab1").SelectedIndex = 0
        Ctl(Of ComboBox)(s, "ComboBoxBitumeTab1").SelectedIndex = 0
        Ctl(Of CheckBox)(s, "CheckBoxNiveau3Tab1").Checked = True
        ' Granular layer, level 1 (laboratory k1 to k3); soil, level 2 by CBR.
        Couche(s, 2).SelectedIndex = 1 : s.NumericUpDownEpaisseur2.Value = 200
        Ctl(Of ComboBox)(s, "ComboBoxGranulaireTab2").SelectedIndex = 0
        Ctl(Of CheckBox)(s, "CheckBoxNiveau1GranulaireTab2").Checked = True
        Ctl(Of TextBox)(s, "TextBoxNiveau1GranulaireK1LabTab2").Text = "1500"
        Ctl(Of TextBox)(s, "TextBoxNiveau1GranulaireK2LabTab2").Text = "0.5"
        Ctl(Of TextBox)(s, "TextBoxNiveau1GranulaireK3LabTab2").Text = "-0.2"
        Couche(s, 3).SelectedIndex = 2 : s.NumericUpDownEpaisseur3.Value = 0
        Ctl(Of ComboBox)(s, "ComboBoxSolTab3").SelectedIndex = 0
        Ctl(Of CheckBox)(s, "CheckBoxNiveau2SolTab3").Checked = True
        Ctl(Of RadioButton)(s, "RadioButtonNiveau2CBRSolTab3").Checked = True
        Ctl(Of TextBox)(s, "TextBoxNiveau2SolCBRTab3").Text = "8"
        Application.DoEvents()
        Assert.True(s.ValidarEstructura(), Errors(s))
        ' The button stores the structure that SauvegarderModule5_Structure writes next.
        s.BoutonValiderStructure.PerformClick()
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "j10l-" & Guid.NewGuid().ToString("N") & ".zalbetorM5")
        EnregistrementFichierText.SauvegarderModule5_Structure(path, "")

        s = Form()
        s.abrir_estructura_Zalreno(IO.File.ReadAllLines(path).ToList())
        Assert.Equal(1, Couche(s, 2).SelectedIndex)
        Assert.True(Ctl(Of CheckBox)(s, "CheckBoxNiveau1GranulaireTab2").Checked)
        ' CStr follows the current culture, so the expected text uses the same decimal separator
        ' as the reader.
        Assert.Equal(CStr(-0.2), Ctl(Of TextBox)(s, "TextBoxNiveau1GranulaireK3LabTab2").Text)
        Assert.Equal(2, Couche(s, 3).SelectedIndex)
        Assert.True(Ctl(Of RadioButton)(s, "RadioButtonNiveau2CBRSolTab3").Checked)
        Assert.Equal("8", Ctl(Of TextBox)(s, "TextBoxNiveau2SolCBRTab3").Text)
        Assert.True(s.ValidarEstructura(), Errors(s))
        ' Letters in the granular k1 and in the soil's CBR, then validated from layer 1's tab:
        ' layers 2 and 3 are still sent to the warning at the bottom of their tabs.
        s.TabCouche.SelectedTab = s.Tab2
        ' Letters in both fields, each typed while its own tab is selected.
        Ctl(Of TextBox)(s, "TextBoxNiveau1GranulaireK1LabTab2").Text = "15o0"
        s.TabCouche.SelectedTab = s.Tab3
        Ctl(Of TextBox)(s, "TextBoxNiveau2SolCBRTab3").Text = "8o"
        s.TabCouche.SelectedTab = s.Tab1
        ' Validating from tab 1 still names both layers 2 and 3.
        Assert.False(s.ValidarEstructura())
        Assert.Contains("Couche 2- Correct the errors listed at the bottom of the tab", Errors(s))
        Assert.Contains("Couche 3- Correct the errors listed at the bottom of the tab", Errors(s))
        s.Hide()
        IO.File.Delete(path)
    End Sub
End Class
