Namespace BD_renriLioDataSetTableAdapters
    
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
            Me._connection.ConnectionString = My.MySettings.Default.BD_renriLioConnectionString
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
        Public Overloads Overridable Function Fill(ByVal dataTable As BD_renriLioDataSet.MateriauxSolDataTable) As Integer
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
        Public Overloads Overridable Function FillByClasseSol(ByVal dataTable As BD_renriLioDataSet.MateriauxSolDataTable) As Integer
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
        Public Overloads Overridable Function FillBySolLaboNiveau1(ByVal dataTable As BD_renriLioDataSet.MateriauxSolDataTable, ByVal ClasseMateriau As String) As Integer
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
        Public Overloads Overridable Function FillBySolTerrainNiveau1(ByVal dataTable As BD_renriLioDataSet.MateriauxSolDataTable, ByVal ClasseMateriau As String) As Integer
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
        Public Overloads Overridable Function FillBySolNiveau2(ByVal dataTable As BD_renriLioDataSet.MateriauxSolDataTable, ByVal ClasseMateriau As String) As Integer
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
        Public Overloads Overridable Function FillBySolNiveau3(ByVal dataTable As BD_renriLioDataSet.MateriauxSolDataTable, ByVal ClasseMateriau As String) As Integer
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
        Public Overloads Overridable Function FillByTypeCheminement(ByVal dataTable As BD_renriLioDataSet.MateriauxSolDataTable, ByVal ClasseMateriau As String) As Integer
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
        Public Overloads Overridable Function FillByClasseEtDefautGel(ByVal dataTable As BD_renriLioDataSet.MateriauxSolDataTable, ByVal ClasseMateriau As String, ByVal DefautGel As Global.System.Nullable(Of Integer)) As Integer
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
        Public Overloads Overridable Function FillByNomCompletGel(ByVal dataTable As BD_renriLioDataSet.MateriauxSolDataTable, ByVal NomMateriau As String) As Integer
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
        Public Overloads Overridable Function Update(ByVal dataTable As BD_renriLioDataSet.MateriauxSolDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As BD_renriLioDataSet) As Integer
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
    
End Namespace
