Option Strict Off
Option Explicit On

Partial Public Class BD_renriLioDataSet
    Inherits Global.System.Data.DataSet
    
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
            attribute2.FixedValue = "MateriauxGranulaireDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
