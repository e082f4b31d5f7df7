' Hosts the program's windows as an MDI parent, shows a timed splash screen at startup, and
' applies English, French or Spanish text to its own menu and to every open frmMain child. On load
' it sets French as the active language through the General flags, holds SplashScreen1 open for
' two seconds while still pumping messages, and then creates one frmMain as an owned MDI child.
' language_main reads the same General flags and only reaches children already in MdiChildren when
' it runs, so the language menu item is clicked again once the new child is attached.
Partial Public Class frmStart
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Start time of the splash delay, as seconds since midnight from DateAndTime.Timer, stored as
    ''' Single and read back by SecondsSince.
    ''' </summary>
    Private r As Single

    ''' <summary>
    ''' Returns the seconds elapsed since start. Timer restarts at zero at midnight, so a raw
    ''' difference can go strongly negative.
    ''' </summary>
    Private Function SecondsSince(start As Single) As Double
        Dim d As Double = DateAndTime.Timer - start
        ' A difference below minus half a day means midnight passed, so one day is added. For
        ' example, start 86399.5 and now 0.7 give -86398.8, which becomes 1.2 seconds.
        If d < -43200.0 Then d += 86400.0
        Return d
    End Function

    ''' <summary>
    ''' Relabels the parent menu and each frmMain child from the General flags, checked in the order
    ''' English, French, Spanish. The first flag that is true wins.
    ''' </summary>
    Public Sub language_main()

        ' The English and French menu text is set here even when no child is open. The Spanish
        ' menu text is set only inside the child loop below, so it needs at least one child.
        If General.English Then
            FileToolStripMenuItem2.Text = "&File"
            NewToolStripMenuItem1.Text = "&New"
            OpenToolStripMenuItem1.Text = "&Open"
            SaveToolStripMenuItem1.Text = "&Save"
            ExitToolStripMenuItem2.Text = "E&xit"
            LanguageToolStripMenuItem2.Text = "Language"
            EnglishToolStripMenuItem2.Text = "English"
            FrenchToolStripMenuItem2.Text = "French"
            HelpToolStripMenuItem2.Text = "&Help"
            ContentsToolStripMenuItem2.Text = "&Contents"
            AboutToolStripMenuItem2.Text = "&About..."

        ElseIf General.French Then
            FileToolStripMenuItem2.Text = "&Fichier"
            NewToolStripMenuItem1.Text = "&Nouveau"
            OpenToolStripMenuItem1.Text = "&Ouvrir"
            SaveToolStripMenuItem1.Text = "&Enregistrer"
            ExitToolStripMenuItem2.Text = "Fermer"
            LanguageToolStripMenuItem2.Text = "Langue"
            EnglishToolStripMenuItem2.Text = "Anglais"
            FrenchToolStripMenuItem2.Text = "Français"
            HelpToolStripMenuItem2.Text = "&Aide"
            ContentsToolStripMenuItem2.Text = "&Contenu"
            AboutToolStripMenuItem2.Text = "À propos de..."

        End If

        ' The window title is also set only in this loop, so with no MDI children the title keeps
        ' its current text.
        For Each main In Me.MdiChildren
            ' CType throws InvalidCastException if any MDI child is not a frmMain.
            Dim f As frmMain = CType(main, frmMain)
            If General.English Then
                Me.Text = "zalbeTor-JALVETRA: Analysis tool to quantify the effect of superheavy vehicles on pavements "
                f.btnInfo.Text = "  Information"
                f.btnLoad.Text = "  Axle configuration"
                f.btnPavement.Text = "  Pavement and materials"
                f.btnConditions.Text = "  Analysis parameters"
                f.btnCalcul.Text = "  Begin calculation"

                f.LabelInfo.Text = "Information"
                f.lblReportId.Text = "Expertise report (Id) "
                f.LabelNom.Text = "Project name"
                f.LabelChargeProjet.Text = "Project Manager"
                f.LabelDate.Text = "Project date"
                f.LabelConfig.Text = "Axle configuration"
                f.LabelGVW.Text = "Gross vehicle weight (kg)"
                f.LabelSpeed.Text = "Speed (km/h) "
                f.tbl_Axles.Columns(0).HeaderText = "Wheels per axle"
                f.tbl_Axles.Columns(1).HeaderText = "Equal axles"
                f.tbl_Axles.Columns(2).HeaderText = "Avg. Axle Load (kg)"
                f.LabelPavement.Text = "Pavement and materials"
                ' tablePavement is relabelled from column 1 onward. Column 0 keeps its designer
                ' header in every language.
                f.tablePavement.Columns(1).HeaderText = "Material"
                f.tablePavement.Columns(2).HeaderText = "Depth (mm)"
                f.tablePavement.Columns(3).HeaderText = "Thickness (mm)"
                f.tablePavement.Columns(4).HeaderText = "Level of analysis"
                f.LabelParameters.Text = "Analysis parameters"
                f.lbSeason.Text = "Season"
                f.lbAirTemp.Text = "Air Temp. (°C)"
                f.tblPerformance.Columns(0).HeaderText = "Material"
                f.tblPerformance.Columns(1).HeaderText = "Criterion"
                f.tblPerformance.Columns(2).HeaderText = "Performance model"

            ElseIf General.French Then
                Me.Text = "zalbeTor-JALVETRA: Outil d'analyse pour quantifier l'effet des véhicules super-lourds sur les chaussées"
                f.btnInfo.Text = "  Information"
                f.btnLoad.Text = "  Configuration des essieux"
                f.btnPavement.Text = "  Chaussées et matériaux"
                f.btnConditions.Text = "  Paramètres d'analyse"
                f.btnCalcul.Text = "  Démarrer le calcul"

                f.LabelInfo.Text = "Information"
                f.lblReportId.Text = "Rapport d'expertise (Id)"
                f.LabelNom.Text = "Nom du projet"
                f.LabelDate.Text = "Date du projet"
                f.LabelChargeProjet.Text = "Chargé de projet"
                f.LabelConfig.Text = "Configuration des essieux"
                f.LabelGVW.Text = "Masse totale du convoi (kg)"
                f.LabelSpeed.Text = "Vitesse (km/h) "
                f.tbl_Axles.Columns(0).HeaderText = "Roues par essieu"
                f.tbl_Axles.Columns(1).HeaderText = "Essieux identiques"
                f.tbl_Axles.Columns(2).HeaderText = "Charge à l'essieu (kg)"
                f.LabelPavement.Text = "Chaussées et matériaux"
                f.tablePavement.Columns(1).HeaderText = "Matériaux"
                f.tablePavement.Columns(2).HeaderText = "Profondeur (mm)"
                f.tablePavement.Columns(3).HeaderText = "Épaisseur (mm)"
                f.tablePavement.Columns(4).HeaderText = "Niveau d'analyse"
                f.LabelParameters.Text = "Paramètres d'analyse"
                f.lbSeason.Text = "Saison"
                f.lbAirTemp.Text = "Temp. de l'air (°C)"
                f.tblPerformance.Columns(0).HeaderText = "Matériaux"
                f.tblPerformance.Columns(1).HeaderText = "Critère"
                f.tblPerformance.Columns(2).HeaderText = "Modèle d'endommagement"

            ElseIf General.Spanish Then
                Me.Text = "zalbeTor-JALVETRA: Herramienta de análisis para cuantificar el efecto de los vehículos superpesados en los pavimentos"
                f.btnInfo.Text = "  Información"
                f.btnLoad.Text = "  Configuración de ejes"
                f.btnPavement.Text = "  Pavimento y materiales"
                f.btnConditions.Text = "  Parámetros de análisis"
                f.btnCalcul.Text = "  Comenzar el cálculo"

                FileToolStripMenuItem2.Text = "&Archivo"
                NewToolStripMenuItem1.Text = "&Nuevo"
                OpenToolStripMenuItem1.Text = "&Abrir"
                SaveToolStripMenuItem1.Text = "&Guardar"
                ExitToolStripMenuItem2.Text = "Cerrar"
                LanguageToolStripMenuItem2.Text = "Idioma"
                EnglishToolStripMenuItem2.Text = "Inglés"
                FrenchToolStripMenuItem2.Text = "Francés"
                SpanishToolStripMenuItem2.Text = "Español"
                HelpToolStripMenuItem2.Text = "A&yuda"
                ContentsToolStripMenuItem2.Text = "&Contenido"
                AboutToolStripMenuItem2.Text = "&Acerca de..."

                f.LabelInfo.Text = "Información"
                f.lblReportId.Text = "Informe Nro. (Id)"
                f.LabelNom.Text = "Proyecto"
                f.LabelChargeProjet.Text = "Responsable"
                f.LabelDate.Text = "Fecha del proyecto"
                f.LabelConfig.Text = "Configuración de ejes"
                f.LabelGVW.Text = "Peso bruto del vehículo (kg)"
                f.LabelSpeed.Text = "Velocidad (km/h) "
                f.tbl_Axles.Columns(0).HeaderText = "Ruedas por eje"
                f.tbl_Axles.Columns(1).HeaderText = "Ejes iguales"
                f.tbl_Axles.Columns(2).HeaderText = "Carga por eje (kg)"
                f.LabelPavement.Text = "Pavimento y materiales"
                f.tablePavement.Columns(1).HeaderText = "Material"
                f.tablePavement.Columns(2).HeaderText = "Profundidad (mm)"
                f.tablePavement.Columns(3).HeaderText = "Espesor (mm)"
                f.tablePavement.Columns(4).HeaderText = "Nivel de análisis"
                f.LabelParameters.Text = "Parámetros de análisis"
                f.lbSeason.Text = "Temporada"
                f.lbAirTemp.Text = "Temp. del aire. (°C)"
                f.tblPerformance.Columns(0).HeaderText = "Material"
                f.tblPerformance.Columns(1).HeaderText = "Criterio"
                f.tblPerformance.Columns(2).HeaderText = "Modelo de desempeño"
            End If
        Next
    End Sub

    Private Sub frmStart_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' French is the starting language. Exactly one flag is set so language_main picks a single
        ' branch.
        General.French = True
        General.English = False
        General.Spanish = False
        ' The first click happens before any child exists, so only the menu gets relabelled at
        ' this point.
        FrenchToolStripMenuItem2.PerformClick()

        SplashScreen1.Show()
        ' Timer is sampled here, after Show, so the two seconds count from when the splash is
        ' visible.
        r = CSng(DateAndTime.Timer)
        ' The loop busy-waits for two seconds. It polls the clock instead of sleeping.
        While SecondsSince(r) < 2.0F
            ' DoEvents keeps the splash and this form painting and responsive during the wait.
            ' Without it the UI thread would stay blocked until the loop ends.
            System.Windows.Forms.Application.DoEvents()

        End While
        SplashScreen1.Close()

        ' The local variable shadows the frmMain type name inside this method only.
        Dim frmMain As New frmMain
        frmMain.Owner = Me
        ' Setting MdiParent places the child in MdiChildren, which is what language_main iterates.
        frmMain.MdiParent = Me
        ' The second click runs after the child is attached, so the child's buttons, labels and
        ' grid headers get the French text as well as the menu.
        FrenchToolStripMenuItem2.PerformClick()
        frmMain.Show()
    End Sub

End Class
