Imports renriLio

''' <summary>The pavement form as a user fills it from the dashboard, and its .renriLio_M3 file.</summary>
Public Class StructureTests

    <Fact>
    Public Sub ThreeLayersWithSotoBValidateAndAGapShowsItsErrorLabel()
        Session(Sub(s, d)
                    ' Asphalt, granular, then soil as layer 4: layer 3 is left empty.
                    d.btnPavement.PerformClick()
                    Dim st = renriLio.My.MyProject.Forms.frmStructure
                    ' Layer combo indices as the tables bear out: 0 asphalt mixture, 1 granular
                    ' material, 2 soil, 3 "Other layer" (checked further down).
                    Ctl(st, "ComboBoxCouche1").SelectedIndex = 0
                    Ctl(st, "ComboBoxCouche2").SelectedIndex = 1
                    Ctl(st, "ComboBoxCouche4").SelectedIndex = 2
                    ' With a gap, validation lists the error per layer in GroupBoxInformation,
                    ' leaves the dashboard yellow and keeps the form open.
                    st.btnValidate.PerformClick()
                    Dim info = CType(Ctl(st, "GroupBoxInformation"), GroupBox)
                    ' The label text is compared exactly, including the missing space in "Layer4".
                    Assert.Contains(info.Controls.OfType(Of Label)(), Function(l) l.Visible AndAlso l.Text = "- Layer4- Please fill in the Structure of Layers 1 to 10 without leaving any empty space")
                    Assert.Equal(Color.Yellow, d.pnlPavement.BackColor)
                    Assert.True(st.Visible)

                    ' The soil as layer 3, its b from the Soto helper.
                    Ctl(st, "ComboBoxCouche4").SelectedIndex = -1
                    ' The number is the asphalt thickness (the save test reopens 90 mm after
                    ' FillPavement(d, 90)); the soil gets its b through the parameter-b helper,
                    ' whose title and b of 15 are checked next.
                    FillPavement(d, 60)
                    Assert.Equal("Determination of parameter b", renriLio.My.MyProject.Forms.FParametreb.Text)
                    Assert.Equal("15", Ctl(st, "TextBoNiveau2SolParametreBSotoTab3").Text)
                    ' Point 2's X emptied, then point 3 cleared: the line is refitted over points 1 and 2.
                    Dim b = renriLio.My.MyProject.Forms.FParametreb
                    ' Three edits in a row, each of which can trigger a refit; b must still read
                    ' 15 after the last one.
                    b.TextBoxX2.Text = "" : b.TextBoxX3.Text = "" : b.TextBoxY3.Text = ""
                    Assert.Equal("15", b.LabelCoefficientb.Text)
                    Assert.Equal(Color.LightGreen, d.pnlPavement.BackColor)
                    ' Column 1 holds the material type; IsNewRow skips the grid's empty entry row.
                    Assert.Equal({"Asphalt mixture", "Granular material", "Soil"}, d.tablePavement.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(1).Value)))
                    Assert.False(st.Visible)

                    ' A letter in the soil's module, then validated from layer 1's tab: layer 3
                    ' is still sent to the warning at the bottom of its tab.
                    d.btnPavement.PerformClick()
                    ' Tab 3 is selected first so that its module box can take the text.
                    st.TabCouche.SelectedTab = st.Tab3
                    ' "6o" ends with a letter o, not a zero, so the module cannot be read as a
                    ' number.
                    Ctl(st, "TextBoxNiveau2SolModuleSotoTab3").Text = "6o"
                    st.TabCouche.SelectedTab = st.Tab1
                    st.btnValidate.PerformClick()
                    ' This error label comes in French ("Couche 3") while the gap label above is
                    ' in English; both texts are compared exactly.
                    Assert.Contains(info.Controls.OfType(Of Label)(), Function(l) l.Visible AndAlso l.Text = "- Couche 3- Correct the errors listed at the bottom of the tab")
                    Assert.Equal(Color.Yellow, d.pnlPavement.BackColor)
                    ' Every error here goes to a label in the form; no message box may appear.
                    Assert.Empty(Messages)
                End Sub)
    End Sub

    <Fact>
    Public Sub OtherLayerInsulatingWantsItsGranularCoverDrainingLeavesTheStructure()
        Session(Sub(s, d)
                    d.btnPavement.PerformClick()
                    Dim st = renriLio.My.MyProject.Forms.frmStructure
                    Ctl(st, "ComboBoxCouche1").SelectedIndex = 0
                    Ctl(st, "ComboBoxCouche2").SelectedIndex = 1
                    ' Index 3 makes layer 3 an "Other layer", and the soil moves down to layer 4.
                    Ctl(st, "ComboBoxCouche3").SelectedIndex = 3
                    Ctl(st, "ComboBoxCouche4").SelectedIndex = 2
                    Assert.Equal("Other layer", Ctl(st, "ComboBoxCouche3").Text)
                    FillAsphaltAndGranular(st)
                    st.TabCouche.SelectedTab = st.Tab3
                    Ctl(st, "RadioButtonCoucheIsolanteTab3").Checked = True
                    Ctl(st, "ComboBoxAutreMateriauTab3").SelectedIndex = 0
                    ' Choosing the insulating type and the first other material fills the thermal
                    ' resistance box by itself.
                    Assert.NotEqual("", Ctl(st, "TextBoxResistanceCTab3").Text)
                    Ctl(st, "RadioButtonMethode1Tab3").Checked = True
                    Ctl(st, "NumericUpDownEpaisseur3").Value = 50D
                    ' The layer thickness set on the dashboard row is copied into the tab's
                    ' insulation thickness.
                    Assert.Equal(50D, Ctl(st, "NumericUpDownEpaisseurIsolantTab3").Value)
                    st.TabCouche.SelectedTab = st.Tab4
                    Ctl(st, "ComboBoxSolTab4").SelectedIndex = 0
                    Ctl(st, "CheckBoxNiveau3SolTab4").Checked = True

                    ' Method 1 wants 450 mm of granular material above the insulation.
                    st.btnValidate.PerformClick()
                    Dim info = CType(Ctl(st, "GroupBoxInformation"), GroupBox)
                    ' With the granular thickness set by FillAsphaltAndGranular, method 1's 450 mm
                    ' of cover is not reached.
                    Assert.Contains(info.Controls.OfType(Of Label)(), Function(l) l.Visible AndAlso l.Text = "- Couche 3- Insufficient granular protection thickness")
                    Assert.Equal(Color.Yellow, d.pnlPavement.BackColor)

                    ' Exactly 450 mm meets method 1, and layer 3 then shows in the table as
                    ' "Insulating Layer".
                    Ctl(st, "NumericUpDownEpaisseur2").Value = 450D
                    st.btnValidate.PerformClick()
                    Assert.Equal(Color.LightGreen, d.pnlPavement.BackColor)
                    Assert.Equal({"Asphalt mixture", "Granular material", "Insulating Layer", "Soil"}, d.tablePavement.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(1).Value)))

                    ' A draining layer only scales the seasonal factors (25 % of spring saturated,
                    ' Sr ref 0.90: 0.82 x 1.039) and is left out of the structure.
                    d.btnPavement.PerformClick()
                    Ctl(st, "RadioButtonCoucheDrainanteTab3").Checked = True
                    ' 0.82 × 1.039 = 0.85198, shown rounded to three decimals.
                    Assert.Equal("0.852", Ctl(st, "Text_FactorS_dr_FPTab3").Text)
                    st.btnValidate.PerformClick()
                    Assert.Equal(Color.LightGreen, d.pnlPavement.BackColor)
                    ' The draining layer has no row of its own: the soil follows the granular
                    ' material directly.
                    Assert.Equal({"Asphalt mixture", "Granular material", "Soil"}, d.tablePavement.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(1).Value)))
                    st.NouveauToolStripMenuItem.PerformClick()
                    ' Nouveau resets the form, so layer 3's thickness is back to 0.
                    Assert.Equal(0D, Ctl(st, "NumericUpDownEpaisseur3").Value)
                    Assert.Empty(Messages)
                End Sub)
    End Sub

    <Fact>
    Public Sub TwoAdjacentDrainingLayersBothLeaveTheStructure()
        Session(Sub(s, d)
                    d.btnPavement.PerformClick()
                    Dim st = renriLio.My.MyProject.Forms.frmStructure
                    Ctl(st, "ComboBoxCouche1").SelectedIndex = 0
                    Ctl(st, "ComboBoxCouche2").SelectedIndex = 1
                    Ctl(st, "ComboBoxCouche3").SelectedIndex = 3
                    ' Index 3 on both layers 3 and 4 makes two adjacent "Other layer" entries,
                    ' each set to draining below, with the soil as layer 5.
                    Ctl(st, "ComboBoxCouche4").SelectedIndex = 3
                    Ctl(st, "ComboBoxCouche5").SelectedIndex = 2
                    FillAsphaltAndGranular(st)
                    st.TabCouche.SelectedTab = st.Tab3
                    Ctl(st, "RadioButtonCoucheDrainanteTab3").Checked = True
                    st.TabCouche.SelectedTab = st.Tab4
                    Ctl(st, "RadioButtonCoucheDrainanteTab4").Checked = True
                    st.TabCouche.SelectedTab = st.Tab5
                    Ctl(st, "ComboBoxSolTab5").SelectedIndex = 0
                    Ctl(st, "CheckBoxNiveau3SolTab5").Checked = True
                    st.btnValidate.PerformClick()
                    ' Neither draining layer gets a row, so the table holds the same three
                    ' materials as a structure without them.
                    Assert.Equal({"Asphalt mixture", "Granular material", "Soil"}, d.tablePavement.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(1).Value)))
                End Sub)
    End Sub

    <Fact>
    Public Sub PavementSavedAndReopenedFromItsM3File()
        Session(Sub(s, d)
                    Dim st = FillPavement(d, 90)
                    ' ChooseFile answers the next file dialog with this temporary path.
                    Dim m3 = TempFile("c002.renriLio_M3")
                    ChooseFile(m3)
                    st.EnregistrerToolStripMenuItem.PerformClick()
                    Assert.Equal(Color.LightGreen, d.pnlPavement.BackColor)

                    d.btnPavement.PerformClick()
                    st.NouveauToolStripMenuItem.PerformClick()
                    ' After Nouveau, layer 1 has no type, so every value read after Open comes
                    ' from the file.
                    Assert.Equal(-1, Ctl(st, "ComboBoxCouche1").SelectedIndex)
                    ChooseFile(m3)
                    st.OuvrirToolStripMenuItem.PerformClick()
                    Assert.Equal({"Asphalt mixture", "Granular material", "Soil"}, {Ctl(st, "ComboBoxCouche1").Text, Ctl(st, "ComboBoxCouche2").Text, Ctl(st, "ComboBoxCouche3").Text})
                    Assert.Equal(90D, Ctl(st, "NumericUpDownEpaisseur1").Value)
                    ' The level-3 granular modulus of 250 MPa is restored along with the Soto
                    ' choice and b of 15 for the soil.
                    Assert.Equal(250D, Ctl(st, "NumericUpDownNiveau3GranulaireTab2").Value)
                    Assert.True(Ctl(st, "RadioButtonNiveau2SotoSolTab3").Checked)
                    Assert.Equal("15", Ctl(st, "TextBoNiveau2SolParametreBSotoTab3").Text)
                    st.btnValidate.PerformClick()
                    Assert.Equal(Color.LightGreen, d.pnlPavement.BackColor)

                    ' The granular layer from the database (level 1, sub-level 2) reopens with that
                    ' choice, and validates again.
                    d.btnPavement.PerformClick()
                    st.TabCouche.SelectedTab = st.Tab2
                    Ctl(st, "CheckBoxNiveau2GranulaireTab2").Checked = True
                    Ctl(st, "RadioButtonNiveau1DonneeGranulaireTab2").Checked = True
                    ' Level 2 checked with the database radio of level 1: saved as level 1,
                    ' sub-level 2, as checked after reopening.
                    Ctl(st, "ComboBoxNiveau1GranulaireTab2").SelectedIndex = 0
                    st.btnValidate.PerformClick()
                    Dim database = TempFile("database.renriLio_M3")
                    ChooseFile(database)
                    st.EnregistrerToolStripMenuItem.PerformClick()
                    d.btnPavement.PerformClick()
                    st.NouveauToolStripMenuItem.PerformClick()
                    ChooseFile(database)
                    st.OuvrirToolStripMenuItem.PerformClick()
                    Assert.True(Ctl(st, "RadioButtonNiveau1DonneeGranulaireTab2").Checked)
                    st.btnValidate.PerformClick()
                    ' Index 2 is the granular layer, the second layer of this structure.
                    Assert.Equal({1, 2}, {CalculSetup.StrChaussee.NiveauCouche(2), CalculSetup.StrChaussee.SousNiveauCouche(2)})
                    Assert.Equal(Color.LightGreen, d.pnlPavement.BackColor)

                    ' Save as under a name typed with another extension: only that extension
                    ' gives way to .zalbetorM5.
                    ChooseFile(TempFile("route.txt"))
                    ' The private Save As handler is called by reflection with the form as sender;
                    ' the window title then carries the saved file name.
                    GetType(frmStructure).GetMethod("EnregistrersousToolStripMenuItem_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(st, {st, EventArgs.Empty})
                    ' "route.txt" becomes "route.zalbetorM5": the stem is kept and only the typed
                    ' extension is replaced.
                    Assert.EndsWith("route.zalbetorM5", st.Text)
                    Assert.Empty(Messages)
                End Sub)
    End Sub

    <Fact>
    Public Sub FrenchAsphaltAtLevel2IsSplitIntoSubLayers()
        ' A French session, so the asphalt rows are found below by their French name "Enrobé
        ' bitumineux".
        Session(Sub(s, d)
                    Dim st = FillPavement(d, 90)
                    d.btnPavement.PerformClick()
                    st.TabCouche.SelectedTab = st.Tab1
                    Ctl(st, "CheckBoxNiveau2Tab1").Checked = True
                    Ctl(st, "RadioButtonNiveau2WitTab1").Checked = True
                    Ctl(st, "ComboBoxNiveau2NomEnrobeTab1").SelectedIndex = 0
                    ' The four sub-layer thicknesses expected next add up to 15 + 20 + 25 + 30 =
                    ' 90 mm, the asphalt thickness given to FillPavement.
                    st.btnValidate.PerformClick()
                    ' The dashboard lists the sub-layers 1.1 to 1.4 with their thicknesses.
                    Assert.Equal({"15.0", "20.0", "25.0", "30.0"}, d.tablePavement.Rows.Cast(Of DataGridViewRow)().Where(Function(r) CStr(r.Cells(1).Value) = "Enrobé bitumineux").Select(Function(r) CStr(r.Cells(3).FormattedValue)))
                End Sub, english:=False)
    End Sub

    <Fact>
    Public Sub LevelOneGranularLayerReopensFromItsM3File()
        Session(Sub(s, d)
                    Dim st = FillPavement(d, 90)
                    GranularAtLevel1(d)
                    ' The granular thickness is read after the level-1 setup so that it can be
                    ' compared with the reopened layer.
                    Dim h = Ctl(st, "NumericUpDownEpaisseur2").Value
                    Dim m3 = TempFile("g1.renriLio_M3")
                    ChooseFile(m3)
                    st.EnregistrerToolStripMenuItem.PerformClick()

                    d.btnPavement.PerformClick()
                    st.NouveauToolStripMenuItem.PerformClick()
                    ChooseFile(m3)
                    st.OuvrirToolStripMenuItem.PerformClick()
                    ' The layer split into sub-layers is saved whole.
                    Assert.Equal(h, Ctl(st, "NumericUpDownEpaisseur2").Value)
                    Assert.True(Ctl(st, "RadioButtonNiveau1LabGranulaireTab2").Checked)
                    ' The three lab constants k1 to k3 are read from boxes whose names are built
                    ' from k, and must come back as 900, 0.6 and -0.1.
                    Assert.Equal({"900", "0.6", "-0.1"}, {1, 2, 3}.Select(Function(k) Ctl(st, "TextBoxNiveau1GranulaireK" & k & "LabTab2").Text))
                    st.btnValidate.PerformClick()
                    ' The reopened level-1 layer must validate to green with no message.
                    Assert.Equal(Color.LightGreen, d.pnlPavement.BackColor)
                    Assert.Empty(Messages)
                End Sub)
    End Sub
End Class
