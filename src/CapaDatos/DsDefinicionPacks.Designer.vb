Option Strict Off
Option Explicit On

' Typed DataSet DsDefinicionPacks: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsDefinicionPacks
    Inherits Global.System.Data.DataSet

    Private tableDefinicionPacks As DefinicionPacksDataTable

    Private tableDefinicionPacks_Lineas As DefinicionPacks_LineasDataTable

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
    Public ReadOnly Property DefinicionPacks() As DefinicionPacksDataTable
        Get
            Return Me.tableDefinicionPacks
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DefinicionPacks_Lineas() As DefinicionPacks_LineasDataTable
        Get
            Return Me.tableDefinicionPacks_Lineas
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
        Dim cln As DsDefinicionPacks = CType(MyBase.Clone,DsDefinicionPacks)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDefinicionPacks = CType(MyBase.Tables("DefinicionPacks"),DefinicionPacksDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDefinicionPacks) Is Nothing) Then
                Me.tableDefinicionPacks.InitVars
            End If
        End If
        Me.tableDefinicionPacks_Lineas = CType(MyBase.Tables("DefinicionPacks_Lineas"),DefinicionPacks_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDefinicionPacks_Lineas) Is Nothing) Then
                Me.tableDefinicionPacks_Lineas.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsDefinicionPacks"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsDefinicionPacks.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDefinicionPacks = New DefinicionPacksDataTable()
        MyBase.Tables.Add(Me.tableDefinicionPacks)
        Me.tableDefinicionPacks_Lineas = New DefinicionPacks_LineasDataTable()
        MyBase.Tables.Add(Me.tableDefinicionPacks_Lineas)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub DefinicionPacksRowChangeEventHandler(ByVal sender As Object, ByVal e As DefinicionPacksRowChangeEvent)

    Public Delegate Sub DefinicionPacks_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As DefinicionPacks_LineasRowChangeEvent)

    Partial Public Class DefinicionPacksDataTable
        Inherits Global.System.Data.TypedTableBase(Of DefinicionPacksRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnElementos_Grupo1 As Global.System.Data.DataColumn

        Private columnElementos_Grupo2 As Global.System.Data.DataColumn

        Private columnElementos_Grupo3 As Global.System.Data.DataColumn

        Private columnElementos_Grupo4 As Global.System.Data.DataColumn

        Private columnElementos_Grupo5 As Global.System.Data.DataColumn

        Private columnElementos_Grupo6 As Global.System.Data.DataColumn

        Private columnPrecioFijo_SumasPrecio As Global.System.Data.DataColumn

        Private columnTipo_Precio As Global.System.Data.DataColumn

        Private columnNombre_Grupo1 As Global.System.Data.DataColumn

        Private columnNombre_Grupo2 As Global.System.Data.DataColumn

        Private columnNombre_Grupo3 As Global.System.Data.DataColumn

        Private columnNombre_Grupo4 As Global.System.Data.DataColumn

        Private columnNombre_Grupo5 As Global.System.Data.DataColumn

        Private columnNombre_Grupo6 As Global.System.Data.DataColumn

        Private columnObligatoriedadUnElem_Grupo1 As Global.System.Data.DataColumn

        Private columnObligatoriedadUnElem_Grupo2 As Global.System.Data.DataColumn

        Private columnObligatoriedadUnElem_Grupo3 As Global.System.Data.DataColumn

        Private columnObligatoriedadUnElem_Grupo4 As Global.System.Data.DataColumn

        Private columnObligatoriedadUnElem_Grupo5 As Global.System.Data.DataColumn

        Private columnObligatoriedadUnElem_Grupo6 As Global.System.Data.DataColumn

        Private columnAplicar_MinMax_PLU_EnVending As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DefinicionPacks"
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

        Public ReadOnly Property Elementos_Grupo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnElementos_Grupo1
            End Get
        End Property

        Public ReadOnly Property Elementos_Grupo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnElementos_Grupo2
            End Get
        End Property

        Public ReadOnly Property Elementos_Grupo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnElementos_Grupo3
            End Get
        End Property

        Public ReadOnly Property Elementos_Grupo4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnElementos_Grupo4
            End Get
        End Property

        Public ReadOnly Property Elementos_Grupo5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnElementos_Grupo5
            End Get
        End Property

        Public ReadOnly Property Elementos_Grupo6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnElementos_Grupo6
            End Get
        End Property

        Public ReadOnly Property PrecioFijo_SumasPrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioFijo_SumasPrecio
            End Get
        End Property

        Public ReadOnly Property Tipo_PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Precio
            End Get
        End Property

        Public ReadOnly Property Nombre_Grupo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Grupo1
            End Get
        End Property

        Public ReadOnly Property Nombre_Grupo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Grupo2
            End Get
        End Property

        Public ReadOnly Property Nombre_Grupo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Grupo3
            End Get
        End Property

        Public ReadOnly Property Nombre_Grupo4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Grupo4
            End Get
        End Property

        Public ReadOnly Property Nombre_Grupo5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Grupo5
            End Get
        End Property

        Public ReadOnly Property Nombre_Grupo6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Grupo6
            End Get
        End Property

        Public ReadOnly Property ObligatoriedadUnElem_Grupo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnObligatoriedadUnElem_Grupo1
            End Get
        End Property

        Public ReadOnly Property ObligatoriedadUnElem_Grupo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnObligatoriedadUnElem_Grupo2
            End Get
        End Property

        Public ReadOnly Property ObligatoriedadUnElem_Grupo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnObligatoriedadUnElem_Grupo3
            End Get
        End Property

        Public ReadOnly Property ObligatoriedadUnElem_Grupo4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnObligatoriedadUnElem_Grupo4
            End Get
        End Property

        Public ReadOnly Property ObligatoriedadUnElem_Grupo5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnObligatoriedadUnElem_Grupo5
            End Get
        End Property

        Public ReadOnly Property ObligatoriedadUnElem_Grupo6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnObligatoriedadUnElem_Grupo6
            End Get
        End Property

        Public ReadOnly Property Aplicar_MinMax_PLU_EnVendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAplicar_MinMax_PLU_EnVending
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DefinicionPacksRow
            Get
                Return CType(Me.Rows(index),DefinicionPacksRow)
            End Get
        End Property

        Public Event DefinicionPacksRowChanging As DefinicionPacksRowChangeEventHandler

        Public Event DefinicionPacksRowChanged As DefinicionPacksRowChangeEventHandler

        Public Event DefinicionPacksRowDeleting As DefinicionPacksRowChangeEventHandler

        Public Event DefinicionPacksRowDeleted As DefinicionPacksRowChangeEventHandler

        Public Overloads Sub AddDefinicionPacksRow(ByVal row As DefinicionPacksRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDefinicionPacksRow(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Elementos_Grupo1 As Decimal, ByVal Elementos_Grupo2 As Decimal, ByVal Elementos_Grupo3 As Decimal, ByVal Elementos_Grupo4 As Decimal, ByVal Elementos_Grupo5 As Decimal, ByVal Elementos_Grupo6 As Decimal, ByVal PrecioFijo_SumasPrecio As Decimal, ByVal Tipo_Precio As Decimal, ByVal Nombre_Grupo1 As String, ByVal Nombre_Grupo2 As String, ByVal Nombre_Grupo3 As String, ByVal Nombre_Grupo4 As String, ByVal Nombre_Grupo5 As String, ByVal Nombre_Grupo6 As String, ByVal ObligatoriedadUnElem_Grupo1 As Boolean, ByVal ObligatoriedadUnElem_Grupo2 As Boolean, ByVal ObligatoriedadUnElem_Grupo3 As Boolean, ByVal ObligatoriedadUnElem_Grupo4 As Boolean, ByVal ObligatoriedadUnElem_Grupo5 As Boolean, ByVal ObligatoriedadUnElem_Grupo6 As Boolean, ByVal Aplicar_MinMax_PLU_EnVending As Boolean) As DefinicionPacksRow
            Dim rowDefinicionPacksRow As DefinicionPacksRow = CType(Me.NewRow,DefinicionPacksRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, Elementos_Grupo1, Elementos_Grupo2, Elementos_Grupo3, Elementos_Grupo4, Elementos_Grupo5, Elementos_Grupo6, PrecioFijo_SumasPrecio, Tipo_Precio, Nombre_Grupo1, Nombre_Grupo2, Nombre_Grupo3, Nombre_Grupo4, Nombre_Grupo5, Nombre_Grupo6, ObligatoriedadUnElem_Grupo1, ObligatoriedadUnElem_Grupo2, ObligatoriedadUnElem_Grupo3, ObligatoriedadUnElem_Grupo4, ObligatoriedadUnElem_Grupo5, ObligatoriedadUnElem_Grupo6, Aplicar_MinMax_PLU_EnVending}
            rowDefinicionPacksRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDefinicionPacksRow)
            Return rowDefinicionPacksRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As DefinicionPacksRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),DefinicionPacksRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DefinicionPacksDataTable = CType(MyBase.Clone,DefinicionPacksDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DefinicionPacksDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnElementos_Grupo1 = MyBase.Columns("Elementos_Grupo1")
            Me.columnElementos_Grupo2 = MyBase.Columns("Elementos_Grupo2")
            Me.columnElementos_Grupo3 = MyBase.Columns("Elementos_Grupo3")
            Me.columnElementos_Grupo4 = MyBase.Columns("Elementos_Grupo4")
            Me.columnElementos_Grupo5 = MyBase.Columns("Elementos_Grupo5")
            Me.columnElementos_Grupo6 = MyBase.Columns("Elementos_Grupo6")
            Me.columnPrecioFijo_SumasPrecio = MyBase.Columns("PrecioFijo_SumasPrecio")
            Me.columnTipo_Precio = MyBase.Columns("Tipo_Precio")
            Me.columnNombre_Grupo1 = MyBase.Columns("Nombre_Grupo1")
            Me.columnNombre_Grupo2 = MyBase.Columns("Nombre_Grupo2")
            Me.columnNombre_Grupo3 = MyBase.Columns("Nombre_Grupo3")
            Me.columnNombre_Grupo4 = MyBase.Columns("Nombre_Grupo4")
            Me.columnNombre_Grupo5 = MyBase.Columns("Nombre_Grupo5")
            Me.columnNombre_Grupo6 = MyBase.Columns("Nombre_Grupo6")
            Me.columnObligatoriedadUnElem_Grupo1 = MyBase.Columns("ObligatoriedadUnElem_Grupo1")
            Me.columnObligatoriedadUnElem_Grupo2 = MyBase.Columns("ObligatoriedadUnElem_Grupo2")
            Me.columnObligatoriedadUnElem_Grupo3 = MyBase.Columns("ObligatoriedadUnElem_Grupo3")
            Me.columnObligatoriedadUnElem_Grupo4 = MyBase.Columns("ObligatoriedadUnElem_Grupo4")
            Me.columnObligatoriedadUnElem_Grupo5 = MyBase.Columns("ObligatoriedadUnElem_Grupo5")
            Me.columnObligatoriedadUnElem_Grupo6 = MyBase.Columns("ObligatoriedadUnElem_Grupo6")
            Me.columnAplicar_MinMax_PLU_EnVending = MyBase.Columns("Aplicar_MinMax_PLU_EnVending")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnElementos_Grupo1 = New Global.System.Data.DataColumn("Elementos_Grupo1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElementos_Grupo1)
            Me.columnElementos_Grupo2 = New Global.System.Data.DataColumn("Elementos_Grupo2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElementos_Grupo2)
            Me.columnElementos_Grupo3 = New Global.System.Data.DataColumn("Elementos_Grupo3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElementos_Grupo3)
            Me.columnElementos_Grupo4 = New Global.System.Data.DataColumn("Elementos_Grupo4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElementos_Grupo4)
            Me.columnElementos_Grupo5 = New Global.System.Data.DataColumn("Elementos_Grupo5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElementos_Grupo5)
            Me.columnElementos_Grupo6 = New Global.System.Data.DataColumn("Elementos_Grupo6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElementos_Grupo6)
            Me.columnPrecioFijo_SumasPrecio = New Global.System.Data.DataColumn("PrecioFijo_SumasPrecio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioFijo_SumasPrecio)
            Me.columnTipo_Precio = New Global.System.Data.DataColumn("Tipo_Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Precio)
            Me.columnNombre_Grupo1 = New Global.System.Data.DataColumn("Nombre_Grupo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Grupo1)
            Me.columnNombre_Grupo2 = New Global.System.Data.DataColumn("Nombre_Grupo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Grupo2)
            Me.columnNombre_Grupo3 = New Global.System.Data.DataColumn("Nombre_Grupo3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Grupo3)
            Me.columnNombre_Grupo4 = New Global.System.Data.DataColumn("Nombre_Grupo4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Grupo4)
            Me.columnNombre_Grupo5 = New Global.System.Data.DataColumn("Nombre_Grupo5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Grupo5)
            Me.columnNombre_Grupo6 = New Global.System.Data.DataColumn("Nombre_Grupo6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Grupo6)
            Me.columnObligatoriedadUnElem_Grupo1 = New Global.System.Data.DataColumn("ObligatoriedadUnElem_Grupo1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObligatoriedadUnElem_Grupo1)
            Me.columnObligatoriedadUnElem_Grupo2 = New Global.System.Data.DataColumn("ObligatoriedadUnElem_Grupo2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObligatoriedadUnElem_Grupo2)
            Me.columnObligatoriedadUnElem_Grupo3 = New Global.System.Data.DataColumn("ObligatoriedadUnElem_Grupo3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObligatoriedadUnElem_Grupo3)
            Me.columnObligatoriedadUnElem_Grupo4 = New Global.System.Data.DataColumn("ObligatoriedadUnElem_Grupo4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObligatoriedadUnElem_Grupo4)
            Me.columnObligatoriedadUnElem_Grupo5 = New Global.System.Data.DataColumn("ObligatoriedadUnElem_Grupo5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObligatoriedadUnElem_Grupo5)
            Me.columnObligatoriedadUnElem_Grupo6 = New Global.System.Data.DataColumn("ObligatoriedadUnElem_Grupo6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObligatoriedadUnElem_Grupo6)
            Me.columnAplicar_MinMax_PLU_EnVending = New Global.System.Data.DataColumn("Aplicar_MinMax_PLU_EnVending", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAplicar_MinMax_PLU_EnVending)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewDefinicionPacksRow() As DefinicionPacksRow
            Return CType(Me.NewRow,DefinicionPacksRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DefinicionPacksRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DefinicionPacksRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DefinicionPacksRowChanged(Me, New DefinicionPacksRowChangeEvent(CType(e.Row,DefinicionPacksRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DefinicionPacksRowChanging(Me, New DefinicionPacksRowChangeEvent(CType(e.Row,DefinicionPacksRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DefinicionPacksRowDeleted(Me, New DefinicionPacksRowChangeEvent(CType(e.Row,DefinicionPacksRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DefinicionPacksRowDeleting(Me, New DefinicionPacksRowChangeEvent(CType(e.Row,DefinicionPacksRow), e.Action))
        End Sub

        Public Sub RemoveDefinicionPacksRow(ByVal row As DefinicionPacksRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DefinicionPacksRow
        Inherits Global.System.Data.DataRow

        Private tableDefinicionPacks As DefinicionPacksDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDefinicionPacks = CType(Me.Table,DefinicionPacksDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionPacks.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'DefinicionPacks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionPacks.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionPacks.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DefinicionPacks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionPacks.DescripcionColumn) = value
            End Set
        End Property

        Public Property Elementos_Grupo1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionPacks.Elementos_Grupo1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Elementos_Grupo1' in table 'DefinicionPacks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionPacks.Elementos_Grupo1Column) = value
            End Set
        End Property

        Public Property Elementos_Grupo2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionPacks.Elementos_Grupo2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Elementos_Grupo2' in table 'DefinicionPacks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionPacks.Elementos_Grupo2Column) = value
            End Set
        End Property

        Public Property Elementos_Grupo3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionPacks.Elementos_Grupo3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Elementos_Grupo3' in table 'DefinicionPacks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionPacks.Elementos_Grupo3Column) = value
            End Set
        End Property

        Public Property Elementos_Grupo4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionPacks.Elementos_Grupo4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Elementos_Grupo4' in table 'DefinicionPacks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionPacks.Elementos_Grupo4Column) = value
            End Set
        End Property

        Public Property Elementos_Grupo5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionPacks.Elementos_Grupo5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Elementos_Grupo5' in table 'DefinicionPacks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionPacks.Elementos_Grupo5Column) = value
            End Set
        End Property

        Public Property Elementos_Grupo6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionPacks.Elementos_Grupo6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Elementos_Grupo6' in table 'DefinicionPacks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionPacks.Elementos_Grupo6Column) = value
            End Set
        End Property

        Public Property PrecioFijo_SumasPrecio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionPacks.PrecioFijo_SumasPrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrecioFijo_SumasPrecio' in table 'DefinicionPacks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionPacks.PrecioFijo_SumasPrecioColumn) = value
            End Set
        End Property

        Public Property Tipo_Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionPacks.Tipo_PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Precio' in table 'DefinicionPacks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionPacks.Tipo_PrecioColumn) = value
            End Set
        End Property

        Public Property Nombre_Grupo1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionPacks.Nombre_Grupo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Grupo1' in table 'DefinicionPacks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionPacks.Nombre_Grupo1Column) = value
            End Set
        End Property

        Public Property Nombre_Grupo2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionPacks.Nombre_Grupo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Grupo2' in table 'DefinicionPacks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionPacks.Nombre_Grupo2Column) = value
            End Set
        End Property

        Public Property Nombre_Grupo3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionPacks.Nombre_Grupo3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Grupo3' in table 'DefinicionPacks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionPacks.Nombre_Grupo3Column) = value
            End Set
        End Property

        Public Property Nombre_Grupo4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionPacks.Nombre_Grupo4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Grupo4' in table 'DefinicionPacks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionPacks.Nombre_Grupo4Column) = value
            End Set
        End Property

        Public Property Nombre_Grupo5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionPacks.Nombre_Grupo5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Grupo5' in table 'DefinicionPacks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionPacks.Nombre_Grupo5Column) = value
            End Set
        End Property

        Public Property Nombre_Grupo6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionPacks.Nombre_Grupo6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Grupo6' in table 'DefinicionPacks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionPacks.Nombre_Grupo6Column) = value
            End Set
        End Property

        Public Property ObligatoriedadUnElem_Grupo1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionPacks.ObligatoriedadUnElem_Grupo1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ObligatoriedadUnElem_Grupo1' in table 'DefinicionPacks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionPacks.ObligatoriedadUnElem_Grupo1Column) = value
            End Set
        End Property

        Public Property ObligatoriedadUnElem_Grupo2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionPacks.ObligatoriedadUnElem_Grupo2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ObligatoriedadUnElem_Grupo2' in table 'DefinicionPacks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionPacks.ObligatoriedadUnElem_Grupo2Column) = value
            End Set
        End Property

        Public Property ObligatoriedadUnElem_Grupo3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionPacks.ObligatoriedadUnElem_Grupo3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ObligatoriedadUnElem_Grupo3' in table 'DefinicionPacks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionPacks.ObligatoriedadUnElem_Grupo3Column) = value
            End Set
        End Property

        Public Property ObligatoriedadUnElem_Grupo4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionPacks.ObligatoriedadUnElem_Grupo4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ObligatoriedadUnElem_Grupo4' in table 'DefinicionPacks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionPacks.ObligatoriedadUnElem_Grupo4Column) = value
            End Set
        End Property

        Public Property ObligatoriedadUnElem_Grupo5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionPacks.ObligatoriedadUnElem_Grupo5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ObligatoriedadUnElem_Grupo5' in table 'DefinicionPacks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionPacks.ObligatoriedadUnElem_Grupo5Column) = value
            End Set
        End Property

        Public Property ObligatoriedadUnElem_Grupo6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionPacks.ObligatoriedadUnElem_Grupo6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ObligatoriedadUnElem_Grupo6' in table 'DefinicionPacks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionPacks.ObligatoriedadUnElem_Grupo6Column) = value
            End Set
        End Property

        Public Property Aplicar_MinMax_PLU_EnVending() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionPacks.Aplicar_MinMax_PLU_EnVendingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aplicar_MinMax_PLU_EnVending' in table 'DefinicionPacks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionPacks.Aplicar_MinMax_PLU_EnVendingColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDefinicionPacks.DescripcionColumn)
        End Function

        Public Function IsTipo_PrecioNull() As Boolean
            Return Me.IsNull(Me.tableDefinicionPacks.Tipo_PrecioColumn)
        End Function
    End Class

    Public Class DefinicionPacksRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DefinicionPacksRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DefinicionPacksRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DefinicionPacksRow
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

    Partial Public Class DefinicionPacks_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of DefinicionPacks_LineasRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnIndice_Grupo As Global.System.Data.DataColumn

        Private columnCodigo_Departamento As Global.System.Data.DataColumn

        Private columnCodigo_Articulo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnElementos_Minimos As Global.System.Data.DataColumn

        Private columnElementos_Maximos As Global.System.Data.DataColumn

        Private columnAplicar_Precio As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DefinicionPacks_Lineas"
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

        Public ReadOnly Property Indice_GrupoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndice_Grupo
            End Get
        End Property

        Public ReadOnly Property Codigo_DepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Departamento
            End Get
        End Property

        Public ReadOnly Property Codigo_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Articulo
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property Elementos_MinimosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnElementos_Minimos
            End Get
        End Property

        Public ReadOnly Property Elementos_MaximosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnElementos_Maximos
            End Get
        End Property

        Public ReadOnly Property Aplicar_PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAplicar_Precio
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DefinicionPacks_LineasRow
            Get
                Return CType(Me.Rows(index),DefinicionPacks_LineasRow)
            End Get
        End Property

        Public Event DefinicionPacks_LineasRowChanging As DefinicionPacks_LineasRowChangeEventHandler

        Public Event DefinicionPacks_LineasRowChanged As DefinicionPacks_LineasRowChangeEventHandler

        Public Event DefinicionPacks_LineasRowDeleting As DefinicionPacks_LineasRowChangeEventHandler

        Public Event DefinicionPacks_LineasRowDeleted As DefinicionPacks_LineasRowChangeEventHandler

        Public Overloads Sub AddDefinicionPacks_LineasRow(ByVal row As DefinicionPacks_LineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDefinicionPacks_LineasRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Indice_Grupo As Decimal, ByVal Codigo_Departamento As Decimal, ByVal Codigo_Articulo As Decimal, ByVal Descripcion As String, ByVal Elementos_Minimos As Decimal, ByVal Elementos_Maximos As Decimal, ByVal Aplicar_Precio As Boolean) As DefinicionPacks_LineasRow
            Dim rowDefinicionPacks_LineasRow As DefinicionPacks_LineasRow = CType(Me.NewRow,DefinicionPacks_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Indice_Grupo, Codigo_Departamento, Codigo_Articulo, Descripcion, Elementos_Minimos, Elementos_Maximos, Aplicar_Precio}
            rowDefinicionPacks_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDefinicionPacks_LineasRow)
            Return rowDefinicionPacks_LineasRow
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As DefinicionPacks_LineasRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),DefinicionPacks_LineasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DefinicionPacks_LineasDataTable = CType(MyBase.Clone,DefinicionPacks_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DefinicionPacks_LineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnIndice_Grupo = MyBase.Columns("Indice_Grupo")
            Me.columnCodigo_Departamento = MyBase.Columns("Codigo_Departamento")
            Me.columnCodigo_Articulo = MyBase.Columns("Codigo_Articulo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnElementos_Minimos = MyBase.Columns("Elementos_Minimos")
            Me.columnElementos_Maximos = MyBase.Columns("Elementos_Maximos")
            Me.columnAplicar_Precio = MyBase.Columns("Aplicar_Precio")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnIndice_Grupo = New Global.System.Data.DataColumn("Indice_Grupo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndice_Grupo)
            Me.columnCodigo_Departamento = New Global.System.Data.DataColumn("Codigo_Departamento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Departamento)
            Me.columnCodigo_Articulo = New Global.System.Data.DataColumn("Codigo_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Articulo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnElementos_Minimos = New Global.System.Data.DataColumn("Elementos_Minimos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElementos_Minimos)
            Me.columnElementos_Maximos = New Global.System.Data.DataColumn("Elementos_Maximos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElementos_Maximos)
            Me.columnAplicar_Precio = New Global.System.Data.DataColumn("Aplicar_Precio", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAplicar_Precio)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewDefinicionPacks_LineasRow() As DefinicionPacks_LineasRow
            Return CType(Me.NewRow,DefinicionPacks_LineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DefinicionPacks_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DefinicionPacks_LineasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DefinicionPacks_LineasRowChanged(Me, New DefinicionPacks_LineasRowChangeEvent(CType(e.Row,DefinicionPacks_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DefinicionPacks_LineasRowChanging(Me, New DefinicionPacks_LineasRowChangeEvent(CType(e.Row,DefinicionPacks_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DefinicionPacks_LineasRowDeleted(Me, New DefinicionPacks_LineasRowChangeEvent(CType(e.Row,DefinicionPacks_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DefinicionPacks_LineasRowDeleting(Me, New DefinicionPacks_LineasRowChangeEvent(CType(e.Row,DefinicionPacks_LineasRow), e.Action))
        End Sub

        Public Sub RemoveDefinicionPacks_LineasRow(ByVal row As DefinicionPacks_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DefinicionPacks_LineasRow
        Inherits Global.System.Data.DataRow

        Private tableDefinicionPacks_Lineas As DefinicionPacks_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDefinicionPacks_Lineas = CType(Me.Table,DefinicionPacks_LineasDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionPacks_Lineas.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'DefinicionPacks_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionPacks_Lineas.CodigoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionPacks_Lineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'DefinicionPacks_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionPacks_Lineas.LineaColumn) = value
            End Set
        End Property

        Public Property Indice_Grupo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionPacks_Lineas.Indice_GrupoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Indice_Grupo' in table 'DefinicionPacks_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionPacks_Lineas.Indice_GrupoColumn) = value
            End Set
        End Property

        Public Property Codigo_Departamento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionPacks_Lineas.Codigo_DepartamentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Departamento' in table 'DefinicionPacks_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionPacks_Lineas.Codigo_DepartamentoColumn) = value
            End Set
        End Property

        Public Property Codigo_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionPacks_Lineas.Codigo_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Articulo' in table 'DefinicionPacks_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionPacks_Lineas.Codigo_ArticuloColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionPacks_Lineas.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DefinicionPacks_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionPacks_Lineas.DescripcionColumn) = value
            End Set
        End Property

        Public Property Elementos_Minimos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionPacks_Lineas.Elementos_MinimosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Elementos_Minimos' in table 'DefinicionPacks_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionPacks_Lineas.Elementos_MinimosColumn) = value
            End Set
        End Property

        Public Property Elementos_Maximos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionPacks_Lineas.Elementos_MaximosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Elementos_Maximos' in table 'DefinicionPacks_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionPacks_Lineas.Elementos_MaximosColumn) = value
            End Set
        End Property

        Public Property Aplicar_Precio() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionPacks_Lineas.Aplicar_PrecioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aplicar_Precio' in table 'DefinicionPacks_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionPacks_Lineas.Aplicar_PrecioColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDefinicionPacks_Lineas.DescripcionColumn)
        End Function
    End Class

    Public Class DefinicionPacks_LineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DefinicionPacks_LineasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DefinicionPacks_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DefinicionPacks_LineasRow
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
