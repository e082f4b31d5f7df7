Partial Class FClimat
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FClimat))
        Me.TabControlTemperature = New System.Windows.Forms.TabControl()
        Me.TabPageManuel = New System.Windows.Forms.TabPage()
        Me.LabelElevSauvegarde = New System.Windows.Forms.Label()
        Me.TextBoxElevSauvegarde = New System.Windows.Forms.TextBox()
        Me.LabelLatSauvegarde = New System.Windows.Forms.Label()
        Me.LabelLonSauvegarde = New System.Windows.Forms.Label()
        Me.TextBoxLonSauvegarde = New System.Windows.Forms.TextBox()
        Me.TextBoxLatSauvegarde = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ChartTemp0 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.LabelNoteTab1 = New System.Windows.Forms.Label()
        Me.TextBoxNomSauvegarde = New System.Windows.Forms.TextBox()
        Me.TextBoxTotal = New System.Windows.Forms.TextBox()
        Me.NumericUpDownEte = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownFinPrintemps = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownDebutPrintemps = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownHivers = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownAutomne = New System.Windows.Forms.NumericUpDown()
        Me.TextBoxTAutomneEnr = New System.Windows.Forms.TextBox()
        Me.TextBoxTEteEnr = New System.Windows.Forms.TextBox()
        Me.TextBoxTFPrintempsEnr = New System.Windows.Forms.TextBox()
        Me.TextBoxTDPrintempsEnr = New System.Windows.Forms.TextBox()
        Me.TextBoxTHiversEnr = New System.Windows.Forms.TextBox()
        Me.TextBoxTEte = New System.Windows.Forms.TextBox()
        Me.TextBoxTFPrintemps = New System.Windows.Forms.TextBox()
        Me.TextBoxTDPrintemps = New System.Windows.Forms.TextBox()
        Me.TextBoxTHivers = New System.Windows.Forms.TextBox()
        Me.TextBoxTAutomne = New System.Windows.Forms.TextBox()
        Me.LabelNomSauvegarde = New System.Windows.Forms.Label()
        Me.CheckBoxSauvegardeBaseDonnee = New System.Windows.Forms.CheckBox()
        Me.TextWarningVerifier = New System.Windows.Forms.Label()
        Me.TextWarningTemperature = New System.Windows.Forms.Label()
        Me.TextInitialLigne3 = New System.Windows.Forms.Label()
        Me.TextInitialLigne2 = New System.Windows.Forms.Label()
        Me.TextInitialLigne1 = New System.Windows.Forms.Label()
        Me.TextWarningTotal = New System.Windows.Forms.Label()
        Me.LabelTemperatureDegres2 = New System.Windows.Forms.Label()
        Me.LabelTemperatureDegres = New System.Windows.Forms.Label()
        Me.LabelSaisonJour = New System.Windows.Forms.Label()
        Me.RadioButtonAir = New System.Windows.Forms.RadioButton()
        Me.RadioButtonRevetement = New System.Windows.Forms.RadioButton()
        Me.LabelSaison = New System.Windows.Forms.Label()
        Me.LabelTemperature = New System.Windows.Forms.Label()
        Me.LabelTotal = New System.Windows.Forms.Label()
        Me.LabelDureeSaison = New System.Windows.Forms.Label()
        Me.LabelEte = New System.Windows.Forms.Label()
        Me.LabelFinDuPrintemps = New System.Windows.Forms.Label()
        Me.LabelDebutPrintemps = New System.Windows.Forms.Label()
        Me.LabelHivers = New System.Windows.Forms.Label()
        Me.LabelAutomne = New System.Windows.Forms.Label()
        Me.TabPageBaseDonnee = New System.Windows.Forms.TabPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.GMapControl1 = New GMap.NET.WindowsForms.GMapControl()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.name0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lat0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lon0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dist0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LabelEcartTypeIGTab2 = New System.Windows.Forms.Label()
        Me.LabelNoteTab2 = New System.Windows.Forms.Label()
        Me.LabelAlerteSelectionDonnee = New System.Windows.Forms.Label()
        Me.LabelSelection = New System.Windows.Forms.Label()
        Me.CleComboBox = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBoxtotalTab2 = New System.Windows.Forms.TextBox()
        Me.DureeEteNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DureeFinPrintempsNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DureeDebutPrintempsNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.RadioButtonRevetementTab2 = New System.Windows.Forms.RadioButton()
        Me.DureeHiversNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.RadioButtonAirTab2 = New System.Windows.Forms.RadioButton()
        Me.DureeAutomneNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.TextBoxTAutomneAirTab2 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBoxTHiversAirTab2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxTPrintemps1AirTab2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBoxTPrintemps2AirTab2 = New System.Windows.Forms.TextBox()
        Me.TextBoxTEteEnrTab2 = New System.Windows.Forms.TextBox()
        Me.TextBoxTEteAirTab2 = New System.Windows.Forms.TextBox()
        Me.TextBoxTPrintemps2EnrTab2 = New System.Windows.Forms.TextBox()
        Me.TextBoxTAutomneEnrTab2 = New System.Windows.Forms.TextBox()
        Me.TextBoxTPrintemps1EnrTab2 = New System.Windows.Forms.TextBox()
        Me.TextBoxTHiversEnrTab2 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBoxLon = New System.Windows.Forms.TextBox()
        Me.ConditionClimatiqueBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Donnee_logicielDataSet = New Logiciel_zalbeTor.donnee_logicielDataSet()
        Me.TextBoxLat = New System.Windows.Forms.TextBox()
        Me.NumericUpDownEcartTypeIGSauvegardeTab2 = New Logiciel_zalbeTor.NumericUpDownNoArrow()
        Me.LabelCorriger = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.OutilsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConsulterLaBaseDeDonnéesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModifierLaBaseDeDonnéesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GuideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBoxInfoClimat = New System.Windows.Forms.GroupBox()
        Me.NumericUpDownEcartTypeIG = New Logiciel_zalbeTor.NumericUpDownNoArrow()
        Me.LabelEcartTypeIG = New System.Windows.Forms.Label()
        Me.LabelIndicedeGelCalcul = New System.Windows.Forms.Label()
        Me.LabelTMoyenne = New System.Windows.Forms.Label()
        Me.LabelIndiceDeGel = New System.Windows.Forms.Label()
        Me.LabelinfoClimatTmoyenne = New System.Windows.Forms.Label()
        Me.BoutonValider = New System.Windows.Forms.Button()
        Me.ConditionClimatiqueTableAdapter = New Logiciel_zalbeTor.donnee_logicielDataSetTableAdapters.ConditionClimatiqueTableAdapter()
        Me.TableAdapterManager = New Logiciel_zalbeTor.donnee_logicielDataSetTableAdapters.TableAdapterManager()
        Me.ConditionClimatique1TableAdapter1 = New Logiciel_zalbeTor.donnee_logicielDataSetTableAdapters.ConditionClimatique1TableAdapter()
        Me.TabControlTemperature.SuspendLayout()
        Me.TabPageManuel.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.ChartTemp0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownEte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownFinPrintemps, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownDebutPrintemps, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownHivers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownAutomne, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageBaseDonnee.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.DureeEteNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DureeFinPrintempsNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DureeDebutPrintempsNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DureeHiversNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DureeAutomneNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConditionClimatiqueBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Donnee_logicielDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownEcartTypeIGSauvegardeTab2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBoxInfoClimat.SuspendLayout()
        CType(Me.NumericUpDownEcartTypeIG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControlTemperature
        '
        Me.TabControlTemperature.Controls.Add(Me.TabPageManuel)
        Me.TabControlTemperature.Controls.Add(Me.TabPageBaseDonnee)
        Me.TabControlTemperature.Location = New System.Drawing.Point(12, 28)
        Me.TabControlTemperature.Name = "TabControlTemperature"
        Me.TabControlTemperature.SelectedIndex = 0
        Me.TabControlTemperature.Size = New System.Drawing.Size(1160, 510)
        Me.TabControlTemperature.TabIndex = 86
        '
        'TabPageManuel
        '
        Me.TabPageManuel.AutoScroll = True
        Me.TabPageManuel.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageManuel.Controls.Add(Me.LabelElevSauvegarde)
        Me.TabPageManuel.Controls.Add(Me.TextBoxElevSauvegarde)
        Me.TabPageManuel.Controls.Add(Me.LabelLatSauvegarde)
        Me.TabPageManuel.Controls.Add(Me.LabelLonSauvegarde)
        Me.TabPageManuel.Controls.Add(Me.TextBoxLonSauvegarde)
        Me.TabPageManuel.Controls.Add(Me.TextBoxLatSauvegarde)
        Me.TabPageManuel.Controls.Add(Me.Panel3)
        Me.TabPageManuel.Controls.Add(Me.LabelNoteTab1)
        Me.TabPageManuel.Controls.Add(Me.TextBoxNomSauvegarde)
        Me.TabPageManuel.Controls.Add(Me.TextBoxTotal)
        Me.TabPageManuel.Controls.Add(Me.NumericUpDownEte)
        Me.TabPageManuel.Controls.Add(Me.NumericUpDownFinPrintemps)
        Me.TabPageManuel.Controls.Add(Me.NumericUpDownDebutPrintemps)
        Me.TabPageManuel.Controls.Add(Me.NumericUpDownHivers)
        Me.TabPageManuel.Controls.Add(Me.NumericUpDownAutomne)
        Me.TabPageManuel.Controls.Add(Me.TextBoxTAutomneEnr)
        Me.TabPageManuel.Controls.Add(Me.TextBoxTEteEnr)
        Me.TabPageManuel.Controls.Add(Me.TextBoxTFPrintempsEnr)
        Me.TabPageManuel.Controls.Add(Me.TextBoxTDPrintempsEnr)
        Me.TabPageManuel.Controls.Add(Me.TextBoxTHiversEnr)
        Me.TabPageManuel.Controls.Add(Me.TextBoxTEte)
        Me.TabPageManuel.Controls.Add(Me.TextBoxTFPrintemps)
        Me.TabPageManuel.Controls.Add(Me.TextBoxTDPrintemps)
        Me.TabPageManuel.Controls.Add(Me.TextBoxTHivers)
        Me.TabPageManuel.Controls.Add(Me.TextBoxTAutomne)
        Me.TabPageManuel.Controls.Add(Me.LabelNomSauvegarde)
        Me.TabPageManuel.Controls.Add(Me.CheckBoxSauvegardeBaseDonnee)
        Me.TabPageManuel.Controls.Add(Me.TextWarningVerifier)
        Me.TabPageManuel.Controls.Add(Me.TextWarningTemperature)
        Me.TabPageManuel.Controls.Add(Me.TextInitialLigne3)
        Me.TabPageManuel.Controls.Add(Me.TextInitialLigne2)
        Me.TabPageManuel.Controls.Add(Me.TextInitialLigne1)
        Me.TabPageManuel.Controls.Add(Me.TextWarningTotal)
        Me.TabPageManuel.Controls.Add(Me.LabelTemperatureDegres2)
        Me.TabPageManuel.Controls.Add(Me.LabelTemperatureDegres)
        Me.TabPageManuel.Controls.Add(Me.LabelSaisonJour)
        Me.TabPageManuel.Controls.Add(Me.RadioButtonAir)
        Me.TabPageManuel.Controls.Add(Me.RadioButtonRevetement)
        Me.TabPageManuel.Controls.Add(Me.LabelSaison)
        Me.TabPageManuel.Controls.Add(Me.LabelTemperature)
        Me.TabPageManuel.Controls.Add(Me.LabelTotal)
        Me.TabPageManuel.Controls.Add(Me.LabelDureeSaison)
        Me.TabPageManuel.Controls.Add(Me.LabelEte)
        Me.TabPageManuel.Controls.Add(Me.LabelFinDuPrintemps)
        Me.TabPageManuel.Controls.Add(Me.LabelDebutPrintemps)
        Me.TabPageManuel.Controls.Add(Me.LabelHivers)
        Me.TabPageManuel.Controls.Add(Me.LabelAutomne)
        Me.TabPageManuel.Location = New System.Drawing.Point(4, 22)
        Me.TabPageManuel.Name = "TabPageManuel"
        Me.TabPageManuel.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageManuel.Size = New System.Drawing.Size(1152, 484)
        Me.TabPageManuel.TabIndex = 0
        Me.TabPageManuel.Text = "Entrée manuelle des températures"
        '
        'LabelElevSauvegarde
        '
        Me.LabelElevSauvegarde.AutoSize = True
        Me.LabelElevSauvegarde.Location = New System.Drawing.Point(450, 451)
        Me.LabelElevSauvegarde.Name = "LabelElevSauvegarde"
        Me.LabelElevSauvegarde.Size = New System.Drawing.Size(31, 13)
        Me.LabelElevSauvegarde.TabIndex = 171
        Me.LabelElevSauvegarde.Text = "Elev."
        Me.LabelElevSauvegarde.Visible = False
        '
        'TextBoxElevSauvegarde
        '
        Me.TextBoxElevSauvegarde.Location = New System.Drawing.Point(487, 447)
        Me.TextBoxElevSauvegarde.Name = "TextBoxElevSauvegarde"
        Me.TextBoxElevSauvegarde.Size = New System.Drawing.Size(65, 20)
        Me.TextBoxElevSauvegarde.TabIndex = 170
        Me.TextBoxElevSauvegarde.Visible = False
        '
        'LabelLatSauvegarde
        '
        Me.LabelLatSauvegarde.AutoSize = True
        Me.LabelLatSauvegarde.Location = New System.Drawing.Point(243, 451)
        Me.LabelLatSauvegarde.Name = "LabelLatSauvegarde"
        Me.LabelLatSauvegarde.Size = New System.Drawing.Size(25, 13)
        Me.LabelLatSauvegarde.TabIndex = 168
        Me.LabelLatSauvegarde.Text = "Lat."
        Me.LabelLatSauvegarde.Visible = False
        '
        'LabelLonSauvegarde
        '
        Me.LabelLonSauvegarde.AutoSize = True
        Me.LabelLonSauvegarde.Location = New System.Drawing.Point(345, 451)
        Me.LabelLonSauvegarde.Name = "LabelLonSauvegarde"
        Me.LabelLonSauvegarde.Size = New System.Drawing.Size(28, 13)
        Me.LabelLonSauvegarde.TabIndex = 169
        Me.LabelLonSauvegarde.Text = "Lon."
        Me.LabelLonSauvegarde.Visible = False
        '
        'TextBoxLonSauvegarde
        '
        Me.TextBoxLonSauvegarde.Location = New System.Drawing.Point(379, 447)
        Me.TextBoxLonSauvegarde.Name = "TextBoxLonSauvegarde"
        Me.TextBoxLonSauvegarde.Size = New System.Drawing.Size(65, 20)
        Me.TextBoxLonSauvegarde.TabIndex = 166
        Me.TextBoxLonSauvegarde.Visible = False
        '
        'TextBoxLatSauvegarde
        '
        Me.TextBoxLatSauvegarde.Location = New System.Drawing.Point(274, 447)
        Me.TextBoxLatSauvegarde.Name = "TextBoxLatSauvegarde"
        Me.TextBoxLatSauvegarde.Size = New System.Drawing.Size(65, 20)
        Me.TextBoxLatSauvegarde.TabIndex = 167
        Me.TextBoxLatSauvegarde.Visible = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.ChartTemp0)
        Me.Panel3.Location = New System.Drawing.Point(570, 10)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(570, 465)
        Me.Panel3.TabIndex = 165
        '
        'ChartTemp0
        '
        ChartArea1.Name = "ChartArea1"
        Me.ChartTemp0.ChartAreas.Add(ChartArea1)
        Legend1.Alignment = System.Drawing.StringAlignment.Center
        Legend1.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Legend1.Name = "Legend1"
        Me.ChartTemp0.Legends.Add(Legend1)
        Me.ChartTemp0.Location = New System.Drawing.Point(3, 3)
        Me.ChartTemp0.Name = "ChartTemp0"
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Point
        Series1.Legend = "Legend1"
        Series1.MarkerSize = 10
        Series1.Name = "SerieAutomne"
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Point
        Series2.Legend = "Legend1"
        Series2.MarkerSize = 10
        Series2.Name = "SerieHiver"
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Point
        Series3.Legend = "Legend1"
        Series3.MarkerSize = 10
        Series3.Name = "SerieDebutPrintemps"
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Point
        Series4.Legend = "Legend1"
        Series4.MarkerSize = 10
        Series4.Name = "SerieFinPrintemps"
        Series5.ChartArea = "ChartArea1"
        Series5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Point
        Series5.Legend = "Legend1"
        Series5.MarkerSize = 10
        Series5.Name = "SerieEte"
        Me.ChartTemp0.Series.Add(Series1)
        Me.ChartTemp0.Series.Add(Series2)
        Me.ChartTemp0.Series.Add(Series3)
        Me.ChartTemp0.Series.Add(Series4)
        Me.ChartTemp0.Series.Add(Series5)
        Me.ChartTemp0.Size = New System.Drawing.Size(560, 403)
        Me.ChartTemp0.TabIndex = 0
        Me.ChartTemp0.Text = "Chart1"
        '
        'LabelNoteTab1
        '
        Me.LabelNoteTab1.AutoSize = True
        Me.LabelNoteTab1.Location = New System.Drawing.Point(11, 378)
        Me.LabelNoteTab1.Name = "LabelNoteTab1"
        Me.LabelNoteTab1.Size = New System.Drawing.Size(469, 26)
        Me.LabelNoteTab1.TabIndex = 70
        Me.LabelNoteTab1.Text = "Note : La T° de l'enrobé est calculée à 4 cm de profondeur. Cette profondeur de ca" &
    "lcul est ajustée" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "           ultérieurement au 1/3 de l'épaisse" &
    "ur totale de la couche de revêtement bitumineux."
        Me.LabelNoteTab1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelNoteTab1.Visible = False
        '
        'TextBoxNomSauvegarde
        '
        Me.TextBoxNomSauvegarde.Location = New System.Drawing.Point(114, 447)
        Me.TextBoxNomSauvegarde.MaxLength = 255
        Me.TextBoxNomSauvegarde.Name = "TextBoxNomSauvegarde"
        Me.TextBoxNomSauvegarde.Size = New System.Drawing.Size(115, 20)
        Me.TextBoxNomSauvegarde.TabIndex = 69
        Me.TextBoxNomSauvegarde.Visible = False
        '
        'TextBoxTotal
        '
        Me.TextBoxTotal.Enabled = False
        Me.TextBoxTotal.Location = New System.Drawing.Point(214, 329)
        Me.TextBoxTotal.Name = "TextBoxTotal"
        Me.TextBoxTotal.Size = New System.Drawing.Size(52, 20)
        Me.TextBoxTotal.TabIndex = 41
        Me.TextBoxTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownEte
        '
        Me.NumericUpDownEte.Location = New System.Drawing.Point(214, 281)
        Me.NumericUpDownEte.Maximum = New Decimal(New Integer() {365, 0, 0, 0})
        Me.NumericUpDownEte.Name = "NumericUpDownEte"
        Me.NumericUpDownEte.Size = New System.Drawing.Size(52, 20)
        Me.NumericUpDownEte.TabIndex = 40
        Me.NumericUpDownEte.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownFinPrintemps
        '
        Me.NumericUpDownFinPrintemps.Location = New System.Drawing.Point(214, 248)
        Me.NumericUpDownFinPrintemps.Maximum = New Decimal(New Integer() {365, 0, 0, 0})
        Me.NumericUpDownFinPrintemps.Name = "NumericUpDownFinPrintemps"
        Me.NumericUpDownFinPrintemps.Size = New System.Drawing.Size(52, 20)
        Me.NumericUpDownFinPrintemps.TabIndex = 39
        Me.NumericUpDownFinPrintemps.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownDebutPrintemps
        '
        Me.NumericUpDownDebutPrintemps.Location = New System.Drawing.Point(214, 215)
        Me.NumericUpDownDebutPrintemps.Maximum = New Decimal(New Integer() {365, 0, 0, 0})
        Me.NumericUpDownDebutPrintemps.Name = "NumericUpDownDebutPrintemps"
        Me.NumericUpDownDebutPrintemps.Size = New System.Drawing.Size(52, 20)
        Me.NumericUpDownDebutPrintemps.TabIndex = 38
        Me.NumericUpDownDebutPrintemps.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownHivers
        '
        Me.NumericUpDownHivers.Location = New System.Drawing.Point(214, 182)
        Me.NumericUpDownHivers.Maximum = New Decimal(New Integer() {365, 0, 0, 0})
        Me.NumericUpDownHivers.Name = "NumericUpDownHivers"
        Me.NumericUpDownHivers.Size = New System.Drawing.Size(52, 20)
        Me.NumericUpDownHivers.TabIndex = 37
        Me.NumericUpDownHivers.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownAutomne
        '
        Me.NumericUpDownAutomne.Location = New System.Drawing.Point(214, 149)
        Me.NumericUpDownAutomne.Maximum = New Decimal(New Integer() {365, 0, 0, 0})
        Me.NumericUpDownAutomne.Name = "NumericUpDownAutomne"
        Me.NumericUpDownAutomne.Size = New System.Drawing.Size(52, 20)
        Me.NumericUpDownAutomne.TabIndex = 36
        Me.NumericUpDownAutomne.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxTAutomneEnr
        '
        Me.TextBoxTAutomneEnr.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTAutomneEnr.Enabled = False
        Me.TextBoxTAutomneEnr.Location = New System.Drawing.Point(346, 149)
        Me.TextBoxTAutomneEnr.Name = "TextBoxTAutomneEnr"
        Me.TextBoxTAutomneEnr.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxTAutomneEnr.TabIndex = 60
        Me.TextBoxTAutomneEnr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxTEteEnr
        '
        Me.TextBoxTEteEnr.Enabled = False
        Me.TextBoxTEteEnr.Location = New System.Drawing.Point(346, 281)
        Me.TextBoxTEteEnr.Name = "TextBoxTEteEnr"
        Me.TextBoxTEteEnr.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxTEteEnr.TabIndex = 56
        Me.TextBoxTEteEnr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxTFPrintempsEnr
        '
        Me.TextBoxTFPrintempsEnr.Enabled = False
        Me.TextBoxTFPrintempsEnr.Location = New System.Drawing.Point(346, 248)
        Me.TextBoxTFPrintempsEnr.Name = "TextBoxTFPrintempsEnr"
        Me.TextBoxTFPrintempsEnr.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxTFPrintempsEnr.TabIndex = 55
        Me.TextBoxTFPrintempsEnr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxTDPrintempsEnr
        '
        Me.TextBoxTDPrintempsEnr.Enabled = False
        Me.TextBoxTDPrintempsEnr.Location = New System.Drawing.Point(346, 215)
        Me.TextBoxTDPrintempsEnr.Name = "TextBoxTDPrintempsEnr"
        Me.TextBoxTDPrintempsEnr.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxTDPrintempsEnr.TabIndex = 54
        Me.TextBoxTDPrintempsEnr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxTHiversEnr
        '
        Me.TextBoxTHiversEnr.Enabled = False
        Me.TextBoxTHiversEnr.Location = New System.Drawing.Point(346, 182)
        Me.TextBoxTHiversEnr.Name = "TextBoxTHiversEnr"
        Me.TextBoxTHiversEnr.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxTHiversEnr.TabIndex = 53
        Me.TextBoxTHiversEnr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxTEte
        '
        Me.TextBoxTEte.Enabled = False
        Me.TextBoxTEte.Location = New System.Drawing.Point(476, 281)
        Me.TextBoxTEte.Name = "TextBoxTEte"
        Me.TextBoxTEte.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxTEte.TabIndex = 51
        Me.TextBoxTEte.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxTFPrintemps
        '
        Me.TextBoxTFPrintemps.Enabled = False
        Me.TextBoxTFPrintemps.Location = New System.Drawing.Point(476, 248)
        Me.TextBoxTFPrintemps.Name = "TextBoxTFPrintemps"
        Me.TextBoxTFPrintemps.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxTFPrintemps.TabIndex = 50
        Me.TextBoxTFPrintemps.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxTDPrintemps
        '
        Me.TextBoxTDPrintemps.Enabled = False
        Me.TextBoxTDPrintemps.Location = New System.Drawing.Point(476, 215)
        Me.TextBoxTDPrintemps.Name = "TextBoxTDPrintemps"
        Me.TextBoxTDPrintemps.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxTDPrintemps.TabIndex = 49
        Me.TextBoxTDPrintemps.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxTHivers
        '
        Me.TextBoxTHivers.Enabled = False
        Me.TextBoxTHivers.Location = New System.Drawing.Point(476, 182)
        Me.TextBoxTHivers.Name = "TextBoxTHivers"
        Me.TextBoxTHivers.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxTHivers.TabIndex = 48
        Me.TextBoxTHivers.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxTAutomne
        '
        Me.TextBoxTAutomne.Enabled = False
        Me.TextBoxTAutomne.Location = New System.Drawing.Point(476, 149)
        Me.TextBoxTAutomne.Name = "TextBoxTAutomne"
        Me.TextBoxTAutomne.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxTAutomne.TabIndex = 47
        Me.TextBoxTAutomne.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelNomSauvegarde
        '
        Me.LabelNomSauvegarde.AutoSize = True
        Me.LabelNomSauvegarde.Location = New System.Drawing.Point(10, 451)
        Me.LabelNomSauvegarde.Name = "LabelNomSauvegarde"
        Me.LabelNomSauvegarde.Size = New System.Drawing.Size(98, 13)
        Me.LabelNomSauvegarde.TabIndex = 68
        Me.LabelNomSauvegarde.Text = "Nom de référence :"
        Me.LabelNomSauvegarde.Visible = False
        '
        'CheckBoxSauvegardeBaseDonnee
        '
        Me.CheckBoxSauvegardeBaseDonnee.AutoSize = True
        Me.CheckBoxSauvegardeBaseDonnee.Location = New System.Drawing.Point(6, 424)
        Me.CheckBoxSauvegardeBaseDonnee.Name = "CheckBoxSauvegardeBaseDonnee"
        Me.CheckBoxSauvegardeBaseDonnee.Size = New System.Drawing.Size(315, 17)
        Me.CheckBoxSauvegardeBaseDonnee.TabIndex = 67
        Me.CheckBoxSauvegardeBaseDonnee.Text = "Enregistrer les conditions climatiques dans la base de donnée"
        Me.CheckBoxSauvegardeBaseDonnee.UseVisualStyleBackColor = True
        '
        'TextWarningVerifier
        '
        Me.TextWarningVerifier.AutoSize = True
        Me.TextWarningVerifier.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextWarningVerifier.Location = New System.Drawing.Point(318, 329)
        Me.TextWarningVerifier.Name = "TextWarningVerifier"
        Me.TextWarningVerifier.Size = New System.Drawing.Size(217, 13)
        Me.TextWarningVerifier.TabIndex = 66
        Me.TextWarningVerifier.Text = "Attention: Vérifier votre plage de température"
        Me.TextWarningVerifier.Visible = False
        '
        'TextWarningTemperature
        '
        Me.TextWarningTemperature.AutoSize = True
        Me.TextWarningTemperature.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextWarningTemperature.Location = New System.Drawing.Point(318, 312)
        Me.TextWarningTemperature.Name = "TextWarningTemperature"
        Me.TextWarningTemperature.Size = New System.Drawing.Size(188, 13)
        Me.TextWarningTemperature.TabIndex = 65
        Me.TextWarningTemperature.Text = "Attention: Entrer une valeur numerique"
        Me.TextWarningTemperature.Visible = False
        '
        'TextInitialLigne3
        '
        Me.TextInitialLigne3.AutoSize = True
        Me.TextInitialLigne3.Location = New System.Drawing.Point(66, 65)
        Me.TextInitialLigne3.Name = "TextInitialLigne3"
        Me.TextInitialLigne3.Size = New System.Drawing.Size(198, 13)
        Me.TextInitialLigne3.TabIndex = 64
        Me.TextInitialLigne3.Text = "2- Entrer les températures du revêtement"
        Me.TextInitialLigne3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextInitialLigne2
        '
        Me.TextInitialLigne2.AutoSize = True
        Me.TextInitialLigne2.Location = New System.Drawing.Point(66, 45)
        Me.TextInitialLigne2.Name = "TextInitialLigne2"
        Me.TextInitialLigne2.Size = New System.Drawing.Size(227, 13)
        Me.TextInitialLigne2.TabIndex = 63
        Me.TextInitialLigne2.Text = "1- Entrer la durée respective de chaque saison" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.TextInitialLigne2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextInitialLigne1
        '
        Me.TextInitialLigne1.AutoSize = True
        Me.TextInitialLigne1.Location = New System.Drawing.Point(25, 10)
        Me.TextInitialLigne1.Name = "TextInitialLigne1"
        Me.TextInitialLigne1.Size = New System.Drawing.Size(417, 26)
        Me.TextInitialLigne1.TabIndex = 62
        Me.TextInitialLigne1.Text = "L'analyse de l'endommagement est effectuée pour une année constituée de 5 saisons," &
    " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cependant, l'utilisateur peut choisir moins de stations par an."
        Me.TextInitialLigne1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextWarningTotal
        '
        Me.TextWarningTotal.AutoSize = True
        Me.TextWarningTotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextWarningTotal.Location = New System.Drawing.Point(101, 355)
        Me.TextWarningTotal.Name = "TextWarningTotal"
        Me.TextWarningTotal.Size = New System.Drawing.Size(277, 13)
        Me.TextWarningTotal.TabIndex = 61
        Me.TextWarningTotal.Text = "Attention: Le total est supérieur à une année de 365 jours"
        Me.TextWarningTotal.Visible = False
        '
        'LabelTemperatureDegres2
        '
        Me.LabelTemperatureDegres2.AutoSize = True
        Me.LabelTemperatureDegres2.Location = New System.Drawing.Point(464, 130)
        Me.LabelTemperatureDegres2.Name = "LabelTemperatureDegres2"
        Me.LabelTemperatureDegres2.Size = New System.Drawing.Size(71, 13)
        Me.LabelTemperatureDegres2.TabIndex = 59
        Me.LabelTemperatureDegres2.Text = "T° de l'air (°C)"
        '
        'LabelTemperatureDegres
        '
        Me.LabelTemperatureDegres.AutoSize = True
        Me.LabelTemperatureDegres.Location = New System.Drawing.Point(322, 130)
        Me.LabelTemperatureDegres.Name = "LabelTemperatureDegres"
        Me.LabelTemperatureDegres.Size = New System.Drawing.Size(93, 13)
        Me.LabelTemperatureDegres.TabIndex = 58
        Me.LabelTemperatureDegres.Text = "T° de l'enrobé (°C)"
        '
        'LabelSaisonJour
        '
        Me.LabelSaisonJour.AutoSize = True
        Me.LabelSaisonJour.Location = New System.Drawing.Point(215, 126)
        Me.LabelSaisonJour.Name = "LabelSaisonJour"
        Me.LabelSaisonJour.Size = New System.Drawing.Size(50, 13)
        Me.LabelSaisonJour.TabIndex = 57
        Me.LabelSaisonJour.Text = "(en jours)"
        '
        'RadioButtonAir
        '
        Me.RadioButtonAir.AutoSize = True
        Me.RadioButtonAir.Location = New System.Drawing.Point(430, 92)
        Me.RadioButtonAir.Name = "RadioButtonAir"
        Me.RadioButtonAir.Size = New System.Drawing.Size(124, 30)
        Me.RadioButtonAir.TabIndex = 46
        Me.RadioButtonAir.TabStop = True
        Me.RadioButtonAir.Text = "Calculée à partir des " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "températures de l'air"
        Me.RadioButtonAir.UseVisualStyleBackColor = True
        '
        'RadioButtonRevetement
        '
        Me.RadioButtonRevetement.AutoSize = True
        Me.RadioButtonRevetement.Location = New System.Drawing.Point(318, 99)
        Me.RadioButtonRevetement.Name = "RadioButtonRevetement"
        Me.RadioButtonRevetement.Size = New System.Drawing.Size(91, 17)
        Me.RadioButtonRevetement.TabIndex = 45
        Me.RadioButtonRevetement.TabStop = True
        Me.RadioButtonRevetement.Text = "Entrée directe"
        Me.RadioButtonRevetement.UseVisualStyleBackColor = True
        '
        'LabelSaison
        '
        Me.LabelSaison.AutoSize = True
        Me.LabelSaison.Location = New System.Drawing.Point(72, 90)
        Me.LabelSaison.Name = "LabelSaison"
        Me.LabelSaison.Size = New System.Drawing.Size(39, 13)
        Me.LabelSaison.TabIndex = 44
        Me.LabelSaison.Text = "Saison"
        Me.LabelSaison.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTemperature
        '
        Me.LabelTemperature.AutoSize = True
        Me.LabelTemperature.Location = New System.Drawing.Point(356, 77)
        Me.LabelTemperature.Name = "LabelTemperature"
        Me.LabelTemperature.Size = New System.Drawing.Size(138, 13)
        Me.LabelTemperature.TabIndex = 43
        Me.LabelTemperature.Text = "Temperature du revêtement"
        Me.LabelTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTotal
        '
        Me.LabelTotal.AutoSize = True
        Me.LabelTotal.Location = New System.Drawing.Point(225, 313)
        Me.LabelTotal.Name = "LabelTotal"
        Me.LabelTotal.Size = New System.Drawing.Size(31, 13)
        Me.LabelTotal.TabIndex = 42
        Me.LabelTotal.Text = "Total"
        '
        'LabelDureeSaison
        '
        Me.LabelDureeSaison.AutoSize = True
        Me.LabelDureeSaison.Location = New System.Drawing.Point(192, 90)
        Me.LabelDureeSaison.Name = "LabelDureeSaison"
        Me.LabelDureeSaison.Size = New System.Drawing.Size(95, 13)
        Me.LabelDureeSaison.TabIndex = 35
        Me.LabelDureeSaison.Text = "Durée de la saison"
        Me.LabelDureeSaison.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEte
        '
        Me.LabelEte.AutoSize = True
        Me.LabelEte.Location = New System.Drawing.Point(79, 285)
        Me.LabelEte.Name = "LabelEte"
        Me.LabelEte.Size = New System.Drawing.Size(23, 13)
        Me.LabelEte.TabIndex = 34
        Me.LabelEte.Text = "Ete"
        '
        'LabelFinDuPrintemps
        '
        Me.LabelFinDuPrintemps.AutoSize = True
        Me.LabelFinDuPrintemps.Location = New System.Drawing.Point(48, 252)
        Me.LabelFinDuPrintemps.Name = "LabelFinDuPrintemps"
        Me.LabelFinDuPrintemps.Size = New System.Drawing.Size(84, 13)
        Me.LabelFinDuPrintemps.TabIndex = 33
        Me.LabelFinDuPrintemps.Text = "Fin du printemps"
        '
        'LabelDebutPrintemps
        '
        Me.LabelDebutPrintemps.AutoSize = True
        Me.LabelDebutPrintemps.Location = New System.Drawing.Point(41, 219)
        Me.LabelDebutPrintemps.Name = "LabelDebutPrintemps"
        Me.LabelDebutPrintemps.Size = New System.Drawing.Size(99, 13)
        Me.LabelDebutPrintemps.TabIndex = 32
        Me.LabelDebutPrintemps.Text = "Début du printemps"
        '
        'LabelHivers
        '
        Me.LabelHivers.AutoSize = True
        Me.LabelHivers.Location = New System.Drawing.Point(72, 186)
        Me.LabelHivers.Name = "LabelHivers"
        Me.LabelHivers.Size = New System.Drawing.Size(32, 13)
        Me.LabelHivers.TabIndex = 31
        Me.LabelHivers.Text = "Hiver"
        '
        'LabelAutomne
        '
        Me.LabelAutomne.AutoSize = True
        Me.LabelAutomne.Location = New System.Drawing.Point(66, 153)
        Me.LabelAutomne.Name = "LabelAutomne"
        Me.LabelAutomne.Size = New System.Drawing.Size(49, 13)
        Me.LabelAutomne.TabIndex = 30
        Me.LabelAutomne.Text = "Automne"
        '
        'TabPageBaseDonnee
        '
        Me.TabPageBaseDonnee.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageBaseDonnee.Controls.Add(Me.Panel2)
        Me.TabPageBaseDonnee.Controls.Add(Me.DataGridView1)
        Me.TabPageBaseDonnee.Controls.Add(Me.LabelEcartTypeIGTab2)
        Me.TabPageBaseDonnee.Controls.Add(Me.LabelNoteTab2)
        Me.TabPageBaseDonnee.Controls.Add(Me.LabelAlerteSelectionDonnee)
        Me.TabPageBaseDonnee.Controls.Add(Me.LabelSelection)
        Me.TabPageBaseDonnee.Controls.Add(Me.CleComboBox)
        Me.TabPageBaseDonnee.Controls.Add(Me.Panel1)
        Me.TabPageBaseDonnee.Controls.Add(Me.Label16)
        Me.TabPageBaseDonnee.Controls.Add(Me.Label17)
        Me.TabPageBaseDonnee.Controls.Add(Me.TextBoxLon)
        Me.TabPageBaseDonnee.Controls.Add(Me.TextBoxLat)
        Me.TabPageBaseDonnee.Controls.Add(Me.NumericUpDownEcartTypeIGSauvegardeTab2)
        Me.TabPageBaseDonnee.Location = New System.Drawing.Point(4, 22)
        Me.TabPageBaseDonnee.Name = "TabPageBaseDonnee"
        Me.TabPageBaseDonnee.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageBaseDonnee.Size = New System.Drawing.Size(1152, 484)
        Me.TabPageBaseDonnee.TabIndex = 1
        Me.TabPageBaseDonnee.Text = "Selectionner un climat parmi la base de données"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.GMapControl1)
        Me.Panel2.Controls.Add(Me.DataGridView2)
        Me.Panel2.Location = New System.Drawing.Point(570, 10)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(570, 474)
        Me.Panel2.TabIndex = 164
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Location = New System.Drawing.Point(184, 416)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(383, 55)
        Me.GroupBox1.TabIndex = 165
        Me.GroupBox1.TabStop = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(10, 26)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(25, 13)
        Me.Label13.TabIndex = 161
        Me.Label13.Text = "Lat."
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(149, 26)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(28, 13)
        Me.Label14.TabIndex = 161
        Me.Label14.Text = "Lon."
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(185, 23)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 160
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(43, 23)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 160
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(302, 21)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 162
        Me.Button1.Text = "Search"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Location = New System.Drawing.Point(11, 437)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(10, 13)
        Me.Label15.TabIndex = 164
        Me.Label15.Text = "-"
        '
        'GMapControl1
        '
        Me.GMapControl1.Bearing = 0!
        Me.GMapControl1.CanDragMap = True
        Me.GMapControl1.EmptyTileColor = System.Drawing.Color.Navy
        Me.GMapControl1.GrayScaleMode = False
        Me.GMapControl1.HelperLineOption = GMap.NET.WindowsForms.HelperLineOptions.DontShow
        Me.GMapControl1.LevelsKeepInMemmory = 5
        Me.GMapControl1.Location = New System.Drawing.Point(3, 3)
        Me.GMapControl1.MarkersEnabled = True
        Me.GMapControl1.MaxZoom = 2
        Me.GMapControl1.MinZoom = 2
        Me.GMapControl1.MouseWheelZoomEnabled = True
        Me.GMapControl1.MouseWheelZoomType = GMap.NET.MouseWheelZoomType.MousePositionAndCenter
        Me.GMapControl1.Name = "GMapControl1"
        Me.GMapControl1.NegativeMode = False
        Me.GMapControl1.PolygonsEnabled = True
        Me.GMapControl1.RetryLoadTile = 0
        Me.GMapControl1.RoutesEnabled = True
        Me.GMapControl1.ScaleMode = GMap.NET.WindowsForms.ScaleModes.Dynamic
        Me.GMapControl1.SelectedAreaFillColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.GMapControl1.ShowTileGridLines = False
        Me.GMapControl1.Size = New System.Drawing.Size(560, 420)
        Me.GMapControl1.TabIndex = 163
        Me.GMapControl1.Zoom = 0R
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Id, Me.name0, Me.lat0, Me.lon0, Me.dist0})
        Me.DataGridView2.Location = New System.Drawing.Point(44, 142)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.Size = New System.Drawing.Size(445, 96)
        Me.DataGridView2.TabIndex = 93
        '
        'Id
        '
        Me.Id.HeaderText = "Id0"
        Me.Id.Name = "Id"
        Me.Id.ReadOnly = True
        Me.Id.Width = 50
        '
        'name0
        '
        Me.name0.HeaderText = "Id."
        Me.name0.Name = "name0"
        Me.name0.ReadOnly = True
        '
        'lat0
        '
        Me.lat0.HeaderText = "Lat"
        Me.lat0.Name = "lat0"
        Me.lat0.ReadOnly = True
        '
        'lon0
        '
        Me.lon0.HeaderText = "Lon"
        Me.lon0.Name = "lon0"
        Me.lon0.ReadOnly = True
        '
        'dist0
        '
        Me.dist0.HeaderText = "Dist. (km)"
        Me.dist0.Name = "dist0"
        Me.dist0.ReadOnly = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4})
        Me.DataGridView1.Location = New System.Drawing.Point(25, 75)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(536, 155)
        Me.DataGridView1.TabIndex = 158
        '
        'Column1
        '
        Me.Column1.HeaderText = "Saison"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 130
        '
        'Column2
        '
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle20
        Me.Column2.HeaderText = "Durée de la saison (en jours)"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 130
        '
        'Column3
        '
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle21
        Me.Column3.HeaderText = "T° de l'enrobé (°C)"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 130
        '
        'Column4
        '
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle22
        Me.Column4.HeaderText = "T° de l'air       (°C)"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 130
        '
        'LabelEcartTypeIGTab2
        '
        Me.LabelEcartTypeIGTab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEcartTypeIGTab2.Location = New System.Drawing.Point(191, 249)
        Me.LabelEcartTypeIGTab2.Name = "LabelEcartTypeIGTab2"
        Me.LabelEcartTypeIGTab2.Size = New System.Drawing.Size(279, 17)
        Me.LabelEcartTypeIGTab2.TabIndex = 156
        Me.LabelEcartTypeIGTab2.Text = "Écart type de l'indice de gel (degrés.jours):"
        Me.LabelEcartTypeIGTab2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelNoteTab2
        '
        Me.LabelNoteTab2.AutoSize = True
        Me.LabelNoteTab2.Location = New System.Drawing.Point(11, 377)
        Me.LabelNoteTab2.Name = "LabelNoteTab2"
        Me.LabelNoteTab2.Size = New System.Drawing.Size(469, 26)
        Me.LabelNoteTab2.TabIndex = 98
        Me.LabelNoteTab2.Text = "Note : La T° de l'enrobé est calculée à 4 cm de profondeur. Cette profondeur de ca" &
    "lcul est ajustée" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "           ultérieurement au 1/3 de l'épaisse" &
    "ur totale de la couche de revêtement bitumineux."
        Me.LabelNoteTab2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelNoteTab2.Visible = False
        '
        'LabelAlerteSelectionDonnee
        '
        Me.LabelAlerteSelectionDonnee.AutoSize = True
        Me.LabelAlerteSelectionDonnee.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelAlerteSelectionDonnee.Location = New System.Drawing.Point(81, 431)
        Me.LabelAlerteSelectionDonnee.Name = "LabelAlerteSelectionDonnee"
        Me.LabelAlerteSelectionDonnee.Size = New System.Drawing.Size(400, 13)
        Me.LabelAlerteSelectionDonnee.TabIndex = 97
        Me.LabelAlerteSelectionDonnee.Text = "Attention: Selectionner au moins un climat dans la base de donnée avant de valide" &
    "r"
        Me.LabelAlerteSelectionDonnee.Visible = False
        '
        'LabelSelection
        '
        Me.LabelSelection.AutoSize = True
        Me.LabelSelection.Location = New System.Drawing.Point(48, 41)
        Me.LabelSelection.Name = "LabelSelection"
        Me.LabelSelection.Size = New System.Drawing.Size(272, 13)
        Me.LabelSelection.TabIndex = 96
        Me.LabelSelection.Text = "Selectionner un climat présent dans la base de donnée: "
        Me.LabelSelection.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CleComboBox
        '
        Me.CleComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CleComboBox.Location = New System.Drawing.Point(322, 38)
        Me.CleComboBox.Name = "CleComboBox"
        Me.CleComboBox.Size = New System.Drawing.Size(206, 21)
        Me.CleComboBox.TabIndex = 95
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.TextBoxtotalTab2)
        Me.Panel1.Controls.Add(Me.DureeEteNumericUpDown)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.DureeFinPrintempsNumericUpDown)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.DureeDebutPrintempsNumericUpDown)
        Me.Panel1.Controls.Add(Me.RadioButtonRevetementTab2)
        Me.Panel1.Controls.Add(Me.DureeHiversNumericUpDown)
        Me.Panel1.Controls.Add(Me.RadioButtonAirTab2)
        Me.Panel1.Controls.Add(Me.DureeAutomneNumericUpDown)
        Me.Panel1.Controls.Add(Me.TextBoxTAutomneAirTab2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.TextBoxTHiversAirTab2)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.TextBoxTPrintemps1AirTab2)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.TextBoxTPrintemps2AirTab2)
        Me.Panel1.Controls.Add(Me.TextBoxTEteEnrTab2)
        Me.Panel1.Controls.Add(Me.TextBoxTEteAirTab2)
        Me.Panel1.Controls.Add(Me.TextBoxTPrintemps2EnrTab2)
        Me.Panel1.Controls.Add(Me.TextBoxTAutomneEnrTab2)
        Me.Panel1.Controls.Add(Me.TextBoxTPrintemps1EnrTab2)
        Me.Panel1.Controls.Add(Me.TextBoxTHiversEnrTab2)
        Me.Panel1.Location = New System.Drawing.Point(25, 75)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(174, 62)
        Me.Panel1.TabIndex = 159
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 1)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 13)
        Me.Label4.TabIndex = 74
        Me.Label4.Text = "Saison"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(-3, 77)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(49, 13)
        Me.Label12.TabIndex = 60
        Me.Label12.Text = "Automne"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(3, 110)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(32, 13)
        Me.Label11.TabIndex = 61
        Me.Label11.Text = "Hiver"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(-28, 143)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(99, 13)
        Me.Label10.TabIndex = 62
        Me.Label10.Text = "Début du printemps"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(-21, 176)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(84, 13)
        Me.Label9.TabIndex = 63
        Me.Label9.Text = "Fin du printemps"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(10, 209)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(23, 13)
        Me.Label8.TabIndex = 64
        Me.Label8.Text = "Ete"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(123, 1)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(95, 13)
        Me.Label7.TabIndex = 65
        Me.Label7.Text = "Durée de la saison"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxtotalTab2
        '
        Me.TextBoxtotalTab2.Enabled = False
        Me.TextBoxtotalTab2.Location = New System.Drawing.Point(145, 253)
        Me.TextBoxtotalTab2.Name = "TextBoxtotalTab2"
        Me.TextBoxtotalTab2.Size = New System.Drawing.Size(52, 20)
        Me.TextBoxtotalTab2.TabIndex = 71
        Me.TextBoxtotalTab2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DureeEteNumericUpDown
        '
        Me.DureeEteNumericUpDown.Enabled = False
        Me.DureeEteNumericUpDown.Location = New System.Drawing.Point(145, 205)
        Me.DureeEteNumericUpDown.Maximum = New Decimal(New Integer() {365, 0, 0, 0})
        Me.DureeEteNumericUpDown.Name = "DureeEteNumericUpDown"
        Me.DureeEteNumericUpDown.Size = New System.Drawing.Size(52, 20)
        Me.DureeEteNumericUpDown.TabIndex = 94
        Me.DureeEteNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(156, 237)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 13)
        Me.Label6.TabIndex = 72
        Me.Label6.Text = "Total"
        '
        'DureeFinPrintempsNumericUpDown
        '
        Me.DureeFinPrintempsNumericUpDown.Enabled = False
        Me.DureeFinPrintempsNumericUpDown.Location = New System.Drawing.Point(145, 172)
        Me.DureeFinPrintempsNumericUpDown.Maximum = New Decimal(New Integer() {365, 0, 0, 0})
        Me.DureeFinPrintempsNumericUpDown.Name = "DureeFinPrintempsNumericUpDown"
        Me.DureeFinPrintempsNumericUpDown.Size = New System.Drawing.Size(52, 20)
        Me.DureeFinPrintempsNumericUpDown.TabIndex = 93
        Me.DureeFinPrintempsNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(287, 1)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(138, 13)
        Me.Label5.TabIndex = 73
        Me.Label5.Text = "Temperature du revêtement"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DureeDebutPrintempsNumericUpDown
        '
        Me.DureeDebutPrintempsNumericUpDown.Enabled = False
        Me.DureeDebutPrintempsNumericUpDown.Location = New System.Drawing.Point(145, 139)
        Me.DureeDebutPrintempsNumericUpDown.Maximum = New Decimal(New Integer() {365, 0, 0, 0})
        Me.DureeDebutPrintempsNumericUpDown.Name = "DureeDebutPrintempsNumericUpDown"
        Me.DureeDebutPrintempsNumericUpDown.Size = New System.Drawing.Size(52, 20)
        Me.DureeDebutPrintempsNumericUpDown.TabIndex = 92
        Me.DureeDebutPrintempsNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RadioButtonRevetementTab2
        '
        Me.RadioButtonRevetementTab2.AutoSize = True
        Me.RadioButtonRevetementTab2.Enabled = False
        Me.RadioButtonRevetementTab2.Location = New System.Drawing.Point(249, 23)
        Me.RadioButtonRevetementTab2.Name = "RadioButtonRevetementTab2"
        Me.RadioButtonRevetementTab2.Size = New System.Drawing.Size(91, 17)
        Me.RadioButtonRevetementTab2.TabIndex = 75
        Me.RadioButtonRevetementTab2.Text = "Entrée directe"
        Me.RadioButtonRevetementTab2.UseVisualStyleBackColor = True
        '
        'DureeHiversNumericUpDown
        '
        Me.DureeHiversNumericUpDown.Enabled = False
        Me.DureeHiversNumericUpDown.Location = New System.Drawing.Point(145, 106)
        Me.DureeHiversNumericUpDown.Maximum = New Decimal(New Integer() {365, 0, 0, 0})
        Me.DureeHiversNumericUpDown.Name = "DureeHiversNumericUpDown"
        Me.DureeHiversNumericUpDown.Size = New System.Drawing.Size(52, 20)
        Me.DureeHiversNumericUpDown.TabIndex = 91
        Me.DureeHiversNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RadioButtonAirTab2
        '
        Me.RadioButtonAirTab2.AutoSize = True
        Me.RadioButtonAirTab2.Enabled = False
        Me.RadioButtonAirTab2.Location = New System.Drawing.Point(361, 16)
        Me.RadioButtonAirTab2.Name = "RadioButtonAirTab2"
        Me.RadioButtonAirTab2.Size = New System.Drawing.Size(124, 30)
        Me.RadioButtonAirTab2.TabIndex = 76
        Me.RadioButtonAirTab2.Text = "Calculée à partir des " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "températures de l'air"
        Me.RadioButtonAirTab2.UseVisualStyleBackColor = True
        '
        'DureeAutomneNumericUpDown
        '
        Me.DureeAutomneNumericUpDown.BackColor = System.Drawing.SystemColors.Window
        Me.DureeAutomneNumericUpDown.Enabled = False
        Me.DureeAutomneNumericUpDown.Location = New System.Drawing.Point(145, 73)
        Me.DureeAutomneNumericUpDown.Maximum = New Decimal(New Integer() {365, 0, 0, 0})
        Me.DureeAutomneNumericUpDown.Name = "DureeAutomneNumericUpDown"
        Me.DureeAutomneNumericUpDown.Size = New System.Drawing.Size(52, 20)
        Me.DureeAutomneNumericUpDown.TabIndex = 90
        Me.DureeAutomneNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxTAutomneAirTab2
        '
        Me.TextBoxTAutomneAirTab2.Enabled = False
        Me.TextBoxTAutomneAirTab2.Location = New System.Drawing.Point(407, 73)
        Me.TextBoxTAutomneAirTab2.Name = "TextBoxTAutomneAirTab2"
        Me.TextBoxTAutomneAirTab2.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxTAutomneAirTab2.TabIndex = 77
        Me.TextBoxTAutomneAirTab2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(395, 54)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 13)
        Me.Label1.TabIndex = 89
        Me.Label1.Text = "T° de l'air (°C)"
        '
        'TextBoxTHiversAirTab2
        '
        Me.TextBoxTHiversAirTab2.Enabled = False
        Me.TextBoxTHiversAirTab2.Location = New System.Drawing.Point(407, 106)
        Me.TextBoxTHiversAirTab2.Name = "TextBoxTHiversAirTab2"
        Me.TextBoxTHiversAirTab2.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxTHiversAirTab2.TabIndex = 78
        Me.TextBoxTHiversAirTab2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(253, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 13)
        Me.Label2.TabIndex = 88
        Me.Label2.Text = "T° de l'enrobé (°C)"
        '
        'TextBoxTPrintemps1AirTab2
        '
        Me.TextBoxTPrintemps1AirTab2.Enabled = False
        Me.TextBoxTPrintemps1AirTab2.Location = New System.Drawing.Point(407, 139)
        Me.TextBoxTPrintemps1AirTab2.Name = "TextBoxTPrintemps1AirTab2"
        Me.TextBoxTPrintemps1AirTab2.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxTPrintemps1AirTab2.TabIndex = 79
        Me.TextBoxTPrintemps1AirTab2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(146, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 13)
        Me.Label3.TabIndex = 87
        Me.Label3.Text = "(en jours)"
        '
        'TextBoxTPrintemps2AirTab2
        '
        Me.TextBoxTPrintemps2AirTab2.Enabled = False
        Me.TextBoxTPrintemps2AirTab2.Location = New System.Drawing.Point(407, 172)
        Me.TextBoxTPrintemps2AirTab2.Name = "TextBoxTPrintemps2AirTab2"
        Me.TextBoxTPrintemps2AirTab2.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxTPrintemps2AirTab2.TabIndex = 80
        Me.TextBoxTPrintemps2AirTab2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxTEteEnrTab2
        '
        Me.TextBoxTEteEnrTab2.Enabled = False
        Me.TextBoxTEteEnrTab2.Location = New System.Drawing.Point(277, 205)
        Me.TextBoxTEteEnrTab2.Name = "TextBoxTEteEnrTab2"
        Me.TextBoxTEteEnrTab2.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxTEteEnrTab2.TabIndex = 86
        Me.TextBoxTEteEnrTab2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxTEteAirTab2
        '
        Me.TextBoxTEteAirTab2.Enabled = False
        Me.TextBoxTEteAirTab2.Location = New System.Drawing.Point(407, 205)
        Me.TextBoxTEteAirTab2.Name = "TextBoxTEteAirTab2"
        Me.TextBoxTEteAirTab2.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxTEteAirTab2.TabIndex = 81
        Me.TextBoxTEteAirTab2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxTPrintemps2EnrTab2
        '
        Me.TextBoxTPrintemps2EnrTab2.Enabled = False
        Me.TextBoxTPrintemps2EnrTab2.Location = New System.Drawing.Point(277, 172)
        Me.TextBoxTPrintemps2EnrTab2.Name = "TextBoxTPrintemps2EnrTab2"
        Me.TextBoxTPrintemps2EnrTab2.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxTPrintemps2EnrTab2.TabIndex = 85
        Me.TextBoxTPrintemps2EnrTab2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxTAutomneEnrTab2
        '
        Me.TextBoxTAutomneEnrTab2.Enabled = False
        Me.TextBoxTAutomneEnrTab2.Location = New System.Drawing.Point(277, 73)
        Me.TextBoxTAutomneEnrTab2.Name = "TextBoxTAutomneEnrTab2"
        Me.TextBoxTAutomneEnrTab2.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxTAutomneEnrTab2.TabIndex = 82
        Me.TextBoxTAutomneEnrTab2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxTPrintemps1EnrTab2
        '
        Me.TextBoxTPrintemps1EnrTab2.Enabled = False
        Me.TextBoxTPrintemps1EnrTab2.Location = New System.Drawing.Point(277, 139)
        Me.TextBoxTPrintemps1EnrTab2.Name = "TextBoxTPrintemps1EnrTab2"
        Me.TextBoxTPrintemps1EnrTab2.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxTPrintemps1EnrTab2.TabIndex = 84
        Me.TextBoxTPrintemps1EnrTab2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxTHiversEnrTab2
        '
        Me.TextBoxTHiversEnrTab2.Enabled = False
        Me.TextBoxTHiversEnrTab2.Location = New System.Drawing.Point(277, 106)
        Me.TextBoxTHiversEnrTab2.Name = "TextBoxTHiversEnrTab2"
        Me.TextBoxTHiversEnrTab2.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxTHiversEnrTab2.TabIndex = 83
        Me.TextBoxTHiversEnrTab2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(284, 192)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(25, 13)
        Me.Label16.TabIndex = 167
        Me.Label16.Text = "Lat."
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(421, 192)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(28, 13)
        Me.Label17.TabIndex = 168
        Me.Label17.Text = "Lon."
        '
        'TextBoxLon
        '
        Me.TextBoxLon.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConditionClimatiqueBindingSource, "Long", True))
        Me.TextBoxLon.Location = New System.Drawing.Point(455, 188)
        Me.TextBoxLon.Name = "TextBoxLon"
        Me.TextBoxLon.Size = New System.Drawing.Size(80, 20)
        Me.TextBoxLon.TabIndex = 165
        '
        'ConditionClimatiqueBindingSource
        '
        Me.ConditionClimatiqueBindingSource.DataMember = "ConditionClimatique"
        Me.ConditionClimatiqueBindingSource.DataSource = Me.Donnee_logicielDataSet
        '
        'Donnee_logicielDataSet
        '
        Me.Donnee_logicielDataSet.DataSetName = "donnee_logicielDataSet"
        Me.Donnee_logicielDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TextBoxLat
        '
        Me.TextBoxLat.Location = New System.Drawing.Point(315, 188)
        Me.TextBoxLat.Name = "TextBoxLat"
        Me.TextBoxLat.Size = New System.Drawing.Size(80, 20)
        Me.TextBoxLat.TabIndex = 166
        '
        'NumericUpDownEcartTypeIGSauvegardeTab2
        '
        Me.NumericUpDownEcartTypeIGSauvegardeTab2.Enabled = False
        Me.NumericUpDownEcartTypeIGSauvegardeTab2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownEcartTypeIGSauvegardeTab2.Location = New System.Drawing.Point(476, 247)
        Me.NumericUpDownEcartTypeIGSauvegardeTab2.Maximum = New Decimal(New Integer() {4000, 0, 0, 0})
        Me.NumericUpDownEcartTypeIGSauvegardeTab2.Name = "NumericUpDownEcartTypeIGSauvegardeTab2"
        Me.NumericUpDownEcartTypeIGSauvegardeTab2.Size = New System.Drawing.Size(52, 20)
        Me.NumericUpDownEcartTypeIGSauvegardeTab2.TabIndex = 157
        Me.NumericUpDownEcartTypeIGSauvegardeTab2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelCorriger
        '
        Me.LabelCorriger.AutoSize = True
        Me.LabelCorriger.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelCorriger.Location = New System.Drawing.Point(645, 603)
        Me.LabelCorriger.Name = "LabelCorriger"
        Me.LabelCorriger.Size = New System.Drawing.Size(321, 13)
        Me.LabelCorriger.TabIndex = 87
        Me.LabelCorriger.Text = "Attention: Corriger les erreurs en rouge avant de valider la structure"
        Me.LabelCorriger.Visible = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OutilsToolStripMenuItem, Me.AideToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1174, 24)
        Me.MenuStrip1.TabIndex = 88
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'OutilsToolStripMenuItem
        '
        Me.OutilsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConsulterLaBaseDeDonnéesToolStripMenuItem, Me.ModifierLaBaseDeDonnéesToolStripMenuItem})
        Me.OutilsToolStripMenuItem.Name = "OutilsToolStripMenuItem"
        Me.OutilsToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.OutilsToolStripMenuItem.Text = "&Outils"
        '
        'ConsulterLaBaseDeDonnéesToolStripMenuItem
        '
        Me.ConsulterLaBaseDeDonnéesToolStripMenuItem.Name = "ConsulterLaBaseDeDonnéesToolStripMenuItem"
        Me.ConsulterLaBaseDeDonnéesToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.ConsulterLaBaseDeDonnéesToolStripMenuItem.Text = "Consulter la base de données"
        '
        'ModifierLaBaseDeDonnéesToolStripMenuItem
        '
        Me.ModifierLaBaseDeDonnéesToolStripMenuItem.Name = "ModifierLaBaseDeDonnéesToolStripMenuItem"
        Me.ModifierLaBaseDeDonnéesToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.ModifierLaBaseDeDonnéesToolStripMenuItem.Text = "Modifier la base de données"
        '
        'AideToolStripMenuItem
        '
        Me.AideToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GuideToolStripMenuItem})
        Me.AideToolStripMenuItem.Name = "AideToolStripMenuItem"
        Me.AideToolStripMenuItem.Size = New System.Drawing.Size(43, 20)
        Me.AideToolStripMenuItem.Text = "&Aide"
        '
        'GuideToolStripMenuItem
        '
        Me.GuideToolStripMenuItem.Name = "GuideToolStripMenuItem"
        Me.GuideToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.GuideToolStripMenuItem.Text = "Guide utilisateur"
        '
        'GroupBoxInfoClimat
        '
        Me.GroupBoxInfoClimat.Controls.Add(Me.NumericUpDownEcartTypeIG)
        Me.GroupBoxInfoClimat.Controls.Add(Me.LabelEcartTypeIG)
        Me.GroupBoxInfoClimat.Controls.Add(Me.LabelIndicedeGelCalcul)
        Me.GroupBoxInfoClimat.Controls.Add(Me.LabelTMoyenne)
        Me.GroupBoxInfoClimat.Controls.Add(Me.LabelIndiceDeGel)
        Me.GroupBoxInfoClimat.Controls.Add(Me.LabelinfoClimatTmoyenne)
        Me.GroupBoxInfoClimat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxInfoClimat.Location = New System.Drawing.Point(12, 536)
        Me.GroupBoxInfoClimat.Name = "GroupBoxInfoClimat"
        Me.GroupBoxInfoClimat.Size = New System.Drawing.Size(595, 80)
        Me.GroupBoxInfoClimat.TabIndex = 89
        Me.GroupBoxInfoClimat.TabStop = False
        Me.GroupBoxInfoClimat.Text = "Informations relatives aux données climatiques"
        '
        'NumericUpDownEcartTypeIG
        '
        Me.NumericUpDownEcartTypeIG.AffichageFleches = Logiciel_zalbeTor.NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownEcartTypeIG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownEcartTypeIG.Location = New System.Drawing.Point(499, 51)
        Me.NumericUpDownEcartTypeIG.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDownEcartTypeIG.Name = "NumericUpDownEcartTypeIG"
        Me.NumericUpDownEcartTypeIG.Size = New System.Drawing.Size(71, 20)
        Me.NumericUpDownEcartTypeIG.TabIndex = 155
        Me.NumericUpDownEcartTypeIG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownEcartTypeIG.Visible = False
        '
        'LabelEcartTypeIG
        '
        Me.LabelEcartTypeIG.AutoSize = True
        Me.LabelEcartTypeIG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEcartTypeIG.Location = New System.Drawing.Point(277, 55)
        Me.LabelEcartTypeIG.Name = "LabelEcartTypeIG"
        Me.LabelEcartTypeIG.Size = New System.Drawing.Size(212, 13)
        Me.LabelEcartTypeIG.TabIndex = 154
        Me.LabelEcartTypeIG.Text = "- Écart type de l'indice de gel (degrés.jours):"
        Me.LabelEcartTypeIG.Visible = False
        '
        'LabelIndicedeGelCalcul
        '
        Me.LabelIndicedeGelCalcul.AutoSize = True
        Me.LabelIndicedeGelCalcul.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelIndicedeGelCalcul.Location = New System.Drawing.Point(501, 28)
        Me.LabelIndicedeGelCalcul.Name = "LabelIndicedeGelCalcul"
        Me.LabelIndicedeGelCalcul.Size = New System.Drawing.Size(18, 13)
        Me.LabelIndicedeGelCalcul.TabIndex = 67
        Me.LabelIndicedeGelCalcul.Text = "IG"
        Me.LabelIndicedeGelCalcul.Visible = False
        '
        'LabelTMoyenne
        '
        Me.LabelTMoyenne.AutoSize = True
        Me.LabelTMoyenne.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTMoyenne.Location = New System.Drawing.Point(220, 28)
        Me.LabelTMoyenne.Name = "LabelTMoyenne"
        Me.LabelTMoyenne.Size = New System.Drawing.Size(22, 13)
        Me.LabelTMoyenne.TabIndex = 66
        Me.LabelTMoyenne.Text = "Tm"
        Me.LabelTMoyenne.Visible = False
        '
        'LabelIndiceDeGel
        '
        Me.LabelIndiceDeGel.AutoSize = True
        Me.LabelIndiceDeGel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelIndiceDeGel.Location = New System.Drawing.Point(277, 28)
        Me.LabelIndiceDeGel.Name = "LabelIndiceDeGel"
        Me.LabelIndiceDeGel.Size = New System.Drawing.Size(187, 13)
        Me.LabelIndiceDeGel.TabIndex = 65
        Me.LabelIndiceDeGel.Text = "- L'indice de gel calculé (degrés.jours):"
        Me.LabelIndiceDeGel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelIndiceDeGel.Visible = False
        '
        'LabelinfoClimatTmoyenne
        '
        Me.LabelinfoClimatTmoyenne.AutoSize = True
        Me.LabelinfoClimatTmoyenne.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelinfoClimatTmoyenne.Location = New System.Drawing.Point(15, 28)
        Me.LabelinfoClimatTmoyenne.Name = "LabelinfoClimatTmoyenne"
        Me.LabelinfoClimatTmoyenne.Size = New System.Drawing.Size(199, 13)
        Me.LabelinfoClimatTmoyenne.TabIndex = 64
        Me.LabelinfoClimatTmoyenne.Text = "- La température moyenne annuelle (°C) :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelinfoClimatTmoyenne.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelinfoClimatTmoyenne.Visible = False
        '
        'BoutonValider
        '
        Me.BoutonValider.BackgroundImage = My.Resources.Resources.Button
        Me.BoutonValider.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BoutonValider.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoutonValider.ForeColor = System.Drawing.Color.White
        Me.BoutonValider.Location = New System.Drawing.Point(648, 544)
        Me.BoutonValider.Name = "BoutonValider"
        Me.BoutonValider.Size = New System.Drawing.Size(169, 56)
        Me.BoutonValider.TabIndex = 92
        Me.BoutonValider.Text = "VALIDER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "LE MODULE"
        Me.BoutonValider.UseMnemonic = False
        Me.BoutonValider.UseVisualStyleBackColor = True
        '
        'ConditionClimatiqueTableAdapter
        '
        Me.ConditionClimatiqueTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AutreMateriauTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ClassesVehiculeTableAdapter = Nothing
        Me.TableAdapterManager.ConditionClimatique1TableAdapter = Me.ConditionClimatique1TableAdapter1
        Me.TableAdapterManager.ConditionClimatiqueTableAdapter = Me.ConditionClimatiqueTableAdapter
        Me.TableAdapterManager.EnrobeTableAdapter = Nothing
        Me.TableAdapterManager.FacteurSaisonnierTableAdapter = Nothing
        Me.TableAdapterManager.LoiEndommagementTableAdapter = Nothing
        Me.TableAdapterManager.MateriauxGranulaireTableAdapter = Nothing
        Me.TableAdapterManager.MateriauxSolTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Logiciel_zalbeTor.donnee_logicielDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ConditionClimatique1TableAdapter1
        '
        Me.ConditionClimatique1TableAdapter1.ClearBeforeFill = True
        '
        'FClimat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1174, 621)
        Me.Controls.Add(Me.BoutonValider)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.GroupBoxInfoClimat)
        Me.Controls.Add(Me.LabelCorriger)
        Me.Controls.Add(Me.TabControlTemperature)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FClimat"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mise en place des conditions climatiques"
        Me.TabControlTemperature.ResumeLayout(False)
        Me.TabPageManuel.ResumeLayout(False)
        Me.TabPageManuel.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        CType(Me.ChartTemp0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownEte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownFinPrintemps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownDebutPrintemps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownHivers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownAutomne, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageBaseDonnee.ResumeLayout(False)
        Me.TabPageBaseDonnee.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DureeEteNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DureeFinPrintempsNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DureeDebutPrintempsNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DureeHiversNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DureeAutomneNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConditionClimatiqueBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Donnee_logicielDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownEcartTypeIGSauvegardeTab2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBoxInfoClimat.ResumeLayout(False)
        Me.GroupBoxInfoClimat.PerformLayout()
        CType(Me.NumericUpDownEcartTypeIG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
