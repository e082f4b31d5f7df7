Imports Logiciel_zalbeTor

''' <summary>
''' J20-J22 and J27: the design-objectives file (.zalbetorM2) from FNbEcas's File menu, and the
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
        NextFileDialog(path)
        f.EnregistrersousToolStripMenuItem.PerformClick()
        Assert.True(IO.File.Exists(path), String.Join(", ", IO.Directory.GetFiles(IO.Path.GetTempPath(), "*.zalbetorM2")))
        Assert.Equal("Module 2_Objectif de conception", IO.File.ReadAllLines(path)(0))

        f.ReinitialiserFormulaire()
        Assert.Equal(-1, f.ComboBoxTypeRoute.SelectedIndex)
        NextFileDialog(path)
        Dim m = NextMessage()
        f.OuvrirToolStripMenuItem.PerformClick()
        Assert.Empty(m)
        Assert.Equal(1, f.ComboBoxTypeRoute.SelectedIndex)
        Assert.Equal(0, Ctl(Of ComboBox)(f, "ComboBoxClasseRoute").SelectedIndex)
        Assert.Equal("20", f.TextBoxDureeVie.Text)
        Assert.True(f.CheckBoxSaisieEcas.Checked)
        Assert.Equal("5", f.TextBoxSaisieEcas.Text)
        f.Hide()
        IO.File.Delete(path)
    End Sub
End Class
