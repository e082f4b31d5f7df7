Imports System.Reflection
Imports renriLio

''' <summary>
''' Steps a user takes from the dashboard, shared by the calculation and structure tests: a session
''' of frmStart, the message boxes it raises, file dialogs, and the information, load, pavement
''' and conditions forms filled through their controls.
''' </summary>
Friend Module Dashboard002

    ''' <summary>Texts of the message boxes closed during the current session.</summary>
    Friend Messages As New List(Of String)

    ''' <summary>
    ''' Runs job on the start form in English; every message box is recorded and closed (Cancel/No);
    ''' File, New and File, Exit close everything at the end.
    ''' </summary>
    Friend Sub Session(job As Action(Of frmStart, frmMain))
        Messages.Clear()
        Dim boxes As New Timer With {.Interval = 200}
        AddHandler boxes.Tick, Sub()
                                   For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                                       If f.GetType().Name = "MessageBoxForm" Then
                                           Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                                           f.Close()
                                       End If
                                   Next
                               End Sub
        boxes.Start()
        Dim s = renriLio.My.MyProject.Forms.frmStart
        s.Show()
        Application.DoEvents()
        Try
            s.EnglishToolStripMenuItem2.PerformClick()
            job(s, CType(s.MdiChildren.Single(), frmMain))
        Finally
            s.NewToolStripMenuItem1.PerformClick()
            s.ExitToolStripMenuItem2.PerformClick()
            Application.DoEvents()
            boxes.Stop()
        End Try
    End Sub

    ''' <summary>Types path into the file dialog that dlg shows next and presses its Open/Save button.</summary>
    Friend Sub ChooseFile(dlg As FileDialog, path As String)
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               Dim ft = GetType(FileDialog)
                               Dim btn = CType(ft.GetField("openSaveButton", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dlg), Button)
                               If btn Is Nothing OrElse btn.FindForm() Is Nothing OrElse Not btn.FindForm().Visible Then Return
                               t.Stop()
                               CType(ft.GetField("fileNameComboBox", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dlg), ComboBox).Text = path
                               btn.PerformClick()
                           End Sub
        t.Start()
    End Sub

    ''' <summary>A fresh path in the temporary folder.</summary>
    Friend Function TempFile(name As String) As String
        Dim p = Path.Combine(Path.GetTempPath(), name)
        If File.Exists(p) Then File.Delete(p)
        Return p
    End Function

    ''' <summary>The control of form named name (the forms create most of theirs at run time).</summary>
    Friend Function Ctl(f As Control, name As String) As Object
        Return f.Controls.Find(name, True).Single()
    End Function

    Friend Sub FillInformation(d As frmMain)
        d.btnInfo.PerformClick()
        renriLio.My.MyProject.Forms.frmInfo.TextBoxNomProjet.Text = "Route 132"
        renriLio.My.MyProject.Forms.frmInfo.btnValidate.PerformClick()
    End Sub

    ''' <summary>A 3-axle truck: steering axle 5500 kg, tandem of 9000 kg axles.</summary>
    Friend Function FillTruck(d As frmMain) As frmLoad
        d.btnLoad.PerformClick()
        Dim ld = renriLio.My.MyProject.Forms.frmLoad
        ld.TrackBar1.Value = 3 : ld.TrackBar1_Scroll()
        ld.axleLoad1.Text = "5500" : ld.axleLoad2.Text = "9000" : ld.axleLoad3.Text = "9000"
        ld.AxleDist1.Text = "500" : ld.AxleDist2.Text = "130"
        ld.btnValidate.PerformClick()
        Return ld
    End Function

    ''' <summary>
    ''' Asphalt (GB-20, level 3) of the given thickness on 300 mm of MG-20 (level 3, 250 MPa) on a
    ''' sand (level 2, Soto model), whose b comes from the Soto helper through three points on y = x + 15;
    ''' then validated.
    ''' </summary>
    Friend Function FillPavement(d As frmMain, asphalt As Integer) As frmStructure
        d.btnPavement.PerformClick()
        Dim st = renriLio.My.MyProject.Forms.frmStructure
        Ctl(st, "ComboBoxCouche1").SelectedIndex = 0
        Ctl(st, "ComboBoxCouche2").SelectedIndex = 1
        Ctl(st, "ComboBoxCouche3").SelectedIndex = 2
        Ctl(st, "NumericUpDownEpaisseur1").Value = asphalt
        st.TabCouche.SelectedTab = st.Tab1
        Ctl(st, "ComboBoxEnrobéTab1").SelectedIndex = 0
        Ctl(st, "ComboBoxBitumeTab1").SelectedIndex = 0
        Ctl(st, "CheckBoxNiveau3Tab1").Checked = True
        st.TabCouche.SelectedTab = st.Tab2
        Ctl(st, "ComboBoxGranulaireTab2").SelectedIndex = 0
        Ctl(st, "CheckBoxNiveau3GranulaireTab2").Checked = True
        Ctl(st, "NumericUpDownNiveau3GranulaireTab2").Value = 250
        st.TabCouche.SelectedTab = st.Tab3
        Ctl(st, "ComboBoxSolTab3").SelectedIndex = 0
        Ctl(st, "CheckBoxNiveau2SolTab3").Checked = True
        Ctl(st, "RadioButtonNiveau2SotoSolTab3").Checked = True
        Ctl(st, "TextBoxNiveau2SolModuleSotoTab3").Text = "60"
        Ctl(st, "TextBoxNiveau2SolSatSotoTab3").Text = "80"
        Ctl(st, "TextBoxNiveau2SolFineSotoTab3").Text = "10"
        Ctl(st, "ButtonNiveau2SolbSotoTab3").PerformClick()
        Dim b = renriLio.My.MyProject.Forms.FParametreb
        b.TextBoxX1.Text = "10" : b.TextBoxY1.Text = "25"
        b.TextBoxX2.Text = "20" : b.TextBoxY2.Text = "35"
        b.TextBoxX3.Text = "30" : b.TextBoxY3.Text = "45"
        b.BoutonValider.PerformClick()
        st.btnValidate.PerformClick()
        Return st
    End Function

    ''' <summary>Opens the conditions, visits the three tabs as the form asks, and validates.</summary>
    Friend Function FillConditions(d As frmMain) As frmConditions
        d.btnConditions.PerformClick()
        Dim c = renriLio.My.MyProject.Forms.frmConditions
        For i = 0 To 2
            c.TabControl1.SelectedIndex = i
        Next
        c.btnValidate.PerformClick()
        Return c
    End Function

    ''' <summary>The JALVETRA column (damage values) of frmResults' damage table.</summary>
    Friend Function Damage() As Double()
        Return renriLio.My.MyProject.Forms.frmResults.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CDbl(r.Cells(1).Value)).ToArray()
    End Function
End Module

''' <summary>J4, J7, J8, J14, J15: from the dashboard to frmResults, and the files of the load and the project.</summary>
Public Class CalculationTests

    <Fact>
    Public Sub J8_CalculRightAfterStartNamesTheFourFormsToFill()
        Session(Sub(s, d)
                    d.btnCalcul.PerformClick()
                    Application.DoEvents()
                    Dim shown = Assert.Single(Messages)
                    Assert.StartsWith("Please verify the following forms before proceeding :", shown)
                    For Each b In {d.btnInfo, d.btnLoad, d.btnPavement, d.btnConditions}
                        Assert.Contains(b.Text, shown)
                    Next
                    Assert.False(renriLio.My.MyProject.Forms.frmResults.Visible)
                End Sub)
    End Sub

    <Fact>
    Public Sub J4_ThreeAxleTruckValidatesAndReopensFromItsM2File()
        Session(Sub(s, d)
                    Dim ld = FillTruck(d)
                    Assert.Equal(Color.LightGreen, d.pnlLoad.BackColor)
                    Assert.Equal("23500.0", d.txtGVW.Text)
                    Dim m2 = TempFile("c002.renriLio_M2")
                    ChooseFile(ld.SaveFileDialog1, m2)
                    ld.SaveToolStripMenuItem.PerformClick()

                    ld.TrackBar1.Value = 5 : ld.TrackBar1_Scroll()
                    ld.axleLoad3.Text = "1000"
                    ChooseFile(ld.OpenFileDialog1, m2)
                    ld.OpenToolStripMenuItem.PerformClick()
                    Assert.Equal("3", ld.NAxles.Text)
                    Assert.False(ld.axleLoad4.Visible)
                    Assert.Equal({"5500", "9000", "9000"}, {ld.axleLoad1.Text.Trim("_"c), ld.axleLoad2.Text.Trim("_"c), ld.axleLoad3.Text.Trim("_"c)})
                    Assert.Empty(Messages)
                End Sub)
    End Sub

    <Fact>
    Public Sub J7_J8_RunShowsFiniteDamageThatFallsUnderThickerAsphalt()
        Session(Sub(s, d)
                    FillInformation(d)
                    FillTruck(d)
                    FillPavement(d, 60)
                    Dim c = FillConditions(d)
                    Assert.Equal(80, c.cbStation.SelectedIndex)
                    Assert.Equal(Color.LightGreen, d.pnlCondition.BackColor)
                    Assert.Equal(4, d.tblPerformance.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))

                    d.btnCalcul.PerformClick()
                    Dim rs = renriLio.My.MyProject.Forms.frmResults
                    Assert.True(rs.Visible)
                    Assert.False(renriLio.My.MyProject.Forms.frmWait.Visible)
                    Dim thin = Damage()
                    Assert.Equal(4, thin.Length)
                    Assert.All(thin, Sub(v) Assert.False(Double.IsNaN(v) Or Double.IsInfinity(v)))
                    Assert.True(thin(0) > 0)
                    Assert.Equal(Color.Yellow, d.pnlPavement.BackColor)

                    ' Again with 120 mm of asphalt: every form is confirmed again, the asphalt
                    ' fatigue life Nf grows, so its damage 1/Nf falls.
                    FillInformation(d)
                    d.btnLoad.PerformClick()
                    renriLio.My.MyProject.Forms.frmLoad.btnValidate.PerformClick()
                    d.btnPavement.PerformClick()
                    Ctl(renriLio.My.MyProject.Forms.frmStructure, "NumericUpDownEpaisseur1").Value = 120
                    renriLio.My.MyProject.Forms.frmStructure.btnValidate.PerformClick()
                    FillConditions(d)
                    d.btnCalcul.PerformClick()
                    Dim thick = Damage()
                    Assert.True(thick(0) > thin(0), $"Nf {thick(0)} under 120 mm, {thin(0)} under 60 mm")
                    Assert.Empty(Messages)
                End Sub)
    End Sub

    <Fact>
    Public Sub J14_J15_ProjectSavedAndReopenedGivesBackEveryForm()
        Session(Sub(s, d)
                    FillInformation(d)
                    FillTruck(d)
                    FillPavement(d, 90)
                    Dim c = FillConditions(d)
                    Dim project = TempFile("c002.renriLio")
                    ChooseFile(s.SaveFileDialog1, project)
                    s.SaveToolStripMenuItem1.PerformClick()

                    s.NewToolStripMenuItem1.PerformClick()
                    d = CType(s.MdiChildren.Single(), frmMain)
                    ChooseFile(s.OpenFileDialog1, project)
                    s.OpenToolStripMenuItem1.PerformClick()
                    Dim st = renriLio.My.MyProject.Forms.frmStructure
                    Assert.Equal("Route 132", renriLio.My.MyProject.Forms.frmInfo.TextBoxNomProjet.Text)
                    Assert.Equal("3", renriLio.My.MyProject.Forms.frmLoad.NAxles.Text)
                    Assert.Equal(90D, Ctl(st, "NumericUpDownEpaisseur1").Value)
                    Assert.Equal("Soil", Ctl(st, "ComboBoxCouche3").Text)
                    Assert.Equal("15", Ctl(st, "TextBoNiveau2SolParametreBSotoTab3").Text)
                    Assert.Equal(80, renriLio.My.MyProject.Forms.frmConditions.cbStation.SelectedIndex)
                    Assert.Equal(Color.Yellow, d.pnlPavement.BackColor)
                    Assert.Empty(Messages)
                End Sub)
    End Sub
End Class
