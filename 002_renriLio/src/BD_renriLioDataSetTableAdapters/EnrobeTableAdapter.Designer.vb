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
            Me._connection.ConnectionString = My.MySettings.Default.BD_renriLioConnectionString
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
        Public Overloads Overridable Function Fill(ByVal dataTable As BD_renriLioDataSet.EnrobeDataTable) As Integer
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
        Public Overloads Overridable Function FillByTypeEnrobe(ByVal dataTable As BD_renriLioDataSet.EnrobeDataTable) As Integer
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
        Public Overloads Overridable Function FillByTypeGrade(ByVal dataTable As BD_renriLioDataSet.EnrobeDataTable) As Integer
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
        Public Overloads Overridable Function FillByNomEtType(ByVal dataTable As BD_renriLioDataSet.EnrobeDataTable, ByVal TypeEnrobe As String, ByVal GradeBitume As String) As Integer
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
        Public Overloads Overridable Function FillByNomEtTypeEtDefautGel(ByVal dataTable As BD_renriLioDataSet.EnrobeDataTable, ByVal TypeEnrobe As String, ByVal GradeBitume As String, ByVal DefautGel As Global.System.Nullable(Of Integer)) As Integer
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
        Public Overloads Overridable Function FillByNomCompletEnrobeGel(ByVal dataTable As BD_renriLioDataSet.EnrobeDataTable, ByVal NomEnrobe As String) As Integer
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
        Public Overloads Overridable Function Update(ByVal dataTable As BD_renriLioDataSet.EnrobeDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As BD_renriLioDataSet) As Integer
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
    
End Namespace
