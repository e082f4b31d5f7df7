<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FBaseDonneeEndommagement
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FBaseDonneeEndommagement))
        Me.DataGridViewLoiEndommagement = New System.Windows.Forms.DataGridView()
        Me.NDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomLoiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CategorieDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KF1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KF2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KF3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KR1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KR2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LoiEndommagementBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Donnee_logicielDataSet = New Logiciel_zalbeTor.donnee_logicielDataSet()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.EnregistrerToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.LoiEndommagementTableAdapter = New Logiciel_zalbeTor.donnee_logicielDataSetTableAdapters.LoiEndommagementTableAdapter()
        Me.ButtonValider = New System.Windows.Forms.Button()
        Me.TableAdapterManager = New Logiciel_zalbeTor.donnee_logicielDataSetTableAdapters.TableAdapterManager()
        CType(Me.DataGridViewLoiEndommagement, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoiEndommagementBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Donnee_logicielDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridViewLoiEndommagement
        '
        Me.DataGridViewLoiEndommagement.AllowUserToAddRows = False
        Me.DataGridViewLoiEndommagement.AllowUserToDeleteRows = False
        Me.DataGridViewLoiEndommagement.AutoGenerateColumns = False
        Me.DataGridViewLoiEndommagement.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewLoiEndommagement.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NDataGridViewTextBoxColumn, Me.NomLoiDataGridViewTextBoxColumn, Me.CategorieDataGridViewTextBoxColumn, Me.CDataGridViewTextBoxColumn, Me.KF1DataGridViewTextBoxColumn, Me.KF2DataGridViewTextBoxColumn, Me.KF3DataGridViewTextBoxColumn, Me.CRDataGridViewTextBoxColumn, Me.KR1DataGridViewTextBoxColumn, Me.KR2DataGridViewTextBoxColumn})
        Me.DataGridViewLoiEndommagement.DataSource = Me.LoiEndommagementBindingSource
        Me.DataGridViewLoiEndommagement.Location = New System.Drawing.Point(13, 28)
        Me.DataGridViewLoiEndommagement.Name = "DataGridViewLoiEndommagement"
        Me.DataGridViewLoiEndommagement.ReadOnly = True
        Me.DataGridViewLoiEndommagement.Size = New System.Drawing.Size(996, 361)
        Me.DataGridViewLoiEndommagement.TabIndex = 0
        '
        'NDataGridViewTextBoxColumn
        '
        Me.NDataGridViewTextBoxColumn.DataPropertyName = "N°"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.NDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.NDataGridViewTextBoxColumn.HeaderText = "N°"
        Me.NDataGridViewTextBoxColumn.Name = "NDataGridViewTextBoxColumn"
        Me.NDataGridViewTextBoxColumn.ReadOnly = True
        Me.NDataGridViewTextBoxColumn.Width = 40
        '
        'NomLoiDataGridViewTextBoxColumn
        '
        Me.NomLoiDataGridViewTextBoxColumn.DataPropertyName = "NomLoi"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.NomLoiDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.NomLoiDataGridViewTextBoxColumn.HeaderText = "NomLoi"
        Me.NomLoiDataGridViewTextBoxColumn.Name = "NomLoiDataGridViewTextBoxColumn"
        Me.NomLoiDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CategorieDataGridViewTextBoxColumn
        '
        Me.CategorieDataGridViewTextBoxColumn.DataPropertyName = "Categorie"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.CategorieDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.CategorieDataGridViewTextBoxColumn.HeaderText = "Categorie"
        Me.CategorieDataGridViewTextBoxColumn.Name = "CategorieDataGridViewTextBoxColumn"
        Me.CategorieDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CDataGridViewTextBoxColumn
        '
        Me.CDataGridViewTextBoxColumn.DataPropertyName = "C"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.CDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.CDataGridViewTextBoxColumn.HeaderText = "C"
        Me.CDataGridViewTextBoxColumn.Name = "CDataGridViewTextBoxColumn"
        Me.CDataGridViewTextBoxColumn.ReadOnly = True
        '
        'KF1DataGridViewTextBoxColumn
        '
        Me.KF1DataGridViewTextBoxColumn.DataPropertyName = "KF1"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.KF1DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.KF1DataGridViewTextBoxColumn.HeaderText = "KF1"
        Me.KF1DataGridViewTextBoxColumn.Name = "KF1DataGridViewTextBoxColumn"
        Me.KF1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'KF2DataGridViewTextBoxColumn
        '
        Me.KF2DataGridViewTextBoxColumn.DataPropertyName = "KF2"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.KF2DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.KF2DataGridViewTextBoxColumn.HeaderText = "KF2"
        Me.KF2DataGridViewTextBoxColumn.Name = "KF2DataGridViewTextBoxColumn"
        Me.KF2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'KF3DataGridViewTextBoxColumn
        '
        Me.KF3DataGridViewTextBoxColumn.DataPropertyName = "KF3"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.KF3DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.KF3DataGridViewTextBoxColumn.HeaderText = "KF3"
        Me.KF3DataGridViewTextBoxColumn.Name = "KF3DataGridViewTextBoxColumn"
        Me.KF3DataGridViewTextBoxColumn.ReadOnly = True
        '
        'CRDataGridViewTextBoxColumn
        '
        Me.CRDataGridViewTextBoxColumn.DataPropertyName = "CR"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.CRDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.CRDataGridViewTextBoxColumn.HeaderText = "CR"
        Me.CRDataGridViewTextBoxColumn.Name = "CRDataGridViewTextBoxColumn"
        Me.CRDataGridViewTextBoxColumn.ReadOnly = True
        '
        'KR1DataGridViewTextBoxColumn
        '
        Me.KR1DataGridViewTextBoxColumn.DataPropertyName = "KR1"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.KR1DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.KR1DataGridViewTextBoxColumn.HeaderText = "KR1"
        Me.KR1DataGridViewTextBoxColumn.Name = "KR1DataGridViewTextBoxColumn"
        Me.KR1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'KR2DataGridViewTextBoxColumn
        '
        Me.KR2DataGridViewTextBoxColumn.DataPropertyName = "KR2"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.KR2DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle10
        Me.KR2DataGridViewTextBoxColumn.HeaderText = "KR2"
        Me.KR2DataGridViewTextBoxColumn.Name = "KR2DataGridViewTextBoxColumn"
        Me.KR2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'LoiEndommagementBindingSource
        '
        Me.LoiEndommagementBindingSource.DataMember = "LoiEndommagement"
        Me.LoiEndommagementBindingSource.DataSource = Me.Donnee_logicielDataSet
        '
        'Donnee_logicielDataSet
        '
        Me.Donnee_logicielDataSet.DataSetName = "donnee_logicielDataSet"
        Me.Donnee_logicielDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.LoiEndommagementBindingSource
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.ToolStripButton1, Me.EnregistrerToolStripButton})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.Size = New System.Drawing.Size(1021, 27)
        Me.BindingNavigator1.TabIndex = 1
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(45, 24)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Nombre total d'éléments"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorMoveFirstItem.Text = "Placer en premier"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorMovePreviousItem.Text = "Déplacer vers le haut"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 27)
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
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorMoveNextItem.Text = "Déplacer vers le bas"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorMoveLastItem.Text = "Placer en dernier"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(125, 24)
        Me.ToolStripButton1.Text = "Ajouter Nouveau"
        '
        'EnregistrerToolStripButton
        '
        Me.EnregistrerToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EnregistrerToolStripButton.Image = CType(resources.GetObject("EnregistrerToolStripButton.Image"), System.Drawing.Image)
        Me.EnregistrerToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EnregistrerToolStripButton.Name = "EnregistrerToolStripButton"
        Me.EnregistrerToolStripButton.Size = New System.Drawing.Size(24, 24)
        Me.EnregistrerToolStripButton.Text = "&Enregistrer"
        '
        'LoiEndommagementTableAdapter
        '
        Me.LoiEndommagementTableAdapter.ClearBeforeFill = True
        '
        'ButtonValider
        '
        Me.ButtonValider.Location = New System.Drawing.Point(433, 405)
        Me.ButtonValider.Name = "ButtonValider"
        Me.ButtonValider.Size = New System.Drawing.Size(154, 49)
        Me.ButtonValider.TabIndex = 2
        Me.ButtonValider.Text = "Fermer"
        Me.ButtonValider.UseVisualStyleBackColor = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AutreMateriauTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ClassesVehiculeTableAdapter = Nothing
        Me.TableAdapterManager.ConditionClimatique1TableAdapter = Nothing
        Me.TableAdapterManager.ConditionClimatiqueTableAdapter = Nothing
        Me.TableAdapterManager.EnrobeTableAdapter = Nothing
        Me.TableAdapterManager.FacteurSaisonnierTableAdapter = Nothing
        Me.TableAdapterManager.LoiEndommagementTableAdapter = Me.LoiEndommagementTableAdapter
        Me.TableAdapterManager.MateriauxGranulaireTableAdapter = Nothing
        Me.TableAdapterManager.MateriauxSolTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Logiciel_zalbeTor.donnee_logicielDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'FBaseDonneeEndommagement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1021, 471)
        Me.Controls.Add(Me.ButtonValider)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.DataGridViewLoiEndommagement)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FBaseDonneeEndommagement"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gestion de la base de données des lois d'endommagement"
        CType(Me.DataGridViewLoiEndommagement, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoiEndommagementBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Donnee_logicielDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridViewLoiEndommagement As DataGridView
    Friend WithEvents BindingNavigator1 As BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents Donnee_logicielDataSet As donnee_logicielDataSet
    Friend WithEvents LoiEndommagementBindingSource As BindingSource
    Friend WithEvents LoiEndommagementTableAdapter As donnee_logicielDataSetTableAdapters.LoiEndommagementTableAdapter
    Friend WithEvents NDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NomLoiDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CategorieDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents KF1DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents KF2DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents KF3DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CRDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents KR1DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents KR2DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents EnregistrerToolStripButton As ToolStripButton
    Friend WithEvents ButtonValider As Button
    Friend WithEvents ToolStripButton1 As ToolStripButton
    Friend WithEvents TableAdapterManager As donnee_logicielDataSetTableAdapters.TableAdapterManager
End Class
