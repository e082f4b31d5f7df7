Imports System.Reflection
Imports renriLio

''' <summary>
''' Steps a user takes from the dashboard, shared by every test file: a session of frmStart, the
''' message boxes and dialogs it raises, Mono's file dialogs, and the information, load, pavement
''' and conditions forms filled through their controls.
''' </summary>
Friend Module Dashboard002

    ''' <summary>Texts of the message boxes closed during the current session.</summary>
    Friend Messages As New List(Of String)

    ''' <summary>Errors raised while answering a dialog (from inside its modal loop) in this session.</summary>
    Private ReadOnly Faults As New List(Of Exception)

    ''' <summary>The timers of this session that wait for a dialog; all are stopped when it ends.</summary>
    Private ReadOnly Waiting As New List(Of Timer)

    ''' <summary>
    ''' Runs job on a new start form, in English unless english is False (start-up is French);
    ''' every message box is recorded and closed (Cancel/No). File, New and File, Exit close
    ''' everything at the end, also when the job fails.
    ''' </summary>
    Friend Sub Session(job As Action(Of frmStart, frmMain), Optional english As Boolean = True)
        Messages.Clear()
        Faults.Clear()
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
            If english Then s.EnglishToolStripMenuItem2.PerformClick()
            job(s, CType(s.MdiChildren.Single(), frmMain))
            Assert.Empty(Faults)
        Finally
            For Each t In Waiting
                t.Stop()
            Next
            Waiting.Clear()
            s.NewToolStripMenuItem1.PerformClick()
            s.ExitToolStripMenuItem2.PerformClick()
            Application.DoEvents()
            boxes.Stop()
        End Try
    End Sub

    ''' <summary>
    ''' Runs answer on the next visible form that isIt picks, from inside that form's modal loop, then
    ''' closes the form if answer left it open. An error in answer is kept for the session to report:
    ''' thrown out of the loop, it would leave the modal form behind and the runner hanging.
    ''' </summary>
    Friend Sub WhenShown(isIt As Func(Of Form, Boolean), answer As Action(Of Form))
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               Dim f = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Visible AndAlso isIt(x))
                               If f Is Nothing Then Return
                               t.Stop()
                               Try
                                   answer(f)
                               Catch ex As Exception
                                   Faults.Add(ex)
                               Finally
                                   If f.Visible Then f.Close()
                               End Try
                           End Sub
        Waiting.Add(t)
        t.Start()
    End Sub

    ''' <summary>Types path into the next file dialog shown and presses its Open/Save button.</summary>
    Friend Sub ChooseFile(path As String)
        WhenShown(Function(f) f.GetType().FullName.EndsWith("CommonDialog+DialogForm"),
                  Sub(f)
                      Dim ft = GetType(FileDialog)
                      Dim dlg = f.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                      CType(ft.GetField("fileNameComboBox", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dlg), ComboBox).Text = path
                      CType(ft.GetField("openSaveButton", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dlg), Button).PerformClick()
                  End Sub)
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
        Dim info = renriLio.My.MyProject.Forms.frmInfo
        info.TextBoxNomProjet.Text = "Route 132"
        info.TextBoxChargeProjet.Text = "A. Roy"
        info.txtLicense.Text = "5521"
        info.btnValidate.PerformClick()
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
        FillAsphaltAndGranular(st)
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

    ''' <summary>Layer 1 asphalt and layer 2 granular material, both with typical values (level 3).</summary>
    Friend Sub FillAsphaltAndGranular(st As frmStructure)
        st.TabCouche.SelectedTab = st.Tab1
        Ctl(st, "ComboBoxEnrobéTab1").SelectedIndex = 0
        Ctl(st, "ComboBoxBitumeTab1").SelectedIndex = 0
        Ctl(st, "CheckBoxNiveau3Tab1").Checked = True
        st.TabCouche.SelectedTab = st.Tab2
        Ctl(st, "ComboBoxGranulaireTab2").SelectedIndex = 0
        Ctl(st, "CheckBoxNiveau3GranulaireTab2").Checked = True
        Ctl(st, "NumericUpDownNiveau3GranulaireTab2").Value = 250
    End Sub

    ''' <summary>Layer 2 at level 1 from laboratory K1 to K3, then the pavement validated again.</summary>
    Friend Sub GranularAtLevel1(d As frmMain)
        d.btnPavement.PerformClick()
        Dim st = renriLio.My.MyProject.Forms.frmStructure
        st.TabCouche.SelectedTab = st.Tab2
        Ctl(st, "CheckBoxNiveau1GranulaireTab2").Checked = True
        Ctl(st, "TextBoxNiveau1GranulaireK1LabTab2").Text = "900"
        Ctl(st, "TextBoxNiveau1GranulaireK2LabTab2").Text = "0.6"
        Ctl(st, "TextBoxNiveau1GranulaireK3LabTab2").Text = "-0.1"
        st.btnValidate.PerformClick()
    End Sub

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
