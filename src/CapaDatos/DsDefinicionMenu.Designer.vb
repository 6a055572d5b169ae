Option Strict Off
Option Explicit On

' Typed DataSet DsDefinicionMenu: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsDefinicionMenu
    Inherits Global.System.Data.DataSet

    Private tableDefinicionMenu As DefinicionMenuDataTable

    Private tableDefinicionMenu_Platos As DefinicionMenu_PlatosDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DefinicionMenu() As DefinicionMenuDataTable
        Get
            Return Me.tableDefinicionMenu
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DefinicionMenu_Platos() As DefinicionMenu_PlatosDataTable
        Get
            Return Me.tableDefinicionMenu_Platos
        End Get
    End Property

    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property

    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsDefinicionMenu = CType(MyBase.Clone,DsDefinicionMenu)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDefinicionMenu = CType(MyBase.Tables("DefinicionMenu"),DefinicionMenuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDefinicionMenu) Is Nothing) Then
                Me.tableDefinicionMenu.InitVars
            End If
        End If
        Me.tableDefinicionMenu_Platos = CType(MyBase.Tables("DefinicionMenu_Platos"),DefinicionMenu_PlatosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDefinicionMenu_Platos) Is Nothing) Then
                Me.tableDefinicionMenu_Platos.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsDefinicionMenu"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsDefinicionMenu.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDefinicionMenu = New DefinicionMenuDataTable()
        MyBase.Tables.Add(Me.tableDefinicionMenu)
        Me.tableDefinicionMenu_Platos = New DefinicionMenu_PlatosDataTable()
        MyBase.Tables.Add(Me.tableDefinicionMenu_Platos)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub DefinicionMenuRowChangeEventHandler(ByVal sender As Object, ByVal e As DefinicionMenuRowChangeEvent)

    Public Delegate Sub DefinicionMenu_PlatosRowChangeEventHandler(ByVal sender As Object, ByVal e As DefinicionMenu_PlatosRowChangeEvent)

    Partial Public Class DefinicionMenuDataTable
        Inherits Global.System.Data.TypedTableBase(Of DefinicionMenuRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnMenuDegustacion As Global.System.Data.DataColumn

        Private columnMaxPlatosPorPax As Global.System.Data.DataColumn

        Private columnCodGrupo1 As Global.System.Data.DataColumn

        Private columnNivelPlato1 As Global.System.Data.DataColumn

        Private columnDescripcion1 As Global.System.Data.DataColumn

        Private columnCodGrupo2 As Global.System.Data.DataColumn

        Private columnNivelPlato2 As Global.System.Data.DataColumn

        Private columnDescripcion2 As Global.System.Data.DataColumn

        Private columnCodGrupo3 As Global.System.Data.DataColumn

        Private columnNivelPlato3 As Global.System.Data.DataColumn

        Private columnDescripcion3 As Global.System.Data.DataColumn

        Private columnCodGrupo4 As Global.System.Data.DataColumn

        Private columnNivelPlato4 As Global.System.Data.DataColumn

        Private columnDescripcion4 As Global.System.Data.DataColumn

        Private columnCodGrupo5 As Global.System.Data.DataColumn

        Private columnNivelPlato5 As Global.System.Data.DataColumn

        Private columnDescripcion5 As Global.System.Data.DataColumn

        Private columnCodGrupo6 As Global.System.Data.DataColumn

        Private columnNivelPlato6 As Global.System.Data.DataColumn

        Private columnDescripcion6 As Global.System.Data.DataColumn

        Private columnCodGrupo7 As Global.System.Data.DataColumn

        Private columnNivelPlato7 As Global.System.Data.DataColumn

        Private columnDescripcion7 As Global.System.Data.DataColumn

        Private columnCodGrupo8 As Global.System.Data.DataColumn

        Private columnNivelPlato8 As Global.System.Data.DataColumn

        Private columnDescripcion8 As Global.System.Data.DataColumn

        Private columnCodGrupo9 As Global.System.Data.DataColumn

        Private columnNivelPlato9 As Global.System.Data.DataColumn

        Private columnDescripcion9 As Global.System.Data.DataColumn

        Private columnModoEnvioCocina As Global.System.Data.DataColumn

        Private columnObligatorio_Entrar_Todos_Los_Platos As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DefinicionMenu"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property MenuDegustacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMenuDegustacion
            End Get
        End Property

        Public ReadOnly Property MaxPlatosPorPaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxPlatosPorPax
            End Get
        End Property

        Public ReadOnly Property CodGrupo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodGrupo1
            End Get
        End Property

        Public ReadOnly Property NivelPlato1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNivelPlato1
            End Get
        End Property

        Public ReadOnly Property Descripcion1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion1
            End Get
        End Property

        Public ReadOnly Property CodGrupo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodGrupo2
            End Get
        End Property

        Public ReadOnly Property NivelPlato2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNivelPlato2
            End Get
        End Property

        Public ReadOnly Property Descripcion2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion2
            End Get
        End Property

        Public ReadOnly Property CodGrupo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodGrupo3
            End Get
        End Property

        Public ReadOnly Property NivelPlato3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNivelPlato3
            End Get
        End Property

        Public ReadOnly Property Descripcion3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion3
            End Get
        End Property

        Public ReadOnly Property CodGrupo4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodGrupo4
            End Get
        End Property

        Public ReadOnly Property NivelPlato4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNivelPlato4
            End Get
        End Property

        Public ReadOnly Property Descripcion4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion4
            End Get
        End Property

        Public ReadOnly Property CodGrupo5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodGrupo5
            End Get
        End Property

        Public ReadOnly Property NivelPlato5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNivelPlato5
            End Get
        End Property

        Public ReadOnly Property Descripcion5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion5
            End Get
        End Property

        Public ReadOnly Property CodGrupo6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodGrupo6
            End Get
        End Property

        Public ReadOnly Property NivelPlato6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNivelPlato6
            End Get
        End Property

        Public ReadOnly Property Descripcion6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion6
            End Get
        End Property

        Public ReadOnly Property CodGrupo7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodGrupo7
            End Get
        End Property

        Public ReadOnly Property NivelPlato7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNivelPlato7
            End Get
        End Property

        Public ReadOnly Property Descripcion7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion7
            End Get
        End Property

        Public ReadOnly Property CodGrupo8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodGrupo8
            End Get
        End Property

        Public ReadOnly Property NivelPlato8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNivelPlato8
            End Get
        End Property

        Public ReadOnly Property Descripcion8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion8
            End Get
        End Property

        Public ReadOnly Property CodGrupo9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodGrupo9
            End Get
        End Property

        Public ReadOnly Property NivelPlato9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNivelPlato9
            End Get
        End Property

        Public ReadOnly Property Descripcion9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion9
            End Get
        End Property

        Public ReadOnly Property ModoEnvioCocinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModoEnvioCocina
            End Get
        End Property

        Public ReadOnly Property Obligatorio_Entrar_Todos_Los_PlatosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObligatorio_Entrar_Todos_Los_Platos
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DefinicionMenuRow
            Get
                Return CType(Me.Rows(index),DefinicionMenuRow)
            End Get
        End Property

        Public Event DefinicionMenuRowChanging As DefinicionMenuRowChangeEventHandler

        Public Event DefinicionMenuRowChanged As DefinicionMenuRowChangeEventHandler

        Public Event DefinicionMenuRowDeleting As DefinicionMenuRowChangeEventHandler

        Public Event DefinicionMenuRowDeleted As DefinicionMenuRowChangeEventHandler

        Public Overloads Sub AddDefinicionMenuRow(ByVal row As DefinicionMenuRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDefinicionMenuRow(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal MenuDegustacion As Boolean, ByVal MaxPlatosPorPax As Decimal, ByVal CodGrupo1 As Decimal, ByVal NivelPlato1 As Decimal, ByVal Descripcion1 As String, ByVal CodGrupo2 As Decimal, ByVal NivelPlato2 As Decimal, ByVal Descripcion2 As String, ByVal CodGrupo3 As Decimal, ByVal NivelPlato3 As Decimal, ByVal Descripcion3 As String, ByVal CodGrupo4 As Decimal, ByVal NivelPlato4 As Decimal, ByVal Descripcion4 As String, ByVal CodGrupo5 As Decimal, ByVal NivelPlato5 As Decimal, ByVal Descripcion5 As String, ByVal CodGrupo6 As Decimal, ByVal NivelPlato6 As Decimal, ByVal Descripcion6 As String, ByVal CodGrupo7 As Decimal, ByVal NivelPlato7 As Decimal, ByVal Descripcion7 As String, ByVal CodGrupo8 As Decimal, ByVal NivelPlato8 As Decimal, ByVal Descripcion8 As String, ByVal CodGrupo9 As Decimal, ByVal NivelPlato9 As Decimal, ByVal Descripcion9 As String, ByVal ModoEnvioCocina As Decimal, ByVal Obligatorio_Entrar_Todos_Los_Platos As Boolean) As DefinicionMenuRow
            Dim rowDefinicionMenuRow As DefinicionMenuRow = CType(Me.NewRow,DefinicionMenuRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, MenuDegustacion, MaxPlatosPorPax, CodGrupo1, NivelPlato1, Descripcion1, CodGrupo2, NivelPlato2, Descripcion2, CodGrupo3, NivelPlato3, Descripcion3, CodGrupo4, NivelPlato4, Descripcion4, CodGrupo5, NivelPlato5, Descripcion5, CodGrupo6, NivelPlato6, Descripcion6, CodGrupo7, NivelPlato7, Descripcion7, CodGrupo8, NivelPlato8, Descripcion8, CodGrupo9, NivelPlato9, Descripcion9, ModoEnvioCocina, Obligatorio_Entrar_Todos_Los_Platos}
            rowDefinicionMenuRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDefinicionMenuRow)
            Return rowDefinicionMenuRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As DefinicionMenuRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),DefinicionMenuRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DefinicionMenuDataTable = CType(MyBase.Clone,DefinicionMenuDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DefinicionMenuDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnMenuDegustacion = MyBase.Columns("MenuDegustacion")
            Me.columnMaxPlatosPorPax = MyBase.Columns("MaxPlatosPorPax")
            Me.columnCodGrupo1 = MyBase.Columns("CodGrupo1")
            Me.columnNivelPlato1 = MyBase.Columns("NivelPlato1")
            Me.columnDescripcion1 = MyBase.Columns("Descripcion1")
            Me.columnCodGrupo2 = MyBase.Columns("CodGrupo2")
            Me.columnNivelPlato2 = MyBase.Columns("NivelPlato2")
            Me.columnDescripcion2 = MyBase.Columns("Descripcion2")
            Me.columnCodGrupo3 = MyBase.Columns("CodGrupo3")
            Me.columnNivelPlato3 = MyBase.Columns("NivelPlato3")
            Me.columnDescripcion3 = MyBase.Columns("Descripcion3")
            Me.columnCodGrupo4 = MyBase.Columns("CodGrupo4")
            Me.columnNivelPlato4 = MyBase.Columns("NivelPlato4")
            Me.columnDescripcion4 = MyBase.Columns("Descripcion4")
            Me.columnCodGrupo5 = MyBase.Columns("CodGrupo5")
            Me.columnNivelPlato5 = MyBase.Columns("NivelPlato5")
            Me.columnDescripcion5 = MyBase.Columns("Descripcion5")
            Me.columnCodGrupo6 = MyBase.Columns("CodGrupo6")
            Me.columnNivelPlato6 = MyBase.Columns("NivelPlato6")
            Me.columnDescripcion6 = MyBase.Columns("Descripcion6")
            Me.columnCodGrupo7 = MyBase.Columns("CodGrupo7")
            Me.columnNivelPlato7 = MyBase.Columns("NivelPlato7")
            Me.columnDescripcion7 = MyBase.Columns("Descripcion7")
            Me.columnCodGrupo8 = MyBase.Columns("CodGrupo8")
            Me.columnNivelPlato8 = MyBase.Columns("NivelPlato8")
            Me.columnDescripcion8 = MyBase.Columns("Descripcion8")
            Me.columnCodGrupo9 = MyBase.Columns("CodGrupo9")
            Me.columnNivelPlato9 = MyBase.Columns("NivelPlato9")
            Me.columnDescripcion9 = MyBase.Columns("Descripcion9")
            Me.columnModoEnvioCocina = MyBase.Columns("ModoEnvioCocina")
            Me.columnObligatorio_Entrar_Todos_Los_Platos = MyBase.Columns("Obligatorio_Entrar_Todos_Los_Platos")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnMenuDegustacion = New Global.System.Data.DataColumn("MenuDegustacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMenuDegustacion)
            Me.columnMaxPlatosPorPax = New Global.System.Data.DataColumn("MaxPlatosPorPax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxPlatosPorPax)
            Me.columnCodGrupo1 = New Global.System.Data.DataColumn("CodGrupo1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodGrupo1)
            Me.columnNivelPlato1 = New Global.System.Data.DataColumn("NivelPlato1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNivelPlato1)
            Me.columnDescripcion1 = New Global.System.Data.DataColumn("Descripcion1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion1)
            Me.columnCodGrupo2 = New Global.System.Data.DataColumn("CodGrupo2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodGrupo2)
            Me.columnNivelPlato2 = New Global.System.Data.DataColumn("NivelPlato2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNivelPlato2)
            Me.columnDescripcion2 = New Global.System.Data.DataColumn("Descripcion2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion2)
            Me.columnCodGrupo3 = New Global.System.Data.DataColumn("CodGrupo3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodGrupo3)
            Me.columnNivelPlato3 = New Global.System.Data.DataColumn("NivelPlato3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNivelPlato3)
            Me.columnDescripcion3 = New Global.System.Data.DataColumn("Descripcion3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion3)
            Me.columnCodGrupo4 = New Global.System.Data.DataColumn("CodGrupo4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodGrupo4)
            Me.columnNivelPlato4 = New Global.System.Data.DataColumn("NivelPlato4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNivelPlato4)
            Me.columnDescripcion4 = New Global.System.Data.DataColumn("Descripcion4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion4)
            Me.columnCodGrupo5 = New Global.System.Data.DataColumn("CodGrupo5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodGrupo5)
            Me.columnNivelPlato5 = New Global.System.Data.DataColumn("NivelPlato5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNivelPlato5)
            Me.columnDescripcion5 = New Global.System.Data.DataColumn("Descripcion5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion5)
            Me.columnCodGrupo6 = New Global.System.Data.DataColumn("CodGrupo6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodGrupo6)
            Me.columnNivelPlato6 = New Global.System.Data.DataColumn("NivelPlato6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNivelPlato6)
            Me.columnDescripcion6 = New Global.System.Data.DataColumn("Descripcion6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion6)
            Me.columnCodGrupo7 = New Global.System.Data.DataColumn("CodGrupo7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodGrupo7)
            Me.columnNivelPlato7 = New Global.System.Data.DataColumn("NivelPlato7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNivelPlato7)
            Me.columnDescripcion7 = New Global.System.Data.DataColumn("Descripcion7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion7)
            Me.columnCodGrupo8 = New Global.System.Data.DataColumn("CodGrupo8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodGrupo8)
            Me.columnNivelPlato8 = New Global.System.Data.DataColumn("NivelPlato8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNivelPlato8)
            Me.columnDescripcion8 = New Global.System.Data.DataColumn("Descripcion8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion8)
            Me.columnCodGrupo9 = New Global.System.Data.DataColumn("CodGrupo9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodGrupo9)
            Me.columnNivelPlato9 = New Global.System.Data.DataColumn("NivelPlato9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNivelPlato9)
            Me.columnDescripcion9 = New Global.System.Data.DataColumn("Descripcion9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion9)
            Me.columnModoEnvioCocina = New Global.System.Data.DataColumn("ModoEnvioCocina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModoEnvioCocina)
            Me.columnObligatorio_Entrar_Todos_Los_Platos = New Global.System.Data.DataColumn("Obligatorio_Entrar_Todos_Los_Platos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObligatorio_Entrar_Todos_Los_Platos)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewDefinicionMenuRow() As DefinicionMenuRow
            Return CType(Me.NewRow,DefinicionMenuRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DefinicionMenuRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DefinicionMenuRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DefinicionMenuRowChanged(Me, New DefinicionMenuRowChangeEvent(CType(e.Row,DefinicionMenuRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DefinicionMenuRowChanging(Me, New DefinicionMenuRowChangeEvent(CType(e.Row,DefinicionMenuRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DefinicionMenuRowDeleted(Me, New DefinicionMenuRowChangeEvent(CType(e.Row,DefinicionMenuRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DefinicionMenuRowDeleting(Me, New DefinicionMenuRowChangeEvent(CType(e.Row,DefinicionMenuRow), e.Action))
        End Sub

        Public Sub RemoveDefinicionMenuRow(ByVal row As DefinicionMenuRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DefinicionMenuRow
        Inherits Global.System.Data.DataRow

        Private tableDefinicionMenu As DefinicionMenuDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDefinicionMenu = CType(Me.Table,DefinicionMenuDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'DefinicionMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DefinicionMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu.DescripcionColumn) = value
            End Set
        End Property

        Public Property MenuDegustacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu.MenuDegustacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MenuDegustacion' in table 'DefinicionMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu.MenuDegustacionColumn) = value
            End Set
        End Property

        Public Property MaxPlatosPorPax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu.MaxPlatosPorPaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxPlatosPorPax' in table 'DefinicionMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu.MaxPlatosPorPaxColumn) = value
            End Set
        End Property

        Public Property CodGrupo1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu.CodGrupo1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodGrupo1' in table 'DefinicionMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu.CodGrupo1Column) = value
            End Set
        End Property

        Public Property NivelPlato1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu.NivelPlato1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NivelPlato1' in table 'DefinicionMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu.NivelPlato1Column) = value
            End Set
        End Property

        Public Property Descripcion1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu.Descripcion1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion1' in table 'DefinicionMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu.Descripcion1Column) = value
            End Set
        End Property

        Public Property CodGrupo2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu.CodGrupo2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodGrupo2' in table 'DefinicionMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu.CodGrupo2Column) = value
            End Set
        End Property

        Public Property NivelPlato2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu.NivelPlato2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NivelPlato2' in table 'DefinicionMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu.NivelPlato2Column) = value
            End Set
        End Property

        Public Property Descripcion2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu.Descripcion2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion2' in table 'DefinicionMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu.Descripcion2Column) = value
            End Set
        End Property

        Public Property CodGrupo3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu.CodGrupo3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodGrupo3' in table 'DefinicionMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu.CodGrupo3Column) = value
            End Set
        End Property

        Public Property NivelPlato3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu.NivelPlato3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NivelPlato3' in table 'DefinicionMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu.NivelPlato3Column) = value
            End Set
        End Property

        Public Property Descripcion3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu.Descripcion3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion3' in table 'DefinicionMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu.Descripcion3Column) = value
            End Set
        End Property

        Public Property CodGrupo4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu.CodGrupo4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodGrupo4' in table 'DefinicionMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu.CodGrupo4Column) = value
            End Set
        End Property

        Public Property NivelPlato4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu.NivelPlato4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NivelPlato4' in table 'DefinicionMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu.NivelPlato4Column) = value
            End Set
        End Property

        Public Property Descripcion4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu.Descripcion4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion4' in table 'DefinicionMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu.Descripcion4Column) = value
            End Set
        End Property

        Public Property CodGrupo5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu.CodGrupo5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodGrupo5' in table 'DefinicionMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu.CodGrupo5Column) = value
            End Set
        End Property

        Public Property NivelPlato5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu.NivelPlato5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NivelPlato5' in table 'DefinicionMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu.NivelPlato5Column) = value
            End Set
        End Property

        Public Property Descripcion5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu.Descripcion5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion5' in table 'DefinicionMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu.Descripcion5Column) = value
            End Set
        End Property

        Public Property CodGrupo6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu.CodGrupo6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodGrupo6' in table 'DefinicionMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu.CodGrupo6Column) = value
            End Set
        End Property

        Public Property NivelPlato6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu.NivelPlato6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NivelPlato6' in table 'DefinicionMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu.NivelPlato6Column) = value
            End Set
        End Property

        Public Property Descripcion6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu.Descripcion6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion6' in table 'DefinicionMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu.Descripcion6Column) = value
            End Set
        End Property

        Public Property CodGrupo7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu.CodGrupo7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodGrupo7' in table 'DefinicionMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu.CodGrupo7Column) = value
            End Set
        End Property

        Public Property NivelPlato7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu.NivelPlato7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NivelPlato7' in table 'DefinicionMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu.NivelPlato7Column) = value
            End Set
        End Property

        Public Property Descripcion7() As String
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu.Descripcion7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion7' in table 'DefinicionMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu.Descripcion7Column) = value
            End Set
        End Property

        Public Property CodGrupo8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu.CodGrupo8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodGrupo8' in table 'DefinicionMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu.CodGrupo8Column) = value
            End Set
        End Property

        Public Property NivelPlato8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu.NivelPlato8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NivelPlato8' in table 'DefinicionMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu.NivelPlato8Column) = value
            End Set
        End Property

        Public Property Descripcion8() As String
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu.Descripcion8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion8' in table 'DefinicionMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu.Descripcion8Column) = value
            End Set
        End Property

        Public Property CodGrupo9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu.CodGrupo9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodGrupo9' in table 'DefinicionMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu.CodGrupo9Column) = value
            End Set
        End Property

        Public Property NivelPlato9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu.NivelPlato9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NivelPlato9' in table 'DefinicionMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu.NivelPlato9Column) = value
            End Set
        End Property

        Public Property Descripcion9() As String
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu.Descripcion9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion9' in table 'DefinicionMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu.Descripcion9Column) = value
            End Set
        End Property

        Public Property ModoEnvioCocina() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu.ModoEnvioCocinaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModoEnvioCocina' in table 'DefinicionMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu.ModoEnvioCocinaColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDefinicionMenu.DescripcionColumn)
        End Function
    End Class

    Public Class DefinicionMenuRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DefinicionMenuRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DefinicionMenuRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DefinicionMenuRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class DefinicionMenu_PlatosDataTable
        Inherits Global.System.Data.TypedTableBase(Of DefinicionMenu_PlatosRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnIndexGrupo As Global.System.Data.DataColumn

        Private columnCodPLU As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnSuplemento1 As Global.System.Data.DataColumn

        Private columnSuplemento2 As Global.System.Data.DataColumn

        Private columnSuplemento3 As Global.System.Data.DataColumn

        Private columnSuplemento4 As Global.System.Data.DataColumn

        Private columnSuplemento5 As Global.System.Data.DataColumn

        Private columnDescripcionIdioma2 As Global.System.Data.DataColumn

        Private columnDescripcionIdioma3 As Global.System.Data.DataColumn

        Private columnDescripcionIdioma4 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DefinicionMenu_Platos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property IndexGrupoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndexGrupo
            End Get
        End Property

        Public ReadOnly Property CodPLUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodPLU
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property Suplemento1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuplemento1
            End Get
        End Property

        Public ReadOnly Property Suplemento2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuplemento2
            End Get
        End Property

        Public ReadOnly Property Suplemento3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuplemento3
            End Get
        End Property

        Public ReadOnly Property Suplemento4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuplemento4
            End Get
        End Property

        Public ReadOnly Property Suplemento5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuplemento5
            End Get
        End Property

        Public ReadOnly Property DescripcionIdioma2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcionIdioma2
            End Get
        End Property

        Public ReadOnly Property DescripcionIdioma3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcionIdioma3
            End Get
        End Property

        Public ReadOnly Property DescripcionIdioma4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcionIdioma4
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DefinicionMenu_PlatosRow
            Get
                Return CType(Me.Rows(index),DefinicionMenu_PlatosRow)
            End Get
        End Property

        Public Event DefinicionMenu_PlatosRowChanging As DefinicionMenu_PlatosRowChangeEventHandler

        Public Event DefinicionMenu_PlatosRowChanged As DefinicionMenu_PlatosRowChangeEventHandler

        Public Event DefinicionMenu_PlatosRowDeleting As DefinicionMenu_PlatosRowChangeEventHandler

        Public Event DefinicionMenu_PlatosRowDeleted As DefinicionMenu_PlatosRowChangeEventHandler

        Public Overloads Sub AddDefinicionMenu_PlatosRow(ByVal row As DefinicionMenu_PlatosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDefinicionMenu_PlatosRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal IndexGrupo As Decimal, ByVal CodPLU As Decimal, ByVal Descripcion As String, ByVal Suplemento1 As Decimal, ByVal Suplemento2 As Decimal, ByVal Suplemento3 As Decimal, ByVal Suplemento4 As Decimal, ByVal Suplemento5 As Decimal, ByVal DescripcionIdioma2 As String, ByVal DescripcionIdioma3 As String, ByVal DescripcionIdioma4 As String) As DefinicionMenu_PlatosRow
            Dim rowDefinicionMenu_PlatosRow As DefinicionMenu_PlatosRow = CType(Me.NewRow,DefinicionMenu_PlatosRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, IndexGrupo, CodPLU, Descripcion, Suplemento1, Suplemento2, Suplemento3, Suplemento4, Suplemento5, DescripcionIdioma2, DescripcionIdioma3, DescripcionIdioma4}
            rowDefinicionMenu_PlatosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDefinicionMenu_PlatosRow)
            Return rowDefinicionMenu_PlatosRow
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As DefinicionMenu_PlatosRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),DefinicionMenu_PlatosRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DefinicionMenu_PlatosDataTable = CType(MyBase.Clone,DefinicionMenu_PlatosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DefinicionMenu_PlatosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnIndexGrupo = MyBase.Columns("IndexGrupo")
            Me.columnCodPLU = MyBase.Columns("CodPLU")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnSuplemento1 = MyBase.Columns("Suplemento1")
            Me.columnSuplemento2 = MyBase.Columns("Suplemento2")
            Me.columnSuplemento3 = MyBase.Columns("Suplemento3")
            Me.columnSuplemento4 = MyBase.Columns("Suplemento4")
            Me.columnSuplemento5 = MyBase.Columns("Suplemento5")
            Me.columnDescripcionIdioma2 = MyBase.Columns("DescripcionIdioma2")
            Me.columnDescripcionIdioma3 = MyBase.Columns("DescripcionIdioma3")
            Me.columnDescripcionIdioma4 = MyBase.Columns("DescripcionIdioma4")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnIndexGrupo = New Global.System.Data.DataColumn("IndexGrupo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndexGrupo)
            Me.columnCodPLU = New Global.System.Data.DataColumn("CodPLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodPLU)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnSuplemento1 = New Global.System.Data.DataColumn("Suplemento1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuplemento1)
            Me.columnSuplemento2 = New Global.System.Data.DataColumn("Suplemento2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuplemento2)
            Me.columnSuplemento3 = New Global.System.Data.DataColumn("Suplemento3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuplemento3)
            Me.columnSuplemento4 = New Global.System.Data.DataColumn("Suplemento4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuplemento4)
            Me.columnSuplemento5 = New Global.System.Data.DataColumn("Suplemento5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuplemento5)
            Me.columnDescripcionIdioma2 = New Global.System.Data.DataColumn("DescripcionIdioma2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcionIdioma2)
            Me.columnDescripcionIdioma3 = New Global.System.Data.DataColumn("DescripcionIdioma3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcionIdioma3)
            Me.columnDescripcionIdioma4 = New Global.System.Data.DataColumn("DescripcionIdioma4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcionIdioma4)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewDefinicionMenu_PlatosRow() As DefinicionMenu_PlatosRow
            Return CType(Me.NewRow,DefinicionMenu_PlatosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DefinicionMenu_PlatosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DefinicionMenu_PlatosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DefinicionMenu_PlatosRowChanged(Me, New DefinicionMenu_PlatosRowChangeEvent(CType(e.Row,DefinicionMenu_PlatosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DefinicionMenu_PlatosRowChanging(Me, New DefinicionMenu_PlatosRowChangeEvent(CType(e.Row,DefinicionMenu_PlatosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DefinicionMenu_PlatosRowDeleted(Me, New DefinicionMenu_PlatosRowChangeEvent(CType(e.Row,DefinicionMenu_PlatosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DefinicionMenu_PlatosRowDeleting(Me, New DefinicionMenu_PlatosRowChangeEvent(CType(e.Row,DefinicionMenu_PlatosRow), e.Action))
        End Sub

        Public Sub RemoveDefinicionMenu_PlatosRow(ByVal row As DefinicionMenu_PlatosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DefinicionMenu_PlatosRow
        Inherits Global.System.Data.DataRow

        Private tableDefinicionMenu_Platos As DefinicionMenu_PlatosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDefinicionMenu_Platos = CType(Me.Table,DefinicionMenu_PlatosDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu_Platos.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'DefinicionMenu_Platos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu_Platos.CodigoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu_Platos.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'DefinicionMenu_Platos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu_Platos.LineaColumn) = value
            End Set
        End Property

        Public Property IndexGrupo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu_Platos.IndexGrupoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IndexGrupo' in table 'DefinicionMenu_Platos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu_Platos.IndexGrupoColumn) = value
            End Set
        End Property

        Public Property CodPLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu_Platos.CodPLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodPLU' in table 'DefinicionMenu_Platos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu_Platos.CodPLUColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu_Platos.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DefinicionMenu_Platos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu_Platos.DescripcionColumn) = value
            End Set
        End Property

        Public Property Suplemento1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu_Platos.Suplemento1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Suplemento1' in table 'DefinicionMenu_Platos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu_Platos.Suplemento1Column) = value
            End Set
        End Property

        Public Property Suplemento2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu_Platos.Suplemento2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Suplemento2' in table 'DefinicionMenu_Platos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu_Platos.Suplemento2Column) = value
            End Set
        End Property

        Public Property Suplemento3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu_Platos.Suplemento3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Suplemento3' in table 'DefinicionMenu_Platos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu_Platos.Suplemento3Column) = value
            End Set
        End Property

        Public Property Suplemento4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu_Platos.Suplemento4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Suplemento4' in table 'DefinicionMenu_Platos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu_Platos.Suplemento4Column) = value
            End Set
        End Property

        Public Property Suplemento5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu_Platos.Suplemento5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Suplemento5' in table 'DefinicionMenu_Platos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu_Platos.Suplemento5Column) = value
            End Set
        End Property

        Public Property DescripcionIdioma2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu_Platos.DescripcionIdioma2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescripcionIdioma2' in table 'DefinicionMenu_Platos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu_Platos.DescripcionIdioma2Column) = value
            End Set
        End Property

        Public Property DescripcionIdioma3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu_Platos.DescripcionIdioma3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescripcionIdioma3' in table 'DefinicionMenu_Platos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu_Platos.DescripcionIdioma3Column) = value
            End Set
        End Property

        Public Property DescripcionIdioma4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionMenu_Platos.DescripcionIdioma4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescripcionIdioma4' in table 'DefinicionMenu_Platos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionMenu_Platos.DescripcionIdioma4Column) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDefinicionMenu_Platos.DescripcionColumn)
        End Function
    End Class

    Public Class DefinicionMenu_PlatosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DefinicionMenu_PlatosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DefinicionMenu_PlatosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DefinicionMenu_PlatosRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
