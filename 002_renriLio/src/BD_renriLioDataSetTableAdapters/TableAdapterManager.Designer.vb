Namespace BD_renriLioDataSetTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft"& _ 
        ".VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Partial Public Class TableAdapterManager
        Inherits System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _autreMateriauTableAdapter As AutreMateriauTableAdapter
        
        Private _classesVehiculeTableAdapter As ClassesVehiculeTableAdapter
        
        Private _conditionClimatiqueTableAdapter As ConditionClimatiqueTableAdapter
        
        Private _enrobeTableAdapter As EnrobeTableAdapter
        
        Private _facteurSaisonnierTableAdapter As FacteurSaisonnierTableAdapter
        
        Private _loiEndommagementTableAdapter As LoiEndommagementTableAdapter
        
        Private _materiauxGranulaireTableAdapter As MateriauxGranulaireTableAdapter
        
        Private _materiauxSolTableAdapter As MateriauxSolTableAdapter
        
        Private _perezBilodeauDoreTableAdapter As PerezBilodeauDoreTableAdapter
        
        Private _unpavedTableAdapter As UnpavedTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As System.Data.IDbConnection
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property AutreMateriauTableAdapter() As AutreMateriauTableAdapter
            Get
                Return Me._autreMateriauTableAdapter
            End Get
            Set
                Me._autreMateriauTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property ClassesVehiculeTableAdapter() As ClassesVehiculeTableAdapter
            Get
                Return Me._classesVehiculeTableAdapter
            End Get
            Set
                Me._classesVehiculeTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property ConditionClimatiqueTableAdapter() As ConditionClimatiqueTableAdapter
            Get
                Return Me._conditionClimatiqueTableAdapter
            End Get
            Set
                Me._conditionClimatiqueTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property EnrobeTableAdapter() As EnrobeTableAdapter
            Get
                Return Me._enrobeTableAdapter
            End Get
            Set
                Me._enrobeTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property FacteurSaisonnierTableAdapter() As FacteurSaisonnierTableAdapter
            Get
                Return Me._facteurSaisonnierTableAdapter
            End Get
            Set
                Me._facteurSaisonnierTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property LoiEndommagementTableAdapter() As LoiEndommagementTableAdapter
            Get
                Return Me._loiEndommagementTableAdapter
            End Get
            Set
                Me._loiEndommagementTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property MateriauxGranulaireTableAdapter() As MateriauxGranulaireTableAdapter
            Get
                Return Me._materiauxGranulaireTableAdapter
            End Get
            Set
                Me._materiauxGranulaireTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property MateriauxSolTableAdapter() As MateriauxSolTableAdapter
            Get
                Return Me._materiauxSolTableAdapter
            End Get
            Set
                Me._materiauxSolTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property PerezBilodeauDoreTableAdapter() As PerezBilodeauDoreTableAdapter
            Get
                Return Me._perezBilodeauDoreTableAdapter
            End Get
            Set
                Me._perezBilodeauDoreTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property UnpavedTableAdapter() As UnpavedTableAdapter
            Get
                Return Me._unpavedTableAdapter
            End Get
            Set
                Me._unpavedTableAdapter = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._autreMateriauTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._autreMateriauTableAdapter.Connection) Is Nothing)) Then
                    Return Me._autreMateriauTableAdapter.Connection
                End If
                If ((Not (Me._classesVehiculeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._classesVehiculeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._classesVehiculeTableAdapter.Connection
                End If
                If ((Not (Me._conditionClimatiqueTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._conditionClimatiqueTableAdapter.Connection) Is Nothing)) Then
                    Return Me._conditionClimatiqueTableAdapter.Connection
                End If
                If ((Not (Me._enrobeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._enrobeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._enrobeTableAdapter.Connection
                End If
                If ((Not (Me._facteurSaisonnierTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._facteurSaisonnierTableAdapter.Connection) Is Nothing)) Then
                    Return Me._facteurSaisonnierTableAdapter.Connection
                End If
                If ((Not (Me._loiEndommagementTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._loiEndommagementTableAdapter.Connection) Is Nothing)) Then
                    Return Me._loiEndommagementTableAdapter.Connection
                End If
                If ((Not (Me._materiauxGranulaireTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._materiauxGranulaireTableAdapter.Connection) Is Nothing)) Then
                    Return Me._materiauxGranulaireTableAdapter.Connection
                End If
                If ((Not (Me._materiauxSolTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._materiauxSolTableAdapter.Connection) Is Nothing)) Then
                    Return Me._materiauxSolTableAdapter.Connection
                End If
                If ((Not (Me._perezBilodeauDoreTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._perezBilodeauDoreTableAdapter.Connection) Is Nothing)) Then
                    Return Me._perezBilodeauDoreTableAdapter.Connection
                End If
                If ((Not (Me._unpavedTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._unpavedTableAdapter.Connection) Is Nothing)) Then
                    Return Me._unpavedTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property TableAdapterInstanceCount() As Integer
            Get
                Dim count As Integer = 0
                If (Not (Me._autreMateriauTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._classesVehiculeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._conditionClimatiqueTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._enrobeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._facteurSaisonnierTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._loiEndommagementTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._materiauxGranulaireTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._materiauxSolTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._perezBilodeauDoreTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._unpavedTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                Return count
            End Get
        End Property
        
        '''<summary>
        '''Update rows of the state Added in every table that has an adapter
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Function UpdateInsertedRows(ByVal dataSet As BD_renriLioDataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._autreMateriauTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.AutreMateriau.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._autreMateriauTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._classesVehiculeTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.ClassesVehicule.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._classesVehiculeTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._conditionClimatiqueTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.ConditionClimatique.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._conditionClimatiqueTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._enrobeTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Enrobe.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._enrobeTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._facteurSaisonnierTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.FacteurSaisonnier.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._facteurSaisonnierTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._loiEndommagementTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.LoiEndommagement.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._loiEndommagementTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._materiauxGranulaireTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.MateriauxGranulaire.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._materiauxGranulaireTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._materiauxSolTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.MateriauxSol.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._materiauxSolTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._perezBilodeauDoreTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.PerezBilodeauDore.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._perezBilodeauDoreTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._unpavedTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Unpaved.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._unpavedTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Update rows of the state ModifiedCurrent in every table that has an adapter
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Function UpdateUpdatedRows(ByVal dataSet As BD_renriLioDataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._autreMateriauTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.AutreMateriau.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._autreMateriauTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._classesVehiculeTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.ClassesVehicule.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._classesVehiculeTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._conditionClimatiqueTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.ConditionClimatique.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._conditionClimatiqueTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._enrobeTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Enrobe.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._enrobeTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._facteurSaisonnierTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.FacteurSaisonnier.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._facteurSaisonnierTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._loiEndommagementTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.LoiEndommagement.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._loiEndommagementTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._materiauxGranulaireTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.MateriauxGranulaire.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._materiauxGranulaireTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._materiauxSolTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.MateriauxSol.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._materiauxSolTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._perezBilodeauDoreTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.PerezBilodeauDore.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._perezBilodeauDoreTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._unpavedTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Unpaved.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._unpavedTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Update rows of the state Deleted in every table that has an adapter
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Function UpdateDeletedRows(ByVal dataSet As BD_renriLioDataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._autreMateriauTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.AutreMateriau.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._autreMateriauTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._classesVehiculeTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.ClassesVehicule.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._classesVehiculeTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._conditionClimatiqueTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.ConditionClimatique.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._conditionClimatiqueTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._enrobeTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Enrobe.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._enrobeTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._facteurSaisonnierTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.FacteurSaisonnier.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._facteurSaisonnierTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._loiEndommagementTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.LoiEndommagement.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._loiEndommagementTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._materiauxGranulaireTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.MateriauxGranulaire.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._materiauxGranulaireTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._materiauxSolTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.MateriauxSol.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._materiauxSolTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._perezBilodeauDoreTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.PerezBilodeauDore.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._perezBilodeauDoreTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._unpavedTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.Unpaved.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._unpavedTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Update all changes to the dataset.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As BD_renriLioDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            Dim workConnection As System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager contains no connection information. Set each TableAdapterMana"& _ 
                        "ger TableAdapter property to a valid TableAdapter instance.")
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And Global.System.Data.ConnectionState.Broken)  _
                        = Global.System.Data.ConnectionState.Broken) Then
                workConnection.Close
            End If
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As System.Data.IDbTransaction = workConnection.BeginTransaction
            If (workTransaction Is Nothing) Then
                Throw New Global.System.ApplicationException("The transaction cannot begin. The current data connection does not support transa"& _ 
                        "ctions or the current state is not allowing the transaction to begin.")
            End If
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)()
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, System.Data.IDbConnection)()
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet()
                backupDataSet.Merge(dataSet)
            End If
            Try 
                If (Not (Me._autreMateriauTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._autreMateriauTableAdapter, Me._autreMateriauTableAdapter.Connection)
                    Me._autreMateriauTableAdapter.Connection = CType(workConnection,Mono.Data.Sqlite.SqliteConnection)
                    Me._autreMateriauTableAdapter.Transaction = CType(workTransaction,Mono.Data.Sqlite.SqliteTransaction)
                    If Me._autreMateriauTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._autreMateriauTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._autreMateriauTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._classesVehiculeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._classesVehiculeTableAdapter, Me._classesVehiculeTableAdapter.Connection)
                    Me._classesVehiculeTableAdapter.Connection = CType(workConnection,Mono.Data.Sqlite.SqliteConnection)
                    Me._classesVehiculeTableAdapter.Transaction = CType(workTransaction,Mono.Data.Sqlite.SqliteTransaction)
                    If Me._classesVehiculeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._classesVehiculeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._classesVehiculeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._conditionClimatiqueTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._conditionClimatiqueTableAdapter, Me._conditionClimatiqueTableAdapter.Connection)
                    Me._conditionClimatiqueTableAdapter.Connection = CType(workConnection,Mono.Data.Sqlite.SqliteConnection)
                    Me._conditionClimatiqueTableAdapter.Transaction = CType(workTransaction,Mono.Data.Sqlite.SqliteTransaction)
                    If Me._conditionClimatiqueTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._conditionClimatiqueTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._conditionClimatiqueTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._enrobeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._enrobeTableAdapter, Me._enrobeTableAdapter.Connection)
                    Me._enrobeTableAdapter.Connection = CType(workConnection,Mono.Data.Sqlite.SqliteConnection)
                    Me._enrobeTableAdapter.Transaction = CType(workTransaction,Mono.Data.Sqlite.SqliteTransaction)
                    If Me._enrobeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._enrobeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._enrobeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._facteurSaisonnierTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._facteurSaisonnierTableAdapter, Me._facteurSaisonnierTableAdapter.Connection)
                    Me._facteurSaisonnierTableAdapter.Connection = CType(workConnection,Mono.Data.Sqlite.SqliteConnection)
                    Me._facteurSaisonnierTableAdapter.Transaction = CType(workTransaction,Mono.Data.Sqlite.SqliteTransaction)
                    If Me._facteurSaisonnierTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._facteurSaisonnierTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._facteurSaisonnierTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._loiEndommagementTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._loiEndommagementTableAdapter, Me._loiEndommagementTableAdapter.Connection)
                    Me._loiEndommagementTableAdapter.Connection = CType(workConnection,Mono.Data.Sqlite.SqliteConnection)
                    Me._loiEndommagementTableAdapter.Transaction = CType(workTransaction,Mono.Data.Sqlite.SqliteTransaction)
                    If Me._loiEndommagementTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._loiEndommagementTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._loiEndommagementTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._materiauxGranulaireTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._materiauxGranulaireTableAdapter, Me._materiauxGranulaireTableAdapter.Connection)
                    Me._materiauxGranulaireTableAdapter.Connection = CType(workConnection,Mono.Data.Sqlite.SqliteConnection)
                    Me._materiauxGranulaireTableAdapter.Transaction = CType(workTransaction,Mono.Data.Sqlite.SqliteTransaction)
                    If Me._materiauxGranulaireTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._materiauxGranulaireTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._materiauxGranulaireTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._materiauxSolTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._materiauxSolTableAdapter, Me._materiauxSolTableAdapter.Connection)
                    Me._materiauxSolTableAdapter.Connection = CType(workConnection,Mono.Data.Sqlite.SqliteConnection)
                    Me._materiauxSolTableAdapter.Transaction = CType(workTransaction,Mono.Data.Sqlite.SqliteTransaction)
                    If Me._materiauxSolTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._materiauxSolTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._materiauxSolTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._perezBilodeauDoreTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._perezBilodeauDoreTableAdapter, Me._perezBilodeauDoreTableAdapter.Connection)
                    Me._perezBilodeauDoreTableAdapter.Connection = CType(workConnection,Mono.Data.Sqlite.SqliteConnection)
                    Me._perezBilodeauDoreTableAdapter.Transaction = CType(workTransaction,Mono.Data.Sqlite.SqliteTransaction)
                    If Me._perezBilodeauDoreTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._perezBilodeauDoreTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._perezBilodeauDoreTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._unpavedTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._unpavedTableAdapter, Me._unpavedTableAdapter.Connection)
                    Me._unpavedTableAdapter.Connection = CType(workConnection,Mono.Data.Sqlite.SqliteConnection)
                    Me._unpavedTableAdapter.Transaction = CType(workTransaction,Mono.Data.Sqlite.SqliteTransaction)
                    If Me._unpavedTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._unpavedTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._unpavedTableAdapter.Adapter)
                    End If
                End If
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows))
                End If
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                workTransaction.Commit
                If (0 < allAddedRows.Count) Then
                    Dim rows() As Global.System.Data.DataRow = New System.Data.DataRow((allAddedRows.Count) - 1) {}
                    allAddedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
                If (0 < allChangedRows.Count) Then
                    Dim rows((allChangedRows.Count) - 1) As Global.System.Data.DataRow
                    allChangedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                If Me.BackupDataSetBeforeUpdate Then
                    Global.System.Diagnostics.Debug.Assert((Not (backupDataSet) Is Nothing))
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._autreMateriauTableAdapter) Is Nothing) Then
                    Me._autreMateriauTableAdapter.Connection = CType(revertConnections(Me._autreMateriauTableAdapter),Mono.Data.Sqlite.SqliteConnection)
                    Me._autreMateriauTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._classesVehiculeTableAdapter) Is Nothing) Then
                    Me._classesVehiculeTableAdapter.Connection = CType(revertConnections(Me._classesVehiculeTableAdapter),Mono.Data.Sqlite.SqliteConnection)
                    Me._classesVehiculeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._conditionClimatiqueTableAdapter) Is Nothing) Then
                    Me._conditionClimatiqueTableAdapter.Connection = CType(revertConnections(Me._conditionClimatiqueTableAdapter),Mono.Data.Sqlite.SqliteConnection)
                    Me._conditionClimatiqueTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._enrobeTableAdapter) Is Nothing) Then
                    Me._enrobeTableAdapter.Connection = CType(revertConnections(Me._enrobeTableAdapter),Mono.Data.Sqlite.SqliteConnection)
                    Me._enrobeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._facteurSaisonnierTableAdapter) Is Nothing) Then
                    Me._facteurSaisonnierTableAdapter.Connection = CType(revertConnections(Me._facteurSaisonnierTableAdapter),Mono.Data.Sqlite.SqliteConnection)
                    Me._facteurSaisonnierTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._loiEndommagementTableAdapter) Is Nothing) Then
                    Me._loiEndommagementTableAdapter.Connection = CType(revertConnections(Me._loiEndommagementTableAdapter),Mono.Data.Sqlite.SqliteConnection)
                    Me._loiEndommagementTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._materiauxGranulaireTableAdapter) Is Nothing) Then
                    Me._materiauxGranulaireTableAdapter.Connection = CType(revertConnections(Me._materiauxGranulaireTableAdapter),Mono.Data.Sqlite.SqliteConnection)
                    Me._materiauxGranulaireTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._materiauxSolTableAdapter) Is Nothing) Then
                    Me._materiauxSolTableAdapter.Connection = CType(revertConnections(Me._materiauxSolTableAdapter),Mono.Data.Sqlite.SqliteConnection)
                    Me._materiauxSolTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._perezBilodeauDoreTableAdapter) Is Nothing) Then
                    Me._perezBilodeauDoreTableAdapter.Connection = CType(revertConnections(Me._perezBilodeauDoreTableAdapter),Mono.Data.Sqlite.SqliteConnection)
                    Me._perezBilodeauDoreTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._unpavedTableAdapter) Is Nothing) Then
                    Me._unpavedTableAdapter.Connection = CType(revertConnections(Me._unpavedTableAdapter),Mono.Data.Sqlite.SqliteConnection)
                    Me._unpavedTableAdapter.Transaction = Nothing
                End If
                If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                    Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1) As Global.System.Data.Common.DataAdapter
                    adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                    Dim i As Integer = 0
                    Do While (i < adapters.Length)
                        Dim adapter As Global.System.Data.Common.DataAdapter = adapters(i)
                        adapter.AcceptChangesDuringUpdate = true
                        i = (i + 1)
                    Loop
                End If
            End Try
            Return result
        End Function
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
