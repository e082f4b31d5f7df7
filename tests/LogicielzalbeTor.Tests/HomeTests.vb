Imports Logiciel_zalbeTor
Imports System.Reflection

''' <summary>What every test shares: clicks, message boxes, file dialogs, the language and modules 4 and 5.</summary>
Friend Module Ui

    Friend Function Home() As FHome
        Dim h = Logiciel_zalbeTor.My.MyProject.Forms.FHome
        h.Show()
        Application.DoEvents()
        Return h
    End Function

    ''' <summary>FHome in English or French, with the language items enabled (as after File, New).</summary>
    Friend Function Home(francais As Boolean) As FHome
        Dim h = Home()
        Language(francais)
        Return h
    End Function

    ''' <summary>The language the forms read from FHome's two items (FHome need not be shown).</summary>
    Friend Sub Language(francais As Boolean)
        Dim h = Logiciel_zalbeTor.My.MyProject.Forms.FHome
        h.ChangeToFrancais.Checked = francais : h.ChangeToAnglais.Checked = Not francais
    End Sub

    ''' <summary>A click on a picture-box tile or icon, as the mouse gives it.</summary>
    Friend Sub Click(c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ''' <summary>The pointer comes onto a control.</summary>
    Friend Sub MouseEnter(c As Control)
        GetType(Control).GetMethod("OnMouseEnter", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    Friend Function Ctl(Of T As Control)(f As Control, name As String) As T
        Return DirectCast(f.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>
    ''' Runs action while watch runs on timer ticks (so from inside the modal dialogs action opens)
    ''' until it returns True; the watch ends with action, so none outlives its test.
    ''' </summary>
    Private Sub Watching(watch As Func(Of Boolean), action As Action)
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub() If watch() Then t.Stop()
        t.Start()
        Try
            action()
        Finally
            t.Stop()
            t.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Runs action and answers every message box it shows with button (its text: OK, Yes, No...;
    ''' none closes the box); gives the boxes' texts.
    ''' </summary>
    Friend Function Messages(action As Action, Optional button As String = "") As List(Of String)
        Dim texts As New List(Of String)
        Watching(Function()
                     For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                         If f.GetType().Name = "MessageBoxForm" Then
                             texts.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                             Dim b = f.Controls.OfType(Of Button)().FirstOrDefault(Function(x) x.Text = button)
                             If b Is Nothing Then f.Close() Else b.PerformClick()
                         End If
                     Next
                     Return False
                 End Function, action)
        Return texts
    End Function

    ''' <summary>Runs action, typing path into the open or save dialog it shows and pressing its Open/Save button.</summary>
    Friend Sub FileDialog(path As String, action As Action)
        Watching(Function()
                     For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                         Dim ok = f.Controls.OfType(Of Button)().FirstOrDefault(Function(x) x.Text = "Open" OrElse x.Text = "Save")
                         Dim name = f.Controls.OfType(Of ComboBox)().FirstOrDefault(Function(x) x.DropDownStyle = ComboBoxStyle.DropDown)
                         If ok IsNot Nothing AndAlso name IsNot Nothing Then
                             name.Text = path
                             ok.PerformClick()
                             Return True
                         End If
                     Next
                     Return False
                 End Function, action)
    End Sub

    ''' <summary>Module 5: asphalt (100 mm unless given), granular 300 mm, silt; typical values; validated.</summary>
    Friend Sub ValidStructure(Optional asphalte As Decimal = 100)
        Dim s = Logiciel_zalbeTor.My.MyProject.Forms.FStructure
        s.Show()
        For i = 1 To 10
            Ctl(Of ComboBox)(s, "ComboBoxCouche" & i).SelectedIndex = -1
        Next
        Ctl(Of ComboBox)(s, "ComboBoxCouche1").SelectedIndex = 0 : s.NumericUpDownEpaisseur1.Value = asphalte
        Ctl(Of ComboBox)(s, "ComboBoxEnrobéTab1").SelectedIndex = 0
        Ctl(Of ComboBox)(s, "ComboBoxBitumeTab1").SelectedIndex = 0
        Ctl(Of CheckBox)(s, "CheckBoxNiveau3Tab1").Checked = True
        Ctl(Of ComboBox)(s, "ComboBoxCouche2").SelectedIndex = 1 : s.NumericUpDownEpaisseur2.Value = 300
        Ctl(Of ComboBox)(s, "ComboBoxGranulaireTab2").SelectedIndex = 0
        Ctl(Of CheckBox)(s, "CheckBoxNiveau3GranulaireTab2").Checked = True
        Ctl(Of NumericUpDown)(s, "NumericUpDownNiveau3GranulaireTab2").Value = 250
        Ctl(Of ComboBox)(s, "ComboBoxCouche3").SelectedIndex = 2 : s.NumericUpDownEpaisseur3.Value = 0
        Ctl(Of ComboBox)(s, "ComboBoxSolTab3").SelectedIndex = 1
        Ctl(Of CheckBox)(s, "CheckBoxNiveau3SolTab3").Checked = True
        Ctl(Of NumericUpDown)(s, "NumericUpDownNiveau3SolModuleTab3").Value = 40
        Application.DoEvents()
        s.BoutonValiderStructure.PerformClick()
        Assert.Equal(1, CalculSetup.StructureChaussee.Valide)
    End Sub

    ''' <summary>Module 4: the first climate of the database.</summary>
    Friend Sub ValidClimate()
        Dim c = Logiciel_zalbeTor.My.MyProject.Forms.FClimat
        c.Show()
        c.TabControlTemperature.SelectTab("TabPageBaseDonnee")
        c.CleComboBox.SelectedIndex = 0
        c.BoutonValider.PerformClick()
        Assert.Equal(1, CalculSetup.StructureTemperature.Valide)
    End Sub

    ''' <summary>File, New: every module form closed, every flag reset (as a new user starts).</summary>
    Friend Sub NewProject()
        Dim h = Home()
        h.NouveauToolStripMenuItem.PerformClick()
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType().Name = "FMessageTemporaire").ToList()
            f.Close()
        Next
        Application.DoEvents()
    End Sub
End Module

''' <summary>
''' FHome's tiles open the module forms, a module closed by its X
''' shows FMessageTemporaire and turns its light yellow, every form of 001 opens, the help icons
''' hand their guide, About, and the language menu.
''' </summary>
Public Class HomeTests

    Private Shared Function Forms() As Object
        Return Logiciel_zalbeTor.My.MyProject.Forms
    End Function

    Private Shared Function FormNamed(name As String) As Form
        Return CType(Forms().GetType().GetProperty(name).GetValue(Forms()), Form)
    End Function

    Private Shared Sub CloseNotices()
        For Each f In Application.OpenForms.OfType(Of FMessageTemporaire)().ToList()
            f.Close()
        Next
    End Sub

    <Fact>
    Public Sub TilesOpenTheirFormsAndTheXLeavesANotice()
        NewProject()
        Dim h = Home(False)
        ValidStructure()
        ValidClimate()
        Dim tiles = {
            (h.PictureBoxModuleInformation, "FInformationGenerale", h.PictureBoxFeuxInformation),
            (h.PictureBoxModuleObjectifs, "FNbEcas", h.PictureBoxFeuxObjectifs),
            (h.PictureBoxModuleCharge, "FCharge", h.PictureBoxFeuxCharge),
            (h.PictureBoxModuleGel, "FGel", h.PictureBoxFeuxGel),
            (h.PictureBoxModuleEndommagement, "FLoiEndommagement", h.PictureBoxFeuxEndommagement),
            (h.PictureBoxModuleStructure, "FStructure", h.PictureBoxFeuxStructure),
            (h.PictureBoxModuleClimat, "FClimat", h.PictureBoxFeuxClimat)}
        For Each t In tiles
            Click(t.Item1)
            Dim f = FormNamed(t.Item2)
            Assert.True(f.Visible, t.Item2)
            ' The damage-law form is not kept by its X: it closes.
            If t.Item2 = "FLoiEndommagement" Then f.Hide() : Continue For
            Dim light = t.Item3.Image
            CloseNotices()
            f.Close()
            Application.DoEvents()
            Assert.False(f.IsDisposed, t.Item2)
            Assert.False(f.Visible, t.Item2)
            Assert.Single(Application.OpenForms.OfType(Of FMessageTemporaire)())
            Assert.Equal("Module not validated", Application.OpenForms.OfType(Of FMessageTemporaire)().Single().Text)
            ' The light is given a new picture (yellow).
            Assert.NotSame(light, t.Item3.Image)
        Next
        ' Closed by its X, a validated module is no longer valid.
        Assert.Equal(0, CalculSetup.StructureTemperature.Valide)
        Assert.Equal(0, CalculSetup.StructureChaussee.Valide)
        CloseNotices()
    End Sub

    <Fact>
    Public Sub EveryFormOpensWithItsResources()
        NewProject()
        Home(True)
        ValidStructure()
        ValidClimate()
        For Each name In {"FInformationGenerale", "FNbEcas", "FCharge", "FClimat", "FStructure", "FLoiEndommagement", "FGel",
                          "FBaseDonneeClimat", "FBaseDonneeClimatModifier", "FBaseDonneeEndommagement", "FBaseDonneeEndommagementAjout",
                          "FBaseDonneeVehicule", "FBaseDonneeVehiculeAjout", "FFacteurSaisonnier", "FECAS", "FFrequenceSollicitation",
                          "FParametreb", "FCalculEnCours", "FFeuilleResultat", "FApropos", "FMessageTemporaire"}
            Dim f = FormNamed(name)
            f.Show()
            Application.DoEvents()
            Assert.True(f.Visible, name)
            f.Hide()
        Next
        ' File, New closes the module forms; the others go here.
        NewProject()
        For Each name In {"FBaseDonneeEndommagement", "FBaseDonneeEndommagementAjout", "FBaseDonneeVehicule", "FBaseDonneeVehiculeAjout", "FFeuilleResultat", "FMessageTemporaire"}
            FormNamed(name).Dispose()
        Next
    End Sub

    <Fact>
    Public Sub HelpIconsHandTheirGuide()
        Dim h = Home(True)
        Dim icons = {h.PictureBoxInfoInformation, h.PictureBoxInfoObjectifs, h.PictureBoxInfoCharge, h.PictureBoxInfoClimat,
                     h.PictureBoxInfoStructure, h.PictureBoxInfoEndommagement, h.PictureBoxInfoGel}
        Dim guides = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(FHome).Assembly.Location), "Guide utilisateur")
        For i = 1 To 7
            Assert.True(IO.File.Exists(IO.Path.Combine(guides, "(FRA) Module" & i & ".pdf")), i.ToString())
            ' Mono refuses to start a document that is not executable: the handler then says so.
            Assert.Equal({"Impossible de trouver le fichier d'aide "}, Messages(Sub() Click(icons(i - 1))))
        Next
        Assert.True(IO.File.Exists(IO.Path.Combine(guides, "(FRA) 2019-12-20-Guide de l utilisateur- zalbeTor-ME.pdf")))
        Assert.Single(Messages(Sub() h.SommaireToolStripMenuItem.PerformClick()))
        ' Nor the database: the handler tells where it is.
        Dim base = Messages(Sub() h.OuvrirLaBaseDeDonnéesI3cmeToolStripMenuItem.PerformClick()).Single()
        Assert.True(IO.File.Exists(base.Replace("La base de données se trouve dans : ", "")), base)
    End Sub

    <Fact>
    Public Sub DamageAndFrostStepsStartDisabled()
        ' FHome as the program starts it, before module 5 is validated.
        Using h As New FHome()
            Assert.False(h.PictureBoxModuleEndommagement.Enabled)
            Assert.False(h.PictureBoxModuleGel.Enabled)
            Assert.False(h.ModèlesDendommagementToolStripMenuItem.Enabled)
            Assert.False(h.VérificationAuGelToolStripMenuItem.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub AboutShowsTheVersionAndCloses()
        Dim h = Home(False)
        h.ÀproposdeToolStripMenuItem.PerformClick()
        Dim a = Logiciel_zalbeTor.My.MyProject.Forms.FApropos
        Assert.True(a.Visible)
        Assert.Equal("Version : 2.6", a.LabelVersion.Text)
        a.ButtonValider.PerformClick()
        Assert.True(a.IsDisposed)
    End Sub

    <Fact>
    Public Sub LanguageMenuSwitchesAndAModuleFormLocksIt()
        NewProject()
        Dim h = Home(True)
        h.Activate()
        Application.DoEvents()
        h.ChangeToAnglais.PerformClick()
        Assert.True(h.ChangeToAnglais.Checked)
        Assert.False(h.ChangeToFrancais.Checked)
        Assert.Equal("&File", h.FichierToolStripMenuItem.Text)
        Assert.Equal("FROST" & vbCrLf & "ANALYSIS", h.LabelGel.Text)
        Click(h.PictureBoxModuleInformation)
        Dim info = Logiciel_zalbeTor.My.MyProject.Forms.FInformationGenerale
        Assert.Equal("General information about the project", info.Text)
        Assert.False(h.ChangeToFrancais.Enabled)
        info.Hide()
        NewProject()
        ' The French item names the active form: FHome, once it is on top with the user's pointer
        ' on its menu (the window manager gives the focus to the window under the pointer, and a
        ' form an earlier test left shown may lie there). Done again each second until it is so.
        Dim menu = h.FichierToolStripMenuItem.Owner
        For i = 0 To 1500
            If i Mod 50 = 0 Then
                h.BringToFront()
                Cursor.Position = Point.Empty
                Application.DoEvents()
                Cursor.Position = menu.PointToScreen(New Point(menu.Width \ 2, menu.Height \ 2))
                h.Activate()
            End If
            Application.DoEvents()
            If Form.ActiveForm Is h Then Exit For
            Threading.Thread.Sleep(20)
        Next
        Assert.Same(h, Form.ActiveForm)
        Assert.True(h.ChangeToFrancais.Enabled)
        h.ChangeToFrancais.PerformClick()
        Assert.Equal("&Fichier", h.FichierToolStripMenuItem.Text)
        Assert.Equal("VÉRIFICATION" & vbNewLine & "AU GEL", h.LabelGel.Text)
    End Sub
End Class
