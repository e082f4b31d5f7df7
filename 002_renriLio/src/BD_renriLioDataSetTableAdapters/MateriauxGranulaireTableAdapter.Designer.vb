Namespace BD_renriLioDataSetTableAdapters
    
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSD"& _ 
        "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class MateriauxGranulaireTableAdapter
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
                "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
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
            Me._connection.ConnectionString = My.MySettings.Default.BD_renriLioConnectionString
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Mono.Data.Sqlite.SqliteCommand(5) {}
            Me._commandCollection(0) = New Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Cle, Classe, NomMateriau, Type, Description, [Niveau 1], k1, k2, k3, [Nivea"& _ 
                "u 2], Fine, Cu, wopt, w, DegreSat, Rhodmax, Rhod, RhoS, Abs, GelMvSeche, GelMvSo"& _ 
                "lide, Gelw, GelFines, GelaSP, GelSPo, Ks, SSSol, Chi, Eta, KappaKu, KappaKf, H, "& _ 
                "Hmin, Hmax, DefautGel FROM MateriauxGranulaire"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            Me._commandCollection(1) = New Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT     Classe, GelMvSeche, Gelw, GelSPo, Ks, Chi, Eta, GelMvSolide, KappaKf, Ka"& _ 
                "ppaKu, SSSol, GelaSP, DefautGel"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM        MateriauxGranulaire"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (DefautG"& _ 
                "el = ?) AND (Classe = ?)"
            Me._commandCollection(1).CommandType = System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("DefautGel", System.Data.DbType.Int32, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DefautGel", System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1).Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Classe", System.Data.DbType.String, 50, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Classe", System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(2) = New Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT DISTINCT Classe"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM        MateriauxGranulaire"
            Me._commandCollection(2).CommandType = System.Data.CommandType.Text
            Me._commandCollection(3) = New Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT DISTINCT NomMateriau, Type, Classe, Description, Cle, H, Hmin, Hmax"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            "& _ 
                "MateriauxGranulaire"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (Classe = ?)"
            Me._commandCollection(3).CommandType = System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Classe", System.Data.DbType.String, 50, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Classe", System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(4) = New Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT     Abs, Classe, Cle, Cu, DegreSat, Description, Fine, GelFines, GelMvSeche, "& _ 
                "GelSPo, Gelw, [Niveau 1], [Niveau 2], NomMateriau, RhoS, Rhod, Rhodmax, Type, k1"& _ 
                ", k2, k3, w, wopt, H, Hmax, Hmin, Ks, Chi, DefautGel, Eta, GelMvSolide, KappaKf,"& _ 
                " KappaKu, SSSol, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  GelaSP"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM        MateriauxGranulaire"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     ([Niveau 1] = 1) AND (Classe = ?)"
            Me._commandCollection(4).CommandType = System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Classe", System.Data.DbType.String, 50, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Classe", System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(5) = New Mono.Data.Sqlite.SqliteCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT        Abs, Classe, Cle, Cu, DegreSat, Description, Fine, GelFines, GelMvSeche, "& _ 
                "GelSPo, Gelw, [Niveau 1], [Niveau 2], NomMateriau, RhoS, Rhod, Rhodmax, Type, k1,"& _ 
                " k2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         k3, w, wopt, H, Hmax, Hmin, Ks, Chi, DefautGel, Eta, GelMvSolide, KappaKf,"& _ 
                " KappaKu, SSSol, GelaSP"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            MateriauxGranulaire"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        ([N"& _ 
                "iveau 2] = 1) AND (Classe = ?)"
            Me._commandCollection(5).CommandType = System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Mono.Data.Sqlite.SqliteParameter("Classe", System.Data.DbType.String, 50, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Classe", System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As BD_renriLioDataSet.MateriauxGranulaireDataTable) As Integer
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
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As BD_renriLioDataSet.MateriauxGranulaireDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As BD_renriLioDataSet.MateriauxGranulaireDataTable = New BD_renriLioDataSet.MateriauxGranulaireDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByClasseEtDefautGel(ByVal dataTable As BD_renriLioDataSet.MateriauxGranulaireDataTable, ByVal DefautGel As Global.System.Nullable(Of Integer), ByVal Classe As String) As Integer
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
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByClasseEtDefautGel(ByVal DefautGel As Global.System.Nullable(Of Integer), ByVal Classe As String) As BD_renriLioDataSet.MateriauxGranulaireDataTable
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
            Dim dataTable As BD_renriLioDataSet.MateriauxGranulaireDataTable = New BD_renriLioDataSet.MateriauxGranulaireDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByClasseMG(ByVal dataTable As BD_renriLioDataSet.MateriauxGranulaireDataTable) As Integer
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
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByClasseMG() As BD_renriLioDataSet.MateriauxGranulaireDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Dim dataTable As BD_renriLioDataSet.MateriauxGranulaireDataTable = New BD_renriLioDataSet.MateriauxGranulaireDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByEpaisseur(ByVal dataTable As BD_renriLioDataSet.MateriauxGranulaireDataTable, ByVal Classe As String) As Integer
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
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByEpaisseur(ByVal Classe As String) As BD_renriLioDataSet.MateriauxGranulaireDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (Classe Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Classe")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Classe,String)
            End If
            Dim dataTable As BD_renriLioDataSet.MateriauxGranulaireDataTable = New BD_renriLioDataSet.MateriauxGranulaireDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByNiveau1(ByVal dataTable As BD_renriLioDataSet.MateriauxGranulaireDataTable, ByVal Classe As String) As Integer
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
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByNiveau1(ByVal Classe As String) As BD_renriLioDataSet.MateriauxGranulaireDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (Classe Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Classe")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Classe,String)
            End If
            Dim dataTable As BD_renriLioDataSet.MateriauxGranulaireDataTable = New BD_renriLioDataSet.MateriauxGranulaireDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByNiveau2(ByVal dataTable As BD_renriLioDataSet.MateriauxGranulaireDataTable, ByVal Classe As String) As Integer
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
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByNiveau2(ByVal Classe As String) As BD_renriLioDataSet.MateriauxGranulaireDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (Classe Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Classe")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Classe,String)
            End If
            Dim dataTable As BD_renriLioDataSet.MateriauxGranulaireDataTable = New BD_renriLioDataSet.MateriauxGranulaireDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As BD_renriLioDataSet.MateriauxGranulaireDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As BD_renriLioDataSet) As Integer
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal Cle As Global.System.Nullable(Of Integer),  _
                    ByVal Classe As String,  _
                    ByVal NomMateriau As String,  _
                    ByVal Type As String,  _
                    ByVal Description As String,  _
                    ByVal Niveau_1 As Global.System.Nullable(Of Integer),  _
                    ByVal k1 As Global.System.Nullable(Of Single),  _
                    ByVal k2 As Global.System.Nullable(Of Single),  _
                    ByVal k3 As Global.System.Nullable(Of Single),  _
                    ByVal Niveau_2 As Global.System.Nullable(Of Integer),  _
                    ByVal Fine As Global.System.Nullable(Of Single),  _
                    ByVal Cu As Global.System.Nullable(Of Single),  _
                    ByVal wopt As Global.System.Nullable(Of Single),  _
                    ByVal w As Global.System.Nullable(Of Single),  _
                    ByVal DegreSat As Global.System.Nullable(Of Single),  _
                    ByVal Rhodmax As Global.System.Nullable(Of Single),  _
                    ByVal Rhod As Global.System.Nullable(Of Single),  _
                    ByVal RhoS As Global.System.Nullable(Of Single),  _
                    ByVal Abs As Global.System.Nullable(Of Single),  _
                    ByVal GelMvSeche As Global.System.Nullable(Of Single),  _
                    ByVal GelMvSolide As Global.System.Nullable(Of Single),  _
                    ByVal Gelw As Global.System.Nullable(Of Single),  _
                    ByVal GelFines As Global.System.Nullable(Of Single),  _
                    ByVal GelaSP As Global.System.Nullable(Of Single),  _
                    ByVal GelSPo As Global.System.Nullable(Of Single),  _
                    ByVal Ks As Global.System.Nullable(Of Single),  _
                    ByVal SSSol As Global.System.Nullable(Of Single),  _
                    ByVal Chi As Global.System.Nullable(Of Single),  _
                    ByVal Eta As Global.System.Nullable(Of Single),  _
                    ByVal KappaKu As Global.System.Nullable(Of Single),  _
                    ByVal KappaKf As Global.System.Nullable(Of Single),  _
                    ByVal H As Global.System.Nullable(Of Short),  _
                    ByVal Hmin As Global.System.Nullable(Of Short),  _
                    ByVal Hmax As Global.System.Nullable(Of Short),  _
                    ByVal DefautGel As Global.System.Nullable(Of Integer)) As Integer
            If (Cle.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Cle.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = System.DBNull.Value
            End If
            If (Classe Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Classe,String)
            End If
            If (NomMateriau Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(NomMateriau,String)
            End If
            If (Type Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Type,String)
            End If
            If (Description Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Description,String)
            End If
            If (Niveau_1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Niveau_1.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = System.DBNull.Value
            End If
            If (k1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(k1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = System.DBNull.Value
            End If
            If (k2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(k2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = System.DBNull.Value
            End If
            If (k3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(k3.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = System.DBNull.Value
            End If
            If (Niveau_2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Niveau_2.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = System.DBNull.Value
            End If
            If (Fine.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Fine.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = System.DBNull.Value
            End If
            If (Cu.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Cu.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = System.DBNull.Value
            End If
            If (wopt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(wopt.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = System.DBNull.Value
            End If
            If (w.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(w.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = System.DBNull.Value
            End If
            If (DegreSat.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(DegreSat.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = System.DBNull.Value
            End If
            If (Rhodmax.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Rhodmax.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = System.DBNull.Value
            End If
            If (Rhod.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Rhod.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = System.DBNull.Value
            End If
            If (RhoS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(RhoS.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = System.DBNull.Value
            End If
            If (Abs.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Abs.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = System.DBNull.Value
            End If
            If (GelMvSeche.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(GelMvSeche.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = System.DBNull.Value
            End If
            If (GelMvSolide.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(GelMvSolide.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = System.DBNull.Value
            End If
            If (Gelw.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Gelw.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = System.DBNull.Value
            End If
            If (GelFines.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(GelFines.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = System.DBNull.Value
            End If
            If (GelaSP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(GelaSP.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = System.DBNull.Value
            End If
            If (GelSPo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(GelSPo.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = System.DBNull.Value
            End If
            If (Ks.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Ks.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = System.DBNull.Value
            End If
            If (SSSol.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(SSSol.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = System.DBNull.Value
            End If
            If (Chi.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Chi.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = System.DBNull.Value
            End If
            If (Eta.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Eta.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = System.DBNull.Value
            End If
            If (KappaKu.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(KappaKu.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = System.DBNull.Value
            End If
            If (KappaKf.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(KappaKf.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = System.DBNull.Value
            End If
            If (H.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(H.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = System.DBNull.Value
            End If
            If (Hmin.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(Hmin.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = System.DBNull.Value
            End If
            If (Hmax.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(Hmax.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = System.DBNull.Value
            End If
            If (DefautGel.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(DefautGel.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
