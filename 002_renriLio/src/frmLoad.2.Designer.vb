Partial Class frmLoad
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLoad))
        Me.GroupBoxCharge = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.AxleDist24 = New System.Windows.Forms.MaskedTextBox()
        Me.Id13 = New System.Windows.Forms.Label()
        Me.TireLoad24 = New System.Windows.Forms.Label()
        Me.Id1 = New System.Windows.Forms.Label()
        Me.Inflation14 = New System.Windows.Forms.NumericUpDown()
        Me.TireLoad12 = New System.Windows.Forms.Label()
        Me.Inflation20 = New System.Windows.Forms.NumericUpDown()
        Me.Inflation2 = New System.Windows.Forms.NumericUpDown()
        Me.TireLoad18 = New System.Windows.Forms.Label()
        Me.Inflation8 = New System.Windows.Forms.NumericUpDown()
        Me.Inflation16 = New System.Windows.Forms.NumericUpDown()
        Me.TireLoad6 = New System.Windows.Forms.Label()
        Me.Inflation13 = New System.Windows.Forms.NumericUpDown()
        Me.Inflation4 = New System.Windows.Forms.NumericUpDown()
        Me.TireLoad22 = New System.Windows.Forms.Label()
        Me.Inflation1 = New System.Windows.Forms.NumericUpDown()
        Me.Inflation22 = New System.Windows.Forms.NumericUpDown()
        Me.TireLoad10 = New System.Windows.Forms.Label()
        Me.Inflation18 = New System.Windows.Forms.NumericUpDown()
        Me.Inflation10 = New System.Windows.Forms.NumericUpDown()
        Me.TireLoad16 = New System.Windows.Forms.Label()
        Me.Inflation6 = New System.Windows.Forms.NumericUpDown()
        Me.Inflation19 = New System.Windows.Forms.NumericUpDown()
        Me.TireLoad4 = New System.Windows.Forms.Label()
        Me.Ntires14 = New System.Windows.Forms.ComboBox()
        Me.Inflation7 = New System.Windows.Forms.NumericUpDown()
        Me.TireLoad20 = New System.Windows.Forms.Label()
        Me.Ntires2 = New System.Windows.Forms.ComboBox()
        Me.Inflation24 = New System.Windows.Forms.NumericUpDown()
        Me.TireLoad8 = New System.Windows.Forms.Label()
        Me.Inflation15 = New System.Windows.Forms.NumericUpDown()
        Me.Inflation12 = New System.Windows.Forms.NumericUpDown()
        Me.TireLoad14 = New System.Windows.Forms.Label()
        Me.Inflation3 = New System.Windows.Forms.NumericUpDown()
        Me.Ntires20 = New System.Windows.Forms.ComboBox()
        Me.TireLoad2 = New System.Windows.Forms.Label()
        Me.Ntires13 = New System.Windows.Forms.ComboBox()
        Me.Ntires8 = New System.Windows.Forms.ComboBox()
        Me.Inflation21 = New System.Windows.Forms.NumericUpDown()
        Me.Ntires1 = New System.Windows.Forms.ComboBox()
        Me.TireLoad23 = New System.Windows.Forms.Label()
        Me.Inflation9 = New System.Windows.Forms.NumericUpDown()
        Me.Inflation17 = New System.Windows.Forms.NumericUpDown()
        Me.TireLoad11 = New System.Windows.Forms.Label()
        Me.Ntires19 = New System.Windows.Forms.ComboBox()
        Me.Inflation5 = New System.Windows.Forms.NumericUpDown()
        Me.TireLoad17 = New System.Windows.Forms.Label()
        Me.Ntires7 = New System.Windows.Forms.ComboBox()
        Me.Ntires16 = New System.Windows.Forms.ComboBox()
        Me.TireLoad5 = New System.Windows.Forms.Label()
        Me.Inflation23 = New System.Windows.Forms.NumericUpDown()
        Me.Ntires4 = New System.Windows.Forms.ComboBox()
        Me.TireLoad21 = New System.Windows.Forms.Label()
        Me.Inflation11 = New System.Windows.Forms.NumericUpDown()
        Me.Ntires22 = New System.Windows.Forms.ComboBox()
        Me.TireLoad9 = New System.Windows.Forms.Label()
        Me.Id19 = New System.Windows.Forms.Label()
        Me.Ntires10 = New System.Windows.Forms.ComboBox()
        Me.TireLoad15 = New System.Windows.Forms.Label()
        Me.Id7 = New System.Windows.Forms.Label()
        Me.Ntires18 = New System.Windows.Forms.ComboBox()
        Me.TireLoad3 = New System.Windows.Forms.Label()
        Me.Ntires24 = New System.Windows.Forms.ComboBox()
        Me.Ntires6 = New System.Windows.Forms.ComboBox()
        Me.TireLoad19 = New System.Windows.Forms.Label()
        Me.Ntires12 = New System.Windows.Forms.ComboBox()
        Me.Ntires15 = New System.Windows.Forms.ComboBox()
        Me.TireLoad7 = New System.Windows.Forms.Label()
        Me.Ntires21 = New System.Windows.Forms.ComboBox()
        Me.Ntires3 = New System.Windows.Forms.ComboBox()
        Me.TireLoad13 = New System.Windows.Forms.Label()
        Me.Ntires9 = New System.Windows.Forms.ComboBox()
        Me.Id15 = New System.Windows.Forms.Label()
        Me.TireLoad1 = New System.Windows.Forms.Label()
        Me.Id21 = New System.Windows.Forms.Label()
        Me.Id3 = New System.Windows.Forms.Label()
        Me.Ntires17 = New System.Windows.Forms.ComboBox()
        Me.Id9 = New System.Windows.Forms.Label()
        Me.TireSurface24 = New System.Windows.Forms.Label()
        Me.Ntires5 = New System.Windows.Forms.ComboBox()
        Me.Ntires23 = New System.Windows.Forms.ComboBox()
        Me.TireSurface12 = New System.Windows.Forms.Label()
        Me.Id17 = New System.Windows.Forms.Label()
        Me.Ntires11 = New System.Windows.Forms.ComboBox()
        Me.TireSurface18 = New System.Windows.Forms.Label()
        Me.Id5 = New System.Windows.Forms.Label()
        Me.Id23 = New System.Windows.Forms.Label()
        Me.TireSurface6 = New System.Windows.Forms.Label()
        Me.Id14 = New System.Windows.Forms.Label()
        Me.Id11 = New System.Windows.Forms.Label()
        Me.TireSurface22 = New System.Windows.Forms.Label()
        Me.Id2 = New System.Windows.Forms.Label()
        Me.Id20 = New System.Windows.Forms.Label()
        Me.TireSurface10 = New System.Windows.Forms.Label()
        Me.Id16 = New System.Windows.Forms.Label()
        Me.Id8 = New System.Windows.Forms.Label()
        Me.TireSurface16 = New System.Windows.Forms.Label()
        Me.Id4 = New System.Windows.Forms.Label()
        Me.Id22 = New System.Windows.Forms.Label()
        Me.TireSurface4 = New System.Windows.Forms.Label()
        Me.Id18 = New System.Windows.Forms.Label()
        Me.Id10 = New System.Windows.Forms.Label()
        Me.TireSurface20 = New System.Windows.Forms.Label()
        Me.Id6 = New System.Windows.Forms.Label()
        Me.Id24 = New System.Windows.Forms.Label()
        Me.TireSurface8 = New System.Windows.Forms.Label()
        Me.AxleDist7 = New System.Windows.Forms.MaskedTextBox()
        Me.Id12 = New System.Windows.Forms.Label()
        Me.TireSurface14 = New System.Windows.Forms.Label()
        Me.AxleDist1 = New System.Windows.Forms.MaskedTextBox()
        Me.AxleDist10 = New System.Windows.Forms.MaskedTextBox()
        Me.TireSurface2 = New System.Windows.Forms.Label()
        Me.AxleDist8 = New System.Windows.Forms.MaskedTextBox()
        Me.AxleDist4 = New System.Windows.Forms.MaskedTextBox()
        Me.TireType23 = New System.Windows.Forms.ComboBox()
        Me.AxleDist2 = New System.Windows.Forms.MaskedTextBox()
        Me.AxleDist11 = New System.Windows.Forms.MaskedTextBox()
        Me.TireType11 = New System.Windows.Forms.ComboBox()
        Me.AxleDist9 = New System.Windows.Forms.MaskedTextBox()
        Me.AxleDist5 = New System.Windows.Forms.MaskedTextBox()
        Me.TireType17 = New System.Windows.Forms.ComboBox()
        Me.AxleDist3 = New System.Windows.Forms.MaskedTextBox()
        Me.AxleDist23 = New System.Windows.Forms.MaskedTextBox()
        Me.AxleDist22 = New System.Windows.Forms.MaskedTextBox()
        Me.AxleDist21 = New System.Windows.Forms.MaskedTextBox()
        Me.AxleDist20 = New System.Windows.Forms.MaskedTextBox()
        Me.AxleDist19 = New System.Windows.Forms.MaskedTextBox()
        Me.AxleDist18 = New System.Windows.Forms.MaskedTextBox()
        Me.AxleDist17 = New System.Windows.Forms.MaskedTextBox()
        Me.AxleDist16 = New System.Windows.Forms.MaskedTextBox()
        Me.AxleDist15 = New System.Windows.Forms.MaskedTextBox()
        Me.AxleDist14 = New System.Windows.Forms.MaskedTextBox()
        Me.AxleDist13 = New System.Windows.Forms.MaskedTextBox()
        Me.AxleDist12 = New System.Windows.Forms.MaskedTextBox()
        Me.TireType5 = New System.Windows.Forms.ComboBox()
        Me.axleLoad13 = New System.Windows.Forms.MaskedTextBox()
        Me.AxleDist6 = New System.Windows.Forms.MaskedTextBox()
        Me.TireType21 = New System.Windows.Forms.ComboBox()
        Me.axleLoad1 = New System.Windows.Forms.MaskedTextBox()
        Me.axleLoad19 = New System.Windows.Forms.MaskedTextBox()
        Me.TireType9 = New System.Windows.Forms.ComboBox()
        Me.axleLoad15 = New System.Windows.Forms.MaskedTextBox()
        Me.axleLoad7 = New System.Windows.Forms.MaskedTextBox()
        Me.TireType15 = New System.Windows.Forms.ComboBox()
        Me.axleLoad3 = New System.Windows.Forms.MaskedTextBox()
        Me.axleLoad21 = New System.Windows.Forms.MaskedTextBox()
        Me.TireType3 = New System.Windows.Forms.ComboBox()
        Me.axleLoad17 = New System.Windows.Forms.MaskedTextBox()
        Me.axleLoad9 = New System.Windows.Forms.MaskedTextBox()
        Me.TireType19 = New System.Windows.Forms.ComboBox()
        Me.axleLoad5 = New System.Windows.Forms.MaskedTextBox()
        Me.axleLoad23 = New System.Windows.Forms.MaskedTextBox()
        Me.TireType7 = New System.Windows.Forms.ComboBox()
        Me.axleLoad14 = New System.Windows.Forms.MaskedTextBox()
        Me.axleLoad11 = New System.Windows.Forms.MaskedTextBox()
        Me.TireType13 = New System.Windows.Forms.ComboBox()
        Me.axleLoad2 = New System.Windows.Forms.MaskedTextBox()
        Me.axleLoad20 = New System.Windows.Forms.MaskedTextBox()
        Me.TireType1 = New System.Windows.Forms.ComboBox()
        Me.axleLoad16 = New System.Windows.Forms.MaskedTextBox()
        Me.axleLoad8 = New System.Windows.Forms.MaskedTextBox()
        Me.TireSurface23 = New System.Windows.Forms.Label()
        Me.axleLoad4 = New System.Windows.Forms.MaskedTextBox()
        Me.axleLoad22 = New System.Windows.Forms.MaskedTextBox()
        Me.TireSurface11 = New System.Windows.Forms.Label()
        Me.axleLoad18 = New System.Windows.Forms.MaskedTextBox()
        Me.axleLoad10 = New System.Windows.Forms.MaskedTextBox()
        Me.TireSurface17 = New System.Windows.Forms.Label()
        Me.axleLoad6 = New System.Windows.Forms.MaskedTextBox()
        Me.axleLoad24 = New System.Windows.Forms.MaskedTextBox()
        Me.TireSurface5 = New System.Windows.Forms.Label()
        Me.TireType14 = New System.Windows.Forms.ComboBox()
        Me.axleLoad12 = New System.Windows.Forms.MaskedTextBox()
        Me.TireSurface21 = New System.Windows.Forms.Label()
        Me.TireType2 = New System.Windows.Forms.ComboBox()
        Me.TireType20 = New System.Windows.Forms.ComboBox()
        Me.TireSurface9 = New System.Windows.Forms.Label()
        Me.TireType16 = New System.Windows.Forms.ComboBox()
        Me.TireType8 = New System.Windows.Forms.ComboBox()
        Me.TireSurface15 = New System.Windows.Forms.Label()
        Me.TireType4 = New System.Windows.Forms.ComboBox()
        Me.TireType22 = New System.Windows.Forms.ComboBox()
        Me.TireSurface3 = New System.Windows.Forms.Label()
        Me.TireType18 = New System.Windows.Forms.ComboBox()
        Me.TireType10 = New System.Windows.Forms.ComboBox()
        Me.TireSurface19 = New System.Windows.Forms.Label()
        Me.TireType6 = New System.Windows.Forms.ComboBox()
        Me.TireType24 = New System.Windows.Forms.ComboBox()
        Me.TireSurface7 = New System.Windows.Forms.Label()
        Me.TireSurface13 = New System.Windows.Forms.Label()
        Me.TireType12 = New System.Windows.Forms.ComboBox()
        Me.TireSurface1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LabelTypePneu = New System.Windows.Forms.Label()
        Me.LabelNtires = New System.Windows.Forms.Label()
        Me.LabelDistAxle = New System.Windows.Forms.Label()
        Me.LabelLoadPerAxle = New System.Windows.Forms.Label()
        Me.LabelSurfContact = New System.Windows.Forms.Label()
        Me.LabelLoadTire = New System.Windows.Forms.Label()
        Me.LabelInflation = New System.Windows.Forms.Label()
        Me.LabelVitesseCharge = New System.Windows.Forms.Label()
        Me.NumericUpDownVitesseCharge = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MenuStripCharge = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OutilToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GuideUtilisateurToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModifierLaFréquenceDeSollicitationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupCaracteristicas = New System.Windows.Forms.GroupBox()
        Me.btnValidate = New System.Windows.Forms.Button()
        Me.CheckBoxPresion = New System.Windows.Forms.CheckBox()
        Me.NAxles = New System.Windows.Forms.Label()
        Me.LabelNAxles = New System.Windows.Forms.Label()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.GroupBoxCharge.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.Inflation14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Inflation20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Inflation2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Inflation8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Inflation16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Inflation13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Inflation4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Inflation1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Inflation22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Inflation18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Inflation10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Inflation6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Inflation19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Inflation7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Inflation24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Inflation15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Inflation12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Inflation3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Inflation21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Inflation9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Inflation17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Inflation5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Inflation23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Inflation11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownVitesseCharge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStripCharge.SuspendLayout()
        Me.GroupCaracteristicas.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBoxCharge
        '
        Me.GroupBoxCharge.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxCharge.Controls.Add(Me.Panel1)
        Me.GroupBoxCharge.Controls.Add(Me.Label6)
        Me.GroupBoxCharge.Controls.Add(Me.LabelTypePneu)
        Me.GroupBoxCharge.Controls.Add(Me.LabelNtires)
        Me.GroupBoxCharge.Controls.Add(Me.LabelDistAxle)
        Me.GroupBoxCharge.Controls.Add(Me.LabelLoadPerAxle)
        Me.GroupBoxCharge.Controls.Add(Me.LabelSurfContact)
        Me.GroupBoxCharge.Controls.Add(Me.LabelLoadTire)
        Me.GroupBoxCharge.Controls.Add(Me.LabelInflation)
        Me.GroupBoxCharge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxCharge.Location = New System.Drawing.Point(12, 132)
        Me.GroupBoxCharge.Name = "GroupBoxCharge"
        Me.GroupBoxCharge.Size = New System.Drawing.Size(890, 260)
        Me.GroupBoxCharge.TabIndex = 68
        Me.GroupBoxCharge.TabStop = False
        Me.GroupBoxCharge.Text = "Configuration des essieux de charge"
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.AxleDist24)
        Me.Panel1.Controls.Add(Me.Id13)
        Me.Panel1.Controls.Add(Me.TireLoad24)
        Me.Panel1.Controls.Add(Me.Id1)
        Me.Panel1.Controls.Add(Me.Inflation14)
        Me.Panel1.Controls.Add(Me.TireLoad12)
        Me.Panel1.Controls.Add(Me.Inflation20)
        Me.Panel1.Controls.Add(Me.Inflation2)
        Me.Panel1.Controls.Add(Me.TireLoad18)
        Me.Panel1.Controls.Add(Me.Inflation8)
        Me.Panel1.Controls.Add(Me.Inflation16)
        Me.Panel1.Controls.Add(Me.TireLoad6)
        Me.Panel1.Controls.Add(Me.Inflation13)
        Me.Panel1.Controls.Add(Me.Inflation4)
        Me.Panel1.Controls.Add(Me.TireLoad22)
        Me.Panel1.Controls.Add(Me.Inflation1)
        Me.Panel1.Controls.Add(Me.Inflation22)
        Me.Panel1.Controls.Add(Me.TireLoad10)
        Me.Panel1.Controls.Add(Me.Inflation18)
        Me.Panel1.Controls.Add(Me.Inflation10)
        Me.Panel1.Controls.Add(Me.TireLoad16)
        Me.Panel1.Controls.Add(Me.Inflation6)
        Me.Panel1.Controls.Add(Me.Inflation19)
        Me.Panel1.Controls.Add(Me.TireLoad4)
        Me.Panel1.Controls.Add(Me.Ntires14)
        Me.Panel1.Controls.Add(Me.Inflation7)
        Me.Panel1.Controls.Add(Me.TireLoad20)
        Me.Panel1.Controls.Add(Me.Ntires2)
        Me.Panel1.Controls.Add(Me.Inflation24)
        Me.Panel1.Controls.Add(Me.TireLoad8)
        Me.Panel1.Controls.Add(Me.Inflation15)
        Me.Panel1.Controls.Add(Me.Inflation12)
        Me.Panel1.Controls.Add(Me.TireLoad14)
        Me.Panel1.Controls.Add(Me.Inflation3)
        Me.Panel1.Controls.Add(Me.Ntires20)
        Me.Panel1.Controls.Add(Me.TireLoad2)
        Me.Panel1.Controls.Add(Me.Ntires13)
        Me.Panel1.Controls.Add(Me.Ntires8)
        Me.Panel1.Controls.Add(Me.Inflation21)
        Me.Panel1.Controls.Add(Me.Ntires1)
        Me.Panel1.Controls.Add(Me.TireLoad23)
        Me.Panel1.Controls.Add(Me.Inflation9)
        Me.Panel1.Controls.Add(Me.Inflation17)
        Me.Panel1.Controls.Add(Me.TireLoad11)
        Me.Panel1.Controls.Add(Me.Ntires19)
        Me.Panel1.Controls.Add(Me.Inflation5)
        Me.Panel1.Controls.Add(Me.TireLoad17)
        Me.Panel1.Controls.Add(Me.Ntires7)
        Me.Panel1.Controls.Add(Me.Ntires16)
        Me.Panel1.Controls.Add(Me.TireLoad5)
        Me.Panel1.Controls.Add(Me.Inflation23)
        Me.Panel1.Controls.Add(Me.Ntires4)
        Me.Panel1.Controls.Add(Me.TireLoad21)
        Me.Panel1.Controls.Add(Me.Inflation11)
        Me.Panel1.Controls.Add(Me.Ntires22)
        Me.Panel1.Controls.Add(Me.TireLoad9)
        Me.Panel1.Controls.Add(Me.Id19)
        Me.Panel1.Controls.Add(Me.Ntires10)
        Me.Panel1.Controls.Add(Me.TireLoad15)
        Me.Panel1.Controls.Add(Me.Id7)
        Me.Panel1.Controls.Add(Me.Ntires18)
        Me.Panel1.Controls.Add(Me.TireLoad3)
        Me.Panel1.Controls.Add(Me.Ntires24)
        Me.Panel1.Controls.Add(Me.Ntires6)
        Me.Panel1.Controls.Add(Me.TireLoad19)
        Me.Panel1.Controls.Add(Me.Ntires12)
        Me.Panel1.Controls.Add(Me.Ntires15)
        Me.Panel1.Controls.Add(Me.TireLoad7)
        Me.Panel1.Controls.Add(Me.Ntires21)
        Me.Panel1.Controls.Add(Me.Ntires3)
        Me.Panel1.Controls.Add(Me.TireLoad13)
        Me.Panel1.Controls.Add(Me.Ntires9)
        Me.Panel1.Controls.Add(Me.Id15)
        Me.Panel1.Controls.Add(Me.TireLoad1)
        Me.Panel1.Controls.Add(Me.Id21)
        Me.Panel1.Controls.Add(Me.Id3)
        Me.Panel1.Controls.Add(Me.Ntires17)
        Me.Panel1.Controls.Add(Me.Id9)
        Me.Panel1.Controls.Add(Me.TireSurface24)
        Me.Panel1.Controls.Add(Me.Ntires5)
        Me.Panel1.Controls.Add(Me.Ntires23)
        Me.Panel1.Controls.Add(Me.TireSurface12)
        Me.Panel1.Controls.Add(Me.Id17)
        Me.Panel1.Controls.Add(Me.Ntires11)
        Me.Panel1.Controls.Add(Me.TireSurface18)
        Me.Panel1.Controls.Add(Me.Id5)
        Me.Panel1.Controls.Add(Me.Id23)
        Me.Panel1.Controls.Add(Me.TireSurface6)
        Me.Panel1.Controls.Add(Me.Id14)
        Me.Panel1.Controls.Add(Me.Id11)
        Me.Panel1.Controls.Add(Me.TireSurface22)
        Me.Panel1.Controls.Add(Me.Id2)
        Me.Panel1.Controls.Add(Me.Id20)
        Me.Panel1.Controls.Add(Me.TireSurface10)
        Me.Panel1.Controls.Add(Me.Id16)
        Me.Panel1.Controls.Add(Me.Id8)
        Me.Panel1.Controls.Add(Me.TireSurface16)
        Me.Panel1.Controls.Add(Me.Id4)
        Me.Panel1.Controls.Add(Me.Id22)
        Me.Panel1.Controls.Add(Me.TireSurface4)
        Me.Panel1.Controls.Add(Me.Id18)
        Me.Panel1.Controls.Add(Me.Id10)
        Me.Panel1.Controls.Add(Me.TireSurface20)
        Me.Panel1.Controls.Add(Me.Id6)
        Me.Panel1.Controls.Add(Me.Id24)
        Me.Panel1.Controls.Add(Me.TireSurface8)
        Me.Panel1.Controls.Add(Me.AxleDist7)
        Me.Panel1.Controls.Add(Me.Id12)
        Me.Panel1.Controls.Add(Me.TireSurface14)
        Me.Panel1.Controls.Add(Me.AxleDist1)
        Me.Panel1.Controls.Add(Me.AxleDist10)
        Me.Panel1.Controls.Add(Me.TireSurface2)
        Me.Panel1.Controls.Add(Me.AxleDist8)
        Me.Panel1.Controls.Add(Me.AxleDist4)
        Me.Panel1.Controls.Add(Me.TireType23)
        Me.Panel1.Controls.Add(Me.AxleDist2)
        Me.Panel1.Controls.Add(Me.AxleDist11)
        Me.Panel1.Controls.Add(Me.TireType11)
        Me.Panel1.Controls.Add(Me.AxleDist9)
        Me.Panel1.Controls.Add(Me.AxleDist5)
        Me.Panel1.Controls.Add(Me.TireType17)
        Me.Panel1.Controls.Add(Me.AxleDist3)
        Me.Panel1.Controls.Add(Me.AxleDist23)
        Me.Panel1.Controls.Add(Me.AxleDist22)
        Me.Panel1.Controls.Add(Me.AxleDist21)
        Me.Panel1.Controls.Add(Me.AxleDist20)
        Me.Panel1.Controls.Add(Me.AxleDist19)
        Me.Panel1.Controls.Add(Me.AxleDist18)
        Me.Panel1.Controls.Add(Me.AxleDist17)
        Me.Panel1.Controls.Add(Me.AxleDist16)
        Me.Panel1.Controls.Add(Me.AxleDist15)
        Me.Panel1.Controls.Add(Me.AxleDist14)
        Me.Panel1.Controls.Add(Me.AxleDist13)
        Me.Panel1.Controls.Add(Me.AxleDist12)
        Me.Panel1.Controls.Add(Me.TireType5)
        Me.Panel1.Controls.Add(Me.axleLoad13)
        Me.Panel1.Controls.Add(Me.AxleDist6)
        Me.Panel1.Controls.Add(Me.TireType21)
        Me.Panel1.Controls.Add(Me.axleLoad1)
        Me.Panel1.Controls.Add(Me.axleLoad19)
        Me.Panel1.Controls.Add(Me.TireType9)
        Me.Panel1.Controls.Add(Me.axleLoad15)
        Me.Panel1.Controls.Add(Me.axleLoad7)
        Me.Panel1.Controls.Add(Me.TireType15)
        Me.Panel1.Controls.Add(Me.axleLoad3)
        Me.Panel1.Controls.Add(Me.axleLoad21)
        Me.Panel1.Controls.Add(Me.TireType3)
        Me.Panel1.Controls.Add(Me.axleLoad17)
        Me.Panel1.Controls.Add(Me.axleLoad9)
        Me.Panel1.Controls.Add(Me.TireType19)
        Me.Panel1.Controls.Add(Me.axleLoad5)
        Me.Panel1.Controls.Add(Me.axleLoad23)
        Me.Panel1.Controls.Add(Me.TireType7)
        Me.Panel1.Controls.Add(Me.axleLoad14)
        Me.Panel1.Controls.Add(Me.axleLoad11)
        Me.Panel1.Controls.Add(Me.TireType13)
        Me.Panel1.Controls.Add(Me.axleLoad2)
        Me.Panel1.Controls.Add(Me.axleLoad20)
        Me.Panel1.Controls.Add(Me.TireType1)
        Me.Panel1.Controls.Add(Me.axleLoad16)
        Me.Panel1.Controls.Add(Me.axleLoad8)
        Me.Panel1.Controls.Add(Me.TireSurface23)
        Me.Panel1.Controls.Add(Me.axleLoad4)
        Me.Panel1.Controls.Add(Me.axleLoad22)
        Me.Panel1.Controls.Add(Me.TireSurface11)
        Me.Panel1.Controls.Add(Me.axleLoad18)
        Me.Panel1.Controls.Add(Me.axleLoad10)
        Me.Panel1.Controls.Add(Me.TireSurface17)
        Me.Panel1.Controls.Add(Me.axleLoad6)
        Me.Panel1.Controls.Add(Me.axleLoad24)
        Me.Panel1.Controls.Add(Me.TireSurface5)
        Me.Panel1.Controls.Add(Me.TireType14)
        Me.Panel1.Controls.Add(Me.axleLoad12)
        Me.Panel1.Controls.Add(Me.TireSurface21)
        Me.Panel1.Controls.Add(Me.TireType2)
        Me.Panel1.Controls.Add(Me.TireType20)
        Me.Panel1.Controls.Add(Me.TireSurface9)
        Me.Panel1.Controls.Add(Me.TireType16)
        Me.Panel1.Controls.Add(Me.TireType8)
        Me.Panel1.Controls.Add(Me.TireSurface15)
        Me.Panel1.Controls.Add(Me.TireType4)
        Me.Panel1.Controls.Add(Me.TireType22)
        Me.Panel1.Controls.Add(Me.TireSurface3)
        Me.Panel1.Controls.Add(Me.TireType18)
        Me.Panel1.Controls.Add(Me.TireType10)
        Me.Panel1.Controls.Add(Me.TireSurface19)
        Me.Panel1.Controls.Add(Me.TireType6)
        Me.Panel1.Controls.Add(Me.TireType24)
        Me.Panel1.Controls.Add(Me.TireSurface7)
        Me.Panel1.Controls.Add(Me.TireSurface13)
        Me.Panel1.Controls.Add(Me.TireType12)
        Me.Panel1.Controls.Add(Me.TireSurface1)
        Me.Panel1.Location = New System.Drawing.Point(6, 71)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(877, 164)
        Me.Panel1.TabIndex = 98
        '
        'AxleDist24
        '
        Me.AxleDist24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AxleDist24.Location = New System.Drawing.Point(356, 754)
        Me.AxleDist24.Mask = "999"
        Me.AxleDist24.Name = "AxleDist24"
        Me.AxleDist24.Size = New System.Drawing.Size(62, 20)
        Me.AxleDist24.TabIndex = 106
        Me.AxleDist24.Text = "145"
        Me.AxleDist24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AxleDist24.Visible = False
        '
        'Id13
        '
        Me.Id13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Id13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Id13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Id13.Location = New System.Drawing.Point(3, 390)
        Me.Id13.Name = "Id13"
        Me.Id13.Size = New System.Drawing.Size(30, 25)
        Me.Id13.TabIndex = 104
        Me.Id13.Text = "13"
        Me.Id13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Id13.Visible = False
        '
        'TireLoad24
        '
        Me.TireLoad24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireLoad24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireLoad24.Location = New System.Drawing.Point(605, 742)
        Me.TireLoad24.Name = "TireLoad24"
        Me.TireLoad24.Size = New System.Drawing.Size(120, 25)
        Me.TireLoad24.TabIndex = 101
        Me.TireLoad24.Text = "-"
        Me.TireLoad24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TireLoad24.Visible = False
        '
        'Id1
        '
        Me.Id1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Id1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Id1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Id1.Location = New System.Drawing.Point(3, 6)
        Me.Id1.Name = "Id1"
        Me.Id1.Size = New System.Drawing.Size(30, 25)
        Me.Id1.TabIndex = 104
        Me.Id1.Text = "1"
        Me.Id1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Inflation14
        '
        Me.Inflation14.Enabled = False
        Me.Inflation14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Inflation14.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Inflation14.Location = New System.Drawing.Point(230, 424)
        Me.Inflation14.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.Inflation14.Minimum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.Inflation14.Name = "Inflation14"
        Me.Inflation14.Size = New System.Drawing.Size(120, 20)
        Me.Inflation14.TabIndex = 73
        Me.Inflation14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Inflation14.Value = New Decimal(New Integer() {560, 0, 0, 0})
        Me.Inflation14.Visible = False
        '
        'TireLoad12
        '
        Me.TireLoad12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireLoad12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireLoad12.Location = New System.Drawing.Point(605, 358)
        Me.TireLoad12.Name = "TireLoad12"
        Me.TireLoad12.Size = New System.Drawing.Size(120, 25)
        Me.TireLoad12.TabIndex = 101
        Me.TireLoad12.Text = "-"
        Me.TireLoad12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TireLoad12.Visible = False
        '
        'Inflation20
        '
        Me.Inflation20.Enabled = False
        Me.Inflation20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Inflation20.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Inflation20.Location = New System.Drawing.Point(230, 616)
        Me.Inflation20.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.Inflation20.Minimum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.Inflation20.Name = "Inflation20"
        Me.Inflation20.Size = New System.Drawing.Size(120, 20)
        Me.Inflation20.TabIndex = 73
        Me.Inflation20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Inflation20.Value = New Decimal(New Integer() {560, 0, 0, 0})
        Me.Inflation20.Visible = False
        '
        'Inflation2
        '
        Me.Inflation2.Enabled = False
        Me.Inflation2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Inflation2.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Inflation2.Location = New System.Drawing.Point(230, 40)
        Me.Inflation2.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.Inflation2.Minimum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.Inflation2.Name = "Inflation2"
        Me.Inflation2.Size = New System.Drawing.Size(120, 20)
        Me.Inflation2.TabIndex = 73
        Me.Inflation2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Inflation2.Value = New Decimal(New Integer() {560, 0, 0, 0})
        '
        'TireLoad18
        '
        Me.TireLoad18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireLoad18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireLoad18.Location = New System.Drawing.Point(605, 550)
        Me.TireLoad18.Name = "TireLoad18"
        Me.TireLoad18.Size = New System.Drawing.Size(120, 25)
        Me.TireLoad18.TabIndex = 101
        Me.TireLoad18.Text = "-"
        Me.TireLoad18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TireLoad18.Visible = False
        '
        'Inflation8
        '
        Me.Inflation8.Enabled = False
        Me.Inflation8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Inflation8.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Inflation8.Location = New System.Drawing.Point(230, 232)
        Me.Inflation8.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.Inflation8.Minimum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.Inflation8.Name = "Inflation8"
        Me.Inflation8.Size = New System.Drawing.Size(120, 20)
        Me.Inflation8.TabIndex = 73
        Me.Inflation8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Inflation8.Value = New Decimal(New Integer() {560, 0, 0, 0})
        Me.Inflation8.Visible = False
        '
        'Inflation16
        '
        Me.Inflation16.Enabled = False
        Me.Inflation16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Inflation16.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Inflation16.Location = New System.Drawing.Point(230, 488)
        Me.Inflation16.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.Inflation16.Minimum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.Inflation16.Name = "Inflation16"
        Me.Inflation16.Size = New System.Drawing.Size(120, 20)
        Me.Inflation16.TabIndex = 73
        Me.Inflation16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Inflation16.Value = New Decimal(New Integer() {560, 0, 0, 0})
        Me.Inflation16.Visible = False
        '
        'TireLoad6
        '
        Me.TireLoad6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireLoad6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireLoad6.Location = New System.Drawing.Point(605, 166)
        Me.TireLoad6.Name = "TireLoad6"
        Me.TireLoad6.Size = New System.Drawing.Size(120, 25)
        Me.TireLoad6.TabIndex = 101
        Me.TireLoad6.Text = "-"
        Me.TireLoad6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TireLoad6.Visible = False
        '
        'Inflation13
        '
        Me.Inflation13.Enabled = False
        Me.Inflation13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Inflation13.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Inflation13.Location = New System.Drawing.Point(230, 392)
        Me.Inflation13.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.Inflation13.Minimum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.Inflation13.Name = "Inflation13"
        Me.Inflation13.Size = New System.Drawing.Size(120, 20)
        Me.Inflation13.TabIndex = 73
        Me.Inflation13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Inflation13.Value = New Decimal(New Integer() {560, 0, 0, 0})
        Me.Inflation13.Visible = False
        '
        'Inflation4
        '
        Me.Inflation4.Enabled = False
        Me.Inflation4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Inflation4.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Inflation4.Location = New System.Drawing.Point(230, 104)
        Me.Inflation4.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.Inflation4.Minimum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.Inflation4.Name = "Inflation4"
        Me.Inflation4.Size = New System.Drawing.Size(120, 20)
        Me.Inflation4.TabIndex = 73
        Me.Inflation4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Inflation4.Value = New Decimal(New Integer() {560, 0, 0, 0})
        Me.Inflation4.Visible = False
        '
        'TireLoad22
        '
        Me.TireLoad22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireLoad22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireLoad22.Location = New System.Drawing.Point(605, 678)
        Me.TireLoad22.Name = "TireLoad22"
        Me.TireLoad22.Size = New System.Drawing.Size(120, 25)
        Me.TireLoad22.TabIndex = 101
        Me.TireLoad22.Text = "-"
        Me.TireLoad22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TireLoad22.Visible = False
        '
        'Inflation1
        '
        Me.Inflation1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Inflation1.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Inflation1.Location = New System.Drawing.Point(230, 8)
        Me.Inflation1.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.Inflation1.Minimum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.Inflation1.Name = "Inflation1"
        Me.Inflation1.Size = New System.Drawing.Size(120, 20)
        Me.Inflation1.TabIndex = 73
        Me.Inflation1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Inflation1.Value = New Decimal(New Integer() {560, 0, 0, 0})
        '
        'Inflation22
        '
        Me.Inflation22.Enabled = False
        Me.Inflation22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Inflation22.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Inflation22.Location = New System.Drawing.Point(230, 680)
        Me.Inflation22.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.Inflation22.Minimum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.Inflation22.Name = "Inflation22"
        Me.Inflation22.Size = New System.Drawing.Size(120, 20)
        Me.Inflation22.TabIndex = 73
        Me.Inflation22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Inflation22.Value = New Decimal(New Integer() {560, 0, 0, 0})
        Me.Inflation22.Visible = False
        '
        'TireLoad10
        '
        Me.TireLoad10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireLoad10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireLoad10.Location = New System.Drawing.Point(605, 294)
        Me.TireLoad10.Name = "TireLoad10"
        Me.TireLoad10.Size = New System.Drawing.Size(120, 25)
        Me.TireLoad10.TabIndex = 101
        Me.TireLoad10.Text = "-"
        Me.TireLoad10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TireLoad10.Visible = False
        '
        'Inflation18
        '
        Me.Inflation18.Enabled = False
        Me.Inflation18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Inflation18.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Inflation18.Location = New System.Drawing.Point(230, 552)
        Me.Inflation18.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.Inflation18.Minimum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.Inflation18.Name = "Inflation18"
        Me.Inflation18.Size = New System.Drawing.Size(120, 20)
        Me.Inflation18.TabIndex = 73
        Me.Inflation18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Inflation18.Value = New Decimal(New Integer() {560, 0, 0, 0})
        Me.Inflation18.Visible = False
        '
        'Inflation10
        '
        Me.Inflation10.Enabled = False
        Me.Inflation10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Inflation10.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Inflation10.Location = New System.Drawing.Point(230, 296)
        Me.Inflation10.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.Inflation10.Minimum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.Inflation10.Name = "Inflation10"
        Me.Inflation10.Size = New System.Drawing.Size(120, 20)
        Me.Inflation10.TabIndex = 73
        Me.Inflation10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Inflation10.Value = New Decimal(New Integer() {560, 0, 0, 0})
        Me.Inflation10.Visible = False
        '
        'TireLoad16
        '
        Me.TireLoad16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireLoad16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireLoad16.Location = New System.Drawing.Point(605, 486)
        Me.TireLoad16.Name = "TireLoad16"
        Me.TireLoad16.Size = New System.Drawing.Size(120, 25)
        Me.TireLoad16.TabIndex = 101
        Me.TireLoad16.Text = "-"
        Me.TireLoad16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TireLoad16.Visible = False
        '
        'Inflation6
        '
        Me.Inflation6.Enabled = False
        Me.Inflation6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Inflation6.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Inflation6.Location = New System.Drawing.Point(230, 168)
        Me.Inflation6.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.Inflation6.Minimum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.Inflation6.Name = "Inflation6"
        Me.Inflation6.Size = New System.Drawing.Size(120, 20)
        Me.Inflation6.TabIndex = 73
        Me.Inflation6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Inflation6.Value = New Decimal(New Integer() {560, 0, 0, 0})
        Me.Inflation6.Visible = False
        '
        'Inflation19
        '
        Me.Inflation19.Enabled = False
        Me.Inflation19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Inflation19.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Inflation19.Location = New System.Drawing.Point(230, 584)
        Me.Inflation19.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.Inflation19.Minimum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.Inflation19.Name = "Inflation19"
        Me.Inflation19.Size = New System.Drawing.Size(120, 20)
        Me.Inflation19.TabIndex = 73
        Me.Inflation19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Inflation19.Value = New Decimal(New Integer() {560, 0, 0, 0})
        Me.Inflation19.Visible = False
        '
        'TireLoad4
        '
        Me.TireLoad4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireLoad4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireLoad4.Location = New System.Drawing.Point(605, 102)
        Me.TireLoad4.Name = "TireLoad4"
        Me.TireLoad4.Size = New System.Drawing.Size(120, 25)
        Me.TireLoad4.TabIndex = 101
        Me.TireLoad4.Text = "-"
        Me.TireLoad4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TireLoad4.Visible = False
        '
        'Ntires14
        '
        Me.Ntires14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Ntires14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ntires14.FormattingEnabled = True
        Me.Ntires14.Items.AddRange(New Object() {"2", "4", "8"})
        Me.Ntires14.Location = New System.Drawing.Point(39, 424)
        Me.Ntires14.Name = "Ntires14"
        Me.Ntires14.Size = New System.Drawing.Size(60, 21)
        Me.Ntires14.TabIndex = 98
        Me.Ntires14.Visible = False
        '
        'Inflation7
        '
        Me.Inflation7.Enabled = False
        Me.Inflation7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Inflation7.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Inflation7.Location = New System.Drawing.Point(230, 200)
        Me.Inflation7.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.Inflation7.Minimum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.Inflation7.Name = "Inflation7"
        Me.Inflation7.Size = New System.Drawing.Size(120, 20)
        Me.Inflation7.TabIndex = 73
        Me.Inflation7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Inflation7.Value = New Decimal(New Integer() {560, 0, 0, 0})
        Me.Inflation7.Visible = False
        '
        'TireLoad20
        '
        Me.TireLoad20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireLoad20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireLoad20.Location = New System.Drawing.Point(605, 614)
        Me.TireLoad20.Name = "TireLoad20"
        Me.TireLoad20.Size = New System.Drawing.Size(120, 25)
        Me.TireLoad20.TabIndex = 101
        Me.TireLoad20.Text = "-"
        Me.TireLoad20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TireLoad20.Visible = False
        '
        'Ntires2
        '
        Me.Ntires2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Ntires2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ntires2.FormattingEnabled = True
        Me.Ntires2.Items.AddRange(New Object() {"2", "4", "8"})
        Me.Ntires2.Location = New System.Drawing.Point(39, 40)
        Me.Ntires2.Name = "Ntires2"
        Me.Ntires2.Size = New System.Drawing.Size(60, 21)
        Me.Ntires2.TabIndex = 98
        '
        'Inflation24
        '
        Me.Inflation24.Enabled = False
        Me.Inflation24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Inflation24.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Inflation24.Location = New System.Drawing.Point(230, 744)
        Me.Inflation24.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.Inflation24.Minimum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.Inflation24.Name = "Inflation24"
        Me.Inflation24.Size = New System.Drawing.Size(120, 20)
        Me.Inflation24.TabIndex = 73
        Me.Inflation24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Inflation24.Value = New Decimal(New Integer() {560, 0, 0, 0})
        Me.Inflation24.Visible = False
        '
        'TireLoad8
        '
        Me.TireLoad8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireLoad8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireLoad8.Location = New System.Drawing.Point(605, 230)
        Me.TireLoad8.Name = "TireLoad8"
        Me.TireLoad8.Size = New System.Drawing.Size(120, 25)
        Me.TireLoad8.TabIndex = 101
        Me.TireLoad8.Text = "-"
        Me.TireLoad8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TireLoad8.Visible = False
        '
        'Inflation15
        '
        Me.Inflation15.Enabled = False
        Me.Inflation15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Inflation15.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Inflation15.Location = New System.Drawing.Point(230, 456)
        Me.Inflation15.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.Inflation15.Minimum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.Inflation15.Name = "Inflation15"
        Me.Inflation15.Size = New System.Drawing.Size(120, 20)
        Me.Inflation15.TabIndex = 73
        Me.Inflation15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Inflation15.Value = New Decimal(New Integer() {560, 0, 0, 0})
        Me.Inflation15.Visible = False
        '
        'Inflation12
        '
        Me.Inflation12.Enabled = False
        Me.Inflation12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Inflation12.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Inflation12.Location = New System.Drawing.Point(230, 360)
        Me.Inflation12.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.Inflation12.Minimum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.Inflation12.Name = "Inflation12"
        Me.Inflation12.Size = New System.Drawing.Size(120, 20)
        Me.Inflation12.TabIndex = 73
        Me.Inflation12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Inflation12.Value = New Decimal(New Integer() {560, 0, 0, 0})
        Me.Inflation12.Visible = False
        '
        'TireLoad14
        '
        Me.TireLoad14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireLoad14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireLoad14.Location = New System.Drawing.Point(605, 422)
        Me.TireLoad14.Name = "TireLoad14"
        Me.TireLoad14.Size = New System.Drawing.Size(120, 25)
        Me.TireLoad14.TabIndex = 101
        Me.TireLoad14.Text = "-"
        Me.TireLoad14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TireLoad14.Visible = False
        '
        'Inflation3
        '
        Me.Inflation3.Enabled = False
        Me.Inflation3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Inflation3.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Inflation3.Location = New System.Drawing.Point(230, 72)
        Me.Inflation3.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.Inflation3.Minimum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.Inflation3.Name = "Inflation3"
        Me.Inflation3.Size = New System.Drawing.Size(120, 20)
        Me.Inflation3.TabIndex = 73
        Me.Inflation3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Inflation3.Value = New Decimal(New Integer() {560, 0, 0, 0})
        '
        'Ntires20
        '
        Me.Ntires20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Ntires20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ntires20.FormattingEnabled = True
        Me.Ntires20.Items.AddRange(New Object() {"2", "4", "8"})
        Me.Ntires20.Location = New System.Drawing.Point(39, 616)
        Me.Ntires20.Name = "Ntires20"
        Me.Ntires20.Size = New System.Drawing.Size(60, 21)
        Me.Ntires20.TabIndex = 98
        Me.Ntires20.Visible = False
        '
        'TireLoad2
        '
        Me.TireLoad2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireLoad2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireLoad2.Location = New System.Drawing.Point(605, 38)
        Me.TireLoad2.Name = "TireLoad2"
        Me.TireLoad2.Size = New System.Drawing.Size(120, 25)
        Me.TireLoad2.TabIndex = 101
        Me.TireLoad2.Text = "-"
        Me.TireLoad2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ntires13
        '
        Me.Ntires13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Ntires13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ntires13.FormattingEnabled = True
        Me.Ntires13.Items.AddRange(New Object() {"2", "4", "8"})
        Me.Ntires13.Location = New System.Drawing.Point(39, 392)
        Me.Ntires13.Name = "Ntires13"
        Me.Ntires13.Size = New System.Drawing.Size(60, 21)
        Me.Ntires13.TabIndex = 98
        Me.Ntires13.Visible = False
        '
        'Ntires8
        '
        Me.Ntires8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Ntires8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ntires8.FormattingEnabled = True
        Me.Ntires8.Items.AddRange(New Object() {"2", "4", "8"})
        Me.Ntires8.Location = New System.Drawing.Point(39, 232)
        Me.Ntires8.Name = "Ntires8"
        Me.Ntires8.Size = New System.Drawing.Size(60, 21)
        Me.Ntires8.TabIndex = 98
        Me.Ntires8.Visible = False
        '
        'Inflation21
        '
        Me.Inflation21.Enabled = False
        Me.Inflation21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Inflation21.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Inflation21.Location = New System.Drawing.Point(230, 648)
        Me.Inflation21.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.Inflation21.Minimum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.Inflation21.Name = "Inflation21"
        Me.Inflation21.Size = New System.Drawing.Size(120, 20)
        Me.Inflation21.TabIndex = 73
        Me.Inflation21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Inflation21.Value = New Decimal(New Integer() {560, 0, 0, 0})
        Me.Inflation21.Visible = False
        '
        'Ntires1
        '
        Me.Ntires1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Ntires1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ntires1.FormattingEnabled = True
        Me.Ntires1.Items.AddRange(New Object() {"2", "4", "8"})
        Me.Ntires1.Location = New System.Drawing.Point(39, 8)
        Me.Ntires1.Name = "Ntires1"
        Me.Ntires1.Size = New System.Drawing.Size(60, 21)
        Me.Ntires1.TabIndex = 98
        '
        'TireLoad23
        '
        Me.TireLoad23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireLoad23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireLoad23.Location = New System.Drawing.Point(605, 710)
        Me.TireLoad23.Name = "TireLoad23"
        Me.TireLoad23.Size = New System.Drawing.Size(120, 25)
        Me.TireLoad23.TabIndex = 101
        Me.TireLoad23.Text = "-"
        Me.TireLoad23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TireLoad23.Visible = False
        '
        'Inflation9
        '
        Me.Inflation9.Enabled = False
        Me.Inflation9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Inflation9.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Inflation9.Location = New System.Drawing.Point(230, 264)
        Me.Inflation9.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.Inflation9.Minimum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.Inflation9.Name = "Inflation9"
        Me.Inflation9.Size = New System.Drawing.Size(120, 20)
        Me.Inflation9.TabIndex = 73
        Me.Inflation9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Inflation9.Value = New Decimal(New Integer() {560, 0, 0, 0})
        Me.Inflation9.Visible = False
        '
        'Inflation17
        '
        Me.Inflation17.Enabled = False
        Me.Inflation17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Inflation17.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Inflation17.Location = New System.Drawing.Point(230, 520)
        Me.Inflation17.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.Inflation17.Minimum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.Inflation17.Name = "Inflation17"
        Me.Inflation17.Size = New System.Drawing.Size(120, 20)
        Me.Inflation17.TabIndex = 73
        Me.Inflation17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Inflation17.Value = New Decimal(New Integer() {560, 0, 0, 0})
        Me.Inflation17.Visible = False
        '
        'TireLoad11
        '
        Me.TireLoad11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireLoad11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireLoad11.Location = New System.Drawing.Point(605, 326)
        Me.TireLoad11.Name = "TireLoad11"
        Me.TireLoad11.Size = New System.Drawing.Size(120, 25)
        Me.TireLoad11.TabIndex = 101
        Me.TireLoad11.Text = "-"
        Me.TireLoad11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TireLoad11.Visible = False
        '
        'Ntires19
        '
        Me.Ntires19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Ntires19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ntires19.FormattingEnabled = True
        Me.Ntires19.Items.AddRange(New Object() {"2", "4", "8"})
        Me.Ntires19.Location = New System.Drawing.Point(39, 584)
        Me.Ntires19.Name = "Ntires19"
        Me.Ntires19.Size = New System.Drawing.Size(60, 21)
        Me.Ntires19.TabIndex = 98
        Me.Ntires19.Visible = False
        '
        'Inflation5
        '
        Me.Inflation5.Enabled = False
        Me.Inflation5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Inflation5.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Inflation5.Location = New System.Drawing.Point(230, 136)
        Me.Inflation5.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.Inflation5.Minimum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.Inflation5.Name = "Inflation5"
        Me.Inflation5.Size = New System.Drawing.Size(120, 20)
        Me.Inflation5.TabIndex = 73
        Me.Inflation5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Inflation5.Value = New Decimal(New Integer() {560, 0, 0, 0})
        Me.Inflation5.Visible = False
        '
        'TireLoad17
        '
        Me.TireLoad17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireLoad17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireLoad17.Location = New System.Drawing.Point(605, 518)
        Me.TireLoad17.Name = "TireLoad17"
        Me.TireLoad17.Size = New System.Drawing.Size(120, 25)
        Me.TireLoad17.TabIndex = 101
        Me.TireLoad17.Text = "-"
        Me.TireLoad17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TireLoad17.Visible = False
        '
        'Ntires7
        '
        Me.Ntires7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Ntires7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ntires7.FormattingEnabled = True
        Me.Ntires7.Items.AddRange(New Object() {"2", "4", "8"})
        Me.Ntires7.Location = New System.Drawing.Point(39, 200)
        Me.Ntires7.Name = "Ntires7"
        Me.Ntires7.Size = New System.Drawing.Size(60, 21)
        Me.Ntires7.TabIndex = 98
        Me.Ntires7.Visible = False
        '
        'Ntires16
        '
        Me.Ntires16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Ntires16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ntires16.FormattingEnabled = True
        Me.Ntires16.Items.AddRange(New Object() {"2", "4", "8"})
        Me.Ntires16.Location = New System.Drawing.Point(39, 488)
        Me.Ntires16.Name = "Ntires16"
        Me.Ntires16.Size = New System.Drawing.Size(60, 21)
        Me.Ntires16.TabIndex = 98
        Me.Ntires16.Visible = False
        '
        'TireLoad5
        '
        Me.TireLoad5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireLoad5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireLoad5.Location = New System.Drawing.Point(605, 134)
        Me.TireLoad5.Name = "TireLoad5"
        Me.TireLoad5.Size = New System.Drawing.Size(120, 25)
        Me.TireLoad5.TabIndex = 101
        Me.TireLoad5.Text = "-"
        Me.TireLoad5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TireLoad5.Visible = False
        '
        'Inflation23
        '
        Me.Inflation23.Enabled = False
        Me.Inflation23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Inflation23.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Inflation23.Location = New System.Drawing.Point(230, 712)
        Me.Inflation23.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.Inflation23.Minimum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.Inflation23.Name = "Inflation23"
        Me.Inflation23.Size = New System.Drawing.Size(120, 20)
        Me.Inflation23.TabIndex = 73
        Me.Inflation23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Inflation23.Value = New Decimal(New Integer() {560, 0, 0, 0})
        Me.Inflation23.Visible = False
        '
        'Ntires4
        '
        Me.Ntires4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Ntires4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ntires4.FormattingEnabled = True
        Me.Ntires4.Items.AddRange(New Object() {"2", "4", "8"})
        Me.Ntires4.Location = New System.Drawing.Point(39, 104)
        Me.Ntires4.Name = "Ntires4"
        Me.Ntires4.Size = New System.Drawing.Size(60, 21)
        Me.Ntires4.TabIndex = 98
        Me.Ntires4.Visible = False
        '
        'TireLoad21
        '
        Me.TireLoad21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireLoad21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireLoad21.Location = New System.Drawing.Point(605, 646)
        Me.TireLoad21.Name = "TireLoad21"
        Me.TireLoad21.Size = New System.Drawing.Size(120, 25)
        Me.TireLoad21.TabIndex = 101
        Me.TireLoad21.Text = "-"
        Me.TireLoad21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TireLoad21.Visible = False
        '
        'Inflation11
        '
        Me.Inflation11.Enabled = False
        Me.Inflation11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Inflation11.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Inflation11.Location = New System.Drawing.Point(230, 328)
        Me.Inflation11.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.Inflation11.Minimum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.Inflation11.Name = "Inflation11"
        Me.Inflation11.Size = New System.Drawing.Size(120, 20)
        Me.Inflation11.TabIndex = 73
        Me.Inflation11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Inflation11.Value = New Decimal(New Integer() {560, 0, 0, 0})
        Me.Inflation11.Visible = False
        '
        'Ntires22
        '
        Me.Ntires22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Ntires22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ntires22.FormattingEnabled = True
        Me.Ntires22.Items.AddRange(New Object() {"2", "4", "8"})
        Me.Ntires22.Location = New System.Drawing.Point(39, 680)
        Me.Ntires22.Name = "Ntires22"
        Me.Ntires22.Size = New System.Drawing.Size(60, 21)
        Me.Ntires22.TabIndex = 98
        Me.Ntires22.Visible = False
        '
        'TireLoad9
        '
        Me.TireLoad9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireLoad9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireLoad9.Location = New System.Drawing.Point(605, 262)
        Me.TireLoad9.Name = "TireLoad9"
        Me.TireLoad9.Size = New System.Drawing.Size(120, 25)
        Me.TireLoad9.TabIndex = 101
        Me.TireLoad9.Text = "-"
        Me.TireLoad9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TireLoad9.Visible = False
        '
        'Id19
        '
        Me.Id19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Id19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Id19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Id19.Location = New System.Drawing.Point(3, 582)
        Me.Id19.Name = "Id19"
        Me.Id19.Size = New System.Drawing.Size(30, 25)
        Me.Id19.TabIndex = 104
        Me.Id19.Text = "19"
        Me.Id19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Id19.Visible = False
        '
        'Ntires10
        '
        Me.Ntires10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Ntires10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ntires10.FormattingEnabled = True
        Me.Ntires10.Items.AddRange(New Object() {"2", "4", "8"})
        Me.Ntires10.Location = New System.Drawing.Point(39, 296)
        Me.Ntires10.Name = "Ntires10"
        Me.Ntires10.Size = New System.Drawing.Size(60, 21)
        Me.Ntires10.TabIndex = 98
        Me.Ntires10.Visible = False
        '
        'TireLoad15
        '
        Me.TireLoad15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireLoad15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireLoad15.Location = New System.Drawing.Point(605, 454)
        Me.TireLoad15.Name = "TireLoad15"
        Me.TireLoad15.Size = New System.Drawing.Size(120, 25)
        Me.TireLoad15.TabIndex = 101
        Me.TireLoad15.Text = "-"
        Me.TireLoad15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TireLoad15.Visible = False
        '
        'Id7
        '
        Me.Id7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Id7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Id7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Id7.Location = New System.Drawing.Point(3, 198)
        Me.Id7.Name = "Id7"
        Me.Id7.Size = New System.Drawing.Size(30, 25)
        Me.Id7.TabIndex = 104
        Me.Id7.Text = "7"
        Me.Id7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Id7.Visible = False
        '
        'Ntires18
        '
        Me.Ntires18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Ntires18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ntires18.FormattingEnabled = True
        Me.Ntires18.Items.AddRange(New Object() {"2", "4", "8"})
        Me.Ntires18.Location = New System.Drawing.Point(39, 552)
        Me.Ntires18.Name = "Ntires18"
        Me.Ntires18.Size = New System.Drawing.Size(60, 21)
        Me.Ntires18.TabIndex = 98
        Me.Ntires18.Visible = False
        '
        'TireLoad3
        '
        Me.TireLoad3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireLoad3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireLoad3.Location = New System.Drawing.Point(605, 70)
        Me.TireLoad3.Name = "TireLoad3"
        Me.TireLoad3.Size = New System.Drawing.Size(120, 25)
        Me.TireLoad3.TabIndex = 101
        Me.TireLoad3.Text = "-"
        Me.TireLoad3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ntires24
        '
        Me.Ntires24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Ntires24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ntires24.FormattingEnabled = True
        Me.Ntires24.Items.AddRange(New Object() {"2", "4", "8"})
        Me.Ntires24.Location = New System.Drawing.Point(39, 744)
        Me.Ntires24.Name = "Ntires24"
        Me.Ntires24.Size = New System.Drawing.Size(60, 21)
        Me.Ntires24.TabIndex = 98
        Me.Ntires24.Visible = False
        '
        'Ntires6
        '
        Me.Ntires6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Ntires6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ntires6.FormattingEnabled = True
        Me.Ntires6.Items.AddRange(New Object() {"2", "4", "8"})
        Me.Ntires6.Location = New System.Drawing.Point(39, 168)
        Me.Ntires6.Name = "Ntires6"
        Me.Ntires6.Size = New System.Drawing.Size(60, 21)
        Me.Ntires6.TabIndex = 98
        Me.Ntires6.Visible = False
        '
        'TireLoad19
        '
        Me.TireLoad19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireLoad19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireLoad19.Location = New System.Drawing.Point(605, 582)
        Me.TireLoad19.Name = "TireLoad19"
        Me.TireLoad19.Size = New System.Drawing.Size(120, 25)
        Me.TireLoad19.TabIndex = 101
        Me.TireLoad19.Text = "-"
        Me.TireLoad19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TireLoad19.Visible = False
        '
        'Ntires12
        '
        Me.Ntires12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Ntires12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ntires12.FormattingEnabled = True
        Me.Ntires12.Items.AddRange(New Object() {"2", "4", "8"})
        Me.Ntires12.Location = New System.Drawing.Point(39, 360)
        Me.Ntires12.Name = "Ntires12"
        Me.Ntires12.Size = New System.Drawing.Size(60, 21)
        Me.Ntires12.TabIndex = 98
        Me.Ntires12.Visible = False
        '
        'Ntires15
        '
        Me.Ntires15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Ntires15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ntires15.FormattingEnabled = True
        Me.Ntires15.Items.AddRange(New Object() {"2", "4", "8"})
        Me.Ntires15.Location = New System.Drawing.Point(39, 456)
        Me.Ntires15.Name = "Ntires15"
        Me.Ntires15.Size = New System.Drawing.Size(60, 21)
        Me.Ntires15.TabIndex = 98
        Me.Ntires15.Visible = False
        '
        'TireLoad7
        '
        Me.TireLoad7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireLoad7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireLoad7.Location = New System.Drawing.Point(605, 198)
        Me.TireLoad7.Name = "TireLoad7"
        Me.TireLoad7.Size = New System.Drawing.Size(120, 25)
        Me.TireLoad7.TabIndex = 101
        Me.TireLoad7.Text = "-"
        Me.TireLoad7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TireLoad7.Visible = False
        '
        'Ntires21
        '
        Me.Ntires21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Ntires21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ntires21.FormattingEnabled = True
        Me.Ntires21.Items.AddRange(New Object() {"2", "4", "8"})
        Me.Ntires21.Location = New System.Drawing.Point(39, 648)
        Me.Ntires21.Name = "Ntires21"
        Me.Ntires21.Size = New System.Drawing.Size(60, 21)
        Me.Ntires21.TabIndex = 98
        Me.Ntires21.Visible = False
        '
        'Ntires3
        '
        Me.Ntires3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Ntires3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ntires3.FormattingEnabled = True
        Me.Ntires3.Items.AddRange(New Object() {"2", "4", "8"})
        Me.Ntires3.Location = New System.Drawing.Point(39, 72)
        Me.Ntires3.Name = "Ntires3"
        Me.Ntires3.Size = New System.Drawing.Size(60, 21)
        Me.Ntires3.TabIndex = 98
        '
        'TireLoad13
        '
        Me.TireLoad13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireLoad13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireLoad13.Location = New System.Drawing.Point(605, 390)
        Me.TireLoad13.Name = "TireLoad13"
        Me.TireLoad13.Size = New System.Drawing.Size(120, 25)
        Me.TireLoad13.TabIndex = 101
        Me.TireLoad13.Text = "-"
        Me.TireLoad13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TireLoad13.Visible = False
        '
        'Ntires9
        '
        Me.Ntires9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Ntires9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ntires9.FormattingEnabled = True
        Me.Ntires9.Items.AddRange(New Object() {"2", "4", "8"})
        Me.Ntires9.Location = New System.Drawing.Point(39, 264)
        Me.Ntires9.Name = "Ntires9"
        Me.Ntires9.Size = New System.Drawing.Size(60, 21)
        Me.Ntires9.TabIndex = 98
        Me.Ntires9.Visible = False
        '
        'Id15
        '
        Me.Id15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Id15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Id15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Id15.Location = New System.Drawing.Point(3, 454)
        Me.Id15.Name = "Id15"
        Me.Id15.Size = New System.Drawing.Size(30, 25)
        Me.Id15.TabIndex = 104
        Me.Id15.Text = "15"
        Me.Id15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Id15.Visible = False
        '
        'TireLoad1
        '
        Me.TireLoad1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireLoad1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireLoad1.Location = New System.Drawing.Point(605, 6)
        Me.TireLoad1.Name = "TireLoad1"
        Me.TireLoad1.Size = New System.Drawing.Size(120, 25)
        Me.TireLoad1.TabIndex = 101
        Me.TireLoad1.Text = "-"
        Me.TireLoad1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Id21
        '
        Me.Id21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Id21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Id21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Id21.Location = New System.Drawing.Point(3, 646)
        Me.Id21.Name = "Id21"
        Me.Id21.Size = New System.Drawing.Size(30, 25)
        Me.Id21.TabIndex = 104
        Me.Id21.Text = "21"
        Me.Id21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Id21.Visible = False
        '
        'Id3
        '
        Me.Id3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Id3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Id3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Id3.Location = New System.Drawing.Point(3, 70)
        Me.Id3.Name = "Id3"
        Me.Id3.Size = New System.Drawing.Size(30, 25)
        Me.Id3.TabIndex = 104
        Me.Id3.Text = "3"
        Me.Id3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ntires17
        '
        Me.Ntires17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Ntires17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ntires17.FormattingEnabled = True
        Me.Ntires17.Items.AddRange(New Object() {"2", "4", "8"})
        Me.Ntires17.Location = New System.Drawing.Point(39, 520)
        Me.Ntires17.Name = "Ntires17"
        Me.Ntires17.Size = New System.Drawing.Size(60, 21)
        Me.Ntires17.TabIndex = 98
        Me.Ntires17.Visible = False
        '
        'Id9
        '
        Me.Id9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Id9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Id9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Id9.Location = New System.Drawing.Point(3, 262)
        Me.Id9.Name = "Id9"
        Me.Id9.Size = New System.Drawing.Size(30, 25)
        Me.Id9.TabIndex = 104
        Me.Id9.Text = "9"
        Me.Id9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Id9.Visible = False
        '
        'TireSurface24
        '
        Me.TireSurface24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireSurface24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireSurface24.Location = New System.Drawing.Point(730, 742)
        Me.TireSurface24.Name = "TireSurface24"
        Me.TireSurface24.Size = New System.Drawing.Size(120, 25)
        Me.TireSurface24.TabIndex = 101
        Me.TireSurface24.Text = "-"
        Me.TireSurface24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TireSurface24.Visible = False
        '
        'Ntires5
        '
        Me.Ntires5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Ntires5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ntires5.FormattingEnabled = True
        Me.Ntires5.Items.AddRange(New Object() {"2", "4", "8"})
        Me.Ntires5.Location = New System.Drawing.Point(39, 136)
        Me.Ntires5.Name = "Ntires5"
        Me.Ntires5.Size = New System.Drawing.Size(60, 21)
        Me.Ntires5.TabIndex = 98
        Me.Ntires5.Visible = False
        '
        'Ntires23
        '
        Me.Ntires23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Ntires23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ntires23.FormattingEnabled = True
        Me.Ntires23.Items.AddRange(New Object() {"2", "4", "8"})
        Me.Ntires23.Location = New System.Drawing.Point(39, 712)
        Me.Ntires23.Name = "Ntires23"
        Me.Ntires23.Size = New System.Drawing.Size(60, 21)
        Me.Ntires23.TabIndex = 98
        Me.Ntires23.Visible = False
        '
        'TireSurface12
        '
        Me.TireSurface12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireSurface12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireSurface12.Location = New System.Drawing.Point(730, 358)
        Me.TireSurface12.Name = "TireSurface12"
        Me.TireSurface12.Size = New System.Drawing.Size(120, 25)
        Me.TireSurface12.TabIndex = 101
        Me.TireSurface12.Text = "-"
        Me.TireSurface12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TireSurface12.Visible = False
        '
        'Id17
        '
        Me.Id17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Id17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Id17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Id17.Location = New System.Drawing.Point(3, 518)
        Me.Id17.Name = "Id17"
        Me.Id17.Size = New System.Drawing.Size(30, 25)
        Me.Id17.TabIndex = 104
        Me.Id17.Text = "17"
        Me.Id17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Id17.Visible = False
        '
        'Ntires11
        '
        Me.Ntires11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Ntires11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ntires11.FormattingEnabled = True
        Me.Ntires11.Items.AddRange(New Object() {"2", "4", "8"})
        Me.Ntires11.Location = New System.Drawing.Point(39, 328)
        Me.Ntires11.Name = "Ntires11"
        Me.Ntires11.Size = New System.Drawing.Size(60, 21)
        Me.Ntires11.TabIndex = 98
        Me.Ntires11.Visible = False
        '
        'TireSurface18
        '
        Me.TireSurface18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireSurface18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireSurface18.Location = New System.Drawing.Point(730, 550)
        Me.TireSurface18.Name = "TireSurface18"
        Me.TireSurface18.Size = New System.Drawing.Size(120, 25)
        Me.TireSurface18.TabIndex = 101
        Me.TireSurface18.Text = "-"
        Me.TireSurface18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TireSurface18.Visible = False
        '
        'Id5
        '
        Me.Id5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Id5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Id5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Id5.Location = New System.Drawing.Point(3, 134)
        Me.Id5.Name = "Id5"
        Me.Id5.Size = New System.Drawing.Size(30, 25)
        Me.Id5.TabIndex = 104
        Me.Id5.Text = "5"
        Me.Id5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Id5.Visible = False
        '
        'Id23
        '
        Me.Id23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Id23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Id23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Id23.Location = New System.Drawing.Point(3, 710)
        Me.Id23.Name = "Id23"
        Me.Id23.Size = New System.Drawing.Size(30, 25)
        Me.Id23.TabIndex = 104
        Me.Id23.Text = "23"
        Me.Id23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Id23.Visible = False
        '
        'TireSurface6
        '
        Me.TireSurface6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireSurface6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireSurface6.Location = New System.Drawing.Point(730, 166)
        Me.TireSurface6.Name = "TireSurface6"
        Me.TireSurface6.Size = New System.Drawing.Size(120, 25)
        Me.TireSurface6.TabIndex = 101
        Me.TireSurface6.Text = "-"
        Me.TireSurface6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TireSurface6.Visible = False
        '
        'Id14
        '
        Me.Id14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Id14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Id14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Id14.Location = New System.Drawing.Point(3, 422)
        Me.Id14.Name = "Id14"
        Me.Id14.Size = New System.Drawing.Size(30, 25)
        Me.Id14.TabIndex = 104
        Me.Id14.Text = "14"
        Me.Id14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Id14.Visible = False
        '
        'Id11
        '
        Me.Id11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Id11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Id11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Id11.Location = New System.Drawing.Point(3, 326)
        Me.Id11.Name = "Id11"
        Me.Id11.Size = New System.Drawing.Size(30, 25)
        Me.Id11.TabIndex = 104
        Me.Id11.Text = "11"
        Me.Id11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Id11.Visible = False
        '
        'TireSurface22
        '
        Me.TireSurface22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireSurface22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireSurface22.Location = New System.Drawing.Point(730, 678)
        Me.TireSurface22.Name = "TireSurface22"
        Me.TireSurface22.Size = New System.Drawing.Size(120, 25)
        Me.TireSurface22.TabIndex = 101
        Me.TireSurface22.Text = "-"
        Me.TireSurface22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TireSurface22.Visible = False
        '
        'Id2
        '
        Me.Id2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Id2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Id2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Id2.Location = New System.Drawing.Point(3, 38)
        Me.Id2.Name = "Id2"
        Me.Id2.Size = New System.Drawing.Size(30, 25)
        Me.Id2.TabIndex = 104
        Me.Id2.Text = "2"
        Me.Id2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Id20
        '
        Me.Id20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Id20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Id20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Id20.Location = New System.Drawing.Point(3, 614)
        Me.Id20.Name = "Id20"
        Me.Id20.Size = New System.Drawing.Size(30, 25)
        Me.Id20.TabIndex = 104
        Me.Id20.Text = "20"
        Me.Id20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Id20.Visible = False
        '
        'TireSurface10
        '
        Me.TireSurface10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireSurface10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireSurface10.Location = New System.Drawing.Point(730, 294)
        Me.TireSurface10.Name = "TireSurface10"
        Me.TireSurface10.Size = New System.Drawing.Size(120, 25)
        Me.TireSurface10.TabIndex = 101
        Me.TireSurface10.Text = "-"
        Me.TireSurface10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TireSurface10.Visible = False
        '
        'Id16
        '
        Me.Id16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Id16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Id16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Id16.Location = New System.Drawing.Point(3, 486)
        Me.Id16.Name = "Id16"
        Me.Id16.Size = New System.Drawing.Size(30, 25)
        Me.Id16.TabIndex = 104
        Me.Id16.Text = "16"
        Me.Id16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Id16.Visible = False
        '
        'Id8
        '
        Me.Id8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Id8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Id8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Id8.Location = New System.Drawing.Point(3, 230)
        Me.Id8.Name = "Id8"
        Me.Id8.Size = New System.Drawing.Size(30, 25)
        Me.Id8.TabIndex = 104
        Me.Id8.Text = "8"
        Me.Id8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Id8.Visible = False
        '
        'TireSurface16
        '
        Me.TireSurface16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireSurface16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireSurface16.Location = New System.Drawing.Point(730, 486)
        Me.TireSurface16.Name = "TireSurface16"
        Me.TireSurface16.Size = New System.Drawing.Size(120, 25)
        Me.TireSurface16.TabIndex = 101
        Me.TireSurface16.Text = "-"
        Me.TireSurface16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TireSurface16.Visible = False
        '
        'Id4
        '
        Me.Id4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Id4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Id4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Id4.Location = New System.Drawing.Point(3, 102)
        Me.Id4.Name = "Id4"
        Me.Id4.Size = New System.Drawing.Size(30, 25)
        Me.Id4.TabIndex = 104
        Me.Id4.Text = "4"
        Me.Id4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Id4.Visible = False
        '
        'Id22
        '
        Me.Id22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Id22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Id22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Id22.Location = New System.Drawing.Point(3, 678)
        Me.Id22.Name = "Id22"
        Me.Id22.Size = New System.Drawing.Size(30, 25)
        Me.Id22.TabIndex = 104
        Me.Id22.Text = "22"
        Me.Id22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Id22.Visible = False
        '
        'TireSurface4
        '
        Me.TireSurface4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireSurface4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireSurface4.Location = New System.Drawing.Point(730, 102)
        Me.TireSurface4.Name = "TireSurface4"
        Me.TireSurface4.Size = New System.Drawing.Size(120, 25)
        Me.TireSurface4.TabIndex = 101
        Me.TireSurface4.Text = "-"
        Me.TireSurface4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TireSurface4.Visible = False
        '
        'Id18
        '
        Me.Id18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Id18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Id18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Id18.Location = New System.Drawing.Point(3, 550)
        Me.Id18.Name = "Id18"
        Me.Id18.Size = New System.Drawing.Size(30, 25)
        Me.Id18.TabIndex = 104
        Me.Id18.Text = "18"
        Me.Id18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Id18.Visible = False
        '
        'Id10
        '
        Me.Id10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Id10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Id10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Id10.Location = New System.Drawing.Point(3, 294)
        Me.Id10.Name = "Id10"
        Me.Id10.Size = New System.Drawing.Size(30, 25)
        Me.Id10.TabIndex = 104
        Me.Id10.Text = "10"
        Me.Id10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Id10.Visible = False
        '
        'TireSurface20
        '
        Me.TireSurface20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireSurface20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireSurface20.Location = New System.Drawing.Point(730, 614)
        Me.TireSurface20.Name = "TireSurface20"
        Me.TireSurface20.Size = New System.Drawing.Size(120, 25)
        Me.TireSurface20.TabIndex = 101
        Me.TireSurface20.Text = "-"
        Me.TireSurface20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TireSurface20.Visible = False
        '
        'Id6
        '
        Me.Id6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Id6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Id6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Id6.Location = New System.Drawing.Point(3, 166)
        Me.Id6.Name = "Id6"
        Me.Id6.Size = New System.Drawing.Size(30, 25)
        Me.Id6.TabIndex = 104
        Me.Id6.Text = "6"
        Me.Id6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Id6.Visible = False
        '
        'Id24
        '
        Me.Id24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Id24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Id24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Id24.Location = New System.Drawing.Point(3, 742)
        Me.Id24.Name = "Id24"
        Me.Id24.Size = New System.Drawing.Size(30, 25)
        Me.Id24.TabIndex = 104
        Me.Id24.Text = "24"
        Me.Id24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Id24.Visible = False
        '
        'TireSurface8
        '
        Me.TireSurface8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireSurface8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireSurface8.Location = New System.Drawing.Point(730, 230)
        Me.TireSurface8.Name = "TireSurface8"
        Me.TireSurface8.Size = New System.Drawing.Size(120, 25)
        Me.TireSurface8.TabIndex = 101
        Me.TireSurface8.Text = "-"
        Me.TireSurface8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TireSurface8.Visible = False
        '
        'AxleDist7
        '
        Me.AxleDist7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AxleDist7.Location = New System.Drawing.Point(358, 216)
        Me.AxleDist7.Mask = "999"
        Me.AxleDist7.Name = "AxleDist7"
        Me.AxleDist7.Size = New System.Drawing.Size(115, 20)
        Me.AxleDist7.TabIndex = 105
        Me.AxleDist7.Text = "145"
        Me.AxleDist7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AxleDist7.Visible = False
        '
        'Id12
        '
        Me.Id12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Id12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Id12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Id12.Location = New System.Drawing.Point(3, 358)
        Me.Id12.Name = "Id12"
        Me.Id12.Size = New System.Drawing.Size(30, 25)
        Me.Id12.TabIndex = 104
        Me.Id12.Text = "12"
        Me.Id12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Id12.Visible = False
        '
        'TireSurface14
        '
        Me.TireSurface14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireSurface14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireSurface14.Location = New System.Drawing.Point(730, 422)
        Me.TireSurface14.Name = "TireSurface14"
        Me.TireSurface14.Size = New System.Drawing.Size(120, 25)
        Me.TireSurface14.TabIndex = 101
        Me.TireSurface14.Text = "-"
        Me.TireSurface14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TireSurface14.Visible = False
        '
        'AxleDist1
        '
        Me.AxleDist1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AxleDist1.Location = New System.Drawing.Point(358, 24)
        Me.AxleDist1.Mask = "999"
        Me.AxleDist1.Name = "AxleDist1"
        Me.AxleDist1.Size = New System.Drawing.Size(115, 20)
        Me.AxleDist1.TabIndex = 105
        Me.AxleDist1.Text = "145"
        Me.AxleDist1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AxleDist10
        '
        Me.AxleDist10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AxleDist10.Location = New System.Drawing.Point(358, 312)
        Me.AxleDist10.Mask = "999"
        Me.AxleDist10.Name = "AxleDist10"
        Me.AxleDist10.Size = New System.Drawing.Size(115, 20)
        Me.AxleDist10.TabIndex = 105
        Me.AxleDist10.Text = "145"
        Me.AxleDist10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AxleDist10.Visible = False
        '
        'TireSurface2
        '
        Me.TireSurface2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireSurface2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireSurface2.Location = New System.Drawing.Point(730, 38)
        Me.TireSurface2.Name = "TireSurface2"
        Me.TireSurface2.Size = New System.Drawing.Size(120, 25)
        Me.TireSurface2.TabIndex = 101
        Me.TireSurface2.Text = "-"
        Me.TireSurface2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AxleDist8
        '
        Me.AxleDist8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AxleDist8.Location = New System.Drawing.Point(358, 248)
        Me.AxleDist8.Mask = "999"
        Me.AxleDist8.Name = "AxleDist8"
        Me.AxleDist8.Size = New System.Drawing.Size(115, 20)
        Me.AxleDist8.TabIndex = 105
        Me.AxleDist8.Text = "145"
        Me.AxleDist8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AxleDist8.Visible = False
        '
        'AxleDist4
        '
        Me.AxleDist4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AxleDist4.Location = New System.Drawing.Point(358, 120)
        Me.AxleDist4.Mask = "999"
        Me.AxleDist4.Name = "AxleDist4"
        Me.AxleDist4.Size = New System.Drawing.Size(115, 20)
        Me.AxleDist4.TabIndex = 105
        Me.AxleDist4.Text = "145"
        Me.AxleDist4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AxleDist4.Visible = False
        '
        'TireType23
        '
        Me.TireType23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TireType23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireType23.FormattingEnabled = True
        Me.TireType23.Items.AddRange(New Object() {"11R22.5", "11R24.5", "385/65R22.5", "275/70R22.5"})
        Me.TireType23.Location = New System.Drawing.Point(105, 712)
        Me.TireType23.Name = "TireType23"
        Me.TireType23.Size = New System.Drawing.Size(120, 21)
        Me.TireType23.TabIndex = 98
        Me.TireType23.Visible = False
        '
        'AxleDist2
        '
        Me.AxleDist2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AxleDist2.Location = New System.Drawing.Point(358, 56)
        Me.AxleDist2.Mask = "999"
        Me.AxleDist2.Name = "AxleDist2"
        Me.AxleDist2.Size = New System.Drawing.Size(115, 20)
        Me.AxleDist2.TabIndex = 105
        Me.AxleDist2.Text = "145"
        Me.AxleDist2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AxleDist11
        '
        Me.AxleDist11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AxleDist11.Location = New System.Drawing.Point(358, 344)
        Me.AxleDist11.Mask = "999"
        Me.AxleDist11.Name = "AxleDist11"
        Me.AxleDist11.Size = New System.Drawing.Size(115, 20)
        Me.AxleDist11.TabIndex = 105
        Me.AxleDist11.Text = "145"
        Me.AxleDist11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AxleDist11.Visible = False
        '
        'TireType11
        '
        Me.TireType11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TireType11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireType11.FormattingEnabled = True
        Me.TireType11.Items.AddRange(New Object() {"11R22.5", "11R24.5", "385/65R22.5", "275/70R22.5"})
        Me.TireType11.Location = New System.Drawing.Point(105, 328)
        Me.TireType11.Name = "TireType11"
        Me.TireType11.Size = New System.Drawing.Size(120, 21)
        Me.TireType11.TabIndex = 98
        Me.TireType11.Visible = False
        '
        'AxleDist9
        '
        Me.AxleDist9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AxleDist9.Location = New System.Drawing.Point(358, 280)
        Me.AxleDist9.Mask = "999"
        Me.AxleDist9.Name = "AxleDist9"
        Me.AxleDist9.Size = New System.Drawing.Size(115, 20)
        Me.AxleDist9.TabIndex = 105
        Me.AxleDist9.Text = "145"
        Me.AxleDist9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AxleDist9.Visible = False
        '
        'AxleDist5
        '
        Me.AxleDist5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AxleDist5.Location = New System.Drawing.Point(358, 152)
        Me.AxleDist5.Mask = "999"
        Me.AxleDist5.Name = "AxleDist5"
        Me.AxleDist5.Size = New System.Drawing.Size(115, 20)
        Me.AxleDist5.TabIndex = 105
        Me.AxleDist5.Text = "145"
        Me.AxleDist5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AxleDist5.Visible = False
        '
        'TireType17
        '
        Me.TireType17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TireType17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireType17.FormattingEnabled = True
        Me.TireType17.Items.AddRange(New Object() {"11R22.5", "11R24.5", "385/65R22.5", "275/70R22.5"})
        Me.TireType17.Location = New System.Drawing.Point(105, 520)
        Me.TireType17.Name = "TireType17"
        Me.TireType17.Size = New System.Drawing.Size(120, 21)
        Me.TireType17.TabIndex = 98
        Me.TireType17.Visible = False
        '
        'AxleDist3
        '
        Me.AxleDist3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AxleDist3.Location = New System.Drawing.Point(358, 88)
        Me.AxleDist3.Mask = "999"
        Me.AxleDist3.Name = "AxleDist3"
        Me.AxleDist3.Size = New System.Drawing.Size(115, 20)
        Me.AxleDist3.TabIndex = 105
        Me.AxleDist3.Text = "145"
        Me.AxleDist3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AxleDist3.Visible = False
        '
        'AxleDist23
        '
        Me.AxleDist23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AxleDist23.Location = New System.Drawing.Point(358, 728)
        Me.AxleDist23.Mask = "999"
        Me.AxleDist23.Name = "AxleDist23"
        Me.AxleDist23.Size = New System.Drawing.Size(115, 20)
        Me.AxleDist23.TabIndex = 105
        Me.AxleDist23.Text = "145"
        Me.AxleDist23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AxleDist23.Visible = False
        '
        'AxleDist22
        '
        Me.AxleDist22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AxleDist22.Location = New System.Drawing.Point(358, 696)
        Me.AxleDist22.Mask = "999"
        Me.AxleDist22.Name = "AxleDist22"
        Me.AxleDist22.Size = New System.Drawing.Size(115, 20)
        Me.AxleDist22.TabIndex = 105
        Me.AxleDist22.Text = "145"
        Me.AxleDist22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AxleDist22.Visible = False
        '
        'AxleDist21
        '
        Me.AxleDist21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AxleDist21.Location = New System.Drawing.Point(358, 664)
        Me.AxleDist21.Mask = "999"
        Me.AxleDist21.Name = "AxleDist21"
        Me.AxleDist21.Size = New System.Drawing.Size(115, 20)
        Me.AxleDist21.TabIndex = 105
        Me.AxleDist21.Text = "145"
        Me.AxleDist21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AxleDist21.Visible = False
        '
        'AxleDist20
        '
        Me.AxleDist20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AxleDist20.Location = New System.Drawing.Point(358, 632)
        Me.AxleDist20.Mask = "999"
        Me.AxleDist20.Name = "AxleDist20"
        Me.AxleDist20.Size = New System.Drawing.Size(115, 20)
        Me.AxleDist20.TabIndex = 105
        Me.AxleDist20.Text = "145"
        Me.AxleDist20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AxleDist20.Visible = False
        '
        'AxleDist19
        '
        Me.AxleDist19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AxleDist19.Location = New System.Drawing.Point(358, 600)
        Me.AxleDist19.Mask = "999"
        Me.AxleDist19.Name = "AxleDist19"
        Me.AxleDist19.Size = New System.Drawing.Size(115, 20)
        Me.AxleDist19.TabIndex = 105
        Me.AxleDist19.Text = "145"
        Me.AxleDist19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AxleDist19.Visible = False
        '
        'AxleDist18
        '
        Me.AxleDist18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AxleDist18.Location = New System.Drawing.Point(358, 568)
        Me.AxleDist18.Mask = "999"
        Me.AxleDist18.Name = "AxleDist18"
        Me.AxleDist18.Size = New System.Drawing.Size(115, 20)
        Me.AxleDist18.TabIndex = 105
        Me.AxleDist18.Text = "145"
        Me.AxleDist18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AxleDist18.Visible = False
        '
        'AxleDist17
        '
        Me.AxleDist17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AxleDist17.Location = New System.Drawing.Point(358, 536)
        Me.AxleDist17.Mask = "999"
        Me.AxleDist17.Name = "AxleDist17"
        Me.AxleDist17.Size = New System.Drawing.Size(115, 20)
        Me.AxleDist17.TabIndex = 105
        Me.AxleDist17.Text = "145"
        Me.AxleDist17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AxleDist17.Visible = False
        '
        'AxleDist16
        '
        Me.AxleDist16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AxleDist16.Location = New System.Drawing.Point(358, 504)
        Me.AxleDist16.Mask = "999"
        Me.AxleDist16.Name = "AxleDist16"
        Me.AxleDist16.Size = New System.Drawing.Size(115, 20)
        Me.AxleDist16.TabIndex = 105
        Me.AxleDist16.Text = "145"
        Me.AxleDist16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AxleDist16.Visible = False
        '
        'AxleDist15
        '
        Me.AxleDist15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AxleDist15.Location = New System.Drawing.Point(358, 472)
        Me.AxleDist15.Mask = "999"
        Me.AxleDist15.Name = "AxleDist15"
        Me.AxleDist15.Size = New System.Drawing.Size(115, 20)
        Me.AxleDist15.TabIndex = 105
        Me.AxleDist15.Text = "145"
        Me.AxleDist15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AxleDist15.Visible = False
        '
        'AxleDist14
        '
        Me.AxleDist14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AxleDist14.Location = New System.Drawing.Point(358, 440)
        Me.AxleDist14.Mask = "999"
        Me.AxleDist14.Name = "AxleDist14"
        Me.AxleDist14.Size = New System.Drawing.Size(115, 20)
        Me.AxleDist14.TabIndex = 105
        Me.AxleDist14.Text = "145"
        Me.AxleDist14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AxleDist14.Visible = False
        '
        'AxleDist13
        '
        Me.AxleDist13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AxleDist13.Location = New System.Drawing.Point(358, 408)
        Me.AxleDist13.Mask = "999"
        Me.AxleDist13.Name = "AxleDist13"
        Me.AxleDist13.Size = New System.Drawing.Size(115, 20)
        Me.AxleDist13.TabIndex = 105
        Me.AxleDist13.Text = "145"
        Me.AxleDist13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AxleDist13.Visible = False
        '
        'AxleDist12
        '
        Me.AxleDist12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AxleDist12.Location = New System.Drawing.Point(358, 376)
        Me.AxleDist12.Mask = "999"
        Me.AxleDist12.Name = "AxleDist12"
        Me.AxleDist12.Size = New System.Drawing.Size(115, 20)
        Me.AxleDist12.TabIndex = 105
        Me.AxleDist12.Text = "145"
        Me.AxleDist12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AxleDist12.Visible = False
        '
        'TireType5
        '
        Me.TireType5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TireType5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireType5.FormattingEnabled = True
        Me.TireType5.Items.AddRange(New Object() {"11R22.5", "11R24.5", "385/65R22.5", "275/70R22.5"})
        Me.TireType5.Location = New System.Drawing.Point(105, 136)
        Me.TireType5.Name = "TireType5"
        Me.TireType5.Size = New System.Drawing.Size(120, 21)
        Me.TireType5.TabIndex = 98
        Me.TireType5.Visible = False
        '
        'axleLoad13
        '
        Me.axleLoad13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.axleLoad13.Location = New System.Drawing.Point(480, 392)
        Me.axleLoad13.Mask = "999999"
        Me.axleLoad13.Name = "axleLoad13"
        Me.axleLoad13.Size = New System.Drawing.Size(120, 20)
        Me.axleLoad13.TabIndex = 105
        Me.axleLoad13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.axleLoad13.Visible = False
        '
        'AxleDist6
        '
        Me.AxleDist6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AxleDist6.Location = New System.Drawing.Point(358, 184)
        Me.AxleDist6.Mask = "999"
        Me.AxleDist6.Name = "AxleDist6"
        Me.AxleDist6.Size = New System.Drawing.Size(115, 20)
        Me.AxleDist6.TabIndex = 105
        Me.AxleDist6.Text = "145"
        Me.AxleDist6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AxleDist6.Visible = False
        '
        'TireType21
        '
        Me.TireType21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TireType21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireType21.FormattingEnabled = True
        Me.TireType21.Items.AddRange(New Object() {"11R22.5", "11R24.5", "385/65R22.5", "275/70R22.5"})
        Me.TireType21.Location = New System.Drawing.Point(105, 648)
        Me.TireType21.Name = "TireType21"
        Me.TireType21.Size = New System.Drawing.Size(120, 21)
        Me.TireType21.TabIndex = 98
        Me.TireType21.Visible = False
        '
        'axleLoad1
        '
        Me.axleLoad1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.axleLoad1.Location = New System.Drawing.Point(480, 8)
        Me.axleLoad1.Mask = "999999"
        Me.axleLoad1.Name = "axleLoad1"
        Me.axleLoad1.Size = New System.Drawing.Size(120, 20)
        Me.axleLoad1.TabIndex = 105
        Me.axleLoad1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'axleLoad19
        '
        Me.axleLoad19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.axleLoad19.Location = New System.Drawing.Point(480, 584)
        Me.axleLoad19.Mask = "999999"
        Me.axleLoad19.Name = "axleLoad19"
        Me.axleLoad19.Size = New System.Drawing.Size(120, 20)
        Me.axleLoad19.TabIndex = 105
        Me.axleLoad19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.axleLoad19.Visible = False
        '
        'TireType9
        '
        Me.TireType9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TireType9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireType9.FormattingEnabled = True
        Me.TireType9.Items.AddRange(New Object() {"11R22.5", "11R24.5", "385/65R22.5", "275/70R22.5"})
        Me.TireType9.Location = New System.Drawing.Point(105, 264)
        Me.TireType9.Name = "TireType9"
        Me.TireType9.Size = New System.Drawing.Size(120, 21)
        Me.TireType9.TabIndex = 98
        Me.TireType9.Visible = False
        '
        'axleLoad15
        '
        Me.axleLoad15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.axleLoad15.Location = New System.Drawing.Point(480, 456)
        Me.axleLoad15.Mask = "999999"
        Me.axleLoad15.Name = "axleLoad15"
        Me.axleLoad15.Size = New System.Drawing.Size(120, 20)
        Me.axleLoad15.TabIndex = 105
        Me.axleLoad15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.axleLoad15.Visible = False
        '
        'axleLoad7
        '
        Me.axleLoad7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.axleLoad7.Location = New System.Drawing.Point(480, 200)
        Me.axleLoad7.Mask = "999999"
        Me.axleLoad7.Name = "axleLoad7"
        Me.axleLoad7.Size = New System.Drawing.Size(120, 20)
        Me.axleLoad7.TabIndex = 105
        Me.axleLoad7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.axleLoad7.Visible = False
        '
        'TireType15
        '
        Me.TireType15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TireType15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireType15.FormattingEnabled = True
        Me.TireType15.Items.AddRange(New Object() {"11R22.5", "11R24.5", "385/65R22.5", "275/70R22.5"})
        Me.TireType15.Location = New System.Drawing.Point(105, 456)
        Me.TireType15.Name = "TireType15"
        Me.TireType15.Size = New System.Drawing.Size(120, 21)
        Me.TireType15.TabIndex = 98
        Me.TireType15.Visible = False
        '
        'axleLoad3
        '
        Me.axleLoad3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.axleLoad3.Location = New System.Drawing.Point(480, 72)
        Me.axleLoad3.Mask = "999999"
        Me.axleLoad3.Name = "axleLoad3"
        Me.axleLoad3.Size = New System.Drawing.Size(120, 20)
        Me.axleLoad3.TabIndex = 105
        Me.axleLoad3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'axleLoad21
        '
        Me.axleLoad21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.axleLoad21.Location = New System.Drawing.Point(480, 648)
        Me.axleLoad21.Mask = "999999"
        Me.axleLoad21.Name = "axleLoad21"
        Me.axleLoad21.Size = New System.Drawing.Size(120, 20)
        Me.axleLoad21.TabIndex = 105
        Me.axleLoad21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.axleLoad21.Visible = False
        '
        'TireType3
        '
        Me.TireType3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TireType3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireType3.FormattingEnabled = True
        Me.TireType3.Items.AddRange(New Object() {"11R22.5", "11R24.5", "385/65R22.5", "275/70R22.5"})
        Me.TireType3.Location = New System.Drawing.Point(105, 72)
        Me.TireType3.Name = "TireType3"
        Me.TireType3.Size = New System.Drawing.Size(120, 21)
        Me.TireType3.TabIndex = 98
        '
        'axleLoad17
        '
        Me.axleLoad17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.axleLoad17.Location = New System.Drawing.Point(480, 520)
        Me.axleLoad17.Mask = "999999"
        Me.axleLoad17.Name = "axleLoad17"
        Me.axleLoad17.Size = New System.Drawing.Size(120, 20)
        Me.axleLoad17.TabIndex = 105
        Me.axleLoad17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.axleLoad17.Visible = False
        '
        'axleLoad9
        '
        Me.axleLoad9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.axleLoad9.Location = New System.Drawing.Point(480, 264)
        Me.axleLoad9.Mask = "999999"
        Me.axleLoad9.Name = "axleLoad9"
        Me.axleLoad9.Size = New System.Drawing.Size(120, 20)
        Me.axleLoad9.TabIndex = 105
        Me.axleLoad9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.axleLoad9.Visible = False
        '
        'TireType19
        '
        Me.TireType19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TireType19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireType19.FormattingEnabled = True
        Me.TireType19.Items.AddRange(New Object() {"11R22.5", "11R24.5", "385/65R22.5", "275/70R22.5"})
        Me.TireType19.Location = New System.Drawing.Point(105, 584)
        Me.TireType19.Name = "TireType19"
        Me.TireType19.Size = New System.Drawing.Size(120, 21)
        Me.TireType19.TabIndex = 98
        Me.TireType19.Visible = False
        '
        'axleLoad5
        '
        Me.axleLoad5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.axleLoad5.Location = New System.Drawing.Point(480, 136)
        Me.axleLoad5.Mask = "999999"
        Me.axleLoad5.Name = "axleLoad5"
        Me.axleLoad5.Size = New System.Drawing.Size(120, 20)
        Me.axleLoad5.TabIndex = 105
        Me.axleLoad5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.axleLoad5.Visible = False
        '
        'axleLoad23
        '
        Me.axleLoad23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.axleLoad23.Location = New System.Drawing.Point(480, 712)
        Me.axleLoad23.Mask = "999999"
        Me.axleLoad23.Name = "axleLoad23"
        Me.axleLoad23.Size = New System.Drawing.Size(120, 20)
        Me.axleLoad23.TabIndex = 105
        Me.axleLoad23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.axleLoad23.Visible = False
        '
        'TireType7
        '
        Me.TireType7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TireType7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireType7.FormattingEnabled = True
        Me.TireType7.Items.AddRange(New Object() {"11R22.5", "11R24.5", "385/65R22.5", "275/70R22.5"})
        Me.TireType7.Location = New System.Drawing.Point(105, 200)
        Me.TireType7.Name = "TireType7"
        Me.TireType7.Size = New System.Drawing.Size(120, 21)
        Me.TireType7.TabIndex = 98
        Me.TireType7.Visible = False
        '
        'axleLoad14
        '
        Me.axleLoad14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.axleLoad14.Location = New System.Drawing.Point(480, 424)
        Me.axleLoad14.Mask = "999999"
        Me.axleLoad14.Name = "axleLoad14"
        Me.axleLoad14.Size = New System.Drawing.Size(120, 20)
        Me.axleLoad14.TabIndex = 105
        Me.axleLoad14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.axleLoad14.Visible = False
        '
        'axleLoad11
        '
        Me.axleLoad11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.axleLoad11.Location = New System.Drawing.Point(480, 328)
        Me.axleLoad11.Mask = "999999"
        Me.axleLoad11.Name = "axleLoad11"
        Me.axleLoad11.Size = New System.Drawing.Size(120, 20)
        Me.axleLoad11.TabIndex = 105
        Me.axleLoad11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.axleLoad11.Visible = False
        '
        'TireType13
        '
        Me.TireType13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TireType13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireType13.FormattingEnabled = True
        Me.TireType13.Items.AddRange(New Object() {"11R22.5", "11R24.5", "385/65R22.5", "275/70R22.5"})
        Me.TireType13.Location = New System.Drawing.Point(105, 392)
        Me.TireType13.Name = "TireType13"
        Me.TireType13.Size = New System.Drawing.Size(120, 21)
        Me.TireType13.TabIndex = 98
        Me.TireType13.Visible = False
        '
        'axleLoad2
        '
        Me.axleLoad2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.axleLoad2.Location = New System.Drawing.Point(480, 40)
        Me.axleLoad2.Mask = "999999"
        Me.axleLoad2.Name = "axleLoad2"
        Me.axleLoad2.Size = New System.Drawing.Size(120, 20)
        Me.axleLoad2.TabIndex = 105
        Me.axleLoad2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'axleLoad20
        '
        Me.axleLoad20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.axleLoad20.Location = New System.Drawing.Point(480, 616)
        Me.axleLoad20.Mask = "999999"
        Me.axleLoad20.Name = "axleLoad20"
        Me.axleLoad20.Size = New System.Drawing.Size(120, 20)
        Me.axleLoad20.TabIndex = 105
        Me.axleLoad20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.axleLoad20.Visible = False
        '
        'TireType1
        '
        Me.TireType1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TireType1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireType1.FormattingEnabled = True
        Me.TireType1.Items.AddRange(New Object() {"11R22.5", "11R24.5", "385/65R22.5", "275/70R22.5"})
        Me.TireType1.Location = New System.Drawing.Point(105, 8)
        Me.TireType1.Name = "TireType1"
        Me.TireType1.Size = New System.Drawing.Size(120, 21)
        Me.TireType1.TabIndex = 98
        '
        'axleLoad16
        '
        Me.axleLoad16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.axleLoad16.Location = New System.Drawing.Point(480, 488)
        Me.axleLoad16.Mask = "999999"
        Me.axleLoad16.Name = "axleLoad16"
        Me.axleLoad16.Size = New System.Drawing.Size(120, 20)
        Me.axleLoad16.TabIndex = 105
        Me.axleLoad16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.axleLoad16.Visible = False
        '
        'axleLoad8
        '
        Me.axleLoad8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.axleLoad8.Location = New System.Drawing.Point(480, 232)
        Me.axleLoad8.Mask = "999999"
        Me.axleLoad8.Name = "axleLoad8"
        Me.axleLoad8.Size = New System.Drawing.Size(120, 20)
        Me.axleLoad8.TabIndex = 105
        Me.axleLoad8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.axleLoad8.Visible = False
        '
        'TireSurface23
        '
        Me.TireSurface23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireSurface23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireSurface23.Location = New System.Drawing.Point(730, 710)
        Me.TireSurface23.Name = "TireSurface23"
        Me.TireSurface23.Size = New System.Drawing.Size(120, 25)
        Me.TireSurface23.TabIndex = 101
        Me.TireSurface23.Text = "-"
        Me.TireSurface23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TireSurface23.Visible = False
        '
        'axleLoad4
        '
        Me.axleLoad4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.axleLoad4.Location = New System.Drawing.Point(480, 104)
        Me.axleLoad4.Mask = "999999"
        Me.axleLoad4.Name = "axleLoad4"
        Me.axleLoad4.Size = New System.Drawing.Size(120, 20)
        Me.axleLoad4.TabIndex = 105
        Me.axleLoad4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.axleLoad4.Visible = False
        '
        'axleLoad22
        '
        Me.axleLoad22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.axleLoad22.Location = New System.Drawing.Point(480, 680)
        Me.axleLoad22.Mask = "999999"
        Me.axleLoad22.Name = "axleLoad22"
        Me.axleLoad22.Size = New System.Drawing.Size(120, 20)
        Me.axleLoad22.TabIndex = 105
        Me.axleLoad22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.axleLoad22.Visible = False
        '
        'TireSurface11
        '
        Me.TireSurface11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireSurface11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireSurface11.Location = New System.Drawing.Point(730, 326)
        Me.TireSurface11.Name = "TireSurface11"
        Me.TireSurface11.Size = New System.Drawing.Size(120, 25)
        Me.TireSurface11.TabIndex = 101
        Me.TireSurface11.Text = "-"
        Me.TireSurface11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TireSurface11.Visible = False
        '
        'axleLoad18
        '
        Me.axleLoad18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.axleLoad18.Location = New System.Drawing.Point(480, 552)
        Me.axleLoad18.Mask = "999999"
        Me.axleLoad18.Name = "axleLoad18"
        Me.axleLoad18.Size = New System.Drawing.Size(120, 20)
        Me.axleLoad18.TabIndex = 105
        Me.axleLoad18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.axleLoad18.Visible = False
        '
        'axleLoad10
        '
        Me.axleLoad10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.axleLoad10.Location = New System.Drawing.Point(480, 296)
        Me.axleLoad10.Mask = "999999"
        Me.axleLoad10.Name = "axleLoad10"
        Me.axleLoad10.Size = New System.Drawing.Size(120, 20)
        Me.axleLoad10.TabIndex = 105
        Me.axleLoad10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.axleLoad10.Visible = False
        '
        'TireSurface17
        '
        Me.TireSurface17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireSurface17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireSurface17.Location = New System.Drawing.Point(730, 518)
        Me.TireSurface17.Name = "TireSurface17"
        Me.TireSurface17.Size = New System.Drawing.Size(120, 25)
        Me.TireSurface17.TabIndex = 101
        Me.TireSurface17.Text = "-"
        Me.TireSurface17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TireSurface17.Visible = False
        '
        'axleLoad6
        '
        Me.axleLoad6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.axleLoad6.Location = New System.Drawing.Point(480, 168)
        Me.axleLoad6.Mask = "999999"
        Me.axleLoad6.Name = "axleLoad6"
        Me.axleLoad6.Size = New System.Drawing.Size(120, 20)
        Me.axleLoad6.TabIndex = 105
        Me.axleLoad6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.axleLoad6.Visible = False
        '
        'axleLoad24
        '
        Me.axleLoad24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.axleLoad24.Location = New System.Drawing.Point(480, 744)
        Me.axleLoad24.Mask = "999999"
        Me.axleLoad24.Name = "axleLoad24"
        Me.axleLoad24.Size = New System.Drawing.Size(120, 20)
        Me.axleLoad24.TabIndex = 105
        Me.axleLoad24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.axleLoad24.Visible = False
        '
        'TireSurface5
        '
        Me.TireSurface5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireSurface5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireSurface5.Location = New System.Drawing.Point(730, 134)
        Me.TireSurface5.Name = "TireSurface5"
        Me.TireSurface5.Size = New System.Drawing.Size(120, 25)
        Me.TireSurface5.TabIndex = 101
        Me.TireSurface5.Text = "-"
        Me.TireSurface5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TireSurface5.Visible = False
        '
        'TireType14
        '
        Me.TireType14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TireType14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireType14.FormattingEnabled = True
        Me.TireType14.Items.AddRange(New Object() {"11R22.5", "11R24.5", "385/65R22.5", "275/70R22.5"})
        Me.TireType14.Location = New System.Drawing.Point(105, 424)
        Me.TireType14.Name = "TireType14"
        Me.TireType14.Size = New System.Drawing.Size(120, 21)
        Me.TireType14.TabIndex = 98
        Me.TireType14.Visible = False
        '
        'axleLoad12
        '
        Me.axleLoad12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.axleLoad12.Location = New System.Drawing.Point(480, 360)
        Me.axleLoad12.Mask = "999999"
        Me.axleLoad12.Name = "axleLoad12"
        Me.axleLoad12.Size = New System.Drawing.Size(120, 20)
        Me.axleLoad12.TabIndex = 105
        Me.axleLoad12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.axleLoad12.Visible = False
        '
        'TireSurface21
        '
        Me.TireSurface21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireSurface21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireSurface21.Location = New System.Drawing.Point(730, 646)
        Me.TireSurface21.Name = "TireSurface21"
        Me.TireSurface21.Size = New System.Drawing.Size(120, 25)
        Me.TireSurface21.TabIndex = 101
        Me.TireSurface21.Text = "-"
        Me.TireSurface21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TireSurface21.Visible = False
        '
        'TireType2
        '
        Me.TireType2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TireType2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireType2.FormattingEnabled = True
        Me.TireType2.Items.AddRange(New Object() {"11R22.5", "11R24.5", "385/65R22.5", "275/70R22.5"})
        Me.TireType2.Location = New System.Drawing.Point(105, 40)
        Me.TireType2.Name = "TireType2"
        Me.TireType2.Size = New System.Drawing.Size(120, 21)
        Me.TireType2.TabIndex = 98
        '
        'TireType20
        '
        Me.TireType20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TireType20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireType20.FormattingEnabled = True
        Me.TireType20.Items.AddRange(New Object() {"11R22.5", "11R24.5", "385/65R22.5", "275/70R22.5"})
        Me.TireType20.Location = New System.Drawing.Point(105, 616)
        Me.TireType20.Name = "TireType20"
        Me.TireType20.Size = New System.Drawing.Size(120, 21)
        Me.TireType20.TabIndex = 98
        Me.TireType20.Visible = False
        '
        'TireSurface9
        '
        Me.TireSurface9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireSurface9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireSurface9.Location = New System.Drawing.Point(730, 262)
        Me.TireSurface9.Name = "TireSurface9"
        Me.TireSurface9.Size = New System.Drawing.Size(120, 25)
        Me.TireSurface9.TabIndex = 101
        Me.TireSurface9.Text = "-"
        Me.TireSurface9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TireSurface9.Visible = False
        '
        'TireType16
        '
        Me.TireType16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TireType16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireType16.FormattingEnabled = True
        Me.TireType16.Items.AddRange(New Object() {"11R22.5", "11R24.5", "385/65R22.5", "275/70R22.5"})
        Me.TireType16.Location = New System.Drawing.Point(105, 488)
        Me.TireType16.Name = "TireType16"
        Me.TireType16.Size = New System.Drawing.Size(120, 21)
        Me.TireType16.TabIndex = 98
        Me.TireType16.Visible = False
        '
        'TireType8
        '
        Me.TireType8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TireType8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireType8.FormattingEnabled = True
        Me.TireType8.Items.AddRange(New Object() {"11R22.5", "11R24.5", "385/65R22.5", "275/70R22.5"})
        Me.TireType8.Location = New System.Drawing.Point(105, 232)
        Me.TireType8.Name = "TireType8"
        Me.TireType8.Size = New System.Drawing.Size(120, 21)
        Me.TireType8.TabIndex = 98
        Me.TireType8.Visible = False
        '
        'TireSurface15
        '
        Me.TireSurface15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireSurface15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireSurface15.Location = New System.Drawing.Point(730, 454)
        Me.TireSurface15.Name = "TireSurface15"
        Me.TireSurface15.Size = New System.Drawing.Size(120, 25)
        Me.TireSurface15.TabIndex = 101
        Me.TireSurface15.Text = "-"
        Me.TireSurface15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TireSurface15.Visible = False
        '
        'TireType4
        '
        Me.TireType4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TireType4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireType4.FormattingEnabled = True
        Me.TireType4.Items.AddRange(New Object() {"11R22.5", "11R24.5", "385/65R22.5", "275/70R22.5"})
        Me.TireType4.Location = New System.Drawing.Point(105, 104)
        Me.TireType4.Name = "TireType4"
        Me.TireType4.Size = New System.Drawing.Size(120, 21)
        Me.TireType4.TabIndex = 98
        Me.TireType4.Visible = False
        '
        'TireType22
        '
        Me.TireType22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TireType22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireType22.FormattingEnabled = True
        Me.TireType22.Items.AddRange(New Object() {"11R22.5", "11R24.5", "385/65R22.5", "275/70R22.5"})
        Me.TireType22.Location = New System.Drawing.Point(105, 680)
        Me.TireType22.Name = "TireType22"
        Me.TireType22.Size = New System.Drawing.Size(120, 21)
        Me.TireType22.TabIndex = 98
        Me.TireType22.Visible = False
        '
        'TireSurface3
        '
        Me.TireSurface3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireSurface3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireSurface3.Location = New System.Drawing.Point(730, 70)
        Me.TireSurface3.Name = "TireSurface3"
        Me.TireSurface3.Size = New System.Drawing.Size(120, 25)
        Me.TireSurface3.TabIndex = 101
        Me.TireSurface3.Text = "-"
        Me.TireSurface3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TireType18
        '
        Me.TireType18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TireType18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireType18.FormattingEnabled = True
        Me.TireType18.Items.AddRange(New Object() {"11R22.5", "11R24.5", "385/65R22.5", "275/70R22.5"})
        Me.TireType18.Location = New System.Drawing.Point(105, 552)
        Me.TireType18.Name = "TireType18"
        Me.TireType18.Size = New System.Drawing.Size(120, 21)
        Me.TireType18.TabIndex = 98
        Me.TireType18.Visible = False
        '
        'TireType10
        '
        Me.TireType10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TireType10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireType10.FormattingEnabled = True
        Me.TireType10.Items.AddRange(New Object() {"11R22.5", "11R24.5", "385/65R22.5", "275/70R22.5"})
        Me.TireType10.Location = New System.Drawing.Point(105, 296)
        Me.TireType10.Name = "TireType10"
        Me.TireType10.Size = New System.Drawing.Size(120, 21)
        Me.TireType10.TabIndex = 98
        Me.TireType10.Visible = False
        '
        'TireSurface19
        '
        Me.TireSurface19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireSurface19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireSurface19.Location = New System.Drawing.Point(730, 582)
        Me.TireSurface19.Name = "TireSurface19"
        Me.TireSurface19.Size = New System.Drawing.Size(120, 25)
        Me.TireSurface19.TabIndex = 101
        Me.TireSurface19.Text = "-"
        Me.TireSurface19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TireSurface19.Visible = False
        '
        'TireType6
        '
        Me.TireType6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TireType6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireType6.FormattingEnabled = True
        Me.TireType6.Items.AddRange(New Object() {"11R22.5", "11R24.5", "385/65R22.5", "275/70R22.5"})
        Me.TireType6.Location = New System.Drawing.Point(105, 168)
        Me.TireType6.Name = "TireType6"
        Me.TireType6.Size = New System.Drawing.Size(120, 21)
        Me.TireType6.TabIndex = 98
        Me.TireType6.Visible = False
        '
        'TireType24
        '
        Me.TireType24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TireType24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireType24.FormattingEnabled = True
        Me.TireType24.Items.AddRange(New Object() {"11R22.5", "11R24.5", "385/65R22.5", "275/70R22.5"})
        Me.TireType24.Location = New System.Drawing.Point(105, 744)
        Me.TireType24.Name = "TireType24"
        Me.TireType24.Size = New System.Drawing.Size(120, 21)
        Me.TireType24.TabIndex = 98
        Me.TireType24.Visible = False
        '
        'TireSurface7
        '
        Me.TireSurface7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireSurface7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireSurface7.Location = New System.Drawing.Point(730, 198)
        Me.TireSurface7.Name = "TireSurface7"
        Me.TireSurface7.Size = New System.Drawing.Size(120, 25)
        Me.TireSurface7.TabIndex = 101
        Me.TireSurface7.Text = "-"
        Me.TireSurface7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TireSurface7.Visible = False
        '
        'TireSurface13
        '
        Me.TireSurface13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireSurface13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireSurface13.Location = New System.Drawing.Point(730, 390)
        Me.TireSurface13.Name = "TireSurface13"
        Me.TireSurface13.Size = New System.Drawing.Size(120, 25)
        Me.TireSurface13.TabIndex = 101
        Me.TireSurface13.Text = "-"
        Me.TireSurface13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TireSurface13.Visible = False
        '
        'TireType12
        '
        Me.TireType12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TireType12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireType12.FormattingEnabled = True
        Me.TireType12.Items.AddRange(New Object() {"11R22.5", "11R24.5", "385/65R22.5", "275/70R22.5"})
        Me.TireType12.Location = New System.Drawing.Point(105, 360)
        Me.TireType12.Name = "TireType12"
        Me.TireType12.Size = New System.Drawing.Size(120, 21)
        Me.TireType12.TabIndex = 98
        Me.TireType12.Visible = False
        '
        'TireSurface1
        '
        Me.TireSurface1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TireSurface1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TireSurface1.Location = New System.Drawing.Point(730, 6)
        Me.TireSurface1.Name = "TireSurface1"
        Me.TireSurface1.Size = New System.Drawing.Size(120, 25)
        Me.TireSurface1.TabIndex = 101
        Me.TireSurface1.Text = "-"
        Me.TireSurface1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(9, 27)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(30, 40)
        Me.Label6.TabIndex = 104
        Me.Label6.Text = "Id."
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTypePneu
        '
        Me.LabelTypePneu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelTypePneu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTypePneu.Location = New System.Drawing.Point(111, 27)
        Me.LabelTypePneu.Name = "LabelTypePneu"
        Me.LabelTypePneu.Size = New System.Drawing.Size(120, 40)
        Me.LabelTypePneu.TabIndex = 72
        Me.LabelTypePneu.Text = "Type de pneu"
        Me.LabelTypePneu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelNtires
        '
        Me.LabelNtires.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelNtires.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNtires.Location = New System.Drawing.Point(45, 27)
        Me.LabelNtires.Name = "LabelNtires"
        Me.LabelNtires.Size = New System.Drawing.Size(60, 40)
        Me.LabelNtires.TabIndex = 72
        Me.LabelNtires.Text = "Nombre de pneus"
        Me.LabelNtires.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelDistAxle
        '
        Me.LabelDistAxle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDistAxle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDistAxle.Location = New System.Drawing.Point(362, 27)
        Me.LabelDistAxle.Name = "LabelDistAxle"
        Me.LabelDistAxle.Size = New System.Drawing.Size(120, 40)
        Me.LabelDistAxle.TabIndex = 72
        Me.LabelDistAxle.Text = "Distance entre les essieux (cm)"
        Me.LabelDistAxle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelLoadPerAxle
        '
        Me.LabelLoadPerAxle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelLoadPerAxle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoadPerAxle.Location = New System.Drawing.Point(486, 27)
        Me.LabelLoadPerAxle.Name = "LabelLoadPerAxle"
        Me.LabelLoadPerAxle.Size = New System.Drawing.Size(120, 40)
        Me.LabelLoadPerAxle.TabIndex = 72
        Me.LabelLoadPerAxle.Text = "Charge par essieu déclarée (kg)"
        Me.LabelLoadPerAxle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelSurfContact
        '
        Me.LabelSurfContact.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelSurfContact.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSurfContact.Location = New System.Drawing.Point(736, 27)
        Me.LabelSurfContact.Name = "LabelSurfContact"
        Me.LabelSurfContact.Size = New System.Drawing.Size(120, 40)
        Me.LabelSurfContact.TabIndex = 72
        Me.LabelSurfContact.Text = "Surface de contact (cm2)"
        Me.LabelSurfContact.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelLoadTire
        '
        Me.LabelLoadTire.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelLoadTire.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoadTire.Location = New System.Drawing.Point(611, 27)
        Me.LabelLoadTire.Name = "LabelLoadTire"
        Me.LabelLoadTire.Size = New System.Drawing.Size(120, 40)
        Me.LabelLoadTire.TabIndex = 72
        Me.LabelLoadTire.Text = "Charge du pneu (kN)"
        Me.LabelLoadTire.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelInflation
        '
        Me.LabelInflation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelInflation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInflation.Location = New System.Drawing.Point(236, 27)
        Me.LabelInflation.Name = "LabelInflation"
        Me.LabelInflation.Size = New System.Drawing.Size(120, 40)
        Me.LabelInflation.TabIndex = 99
        Me.LabelInflation.Text = "Pression de gonflage (kPa)"
        Me.LabelInflation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelVitesseCharge
        '
        Me.LabelVitesseCharge.AutoSize = True
        Me.LabelVitesseCharge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVitesseCharge.Location = New System.Drawing.Point(483, 65)
        Me.LabelVitesseCharge.Name = "LabelVitesseCharge"
        Me.LabelVitesseCharge.Size = New System.Drawing.Size(81, 13)
        Me.LabelVitesseCharge.TabIndex = 72
        Me.LabelVitesseCharge.Text = "Vitesse (km/h) :"
        Me.LabelVitesseCharge.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDownVitesseCharge
        '
        Me.NumericUpDownVitesseCharge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownVitesseCharge.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDownVitesseCharge.Location = New System.Drawing.Point(595, 62)
        Me.NumericUpDownVitesseCharge.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.NumericUpDownVitesseCharge.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDownVitesseCharge.Name = "NumericUpDownVitesseCharge"
        Me.NumericUpDownVitesseCharge.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDownVitesseCharge.TabIndex = 73
        Me.NumericUpDownVitesseCharge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownVitesseCharge.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(60, 153)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 13)
        Me.Label1.TabIndex = 75
        Me.Label1.Text = "Entrer une valeur numérique"
        '
        'MenuStripCharge
        '
        Me.MenuStripCharge.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStripCharge.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStripCharge.Location = New System.Drawing.Point(0, 0)
        Me.MenuStripCharge.Name = "MenuStripCharge"
        Me.MenuStripCharge.Size = New System.Drawing.Size(913, 24)
        Me.MenuStripCharge.TabIndex = 76
        Me.MenuStripCharge.Text = "MenuStripCharge"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem, Me.toolStripSeparator1, Me.toolStripSeparator2, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Image = CType(resources.GetObject("OpenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(184, 26)
        Me.OpenToolStripMenuItem.Text = "&Open"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Image = CType(resources.GetObject("SaveToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(184, 26)
        Me.SaveToolStripMenuItem.Text = "&Save"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(181, 6)
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(181, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(184, 26)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        Me.ContentsToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.ContentsToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ContentsToolStripMenuItem.Text = "&Contents"
        '
        'OutilToolStripMenuItem
        '
        Me.OutilToolStripMenuItem.Name = "OutilToolStripMenuItem"
        Me.OutilToolStripMenuItem.Size = New System.Drawing.Size(45, 20)
        Me.OutilToolStripMenuItem.Text = "Outil"
        '
        'AideToolStripMenuItem
        '
        Me.AideToolStripMenuItem.Name = "AideToolStripMenuItem"
        Me.AideToolStripMenuItem.Size = New System.Drawing.Size(43, 20)
        Me.AideToolStripMenuItem.Text = "Aide"
        '
        'GuideUtilisateurToolStripMenuItem
        '
        Me.GuideUtilisateurToolStripMenuItem.Name = "GuideUtilisateurToolStripMenuItem"
        Me.GuideUtilisateurToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.GuideUtilisateurToolStripMenuItem.Text = "Guide utilisateur"
        '
        'ModifierLaFréquenceDeSollicitationToolStripMenuItem
        '
        Me.ModifierLaFréquenceDeSollicitationToolStripMenuItem.Name = "ModifierLaFréquenceDeSollicitationToolStripMenuItem"
        Me.ModifierLaFréquenceDeSollicitationToolStripMenuItem.Size = New System.Drawing.Size(267, 22)
        Me.ModifierLaFréquenceDeSollicitationToolStripMenuItem.Text = "Modifier la fréquence de sollicitation"
        '
        'GroupCaracteristicas
        '
        Me.GroupCaracteristicas.Controls.Add(Me.btnValidate)
        Me.GroupCaracteristicas.Controls.Add(Me.CheckBoxPresion)
        Me.GroupCaracteristicas.Controls.Add(Me.NAxles)
        Me.GroupCaracteristicas.Controls.Add(Me.LabelNAxles)
        Me.GroupCaracteristicas.Controls.Add(Me.TrackBar1)
        Me.GroupCaracteristicas.Controls.Add(Me.LabelVitesseCharge)
        Me.GroupCaracteristicas.Controls.Add(Me.NumericUpDownVitesseCharge)
        Me.GroupCaracteristicas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupCaracteristicas.Location = New System.Drawing.Point(12, 31)
        Me.GroupCaracteristicas.Name = "GroupCaracteristicas"
        Me.GroupCaracteristicas.Size = New System.Drawing.Size(890, 95)
        Me.GroupCaracteristicas.TabIndex = 97
        Me.GroupCaracteristicas.TabStop = False
        Me.GroupCaracteristicas.Text = "Caractéristiques du camion"
        '
        'btnValidate
        '
        Me.btnValidate.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.btnValidate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnValidate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnValidate.ForeColor = System.Drawing.Color.White
        Me.btnValidate.Location = New System.Drawing.Point(774, 26)
        Me.btnValidate.Name = "btnValidate"
        Me.btnValidate.Size = New System.Drawing.Size(97, 25)
        Me.btnValidate.TabIndex = 105
        Me.btnValidate.Text = "Validate"
        Me.btnValidate.UseVisualStyleBackColor = False
        '
        'CheckBoxPresion
        '
        Me.CheckBoxPresion.AutoSize = True
        Me.CheckBoxPresion.Checked = True
        Me.CheckBoxPresion.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxPresion.Location = New System.Drawing.Point(486, 26)
        Me.CheckBoxPresion.Name = "CheckBoxPresion"
        Me.CheckBoxPresion.Size = New System.Drawing.Size(251, 17)
        Me.CheckBoxPresion.TabIndex = 104
        Me.CheckBoxPresion.Text = "Pression de gonflage égale dans tous les pneus"
        Me.CheckBoxPresion.UseVisualStyleBackColor = True
        '
        'NAxles
        '
        Me.NAxles.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NAxles.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NAxles.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NAxles.Location = New System.Drawing.Point(127, 37)
        Me.NAxles.Name = "NAxles"
        Me.NAxles.Size = New System.Drawing.Size(41, 25)
        Me.NAxles.TabIndex = 100
        Me.NAxles.Text = "3"
        Me.NAxles.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelNAxles
        '
        Me.LabelNAxles.AutoSize = True
        Me.LabelNAxles.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNAxles.Location = New System.Drawing.Point(25, 43)
        Me.LabelNAxles.Name = "LabelNAxles"
        Me.LabelNAxles.Size = New System.Drawing.Size(96, 13)
        Me.LabelNAxles.TabIndex = 100
        Me.LabelNAxles.Text = "Nombre d'essieux :"
        Me.LabelNAxles.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar1
        '
        Me.TrackBar1.Location = New System.Drawing.Point(180, 40)
        Me.TrackBar1.Maximum = 24
        Me.TrackBar1.Minimum = 3
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(266, 45)
        Me.TrackBar1.TabIndex = 99
        Me.TrackBar1.Value = 3
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'frmLoad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(913, 399)
        Me.Controls.Add(Me.GroupBoxCharge)
        Me.Controls.Add(Me.GroupCaracteristicas)
        Me.Controls.Add(Me.MenuStripCharge)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStripCharge
        Me.Name = "frmLoad"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Paramètres de charge"
        Me.GroupBoxCharge.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Inflation14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Inflation20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Inflation2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Inflation8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Inflation16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Inflation13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Inflation4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Inflation1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Inflation22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Inflation18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Inflation10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Inflation6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Inflation19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Inflation7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Inflation24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Inflation15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Inflation12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Inflation3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Inflation21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Inflation9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Inflation17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Inflation5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Inflation23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Inflation11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownVitesseCharge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStripCharge.ResumeLayout(False)
        Me.MenuStripCharge.PerformLayout()
        Me.GroupCaracteristicas.ResumeLayout(False)
        Me.GroupCaracteristicas.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
