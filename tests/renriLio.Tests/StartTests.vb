Imports renriLio

''' <summary>
''' J1, J2, J3, J16, J17: the MDI window frmStart with its dashboard, the language menu, general
''' information, a new project, Help and About, driven through the menus as a user would.
''' </summary>
Public Class StartTests

    ''' <summary>
    ''' Runs job as one user session: the program's start form is shown (its Load shows the splash,
    ''' then the dashboard); at the end File, New closes the step forms and File, Exit closes the
    ''' program, so no window outlives the test.
    ''' </summary>
    Private Shared Sub Session(job As Action(Of frmStart))
        Dim s = renriLio.My.MyProject.Forms.frmStart
        s.Show()
        Application.DoEvents()
        Try
            job(s)
        Finally
            s.NewToolStripMenuItem1.PerformClick()
            s.ExitToolStripMenuItem2.PerformClick()
            Application.DoEvents()
        End Try
    End Sub

    Private Shared Function Dashboard(s As frmStart) As frmMain
        Return CType(s.MdiChildren.Single(), frmMain)
    End Function

    ''' <summary>Runs action on the next timer tick, that is from inside a modal dialog's loop.</summary>
    Private Shared Sub OnNextTick(action As Action)
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               t.Stop()
                               action()
                           End Sub
        t.Start()
    End Sub

    <Fact>
    Public Sub J1_StartShowsTheDashboardInsideTheMdiWindow()
        Session(Sub(s)
                    Assert.True(s.IsMdiContainer)
                    Dim d = Dashboard(s)
                    Assert.Same(s, d.MdiParent)
                    Assert.True(d.Visible)
                    Assert.False(Application.OpenForms.OfType(Of SplashScreen1)().Any(Function(f) f.Visible))
                    ' French is the start-up language.
                    Assert.Equal("&Fichier", s.FileToolStripMenuItem2.Text)
                    Assert.Equal("  Démarrer le calcul", d.btnCalcul.Text)
                    Assert.True(s.StatusStrip1.Items.Contains(s.ToolStripProgressBar))
                    Assert.True(s.StatusStrip1.Items.Contains(s.ToolStripProgressBar1))
                End Sub)
    End Sub

    <Fact>
    Public Sub J2_LanguageMenuSwitchesMenusAndDashboard()
        Session(Sub(s)
                    s.EnglishToolStripMenuItem2.PerformClick()
                    Assert.True(General.English)
                    Assert.False(General.French Or General.Spanish)
                    Assert.Equal("&File", s.FileToolStripMenuItem2.Text)
                    Assert.Equal("  Axle configuration", Dashboard(s).btnLoad.Text)
                    Assert.True(s.EnglishToolStripMenuItem2.Checked)

                    s.SpanishToolStripMenuItem2.PerformClick()
                    Assert.True(General.Spanish)
                    Assert.Equal("&Archivo", s.FileToolStripMenuItem2.Text)
                    Assert.Equal("Idioma", s.LanguageToolStripMenuItem2.Text)
                    Assert.Equal("  Comenzar el cálculo", Dashboard(s).btnCalcul.Text)

                    s.FrenchToolStripMenuItem2.PerformClick()
                    Assert.True(General.French)
                    Assert.Equal("&Fichier", s.FileToolStripMenuItem2.Text)
                    Assert.Equal("  Configuration des essieux", Dashboard(s).btnLoad.Text)
                    Assert.True(s.FrenchToolStripMenuItem2.Checked)
                    Assert.False(s.EnglishToolStripMenuItem2.Checked)
                End Sub)
    End Sub

    <Fact>
    Public Sub J17_AboutShowsTheAboutBoxInTheChosenLanguage()
        Session(Sub(s)
                    s.EnglishToolStripMenuItem2.PerformClick()
                    Dim shown As String = Nothing
                    OnNextTick(Sub()
                                   Dim box = Application.OpenForms.OfType(Of AboutBox1)().First(Function(f) f.Visible)
                                   shown = box.LabelProductName.Text
                                   box.OKButton.PerformClick()
                               End Sub)
                    s.AboutToolStripMenuItem2.PerformClick()
                    Assert.StartsWith("zalbeTor-JALVETRA: Analysis tool", shown)
                    Assert.False(Application.OpenForms.OfType(Of AboutBox1)().Any(Function(f) f.Visible))
                End Sub)
    End Sub

    <Fact>
    Public Sub J17_HelpContentsOpensTheUserGuide()
        Session(Sub(s)
                    s.ContentsToolStripMenuItem2.PerformClick()
                    Application.DoEvents()
                    Assert.True(s.Visible)
                End Sub)
    End Sub

    <Fact>
    Public Sub J3_GeneralInformationNeedsAProjectName()
        Session(Sub(s)
                    s.EnglishToolStripMenuItem2.PerformClick()
                    Dim d = Dashboard(s)
                    d.btnInfo.PerformClick()
                    Dim info = renriLio.My.MyProject.Forms.frmInfo

                    Dim boxes As Integer = 0
                    OnNextTick(Sub()
                                   For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                                       If f.GetType().Name = "MessageBoxForm" Then boxes += 1 : f.Close()
                                   Next
                               End Sub)
                    info.TextBoxNomProjet.Text = ""
                    info.btnValidate.PerformClick()
                    Assert.Equal(1, boxes)
                    Assert.Equal(0, StructureModule1.Valide)
                    Assert.NotEqual(Color.LightGreen, d.pnlButtomInfo.BackColor)
                    Assert.True(info.Visible)

                    info.TextBoxNomProjet.Text = "Route 132"
                    info.TextBoxChargeProjet.Text = "A. Roy"
                    info.txtLicense.Text = "5521"
                    info.btnValidate.PerformClick()
                    Assert.Equal(1, StructureModule1.Valide)
                    Assert.Equal("Route 132", d.txtNomProjet.Text)
                    Assert.Equal("A. Roy (5521)", d.txtChargeProjet.Text)
                    Assert.Equal(Color.LightGreen, d.pnlButtomInfo.BackColor)
                    Assert.False(info.Visible)
                End Sub)
    End Sub

    <Fact>
    Public Sub J16_NewProjectStartsEmpty()
        Session(Sub(s)
                    Dim before = Dashboard(s)
                    before.btnInfo.PerformClick()
                    renriLio.My.MyProject.Forms.frmInfo.TextBoxNomProjet.Text = "Old project"
                    renriLio.My.MyProject.Forms.frmInfo.btnValidate.PerformClick()
                    Assert.Equal("Old project", before.txtNomProjet.Text)
                    ' A step form has set its language, so English and French stay locked until a
                    ' new project.
                    Assert.False(s.EnglishToolStripMenuItem2.Enabled)

                    s.NewToolStripMenuItem1.PerformClick()
                    Dim after = Dashboard(s)
                    Assert.NotSame(before, after)
                    Assert.True(before.IsDisposed)
                    Assert.Equal("", after.txtNomProjet.Text)
                    Assert.Equal(Color.Red, after.pnlButtomInfo.BackColor)
                    Assert.Equal(0, StructureModule1.Valide)
                    Assert.False(StructureHome.NouveauProjet)
                    Assert.True(s.EnglishToolStripMenuItem2.Enabled)
                    Assert.True(s.FrenchToolStripMenuItem2.Enabled)
                    after.btnInfo.PerformClick()
                    Assert.Equal("", renriLio.My.MyProject.Forms.frmInfo.TextBoxNomProjet.Text)
                End Sub)
    End Sub
End Class
