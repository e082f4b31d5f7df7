Imports renriLio

''' <summary>
''' The MDI window frmStart with its dashboard, the language menu, general
''' information, a new project, Help and About, driven through the menus as a user would.
''' </summary>
Public Class StartTests

    ''' <summary>
    ''' Runs with the language left in French (english:=False), so the menu and button texts checked
    ''' below are the French ones.
    ''' </summary>
    <Fact>
    Public Sub StartShowsTheDashboardInsideTheMdiWindow()
        Session(Sub(s, d)
                    Assert.True(s.IsMdiContainer)
                    Assert.Same(s, d.MdiParent)
                    Assert.True(d.Visible)
                    ' The splash screen must not stay visible once the dashboard is up; this check
                    ' also passes when no SplashScreen1 is open at all.
                    Assert.False(Application.OpenForms.OfType(Of SplashScreen1)().Any(Function(f) f.Visible))
                    ' French is the start-up language.
                    Assert.Equal("&Fichier", s.FileToolStripMenuItem2.Text)
                    Assert.Equal("  Démarrer le calcul", d.btnCalcul.Text)
                    ' Contains only proves that each progress bar is an item of the status strip,
                    ' not that it is shown.
                    Assert.True(s.StatusStrip1.Items.Contains(s.ToolStripProgressBar))
                    Assert.True(s.StatusStrip1.Items.Contains(s.ToolStripProgressBar1))
                    ' With the dashboard closed, Save has no project to write and does nothing.
                    d.Close()
                    ' Save is clicked after the dashboard is closed, and the MDI window must still
                    ' have no child, so the click may not bring back a dashboard or open another
                    ' window.
                    s.SaveToolStripMenuItem1.PerformClick()
                    Assert.Empty(s.MdiChildren)
                End Sub, english:=False)
    End Sub

    <Fact>
    Public Sub LanguageMenuSwitchesMenusAndDashboard()
        Session(Sub(s, d)
                    ' Each language click must set its own General flag and relabel both the MDI
                    ' menus and the dashboard buttons.
                    s.EnglishToolStripMenuItem2.PerformClick()
                    Assert.True(General.English)
                    ' Or over the two flags fails if either French or Spanish is still set after
                    ' English is chosen.
                    Assert.False(General.French Or General.Spanish)
                    Assert.Equal("&File", s.FileToolStripMenuItem2.Text)
                    Assert.Equal("  Axle configuration", d.btnLoad.Text)
                    Assert.True(s.EnglishToolStripMenuItem2.Checked)

                    s.SpanishToolStripMenuItem2.PerformClick()
                    Assert.True(General.Spanish)
                    Assert.Equal("&Archivo", s.FileToolStripMenuItem2.Text)
                    Assert.Equal("Idioma", s.LanguageToolStripMenuItem2.Text)
                    Assert.Equal("  Comenzar el cálculo", d.btnCalcul.Text)

                    ' Going back to French must move the check mark off English, so the language
                    ' items behave as one choice.
                    s.FrenchToolStripMenuItem2.PerformClick()
                    Assert.True(General.French)
                    Assert.Equal("&Fichier", s.FileToolStripMenuItem2.Text)
                    Assert.Equal("  Configuration des essieux", d.btnLoad.Text)
                    Assert.True(s.FrenchToolStripMenuItem2.Checked)
                    Assert.False(s.EnglishToolStripMenuItem2.Checked)
                End Sub, english:=False)
    End Sub

    ''' <summary>
    ''' No english:=False here: the English product name checked below relies on Session's default
    ''' language.
    ''' </summary>
    <Fact>
    Public Sub HelpContentsAndAboutBoxInTheChosenLanguage()
        Session(Sub(s, d)
                    ' DoEvents lets the messages queued by the Help click run before the window's
                    ' visibility is read.
                    s.ContentsToolStripMenuItem2.PerformClick()
                    Application.DoEvents()
                    Assert.True(s.Visible)

                    Dim shown As String = Nothing
                    ' The handler is registered before the About click so it is ready when an
                    ' AboutBox1 appears; it records the product name and closes the box with OK.
                    WhenShown(Function(f) TypeOf f Is AboutBox1,
                              Sub(f)
                                  shown = CType(f, AboutBox1).LabelProductName.Text
                                  CType(f, AboutBox1).OKButton.PerformClick()
                              End Sub)
                    s.AboutToolStripMenuItem2.PerformClick()
                    ' If the handler never ran, shown is still Nothing and StartsWith fails.
                    Assert.StartsWith("zalbeTor-JALVETRA: Analysis tool", shown)
                    Assert.False(Application.OpenForms.OfType(Of AboutBox1)().Any(Function(f) f.Visible))
                End Sub)
    End Sub

    <Fact>
    Public Sub GeneralInformationNeedsAProjectName()
        Session(Sub(s, d)
                    d.btnInfo.PerformClick()
                    Dim info = renriLio.My.MyProject.Forms.frmInfo
                    ' With an empty project name, validation must refuse: one message, Valide left
                    ' at 0, the info panel not green and the form still open.
                    info.TextBoxNomProjet.Text = ""
                    info.btnValidate.PerformClick()
                    Assert.Single(Messages)
                    ' Valide is the shared flag that a successful validation sets to 1, as the
                    ' second half of this test shows.
                    Assert.Equal(0, StructureModule1.Valide)
                    Assert.NotEqual(Color.LightGreen, d.pnlButtomInfo.BackColor)
                    Assert.True(info.Visible)

                    info.TextBoxNomProjet.Text = "Route 132"
                    info.TextBoxChargeProjet.Text = "A. Roy"
                    info.txtLicense.Text = "5521"
                    info.btnValidate.PerformClick()
                    Assert.Equal(1, StructureModule1.Valide)
                    Assert.Equal("Route 132", d.txtNomProjet.Text)
                    ' The person in charge and the license are joined as "name (license)"; the
                    ' report test looks for the same "(5521)".
                    Assert.Equal("A. Roy (5521)", d.txtChargeProjet.Text)
                    Assert.Equal(Color.LightGreen, d.pnlButtomInfo.BackColor)
                    ' On success the information form hides itself.
                    Assert.False(info.Visible)
                End Sub)
    End Sub

    <Fact>
    Public Sub NewProjectStartsEmpty()
        Session(Sub(s, d)
                    Dim before = d
                    before.btnInfo.PerformClick()
                    ' The name is set through frmInfo's default instance and validated so that the
                    ' dashboard shows it before the new project.
                    renriLio.My.MyProject.Forms.frmInfo.TextBoxNomProjet.Text = "Old project"
                    renriLio.My.MyProject.Forms.frmInfo.btnValidate.PerformClick()
                    Assert.Equal("Old project", before.txtNomProjet.Text)
                    ' A step form has set its language, so English and French stay locked until a
                    ' new project.
                    Assert.False(s.EnglishToolStripMenuItem2.Enabled)

                    ' New must replace the dashboard: the old frmMain is disposed and the only MDI
                    ' child is a fresh one.
                    s.NewToolStripMenuItem1.PerformClick()
                    Dim after = CType(s.MdiChildren.Single(), frmMain)
                    Assert.NotSame(before, after)
                    Assert.True(before.IsDisposed)
                    Assert.Equal("", after.txtNomProjet.Text)
                    ' Red rather than yellow: on the fresh dashboard the information step counts
                    ' as not filled at all.
                    Assert.Equal(Color.Red, after.pnlButtomInfo.BackColor)
                    Assert.Equal(0, StructureModule1.Valide)
                    ' The shared Valide flag and NouveauProjet are reset as well, so nothing from
                    ' the old project still counts.
                    Assert.False(StructureHome.NouveauProjet)
                    Assert.True(s.EnglishToolStripMenuItem2.Enabled)
                    Assert.True(s.FrenchToolStripMenuItem2.Enabled)
                    after.btnInfo.PerformClick()
                    ' The default frmInfo instance must come back empty, so the old project name
                    ' may not survive in it.
                    Assert.Equal("", renriLio.My.MyProject.Forms.frmInfo.TextBoxNomProjet.Text)
                End Sub)
    End Sub
End Class
