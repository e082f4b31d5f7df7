Partial Class FECAS
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    'Les contrôles des onglets 1 à 10 sont créés à l'exécution par CreerTab1 à CreerTab10.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FichierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NouveauToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.QuitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OutilsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OuvrirLaBaseDeDonnéesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AjouterNouveauVéhiculeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Labelintroduction = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LabelSelectionCamion = New System.Windows.Forms.Label()
        Me.Labelquantité = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TextBoxQ1 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBoxCAM1 = New System.Windows.Forms.TextBox()
        Me.TextBoxCAT1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.TextBoxQ2 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBoxCAM2 = New System.Windows.Forms.TextBox()
        Me.TextBoxCAT2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.TextBoxQ3 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBoxCAM3 = New System.Windows.Forms.TextBox()
        Me.TextBoxCAT3 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.TextBoxQ4 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBoxCAM4 = New System.Windows.Forms.TextBox()
        Me.TextBoxCAT4 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.TextBoxQ5 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBoxCAM5 = New System.Windows.Forms.TextBox()
        Me.TextBoxCAT5 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.TextBoxQ6 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBoxCAM6 = New System.Windows.Forms.TextBox()
        Me.TextBoxCAT6 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.TextBoxQ7 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBoxCAM7 = New System.Windows.Forms.TextBox()
        Me.TextBoxCAT7 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.TextBoxQ8 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBoxCAM8 = New System.Windows.Forms.TextBox()
        Me.TextBoxCAT8 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.TextBoxQ9 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBoxCAM9 = New System.Windows.Forms.TextBox()
        Me.TextBoxCAT9 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.TextBoxQ10 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBoxCAM10 = New System.Windows.Forms.TextBox()
        Me.TextBoxCAT10 = New System.Windows.Forms.TextBox()
        Me.TextBoxCAMT = New System.Windows.Forms.TextBox()
        Me.Labelwarningvehicule = New System.Windows.Forms.Label()
        Me.LabelWarningQuantite = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.BoutonValider = New System.Windows.Forms.Button()
        Me.Donnee_logicielDataSet1 = New Logiciel_zalbeTor.donnee_logicielDataSet()
        Me.Donnee_logicielDataSet2 = New Logiciel_zalbeTor.donnee_logicielDataSet()
        Me.Donnee_logicielDataSet3 = New Logiciel_zalbeTor.donnee_logicielDataSet()
        Me.Donnee_logicielDataSet4 = New Logiciel_zalbeTor.donnee_logicielDataSet()
        Me.Donnee_logicielDataSet5 = New Logiciel_zalbeTor.donnee_logicielDataSet()
        Me.Donnee_logicielDataSet6 = New Logiciel_zalbeTor.donnee_logicielDataSet()
        Me.Donnee_logicielDataSet7 = New Logiciel_zalbeTor.donnee_logicielDataSet()
        Me.Donnee_logicielDataSet8 = New Logiciel_zalbeTor.donnee_logicielDataSet()
        Me.Donnee_logicielDataSet9 = New Logiciel_zalbeTor.donnee_logicielDataSet()
        Me.Donnee_logicielDataSet10 = New Logiciel_zalbeTor.donnee_logicielDataSet()
        Me.ClassesVehiculeTableAdapter = New Logiciel_zalbeTor.donnee_logicielDataSetTableAdapters.ClassesVehiculeTableAdapter()
        Me.TableAdapterManager = New Logiciel_zalbeTor.donnee_logicielDataSetTableAdapters.TableAdapterManager()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        CType(Me.Donnee_logicielDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Donnee_logicielDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Donnee_logicielDataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Donnee_logicielDataSet4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Donnee_logicielDataSet5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Donnee_logicielDataSet6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Donnee_logicielDataSet7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Donnee_logicielDataSet8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Donnee_logicielDataSet9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Donnee_logicielDataSet10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FichierToolStripMenuItem, Me.OutilsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1010, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FichierToolStripMenuItem
        '
        Me.FichierToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NouveauToolStripMenuItem, Me.toolStripSeparator, Me.QuitterToolStripMenuItem})
        Me.FichierToolStripMenuItem.Name = "FichierToolStripMenuItem"
        Me.FichierToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.FichierToolStripMenuItem.Text = "&Fichier"
        '
        'NouveauToolStripMenuItem
        '
        Me.NouveauToolStripMenuItem.Name = "NouveauToolStripMenuItem"
        Me.NouveauToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.NouveauToolStripMenuItem.Text = "&Nouveau comptage"
        '
        'QuitterToolStripMenuItem
        '
        Me.QuitterToolStripMenuItem.Name = "QuitterToolStripMenuItem"
        Me.QuitterToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.QuitterToolStripMenuItem.Text = "&Quitter"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(219, 6)
        '
        'OutilsToolStripMenuItem
        '
        Me.OutilsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OuvrirLaBaseDeDonnéesToolStripMenuItem, Me.AjouterNouveauVéhiculeToolStripMenuItem})
        Me.OutilsToolStripMenuItem.Name = "OutilsToolStripMenuItem"
        Me.OutilsToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.OutilsToolStripMenuItem.Text = "&Outils"
        '
        'OuvrirLaBaseDeDonnéesToolStripMenuItem
        '
        Me.OuvrirLaBaseDeDonnéesToolStripMenuItem.Name = "OuvrirLaBaseDeDonnéesToolStripMenuItem"
        Me.OuvrirLaBaseDeDonnéesToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.OuvrirLaBaseDeDonnéesToolStripMenuItem.Text = "Modifier la base de données"
        '
        'AjouterNouveauVéhiculeToolStripMenuItem
        '
        Me.AjouterNouveauVéhiculeToolStripMenuItem.Name = "AjouterNouveauVéhiculeToolStripMenuItem"
        Me.AjouterNouveauVéhiculeToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.AjouterNouveauVéhiculeToolStripMenuItem.Text = "Ajouter un nouveau véhicule"
        '
        'Labelintroduction
        '
        Me.Labelintroduction.AutoSize = True
        Me.Labelintroduction.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelintroduction.Location = New System.Drawing.Point(12, 34)
        Me.Labelintroduction.Name = "Labelintroduction"
        Me.Labelintroduction.Size = New System.Drawing.Size(330, 16)
        Me.Labelintroduction.TabIndex = 1
        Me.Labelintroduction.Text = "- Comptage et classification des véhicules lourds:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LabelSelectionCamion)
        Me.GroupBox1.Controls.Add(Me.Labelquantité)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.TextBoxQ1)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.TextBoxCAM1)
        Me.GroupBox1.Controls.Add(Me.TextBoxCAT1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.ComboBox2)
        Me.GroupBox1.Controls.Add(Me.TextBoxQ2)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.TextBoxCAM2)
        Me.GroupBox1.Controls.Add(Me.TextBoxCAT2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.ComboBox3)
        Me.GroupBox1.Controls.Add(Me.TextBoxQ3)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.TextBoxCAM3)
        Me.GroupBox1.Controls.Add(Me.TextBoxCAT3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.ComboBox4)
        Me.GroupBox1.Controls.Add(Me.TextBoxQ4)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.TextBoxCAM4)
        Me.GroupBox1.Controls.Add(Me.TextBoxCAT4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.ComboBox5)
        Me.GroupBox1.Controls.Add(Me.TextBoxQ5)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.TextBoxCAM5)
        Me.GroupBox1.Controls.Add(Me.TextBoxCAT5)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.ComboBox6)
        Me.GroupBox1.Controls.Add(Me.TextBoxQ6)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.TextBoxCAM6)
        Me.GroupBox1.Controls.Add(Me.TextBoxCAT6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.ComboBox7)
        Me.GroupBox1.Controls.Add(Me.TextBoxQ7)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.TextBoxCAM7)
        Me.GroupBox1.Controls.Add(Me.TextBoxCAT7)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.ComboBox8)
        Me.GroupBox1.Controls.Add(Me.TextBoxQ8)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.TextBoxCAM8)
        Me.GroupBox1.Controls.Add(Me.TextBoxCAT8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.ComboBox9)
        Me.GroupBox1.Controls.Add(Me.TextBoxQ9)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.TextBoxCAM9)
        Me.GroupBox1.Controls.Add(Me.TextBoxCAT9)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.ComboBox10)
        Me.GroupBox1.Controls.Add(Me.TextBoxQ10)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.TextBoxCAM10)
        Me.GroupBox1.Controls.Add(Me.TextBoxCAT10)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.TextBoxCAMT)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 60)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(510, 470)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        '
        'LabelSelectionCamion
        '
        Me.LabelSelectionCamion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSelectionCamion.Location = New System.Drawing.Point(38, 20)
        Me.LabelSelectionCamion.Name = "LabelSelectionCamion"
        Me.LabelSelectionCamion.Size = New System.Drawing.Size(176, 40)
        Me.LabelSelectionCamion.TabIndex = 0
        Me.LabelSelectionCamion.Text = "Selectionner les types de véhicules" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "parmi la base de donnée"
        '
        'Labelquantité
        '
        Me.Labelquantité.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelquantité.Location = New System.Drawing.Point(222, 20)
        Me.Labelquantité.Name = "Labelquantité"
        Me.Labelquantité.Size = New System.Drawing.Size(70, 40)
        Me.Labelquantité.TabIndex = 1
        Me.Labelquantité.Text = "Nombre de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "véhicules"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(294, 12)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(102, 54)
        Me.Label21.TabIndex = 2
        Me.Label21.Text = "Coefficient " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "d'agressivité " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "moyen"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(398, 12)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(108, 54)
        Me.Label22.TabIndex = 3
        Me.Label22.Text = "Coefficient " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "d'agressivité " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "total"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 73)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "1-"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Enabled = False
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(38, 70)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(176, 21)
        Me.ComboBox1.TabIndex = 5
        '
        'TextBoxQ1
        '
        Me.TextBoxQ1.Location = New System.Drawing.Point(222, 70)
        Me.TextBoxQ1.Name = "TextBoxQ1"
        Me.TextBoxQ1.Size = New System.Drawing.Size(64, 20)
        Me.TextBoxQ1.TabIndex = 6
        Me.TextBoxQ1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(292, 73)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(14, 13)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "x"
        '
        'TextBoxCAM1
        '
        Me.TextBoxCAM1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxCAM1.Location = New System.Drawing.Point(308, 70)
        Me.TextBoxCAM1.Name = "TextBoxCAM1"
        Me.TextBoxCAM1.Size = New System.Drawing.Size(75, 20)
        Me.TextBoxCAM1.TabIndex = 8
        Me.TextBoxCAM1.ReadOnly = True
        Me.TextBoxCAM1.TabStop = False
        Me.TextBoxCAM1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxCAT1
        '
        Me.TextBoxCAT1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxCAT1.Location = New System.Drawing.Point(402, 70)
        Me.TextBoxCAT1.Name = "TextBoxCAT1"
        Me.TextBoxCAT1.Size = New System.Drawing.Size(75, 20)
        Me.TextBoxCAT1.TabIndex = 9
        Me.TextBoxCAT1.ReadOnly = True
        Me.TextBoxCAT1.TabStop = False
        Me.TextBoxCAT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 107)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "2-"
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Enabled = False
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(38, 104)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(176, 21)
        Me.ComboBox2.TabIndex = 11
        '
        'TextBoxQ2
        '
        Me.TextBoxQ2.Enabled = False
        Me.TextBoxQ2.Location = New System.Drawing.Point(222, 104)
        Me.TextBoxQ2.Name = "TextBoxQ2"
        Me.TextBoxQ2.Size = New System.Drawing.Size(64, 20)
        Me.TextBoxQ2.TabIndex = 12
        Me.TextBoxQ2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(292, 107)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(14, 13)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "x"
        '
        'TextBoxCAM2
        '
        Me.TextBoxCAM2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxCAM2.Location = New System.Drawing.Point(308, 104)
        Me.TextBoxCAM2.Name = "TextBoxCAM2"
        Me.TextBoxCAM2.Size = New System.Drawing.Size(75, 20)
        Me.TextBoxCAM2.TabIndex = 14
        Me.TextBoxCAM2.ReadOnly = True
        Me.TextBoxCAM2.TabStop = False
        Me.TextBoxCAM2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxCAT2
        '
        Me.TextBoxCAT2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxCAT2.Location = New System.Drawing.Point(402, 104)
        Me.TextBoxCAT2.Name = "TextBoxCAT2"
        Me.TextBoxCAT2.Size = New System.Drawing.Size(75, 20)
        Me.TextBoxCAT2.TabIndex = 15
        Me.TextBoxCAT2.ReadOnly = True
        Me.TextBoxCAT2.TabStop = False
        Me.TextBoxCAT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(10, 141)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 13)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "3-"
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.Enabled = False
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(38, 138)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(176, 21)
        Me.ComboBox3.TabIndex = 17
        '
        'TextBoxQ3
        '
        Me.TextBoxQ3.Enabled = False
        Me.TextBoxQ3.Location = New System.Drawing.Point(222, 138)
        Me.TextBoxQ3.Name = "TextBoxQ3"
        Me.TextBoxQ3.Size = New System.Drawing.Size(64, 20)
        Me.TextBoxQ3.TabIndex = 18
        Me.TextBoxQ3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(292, 141)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(14, 13)
        Me.Label13.TabIndex = 19
        Me.Label13.Text = "x"
        '
        'TextBoxCAM3
        '
        Me.TextBoxCAM3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxCAM3.Location = New System.Drawing.Point(308, 138)
        Me.TextBoxCAM3.Name = "TextBoxCAM3"
        Me.TextBoxCAM3.Size = New System.Drawing.Size(75, 20)
        Me.TextBoxCAM3.TabIndex = 20
        Me.TextBoxCAM3.ReadOnly = True
        Me.TextBoxCAM3.TabStop = False
        Me.TextBoxCAM3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxCAT3
        '
        Me.TextBoxCAT3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxCAT3.Location = New System.Drawing.Point(402, 138)
        Me.TextBoxCAT3.Name = "TextBoxCAT3"
        Me.TextBoxCAT3.Size = New System.Drawing.Size(75, 20)
        Me.TextBoxCAT3.TabIndex = 21
        Me.TextBoxCAT3.ReadOnly = True
        Me.TextBoxCAT3.TabStop = False
        Me.TextBoxCAT3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(10, 175)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 13)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "4-"
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.Enabled = False
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(38, 172)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(176, 21)
        Me.ComboBox4.TabIndex = 23
        '
        'TextBoxQ4
        '
        Me.TextBoxQ4.Enabled = False
        Me.TextBoxQ4.Location = New System.Drawing.Point(222, 172)
        Me.TextBoxQ4.Name = "TextBoxQ4"
        Me.TextBoxQ4.Size = New System.Drawing.Size(64, 20)
        Me.TextBoxQ4.TabIndex = 24
        Me.TextBoxQ4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(292, 175)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(14, 13)
        Me.Label14.TabIndex = 25
        Me.Label14.Text = "x"
        '
        'TextBoxCAM4
        '
        Me.TextBoxCAM4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxCAM4.Location = New System.Drawing.Point(308, 172)
        Me.TextBoxCAM4.Name = "TextBoxCAM4"
        Me.TextBoxCAM4.Size = New System.Drawing.Size(75, 20)
        Me.TextBoxCAM4.TabIndex = 26
        Me.TextBoxCAM4.ReadOnly = True
        Me.TextBoxCAM4.TabStop = False
        Me.TextBoxCAM4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxCAT4
        '
        Me.TextBoxCAT4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxCAT4.Location = New System.Drawing.Point(402, 172)
        Me.TextBoxCAT4.Name = "TextBoxCAT4"
        Me.TextBoxCAT4.Size = New System.Drawing.Size(75, 20)
        Me.TextBoxCAT4.TabIndex = 27
        Me.TextBoxCAT4.ReadOnly = True
        Me.TextBoxCAT4.TabStop = False
        Me.TextBoxCAT4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(10, 209)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 13)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "5-"
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.Enabled = False
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(38, 206)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(176, 21)
        Me.ComboBox5.TabIndex = 29
        '
        'TextBoxQ5
        '
        Me.TextBoxQ5.Enabled = False
        Me.TextBoxQ5.Location = New System.Drawing.Point(222, 206)
        Me.TextBoxQ5.Name = "TextBoxQ5"
        Me.TextBoxQ5.Size = New System.Drawing.Size(64, 20)
        Me.TextBoxQ5.TabIndex = 30
        Me.TextBoxQ5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(292, 209)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(14, 13)
        Me.Label15.TabIndex = 31
        Me.Label15.Text = "x"
        '
        'TextBoxCAM5
        '
        Me.TextBoxCAM5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxCAM5.Location = New System.Drawing.Point(308, 206)
        Me.TextBoxCAM5.Name = "TextBoxCAM5"
        Me.TextBoxCAM5.Size = New System.Drawing.Size(75, 20)
        Me.TextBoxCAM5.TabIndex = 32
        Me.TextBoxCAM5.ReadOnly = True
        Me.TextBoxCAM5.TabStop = False
        Me.TextBoxCAM5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxCAT5
        '
        Me.TextBoxCAT5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxCAT5.Location = New System.Drawing.Point(402, 206)
        Me.TextBoxCAT5.Name = "TextBoxCAT5"
        Me.TextBoxCAT5.Size = New System.Drawing.Size(75, 20)
        Me.TextBoxCAT5.TabIndex = 33
        Me.TextBoxCAT5.ReadOnly = True
        Me.TextBoxCAT5.TabStop = False
        Me.TextBoxCAT5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(10, 243)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(24, 13)
        Me.Label6.TabIndex = 34
        Me.Label6.Text = "6-"
        '
        'ComboBox6
        '
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.Enabled = False
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Location = New System.Drawing.Point(38, 240)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(176, 21)
        Me.ComboBox6.TabIndex = 35
        '
        'TextBoxQ6
        '
        Me.TextBoxQ6.Enabled = False
        Me.TextBoxQ6.Location = New System.Drawing.Point(222, 240)
        Me.TextBoxQ6.Name = "TextBoxQ6"
        Me.TextBoxQ6.Size = New System.Drawing.Size(64, 20)
        Me.TextBoxQ6.TabIndex = 36
        Me.TextBoxQ6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(292, 243)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(14, 13)
        Me.Label16.TabIndex = 37
        Me.Label16.Text = "x"
        '
        'TextBoxCAM6
        '
        Me.TextBoxCAM6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxCAM6.Location = New System.Drawing.Point(308, 240)
        Me.TextBoxCAM6.Name = "TextBoxCAM6"
        Me.TextBoxCAM6.Size = New System.Drawing.Size(75, 20)
        Me.TextBoxCAM6.TabIndex = 38
        Me.TextBoxCAM6.ReadOnly = True
        Me.TextBoxCAM6.TabStop = False
        Me.TextBoxCAM6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxCAT6
        '
        Me.TextBoxCAT6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxCAT6.Location = New System.Drawing.Point(402, 240)
        Me.TextBoxCAT6.Name = "TextBoxCAT6"
        Me.TextBoxCAT6.Size = New System.Drawing.Size(75, 20)
        Me.TextBoxCAT6.TabIndex = 39
        Me.TextBoxCAT6.ReadOnly = True
        Me.TextBoxCAT6.TabStop = False
        Me.TextBoxCAT6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(10, 277)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(24, 13)
        Me.Label7.TabIndex = 40
        Me.Label7.Text = "7-"
        '
        'ComboBox7
        '
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox7.Enabled = False
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Location = New System.Drawing.Point(38, 274)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(176, 21)
        Me.ComboBox7.TabIndex = 41
        '
        'TextBoxQ7
        '
        Me.TextBoxQ7.Enabled = False
        Me.TextBoxQ7.Location = New System.Drawing.Point(222, 274)
        Me.TextBoxQ7.Name = "TextBoxQ7"
        Me.TextBoxQ7.Size = New System.Drawing.Size(64, 20)
        Me.TextBoxQ7.TabIndex = 42
        Me.TextBoxQ7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(292, 277)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(14, 13)
        Me.Label17.TabIndex = 43
        Me.Label17.Text = "x"
        '
        'TextBoxCAM7
        '
        Me.TextBoxCAM7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxCAM7.Location = New System.Drawing.Point(308, 274)
        Me.TextBoxCAM7.Name = "TextBoxCAM7"
        Me.TextBoxCAM7.Size = New System.Drawing.Size(75, 20)
        Me.TextBoxCAM7.TabIndex = 44
        Me.TextBoxCAM7.ReadOnly = True
        Me.TextBoxCAM7.TabStop = False
        Me.TextBoxCAM7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxCAT7
        '
        Me.TextBoxCAT7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxCAT7.Location = New System.Drawing.Point(402, 274)
        Me.TextBoxCAT7.Name = "TextBoxCAT7"
        Me.TextBoxCAT7.Size = New System.Drawing.Size(75, 20)
        Me.TextBoxCAT7.TabIndex = 45
        Me.TextBoxCAT7.ReadOnly = True
        Me.TextBoxCAT7.TabStop = False
        Me.TextBoxCAT7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(10, 311)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(24, 13)
        Me.Label8.TabIndex = 46
        Me.Label8.Text = "8-"
        '
        'ComboBox8
        '
        Me.ComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox8.Enabled = False
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Location = New System.Drawing.Point(38, 308)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(176, 21)
        Me.ComboBox8.TabIndex = 47
        '
        'TextBoxQ8
        '
        Me.TextBoxQ8.Enabled = False
        Me.TextBoxQ8.Location = New System.Drawing.Point(222, 308)
        Me.TextBoxQ8.Name = "TextBoxQ8"
        Me.TextBoxQ8.Size = New System.Drawing.Size(64, 20)
        Me.TextBoxQ8.TabIndex = 48
        Me.TextBoxQ8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(292, 311)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(14, 13)
        Me.Label18.TabIndex = 49
        Me.Label18.Text = "x"
        '
        'TextBoxCAM8
        '
        Me.TextBoxCAM8.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxCAM8.Location = New System.Drawing.Point(308, 308)
        Me.TextBoxCAM8.Name = "TextBoxCAM8"
        Me.TextBoxCAM8.Size = New System.Drawing.Size(75, 20)
        Me.TextBoxCAM8.TabIndex = 50
        Me.TextBoxCAM8.ReadOnly = True
        Me.TextBoxCAM8.TabStop = False
        Me.TextBoxCAM8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxCAT8
        '
        Me.TextBoxCAT8.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxCAT8.Location = New System.Drawing.Point(402, 308)
        Me.TextBoxCAT8.Name = "TextBoxCAT8"
        Me.TextBoxCAT8.Size = New System.Drawing.Size(75, 20)
        Me.TextBoxCAT8.TabIndex = 51
        Me.TextBoxCAT8.ReadOnly = True
        Me.TextBoxCAT8.TabStop = False
        Me.TextBoxCAT8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(10, 345)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(24, 13)
        Me.Label9.TabIndex = 52
        Me.Label9.Text = "9-"
        '
        'ComboBox9
        '
        Me.ComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox9.Enabled = False
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Location = New System.Drawing.Point(38, 342)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(176, 21)
        Me.ComboBox9.TabIndex = 53
        '
        'TextBoxQ9
        '
        Me.TextBoxQ9.Enabled = False
        Me.TextBoxQ9.Location = New System.Drawing.Point(222, 342)
        Me.TextBoxQ9.Name = "TextBoxQ9"
        Me.TextBoxQ9.Size = New System.Drawing.Size(64, 20)
        Me.TextBoxQ9.TabIndex = 54
        Me.TextBoxQ9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(292, 345)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(14, 13)
        Me.Label19.TabIndex = 55
        Me.Label19.Text = "x"
        '
        'TextBoxCAM9
        '
        Me.TextBoxCAM9.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxCAM9.Location = New System.Drawing.Point(308, 342)
        Me.TextBoxCAM9.Name = "TextBoxCAM9"
        Me.TextBoxCAM9.Size = New System.Drawing.Size(75, 20)
        Me.TextBoxCAM9.TabIndex = 56
        Me.TextBoxCAM9.ReadOnly = True
        Me.TextBoxCAM9.TabStop = False
        Me.TextBoxCAM9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxCAT9
        '
        Me.TextBoxCAT9.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxCAT9.Location = New System.Drawing.Point(402, 342)
        Me.TextBoxCAT9.Name = "TextBoxCAT9"
        Me.TextBoxCAT9.Size = New System.Drawing.Size(75, 20)
        Me.TextBoxCAT9.TabIndex = 57
        Me.TextBoxCAT9.ReadOnly = True
        Me.TextBoxCAT9.TabStop = False
        Me.TextBoxCAT9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(10, 379)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(24, 13)
        Me.Label10.TabIndex = 58
        Me.Label10.Text = "10-"
        '
        'ComboBox10
        '
        Me.ComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox10.Enabled = False
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Location = New System.Drawing.Point(38, 376)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(176, 21)
        Me.ComboBox10.TabIndex = 59
        '
        'TextBoxQ10
        '
        Me.TextBoxQ10.Enabled = False
        Me.TextBoxQ10.Location = New System.Drawing.Point(222, 376)
        Me.TextBoxQ10.Name = "TextBoxQ10"
        Me.TextBoxQ10.Size = New System.Drawing.Size(64, 20)
        Me.TextBoxQ10.TabIndex = 60
        Me.TextBoxQ10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(292, 379)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(14, 13)
        Me.Label20.TabIndex = 61
        Me.Label20.Text = "x"
        '
        'TextBoxCAM10
        '
        Me.TextBoxCAM10.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxCAM10.Location = New System.Drawing.Point(308, 376)
        Me.TextBoxCAM10.Name = "TextBoxCAM10"
        Me.TextBoxCAM10.Size = New System.Drawing.Size(75, 20)
        Me.TextBoxCAM10.TabIndex = 62
        Me.TextBoxCAM10.ReadOnly = True
        Me.TextBoxCAM10.TabStop = False
        Me.TextBoxCAM10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxCAT10
        '
        Me.TextBoxCAT10.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxCAT10.Location = New System.Drawing.Point(402, 376)
        Me.TextBoxCAT10.Name = "TextBoxCAT10"
        Me.TextBoxCAT10.Size = New System.Drawing.Size(75, 20)
        Me.TextBoxCAT10.TabIndex = 63
        Me.TextBoxCAT10.ReadOnly = True
        Me.TextBoxCAT10.TabStop = False
        Me.TextBoxCAT10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(130, 427)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(268, 13)
        Me.Label23.TabIndex = 64
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label23.Text = "Coefficient d'agressivité moyen total:"
        '
        'TextBoxCAMT
        '
        Me.TextBoxCAMT.BackColor = System.Drawing.Color.White
        Me.TextBoxCAMT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCAMT.Location = New System.Drawing.Point(402, 424)
        Me.TextBoxCAMT.Name = "TextBoxCAMT"
        Me.TextBoxCAMT.Size = New System.Drawing.Size(75, 20)
        Me.TextBoxCAMT.TabIndex = 65
        Me.TextBoxCAMT.ReadOnly = True
        Me.TextBoxCAMT.TabStop = False
        Me.TextBoxCAMT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Labelwarningvehicule
        '
        Me.Labelwarningvehicule.AutoSize = True
        Me.Labelwarningvehicule.ForeColor = System.Drawing.Color.Red
        Me.Labelwarningvehicule.Location = New System.Drawing.Point(12, 536)
        Me.Labelwarningvehicule.Name = "Labelwarningvehicule"
        Me.Labelwarningvehicule.Size = New System.Drawing.Size(170, 13)
        Me.Labelwarningvehicule.TabIndex = 3
        Me.Labelwarningvehicule.Text = "Ce vehicule est déjà sélectionné"
        Me.Labelwarningvehicule.Visible = False
        '
        'LabelWarningQuantite
        '
        Me.LabelWarningQuantite.AutoSize = True
        Me.LabelWarningQuantite.ForeColor = System.Drawing.Color.Red
        Me.LabelWarningQuantite.Location = New System.Drawing.Point(12, 556)
        Me.LabelWarningQuantite.Name = "LabelWarningQuantite"
        Me.LabelWarningQuantite.Size = New System.Drawing.Size(160, 13)
        Me.LabelWarningQuantite.TabIndex = 4
        Me.LabelWarningQuantite.Text = "Entrer un nombre entier positif"
        Me.LabelWarningQuantite.Visible = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(534, 40)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(420, 13)
        Me.Label24.TabIndex = 5
        Me.Label24.Text = "Verifier les caractéristiques des véhicules en cliquant sur les controles ci-dessous:"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(534, 64)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(469, 466)
        Me.TabControl1.TabIndex = 6
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(461, 440)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Text = "1-"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(461, 440)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Text = "2-"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(461, 440)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Text = "3-"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(461, 440)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Text = "4-"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(461, 440)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Text = "5-"
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(461, 440)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Text = "6-"
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(461, 440)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Text = "7-"
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(461, 440)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Text = "8-"
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(461, 440)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Text = "9-"
        '
        'TabPage10
        '
        Me.TabPage10.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(461, 440)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Text = "10-"
        '
        'BoutonValider
        '
        Me.BoutonValider.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoutonValider.Location = New System.Drawing.Point(883, 542)
        Me.BoutonValider.Name = "BoutonValider"
        Me.BoutonValider.Size = New System.Drawing.Size(120, 35)
        Me.BoutonValider.TabIndex = 7
        Me.BoutonValider.Text = "VALIDER"
        Me.BoutonValider.UseVisualStyleBackColor = True
        '
        'Donnee_logicielDataSet1
        '
        Me.Donnee_logicielDataSet1.DataSetName = "donnee_logicielDataSet"
        Me.Donnee_logicielDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Donnee_logicielDataSet2
        '
        Me.Donnee_logicielDataSet2.DataSetName = "donnee_logicielDataSet"
        Me.Donnee_logicielDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Donnee_logicielDataSet3
        '
        Me.Donnee_logicielDataSet3.DataSetName = "donnee_logicielDataSet"
        Me.Donnee_logicielDataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Donnee_logicielDataSet4
        '
        Me.Donnee_logicielDataSet4.DataSetName = "donnee_logicielDataSet"
        Me.Donnee_logicielDataSet4.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Donnee_logicielDataSet5
        '
        Me.Donnee_logicielDataSet5.DataSetName = "donnee_logicielDataSet"
        Me.Donnee_logicielDataSet5.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Donnee_logicielDataSet6
        '
        Me.Donnee_logicielDataSet6.DataSetName = "donnee_logicielDataSet"
        Me.Donnee_logicielDataSet6.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Donnee_logicielDataSet7
        '
        Me.Donnee_logicielDataSet7.DataSetName = "donnee_logicielDataSet"
        Me.Donnee_logicielDataSet7.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Donnee_logicielDataSet8
        '
        Me.Donnee_logicielDataSet8.DataSetName = "donnee_logicielDataSet"
        Me.Donnee_logicielDataSet8.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Donnee_logicielDataSet9
        '
        Me.Donnee_logicielDataSet9.DataSetName = "donnee_logicielDataSet"
        Me.Donnee_logicielDataSet9.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Donnee_logicielDataSet10
        '
        Me.Donnee_logicielDataSet10.DataSetName = "donnee_logicielDataSet"
        Me.Donnee_logicielDataSet10.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ClassesVehiculeTableAdapter
        '
        Me.ClassesVehiculeTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AutreMateriauTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ClassesVehiculeTableAdapter = Me.ClassesVehiculeTableAdapter
        Me.TableAdapterManager.ConditionClimatiqueTableAdapter = Nothing
        Me.TableAdapterManager.EnrobeTableAdapter = Nothing
        Me.TableAdapterManager.FacteurSaisonnierTableAdapter = Nothing
        Me.TableAdapterManager.LoiEndommagementTableAdapter = Nothing
        Me.TableAdapterManager.MateriauxGranulaireTableAdapter = Nothing
        Me.TableAdapterManager.MateriauxSolTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Logiciel_zalbeTor.donnee_logicielDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'FECAS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1015, 590)
        Me.Controls.Add(Me.BoutonValider)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.LabelWarningQuantite)
        Me.Controls.Add(Me.Labelwarningvehicule)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Labelintroduction)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FECAS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Détermination de l'agressivité des véhicules"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        CType(Me.Donnee_logicielDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Donnee_logicielDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Donnee_logicielDataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Donnee_logicielDataSet4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Donnee_logicielDataSet5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Donnee_logicielDataSet6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Donnee_logicielDataSet7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Donnee_logicielDataSet8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Donnee_logicielDataSet9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Donnee_logicielDataSet10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
