<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FBaseDonneeVehiculeAjout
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FBaseDonneeVehiculeAjout))
        Me.ClassesVehiculeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Donnee_logicielDataSet = New Logiciel_zalbeTor.donnee_logicielDataSet()
        Me.ClassesVehiculeTableAdapter = New Logiciel_zalbeTor.donnee_logicielDataSetTableAdapters.ClassesVehiculeTableAdapter()
        Me.TableAdapterManager = New Logiciel_zalbeTor.donnee_logicielDataSetTableAdapters.TableAdapterManager()
        Me.LabelNomVehicule = New System.Windows.Forms.Label()
        Me.TextBoxNomVéhicule = New System.Windows.Forms.TextBox()
        Me.RadioButtonCalculEcas = New System.Windows.Forms.RadioButton()
        Me.RadioButtonEntreeDirect = New System.Windows.Forms.RadioButton()
        Me.LabelNombreGroupeEssieu = New System.Windows.Forms.Label()
        Me.ComboBoxNbEssieux = New System.Windows.Forms.ComboBox()
        Me.ComboBoxEssieu1 = New System.Windows.Forms.ComboBox()
        Me.LabeltypeEssieu1 = New System.Windows.Forms.Label()
        Me.LabelChargementEssieu1 = New System.Windows.Forms.Label()
        Me.LabelTitreEssieu1 = New System.Windows.Forms.Label()
        Me.LabelTitreEssieu2 = New System.Windows.Forms.Label()
        Me.LabelChargementEssieu2 = New System.Windows.Forms.Label()
        Me.ComboBoxEssieu2 = New System.Windows.Forms.ComboBox()
        Me.LabeltypeEssieu2 = New System.Windows.Forms.Label()
        Me.LabelTitreEssieu3 = New System.Windows.Forms.Label()
        Me.LabelChargementEssieu3 = New System.Windows.Forms.Label()
        Me.ComboBoxEssieu3 = New System.Windows.Forms.ComboBox()
        Me.LabeltypeEssieu3 = New System.Windows.Forms.Label()
        Me.LabelTitreEssieu4 = New System.Windows.Forms.Label()
        Me.LabelChargementEssieu4 = New System.Windows.Forms.Label()
        Me.ComboBoxEssieu4 = New System.Windows.Forms.ComboBox()
        Me.LabeltypeEssieu4 = New System.Windows.Forms.Label()
        Me.LabelTitreEssieu5 = New System.Windows.Forms.Label()
        Me.LabelChargementEssieu5 = New System.Windows.Forms.Label()
        Me.ComboBoxEssieu5 = New System.Windows.Forms.ComboBox()
        Me.LabeltypeEssieu5 = New System.Windows.Forms.Label()
        Me.LabelCAVehicule = New System.Windows.Forms.Label()
        Me.LabelCaEntree = New System.Windows.Forms.Label()
        Me.ButtonValider = New System.Windows.Forms.Button()
        Me.Labelwarning = New System.Windows.Forms.Label()
        Me.NumericUpDownCAEntree = New Logiciel_zalbeTor.NumericUpDownNoArrow()
        Me.NumericUpDownCACalcul = New Logiciel_zalbeTor.NumericUpDownNoArrow()
        Me.NumericUpDownChargementEssieu5 = New Logiciel_zalbeTor.NumericUpDownNoArrow()
        Me.NumericUpDownChargementEssieu4 = New Logiciel_zalbeTor.NumericUpDownNoArrow()
        Me.NumericUpDownChargementEssieu3 = New Logiciel_zalbeTor.NumericUpDownNoArrow()
        Me.NumericUpDownChargementEssieu2 = New Logiciel_zalbeTor.NumericUpDownNoArrow()
        Me.NumericUpDownChargementEssieu1 = New Logiciel_zalbeTor.NumericUpDownNoArrow()
        CType(Me.ClassesVehiculeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Donnee_logicielDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownCAEntree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownCACalcul, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownChargementEssieu5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownChargementEssieu4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownChargementEssieu3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownChargementEssieu2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownChargementEssieu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ClassesVehiculeBindingSource
        '
        Me.ClassesVehiculeBindingSource.DataMember = "ClassesVehicule"
        Me.ClassesVehiculeBindingSource.DataSource = Me.Donnee_logicielDataSet
        '
        'Donnee_logicielDataSet
        '
        Me.Donnee_logicielDataSet.DataSetName = "donnee_logicielDataSet"
        Me.Donnee_logicielDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'LabelNomVehicule
        '
        Me.LabelNomVehicule.AutoSize = True
        Me.LabelNomVehicule.Location = New System.Drawing.Point(26, 26)
        Me.LabelNomVehicule.Name = "LabelNomVehicule"
        Me.LabelNomVehicule.Size = New System.Drawing.Size(135, 13)
        Me.LabelNomVehicule.TabIndex = 90
        Me.LabelNomVehicule.Text = "Nom du nouveau véhicule:"
        '
        'TextBoxNomVéhicule
        '
        Me.TextBoxNomVéhicule.Location = New System.Drawing.Point(177, 22)
        Me.TextBoxNomVéhicule.MaxLength = 255
        Me.TextBoxNomVéhicule.Name = "TextBoxNomVéhicule"
        Me.TextBoxNomVéhicule.Size = New System.Drawing.Size(314, 20)
        Me.TextBoxNomVéhicule.TabIndex = 91
        '
        'RadioButtonCalculEcas
        '
        Me.RadioButtonCalculEcas.AutoSize = True
        Me.RadioButtonCalculEcas.Location = New System.Drawing.Point(29, 62)
        Me.RadioButtonCalculEcas.Name = "RadioButtonCalculEcas"
        Me.RadioButtonCalculEcas.Size = New System.Drawing.Size(421, 17)
        Me.RadioButtonCalculEcas.TabIndex = 92
        Me.RadioButtonCalculEcas.TabStop = True
        Me.RadioButtonCalculEcas.Text = "Calcul de l'agressivité du véhicule en fonction des charges sur les groupes d'ess" &
    "ieux"
        Me.RadioButtonCalculEcas.UseVisualStyleBackColor = True
        '
        'RadioButtonEntreeDirect
        '
        Me.RadioButtonEntreeDirect.AutoSize = True
        Me.RadioButtonEntreeDirect.Location = New System.Drawing.Point(29, 516)
        Me.RadioButtonEntreeDirect.Name = "RadioButtonEntreeDirect"
        Me.RadioButtonEntreeDirect.Size = New System.Drawing.Size(221, 17)
        Me.RadioButtonEntreeDirect.TabIndex = 93
        Me.RadioButtonEntreeDirect.TabStop = True
        Me.RadioButtonEntreeDirect.Text = "Entrée directe de l'agressivité du véhicule"
        Me.RadioButtonEntreeDirect.UseVisualStyleBackColor = True
        '
        'LabelNombreGroupeEssieu
        '
        Me.LabelNombreGroupeEssieu.AutoSize = True
        Me.LabelNombreGroupeEssieu.Location = New System.Drawing.Point(42, 101)
        Me.LabelNombreGroupeEssieu.Name = "LabelNombreGroupeEssieu"
        Me.LabelNombreGroupeEssieu.Size = New System.Drawing.Size(144, 13)
        Me.LabelNombreGroupeEssieu.TabIndex = 94
        Me.LabelNombreGroupeEssieu.Text = "Nombre de groupe d'essieux:"
        Me.LabelNombreGroupeEssieu.Visible = False
        '
        'ComboBoxNbEssieux
        '
        Me.ComboBoxNbEssieux.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxNbEssieux.FormattingEnabled = True
        Me.ComboBoxNbEssieux.Items.AddRange(New Object() {"2", "3", "4", "5"})
        Me.ComboBoxNbEssieux.Location = New System.Drawing.Point(204, 98)
        Me.ComboBoxNbEssieux.Name = "ComboBoxNbEssieux"
        Me.ComboBoxNbEssieux.Size = New System.Drawing.Size(53, 21)
        Me.ComboBoxNbEssieux.TabIndex = 95
        Me.ComboBoxNbEssieux.Visible = False
        '
        'ComboBoxEssieu1
        '
        Me.ComboBoxEssieu1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEssieu1.FormattingEnabled = True
        Me.ComboBoxEssieu1.Items.AddRange(New Object() {"Simple", "Tandem", "Tridem"})
        Me.ComboBoxEssieu1.Location = New System.Drawing.Point(45, 170)
        Me.ComboBoxEssieu1.Name = "ComboBoxEssieu1"
        Me.ComboBoxEssieu1.Size = New System.Drawing.Size(127, 21)
        Me.ComboBoxEssieu1.TabIndex = 97
        Me.ComboBoxEssieu1.Visible = False
        '
        'LabeltypeEssieu1
        '
        Me.LabeltypeEssieu1.AutoSize = True
        Me.LabeltypeEssieu1.Location = New System.Drawing.Point(45, 150)
        Me.LabeltypeEssieu1.Name = "LabeltypeEssieu1"
        Me.LabeltypeEssieu1.Size = New System.Drawing.Size(127, 13)
        Me.LabeltypeEssieu1.TabIndex = 96
        Me.LabeltypeEssieu1.Text = "Configuration de l'essieu :"
        Me.LabeltypeEssieu1.Visible = False
        '
        'LabelChargementEssieu1
        '
        Me.LabelChargementEssieu1.AutoSize = True
        Me.LabelChargementEssieu1.Location = New System.Drawing.Point(216, 150)
        Me.LabelChargementEssieu1.Name = "LabelChargementEssieu1"
        Me.LabelChargementEssieu1.Size = New System.Drawing.Size(114, 13)
        Me.LabelChargementEssieu1.TabIndex = 106
        Me.LabelChargementEssieu1.Text = "Chargement total (kg) :"
        Me.LabelChargementEssieu1.Visible = False
        '
        'LabelTitreEssieu1
        '
        Me.LabelTitreEssieu1.AutoSize = True
        Me.LabelTitreEssieu1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTitreEssieu1.Location = New System.Drawing.Point(45, 131)
        Me.LabelTitreEssieu1.Name = "LabelTitreEssieu1"
        Me.LabelTitreEssieu1.Size = New System.Drawing.Size(112, 13)
        Me.LabelTitreEssieu1.TabIndex = 116
        Me.LabelTitreEssieu1.Text = "Groupe d'essieux N°1:"
        Me.LabelTitreEssieu1.Visible = False
        '
        'LabelTitreEssieu2
        '
        Me.LabelTitreEssieu2.AutoSize = True
        Me.LabelTitreEssieu2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTitreEssieu2.Location = New System.Drawing.Point(45, 207)
        Me.LabelTitreEssieu2.Name = "LabelTitreEssieu2"
        Me.LabelTitreEssieu2.Size = New System.Drawing.Size(112, 13)
        Me.LabelTitreEssieu2.TabIndex = 121
        Me.LabelTitreEssieu2.Text = "Groupe d'essieux N°2:"
        Me.LabelTitreEssieu2.Visible = False
        '
        'LabelChargementEssieu2
        '
        Me.LabelChargementEssieu2.AutoSize = True
        Me.LabelChargementEssieu2.Location = New System.Drawing.Point(216, 226)
        Me.LabelChargementEssieu2.Name = "LabelChargementEssieu2"
        Me.LabelChargementEssieu2.Size = New System.Drawing.Size(114, 13)
        Me.LabelChargementEssieu2.TabIndex = 119
        Me.LabelChargementEssieu2.Text = "Chargement total (kg) :"
        Me.LabelChargementEssieu2.Visible = False
        '
        'ComboBoxEssieu2
        '
        Me.ComboBoxEssieu2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEssieu2.FormattingEnabled = True
        Me.ComboBoxEssieu2.Items.AddRange(New Object() {"Simple", "Tandem", "Tridem"})
        Me.ComboBoxEssieu2.Location = New System.Drawing.Point(45, 246)
        Me.ComboBoxEssieu2.Name = "ComboBoxEssieu2"
        Me.ComboBoxEssieu2.Size = New System.Drawing.Size(127, 21)
        Me.ComboBoxEssieu2.TabIndex = 118
        Me.ComboBoxEssieu2.Visible = False
        '
        'LabeltypeEssieu2
        '
        Me.LabeltypeEssieu2.AutoSize = True
        Me.LabeltypeEssieu2.Location = New System.Drawing.Point(45, 226)
        Me.LabeltypeEssieu2.Name = "LabeltypeEssieu2"
        Me.LabeltypeEssieu2.Size = New System.Drawing.Size(127, 13)
        Me.LabeltypeEssieu2.TabIndex = 117
        Me.LabeltypeEssieu2.Text = "Configuration de l'essieu :"
        Me.LabeltypeEssieu2.Visible = False
        '
        'LabelTitreEssieu3
        '
        Me.LabelTitreEssieu3.AutoSize = True
        Me.LabelTitreEssieu3.Enabled = False
        Me.LabelTitreEssieu3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTitreEssieu3.Location = New System.Drawing.Point(45, 282)
        Me.LabelTitreEssieu3.Name = "LabelTitreEssieu3"
        Me.LabelTitreEssieu3.Size = New System.Drawing.Size(112, 13)
        Me.LabelTitreEssieu3.TabIndex = 126
        Me.LabelTitreEssieu3.Text = "Groupe d'essieux N°3:"
        Me.LabelTitreEssieu3.Visible = False
        '
        'LabelChargementEssieu3
        '
        Me.LabelChargementEssieu3.AutoSize = True
        Me.LabelChargementEssieu3.Enabled = False
        Me.LabelChargementEssieu3.Location = New System.Drawing.Point(216, 301)
        Me.LabelChargementEssieu3.Name = "LabelChargementEssieu3"
        Me.LabelChargementEssieu3.Size = New System.Drawing.Size(114, 13)
        Me.LabelChargementEssieu3.TabIndex = 124
        Me.LabelChargementEssieu3.Text = "Chargement total (kg) :"
        Me.LabelChargementEssieu3.Visible = False
        '
        'ComboBoxEssieu3
        '
        Me.ComboBoxEssieu3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEssieu3.Enabled = False
        Me.ComboBoxEssieu3.FormattingEnabled = True
        Me.ComboBoxEssieu3.Items.AddRange(New Object() {"Simple", "Tandem", "Tridem"})
        Me.ComboBoxEssieu3.Location = New System.Drawing.Point(45, 321)
        Me.ComboBoxEssieu3.Name = "ComboBoxEssieu3"
        Me.ComboBoxEssieu3.Size = New System.Drawing.Size(127, 21)
        Me.ComboBoxEssieu3.TabIndex = 123
        Me.ComboBoxEssieu3.Visible = False
        '
        'LabeltypeEssieu3
        '
        Me.LabeltypeEssieu3.AutoSize = True
        Me.LabeltypeEssieu3.Enabled = False
        Me.LabeltypeEssieu3.Location = New System.Drawing.Point(45, 301)
        Me.LabeltypeEssieu3.Name = "LabeltypeEssieu3"
        Me.LabeltypeEssieu3.Size = New System.Drawing.Size(127, 13)
        Me.LabeltypeEssieu3.TabIndex = 122
        Me.LabeltypeEssieu3.Text = "Configuration de l'essieu :"
        Me.LabeltypeEssieu3.Visible = False
        '
        'LabelTitreEssieu4
        '
        Me.LabelTitreEssieu4.AutoSize = True
        Me.LabelTitreEssieu4.Enabled = False
        Me.LabelTitreEssieu4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTitreEssieu4.Location = New System.Drawing.Point(45, 358)
        Me.LabelTitreEssieu4.Name = "LabelTitreEssieu4"
        Me.LabelTitreEssieu4.Size = New System.Drawing.Size(112, 13)
        Me.LabelTitreEssieu4.TabIndex = 131
        Me.LabelTitreEssieu4.Text = "Groupe d'essieux N°4:"
        Me.LabelTitreEssieu4.Visible = False
        '
        'LabelChargementEssieu4
        '
        Me.LabelChargementEssieu4.AutoSize = True
        Me.LabelChargementEssieu4.Enabled = False
        Me.LabelChargementEssieu4.Location = New System.Drawing.Point(216, 377)
        Me.LabelChargementEssieu4.Name = "LabelChargementEssieu4"
        Me.LabelChargementEssieu4.Size = New System.Drawing.Size(114, 13)
        Me.LabelChargementEssieu4.TabIndex = 129
        Me.LabelChargementEssieu4.Text = "Chargement total (kg) :"
        Me.LabelChargementEssieu4.Visible = False
        '
        'ComboBoxEssieu4
        '
        Me.ComboBoxEssieu4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEssieu4.Enabled = False
        Me.ComboBoxEssieu4.FormattingEnabled = True
        Me.ComboBoxEssieu4.Items.AddRange(New Object() {"Simple", "Tandem", "Tridem"})
        Me.ComboBoxEssieu4.Location = New System.Drawing.Point(45, 397)
        Me.ComboBoxEssieu4.Name = "ComboBoxEssieu4"
        Me.ComboBoxEssieu4.Size = New System.Drawing.Size(127, 21)
        Me.ComboBoxEssieu4.TabIndex = 128
        Me.ComboBoxEssieu4.Visible = False
        '
        'LabeltypeEssieu4
        '
        Me.LabeltypeEssieu4.AutoSize = True
        Me.LabeltypeEssieu4.Enabled = False
        Me.LabeltypeEssieu4.Location = New System.Drawing.Point(45, 377)
        Me.LabeltypeEssieu4.Name = "LabeltypeEssieu4"
        Me.LabeltypeEssieu4.Size = New System.Drawing.Size(127, 13)
        Me.LabeltypeEssieu4.TabIndex = 127
        Me.LabeltypeEssieu4.Text = "Configuration de l'essieu :"
        Me.LabeltypeEssieu4.Visible = False
        '
        'LabelTitreEssieu5
        '
        Me.LabelTitreEssieu5.AutoSize = True
        Me.LabelTitreEssieu5.Enabled = False
        Me.LabelTitreEssieu5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTitreEssieu5.Location = New System.Drawing.Point(45, 432)
        Me.LabelTitreEssieu5.Name = "LabelTitreEssieu5"
        Me.LabelTitreEssieu5.Size = New System.Drawing.Size(112, 13)
        Me.LabelTitreEssieu5.TabIndex = 136
        Me.LabelTitreEssieu5.Text = "Groupe d'essieux N°5:"
        Me.LabelTitreEssieu5.Visible = False
        '
        'LabelChargementEssieu5
        '
        Me.LabelChargementEssieu5.AutoSize = True
        Me.LabelChargementEssieu5.Enabled = False
        Me.LabelChargementEssieu5.Location = New System.Drawing.Point(216, 451)
        Me.LabelChargementEssieu5.Name = "LabelChargementEssieu5"
        Me.LabelChargementEssieu5.Size = New System.Drawing.Size(114, 13)
        Me.LabelChargementEssieu5.TabIndex = 134
        Me.LabelChargementEssieu5.Text = "Chargement total (kg) :"
        Me.LabelChargementEssieu5.Visible = False
        '
        'ComboBoxEssieu5
        '
        Me.ComboBoxEssieu5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEssieu5.Enabled = False
        Me.ComboBoxEssieu5.FormattingEnabled = True
        Me.ComboBoxEssieu5.Items.AddRange(New Object() {"Simple", "Tandem", "Tridem"})
        Me.ComboBoxEssieu5.Location = New System.Drawing.Point(45, 471)
        Me.ComboBoxEssieu5.Name = "ComboBoxEssieu5"
        Me.ComboBoxEssieu5.Size = New System.Drawing.Size(127, 21)
        Me.ComboBoxEssieu5.TabIndex = 133
        Me.ComboBoxEssieu5.Visible = False
        '
        'LabeltypeEssieu5
        '
        Me.LabeltypeEssieu5.AutoSize = True
        Me.LabeltypeEssieu5.Enabled = False
        Me.LabeltypeEssieu5.Location = New System.Drawing.Point(45, 451)
        Me.LabeltypeEssieu5.Name = "LabeltypeEssieu5"
        Me.LabeltypeEssieu5.Size = New System.Drawing.Size(127, 13)
        Me.LabeltypeEssieu5.TabIndex = 132
        Me.LabeltypeEssieu5.Text = "Configuration de l'essieu :"
        Me.LabeltypeEssieu5.Visible = False
        '
        'LabelCAVehicule
        '
        Me.LabelCAVehicule.AutoSize = True
        Me.LabelCAVehicule.Location = New System.Drawing.Point(388, 290)
        Me.LabelCAVehicule.Name = "LabelCAVehicule"
        Me.LabelCAVehicule.Size = New System.Drawing.Size(118, 26)
        Me.LabelCAVehicule.TabIndex = 137
        Me.LabelCAVehicule.Text = "Coefficient d'agressivité" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " du véhicule (ÉCAS):"
        Me.LabelCAVehicule.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelCAVehicule.Visible = False
        '
        'LabelCaEntree
        '
        Me.LabelCaEntree.AutoSize = True
        Me.LabelCaEntree.Location = New System.Drawing.Point(46, 550)
        Me.LabelCaEntree.Name = "LabelCaEntree"
        Me.LabelCaEntree.Size = New System.Drawing.Size(216, 13)
        Me.LabelCaEntree.TabIndex = 139
        Me.LabelCaEntree.Text = "Coefficient d'agressivité du véhicule (ÉCAS):"
        Me.LabelCaEntree.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelCaEntree.Visible = False
        '
        'ButtonValider
        '
        Me.ButtonValider.Location = New System.Drawing.Point(191, 607)
        Me.ButtonValider.Name = "ButtonValider"
        Me.ButtonValider.Size = New System.Drawing.Size(162, 60)
        Me.ButtonValider.TabIndex = 141
        Me.ButtonValider.Text = "Valider l'enregistrement"
        Me.ButtonValider.UseVisualStyleBackColor = True
        '
        'Labelwarning
        '
        Me.Labelwarning.AutoSize = True
        Me.Labelwarning.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Labelwarning.Location = New System.Drawing.Point(139, 586)
        Me.Labelwarning.Name = "Labelwarning"
        Me.Labelwarning.Size = New System.Drawing.Size(199, 13)
        Me.Labelwarning.TabIndex = 142
        Me.Labelwarning.Text = "Attention: Entrer un nom pour le véhicule"
        Me.Labelwarning.Visible = False
        '
        'NumericUpDownCAEntree
        '
        Me.NumericUpDownCAEntree.AffichageFleches = Logiciel_zalbeTor.NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownCAEntree.DecimalPlaces = 2
        Me.NumericUpDownCAEntree.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownCAEntree.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownCAEntree.Location = New System.Drawing.Point(271, 546)
        Me.NumericUpDownCAEntree.Name = "NumericUpDownCAEntree"
        Me.NumericUpDownCAEntree.Size = New System.Drawing.Size(101, 20)
        Me.NumericUpDownCAEntree.TabIndex = 140
        Me.NumericUpDownCAEntree.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownCAEntree.Visible = False
        '
        'NumericUpDownCACalcul
        '
        Me.NumericUpDownCACalcul.AffichageFleches = Logiciel_zalbeTor.NumericUpDownNoArrow.ModeAffichageFleche.QuandFocus
        Me.NumericUpDownCACalcul.DecimalPlaces = 2
        Me.NumericUpDownCACalcul.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownCACalcul.Location = New System.Drawing.Point(393, 322)
        Me.NumericUpDownCACalcul.Name = "NumericUpDownCACalcul"
        Me.NumericUpDownCACalcul.ReadOnly = True
        Me.NumericUpDownCACalcul.Size = New System.Drawing.Size(101, 20)
        Me.NumericUpDownCACalcul.TabIndex = 138
        Me.NumericUpDownCACalcul.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownCACalcul.Visible = False
        '
        'NumericUpDownChargementEssieu5
        '
        Me.NumericUpDownChargementEssieu5.AffichageFleches = Logiciel_zalbeTor.NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownChargementEssieu5.Enabled = False
        Me.NumericUpDownChargementEssieu5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownChargementEssieu5.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownChargementEssieu5.Location = New System.Drawing.Point(218, 471)
        Me.NumericUpDownChargementEssieu5.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDownChargementEssieu5.Name = "NumericUpDownChargementEssieu5"
        Me.NumericUpDownChargementEssieu5.Size = New System.Drawing.Size(101, 20)
        Me.NumericUpDownChargementEssieu5.TabIndex = 135
        Me.NumericUpDownChargementEssieu5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownChargementEssieu5.ThousandsSeparator = True
        Me.NumericUpDownChargementEssieu5.Visible = False
        '
        'NumericUpDownChargementEssieu4
        '
        Me.NumericUpDownChargementEssieu4.AffichageFleches = Logiciel_zalbeTor.NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownChargementEssieu4.Enabled = False
        Me.NumericUpDownChargementEssieu4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownChargementEssieu4.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownChargementEssieu4.Location = New System.Drawing.Point(218, 397)
        Me.NumericUpDownChargementEssieu4.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDownChargementEssieu4.Name = "NumericUpDownChargementEssieu4"
        Me.NumericUpDownChargementEssieu4.Size = New System.Drawing.Size(101, 20)
        Me.NumericUpDownChargementEssieu4.TabIndex = 130
        Me.NumericUpDownChargementEssieu4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownChargementEssieu4.ThousandsSeparator = True
        Me.NumericUpDownChargementEssieu4.Visible = False
        '
        'NumericUpDownChargementEssieu3
        '
        Me.NumericUpDownChargementEssieu3.AffichageFleches = Logiciel_zalbeTor.NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownChargementEssieu3.Enabled = False
        Me.NumericUpDownChargementEssieu3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownChargementEssieu3.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownChargementEssieu3.Location = New System.Drawing.Point(218, 321)
        Me.NumericUpDownChargementEssieu3.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDownChargementEssieu3.Name = "NumericUpDownChargementEssieu3"
        Me.NumericUpDownChargementEssieu3.Size = New System.Drawing.Size(101, 20)
        Me.NumericUpDownChargementEssieu3.TabIndex = 125
        Me.NumericUpDownChargementEssieu3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownChargementEssieu3.ThousandsSeparator = True
        Me.NumericUpDownChargementEssieu3.Visible = False
        '
        'NumericUpDownChargementEssieu2
        '
        Me.NumericUpDownChargementEssieu2.AffichageFleches = Logiciel_zalbeTor.NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownChargementEssieu2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownChargementEssieu2.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownChargementEssieu2.Location = New System.Drawing.Point(218, 246)
        Me.NumericUpDownChargementEssieu2.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDownChargementEssieu2.Name = "NumericUpDownChargementEssieu2"
        Me.NumericUpDownChargementEssieu2.Size = New System.Drawing.Size(101, 20)
        Me.NumericUpDownChargementEssieu2.TabIndex = 120
        Me.NumericUpDownChargementEssieu2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownChargementEssieu2.ThousandsSeparator = True
        Me.NumericUpDownChargementEssieu2.Visible = False
        '
        'NumericUpDownChargementEssieu1
        '
        Me.NumericUpDownChargementEssieu1.AffichageFleches = Logiciel_zalbeTor.NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownChargementEssieu1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownChargementEssieu1.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownChargementEssieu1.Location = New System.Drawing.Point(218, 170)
        Me.NumericUpDownChargementEssieu1.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDownChargementEssieu1.Name = "NumericUpDownChargementEssieu1"
        Me.NumericUpDownChargementEssieu1.Size = New System.Drawing.Size(101, 20)
        Me.NumericUpDownChargementEssieu1.TabIndex = 107
        Me.NumericUpDownChargementEssieu1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownChargementEssieu1.ThousandsSeparator = True
        Me.NumericUpDownChargementEssieu1.Visible = False
        '
        'FBaseDonneeVehiculeAjout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(544, 677)
        Me.Controls.Add(Me.Labelwarning)
        Me.Controls.Add(Me.ButtonValider)
        Me.Controls.Add(Me.NumericUpDownCAEntree)
        Me.Controls.Add(Me.LabelCaEntree)
        Me.Controls.Add(Me.NumericUpDownCACalcul)
        Me.Controls.Add(Me.LabelCAVehicule)
        Me.Controls.Add(Me.LabelTitreEssieu5)
        Me.Controls.Add(Me.NumericUpDownChargementEssieu5)
        Me.Controls.Add(Me.LabelChargementEssieu5)
        Me.Controls.Add(Me.ComboBoxEssieu5)
        Me.Controls.Add(Me.LabeltypeEssieu5)
        Me.Controls.Add(Me.LabelTitreEssieu4)
        Me.Controls.Add(Me.NumericUpDownChargementEssieu4)
        Me.Controls.Add(Me.LabelChargementEssieu4)
        Me.Controls.Add(Me.ComboBoxEssieu4)
        Me.Controls.Add(Me.LabeltypeEssieu4)
        Me.Controls.Add(Me.LabelTitreEssieu3)
        Me.Controls.Add(Me.NumericUpDownChargementEssieu3)
        Me.Controls.Add(Me.LabelChargementEssieu3)
        Me.Controls.Add(Me.ComboBoxEssieu3)
        Me.Controls.Add(Me.LabeltypeEssieu3)
        Me.Controls.Add(Me.LabelTitreEssieu2)
        Me.Controls.Add(Me.NumericUpDownChargementEssieu2)
        Me.Controls.Add(Me.LabelChargementEssieu2)
        Me.Controls.Add(Me.ComboBoxEssieu2)
        Me.Controls.Add(Me.LabeltypeEssieu2)
        Me.Controls.Add(Me.LabelTitreEssieu1)
        Me.Controls.Add(Me.NumericUpDownChargementEssieu1)
        Me.Controls.Add(Me.LabelChargementEssieu1)
        Me.Controls.Add(Me.ComboBoxEssieu1)
        Me.Controls.Add(Me.LabeltypeEssieu1)
        Me.Controls.Add(Me.ComboBoxNbEssieux)
        Me.Controls.Add(Me.LabelNombreGroupeEssieu)
        Me.Controls.Add(Me.RadioButtonEntreeDirect)
        Me.Controls.Add(Me.RadioButtonCalculEcas)
        Me.Controls.Add(Me.TextBoxNomVéhicule)
        Me.Controls.Add(Me.LabelNomVehicule)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FBaseDonneeVehiculeAjout"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ajouter un nouveau véhicule à la base de données des véhicules"
        CType(Me.ClassesVehiculeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Donnee_logicielDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownCAEntree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownCACalcul, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownChargementEssieu5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownChargementEssieu4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownChargementEssieu3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownChargementEssieu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownChargementEssieu1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Donnee_logicielDataSet As Logiciel_zalbeTor.donnee_logicielDataSet
    Friend WithEvents ClassesVehiculeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClassesVehiculeTableAdapter As Logiciel_zalbeTor.donnee_logicielDataSetTableAdapters.ClassesVehiculeTableAdapter
    Friend WithEvents TableAdapterManager As Logiciel_zalbeTor.donnee_logicielDataSetTableAdapters.TableAdapterManager
    Friend WithEvents LabelNomVehicule As Label
    Friend WithEvents TextBoxNomVéhicule As TextBox
    Friend WithEvents RadioButtonCalculEcas As RadioButton
    Friend WithEvents RadioButtonEntreeDirect As RadioButton
    Friend WithEvents LabelNombreGroupeEssieu As Label
    Friend WithEvents ComboBoxNbEssieux As ComboBox
    Friend WithEvents ComboBoxEssieu1 As ComboBox
    Friend WithEvents LabeltypeEssieu1 As Label
    Friend WithEvents LabelChargementEssieu1 As Label
    Friend WithEvents NumericUpDownChargementEssieu1 As NumericUpDownNoArrow
    Friend WithEvents LabelTitreEssieu1 As Label
    Friend WithEvents LabelTitreEssieu2 As Label
    Friend WithEvents NumericUpDownChargementEssieu2 As NumericUpDownNoArrow
    Friend WithEvents LabelChargementEssieu2 As Label
    Friend WithEvents ComboBoxEssieu2 As ComboBox
    Friend WithEvents LabeltypeEssieu2 As Label
    Friend WithEvents LabelTitreEssieu3 As Label
    Friend WithEvents NumericUpDownChargementEssieu3 As NumericUpDownNoArrow
    Friend WithEvents LabelChargementEssieu3 As Label
    Friend WithEvents ComboBoxEssieu3 As ComboBox
    Friend WithEvents LabeltypeEssieu3 As Label
    Friend WithEvents LabelTitreEssieu4 As Label
    Friend WithEvents NumericUpDownChargementEssieu4 As NumericUpDownNoArrow
    Friend WithEvents LabelChargementEssieu4 As Label
    Friend WithEvents ComboBoxEssieu4 As ComboBox
    Friend WithEvents LabeltypeEssieu4 As Label
    Friend WithEvents LabelTitreEssieu5 As Label
    Friend WithEvents NumericUpDownChargementEssieu5 As NumericUpDownNoArrow
    Friend WithEvents LabelChargementEssieu5 As Label
    Friend WithEvents ComboBoxEssieu5 As ComboBox
    Friend WithEvents LabeltypeEssieu5 As Label
    Friend WithEvents NumericUpDownCACalcul As NumericUpDownNoArrow
    Friend WithEvents LabelCAVehicule As Label
    Friend WithEvents NumericUpDownCAEntree As NumericUpDownNoArrow
    Friend WithEvents LabelCaEntree As Label
    Friend WithEvents ButtonValider As Button
    Friend WithEvents Labelwarning As Label
End Class
