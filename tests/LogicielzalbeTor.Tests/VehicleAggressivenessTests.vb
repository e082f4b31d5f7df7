Imports Logiciel_zalbeTor
Imports Logiciel_zalbeTor.donnee_logicielDataSetTableAdapters

''' <summary>
''' Module 2 › vehicle aggressiveness (FECAS) from a heavy-vehicle count, and its
''' vehicle database (FBaseDonneeVehicule, FBaseDonneeVehiculeAjout), saved to the test folder's
''' copy of the database.
''' </summary>
Public Class VehicleAggressivenessTests

    ' The vehicles as the database holds them now.
    Private Shared Function Vehicules() As donnee_logicielDataSet.ClassesVehiculeDataTable
        Dim ds As New donnee_logicielDataSet()
        Call New ClassesVehiculeTableAdapter().Fill(ds.ClassesVehicule)
        Return ds.ClassesVehicule
    End Function

    ' FECAS opened as module 2 opens it: the "calculation tool" choice of FNbEcas.
    Private Shared Function Ecas() As FECAS
        Language(False)
        Dim n = Logiciel_zalbeTor.My.MyProject.Forms.FNbEcas
        n.Show()
        n.RadioButtonOutilCalcul.Checked = True
        n.RadioButtonOutilCalcul.PerformClick()
        Application.DoEvents()
        Return Logiciel_zalbeTor.My.MyProject.Forms.FECAS
    End Function

    <Fact>
    Public Sub VehiclesPickedOnTwoTabsGiveTheMeanFactorToModule2()
        Dim f = Ecas()
        Try
            f.NouveauToolStripMenuItem.PerformClick()
            Dim v = Vehicules()
            f.ComboBox1.SelectedIndex = 0
            f.TextBoxQ1.Text = "10"
            f.ComboBox2.SelectedIndex = 2
            f.TextBoxQ2.Text = "5"
            Assert.Equal(v(0).ECAS, CDbl(f.TextBoxCAM1.Text))
            Assert.Equal(v(2).ECAS, CDbl(f.TextBoxCAM2.Text))
            ' Each vehicle's tab shows its name and axle loads.
            Assert.Equal(v(2).Nom_du_véhicule, f.TextBoxNomTab2.Text)
            Assert.Equal(v(2).Charge_essieu_1, CDbl(f.TextBoxPoids1tab2.Text))

            ' The same vehicle twice is pointed out.
            f.ComboBox3.SelectedIndex = 0
            Assert.True(f.Labelwarningvehicule.Visible)
            f.ComboBox3.SelectedIndex = 1
            Assert.False(f.Labelwarningvehicule.Visible)

            Dim mean = Math.Round((10 * v(0).ECAS + 5 * v(2).ECAS) / 15, 2)
            Assert.Equal(mean, CDbl(f.TextBoxCAMT.Text))
            ' A negative count is refused and leaves the mean as it was.
            f.TextBoxQ3.Text = "-5"
            Assert.Equal(mean, CDbl(f.TextBoxCAMT.Text))
            f.TextBoxQ3.Text = "0"
            f.BoutonValider.PerformClick()
            Assert.False(f.Visible)
            Dim n = Logiciel_zalbeTor.My.MyProject.Forms.FNbEcas
            Assert.Equal(mean, CDbl(n.TextBoxOutilCalcul.Text))
            Assert.Equal(n.TextBoxOutilCalcul.Text, n.LabelCalculCA.Text)
        Finally
            f.Hide()
            Logiciel_zalbeTor.My.MyProject.Forms.FNbEcas.Hide()
        End Try
    End Sub

    <Fact>
    Public Sub AVehicleIsChangedAndAnotherAddedInTheDatabase()
        Dim f = Ecas()
        ' Tools › Modify the database: the grid of every vehicle.
        f.OuvrirLaBaseDeDonnéesToolStripMenuItem.PerformClick()
        Dim b = Logiciel_zalbeTor.My.MyProject.Forms.FBaseDonneeVehicule
        Try
            Application.DoEvents()
            Assert.Equal(Vehicules().Count, b.DataGridViewVehicule.RowCount)
            Dim nom = CStr(b.DataGridViewVehicule.Rows(1).Cells(0).Value)
            Dim ecas = Math.Round(Vehicules().First(Function(r) r.Nom_du_véhicule = nom).ECAS + 0.37, 2)
            b.DataGridViewVehicule.Rows(1).Cells(1).Value = ecas
            b.EnregistrerToolStripButton.PerformClick()
            Assert.Equal(ecas, Vehicules().First(Function(r) r.Nom_du_véhicule = nom).ECAS)
        Finally
            b.Close()
        End Try

        ' Tools › Add a new vehicle, its factor worked out from two axle groups.
        f = Logiciel_zalbeTor.My.MyProject.Forms.FECAS
        f.AjouterNouveauVéhiculeToolStripMenuItem.PerformClick()
        Dim a = Logiciel_zalbeTor.My.MyProject.Forms.FBaseDonneeVehiculeAjout
        Dim nouveau = "Essai " & Guid.NewGuid().ToString("N").Substring(0, 8)
        a.TextBoxNomVéhicule.Text = nouveau
        a.RadioButtonCalculEcas.Checked = True
        a.ComboBoxNbEssieux.SelectedIndex = 0
        a.ComboBoxEssieu1.SelectedIndex = 0
        a.NumericUpDownChargementEssieu1.Value = 8160
        a.ComboBoxEssieu2.SelectedIndex = 1
        a.NumericUpDownChargementEssieu2.Value = 15200
        a.ButtonValider.PerformClick()
        Assert.False(a.Visible)
        Dim row = Vehicules().First(Function(r) r.Nom_du_véhicule = nouveau)
        Assert.Equal(2.0, row.ECAS)
        Assert.Equal(2, row.Nombre_de_groupe_d_essieu)
        Assert.Equal("Tandem", row.Type_essieu_2)
        Assert.Equal(15200.0, row.Charge_essieu_2)

        ' FECAS, shown again, lists it.
        f = Logiciel_zalbeTor.My.MyProject.Forms.FECAS
        Try
            Assert.True(f.Visible)
            Assert.Contains(nouveau, f.ComboBox1.Items.Cast(Of Object)().Select(Function(i) f.ComboBox1.GetItemText(i)))
        Finally
            f.Hide()
            Logiciel_zalbeTor.My.MyProject.Forms.FNbEcas.Hide()
        End Try
    End Sub
End Class
