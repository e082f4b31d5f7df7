Imports renriLio

''' <summary>From the dashboard to frmResults, and the files of the load and the project.</summary>
Public Class CalculationTests

    ''' <summary>
    ''' Calcul pressed before any form is validated must raise exactly one message box and leave
    ''' frmResults hidden. Session's timer records and closes each message box, so its text is in
    ''' Messages by the time PerformClick returns.
    ''' </summary>
    <Fact>
    Public Sub CalculRightAfterStartNamesTheFourFormsToFill()
        Session(Sub(s, d)
                    d.btnCalcul.PerformClick()
                    Application.DoEvents()
                    Dim shown = Assert.Single(Messages)
                    Assert.StartsWith("Please verify the following forms before proceeding :", shown)
                    ' Each of the four dashboard buttons' captions must appear somewhere in that
                    ' one message; their order is not checked.
                    For Each b In {d.btnInfo, d.btnLoad, d.btnPavement, d.btnConditions}
                        Assert.Contains(b.Text, shown)
                    Next
                    Assert.False(renriLio.My.MyProject.Forms.frmResults.Visible)
                End Sub)
    End Sub

    ''' <summary>
    ''' FillTruck's three axles are saved to an M2 file, the form is changed, and the file is
    ''' reopened to prove the loads and spacings come from the file.
    ''' </summary>
    <Fact>
    Public Sub ThreeAxleTruckValidatesAndReopensFromItsM2File()
        Session(Sub(s, d)
                    Dim ld = FillTruck(d)
                    Assert.Equal(Color.LightGreen, d.pnlLoad.BackColor)
                    ' The gross weight is the sum of FillTruck's loads: 5500 + 9000 + 9000 =
                    ' 23500.
                    Assert.Equal("23500.0", d.txtGVW.Text)
                    ' TempFile deletes any earlier copy, so the save below writes a new file.
                    Dim m2 = TempFile("c002.renriLio_M2")
                    ' ChooseFile must be armed before the click: the file dialog is modal, and the
                    ' timer answers it from inside that dialog's loop.
                    ChooseFile(m2)
                    ld.SaveToolStripMenuItem.PerformClick()

                    ' Five axles, a new third load and changed spacings make every checked value
                    ' differ from the saved one.
                    ld.TrackBar1.Value = 5 : ld.TrackBar1_Scroll()
                    ld.axleLoad3.Text = "1000"
                    ld.AxleDist1.Text = "300" : ld.AxleDist2.Text = ""
                    ChooseFile(m2)
                    ld.OpenToolStripMenuItem.PerformClick()
                    Assert.Equal("3", ld.NAxles.Text)
                    Assert.False(ld.axleLoad4.Visible)
                    ' The load boxes are compared after trimming underscores, so only the digits
                    ' count.
                    Assert.Equal({"5500", "9000", "9000"}, {ld.axleLoad1.Text.Trim("_"c), ld.axleLoad2.Text.Trim("_"c), ld.axleLoad3.Text.Trim("_"c)})
                    ' The axle spacings come back too, so the truck length is the saved one.
                    Assert.Equal({"500", "130"}, {ld.AxleDist1.Text, ld.AxleDist2.Text})
                    ' A file written before the spacings were saved still opens, its spacings untouched.
                    Dim old = TempFile("old.renriLio_M2")
                    ' Only the first 100 CRLF-separated lines of the saved file are kept; the test
                    ' relies on the spacings lying beyond them.
                    IO.File.WriteAllText(old, String.Join(vbCrLf, IO.File.ReadAllText(m2).Split({vbCrLf}, StringSplitOptions.None).Take(100)))
                    ' Axle 1 is changed so that its return to 5500 shows the loads were read from
                    ' the short file, while the spacings keep 500 and 130.
                    ld.axleLoad1.Text = "1000"
                    ChooseFile(old)
                    ld.OpenToolStripMenuItem.PerformClick()
                    Assert.Equal({"5500", "500", "130"}, {ld.axleLoad1.Text.Trim("_"c), ld.AxleDist1.Text, ld.AxleDist2.Text})
                    ' Opening the short file must not raise any message box.
                    Assert.Empty(Messages)
                End Sub)
    End Sub

    ''' <summary>
    ''' One run with 60 mm of asphalt, then a second run with 120 mm, comparing the first damage
    ''' value of each.
    ''' </summary>
    <Fact>
    Public Sub RunShowsFiniteDamageThatFallsUnderThickerAsphalt()
        Session(Sub(s, d)
                    FillInformation(d)
                    FillTruck(d)
                    FillPavement(d, 60)
                    Dim c = FillConditions(d)
                    ' FillConditions never picks a station, so index 80 is the form's own
                    ' selection.
                    Assert.Equal(80, c.cbStation.SelectedIndex)
                    Assert.Equal(Color.LightGreen, d.pnlCondition.BackColor)
                    ' The performance table must hold four real rows, not counting the new-row
                    ' placeholder; the results table below is likewise checked for four values.
                    Assert.Equal(4, d.tblPerformance.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))

                    d.btnCalcul.PerformClick()
                    Dim rs = renriLio.My.MyProject.Forms.frmResults
                    Assert.True(rs.Visible)
                    Assert.False(renriLio.My.MyProject.Forms.frmWait.Visible)
                    Dim thin = Damage()
                    Assert.Equal(4, thin.Length)
                    Assert.All(thin, Sub(v) Assert.False(Double.IsNaN(v) Or Double.IsInfinity(v)))
                    Assert.True(thin(0) > 0)
                    ' After a run the pavement panel turns yellow.
                    Assert.Equal(Color.Yellow, d.pnlPavement.BackColor)

                    ' Again with 120 mm of asphalt: every form is confirmed again, the asphalt
                    ' fatigue life Nf grows, so its damage 1/Nf falls.
                    FillInformation(d)
                    d.btnLoad.PerformClick()
                    renriLio.My.MyProject.Forms.frmLoad.btnValidate.PerformClick()
                    d.btnPavement.PerformClick()
                    ' The layer 1 thickness box is found with Ctl by its name; here it goes from
                    ' 60 to 120.
                    Ctl(renriLio.My.MyProject.Forms.frmStructure, "NumericUpDownEpaisseur1").Value = 120
                    renriLio.My.MyProject.Forms.frmStructure.btnValidate.PerformClick()
                    FillConditions(d)
                    d.btnCalcul.PerformClick()
                    Dim thick = Damage()
                    ' The first value under 120 mm must exceed the one under 60 mm; the failure
                    ' message prints both.
                    Assert.True(thick(0) > thin(0), $"Nf {thick(0)} under 120 mm, {thin(0)} under 60 mm")
                    Assert.Empty(Messages)
                End Sub)
    End Sub

    ''' <summary>
    ''' A project file saved and then reopened into a new main form must restore every form and
    ''' reproduce the first run's first damage value exactly.
    ''' </summary>
    <Fact>
    Public Sub ProjectSavedAndReopenedGivesBackEveryForm()
        Session(Sub(s, d)
                    FillInformation(d)
                    FillTruck(d)
                    FillPavement(d, 90)
                    GranularAtLevel1(d)
                    ' The layer 2 thickness is whatever the form holds, since FillPavement never
                    ' sets it; the value is kept so the reopened project can be compared with it.
                    Dim h = Ctl(renriLio.My.MyProject.Forms.frmStructure, "NumericUpDownEpaisseur2").Value
                    d.btnConditions.PerformClick()
                    Dim c = renriLio.My.MyProject.Forms.frmConditions
                    ' Selections other than the defaults make it visible that the reopened
                    ' conditions come from the file; FillConditions then validates them without
                    ' changing them.
                    c.cbStation.SelectedIndex = 10 : c.cbAC_Fatigue.SelectedIndex = 2 : c.cbSoil_PD.SelectedIndex = 1
                    FillConditions(d)
                    Dim project = TempFile("c002.renriLio")
                    ChooseFile(project)
                    s.SaveToolStripMenuItem1.PerformClick()
                    d.btnCalcul.PerformClick()
                    Dim life = Damage()(0)

                    ' New replaces the MDI child, so d is looked up again; the old frmMain is no
                    ' longer used.
                    s.NewToolStripMenuItem1.PerformClick()
                    d = CType(s.MdiChildren.Single(), frmMain)
                    ChooseFile(project)
                    s.OpenToolStripMenuItem1.PerformClick()
                    Dim st = renriLio.My.MyProject.Forms.frmStructure
                    Assert.Equal("Route 132", renriLio.My.MyProject.Forms.frmInfo.TextBoxNomProjet.Text)
                    Assert.Equal("3", renriLio.My.MyProject.Forms.frmLoad.NAxles.Text)
                    Assert.Equal(90D, Ctl(st, "NumericUpDownEpaisseur1").Value)
                    Assert.Equal(h, Ctl(st, "NumericUpDownEpaisseur2").Value)
                    Assert.Equal("900", Ctl(st, "TextBoxNiveau1GranulaireK1LabTab2").Text)
                    Assert.Equal("Soil", Ctl(st, "ComboBoxCouche3").Text)
                    ' FParametreb's points (10, 25), (20, 35) and (30, 45) all lie on y = x + 15,
                    ' so b comes back as 15.
                    Assert.Equal("15", Ctl(st, "TextBoNiveau2SolParametreBSotoTab3").Text)
                    Assert.Equal(Color.Yellow, d.pnlPavement.BackColor)
                    ' The opened analysis parameters are the ones validated, with the asphalt volumes
                    ' of the validated structure: the asphalt fatigue life is the first run's.
                    FillInformation(d)
                    ' The project file holds no axle spacings: they are typed again.
                    d.btnLoad.PerformClick()
                    Dim ld = renriLio.My.MyProject.Forms.frmLoad
                    ' The same spacings as in FillTruck, so the load matches the first run.
                    ld.AxleDist1.Text = "500" : ld.AxleDist2.Text = "130"
                    ld.btnValidate.PerformClick()
                    d.btnPavement.PerformClick()
                    st.btnValidate.PerformClick()
                    c = FillConditions(d)
                    Assert.Equal({10, 2, 1}, {c.cbStation.SelectedIndex, c.cbAC_Fatigue.SelectedIndex, c.cbSoil_PD.SelectedIndex})
                    Assert.Equal(Color.LightGreen, d.pnlCondition.BackColor)
                    d.btnCalcul.PerformClick()
                    ' Exact equality: the reopened inputs must give the very same first value.
                    Assert.Equal(life, Damage()(0))
                    Assert.Empty(Messages)
                End Sub)
    End Sub

    ''' <summary>
    ''' The moduli must come from the season last validated, not from the one the selector shows at
    ''' Calcul time.
    ''' </summary>
    <Fact>
    Public Sub ModuliFollowTheValidatedSeason()
        Session(Sub(s, d)
                    FillInformation(d)
                    FillTruck(d)
                    Dim st = FillPavement(d, 90)
                    d.btnPavement.PerformClick()
                    st.TabCouche.SelectedTab = st.Tab1
                    ' Level 2 with the Witczak model gives the asphalt a computed modulus, so the
                    ' summer value differs from the frozen one.
                    Ctl(st, "CheckBoxNiveau2Tab1").Checked = True
                    Ctl(st, "RadioButtonNiveau2WitTab1").Checked = True
                    Ctl(st, "ComboBoxNiveau2NomEnrobeTab1").SelectedIndex = 0
                    st.btnValidate.PerformClick()

                    ' Summer validated, then the selector moved to winter: summer is calculated,
                    ' so the asphalt keeps its Witczak modulus.
                    Dim c = FillConditions(d)
                    c.cbSeason.SelectedIndex = 2
                    d.btnCalcul.PerformClick()
                    Assert.NotEqual(10000.0, CalculSetup.StrChaussee.ModuleE(1, 1, 0))

                    ' Every form is confirmed again after a run, the conditions with season n.
                    Dim validateSeason = Sub(n As Integer)
                                             FillInformation(d)
                                             d.btnLoad.PerformClick()
                                             renriLio.My.MyProject.Forms.frmLoad.btnValidate.PerformClick()
                                             d.btnPavement.PerformClick()
                                             st.btnValidate.PerformClick()
                                             d.btnConditions.PerformClick()
                                             c.cbSeason.SelectedIndex = n
                                             ' Each of the three tabs is visited before
                                             ' validating, as FillConditions also does.
                                             For i = 0 To 2
                                                 c.TabControl1.SelectedIndex = i
                                             Next
                                             c.btnValidate.PerformClick()
                                         End Sub

                    ' Winter validated, then the selector moved back to summer: winter is calculated,
                    ' so the asphalt is frozen.
                    validateSeason(2)
                    ' The dashboard shows the validated season, even after the selector has been
                    ' moved.
                    Assert.Equal("Winter", d.txtSeason.Text)
                    c.cbSeason.SelectedIndex = 0
                    d.btnCalcul.PerformClick()
                    Assert.Equal(10000.0, CalculSetup.StrChaussee.ModuleE(1, 1, 0))

                    ' Early spring validated: the granular layer takes its early-spring factor.
                    validateSeason(3)
                    d.btnCalcul.PerformClick()
                    ' With early spring (index 3) validated, the granular modulus must equal the
                    ' level 3 value times FAS for that layer and season, to 6 decimals; for
                    ' example, with 250 MPa it must equal 250 × FAS(g, 3).
                    Dim granular = CDbl(Ctl(st, "NumericUpDownNiveau3GranulaireTab2").Value)
                    ' g is the position of the layer named "Granular material" in MateriauCouche.
                    Dim g = Array.IndexOf(CalculSetup.StrChaussee.MateriauCouche, "Granular material")
                    Assert.Equal(granular * CalculSetup.StrChaussee.FAS(g, 3), CalculSetup.StrChaussee.ModuleE(g, 1, 0), 6)
                    Assert.Empty(Messages)
                End Sub)
    End Sub

    ''' <summary>
    ''' With 14 axles and "same pressure" ticked, changing axle 1's inflation must carry over to
    ''' axle 13 and recompute its contact area.
    ''' </summary>
    <Fact>
    Public Sub Axle13InflationChangesItsContactArea()
        Session(Sub(s, d)
                    d.btnLoad.PerformClick()
                    Dim ld = renriLio.My.MyProject.Forms.frmLoad
                    ' Fourteen axles, so axles 12 to 14 exist.
                    ld.TrackBar1.Value = 14 : ld.TrackBar1_Scroll()
                    ' "Same pressure" is ticked: axle 1's pressure goes to every axle.
                    Dim before = ld.TireSurface13.Text
                    ld.Inflation1.Value = 450
                    Assert.Equal(450D, ld.Inflation13.Value)
                    Assert.NotEqual(before, ld.TireSurface13.Text)
                    ' Axles 12, 13 and 14 share the pressure, so their contact areas must be
                    ' equal.
                    Assert.Equal({ld.TireSurface12.Text, ld.TireSurface14.Text}, {ld.TireSurface13.Text, ld.TireSurface13.Text})
                End Sub)
    End Sub
End Class
