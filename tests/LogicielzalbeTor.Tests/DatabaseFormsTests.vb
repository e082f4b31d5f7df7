Imports Logiciel_zalbeTor
Imports Logiciel_zalbeTor.donnee_logicielDataSetTableAdapters

''' <summary>
''' The climate, seasonal-factor and damage-law database forms save their
''' rows (to the test folder's copy of the database, read back afresh), and the structure tabs
''' list their materials.
''' </summary>
Public Class DatabaseFormsTests

    Private Shared Function Db() As donnee_logicielDataSet
        Language(False)
        Return New donnee_logicielDataSet()
    End Function

    <Fact>
    Public Sub ClimateRowsAreChangedAndAddedInTheDatabase()
        Dim ds = Db()
        ' Module 4 opened afresh: no station picked yet.
        Logiciel_zalbeTor.My.MyProject.Forms.FClimat.Dispose()
        Dim c = Logiciel_zalbeTor.My.MyProject.Forms.FClimat
        c.Show()
        ' Tools › Modify the database: FClimat closes and the editor opens.
        c.ModifierLaBaseDeDonnéesToolStripMenuItem.PerformClick()
        Dim m = Logiciel_zalbeTor.My.MyProject.Forms.FBaseDonneeClimatModifier
        Try
            Application.DoEvents()
            Dim g = m.ConditionClimatiqueDataGridView
            Dim nom = CStr(g.Rows(2).Cells(0).Value)
            g.Rows(2).Cells(12).Value = 222
            ' A new station typed in the grid's last row, its asphalt-temperature box left unticked.
            m.BindingNavigatorAddNewItem.PerformClick()
            Dim n = g.RowCount - 1
            g.CurrentCell = g.Rows(n).Cells(0)
            Dim nouveau = "Essai " & Guid.NewGuid().ToString("N").Substring(0, 8)
            Dim valeurs As Object() = {nouveau, 1.5, 90, -12.5, 120, 0.5, 30, 8, 60, 17, 65}
            For j = 0 To 10
                g.Rows(n).Cells(j).Value = valeurs(j)
            Next
            g.Rows(n).Cells(12).Value = 150
            Assert.Empty(Messages(Sub() m.EnregistrerToolStripButton.PerformClick()))

            Call New ConditionClimatiqueTableAdapter().Fill(ds.ConditionClimatique)
            Assert.Equal(222.0, ds.ConditionClimatique.FindByCle(nom).EcartTypeIG)
            Dim r = ds.ConditionClimatique.FindByCle(nouveau)
            Assert.Equal(-12.5, r.TemperatureHiver)
            Assert.Equal(120, r.DureeHiver)
            Assert.False(r.DonneeEnrobé)

            ' Back in module 4, its list holds the saved rows.
            m.BoutonValider.PerformClick()
            c = Logiciel_zalbeTor.My.MyProject.Forms.FClimat
            Assert.True(c.Visible)
            c.CleComboBox.SelectedIndex = c.CleComboBox.FindStringExact(nouveau)
            Assert.Equal(120D, c.DureeHiversNumericUpDown.Value)
            Assert.Equal("-12.5", c.TextBoxTHiversAirTab2.Text)
        Finally
            m.Close()
            c.Hide()
        End Try
    End Sub

    <Fact>
    Public Sub SeasonalFactorsRefusedThenCorrectedAreSaved()
        Dim ds = Db()
        ' Module 5 › Seasonal parameter › Seasonal factor.
        Dim s = Logiciel_zalbeTor.My.MyProject.Forms.FStructure
        s.FacteurSaisonnierToolStripMenuItem.PerformClick()
        Dim f = Logiciel_zalbeTor.My.MyProject.Forms.FFacteurSaisonnier
        Try
            Application.DoEvents()
            Dim g = f.DataGridViewFAS
            Call New FacteurSaisonnierTableAdapter().Fill(ds.FacteurSaisonnier)
            Assert.Equal(ds.FacteurSaisonnier.Count, g.RowCount)
            Dim classe = CStr(g.Rows(1).Cells(0).Value)
            Dim hiver = Math.Round(CDbl(g.Rows(1).Cells(2).Value) + 0.25, 2)

            ' A zero winter factor and a new class, added with the navigator, whose thaw-start
            ' factor is left empty: the save is refused, with a message for each.
            g.Rows(1).Cells(2).Value = 0
            f.BindingNavigatorAddNewItem.PerformClick()
            Dim n = g.RowCount - 1
            g.CurrentCell = g.Rows(n).Cells(0)
            Dim nouveau = "Essai " & Guid.NewGuid().ToString("N").Substring(0, 8)
            Dim valeurs As Object() = {nouveau, 1.1, 2.2, DBNull.Value, 4.4, 1}
            For j = 0 To 5
                g.Rows(n).Cells(j).Value = valeurs(j)
            Next
            Assert.Equal({"Entrer un facteur non nul à la colonne 3 et à ligne 2", "Entrer un facteur non nul à la colonne 4 et à ligne " & n + 1},
                         Messages(Sub() f.EnregistrerToolStripButton.PerformClick()))

            ' Corrected, the grid is saved.
            g.Rows(1).Cells(2).Value = hiver
            g.Rows(n).Cells(3).Value = 3.3
            Assert.Empty(Messages(Sub() f.EnregistrerToolStripButton.PerformClick()))
            Call New FacteurSaisonnierTableAdapter().Fill(ds.FacteurSaisonnier)
            Assert.Equal(hiver, ds.FacteurSaisonnier.FindByClasseMateriau(classe).FASHiver)
            Assert.Equal(3.3, ds.FacteurSaisonnier.FindByClasseMateriau(nouveau).FASDebutDegel)
        Finally
            f.Close()
            s.Hide()
        End Try
    End Sub

    ' Module 6 opens once a structure is validated.
    <Fact>
    Public Sub DamageLawIsAddedAndModule6ListsIt()
        Dim ds = Db()
        ValidStructure()
        Dim l = Logiciel_zalbeTor.My.MyProject.Forms.FLoiEndommagement
        l.Show()
        ' IRI tab, 70 % preset: a 5 typed after its 1.2 gives 1.25.
        Dim touche = Sub(c As Char)
                         Dim k As New KeyPressEventArgs(c)
                         GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(l.IRI0, {k})
                         If Not k.Handled Then l.IRI0.SelectedText = c
                     End Sub
        Dim active = Sub() GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(l, {EventArgs.Empty})
        l.TabControl1.SelectedIndex = 2
        l.ComboBox1.SelectedIndex = 0
        Assert.Equal("1.2", l.IRI0.Text)
        l.IRI0.SelectionStart = l.IRI0.TextLength
        touche("5"c)
        Assert.Equal("1.25", l.IRI0.Text)
        Assert.Equal(-1, l.ComboBox1.SelectedIndex)
        active()
        Assert.Equal(1.25, ModuleZalreno.IRI_IRI0)
        ' IRI0 emptied, then the form activated again: IRI0 is read as 0.
        l.IRI0.Text = ""
        active()
        Assert.Equal(0.0, ModuleZalreno.IRI_IRI0)
        ' Under a comma culture (the variability chosen again there), a typed 1.5 and the 100 %
        ' preset are read as they show.
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("fr-CA")
        Try
            l.ComboBox2.SelectedIndex = -1
            l.ComboBox2.SelectedIndex = 0
            l.IRI0.Text = "1.5"
            active()
            Assert.Equal(1.5, ModuleZalreno.IRI_IRI0)
            l.ComboBox1.SelectedIndex = 2
            active()
            Assert.Equal(1.8, ModuleZalreno.IRI_IRI0)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
        l.TabControl1.SelectedIndex = 0
        ' Tools › Modify the database, then "Add new".
        l.OptionsToolStripMenuItem.PerformClick()
        Dim b = Logiciel_zalbeTor.My.MyProject.Forms.FBaseDonneeEndommagement
        b.ToolStripButton1.PerformClick()
        Dim a = Logiciel_zalbeTor.My.MyProject.Forms.FBaseDonneeEndommagementAjout
        Dim nom = "Essai " & Guid.NewGuid().ToString("N").Substring(0, 8)
        a.ComboBoxMecanisme.SelectedIndex = 0
        a.TextBoxNomLoi.Text = nom
        a.TextBoxFatigueC.Text = "1"
        a.TextBoxFatigueKF1.Text = "0.0796"
        a.TextBoxFatigueKF2.Text = "3.291"
        ' KF3 still empty: a warning, and the form stays open.
        a.ButtonValider.PerformClick()
        Assert.True(a.Visible)
        a.TextBoxFatigueKF3.Text = "0.854"
        Assert.Empty(Messages(Sub() a.ButtonValider.PerformClick()))
        Assert.False(a.Visible)

        Call New LoiEndommagementTableAdapter().Fill(ds.LoiEndommagement)
        Dim r = ds.LoiEndommagement.First(Function(x) x.NomLoi = nom)
        Assert.Equal("Fatigue", r.Categorie)
        Assert.Equal(3.291F, r.KF2)

        ' Back in module 6, the fatigue list offers it with its coefficients.
        b = Logiciel_zalbeTor.My.MyProject.Forms.FBaseDonneeEndommagement
        b.ButtonValider.PerformClick()
        l = Logiciel_zalbeTor.My.MyProject.Forms.FLoiEndommagement
        Try
            Assert.True(l.Visible)
            l.ComboBoxFatigue.SelectedIndex = l.ComboBoxFatigue.FindStringExact(nom)
            Assert.Equal("3.291", l.TextBoxFatigueKF2.Text)
            l.ComboBoxOrniere.SelectedIndex = 0
            Assert.NotEqual("", l.TextBoxOrniereKR2.Text)
        Finally
            l.Hide()
        End Try

        ' In the editor's grid, the new law's KF3 is emptied and the only unpaved law is moved to
        ' another category; both are saved.
        l.Show()
        l.OptionsToolStripMenuItem.PerformClick()
        b = Logiciel_zalbeTor.My.MyProject.Forms.FBaseDonneeEndommagement
        Application.DoEvents()
        Dim g = b.DataGridViewLoiEndommagement
        Dim ligne = Function(col As DataGridViewColumn, valeur As String) g.Rows.Cast(Of DataGridViewRow)().First(Function(x) CStr(x.Cells(col.Index).Value) = valeur)
        Dim nonPavee = ligne(b.CategorieDataGridViewTextBoxColumn, "Unpaved")
        Dim cle = CInt(nonPavee.Cells(b.NDataGridViewTextBoxColumn.Index).Value)
        Try
            g.CurrentCell = ligne(b.NomLoiDataGridViewTextBoxColumn, nom).Cells(0)
            g.CurrentRow.Cells(b.KF3DataGridViewTextBoxColumn.Index).Value = DBNull.Value
            g.CurrentCell = nonPavee.Cells(0)
            nonPavee.Cells(b.CategorieDataGridViewTextBoxColumn.Index).Value = "Essai"
            Assert.Empty(Messages(Sub() b.EnregistrerToolStripButton.PerformClick()))

            ' Module 6 again, the law without KF3 picked: validating is refused with a warning,
            ' and the form stays open.
            b.ButtonValider.PerformClick()
            l = Logiciel_zalbeTor.My.MyProject.Forms.FLoiEndommagement
            l.ComboBoxFatigue.SelectedIndex = l.ComboBoxFatigue.FindStringExact(nom)
            Assert.Equal("", l.TextBoxFatigueKF3.Text)
            l.BoutonValider.PerformClick()
            Assert.True(l.Visible)
            Assert.Equal(" Please check that the model settings are correct.", l.LabelWarning.Text)
            Assert.Equal(0, CalculSetup.StructureLoiEndommagement.Valide)

            ' An unpaved structure, with no unpaved law left: module 6 opens through to its
            ' English caption with no rutting law selected, and validating is refused.
            ModuleZalreno.Unpaved = True
            l.ComboBoxFatigue.SelectedIndex = 0
            l.OptionsToolStripMenuItem.PerformClick()
            Application.DoEvents()
            b = Logiciel_zalbeTor.My.MyProject.Forms.FBaseDonneeEndommagement
            Messages(Sub() b.ButtonValider.PerformClick())
            l = Logiciel_zalbeTor.My.MyProject.Forms.FLoiEndommagement
            Assert.True(l.Visible)
            Assert.Equal("Selection of damage law parameters", l.Text)
            Assert.Equal(0, l.ComboBoxOrniere.Items.Count)
            Assert.Equal(-1, l.ComboBoxOrniere.SelectedIndex)
            l.BoutonValider.PerformClick()
            Assert.True(l.Visible)
            Assert.True(l.LabelWarning.Visible)
            Assert.Equal(0, CalculSetup.StructureLoiEndommagement.Valide)
        Finally
            ModuleZalreno.Unpaved = False
            Dim a2 As New LoiEndommagementTableAdapter()
            a2.Fill(ds.LoiEndommagement)
            ds.LoiEndommagement.FindBy_N_(cle).Categorie = "Unpaved"
            a2.Update(ds.LoiEndommagement)
            For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) TypeOf x Is FLoiEndommagement OrElse TypeOf x Is FBaseDonneeEndommagement).ToList()
                f.Hide()
            Next
        End Try
    End Sub

    <Fact>
    Public Sub StructureTabsListTheirMaterials()
        Dim ds = Db()
        Dim s = Logiciel_zalbeTor.My.MyProject.Forms.FStructure
        s.Show()
        Dim noms = Function(n As String) Ctl(Of ComboBox)(s, n).Items.Cast(Of Object)().Select(Function(i) Ctl(Of ComboBox)(s, n).GetItemText(i)).ToList()
        Try
            For i = 1 To 10
                Ctl(Of ComboBox)(s, "ComboBoxCouche" & i).SelectedIndex = -1
            Next
            ' Asphalt, level 2: the mixes of the chosen type and grade, and their coefficients.
            Ctl(Of ComboBox)(s, "ComboBoxCouche1").SelectedIndex = 0
            Ctl(Of ComboBox)(s, "ComboBoxEnrobéTab1").SelectedIndex = 0
            Ctl(Of ComboBox)(s, "ComboBoxBitumeTab1").SelectedIndex = 0
            Ctl(Of CheckBox)(s, "CheckBoxNiveau2Tab1").Checked = True
            Call New EnrobeTableAdapter().FillByNomEtType(ds.Enrobe, Ctl(Of ComboBox)(s, "ComboBoxEnrobéTab1").Text, Ctl(Of ComboBox)(s, "ComboBoxBitumeTab1").Text)
            Assert.Equal(ds.Enrobe.Select(Function(r) r.NomEnrobe), noms("ComboBoxNiveau2NomEnrobeTab1"))
            Ctl(Of ComboBox)(s, "ComboBoxNiveau2NomEnrobeTab1").SelectedIndex = ds.Enrobe.Count - 1
            Assert.Equal(ds.Enrobe.Last().DeltaWit, CDbl(Ctl(Of TextBox)(s, "TextBoxNiveau2DeltaTab1").Text))

            ' Granular, level 2 from the database: the class's level-2 materials.
            Ctl(Of ComboBox)(s, "ComboBoxCouche2").SelectedIndex = 1
            Ctl(Of ComboBox)(s, "ComboBoxGranulaireTab2").SelectedIndex = 0
            Ctl(Of CheckBox)(s, "CheckBoxNiveau2GranulaireTab2").Checked = True
            Ctl(Of RadioButton)(s, "RadioButtonNiveau2MellizoGranulaireTab2").Checked = True
            Call New MateriauxGranulaireTableAdapter().FillByNiveau2(ds.MateriauxGranulaire, Ctl(Of ComboBox)(s, "ComboBoxGranulaireTab2").Text)
            Assert.NotEmpty(ds.MateriauxGranulaire)
            Assert.Equal(ds.MateriauxGranulaire.Select(Function(r) r.NomMateriau), noms("ComboBoxNiveau2GranulaireDonneeTab2"))

            ' Insulating layer: the insulation materials and their modulus.
            Ctl(Of ComboBox)(s, "ComboBoxCouche3").SelectedIndex = 3
            Ctl(Of RadioButton)(s, "RadioButtonCoucheIsolanteTab3").Checked = True
            Call New AutreMateriauTableAdapter().FillByType(ds.AutreMateriau, "isolant")
            Assert.Equal(ds.AutreMateriau.Select(Function(r) r.NomMateriau), noms("ComboBoxAutreMateriauTab3"))
            Ctl(Of ComboBox)(s, "ComboBoxAutreMateriauTab3").SelectedIndex = 0
            Assert.Equal(ds.AutreMateriau(0)._Module, CDbl(Ctl(Of TextBox)(s, "TextBoxModuleCTab3").Text))

            ' Soil, level 1 from laboratory data: the class's materials and their k1.
            Ctl(Of ComboBox)(s, "ComboBoxCouche4").SelectedIndex = 2
            Ctl(Of ComboBox)(s, "ComboBoxSolTab4").SelectedIndex = 0
            Ctl(Of CheckBox)(s, "CheckBoxNiveau1SolTab4").Checked = True
            Ctl(Of RadioButton)(s, "RadioButtonNiveau1LabSolTab4").Checked = True
            Call New MateriauxSolTableAdapter().FillBySolLaboNiveau1(ds.MateriauxSol, Ctl(Of ComboBox)(s, "ComboBoxSolTab4").Text)
            Assert.NotEmpty(ds.MateriauxSol)
            Assert.Equal(ds.MateriauxSol.Select(Function(r) r.NomMateriau), noms("ComboBoxNiveau1SolLabTab4"))
            Ctl(Of ComboBox)(s, "ComboBoxNiveau1SolLabTab4").SelectedIndex = 0
            Assert.Equal(ds.MateriauxSol(0).k1, CDbl(Ctl(Of TextBox)(s, "TextBoxNiveau1SolK1LabTab4").Text))
        Finally
            s.Hide()
        End Try
    End Sub
End Class
