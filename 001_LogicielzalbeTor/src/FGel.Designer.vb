Partial Class FGel
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        GroupBoxStructure = New GroupBox()
        TextBoxEpaisseur10 = New NumericUpDown()
        TextBoxEpaisseur9 = New NumericUpDown()
        TextBoxEpaisseur8 = New NumericUpDown()
        TextBoxEpaisseur7 = New NumericUpDown()
        TextBoxEpaisseur6 = New NumericUpDown()
        TextBoxEpaisseur5 = New NumericUpDown()
        TextBoxEpaisseur4 = New NumericUpDown()
        TextBoxEpaisseur3 = New NumericUpDown()
        TextBoxEpaisseur2 = New NumericUpDown()
        TextBoxEpaisseur1 = New NumericUpDown()
        TextBoxCouche9 = New TextBox()
        TextBoxCouche10 = New TextBox()
        TextBoxCouche2 = New TextBox()
        TextBoxCouche1 = New TextBox()
        TextBoxCouche3 = New TextBox()
        TextBoxCouche4 = New TextBox()
        TextBoxCouche5 = New TextBox()
        TextBoxCouche6 = New TextBox()
        TextBoxCouche7 = New TextBox()
        TextBoxCouche8 = New TextBox()
        LabelEpaisseur = New Label()
        LabelMateriau = New Label()
        LabelCouche10 = New Label()
        LabelCouche9 = New Label()
        LabelCouche1 = New Label()
        LabelCouche8 = New Label()
        LabelCouche7 = New Label()
        LabelCouche6 = New Label()
        LabelCouche5 = New Label()
        LabelCouche4 = New Label()
        LabelCouche3 = New Label()
        LabelCouche2 = New Label()
        GroupBoxDonneeBase = New GroupBox()
        NumericUpDownCoefficientN = New NumericUpDownNoArrow()
        NumericUpDownTma = New NumericUpDownNoArrow()
        TabMethodeCalculGel = New TabControl()
        TabMethode1 = New TabPage()
        LabelMethodeDeterminationIG = New Label()
        RadioButtonIGEstimation = New RadioButton()
        RadioButtonIGProbabiliste = New RadioButton()
        NumericUpDownPeriodeRecurenceIG = New NumericUpDown()
        LabelPeriodeRecurenceIG = New Label()
        NumericUpDownEcartTypeIG = New NumericUpDownNoArrow()
        LabelEcartTypeIG = New Label()
        NumericUpDownIGnMethode1 = New NumericUpDownNoArrow()
        LabelSimuleMethode1 = New Label()
        LabelThéoriqueMethode1 = New Label()
        TextBoxIGSolMethode1Simule = New TextBox()
        TextWarningTemperature = New Label()
        LabelDetailMethode1 = New Label()
        TextBoxDureeGelMethode1 = New TextBox()
        LabelDureeGelMethode1 = New Label()
        TextBoxAmplitudeSinMethode1 = New TextBox()
        LabelAmplitudeSinMethode1 = New Label()
        TextBoxIGSolMethode1 = New TextBox()
        LabelIGSolMethode1 = New Label()
        LabelIGAirMethode1 = New Label()
        TabMethode2 = New TabPage()
        TextWarningTemperatureMethode2 = New Label()
        TextBoxDureeGelTotalMethode2 = New TextBox()
        LabelDureeGelTotalMethode2 = New Label()
        LabelDetailMethode2 = New Label()
        TextBoxMois6 = New TextBox()
        TextBoxIGairMois6 = New TextBox()
        TextBoxDureeMois6 = New TextBox()
        TextBoxTemperatureMois6 = New TextBox()
        TextBoxMois5 = New TextBox()
        TextBoxIGairMois5 = New TextBox()
        TextBoxDureeMois5 = New TextBox()
        TextBoxTemperatureMois5 = New TextBox()
        TextBoxMois4 = New TextBox()
        TextBoxIGairMois4 = New TextBox()
        TextBoxDureeMois4 = New TextBox()
        TextBoxTemperatureMois4 = New TextBox()
        TextBoxMois3 = New TextBox()
        TextBoxIGairMois3 = New TextBox()
        TextBoxDureeMois3 = New TextBox()
        TextBoxTemperatureMois3 = New TextBox()
        TextBoxMois2 = New TextBox()
        TextBoxIGairMois2 = New TextBox()
        TextBoxDureeMois2 = New TextBox()
        TextBoxTemperatureMois2 = New TextBox()
        TextBoxIGair = New TextBox()
        TextBoxDuree = New TextBox()
        TextBoxTemperature = New TextBox()
        TextBoxMois1 = New TextBox()
        TextBoxIGairMois1 = New TextBox()
        TextBoxDureeMois1 = New TextBox()
        TextBoxTemperatureMois1 = New TextBox()
        TextBoxMois = New TextBox()
        LabelMethode2 = New Label()
        TabMethode3 = New TabPage()
        ButtonMeteo = New Button()
        LabelDetailMethode3 = New Label()
        DataGridViewMethode3 = New DataGridView()
        ColumnJour = New DataGridViewTextBoxColumn()
        ColonneDurée = New DataGridViewTextBoxColumn()
        ColonneT = New DataGridViewTextBoxColumn()
        ColonneTS = New DataGridViewTextBoxColumn()
        LabelCoefficientN = New Label()
        LabelTma = New Label()
        LabelWarningNumeriqueStructure = New Label()
        LabelResultatSoulevement = New Label()
        LabelResultatPenetration = New Label()
        LabelSoulevementGel = New Label()
        LabelPenetrationGel = New Label()
        LabelKs = New Label()
        CheckBoxManuel10 = New CheckBox()
        CheckBoxManuel9 = New CheckBox()
        CheckBoxManuel8 = New CheckBox()
        CheckBoxManuel7 = New CheckBox()
        CheckBoxManuel6 = New CheckBox()
        CheckBoxManuel5 = New CheckBox()
        CheckBoxManuel4 = New CheckBox()
        CheckBoxManuel3 = New CheckBox()
        CheckBoxManuel2 = New CheckBox()
        CheckBoxManuel1 = New CheckBox()
        LabelLf = New Label()
        LabelKf = New Label()
        LabelKu = New Label()
        LabelSr = New Label()
        Labela = New Label()
        LabelSPo = New Label()
        LabelTeneurEau = New Label()
        LabelVolumique = New Label()
        GroupBoxParametreGeotechnique = New GroupBox()
        NumericUpDownSS3 = New NumericUpDownNoArrow()
        NumericUpDownSS4 = New NumericUpDownNoArrow()
        NumericUpDownSS5 = New NumericUpDownNoArrow()
        NumericUpDownSS6 = New NumericUpDownNoArrow()
        NumericUpDownSS7 = New NumericUpDownNoArrow()
        NumericUpDownSS8 = New NumericUpDownNoArrow()
        NumericUpDownSS9 = New NumericUpDownNoArrow()
        NumericUpDownSS2 = New NumericUpDownNoArrow()
        NumericUpDownSS10 = New NumericUpDownNoArrow()
        NumericUpDownSS1 = New NumericUpDownNoArrow()
        NumericUpDownTeneurEau3 = New NumericUpDownNoArrow()
        NumericUpDownTeneurEau4 = New NumericUpDownNoArrow()
        NumericUpDownTeneurEau5 = New NumericUpDownNoArrow()
        NumericUpDownTeneurEau6 = New NumericUpDownNoArrow()
        NumericUpDownTeneurEau7 = New NumericUpDownNoArrow()
        NumericUpDownTeneurEau8 = New NumericUpDownNoArrow()
        NumericUpDownTeneurEau9 = New NumericUpDownNoArrow()
        NumericUpDownTeneurEau10 = New NumericUpDownNoArrow()
        NumericUpDownTeneurEau2 = New NumericUpDownNoArrow()
        NumericUpDownTeneurEau1 = New NumericUpDownNoArrow()
        NumericUpDownVolumiqueS3 = New NumericUpDownNoArrow()
        NumericUpDownVolumiqueS4 = New NumericUpDownNoArrow()
        NumericUpDownVolumiqueS5 = New NumericUpDownNoArrow()
        NumericUpDownVolumiqueS6 = New NumericUpDownNoArrow()
        NumericUpDownVolumiqueS7 = New NumericUpDownNoArrow()
        NumericUpDownVolumiqueS8 = New NumericUpDownNoArrow()
        NumericUpDownVolumiqueS9 = New NumericUpDownNoArrow()
        NumericUpDownVolumiqueS10 = New NumericUpDownNoArrow()
        NumericUpDownVolumiqueS2 = New NumericUpDownNoArrow()
        NumericUpDownVolumiqueS1 = New NumericUpDownNoArrow()
        NumericUpDownVolumique3 = New NumericUpDownNoArrow()
        NumericUpDownVolumique4 = New NumericUpDownNoArrow()
        NumericUpDownVolumique5 = New NumericUpDownNoArrow()
        NumericUpDownVolumique6 = New NumericUpDownNoArrow()
        NumericUpDownVolumique7 = New NumericUpDownNoArrow()
        NumericUpDownVolumique8 = New NumericUpDownNoArrow()
        NumericUpDownVolumique9 = New NumericUpDownNoArrow()
        NumericUpDownVolumique10 = New NumericUpDownNoArrow()
        NumericUpDownVolumique2 = New NumericUpDownNoArrow()
        NumericUpDownVolumique1 = New NumericUpDownNoArrow()
        LabelSSSol = New Label()
        LabelVolumiqueS = New Label()
        GroupBoxParametreThermique = New GroupBox()
        NumericUpDownSPo3 = New NumericUpDownNoArrow()
        NumericUpDownSPo4 = New NumericUpDownNoArrow()
        NumericUpDownSPo5 = New NumericUpDownNoArrow()
        NumericUpDownSPo6 = New NumericUpDownNoArrow()
        NumericUpDownSPo7 = New NumericUpDownNoArrow()
        NumericUpDownSPo8 = New NumericUpDownNoArrow()
        NumericUpDownSPo9 = New NumericUpDownNoArrow()
        NumericUpDownSPo10 = New NumericUpDownNoArrow()
        NumericUpDownSPo2 = New NumericUpDownNoArrow()
        NumericUpDownSPo1 = New NumericUpDownNoArrow()
        NumericUpDownA3 = New NumericUpDownNoArrow()
        NumericUpDownA4 = New NumericUpDownNoArrow()
        NumericUpDownA5 = New NumericUpDownNoArrow()
        NumericUpDownA6 = New NumericUpDownNoArrow()
        NumericUpDownA7 = New NumericUpDownNoArrow()
        NumericUpDownA8 = New NumericUpDownNoArrow()
        NumericUpDownA9 = New NumericUpDownNoArrow()
        NumericUpDownA10 = New NumericUpDownNoArrow()
        NumericUpDownA2 = New NumericUpDownNoArrow()
        NumericUpDownA1 = New NumericUpDownNoArrow()
        NumericUpDownKappaF3 = New NumericUpDownNoArrow()
        NumericUpDownKappaF4 = New NumericUpDownNoArrow()
        NumericUpDownKappaF5 = New NumericUpDownNoArrow()
        NumericUpDownKappaF6 = New NumericUpDownNoArrow()
        NumericUpDownKappaF7 = New NumericUpDownNoArrow()
        NumericUpDownKappaF8 = New NumericUpDownNoArrow()
        NumericUpDownKappaF9 = New NumericUpDownNoArrow()
        NumericUpDownKappaF10 = New NumericUpDownNoArrow()
        NumericUpDownKappaF2 = New NumericUpDownNoArrow()
        NumericUpDownKappaF1 = New NumericUpDownNoArrow()
        NumericUpDownKappaU3 = New NumericUpDownNoArrow()
        NumericUpDownKappaU4 = New NumericUpDownNoArrow()
        NumericUpDownKappaU5 = New NumericUpDownNoArrow()
        NumericUpDownKappaU6 = New NumericUpDownNoArrow()
        NumericUpDownKappaU7 = New NumericUpDownNoArrow()
        NumericUpDownKappaU8 = New NumericUpDownNoArrow()
        NumericUpDownKappaU9 = New NumericUpDownNoArrow()
        NumericUpDownKappaU10 = New NumericUpDownNoArrow()
        NumericUpDownKappaU2 = New NumericUpDownNoArrow()
        NumericUpDownKappaU1 = New NumericUpDownNoArrow()
        NumericUpDownNu3 = New NumericUpDownNoArrow()
        NumericUpDownNu4 = New NumericUpDownNoArrow()
        NumericUpDownNu5 = New NumericUpDownNoArrow()
        NumericUpDownNu6 = New NumericUpDownNoArrow()
        NumericUpDownNu7 = New NumericUpDownNoArrow()
        NumericUpDownNu8 = New NumericUpDownNoArrow()
        NumericUpDownNu9 = New NumericUpDownNoArrow()
        NumericUpDownNu10 = New NumericUpDownNoArrow()
        NumericUpDownNu2 = New NumericUpDownNoArrow()
        NumericUpDownNu1 = New NumericUpDownNoArrow()
        NumericUpDownChi3 = New NumericUpDownNoArrow()
        NumericUpDownChi4 = New NumericUpDownNoArrow()
        NumericUpDownChi5 = New NumericUpDownNoArrow()
        NumericUpDownChi6 = New NumericUpDownNoArrow()
        NumericUpDownChi7 = New NumericUpDownNoArrow()
        NumericUpDownChi8 = New NumericUpDownNoArrow()
        NumericUpDownChi9 = New NumericUpDownNoArrow()
        NumericUpDownChi10 = New NumericUpDownNoArrow()
        NumericUpDownChi2 = New NumericUpDownNoArrow()
        NumericUpDownChi1 = New NumericUpDownNoArrow()
        NumericUpDownKs3 = New NumericUpDownNoArrow()
        NumericUpDownKs4 = New NumericUpDownNoArrow()
        NumericUpDownKs5 = New NumericUpDownNoArrow()
        NumericUpDownKs6 = New NumericUpDownNoArrow()
        NumericUpDownKs7 = New NumericUpDownNoArrow()
        NumericUpDownKs8 = New NumericUpDownNoArrow()
        NumericUpDownKs9 = New NumericUpDownNoArrow()
        NumericUpDownKs10 = New NumericUpDownNoArrow()
        NumericUpDownKs2 = New NumericUpDownNoArrow()
        NumericUpDownKs1 = New NumericUpDownNoArrow()
        Label7 = New Label()
        Label6 = New Label()
        Label5 = New Label()
        Label4 = New Label()
        GroupBoxParametreCalculé = New GroupBox()
        NumericUpDownKf3 = New NumericUpDownNoArrow()
        NumericUpDownKf4 = New NumericUpDownNoArrow()
        NumericUpDownKf5 = New NumericUpDownNoArrow()
        NumericUpDownKf6 = New NumericUpDownNoArrow()
        NumericUpDownKf7 = New NumericUpDownNoArrow()
        NumericUpDownKf8 = New NumericUpDownNoArrow()
        NumericUpDownKf9 = New NumericUpDownNoArrow()
        NumericUpDownKf10 = New NumericUpDownNoArrow()
        NumericUpDownKf2 = New NumericUpDownNoArrow()
        NumericUpDownKf1 = New NumericUpDownNoArrow()
        NumericUpDownKu3 = New NumericUpDownNoArrow()
        NumericUpDownKu4 = New NumericUpDownNoArrow()
        NumericUpDownKu5 = New NumericUpDownNoArrow()
        NumericUpDownKu6 = New NumericUpDownNoArrow()
        NumericUpDownKu7 = New NumericUpDownNoArrow()
        NumericUpDownKu8 = New NumericUpDownNoArrow()
        NumericUpDownKu9 = New NumericUpDownNoArrow()
        NumericUpDownKu10 = New NumericUpDownNoArrow()
        NumericUpDownKu2 = New NumericUpDownNoArrow()
        NumericUpDownKu1 = New NumericUpDownNoArrow()
        NumericUpDownLf3 = New NumericUpDownNoArrow()
        NumericUpDownLf4 = New NumericUpDownNoArrow()
        NumericUpDownLf5 = New NumericUpDownNoArrow()
        NumericUpDownLf6 = New NumericUpDownNoArrow()
        NumericUpDownLf7 = New NumericUpDownNoArrow()
        NumericUpDownLf8 = New NumericUpDownNoArrow()
        NumericUpDownLf9 = New NumericUpDownNoArrow()
        NumericUpDownLf10 = New NumericUpDownNoArrow()
        NumericUpDownLf2 = New NumericUpDownNoArrow()
        NumericUpDownLf1 = New NumericUpDownNoArrow()
        NumericUpDownSr3 = New NumericUpDownNoArrow()
        NumericUpDownSr4 = New NumericUpDownNoArrow()
        NumericUpDownSr5 = New NumericUpDownNoArrow()
        NumericUpDownSr6 = New NumericUpDownNoArrow()
        NumericUpDownSr7 = New NumericUpDownNoArrow()
        NumericUpDownSr8 = New NumericUpDownNoArrow()
        NumericUpDownSr9 = New NumericUpDownNoArrow()
        NumericUpDownSr10 = New NumericUpDownNoArrow()
        NumericUpDownSr2 = New NumericUpDownNoArrow()
        NumericUpDownSr1 = New NumericUpDownNoArrow()
        MenuStrip1 = New MenuStrip()
        OutilsToolStripMenuItem = New ToolStripMenuItem()
        ChoixDeLaMéthodeDeCalculDeKuKfToolStripMenuItem = New ToolStripMenuItem()
        MéthodeDeCotéKonrad2009ToolStripMenuItem = New ToolStripMenuItem()
        MéthodeDeKerstenToolStripMenuItem = New ToolStripMenuItem()
        AideToolStripMenuItem = New ToolStripMenuItem()
        GuideUtilisateurToolStripMenuItem = New ToolStripMenuItem()
        ChartSoulevement = New DataVisualization.Charting.Chart()
        LabelResultatSoulevementAdmissible = New Label()
        LabelSoulevementGelAdmissible = New Label()
        BoutonEffectuerCalcul = New PictureBox()
        ChartGraphique = New DataVisualization.Charting.Chart()
        BoutonValider = New Button()
        LabelCapaDrenante = New Label()
        DataGridView1 = New DataGridView()
        Column24 = New DataGridViewTextBoxColumn()
        Column23 = New DataGridViewTextBoxColumn()
        Column2 = New DataGridViewTextBoxColumn()
        Column3 = New DataGridViewTextBoxColumn()
        Column1 = New DataGridViewTextBoxColumn()
        ButtonExport = New Button()
        GroupBoxStructure.SuspendLayout()
        CType(TextBoxEpaisseur10, ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBoxEpaisseur9, ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBoxEpaisseur8, ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBoxEpaisseur7, ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBoxEpaisseur6, ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBoxEpaisseur5, ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBoxEpaisseur4, ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBoxEpaisseur3, ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBoxEpaisseur2, ComponentModel.ISupportInitialize).BeginInit()
        CType(TextBoxEpaisseur1, ComponentModel.ISupportInitialize).BeginInit()
        GroupBoxDonneeBase.SuspendLayout()
        CType(NumericUpDownCoefficientN, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownTma, ComponentModel.ISupportInitialize).BeginInit()
        TabMethodeCalculGel.SuspendLayout()
        TabMethode1.SuspendLayout()
        CType(NumericUpDownPeriodeRecurenceIG, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownEcartTypeIG, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownIGnMethode1, ComponentModel.ISupportInitialize).BeginInit()
        TabMethode2.SuspendLayout()
        TabMethode3.SuspendLayout()
        CType(DataGridViewMethode3, ComponentModel.ISupportInitialize).BeginInit()
        GroupBoxParametreGeotechnique.SuspendLayout()
        CType(NumericUpDownSS3, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownSS4, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownSS5, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownSS6, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownSS7, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownSS8, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownSS9, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownSS2, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownSS10, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownSS1, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownTeneurEau3, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownTeneurEau4, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownTeneurEau5, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownTeneurEau6, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownTeneurEau7, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownTeneurEau8, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownTeneurEau9, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownTeneurEau10, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownTeneurEau2, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownTeneurEau1, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownVolumiqueS3, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownVolumiqueS4, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownVolumiqueS5, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownVolumiqueS6, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownVolumiqueS7, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownVolumiqueS8, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownVolumiqueS9, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownVolumiqueS10, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownVolumiqueS2, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownVolumiqueS1, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownVolumique3, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownVolumique4, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownVolumique5, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownVolumique6, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownVolumique7, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownVolumique8, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownVolumique9, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownVolumique10, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownVolumique2, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownVolumique1, ComponentModel.ISupportInitialize).BeginInit()
        GroupBoxParametreThermique.SuspendLayout()
        CType(NumericUpDownSPo3, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownSPo4, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownSPo5, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownSPo6, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownSPo7, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownSPo8, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownSPo9, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownSPo10, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownSPo2, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownSPo1, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownA3, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownA4, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownA5, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownA6, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownA7, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownA8, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownA9, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownA10, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownA2, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownA1, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKappaF3, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKappaF4, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKappaF5, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKappaF6, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKappaF7, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKappaF8, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKappaF9, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKappaF10, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKappaF2, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKappaF1, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKappaU3, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKappaU4, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKappaU5, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKappaU6, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKappaU7, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKappaU8, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKappaU9, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKappaU10, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKappaU2, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKappaU1, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownNu3, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownNu4, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownNu5, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownNu6, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownNu7, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownNu8, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownNu9, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownNu10, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownNu2, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownNu1, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownChi3, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownChi4, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownChi5, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownChi6, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownChi7, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownChi8, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownChi9, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownChi10, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownChi2, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownChi1, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKs3, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKs4, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKs5, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKs6, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKs7, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKs8, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKs9, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKs10, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKs2, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKs1, ComponentModel.ISupportInitialize).BeginInit()
        GroupBoxParametreCalculé.SuspendLayout()
        CType(NumericUpDownKf3, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKf4, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKf5, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKf6, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKf7, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKf8, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKf9, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKf10, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKf2, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKf1, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKu3, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKu4, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKu5, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKu6, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKu7, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKu8, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKu9, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKu10, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKu2, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownKu1, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownLf3, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownLf4, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownLf5, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownLf6, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownLf7, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownLf8, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownLf9, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownLf10, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownLf2, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownLf1, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownSr3, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownSr4, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownSr5, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownSr6, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownSr7, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownSr8, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownSr9, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownSr10, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownSr2, ComponentModel.ISupportInitialize).BeginInit()
        CType(NumericUpDownSr1, ComponentModel.ISupportInitialize).BeginInit()
        MenuStrip1.SuspendLayout()
        CType(ChartSoulevement, ComponentModel.ISupportInitialize).BeginInit()
        CType(BoutonEffectuerCalcul, ComponentModel.ISupportInitialize).BeginInit()
        CType(ChartGraphique, ComponentModel.ISupportInitialize).BeginInit()
        CType(DataGridView1, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' GroupBoxStructure
        ' 
        GroupBoxStructure.BackColor = SystemColors.Control
        GroupBoxStructure.Controls.Add(TextBoxEpaisseur10)
        GroupBoxStructure.Controls.Add(TextBoxEpaisseur9)
        GroupBoxStructure.Controls.Add(TextBoxEpaisseur8)
        GroupBoxStructure.Controls.Add(TextBoxEpaisseur7)
        GroupBoxStructure.Controls.Add(TextBoxEpaisseur6)
        GroupBoxStructure.Controls.Add(TextBoxEpaisseur5)
        GroupBoxStructure.Controls.Add(TextBoxEpaisseur4)
        GroupBoxStructure.Controls.Add(TextBoxEpaisseur3)
        GroupBoxStructure.Controls.Add(TextBoxEpaisseur2)
        GroupBoxStructure.Controls.Add(TextBoxEpaisseur1)
        GroupBoxStructure.Controls.Add(TextBoxCouche9)
        GroupBoxStructure.Controls.Add(TextBoxCouche10)
        GroupBoxStructure.Controls.Add(TextBoxCouche2)
        GroupBoxStructure.Controls.Add(TextBoxCouche1)
        GroupBoxStructure.Controls.Add(TextBoxCouche3)
        GroupBoxStructure.Controls.Add(TextBoxCouche4)
        GroupBoxStructure.Controls.Add(TextBoxCouche5)
        GroupBoxStructure.Controls.Add(TextBoxCouche6)
        GroupBoxStructure.Controls.Add(TextBoxCouche7)
        GroupBoxStructure.Controls.Add(TextBoxCouche8)
        GroupBoxStructure.Controls.Add(LabelEpaisseur)
        GroupBoxStructure.Controls.Add(LabelMateriau)
        GroupBoxStructure.Controls.Add(LabelCouche10)
        GroupBoxStructure.Controls.Add(LabelCouche9)
        GroupBoxStructure.Controls.Add(LabelCouche1)
        GroupBoxStructure.Controls.Add(LabelCouche8)
        GroupBoxStructure.Controls.Add(LabelCouche7)
        GroupBoxStructure.Controls.Add(LabelCouche6)
        GroupBoxStructure.Controls.Add(LabelCouche5)
        GroupBoxStructure.Controls.Add(LabelCouche4)
        GroupBoxStructure.Controls.Add(LabelCouche3)
        GroupBoxStructure.Controls.Add(LabelCouche2)
        GroupBoxStructure.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        GroupBoxStructure.Location = New Point(17, 33)
        GroupBoxStructure.Name = "GroupBoxStructure"
        GroupBoxStructure.Size = New Size(246, 323)
        GroupBoxStructure.TabIndex = 1
        GroupBoxStructure.TabStop = False
        GroupBoxStructure.Text = "Structure de chaussée"
        ' 
        ' TextBoxEpaisseur10
        ' 
        TextBoxEpaisseur10.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        TextBoxEpaisseur10.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        TextBoxEpaisseur10.Location = New Point(184, 291)
        TextBoxEpaisseur10.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        TextBoxEpaisseur10.Name = "TextBoxEpaisseur10"
        TextBoxEpaisseur10.ReadOnly = True
        TextBoxEpaisseur10.Size = New Size(52, 23)
        TextBoxEpaisseur10.TabIndex = 403
        TextBoxEpaisseur10.TextAlign = HorizontalAlignment.Center
        ' 
        ' TextBoxEpaisseur9
        ' 
        TextBoxEpaisseur9.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        TextBoxEpaisseur9.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        TextBoxEpaisseur9.Location = New Point(184, 264)
        TextBoxEpaisseur9.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        TextBoxEpaisseur9.Name = "TextBoxEpaisseur9"
        TextBoxEpaisseur9.ReadOnly = True
        TextBoxEpaisseur9.Size = New Size(52, 23)
        TextBoxEpaisseur9.TabIndex = 403
        TextBoxEpaisseur9.TextAlign = HorizontalAlignment.Center
        ' 
        ' TextBoxEpaisseur8
        ' 
        TextBoxEpaisseur8.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        TextBoxEpaisseur8.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        TextBoxEpaisseur8.Location = New Point(184, 237)
        TextBoxEpaisseur8.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        TextBoxEpaisseur8.Name = "TextBoxEpaisseur8"
        TextBoxEpaisseur8.ReadOnly = True
        TextBoxEpaisseur8.Size = New Size(52, 23)
        TextBoxEpaisseur8.TabIndex = 403
        TextBoxEpaisseur8.TextAlign = HorizontalAlignment.Center
        ' 
        ' TextBoxEpaisseur7
        ' 
        TextBoxEpaisseur7.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        TextBoxEpaisseur7.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        TextBoxEpaisseur7.Location = New Point(184, 210)
        TextBoxEpaisseur7.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        TextBoxEpaisseur7.Name = "TextBoxEpaisseur7"
        TextBoxEpaisseur7.ReadOnly = True
        TextBoxEpaisseur7.Size = New Size(52, 23)
        TextBoxEpaisseur7.TabIndex = 403
        TextBoxEpaisseur7.TextAlign = HorizontalAlignment.Center
        ' 
        ' TextBoxEpaisseur6
        ' 
        TextBoxEpaisseur6.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        TextBoxEpaisseur6.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        TextBoxEpaisseur6.Location = New Point(184, 183)
        TextBoxEpaisseur6.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        TextBoxEpaisseur6.Name = "TextBoxEpaisseur6"
        TextBoxEpaisseur6.ReadOnly = True
        TextBoxEpaisseur6.Size = New Size(52, 23)
        TextBoxEpaisseur6.TabIndex = 403
        TextBoxEpaisseur6.TextAlign = HorizontalAlignment.Center
        ' 
        ' TextBoxEpaisseur5
        ' 
        TextBoxEpaisseur5.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        TextBoxEpaisseur5.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        TextBoxEpaisseur5.Location = New Point(184, 156)
        TextBoxEpaisseur5.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        TextBoxEpaisseur5.Name = "TextBoxEpaisseur5"
        TextBoxEpaisseur5.ReadOnly = True
        TextBoxEpaisseur5.Size = New Size(52, 23)
        TextBoxEpaisseur5.TabIndex = 403
        TextBoxEpaisseur5.TextAlign = HorizontalAlignment.Center
        ' 
        ' TextBoxEpaisseur4
        ' 
        TextBoxEpaisseur4.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        TextBoxEpaisseur4.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        TextBoxEpaisseur4.Location = New Point(184, 129)
        TextBoxEpaisseur4.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        TextBoxEpaisseur4.Name = "TextBoxEpaisseur4"
        TextBoxEpaisseur4.ReadOnly = True
        TextBoxEpaisseur4.Size = New Size(52, 23)
        TextBoxEpaisseur4.TabIndex = 403
        TextBoxEpaisseur4.TextAlign = HorizontalAlignment.Center
        ' 
        ' TextBoxEpaisseur3
        ' 
        TextBoxEpaisseur3.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        TextBoxEpaisseur3.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        TextBoxEpaisseur3.Location = New Point(184, 102)
        TextBoxEpaisseur3.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        TextBoxEpaisseur3.Name = "TextBoxEpaisseur3"
        TextBoxEpaisseur3.ReadOnly = True
        TextBoxEpaisseur3.Size = New Size(52, 23)
        TextBoxEpaisseur3.TabIndex = 403
        TextBoxEpaisseur3.TextAlign = HorizontalAlignment.Center
        ' 
        ' TextBoxEpaisseur2
        ' 
        TextBoxEpaisseur2.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        TextBoxEpaisseur2.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        TextBoxEpaisseur2.Location = New Point(184, 75)
        TextBoxEpaisseur2.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        TextBoxEpaisseur2.Name = "TextBoxEpaisseur2"
        TextBoxEpaisseur2.ReadOnly = True
        TextBoxEpaisseur2.Size = New Size(52, 23)
        TextBoxEpaisseur2.TabIndex = 403
        TextBoxEpaisseur2.TextAlign = HorizontalAlignment.Center
        ' 
        ' TextBoxEpaisseur1
        ' 
        TextBoxEpaisseur1.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        TextBoxEpaisseur1.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        TextBoxEpaisseur1.Location = New Point(184, 48)
        TextBoxEpaisseur1.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        TextBoxEpaisseur1.Name = "TextBoxEpaisseur1"
        TextBoxEpaisseur1.ReadOnly = True
        TextBoxEpaisseur1.Size = New Size(52, 23)
        TextBoxEpaisseur1.TabIndex = 403
        TextBoxEpaisseur1.TextAlign = HorizontalAlignment.Center
        ' 
        ' TextBoxCouche9
        ' 
        TextBoxCouche9.BackColor = SystemColors.Control
        TextBoxCouche9.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        TextBoxCouche9.Location = New Point(26, 264)
        TextBoxCouche9.Name = "TextBoxCouche9"
        TextBoxCouche9.ReadOnly = True
        TextBoxCouche9.Size = New Size(147, 23)
        TextBoxCouche9.TabIndex = 17
        ' 
        ' TextBoxCouche10
        ' 
        TextBoxCouche10.BackColor = SystemColors.Control
        TextBoxCouche10.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        TextBoxCouche10.Location = New Point(26, 291)
        TextBoxCouche10.Name = "TextBoxCouche10"
        TextBoxCouche10.ReadOnly = True
        TextBoxCouche10.Size = New Size(147, 23)
        TextBoxCouche10.TabIndex = 19
        ' 
        ' TextBoxCouche2
        ' 
        TextBoxCouche2.BackColor = SystemColors.Control
        TextBoxCouche2.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        TextBoxCouche2.Location = New Point(26, 75)
        TextBoxCouche2.Name = "TextBoxCouche2"
        TextBoxCouche2.ReadOnly = True
        TextBoxCouche2.Size = New Size(147, 23)
        TextBoxCouche2.TabIndex = 3
        ' 
        ' TextBoxCouche1
        ' 
        TextBoxCouche1.BackColor = SystemColors.Control
        TextBoxCouche1.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        TextBoxCouche1.Location = New Point(26, 48)
        TextBoxCouche1.Name = "TextBoxCouche1"
        TextBoxCouche1.ReadOnly = True
        TextBoxCouche1.Size = New Size(147, 23)
        TextBoxCouche1.TabIndex = 1
        ' 
        ' TextBoxCouche3
        ' 
        TextBoxCouche3.BackColor = SystemColors.Control
        TextBoxCouche3.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        TextBoxCouche3.Location = New Point(26, 102)
        TextBoxCouche3.Name = "TextBoxCouche3"
        TextBoxCouche3.ReadOnly = True
        TextBoxCouche3.Size = New Size(147, 23)
        TextBoxCouche3.TabIndex = 5
        ' 
        ' TextBoxCouche4
        ' 
        TextBoxCouche4.BackColor = SystemColors.Control
        TextBoxCouche4.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        TextBoxCouche4.Location = New Point(26, 129)
        TextBoxCouche4.Name = "TextBoxCouche4"
        TextBoxCouche4.ReadOnly = True
        TextBoxCouche4.Size = New Size(147, 23)
        TextBoxCouche4.TabIndex = 7
        ' 
        ' TextBoxCouche5
        ' 
        TextBoxCouche5.BackColor = SystemColors.Control
        TextBoxCouche5.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        TextBoxCouche5.Location = New Point(26, 156)
        TextBoxCouche5.Name = "TextBoxCouche5"
        TextBoxCouche5.ReadOnly = True
        TextBoxCouche5.Size = New Size(147, 23)
        TextBoxCouche5.TabIndex = 9
        ' 
        ' TextBoxCouche6
        ' 
        TextBoxCouche6.BackColor = SystemColors.Control
        TextBoxCouche6.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        TextBoxCouche6.Location = New Point(26, 183)
        TextBoxCouche6.Name = "TextBoxCouche6"
        TextBoxCouche6.ReadOnly = True
        TextBoxCouche6.Size = New Size(147, 23)
        TextBoxCouche6.TabIndex = 11
        ' 
        ' TextBoxCouche7
        ' 
        TextBoxCouche7.BackColor = SystemColors.Control
        TextBoxCouche7.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        TextBoxCouche7.Location = New Point(26, 210)
        TextBoxCouche7.Name = "TextBoxCouche7"
        TextBoxCouche7.ReadOnly = True
        TextBoxCouche7.Size = New Size(147, 23)
        TextBoxCouche7.TabIndex = 13
        ' 
        ' TextBoxCouche8
        ' 
        TextBoxCouche8.BackColor = SystemColors.Control
        TextBoxCouche8.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        TextBoxCouche8.Location = New Point(26, 237)
        TextBoxCouche8.Name = "TextBoxCouche8"
        TextBoxCouche8.ReadOnly = True
        TextBoxCouche8.Size = New Size(147, 23)
        TextBoxCouche8.TabIndex = 15
        ' 
        ' LabelEpaisseur
        ' 
        LabelEpaisseur.AutoSize = True
        LabelEpaisseur.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LabelEpaisseur.Location = New Point(183, 12)
        LabelEpaisseur.Name = "LabelEpaisseur"
        LabelEpaisseur.Size = New Size(71, 34)
        LabelEpaisseur.TabIndex = 113
        LabelEpaisseur.Text = "Epaisseur" & vbCrLf & "(mm)"
        LabelEpaisseur.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' LabelMateriau
        ' 
        LabelMateriau.AutoSize = True
        LabelMateriau.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LabelMateriau.Location = New Point(28, 25)
        LabelMateriau.Name = "LabelMateriau"
        LabelMateriau.Size = New Size(63, 17)
        LabelMateriau.TabIndex = 89
        LabelMateriau.Text = "Matériau"
        ' 
        ' LabelCouche10
        ' 
        LabelCouche10.AutoSize = True
        LabelCouche10.Location = New Point(1, 292)
        LabelCouche10.Name = "LabelCouche10"
        LabelCouche10.Size = New Size(26, 17)
        LabelCouche10.TabIndex = 82
        LabelCouche10.Text = "10"
        ' 
        ' LabelCouche9
        ' 
        LabelCouche9.AutoSize = True
        LabelCouche9.Location = New Point(7, 264)
        LabelCouche9.Name = "LabelCouche9"
        LabelCouche9.Size = New Size(17, 17)
        LabelCouche9.TabIndex = 88
        LabelCouche9.Text = "9"
        ' 
        ' LabelCouche1
        ' 
        LabelCouche1.AutoSize = True
        LabelCouche1.Location = New Point(7, 48)
        LabelCouche1.Name = "LabelCouche1"
        LabelCouche1.Size = New Size(17, 17)
        LabelCouche1.TabIndex = 11
        LabelCouche1.Text = "1"
        ' 
        ' LabelCouche8
        ' 
        LabelCouche8.AutoSize = True
        LabelCouche8.Location = New Point(7, 237)
        LabelCouche8.Name = "LabelCouche8"
        LabelCouche8.Size = New Size(17, 17)
        LabelCouche8.TabIndex = 87
        LabelCouche8.Text = "8"
        ' 
        ' LabelCouche7
        ' 
        LabelCouche7.AutoSize = True
        LabelCouche7.Location = New Point(7, 210)
        LabelCouche7.Name = "LabelCouche7"
        LabelCouche7.Size = New Size(17, 17)
        LabelCouche7.TabIndex = 86
        LabelCouche7.Text = "7"
        ' 
        ' LabelCouche6
        ' 
        LabelCouche6.AutoSize = True
        LabelCouche6.Location = New Point(7, 183)
        LabelCouche6.Name = "LabelCouche6"
        LabelCouche6.Size = New Size(17, 17)
        LabelCouche6.TabIndex = 85
        LabelCouche6.Text = "6"
        ' 
        ' LabelCouche5
        ' 
        LabelCouche5.AutoSize = True
        LabelCouche5.Location = New Point(7, 156)
        LabelCouche5.Name = "LabelCouche5"
        LabelCouche5.Size = New Size(17, 17)
        LabelCouche5.TabIndex = 84
        LabelCouche5.Text = "5"
        ' 
        ' LabelCouche4
        ' 
        LabelCouche4.AutoSize = True
        LabelCouche4.Location = New Point(7, 129)
        LabelCouche4.Name = "LabelCouche4"
        LabelCouche4.Size = New Size(17, 17)
        LabelCouche4.TabIndex = 83
        LabelCouche4.Text = "4"
        ' 
        ' LabelCouche3
        ' 
        LabelCouche3.AutoSize = True
        LabelCouche3.Location = New Point(7, 102)
        LabelCouche3.Name = "LabelCouche3"
        LabelCouche3.Size = New Size(17, 17)
        LabelCouche3.TabIndex = 81
        LabelCouche3.Text = "3"
        ' 
        ' LabelCouche2
        ' 
        LabelCouche2.AutoSize = True
        LabelCouche2.Location = New Point(7, 75)
        LabelCouche2.Name = "LabelCouche2"
        LabelCouche2.Size = New Size(17, 17)
        LabelCouche2.TabIndex = 12
        LabelCouche2.Text = "2"
        ' 
        ' GroupBoxDonneeBase
        ' 
        GroupBoxDonneeBase.Controls.Add(NumericUpDownCoefficientN)
        GroupBoxDonneeBase.Controls.Add(NumericUpDownTma)
        GroupBoxDonneeBase.Controls.Add(TabMethodeCalculGel)
        GroupBoxDonneeBase.Controls.Add(LabelCoefficientN)
        GroupBoxDonneeBase.Controls.Add(LabelTma)
        GroupBoxDonneeBase.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        GroupBoxDonneeBase.Location = New Point(17, 367)
        GroupBoxDonneeBase.Name = "GroupBoxDonneeBase"
        GroupBoxDonneeBase.Size = New Size(455, 422)
        GroupBoxDonneeBase.TabIndex = 5
        GroupBoxDonneeBase.TabStop = False
        GroupBoxDonneeBase.Text = "Données climatiques de base"
        ' 
        ' NumericUpDownCoefficientN
        ' 
        NumericUpDownCoefficientN.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        NumericUpDownCoefficientN.DecimalPlaces = 2
        NumericUpDownCoefficientN.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        NumericUpDownCoefficientN.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        NumericUpDownCoefficientN.Location = New Point(224, 52)
        NumericUpDownCoefficientN.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        NumericUpDownCoefficientN.Minimum = New Decimal(New Integer() {25, 0, 0, 131072})
        NumericUpDownCoefficientN.Name = "NumericUpDownCoefficientN"
        NumericUpDownCoefficientN.Size = New Size(64, 23)
        NumericUpDownCoefficientN.TabIndex = 153
        NumericUpDownCoefficientN.TextAlign = HorizontalAlignment.Center
        NumericUpDownCoefficientN.Value = New Decimal(New Integer() {9, 0, 0, 65536})
        ' 
        ' NumericUpDownTma
        ' 
        NumericUpDownTma.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        NumericUpDownTma.DecimalPlaces = 2
        NumericUpDownTma.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        NumericUpDownTma.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        NumericUpDownTma.Location = New Point(224, 21)
        NumericUpDownTma.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        NumericUpDownTma.Minimum = New Decimal(New Integer() {30, 0, 0, Integer.MinValue})
        NumericUpDownTma.Name = "NumericUpDownTma"
        NumericUpDownTma.Size = New Size(64, 23)
        NumericUpDownTma.TabIndex = 152
        NumericUpDownTma.TextAlign = HorizontalAlignment.Center
        ' 
        ' TabMethodeCalculGel
        ' 
        TabMethodeCalculGel.Controls.Add(TabMethode1)
        TabMethodeCalculGel.Controls.Add(TabMethode2)
        TabMethodeCalculGel.Controls.Add(TabMethode3)
        TabMethodeCalculGel.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        TabMethodeCalculGel.Location = New Point(6, 88)
        TabMethodeCalculGel.Name = "TabMethodeCalculGel"
        TabMethodeCalculGel.SelectedIndex = 0
        TabMethodeCalculGel.Size = New Size(445, 321)
        TabMethodeCalculGel.TabIndex = 83
        ' 
        ' TabMethode1
        ' 
        TabMethode1.BackColor = SystemColors.Control
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
