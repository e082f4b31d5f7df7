Partial Class FFeuilleResultat
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim ChartArea6 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend4 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim SerieAire As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim SerieAsfalto As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea7 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend5 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim ChartArea8 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend6 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series21 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series22 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series23 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title3 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea12 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend7 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series29 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series30 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title4 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea13 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend8 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series31 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series32 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title5 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea14 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend9 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series38 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series39 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series40 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series41 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series42 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series43 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title6 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea15 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend10 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series33 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series34 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series35 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series36 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series37 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series44 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title7 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FFeuilleResultat))
        Me.TextBoxRemarque = New System.Windows.Forms.TextBox()
        Me.TextBoxSaison5 = New System.Windows.Forms.TextBox()
        Me.TextBoxSaison4 = New System.Windows.Forms.TextBox()
        Me.TextBoxSaison3 = New System.Windows.Forms.TextBox()
        Me.TextBoxSaison2 = New System.Windows.Forms.TextBox()
        Me.TextBoxSaison1 = New System.Windows.Forms.TextBox()
        Me.LabelEcasFatigueText = New System.Windows.Forms.Label()
        Me.LabelEcasOrniereText = New System.Windows.Forms.Label()
        Me.LabelEcasFatigue = New System.Windows.Forms.Label()
        Me.LabelResultatSoulevement = New System.Windows.Forms.Label()
        Me.LabelEcasDimensionnement = New System.Windows.Forms.Label()
        Me.LabelResultatPenetration = New System.Windows.Forms.Label()
        Me.LabelEcasOrniere = New System.Windows.Forms.Label()
        Me.LabelSoulevementtext = New System.Windows.Forms.Label()
        Me.LabelObjectifText = New System.Windows.Forms.Label()
        Me.LabelPenetrationGel = New System.Windows.Forms.Label()
        Me.GroupBoxConditionDeCharge = New System.Windows.Forms.GroupBox()
        Me.TextBoxConditionCharge = New System.Windows.Forms.TextBox()
        Me.TabControlResultat = New System.Windows.Forms.TabControl()
        Me.TabPageDonnee1 = New System.Windows.Forms.TabPage()
        Me.GroupBoxResultatsInformations = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TextBoxResultatInformation = New System.Windows.Forms.TextBox()
        Me.GroupBoxConditionsClimatiques = New System.Windows.Forms.GroupBox()
        Me.ChartTemp = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TextBoxConditionClimatique = New System.Windows.Forms.TextBox()
        Me.TabPageDonnee2 = New System.Windows.Forms.TabPage()
        Me.GroupBoxCaractéristiquesStructures = New System.Windows.Forms.GroupBox()
        Me.ChartStructure = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TextBoxCaracteristiqueStructure = New System.Windows.Forms.TextBox()
        Me.TabPageSaison1 = New System.Windows.Forms.TabPage()
        Me.LabelResistanceIsolantSaison1 = New System.Windows.Forms.Label()
        Me.Labeltexteautomne = New System.Windows.Forms.Label()
        Me.LabelDureeVieOrniereSaison1 = New System.Windows.Forms.Label()
        Me.LabeltexteVieOrniereSaison1 = New System.Windows.Forms.Label()
        Me.LabeltexteVieFatigueSaison1 = New System.Windows.Forms.Label()
        Me.LabeltexteTraficSaison1 = New System.Windows.Forms.Label()
        Me.LabelTexteOrniereSaison1 = New System.Windows.Forms.Label()
        Me.LabelTexteFatigueSaison1 = New System.Windows.Forms.Label()
        Me.LabelDureeVieFatigueSaison1 = New System.Windows.Forms.Label()
        Me.LabelTraficSaison1 = New System.Windows.Forms.Label()
        Me.LabelEcasOrniereSaison1 = New System.Windows.Forms.Label()
        Me.LabelEcasFatigueSaison1 = New System.Windows.Forms.Label()
        Me.LabelTextDureeSaison1 = New System.Windows.Forms.Label()
        Me.LabelDuréeSaison1 = New System.Windows.Forms.Label()
        Me.TabPageSaison2 = New System.Windows.Forms.TabPage()
        Me.LabelResistanceIsolantSaison2 = New System.Windows.Forms.Label()
        Me.Labeltextehiver = New System.Windows.Forms.Label()
        Me.LabelDureeVieOrniereSaison2 = New System.Windows.Forms.Label()
        Me.LabeltexteVieOrniereSaison2 = New System.Windows.Forms.Label()
        Me.LabeltexteVieFatigueSaison2 = New System.Windows.Forms.Label()
        Me.LabeltexteTraficSaison2 = New System.Windows.Forms.Label()
        Me.LabelTexteOrniereSaison2 = New System.Windows.Forms.Label()
        Me.LabelTexteFatigueSaison2 = New System.Windows.Forms.Label()
        Me.LabelDureeVieFatigueSaison2 = New System.Windows.Forms.Label()
        Me.LabelTraficSaison2 = New System.Windows.Forms.Label()
        Me.LabelEcasOrniereSaison2 = New System.Windows.Forms.Label()
        Me.LabelEcasFatigueSaison2 = New System.Windows.Forms.Label()
        Me.LabelTextDureeSaison2 = New System.Windows.Forms.Label()
        Me.LabelDuréeSaison2 = New System.Windows.Forms.Label()
        Me.TabPageSaison3 = New System.Windows.Forms.TabPage()
        Me.LabelResistanceIsolantSaison3 = New System.Windows.Forms.Label()
        Me.LabeltextePrintemps = New System.Windows.Forms.Label()
        Me.LabelDureeVieOrniereSaison3 = New System.Windows.Forms.Label()
        Me.LabeltexteVieOrniereSaison3 = New System.Windows.Forms.Label()
        Me.LabeltexteVieFatigueSaison3 = New System.Windows.Forms.Label()
        Me.LabeltexteTraficSaison3 = New System.Windows.Forms.Label()
        Me.LabelTexteOrniereSaison3 = New System.Windows.Forms.Label()
        Me.LabelTexteFatigueSaison3 = New System.Windows.Forms.Label()
        Me.LabelDureeVieFatigueSaison3 = New System.Windows.Forms.Label()
        Me.LabelTraficSaison3 = New System.Windows.Forms.Label()
        Me.LabelEcasOrniereSaison3 = New System.Windows.Forms.Label()
        Me.LabelEcasFatigueSaison3 = New System.Windows.Forms.Label()
        Me.LabelTextDureeSaison3 = New System.Windows.Forms.Label()
        Me.LabelDuréeSaison3 = New System.Windows.Forms.Label()
        Me.TabPageSaison4 = New System.Windows.Forms.TabPage()
        Me.LabelResistanceIsolantSaison4 = New System.Windows.Forms.Label()
        Me.LabeltexteFinPrintemps = New System.Windows.Forms.Label()
        Me.LabelDureeVieOrniereSaison4 = New System.Windows.Forms.Label()
        Me.LabeltexteVieOrniereSaison4 = New System.Windows.Forms.Label()
        Me.LabeltexteVieFatigueSaison4 = New System.Windows.Forms.Label()
        Me.LabeltexteTraficSaison4 = New System.Windows.Forms.Label()
        Me.LabelTexteOrniereSaison4 = New System.Windows.Forms.Label()
        Me.LabelTexteFatigueSaison4 = New System.Windows.Forms.Label()
        Me.LabelDureeVieFatigueSaison4 = New System.Windows.Forms.Label()
        Me.LabelTraficSaison4 = New System.Windows.Forms.Label()
        Me.LabelEcasOrniereSaison4 = New System.Windows.Forms.Label()
        Me.LabelEcasFatigueSaison4 = New System.Windows.Forms.Label()
        Me.LabelTextDureeSaison4 = New System.Windows.Forms.Label()
        Me.LabelDuréeSaison4 = New System.Windows.Forms.Label()
        Me.TabPageSaison5 = New System.Windows.Forms.TabPage()
        Me.LabelResistanceIsolantSaison5 = New System.Windows.Forms.Label()
        Me.LabeltexteEte = New System.Windows.Forms.Label()
        Me.LabelDureeVieOrniereSaison5 = New System.Windows.Forms.Label()
        Me.LabeltexteVieOrniereSaison5 = New System.Windows.Forms.Label()
        Me.LabeltexteVieFatigueSaison5 = New System.Windows.Forms.Label()
        Me.LabeltexteTraficSaison5 = New System.Windows.Forms.Label()
        Me.LabelTexteOrniereSaison5 = New System.Windows.Forms.Label()
        Me.LabelTexteFatigueSaison5 = New System.Windows.Forms.Label()
        Me.LabelDureeVieFatigueSaison5 = New System.Windows.Forms.Label()
        Me.LabelTraficSaison5 = New System.Windows.Forms.Label()
        Me.LabelEcasOrniereSaison5 = New System.Windows.Forms.Label()
        Me.LabelEcasFatigueSaison5 = New System.Windows.Forms.Label()
        Me.LabelTextDureeSaison5 = New System.Windows.Forms.Label()
        Me.LabelDuréeSaison5 = New System.Windows.Forms.Label()
        Me.TabPageResultat = New System.Windows.Forms.TabPage()
        Me.GroupBoxCommentaires = New System.Windows.Forms.GroupBox()
        Me.LabelCommentaire2 = New System.Windows.Forms.Label()
        Me.LabelCommentaire1 = New System.Windows.Forms.Label()
        Me.GroupBoxResistanceauGel = New System.Windows.Forms.GroupBox()
        Me.TextBoxResultatSoulevement = New System.Windows.Forms.TextBox()
        Me.LabelResultatSoulevementAdmissible = New System.Windows.Forms.Label()
        Me.LabelSoulevementAdmissible = New System.Windows.Forms.Label()
        Me.LabelResultatTypeDeRoute = New System.Windows.Forms.Label()
        Me.LabeltypeRoute = New System.Windows.Forms.Label()
        Me.GroupBoxResultatMecanique = New System.Windows.Forms.GroupBox()
        Me.TabPageIRI = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ECASda = New System.Windows.Forms.Label()
        Me.ECASa = New System.Windows.Forms.Label()
        Me.Hbb = New System.Windows.Forms.Label()
        Me.Age = New System.Windows.Forms.Label()
        Me.CVg = New System.Windows.Forms.Label()
        Me.hmm = New System.Windows.Forms.Label()
        Me.IRI0 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Def_Mayor = New System.Windows.Forms.Label()
        Me.Def_Menor = New System.Windows.Forms.Label()
        Me.LabelDefMayor = New System.Windows.Forms.Label()
        Me.LabelDefMenor = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LabelTitulo0 = New System.Windows.Forms.Label()
        Me.Chart_IRI = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Warning0 = New System.Windows.Forms.Label()
        Me.TabPageResume = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Chart_Perf = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart_session = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Chart_signal_ez = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart_signal_ex = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.ButtonExporter = New System.Windows.Forms.Button()
        Me.ButtonQuitter = New System.Windows.Forms.Button()
        Me.ButtonReport = New System.Windows.Forms.Button()
        Me.DataGridViewIRI = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBoxConditionDeCharge.SuspendLayout()
        Me.TabControlResultat.SuspendLayout()
        Me.TabPageDonnee1.SuspendLayout()
        Me.GroupBoxResultatsInformations.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxConditionsClimatiques.SuspendLayout()
        CType(Me.ChartTemp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageDonnee2.SuspendLayout()
        Me.GroupBoxCaractéristiquesStructures.SuspendLayout()
        CType(Me.ChartStructure, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageSaison1.SuspendLayout()
        Me.TabPageSaison2.SuspendLayout()
        Me.TabPageSaison3.SuspendLayout()
        Me.TabPageSaison4.SuspendLayout()
        Me.TabPageSaison5.SuspendLayout()
        Me.TabPageResultat.SuspendLayout()
        Me.GroupBoxCommentaires.SuspendLayout()
        Me.GroupBoxResistanceauGel.SuspendLayout()
        Me.GroupBoxResultatMecanique.SuspendLayout()
        Me.TabPageIRI.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Chart_IRI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageResume.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Chart_Perf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart_session, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Chart_signal_ez, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart_signal_ex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewIRI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBoxRemarque
        '
        Me.TextBoxRemarque.AcceptsReturn = True
        Me.TextBoxRemarque.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TextBoxRemarque.Location = New System.Drawing.Point(75, 100)
        Me.TextBoxRemarque.MaxLength = 0
        Me.TextBoxRemarque.Multiline = True
        Me.TextBoxRemarque.Name = "TextBoxRemarque"
        Me.TextBoxRemarque.ReadOnly = True
        Me.TextBoxRemarque.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxRemarque.Size = New System.Drawing.Size(520, 115)
        Me.TextBoxRemarque.TabIndex = 1
        '
        'TextBoxSaison5
        '
        Me.TextBoxSaison5.AcceptsReturn = True
        Me.TextBoxSaison5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TextBoxSaison5.Location = New System.Drawing.Point(90, 50)
        Me.TextBoxSaison5.MaxLength = 0
        Me.TextBoxSaison5.Multiline = True
        Me.TextBoxSaison5.Name = "TextBoxSaison5"
        Me.TextBoxSaison5.ReadOnly = True
        Me.TextBoxSaison5.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxSaison5.Size = New System.Drawing.Size(560, 410)
        Me.TextBoxSaison5.TabIndex = 1
        '
        'TextBoxSaison4
        '
        Me.TextBoxSaison4.AcceptsReturn = True
        Me.TextBoxSaison4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TextBoxSaison4.Location = New System.Drawing.Point(90, 50)
        Me.TextBoxSaison4.MaxLength = 0
        Me.TextBoxSaison4.Multiline = True
        Me.TextBoxSaison4.Name = "TextBoxSaison4"
        Me.TextBoxSaison4.ReadOnly = True
        Me.TextBoxSaison4.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxSaison4.Size = New System.Drawing.Size(560, 410)
        Me.TextBoxSaison4.TabIndex = 1
        '
        'TextBoxSaison3
        '
        Me.TextBoxSaison3.AcceptsReturn = True
        Me.TextBoxSaison3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TextBoxSaison3.Location = New System.Drawing.Point(90, 50)
        Me.TextBoxSaison3.MaxLength = 0
        Me.TextBoxSaison3.Multiline = True
        Me.TextBoxSaison3.Name = "TextBoxSaison3"
        Me.TextBoxSaison3.ReadOnly = True
        Me.TextBoxSaison3.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxSaison3.Size = New System.Drawing.Size(560, 410)
        Me.TextBoxSaison3.TabIndex = 1
        '
        'TextBoxSaison2
        '
        Me.TextBoxSaison2.AcceptsReturn = True
        Me.TextBoxSaison2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TextBoxSaison2.Location = New System.Drawing.Point(90, 50)
        Me.TextBoxSaison2.MaxLength = 0
        Me.TextBoxSaison2.Multiline = True
        Me.TextBoxSaison2.Name = "TextBoxSaison2"
        Me.TextBoxSaison2.ReadOnly = True
        Me.TextBoxSaison2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxSaison2.Size = New System.Drawing.Size(560, 410)
        Me.TextBoxSaison2.TabIndex = 1
        '
        'TextBoxSaison1
        '
        Me.TextBoxSaison1.AcceptsReturn = True
        Me.TextBoxSaison1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TextBoxSaison1.Location = New System.Drawing.Point(90, 50)
        Me.TextBoxSaison1.MaxLength = 0
        Me.TextBoxSaison1.Multiline = True
        Me.TextBoxSaison1.Name = "TextBoxSaison1"
        Me.TextBoxSaison1.ReadOnly = True
        Me.TextBoxSaison1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxSaison1.Size = New System.Drawing.Size(560, 410)
        Me.TextBoxSaison1.TabIndex = 1
        '
        'LabelEcasFatigueText
        '
        Me.LabelEcasFatigueText.AutoSize = True
        Me.LabelEcasFatigueText.Location = New System.Drawing.Point(25, 50)
        Me.LabelEcasFatigueText.Name = "LabelEcasFatigueText"
        Me.LabelEcasFatigueText.Size = New System.Drawing.Size(294, 15)
        Me.LabelEcasFatigueText.TabIndex = 89
        Me.LabelEcasFatigueText.Text = "Le nombre de passages admissibles en fatigue est : "
        '
        'LabelEcasOrniereText
        '
        Me.LabelEcasOrniereText.AutoSize = True
        Me.LabelEcasOrniereText.Location = New System.Drawing.Point(25, 75)
        Me.LabelEcasOrniereText.Name = "LabelEcasOrniereText"
        Me.LabelEcasOrniereText.Size = New System.Drawing.Size(387, 15)
        Me.LabelEcasOrniereText.TabIndex = 90
        Me.LabelEcasOrniereText.Text = "Le nombre de passages admissibles en déformation permanente est:"
        '
        'LabelEcasFatigue
        '
        Me.LabelEcasFatigue.AutoSize = True
        Me.LabelEcasFatigue.Location = New System.Drawing.Point(360, 50)
        Me.LabelEcasFatigue.Name = "LabelEcasFatigue"
        Me.LabelEcasFatigue.Size = New System.Drawing.Size(14, 15)
        Me.LabelEcasFatigue.TabIndex = 91
        Me.LabelEcasFatigue.Text = "_"
        '
        'LabelResultatSoulevement
        '
        Me.LabelResultatSoulevement.AutoSize = True
        Me.LabelResultatSoulevement.Location = New System.Drawing.Point(255, 50)
        Me.LabelResultatSoulevement.Name = "LabelResultatSoulevement"
        Me.LabelResultatSoulevement.Size = New System.Drawing.Size(90, 15)
        Me.LabelResultatSoulevement.TabIndex = 88
        Me.LabelResultatSoulevement.Text = "Pas de donnée"
        '
        'LabelEcasDimensionnement
        '
        Me.LabelEcasDimensionnement.AutoSize = True
        Me.LabelEcasDimensionnement.Location = New System.Drawing.Point(215, 25)
        Me.LabelEcasDimensionnement.Name = "LabelEcasDimensionnement"
        Me.LabelEcasDimensionnement.Size = New System.Drawing.Size(14, 15)
        Me.LabelEcasDimensionnement.TabIndex = 94
        Me.LabelEcasDimensionnement.Text = "_"
        '
        'LabelResultatPenetration
        '
        Me.LabelResultatPenetration.AutoSize = True
        Me.LabelResultatPenetration.Location = New System.Drawing.Point(255, 25)
        Me.LabelResultatPenetration.Name = "LabelResultatPenetration"
        Me.LabelResultatPenetration.Size = New System.Drawing.Size(90, 15)
        Me.LabelResultatPenetration.TabIndex = 87
        Me.LabelResultatPenetration.Text = "Pas de donnée"
        '
        'LabelEcasOrniere
        '
        Me.LabelEcasOrniere.AutoSize = True
        Me.LabelEcasOrniere.Location = New System.Drawing.Point(360, 75)
        Me.LabelEcasOrniere.Name = "LabelEcasOrniere"
        Me.LabelEcasOrniere.Size = New System.Drawing.Size(14, 15)
        Me.LabelEcasOrniere.TabIndex = 92
        Me.LabelEcasOrniere.Text = "_"
        '
        'LabelSoulevementtext
        '
        Me.LabelSoulevementtext.AutoSize = True
        Me.LabelSoulevementtext.Location = New System.Drawing.Point(22, 50)
        Me.LabelSoulevementtext.Name = "LabelSoulevementtext"
        Me.LabelSoulevementtext.Size = New System.Drawing.Size(243, 15)
        Me.LabelSoulevementtext.TabIndex = 86
        Me.LabelSoulevementtext.Text = "Le soulèvement engendré par le gel est de:"
        '
        'LabelObjectifText
        '
        Me.LabelObjectifText.AutoSize = True
        Me.LabelObjectifText.Location = New System.Drawing.Point(25, 25)
        Me.LabelObjectifText.Name = "LabelObjectifText"
        Me.LabelObjectifText.Size = New System.Drawing.Size(204, 15)
        Me.LabelObjectifText.TabIndex = 93
        Me.LabelObjectifText.Text = "L'objectif de dimensionnement est : "
        '
        'LabelPenetrationGel
        '
        Me.LabelPenetrationGel.AutoSize = True
        Me.LabelPenetrationGel.Location = New System.Drawing.Point(25, 25)
        Me.LabelPenetrationGel.Name = "LabelPenetrationGel"
        Me.LabelPenetrationGel.Size = New System.Drawing.Size(168, 15)
        Me.LabelPenetrationGel.TabIndex = 85
        Me.LabelPenetrationGel.Text = "La pénetration du gel est de : "
        '
        'GroupBoxConditionDeCharge
        '
        Me.GroupBoxConditionDeCharge.Controls.Add(Me.TextBoxConditionCharge)
        Me.GroupBoxConditionDeCharge.Location = New System.Drawing.Point(15, 10)
        Me.GroupBoxConditionDeCharge.Name = "GroupBoxConditionDeCharge"
        Me.GroupBoxConditionDeCharge.Size = New System.Drawing.Size(735, 208)
        Me.GroupBoxConditionDeCharge.TabIndex = 109
        Me.GroupBoxConditionDeCharge.TabStop = False
        Me.GroupBoxConditionDeCharge.Text = "Les paramètres de charge sont:"
        '
        'TextBoxConditionCharge
        '
        Me.TextBoxConditionCharge.AcceptsReturn = True
        Me.TextBoxConditionCharge.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TextBoxConditionCharge.Location = New System.Drawing.Point(75, 25)
        Me.TextBoxConditionCharge.MaxLength = 0
        Me.TextBoxConditionCharge.Multiline = True
        Me.TextBoxConditionCharge.Name = "TextBoxConditionCharge"
        Me.TextBoxConditionCharge.ReadOnly = True
        Me.TextBoxConditionCharge.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxConditionCharge.Size = New System.Drawing.Size(560, 165)
        Me.TextBoxConditionCharge.TabIndex = 1
        '
        'TabControlResultat
        '
        Me.TabControlResultat.Controls.Add(Me.TabPageDonnee1)
        Me.TabControlResultat.Controls.Add(Me.TabPageDonnee2)
        Me.TabControlResultat.Controls.Add(Me.TabPageSaison1)
        Me.TabControlResultat.Controls.Add(Me.TabPageSaison2)
        Me.TabControlResultat.Controls.Add(Me.TabPageSaison3)
        Me.TabControlResultat.Controls.Add(Me.TabPageSaison4)
        Me.TabControlResultat.Controls.Add(Me.TabPageSaison5)
        Me.TabControlResultat.Controls.Add(Me.TabPageResultat)
        Me.TabControlResultat.Controls.Add(Me.TabPageIRI)
        Me.TabControlResultat.Controls.Add(Me.TabPageResume)
        Me.TabControlResultat.Location = New System.Drawing.Point(12, 10)
        Me.TabControlResultat.Name = "TabControlResultat"
        Me.TabControlResultat.SelectedIndex = 0
        Me.TabControlResultat.Size = New System.Drawing.Size(775, 680)
        Me.TabControlResultat.TabIndex = 117
        '
        'TabPageDonnee1
        '
        Me.TabPageDonnee1.BackColor = System.Drawing.Color.White
        Me.TabPageDonnee1.Controls.Add(Me.GroupBoxResultatsInformations)
        Me.TabPageDonnee1.Controls.Add(Me.GroupBoxConditionsClimatiques)
        Me.TabPageDonnee1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TabPageDonnee1.Location = New System.Drawing.Point(4, 22)
        Me.TabPageDonnee1.Name = "TabPageDonnee1"
        Me.TabPageDonnee1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageDonnee1.Size = New System.Drawing.Size(767, 654)
        Me.TabPageDonnee1.TabIndex = 0
        Me.TabPageDonnee1.Text = "   Données   "
        '
        'GroupBoxResultatsInformations
        '
        Me.GroupBoxResultatsInformations.Controls.Add(Me.PictureBox1)
        Me.GroupBoxResultatsInformations.Controls.Add(Me.TextBoxResultatInformation)
        Me.GroupBoxResultatsInformations.Location = New System.Drawing.Point(15, 10)
        Me.GroupBoxResultatsInformations.Name = "GroupBoxResultatsInformations"
        Me.GroupBoxResultatsInformations.Size = New System.Drawing.Size(735, 208)
        Me.GroupBoxResultatsInformations.TabIndex = 111
        Me.GroupBoxResultatsInformations.TabStop = False
        Me.GroupBoxResultatsInformations.Text = "Les informations sur le projet sont:"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.zalbetor_me_Logo
        Me.PictureBox1.Location = New System.Drawing.Point(6, 25)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(200, 100)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'TextBoxResultatInformation
        '
        Me.TextBoxResultatInformation.AcceptsReturn = True
        Me.TextBoxResultatInformation.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TextBoxResultatInformation.Location = New System.Drawing.Point(75, 25)
        Me.TextBoxResultatInformation.MaxLength = 0
        Me.TextBoxResultatInformation.Multiline = True
        Me.TextBoxResultatInformation.Name = "TextBoxResultatInformation"
        Me.TextBoxResultatInformation.ReadOnly = True
        Me.TextBoxResultatInformation.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxResultatInformation.Size = New System.Drawing.Size(545, 165)
        Me.TextBoxResultatInformation.TabIndex = 1
        '
        'GroupBoxConditionsClimatiques
        '
        Me.GroupBoxConditionsClimatiques.Controls.Add(Me.ChartTemp)
        Me.GroupBoxConditionsClimatiques.Controls.Add(Me.TextBoxConditionClimatique)
        Me.GroupBoxConditionsClimatiques.Location = New System.Drawing.Point(15, 224)
        Me.GroupBoxConditionsClimatiques.Name = "GroupBoxConditionsClimatiques"
        Me.GroupBoxConditionsClimatiques.Size = New System.Drawing.Size(735, 400)
        Me.GroupBoxConditionsClimatiques.TabIndex = 110
        Me.GroupBoxConditionsClimatiques.TabStop = False
        Me.GroupBoxConditionsClimatiques.Text = "Les conditions climatiques sont:"
        '
        'ChartTemp
        '
        ChartArea6.AxisY.Title = "Temperature (°C)"
        ChartArea6.Name = "ChartArea1"
        Me.ChartTemp.ChartAreas.Add(ChartArea6)
        Legend4.BackColor = System.Drawing.Color.Transparent
        Legend4.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend4.Name = "Legend1"
        Me.ChartTemp.Legends.Add(Legend4)
        Me.ChartTemp.Location = New System.Drawing.Point(322, 19)
        Me.ChartTemp.Name = "ChartTemp"
        SerieAire.BorderWidth = 2
        SerieAire.ChartArea = "ChartArea1"
        SerieAire.Color = System.Drawing.Color.DodgerBlue
        SerieAire.Legend = "Legend1"
        SerieAire.LegendText = "Air"
        SerieAire.Name = "SerieAire"
        SerieAsfalto.BorderWidth = 2
        SerieAsfalto.ChartArea = "ChartArea1"
        SerieAsfalto.Color = System.Drawing.Color.Brown
        SerieAsfalto.Legend = "Legend1"
        SerieAsfalto.LegendText = "Asphalt"
        SerieAsfalto.Name = "SerieAsfalto"
        Me.ChartTemp.Series.Add(SerieAire)
        Me.ChartTemp.Series.Add(SerieAsfalto)
        Me.ChartTemp.Size = New System.Drawing.Size(407, 360)
        Me.ChartTemp.TabIndex = 2
        Me.ChartTemp.Text = "ChartTemp"
        '
        'TextBoxConditionClimatique
        '
        Me.TextBoxConditionClimatique.AcceptsReturn = True
        Me.TextBoxConditionClimatique.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TextBoxConditionClimatique.Location = New System.Drawing.Point(16, 19)
        Me.TextBoxConditionClimatique.MaxLength = 0
        Me.TextBoxConditionClimatique.Multiline = True
        Me.TextBoxConditionClimatique.Name = "TextBoxConditionClimatique"
        Me.TextBoxConditionClimatique.ReadOnly = True
        Me.TextBoxConditionClimatique.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxConditionClimatique.Size = New System.Drawing.Size(300, 360)
        Me.TextBoxConditionClimatique.TabIndex = 1
        '
        'TabPageDonnee2
        '
        Me.TabPageDonnee2.BackColor = System.Drawing.Color.White
        Me.TabPageDonnee2.Controls.Add(Me.GroupBoxCaractéristiquesStructures)
        Me.TabPageDonnee2.Controls.Add(Me.GroupBoxConditionDeCharge)
        Me.TabPageDonnee2.Location = New System.Drawing.Point(4, 22)
        Me.TabPageDonnee2.Name = "TabPageDonnee2"
        Me.TabPageDonnee2.Size = New System.Drawing.Size(767, 654)
        Me.TabPageDonnee2.TabIndex = 6
        Me.TabPageDonnee2.Text = "   Données   "
        '
        'GroupBoxCaractéristiquesStructures
        '
        Me.GroupBoxCaractéristiquesStructures.Controls.Add(Me.ChartStructure)
        Me.GroupBoxCaractéristiquesStructures.Controls.Add(Me.TextBoxCaracteristiqueStructure)
        Me.GroupBoxCaractéristiquesStructures.Location = New System.Drawing.Point(15, 224)
        Me.GroupBoxCaractéristiquesStructures.Name = "GroupBoxCaractéristiquesStructures"
        Me.GroupBoxCaractéristiquesStructures.Size = New System.Drawing.Size(735, 420)
        Me.GroupBoxCaractéristiquesStructures.TabIndex = 111
        Me.GroupBoxCaractéristiquesStructures.TabStop = False
        Me.GroupBoxCaractéristiquesStructures.Text = "Les caractéristiques de la structure sont:"
        '
        'ChartStructure
        '
        Me.ChartStructure.BorderlineColor = System.Drawing.Color.Transparent
        ChartArea7.AxisY.IsReversed = True
        ChartArea7.AxisY.Title = "Profondeur (mm)"
        ChartArea7.Name = "ChartArea1"
        Me.ChartStructure.ChartAreas.Add(ChartArea7)
        Legend5.BackColor = System.Drawing.Color.Transparent
        Legend5.LegendItemOrder = System.Windows.Forms.DataVisualization.Charting.LegendItemOrder.ReversedSeriesOrder
        Legend5.Name = "Legend1"
        Me.ChartStructure.Legends.Add(Legend5)
        Me.ChartStructure.Location = New System.Drawing.Point(322, 19)
        Me.ChartStructure.Name = "ChartStructure"
        Me.ChartStructure.Size = New System.Drawing.Size(407, 385)
        Me.ChartStructure.TabIndex = 3
        Me.ChartStructure.Text = "ChartStructure"
        '
        'TextBoxCaracteristiqueStructure
        '
        Me.TextBoxCaracteristiqueStructure.AcceptsReturn = True
        Me.TextBoxCaracteristiqueStructure.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TextBoxCaracteristiqueStructure.Location = New System.Drawing.Point(16, 19)
        Me.TextBoxCaracteristiqueStructure.MaxLength = 0
        Me.TextBoxCaracteristiqueStructure.Multiline = True
        Me.TextBoxCaracteristiqueStructure.Name = "TextBoxCaracteristiqueStructure"
        Me.TextBoxCaracteristiqueStructure.ReadOnly = True
        Me.TextBoxCaracteristiqueStructure.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxCaracteristiqueStructure.Size = New System.Drawing.Size(300, 385)
        Me.TextBoxCaracteristiqueStructure.TabIndex = 1
        '
        'TabPageSaison1
        '
        Me.TabPageSaison1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageSaison1.Controls.Add(Me.LabelResistanceIsolantSaison1)
        Me.TabPageSaison1.Controls.Add(Me.Labeltexteautomne)
        Me.TabPageSaison1.Controls.Add(Me.LabelDureeVieOrniereSaison1)
        Me.TabPageSaison1.Controls.Add(Me.LabeltexteVieOrniereSaison1)
        Me.TabPageSaison1.Controls.Add(Me.LabeltexteVieFatigueSaison1)
        Me.TabPageSaison1.Controls.Add(Me.LabeltexteTraficSaison1)
        Me.TabPageSaison1.Controls.Add(Me.LabelTexteOrniereSaison1)
        Me.TabPageSaison1.Controls.Add(Me.LabelTexteFatigueSaison1)
        Me.TabPageSaison1.Controls.Add(Me.LabelDureeVieFatigueSaison1)
        Me.TabPageSaison1.Controls.Add(Me.LabelTraficSaison1)
        Me.TabPageSaison1.Controls.Add(Me.LabelEcasOrniereSaison1)
        Me.TabPageSaison1.Controls.Add(Me.LabelEcasFatigueSaison1)
        Me.TabPageSaison1.Controls.Add(Me.LabelTextDureeSaison1)
        Me.TabPageSaison1.Controls.Add(Me.LabelDuréeSaison1)
        Me.TabPageSaison1.Controls.Add(Me.TextBoxSaison1)
        Me.TabPageSaison1.Location = New System.Drawing.Point(4, 22)
        Me.TabPageSaison1.Name = "TabPageSaison1"
        Me.TabPageSaison1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageSaison1.Size = New System.Drawing.Size(767, 654)
        Me.TabPageSaison1.TabIndex = 1
        Me.TabPageSaison1.Text = "  Automne  "
        '
        'LabelResistanceIsolantSaison1
        '
        Me.LabelResistanceIsolantSaison1.Location = New System.Drawing.Point(20, 617)
        Me.LabelResistanceIsolantSaison1.Name = "LabelResistanceIsolantSaison1"
        Me.LabelResistanceIsolantSaison1.Size = New System.Drawing.Size(486, 34)
        Me.LabelResistanceIsolantSaison1.TabIndex = 16
        Me.LabelResistanceIsolantSaison1.Text = "Les dommages infligés à l'isolant sont négligeables: la résistance en compression" &
    " est suffisante."
        Me.LabelResistanceIsolantSaison1.Visible = False
        '
        'Labeltexteautomne
        '
        Me.Labeltexteautomne.AutoSize = True
        Me.Labeltexteautomne.Location = New System.Drawing.Point(20, 15)
        Me.Labeltexteautomne.Name = "Labeltexteautomne"
        Me.Labeltexteautomne.Size = New System.Drawing.Size(474, 30)
        Me.Labeltexteautomne.TabIndex = 14
        Me.Labeltexteautomne.Text = "Pour la saison d'automne, les modules de chaque couche ainsi que les déformations" &
    " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "et les contraintes associées au calcul de l'endommagement sont présen" &
    "tés ici: "
        '
        'LabelDureeVieOrniereSaison1
        '
        Me.LabelDureeVieOrniereSaison1.AutoSize = True
        Me.LabelDureeVieOrniereSaison1.Location = New System.Drawing.Point(20, 587)
        Me.LabelDureeVieOrniereSaison1.Name = "LabelDureeVieOrniereSaison1"
        Me.LabelDureeVieOrniereSaison1.Size = New System.Drawing.Size(471, 15)
        Me.LabelDureeVieOrniereSaison1.TabIndex = 13
        Me.LabelDureeVieOrniereSaison1.Text = "Durée de vie utile consommée en déformation permanente au cours de cette saison: " &
    ""
        '
        'LabeltexteVieOrniereSaison1
        '
        Me.LabeltexteVieOrniereSaison1.AutoSize = True
        Me.LabeltexteVieOrniereSaison1.Location = New System.Drawing.Point(450, 587)
        Me.LabeltexteVieOrniereSaison1.Name = "LabeltexteVieOrniereSaison1"
        Me.LabeltexteVieOrniereSaison1.Size = New System.Drawing.Size(14, 15)
        Me.LabeltexteVieOrniereSaison1.TabIndex = 12
        Me.LabeltexteVieOrniereSaison1.Text = "_"
        Me.LabeltexteVieOrniereSaison1.Visible = False
        '
        'LabeltexteVieFatigueSaison1
        '
        Me.LabeltexteVieFatigueSaison1.AutoSize = True
        Me.LabeltexteVieFatigueSaison1.Location = New System.Drawing.Point(450, 567)
        Me.LabeltexteVieFatigueSaison1.Name = "LabeltexteVieFatigueSaison1"
        Me.LabeltexteVieFatigueSaison1.Size = New System.Drawing.Size(14, 15)
        Me.LabeltexteVieFatigueSaison1.TabIndex = 11
        Me.LabeltexteVieFatigueSaison1.Text = "_"
        Me.LabeltexteVieFatigueSaison1.Visible = False
        '
        'LabeltexteTraficSaison1
        '
        Me.LabeltexteTraficSaison1.AutoSize = True
        Me.LabeltexteTraficSaison1.Location = New System.Drawing.Point(450, 537)
        Me.LabeltexteTraficSaison1.Name = "LabeltexteTraficSaison1"
        Me.LabeltexteTraficSaison1.Size = New System.Drawing.Size(14, 15)
        Me.LabeltexteTraficSaison1.TabIndex = 10
        Me.LabeltexteTraficSaison1.Text = "_"
        Me.LabeltexteTraficSaison1.Visible = False
        '
        'LabelTexteOrniereSaison1
        '
        Me.LabelTexteOrniereSaison1.AutoSize = True
        Me.LabelTexteOrniereSaison1.Location = New System.Drawing.Point(450, 517)
        Me.LabelTexteOrniereSaison1.Name = "LabelTexteOrniereSaison1"
        Me.LabelTexteOrniereSaison1.Size = New System.Drawing.Size(14, 15)
        Me.LabelTexteOrniereSaison1.TabIndex = 9
        Me.LabelTexteOrniereSaison1.Text = "_"
        Me.LabelTexteOrniereSaison1.Visible = False
        '
        'LabelTexteFatigueSaison1
        '
        Me.LabelTexteFatigueSaison1.AutoSize = True
        Me.LabelTexteFatigueSaison1.Location = New System.Drawing.Point(450, 497)
        Me.LabelTexteFatigueSaison1.Name = "LabelTexteFatigueSaison1"
        Me.LabelTexteFatigueSaison1.Size = New System.Drawing.Size(14, 15)
        Me.LabelTexteFatigueSaison1.TabIndex = 8
        Me.LabelTexteFatigueSaison1.Text = "_"
        Me.LabelTexteFatigueSaison1.Visible = False
        '
        'LabelDureeVieFatigueSaison1
        '
        Me.LabelDureeVieFatigueSaison1.AutoSize = True
        Me.LabelDureeVieFatigueSaison1.Location = New System.Drawing.Point(20, 567)
        Me.LabelDureeVieFatigueSaison1.Name = "LabelDureeVieFatigueSaison1"
        Me.LabelDureeVieFatigueSaison1.Size = New System.Drawing.Size(372, 15)
        Me.LabelDureeVieFatigueSaison1.TabIndex = 7
        Me.LabelDureeVieFatigueSaison1.Text = "Durée de vie utile consommée en fatigue au cours de cette saison: "
        '
        'LabelTraficSaison1
        '
        Me.LabelTraficSaison1.AutoSize = True
        Me.LabelTraficSaison1.Location = New System.Drawing.Point(20, 537)
        Me.LabelTraficSaison1.Name = "LabelTraficSaison1"
        Me.LabelTraficSaison1.Size = New System.Drawing.Size(483, 15)
        Me.LabelTraficSaison1.TabIndex = 6
        Me.LabelTraficSaison1.Text = "Nombre de passage de charge rencontré au cours de la saison sur la durée de vie u" &
    "tile:"
        '
        'LabelEcasOrniereSaison1
        '
        Me.LabelEcasOrniereSaison1.AutoSize = True
        Me.LabelEcasOrniereSaison1.Location = New System.Drawing.Point(20, 517)
        Me.LabelEcasOrniereSaison1.Name = "LabelEcasOrniereSaison1"
        Me.LabelEcasOrniereSaison1.Size = New System.Drawing.Size(366, 15)
        Me.LabelEcasOrniereSaison1.TabIndex = 5
        Me.LabelEcasOrniereSaison1.Text = "Nombre de passage total admissible en défomation permanente :"
        '
        'LabelEcasFatigueSaison1
        '
        Me.LabelEcasFatigueSaison1.AutoSize = True
        Me.LabelEcasFatigueSaison1.Location = New System.Drawing.Point(20, 497)
        Me.LabelEcasFatigueSaison1.Name = "LabelEcasFatigueSaison1"
        Me.LabelEcasFatigueSaison1.Size = New System.Drawing.Size(351, 15)
        Me.LabelEcasFatigueSaison1.TabIndex = 4
        Me.LabelEcasFatigueSaison1.Text = "Nombre de passage total admissible en fatigue pour la saison :"
        '
        'LabelTextDureeSaison1
        '
        Me.LabelTextDureeSaison1.AutoSize = True
        Me.LabelTextDureeSaison1.Location = New System.Drawing.Point(135, 477)
        Me.LabelTextDureeSaison1.Name = "LabelTextDureeSaison1"
        Me.LabelTextDureeSaison1.Size = New System.Drawing.Size(254, 15)
        Me.LabelTextDureeSaison1.TabIndex = 3
        Me.LabelTextDureeSaison1.Text = "La saison dure xxx jours, soit xx % de l'année"
        Me.LabelTextDureeSaison1.Visible = False
        '
        'LabelDuréeSaison1
        '
        Me.LabelDuréeSaison1.AutoSize = True
        Me.LabelDuréeSaison1.Location = New System.Drawing.Point(20, 477)
        Me.LabelDuréeSaison1.Name = "LabelDuréeSaison1"
        Me.LabelDuréeSaison1.Size = New System.Drawing.Size(116, 15)
        Me.LabelDuréeSaison1.TabIndex = 2
        Me.LabelDuréeSaison1.Text = "Durée de la saison :"
        '
        'TabPageSaison2
        '
        Me.TabPageSaison2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageSaison2.Controls.Add(Me.LabelResistanceIsolantSaison2)
        Me.TabPageSaison2.Controls.Add(Me.Labeltextehiver)
        Me.TabPageSaison2.Controls.Add(Me.LabelDureeVieOrniereSaison2)
        Me.TabPageSaison2.Controls.Add(Me.LabeltexteVieOrniereSaison2)
        Me.TabPageSaison2.Controls.Add(Me.LabeltexteVieFatigueSaison2)
        Me.TabPageSaison2.Controls.Add(Me.LabeltexteTraficSaison2)
        Me.TabPageSaison2.Controls.Add(Me.LabelTexteOrniereSaison2)
        Me.TabPageSaison2.Controls.Add(Me.LabelTexteFatigueSaison2)
        Me.TabPageSaison2.Controls.Add(Me.LabelDureeVieFatigueSaison2)
        Me.TabPageSaison2.Controls.Add(Me.LabelTraficSaison2)
        Me.TabPageSaison2.Controls.Add(Me.LabelEcasOrniereSaison2)
        Me.TabPageSaison2.Controls.Add(Me.LabelEcasFatigueSaison2)
        Me.TabPageSaison2.Controls.Add(Me.LabelTextDureeSaison2)
        Me.TabPageSaison2.Controls.Add(Me.LabelDuréeSaison2)
        Me.TabPageSaison2.Controls.Add(Me.TextBoxSaison2)
        Me.TabPageSaison2.Location = New System.Drawing.Point(4, 22)
        Me.TabPageSaison2.Name = "TabPageSaison2"
        Me.TabPageSaison2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageSaison2.Size = New System.Drawing.Size(767, 654)
        Me.TabPageSaison2.TabIndex = 2
        Me.TabPageSaison2.Text = "   Hiver   "
        '
        'LabelResistanceIsolantSaison2
        '
        Me.LabelResistanceIsolantSaison2.Location = New System.Drawing.Point(20, 617)
        Me.LabelResistanceIsolantSaison2.Name = "LabelResistanceIsolantSaison2"
        Me.LabelResistanceIsolantSaison2.Size = New System.Drawing.Size(486, 34)
        Me.LabelResistanceIsolantSaison2.TabIndex = 27
        Me.LabelResistanceIsolantSaison2.Text = "Les dommages infligés à l'isolant sont négligeables: la résistance en compression" &
    " est suffisante."
        Me.LabelResistanceIsolantSaison2.Visible = False
        '
        'Labeltextehiver
        '
        Me.Labeltextehiver.AutoSize = True
        Me.Labeltextehiver.Location = New System.Drawing.Point(20, 15)
        Me.Labeltextehiver.Name = "Labeltextehiver"
        Me.Labeltextehiver.Size = New System.Drawing.Size(451, 30)
        Me.Labeltextehiver.TabIndex = 26
        Me.Labeltextehiver.Text = "Pour la saison d'hiver, les modules de chaque couche ainsi que les déformations " &
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "et les contraintes associées au calcul de l'endommagement sont présentés ici: "
        '
        'LabelDureeVieOrniereSaison2
        '
        Me.LabelDureeVieOrniereSaison2.AutoSize = True
        Me.LabelDureeVieOrniereSaison2.Location = New System.Drawing.Point(20, 587)
        Me.LabelDureeVieOrniereSaison2.Name = "LabelDureeVieOrniereSaison2"
        Me.LabelDureeVieOrniereSaison2.Size = New System.Drawing.Size(471, 15)
        Me.LabelDureeVieOrniereSaison2.TabIndex = 25
        Me.LabelDureeVieOrniereSaison2.Text = "Durée de vie utile consommée en déformation permanente au cours de cette saison: " &
    ""
        '
        'LabeltexteVieOrniereSaison2
        '
        Me.LabeltexteVieOrniereSaison2.AutoSize = True
        Me.LabeltexteVieOrniereSaison2.Location = New System.Drawing.Point(450, 587)
        Me.LabeltexteVieOrniereSaison2.Name = "LabeltexteVieOrniereSaison2"
        Me.LabeltexteVieOrniereSaison2.Size = New System.Drawing.Size(14, 15)
        Me.LabeltexteVieOrniereSaison2.TabIndex = 24
        Me.LabeltexteVieOrniereSaison2.Text = "_"
        Me.LabeltexteVieOrniereSaison2.Visible = False
        '
        'LabeltexteVieFatigueSaison2
        '
        Me.LabeltexteVieFatigueSaison2.AutoSize = True
        Me.LabeltexteVieFatigueSaison2.Location = New System.Drawing.Point(450, 567)
        Me.LabeltexteVieFatigueSaison2.Name = "LabeltexteVieFatigueSaison2"
        Me.LabeltexteVieFatigueSaison2.Size = New System.Drawing.Size(14, 15)
        Me.LabeltexteVieFatigueSaison2.TabIndex = 23
        Me.LabeltexteVieFatigueSaison2.Text = "_"
        Me.LabeltexteVieFatigueSaison2.Visible = False
        '
        'LabeltexteTraficSaison2
        '
        Me.LabeltexteTraficSaison2.AutoSize = True
        Me.LabeltexteTraficSaison2.Location = New System.Drawing.Point(450, 537)
        Me.LabeltexteTraficSaison2.Name = "LabeltexteTraficSaison2"
        Me.LabeltexteTraficSaison2.Size = New System.Drawing.Size(14, 15)
        Me.LabeltexteTraficSaison2.TabIndex = 22
        Me.LabeltexteTraficSaison2.Text = "_"
        Me.LabeltexteTraficSaison2.Visible = False
        '
        'LabelTexteOrniereSaison2
        '
        Me.LabelTexteOrniereSaison2.AutoSize = True
        Me.LabelTexteOrniereSaison2.Location = New System.Drawing.Point(450, 517)
        Me.LabelTexteOrniereSaison2.Name = "LabelTexteOrniereSaison2"
        Me.LabelTexteOrniereSaison2.Size = New System.Drawing.Size(14, 15)
        Me.LabelTexteOrniereSaison2.TabIndex = 21
        Me.LabelTexteOrniereSaison2.Text = "_"
        Me.LabelTexteOrniereSaison2.Visible = False
        '
        'LabelTexteFatigueSaison2
        '
        Me.LabelTexteFatigueSaison2.AutoSize = True
        Me.LabelTexteFatigueSaison2.Location = New System.Drawing.Point(450, 497)
        Me.LabelTexteFatigueSaison2.Name = "LabelTexteFatigueSaison2"
        Me.LabelTexteFatigueSaison2.Size = New System.Drawing.Size(14, 15)
        Me.LabelTexteFatigueSaison2.TabIndex = 20
        Me.LabelTexteFatigueSaison2.Text = "_"
        Me.LabelTexteFatigueSaison2.Visible = False
        '
        'LabelDureeVieFatigueSaison2
        '
        Me.LabelDureeVieFatigueSaison2.AutoSize = True
        Me.LabelDureeVieFatigueSaison2.Location = New System.Drawing.Point(20, 567)
        Me.LabelDureeVieFatigueSaison2.Name = "LabelDureeVieFatigueSaison2"
        Me.LabelDureeVieFatigueSaison2.Size = New System.Drawing.Size(372, 15)
        Me.LabelDureeVieFatigueSaison2.TabIndex = 19
        Me.LabelDureeVieFatigueSaison2.Text = "Durée de vie utile consommée en fatigue au cours de cette saison: "
        '
        'LabelTraficSaison2
        '
        Me.LabelTraficSaison2.AutoSize = True
        Me.LabelTraficSaison2.Location = New System.Drawing.Point(20, 537)
        Me.LabelTraficSaison2.Name = "LabelTraficSaison2"
        Me.LabelTraficSaison2.Size = New System.Drawing.Size(483, 15)
        Me.LabelTraficSaison2.TabIndex = 18
        Me.LabelTraficSaison2.Text = "Nombre de passage de charge rencontré au cours de la saison sur la durée de vie u" &
    "tile:"
        '
        'LabelEcasOrniereSaison2
        '
        Me.LabelEcasOrniereSaison2.AutoSize = True
        Me.LabelEcasOrniereSaison2.Location = New System.Drawing.Point(20, 517)
        Me.LabelEcasOrniereSaison2.Name = "LabelEcasOrniereSaison2"
        Me.LabelEcasOrniereSaison2.Size = New System.Drawing.Size(366, 15)
        Me.LabelEcasOrniereSaison2.TabIndex = 17
        Me.LabelEcasOrniereSaison2.Text = "Nombre de passage total admissible en défomation permanente :"
        '
        'LabelEcasFatigueSaison2
        '
        Me.LabelEcasFatigueSaison2.AutoSize = True
        Me.LabelEcasFatigueSaison2.Location = New System.Drawing.Point(20, 497)
        Me.LabelEcasFatigueSaison2.Name = "LabelEcasFatigueSaison2"
        Me.LabelEcasFatigueSaison2.Size = New System.Drawing.Size(351, 15)
        Me.LabelEcasFatigueSaison2.TabIndex = 16
        Me.LabelEcasFatigueSaison2.Text = "Nombre de passage total admissible en fatigue pour la saison :"
        '
        'LabelTextDureeSaison2
        '
        Me.LabelTextDureeSaison2.AutoSize = True
        Me.LabelTextDureeSaison2.Location = New System.Drawing.Point(135, 477)
        Me.LabelTextDureeSaison2.Name = "LabelTextDureeSaison2"
        Me.LabelTextDureeSaison2.Size = New System.Drawing.Size(254, 15)
        Me.LabelTextDureeSaison2.TabIndex = 15
        Me.LabelTextDureeSaison2.Text = "La saison dure xxx jours, soit xx % de l'année"
        Me.LabelTextDureeSaison2.Visible = False
        '
        'LabelDuréeSaison2
        '
        Me.LabelDuréeSaison2.AutoSize = True
        Me.LabelDuréeSaison2.Location = New System.Drawing.Point(20, 477)
        Me.LabelDuréeSaison2.Name = "LabelDuréeSaison2"
        Me.LabelDuréeSaison2.Size = New System.Drawing.Size(116, 15)
        Me.LabelDuréeSaison2.TabIndex = 14
        Me.LabelDuréeSaison2.Text = "Durée de la saison :"
        '
        'TabPageSaison3
        '
        Me.TabPageSaison3.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageSaison3.Controls.Add(Me.LabelResistanceIsolantSaison3)
        Me.TabPageSaison3.Controls.Add(Me.LabeltextePrintemps)
        Me.TabPageSaison3.Controls.Add(Me.LabelDureeVieOrniereSaison3)
        Me.TabPageSaison3.Controls.Add(Me.LabeltexteVieOrniereSaison3)
        Me.TabPageSaison3.Controls.Add(Me.LabeltexteVieFatigueSaison3)
        Me.TabPageSaison3.Controls.Add(Me.LabeltexteTraficSaison3)
        Me.TabPageSaison3.Controls.Add(Me.LabelTexteOrniereSaison3)
        Me.TabPageSaison3.Controls.Add(Me.LabelTexteFatigueSaison3)
        Me.TabPageSaison3.Controls.Add(Me.LabelDureeVieFatigueSaison3)
        Me.TabPageSaison3.Controls.Add(Me.LabelTraficSaison3)
        Me.TabPageSaison3.Controls.Add(Me.LabelEcasOrniereSaison3)
        Me.TabPageSaison3.Controls.Add(Me.LabelEcasFatigueSaison3)
        Me.TabPageSaison3.Controls.Add(Me.LabelTextDureeSaison3)
        Me.TabPageSaison3.Controls.Add(Me.LabelDuréeSaison3)
        Me.TabPageSaison3.Controls.Add(Me.TextBoxSaison3)
        Me.TabPageSaison3.Location = New System.Drawing.Point(4, 22)
        Me.TabPageSaison3.Name = "TabPageSaison3"
        Me.TabPageSaison3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageSaison3.Size = New System.Drawing.Size(767, 654)
        Me.TabPageSaison3.TabIndex = 3
        Me.TabPageSaison3.Text = "Début printemps"
        '
        'LabelResistanceIsolantSaison3
        '
        Me.LabelResistanceIsolantSaison3.Location = New System.Drawing.Point(20, 617)
        Me.LabelResistanceIsolantSaison3.Name = "LabelResistanceIsolantSaison3"
        Me.LabelResistanceIsolantSaison3.Size = New System.Drawing.Size(486, 34)
        Me.LabelResistanceIsolantSaison3.TabIndex = 39
        Me.LabelResistanceIsolantSaison3.Text = "Les dommages infligés à l'isolant sont négligeables: la résistance en compression" &
    " est suffisante."
        Me.LabelResistanceIsolantSaison3.Visible = False
        '
        'LabeltextePrintemps
        '
        Me.LabeltextePrintemps.AutoSize = True
        Me.LabeltextePrintemps.Location = New System.Drawing.Point(20, 15)
        Me.LabeltextePrintemps.Name = "LabeltextePrintemps"
        Me.LabeltextePrintemps.Size = New System.Drawing.Size(538, 30)
        Me.LabeltextePrintemps.TabIndex = 38
        Me.LabeltextePrintemps.Text = "Pour la saison du début de printemps, les modules de chaque couche ainsi que les " &
    "déformations " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "et les contraintes associées au calcul de l'endommagement sont présentés i" &
    "ci: "
        '
        'LabelDureeVieOrniereSaison3
        '
        Me.LabelDureeVieOrniereSaison3.AutoSize = True
        Me.LabelDureeVieOrniereSaison3.Location = New System.Drawing.Point(20, 587)
        Me.LabelDureeVieOrniereSaison3.Name = "LabelDureeVieOrniereSaison3"
        Me.LabelDureeVieOrniereSaison3.Size = New System.Drawing.Size(471, 15)
        Me.LabelDureeVieOrniereSaison3.TabIndex = 37
        Me.LabelDureeVieOrniereSaison3.Text = "Durée de vie utile consommée en déformation permanente au cours de cette saison: " &
    ""
        '
        'LabeltexteVieOrniereSaison3
        '
        Me.LabeltexteVieOrniereSaison3.AutoSize = True
        Me.LabeltexteVieOrniereSaison3.Location = New System.Drawing.Point(450, 587)
        Me.LabeltexteVieOrniereSaison3.Name = "LabeltexteVieOrniereSaison3"
        Me.LabeltexteVieOrniereSaison3.Size = New System.Drawing.Size(14, 15)
        Me.LabeltexteVieOrniereSaison3.TabIndex = 36
        Me.LabeltexteVieOrniereSaison3.Text = "_"
        Me.LabeltexteVieOrniereSaison3.Visible = False
        '
        'LabeltexteVieFatigueSaison3
        '
        Me.LabeltexteVieFatigueSaison3.AutoSize = True
        Me.LabeltexteVieFatigueSaison3.Location = New System.Drawing.Point(450, 567)
        Me.LabeltexteVieFatigueSaison3.Name = "LabeltexteVieFatigueSaison3"
        Me.LabeltexteVieFatigueSaison3.Size = New System.Drawing.Size(14, 15)
        Me.LabeltexteVieFatigueSaison3.TabIndex = 35
        Me.LabeltexteVieFatigueSaison3.Text = "_"
        Me.LabeltexteVieFatigueSaison3.Visible = False
        '
        'LabeltexteTraficSaison3
        '
        Me.LabeltexteTraficSaison3.AutoSize = True
        Me.LabeltexteTraficSaison3.Location = New System.Drawing.Point(450, 537)
        Me.LabeltexteTraficSaison3.Name = "LabeltexteTraficSaison3"
        Me.LabeltexteTraficSaison3.Size = New System.Drawing.Size(14, 15)
        Me.LabeltexteTraficSaison3.TabIndex = 34
        Me.LabeltexteTraficSaison3.Text = "_"
        Me.LabeltexteTraficSaison3.Visible = False
        '
        'LabelTexteOrniereSaison3
        '
        Me.LabelTexteOrniereSaison3.AutoSize = True
        Me.LabelTexteOrniereSaison3.Location = New System.Drawing.Point(450, 517)
        Me.LabelTexteOrniereSaison3.Name = "LabelTexteOrniereSaison3"
        Me.LabelTexteOrniereSaison3.Size = New System.Drawing.Size(14, 15)
        Me.LabelTexteOrniereSaison3.TabIndex = 33
        Me.LabelTexteOrniereSaison3.Text = "_"
        Me.LabelTexteOrniereSaison3.Visible = False
        '
        'LabelTexteFatigueSaison3
        '
        Me.LabelTexteFatigueSaison3.AutoSize = True
        Me.LabelTexteFatigueSaison3.Location = New System.Drawing.Point(450, 497)
        Me.LabelTexteFatigueSaison3.Name = "LabelTexteFatigueSaison3"
        Me.LabelTexteFatigueSaison3.Size = New System.Drawing.Size(14, 15)
        Me.LabelTexteFatigueSaison3.TabIndex = 32
        Me.LabelTexteFatigueSaison3.Text = "_"
        Me.LabelTexteFatigueSaison3.Visible = False
        '
        'LabelDureeVieFatigueSaison3
        '
        Me.LabelDureeVieFatigueSaison3.AutoSize = True
        Me.LabelDureeVieFatigueSaison3.Location = New System.Drawing.Point(20, 567)
        Me.LabelDureeVieFatigueSaison3.Name = "LabelDureeVieFatigueSaison3"
        Me.LabelDureeVieFatigueSaison3.Size = New System.Drawing.Size(372, 15)
        Me.LabelDureeVieFatigueSaison3.TabIndex = 31
        Me.LabelDureeVieFatigueSaison3.Text = "Durée de vie utile consommée en fatigue au cours de cette saison: "
        '
        'LabelTraficSaison3
        '
        Me.LabelTraficSaison3.AutoSize = True
        Me.LabelTraficSaison3.Location = New System.Drawing.Point(20, 537)
        Me.LabelTraficSaison3.Name = "LabelTraficSaison3"
        Me.LabelTraficSaison3.Size = New System.Drawing.Size(483, 15)
        Me.LabelTraficSaison3.TabIndex = 30
        Me.LabelTraficSaison3.Text = "Nombre de passage de charge rencontré au cours de la saison sur la durée de vie u" &
    "tile:"
        '
        'LabelEcasOrniereSaison3
        '
        Me.LabelEcasOrniereSaison3.AutoSize = True
        Me.LabelEcasOrniereSaison3.Location = New System.Drawing.Point(20, 517)
        Me.LabelEcasOrniereSaison3.Name = "LabelEcasOrniereSaison3"
        Me.LabelEcasOrniereSaison3.Size = New System.Drawing.Size(366, 15)
        Me.LabelEcasOrniereSaison3.TabIndex = 29
        Me.LabelEcasOrniereSaison3.Text = "Nombre de passage total admissible en défomation permanente :"
        '
        'LabelEcasFatigueSaison3
        '
        Me.LabelEcasFatigueSaison3.AutoSize = True
        Me.LabelEcasFatigueSaison3.Location = New System.Drawing.Point(20, 497)
        Me.LabelEcasFatigueSaison3.Name = "LabelEcasFatigueSaison3"
        Me.LabelEcasFatigueSaison3.Size = New System.Drawing.Size(351, 15)
        Me.LabelEcasFatigueSaison3.TabIndex = 28
        Me.LabelEcasFatigueSaison3.Text = "Nombre de passage total admissible en fatigue pour la saison :"
        '
        'LabelTextDureeSaison3
        '
        Me.LabelTextDureeSaison3.AutoSize = True
        Me.LabelTextDureeSaison3.Location = New System.Drawing.Point(135, 477)
        Me.LabelTextDureeSaison3.Name = "LabelTextDureeSaison3"
        Me.LabelTextDureeSaison3.Size = New System.Drawing.Size(254, 15)
        Me.LabelTextDureeSaison3.TabIndex = 27
        Me.LabelTextDureeSaison3.Text = "La saison dure xxx jours, soit xx % de l'année"
        Me.LabelTextDureeSaison3.Visible = False
        '
        'LabelDuréeSaison3
        '
        Me.LabelDuréeSaison3.AutoSize = True
        Me.LabelDuréeSaison3.Location = New System.Drawing.Point(20, 477)
        Me.LabelDuréeSaison3.Name = "LabelDuréeSaison3"
        Me.LabelDuréeSaison3.Size = New System.Drawing.Size(116, 15)
        Me.LabelDuréeSaison3.TabIndex = 26
        Me.LabelDuréeSaison3.Text = "Durée de la saison :"
        '
        'TabPageSaison4
        '
        Me.TabPageSaison4.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageSaison4.Controls.Add(Me.LabelResistanceIsolantSaison4)
        Me.TabPageSaison4.Controls.Add(Me.LabeltexteFinPrintemps)
        Me.TabPageSaison4.Controls.Add(Me.LabelDureeVieOrniereSaison4)
        Me.TabPageSaison4.Controls.Add(Me.LabeltexteVieOrniereSaison4)
        Me.TabPageSaison4.Controls.Add(Me.LabeltexteVieFatigueSaison4)
        Me.TabPageSaison4.Controls.Add(Me.LabeltexteTraficSaison4)
        Me.TabPageSaison4.Controls.Add(Me.LabelTexteOrniereSaison4)
        Me.TabPageSaison4.Controls.Add(Me.LabelTexteFatigueSaison4)
        Me.TabPageSaison4.Controls.Add(Me.LabelDureeVieFatigueSaison4)
        Me.TabPageSaison4.Controls.Add(Me.LabelTraficSaison4)
        Me.TabPageSaison4.Controls.Add(Me.LabelEcasOrniereSaison4)
        Me.TabPageSaison4.Controls.Add(Me.LabelEcasFatigueSaison4)
        Me.TabPageSaison4.Controls.Add(Me.LabelTextDureeSaison4)
        Me.TabPageSaison4.Controls.Add(Me.LabelDuréeSaison4)
        Me.TabPageSaison4.Controls.Add(Me.TextBoxSaison4)
        Me.TabPageSaison4.Location = New System.Drawing.Point(4, 22)
        Me.TabPageSaison4.Name = "TabPageSaison4"
        Me.TabPageSaison4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageSaison4.Size = New System.Drawing.Size(767, 654)
        Me.TabPageSaison4.TabIndex = 4
        Me.TabPageSaison4.Text = "Fin printemps"
        '
        'LabelResistanceIsolantSaison4
        '
        Me.LabelResistanceIsolantSaison4.Location = New System.Drawing.Point(20, 617)
        Me.LabelResistanceIsolantSaison4.Name = "LabelResistanceIsolantSaison4"
        Me.LabelResistanceIsolantSaison4.Size = New System.Drawing.Size(486, 34)
        Me.LabelResistanceIsolantSaison4.TabIndex = 51
        Me.LabelResistanceIsolantSaison4.Text = "Les dommages infligés à l'isolant sont négligeables: la résistance en compression" &
    " est suffisante."
        Me.LabelResistanceIsolantSaison4.Visible = False
        '
        'LabeltexteFinPrintemps
        '
        Me.LabeltexteFinPrintemps.AutoSize = True
        Me.LabeltexteFinPrintemps.Location = New System.Drawing.Point(20, 15)
        Me.LabeltexteFinPrintemps.Name = "LabeltexteFinPrintemps"
        Me.LabeltexteFinPrintemps.Size = New System.Drawing.Size(520, 30)
        Me.LabeltexteFinPrintemps.TabIndex = 50
        Me.LabeltexteFinPrintemps.Text = "Pour la saison de fin du printemps, les modules de chaque couche ainsi que les dé" &
    "formations " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "et les contraintes associées au calcul de l'endommagement sont présentés ic" &
    "i: "
        '
        'LabelDureeVieOrniereSaison4
        '
        Me.LabelDureeVieOrniereSaison4.AutoSize = True
        Me.LabelDureeVieOrniereSaison4.Location = New System.Drawing.Point(20, 587)
        Me.LabelDureeVieOrniereSaison4.Name = "LabelDureeVieOrniereSaison4"
        Me.LabelDureeVieOrniereSaison4.Size = New System.Drawing.Size(471, 15)
        Me.LabelDureeVieOrniereSaison4.TabIndex = 49
        Me.LabelDureeVieOrniereSaison4.Text = "Durée de vie utile consommée en déformation permanente au cours de cette saison: " &
    ""
        '
        'LabeltexteVieOrniereSaison4
        '
        Me.LabeltexteVieOrniereSaison4.AutoSize = True
        Me.LabeltexteVieOrniereSaison4.Location = New System.Drawing.Point(450, 587)
        Me.LabeltexteVieOrniereSaison4.Name = "LabeltexteVieOrniereSaison4"
        Me.LabeltexteVieOrniereSaison4.Size = New System.Drawing.Size(14, 15)
        Me.LabeltexteVieOrniereSaison4.TabIndex = 48
        Me.LabeltexteVieOrniereSaison4.Text = "_"
        Me.LabeltexteVieOrniereSaison4.Visible = False
        '
        'LabeltexteVieFatigueSaison4
        '
        Me.LabeltexteVieFatigueSaison4.AutoSize = True
        Me.LabeltexteVieFatigueSaison4.Location = New System.Drawing.Point(450, 567)
        Me.LabeltexteVieFatigueSaison4.Name = "LabeltexteVieFatigueSaison4"
        Me.LabeltexteVieFatigueSaison4.Size = New System.Drawing.Size(14, 15)
        Me.LabeltexteVieFatigueSaison4.TabIndex = 47
        Me.LabeltexteVieFatigueSaison4.Text = "_"
        Me.LabeltexteVieFatigueSaison4.Visible = False
        '
        'LabeltexteTraficSaison4
        '
        Me.LabeltexteTraficSaison4.AutoSize = True
        Me.LabeltexteTraficSaison4.Location = New System.Drawing.Point(450, 537)
        Me.LabeltexteTraficSaison4.Name = "LabeltexteTraficSaison4"
        Me.LabeltexteTraficSaison4.Size = New System.Drawing.Size(14, 15)
        Me.LabeltexteTraficSaison4.TabIndex = 46
        Me.LabeltexteTraficSaison4.Text = "_"
        Me.LabeltexteTraficSaison4.Visible = False
        '
        'LabelTexteOrniereSaison4
        '
        Me.LabelTexteOrniereSaison4.AutoSize = True
        Me.LabelTexteOrniereSaison4.Location = New System.Drawing.Point(450, 517)
        Me.LabelTexteOrniereSaison4.Name = "LabelTexteOrniereSaison4"
        Me.LabelTexteOrniereSaison4.Size = New System.Drawing.Size(14, 15)
        Me.LabelTexteOrniereSaison4.TabIndex = 45
        Me.LabelTexteOrniereSaison4.Text = "_"
        Me.LabelTexteOrniereSaison4.Visible = False
        '
        'LabelTexteFatigueSaison4
        '
        Me.LabelTexteFatigueSaison4.AutoSize = True
        Me.LabelTexteFatigueSaison4.Location = New System.Drawing.Point(450, 497)
        Me.LabelTexteFatigueSaison4.Name = "LabelTexteFatigueSaison4"
        Me.LabelTexteFatigueSaison4.Size = New System.Drawing.Size(14, 15)
        Me.LabelTexteFatigueSaison4.TabIndex = 44
        Me.LabelTexteFatigueSaison4.Text = "_"
        Me.LabelTexteFatigueSaison4.Visible = False
        '
        'LabelDureeVieFatigueSaison4
        '
        Me.LabelDureeVieFatigueSaison4.AutoSize = True
        Me.LabelDureeVieFatigueSaison4.Location = New System.Drawing.Point(20, 567)
        Me.LabelDureeVieFatigueSaison4.Name = "LabelDureeVieFatigueSaison4"
        Me.LabelDureeVieFatigueSaison4.Size = New System.Drawing.Size(372, 15)
        Me.LabelDureeVieFatigueSaison4.TabIndex = 43
        Me.LabelDureeVieFatigueSaison4.Text = "Durée de vie utile consommée en fatigue au cours de cette saison: "
        '
        'LabelTraficSaison4
        '
        Me.LabelTraficSaison4.AutoSize = True
        Me.LabelTraficSaison4.Location = New System.Drawing.Point(20, 537)
        Me.LabelTraficSaison4.Name = "LabelTraficSaison4"
        Me.LabelTraficSaison4.Size = New System.Drawing.Size(483, 15)
        Me.LabelTraficSaison4.TabIndex = 42
        Me.LabelTraficSaison4.Text = "Nombre de passage de charge rencontré au cours de la saison sur la durée de vie u" &
    "tile:"
        '
        'LabelEcasOrniereSaison4
        '
        Me.LabelEcasOrniereSaison4.AutoSize = True
        Me.LabelEcasOrniereSaison4.Location = New System.Drawing.Point(20, 517)
        Me.LabelEcasOrniereSaison4.Name = "LabelEcasOrniereSaison4"
        Me.LabelEcasOrniereSaison4.Size = New System.Drawing.Size(366, 15)
        Me.LabelEcasOrniereSaison4.TabIndex = 41
        Me.LabelEcasOrniereSaison4.Text = "Nombre de passage total admissible en défomation permanente :"
        '
        'LabelEcasFatigueSaison4
        '
        Me.LabelEcasFatigueSaison4.AutoSize = True
        Me.LabelEcasFatigueSaison4.Location = New System.Drawing.Point(20, 497)
        Me.LabelEcasFatigueSaison4.Name = "LabelEcasFatigueSaison4"
        Me.LabelEcasFatigueSaison4.Size = New System.Drawing.Size(351, 15)
        Me.LabelEcasFatigueSaison4.TabIndex = 40
        Me.LabelEcasFatigueSaison4.Text = "Nombre de passage total admissible en fatigue pour la saison :"
        '
        'LabelTextDureeSaison4
        '
        Me.LabelTextDureeSaison4.AutoSize = True
        Me.LabelTextDureeSaison4.Location = New System.Drawing.Point(135, 477)
        Me.LabelTextDureeSaison4.Name = "LabelTextDureeSaison4"
        Me.LabelTextDureeSaison4.Size = New System.Drawing.Size(254, 15)
        Me.LabelTextDureeSaison4.TabIndex = 39
        Me.LabelTextDureeSaison4.Text = "La saison dure xxx jours, soit xx % de l'année"
        Me.LabelTextDureeSaison4.Visible = False
        '
        'LabelDuréeSaison4
        '
        Me.LabelDuréeSaison4.AutoSize = True
        Me.LabelDuréeSaison4.Location = New System.Drawing.Point(20, 477)
        Me.LabelDuréeSaison4.Name = "LabelDuréeSaison4"
        Me.LabelDuréeSaison4.Size = New System.Drawing.Size(116, 15)
        Me.LabelDuréeSaison4.TabIndex = 38
        Me.LabelDuréeSaison4.Text = "Durée de la saison :"
        '
        'TabPageSaison5
        '
        Me.TabPageSaison5.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageSaison5.Controls.Add(Me.LabelResistanceIsolantSaison5)
        Me.TabPageSaison5.Controls.Add(Me.LabeltexteEte)
        Me.TabPageSaison5.Controls.Add(Me.LabelDureeVieOrniereSaison5)
        Me.TabPageSaison5.Controls.Add(Me.LabeltexteVieOrniereSaison5)
        Me.TabPageSaison5.Controls.Add(Me.LabeltexteVieFatigueSaison5)
        Me.TabPageSaison5.Controls.Add(Me.LabeltexteTraficSaison5)
        Me.TabPageSaison5.Controls.Add(Me.LabelTexteOrniereSaison5)
        Me.TabPageSaison5.Controls.Add(Me.LabelTexteFatigueSaison5)
        Me.TabPageSaison5.Controls.Add(Me.LabelDureeVieFatigueSaison5)
        Me.TabPageSaison5.Controls.Add(Me.LabelTraficSaison5)
        Me.TabPageSaison5.Controls.Add(Me.LabelEcasOrniereSaison5)
        Me.TabPageSaison5.Controls.Add(Me.LabelEcasFatigueSaison5)
        Me.TabPageSaison5.Controls.Add(Me.LabelTextDureeSaison5)
        Me.TabPageSaison5.Controls.Add(Me.LabelDuréeSaison5)
        Me.TabPageSaison5.Controls.Add(Me.TextBoxSaison5)
        Me.TabPageSaison5.Location = New System.Drawing.Point(4, 22)
        Me.TabPageSaison5.Name = "TabPageSaison5"
        Me.TabPageSaison5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageSaison5.Size = New System.Drawing.Size(767, 654)
        Me.TabPageSaison5.TabIndex = 5
        Me.TabPageSaison5.Text = "  Été  "
        '
        'LabelResistanceIsolantSaison5
        '
        Me.LabelResistanceIsolantSaison5.Location = New System.Drawing.Point(20, 617)
        Me.LabelResistanceIsolantSaison5.Name = "LabelResistanceIsolantSaison5"
        Me.LabelResistanceIsolantSaison5.Size = New System.Drawing.Size(486, 34)
        Me.LabelResistanceIsolantSaison5.TabIndex = 51
        Me.LabelResistanceIsolantSaison5.Text = "Les dommages infligés à l'isolant sont négligeables: la résistance en compression" &
    " est suffisante."
        Me.LabelResistanceIsolantSaison5.Visible = False
        '
        'LabeltexteEte
        '
        Me.LabeltexteEte.AutoSize = True
        Me.LabeltexteEte.Location = New System.Drawing.Point(20, 15)
        Me.LabeltexteEte.Name = "LabeltexteEte"
        Me.LabeltexteEte.Size = New System.Drawing.Size(442, 30)
        Me.LabeltexteEte.TabIndex = 50
        Me.LabeltexteEte.Text = "Pour la saison d'été, les modules de chaque couche ainsi que les déformations " &
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "et les contraintes associées au calcul de l'endommagement sont présentés ici: "
        '
        'LabelDureeVieOrniereSaison5
        '
        Me.LabelDureeVieOrniereSaison5.AutoSize = True
        Me.LabelDureeVieOrniereSaison5.Location = New System.Drawing.Point(20, 587)
        Me.LabelDureeVieOrniereSaison5.Name = "LabelDureeVieOrniereSaison5"
        Me.LabelDureeVieOrniereSaison5.Size = New System.Drawing.Size(471, 15)
        Me.LabelDureeVieOrniereSaison5.TabIndex = 49
        Me.LabelDureeVieOrniereSaison5.Text = "Durée de vie utile consommée en déformation permanente au cours de cette saison: " &
    ""
        '
        'LabeltexteVieOrniereSaison5
        '
        Me.LabeltexteVieOrniereSaison5.AutoSize = True
        Me.LabeltexteVieOrniereSaison5.Location = New System.Drawing.Point(450, 587)
        Me.LabeltexteVieOrniereSaison5.Name = "LabeltexteVieOrniereSaison5"
        Me.LabeltexteVieOrniereSaison5.Size = New System.Drawing.Size(14, 15)
        Me.LabeltexteVieOrniereSaison5.TabIndex = 48
        Me.LabeltexteVieOrniereSaison5.Text = "_"
        Me.LabeltexteVieOrniereSaison5.Visible = False
        '
        'LabeltexteVieFatigueSaison5
        '
        Me.LabeltexteVieFatigueSaison5.AutoSize = True
        Me.LabeltexteVieFatigueSaison5.Location = New System.Drawing.Point(450, 567)
        Me.LabeltexteVieFatigueSaison5.Name = "LabeltexteVieFatigueSaison5"
        Me.LabeltexteVieFatigueSaison5.Size = New System.Drawing.Size(14, 15)
        Me.LabeltexteVieFatigueSaison5.TabIndex = 47
        Me.LabeltexteVieFatigueSaison5.Text = "_"
        Me.LabeltexteVieFatigueSaison5.Visible = False
        '
        'LabeltexteTraficSaison5
        '
        Me.LabeltexteTraficSaison5.AutoSize = True
        Me.LabeltexteTraficSaison5.Location = New System.Drawing.Point(450, 537)
        Me.LabeltexteTraficSaison5.Name = "LabeltexteTraficSaison5"
        Me.LabeltexteTraficSaison5.Size = New System.Drawing.Size(14, 15)
        Me.LabeltexteTraficSaison5.TabIndex = 46
        Me.LabeltexteTraficSaison5.Text = "_"
        Me.LabeltexteTraficSaison5.Visible = False
        '
        'LabelTexteOrniereSaison5
        '
        Me.LabelTexteOrniereSaison5.AutoSize = True
        Me.LabelTexteOrniereSaison5.Location = New System.Drawing.Point(450, 517)
        Me.LabelTexteOrniereSaison5.Name = "LabelTexteOrniereSaison5"
        Me.LabelTexteOrniereSaison5.Size = New System.Drawing.Size(14, 15)
        Me.LabelTexteOrniereSaison5.TabIndex = 45
        Me.LabelTexteOrniereSaison5.Text = "_"
        Me.LabelTexteOrniereSaison5.Visible = False
        '
        'LabelTexteFatigueSaison5
        '
        Me.LabelTexteFatigueSaison5.AutoSize = True
        Me.LabelTexteFatigueSaison5.Location = New System.Drawing.Point(450, 497)
        Me.LabelTexteFatigueSaison5.Name = "LabelTexteFatigueSaison5"
        Me.LabelTexteFatigueSaison5.Size = New System.Drawing.Size(14, 15)
        Me.LabelTexteFatigueSaison5.TabIndex = 44
        Me.LabelTexteFatigueSaison5.Text = "_"
        Me.LabelTexteFatigueSaison5.Visible = False
        '
        'LabelDureeVieFatigueSaison5
        '
        Me.LabelDureeVieFatigueSaison5.AutoSize = True
        Me.LabelDureeVieFatigueSaison5.Location = New System.Drawing.Point(20, 567)
        Me.LabelDureeVieFatigueSaison5.Name = "LabelDureeVieFatigueSaison5"
        Me.LabelDureeVieFatigueSaison5.Size = New System.Drawing.Size(372, 15)
        Me.LabelDureeVieFatigueSaison5.TabIndex = 43
        Me.LabelDureeVieFatigueSaison5.Text = "Durée de vie utile consommée en fatigue au cours de cette saison: "
        '
        'LabelTraficSaison5
        '
        Me.LabelTraficSaison5.AutoSize = True
        Me.LabelTraficSaison5.Location = New System.Drawing.Point(20, 537)
        Me.LabelTraficSaison5.Name = "LabelTraficSaison5"
        Me.LabelTraficSaison5.Size = New System.Drawing.Size(483, 15)
        Me.LabelTraficSaison5.TabIndex = 42
        Me.LabelTraficSaison5.Text = "Nombre de passage de charge rencontré au cours de la saison sur la durée de vie u" &
    "tile:"
        '
        'LabelEcasOrniereSaison5
        '
        Me.LabelEcasOrniereSaison5.AutoSize = True
        Me.LabelEcasOrniereSaison5.Location = New System.Drawing.Point(20, 517)
        Me.LabelEcasOrniereSaison5.Name = "LabelEcasOrniereSaison5"
        Me.LabelEcasOrniereSaison5.Size = New System.Drawing.Size(366, 15)
        Me.LabelEcasOrniereSaison5.TabIndex = 41
        Me.LabelEcasOrniereSaison5.Text = "Nombre de passage total admissible en défomation permanente :"
        '
        'LabelEcasFatigueSaison5
        '
        Me.LabelEcasFatigueSaison5.AutoSize = True
        Me.LabelEcasFatigueSaison5.Location = New System.Drawing.Point(20, 497)
        Me.LabelEcasFatigueSaison5.Name = "LabelEcasFatigueSaison5"
        Me.LabelEcasFatigueSaison5.Size = New System.Drawing.Size(351, 15)
        Me.LabelEcasFatigueSaison5.TabIndex = 40
        Me.LabelEcasFatigueSaison5.Text = "Nombre de passage total admissible en fatigue pour la saison :"
        '
        'LabelTextDureeSaison5
        '
        Me.LabelTextDureeSaison5.AutoSize = True
        Me.LabelTextDureeSaison5.Location = New System.Drawing.Point(135, 477)
        Me.LabelTextDureeSaison5.Name = "LabelTextDureeSaison5"
        Me.LabelTextDureeSaison5.Size = New System.Drawing.Size(254, 15)
        Me.LabelTextDureeSaison5.TabIndex = 39
        Me.LabelTextDureeSaison5.Text = "La saison dure xxx jours, soit xx % de l'année"
        Me.LabelTextDureeSaison5.Visible = False
        '
        'LabelDuréeSaison5
        '
        Me.LabelDuréeSaison5.AutoSize = True
        Me.LabelDuréeSaison5.Location = New System.Drawing.Point(20, 477)
        Me.LabelDuréeSaison5.Name = "LabelDuréeSaison5"
        Me.LabelDuréeSaison5.Size = New System.Drawing.Size(116, 15)
        Me.LabelDuréeSaison5.TabIndex = 38
        Me.LabelDuréeSaison5.Text = "Durée de la saison :"
        '
        'TabPageResultat
        '
        Me.TabPageResultat.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageResultat.Controls.Add(Me.GroupBoxCommentaires)
        Me.TabPageResultat.Controls.Add(Me.GroupBoxResistanceauGel)
        Me.TabPageResultat.Controls.Add(Me.GroupBoxResultatMecanique)
        Me.TabPageResultat.Location = New System.Drawing.Point(4, 22)
        Me.TabPageResultat.Name = "TabPageResultat"
        Me.TabPageResultat.Size = New System.Drawing.Size(767, 654)
        Me.TabPageResultat.TabIndex = 7
        Me.TabPageResultat.Text = "  Résultats  "
        '
        'GroupBoxCommentaires
        '
        Me.GroupBoxCommentaires.Controls.Add(Me.LabelCommentaire2)
        Me.GroupBoxCommentaires.Controls.Add(Me.LabelCommentaire1)
        Me.GroupBoxCommentaires.Location = New System.Drawing.Point(15, 488)
        Me.GroupBoxCommentaires.Name = "GroupBoxCommentaires"
        Me.GroupBoxCommentaires.Size = New System.Drawing.Size(740, 140)
        Me.GroupBoxCommentaires.TabIndex = 2
        Me.GroupBoxCommentaires.TabStop = False
        Me.GroupBoxCommentaires.Text = "Commentaires"
        '
        'LabelCommentaire2
        '
        Me.LabelCommentaire2.Location = New System.Drawing.Point(13, 79)
        Me.LabelCommentaire2.Name = "LabelCommentaire2"
        Me.LabelCommentaire2.Size = New System.Drawing.Size(532, 44)
        Me.LabelCommentaire2.TabIndex = 95
        Me.LabelCommentaire2.Text = "Commentaire n°2"
        Me.LabelCommentaire2.Visible = False
        '
        'LabelCommentaire1
        '
        Me.LabelCommentaire1.Location = New System.Drawing.Point(13, 23)
        Me.LabelCommentaire1.Name = "LabelCommentaire1"
        Me.LabelCommentaire1.Size = New System.Drawing.Size(532, 53)
        Me.LabelCommentaire1.TabIndex = 94
        Me.LabelCommentaire1.Text = "Commentaire n°1 "
        Me.LabelCommentaire1.Visible = False
        '
        'GroupBoxResistanceauGel
        '
        Me.GroupBoxResistanceauGel.Controls.Add(Me.TextBoxResultatSoulevement)
        Me.GroupBoxResistanceauGel.Controls.Add(Me.LabelResultatSoulevementAdmissible)
        Me.GroupBoxResistanceauGel.Controls.Add(Me.LabelSoulevementAdmissible)
        Me.GroupBoxResistanceauGel.Controls.Add(Me.LabelResultatTypeDeRoute)
        Me.GroupBoxResistanceauGel.Controls.Add(Me.LabeltypeRoute)
        Me.GroupBoxResistanceauGel.Controls.Add(Me.LabelResultatSoulevement)
        Me.GroupBoxResistanceauGel.Controls.Add(Me.LabelPenetrationGel)
        Me.GroupBoxResistanceauGel.Controls.Add(Me.LabelResultatPenetration)
        Me.GroupBoxResistanceauGel.Controls.Add(Me.LabelSoulevementtext)
        Me.GroupBoxResistanceauGel.Location = New System.Drawing.Point(15, 246)
        Me.GroupBoxResistanceauGel.Name = "GroupBoxResistanceauGel"
        Me.GroupBoxResistanceauGel.Size = New System.Drawing.Size(740, 230)
        Me.GroupBoxResistanceauGel.TabIndex = 1
        Me.GroupBoxResistanceauGel.TabStop = False
        Me.GroupBoxResistanceauGel.Text = "Critères de gel"
        '
        'TextBoxResultatSoulevement
        '
        Me.TextBoxResultatSoulevement.AcceptsReturn = True
        Me.TextBoxResultatSoulevement.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TextBoxResultatSoulevement.Location = New System.Drawing.Point(75, 125)
        Me.TextBoxResultatSoulevement.MaxLength = 0
        Me.TextBoxResultatSoulevement.Multiline = True
        Me.TextBoxResultatSoulevement.Name = "TextBoxResultatSoulevement"
        Me.TextBoxResultatSoulevement.ReadOnly = True
        Me.TextBoxResultatSoulevement.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxResultatSoulevement.Size = New System.Drawing.Size(520, 85)
        Me.TextBoxResultatSoulevement.TabIndex = 93
        '
        'LabelResultatSoulevementAdmissible
        '
        Me.LabelResultatSoulevementAdmissible.AutoSize = True
        Me.LabelResultatSoulevementAdmissible.Location = New System.Drawing.Point(255, 100)
        Me.LabelResultatSoulevementAdmissible.Name = "LabelResultatSoulevementAdmissible"
        Me.LabelResultatSoulevementAdmissible.Size = New System.Drawing.Size(90, 15)
        Me.LabelResultatSoulevementAdmissible.TabIndex = 92
        Me.LabelResultatSoulevementAdmissible.Text = "Pas de donnée"
        '
        'LabelSoulevementAdmissible
        '
        Me.LabelSoulevementAdmissible.AutoSize = True
        Me.LabelSoulevementAdmissible.Location = New System.Drawing.Point(25, 100)
        Me.LabelSoulevementAdmissible.Name = "LabelSoulevementAdmissible"
        Me.LabelSoulevementAdmissible.Size = New System.Drawing.Size(270, 15)
        Me.LabelSoulevementAdmissible.TabIndex = 91
        Me.LabelSoulevementAdmissible.Text = "Le soulèvement admissible pour cette route est: "
        '
        'LabelResultatTypeDeRoute
        '
        Me.LabelResultatTypeDeRoute.AutoSize = True
        Me.LabelResultatTypeDeRoute.Location = New System.Drawing.Point(255, 75)
        Me.LabelResultatTypeDeRoute.Name = "LabelResultatTypeDeRoute"
        Me.LabelResultatTypeDeRoute.Size = New System.Drawing.Size(90, 15)
        Me.LabelResultatTypeDeRoute.TabIndex = 90
        Me.LabelResultatTypeDeRoute.Text = "Pas de donnée"
        '
        'LabeltypeRoute
        '
        Me.LabeltypeRoute.AutoSize = True
        Me.LabeltypeRoute.Location = New System.Drawing.Point(25, 75)
        Me.LabeltypeRoute.Name = "LabeltypeRoute"
        Me.LabeltypeRoute.Size = New System.Drawing.Size(119, 15)
        Me.LabeltypeRoute.TabIndex = 89
        Me.LabeltypeRoute.Text = "Le type de route est :"
        '
        'GroupBoxResultatMecanique
        '
        Me.GroupBoxResultatMecanique.Controls.Add(Me.TextBoxRemarque)
        Me.GroupBoxResultatMecanique.Controls.Add(Me.LabelEcasFatigueText)
        Me.GroupBoxResultatMecanique.Controls.Add(Me.LabelEcasOrniereText)
        Me.GroupBoxResultatMecanique.Controls.Add(Me.LabelObjectifText)
        Me.GroupBoxResultatMecanique.Controls.Add(Me.LabelEcasFatigue)
        Me.GroupBoxResultatMecanique.Controls.Add(Me.LabelEcasDimensionnement)
        Me.GroupBoxResultatMecanique.Controls.Add(Me.LabelEcasOrniere)
        Me.GroupBoxResultatMecanique.Location = New System.Drawing.Point(15, 10)
        Me.GroupBoxResultatMecanique.Name = "GroupBoxResultatMecanique"
        Me.GroupBoxResultatMecanique.Size = New System.Drawing.Size(740, 230)
        Me.GroupBoxResultatMecanique.TabIndex = 0
        Me.GroupBoxResultatMecanique.TabStop = False
        Me.GroupBoxResultatMecanique.Text = "Critères mécaniques"
        '
        'TabPageIRI
        '
        Me.TabPageIRI.Controls.Add(Me.GroupBox1)
        Me.TabPageIRI.Location = New System.Drawing.Point(4, 22)
        Me.TabPageIRI.Name = "TabPageIRI"
        Me.TabPageIRI.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageIRI.Size = New System.Drawing.Size(767, 654)
        Me.TabPageIRI.TabIndex = 8
        Me.TabPageIRI.Text = "IRI"
        Me.TabPageIRI.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DataGridViewIRI)
        Me.GroupBox1.Controls.Add(Me.ECASda)
        Me.GroupBox1.Controls.Add(Me.ECASa)
        Me.GroupBox1.Controls.Add(Me.Hbb)
        Me.GroupBox1.Controls.Add(Me.Age)
        Me.GroupBox1.Controls.Add(Me.CVg)
        Me.GroupBox1.Controls.Add(Me.hmm)
        Me.GroupBox1.Controls.Add(Me.IRI0)
        Me.GroupBox1.Controls.Add(Me.ListBox1)
        Me.GroupBox1.Controls.Add(Me.Def_Mayor)
        Me.GroupBox1.Controls.Add(Me.Def_Menor)
        Me.GroupBox1.Controls.Add(Me.LabelDefMayor)
        Me.GroupBox1.Controls.Add(Me.LabelDefMenor)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.LabelTitulo0)
        Me.GroupBox1.Controls.Add(Me.Chart_IRI)
        Me.GroupBox1.Controls.Add(Me.Warning0)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(745, 628)
        Me.GroupBox1.TabIndex = 32
        Me.GroupBox1.TabStop = False
        '
        'ECASda
        '
        Me.ECASda.AutoSize = True
        Me.ECASda.Location = New System.Drawing.Point(700, 441)
        Me.ECASda.Name = "ECASda"
        Me.ECASda.Size = New System.Drawing.Size(45, 15)
        Me.ECASda.TabIndex = 38
        Me.ECASda.Text = "Label3"
        Me.ECASda.Visible = False
        '
        'ECASa
        '
        Me.ECASa.AutoSize = True
        Me.ECASa.Location = New System.Drawing.Point(700, 428)
        Me.ECASa.Name = "ECASa"
        Me.ECASa.Size = New System.Drawing.Size(45, 15)
        Me.ECASa.TabIndex = 38
        Me.ECASa.Text = "Label3"
        Me.ECASa.Visible = False
        '
        'Hbb
        '
        Me.Hbb.AutoSize = True
        Me.Hbb.Location = New System.Drawing.Point(700, 415)
        Me.Hbb.Name = "Hbb"
        Me.Hbb.Size = New System.Drawing.Size(45, 15)
        Me.Hbb.TabIndex = 38
        Me.Hbb.Text = "Label3"
        Me.Hbb.Visible = False
        '
        'Age
        '
        Me.Age.AutoSize = True
        Me.Age.Location = New System.Drawing.Point(700, 402)
        Me.Age.Name = "Age"
        Me.Age.Size = New System.Drawing.Size(45, 15)
        Me.Age.TabIndex = 38
        Me.Age.Text = "Label3"
        Me.Age.Visible = False
        '
        'CVg
        '
        Me.CVg.AutoSize = True
        Me.CVg.Location = New System.Drawing.Point(700, 389)
        Me.CVg.Name = "CVg"
        Me.CVg.Size = New System.Drawing.Size(45, 15)
        Me.CVg.TabIndex = 38
        Me.CVg.Text = "Label3"
        Me.CVg.Visible = False
        '
        'hmm
        '
        Me.hmm.AutoSize = True
        Me.hmm.Location = New System.Drawing.Point(700, 376)
        Me.hmm.Name = "hmm"
        Me.hmm.Size = New System.Drawing.Size(45, 15)
        Me.hmm.TabIndex = 38
        Me.hmm.Text = "Label3"
        Me.hmm.Visible = False
        '
        'IRI0
        '
        Me.IRI0.AutoSize = True
        Me.IRI0.Location = New System.Drawing.Point(700, 363)
        Me.IRI0.Name = "IRI0"
        Me.IRI0.Size = New System.Drawing.Size(45, 15)
        Me.IRI0.TabIndex = 38
        Me.IRI0.Text = "Label3"
        Me.IRI0.Visible = False
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(348, 505)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(375, 69)
        Me.ListBox1.TabIndex = 36
        '
        'Def_Mayor
        '
        Me.Def_Mayor.AutoSize = True
        Me.Def_Mayor.Location = New System.Drawing.Point(468, 453)
        Me.Def_Mayor.Name = "Def_Mayor"
        Me.Def_Mayor.Size = New System.Drawing.Size(90, 15)
        Me.Def_Mayor.TabIndex = 35
        Me.Def_Mayor.Text = "Pas de donnée"
        '
        'Def_Menor
        '
        Me.Def_Menor.AutoSize = True
        Me.Def_Menor.Location = New System.Drawing.Point(468, 431)
        Me.Def_Menor.Name = "Def_Menor"
        Me.Def_Menor.Size = New System.Drawing.Size(90, 15)
        Me.Def_Menor.TabIndex = 35
        Me.Def_Menor.Text = "Pas de donnée"
        '
        'LabelDefMayor
        '
        Me.LabelDefMayor.AutoSize = True
        Me.LabelDefMayor.Location = New System.Drawing.Point(348, 453)
        Me.LabelDefMayor.Name = "LabelDefMayor"
        Me.LabelDefMayor.Size = New System.Drawing.Size(132, 15)
        Me.LabelDefMayor.TabIndex = 34
        Me.LabelDefMayor.Text = "Déficiences majeures :"
        '
        'LabelDefMenor
        '
        Me.LabelDefMenor.AutoSize = True
        Me.LabelDefMenor.Location = New System.Drawing.Point(348, 431)
        Me.LabelDefMenor.Name = "LabelDefMenor"
        Me.LabelDefMenor.Size = New System.Drawing.Size(132, 15)
        Me.LabelDefMenor.TabIndex = 34
        Me.LabelDefMenor.Text = "Déficiences mineures :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(348, 487)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(226, 18)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "Détail du calcul de l'ECASda:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(19, 379)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(280, 18)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "Valeurs utilisées dans le modèle IRI:"
        '
        'LabelTitulo0
        '
        Me.LabelTitulo0.AutoSize = True
        Me.LabelTitulo0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTitulo0.Location = New System.Drawing.Point(345, 410)
        Me.LabelTitulo0.Name = "LabelTitulo0"
        Me.LabelTitulo0.Size = New System.Drawing.Size(273, 18)
        Me.LabelTitulo0.TabIndex = 33
        Me.LabelTitulo0.Text = "Années nécessaires pour atteindre:"
        '
        'Chart_IRI
        '
        ChartArea8.Name = "ChartArea1"
        Me.Chart_IRI.ChartAreas.Add(ChartArea8)
        Legend6.Alignment = System.Drawing.StringAlignment.Center
        Legend6.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Legend6.Name = "Legend1"
        Me.Chart_IRI.Legends.Add(Legend6)
        Me.Chart_IRI.Location = New System.Drawing.Point(6, 11)
        Me.Chart_IRI.Name = "Chart_IRI"
        Series21.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        Series21.BorderWidth = 3
        Series21.ChartArea = "ChartArea1"
        Series21.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series21.Color = System.Drawing.Color.Blue
        Series21.Legend = "Legend1"
        Series21.MarkerColor = System.Drawing.Color.Blue
        Series21.MarkerSize = 10
        Series21.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Triangle
        Series21.Name = "Projection IRI"
        Series22.BorderWidth = 3
        Series22.ChartArea = "ChartArea1"
        Series22.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series22.Color = System.Drawing.Color.Gold
        Series22.Legend = "Legend1"
        Series22.MarkerBorderColor = System.Drawing.Color.Transparent
        Series22.Name = "Déficience mineure"
        Series23.BorderWidth = 3
        Series23.ChartArea = "ChartArea1"
        Series23.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series23.Color = System.Drawing.Color.Red
        Series23.Legend = "Legend1"
        Series23.Name = "Déficience majeure"
        Me.Chart_IRI.Series.Add(Series21)
        Me.Chart_IRI.Series.Add(Series22)
        Me.Chart_IRI.Series.Add(Series23)
        Me.Chart_IRI.Size = New System.Drawing.Size(733, 365)
        Me.Chart_IRI.TabIndex = 1
        Me.Chart_IRI.Text = "IRI"
        Title3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title3.Name = "Title1"
        Title3.Text = "Projection de rugosité (IRI)"
        Me.Chart_IRI.Titles.Add(Title3)
        '
        'Warning0
        '
        Me.Warning0.AutoSize = True
        Me.Warning0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Warning0.ForeColor = System.Drawing.Color.Red
        Me.Warning0.Location = New System.Drawing.Point(19, 588)
        Me.Warning0.Name = "Warning0"
        Me.Warning0.Size = New System.Drawing.Size(407, 17)
        Me.Warning0.TabIndex = 32
        Me.Warning0.Text = "Veuillez vérifier les valeurs hors plage pour la prédiction de l'IRI"
        '
        'TabPageResume
        '
        Me.TabPageResume.Controls.Add(Me.GroupBox2)
        Me.TabPageResume.Controls.Add(Me.GroupBox3)
        Me.TabPageResume.Location = New System.Drawing.Point(4, 22)
        Me.TabPageResume.Name = "TabPageResume"
        Me.TabPageResume.Size = New System.Drawing.Size(767, 654)
        Me.TabPageResume.TabIndex = 9
        Me.TabPageResume.Text = "Résumé"
        Me.TabPageResume.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Chart_Perf)
        Me.GroupBox2.Controls.Add(Me.Chart_session)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 325)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(745, 315)
        Me.GroupBox2.TabIndex = 36
        Me.GroupBox2.TabStop = False
        '
        'Chart_Perf
        '
        ChartArea12.Name = "ChartArea1"
        Me.Chart_Perf.ChartAreas.Add(ChartArea12)
        Legend7.Alignment = System.Drawing.StringAlignment.Center
        Legend7.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend7.Name = "Legend1"
        Me.Chart_Perf.Legends.Add(Legend7)
        Me.Chart_Perf.Location = New System.Drawing.Point(6, 11)
        Me.Chart_Perf.Name = "Chart_Perf"
        Series29.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.DashDot
        Series29.BorderWidth = 3
        Series29.ChartArea = "ChartArea1"
        Series29.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series29.Color = System.Drawing.Color.Green
        Series29.Legend = "Legend1"
        Series29.Name = "Objectif"
        Series30.ChartArea = "ChartArea1"
        Series30.Legend = "Legend1"
        Series30.Name = "Résultats"
        Me.Chart_Perf.Series.Add(Series29)
        Me.Chart_Perf.Series.Add(Series30)
        Me.Chart_Perf.Size = New System.Drawing.Size(360, 300)
        Me.Chart_Perf.TabIndex = 1
        Me.Chart_Perf.Text = "Chart1"
        Title4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title4.Name = "Title1"
        Title4.Text = "Performance mécanique"
        Me.Chart_Perf.Titles.Add(Title4)
        '
        'Chart_session
        '
        ChartArea13.Name = "ChartArea1"
        Me.Chart_session.ChartAreas.Add(ChartArea13)
        Legend8.Alignment = System.Drawing.StringAlignment.Center
        Legend8.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend8.Name = "Legend1"
        Me.Chart_session.Legends.Add(Legend8)
        Me.Chart_session.Location = New System.Drawing.Point(380, 10)
        Me.Chart_session.Name = "Chart_session"
        Me.Chart_session.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Excel
        Series31.ChartArea = "ChartArea1"
        Series31.Legend = "Legend1"
        Series31.Name = "Fatigue"
        Series32.ChartArea = "ChartArea1"
        Series32.Legend = "Legend1"
        Series32.Name = "Orniérage"
        Me.Chart_session.Series.Add(Series31)
        Me.Chart_session.Series.Add(Series32)
        Me.Chart_session.Size = New System.Drawing.Size(360, 300)
        Me.Chart_session.TabIndex = 3
        Me.Chart_session.Text = "Chart1"
        Title5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title5.Name = "Title1"
        Title5.Text = "Consommation de vie par saison"
        Me.Chart_session.Titles.Add(Title5)
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Chart_signal_ez)
        Me.GroupBox3.Controls.Add(Me.Chart_signal_ex)
        Me.GroupBox3.Location = New System.Drawing.Point(10, 5)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(745, 315)
        Me.GroupBox3.TabIndex = 35
        Me.GroupBox3.TabStop = False
        '
        'Chart_signal_ez
        '
        ChartArea14.Name = "ChartArea1"
        Me.Chart_signal_ez.ChartAreas.Add(ChartArea14)
        Legend9.Alignment = System.Drawing.StringAlignment.Center
        Legend9.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend9.Name = "Legend1"
        Me.Chart_signal_ez.Legends.Add(Legend9)
        Me.Chart_signal_ez.Location = New System.Drawing.Point(380, 10)
        Me.Chart_signal_ez.Name = "Chart_signal_ez"
        Series38.BorderWidth = 2
        Series38.ChartArea = "ChartArea1"
        Series38.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series38.Color = System.Drawing.Color.Green
        Series38.Legend = "Legend1"
        Series38.Name = "Automne"
        Series38.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Double
        Series39.BorderWidth = 2
        Series39.ChartArea = "ChartArea1"
        Series39.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series39.Color = System.Drawing.Color.Blue
        Series39.Legend = "Legend1"
        Series39.Name = "Hiver"
        Series40.BorderWidth = 2
        Series40.ChartArea = "ChartArea1"
        Series40.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series40.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Series40.Legend = "Legend1"
        Series40.Name = "Debut Printemps"
        Series41.BorderWidth = 2
        Series41.ChartArea = "ChartArea1"
        Series41.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series41.Color = System.Drawing.Color.Crimson
        Series41.Legend = "Legend1"
        Series41.Name = "Fin Printemps"
        Series42.BorderWidth = 2
        Series42.ChartArea = "ChartArea1"
        Series42.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series42.Color = System.Drawing.Color.LawnGreen
        Series42.Legend = "Legend1"
        Series42.Name = "Été"
        Series43.ChartArea = "ChartArea1"
        Series43.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Point
        Series43.Legend = "Legend1"
        Series43.MarkerColor = System.Drawing.Color.Red
        Series43.MarkerSize = 10
        Series43.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Cross
        Series43.Name = "Point critique"
        Me.Chart_signal_ez.Series.Add(Series38)
        Me.Chart_signal_ez.Series.Add(Series39)
        Me.Chart_signal_ez.Series.Add(Series40)
        Me.Chart_signal_ez.Series.Add(Series41)
        Me.Chart_signal_ez.Series.Add(Series42)
        Me.Chart_signal_ez.Series.Add(Series43)
        Me.Chart_signal_ez.Size = New System.Drawing.Size(360, 300)
        Me.Chart_signal_ez.TabIndex = 3
        Me.Chart_signal_ez.Text = "Chart1"
        Title6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title6.Name = "Title1"
        Title6.Text = "Déformation verticale au niveau de la fondation"
        Me.Chart_signal_ez.Titles.Add(Title6)
        '
        'Chart_signal_ex
        '
        ChartArea15.Name = "ChartArea1"
        Me.Chart_signal_ex.ChartAreas.Add(ChartArea15)
        Legend10.Alignment = System.Drawing.StringAlignment.Center
        Legend10.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Top
        Legend10.Name = "Legend1"
        Me.Chart_signal_ex.Legends.Add(Legend10)
        Me.Chart_signal_ex.Location = New System.Drawing.Point(5, 10)
        Me.Chart_signal_ex.Name = "Chart_signal_ex"
        Series33.BorderWidth = 2
        Series33.ChartArea = "ChartArea1"
        Series33.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series33.Color = System.Drawing.Color.Green
        Series33.Legend = "Legend1"
        Series33.Name = "Automne"
        Series33.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Double
        Series34.BorderWidth = 2
        Series34.ChartArea = "ChartArea1"
        Series34.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series34.Color = System.Drawing.Color.Blue
        Series34.Legend = "Legend1"
        Series34.Name = "Hiver"
        Series35.BorderWidth = 2
        Series35.ChartArea = "ChartArea1"
        Series35.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series35.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Series35.Legend = "Legend1"
        Series35.Name = "Debut Printemps"
        Series36.BorderWidth = 2
        Series36.ChartArea = "ChartArea1"
        Series36.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series36.Color = System.Drawing.Color.Crimson
        Series36.Legend = "Legend1"
        Series36.Name = "Fin Printemps"
        Series37.BorderWidth = 2
        Series37.ChartArea = "ChartArea1"
        Series37.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series37.Color = System.Drawing.Color.LawnGreen
        Series37.Legend = "Legend1"
        Series37.Name = "Été"
        Series44.ChartArea = "ChartArea1"
        Series44.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Point
        Series44.Legend = "Legend1"
        Series44.MarkerColor = System.Drawing.Color.Red
        Series44.MarkerSize = 10
        Series44.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Cross
        Series44.Name = "Point critique"
        Me.Chart_signal_ex.Series.Add(Series33)
        Me.Chart_signal_ex.Series.Add(Series34)
        Me.Chart_signal_ex.Series.Add(Series35)
        Me.Chart_signal_ex.Series.Add(Series36)
        Me.Chart_signal_ex.Series.Add(Series37)
        Me.Chart_signal_ex.Series.Add(Series44)
        Me.Chart_signal_ex.Size = New System.Drawing.Size(360, 300)
        Me.Chart_signal_ex.TabIndex = 2
        Me.Chart_signal_ex.Text = "Chart1"
        Title7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title7.Name = "Title1"
        Title7.Text = "Déformation horizontale au fond de enrobé bitumineux"
        Me.Chart_signal_ex.Titles.Add(Title7)
        '
        'ButtonExporter
        '
        Me.ButtonExporter.Location = New System.Drawing.Point(440, 696)
        Me.ButtonExporter.Name = "ButtonExporter"
        Me.ButtonExporter.Size = New System.Drawing.Size(150, 29)
        Me.ButtonExporter.TabIndex = 118
        Me.ButtonExporter.Text = "Exporter résultats"
        Me.ButtonExporter.UseVisualStyleBackColor = True
        '
        'ButtonQuitter
        '
        Me.ButtonQuitter.Location = New System.Drawing.Point(596, 696)
        Me.ButtonQuitter.Name = "ButtonQuitter"
        Me.ButtonQuitter.Size = New System.Drawing.Size(150, 29)
        Me.ButtonQuitter.TabIndex = 119
        Me.ButtonQuitter.Text = "Fermer"
        Me.ButtonQuitter.UseVisualStyleBackColor = True
        '
        'ButtonReport
        '
        Me.ButtonReport.Location = New System.Drawing.Point(284, 696)
        Me.ButtonReport.Name = "ButtonReport"
        Me.ButtonReport.Size = New System.Drawing.Size(150, 29)
        Me.ButtonReport.TabIndex = 120
        Me.ButtonReport.Text = "Produire un rapport"
        Me.ButtonReport.UseVisualStyleBackColor = True
        '
        'DataGridViewIRI
        '
        Me.DataGridViewIRI.AllowUserToAddRows = False
        Me.DataGridViewIRI.AllowUserToDeleteRows = False
        Me.DataGridViewIRI.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewIRI.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridViewIRI.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.DataGridViewIRI.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewIRI.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4})
        Me.DataGridViewIRI.Location = New System.Drawing.Point(9, 400)
        Me.DataGridViewIRI.Name = "DataGridViewIRI"
        Me.DataGridViewIRI.ReadOnly = True
        Me.DataGridViewIRI.RowHeadersVisible = False
        Me.DataGridViewIRI.Size = New System.Drawing.Size(333, 184)
        Me.DataGridViewIRI.TabIndex = 39
        '
        'Column1
        '
        Me.Column1.HeaderText = "Variable"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column2
        '
        Me.Column2.HeaderText = "Val."
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 75
        '
        'Column3
        '
        Me.Column3.HeaderText = "Min."
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 75
        '
        'Column4
        '
        Me.Column4.HeaderText = "Max."
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 75
        '
        'FFeuilleResultat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(792, 731)
        Me.Controls.Add(Me.ButtonReport)
        Me.Controls.Add(Me.ButtonQuitter)
        Me.Controls.Add(Me.ButtonExporter)
        Me.Controls.Add(Me.TabControlResultat)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FFeuilleResultat"
        Me.Text = "Résultat des calculs"
        Me.GroupBoxConditionDeCharge.ResumeLayout(False)
        Me.GroupBoxConditionDeCharge.PerformLayout()
        Me.TabControlResultat.ResumeLayout(False)
        Me.TabPageDonnee1.ResumeLayout(False)
        Me.GroupBoxResultatsInformations.ResumeLayout(False)
        Me.GroupBoxResultatsInformations.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxConditionsClimatiques.ResumeLayout(False)
        Me.GroupBoxConditionsClimatiques.PerformLayout()
        CType(Me.ChartTemp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageDonnee2.ResumeLayout(False)
        Me.GroupBoxCaractéristiquesStructures.ResumeLayout(False)
        Me.GroupBoxCaractéristiquesStructures.PerformLayout()
        CType(Me.ChartStructure, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageSaison1.ResumeLayout(False)
        Me.TabPageSaison1.PerformLayout()
        Me.TabPageSaison2.ResumeLayout(False)
        Me.TabPageSaison2.PerformLayout()
        Me.TabPageSaison3.ResumeLayout(False)
        Me.TabPageSaison3.PerformLayout()
        Me.TabPageSaison4.ResumeLayout(False)
        Me.TabPageSaison4.PerformLayout()
        Me.TabPageSaison5.ResumeLayout(False)
        Me.TabPageSaison5.PerformLayout()
        Me.TabPageResultat.ResumeLayout(False)
        Me.GroupBoxCommentaires.ResumeLayout(False)
        Me.GroupBoxResistanceauGel.ResumeLayout(False)
        Me.GroupBoxResistanceauGel.PerformLayout()
        Me.GroupBoxResultatMecanique.ResumeLayout(False)
        Me.GroupBoxResultatMecanique.PerformLayout()
        Me.TabPageIRI.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Chart_IRI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageResume.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.Chart_Perf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart_session, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.Chart_signal_ez, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart_signal_ex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewIRI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
