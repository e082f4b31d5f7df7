Partial Public Class frmStart
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets the three General language flags (only one is True), ticks the chosen item and
    ''' rewrites the menu and dashboard texts through language_main.
    ''' </summary>
    Private Sub SetLanguage(ByVal toEnglish As Boolean, ByVal toFrench As Boolean, ByVal toSpanish As Boolean)
        General.English = toEnglish
        General.French = toFrench
        General.Spanish = toSpanish
        EnglishToolStripMenuItem2.Checked = toEnglish
        FrenchToolStripMenuItem2.Checked = toFrench
        SpanishToolStripMenuItem2.Checked = toSpanish
        language_main()
    End Sub

    Private Sub EnglishToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles EnglishToolStripMenuItem2.Click
        SetLanguage(True, False, False)
    End Sub

    Private Sub FrenchToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles FrenchToolStripMenuItem2.Click
        SetLanguage(False, True, False)
    End Sub

    Private Sub SpanishToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles SpanishToolStripMenuItem2.Click
        SetLanguage(False, False, True)
    End Sub

    ''' <summary>
    ''' Opens the user guide at its table of contents. As in the other forms, English opens
    ''' renriLio_EN.chm and every other language renriLio_FR.chm, both in the executable's folder.
    ''' </summary>
    Private Sub ContentsToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ContentsToolStripMenuItem2.Click
        Dim helpFile As String
        If General.English Then
            helpFile = IO.Path.Combine(Application.StartupPath, "renriLio_EN.chm")
        Else
            helpFile = IO.Path.Combine(Application.StartupPath, "renriLio_FR.chm")
        End If
        Help.ShowHelp(Me, helpFile, HelpNavigator.TableOfContents)
    End Sub

    Private Sub AboutToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem2.Click
        AboutBox1.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Starts an empty project. The step forms that exist are closed for real, so the next use
    ''' makes fresh ones: NouveauProjet lets frmLoad close, and cierre lets frmInfo and frmStructure
    ''' close without hiding or asking (their closing handlers lower cierre, so it is raised before
    ''' each close). The dashboard is then replaced as at start-up; its Load makes a new calculation
    ''' object and clears every Valide flag.
    ''' </summary>
    Private Sub NewToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles NewToolStripMenuItem1.Click
        StructureHome.NouveauProjet = True
        If frmInfo IsNot Nothing Then cierre = True : frmInfo.Close()
        If frmLoad IsNot Nothing Then cierre = True : frmLoad.Close()
        If frmStructure IsNot Nothing Then cierre = True : frmStructure.Close()
        If frmConditions IsNot Nothing Then cierre = True : frmConditions.Close()
        If frmResults IsNot Nothing Then frmResults.Close()
        cierre = False
        StructureHome.NouveauProjet = False
        FirstTime_Conditions = True

        For Each child As Form In Me.MdiChildren
            child.Close()
        Next
        Dim frmMain As New frmMain
        frmMain.Owner = Me
        frmMain.MdiParent = Me
        language_main()
        frmMain.Show()

        ' As after opening a project, the language can be chosen again.
        EnglishToolStripMenuItem2.Enabled = True
        FrenchToolStripMenuItem2.Enabled = True
    End Sub

    ''' <summary>
    ''' Shows on frmInfo the project information just read into Info (the reverse of
    ''' frmInfo.SaveInformation), so the user sees the opened values and validates them there.
    ''' </summary>
    Private Sub refresh_frmInfo()
        With frmInfo
            .txtReportID.Text = Info.ReportID
            .TextBoxNomProjet.Text = Info.ProjName
            .DateTimePickerProjet.Value = Info.ProjDate
            .TextBoxChargeProjet.Text = Info.ProjResp
            .txtLicense.Text = Info.License
            .TextBoxVille.Text = Info.Ville
            .TextBoxSecteur.Text = Info.Secteur
            .TextBoxNomRue.Text = Info.NomRue
            .TextBoxChainage.Text = Info.Chainage
            .TextBoxNote.Text = Info.Note
            .TextBoxDT.Text = Info.DivisionTerr
            .TextBoxAutreRepere.Text = Info.Otro
        End With
    End Sub

End Class
