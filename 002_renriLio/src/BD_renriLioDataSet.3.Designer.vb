Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("BD_renriLioDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class BD_renriLioDataSet
    Inherits Global.System.Data.DataSet
    

    Private tableAutreMateriau As AutreMateriauDataTable
    
    Private tableClassesVehicule As ClassesVehiculeDataTable
    
    Private tableConditionClimatique As ConditionClimatiqueDataTable
    
    Private tableEnrobe As EnrobeDataTable
    
    Private tableFacteurSaisonnier As FacteurSaisonnierDataTable
    
    Private tableLoiEndommagement As LoiEndommagementDataTable
    
    Private tableMateriauxGranulaire As MateriauxGranulaireDataTable
    
    Private tableMateriauxSol As MateriauxSolDataTable
    
    Private tablePerezBilodeauDore As PerezBilodeauDoreDataTable
    
    Private tableUnpaved As UnpavedDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AutreMateriau() As AutreMateriauDataTable
        Get
            Return Me.tableAutreMateriau
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ClassesVehicule() As ClassesVehiculeDataTable
        Get
            Return Me.tableClassesVehicule
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ConditionClimatique() As ConditionClimatiqueDataTable
        Get
            Return Me.tableConditionClimatique
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Enrobe() As EnrobeDataTable
        Get
            Return Me.tableEnrobe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FacteurSaisonnier() As FacteurSaisonnierDataTable
        Get
            Return Me.tableFacteurSaisonnier
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LoiEndommagement() As LoiEndommagementDataTable
        Get
            Return Me.tableLoiEndommagement
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MateriauxGranulaire() As MateriauxGranulaireDataTable
        Get
            Return Me.tableMateriauxGranulaire
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MateriauxSol() As MateriauxSolDataTable
        Get
            Return Me.tableMateriauxSol
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PerezBilodeauDore() As PerezBilodeauDoreDataTable
        Get
            Return Me.tablePerezBilodeauDore
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Unpaved() As UnpavedDataTable
        Get
            Return Me.tableUnpaved
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As BD_renriLioDataSet = CType(MyBase.Clone,BD_renriLioDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAutreMateriau = CType(MyBase.Tables("AutreMateriau"),AutreMateriauDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAutreMateriau) Is Nothing) Then
                Me.tableAutreMateriau.InitVars
            End If
        End If
        Me.tableClassesVehicule = CType(MyBase.Tables("ClassesVehicule"),ClassesVehiculeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClassesVehicule) Is Nothing) Then
                Me.tableClassesVehicule.InitVars
            End If
        End If
        Me.tableConditionClimatique = CType(MyBase.Tables("ConditionClimatique"),ConditionClimatiqueDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConditionClimatique) Is Nothing) Then
                Me.tableConditionClimatique.InitVars
            End If
        End If
        Me.tableEnrobe = CType(MyBase.Tables("Enrobe"),EnrobeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEnrobe) Is Nothing) Then
                Me.tableEnrobe.InitVars
            End If
        End If
        Me.tableFacteurSaisonnier = CType(MyBase.Tables("FacteurSaisonnier"),FacteurSaisonnierDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFacteurSaisonnier) Is Nothing) Then
                Me.tableFacteurSaisonnier.InitVars
            End If
        End If
        Me.tableLoiEndommagement = CType(MyBase.Tables("LoiEndommagement"),LoiEndommagementDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLoiEndommagement) Is Nothing) Then
                Me.tableLoiEndommagement.InitVars
            End If
        End If
        Me.tableMateriauxGranulaire = CType(MyBase.Tables("MateriauxGranulaire"),MateriauxGranulaireDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMateriauxGranulaire) Is Nothing) Then
                Me.tableMateriauxGranulaire.InitVars
            End If
        End If
        Me.tableMateriauxSol = CType(MyBase.Tables("MateriauxSol"),MateriauxSolDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMateriauxSol) Is Nothing) Then
                Me.tableMateriauxSol.InitVars
            End If
        End If
        Me.tablePerezBilodeauDore = CType(MyBase.Tables("PerezBilodeauDore"),PerezBilodeauDoreDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePerezBilodeauDore) Is Nothing) Then
                Me.tablePerezBilodeauDore.InitVars
            End If
        End If
        Me.tableUnpaved = CType(MyBase.Tables("Unpaved"),UnpavedDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUnpaved) Is Nothing) Then
                Me.tableUnpaved.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "BD_renriLioDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/BD_renriLioDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAutreMateriau = New AutreMateriauDataTable()
        MyBase.Tables.Add(Me.tableAutreMateriau)
        Me.tableClassesVehicule = New ClassesVehiculeDataTable()
        MyBase.Tables.Add(Me.tableClassesVehicule)
        Me.tableConditionClimatique = New ConditionClimatiqueDataTable()
        MyBase.Tables.Add(Me.tableConditionClimatique)
        Me.tableEnrobe = New EnrobeDataTable()
        MyBase.Tables.Add(Me.tableEnrobe)
        Me.tableFacteurSaisonnier = New FacteurSaisonnierDataTable()
        MyBase.Tables.Add(Me.tableFacteurSaisonnier)
        Me.tableLoiEndommagement = New LoiEndommagementDataTable()
        MyBase.Tables.Add(Me.tableLoiEndommagement)
        Me.tableMateriauxGranulaire = New MateriauxGranulaireDataTable()
        MyBase.Tables.Add(Me.tableMateriauxGranulaire)
        Me.tableMateriauxSol = New MateriauxSolDataTable()
        MyBase.Tables.Add(Me.tableMateriauxSol)
        Me.tablePerezBilodeauDore = New PerezBilodeauDoreDataTable()
        MyBase.Tables.Add(Me.tablePerezBilodeauDore)
        Me.tableUnpaved = New UnpavedDataTable()
        MyBase.Tables.Add(Me.tableUnpaved)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeAutreMateriau() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeClassesVehicule() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeConditionClimatique() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeEnrobe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeFacteurSaisonnier() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeLoiEndommagement() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeMateriauxGranulaire() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeMateriauxSol() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializePerezBilodeauDore() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeUnpaved() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Delegate Sub AutreMateriauRowChangeEventHandler(ByVal sender As Object, ByVal e As AutreMateriauRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Delegate Sub ClassesVehiculeRowChangeEventHandler(ByVal sender As Object, ByVal e As ClassesVehiculeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Delegate Sub ConditionClimatiqueRowChangeEventHandler(ByVal sender As Object, ByVal e As ConditionClimatiqueRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Delegate Sub EnrobeRowChangeEventHandler(ByVal sender As Object, ByVal e As EnrobeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Delegate Sub FacteurSaisonnierRowChangeEventHandler(ByVal sender As Object, ByVal e As FacteurSaisonnierRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Delegate Sub LoiEndommagementRowChangeEventHandler(ByVal sender As Object, ByVal e As LoiEndommagementRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Delegate Sub MateriauxGranulaireRowChangeEventHandler(ByVal sender As Object, ByVal e As MateriauxGranulaireRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Delegate Sub MateriauxSolRowChangeEventHandler(ByVal sender As Object, ByVal e As MateriauxSolRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Delegate Sub PerezBilodeauDoreRowChangeEventHandler(ByVal sender As Object, ByVal e As PerezBilodeauDoreRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Delegate Sub UnpavedRowChangeEventHandler(ByVal sender As Object, ByVal e As UnpavedRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class AutreMateriauDataTable
        Inherits Global.System.Data.TypedTableBase(Of AutreMateriauRow)
        
        Private columnNomMateriau As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columnModule As Global.System.Data.DataColumn
        
        Private columnResistanceC As Global.System.Data.DataColumn
        
        Private columnGelKu As Global.System.Data.DataColumn
        
        Private columnGelKf As Global.System.Data.DataColumn
        
        Private columnGelw As Global.System.Data.DataColumn
        
        Private columnGelMvSeche As Global.System.Data.DataColumn
        
        Private columnGelMvSolide As Global.System.Data.DataColumn
        
        Private columnGelFines As Global.System.Data.DataColumn
        
        Private columnGelSPo As Global.System.Data.DataColumn
        
        Private columnKs As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AutreMateriau"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property NomMateriauColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomMateriau
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ModuleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModule
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ResistanceCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResistanceC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property GelKuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGelKu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property GelKfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGelKf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property GelwColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGelw
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property GelMvSecheColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGelMvSeche
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property GelMvSolideColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGelMvSolide
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property GelFinesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGelFines
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property GelSPoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGelSPo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property KsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AutreMateriauRow
            Get
                Return CType(Me.Rows(index),AutreMateriauRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event AutreMateriauRowChanging As AutreMateriauRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event AutreMateriauRowChanged As AutreMateriauRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event AutreMateriauRowDeleting As AutreMateriauRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event AutreMateriauRowDeleted As AutreMateriauRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddAutreMateriauRow(ByVal row As AutreMateriauRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddAutreMateriauRow(ByVal NomMateriau As String, ByVal Type As String, ByVal _Module As Double, ByVal ResistanceC As Double, ByVal GelKu As Double, ByVal GelKf As Double, ByVal Gelw As Double, ByVal GelMvSeche As Double, ByVal GelMvSolide As Double, ByVal GelFines As Double, ByVal GelSPo As Double, ByVal Ks As Double) As AutreMateriauRow
            Dim rowAutreMateriauRow As AutreMateriauRow = CType(Me.NewRow,AutreMateriauRow)
            Dim columnValuesArray() As Object = New Object() {NomMateriau, Type, _Module, ResistanceC, GelKu, GelKf, Gelw, GelMvSeche, GelMvSolide, GelFines, GelSPo, Ks}
            rowAutreMateriauRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAutreMateriauRow)
            Return rowAutreMateriauRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AutreMateriauDataTable = CType(MyBase.Clone,AutreMateriauDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AutreMateriauDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNomMateriau = MyBase.Columns("NomMateriau")
            Me.columnType = MyBase.Columns("Type")
            Me.columnModule = MyBase.Columns("Module")
            Me.columnResistanceC = MyBase.Columns("ResistanceC")
            Me.columnGelKu = MyBase.Columns("GelKu")
            Me.columnGelKf = MyBase.Columns("GelKf")
            Me.columnGelw = MyBase.Columns("Gelw")
            Me.columnGelMvSeche = MyBase.Columns("GelMvSeche")
            Me.columnGelMvSolide = MyBase.Columns("GelMvSolide")
            Me.columnGelFines = MyBase.Columns("GelFines")
            Me.columnGelSPo = MyBase.Columns("GelSPo")
            Me.columnKs = MyBase.Columns("Ks")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNomMateriau = New Global.System.Data.DataColumn("NomMateriau", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomMateriau)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnModule = New Global.System.Data.DataColumn("Module", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModule)
            Me.columnResistanceC = New Global.System.Data.DataColumn("ResistanceC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResistanceC)
            Me.columnGelKu = New Global.System.Data.DataColumn("GelKu", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGelKu)
            Me.columnGelKf = New Global.System.Data.DataColumn("GelKf", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGelKf)
            Me.columnGelw = New Global.System.Data.DataColumn("Gelw", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGelw)
            Me.columnGelMvSeche = New Global.System.Data.DataColumn("GelMvSeche", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGelMvSeche)
            Me.columnGelMvSolide = New Global.System.Data.DataColumn("GelMvSolide", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGelMvSolide)
            Me.columnGelFines = New Global.System.Data.DataColumn("GelFines", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGelFines)
            Me.columnGelSPo = New Global.System.Data.DataColumn("GelSPo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGelSPo)
            Me.columnKs = New Global.System.Data.DataColumn("Ks", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKs)
            Me.columnNomMateriau.MaxLength = 255
            Me.columnType.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewAutreMateriauRow() As AutreMateriauRow
            Return CType(Me.NewRow,AutreMateriauRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AutreMateriauRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AutreMateriauRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AutreMateriauRowChangedEvent) Is Nothing) Then
                RaiseEvent AutreMateriauRowChanged(Me, New AutreMateriauRowChangeEvent(CType(e.Row,AutreMateriauRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AutreMateriauRowChangingEvent) Is Nothing) Then
                RaiseEvent AutreMateriauRowChanging(Me, New AutreMateriauRowChangeEvent(CType(e.Row,AutreMateriauRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AutreMateriauRowDeletedEvent) Is Nothing) Then
                RaiseEvent AutreMateriauRowDeleted(Me, New AutreMateriauRowChangeEvent(CType(e.Row,AutreMateriauRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AutreMateriauRowDeletingEvent) Is Nothing) Then
                RaiseEvent AutreMateriauRowDeleting(Me, New AutreMateriauRowChangeEvent(CType(e.Row,AutreMateriauRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveAutreMateriauRow(ByVal row As AutreMateriauRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class ClassesVehiculeDataTable
        Inherits Global.System.Data.TypedTableBase(Of ClassesVehiculeRow)
        
        Private columnNom_du_véhicule As Global.System.Data.DataColumn
        
        Private columnECAS As Global.System.Data.DataColumn
        
        Private columnNombre_de_groupe_d_essieu As Global.System.Data.DataColumn
        
        Private columnType_essieu_1 As Global.System.Data.DataColumn
        
        Private columnCharge_essieu_1 As Global.System.Data.DataColumn
        
        Private columnType_essieu_2 As Global.System.Data.DataColumn
        
        Private columnCharge_essieu_2 As Global.System.Data.DataColumn
        
        Private columnType_essieu_3 As Global.System.Data.DataColumn
        
        Private columnCharge_essieu_3 As Global.System.Data.DataColumn
        
        Private columnType_essieu_4 As Global.System.Data.DataColumn
        
        Private columnCharge_essieu_4 As Global.System.Data.DataColumn
        
        Private columnType_essieu_5 As Global.System.Data.DataColumn
        
        Private columnCharge_essieu_5 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ClassesVehicule"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Nom_du_véhiculeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNom_du_véhicule
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ECASColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnECAS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Nombre_de_groupe_d_essieuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_de_groupe_d_essieu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Type_essieu_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnType_essieu_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Charge_essieu_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCharge_essieu_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Type_essieu_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnType_essieu_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Charge_essieu_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCharge_essieu_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Type_essieu_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnType_essieu_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Charge_essieu_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCharge_essieu_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Type_essieu_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnType_essieu_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Charge_essieu_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCharge_essieu_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Type_essieu_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnType_essieu_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Charge_essieu_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCharge_essieu_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ClassesVehiculeRow
            Get
                Return CType(Me.Rows(index),ClassesVehiculeRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ClassesVehiculeRowChanging As ClassesVehiculeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ClassesVehiculeRowChanged As ClassesVehiculeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ClassesVehiculeRowDeleting As ClassesVehiculeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ClassesVehiculeRowDeleted As ClassesVehiculeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddClassesVehiculeRow(ByVal row As ClassesVehiculeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddClassesVehiculeRow(ByVal Nom_du_véhicule As String, ByVal ECAS As Double, ByVal Nombre_de_groupe_d_essieu As Integer, ByVal Type_essieu_1 As String, ByVal Charge_essieu_1 As Double, ByVal Type_essieu_2 As String, ByVal Charge_essieu_2 As Double, ByVal Type_essieu_3 As String, ByVal Charge_essieu_3 As Double, ByVal Type_essieu_4 As String, ByVal Charge_essieu_4 As Double, ByVal Type_essieu_5 As String, ByVal Charge_essieu_5 As Double) As ClassesVehiculeRow
            Dim rowClassesVehiculeRow As ClassesVehiculeRow = CType(Me.NewRow,ClassesVehiculeRow)
            Dim columnValuesArray() As Object = New Object() {Nom_du_véhicule, ECAS, Nombre_de_groupe_d_essieu, Type_essieu_1, Charge_essieu_1, Type_essieu_2, Charge_essieu_2, Type_essieu_3, Charge_essieu_3, Type_essieu_4, Charge_essieu_4, Type_essieu_5, Charge_essieu_5}
            rowClassesVehiculeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowClassesVehiculeRow)
            Return rowClassesVehiculeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByNom_du_véhicule(ByVal Nom_du_véhicule As String) As ClassesVehiculeRow
            Return CType(Me.Rows.Find(New Object() {Nom_du_véhicule}),ClassesVehiculeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ClassesVehiculeDataTable = CType(MyBase.Clone,ClassesVehiculeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ClassesVehiculeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNom_du_véhicule = MyBase.Columns("Nom du véhicule")
            Me.columnECAS = MyBase.Columns("ECAS")
            Me.columnNombre_de_groupe_d_essieu = MyBase.Columns("Nombre de groupe d'essieu")
            Me.columnType_essieu_1 = MyBase.Columns("Type essieu 1")
            Me.columnCharge_essieu_1 = MyBase.Columns("Charge essieu 1")
            Me.columnType_essieu_2 = MyBase.Columns("Type essieu 2")
            Me.columnCharge_essieu_2 = MyBase.Columns("Charge essieu 2")
            Me.columnType_essieu_3 = MyBase.Columns("Type essieu 3")
            Me.columnCharge_essieu_3 = MyBase.Columns("Charge essieu 3")
            Me.columnType_essieu_4 = MyBase.Columns("Type essieu 4")
            Me.columnCharge_essieu_4 = MyBase.Columns("Charge essieu 4")
            Me.columnType_essieu_5 = MyBase.Columns("Type essieu 5")
            Me.columnCharge_essieu_5 = MyBase.Columns("Charge essieu 5")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNom_du_véhicule = New Global.System.Data.DataColumn("Nom du véhicule", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNom_du_véhicule)
            Me.columnECAS = New Global.System.Data.DataColumn("ECAS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnECAS)
            Me.columnNombre_de_groupe_d_essieu = New Global.System.Data.DataColumn("Nombre de groupe d'essieu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_de_groupe_d_essieu)
            Me.columnType_essieu_1 = New Global.System.Data.DataColumn("Type essieu 1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType_essieu_1)
            Me.columnCharge_essieu_1 = New Global.System.Data.DataColumn("Charge essieu 1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCharge_essieu_1)
            Me.columnType_essieu_2 = New Global.System.Data.DataColumn("Type essieu 2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType_essieu_2)
            Me.columnCharge_essieu_2 = New Global.System.Data.DataColumn("Charge essieu 2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCharge_essieu_2)
            Me.columnType_essieu_3 = New Global.System.Data.DataColumn("Type essieu 3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType_essieu_3)
            Me.columnCharge_essieu_3 = New Global.System.Data.DataColumn("Charge essieu 3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCharge_essieu_3)
            Me.columnType_essieu_4 = New Global.System.Data.DataColumn("Type essieu 4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType_essieu_4)
            Me.columnCharge_essieu_4 = New Global.System.Data.DataColumn("Charge essieu 4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCharge_essieu_4)
            Me.columnType_essieu_5 = New Global.System.Data.DataColumn("Type essieu 5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType_essieu_5)
            Me.columnCharge_essieu_5 = New Global.System.Data.DataColumn("Charge essieu 5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCharge_essieu_5)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNom_du_véhicule}, true))
            Me.columnNom_du_véhicule.AllowDBNull = false
            Me.columnNom_du_véhicule.Unique = true
            Me.columnNom_du_véhicule.MaxLength = 255
            Me.columnType_essieu_1.MaxLength = 50
            Me.columnType_essieu_2.MaxLength = 50
            Me.columnType_essieu_3.MaxLength = 50
            Me.columnType_essieu_4.MaxLength = 50
            Me.columnType_essieu_5.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewClassesVehiculeRow() As ClassesVehiculeRow
            Return CType(Me.NewRow,ClassesVehiculeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ClassesVehiculeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ClassesVehiculeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ClassesVehiculeRowChangedEvent) Is Nothing) Then
                RaiseEvent ClassesVehiculeRowChanged(Me, New ClassesVehiculeRowChangeEvent(CType(e.Row,ClassesVehiculeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ClassesVehiculeRowChangingEvent) Is Nothing) Then
                RaiseEvent ClassesVehiculeRowChanging(Me, New ClassesVehiculeRowChangeEvent(CType(e.Row,ClassesVehiculeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ClassesVehiculeRowDeletedEvent) Is Nothing) Then
                RaiseEvent ClassesVehiculeRowDeleted(Me, New ClassesVehiculeRowChangeEvent(CType(e.Row,ClassesVehiculeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ClassesVehiculeRowDeletingEvent) Is Nothing) Then
                RaiseEvent ClassesVehiculeRowDeleting(Me, New ClassesVehiculeRowChangeEvent(CType(e.Row,ClassesVehiculeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveClassesVehiculeRow(ByVal row As ClassesVehiculeRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class ConditionClimatiqueDataTable
        Inherits Global.System.Data.TypedTableBase(Of ConditionClimatiqueRow)
        
        Private columnCle As Global.System.Data.DataColumn
        
        Private columnTemperatureAutomne As Global.System.Data.DataColumn
        
        Private columnDureeAutomne As Global.System.Data.DataColumn
        
        Private columnTemperatureHiver As Global.System.Data.DataColumn
        
        Private columnDureeHiver As Global.System.Data.DataColumn
        
        Private columnTemperatureDebutPrintemps As Global.System.Data.DataColumn
        
        Private columnDureeDebutPrintemps As Global.System.Data.DataColumn
        
        Private columnTemperatureFinPrintemps As Global.System.Data.DataColumn
        
        Private columnDureeFinPrintemps As Global.System.Data.DataColumn
        
        Private columnTemperatureEte As Global.System.Data.DataColumn
        
        Private columnDureeEte As Global.System.Data.DataColumn
        
        Private columnDonneeEnrobé As Global.System.Data.DataColumn
        
        Private columnEcartTypeIG As Global.System.Data.DataColumn
        
        Private columnLat As Global.System.Data.DataColumn
        
        Private columnLong As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ConditionClimatique"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property CleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property TemperatureAutomneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperatureAutomne
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property DureeAutomneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDureeAutomne
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property TemperatureHiverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperatureHiver
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property DureeHiverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDureeHiver
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property TemperatureDebutPrintempsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperatureDebutPrintemps
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property DureeDebutPrintempsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDureeDebutPrintemps
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property TemperatureFinPrintempsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperatureFinPrintemps
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property DureeFinPrintempsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDureeFinPrintemps
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property TemperatureEteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperatureEte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property DureeEteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDureeEte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property DonneeEnrobéColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDonneeEnrobé
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property EcartTypeIGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEcartTypeIG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property LatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property LongColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLong
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ConditionClimatiqueRow
            Get
                Return CType(Me.Rows(index),ConditionClimatiqueRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ConditionClimatiqueRowChanging As ConditionClimatiqueRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ConditionClimatiqueRowChanged As ConditionClimatiqueRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ConditionClimatiqueRowDeleting As ConditionClimatiqueRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ConditionClimatiqueRowDeleted As ConditionClimatiqueRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddConditionClimatiqueRow(ByVal row As ConditionClimatiqueRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddConditionClimatiqueRow(ByVal Cle As String, ByVal TemperatureAutomne As Double, ByVal DureeAutomne As Integer, ByVal TemperatureHiver As Double, ByVal DureeHiver As Integer, ByVal TemperatureDebutPrintemps As Double, ByVal DureeDebutPrintemps As Integer, ByVal TemperatureFinPrintemps As Double, ByVal DureeFinPrintemps As Integer, ByVal TemperatureEte As Double, ByVal DureeEte As Integer, ByVal DonneeEnrobé As Boolean, ByVal EcartTypeIG As Double, ByVal Lat As Double, ByVal _Long As Double) As ConditionClimatiqueRow
            Dim rowConditionClimatiqueRow As ConditionClimatiqueRow = CType(Me.NewRow,ConditionClimatiqueRow)
            Dim columnValuesArray() As Object = New Object() {Cle, TemperatureAutomne, DureeAutomne, TemperatureHiver, DureeHiver, TemperatureDebutPrintemps, DureeDebutPrintemps, TemperatureFinPrintemps, DureeFinPrintemps, TemperatureEte, DureeEte, DonneeEnrobé, EcartTypeIG, Lat, _Long}
            rowConditionClimatiqueRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConditionClimatiqueRow)
            Return rowConditionClimatiqueRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByCle(ByVal Cle As String) As ConditionClimatiqueRow
            Return CType(Me.Rows.Find(New Object() {Cle}),ConditionClimatiqueRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ConditionClimatiqueDataTable = CType(MyBase.Clone,ConditionClimatiqueDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ConditionClimatiqueDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCle = MyBase.Columns("Cle")
            Me.columnTemperatureAutomne = MyBase.Columns("TemperatureAutomne")
            Me.columnDureeAutomne = MyBase.Columns("DureeAutomne")
            Me.columnTemperatureHiver = MyBase.Columns("TemperatureHiver")
            Me.columnDureeHiver = MyBase.Columns("DureeHiver")
            Me.columnTemperatureDebutPrintemps = MyBase.Columns("TemperatureDebutPrintemps")
            Me.columnDureeDebutPrintemps = MyBase.Columns("DureeDebutPrintemps")
            Me.columnTemperatureFinPrintemps = MyBase.Columns("TemperatureFinPrintemps")
            Me.columnDureeFinPrintemps = MyBase.Columns("DureeFinPrintemps")
            Me.columnTemperatureEte = MyBase.Columns("TemperatureEte")
            Me.columnDureeEte = MyBase.Columns("DureeEte")
            Me.columnDonneeEnrobé = MyBase.Columns("DonneeEnrobé")
            Me.columnEcartTypeIG = MyBase.Columns("EcartTypeIG")
            Me.columnLat = MyBase.Columns("Lat")
            Me.columnLong = MyBase.Columns("Long")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCle = New Global.System.Data.DataColumn("Cle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCle)
            Me.columnTemperatureAutomne = New Global.System.Data.DataColumn("TemperatureAutomne", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemperatureAutomne)
            Me.columnDureeAutomne = New Global.System.Data.DataColumn("DureeAutomne", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDureeAutomne)
            Me.columnTemperatureHiver = New Global.System.Data.DataColumn("TemperatureHiver", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemperatureHiver)
            Me.columnDureeHiver = New Global.System.Data.DataColumn("DureeHiver", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDureeHiver)
            Me.columnTemperatureDebutPrintemps = New Global.System.Data.DataColumn("TemperatureDebutPrintemps", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemperatureDebutPrintemps)
            Me.columnDureeDebutPrintemps = New Global.System.Data.DataColumn("DureeDebutPrintemps", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDureeDebutPrintemps)
            Me.columnTemperatureFinPrintemps = New Global.System.Data.DataColumn("TemperatureFinPrintemps", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemperatureFinPrintemps)
            Me.columnDureeFinPrintemps = New Global.System.Data.DataColumn("DureeFinPrintemps", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDureeFinPrintemps)
            Me.columnTemperatureEte = New Global.System.Data.DataColumn("TemperatureEte", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemperatureEte)
            Me.columnDureeEte = New Global.System.Data.DataColumn("DureeEte", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDureeEte)
            Me.columnDonneeEnrobé = New Global.System.Data.DataColumn("DonneeEnrobé", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDonneeEnrobé)
            Me.columnEcartTypeIG = New Global.System.Data.DataColumn("EcartTypeIG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEcartTypeIG)
            Me.columnLat = New Global.System.Data.DataColumn("Lat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLat)
            Me.columnLong = New Global.System.Data.DataColumn("Long", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLong)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCle}, true))
            Me.columnCle.AllowDBNull = false
            Me.columnCle.Unique = true
            Me.columnCle.MaxLength = 255
            Me.columnDonneeEnrobé.DefaultValue = CType(false,Boolean)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewConditionClimatiqueRow() As ConditionClimatiqueRow
            Return CType(Me.NewRow,ConditionClimatiqueRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ConditionClimatiqueRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ConditionClimatiqueRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ConditionClimatiqueRowChangedEvent) Is Nothing) Then
                RaiseEvent ConditionClimatiqueRowChanged(Me, New ConditionClimatiqueRowChangeEvent(CType(e.Row,ConditionClimatiqueRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ConditionClimatiqueRowChangingEvent) Is Nothing) Then
                RaiseEvent ConditionClimatiqueRowChanging(Me, New ConditionClimatiqueRowChangeEvent(CType(e.Row,ConditionClimatiqueRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ConditionClimatiqueRowDeletedEvent) Is Nothing) Then
                RaiseEvent ConditionClimatiqueRowDeleted(Me, New ConditionClimatiqueRowChangeEvent(CType(e.Row,ConditionClimatiqueRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ConditionClimatiqueRowDeletingEvent) Is Nothing) Then
                RaiseEvent ConditionClimatiqueRowDeleting(Me, New ConditionClimatiqueRowChangeEvent(CType(e.Row,ConditionClimatiqueRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveConditionClimatiqueRow(ByVal row As ConditionClimatiqueRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class EnrobeDataTable
        Inherits Global.System.Data.TypedTableBase(Of EnrobeRow)
        
        Private columnNomEnrobe As Global.System.Data.DataColumn
        
        Private columnTypeEnrobe As Global.System.Data.DataColumn
        
        Private columnGradeBitume As Global.System.Data.DataColumn
        
        Private columnDeltaWit As Global.System.Data.DataColumn
        
        Private columnAlphaWit As Global.System.Data.DataColumn
        
        Private columnBetaWit As Global.System.Data.DataColumn
        
        Private columnGamaWit As Global.System.Data.DataColumn
        
        Private columna1Wit As Global.System.Data.DataColumn
        
        Private columna2Wit As Global.System.Data.DataColumn
        
        Private columna1HS As Global.System.Data.DataColumn
        
        Private columna2HS As Global.System.Data.DataColumn
        
        Private columnDeltaHS As Global.System.Data.DataColumn
        
        Private columnEinfHS As Global.System.Data.DataColumn
        
        Private columnE0HS As Global.System.Data.DataColumn
        
        Private columnhHS As Global.System.Data.DataColumn
        
        Private columnkHS As Global.System.Data.DataColumn
        
        Private columnTauxHS As Global.System.Data.DataColumn
        
        Private columnVa As Global.System.Data.DataColumn
        
        Private columnVb As Global.System.Data.DataColumn
        
        Private columnHmin As Global.System.Data.DataColumn
        
        Private columnHmax As Global.System.Data.DataColumn
        
        Private columnRho As Global.System.Data.DataColumn
        
        Private columnDefautGel As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Enrobe"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property NomEnrobeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomEnrobe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property TypeEnrobeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeEnrobe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property GradeBitumeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGradeBitume
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property DeltaWitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeltaWit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property AlphaWitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlphaWit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property BetaWitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBetaWit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property GamaWitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGamaWit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property a1WitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columna1Wit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property a2WitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columna2Wit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property a1HSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columna1HS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property a2HSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columna2HS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property DeltaHSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeltaHS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property EinfHSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEinfHS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property E0HSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnE0HS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property hHSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhHS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property kHSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkHS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property TauxHSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTauxHS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property VaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property VbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HminColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHmin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HmaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHmax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property RhoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRho
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property DefautGelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefautGel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As EnrobeRow
            Get
                Return CType(Me.Rows(index),EnrobeRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event EnrobeRowChanging As EnrobeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event EnrobeRowChanged As EnrobeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event EnrobeRowDeleting As EnrobeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event EnrobeRowDeleted As EnrobeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddEnrobeRow(ByVal row As EnrobeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddEnrobeRow(ByVal NomEnrobe As String, ByVal TypeEnrobe As String, ByVal GradeBitume As String, ByVal DeltaWit As Double, ByVal AlphaWit As Double, ByVal BetaWit As Double, ByVal GamaWit As Double, ByVal a1Wit As Double, ByVal a2Wit As Double, ByVal a1HS As Double, ByVal a2HS As Double, ByVal DeltaHS As Double, ByVal EinfHS As Double, ByVal E0HS As Double, ByVal hHS As Double, ByVal kHS As Double, ByVal TauxHS As Double, ByVal Va As Double, ByVal Vb As Double, ByVal Hmin As Short, ByVal Hmax As Short, ByVal Rho As Double, ByVal DefautGel As Integer) As EnrobeRow
            Dim rowEnrobeRow As EnrobeRow = CType(Me.NewRow,EnrobeRow)
            Dim columnValuesArray() As Object = New Object() {NomEnrobe, TypeEnrobe, GradeBitume, DeltaWit, AlphaWit, BetaWit, GamaWit, a1Wit, a2Wit, a1HS, a2HS, DeltaHS, EinfHS, E0HS, hHS, kHS, TauxHS, Va, Vb, Hmin, Hmax, Rho, DefautGel}
            rowEnrobeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEnrobeRow)
            Return rowEnrobeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EnrobeDataTable = CType(MyBase.Clone,EnrobeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EnrobeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNomEnrobe = MyBase.Columns("NomEnrobe")
            Me.columnTypeEnrobe = MyBase.Columns("TypeEnrobe")
            Me.columnGradeBitume = MyBase.Columns("GradeBitume")
            Me.columnDeltaWit = MyBase.Columns("DeltaWit")
            Me.columnAlphaWit = MyBase.Columns("AlphaWit")
            Me.columnBetaWit = MyBase.Columns("BetaWit")
            Me.columnGamaWit = MyBase.Columns("GamaWit")
            Me.columna1Wit = MyBase.Columns("a1Wit")
            Me.columna2Wit = MyBase.Columns("a2Wit")
            Me.columna1HS = MyBase.Columns("a1HS")
            Me.columna2HS = MyBase.Columns("a2HS")
            Me.columnDeltaHS = MyBase.Columns("DeltaHS")
            Me.columnEinfHS = MyBase.Columns("EinfHS")
            Me.columnE0HS = MyBase.Columns("E0HS")
            Me.columnhHS = MyBase.Columns("hHS")
            Me.columnkHS = MyBase.Columns("kHS")
            Me.columnTauxHS = MyBase.Columns("TauxHS")
            Me.columnVa = MyBase.Columns("Va")
            Me.columnVb = MyBase.Columns("Vb")
            Me.columnHmin = MyBase.Columns("Hmin")
            Me.columnHmax = MyBase.Columns("Hmax")
            Me.columnRho = MyBase.Columns("Rho")
            Me.columnDefautGel = MyBase.Columns("DefautGel")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNomEnrobe = New Global.System.Data.DataColumn("NomEnrobe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomEnrobe)
            Me.columnTypeEnrobe = New Global.System.Data.DataColumn("TypeEnrobe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeEnrobe)
            Me.columnGradeBitume = New Global.System.Data.DataColumn("GradeBitume", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGradeBitume)
            Me.columnDeltaWit = New Global.System.Data.DataColumn("DeltaWit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeltaWit)
            Me.columnAlphaWit = New Global.System.Data.DataColumn("AlphaWit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlphaWit)
            Me.columnBetaWit = New Global.System.Data.DataColumn("BetaWit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetaWit)
            Me.columnGamaWit = New Global.System.Data.DataColumn("GamaWit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGamaWit)
            Me.columna1Wit = New Global.System.Data.DataColumn("a1Wit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna1Wit)
            Me.columna2Wit = New Global.System.Data.DataColumn("a2Wit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna2Wit)
            Me.columna1HS = New Global.System.Data.DataColumn("a1HS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna1HS)
            Me.columna2HS = New Global.System.Data.DataColumn("a2HS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna2HS)
            Me.columnDeltaHS = New Global.System.Data.DataColumn("DeltaHS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeltaHS)
            Me.columnEinfHS = New Global.System.Data.DataColumn("EinfHS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEinfHS)
            Me.columnE0HS = New Global.System.Data.DataColumn("E0HS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE0HS)
            Me.columnhHS = New Global.System.Data.DataColumn("hHS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhHS)
            Me.columnkHS = New Global.System.Data.DataColumn("kHS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkHS)
            Me.columnTauxHS = New Global.System.Data.DataColumn("TauxHS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTauxHS)
            Me.columnVa = New Global.System.Data.DataColumn("Va", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVa)
            Me.columnVb = New Global.System.Data.DataColumn("Vb", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVb)
            Me.columnHmin = New Global.System.Data.DataColumn("Hmin", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHmin)
            Me.columnHmax = New Global.System.Data.DataColumn("Hmax", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHmax)
            Me.columnRho = New Global.System.Data.DataColumn("Rho", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRho)
            Me.columnDefautGel = New Global.System.Data.DataColumn("DefautGel", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefautGel)
            Me.columnNomEnrobe.MaxLength = 255
            Me.columnTypeEnrobe.MaxLength = 50
            Me.columnGradeBitume.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewEnrobeRow() As EnrobeRow
            Return CType(Me.NewRow,EnrobeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EnrobeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EnrobeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EnrobeRowChangedEvent) Is Nothing) Then
                RaiseEvent EnrobeRowChanged(Me, New EnrobeRowChangeEvent(CType(e.Row,EnrobeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EnrobeRowChangingEvent) Is Nothing) Then
                RaiseEvent EnrobeRowChanging(Me, New EnrobeRowChangeEvent(CType(e.Row,EnrobeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EnrobeRowDeletedEvent) Is Nothing) Then
                RaiseEvent EnrobeRowDeleted(Me, New EnrobeRowChangeEvent(CType(e.Row,EnrobeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EnrobeRowDeletingEvent) Is Nothing) Then
                RaiseEvent EnrobeRowDeleting(Me, New EnrobeRowChangeEvent(CType(e.Row,EnrobeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveEnrobeRow(ByVal row As EnrobeRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class FacteurSaisonnierDataTable
        Inherits Global.System.Data.TypedTableBase(Of FacteurSaisonnierRow)
        
        Private columnClasseMateriau As Global.System.Data.DataColumn
        
        Private columnFASAutomne As Global.System.Data.DataColumn
        
        Private columnFASHiver As Global.System.Data.DataColumn
        
        Private columnFASDebutDegel As Global.System.Data.DataColumn
        
        Private columnFASFinDegel As Global.System.Data.DataColumn
        
        Private columnFASEte As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FacteurSaisonnier"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ClasseMateriauColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClasseMateriau
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FASAutomneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFASAutomne
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FASHiverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFASHiver
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FASDebutDegelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFASDebutDegel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FASFinDegelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFASFinDegel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FASEteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFASEte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FacteurSaisonnierRow
            Get
                Return CType(Me.Rows(index),FacteurSaisonnierRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event FacteurSaisonnierRowChanging As FacteurSaisonnierRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event FacteurSaisonnierRowChanged As FacteurSaisonnierRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event FacteurSaisonnierRowDeleting As FacteurSaisonnierRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event FacteurSaisonnierRowDeleted As FacteurSaisonnierRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddFacteurSaisonnierRow(ByVal row As FacteurSaisonnierRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddFacteurSaisonnierRow(ByVal ClasseMateriau As String, ByVal FASAutomne As Double, ByVal FASHiver As Double, ByVal FASDebutDegel As Double, ByVal FASFinDegel As Double, ByVal FASEte As Double) As FacteurSaisonnierRow
            Dim rowFacteurSaisonnierRow As FacteurSaisonnierRow = CType(Me.NewRow,FacteurSaisonnierRow)
            Dim columnValuesArray() As Object = New Object() {ClasseMateriau, FASAutomne, FASHiver, FASDebutDegel, FASFinDegel, FASEte}
            rowFacteurSaisonnierRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFacteurSaisonnierRow)
            Return rowFacteurSaisonnierRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByClasseMateriau(ByVal ClasseMateriau As String) As FacteurSaisonnierRow
            Return CType(Me.Rows.Find(New Object() {ClasseMateriau}),FacteurSaisonnierRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FacteurSaisonnierDataTable = CType(MyBase.Clone,FacteurSaisonnierDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FacteurSaisonnierDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnClasseMateriau = MyBase.Columns("ClasseMateriau")
            Me.columnFASAutomne = MyBase.Columns("FASAutomne")
            Me.columnFASHiver = MyBase.Columns("FASHiver")
            Me.columnFASDebutDegel = MyBase.Columns("FASDebutDegel")
            Me.columnFASFinDegel = MyBase.Columns("FASFinDegel")
            Me.columnFASEte = MyBase.Columns("FASEte")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnClasseMateriau = New Global.System.Data.DataColumn("ClasseMateriau", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClasseMateriau)
            Me.columnFASAutomne = New Global.System.Data.DataColumn("FASAutomne", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFASAutomne)
            Me.columnFASHiver = New Global.System.Data.DataColumn("FASHiver", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFASHiver)
            Me.columnFASDebutDegel = New Global.System.Data.DataColumn("FASDebutDegel", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFASDebutDegel)
            Me.columnFASFinDegel = New Global.System.Data.DataColumn("FASFinDegel", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFASFinDegel)
            Me.columnFASEte = New Global.System.Data.DataColumn("FASEte", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFASEte)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnClasseMateriau}, true))
            Me.columnClasseMateriau.AllowDBNull = false
            Me.columnClasseMateriau.Unique = true
            Me.columnClasseMateriau.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewFacteurSaisonnierRow() As FacteurSaisonnierRow
            Return CType(Me.NewRow,FacteurSaisonnierRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FacteurSaisonnierRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FacteurSaisonnierRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FacteurSaisonnierRowChangedEvent) Is Nothing) Then
                RaiseEvent FacteurSaisonnierRowChanged(Me, New FacteurSaisonnierRowChangeEvent(CType(e.Row,FacteurSaisonnierRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FacteurSaisonnierRowChangingEvent) Is Nothing) Then
                RaiseEvent FacteurSaisonnierRowChanging(Me, New FacteurSaisonnierRowChangeEvent(CType(e.Row,FacteurSaisonnierRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FacteurSaisonnierRowDeletedEvent) Is Nothing) Then
                RaiseEvent FacteurSaisonnierRowDeleted(Me, New FacteurSaisonnierRowChangeEvent(CType(e.Row,FacteurSaisonnierRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FacteurSaisonnierRowDeletingEvent) Is Nothing) Then
                RaiseEvent FacteurSaisonnierRowDeleting(Me, New FacteurSaisonnierRowChangeEvent(CType(e.Row,FacteurSaisonnierRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveFacteurSaisonnierRow(ByVal row As FacteurSaisonnierRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class LoiEndommagementDataTable
        Inherits Global.System.Data.TypedTableBase(Of LoiEndommagementRow)
        
        Private _columnN_ As Global.System.Data.DataColumn
        
        Private columnNomLoi As Global.System.Data.DataColumn
        
        Private columnCategorie As Global.System.Data.DataColumn
        
        Private columnC As Global.System.Data.DataColumn
        
        Private columnKF1 As Global.System.Data.DataColumn
        
        Private columnKF2 As Global.System.Data.DataColumn
        
        Private columnKF3 As Global.System.Data.DataColumn
        
        Private columnCR As Global.System.Data.DataColumn
        
        Private columnKR1 As Global.System.Data.DataColumn
        
        Private columnKR2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LoiEndommagement"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property _N_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnN_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property NomLoiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomLoi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property CategorieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategorie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property KF1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKF1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property KF2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKF2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property KF3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKF3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property CRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property KR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property KR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As LoiEndommagementRow
            Get
                Return CType(Me.Rows(index),LoiEndommagementRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event LoiEndommagementRowChanging As LoiEndommagementRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event LoiEndommagementRowChanged As LoiEndommagementRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event LoiEndommagementRowDeleting As LoiEndommagementRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event LoiEndommagementRowDeleted As LoiEndommagementRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddLoiEndommagementRow(ByVal row As LoiEndommagementRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddLoiEndommagementRow(ByVal _N_ As Integer, ByVal NomLoi As String, ByVal Categorie As String, ByVal C As Single, ByVal KF1 As Single, ByVal KF2 As Single, ByVal KF3 As Single, ByVal CR As Single, ByVal KR1 As Single, ByVal KR2 As Single) As LoiEndommagementRow
            Dim rowLoiEndommagementRow As LoiEndommagementRow = CType(Me.NewRow,LoiEndommagementRow)
            Dim columnValuesArray() As Object = New Object() {_N_, NomLoi, Categorie, C, KF1, KF2, KF3, CR, KR1, KR2}
            rowLoiEndommagementRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLoiEndommagementRow)
            Return rowLoiEndommagementRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindBy_N_(ByVal _N_ As Integer) As LoiEndommagementRow
            Return CType(Me.Rows.Find(New Object() {_N_}),LoiEndommagementRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LoiEndommagementDataTable = CType(MyBase.Clone,LoiEndommagementDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LoiEndommagementDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me._columnN_ = MyBase.Columns("N°")
            Me.columnNomLoi = MyBase.Columns("NomLoi")
            Me.columnCategorie = MyBase.Columns("Categorie")
            Me.columnC = MyBase.Columns("C")
            Me.columnKF1 = MyBase.Columns("KF1")
            Me.columnKF2 = MyBase.Columns("KF2")
            Me.columnKF3 = MyBase.Columns("KF3")
            Me.columnCR = MyBase.Columns("CR")
            Me.columnKR1 = MyBase.Columns("KR1")
            Me.columnKR2 = MyBase.Columns("KR2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me._columnN_ = New Global.System.Data.DataColumn("N°", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnN_)
            Me.columnNomLoi = New Global.System.Data.DataColumn("NomLoi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomLoi)
            Me.columnCategorie = New Global.System.Data.DataColumn("Categorie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategorie)
            Me.columnC = New Global.System.Data.DataColumn("C", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC)
            Me.columnKF1 = New Global.System.Data.DataColumn("KF1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKF1)
            Me.columnKF2 = New Global.System.Data.DataColumn("KF2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKF2)
            Me.columnKF3 = New Global.System.Data.DataColumn("KF3", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKF3)
            Me.columnCR = New Global.System.Data.DataColumn("CR", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCR)
            Me.columnKR1 = New Global.System.Data.DataColumn("KR1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKR1)
            Me.columnKR2 = New Global.System.Data.DataColumn("KR2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKR2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._columnN_}, true))
            Me._columnN_.AllowDBNull = false
            Me._columnN_.Unique = true
            Me.columnNomLoi.MaxLength = 255
            Me.columnCategorie.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewLoiEndommagementRow() As LoiEndommagementRow
            Return CType(Me.NewRow,LoiEndommagementRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LoiEndommagementRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LoiEndommagementRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LoiEndommagementRowChangedEvent) Is Nothing) Then
                RaiseEvent LoiEndommagementRowChanged(Me, New LoiEndommagementRowChangeEvent(CType(e.Row,LoiEndommagementRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LoiEndommagementRowChangingEvent) Is Nothing) Then
                RaiseEvent LoiEndommagementRowChanging(Me, New LoiEndommagementRowChangeEvent(CType(e.Row,LoiEndommagementRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LoiEndommagementRowDeletedEvent) Is Nothing) Then
                RaiseEvent LoiEndommagementRowDeleted(Me, New LoiEndommagementRowChangeEvent(CType(e.Row,LoiEndommagementRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LoiEndommagementRowDeletingEvent) Is Nothing) Then
                RaiseEvent LoiEndommagementRowDeleting(Me, New LoiEndommagementRowChangeEvent(CType(e.Row,LoiEndommagementRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveLoiEndommagementRow(ByVal row As LoiEndommagementRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class MateriauxGranulaireDataTable
        Inherits Global.System.Data.TypedTableBase(Of MateriauxGranulaireRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MateriauxGranulaire"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property CleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ClasseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClasse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property NomMateriauColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomMateriau
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Niveau_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNiveau_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property k1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnk1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property k2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnk2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property k3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnk3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Niveau_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNiveau_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property CuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property woptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwopt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property wColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnw
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property DegreSatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDegreSat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property RhodmaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRhodmax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property RhodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRhod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property RhoSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRhoS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property AbsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property GelMvSecheColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGelMvSeche
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property GelMvSolideColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGelMvSolide
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class MateriauxSolDataTable
        Inherits Global.System.Data.TypedTableBase(Of MateriauxSolRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MateriauxSol"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property CleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ClasseMateriauColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClasseMateriau
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property NomMateriauColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomMateriau
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Type_CheminementColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType_Cheminement
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Niveau_1_LaboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNiveau_1_Labo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property k1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnk1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property k2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnk2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property k3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnk3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Niveau_1_TerrainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNiveau_1_Terrain
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property DeflectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeflecto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Niveau_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNiveau_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property WoptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWopt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property WColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property CuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property RhodMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRhodMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property RhodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRhod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Niveau_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNiveau_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ModuleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModule
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property GelMvSecheColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGelMvSeche
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property GelMvSolideColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGelMvSolide
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property GelwColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGelw
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property GelSPoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGelSPo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property GelFineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGelFine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property GelaSPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGelaSP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property KsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property SSSolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSSol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ChiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property EtaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property KappaKuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKappaKu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property KappaKfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKappaKf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property DefautGelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefautGel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MateriauxSolRow
            Get
                Return CType(Me.Rows(index),MateriauxSolRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event MateriauxSolRowChanging As MateriauxSolRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event MateriauxSolRowChanged As MateriauxSolRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event MateriauxSolRowDeleting As MateriauxSolRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event MateriauxSolRowDeleted As MateriauxSolRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddMateriauxSolRow(ByVal row As MateriauxSolRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddMateriauxSolRow(ByVal Cle As Integer, ByVal ClasseMateriau As String, ByVal NomMateriau As String, ByVal Description As String, ByVal Type_Cheminement As String, ByVal Niveau_1_Labo As Integer, ByVal k1 As Double, ByVal k2 As Double, ByVal k3 As Double, ByVal Niveau_1_Terrain As Integer, ByVal Deflecto As Single, ByVal Niveau_2 As Integer, ByVal Fine As Single, ByVal Wopt As Single, ByVal W As Single, ByVal Cu As Single, ByVal RhodMax As Single, ByVal Rhod As Single, ByVal IL As Single, ByVal Niveau_3 As Integer, ByVal _Module As Single, ByVal GelMvSeche As Single, ByVal GelMvSolide As Single, ByVal Gelw As Single, ByVal GelSPo As Single, ByVal GelFine As Single, ByVal GelaSP As Single, ByVal Ks As Single, ByVal SSSol As Single, ByVal Chi As Single, ByVal Eta As Single, ByVal KappaKu As Single, ByVal KappaKf As Single, ByVal DefautGel As Integer) As MateriauxSolRow
            Dim rowMateriauxSolRow As MateriauxSolRow = CType(Me.NewRow,MateriauxSolRow)
            Dim columnValuesArray() As Object = New Object() {Cle, ClasseMateriau, NomMateriau, Description, Type_Cheminement, Niveau_1_Labo, k1, k2, k3, Niveau_1_Terrain, Deflecto, Niveau_2, Fine, Wopt, W, Cu, RhodMax, Rhod, IL, Niveau_3, _Module, GelMvSeche, GelMvSolide, Gelw, GelSPo, GelFine, GelaSP, Ks, SSSol, Chi, Eta, KappaKu, KappaKf, DefautGel}
            rowMateriauxSolRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMateriauxSolRow)
            Return rowMateriauxSolRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MateriauxSolDataTable = CType(MyBase.Clone,MateriauxSolDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MateriauxSolDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCle = MyBase.Columns("Cle")
            Me.columnClasseMateriau = MyBase.Columns("ClasseMateriau")
            Me.columnNomMateriau = MyBase.Columns("NomMateriau")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnType_Cheminement = MyBase.Columns("Type_Cheminement")
            Me.columnNiveau_1_Labo = MyBase.Columns("Niveau_1_Labo")
            Me.columnk1 = MyBase.Columns("k1")
            Me.columnk2 = MyBase.Columns("k2")
            Me.columnk3 = MyBase.Columns("k3")
            Me.columnNiveau_1_Terrain = MyBase.Columns("Niveau_1_Terrain")
            Me.columnDeflecto = MyBase.Columns("Deflecto")
            Me.columnNiveau_2 = MyBase.Columns("Niveau_2")
            Me.columnFine = MyBase.Columns("Fine")
            Me.columnWopt = MyBase.Columns("Wopt")
            Me.columnW = MyBase.Columns("W")
            Me.columnCu = MyBase.Columns("Cu")
            Me.columnRhodMax = MyBase.Columns("RhodMax")
            Me.columnRhod = MyBase.Columns("Rhod")
            Me.columnIL = MyBase.Columns("IL")
            Me.columnNiveau_3 = MyBase.Columns("Niveau_3")
            Me.columnModule = MyBase.Columns("Module")
            Me.columnGelMvSeche = MyBase.Columns("GelMvSeche")
            Me.columnGelMvSolide = MyBase.Columns("GelMvSolide")
            Me.columnGelw = MyBase.Columns("Gelw")
            Me.columnGelSPo = MyBase.Columns("GelSPo")
            Me.columnGelFine = MyBase.Columns("GelFine")
            Me.columnGelaSP = MyBase.Columns("GelaSP")
            Me.columnKs = MyBase.Columns("Ks")
            Me.columnSSSol = MyBase.Columns("SSSol")
            Me.columnChi = MyBase.Columns("Chi")
            Me.columnEta = MyBase.Columns("Eta")
            Me.columnKappaKu = MyBase.Columns("KappaKu")
            Me.columnKappaKf = MyBase.Columns("KappaKf")
            Me.columnDefautGel = MyBase.Columns("DefautGel")
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class PerezBilodeauDoreDataTable
        Inherits Global.System.Data.TypedTableBase(Of PerezBilodeauDoreRow)
        
        Private columnMaterial As Global.System.Data.DataColumn
        
        Private columnDefaut As Global.System.Data.DataColumn
        
        Private columnNomLoi As Global.System.Data.DataColumn
        
        Private columnb1_PC As Global.System.Data.DataColumn
        
        Private columnc1_PC As Global.System.Data.DataColumn
        
        Private columnb2_PC As Global.System.Data.DataColumn
        
        Private columnb1_SS As Global.System.Data.DataColumn
        
        Private columnc1_SS As Global.System.Data.DataColumn
        
        Private columnb2_SS As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PerezBilodeauDore"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property MaterialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaterial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property DefautColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property NomLoiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomLoi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property b1_PCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb1_PC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c1_PCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc1_PC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property b2_PCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb2_PC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property b1_SSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb1_SS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c1_SSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc1_SS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property b2_SSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb2_SS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PerezBilodeauDoreRow
            Get
                Return CType(Me.Rows(index),PerezBilodeauDoreRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event PerezBilodeauDoreRowChanging As PerezBilodeauDoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event PerezBilodeauDoreRowChanged As PerezBilodeauDoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event PerezBilodeauDoreRowDeleting As PerezBilodeauDoreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event PerezBilodeauDoreRowDeleted As PerezBilodeauDoreRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddPerezBilodeauDoreRow(ByVal row As PerezBilodeauDoreRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddPerezBilodeauDoreRow(ByVal Material As String, ByVal Defaut As Boolean, ByVal NomLoi As String, ByVal b1_PC As Double, ByVal c1_PC As Double, ByVal b2_PC As Double, ByVal b1_SS As Double, ByVal c1_SS As Double, ByVal b2_SS As Double) As PerezBilodeauDoreRow
            Dim rowPerezBilodeauDoreRow As PerezBilodeauDoreRow = CType(Me.NewRow,PerezBilodeauDoreRow)
            Dim columnValuesArray() As Object = New Object() {Material, Defaut, NomLoi, b1_PC, c1_PC, b2_PC, b1_SS, c1_SS, b2_SS}
            rowPerezBilodeauDoreRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPerezBilodeauDoreRow)
            Return rowPerezBilodeauDoreRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByMaterial(ByVal Material As String) As PerezBilodeauDoreRow
            Return CType(Me.Rows.Find(New Object() {Material}),PerezBilodeauDoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PerezBilodeauDoreDataTable = CType(MyBase.Clone,PerezBilodeauDoreDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PerezBilodeauDoreDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnMaterial = MyBase.Columns("Material")
            Me.columnDefaut = MyBase.Columns("Defaut")
            Me.columnNomLoi = MyBase.Columns("NomLoi")
            Me.columnb1_PC = MyBase.Columns("b1_PC")
            Me.columnc1_PC = MyBase.Columns("c1_PC")
            Me.columnb2_PC = MyBase.Columns("b2_PC")
            Me.columnb1_SS = MyBase.Columns("b1_SS")
            Me.columnc1_SS = MyBase.Columns("c1_SS")
            Me.columnb2_SS = MyBase.Columns("b2_SS")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnMaterial = New Global.System.Data.DataColumn("Material", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaterial)
            Me.columnDefaut = New Global.System.Data.DataColumn("Defaut", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaut)
            Me.columnNomLoi = New Global.System.Data.DataColumn("NomLoi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomLoi)
            Me.columnb1_PC = New Global.System.Data.DataColumn("b1_PC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb1_PC)
            Me.columnc1_PC = New Global.System.Data.DataColumn("c1_PC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc1_PC)
            Me.columnb2_PC = New Global.System.Data.DataColumn("b2_PC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb2_PC)
            Me.columnb1_SS = New Global.System.Data.DataColumn("b1_SS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb1_SS)
            Me.columnc1_SS = New Global.System.Data.DataColumn("c1_SS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc1_SS)
            Me.columnb2_SS = New Global.System.Data.DataColumn("b2_SS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb2_SS)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMaterial}, true))
            Me.columnMaterial.AllowDBNull = false
            Me.columnMaterial.Unique = true
            Me.columnMaterial.MaxLength = 255
            Me.columnDefaut.DefaultValue = CType(false,Boolean)
            Me.columnNomLoi.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewPerezBilodeauDoreRow() As PerezBilodeauDoreRow
            Return CType(Me.NewRow,PerezBilodeauDoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PerezBilodeauDoreRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PerezBilodeauDoreRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PerezBilodeauDoreRowChangedEvent) Is Nothing) Then
                RaiseEvent PerezBilodeauDoreRowChanged(Me, New PerezBilodeauDoreRowChangeEvent(CType(e.Row,PerezBilodeauDoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PerezBilodeauDoreRowChangingEvent) Is Nothing) Then
                RaiseEvent PerezBilodeauDoreRowChanging(Me, New PerezBilodeauDoreRowChangeEvent(CType(e.Row,PerezBilodeauDoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PerezBilodeauDoreRowDeletedEvent) Is Nothing) Then
                RaiseEvent PerezBilodeauDoreRowDeleted(Me, New PerezBilodeauDoreRowChangeEvent(CType(e.Row,PerezBilodeauDoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PerezBilodeauDoreRowDeletingEvent) Is Nothing) Then
                RaiseEvent PerezBilodeauDoreRowDeleting(Me, New PerezBilodeauDoreRowChangeEvent(CType(e.Row,PerezBilodeauDoreRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemovePerezBilodeauDoreRow(ByVal row As PerezBilodeauDoreRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    Partial Public Class UnpavedDataTable
        Inherits Global.System.Data.TypedTableBase(Of UnpavedRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me._columnN_ = New Global.System.Data.DataColumn("N°", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnN_)
            Me.columnNomLoi = New Global.System.Data.DataColumn("NomLoi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomLoi)
            Me.columnCategorie = New Global.System.Data.DataColumn("Categorie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategorie)
            Me.columnCR = New Global.System.Data.DataColumn("CR", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCR)
            Me.columnKR1 = New Global.System.Data.DataColumn("KR1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKR1)
            Me.columnKR2 = New Global.System.Data.DataColumn("KR2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKR2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._columnN_}, true))
            Me._columnN_.AllowDBNull = false
            Me._columnN_.Unique = true
            Me.columnNomLoi.MaxLength = 255
            Me.columnCategorie.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewUnpavedRow() As UnpavedRow
            Return CType(Me.NewRow,UnpavedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UnpavedRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UnpavedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.UnpavedRowChangedEvent) Is Nothing) Then
                RaiseEvent UnpavedRowChanged(Me, New UnpavedRowChangeEvent(CType(e.Row,UnpavedRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.UnpavedRowChangingEvent) Is Nothing) Then
                RaiseEvent UnpavedRowChanging(Me, New UnpavedRowChangeEvent(CType(e.Row,UnpavedRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.UnpavedRowDeletedEvent) Is Nothing) Then
                RaiseEvent UnpavedRowDeleted(Me, New UnpavedRowChangeEvent(CType(e.Row,UnpavedRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.UnpavedRowDeletingEvent) Is Nothing) Then
                RaiseEvent UnpavedRowDeleting(Me, New UnpavedRowChangeEvent(CType(e.Row,UnpavedRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveUnpavedRow(ByVal row As UnpavedRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As BD_renriLioDataSet = New BD_renriLioDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "UnpavedDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            xs.Add(ds.GetSchemaSerializable)
            Return type
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AutreMateriauRow
        Inherits Global.System.Data.DataRow
        
        Private tableAutreMateriau As AutreMateriauDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAutreMateriau = CType(Me.Table,AutreMateriauDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property NomMateriau() As String
            Get
                Try 
                    Return CType(Me(Me.tableAutreMateriau.NomMateriauColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomMateriau' in table 'AutreMateriau' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAutreMateriau.NomMateriauColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableAutreMateriau.TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type' in table 'AutreMateriau' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAutreMateriau.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _Module() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAutreMateriau.ModuleColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Module' in table 'AutreMateriau' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAutreMateriau.ModuleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ResistanceC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAutreMateriau.ResistanceCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ResistanceC' in table 'AutreMateriau' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAutreMateriau.ResistanceCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property GelKu() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAutreMateriau.GelKuColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GelKu' in table 'AutreMateriau' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAutreMateriau.GelKuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property GelKf() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAutreMateriau.GelKfColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GelKf' in table 'AutreMateriau' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAutreMateriau.GelKfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Gelw() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAutreMateriau.GelwColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gelw' in table 'AutreMateriau' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAutreMateriau.GelwColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property GelMvSeche() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAutreMateriau.GelMvSecheColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GelMvSeche' in table 'AutreMateriau' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAutreMateriau.GelMvSecheColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property GelMvSolide() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAutreMateriau.GelMvSolideColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GelMvSolide' in table 'AutreMateriau' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAutreMateriau.GelMvSolideColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property GelFines() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAutreMateriau.GelFinesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GelFines' in table 'AutreMateriau' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAutreMateriau.GelFinesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property GelSPo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAutreMateriau.GelSPoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GelSPo' in table 'AutreMateriau' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAutreMateriau.GelSPoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Ks() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAutreMateriau.KsColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ks' in table 'AutreMateriau' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAutreMateriau.KsColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ClassesVehiculeRow
        Inherits Global.System.Data.DataRow
        
        Private tableClassesVehicule As ClassesVehiculeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableClassesVehicule = CType(Me.Table,ClassesVehiculeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Nom_du_véhicule() As String
            Get
                Return CType(Me(Me.tableClassesVehicule.Nom_du_véhiculeColumn),String)
            End Get
            Set
                Me(Me.tableClassesVehicule.Nom_du_véhiculeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ECAS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableClassesVehicule.ECASColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ECAS' in table 'ClassesVehicule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClassesVehicule.ECASColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Nombre_de_groupe_d_essieu() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableClassesVehicule.Nombre_de_groupe_d_essieuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre de groupe d'essieu' in table 'ClassesVehicule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClassesVehicule.Nombre_de_groupe_d_essieuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Type_essieu_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableClassesVehicule.Type_essieu_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type essieu 1' in table 'ClassesVehicule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClassesVehicule.Type_essieu_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Charge_essieu_1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableClassesVehicule.Charge_essieu_1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Charge essieu 1' in table 'ClassesVehicule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClassesVehicule.Charge_essieu_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Type_essieu_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableClassesVehicule.Type_essieu_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type essieu 2' in table 'ClassesVehicule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClassesVehicule.Type_essieu_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Charge_essieu_2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableClassesVehicule.Charge_essieu_2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Charge essieu 2' in table 'ClassesVehicule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClassesVehicule.Charge_essieu_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Type_essieu_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableClassesVehicule.Type_essieu_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type essieu 3' in table 'ClassesVehicule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClassesVehicule.Type_essieu_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Charge_essieu_3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableClassesVehicule.Charge_essieu_3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Charge essieu 3' in table 'ClassesVehicule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClassesVehicule.Charge_essieu_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Type_essieu_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableClassesVehicule.Type_essieu_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type essieu 4' in table 'ClassesVehicule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClassesVehicule.Type_essieu_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Charge_essieu_4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableClassesVehicule.Charge_essieu_4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Charge essieu 4' in table 'ClassesVehicule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClassesVehicule.Charge_essieu_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Type_essieu_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableClassesVehicule.Type_essieu_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type essieu 5' in table 'ClassesVehicule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClassesVehicule.Type_essieu_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Charge_essieu_5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableClassesVehicule.Charge_essieu_5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Charge essieu 5' in table 'ClassesVehicule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClassesVehicule.Charge_essieu_5Column) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ConditionClimatiqueRow
        Inherits Global.System.Data.DataRow
        
        Private tableConditionClimatique As ConditionClimatiqueDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConditionClimatique = CType(Me.Table,ConditionClimatiqueDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Cle() As String
            Get
                Return CType(Me(Me.tableConditionClimatique.CleColumn),String)
            End Get
            Set
                Me(Me.tableConditionClimatique.CleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property TemperatureAutomne() As Double
            Get
                Try 
                    Return CType(Me(Me.tableConditionClimatique.TemperatureAutomneColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TemperatureAutomne' in table 'ConditionClimatique' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConditionClimatique.TemperatureAutomneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DureeAutomne() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConditionClimatique.DureeAutomneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DureeAutomne' in table 'ConditionClimatique' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConditionClimatique.DureeAutomneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property TemperatureHiver() As Double
            Get
                Try 
                    Return CType(Me(Me.tableConditionClimatique.TemperatureHiverColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TemperatureHiver' in table 'ConditionClimatique' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConditionClimatique.TemperatureHiverColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DureeHiver() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConditionClimatique.DureeHiverColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DureeHiver' in table 'ConditionClimatique' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConditionClimatique.DureeHiverColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property TemperatureDebutPrintemps() As Double
            Get
                Try 
                    Return CType(Me(Me.tableConditionClimatique.TemperatureDebutPrintempsColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TemperatureDebutPrintemps' in table 'ConditionClimatique' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConditionClimatique.TemperatureDebutPrintempsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DureeDebutPrintemps() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConditionClimatique.DureeDebutPrintempsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DureeDebutPrintemps' in table 'ConditionClimatique' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConditionClimatique.DureeDebutPrintempsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property TemperatureFinPrintemps() As Double
            Get
                Try 
                    Return CType(Me(Me.tableConditionClimatique.TemperatureFinPrintempsColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TemperatureFinPrintemps' in table 'ConditionClimatique' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConditionClimatique.TemperatureFinPrintempsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DureeFinPrintemps() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConditionClimatique.DureeFinPrintempsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DureeFinPrintemps' in table 'ConditionClimatique' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConditionClimatique.DureeFinPrintempsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property TemperatureEte() As Double
            Get
                Try 
                    Return CType(Me(Me.tableConditionClimatique.TemperatureEteColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TemperatureEte' in table 'ConditionClimatique' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConditionClimatique.TemperatureEteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DureeEte() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConditionClimatique.DureeEteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DureeEte' in table 'ConditionClimatique' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConditionClimatique.DureeEteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DonneeEnrobé() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConditionClimatique.DonneeEnrobéColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DonneeEnrobé' in table 'ConditionClimatique' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConditionClimatique.DonneeEnrobéColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property EcartTypeIG() As Double
            Get
                Try 
                    Return CType(Me(Me.tableConditionClimatique.EcartTypeIGColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EcartTypeIG' in table 'ConditionClimatique' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConditionClimatique.EcartTypeIGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Lat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableConditionClimatique.LatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lat' in table 'ConditionClimatique' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConditionClimatique.LatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _Long() As Double
            Get
                Try 
                    Return CType(Me(Me.tableConditionClimatique.LongColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Long' in table 'ConditionClimatique' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConditionClimatique.LongColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class EnrobeRow
        Inherits Global.System.Data.DataRow
        
        Private tableEnrobe As EnrobeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEnrobe = CType(Me.Table,EnrobeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property NomEnrobe() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnrobe.NomEnrobeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomEnrobe' in table 'Enrobe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnrobe.NomEnrobeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property TypeEnrobe() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnrobe.TypeEnrobeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeEnrobe' in table 'Enrobe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnrobe.TypeEnrobeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property GradeBitume() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnrobe.GradeBitumeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GradeBitume' in table 'Enrobe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnrobe.GradeBitumeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DeltaWit() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnrobe.DeltaWitColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeltaWit' in table 'Enrobe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnrobe.DeltaWitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AlphaWit() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnrobe.AlphaWitColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlphaWit' in table 'Enrobe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnrobe.AlphaWitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property BetaWit() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnrobe.BetaWitColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BetaWit' in table 'Enrobe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnrobe.BetaWitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property GamaWit() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnrobe.GamaWitColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GamaWit' in table 'Enrobe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnrobe.GamaWitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property a1Wit() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnrobe.a1WitColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a1Wit' in table 'Enrobe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnrobe.a1WitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property a2Wit() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnrobe.a2WitColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a2Wit' in table 'Enrobe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnrobe.a2WitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property a1HS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnrobe.a1HSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a1HS' in table 'Enrobe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnrobe.a1HSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property a2HS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnrobe.a2HSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a2HS' in table 'Enrobe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnrobe.a2HSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DeltaHS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnrobe.DeltaHSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeltaHS' in table 'Enrobe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnrobe.DeltaHSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property EinfHS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnrobe.EinfHSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EinfHS' in table 'Enrobe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnrobe.EinfHSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property E0HS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnrobe.E0HSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'E0HS' in table 'Enrobe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnrobe.E0HSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property hHS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnrobe.hHSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hHS' in table 'Enrobe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnrobe.hHSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property kHS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnrobe.kHSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kHS' in table 'Enrobe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnrobe.kHSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property TauxHS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnrobe.TauxHSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TauxHS' in table 'Enrobe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnrobe.TauxHSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Va() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnrobe.VaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Va' in table 'Enrobe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnrobe.VaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Vb() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnrobe.VbColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vb' in table 'Enrobe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnrobe.VbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Hmin() As Short
            Get
                Try 
                    Return CType(Me(Me.tableEnrobe.HminColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hmin' in table 'Enrobe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnrobe.HminColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Hmax() As Short
            Get
                Try 
                    Return CType(Me(Me.tableEnrobe.HmaxColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hmax' in table 'Enrobe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnrobe.HmaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Rho() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEnrobe.RhoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rho' in table 'Enrobe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnrobe.RhoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DefautGel() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEnrobe.DefautGelColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefautGel' in table 'Enrobe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnrobe.DefautGelColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FacteurSaisonnierRow
        Inherits Global.System.Data.DataRow
        
        Private tableFacteurSaisonnier As FacteurSaisonnierDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFacteurSaisonnier = CType(Me.Table,FacteurSaisonnierDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ClasseMateriau() As String
            Get
                Return CType(Me(Me.tableFacteurSaisonnier.ClasseMateriauColumn),String)
            End Get
            Set
                Me(Me.tableFacteurSaisonnier.ClasseMateriauColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FASAutomne() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFacteurSaisonnier.FASAutomneColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FASAutomne' in table 'FacteurSaisonnier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacteurSaisonnier.FASAutomneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FASHiver() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFacteurSaisonnier.FASHiverColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FASHiver' in table 'FacteurSaisonnier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacteurSaisonnier.FASHiverColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FASDebutDegel() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFacteurSaisonnier.FASDebutDegelColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FASDebutDegel' in table 'FacteurSaisonnier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacteurSaisonnier.FASDebutDegelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FASFinDegel() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFacteurSaisonnier.FASFinDegelColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FASFinDegel' in table 'FacteurSaisonnier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacteurSaisonnier.FASFinDegelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FASEte() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFacteurSaisonnier.FASEteColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FASEte' in table 'FacteurSaisonnier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacteurSaisonnier.FASEteColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class LoiEndommagementRow
        Inherits Global.System.Data.DataRow
        
        Private tableLoiEndommagement As LoiEndommagementDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLoiEndommagement = CType(Me.Table,LoiEndommagementDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _N_() As Integer
            Get
                Return CType(Me(Me.tableLoiEndommagement._N_Column),Integer)
            End Get
            Set
                Me(Me.tableLoiEndommagement._N_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property NomLoi() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoiEndommagement.NomLoiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomLoi' in table 'LoiEndommagement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoiEndommagement.NomLoiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Categorie() As String
            Get
                Try 
                    Return CType(Me(Me.tableLoiEndommagement.CategorieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Categorie' in table 'LoiEndommagement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoiEndommagement.CategorieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property C() As Single
            Get
                Try 
                    Return CType(Me(Me.tableLoiEndommagement.CColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C' in table 'LoiEndommagement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoiEndommagement.CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property KF1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableLoiEndommagement.KF1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KF1' in table 'LoiEndommagement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoiEndommagement.KF1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property KF2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableLoiEndommagement.KF2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KF2' in table 'LoiEndommagement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoiEndommagement.KF2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property KF3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableLoiEndommagement.KF3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KF3' in table 'LoiEndommagement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoiEndommagement.KF3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CR() As Single
            Get
                Try 
                    Return CType(Me(Me.tableLoiEndommagement.CRColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CR' in table 'LoiEndommagement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoiEndommagement.CRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property KR1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableLoiEndommagement.KR1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KR1' in table 'LoiEndommagement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoiEndommagement.KR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property KR2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableLoiEndommagement.KR2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KR2' in table 'LoiEndommagement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLoiEndommagement.KR2Column) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MateriauxGranulaireRow
        Inherits Global.System.Data.DataRow
        
        Private tableMateriauxGranulaire As MateriauxGranulaireDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMateriauxGranulaire = CType(Me.Table,MateriauxGranulaireDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Cle() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxGranulaire.CleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cle' in table 'MateriauxGranulaire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxGranulaire.CleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Classe() As String
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxGranulaire.ClasseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Classe' in table 'MateriauxGranulaire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxGranulaire.ClasseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property NomMateriau() As String
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxGranulaire.NomMateriauColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomMateriau' in table 'MateriauxGranulaire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxGranulaire.NomMateriauColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxGranulaire.TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type' in table 'MateriauxGranulaire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxGranulaire.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxGranulaire.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'MateriauxGranulaire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxGranulaire.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Niveau_1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxGranulaire.Niveau_1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Niveau 1' in table 'MateriauxGranulaire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxGranulaire.Niveau_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property k1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxGranulaire.k1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k1' in table 'MateriauxGranulaire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxGranulaire.k1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property k2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxGranulaire.k2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k2' in table 'MateriauxGranulaire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxGranulaire.k2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property k3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxGranulaire.k3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k3' in table 'MateriauxGranulaire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxGranulaire.k3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Niveau_2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxGranulaire.Niveau_2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Niveau 2' in table 'MateriauxGranulaire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxGranulaire.Niveau_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Fine() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxGranulaire.FineColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fine' in table 'MateriauxGranulaire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxGranulaire.FineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Cu() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxGranulaire.CuColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cu' in table 'MateriauxGranulaire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxGranulaire.CuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property wopt() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxGranulaire.woptColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wopt' in table 'MateriauxGranulaire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxGranulaire.woptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property w() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxGranulaire.wColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'w' in table 'MateriauxGranulaire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxGranulaire.wColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DegreSat() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxGranulaire.DegreSatColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DegreSat' in table 'MateriauxGranulaire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxGranulaire.DegreSatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Rhodmax() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxGranulaire.RhodmaxColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rhodmax' in table 'MateriauxGranulaire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxGranulaire.RhodmaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Rhod() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxGranulaire.RhodColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rhod' in table 'MateriauxGranulaire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxGranulaire.RhodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property RhoS() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxGranulaire.RhoSColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RhoS' in table 'MateriauxGranulaire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxGranulaire.RhoSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Abs() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxGranulaire.AbsColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Abs' in table 'MateriauxGranulaire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxGranulaire.AbsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property GelMvSeche() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxGranulaire.GelMvSecheColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GelMvSeche' in table 'MateriauxGranulaire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxGranulaire.GelMvSecheColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property GelMvSolide() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxGranulaire.GelMvSolideColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GelMvSolide' in table 'MateriauxGranulaire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxGranulaire.GelMvSolideColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Gelw() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxGranulaire.GelwColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gelw' in table 'MateriauxGranulaire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxGranulaire.GelwColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property GelFines() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxGranulaire.GelFinesColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GelFines' in table 'MateriauxGranulaire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxGranulaire.GelFinesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property GelaSP() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxGranulaire.GelaSPColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GelaSP' in table 'MateriauxGranulaire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxGranulaire.GelaSPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property GelSPo() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxGranulaire.GelSPoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GelSPo' in table 'MateriauxGranulaire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxGranulaire.GelSPoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Ks() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxGranulaire.KsColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ks' in table 'MateriauxGranulaire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxGranulaire.KsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SSSol() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxGranulaire.SSSolColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSSol' in table 'MateriauxGranulaire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxGranulaire.SSSolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Chi() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxGranulaire.ChiColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Chi' in table 'MateriauxGranulaire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxGranulaire.ChiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Eta() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxGranulaire.EtaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Eta' in table 'MateriauxGranulaire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxGranulaire.EtaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property KappaKu() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxGranulaire.KappaKuColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KappaKu' in table 'MateriauxGranulaire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxGranulaire.KappaKuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property KappaKf() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxGranulaire.KappaKfColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KappaKf' in table 'MateriauxGranulaire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxGranulaire.KappaKfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property H() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxGranulaire.HColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H' in table 'MateriauxGranulaire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxGranulaire.HColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Hmin() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxGranulaire.HminColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hmin' in table 'MateriauxGranulaire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxGranulaire.HminColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Hmax() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxGranulaire.HmaxColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hmax' in table 'MateriauxGranulaire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxGranulaire.HmaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DefautGel() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxGranulaire.DefautGelColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefautGel' in table 'MateriauxGranulaire' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxGranulaire.DefautGelColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MateriauxSolRow
        Inherits Global.System.Data.DataRow
        
        Private tableMateriauxSol As MateriauxSolDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMateriauxSol = CType(Me.Table,MateriauxSolDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Cle() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxSol.CleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cle' in table 'MateriauxSol' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxSol.CleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ClasseMateriau() As String
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxSol.ClasseMateriauColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClasseMateriau' in table 'MateriauxSol' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxSol.ClasseMateriauColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property NomMateriau() As String
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxSol.NomMateriauColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomMateriau' in table 'MateriauxSol' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxSol.NomMateriauColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxSol.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'MateriauxSol' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxSol.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Type_Cheminement() As String
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxSol.Type_CheminementColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type_Cheminement' in table 'MateriauxSol' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxSol.Type_CheminementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Niveau_1_Labo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxSol.Niveau_1_LaboColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Niveau_1_Labo' in table 'MateriauxSol' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxSol.Niveau_1_LaboColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property k1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxSol.k1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k1' in table 'MateriauxSol' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxSol.k1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property k2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxSol.k2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k2' in table 'MateriauxSol' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxSol.k2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property k3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxSol.k3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k3' in table 'MateriauxSol' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxSol.k3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Niveau_1_Terrain() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxSol.Niveau_1_TerrainColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Niveau_1_Terrain' in table 'MateriauxSol' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxSol.Niveau_1_TerrainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Deflecto() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxSol.DeflectoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Deflecto' in table 'MateriauxSol' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxSol.DeflectoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Niveau_2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxSol.Niveau_2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Niveau_2' in table 'MateriauxSol' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxSol.Niveau_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Fine() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxSol.FineColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fine' in table 'MateriauxSol' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxSol.FineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Wopt() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxSol.WoptColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Wopt' in table 'MateriauxSol' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxSol.WoptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property W() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxSol.WColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'W' in table 'MateriauxSol' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxSol.WColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Cu() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxSol.CuColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cu' in table 'MateriauxSol' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxSol.CuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property RhodMax() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxSol.RhodMaxColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RhodMax' in table 'MateriauxSol' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxSol.RhodMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Rhod() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxSol.RhodColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rhod' in table 'MateriauxSol' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxSol.RhodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IL() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxSol.ILColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IL' in table 'MateriauxSol' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxSol.ILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Niveau_3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxSol.Niveau_3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Niveau_3' in table 'MateriauxSol' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxSol.Niveau_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _Module() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxSol.ModuleColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Module' in table 'MateriauxSol' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxSol.ModuleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property GelMvSeche() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxSol.GelMvSecheColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GelMvSeche' in table 'MateriauxSol' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxSol.GelMvSecheColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property GelMvSolide() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxSol.GelMvSolideColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GelMvSolide' in table 'MateriauxSol' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxSol.GelMvSolideColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Gelw() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxSol.GelwColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gelw' in table 'MateriauxSol' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxSol.GelwColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property GelSPo() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxSol.GelSPoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GelSPo' in table 'MateriauxSol' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxSol.GelSPoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property GelFine() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxSol.GelFineColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GelFine' in table 'MateriauxSol' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxSol.GelFineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property GelaSP() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxSol.GelaSPColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GelaSP' in table 'MateriauxSol' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxSol.GelaSPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Ks() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxSol.KsColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ks' in table 'MateriauxSol' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxSol.KsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SSSol() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxSol.SSSolColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSSol' in table 'MateriauxSol' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxSol.SSSolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Chi() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxSol.ChiColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Chi' in table 'MateriauxSol' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxSol.ChiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Eta() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxSol.EtaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Eta' in table 'MateriauxSol' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxSol.EtaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property KappaKu() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxSol.KappaKuColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KappaKu' in table 'MateriauxSol' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxSol.KappaKuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property KappaKf() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxSol.KappaKfColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KappaKf' in table 'MateriauxSol' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxSol.KappaKfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DefautGel() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMateriauxSol.DefautGelColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefautGel' in table 'MateriauxSol' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMateriauxSol.DefautGelColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PerezBilodeauDoreRow
        Inherits Global.System.Data.DataRow
        
        Private tablePerezBilodeauDore As PerezBilodeauDoreDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePerezBilodeauDore = CType(Me.Table,PerezBilodeauDoreDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Material() As String
            Get
                Return CType(Me(Me.tablePerezBilodeauDore.MaterialColumn),String)
            End Get
            Set
                Me(Me.tablePerezBilodeauDore.MaterialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Defaut() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePerezBilodeauDore.DefautColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Defaut' in table 'PerezBilodeauDore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerezBilodeauDore.DefautColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property NomLoi() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerezBilodeauDore.NomLoiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomLoi' in table 'PerezBilodeauDore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerezBilodeauDore.NomLoiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property b1_PC() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerezBilodeauDore.b1_PCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b1_PC' in table 'PerezBilodeauDore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerezBilodeauDore.b1_PCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c1_PC() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerezBilodeauDore.c1_PCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c1_PC' in table 'PerezBilodeauDore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerezBilodeauDore.c1_PCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property b2_PC() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerezBilodeauDore.b2_PCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b2_PC' in table 'PerezBilodeauDore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerezBilodeauDore.b2_PCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property b1_SS() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerezBilodeauDore.b1_SSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b1_SS' in table 'PerezBilodeauDore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerezBilodeauDore.b1_SSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c1_SS() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerezBilodeauDore.c1_SSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c1_SS' in table 'PerezBilodeauDore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerezBilodeauDore.c1_SSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property b2_SS() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePerezBilodeauDore.b2_SSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b2_SS' in table 'PerezBilodeauDore' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerezBilodeauDore.b2_SSColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class UnpavedRow
        Inherits Global.System.Data.DataRow
        
        Private tableUnpaved As UnpavedDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUnpaved = CType(Me.Table,UnpavedDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _N_() As Integer
            Get
                Return CType(Me(Me.tableUnpaved._N_Column),Integer)
            End Get
            Set
                Me(Me.tableUnpaved._N_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property NomLoi() As String
            Get
                Try 
                    Return CType(Me(Me.tableUnpaved.NomLoiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomLoi' in table 'Unpaved' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnpaved.NomLoiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Categorie() As String
            Get
                Try 
                    Return CType(Me(Me.tableUnpaved.CategorieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Categorie' in table 'Unpaved' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnpaved.CategorieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CR() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUnpaved.CRColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CR' in table 'Unpaved' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnpaved.CRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property KR1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUnpaved.KR1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KR1' in table 'Unpaved' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnpaved.KR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property KR2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableUnpaved.KR2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KR2' in table 'Unpaved' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUnpaved.KR2Column) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Class AutreMateriauRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AutreMateriauRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As AutreMateriauRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Row() As AutreMateriauRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Class ClassesVehiculeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ClassesVehiculeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As ClassesVehiculeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Row() As ClassesVehiculeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Class ConditionClimatiqueRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ConditionClimatiqueRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As ConditionClimatiqueRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Row() As ConditionClimatiqueRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Class EnrobeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As EnrobeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As EnrobeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Row() As EnrobeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Class FacteurSaisonnierRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FacteurSaisonnierRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As FacteurSaisonnierRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Row() As FacteurSaisonnierRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Class LoiEndommagementRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As LoiEndommagementRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As LoiEndommagementRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Row() As LoiEndommagementRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Class MateriauxGranulaireRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MateriauxGranulaireRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As MateriauxGranulaireRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Row() As MateriauxGranulaireRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Class MateriauxSolRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MateriauxSolRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As MateriauxSolRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Row() As MateriauxSolRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Class PerezBilodeauDoreRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PerezBilodeauDoreRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As PerezBilodeauDoreRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Row() As PerezBilodeauDoreRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Class UnpavedRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As UnpavedRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As UnpavedRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Row() As UnpavedRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
