Partial Class frmStructure
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStructure))
        Me.GroupBoxMateriau = New System.Windows.Forms.GroupBox()
        Me.Remove4 = New System.Windows.Forms.Button()
        Me.Add4 = New System.Windows.Forms.Button()
        Me.NumericUpDownInterface4 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownPoisson4 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownEpaisseur4 = New System.Windows.Forms.NumericUpDown()
        Me.ComboBoxCouche4 = New System.Windows.Forms.ComboBox()
        Me.Remove10 = New System.Windows.Forms.Button()
        Me.Add10 = New System.Windows.Forms.Button()
        Me.Remove9 = New System.Windows.Forms.Button()
        Me.Add9 = New System.Windows.Forms.Button()
        Me.Remove8 = New System.Windows.Forms.Button()
        Me.Add8 = New System.Windows.Forms.Button()
        Me.Remove7 = New System.Windows.Forms.Button()
        Me.Add7 = New System.Windows.Forms.Button()
        Me.Remove6 = New System.Windows.Forms.Button()
        Me.Add6 = New System.Windows.Forms.Button()
        Me.Remove5 = New System.Windows.Forms.Button()
        Me.Add5 = New System.Windows.Forms.Button()
        Me.Remove3 = New System.Windows.Forms.Button()
        Me.Add3 = New System.Windows.Forms.Button()
        Me.Remove2 = New System.Windows.Forms.Button()
        Me.Add2 = New System.Windows.Forms.Button()
        Me.Remove1 = New System.Windows.Forms.Button()
        Me.Add1 = New System.Windows.Forms.Button()
        Me.ComboBoxCouche10 = New System.Windows.Forms.ComboBox()
        Me.NumericUpDownInterface5 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownPoisson10 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownPoisson9 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownPoisson8 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownPoisson7 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownPoisson6 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownPoisson5 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownPoisson3 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownPoisson2 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownPoisson1 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownInterface10 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownInterface9 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownInterface8 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownInterface7 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownInterface6 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownInterface3 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownInterface2 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownInterface1 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownEpaisseur10 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownEpaisseur9 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownEpaisseur8 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownEpaisseur7 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownEpaisseur6 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownEpaisseur5 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownEpaisseur3 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownEpaisseur2 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownEpaisseur1 = New System.Windows.Forms.NumericUpDown()
        Me.LabelInterface = New System.Windows.Forms.Label()
        Me.LabelEpaisseur = New System.Windows.Forms.Label()
        Me.LabelPoisson = New System.Windows.Forms.Label()
        Me.LabelMateriau = New System.Windows.Forms.Label()
        Me.ComboBoxCouche9 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxCouche8 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxCouche7 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxCouche6 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxCouche5 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxCouche3 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxCouche2 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxCouche1 = New System.Windows.Forms.ComboBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Tab1 = New System.Windows.Forms.TabPage()
        Me.TabCouche = New System.Windows.Forms.TabControl()
        Me.Tab2 = New System.Windows.Forms.TabPage()
        Me.Tab3 = New System.Windows.Forms.TabPage()
        Me.Tab4 = New System.Windows.Forms.TabPage()
        Me.Tab5 = New System.Windows.Forms.TabPage()
        Me.Tab6 = New System.Windows.Forms.TabPage()
        Me.Tab7 = New System.Windows.Forms.TabPage()
        Me.Tab8 = New System.Windows.Forms.TabPage()
        Me.Tab9 = New System.Windows.Forms.TabPage()
        Me.Tab10 = New System.Windows.Forms.TabPage()
        Me.GroupBoxInformation = New System.Windows.Forms.GroupBox()
        Me.CheckInterface = New System.Windows.Forms.CheckBox()
        Me.LabelEpaisseurRecommandation = New System.Windows.Forms.Label()
        Me.LabelErreur8 = New System.Windows.Forms.Label()
        Me.LabelErreur7 = New System.Windows.Forms.Label()
        Me.LabelErreur6 = New System.Windows.Forms.Label()
        Me.LabelErreur5 = New System.Windows.Forms.Label()
        Me.LabelErreur4 = New System.Windows.Forms.Label()
        Me.LabelErreur3 = New System.Windows.Forms.Label()
        Me.LabelErreur2 = New System.Windows.Forms.Label()
        Me.LabelErreur1 = New System.Windows.Forms.Label()
        Me.LabelErreur = New System.Windows.Forms.Label()
        Me.LabelEpaisseurDerniereCouche = New System.Windows.Forms.Label()
        Me.TextBoxVa = New System.Windows.Forms.TextBox()
        Me.TextBoxVb = New System.Windows.Forms.TextBox()
        Me.TextBoxHmin = New System.Windows.Forms.TextBox()
        Me.TextBoxHmax = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FichierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NouveauToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OuvrirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnregistrerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.QuitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AproposdeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BD_renriLioDataSet1 = New renriLio.BD_renriLioDataSet()
        Me.MateriauxGranulaireTableAdapter = New renriLio.BD_renriLioDataSetTableAdapters.MateriauxGranulaireTableAdapter()
        Me.MateriauxSolTableAdapter = New renriLio.BD_renriLioDataSetTableAdapters.MateriauxSolTableAdapter()
        Me.EnrobeTableAdapter = New renriLio.BD_renriLioDataSetTableAdapters.EnrobeTableAdapter()
        Me.TableAdapterManager = New renriLio.BD_renriLioDataSetTableAdapters.TableAdapterManager()
        Me.BD_renriLioDataSet2 = New renriLio.BD_renriLioDataSet()
        Me.BD_renriLioDataSet3 = New renriLio.BD_renriLioDataSet()
        Me.BD_renriLioDataSet4 = New renriLio.BD_renriLioDataSet()
        Me.BD_renriLioDataSet5 = New renriLio.BD_renriLioDataSet()
        Me.BD_renriLioDataSet6 = New renriLio.BD_renriLioDataSet()
        Me.BD_renriLioDataSet7 = New renriLio.BD_renriLioDataSet()
        Me.BD_renriLioDataSet8 = New renriLio.BD_renriLioDataSet()
        Me.BD_renriLioDataSet9 = New renriLio.BD_renriLioDataSet()
        Me.BD_renriLioDataSet10 = New renriLio.BD_renriLioDataSet()
        Me.BD_renriLioDataSetGEL = New renriLio.BD_renriLioDataSet()
        Me.BD_renriLioDataSetFAS = New renriLio.BD_renriLioDataSet()
        Me.FacteurSaisonnierTableAdapter = New renriLio.BD_renriLioDataSetTableAdapters.FacteurSaisonnierTableAdapter()
        Me.AutreMateriauTableAdapter = New renriLio.BD_renriLioDataSetTableAdapters.AutreMateriauTableAdapter()
        Me.MateriauxSolTableAdapter1 = New renriLio.BD_renriLioDataSetTableAdapters.MateriauxSolTableAdapter()
        Me.AutreMateriauTableAdapter1 = New renriLio.BD_renriLioDataSetTableAdapters.AutreMateriauTableAdapter()
        Me.btnValidate = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.GroupBoxMateriau.SuspendLayout()
        CType(Me.NumericUpDownInterface4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownPoisson4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownEpaisseur4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownInterface5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownPoisson10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownPoisson9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownPoisson8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownPoisson7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownPoisson6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownPoisson5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownPoisson3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownPoisson2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownPoisson1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownInterface10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownInterface9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownInterface8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownInterface7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownInterface6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownInterface3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownInterface2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownInterface1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownEpaisseur10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownEpaisseur9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownEpaisseur8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownEpaisseur7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownEpaisseur6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownEpaisseur5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownEpaisseur3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownEpaisseur2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownEpaisseur1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabCouche.SuspendLayout()
        Me.GroupBoxInformation.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.BD_renriLioDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BD_renriLioDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BD_renriLioDataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BD_renriLioDataSet4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BD_renriLioDataSet5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BD_renriLioDataSet6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BD_renriLioDataSet7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BD_renriLioDataSet8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BD_renriLioDataSet9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BD_renriLioDataSet10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BD_renriLioDataSetGEL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BD_renriLioDataSetFAS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBoxMateriau
        '
        Me.GroupBoxMateriau.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBoxMateriau.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxMateriau.Controls.Add(Me.Remove4)
        Me.GroupBoxMateriau.Controls.Add(Me.Add4)
        Me.GroupBoxMateriau.Controls.Add(Me.NumericUpDownInterface4)
        Me.GroupBoxMateriau.Controls.Add(Me.NumericUpDownPoisson4)
        Me.GroupBoxMateriau.Controls.Add(Me.NumericUpDownEpaisseur4)
        Me.GroupBoxMateriau.Controls.Add(Me.ComboBoxCouche4)
        Me.GroupBoxMateriau.Controls.Add(Me.Remove10)
        Me.GroupBoxMateriau.Controls.Add(Me.Add10)
        Me.GroupBoxMateriau.Controls.Add(Me.Remove9)
        Me.GroupBoxMateriau.Controls.Add(Me.Add9)
        Me.GroupBoxMateriau.Controls.Add(Me.Remove8)
        Me.GroupBoxMateriau.Controls.Add(Me.Add8)
        Me.GroupBoxMateriau.Controls.Add(Me.Remove7)
        Me.GroupBoxMateriau.Controls.Add(Me.Add7)
        Me.GroupBoxMateriau.Controls.Add(Me.Remove6)
        Me.GroupBoxMateriau.Controls.Add(Me.Add6)
        Me.GroupBoxMateriau.Controls.Add(Me.Remove5)
        Me.GroupBoxMateriau.Controls.Add(Me.Add5)
        Me.GroupBoxMateriau.Controls.Add(Me.Remove3)
        Me.GroupBoxMateriau.Controls.Add(Me.Add3)
        Me.GroupBoxMateriau.Controls.Add(Me.Remove2)
        Me.GroupBoxMateriau.Controls.Add(Me.Add2)
        Me.GroupBoxMateriau.Controls.Add(Me.Remove1)
        Me.GroupBoxMateriau.Controls.Add(Me.Add1)
        Me.GroupBoxMateriau.Controls.Add(Me.ComboBoxCouche10)
        Me.GroupBoxMateriau.Controls.Add(Me.NumericUpDownInterface5)
        Me.GroupBoxMateriau.Controls.Add(Me.NumericUpDownPoisson10)
        Me.GroupBoxMateriau.Controls.Add(Me.NumericUpDownPoisson9)
        Me.GroupBoxMateriau.Controls.Add(Me.NumericUpDownPoisson8)
        Me.GroupBoxMateriau.Controls.Add(Me.NumericUpDownPoisson7)
        Me.GroupBoxMateriau.Controls.Add(Me.NumericUpDownPoisson6)
        Me.GroupBoxMateriau.Controls.Add(Me.NumericUpDownPoisson5)
        Me.GroupBoxMateriau.Controls.Add(Me.NumericUpDownPoisson3)
        Me.GroupBoxMateriau.Controls.Add(Me.NumericUpDownPoisson2)
        Me.GroupBoxMateriau.Controls.Add(Me.NumericUpDownPoisson1)
        Me.GroupBoxMateriau.Controls.Add(Me.NumericUpDownInterface10)
        Me.GroupBoxMateriau.Controls.Add(Me.NumericUpDownInterface9)
        Me.GroupBoxMateriau.Controls.Add(Me.NumericUpDownInterface8)
        Me.GroupBoxMateriau.Controls.Add(Me.NumericUpDownInterface7)
        Me.GroupBoxMateriau.Controls.Add(Me.NumericUpDownInterface6)
        Me.GroupBoxMateriau.Controls.Add(Me.NumericUpDownInterface3)
        Me.GroupBoxMateriau.Controls.Add(Me.NumericUpDownInterface2)
        Me.GroupBoxMateriau.Controls.Add(Me.NumericUpDownInterface1)
        Me.GroupBoxMateriau.Controls.Add(Me.NumericUpDownEpaisseur10)
        Me.GroupBoxMateriau.Controls.Add(Me.NumericUpDownEpaisseur9)
        Me.GroupBoxMateriau.Controls.Add(Me.NumericUpDownEpaisseur8)
        Me.GroupBoxMateriau.Controls.Add(Me.NumericUpDownEpaisseur7)
        Me.GroupBoxMateriau.Controls.Add(Me.NumericUpDownEpaisseur6)
        Me.GroupBoxMateriau.Controls.Add(Me.NumericUpDownEpaisseur5)
        Me.GroupBoxMateriau.Controls.Add(Me.NumericUpDownEpaisseur3)
        Me.GroupBoxMateriau.Controls.Add(Me.NumericUpDownEpaisseur2)
        Me.GroupBoxMateriau.Controls.Add(Me.NumericUpDownEpaisseur1)
        Me.GroupBoxMateriau.Controls.Add(Me.LabelInterface)
        Me.GroupBoxMateriau.Controls.Add(Me.LabelEpaisseur)
        Me.GroupBoxMateriau.Controls.Add(Me.LabelPoisson)
        Me.GroupBoxMateriau.Controls.Add(Me.LabelMateriau)
        Me.GroupBoxMateriau.Controls.Add(Me.ComboBoxCouche9)
        Me.GroupBoxMateriau.Controls.Add(Me.ComboBoxCouche8)
        Me.GroupBoxMateriau.Controls.Add(Me.ComboBoxCouche7)
        Me.GroupBoxMateriau.Controls.Add(Me.ComboBoxCouche6)
        Me.GroupBoxMateriau.Controls.Add(Me.ComboBoxCouche5)
        Me.GroupBoxMateriau.Controls.Add(Me.ComboBoxCouche3)
        Me.GroupBoxMateriau.Controls.Add(Me.ComboBoxCouche2)
        Me.GroupBoxMateriau.Controls.Add(Me.ComboBoxCouche1)
        Me.GroupBoxMateriau.Controls.Add(Me.Button3)
        Me.GroupBoxMateriau.Controls.Add(Me.Button2)
        Me.GroupBoxMateriau.Controls.Add(Me.Button1)
        Me.GroupBoxMateriau.Controls.Add(Me.Button5)
        Me.GroupBoxMateriau.Controls.Add(Me.Button10)
        Me.GroupBoxMateriau.Controls.Add(Me.Button9)
        Me.GroupBoxMateriau.Controls.Add(Me.Button8)
        Me.GroupBoxMateriau.Controls.Add(Me.Button7)
        Me.GroupBoxMateriau.Controls.Add(Me.Button6)
        Me.GroupBoxMateriau.Controls.Add(Me.Button4)
        Me.GroupBoxMateriau.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxMateriau.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxMateriau.Location = New System.Drawing.Point(5, 25)
        Me.GroupBoxMateriau.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxMateriau.Name = "GroupBoxMateriau"
        Me.GroupBoxMateriau.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxMateriau.Size = New System.Drawing.Size(390, 325)
        Me.GroupBoxMateriau.TabIndex = 80
        Me.GroupBoxMateriau.TabStop = False
        Me.GroupBoxMateriau.Text = "Structure de chaussée"
        '
        'Remove4
        '
        Me.Remove4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Remove4.Location = New System.Drawing.Point(49, 123)
        Me.Remove4.Margin = New System.Windows.Forms.Padding(2)
        Me.Remove4.Name = "Remove4"
        Me.Remove4.Size = New System.Drawing.Size(20, 22)
        Me.Remove4.TabIndex = 163
        Me.Remove4.Text = "-"
        Me.Remove4.UseVisualStyleBackColor = True
        '
        'Add4
        '
        Me.Add4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Add4.Location = New System.Drawing.Point(30, 123)
        Me.Add4.Margin = New System.Windows.Forms.Padding(2)
        Me.Add4.Name = "Add4"
        Me.Add4.Size = New System.Drawing.Size(20, 22)
        Me.Add4.TabIndex = 162
        Me.Add4.Text = "+"
        Me.Add4.UseVisualStyleBackColor = True
        '
        'NumericUpDownInterface4
        '
        Me.NumericUpDownInterface4.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownInterface4.DecimalPlaces = 1
        Me.NumericUpDownInterface4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownInterface4.ForeColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownInterface4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownInterface4.Location = New System.Drawing.Point(321, 124)
        Me.NumericUpDownInterface4.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDownInterface4.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownInterface4.Name = "NumericUpDownInterface4"
        Me.NumericUpDownInterface4.ReadOnly = True
        Me.NumericUpDownInterface4.Size = New System.Drawing.Size(50, 23)
        Me.NumericUpDownInterface4.TabIndex = 155
        Me.NumericUpDownInterface4.Visible = False
        '
        'NumericUpDownPoisson4
        '
        Me.NumericUpDownPoisson4.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownPoisson4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownPoisson4.ForeColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownPoisson4.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDownPoisson4.Location = New System.Drawing.Point(267, 124)
        Me.NumericUpDownPoisson4.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDownPoisson4.Maximum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDownPoisson4.Name = "NumericUpDownPoisson4"
        Me.NumericUpDownPoisson4.ReadOnly = True
        Me.NumericUpDownPoisson4.Size = New System.Drawing.Size(50, 23)
        Me.NumericUpDownPoisson4.TabIndex = 148
        '
        'NumericUpDownEpaisseur4
        '
        Me.NumericUpDownEpaisseur4.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownEpaisseur4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownEpaisseur4.ForeColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownEpaisseur4.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownEpaisseur4.Location = New System.Drawing.Point(203, 123)
        Me.NumericUpDownEpaisseur4.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDownEpaisseur4.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.NumericUpDownEpaisseur4.Name = "NumericUpDownEpaisseur4"
        Me.NumericUpDownEpaisseur4.ReadOnly = True
        Me.NumericUpDownEpaisseur4.Size = New System.Drawing.Size(60, 23)
        Me.NumericUpDownEpaisseur4.TabIndex = 128
        Me.NumericUpDownEpaisseur4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownEpaisseur4.Value = New Decimal(New Integer() {25, 0, 0, 0})
        '
        'ComboBoxCouche4
        '
        Me.ComboBoxCouche4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCouche4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxCouche4.FormattingEnabled = True
        Me.ComboBoxCouche4.Items.AddRange(New Object() {"Enrobé bitumineux", "Matériaux granulaire", "Sol", "Autre Couche"})
        Me.ComboBoxCouche4.Location = New System.Drawing.Point(74, 122)
        Me.ComboBoxCouche4.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxCouche4.Name = "ComboBoxCouche4"
        Me.ComboBoxCouche4.Size = New System.Drawing.Size(125, 25)
        Me.ComboBoxCouche4.TabIndex = 4
        '
        'Remove10
        '
        Me.Remove10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Remove10.Location = New System.Drawing.Point(49, 285)
        Me.Remove10.Margin = New System.Windows.Forms.Padding(2)
        Me.Remove10.Name = "Remove10"
        Me.Remove10.Size = New System.Drawing.Size(20, 22)
        Me.Remove10.TabIndex = 175
        Me.Remove10.Text = "-"
        Me.Remove10.UseVisualStyleBackColor = True
        '
        'Add10
        '
        Me.Add10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Add10.Location = New System.Drawing.Point(30, 285)
        Me.Add10.Margin = New System.Windows.Forms.Padding(2)
        Me.Add10.Name = "Add10"
        Me.Add10.Size = New System.Drawing.Size(20, 22)
        Me.Add10.TabIndex = 174
        Me.Add10.Text = "+"
        Me.Add10.UseVisualStyleBackColor = True
        '
        'Remove9
        '
        Me.Remove9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Remove9.Location = New System.Drawing.Point(49, 258)
        Me.Remove9.Margin = New System.Windows.Forms.Padding(2)
        Me.Remove9.Name = "Remove9"
        Me.Remove9.Size = New System.Drawing.Size(20, 22)
        Me.Remove9.TabIndex = 173
        Me.Remove9.Text = "-"
        Me.Remove9.UseVisualStyleBackColor = True
        '
        'Add9
        '
        Me.Add9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Add9.Location = New System.Drawing.Point(30, 258)
        Me.Add9.Margin = New System.Windows.Forms.Padding(2)
        Me.Add9.Name = "Add9"
        Me.Add9.Size = New System.Drawing.Size(20, 22)
        Me.Add9.TabIndex = 172
        Me.Add9.Text = "+"
        Me.Add9.UseVisualStyleBackColor = True
        '
        'Remove8
        '
        Me.Remove8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Remove8.Location = New System.Drawing.Point(49, 231)
        Me.Remove8.Margin = New System.Windows.Forms.Padding(2)
        Me.Remove8.Name = "Remove8"
        Me.Remove8.Size = New System.Drawing.Size(20, 22)
        Me.Remove8.TabIndex = 171
        Me.Remove8.Text = "-"
        Me.Remove8.UseVisualStyleBackColor = True
        '
        'Add8
        '
        Me.Add8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Add8.Location = New System.Drawing.Point(30, 231)
        Me.Add8.Margin = New System.Windows.Forms.Padding(2)
        Me.Add8.Name = "Add8"
        Me.Add8.Size = New System.Drawing.Size(20, 22)
        Me.Add8.TabIndex = 170
        Me.Add8.Text = "+"
        Me.Add8.UseVisualStyleBackColor = True
        '
        'Remove7
        '
        Me.Remove7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Remove7.Location = New System.Drawing.Point(49, 204)
        Me.Remove7.Margin = New System.Windows.Forms.Padding(2)
        Me.Remove7.Name = "Remove7"
        Me.Remove7.Size = New System.Drawing.Size(20, 22)
        Me.Remove7.TabIndex = 169
        Me.Remove7.Text = "-"
        Me.Remove7.UseVisualStyleBackColor = True
        '
        'Add7
        '
        Me.Add7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Add7.Location = New System.Drawing.Point(30, 204)
        Me.Add7.Margin = New System.Windows.Forms.Padding(2)
        Me.Add7.Name = "Add7"
        Me.Add7.Size = New System.Drawing.Size(20, 22)
        Me.Add7.TabIndex = 168
        Me.Add7.Text = "+"
        Me.Add7.UseVisualStyleBackColor = True
        '
        'Remove6
        '
        Me.Remove6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Remove6.Location = New System.Drawing.Point(49, 177)
        Me.Remove6.Margin = New System.Windows.Forms.Padding(2)
        Me.Remove6.Name = "Remove6"
        Me.Remove6.Size = New System.Drawing.Size(20, 22)
        Me.Remove6.TabIndex = 167
        Me.Remove6.Text = "-"
        Me.Remove6.UseVisualStyleBackColor = True
        '
        'Add6
        '
        Me.Add6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Add6.Location = New System.Drawing.Point(30, 177)
        Me.Add6.Margin = New System.Windows.Forms.Padding(2)
        Me.Add6.Name = "Add6"
        Me.Add6.Size = New System.Drawing.Size(20, 22)
        Me.Add6.TabIndex = 166
        Me.Add6.Text = "+"
        Me.Add6.UseVisualStyleBackColor = True
        '
        'Remove5
        '
        Me.Remove5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Remove5.Location = New System.Drawing.Point(49, 151)
        Me.Remove5.Margin = New System.Windows.Forms.Padding(2)
        Me.Remove5.Name = "Remove5"
        Me.Remove5.Size = New System.Drawing.Size(20, 22)
        Me.Remove5.TabIndex = 165
        Me.Remove5.Text = "-"
        Me.Remove5.UseVisualStyleBackColor = True
        '
        'Add5
        '
        Me.Add5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Add5.Location = New System.Drawing.Point(30, 151)
        Me.Add5.Margin = New System.Windows.Forms.Padding(2)
        Me.Add5.Name = "Add5"
        Me.Add5.Size = New System.Drawing.Size(20, 22)
        Me.Add5.TabIndex = 164
        Me.Add5.Text = "+"
        Me.Add5.UseVisualStyleBackColor = True
        '
        'Remove3
        '
        Me.Remove3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Remove3.Location = New System.Drawing.Point(49, 96)
        Me.Remove3.Margin = New System.Windows.Forms.Padding(2)
        Me.Remove3.Name = "Remove3"
        Me.Remove3.Size = New System.Drawing.Size(20, 22)
        Me.Remove3.TabIndex = 161
        Me.Remove3.Text = "-"
        Me.Remove3.UseVisualStyleBackColor = True
        '
        'Add3
        '
        Me.Add3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Add3.Location = New System.Drawing.Point(30, 96)
        Me.Add3.Margin = New System.Windows.Forms.Padding(2)
        Me.Add3.Name = "Add3"
        Me.Add3.Size = New System.Drawing.Size(20, 22)
        Me.Add3.TabIndex = 160
        Me.Add3.Text = "+"
        Me.Add3.UseVisualStyleBackColor = True
        '
        'Remove2
        '
        Me.Remove2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Remove2.Location = New System.Drawing.Point(49, 69)
        Me.Remove2.Margin = New System.Windows.Forms.Padding(2)
        Me.Remove2.Name = "Remove2"
        Me.Remove2.Size = New System.Drawing.Size(20, 22)
        Me.Remove2.TabIndex = 159
        Me.Remove2.Text = "-"
        Me.Remove2.UseVisualStyleBackColor = True
        '
        'Add2
        '
        Me.Add2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Add2.Location = New System.Drawing.Point(30, 69)
        Me.Add2.Margin = New System.Windows.Forms.Padding(2)
        Me.Add2.Name = "Add2"
        Me.Add2.Size = New System.Drawing.Size(20, 22)
        Me.Add2.TabIndex = 158
        Me.Add2.Text = "+"
        Me.Add2.UseVisualStyleBackColor = True
        '
        'Remove1
        '
        Me.Remove1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Remove1.Location = New System.Drawing.Point(49, 42)
        Me.Remove1.Margin = New System.Windows.Forms.Padding(2)
        Me.Remove1.Name = "Remove1"
        Me.Remove1.Size = New System.Drawing.Size(20, 22)
        Me.Remove1.TabIndex = 157
        Me.Remove1.Text = "-"
        Me.Remove1.UseVisualStyleBackColor = True
        '
        'Add1
        '
        Me.Add1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Add1.Location = New System.Drawing.Point(30, 42)
        Me.Add1.Margin = New System.Windows.Forms.Padding(2)
        Me.Add1.Name = "Add1"
        Me.Add1.Size = New System.Drawing.Size(20, 22)
        Me.Add1.TabIndex = 11
        Me.Add1.Text = "+"
        Me.Add1.UseVisualStyleBackColor = True
        '
        'ComboBoxCouche10
        '
        Me.ComboBoxCouche10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCouche10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxCouche10.FormattingEnabled = True
        Me.ComboBoxCouche10.Items.AddRange(New Object() {"Enrobé bitumineux", "Matériaux granulaire", "Sol", "Autre Couche"})
        Me.ComboBoxCouche10.Location = New System.Drawing.Point(74, 284)
        Me.ComboBoxCouche10.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxCouche10.Name = "ComboBoxCouche10"
        Me.ComboBoxCouche10.Size = New System.Drawing.Size(125, 25)
        Me.ComboBoxCouche10.TabIndex = 10
        '
        'NumericUpDownInterface5
        '
        Me.NumericUpDownInterface5.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownInterface5.DecimalPlaces = 1
        Me.NumericUpDownInterface5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownInterface5.ForeColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownInterface5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownInterface5.Location = New System.Drawing.Point(321, 151)
        Me.NumericUpDownInterface5.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDownInterface5.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownInterface5.Name = "NumericUpDownInterface5"
        Me.NumericUpDownInterface5.ReadOnly = True
        Me.NumericUpDownInterface5.Size = New System.Drawing.Size(50, 23)
        Me.NumericUpDownInterface5.TabIndex = 156
        Me.NumericUpDownInterface5.Visible = False
        '
        'NumericUpDownPoisson10
        '
        Me.NumericUpDownPoisson10.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownPoisson10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownPoisson10.ForeColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownPoisson10.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDownPoisson10.Location = New System.Drawing.Point(267, 286)
        Me.NumericUpDownPoisson10.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDownPoisson10.Maximum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDownPoisson10.Name = "NumericUpDownPoisson10"
        Me.NumericUpDownPoisson10.ReadOnly = True
        Me.NumericUpDownPoisson10.Size = New System.Drawing.Size(50, 23)
        Me.NumericUpDownPoisson10.TabIndex = 154
        '
        'NumericUpDownPoisson9
        '
        Me.NumericUpDownPoisson9.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownPoisson9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownPoisson9.ForeColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownPoisson9.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDownPoisson9.Location = New System.Drawing.Point(267, 259)
        Me.NumericUpDownPoisson9.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDownPoisson9.Maximum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDownPoisson9.Name = "NumericUpDownPoisson9"
        Me.NumericUpDownPoisson9.ReadOnly = True
        Me.NumericUpDownPoisson9.Size = New System.Drawing.Size(50, 23)
        Me.NumericUpDownPoisson9.TabIndex = 153
        '
        'NumericUpDownPoisson8
        '
        Me.NumericUpDownPoisson8.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownPoisson8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownPoisson8.ForeColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownPoisson8.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDownPoisson8.Location = New System.Drawing.Point(267, 232)
        Me.NumericUpDownPoisson8.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDownPoisson8.Maximum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDownPoisson8.Name = "NumericUpDownPoisson8"
        Me.NumericUpDownPoisson8.ReadOnly = True
        Me.NumericUpDownPoisson8.Size = New System.Drawing.Size(50, 23)
        Me.NumericUpDownPoisson8.TabIndex = 152
        '
        'NumericUpDownPoisson7
        '
        Me.NumericUpDownPoisson7.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownPoisson7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownPoisson7.ForeColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownPoisson7.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDownPoisson7.Location = New System.Drawing.Point(267, 205)
        Me.NumericUpDownPoisson7.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDownPoisson7.Maximum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDownPoisson7.Name = "NumericUpDownPoisson7"
        Me.NumericUpDownPoisson7.ReadOnly = True
        Me.NumericUpDownPoisson7.Size = New System.Drawing.Size(50, 23)
        Me.NumericUpDownPoisson7.TabIndex = 151
        '
        'NumericUpDownPoisson6
        '
        Me.NumericUpDownPoisson6.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownPoisson6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownPoisson6.ForeColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownPoisson6.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDownPoisson6.Location = New System.Drawing.Point(267, 178)
        Me.NumericUpDownPoisson6.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDownPoisson6.Maximum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDownPoisson6.Name = "NumericUpDownPoisson6"
        Me.NumericUpDownPoisson6.ReadOnly = True
        Me.NumericUpDownPoisson6.Size = New System.Drawing.Size(50, 23)
        Me.NumericUpDownPoisson6.TabIndex = 150
        '
        'NumericUpDownPoisson5
        '
        Me.NumericUpDownPoisson5.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownPoisson5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownPoisson5.ForeColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownPoisson5.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDownPoisson5.Location = New System.Drawing.Point(267, 151)
        Me.NumericUpDownPoisson5.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDownPoisson5.Maximum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDownPoisson5.Name = "NumericUpDownPoisson5"
        Me.NumericUpDownPoisson5.ReadOnly = True
        Me.NumericUpDownPoisson5.Size = New System.Drawing.Size(50, 23)
        Me.NumericUpDownPoisson5.TabIndex = 149
        '
        'NumericUpDownPoisson3
        '
        Me.NumericUpDownPoisson3.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownPoisson3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownPoisson3.ForeColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownPoisson3.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDownPoisson3.Location = New System.Drawing.Point(267, 97)
        Me.NumericUpDownPoisson3.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDownPoisson3.Maximum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDownPoisson3.Name = "NumericUpDownPoisson3"
        Me.NumericUpDownPoisson3.ReadOnly = True
        Me.NumericUpDownPoisson3.Size = New System.Drawing.Size(50, 23)
        Me.NumericUpDownPoisson3.TabIndex = 147
        '
        'NumericUpDownPoisson2
        '
        Me.NumericUpDownPoisson2.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownPoisson2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownPoisson2.ForeColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownPoisson2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDownPoisson2.Location = New System.Drawing.Point(267, 70)
        Me.NumericUpDownPoisson2.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDownPoisson2.Maximum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDownPoisson2.Name = "NumericUpDownPoisson2"
        Me.NumericUpDownPoisson2.ReadOnly = True
        Me.NumericUpDownPoisson2.Size = New System.Drawing.Size(50, 23)
        Me.NumericUpDownPoisson2.TabIndex = 146
        '
        'NumericUpDownPoisson1
        '
        Me.NumericUpDownPoisson1.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownPoisson1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownPoisson1.ForeColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownPoisson1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDownPoisson1.Location = New System.Drawing.Point(267, 42)
        Me.NumericUpDownPoisson1.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDownPoisson1.Maximum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDownPoisson1.Name = "NumericUpDownPoisson1"
        Me.NumericUpDownPoisson1.ReadOnly = True
        Me.NumericUpDownPoisson1.Size = New System.Drawing.Size(50, 23)
        Me.NumericUpDownPoisson1.TabIndex = 145
        '
        'NumericUpDownInterface10
        '
        Me.NumericUpDownInterface10.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownInterface10.DecimalPlaces = 1
        Me.NumericUpDownInterface10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownInterface10.ForeColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownInterface10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownInterface10.Location = New System.Drawing.Point(321, 286)
        Me.NumericUpDownInterface10.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDownInterface10.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownInterface10.Name = "NumericUpDownInterface10"
        Me.NumericUpDownInterface10.ReadOnly = True
        Me.NumericUpDownInterface10.Size = New System.Drawing.Size(50, 23)
        Me.NumericUpDownInterface10.TabIndex = 144
        Me.NumericUpDownInterface10.Visible = False
        '
        'NumericUpDownInterface9
        '
        Me.NumericUpDownInterface9.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownInterface9.DecimalPlaces = 1
        Me.NumericUpDownInterface9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownInterface9.ForeColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownInterface9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownInterface9.Location = New System.Drawing.Point(321, 259)
        Me.NumericUpDownInterface9.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDownInterface9.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownInterface9.Name = "NumericUpDownInterface9"
        Me.NumericUpDownInterface9.ReadOnly = True
        Me.NumericUpDownInterface9.Size = New System.Drawing.Size(50, 23)
        Me.NumericUpDownInterface9.TabIndex = 143
        Me.NumericUpDownInterface9.Visible = False
        '
        'NumericUpDownInterface8
        '
        Me.NumericUpDownInterface8.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownInterface8.DecimalPlaces = 1
        Me.NumericUpDownInterface8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownInterface8.ForeColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownInterface8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownInterface8.Location = New System.Drawing.Point(321, 232)
        Me.NumericUpDownInterface8.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDownInterface8.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownInterface8.Name = "NumericUpDownInterface8"
        Me.NumericUpDownInterface8.ReadOnly = True
        Me.NumericUpDownInterface8.Size = New System.Drawing.Size(50, 23)
        Me.NumericUpDownInterface8.TabIndex = 142
        Me.NumericUpDownInterface8.Visible = False
        '
        'NumericUpDownInterface7
        '
        Me.NumericUpDownInterface7.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownInterface7.DecimalPlaces = 1
        Me.NumericUpDownInterface7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownInterface7.ForeColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownInterface7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownInterface7.Location = New System.Drawing.Point(321, 205)
        Me.NumericUpDownInterface7.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDownInterface7.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownInterface7.Name = "NumericUpDownInterface7"
        Me.NumericUpDownInterface7.ReadOnly = True
        Me.NumericUpDownInterface7.Size = New System.Drawing.Size(50, 23)
        Me.NumericUpDownInterface7.TabIndex = 141
        Me.NumericUpDownInterface7.Visible = False
        '
        'NumericUpDownInterface6
        '
        Me.NumericUpDownInterface6.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownInterface6.DecimalPlaces = 1
        Me.NumericUpDownInterface6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownInterface6.ForeColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownInterface6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownInterface6.Location = New System.Drawing.Point(321, 178)
        Me.NumericUpDownInterface6.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDownInterface6.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownInterface6.Name = "NumericUpDownInterface6"
        Me.NumericUpDownInterface6.ReadOnly = True
        Me.NumericUpDownInterface6.Size = New System.Drawing.Size(50, 23)
        Me.NumericUpDownInterface6.TabIndex = 140
        Me.NumericUpDownInterface6.Visible = False
        '
        'NumericUpDownInterface3
        '
        Me.NumericUpDownInterface3.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownInterface3.DecimalPlaces = 1
        Me.NumericUpDownInterface3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownInterface3.ForeColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownInterface3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownInterface3.Location = New System.Drawing.Point(321, 97)
        Me.NumericUpDownInterface3.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDownInterface3.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownInterface3.Name = "NumericUpDownInterface3"
        Me.NumericUpDownInterface3.ReadOnly = True
        Me.NumericUpDownInterface3.Size = New System.Drawing.Size(50, 23)
        Me.NumericUpDownInterface3.TabIndex = 137
        Me.NumericUpDownInterface3.Visible = False
        '
        'NumericUpDownInterface2
        '
        Me.NumericUpDownInterface2.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownInterface2.DecimalPlaces = 1
        Me.NumericUpDownInterface2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownInterface2.ForeColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownInterface2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownInterface2.Location = New System.Drawing.Point(321, 70)
        Me.NumericUpDownInterface2.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDownInterface2.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownInterface2.Name = "NumericUpDownInterface2"
        Me.NumericUpDownInterface2.ReadOnly = True
        Me.NumericUpDownInterface2.Size = New System.Drawing.Size(50, 23)
        Me.NumericUpDownInterface2.TabIndex = 136
        Me.NumericUpDownInterface2.Visible = False
        '
        'NumericUpDownInterface1
        '
        Me.NumericUpDownInterface1.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownInterface1.DecimalPlaces = 1
        Me.NumericUpDownInterface1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownInterface1.ForeColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownInterface1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownInterface1.Location = New System.Drawing.Point(321, 42)
        Me.NumericUpDownInterface1.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDownInterface1.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownInterface1.Name = "NumericUpDownInterface1"
        Me.NumericUpDownInterface1.ReadOnly = True
        Me.NumericUpDownInterface1.Size = New System.Drawing.Size(50, 23)
        Me.NumericUpDownInterface1.TabIndex = 135
        Me.NumericUpDownInterface1.Visible = False
        '
        'NumericUpDownEpaisseur10
        '
        Me.NumericUpDownEpaisseur10.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownEpaisseur10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownEpaisseur10.ForeColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownEpaisseur10.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownEpaisseur10.Location = New System.Drawing.Point(203, 285)
        Me.NumericUpDownEpaisseur10.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDownEpaisseur10.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.NumericUpDownEpaisseur10.Name = "NumericUpDownEpaisseur10"
        Me.NumericUpDownEpaisseur10.ReadOnly = True
        Me.NumericUpDownEpaisseur10.Size = New System.Drawing.Size(60, 23)
        Me.NumericUpDownEpaisseur10.TabIndex = 134
        Me.NumericUpDownEpaisseur10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownEpaisseur9
        '
        Me.NumericUpDownEpaisseur9.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownEpaisseur9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownEpaisseur9.ForeColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownEpaisseur9.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownEpaisseur9.Location = New System.Drawing.Point(203, 258)
        Me.NumericUpDownEpaisseur9.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDownEpaisseur9.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.NumericUpDownEpaisseur9.Name = "NumericUpDownEpaisseur9"
        Me.NumericUpDownEpaisseur9.ReadOnly = True
        Me.NumericUpDownEpaisseur9.Size = New System.Drawing.Size(60, 23)
        Me.NumericUpDownEpaisseur9.TabIndex = 133
        Me.NumericUpDownEpaisseur9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownEpaisseur8
        '
        Me.NumericUpDownEpaisseur8.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownEpaisseur8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownEpaisseur8.ForeColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownEpaisseur8.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownEpaisseur8.Location = New System.Drawing.Point(203, 231)
        Me.NumericUpDownEpaisseur8.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDownEpaisseur8.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.NumericUpDownEpaisseur8.Name = "NumericUpDownEpaisseur8"
        Me.NumericUpDownEpaisseur8.ReadOnly = True
        Me.NumericUpDownEpaisseur8.Size = New System.Drawing.Size(60, 23)
        Me.NumericUpDownEpaisseur8.TabIndex = 132
        Me.NumericUpDownEpaisseur8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownEpaisseur7
        '
        Me.NumericUpDownEpaisseur7.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownEpaisseur7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownEpaisseur7.ForeColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownEpaisseur7.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownEpaisseur7.Location = New System.Drawing.Point(203, 204)
        Me.NumericUpDownEpaisseur7.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDownEpaisseur7.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.NumericUpDownEpaisseur7.Name = "NumericUpDownEpaisseur7"
        Me.NumericUpDownEpaisseur7.ReadOnly = True
        Me.NumericUpDownEpaisseur7.Size = New System.Drawing.Size(60, 23)
        Me.NumericUpDownEpaisseur7.TabIndex = 131
        Me.NumericUpDownEpaisseur7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownEpaisseur6
        '
        Me.NumericUpDownEpaisseur6.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownEpaisseur6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownEpaisseur6.ForeColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownEpaisseur6.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownEpaisseur6.Location = New System.Drawing.Point(203, 177)
        Me.NumericUpDownEpaisseur6.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDownEpaisseur6.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.NumericUpDownEpaisseur6.Name = "NumericUpDownEpaisseur6"
        Me.NumericUpDownEpaisseur6.ReadOnly = True
        Me.NumericUpDownEpaisseur6.Size = New System.Drawing.Size(60, 23)
        Me.NumericUpDownEpaisseur6.TabIndex = 130
        Me.NumericUpDownEpaisseur6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownEpaisseur5
        '
        Me.NumericUpDownEpaisseur5.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownEpaisseur5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownEpaisseur5.ForeColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownEpaisseur5.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownEpaisseur5.Location = New System.Drawing.Point(203, 150)
        Me.NumericUpDownEpaisseur5.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDownEpaisseur5.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.NumericUpDownEpaisseur5.Name = "NumericUpDownEpaisseur5"
        Me.NumericUpDownEpaisseur5.ReadOnly = True
        Me.NumericUpDownEpaisseur5.Size = New System.Drawing.Size(60, 23)
        Me.NumericUpDownEpaisseur5.TabIndex = 129
        Me.NumericUpDownEpaisseur5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownEpaisseur5.Value = New Decimal(New Integer() {25, 0, 0, 0})
        '
        'NumericUpDownEpaisseur3
        '
        Me.NumericUpDownEpaisseur3.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownEpaisseur3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownEpaisseur3.ForeColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownEpaisseur3.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownEpaisseur3.Location = New System.Drawing.Point(203, 96)
        Me.NumericUpDownEpaisseur3.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDownEpaisseur3.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.NumericUpDownEpaisseur3.Name = "NumericUpDownEpaisseur3"
        Me.NumericUpDownEpaisseur3.ReadOnly = True
        Me.NumericUpDownEpaisseur3.Size = New System.Drawing.Size(60, 23)
        Me.NumericUpDownEpaisseur3.TabIndex = 127
        Me.NumericUpDownEpaisseur3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownEpaisseur3.Value = New Decimal(New Integer() {25, 0, 0, 0})
        '
        'NumericUpDownEpaisseur2
        '
        Me.NumericUpDownEpaisseur2.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownEpaisseur2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownEpaisseur2.ForeColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownEpaisseur2.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownEpaisseur2.Location = New System.Drawing.Point(203, 69)
        Me.NumericUpDownEpaisseur2.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDownEpaisseur2.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.NumericUpDownEpaisseur2.Name = "NumericUpDownEpaisseur2"
        Me.NumericUpDownEpaisseur2.ReadOnly = True
        Me.NumericUpDownEpaisseur2.Size = New System.Drawing.Size(60, 23)
        Me.NumericUpDownEpaisseur2.TabIndex = 126
        Me.NumericUpDownEpaisseur2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownEpaisseur2.Value = New Decimal(New Integer() {25, 0, 0, 0})
        '
        'NumericUpDownEpaisseur1
        '
        Me.NumericUpDownEpaisseur1.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownEpaisseur1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownEpaisseur1.ForeColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownEpaisseur1.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownEpaisseur1.Location = New System.Drawing.Point(203, 42)
        Me.NumericUpDownEpaisseur1.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDownEpaisseur1.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.NumericUpDownEpaisseur1.Name = "NumericUpDownEpaisseur1"
        Me.NumericUpDownEpaisseur1.ReadOnly = True
        Me.NumericUpDownEpaisseur1.Size = New System.Drawing.Size(60, 23)
        Me.NumericUpDownEpaisseur1.TabIndex = 125
        Me.NumericUpDownEpaisseur1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownEpaisseur1.Value = New Decimal(New Integer() {25, 0, 0, 0})
        '
        'LabelInterface
        '
        Me.LabelInterface.BackColor = System.Drawing.Color.Transparent
        Me.LabelInterface.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInterface.Location = New System.Drawing.Point(311, 13)
        Me.LabelInterface.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelInterface.Name = "LabelInterface"
        Me.LabelInterface.Size = New System.Drawing.Size(70, 27)
        Me.LabelInterface.TabIndex = 124
        Me.LabelInterface.Text = "Interface"
        Me.LabelInterface.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelInterface.Visible = False
        '
        'LabelEpaisseur
        '
        Me.LabelEpaisseur.BackColor = System.Drawing.Color.Transparent
        Me.LabelEpaisseur.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEpaisseur.Location = New System.Drawing.Point(198, 12)
        Me.LabelEpaisseur.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelEpaisseur.Name = "LabelEpaisseur"
        Me.LabelEpaisseur.Size = New System.Drawing.Size(70, 27)
        Me.LabelEpaisseur.TabIndex = 113
        Me.LabelEpaisseur.Text = "Epaisseur" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(mm)"
        Me.LabelEpaisseur.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelPoisson
        '
        Me.LabelPoisson.BackColor = System.Drawing.Color.Transparent
        Me.LabelPoisson.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPoisson.Location = New System.Drawing.Point(273, 12)
        Me.LabelPoisson.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelPoisson.Name = "LabelPoisson"
        Me.LabelPoisson.Size = New System.Drawing.Size(38, 27)
        Me.LabelPoisson.TabIndex = 102
        Me.LabelPoisson.Text = "μ"
        Me.LabelPoisson.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMateriau
        '
        Me.LabelMateriau.BackColor = System.Drawing.Color.Transparent
        Me.LabelMateriau.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMateriau.Location = New System.Drawing.Point(90, 12)
        Me.LabelMateriau.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelMateriau.Name = "LabelMateriau"
        Me.LabelMateriau.Size = New System.Drawing.Size(93, 27)
        Me.LabelMateriau.TabIndex = 89
        Me.LabelMateriau.Text = "Matériau"
        Me.LabelMateriau.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBoxCouche9
        '
        Me.ComboBoxCouche9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCouche9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxCouche9.FormattingEnabled = True
        Me.ComboBoxCouche9.Items.AddRange(New Object() {"Enrobé bitumineux", "Matériaux granulaire", "Sol", "Autre Couche"})
        Me.ComboBoxCouche9.Location = New System.Drawing.Point(74, 257)
        Me.ComboBoxCouche9.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxCouche9.Name = "ComboBoxCouche9"
        Me.ComboBoxCouche9.Size = New System.Drawing.Size(125, 25)
        Me.ComboBoxCouche9.TabIndex = 9
        '
        'ComboBoxCouche8
        '
        Me.ComboBoxCouche8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCouche8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxCouche8.FormattingEnabled = True
        Me.ComboBoxCouche8.Items.AddRange(New Object() {"Enrobé bitumineux", "Matériaux granulaire", "Sol", "Autre Couche"})
        Me.ComboBoxCouche8.Location = New System.Drawing.Point(74, 230)
        Me.ComboBoxCouche8.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxCouche8.Name = "ComboBoxCouche8"
        Me.ComboBoxCouche8.Size = New System.Drawing.Size(125, 25)
        Me.ComboBoxCouche8.TabIndex = 8
        '
        'ComboBoxCouche7
        '
        Me.ComboBoxCouche7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCouche7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxCouche7.FormattingEnabled = True
        Me.ComboBoxCouche7.Items.AddRange(New Object() {"Enrobé bitumineux", "Matériaux granulaire", "Sol", "Autre Couche"})
        Me.ComboBoxCouche7.Location = New System.Drawing.Point(74, 203)
        Me.ComboBoxCouche7.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxCouche7.Name = "ComboBoxCouche7"
        Me.ComboBoxCouche7.Size = New System.Drawing.Size(125, 25)
        Me.ComboBoxCouche7.TabIndex = 7
        '
        'ComboBoxCouche6
        '
        Me.ComboBoxCouche6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCouche6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxCouche6.FormattingEnabled = True
        Me.ComboBoxCouche6.Items.AddRange(New Object() {"Enrobé bitumineux", "Matériaux granulaire", "Sol", "Autre Couche"})
        Me.ComboBoxCouche6.Location = New System.Drawing.Point(74, 176)
        Me.ComboBoxCouche6.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxCouche6.Name = "ComboBoxCouche6"
        Me.ComboBoxCouche6.Size = New System.Drawing.Size(125, 25)
        Me.ComboBoxCouche6.TabIndex = 6
        '
        'ComboBoxCouche5
        '
        Me.ComboBoxCouche5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCouche5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxCouche5.FormattingEnabled = True
        Me.ComboBoxCouche5.Items.AddRange(New Object() {"Enrobé bitumineux", "Matériaux granulaire", "Sol", "Autre Couche"})
        Me.ComboBoxCouche5.Location = New System.Drawing.Point(74, 149)
        Me.ComboBoxCouche5.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxCouche5.Name = "ComboBoxCouche5"
        Me.ComboBoxCouche5.Size = New System.Drawing.Size(125, 25)
        Me.ComboBoxCouche5.TabIndex = 5
        '
        'ComboBoxCouche3
        '
        Me.ComboBoxCouche3.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxCouche3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxCouche3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCouche3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxCouche3.FormattingEnabled = True
        Me.ComboBoxCouche3.Items.AddRange(New Object() {"Enrobé bitumineux", "Matériaux granulaire", "Sol", "Autre Couche"})
        Me.ComboBoxCouche3.Location = New System.Drawing.Point(74, 95)
        Me.ComboBoxCouche3.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxCouche3.Name = "ComboBoxCouche3"
        Me.ComboBoxCouche3.Size = New System.Drawing.Size(125, 25)
        Me.ComboBoxCouche3.TabIndex = 3
        '
        'ComboBoxCouche2
        '
        Me.ComboBoxCouche2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCouche2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxCouche2.FormattingEnabled = True
        Me.ComboBoxCouche2.Items.AddRange(New Object() {"Enrobé bitumineux", "Matériaux granulaire", "Sol", "Autre Couche"})
        Me.ComboBoxCouche2.Location = New System.Drawing.Point(74, 68)
        Me.ComboBoxCouche2.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxCouche2.Name = "ComboBoxCouche2"
        Me.ComboBoxCouche2.Size = New System.Drawing.Size(125, 25)
        Me.ComboBoxCouche2.TabIndex = 2
        '
        'ComboBoxCouche1
        '
        Me.ComboBoxCouche1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCouche1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxCouche1.FormattingEnabled = True
        Me.ComboBoxCouche1.Items.AddRange(New Object() {"Enrobé bitumineux", "Matériaux granulaire", "Sol", "Autre Couche"})
        Me.ComboBoxCouche1.Location = New System.Drawing.Point(74, 41)
        Me.ComboBoxCouche1.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxCouche1.Name = "ComboBoxCouche1"
        Me.ComboBoxCouche1.Size = New System.Drawing.Size(125, 25)
        Me.ComboBoxCouche1.TabIndex = 1
        '
        'Button3
        '
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(4, 96)
        Me.Button3.Margin = New System.Windows.Forms.Padding(2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(385, 23)
        Me.Button3.TabIndex = 179
        Me.Button3.Text = "3"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(4, 69)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(385, 23)
        Me.Button2.TabIndex = 179
        Me.Button2.Text = "2"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(4, 42)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(385, 23)
        Me.Button1.TabIndex = 179
        Me.Button1.Text = "1"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(4, 150)
        Me.Button5.Margin = New System.Windows.Forms.Padding(2)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(385, 23)
        Me.Button5.TabIndex = 180
        Me.Button5.Text = "5"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(4, 285)
        Me.Button10.Margin = New System.Windows.Forms.Padding(2)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(385, 23)
        Me.Button10.TabIndex = 181
        Me.Button10.Text = "10"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(4, 258)
        Me.Button9.Margin = New System.Windows.Forms.Padding(2)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(385, 23)
        Me.Button9.TabIndex = 181
        Me.Button9.Text = "9"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(4, 231)
        Me.Button8.Margin = New System.Windows.Forms.Padding(2)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(385, 23)
        Me.Button8.TabIndex = 181
        Me.Button8.Text = "8"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(4, 204)
        Me.Button7.Margin = New System.Windows.Forms.Padding(2)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(385, 23)
        Me.Button7.TabIndex = 181
        Me.Button7.Text = "7"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(4, 177)
        Me.Button6.Margin = New System.Windows.Forms.Padding(2)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(385, 23)
        Me.Button6.TabIndex = 181
        Me.Button6.Text = "6"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(4, 123)
        Me.Button4.Margin = New System.Windows.Forms.Padding(2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(385, 23)
        Me.Button4.TabIndex = 180
        Me.Button4.Text = "4"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Tab1
        '
        Me.Tab1.AutoScroll = True
        Me.Tab1.BackColor = System.Drawing.SystemColors.Control
        Me.Tab1.Location = New System.Drawing.Point(4, 24)
        Me.Tab1.Margin = New System.Windows.Forms.Padding(2)
        Me.Tab1.Name = "Tab1"
        Me.Tab1.Padding = New System.Windows.Forms.Padding(2)
        Me.Tab1.Size = New System.Drawing.Size(672, 682)
        Me.Tab1.TabIndex = 0
        Me.Tab1.Text = "Couche 1"
        '
        'TabCouche
        '
        Me.TabCouche.Controls.Add(Me.Tab1)
        Me.TabCouche.Controls.Add(Me.Tab2)
        Me.TabCouche.Controls.Add(Me.Tab3)
        Me.TabCouche.Controls.Add(Me.Tab4)
        Me.TabCouche.Controls.Add(Me.Tab5)
        Me.TabCouche.Controls.Add(Me.Tab6)
        Me.TabCouche.Controls.Add(Me.Tab7)
        Me.TabCouche.Controls.Add(Me.Tab8)
        Me.TabCouche.Controls.Add(Me.Tab9)
        Me.TabCouche.Controls.Add(Me.Tab10)
        Me.TabCouche.Location = New System.Drawing.Point(408, 0)
        Me.TabCouche.Margin = New System.Windows.Forms.Padding(2)
        Me.TabCouche.Name = "TabCouche"
        Me.TabCouche.Padding = New System.Drawing.Point(10, 2)
        Me.TabCouche.SelectedIndex = 0
        Me.TabCouche.Size = New System.Drawing.Size(680, 710)
        Me.TabCouche.TabIndex = 82
        '
        'Tab2
        '
        Me.Tab2.AutoScroll = True
        Me.Tab2.BackColor = System.Drawing.SystemColors.Control
        Me.Tab2.Location = New System.Drawing.Point(4, 20)
        Me.Tab2.Margin = New System.Windows.Forms.Padding(2)
        Me.Tab2.Name = "Tab2"
        Me.Tab2.Padding = New System.Windows.Forms.Padding(2)
        Me.Tab2.Size = New System.Drawing.Size(672, 686)
        Me.Tab2.TabIndex = 1
        Me.Tab2.Text = "Couche 2"
        '
        'Tab3
        '
        Me.Tab3.AutoScroll = True
        Me.Tab3.BackColor = System.Drawing.SystemColors.Control
        Me.Tab3.Location = New System.Drawing.Point(4, 20)
        Me.Tab3.Margin = New System.Windows.Forms.Padding(2)
        Me.Tab3.Name = "Tab3"
        Me.Tab3.Padding = New System.Windows.Forms.Padding(2)
        Me.Tab3.Size = New System.Drawing.Size(672, 686)
        Me.Tab3.TabIndex = 2
        Me.Tab3.Text = "Couche 3"
        '
        'Tab4
        '
        Me.Tab4.AutoScroll = True
        Me.Tab4.BackColor = System.Drawing.SystemColors.Control
        Me.Tab4.Location = New System.Drawing.Point(4, 20)
        Me.Tab4.Margin = New System.Windows.Forms.Padding(2)
        Me.Tab4.Name = "Tab4"
        Me.Tab4.Size = New System.Drawing.Size(672, 686)
        Me.Tab4.TabIndex = 3
        Me.Tab4.Text = "Couche 4"
        '
        'Tab5
        '
        Me.Tab5.AutoScroll = True
        Me.Tab5.BackColor = System.Drawing.SystemColors.Control
        Me.Tab5.Location = New System.Drawing.Point(4, 20)
        Me.Tab5.Margin = New System.Windows.Forms.Padding(2)
        Me.Tab5.Name = "Tab5"
        Me.Tab5.Size = New System.Drawing.Size(672, 686)
        Me.Tab5.TabIndex = 4
        Me.Tab5.Text = "Couche 5"
        '
        'Tab6
        '
        Me.Tab6.AutoScroll = True
        Me.Tab6.BackColor = System.Drawing.SystemColors.Control
        Me.Tab6.Location = New System.Drawing.Point(4, 20)
        Me.Tab6.Margin = New System.Windows.Forms.Padding(2)
        Me.Tab6.Name = "Tab6"
        Me.Tab6.Size = New System.Drawing.Size(672, 686)
        Me.Tab6.TabIndex = 5
        Me.Tab6.Text = "Couche 6"
        '
        'Tab7
        '
        Me.Tab7.AutoScroll = True
        Me.Tab7.BackColor = System.Drawing.SystemColors.Control
        Me.Tab7.Location = New System.Drawing.Point(4, 20)
        Me.Tab7.Margin = New System.Windows.Forms.Padding(2)
        Me.Tab7.Name = "Tab7"
        Me.Tab7.Size = New System.Drawing.Size(672, 686)
        Me.Tab7.TabIndex = 6
        Me.Tab7.Text = "Couche 7"
        '
        'Tab8
        '
        Me.Tab8.AutoScroll = True
        Me.Tab8.BackColor = System.Drawing.SystemColors.Control
        Me.Tab8.Location = New System.Drawing.Point(4, 20)
        Me.Tab8.Margin = New System.Windows.Forms.Padding(2)
        Me.Tab8.Name = "Tab8"
        Me.Tab8.Size = New System.Drawing.Size(672, 686)
        Me.Tab8.TabIndex = 7
        Me.Tab8.Text = "Couche 8"
        '
        'Tab9
        '
        Me.Tab9.AutoScroll = True
        Me.Tab9.BackColor = System.Drawing.SystemColors.Control
        Me.Tab9.Location = New System.Drawing.Point(4, 20)
        Me.Tab9.Margin = New System.Windows.Forms.Padding(2)
        Me.Tab9.Name = "Tab9"
        Me.Tab9.Size = New System.Drawing.Size(672, 686)
        Me.Tab9.TabIndex = 8
        Me.Tab9.Text = "Couche 9"
        '
        'Tab10
        '
        Me.Tab10.AutoScroll = True
        Me.Tab10.BackColor = System.Drawing.SystemColors.Control
        Me.Tab10.Location = New System.Drawing.Point(4, 20)
        Me.Tab10.Margin = New System.Windows.Forms.Padding(2)
        Me.Tab10.Name = "Tab10"
        Me.Tab10.Size = New System.Drawing.Size(672, 686)
        Me.Tab10.TabIndex = 9
        Me.Tab10.Text = "Couche 10"
        '
        'GroupBoxInformation
        '
        Me.GroupBoxInformation.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBoxInformation.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxInformation.Controls.Add(Me.CheckInterface)
        Me.GroupBoxInformation.Controls.Add(Me.LabelEpaisseurRecommandation)
        Me.GroupBoxInformation.Controls.Add(Me.LabelErreur8)
        Me.GroupBoxInformation.Controls.Add(Me.LabelErreur7)
        Me.GroupBoxInformation.Controls.Add(Me.LabelErreur6)
        Me.GroupBoxInformation.Controls.Add(Me.LabelErreur5)
        Me.GroupBoxInformation.Controls.Add(Me.LabelErreur4)
        Me.GroupBoxInformation.Controls.Add(Me.LabelErreur3)
        Me.GroupBoxInformation.Controls.Add(Me.LabelErreur2)
        Me.GroupBoxInformation.Controls.Add(Me.LabelErreur1)
        Me.GroupBoxInformation.Controls.Add(Me.LabelErreur)
        Me.GroupBoxInformation.Controls.Add(Me.LabelEpaisseurDerniereCouche)
        Me.GroupBoxInformation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxInformation.Location = New System.Drawing.Point(5, 353)
        Me.GroupBoxInformation.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxInformation.Name = "GroupBoxInformation"
        Me.GroupBoxInformation.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxInformation.Size = New System.Drawing.Size(390, 325)
        Me.GroupBoxInformation.TabIndex = 83
        Me.GroupBoxInformation.TabStop = False
        Me.GroupBoxInformation.Text = "Information"
        '
        'CheckInterface
        '
        Me.CheckInterface.AutoSize = True
        Me.CheckInterface.Checked = True
        Me.CheckInterface.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckInterface.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckInterface.Location = New System.Drawing.Point(6, 17)
        Me.CheckInterface.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckInterface.Name = "CheckInterface"
        Me.CheckInterface.Size = New System.Drawing.Size(380, 21)
        Me.CheckInterface.TabIndex = 176
        Me.CheckInterface.Text = "Toutes les couches sont parfaitement collées ensemble"
        Me.CheckInterface.UseVisualStyleBackColor = True
        '
        'LabelEpaisseurRecommandation
        '
        Me.LabelEpaisseurRecommandation.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelEpaisseurRecommandation.AutoSize = True
        Me.LabelEpaisseurRecommandation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEpaisseurRecommandation.Location = New System.Drawing.Point(12, 65)
        Me.LabelEpaisseurRecommandation.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelEpaisseurRecommandation.Name = "LabelEpaisseurRecommandation"
        Me.LabelEpaisseurRecommandation.Size = New System.Drawing.Size(584, 34)
        Me.LabelEpaisseurRecommandation.TabIndex = 10
        Me.LabelEpaisseurRecommandation.Text = "- Les épaisseurs en rouge ne suivent pas les recommandations du ministère des tran" & _
    "sports" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  en ce qui concerne les épaisseurs de pose."
        '
        'LabelErreur8
        '
        Me.LabelErreur8.AutoSize = True
        Me.LabelErreur8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelErreur8.Location = New System.Drawing.Point(25, 292)
        Me.LabelErreur8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelErreur8.Name = "LabelErreur8"
        Me.LabelErreur8.Size = New System.Drawing.Size(91, 17)
        Me.LabelErreur8.TabIndex = 9
        Me.LabelErreur8.Text = "LabelErreur8"
        Me.LabelErreur8.Visible = False
        '
        'LabelErreur7
        '
        Me.LabelErreur7.AutoSize = True
        Me.LabelErreur7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelErreur7.Location = New System.Drawing.Point(25, 269)
        Me.LabelErreur7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelErreur7.Name = "LabelErreur7"
        Me.LabelErreur7.Size = New System.Drawing.Size(91, 17)
        Me.LabelErreur7.TabIndex = 8
        Me.LabelErreur7.Text = "LabelErreur7"
        Me.LabelErreur7.Visible = False
        '
        'LabelErreur6
        '
        Me.LabelErreur6.AutoSize = True
        Me.LabelErreur6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelErreur6.Location = New System.Drawing.Point(25, 246)
        Me.LabelErreur6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelErreur6.Name = "LabelErreur6"
        Me.LabelErreur6.Size = New System.Drawing.Size(91, 17)
        Me.LabelErreur6.TabIndex = 7
        Me.LabelErreur6.Text = "LabelErreur6"
        Me.LabelErreur6.Visible = False
        '
        'LabelErreur5
        '
        Me.LabelErreur5.AutoSize = True
        Me.LabelErreur5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelErreur5.Location = New System.Drawing.Point(25, 223)
        Me.LabelErreur5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelErreur5.Name = "LabelErreur5"
        Me.LabelErreur5.Size = New System.Drawing.Size(91, 17)
        Me.LabelErreur5.TabIndex = 6
        Me.LabelErreur5.Text = "LabelErreur5"
        Me.LabelErreur5.Visible = False
        '
        'LabelErreur4
        '
        Me.LabelErreur4.AutoSize = True
        Me.LabelErreur4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelErreur4.Location = New System.Drawing.Point(25, 200)
        Me.LabelErreur4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelErreur4.Name = "LabelErreur4"
        Me.LabelErreur4.Size = New System.Drawing.Size(91, 17)
        Me.LabelErreur4.TabIndex = 5
        Me.LabelErreur4.Text = "LabelErreur4"
        Me.LabelErreur4.Visible = False
        '
        'LabelErreur3
        '
        Me.LabelErreur3.AutoSize = True
        Me.LabelErreur3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelErreur3.Location = New System.Drawing.Point(25, 177)
        Me.LabelErreur3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelErreur3.Name = "LabelErreur3"
        Me.LabelErreur3.Size = New System.Drawing.Size(91, 17)
        Me.LabelErreur3.TabIndex = 4
        Me.LabelErreur3.Text = "LabelErreur3"
        Me.LabelErreur3.Visible = False
        '
        'LabelErreur2
        '
        Me.LabelErreur2.AutoSize = True
        Me.LabelErreur2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelErreur2.Location = New System.Drawing.Point(25, 154)
        Me.LabelErreur2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelErreur2.Name = "LabelErreur2"
        Me.LabelErreur2.Size = New System.Drawing.Size(91, 17)
        Me.LabelErreur2.TabIndex = 3
        Me.LabelErreur2.Text = "LabelErreur2"
        Me.LabelErreur2.Visible = False
        '
        'LabelErreur1
        '
        Me.LabelErreur1.AutoSize = True
        Me.LabelErreur1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelErreur1.Location = New System.Drawing.Point(25, 131)
        Me.LabelErreur1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelErreur1.Name = "LabelErreur1"
        Me.LabelErreur1.Size = New System.Drawing.Size(91, 17)
        Me.LabelErreur1.TabIndex = 2
        Me.LabelErreur1.Text = "LabelErreur1"
        Me.LabelErreur1.Visible = False
        '
        'LabelErreur
        '
        Me.LabelErreur.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelErreur.AutoSize = True
        Me.LabelErreur.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelErreur.Location = New System.Drawing.Point(12, 105)
        Me.LabelErreur.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelErreur.Name = "LabelErreur"
        Me.LabelErreur.Size = New System.Drawing.Size(597, 17)
        Me.LabelErreur.TabIndex = 1
        Me.LabelErreur.Text = "- Des erreurs sont apparues lors de la vérification des paramètres matériaux veui" & _
    "llez corriger:"
        Me.LabelErreur.Visible = False
        '
        'LabelEpaisseurDerniereCouche
        '
        Me.LabelEpaisseurDerniereCouche.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelEpaisseurDerniereCouche.AutoSize = True
        Me.LabelEpaisseurDerniereCouche.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEpaisseurDerniereCouche.Location = New System.Drawing.Point(12, 42)
        Me.LabelEpaisseurDerniereCouche.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelEpaisseurDerniereCouche.Name = "LabelEpaisseurDerniereCouche"
        Me.LabelEpaisseurDerniereCouche.Size = New System.Drawing.Size(377, 17)
        Me.LabelEpaisseurDerniereCouche.TabIndex = 0
        Me.LabelEpaisseurDerniereCouche.Text = "- L'épaisseur de la dernière couche doit etre égale à 0 mm"
        '
        'TextBoxVa
        '
        Me.TextBoxVa.Location = New System.Drawing.Point(278, 389)
        Me.TextBoxVa.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBoxVa.Name = "TextBoxVa"
        Me.TextBoxVa.Size = New System.Drawing.Size(58, 23)
        Me.TextBoxVa.TabIndex = 84
        '
        'TextBoxVb
        '
        Me.TextBoxVb.Location = New System.Drawing.Point(278, 403)
        Me.TextBoxVb.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBoxVb.Name = "TextBoxVb"
        Me.TextBoxVb.Size = New System.Drawing.Size(58, 23)
        Me.TextBoxVb.TabIndex = 85
        '
        'TextBoxHmin
        '
        Me.TextBoxHmin.Location = New System.Drawing.Point(278, 389)
        Me.TextBoxHmin.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBoxHmin.Name = "TextBoxHmin"
        Me.TextBoxHmin.Size = New System.Drawing.Size(58, 23)
        Me.TextBoxHmin.TabIndex = 84
        '
        'TextBoxHmax
        '
        Me.TextBoxHmax.Location = New System.Drawing.Point(278, 403)
        Me.TextBoxHmax.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBoxHmax.Name = "TextBoxHmax"
        Me.TextBoxHmax.Size = New System.Drawing.Size(58, 23)
        Me.TextBoxHmax.TabIndex = 85
        '
        'MenuStrip1
        '
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FichierToolStripMenuItem, Me.AideToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(3, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(1093, 28)
        Me.MenuStrip1.TabIndex = 86
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FichierToolStripMenuItem
        '
        Me.FichierToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NouveauToolStripMenuItem, Me.OuvrirToolStripMenuItem, Me.EnregistrerToolStripMenuItem, Me.toolStripSeparator1, Me.QuitterToolStripMenuItem})
        Me.FichierToolStripMenuItem.Name = "FichierToolStripMenuItem"
        Me.FichierToolStripMenuItem.Size = New System.Drawing.Size(64, 24)
        Me.FichierToolStripMenuItem.Text = "&Fichier"
        '
        'NouveauToolStripMenuItem
        '
        Me.NouveauToolStripMenuItem.Image = CType(resources.GetObject("NouveauToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NouveauToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NouveauToolStripMenuItem.Name = "NouveauToolStripMenuItem"
        Me.NouveauToolStripMenuItem.Size = New System.Drawing.Size(180, 26)
        Me.NouveauToolStripMenuItem.Text = "Nouvelle M5"
        '
        'OuvrirToolStripMenuItem
        '
        Me.OuvrirToolStripMenuItem.Image = CType(resources.GetObject("OuvrirToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OuvrirToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OuvrirToolStripMenuItem.Name = "OuvrirToolStripMenuItem"
        Me.OuvrirToolStripMenuItem.Size = New System.Drawing.Size(180, 26)
        Me.OuvrirToolStripMenuItem.Text = "&Ouvrir M5"
        '
        'EnregistrerToolStripMenuItem
        '
        Me.EnregistrerToolStripMenuItem.Image = CType(resources.GetObject("EnregistrerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EnregistrerToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EnregistrerToolStripMenuItem.Name = "EnregistrerToolStripMenuItem"
        Me.EnregistrerToolStripMenuItem.Size = New System.Drawing.Size(180, 26)
        Me.EnregistrerToolStripMenuItem.Text = "&Enregistrer M5"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(177, 6)
        '
        'QuitterToolStripMenuItem
        '
        Me.QuitterToolStripMenuItem.Name = "QuitterToolStripMenuItem"
        Me.QuitterToolStripMenuItem.Size = New System.Drawing.Size(180, 26)
        Me.QuitterToolStripMenuItem.Text = "&Quitter"
        '
        'AideToolStripMenuItem
        '
        Me.AideToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AproposdeToolStripMenuItem})
        Me.AideToolStripMenuItem.Name = "AideToolStripMenuItem"
        Me.AideToolStripMenuItem.Size = New System.Drawing.Size(52, 24)
        Me.AideToolStripMenuItem.Text = "&Aide"
        '
        'AproposdeToolStripMenuItem
        '
        Me.AproposdeToolStripMenuItem.Name = "AproposdeToolStripMenuItem"
        Me.AproposdeToolStripMenuItem.Size = New System.Drawing.Size(216, 26)
        Me.AproposdeToolStripMenuItem.Text = "Guide utilisateur"
        '
        'BD_renriLioDataSet1
        '
        Me.BD_renriLioDataSet1.DataSetName = "BD_renriLioDataSet"
        Me.BD_renriLioDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MateriauxGranulaireTableAdapter
        '
        Me.MateriauxGranulaireTableAdapter.ClearBeforeFill = True
        '
        'MateriauxSolTableAdapter
        '
        Me.MateriauxSolTableAdapter.ClearBeforeFill = True
        '
        'EnrobeTableAdapter
        '
        Me.EnrobeTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AutreMateriauTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ClassesVehiculeTableAdapter = Nothing
        Me.TableAdapterManager.ConditionClimatiqueTableAdapter = Nothing
        Me.TableAdapterManager.EnrobeTableAdapter = Me.EnrobeTableAdapter
        Me.TableAdapterManager.FacteurSaisonnierTableAdapter = Nothing
        Me.TableAdapterManager.LoiEndommagementTableAdapter = Nothing
        Me.TableAdapterManager.MateriauxGranulaireTableAdapter = Nothing
        Me.TableAdapterManager.MateriauxSolTableAdapter = Nothing
        Me.TableAdapterManager.PerezBilodeauDoreTableAdapter = Nothing
        Me.TableAdapterManager.UnpavedTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = renriLio.BD_renriLioDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'BD_renriLioDataSet2
        '
        Me.BD_renriLioDataSet2.DataSetName = "BD_renriLioDataSet"
        Me.BD_renriLioDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BD_renriLioDataSet3
        '
        Me.BD_renriLioDataSet3.DataSetName = "BD_renriLioDataSet"
        Me.BD_renriLioDataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BD_renriLioDataSet4
        '
        Me.BD_renriLioDataSet4.DataSetName = "BD_renriLioDataSet"
        Me.BD_renriLioDataSet4.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BD_renriLioDataSet5
        '
        Me.BD_renriLioDataSet5.DataSetName = "BD_renriLioDataSet"
        Me.BD_renriLioDataSet5.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BD_renriLioDataSet6
        '
        Me.BD_renriLioDataSet6.DataSetName = "BD_renriLioDataSet"
        Me.BD_renriLioDataSet6.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BD_renriLioDataSet7
        '
        Me.BD_renriLioDataSet7.DataSetName = "BD_renriLioDataSet"
        Me.BD_renriLioDataSet7.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BD_renriLioDataSet8
        '
        Me.BD_renriLioDataSet8.DataSetName = "BD_renriLioDataSet"
        Me.BD_renriLioDataSet8.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BD_renriLioDataSet9
        '
        Me.BD_renriLioDataSet9.DataSetName = "BD_renriLioDataSet"
        Me.BD_renriLioDataSet9.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BD_renriLioDataSet10
        '
        Me.BD_renriLioDataSet10.DataSetName = "BD_renriLioDataSet"
        Me.BD_renriLioDataSet10.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BD_renriLioDataSetGEL
        '
        Me.BD_renriLioDataSetGEL.DataSetName = "BD_renriLioDataSet"
        Me.BD_renriLioDataSetGEL.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BD_renriLioDataSetFAS
        '
        Me.BD_renriLioDataSetFAS.DataSetName = "BD_renriLioDataSet"
        Me.BD_renriLioDataSetFAS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FacteurSaisonnierTableAdapter
        '
        Me.FacteurSaisonnierTableAdapter.ClearBeforeFill = True
        '
        'AutreMateriauTableAdapter
        '
        Me.AutreMateriauTableAdapter.ClearBeforeFill = True
        '
        'MateriauxSolTableAdapter1
        '
        Me.MateriauxSolTableAdapter1.ClearBeforeFill = True
        '
        'AutreMateriauTableAdapter1
        '
        Me.AutreMateriauTableAdapter1.ClearBeforeFill = True
        '
        'btnValidate
        '
        Me.btnValidate.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.btnValidate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnValidate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnValidate.ForeColor = System.Drawing.Color.White
        Me.btnValidate.Location = New System.Drawing.Point(298, 682)
        Me.btnValidate.Margin = New System.Windows.Forms.Padding(2)
        Me.btnValidate.Name = "btnValidate"
        Me.btnValidate.Size = New System.Drawing.Size(97, 25)
        Me.btnValidate.TabIndex = 106
        Me.btnValidate.Text = "Validate"
        Me.btnValidate.UseVisualStyleBackColor = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'frmStructure
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1093, 715)
        Me.Controls.Add(Me.GroupBoxInformation)
        Me.Controls.Add(Me.GroupBoxMateriau)
        Me.Controls.Add(Me.btnValidate)
        Me.Controls.Add(Me.TabCouche)
        Me.Controls.Add(Me.TextBoxVa)
        Me.Controls.Add(Me.TextBoxVb)
        Me.Controls.Add(Me.TextBoxHmin)
        Me.Controls.Add(Me.TextBoxHmax)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "frmStructure"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Détermination de la structure de chaussée et des propriétés mécaniques des couc" & _
    "hes"
        Me.GroupBoxMateriau.ResumeLayout(False)
        CType(Me.NumericUpDownInterface4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownPoisson4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownEpaisseur4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownInterface5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownPoisson10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownPoisson9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownPoisson8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownPoisson7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownPoisson6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownPoisson5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownPoisson3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownPoisson2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownPoisson1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownInterface10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownInterface9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownInterface8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownInterface7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownInterface6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownInterface3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownInterface2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownInterface1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownEpaisseur10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownEpaisseur9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownEpaisseur8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownEpaisseur7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownEpaisseur6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownEpaisseur5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownEpaisseur3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownEpaisseur2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownEpaisseur1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabCouche.ResumeLayout(False)
        Me.GroupBoxInformation.ResumeLayout(False)
        Me.GroupBoxInformation.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.BD_renriLioDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BD_renriLioDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BD_renriLioDataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BD_renriLioDataSet4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BD_renriLioDataSet5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BD_renriLioDataSet6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BD_renriLioDataSet7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BD_renriLioDataSet8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BD_renriLioDataSet9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BD_renriLioDataSet10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BD_renriLioDataSetGEL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BD_renriLioDataSetFAS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
