Imports renriLio

''' <summary>J5, J6: the pavement form as a user fills it from the dashboard, and its .renriLio_M3 file.</summary>
Public Class StructureTests

    <Fact>
    Public Sub J5_ThreeLayersWithSotoBValidateAndAGapShowsItsErrorLabel()
        Session(Sub(s, d)
                    ' Asphalt, granular, then soil as layer 4: layer 3 is left empty.
                    d.btnPavement.PerformClick()
                    Dim st = renriLio.My.MyProject.Forms.frmStructure
                    Ctl(st, "ComboBoxCouche1").SelectedIndex = 0
                    Ctl(st, "ComboBoxCouche2").SelectedIndex = 1
                    Ctl(st, "ComboBoxCouche4").SelectedIndex = 2
                    st.btnValidate.PerformClick()
                    Dim info = CType(Ctl(st, "GroupBoxInformation"), GroupBox)
                    Assert.Contains(info.Controls.OfType(Of Label)(), Function(l) l.Visible AndAlso l.Text = "- Layer4- Please fill in the Structure of Layers 1 to 10 without leaving any empty space")
                    Assert.Equal(Color.Yellow, d.pnlPavement.BackColor)
                    Assert.True(st.Visible)

                    ' The soil as layer 3, its b from the Soto helper.
                    Ctl(st, "ComboBoxCouche4").SelectedIndex = -1
                    FillPavement(d, 60)
                    Assert.Equal("Determination of parameter b", renriLio.My.MyProject.Forms.FParametreb.Text)
                    Assert.Equal("15", Ctl(st, "TextBoNiveau2SolParametreBSotoTab3").Text)
                    Assert.Equal(Color.LightGreen, d.pnlPavement.BackColor)
                    Assert.Equal({"Asphalt mixture", "Granular material", "Soil"}, d.tablePavement.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(1).Value)))
                    Assert.False(st.Visible)
                    Assert.Empty(Messages)
                End Sub)
    End Sub

    <Fact>
    Public Sub J6_PavementSavedAndReopenedFromItsM3File()
        Session(Sub(s, d)
                    Dim st = FillPavement(d, 90)
                    Dim m3 = TempFile("c002.renriLio_M3")
                    ChooseFile(m3)
                    st.EnregistrerToolStripMenuItem.PerformClick()
                    Assert.Equal(Color.LightGreen, d.pnlPavement.BackColor)

                    d.btnPavement.PerformClick()
                    st.NouveauToolStripMenuItem.PerformClick()
                    Assert.Equal(-1, Ctl(st, "ComboBoxCouche1").SelectedIndex)
                    ChooseFile(m3)
                    st.OuvrirToolStripMenuItem.PerformClick()
                    Assert.Equal({"Asphalt mixture", "Granular material", "Soil"}, {Ctl(st, "ComboBoxCouche1").Text, Ctl(st, "ComboBoxCouche2").Text, Ctl(st, "ComboBoxCouche3").Text})
                    Assert.Equal(90D, Ctl(st, "NumericUpDownEpaisseur1").Value)
                    Assert.Equal(250D, Ctl(st, "NumericUpDownNiveau3GranulaireTab2").Value)
                    Assert.True(Ctl(st, "RadioButtonNiveau2SotoSolTab3").Checked)
                    Assert.Equal("15", Ctl(st, "TextBoNiveau2SolParametreBSotoTab3").Text)
                    st.btnValidate.PerformClick()
                    Assert.Equal(Color.LightGreen, d.pnlPavement.BackColor)
                    Assert.Empty(Messages)
                End Sub)
    End Sub
End Class
