Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("donnee_logicielDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class donnee_logicielDataSet
    Inherits Global.System.Data.DataSet
    

    Private tableAutreMateriau As AutreMateriauDataTable
    
    Private tableClassesVehicule As ClassesVehiculeDataTable
    
    Private tableConditionClimatique As ConditionClimatiqueDataTable
    
    Private tableConditionClimatique1 As ConditionClimatique1DataTable
    
    Private tableEnrobe As EnrobeDataTable
    
    Private tableFacteurSaisonnier As FacteurSaisonnierDataTable
    
    Private tableLoiEndommagement As LoiEndommagementDataTable
    
    Private tableMateriauxGranulaire As MateriauxGranulaireDataTable
    
    Private tableMateriauxSol As MateriauxSolDataTable
    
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
    Public ReadOnly Property ConditionClimatique1() As ConditionClimatique1DataTable
        Get
            Return Me.tableConditionClimatique1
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
        Dim cln As donnee_logicielDataSet = CType(MyBase.Clone,donnee_logicielDataSet)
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
        Me.tableConditionClimatique1 = CType(MyBase.Tables("ConditionClimatique1"),ConditionClimatique1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableConditionClimatique1) Is Nothing) Then
                Me.tableConditionClimatique1.InitVars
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
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "donnee_logicielDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/donnee_logicielDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAutreMateriau = New AutreMateriauDataTable()
        MyBase.Tables.Add(Me.tableAutreMateriau)
        Me.tableClassesVehicule = New ClassesVehiculeDataTable()
        MyBase.Tables.Add(Me.tableClassesVehicule)
        Me.tableConditionClimatique = New ConditionClimatiqueDataTable()
        MyBase.Tables.Add(Me.tableConditionClimatique)
        Me.tableConditionClimatique1 = New ConditionClimatique1DataTable()
        MyBase.Tables.Add(Me.tableConditionClimatique1)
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
    Private Function ShouldSerializeConditionClimatique1() As Boolean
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
    Public Delegate Sub ConditionClimatique1RowChangeEventHandler(ByVal sender As Object, ByVal e As ConditionClimatique1RowChangeEvent)
    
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
    Partial Public Class ConditionClimatique1DataTable
        Inherits Global.System.Data.TypedTableBase(Of ConditionClimatique1Row)
        
        Private columnCle As Global.System.Data.DataColumn
        
        Private columnLat As Global.System.Data.DataColumn
        
        Private columnLong As Global.System.Data.DataColumn
        
        Private columnElevation As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ConditionClimatique1"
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ElevationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnElevation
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ConditionClimatique1Row
            Get
                Return CType(Me.Rows(index),ConditionClimatique1Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ConditionClimatique1RowChanging As ConditionClimatique1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ConditionClimatique1RowChanged As ConditionClimatique1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ConditionClimatique1RowDeleting As ConditionClimatique1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ConditionClimatique1RowDeleted As ConditionClimatique1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddConditionClimatique1Row(ByVal row As ConditionClimatique1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddConditionClimatique1Row(ByVal Cle As String, ByVal Lat As Double, ByVal _Long As Double, ByVal Elevation As Double) As ConditionClimatique1Row
            Dim rowConditionClimatique1Row As ConditionClimatique1Row = CType(Me.NewRow,ConditionClimatique1Row)
            Dim columnValuesArray() As Object = New Object() {Cle, Lat, _Long, Elevation}
            rowConditionClimatique1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowConditionClimatique1Row)
            Return rowConditionClimatique1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByCle(ByVal Cle As String) As ConditionClimatique1Row
            Return CType(Me.Rows.Find(New Object() {Cle}),ConditionClimatique1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ConditionClimatique1DataTable = CType(MyBase.Clone,ConditionClimatique1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ConditionClimatique1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCle = MyBase.Columns("Cle")
            Me.columnLat = MyBase.Columns("Lat")
            Me.columnLong = MyBase.Columns("Long")
            Me.columnElevation = MyBase.Columns("Elevation")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCle = New Global.System.Data.DataColumn("Cle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCle)
            Me.columnLat = New Global.System.Data.DataColumn("Lat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLat)
            Me.columnLong = New Global.System.Data.DataColumn("Long", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLong)
            Me.columnElevation = New Global.System.Data.DataColumn("Elevation", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElevation)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCle}, true))
            Me.columnCle.AllowDBNull = false
            Me.columnCle.Unique = true
            Me.columnCle.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewConditionClimatique1Row() As ConditionClimatique1Row
            Return CType(Me.NewRow,ConditionClimatique1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ConditionClimatique1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ConditionClimatique1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ConditionClimatique1RowChangedEvent) Is Nothing) Then
                RaiseEvent ConditionClimatique1RowChanged(Me, New ConditionClimatique1RowChangeEvent(CType(e.Row,ConditionClimatique1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ConditionClimatique1RowChangingEvent) Is Nothing) Then
                RaiseEvent ConditionClimatique1RowChanging(Me, New ConditionClimatique1RowChangeEvent(CType(e.Row,ConditionClimatique1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ConditionClimatique1RowDeletedEvent) Is Nothing) Then
                RaiseEvent ConditionClimatique1RowDeleted(Me, New ConditionClimatique1RowChangeEvent(CType(e.Row,ConditionClimatique1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ConditionClimatique1RowDeletingEvent) Is Nothing) Then
                RaiseEvent ConditionClimatique1RowDeleting(Me, New ConditionClimatique1RowChangeEvent(CType(e.Row,ConditionClimatique1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveConditionClimatique1Row(ByVal row As ConditionClimatique1Row)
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
        
        Private columnCle As Global.System.Data.DataColumn
        
        Private columnClasse As Global.System.Data.DataColumn
        
        Private columnNomMateriau As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnNiveau_1 As Global.System.Data.DataColumn
        
        Private columnk1 As Global.System.Data.DataColumn
        
        Private columnk2 As Global.System.Data.DataColumn
        
        Private columnk3 As Global.System.Data.DataColumn
        
        Private columnNiveau_2 As Global.System.Data.DataColumn
        
        Private columnFine As Global.System.Data.DataColumn
        
        Private columnCu As Global.System.Data.DataColumn
        
        Private columnwopt As Global.System.Data.DataColumn
        
        Private columnw As Global.System.Data.DataColumn
        
        Private columnDegreSat As Global.System.Data.DataColumn
        
        Private columnRhodmax As Global.System.Data.DataColumn
        
        Private columnRhod As Global.System.Data.DataColumn
        
        Private columnRhoS As Global.System.Data.DataColumn
        
        Private columnAbs As Global.System.Data.DataColumn
        
        Private columnGelMvSeche As Global.System.Data.DataColumn
        
        Private columnGelMvSolide As Global.System.Data.DataColumn
        
        Private columnGelw As Global.System.Data.DataColumn
        
        Private columnGelFines As Global.System.Data.DataColumn
        
        Private columnGelaSP As Global.System.Data.DataColumn
        
        Private columnGelSPo As Global.System.Data.DataColumn
        
        Private columnKs As Global.System.Data.DataColumn
        
        Private columnSSSol As Global.System.Data.DataColumn
        
        Private columnChi As Global.System.Data.DataColumn
        
        Private columnEta As Global.System.Data.DataColumn
        
        Private columnKappaKu As Global.System.Data.DataColumn
        
        Private columnKappaKf As Global.System.Data.DataColumn
        
        Private columnH As Global.System.Data.DataColumn
        
        Private columnHmin As Global.System.Data.DataColumn
        
        Private columnHmax As Global.System.Data.DataColumn
        
        Private columnDefautGel As Global.System.Data.DataColumn
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property GelwColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGelw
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
        Public ReadOnly Property GelaSPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGelaSP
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
        Public ReadOnly Property HColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnH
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MateriauxGranulaireRow
            Get
                Return CType(Me.Rows(index),MateriauxGranulaireRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event MateriauxGranulaireRowChanging As MateriauxGranulaireRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event MateriauxGranulaireRowChanged As MateriauxGranulaireRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event MateriauxGranulaireRowDeleting As MateriauxGranulaireRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event MateriauxGranulaireRowDeleted As MateriauxGranulaireRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddMateriauxGranulaireRow(ByVal row As MateriauxGranulaireRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddMateriauxGranulaireRow(ByVal Cle As Integer, ByVal Classe As String, ByVal NomMateriau As String, ByVal Type As String, ByVal Description As String, ByVal Niveau_1 As Integer, ByVal k1 As Single, ByVal k2 As Single, ByVal k3 As Single, ByVal Niveau_2 As Integer, ByVal Fine As Single, ByVal Cu As Single, ByVal wopt As Single, ByVal w As Single, ByVal DegreSat As Single, ByVal Rhodmax As Single, ByVal Rhod As Single, ByVal RhoS As Single, ByVal Abs As Single, ByVal GelMvSeche As Single, ByVal GelMvSolide As Single, ByVal Gelw As Single, ByVal GelFines As Single, ByVal GelaSP As Single, ByVal GelSPo As Single, ByVal Ks As Single, ByVal SSSol As Single, ByVal Chi As Single, ByVal Eta As Single, ByVal KappaKu As Single, ByVal KappaKf As Single, ByVal H As Short, ByVal Hmin As Short, ByVal Hmax As Short, ByVal DefautGel As Integer) As MateriauxGranulaireRow
            Dim rowMateriauxGranulaireRow As MateriauxGranulaireRow = CType(Me.NewRow,MateriauxGranulaireRow)
            Dim columnValuesArray() As Object = New Object() {Cle, Classe, NomMateriau, Type, Description, Niveau_1, k1, k2, k3, Niveau_2, Fine, Cu, wopt, w, DegreSat, Rhodmax, Rhod, RhoS, Abs, GelMvSeche, GelMvSolide, Gelw, GelFines, GelaSP, GelSPo, Ks, SSSol, Chi, Eta, KappaKu, KappaKf, H, Hmin, Hmax, DefautGel}
            rowMateriauxGranulaireRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMateriauxGranulaireRow)
            Return rowMateriauxGranulaireRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MateriauxGranulaireDataTable = CType(MyBase.Clone,MateriauxGranulaireDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MateriauxGranulaireDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCle = MyBase.Columns("Cle")
            Me.columnClasse = MyBase.Columns("Classe")
            Me.columnNomMateriau = MyBase.Columns("NomMateriau")
            Me.columnType = MyBase.Columns("Type")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnNiveau_1 = MyBase.Columns("Niveau 1")
            Me.columnk1 = MyBase.Columns("k1")
            Me.columnk2 = MyBase.Columns("k2")
            Me.columnk3 = MyBase.Columns("k3")
            Me.columnNiveau_2 = MyBase.Columns("Niveau 2")
            Me.columnFine = MyBase.Columns("Fine")
            Me.columnCu = MyBase.Columns("Cu")
            Me.columnwopt = MyBase.Columns("wopt")
            Me.columnw = MyBase.Columns("w")
            Me.columnDegreSat = MyBase.Columns("DegreSat")
            Me.columnRhodmax = MyBase.Columns("Rhodmax")
            Me.columnRhod = MyBase.Columns("Rhod")
            Me.columnRhoS = MyBase.Columns("RhoS")
            Me.columnAbs = MyBase.Columns("Abs")
            Me.columnGelMvSeche = MyBase.Columns("GelMvSeche")
            Me.columnGelMvSolide = MyBase.Columns("GelMvSolide")
            Me.columnGelw = MyBase.Columns("Gelw")
            Me.columnGelFines = MyBase.Columns("GelFines")
            Me.columnGelaSP = MyBase.Columns("GelaSP")
            Me.columnGelSPo = MyBase.Columns("GelSPo")
            Me.columnKs = MyBase.Columns("Ks")
            Me.columnSSSol = MyBase.Columns("SSSol")
            Me.columnChi = MyBase.Columns("Chi")
            Me.columnEta = MyBase.Columns("Eta")
            Me.columnKappaKu = MyBase.Columns("KappaKu")
            Me.columnKappaKf = MyBase.Columns("KappaKf")
            Me.columnH = MyBase.Columns("H")
            Me.columnHmin = MyBase.Columns("Hmin")
            Me.columnHmax = MyBase.Columns("Hmax")
            Me.columnDefautGel = MyBase.Columns("DefautGel")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCle = New Global.System.Data.DataColumn("Cle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCle)
            Me.columnClasse = New Global.System.Data.DataColumn("Classe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClasse)
            Me.columnNomMateriau = New Global.System.Data.DataColumn("NomMateriau", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomMateriau)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnNiveau_1 = New Global.System.Data.DataColumn("Niveau 1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNiveau_1)
            Me.columnk1 = New Global.System.Data.DataColumn("k1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk1)
            Me.columnk2 = New Global.System.Data.DataColumn("k2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk2)
            Me.columnk3 = New Global.System.Data.DataColumn("k3", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk3)
            Me.columnNiveau_2 = New Global.System.Data.DataColumn("Niveau 2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNiveau_2)
            Me.columnFine = New Global.System.Data.DataColumn("Fine", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFine)
            Me.columnCu = New Global.System.Data.DataColumn("Cu", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCu)
            Me.columnwopt = New Global.System.Data.DataColumn("wopt", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwopt)
            Me.columnw = New Global.System.Data.DataColumn("w", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnw)
            Me.columnDegreSat = New Global.System.Data.DataColumn("DegreSat", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDegreSat)
            Me.columnRhodmax = New Global.System.Data.DataColumn("Rhodmax", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRhodmax)
            Me.columnRhod = New Global.System.Data.DataColumn("Rhod", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRhod)
            Me.columnRhoS = New Global.System.Data.DataColumn("RhoS", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRhoS)
            Me.columnAbs = New Global.System.Data.DataColumn("Abs", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbs)
            Me.columnGelMvSeche = New Global.System.Data.DataColumn("GelMvSeche", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGelMvSeche)
            Me.columnGelMvSolide = New Global.System.Data.DataColumn("GelMvSolide", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGelMvSolide)
            Me.columnGelw = New Global.System.Data.DataColumn("Gelw", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGelw)
            Me.columnGelFines = New Global.System.Data.DataColumn("GelFines", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGelFines)
            Me.columnGelaSP = New Global.System.Data.DataColumn("GelaSP", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGelaSP)
            Me.columnGelSPo = New Global.System.Data.DataColumn("GelSPo", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGelSPo)
            Me.columnKs = New Global.System.Data.DataColumn("Ks", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKs)
            Me.columnSSSol = New Global.System.Data.DataColumn("SSSol", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSSol)
            Me.columnChi = New Global.System.Data.DataColumn("Chi", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChi)
            Me.columnEta = New Global.System.Data.DataColumn("Eta", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEta)
            Me.columnKappaKu = New Global.System.Data.DataColumn("KappaKu", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKappaKu)
            Me.columnKappaKf = New Global.System.Data.DataColumn("KappaKf", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKappaKf)
            Me.columnH = New Global.System.Data.DataColumn("H", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH)
            Me.columnHmin = New Global.System.Data.DataColumn("Hmin", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHmin)
            Me.columnHmax = New Global.System.Data.DataColumn("Hmax", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHmax)
            Me.columnDefautGel = New Global.System.Data.DataColumn("DefautGel", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefautGel)
            Me.columnClasse.MaxLength = 50
            Me.columnNomMateriau.MaxLength = 255
            Me.columnType.MaxLength = 255
            Me.columnDescription.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewMateriauxGranulaireRow() As MateriauxGranulaireRow
            Return CType(Me.NewRow,MateriauxGranulaireRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MateriauxGranulaireRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MateriauxGranulaireRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MateriauxGranulaireRowChangedEvent) Is Nothing) Then
                RaiseEvent MateriauxGranulaireRowChanged(Me, New MateriauxGranulaireRowChangeEvent(CType(e.Row,MateriauxGranulaireRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MateriauxGranulaireRowChangingEvent) Is Nothing) Then
                RaiseEvent MateriauxGranulaireRowChanging(Me, New MateriauxGranulaireRowChangeEvent(CType(e.Row,MateriauxGranulaireRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MateriauxGranulaireRowDeletedEvent) Is Nothing) Then
                RaiseEvent MateriauxGranulaireRowDeleted(Me, New MateriauxGranulaireRowChangeEvent(CType(e.Row,MateriauxGranulaireRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MateriauxGranulaireRowDeletingEvent) Is Nothing) Then
                RaiseEvent MateriauxGranulaireRowDeleting(Me, New MateriauxGranulaireRowChangeEvent(CType(e.Row,MateriauxGranulaireRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveMateriauxGranulaireRow(ByVal row As MateriauxGranulaireRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class MateriauxSolDataTable
        Inherits Global.System.Data.TypedTableBase(Of MateriauxSolRow)
        
        Private columnCle As Global.System.Data.DataColumn
        
        Private columnClasseMateriau As Global.System.Data.DataColumn
        
        Private columnNomMateriau As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnType_Cheminement As Global.System.Data.DataColumn
        
        Private columnNiveau_1_Labo As Global.System.Data.DataColumn
        
        Private columnk1 As Global.System.Data.DataColumn
        
        Private columnk2 As Global.System.Data.DataColumn
        
        Private columnk3 As Global.System.Data.DataColumn
        
        Private columnNiveau_1_Terrain As Global.System.Data.DataColumn
        
        Private columnDeflecto As Global.System.Data.DataColumn
        
        Private columnNiveau_2 As Global.System.Data.DataColumn
        
        Private columnFine As Global.System.Data.DataColumn
        
        Private columnWopt As Global.System.Data.DataColumn
        
        Private columnW As Global.System.Data.DataColumn
        
        Private columnCu As Global.System.Data.DataColumn
        
        Private columnRhodMax As Global.System.Data.DataColumn
        
        Private columnRhod As Global.System.Data.DataColumn
        
        Private columnIL As Global.System.Data.DataColumn
        
        Private columnNiveau_3 As Global.System.Data.DataColumn
        
        Private columnModule As Global.System.Data.DataColumn
        
        Private columnGelMvSeche As Global.System.Data.DataColumn
        
        Private columnGelMvSolide As Global.System.Data.DataColumn
        
        Private columnGelw As Global.System.Data.DataColumn
        
        Private columnGelSPo As Global.System.Data.DataColumn
        
        Private columnGelFine As Global.System.Data.DataColumn
        
        Private columnGelaSP As Global.System.Data.DataColumn
        
        Private columnKs As Global.System.Data.DataColumn
        
        Private columnSSSol As Global.System.Data.DataColumn
        
        Private columnChi As Global.System.Data.DataColumn
        
        Private columnEta As Global.System.Data.DataColumn
        
        Private columnKappaKu As Global.System.Data.DataColumn
        
        Private columnKappaKf As Global.System.Data.DataColumn
        
        Private columnDefautGel As Global.System.Data.DataColumn
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCle = New Global.System.Data.DataColumn("Cle", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCle)
            Me.columnClasseMateriau = New Global.System.Data.DataColumn("ClasseMateriau", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClasseMateriau)
            Me.columnNomMateriau = New Global.System.Data.DataColumn("NomMateriau", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomMateriau)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnType_Cheminement = New Global.System.Data.DataColumn("Type_Cheminement", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType_Cheminement)
            Me.columnNiveau_1_Labo = New Global.System.Data.DataColumn("Niveau_1_Labo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNiveau_1_Labo)
            Me.columnk1 = New Global.System.Data.DataColumn("k1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk1)
            Me.columnk2 = New Global.System.Data.DataColumn("k2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk2)
            Me.columnk3 = New Global.System.Data.DataColumn("k3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk3)
            Me.columnNiveau_1_Terrain = New Global.System.Data.DataColumn("Niveau_1_Terrain", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNiveau_1_Terrain)
            Me.columnDeflecto = New Global.System.Data.DataColumn("Deflecto", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeflecto)
            Me.columnNiveau_2 = New Global.System.Data.DataColumn("Niveau_2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNiveau_2)
            Me.columnFine = New Global.System.Data.DataColumn("Fine", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFine)
            Me.columnWopt = New Global.System.Data.DataColumn("Wopt", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWopt)
            Me.columnW = New Global.System.Data.DataColumn("W", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW)
            Me.columnCu = New Global.System.Data.DataColumn("Cu", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCu)
            Me.columnRhodMax = New Global.System.Data.DataColumn("RhodMax", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRhodMax)
            Me.columnRhod = New Global.System.Data.DataColumn("Rhod", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRhod)
            Me.columnIL = New Global.System.Data.DataColumn("IL", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIL)
            Me.columnNiveau_3 = New Global.System.Data.DataColumn("Niveau_3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNiveau_3)
            Me.columnModule = New Global.System.Data.DataColumn("Module", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModule)
            Me.columnGelMvSeche = New Global.System.Data.DataColumn("GelMvSeche", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGelMvSeche)
            Me.columnGelMvSolide = New Global.System.Data.DataColumn("GelMvSolide", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGelMvSolide)
            Me.columnGelw = New Global.System.Data.DataColumn("Gelw", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGelw)
            Me.columnGelSPo = New Global.System.Data.DataColumn("GelSPo", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGelSPo)
            Me.columnGelFine = New Global.System.Data.DataColumn("GelFine", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGelFine)
            Me.columnGelaSP = New Global.System.Data.DataColumn("GelaSP", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGelaSP)
            Me.columnKs = New Global.System.Data.DataColumn("Ks", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKs)
            Me.columnSSSol = New Global.System.Data.DataColumn("SSSol", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSSol)
            Me.columnChi = New Global.System.Data.DataColumn("Chi", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChi)
            Me.columnEta = New Global.System.Data.DataColumn("Eta", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEta)
            Me.columnKappaKu = New Global.System.Data.DataColumn("KappaKu", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKappaKu)
            Me.columnKappaKf = New Global.System.Data.DataColumn("KappaKf", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKappaKf)
            Me.columnDefautGel = New Global.System.Data.DataColumn("DefautGel", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefautGel)
            Me.columnClasseMateriau.MaxLength = 50
            Me.columnNomMateriau.MaxLength = 255
            Me.columnDescription.MaxLength = 255
            Me.columnType_Cheminement.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewMateriauxSolRow() As MateriauxSolRow
            Return CType(Me.NewRow,MateriauxSolRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MateriauxSolRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MateriauxSolRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MateriauxSolRowChangedEvent) Is Nothing) Then
                RaiseEvent MateriauxSolRowChanged(Me, New MateriauxSolRowChangeEvent(CType(e.Row,MateriauxSolRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MateriauxSolRowChangingEvent) Is Nothing) Then
                RaiseEvent MateriauxSolRowChanging(Me, New MateriauxSolRowChangeEvent(CType(e.Row,MateriauxSolRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MateriauxSolRowDeletedEvent) Is Nothing) Then
                RaiseEvent MateriauxSolRowDeleted(Me, New MateriauxSolRowChangeEvent(CType(e.Row,MateriauxSolRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MateriauxSolRowDeletingEvent) Is Nothing) Then
                RaiseEvent MateriauxSolRowDeleting(Me, New MateriauxSolRowChangeEvent(CType(e.Row,MateriauxSolRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveMateriauxSolRow(ByVal row As MateriauxSolRow)
            Me.Rows.Remove(row)
        End Sub
        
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
    Partial Public Class ConditionClimatique1Row
        Inherits Global.System.Data.DataRow
        
        Private tableConditionClimatique1 As ConditionClimatique1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConditionClimatique1 = CType(Me.Table,ConditionClimatique1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Cle() As String
            Get
                Return CType(Me(Me.tableConditionClimatique1.CleColumn),String)
            End Get
            Set
                Me(Me.tableConditionClimatique1.CleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Lat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableConditionClimatique1.LatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lat' in table 'ConditionClimatique1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConditionClimatique1.LatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property _Long() As Double
            Get
                Try 
                    Return CType(Me(Me.tableConditionClimatique1.LongColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Long' in table 'ConditionClimatique1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConditionClimatique1.LongColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Elevation() As Double
            Get
                Try 
                    Return CType(Me(Me.tableConditionClimatique1.ElevationColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Elevation' in table 'ConditionClimatique1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConditionClimatique1.ElevationColumn) = value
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
    Public Class ConditionClimatique1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ConditionClimatique1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As ConditionClimatique1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Row() As ConditionClimatique1Row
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
    
End Class

Namespace donnee_logicielDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSD"& _ 
        "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class AutreMateriauTableAdapter
        Inherits System.ComponentModel.Component
        
        Private WithEvents _adapter As Mono.Data.Sqlite.SqliteDataAdapter
        
        Private _connection As Mono.Data.Sqlite.SqliteConnection
        
        Private _transaction As Mono.Data.Sqlite.SqliteTransaction
        
        Private _commandCollection() As Mono.Data.Sqlite.SqliteCommand
        
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Mono.Data.Sqlite.SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Property Connection() As Mono.Data.Sqlite.SqliteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Mono.Data.Sqlite.SqliteCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Property Transaction() As Mono.Data.Sqlite.SqliteTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Mono.Data.Sqlite.SqliteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Mono.Data.Sqlite.SqliteDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "AutreMateriau"
            tableMapping.ColumnMappings.Add("NomMateriau", "NomMateriau")
            tableMapping.ColumnMappings.Add("Type", "Type")
            tableMapping.ColumnMappings.Add("Module", "Module")
            tableMapping.ColumnMappings.Add("ResistanceC", "ResistanceC")
            tableMapping.ColumnMappings.Add("GelKu", "GelKu")
            tableMapping.ColumnMappings.Add("GelKf", "GelKf")
            tableMapping.ColumnMappings.Add("Gelw", "Gelw")
            tableMapping.ColumnMappings.Add("GelMvSeche", "GelMvSeche")
            tableMapping.ColumnMappings.Add("GelMvSolide", "GelMvSolide")
            tableMapping.ColumnMappings.Add("GelFines", "GelFines")
            tableMapping.ColumnMappings.Add("GelSPo", "GelSPo")
            tableMapping.ColumnMappings.Add("Ks", "Ks")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.InsertCommand = New Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `AutreMateriau` (`NomMateriau`, `Type`, `Module`, `ResistanceC`, `Ge"& _ 
                "lKu`, `GelKf`, `Gelw`, `GelMvSeche`, `GelMvSolide`, `GelFines`, `GelSPo`, `Ks`) "& _ 
                "VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("NomMateriau", System.Data.DbType.String, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NomMateriau", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Type", System.Data.DbType.String, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Type", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Module", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Module", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("ResistanceC", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ResistanceC", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("GelKu", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "GelKu", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("GelKf", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "GelKf", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Gelw", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Gelw", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("GelMvSeche", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "GelMvSeche", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("GelMvSolide", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "GelMvSolide", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("GelFines", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "GelFines", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("GelSPo", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "GelSPo", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Ks", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Ks", System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Mono.Data.Sqlite.SqliteConnection()
            Me._connection.ConnectionString = Global.Logiciel_zalbeTor.My.MySettings.Default.donnee_logicielConnectionString
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Mono.Data.Sqlite.SqliteCommand(2) {}
            Me._commandCollection(0) = New Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT NomMateriau, Type, Module, ResistanceC, GelKu, GelKf, Gelw, GelMvSeche, G"& _ 
                "elMvSolide, GelFines, GelSPo, Ks FROM AutreMateriau"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            Me._commandCollection(1) = New Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT NomMateriau, Type, Module, ResistanceC, GelKu, GelKf, Gelw, GelMvSeche, G"& _ 
                "elMvSolide, GelFines, GelSPo, Ks FROM AutreMateriau"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Type = ?)"
            Me._commandCollection(1).CommandType = System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Type", System.Data.DbType.String, 50, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Type", System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(2) = New Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT NomMateriau, Type, Module, ResistanceC, GelKu, GelKf, Gelw, GelMvSeche, G"& _ 
                "elMvSolide, GelFines, GelSPo, Ks FROM AutreMateriau"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (NomMateriau = ?)"
            Me._commandCollection(2).CommandType = System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("NomMateriau", System.Data.DbType.String, 255, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NomMateriau", System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As donnee_logicielDataSet.AutreMateriauDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByType(ByVal dataTable As donnee_logicielDataSet.AutreMateriauDataTable, ByVal Type As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Type Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Type")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Type,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByNomGel(ByVal dataTable As donnee_logicielDataSet.AutreMateriauDataTable, ByVal NomMateriau As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (NomMateriau Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NomMateriau")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(NomMateriau,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As donnee_logicielDataSet.AutreMateriauDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As donnee_logicielDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "AutreMateriau")
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSD"& _ 
        "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class ClassesVehiculeTableAdapter
        Inherits System.ComponentModel.Component
        
        Private WithEvents _adapter As Mono.Data.Sqlite.SqliteDataAdapter
        
        Private _connection As Mono.Data.Sqlite.SqliteConnection
        
        Private _transaction As Mono.Data.Sqlite.SqliteTransaction
        
        Private _commandCollection() As Mono.Data.Sqlite.SqliteCommand
        
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Mono.Data.Sqlite.SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Property Connection() As Mono.Data.Sqlite.SqliteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Mono.Data.Sqlite.SqliteCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Property Transaction() As Mono.Data.Sqlite.SqliteTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Mono.Data.Sqlite.SqliteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Mono.Data.Sqlite.SqliteDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "ClassesVehicule"
            tableMapping.ColumnMappings.Add("Nom du véhicule", "Nom du véhicule")
            tableMapping.ColumnMappings.Add("ECAS", "ECAS")
            tableMapping.ColumnMappings.Add("Nombre de groupe d'essieu", "Nombre de groupe d'essieu")
            tableMapping.ColumnMappings.Add("Type essieu 1", "Type essieu 1")
            tableMapping.ColumnMappings.Add("Charge essieu 1", "Charge essieu 1")
            tableMapping.ColumnMappings.Add("Type essieu 2", "Type essieu 2")
            tableMapping.ColumnMappings.Add("Charge essieu 2", "Charge essieu 2")
            tableMapping.ColumnMappings.Add("Type essieu 3", "Type essieu 3")
            tableMapping.ColumnMappings.Add("Charge essieu 3", "Charge essieu 3")
            tableMapping.ColumnMappings.Add("Type essieu 4", "Type essieu 4")
            tableMapping.ColumnMappings.Add("Charge essieu 4", "Charge essieu 4")
            tableMapping.ColumnMappings.Add("Type essieu 5", "Type essieu 5")
            tableMapping.ColumnMappings.Add("Charge essieu 5", "Charge essieu 5")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `ClassesVehicule` WHERE ((`Nom du véhicule` = ?))"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Original_Nom_du_véhicule", System.Data.DbType.String, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Nom du véhicule", System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.InsertCommand = New Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `ClassesVehicule` (`Nom du véhicule`, `ECAS`, `Nombre de groupe d'es"& _ 
                "sieu`, `Type essieu 1`, `Charge essieu 1`, `Type essieu 2`, `Charge essieu 2`, `"& _ 
                "Type essieu 3`, `Charge essieu 3`, `Type essieu 4`, `Charge essieu 4`, `Type ess"& _ 
                "ieu 5`, `Charge essieu 5`) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Nom_du_véhicule", System.Data.DbType.String, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Nom du véhicule", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("ECAS", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ECAS", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Nombre_de_groupe_d_essieu", System.Data.DbType.Int32, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Nombre de groupe d'essieu", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Type_essieu_1", System.Data.DbType.String, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Type essieu 1", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Charge_essieu_1", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Charge essieu 1", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Type_essieu_2", System.Data.DbType.String, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Type essieu 2", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Charge_essieu_2", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Charge essieu 2", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Type_essieu_3", System.Data.DbType.String, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Type essieu 3", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Charge_essieu_3", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Charge essieu 3", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Type_essieu_4", System.Data.DbType.String, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Type essieu 4", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Charge_essieu_4", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Charge essieu 4", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Type_essieu_5", System.Data.DbType.String, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Type essieu 5", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Charge_essieu_5", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Charge essieu 5", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand = New Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE `ClassesVehicule` SET `Nom du véhicule` = ?, `ECAS` = ?, `Nombre de group"& _ 
                "e d'essieu` = ?, `Type essieu 1` = ?, `Charge essieu 1` = ?, `Type essieu 2` = ?"& _ 
                ", `Charge essieu 2` = ?, `Type essieu 3` = ?, `Charge essieu 3` = ?, `Type essie"& _ 
                "u 4` = ?, `Charge essieu 4` = ?, `Type essieu 5` = ?, `Charge essieu 5` = ? WHER"& _ 
                "E ((`Nom du véhicule` = ?))"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Nom_du_véhicule", System.Data.DbType.String, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Nom du véhicule", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("ECAS", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ECAS", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Nombre_de_groupe_d_essieu", System.Data.DbType.Int32, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Nombre de groupe d'essieu", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Type_essieu_1", System.Data.DbType.String, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Type essieu 1", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Charge_essieu_1", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Charge essieu 1", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Type_essieu_2", System.Data.DbType.String, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Type essieu 2", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Charge_essieu_2", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Charge essieu 2", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Type_essieu_3", System.Data.DbType.String, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Type essieu 3", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Charge_essieu_3", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Charge essieu 3", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Type_essieu_4", System.Data.DbType.String, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Type essieu 4", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Charge_essieu_4", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Charge essieu 4", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Type_essieu_5", System.Data.DbType.String, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Type essieu 5", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Charge_essieu_5", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Charge essieu 5", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Original_Nom_du_véhicule", System.Data.DbType.String, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Nom du véhicule", System.Data.DataRowVersion.Original, false, Nothing))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Mono.Data.Sqlite.SqliteConnection()
            Me._connection.ConnectionString = Global.Logiciel_zalbeTor.My.MySettings.Default.donnee_logicielConnectionString
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Mono.Data.Sqlite.SqliteCommand(0) {}
            Me._commandCollection(0) = New Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [Nom du véhicule], ECAS, [Nombre de groupe d'essieu], [Type essieu 1], [C"& _ 
                "harge essieu 1], [Type essieu 2], [Charge essieu 2], [Type essieu 3], [Charge es"& _ 
                "sieu 3], [Type essieu 4], [Charge essieu 4], [Type essieu 5], [Charge essieu 5] "& _ 
                "FROM ClassesVehicule"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As donnee_logicielDataSet.ClassesVehiculeDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As donnee_logicielDataSet.ClassesVehiculeDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As donnee_logicielDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "ClassesVehicule")
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSD"& _ 
        "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class ConditionClimatiqueTableAdapter
        Inherits System.ComponentModel.Component
        
        Private WithEvents _adapter As Mono.Data.Sqlite.SqliteDataAdapter
        
        Private _connection As Mono.Data.Sqlite.SqliteConnection
        
        Private _transaction As Mono.Data.Sqlite.SqliteTransaction
        
        Private _commandCollection() As Mono.Data.Sqlite.SqliteCommand
        
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Mono.Data.Sqlite.SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Property Connection() As Mono.Data.Sqlite.SqliteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Mono.Data.Sqlite.SqliteCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Property Transaction() As Mono.Data.Sqlite.SqliteTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Mono.Data.Sqlite.SqliteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Mono.Data.Sqlite.SqliteDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "ConditionClimatique"
            tableMapping.ColumnMappings.Add("Cle", "Cle")
            tableMapping.ColumnMappings.Add("TemperatureAutomne", "TemperatureAutomne")
            tableMapping.ColumnMappings.Add("DureeAutomne", "DureeAutomne")
            tableMapping.ColumnMappings.Add("TemperatureHiver", "TemperatureHiver")
            tableMapping.ColumnMappings.Add("DureeHiver", "DureeHiver")
            tableMapping.ColumnMappings.Add("TemperatureDebutPrintemps", "TemperatureDebutPrintemps")
            tableMapping.ColumnMappings.Add("DureeDebutPrintemps", "DureeDebutPrintemps")
            tableMapping.ColumnMappings.Add("TemperatureFinPrintemps", "TemperatureFinPrintemps")
            tableMapping.ColumnMappings.Add("DureeFinPrintemps", "DureeFinPrintemps")
            tableMapping.ColumnMappings.Add("TemperatureEte", "TemperatureEte")
            tableMapping.ColumnMappings.Add("DureeEte", "DureeEte")
            tableMapping.ColumnMappings.Add("DonneeEnrobé", "DonneeEnrobé")
            tableMapping.ColumnMappings.Add("EcartTypeIG", "EcartTypeIG")
            tableMapping.ColumnMappings.Add("Lat", "Lat")
            tableMapping.ColumnMappings.Add("Long", "Long")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `ConditionClimatique` WHERE ((`Cle` = ?))"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Original_Cle", System.Data.DbType.String, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Cle", System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.InsertCommand = New Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `ConditionClimatique` (`Cle`, `TemperatureAutomne`, `DureeAutomne`, "& _ 
                "`TemperatureHiver`, `DureeHiver`, `TemperatureDebutPrintemps`, `DureeDebutPrinte"& _ 
                "mps`, `TemperatureFinPrintemps`, `DureeFinPrintemps`, `TemperatureEte`, `DureeEt"& _ 
                "e`, `DonneeEnrobé`, `EcartTypeIG`, `Lat`, `Long`) VALUES (?, ?, ?, ?, ?, ?, ?, ?"& _ 
                ", ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Cle", System.Data.DbType.String, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Cle", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("TemperatureAutomne", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TemperatureAutomne", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("DureeAutomne", System.Data.DbType.Int32, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DureeAutomne", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("TemperatureHiver", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TemperatureHiver", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("DureeHiver", System.Data.DbType.Int32, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DureeHiver", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("TemperatureDebutPrintemps", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TemperatureDebutPrintemps", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("DureeDebutPrintemps", System.Data.DbType.Int32, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DureeDebutPrintemps", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("TemperatureFinPrintemps", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TemperatureFinPrintemps", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("DureeFinPrintemps", System.Data.DbType.Int32, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DureeFinPrintemps", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("TemperatureEte", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TemperatureEte", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("DureeEte", System.Data.DbType.Int32, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DureeEte", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("DonneeEnrobé", System.Data.DbType.[Boolean], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DonneeEnrobé", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("EcartTypeIG", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "EcartTypeIG", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Lat", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Lat", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Long", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Long", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand = New Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE `ConditionClimatique` SET `Cle` = ?, `TemperatureAutomne` = ?, `DureeAuto"& _ 
                "mne` = ?, `TemperatureHiver` = ?, `DureeHiver` = ?, `TemperatureDebutPrintemps` "& _ 
                "= ?, `DureeDebutPrintemps` = ?, `TemperatureFinPrintemps` = ?, `DureeFinPrintemp"& _ 
                "s` = ?, `TemperatureEte` = ?, `DureeEte` = ?, `DonneeEnrobé` = ?, `EcartTypeIG` "& _ 
                "= ?, `Lat` = ?, `Long` = ? WHERE ((`Cle` = ?))"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Cle", System.Data.DbType.String, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Cle", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("TemperatureAutomne", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TemperatureAutomne", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("DureeAutomne", System.Data.DbType.Int32, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DureeAutomne", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("TemperatureHiver", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TemperatureHiver", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("DureeHiver", System.Data.DbType.Int32, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DureeHiver", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("TemperatureDebutPrintemps", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TemperatureDebutPrintemps", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("DureeDebutPrintemps", System.Data.DbType.Int32, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DureeDebutPrintemps", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("TemperatureFinPrintemps", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TemperatureFinPrintemps", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("DureeFinPrintemps", System.Data.DbType.Int32, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DureeFinPrintemps", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("TemperatureEte", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TemperatureEte", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("DureeEte", System.Data.DbType.Int32, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DureeEte", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("DonneeEnrobé", System.Data.DbType.[Boolean], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DonneeEnrobé", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("EcartTypeIG", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "EcartTypeIG", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Lat", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Lat", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Long", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Long", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Original_Cle", System.Data.DbType.String, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Cle", System.Data.DataRowVersion.Original, false, Nothing))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Mono.Data.Sqlite.SqliteConnection()
            Me._connection.ConnectionString = Global.Logiciel_zalbeTor.My.MySettings.Default.donnee_logicielConnectionString
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Mono.Data.Sqlite.SqliteCommand(0) {}
            Me._commandCollection(0) = New Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Cle, TemperatureAutomne, DureeAutomne, TemperatureHiver, DureeHiver, Temp"& _ 
                "eratureDebutPrintemps, DureeDebutPrintemps, TemperatureFinPrintemps, DureeFinPri"& _ 
                "ntemps, TemperatureEte, DureeEte, [DonneeEnrobé], EcartTypeIG, Lat, Long FROM Co"& _ 
                "nditionClimatique"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As donnee_logicielDataSet.ConditionClimatiqueDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As donnee_logicielDataSet.ConditionClimatiqueDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As donnee_logicielDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "ConditionClimatique")
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSD"& _ 
        "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class ConditionClimatique1TableAdapter
        Inherits System.ComponentModel.Component
        
        Private WithEvents _adapter As Mono.Data.Sqlite.SqliteDataAdapter
        
        Private _connection As Mono.Data.Sqlite.SqliteConnection
        
        Private _transaction As Mono.Data.Sqlite.SqliteTransaction
        
        Private _commandCollection() As Mono.Data.Sqlite.SqliteCommand
        
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Mono.Data.Sqlite.SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Property Connection() As Mono.Data.Sqlite.SqliteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Mono.Data.Sqlite.SqliteCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Property Transaction() As Mono.Data.Sqlite.SqliteTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Mono.Data.Sqlite.SqliteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Mono.Data.Sqlite.SqliteDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "ConditionClimatique1"
            tableMapping.ColumnMappings.Add("Cle", "Cle")
            tableMapping.ColumnMappings.Add("Lat", "Lat")
            tableMapping.ColumnMappings.Add("Long", "Long")
            tableMapping.ColumnMappings.Add("Elevation", "Elevation")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `ConditionClimatique1` WHERE ((`Cle` = ?))"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Original_Cle", System.Data.DbType.String, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Cle", System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.InsertCommand = New Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `ConditionClimatique1` (`Cle`, `Lat`, `Long`, `Elevation`) VALUES (?"&", ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Cle", System.Data.DbType.String, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Cle", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Lat", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Lat", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Long", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Long", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Elevation", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Elevation", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand = New Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE `ConditionClimatique1` SET `Cle` = ?, `Lat` = ?, `Long` = ?, `Elevation` "& _ 
                "= ? WHERE ((`Cle` = ?))"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Cle", System.Data.DbType.String, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Cle", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Lat", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Lat", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Long", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Long", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Elevation", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Elevation", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Original_Cle", System.Data.DbType.String, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Cle", System.Data.DataRowVersion.Original, false, Nothing))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Mono.Data.Sqlite.SqliteConnection()
            Me._connection.ConnectionString = Global.Logiciel_zalbeTor.My.MySettings.Default.donnee_logicielConnectionString
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Mono.Data.Sqlite.SqliteCommand(0) {}
            Me._commandCollection(0) = New Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Cle, Lat, Long, Elevation FROM ConditionClimatique1"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As donnee_logicielDataSet.ConditionClimatique1DataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As donnee_logicielDataSet.ConditionClimatique1DataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As donnee_logicielDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "ConditionClimatique1")
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSD"& _ 
        "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class EnrobeTableAdapter
        Inherits System.ComponentModel.Component
        
        Private WithEvents _adapter As Mono.Data.Sqlite.SqliteDataAdapter
        
        Private _connection As Mono.Data.Sqlite.SqliteConnection
        
        Private _transaction As Mono.Data.Sqlite.SqliteTransaction
        
        Private _commandCollection() As Mono.Data.Sqlite.SqliteCommand
        
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Mono.Data.Sqlite.SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Property Connection() As Mono.Data.Sqlite.SqliteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Mono.Data.Sqlite.SqliteCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Property Transaction() As Mono.Data.Sqlite.SqliteTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Mono.Data.Sqlite.SqliteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Mono.Data.Sqlite.SqliteDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Enrobe"
            tableMapping.ColumnMappings.Add("NomEnrobe", "NomEnrobe")
            tableMapping.ColumnMappings.Add("TypeEnrobe", "TypeEnrobe")
            tableMapping.ColumnMappings.Add("GradeBitume", "GradeBitume")
            tableMapping.ColumnMappings.Add("DeltaWit", "DeltaWit")
            tableMapping.ColumnMappings.Add("AlphaWit", "AlphaWit")
            tableMapping.ColumnMappings.Add("BetaWit", "BetaWit")
            tableMapping.ColumnMappings.Add("GamaWit", "GamaWit")
            tableMapping.ColumnMappings.Add("a1Wit", "a1Wit")
            tableMapping.ColumnMappings.Add("a2Wit", "a2Wit")
            tableMapping.ColumnMappings.Add("a1HS", "a1HS")
            tableMapping.ColumnMappings.Add("a2HS", "a2HS")
            tableMapping.ColumnMappings.Add("DeltaHS", "DeltaHS")
            tableMapping.ColumnMappings.Add("EinfHS", "EinfHS")
            tableMapping.ColumnMappings.Add("E0HS", "E0HS")
            tableMapping.ColumnMappings.Add("hHS", "hHS")
            tableMapping.ColumnMappings.Add("kHS", "kHS")
            tableMapping.ColumnMappings.Add("TauxHS", "TauxHS")
            tableMapping.ColumnMappings.Add("Va", "Va")
            tableMapping.ColumnMappings.Add("Vb", "Vb")
            tableMapping.ColumnMappings.Add("Hmin", "Hmin")
            tableMapping.ColumnMappings.Add("Hmax", "Hmax")
            tableMapping.ColumnMappings.Add("Rho", "Rho")
            tableMapping.ColumnMappings.Add("DefautGel", "DefautGel")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.InsertCommand = New Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `Enrobe` (`NomEnrobe`, `TypeEnrobe`, `GradeBitume`, `DeltaWit`, `Alp"& _ 
                "haWit`, `BetaWit`, `GamaWit`, `a1Wit`, `a2Wit`, `a1HS`, `a2HS`, `DeltaHS`, `Einf"& _ 
                "HS`, `E0HS`, `hHS`, `kHS`, `TauxHS`, `Va`, `Vb`, `Hmin`, `Hmax`, `Rho`, `DefautG"& _ 
                "el`) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?"& _ 
                ")"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("NomEnrobe", System.Data.DbType.String, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NomEnrobe", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("TypeEnrobe", System.Data.DbType.String, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TypeEnrobe", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("GradeBitume", System.Data.DbType.String, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "GradeBitume", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("DeltaWit", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DeltaWit", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("AlphaWit", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "AlphaWit", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("BetaWit", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BetaWit", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("GamaWit", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "GamaWit", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("a1Wit", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "a1Wit", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("a2Wit", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "a2Wit", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("a1HS", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "a1HS", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("a2HS", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "a2HS", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("DeltaHS", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DeltaHS", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("EinfHS", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "EinfHS", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("E0HS", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "E0HS", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("hHS", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "hHS", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("kHS", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "kHS", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("TauxHS", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TauxHS", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Va", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Va", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Vb", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Vb", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Hmin", System.Data.DbType.Int16, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Hmin", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Hmax", System.Data.DbType.Int16, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Hmax", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Rho", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Rho", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("DefautGel", System.Data.DbType.Int32, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DefautGel", System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Mono.Data.Sqlite.SqliteConnection()
            Me._connection.ConnectionString = Global.Logiciel_zalbeTor.My.MySettings.Default.donnee_logicielConnectionString
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Mono.Data.Sqlite.SqliteCommand(5) {}
            Me._commandCollection(0) = New Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT NomEnrobe, TypeEnrobe, GradeBitume, DeltaWit, AlphaWit, BetaWit, GamaWit,"& _ 
                " a1Wit, a2Wit, a1HS, a2HS, DeltaHS, EinfHS, E0HS, hHS, kHS, TauxHS, Va, Vb, Hmin"& _ 
                ", Hmax, Rho, DefautGel FROM Enrobe"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            Me._commandCollection(1) = New Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT DISTINCT TypeEnrobe"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM        Enrobe"
            Me._commandCollection(1).CommandType = System.Data.CommandType.Text
            Me._commandCollection(2) = New Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT DISTINCT GradeBitume"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM        Enrobe"
            Me._commandCollection(2).CommandType = System.Data.CommandType.Text
            Me._commandCollection(3) = New Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT NomEnrobe, TypeEnrobe, GradeBitume, DeltaWit, AlphaWit, BetaWit, GamaWit,"& _ 
                " a1Wit, a2Wit, a1HS, a2HS, DeltaHS, EinfHS, E0HS, hHS, kHS, TauxHS, Va, Vb, Hmin"& _ 
                ", Hmax, Rho, DefautGel FROM Enrobe"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (TypeEnrobe = ?) AND (GradeBitume = ?)"
            Me._commandCollection(3).CommandType = System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("TypeEnrobe", System.Data.DbType.String, 50, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TypeEnrobe", System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3).Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("GradeBitume", System.Data.DbType.String, 50, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "GradeBitume", System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(4) = New Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT NomEnrobe, TypeEnrobe, GradeBitume, DeltaWit, AlphaWit, BetaWit, GamaWit,"& _ 
                " a1Wit, a2Wit, a1HS, a2HS, DeltaHS, EinfHS, E0HS, hHS, kHS, TauxHS, Va, Vb, Hmin"& _ 
                ", Hmax, Rho, DefautGel FROM Enrobe"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (TypeEnrobe = ?) AND (GradeBitume = ?) AND (DefautGel = ?)"
            Me._commandCollection(4).CommandType = System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("TypeEnrobe", System.Data.DbType.String, 50, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TypeEnrobe", System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(4).Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("GradeBitume", System.Data.DbType.String, 50, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "GradeBitume", System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(4).Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("DefautGel", System.Data.DbType.Int32, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DefautGel", System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(5) = New Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT NomEnrobe, TypeEnrobe, GradeBitume, DeltaWit, AlphaWit, BetaWit, GamaWit,"& _ 
                " a1Wit, a2Wit, a1HS, a2HS, DeltaHS, EinfHS, E0HS, hHS, kHS, TauxHS, Va, Vb, Hmin"& _ 
                ", Hmax, Rho, DefautGel FROM Enrobe"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (NomEnrobe = ?)"
            Me._commandCollection(5).CommandType = System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("NomEnrobe", System.Data.DbType.String, 255, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NomEnrobe", System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As donnee_logicielDataSet.EnrobeDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByTypeEnrobe(ByVal dataTable As donnee_logicielDataSet.EnrobeDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByTypeGrade(ByVal dataTable As donnee_logicielDataSet.EnrobeDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByNomEtType(ByVal dataTable As donnee_logicielDataSet.EnrobeDataTable, ByVal TypeEnrobe As String, ByVal GradeBitume As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (TypeEnrobe Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TypeEnrobe")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(TypeEnrobe,String)
            End If
            If (GradeBitume Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GradeBitume")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(GradeBitume,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByNomEtTypeEtDefautGel(ByVal dataTable As donnee_logicielDataSet.EnrobeDataTable, ByVal TypeEnrobe As String, ByVal GradeBitume As String, ByVal DefautGel As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (TypeEnrobe Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TypeEnrobe")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(TypeEnrobe,String)
            End If
            If (GradeBitume Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GradeBitume")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(GradeBitume,String)
            End If
            If (DefautGel.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(DefautGel.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByNomCompletEnrobeGel(ByVal dataTable As donnee_logicielDataSet.EnrobeDataTable, ByVal NomEnrobe As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (NomEnrobe Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NomEnrobe")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(NomEnrobe,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As donnee_logicielDataSet.EnrobeDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As donnee_logicielDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "Enrobe")
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSD"& _ 
        "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class FacteurSaisonnierTableAdapter
        Inherits System.ComponentModel.Component
        
        Private WithEvents _adapter As Mono.Data.Sqlite.SqliteDataAdapter
        
        Private _connection As Mono.Data.Sqlite.SqliteConnection
        
        Private _transaction As Mono.Data.Sqlite.SqliteTransaction
        
        Private _commandCollection() As Mono.Data.Sqlite.SqliteCommand
        
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Mono.Data.Sqlite.SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Property Connection() As Mono.Data.Sqlite.SqliteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Mono.Data.Sqlite.SqliteCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Property Transaction() As Mono.Data.Sqlite.SqliteTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Mono.Data.Sqlite.SqliteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Mono.Data.Sqlite.SqliteDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "FacteurSaisonnier"
            tableMapping.ColumnMappings.Add("ClasseMateriau", "ClasseMateriau")
            tableMapping.ColumnMappings.Add("FASAutomne", "FASAutomne")
            tableMapping.ColumnMappings.Add("FASHiver", "FASHiver")
            tableMapping.ColumnMappings.Add("FASDebutDegel", "FASDebutDegel")
            tableMapping.ColumnMappings.Add("FASFinDegel", "FASFinDegel")
            tableMapping.ColumnMappings.Add("FASEte", "FASEte")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `FacteurSaisonnier` WHERE ((`ClasseMateriau` = ?))"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Original_ClasseMateriau", System.Data.DbType.String, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ClasseMateriau", System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.InsertCommand = New Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `FacteurSaisonnier` (`ClasseMateriau`, `FASAutomne`, `FASHiver`, `FA"& _ 
                "SDebutDegel`, `FASFinDegel`, `FASEte`) VALUES (?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("ClasseMateriau", System.Data.DbType.String, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ClasseMateriau", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("FASAutomne", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "FASAutomne", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("FASHiver", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "FASHiver", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("FASDebutDegel", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "FASDebutDegel", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("FASFinDegel", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "FASFinDegel", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("FASEte", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "FASEte", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand = New Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE `FacteurSaisonnier` SET `ClasseMateriau` = ?, `FASAutomne` = ?, `FASHiver"& _ 
                "` = ?, `FASDebutDegel` = ?, `FASFinDegel` = ?, `FASEte` = ? WHERE ((`ClasseMater"& _ 
                "iau` = ?))"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("ClasseMateriau", System.Data.DbType.String, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ClasseMateriau", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("FASAutomne", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "FASAutomne", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("FASHiver", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "FASHiver", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("FASDebutDegel", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "FASDebutDegel", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("FASFinDegel", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "FASFinDegel", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("FASEte", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "FASEte", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Original_ClasseMateriau", System.Data.DbType.String, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ClasseMateriau", System.Data.DataRowVersion.Original, false, Nothing))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Mono.Data.Sqlite.SqliteConnection()
            Me._connection.ConnectionString = Global.Logiciel_zalbeTor.My.MySettings.Default.donnee_logicielConnectionString
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Mono.Data.Sqlite.SqliteCommand(1) {}
            Me._commandCollection(0) = New Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ClasseMateriau, FASAutomne, FASHiver, FASDebutDegel, FASFinDegel, FASEte "&"FROM FacteurSaisonnier"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            Me._commandCollection(1) = New Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT ClasseMateriau, FASAutomne, FASHiver, FASDebutDegel, FASFinDegel, FASEte "& _ 
                "FROM FacteurSaisonnier"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (ClasseMateriau = ?)"
            Me._commandCollection(1).CommandType = System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("ClasseMateriau", System.Data.DbType.String, 50, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ClasseMateriau", System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As donnee_logicielDataSet.FacteurSaisonnierDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByFAS(ByVal dataTable As donnee_logicielDataSet.FacteurSaisonnierDataTable, ByVal ClasseMateriau As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (ClasseMateriau Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ClasseMateriau")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(ClasseMateriau,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As donnee_logicielDataSet.FacteurSaisonnierDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As donnee_logicielDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "FacteurSaisonnier")
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSD"& _ 
        "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class LoiEndommagementTableAdapter
        Inherits System.ComponentModel.Component
        
        Private WithEvents _adapter As Mono.Data.Sqlite.SqliteDataAdapter
        
        Private _connection As Mono.Data.Sqlite.SqliteConnection
        
        Private _transaction As Mono.Data.Sqlite.SqliteTransaction
        
        Private _commandCollection() As Mono.Data.Sqlite.SqliteCommand
        
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Mono.Data.Sqlite.SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Property Connection() As Mono.Data.Sqlite.SqliteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Mono.Data.Sqlite.SqliteCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Property Transaction() As Mono.Data.Sqlite.SqliteTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Mono.Data.Sqlite.SqliteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Mono.Data.Sqlite.SqliteDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "LoiEndommagement"
            tableMapping.ColumnMappings.Add("N°", "N°")
            tableMapping.ColumnMappings.Add("NomLoi", "NomLoi")
            tableMapping.ColumnMappings.Add("Categorie", "Categorie")
            tableMapping.ColumnMappings.Add("C", "C")
            tableMapping.ColumnMappings.Add("KF1", "KF1")
            tableMapping.ColumnMappings.Add("KF2", "KF2")
            tableMapping.ColumnMappings.Add("KF3", "KF3")
            tableMapping.ColumnMappings.Add("CR", "CR")
            tableMapping.ColumnMappings.Add("KR1", "KR1")
            tableMapping.ColumnMappings.Add("KR2", "KR2")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `LoiEndommagement` WHERE ((`N°` = ?))"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Original_N_", System.Data.DbType.Int32, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "N°", System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.InsertCommand = New Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `LoiEndommagement` (`N°`, `NomLoi`, `Categorie`, `C`, `KF1`, `KF2`, "& _ 
                "`KF3`, `CR`, `KR1`, `KR2`) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("N_", System.Data.DbType.Int32, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "N°", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("NomLoi", System.Data.DbType.String, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NomLoi", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Categorie", System.Data.DbType.String, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Categorie", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("C", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "C", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("KF1", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KF1", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("KF2", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KF2", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("KF3", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KF3", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("CR", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CR", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("KR1", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KR1", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("KR2", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KR2", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand = New Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE `LoiEndommagement` SET `N°` = ?, `NomLoi` = ?, `Categorie` = ?, `C` = ?, "& _ 
                "`KF1` = ?, `KF2` = ?, `KF3` = ?, `CR` = ?, `KR1` = ?, `KR2` = ? WHERE ((`N°` = ?"& _ 
                "))"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("N_", System.Data.DbType.Int32, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "N°", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("NomLoi", System.Data.DbType.String, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NomLoi", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Categorie", System.Data.DbType.String, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Categorie", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("C", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "C", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("KF1", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KF1", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("KF2", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KF2", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("KF3", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KF3", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("CR", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CR", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("KR1", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KR1", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("KR2", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KR2", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Original_N_", System.Data.DbType.Int32, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "N°", System.Data.DataRowVersion.Original, false, Nothing))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Mono.Data.Sqlite.SqliteConnection()
            Me._connection.ConnectionString = Global.Logiciel_zalbeTor.My.MySettings.Default.donnee_logicielConnectionString
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Mono.Data.Sqlite.SqliteCommand(1) {}
            Me._commandCollection(0) = New Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [N°], NomLoi, Categorie, C, KF1, KF2, KF3, CR, KR1, KR2 FROM LoiEndommage"&"ment"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            Me._commandCollection(1) = New Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT [N°], NomLoi, Categorie, C, KF1, KF2, KF3, CR, KR1, KR2 FROM LoiEndommage"& _ 
                "ment"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Categorie = ?)"
            Me._commandCollection(1).CommandType = System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Categorie", System.Data.DbType.String, 50, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Categorie", System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As donnee_logicielDataSet.LoiEndommagementDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByCategorie(ByVal dataTable As donnee_logicielDataSet.LoiEndommagementDataTable, ByVal Categorie As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Categorie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Categorie")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Categorie,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As donnee_logicielDataSet.LoiEndommagementDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As donnee_logicielDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "LoiEndommagement")
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSD"& _ 
        "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class MateriauxGranulaireTableAdapter
        Inherits System.ComponentModel.Component
        
        Private WithEvents _adapter As Mono.Data.Sqlite.SqliteDataAdapter
        
        Private _connection As Mono.Data.Sqlite.SqliteConnection
        
        Private _transaction As Mono.Data.Sqlite.SqliteTransaction
        
        Private _commandCollection() As Mono.Data.Sqlite.SqliteCommand
        
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Mono.Data.Sqlite.SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Property Connection() As Mono.Data.Sqlite.SqliteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Mono.Data.Sqlite.SqliteCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Property Transaction() As Mono.Data.Sqlite.SqliteTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Mono.Data.Sqlite.SqliteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Mono.Data.Sqlite.SqliteDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "MateriauxGranulaire"
            tableMapping.ColumnMappings.Add("Cle", "Cle")
            tableMapping.ColumnMappings.Add("Classe", "Classe")
            tableMapping.ColumnMappings.Add("NomMateriau", "NomMateriau")
            tableMapping.ColumnMappings.Add("Type", "Type")
            tableMapping.ColumnMappings.Add("Description", "Description")
            tableMapping.ColumnMappings.Add("Niveau 1", "Niveau 1")
            tableMapping.ColumnMappings.Add("k1", "k1")
            tableMapping.ColumnMappings.Add("k2", "k2")
            tableMapping.ColumnMappings.Add("k3", "k3")
            tableMapping.ColumnMappings.Add("Niveau 2", "Niveau 2")
            tableMapping.ColumnMappings.Add("Fine", "Fine")
            tableMapping.ColumnMappings.Add("Cu", "Cu")
            tableMapping.ColumnMappings.Add("wopt", "wopt")
            tableMapping.ColumnMappings.Add("w", "w")
            tableMapping.ColumnMappings.Add("DegreSat", "DegreSat")
            tableMapping.ColumnMappings.Add("Rhodmax", "Rhodmax")
            tableMapping.ColumnMappings.Add("Rhod", "Rhod")
            tableMapping.ColumnMappings.Add("RhoS", "RhoS")
            tableMapping.ColumnMappings.Add("Abs", "Abs")
            tableMapping.ColumnMappings.Add("GelMvSeche", "GelMvSeche")
            tableMapping.ColumnMappings.Add("GelMvSolide", "GelMvSolide")
            tableMapping.ColumnMappings.Add("Gelw", "Gelw")
            tableMapping.ColumnMappings.Add("GelFines", "GelFines")
            tableMapping.ColumnMappings.Add("GelaSP", "GelaSP")
            tableMapping.ColumnMappings.Add("GelSPo", "GelSPo")
            tableMapping.ColumnMappings.Add("Ks", "Ks")
            tableMapping.ColumnMappings.Add("SSSol", "SSSol")
            tableMapping.ColumnMappings.Add("Chi", "Chi")
            tableMapping.ColumnMappings.Add("Eta", "Eta")
            tableMapping.ColumnMappings.Add("KappaKu", "KappaKu")
            tableMapping.ColumnMappings.Add("KappaKf", "KappaKf")
            tableMapping.ColumnMappings.Add("H", "H")
            tableMapping.ColumnMappings.Add("Hmin", "Hmin")
            tableMapping.ColumnMappings.Add("Hmax", "Hmax")
            tableMapping.ColumnMappings.Add("DefautGel", "DefautGel")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.InsertCommand = New Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `MateriauxGranulaire` (`Cle`, `Classe`, `NomMateriau`, `Type`, `Desc"& _ 
                "ription`, `Niveau 1`, `k1`, `k2`, `k3`, `Niveau 2`, `Fine`, `Cu`, `wopt`, `w`, `"& _ 
                "DegreSat`, `Rhodmax`, `Rhod`, `RhoS`, `Abs`, `GelMvSeche`, `GelMvSolide`, `Gelw`"& _ 
                ", `GelFines`, `GelaSP`, `GelSPo`, `Ks`, `SSSol`, `Chi`, `Eta`, `KappaKu`, `Kappa"& _ 
                "Kf`, `H`, `Hmin`, `Hmax`, `DefautGel`) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, "& _ 
                "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Cle", System.Data.DbType.Int32, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Cle", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Classe", System.Data.DbType.String, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Classe", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("NomMateriau", System.Data.DbType.String, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NomMateriau", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Type", System.Data.DbType.String, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Type", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Description", System.Data.DbType.String, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Description", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Niveau_1", System.Data.DbType.Int32, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Niveau 1", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("k1", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k1", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("k2", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k2", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("k3", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k3", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Niveau_2", System.Data.DbType.Int32, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Niveau 2", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Fine", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Fine", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Cu", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Cu", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("wopt", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "wopt", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("w", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "w", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("DegreSat", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DegreSat", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Rhodmax", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Rhodmax", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Rhod", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Rhod", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("RhoS", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RhoS", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Abs", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Abs", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("GelMvSeche", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "GelMvSeche", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("GelMvSolide", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "GelMvSolide", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Gelw", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Gelw", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("GelFines", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "GelFines", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("GelaSP", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "GelaSP", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("GelSPo", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "GelSPo", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Ks", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Ks", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("SSSol", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SSSol", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Chi", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Chi", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Eta", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Eta", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("KappaKu", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KappaKu", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("KappaKf", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KappaKf", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("H", System.Data.DbType.Int16, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "H", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Hmin", System.Data.DbType.Int16, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Hmin", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Hmax", System.Data.DbType.Int16, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Hmax", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("DefautGel", System.Data.DbType.Int32, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DefautGel", System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Mono.Data.Sqlite.SqliteConnection()
            Me._connection.ConnectionString = Global.Logiciel_zalbeTor.My.MySettings.Default.donnee_logicielConnectionString
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Mono.Data.Sqlite.SqliteCommand(6) {}
            Me._commandCollection(0) = New Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Cle, Classe, NomMateriau, Type, Description, [Niveau 1], k1, k2, k3, [Niv"& _ 
                "eau 2], Fine, Cu, wopt, w, DegreSat, Rhodmax, Rhod, RhoS, Abs, GelMvSeche, GelMv"& _ 
                "Solide, Gelw, GelFines, GelaSP, GelSPo, Ks, SSSol, Chi, Eta, KappaKu, KappaKf, H"& _ 
                ", Hmin, Hmax, DefautGel FROM MateriauxGranulaire"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            Me._commandCollection(1) = New Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT     Classe, GelMvSeche, Gelw, GelSPo, Ks, Chi, Eta, GelMvSolide, KappaKf,"& _ 
                " KappaKu, SSSol, GelaSP, DefautGel"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM        MateriauxGranulaire"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (DefautGel = ?) AND (Classe = ?)"
            Me._commandCollection(1).CommandType = System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("DefautGel", System.Data.DbType.Int32, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DefautGel", System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1).Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Classe", System.Data.DbType.String, 50, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Classe", System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(2) = New Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT DISTINCT Classe"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM        MateriauxGranulaire"
            Me._commandCollection(2).CommandType = System.Data.CommandType.Text
            Me._commandCollection(3) = New Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT DISTINCT NomMateriau, Type, Classe, Description, Cle, H, Hmin, Hmax"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            MateriauxGranulaire"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (Classe = ?)"
            Me._commandCollection(3).CommandType = System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Classe", System.Data.DbType.String, 50, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Classe", System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(4) = New Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT Cle, Classe, NomMateriau, Type, Description, [Niveau 1], k1, k2, k3, [Niv"& _ 
                "eau 2], Fine, Cu, wopt, w, DegreSat, Rhodmax, Rhod, RhoS, Abs, GelMvSeche, GelMv"& _ 
                "Solide, Gelw, GelFines, GelaSP, GelSPo, Ks, SSSol, Chi, Eta, KappaKu, KappaKf, H"& _ 
                ", Hmin, Hmax, DefautGel FROM MateriauxGranulaire"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     ([Niveau 1] = 1) AND (Classe = ?)"
            Me._commandCollection(4).CommandType = System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Classe", System.Data.DbType.String, 50, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Classe", System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(5) = New Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT Cle, Classe, NomMateriau, Type, Description, [Niveau 1], k1, k2, k3, [Niv"& _ 
                "eau 2], Fine, Cu, wopt, w, DegreSat, Rhodmax, Rhod, RhoS, Abs, GelMvSeche, GelMv"& _ 
                "Solide, Gelw, GelFines, GelaSP, GelSPo, Ks, SSSol, Chi, Eta, KappaKu, KappaKf, H"& _ 
                ", Hmin, Hmax, DefautGel FROM MateriauxGranulaire"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     ([Niveau 2] = 1) AND (Classe = ?)"
            Me._commandCollection(5).CommandType = System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Classe", System.Data.DbType.String, 50, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Classe", System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(6) = New Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT Cle, Classe, NomMateriau, Type, Description, [Niveau 1], k1, k2, k3, [Niv"& _ 
                "eau 2], Fine, Cu, wopt, w, DegreSat, Rhodmax, Rhod, RhoS, Abs, GelMvSeche, GelMv"& _ 
                "Solide, Gelw, GelFines, GelaSP, GelSPo, Ks, SSSol, Chi, Eta, KappaKu, KappaKf, H"& _ 
                ", Hmin, Hmax, DefautGel FROM MateriauxGranulaire"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (NomMateriau = ?)"
            Me._commandCollection(6).CommandType = System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("NomMateriau", System.Data.DbType.String, 255, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NomMateriau", System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As donnee_logicielDataSet.MateriauxGranulaireDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByClasseEtDefautGel(ByVal dataTable As donnee_logicielDataSet.MateriauxGranulaireDataTable, ByVal DefautGel As Global.System.Nullable(Of Integer), ByVal Classe As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (DefautGel.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(DefautGel.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = System.DBNull.Value
            End If
            If (Classe Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Classe")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Classe,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByClasseMG(ByVal dataTable As donnee_logicielDataSet.MateriauxGranulaireDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByEpaisseur(ByVal dataTable As donnee_logicielDataSet.MateriauxGranulaireDataTable, ByVal Classe As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (Classe Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Classe")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Classe,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByNiveau1(ByVal dataTable As donnee_logicielDataSet.MateriauxGranulaireDataTable, ByVal Classe As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (Classe Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Classe")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Classe,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByNiveau2(ByVal dataTable As donnee_logicielDataSet.MateriauxGranulaireDataTable, ByVal Classe As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (Classe Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Classe")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Classe,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByNomCompletGel(ByVal dataTable As donnee_logicielDataSet.MateriauxGranulaireDataTable, ByVal NomMateriau As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            If (NomMateriau Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NomMateriau")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(NomMateriau,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As donnee_logicielDataSet.MateriauxGranulaireDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As donnee_logicielDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "MateriauxGranulaire")
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSD"& _ 
        "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class MateriauxSolTableAdapter
        Inherits System.ComponentModel.Component
        
        Private WithEvents _adapter As Mono.Data.Sqlite.SqliteDataAdapter
        
        Private _connection As Mono.Data.Sqlite.SqliteConnection
        
        Private _transaction As Mono.Data.Sqlite.SqliteTransaction
        
        Private _commandCollection() As Mono.Data.Sqlite.SqliteCommand
        
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Mono.Data.Sqlite.SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Property Connection() As Mono.Data.Sqlite.SqliteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Mono.Data.Sqlite.SqliteCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Property Transaction() As Mono.Data.Sqlite.SqliteTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Mono.Data.Sqlite.SqliteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Mono.Data.Sqlite.SqliteDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "MateriauxSol"
            tableMapping.ColumnMappings.Add("Cle", "Cle")
            tableMapping.ColumnMappings.Add("ClasseMateriau", "ClasseMateriau")
            tableMapping.ColumnMappings.Add("NomMateriau", "NomMateriau")
            tableMapping.ColumnMappings.Add("Description", "Description")
            tableMapping.ColumnMappings.Add("Type_Cheminement", "Type_Cheminement")
            tableMapping.ColumnMappings.Add("Niveau_1_Labo", "Niveau_1_Labo")
            tableMapping.ColumnMappings.Add("k1", "k1")
            tableMapping.ColumnMappings.Add("k2", "k2")
            tableMapping.ColumnMappings.Add("k3", "k3")
            tableMapping.ColumnMappings.Add("Niveau_1_Terrain", "Niveau_1_Terrain")
            tableMapping.ColumnMappings.Add("Deflecto", "Deflecto")
            tableMapping.ColumnMappings.Add("Niveau_2", "Niveau_2")
            tableMapping.ColumnMappings.Add("Fine", "Fine")
            tableMapping.ColumnMappings.Add("Wopt", "Wopt")
            tableMapping.ColumnMappings.Add("W", "W")
            tableMapping.ColumnMappings.Add("Cu", "Cu")
            tableMapping.ColumnMappings.Add("RhodMax", "RhodMax")
            tableMapping.ColumnMappings.Add("Rhod", "Rhod")
            tableMapping.ColumnMappings.Add("IL", "IL")
            tableMapping.ColumnMappings.Add("Niveau_3", "Niveau_3")
            tableMapping.ColumnMappings.Add("Module", "Module")
            tableMapping.ColumnMappings.Add("GelMvSeche", "GelMvSeche")
            tableMapping.ColumnMappings.Add("GelMvSolide", "GelMvSolide")
            tableMapping.ColumnMappings.Add("Gelw", "Gelw")
            tableMapping.ColumnMappings.Add("GelSPo", "GelSPo")
            tableMapping.ColumnMappings.Add("GelFine", "GelFine")
            tableMapping.ColumnMappings.Add("GelaSP", "GelaSP")
            tableMapping.ColumnMappings.Add("Ks", "Ks")
            tableMapping.ColumnMappings.Add("SSSol", "SSSol")
            tableMapping.ColumnMappings.Add("Chi", "Chi")
            tableMapping.ColumnMappings.Add("Eta", "Eta")
            tableMapping.ColumnMappings.Add("KappaKu", "KappaKu")
            tableMapping.ColumnMappings.Add("KappaKf", "KappaKf")
            tableMapping.ColumnMappings.Add("DefautGel", "DefautGel")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.InsertCommand = New Mono.Data.Sqlite.SqliteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `MateriauxSol` (`Cle`, `ClasseMateriau`, `NomMateriau`, `Description"& _ 
                "`, `Type_Cheminement`, `Niveau_1_Labo`, `k1`, `k2`, `k3`, `Niveau_1_Terrain`, `D"& _ 
                "eflecto`, `Niveau_2`, `Fine`, `Wopt`, `W`, `Cu`, `RhodMax`, `Rhod`, `IL`, `Nivea"& _ 
                "u_3`, `Module`, `GelMvSeche`, `GelMvSolide`, `Gelw`, `GelSPo`, `GelFine`, `GelaS"& _ 
                "P`, `Ks`, `SSSol`, `Chi`, `Eta`, `KappaKu`, `KappaKf`, `DefautGel`) VALUES (?, ?"& _ 
                ", ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, "& _ 
                "?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Cle", System.Data.DbType.Int32, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Cle", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("ClasseMateriau", System.Data.DbType.String, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ClasseMateriau", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("NomMateriau", System.Data.DbType.String, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NomMateriau", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Description", System.Data.DbType.String, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Description", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Type_Cheminement", System.Data.DbType.String, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Type_Cheminement", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Niveau_1_Labo", System.Data.DbType.Int32, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Niveau_1_Labo", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("k1", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k1", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("k2", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k2", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("k3", System.Data.DbType.[Double], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "k3", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Niveau_1_Terrain", System.Data.DbType.Int32, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Niveau_1_Terrain", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Deflecto", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Deflecto", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Niveau_2", System.Data.DbType.Int32, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Niveau_2", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Fine", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Fine", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Wopt", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Wopt", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("W", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "W", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Cu", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Cu", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("RhodMax", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RhodMax", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Rhod", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Rhod", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("IL", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IL", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Niveau_3", System.Data.DbType.Int32, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Niveau_3", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Module", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Module", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("GelMvSeche", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "GelMvSeche", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("GelMvSolide", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "GelMvSolide", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Gelw", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Gelw", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("GelSPo", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "GelSPo", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("GelFine", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "GelFine", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("GelaSP", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "GelaSP", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Ks", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Ks", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("SSSol", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SSSol", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Chi", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Chi", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Eta", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Eta", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("KappaKu", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KappaKu", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("KappaKf", System.Data.DbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "KappaKf", System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("DefautGel", System.Data.DbType.Int32, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DefautGel", System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Mono.Data.Sqlite.SqliteConnection()
            Me._connection.ConnectionString = Global.Logiciel_zalbeTor.My.MySettings.Default.donnee_logicielConnectionString
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Mono.Data.Sqlite.SqliteCommand(8) {}
            Me._commandCollection(0) = New Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Cle, ClasseMateriau, NomMateriau, Description, Type_Cheminement, Niveau_1"& _ 
                "_Labo, k1, k2, k3, Niveau_1_Terrain, Deflecto, Niveau_2, Fine, Wopt, W, Cu, Rhod"& _ 
                "Max, Rhod, IL, Niveau_3, Module, GelMvSeche, GelMvSolide, Gelw, GelSPo, GelFine,"& _ 
                " GelaSP, Ks, SSSol, Chi, Eta, KappaKu, KappaKf, DefautGel FROM MateriauxSol"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            Me._commandCollection(1) = New Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT DISTINCT ClasseMateriau"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM        MateriauxSol"
            Me._commandCollection(1).CommandType = System.Data.CommandType.Text
            Me._commandCollection(2) = New Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT Cle, ClasseMateriau, NomMateriau, Description, Type_Cheminement, Niveau_1"& _ 
                "_Labo, k1, k2, k3, Niveau_1_Terrain, Deflecto, Niveau_2, Fine, Wopt, W, Cu, Rhod"& _ 
                "Max, Rhod, IL, Niveau_3, Module, GelMvSeche, GelMvSolide, Gelw, GelSPo, GelFine,"& _ 
                " GelaSP, Ks, SSSol, Chi, Eta, KappaKu, KappaKf, DefautGel FROM MateriauxSol"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Niveau_1_Labo = 1) AND (ClasseMateriau = ?)"
            Me._commandCollection(2).CommandType = System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("ClasseMateriau", System.Data.DbType.String, 50, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ClasseMateriau", System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3) = New Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT Cle, ClasseMateriau, NomMateriau, Description, Type_Cheminement, Niveau_1"& _ 
                "_Labo, k1, k2, k3, Niveau_1_Terrain, Deflecto, Niveau_2, Fine, Wopt, W, Cu, Rhod"& _ 
                "Max, Rhod, IL, Niveau_3, Module, GelMvSeche, GelMvSolide, Gelw, GelSPo, GelFine,"& _ 
                " GelaSP, Ks, SSSol, Chi, Eta, KappaKu, KappaKf, DefautGel FROM MateriauxSol"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Niveau_1_Terrain = 1) AND (ClasseMateriau = ?)"
            Me._commandCollection(3).CommandType = System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("ClasseMateriau", System.Data.DbType.String, 50, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ClasseMateriau", System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(4) = New Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT Cle, ClasseMateriau, NomMateriau, Description, Type_Cheminement, Niveau_1"& _ 
                "_Labo, k1, k2, k3, Niveau_1_Terrain, Deflecto, Niveau_2, Fine, Wopt, W, Cu, Rhod"& _ 
                "Max, Rhod, IL, Niveau_3, Module, GelMvSeche, GelMvSolide, Gelw, GelSPo, GelFine,"& _ 
                " GelaSP, Ks, SSSol, Chi, Eta, KappaKu, KappaKf, DefautGel FROM MateriauxSol"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Niveau_2 = 1) AND (ClasseMateriau = ?)"
            Me._commandCollection(4).CommandType = System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("ClasseMateriau", System.Data.DbType.String, 50, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ClasseMateriau", System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(5) = New Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT Cle, ClasseMateriau, NomMateriau, Description, Type_Cheminement, Niveau_1"& _ 
                "_Labo, k1, k2, k3, Niveau_1_Terrain, Deflecto, Niveau_2, Fine, Wopt, W, Cu, Rhod"& _ 
                "Max, Rhod, IL, Niveau_3, Module, GelMvSeche, GelMvSolide, Gelw, GelSPo, GelFine,"& _ 
                " GelaSP, Ks, SSSol, Chi, Eta, KappaKu, KappaKf, DefautGel FROM MateriauxSol"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Niveau_3 = 1) AND (ClasseMateriau = ?)"
            Me._commandCollection(5).CommandType = System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("ClasseMateriau", System.Data.DbType.String, 50, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ClasseMateriau", System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(6) = New Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT Cle, ClasseMateriau, NomMateriau, Description, Type_Cheminement, Niveau_1"& _ 
                "_Labo, k1, k2, k3, Niveau_1_Terrain, Deflecto, Niveau_2, Fine, Wopt, W, Cu, Rhod"& _ 
                "Max, Rhod, IL, Niveau_3, Module, GelMvSeche, GelMvSolide, Gelw, GelSPo, GelFine,"& _ 
                " GelaSP, Ks, SSSol, Chi, Eta, KappaKu, KappaKf, DefautGel FROM MateriauxSol"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (ClasseMateriau = ?)"
            Me._commandCollection(6).CommandType = System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("ClasseMateriau", System.Data.DbType.String, 50, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ClasseMateriau", System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(7) = New Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT Cle, ClasseMateriau, NomMateriau, Description, Type_Cheminement, Niveau_1"& _ 
                "_Labo, k1, k2, k3, Niveau_1_Terrain, Deflecto, Niveau_2, Fine, Wopt, W, Cu, Rhod"& _ 
                "Max, Rhod, IL, Niveau_3, Module, GelMvSeche, GelMvSolide, Gelw, GelSPo, GelFine,"& _ 
                " GelaSP, Ks, SSSol, Chi, Eta, KappaKu, KappaKf, DefautGel FROM MateriauxSol"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (ClasseMateriau = ?) AND (DefautGel = ?)"
            Me._commandCollection(7).CommandType = System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("ClasseMateriau", System.Data.DbType.String, 50, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ClasseMateriau", System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(7).Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("DefautGel", System.Data.DbType.Int32, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DefautGel", System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(8) = New Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT Cle, ClasseMateriau, NomMateriau, Description, Type_Cheminement, Niveau_1"& _ 
                "_Labo, k1, k2, k3, Niveau_1_Terrain, Deflecto, Niveau_2, Fine, Wopt, W, Cu, Rhod"& _ 
                "Max, Rhod, IL, Niveau_3, Module, GelMvSeche, GelMvSolide, Gelw, GelSPo, GelFine,"& _ 
                " GelaSP, Ks, SSSol, Chi, Eta, KappaKu, KappaKf, DefautGel FROM MateriauxSol"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (NomMateriau = ?)"
            Me._commandCollection(8).CommandType = System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("NomMateriau", System.Data.DbType.String, 255, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NomMateriau", System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As donnee_logicielDataSet.MateriauxSolDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByClasseSol(ByVal dataTable As donnee_logicielDataSet.MateriauxSolDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBySolLaboNiveau1(ByVal dataTable As donnee_logicielDataSet.MateriauxSolDataTable, ByVal ClasseMateriau As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (ClasseMateriau Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ClasseMateriau")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(ClasseMateriau,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBySolTerrainNiveau1(ByVal dataTable As donnee_logicielDataSet.MateriauxSolDataTable, ByVal ClasseMateriau As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (ClasseMateriau Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ClasseMateriau")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(ClasseMateriau,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBySolNiveau2(ByVal dataTable As donnee_logicielDataSet.MateriauxSolDataTable, ByVal ClasseMateriau As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (ClasseMateriau Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ClasseMateriau")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(ClasseMateriau,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBySolNiveau3(ByVal dataTable As donnee_logicielDataSet.MateriauxSolDataTable, ByVal ClasseMateriau As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (ClasseMateriau Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ClasseMateriau")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(ClasseMateriau,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByTypeCheminement(ByVal dataTable As donnee_logicielDataSet.MateriauxSolDataTable, ByVal ClasseMateriau As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            If (ClasseMateriau Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ClasseMateriau")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(ClasseMateriau,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByClasseEtDefautGel(ByVal dataTable As donnee_logicielDataSet.MateriauxSolDataTable, ByVal ClasseMateriau As String, ByVal DefautGel As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            If (ClasseMateriau Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ClasseMateriau")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(ClasseMateriau,String)
            End If
            If (DefautGel.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(DefautGel.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByNomCompletGel(ByVal dataTable As donnee_logicielDataSet.MateriauxSolDataTable, ByVal NomMateriau As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            If (NomMateriau Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NomMateriau")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(NomMateriau,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As donnee_logicielDataSet.MateriauxSolDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As donnee_logicielDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "MateriauxSol")
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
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
        
        Private _conditionClimatique1TableAdapter As ConditionClimatique1TableAdapter
        
        Private _enrobeTableAdapter As EnrobeTableAdapter
        
        Private _facteurSaisonnierTableAdapter As FacteurSaisonnierTableAdapter
        
        Private _loiEndommagementTableAdapter As LoiEndommagementTableAdapter
        
        Private _materiauxGranulaireTableAdapter As MateriauxGranulaireTableAdapter
        
        Private _materiauxSolTableAdapter As MateriauxSolTableAdapter
        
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
        Public Property ConditionClimatique1TableAdapter() As ConditionClimatique1TableAdapter
            Get
                Return Me._conditionClimatique1TableAdapter
            End Get
            Set
                Me._conditionClimatique1TableAdapter = value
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
                If ((Not (Me._conditionClimatique1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._conditionClimatique1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._conditionClimatique1TableAdapter.Connection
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
                If (Not (Me._conditionClimatique1TableAdapter) Is Nothing) Then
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
                Return count
            End Get
        End Property
        
        '''<summary>
        '''Update rows of the state Added in every table that has an adapter
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Function UpdateInsertedRows(ByVal dataSet As donnee_logicielDataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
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
            If (Not (Me._conditionClimatique1TableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.ConditionClimatique1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._conditionClimatique1TableAdapter.Update(rows))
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
            Return result
        End Function
        
        '''<summary>
        '''Update rows of the state ModifiedCurrent in every table that has an adapter
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Function UpdateUpdatedRows(ByVal dataSet As donnee_logicielDataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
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
            If (Not (Me._conditionClimatique1TableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.ConditionClimatique1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._conditionClimatique1TableAdapter.Update(rows))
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
            Return result
        End Function
        
        '''<summary>
        '''Update rows of the state Deleted in every table that has an adapter
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Function UpdateDeletedRows(ByVal dataSet As donnee_logicielDataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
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
            If (Not (Me._conditionClimatique1TableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.ConditionClimatique1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._conditionClimatique1TableAdapter.Update(rows))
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
            Return result
        End Function
        
        '''<summary>
        '''Update all changes to the dataset.
        '''</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As donnee_logicielDataSet) As Integer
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
                If (Not (Me._conditionClimatique1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._conditionClimatique1TableAdapter, Me._conditionClimatique1TableAdapter.Connection)
                    Me._conditionClimatique1TableAdapter.Connection = CType(workConnection,Mono.Data.Sqlite.SqliteConnection)
                    Me._conditionClimatique1TableAdapter.Transaction = CType(workTransaction,Mono.Data.Sqlite.SqliteTransaction)
                    If Me._conditionClimatique1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._conditionClimatique1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._conditionClimatique1TableAdapter.Adapter)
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
                If (Not (Me._conditionClimatique1TableAdapter) Is Nothing) Then
                    Me._conditionClimatique1TableAdapter.Connection = CType(revertConnections(Me._conditionClimatique1TableAdapter),Mono.Data.Sqlite.SqliteConnection)
                    Me._conditionClimatique1TableAdapter.Transaction = Nothing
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
