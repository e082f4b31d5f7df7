<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FBaseDonneeVehicule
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FBaseDonneeVehicule))
        Me.DataGridViewVehicule = New System.Windows.Forms.DataGridView()
        Me.NomDuVéhiculeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ECASDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NombreDeGroupeDessieuDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeEssieu1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ChargeEssieu1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeEssieu2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ChargeEssieu2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeEssieu3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ChargeEssieu3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeEssieu4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ChargeEssieu4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeEssieu5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ChargeEssieu5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClassesVehiculeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Donnee_logicielDataSet = New Logiciel_zalbeTor.donnee_logicielDataSet()
        Me.BindingNavigatorVehicule = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabelNouveau = New System.Windows.Forms.ToolStripLabel()
        Me.EnregistrerToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ClassesVehiculeTableAdapter = New Logiciel_zalbeTor.donnee_logicielDataSetTableAdapters.ClassesVehiculeTableAdapter()
        Me.TableAdapterManager = New Logiciel_zalbeTor.donnee_logicielDataSetTableAdapters.TableAdapterManager()
        Me.BoutonValider = New System.Windows.Forms.Button()
        CType(Me.DataGridViewVehicule, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClassesVehiculeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Donnee_logicielDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigatorVehicule, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigatorVehicule.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridViewVehicule
        '
        Me.DataGridViewVehicule.AllowUserToAddRows = False
        Me.DataGridViewVehicule.AllowUserToDeleteRows = False
        Me.DataGridViewVehicule.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewVehicule.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewVehicule.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewVehicule.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NomDuVéhiculeDataGridViewTextBoxColumn, Me.ECASDataGridViewTextBoxColumn, Me.NombreDeGroupeDessieuDataGridViewTextBoxColumn, Me.TypeEssieu1DataGridViewTextBoxColumn, Me.ChargeEssieu1DataGridViewTextBoxColumn, Me.TypeEssieu2DataGridViewTextBoxColumn, Me.ChargeEssieu2DataGridViewTextBoxColumn, Me.TypeEssieu3DataGridViewTextBoxColumn, Me.ChargeEssieu3DataGridViewTextBoxColumn, Me.TypeEssieu4DataGridViewTextBoxColumn, Me.ChargeEssieu4DataGridViewTextBoxColumn, Me.TypeEssieu5DataGridViewTextBoxColumn, Me.ChargeEssieu5DataGridViewTextBoxColumn})
        Me.DataGridViewVehicule.DataSource = Me.ClassesVehiculeBindingSource
        Me.DataGridViewVehicule.Location = New System.Drawing.Point(12, 39)
        Me.DataGridViewVehicule.Name = "DataGridViewVehicule"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewVehicule.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewVehicule.Size = New System.Drawing.Size(1212, 501)
        Me.DataGridViewVehicule.TabIndex = 90
        '
        'NomDuVéhiculeDataGridViewTextBoxColumn
        '
        Me.NomDuVéhiculeDataGridViewTextBoxColumn.DataPropertyName = "Nom du véhicule"
        Me.NomDuVéhiculeDataGridViewTextBoxColumn.HeaderText = "Nom du véhicule"
        Me.NomDuVéhiculeDataGridViewTextBoxColumn.Name = "NomDuVéhiculeDataGridViewTextBoxColumn"
        Me.NomDuVéhiculeDataGridViewTextBoxColumn.Width = 200
        '
        'ECASDataGridViewTextBoxColumn
        '
        Me.ECASDataGridViewTextBoxColumn.DataPropertyName = "ECAS"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ECASDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.ECASDataGridViewTextBoxColumn.HeaderText = "ECAS"
        Me.ECASDataGridViewTextBoxColumn.Name = "ECASDataGridViewTextBoxColumn"
        Me.ECASDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ECASDataGridViewTextBoxColumn.Width = 50
        '
        'NombreDeGroupeDessieuDataGridViewTextBoxColumn
        '
        Me.NombreDeGroupeDessieuDataGridViewTextBoxColumn.DataPropertyName = "Nombre de groupe d'essieu"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.NombreDeGroupeDessieuDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.NombreDeGroupeDessieuDataGridViewTextBoxColumn.HeaderText = "Nombre de groupe d'essieux"
        Me.NombreDeGroupeDessieuDataGridViewTextBoxColumn.Name = "NombreDeGroupeDessieuDataGridViewTextBoxColumn"
        '
        'TypeEssieu1DataGridViewTextBoxColumn
        '
        Me.TypeEssieu1DataGridViewTextBoxColumn.DataPropertyName = "Type essieu 1"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.TypeEssieu1DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.TypeEssieu1DataGridViewTextBoxColumn.HeaderText = "Type de l'essieu N°1"
        Me.TypeEssieu1DataGridViewTextBoxColumn.Name = "TypeEssieu1DataGridViewTextBoxColumn"
        Me.TypeEssieu1DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TypeEssieu1DataGridViewTextBoxColumn.Width = 80
        '
        'ChargeEssieu1DataGridViewTextBoxColumn
        '
        Me.ChargeEssieu1DataGridViewTextBoxColumn.DataPropertyName = "Charge essieu 1"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Format = "N0"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.ChargeEssieu1DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.ChargeEssieu1DataGridViewTextBoxColumn.HeaderText = "Charge au groupe d'essieu N°1"
        Me.ChargeEssieu1DataGridViewTextBoxColumn.Name = "ChargeEssieu1DataGridViewTextBoxColumn"
        Me.ChargeEssieu1DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ChargeEssieu1DataGridViewTextBoxColumn.Width = 80
        '
        'TypeEssieu2DataGridViewTextBoxColumn
        '
        Me.TypeEssieu2DataGridViewTextBoxColumn.DataPropertyName = "Type essieu 2"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.TypeEssieu2DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.TypeEssieu2DataGridViewTextBoxColumn.HeaderText = "Type de l'essieu N°2"
        Me.TypeEssieu2DataGridViewTextBoxColumn.Name = "TypeEssieu2DataGridViewTextBoxColumn"
        Me.TypeEssieu2DataGridViewTextBoxColumn.Width = 80
        '
        'ChargeEssieu2DataGridViewTextBoxColumn
        '
        Me.ChargeEssieu2DataGridViewTextBoxColumn.DataPropertyName = "Charge essieu 2"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.Format = "N0"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.ChargeEssieu2DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.ChargeEssieu2DataGridViewTextBoxColumn.HeaderText = "Charge au groupe d'essieu N°2"
        Me.ChargeEssieu2DataGridViewTextBoxColumn.Name = "ChargeEssieu2DataGridViewTextBoxColumn"
        Me.ChargeEssieu2DataGridViewTextBoxColumn.Width = 80
        '
        'TypeEssieu3DataGridViewTextBoxColumn
        '
        Me.TypeEssieu3DataGridViewTextBoxColumn.DataPropertyName = "Type essieu 3"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.TypeEssieu3DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.TypeEssieu3DataGridViewTextBoxColumn.HeaderText = "Type de l'essieu N°3"
        Me.TypeEssieu3DataGridViewTextBoxColumn.Name = "TypeEssieu3DataGridViewTextBoxColumn"
        Me.TypeEssieu3DataGridViewTextBoxColumn.Width = 80
        '
        'ChargeEssieu3DataGridViewTextBoxColumn
        '
        Me.ChargeEssieu3DataGridViewTextBoxColumn.DataPropertyName = "Charge essieu 3"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.Format = "N0"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.ChargeEssieu3DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle10
        Me.ChargeEssieu3DataGridViewTextBoxColumn.HeaderText = "Charge au groupe d'essieu N°3"
        Me.ChargeEssieu3DataGridViewTextBoxColumn.Name = "ChargeEssieu3DataGridViewTextBoxColumn"
        Me.ChargeEssieu3DataGridViewTextBoxColumn.Width = 80
        '
        'TypeEssieu4DataGridViewTextBoxColumn
        '
        Me.TypeEssieu4DataGridViewTextBoxColumn.DataPropertyName = "Type essieu 4"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.TypeEssieu4DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle11
        Me.TypeEssieu4DataGridViewTextBoxColumn.HeaderText = "Type de l'essieu N°4"
        Me.TypeEssieu4DataGridViewTextBoxColumn.Name = "TypeEssieu4DataGridViewTextBoxColumn"
        Me.TypeEssieu4DataGridViewTextBoxColumn.Width = 80
        '
        'ChargeEssieu4DataGridViewTextBoxColumn
        '
        Me.ChargeEssieu4DataGridViewTextBoxColumn.DataPropertyName = "Charge essieu 4"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.Format = "N0"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.ChargeEssieu4DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle12
        Me.ChargeEssieu4DataGridViewTextBoxColumn.HeaderText = "Charge au groupe d'essieu N°4"
        Me.ChargeEssieu4DataGridViewTextBoxColumn.Name = "ChargeEssieu4DataGridViewTextBoxColumn"
        Me.ChargeEssieu4DataGridViewTextBoxColumn.Width = 80
        '
        'TypeEssieu5DataGridViewTextBoxColumn
        '
        Me.TypeEssieu5DataGridViewTextBoxColumn.DataPropertyName = "Type essieu 5"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.TypeEssieu5DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle13
        Me.TypeEssieu5DataGridViewTextBoxColumn.HeaderText = "Type de l'essieu N°5"
        Me.TypeEssieu5DataGridViewTextBoxColumn.Name = "TypeEssieu5DataGridViewTextBoxColumn"
        Me.TypeEssieu5DataGridViewTextBoxColumn.Width = 80
        '
        'ChargeEssieu5DataGridViewTextBoxColumn
        '
        Me.ChargeEssieu5DataGridViewTextBoxColumn.DataPropertyName = "Charge essieu 5"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.Format = "N0"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.ChargeEssieu5DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle14
        Me.ChargeEssieu5DataGridViewTextBoxColumn.HeaderText = "Charge au groupe d'essieu N°5"
        Me.ChargeEssieu5DataGridViewTextBoxColumn.Name = "ChargeEssieu5DataGridViewTextBoxColumn"
        Me.ChargeEssieu5DataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ChargeEssieu5DataGridViewTextBoxColumn.Width = 80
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
        'BindingNavigatorVehicule
        '
        Me.BindingNavigatorVehicule.AddNewItem = Nothing
        Me.BindingNavigatorVehicule.BindingSource = Me.ClassesVehiculeBindingSource
        Me.BindingNavigatorVehicule.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigatorVehicule.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BindingNavigatorVehicule.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.ToolStripLabelNouveau, Me.BindingNavigatorDeleteItem, Me.EnregistrerToolStripButton})
        Me.BindingNavigatorVehicule.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigatorVehicule.MoveFirstItem = Nothing
        Me.BindingNavigatorVehicule.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigatorVehicule.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigatorVehicule.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigatorVehicule.Name = "BindingNavigatorVehicule"
        Me.BindingNavigatorVehicule.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigatorVehicule.Size = New System.Drawing.Size(1275, 25)
        Me.BindingNavigatorVehicule.TabIndex = 91
        Me.BindingNavigatorVehicule.Text = "BindingNavigatorVehicule"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Nombre total d'éléments"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Supprimer"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Déplacer vers le haut"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Position actuelle"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Déplacer vers le bas"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Placer en dernier"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabelNouveau
        '
        Me.ToolStripLabelNouveau.Name = "ToolStripLabelNouveau"
        Me.ToolStripLabelNouveau.Size = New System.Drawing.Size(142, 22)
        Me.ToolStripLabelNouveau.Text = "Ajouter nouveau véhicule"
        '
        'EnregistrerToolStripButton
        '
        Me.EnregistrerToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EnregistrerToolStripButton.Image = CType(resources.GetObject("EnregistrerToolStripButton.Image"), System.Drawing.Image)
        Me.EnregistrerToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EnregistrerToolStripButton.Name = "EnregistrerToolStripButton"
        Me.EnregistrerToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.EnregistrerToolStripButton.Text = "&Enregistrer"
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
        'BoutonValider
        '
        Me.BoutonValider.BackgroundImage = My.Resources.Resources.Button
        Me.BoutonValider.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BoutonValider.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoutonValider.ForeColor = System.Drawing.Color.White
        Me.BoutonValider.Location = New System.Drawing.Point(559, 553)
        Me.BoutonValider.Name = "BoutonValider"
        Me.BoutonValider.Size = New System.Drawing.Size(169, 51)
        Me.BoutonValider.TabIndex = 95
        Me.BoutonValider.Text = "VALIDER" & Global.Microsoft.VisualBasic.ChrW(13)
        Me.BoutonValider.UseMnemonic = False
        Me.BoutonValider.UseVisualStyleBackColor = True
        '
        'FBaseDonneeVehicule
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1275, 616)
        Me.Controls.Add(Me.BoutonValider)
        Me.Controls.Add(Me.BindingNavigatorVehicule)
        Me.Controls.Add(Me.DataGridViewVehicule)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FBaseDonneeVehicule"
        Me.Text = "Gestion de la base de données des véhicules"
        CType(Me.DataGridViewVehicule, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClassesVehiculeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Donnee_logicielDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigatorVehicule, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigatorVehicule.ResumeLayout(False)
        Me.BindingNavigatorVehicule.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DataGridViewVehicule As System.Windows.Forms.DataGridView
    Friend WithEvents BindingNavigatorVehicule As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Donnee_logicielDataSet As Logiciel_zalbeTor.donnee_logicielDataSet
    Friend WithEvents ClassesVehiculeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClassesVehiculeTableAdapter As Logiciel_zalbeTor.donnee_logicielDataSetTableAdapters.ClassesVehiculeTableAdapter
    Friend WithEvents TableAdapterManager As Logiciel_zalbeTor.donnee_logicielDataSetTableAdapters.TableAdapterManager
    Friend WithEvents EnregistrerToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabelNouveau As System.Windows.Forms.ToolStripLabel
    Friend WithEvents NomDuVéhiculeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ECASDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NombreDeGroupeDessieuDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeEssieu1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ChargeEssieu1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeEssieu2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ChargeEssieu2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeEssieu3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ChargeEssieu3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeEssieu4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ChargeEssieu4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeEssieu5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ChargeEssieu5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BoutonValider As System.Windows.Forms.Button
End Class
