Imports renriLio

''' <summary>
''' The results of a calculation as a user sees them. Each test fills the dashboard
''' (information, axles, a three-layer pavement, analysis parameters), runs Begin calculation and
''' reads frmResults: damage and pavement tables, stress/strain maps, the Pérez limit-state plots,
''' the probable deformation against traffic, and the PDF report.
''' </summary>
Public Class ResultsTests

    ''' <summary>
    ''' Fills the four dashboard steps with the program's defaults where it has them (3 axles of
    ''' 4000 kg, Montréal in summer) and runs the calculation: 100 mm GB-20 asphalt (level 3), 300 mm
    ''' MG-20 (level 3 at 250 MPa, or level 2 Mellizo from the database) and a sand subgrade.
    ''' </summary>
    Private Shared Function Calculate(d As frmMain, mellizo As Boolean, Optional soilPerez As Boolean = False) As frmResults
        FillInformation(d)
        d.btnLoad.PerformClick()
        renriLio.My.MyProject.Forms.frmLoad.btnValidate.PerformClick()

        d.btnPavement.PerformClick()
        Dim st = renriLio.My.MyProject.Forms.frmStructure
        Dim tabs = st.TabCouche
        For i = 1 To 3
            Ctl(st, "ComboBoxCouche" & i).SelectedIndex = i - 1
        Next
        Ctl(st, "NumericUpDownEpaisseur1").Value = 100
        Ctl(st, "NumericUpDownEpaisseur2").Value = 300
        Ctl(st, "NumericUpDownEpaisseur3").Value = 0
        tabs.SelectedIndex = 0
        Ctl(st, "ComboBoxEnrobéTab1").SelectedIndex = 0
        Ctl(st, "ComboBoxBitumeTab1").SelectedIndex = 0
        Ctl(st, "CheckBoxNiveau3Tab1").Checked = True
        tabs.SelectedIndex = 1
        Ctl(st, "ComboBoxGranulaireTab2").SelectedIndex = 0
        If mellizo Then
            Ctl(st, "CheckBoxNiveau2GranulaireTab2").Checked = True
            Ctl(st, "RadioButtonNiveau2MellizoGranulaireTab2").Checked = True
            Ctl(st, "ComboBoxNiveau2GranulaireDonneeTab2").SelectedIndex = 0
        Else
            Ctl(st, "CheckBoxNiveau3GranulaireTab2").Checked = True
            Ctl(st, "NumericUpDownNiveau3GranulaireTab2").Value = 250
        End If
        tabs.SelectedIndex = 2
        Ctl(st, "ComboBoxSolTab3").SelectedIndex = 0
        Ctl(st, "CheckBoxNiveau3SolTab3").Checked = True
        st.btnValidate.PerformClick()

        If soilPerez Then
            d.btnConditions.PerformClick()
            Dim c = renriLio.My.MyProject.Forms.frmConditions
            c.cbSoil_PD.SelectedIndex = c.cbSoil_PD.FindStringExact("Pérez-Bilodeau-Doré model")
        End If
        FillConditions(d)
        Assert.Equal(Color.LightGreen, d.pnlPavement.BackColor)
        Assert.Equal(Color.LightGreen, d.pnlCondition.BackColor)

        d.btnCalcul.PerformClick()
        Application.DoEvents()
        Dim r = renriLio.My.MyProject.Forms.frmResults
        Assert.True(r.Visible)
        Return r
    End Function

    Private Shared Function Cells(g As DataGridView, col As Integer) As String()
        Return g.Rows.Cast(Of DataGridViewRow)().Where(Function(row) Not row.IsNewRow).Select(Function(row) CStr(row.Cells(col).FormattedValue)).ToArray()
    End Function

    Private Shared Function Points(pv As OxyPlot.WindowsForms.PlotView, serie As Integer) As List(Of OxyPlot.DataPoint)
        Return CType(pv.Model.Series(serie), OxyPlot.Series.LineSeries).Points
    End Function

    <Fact>
    Public Sub ResultsShowDamageAndPavementTablesForTwoStructures()
        Session(Sub(s, d)
                    Dim r = Calculate(d, False)
                    Assert.Equal({"Asphalt concrete (fatigue), Nf (1E-6)", "Asphalt concrete (permanent deformation), (microstrain)",
                                  "Granular materials (permanent deformation), (1E-6 m)", "Subgrade soil (permanent deformation), Nr (1E-6)"},
                                 Cells(r.DataGridView1, 0))
                    Assert.All(Cells(r.DataGridView1, 3), Sub(v) Assert.True(IsNumeric(v), v))
                    Assert.Equal({"Asphalt mixture", "Granular material", "Soil"}, Cells(r.tablePavement, 1))
                    Assert.Equal({"100.0", "400.0"}, Cells(r.tablePavement, 2).Take(2))
                    Assert.Equal("250.0", Cells(r.tablePavement, 4)(1))
                    ' The cross section: one point per transverse position, measured from the first.
                    Assert.Equal({"Total", "Granular layers"}, r.cb_CrossSection.Items.Cast(Of String)())
                    Dim total = Points(r.PlotDeformTransv_Total, 0)
                    Assert.Equal(General.Truck.disDx.Length, total.Count)
                    Assert.Equal(0.0, total(0).Y)
                    Assert.Equal(r.DataGridXYZ_Granular.Rows.Count - 1, total.Count)
                    r.cb_CrossSection.SelectedIndex = 1
                    Assert.True(r.PlotDeformTransv_Granular.Visible)
                    Assert.False(r.PlotDeformTransv_Total.Visible)
                    r.ExitToolStripMenuItem.PerformClick()
                    Assert.True(r.IsDisposed)

                    ' A second structure: the granular modulus now comes from the Mellizo model.
                    r = Calculate(d, True)
                    Assert.NotEqual("250.0", Cells(r.tablePavement, 4)(1))
                    Assert.Equal(4, Cells(r.DataGridView1, 0).Length)
                    Assert.Empty(Messages)
                End Sub)
    End Sub

    <Fact>
    Public Sub StressStrainMapAtAChosenDepth()
        Session(Sub(s, d)
                    Dim r = Calculate(d, True)
                    ' Bottom of the asphalt, middle of the granular layer, top of the subgrade.
                    Assert.Equal({"99", "250", "450"}, r.ComboBoxDepth.Items.Cast(Of Object)().Select(Function(o) CStr(o)))
                    r.ComboBoxDepth.SelectedIndex = 2
                    r.ComboBoxStressType.SelectedIndex = 5
                    Assert.Equal("Strain Z", r.PlotView1.Model.Title)
                    Dim map = CType(r.PlotView1.Model.Series(0), OxyPlot.Series.HeatMapSeries)
                    Dim heavy = map.Data.Cast(Of Double)().ToArray()
                    Assert.Equal(General.NEvalPoints, heavy.Length)
                    Assert.Equal(General.FinalResp.StrainZ(2, 1) * 1000000.0, map.Data(0, 0))
                    Assert.True(heavy.Min() < 0)

                    r.ck_reference.Checked = True
                    Dim reference = CType(r.PlotView1.Model.Series(0), OxyPlot.Series.HeatMapSeries).Data.Cast(Of Double)().ToArray()
                    Assert.NotEqual(heavy, reference)

                    ' Another depth and quantity: stress X at the bottom of the asphalt, in kPa.
                    r.ck_reference.Checked = False
                    r.ComboBoxDepth.SelectedIndex = 0
                    r.ComboBoxStressType.SelectedIndex = 0
                    Assert.Equal("Stress X", r.PlotView1.Model.Title)
                    map = CType(r.PlotView1.Model.Series(0), OxyPlot.Series.HeatMapSeries)
                    Assert.Equal(General.FinalResp.StressX(0, 1) * 1000, map.Data(0, 0))
                    Assert.Empty(Messages)
                End Sub)
    End Sub

    <Fact>
    Public Sub PerezLimitStatePlotsForTheGranularLayer()
        Session(Sub(s, d)
                    Dim r = Calculate(d, True, soilPerez:=True)
                    ' The subgrade's shakedown curve is the 0.175 of post-compaction that its table
                    ' shows.
                    Dim shakedown = r.DataGridXYZ_Suelo.Rows.Cast(Of DataGridViewRow)().Where(Function(row) Not row.IsNewRow).Select(Function(row) CDbl(row.Cells(2).Value)).ToArray()
                    Dim curve = Points(r.PlotDeformTransv_Suelo, 1)
                    Assert.Equal(shakedown.Length, curve.Count)
                    Assert.Contains(shakedown, Function(v) v <> 0)
                    For i = 0 To curve.Count - 1
                        Assert.Equal(shakedown(i), curve(i).Y, Math.Abs(shakedown(i)) * 0.000001)
                    Next

                    r.TabControl1.SelectedTab = r.TabPage2
                    r.ComboBoxTypeDamage.SelectedIndex = 2
                    Assert.True(r.pnlDeformGranulares.Visible)
                    Assert.Equal({"250"}, r.ComboBoxDepthDamageGranular.Items.Cast(Of Object)().Select(Function(o) CStr(o)))
                    Assert.Equal("Granular materials (permanent deformation)", r.Plot_Performance.Model.Title)

                    Assert.Equal(3, r.PlotLimitState.Model.Series.Count)
                    Assert.Equal(11, Points(r.PlotLimitState, 1).Count)
                    Dim path = Points(r.PlotLimitState, 2)
                    Assert.True(path.Max(Function(p) p.Y) > 0)
                    ' Against time along the wheel path: time grows, the plastic strain only adds up,
                    ' and the shakedown curve is 0.14 of the post-compaction one.
                    Dim q = Points(r.Plot_q_t, 0)
                    Assert.Equal(General.Truck.disDy.Length, q.Count)
                    Assert.True(q.Zip(q.Skip(1), Function(a, b) b.X > a.X).All(Function(ok) ok))
                    Dim ep = Points(r.Plot_ep_t, 0)
                    Assert.True(ep.Zip(ep.Skip(1), Function(a, b) b.Y >= a.Y).All(Function(ok) ok))
                    Assert.Equal(ep.Last().Y * 0.14, Points(r.Plot_ep_t, 1).Last().Y, 12)
                    Assert.Equal(q.Count, Points(r.Plot_s3_t, 0).Count)

                    r.CheckBoxReferenceDamage.Checked = True
                    Assert.NotEqual(path.Max(Function(p) p.Y), Points(r.PlotLimitState, 2).Max(Function(p) p.Y))

                    ' Fatigue has no limit-state panel.
                    r.ComboBoxTypeDamage.SelectedIndex = 0
                    Assert.False(r.pnlDeformGranulares.Visible)
                    Assert.Equal("Nf (1E6)", r.Plot_Performance.Model.Axes(0).Title)
                    Assert.Empty(Messages)
                End Sub)
    End Sub

    <Fact>
    Public Sub ProbableDeformationAgainstTraffic()
        Session(Sub(s, d)
                    Dim r = Calculate(d, True)
                    r.TabControl1.SelectedTab = r.TabPage1
                    ' 3 axles of 4000 kg: 118 kN in all, 39 kN per axle, 41 below the 80 kN standard.
                    Assert.Equal("118", r.TextBoxL.Text)
                    Assert.Equal("3", r.TextBoxNess.Text)
                    Assert.Equal("-41", r.TextBoxDL.Text)
                    ' Passage in the construction year: nothing consumed yet.
                    Assert.Equal("0", r.TextBoxECASconsom.Text)
                    Assert.Equal("Probability of shakedown state : 10.3 %", r.Label_pss.Text)

                    ' 5 million design ESALs over 20 years at 2 %: 6 years later 5 / 24.297 × 6.308.
                    r.NumericUpDownAnneeConstr.Value = r.NumericUpDownAnneePass.Value - 6
                    Assert.Equal("1.298", r.TextBoxECASconsom.Text)
                    Assert.Equal("Probability of shakedown state : 99.99 %", r.Label_pss.Text)
                    Assert.True(Double.Parse(r.TextBoxDPcrit.Text, Globalization.CultureInfo.InvariantCulture) > 0)
                    Assert.Equal(General.Truck.disDx.Length, Points(r.PlotViewDP_Prob, 0).Count)

                    r.TextBoxTauxAccr.Text = "4"
                    Assert.Equal("1.114", r.TextBoxECASconsom.Text)
                    ' No growth: the linear share, 5 / 20 × 6.
                    r.TextBoxTauxAccr.Text = "0"
                    Assert.Equal("1.5", r.TextBoxECASconsom.Text)

                    ' A passage before construction is moved to the construction year.
                    r.NumericUpDownAnneePass.Value = r.NumericUpDownAnneeConstr.Value - 1
                    Assert.Equal(r.NumericUpDownAnneeConstr.Value, r.NumericUpDownAnneePass.Value)
                    Assert.Equal("0", r.TextBoxECASconsom.Text)
                    ' An empty design ECAS: nothing consumed, the same probability and critical
                    ' deformation as for no traffic.
                    Dim none = r.TextBoxDPcrit.Text
                    r.TextBoxECASconcep.Text = ""
                    Assert.Equal("0", r.TextBoxECASconsom.Text)
                    Assert.Equal("Probability of shakedown state : 10.3 %", r.Label_pss.Text)
                    Assert.Equal(none, r.TextBoxDPcrit.Text)
                    Assert.All(Points(r.PlotViewDP_Prob, 0), Sub(p) Assert.False(Double.IsNaN(p.Y)))
                    Assert.Empty(Messages)
                End Sub)
    End Sub

    <Fact>
    Public Sub PrintPdfWritesTheReport()
        Dim pdf = TempFile("renriLio_report_test.pdf")
        ' The cross-section chart's picture, made inside the temporary folder.
        Dim picture = TempFile("Pic.png")
        Session(Sub(s, d)
                    Dim r = Calculate(d, True)
                    ' The save dialog: the file name is typed and Save pressed.
                    ChooseFile(pdf)
                    r.PrintPreviewToolStripMenuItem.PerformClick()
                    ' Only the "open it?" question, answered No.
                    Assert.Equal({"The report was successfully created." & vbCrLf & "Would you like to open it?"}, Messages)
                    Assert.True(File.Exists(picture))
                End Sub)
        Dim reader As New iTextSharp.text.pdf.PdfReader(pdf)
        Try
            Assert.Equal(2, reader.NumberOfPages)
            Dim page1 = Text.Encoding.GetEncoding("iso-8859-1").GetString(reader.GetPageContent(1))
            Dim page2 = Text.Encoding.GetEncoding("iso-8859-1").GetString(reader.GetPageContent(2))
            Assert.Contains("(Route 132)", page1)
            Assert.Contains("(5521)", page1)
            Assert.Contains("Pavement structure)", page1)
            Assert.Contains("Equivalent damage to the pavement)", page2)
            ' The logo and the cross-section chart.
            Assert.Equal(2, Text.RegularExpressions.Regex.Matches(page2, "/img\d+ Do").Count)
        Finally
            reader.Close()
            File.Delete(pdf)
        End Try
    End Sub
End Class
