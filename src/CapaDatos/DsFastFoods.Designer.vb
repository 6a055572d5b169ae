Option Strict Off
Option Explicit On

' Typed DataSet DsFastFoods: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsFastFoods
    Inherits Global.System.Data.DataSet

    Private tableDefinicionFastFood As DefinicionFastFoodDataTable

    Private tableDefinicionFastFood_Lineas As DefinicionFastFood_LineasDataTable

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
    Public ReadOnly Property DefinicionFastFood() As DefinicionFastFoodDataTable
        Get
            Return Me.tableDefinicionFastFood
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DefinicionFastFood_Lineas() As DefinicionFastFood_LineasDataTable
        Get
            Return Me.tableDefinicionFastFood_Lineas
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
        Dim cln As DsFastFoods = CType(MyBase.Clone,DsFastFoods)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDefinicionFastFood = CType(MyBase.Tables("DefinicionFastFood"),DefinicionFastFoodDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDefinicionFastFood) Is Nothing) Then
                Me.tableDefinicionFastFood.InitVars
            End If
        End If
        Me.tableDefinicionFastFood_Lineas = CType(MyBase.Tables("DefinicionFastFood_Lineas"),DefinicionFastFood_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDefinicionFastFood_Lineas) Is Nothing) Then
                Me.tableDefinicionFastFood_Lineas.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsFastFoods"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsFastFoods.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDefinicionFastFood = New DefinicionFastFoodDataTable()
        MyBase.Tables.Add(Me.tableDefinicionFastFood)
        Me.tableDefinicionFastFood_Lineas = New DefinicionFastFood_LineasDataTable()
        MyBase.Tables.Add(Me.tableDefinicionFastFood_Lineas)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub DefinicionFastFoodRowChangeEventHandler(ByVal sender As Object, ByVal e As DefinicionFastFoodRowChangeEvent)

    Public Delegate Sub DefinicionFastFood_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As DefinicionFastFood_LineasRowChangeEvent)

    Partial Public Class DefinicionFastFoodDataTable
        Inherits Global.System.Data.TypedTableBase(Of DefinicionFastFoodRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnUnidades_eleccion As Global.System.Data.DataColumn

        Private columnLimitar_unidades As Global.System.Data.DataColumn

        Private columnRedondear_precio As Global.System.Data.DataColumn

        Private columnPrecio_base1 As Global.System.Data.DataColumn

        Private columnPrecio_base2 As Global.System.Data.DataColumn

        Private columnPrecio_base3 As Global.System.Data.DataColumn

        Private columnPrecio_base4 As Global.System.Data.DataColumn

        Private columnPrecio_base5 As Global.System.Data.DataColumn

        Private columnAplicarDtoDelArticulo As Global.System.Data.DataColumn

        Private columnCodigo_Perfil As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DefinicionFastFood"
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

        Public ReadOnly Property Unidades_eleccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades_eleccion
            End Get
        End Property

        Public ReadOnly Property Limitar_unidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLimitar_unidades
            End Get
        End Property

        Public ReadOnly Property Redondear_precioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRedondear_precio
            End Get
        End Property

        Public ReadOnly Property Precio_base1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_base1
            End Get
        End Property

        Public ReadOnly Property Precio_base2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_base2
            End Get
        End Property

        Public ReadOnly Property Precio_base3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_base3
            End Get
        End Property

        Public ReadOnly Property Precio_base4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_base4
            End Get
        End Property

        Public ReadOnly Property Precio_base5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_base5
            End Get
        End Property

        Public ReadOnly Property AplicarDtoDelArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAplicarDtoDelArticulo
            End Get
        End Property

        Public ReadOnly Property Codigo_PerfilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Perfil
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DefinicionFastFoodRow
            Get
                Return CType(Me.Rows(index),DefinicionFastFoodRow)
            End Get
        End Property

        Public Event DefinicionFastFoodRowChanging As DefinicionFastFoodRowChangeEventHandler

        Public Event DefinicionFastFoodRowChanged As DefinicionFastFoodRowChangeEventHandler

        Public Event DefinicionFastFoodRowDeleting As DefinicionFastFoodRowChangeEventHandler

        Public Event DefinicionFastFoodRowDeleted As DefinicionFastFoodRowChangeEventHandler

        Public Overloads Sub AddDefinicionFastFoodRow(ByVal row As DefinicionFastFoodRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDefinicionFastFoodRow(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Unidades_eleccion As Decimal, ByVal Limitar_unidades As Boolean, ByVal Redondear_precio As Decimal, ByVal Precio_base1 As Decimal, ByVal Precio_base2 As Decimal, ByVal Precio_base3 As Decimal, ByVal Precio_base4 As Decimal, ByVal Precio_base5 As Decimal, ByVal AplicarDtoDelArticulo As Boolean, ByVal Codigo_Perfil As Decimal) As DefinicionFastFoodRow
            Dim rowDefinicionFastFoodRow As DefinicionFastFoodRow = CType(Me.NewRow,DefinicionFastFoodRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, Unidades_eleccion, Limitar_unidades, Redondear_precio, Precio_base1, Precio_base2, Precio_base3, Precio_base4, Precio_base5, AplicarDtoDelArticulo, Codigo_Perfil}
            rowDefinicionFastFoodRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDefinicionFastFoodRow)
            Return rowDefinicionFastFoodRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As DefinicionFastFoodRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),DefinicionFastFoodRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DefinicionFastFoodDataTable = CType(MyBase.Clone,DefinicionFastFoodDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DefinicionFastFoodDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUnidades_eleccion = MyBase.Columns("Unidades_eleccion")
            Me.columnLimitar_unidades = MyBase.Columns("Limitar_unidades")
            Me.columnRedondear_precio = MyBase.Columns("Redondear_precio")
            Me.columnPrecio_base1 = MyBase.Columns("Precio_base1")
            Me.columnPrecio_base2 = MyBase.Columns("Precio_base2")
            Me.columnPrecio_base3 = MyBase.Columns("Precio_base3")
            Me.columnPrecio_base4 = MyBase.Columns("Precio_base4")
            Me.columnPrecio_base5 = MyBase.Columns("Precio_base5")
            Me.columnAplicarDtoDelArticulo = MyBase.Columns("AplicarDtoDelArticulo")
            Me.columnCodigo_Perfil = MyBase.Columns("Codigo_Perfil")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnUnidades_eleccion = New Global.System.Data.DataColumn("Unidades_eleccion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades_eleccion)
            Me.columnLimitar_unidades = New Global.System.Data.DataColumn("Limitar_unidades", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimitar_unidades)
            Me.columnRedondear_precio = New Global.System.Data.DataColumn("Redondear_precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedondear_precio)
            Me.columnPrecio_base1 = New Global.System.Data.DataColumn("Precio_base1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_base1)
            Me.columnPrecio_base2 = New Global.System.Data.DataColumn("Precio_base2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_base2)
            Me.columnPrecio_base3 = New Global.System.Data.DataColumn("Precio_base3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_base3)
            Me.columnPrecio_base4 = New Global.System.Data.DataColumn("Precio_base4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_base4)
            Me.columnPrecio_base5 = New Global.System.Data.DataColumn("Precio_base5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_base5)
            Me.columnAplicarDtoDelArticulo = New Global.System.Data.DataColumn("AplicarDtoDelArticulo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAplicarDtoDelArticulo)
            Me.columnCodigo_Perfil = New Global.System.Data.DataColumn("Codigo_Perfil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Perfil)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewDefinicionFastFoodRow() As DefinicionFastFoodRow
            Return CType(Me.NewRow,DefinicionFastFoodRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DefinicionFastFoodRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DefinicionFastFoodRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DefinicionFastFoodRowChanged(Me, New DefinicionFastFoodRowChangeEvent(CType(e.Row,DefinicionFastFoodRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DefinicionFastFoodRowChanging(Me, New DefinicionFastFoodRowChangeEvent(CType(e.Row,DefinicionFastFoodRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DefinicionFastFoodRowDeleted(Me, New DefinicionFastFoodRowChangeEvent(CType(e.Row,DefinicionFastFoodRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DefinicionFastFoodRowDeleting(Me, New DefinicionFastFoodRowChangeEvent(CType(e.Row,DefinicionFastFoodRow), e.Action))
        End Sub

        Public Sub RemoveDefinicionFastFoodRow(ByVal row As DefinicionFastFoodRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DefinicionFastFoodRow
        Inherits Global.System.Data.DataRow

        Private tableDefinicionFastFood As DefinicionFastFoodDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDefinicionFastFood = CType(Me.Table,DefinicionFastFoodDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionFastFood.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'DefinicionFastFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionFastFood.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionFastFood.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DefinicionFastFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionFastFood.DescripcionColumn) = value
            End Set
        End Property

        Public Property Unidades_eleccion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionFastFood.Unidades_eleccionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades_eleccion' in table 'DefinicionFastFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionFastFood.Unidades_eleccionColumn) = value
            End Set
        End Property

        Public Property Limitar_unidades() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionFastFood.Limitar_unidadesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Limitar_unidades' in table 'DefinicionFastFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionFastFood.Limitar_unidadesColumn) = value
            End Set
        End Property

        Public Property Redondear_precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionFastFood.Redondear_precioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Redondear_precio' in table 'DefinicionFastFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionFastFood.Redondear_precioColumn) = value
            End Set
        End Property

        Public Property Precio_base1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionFastFood.Precio_base1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_base1' in table 'DefinicionFastFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionFastFood.Precio_base1Column) = value
            End Set
        End Property

        Public Property Precio_base2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionFastFood.Precio_base2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_base2' in table 'DefinicionFastFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionFastFood.Precio_base2Column) = value
            End Set
        End Property

        Public Property Precio_base3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionFastFood.Precio_base3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_base3' in table 'DefinicionFastFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionFastFood.Precio_base3Column) = value
            End Set
        End Property

        Public Property Precio_base4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionFastFood.Precio_base4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_base4' in table 'DefinicionFastFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionFastFood.Precio_base4Column) = value
            End Set
        End Property

        Public Property Precio_base5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionFastFood.Precio_base5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_base5' in table 'DefinicionFastFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionFastFood.Precio_base5Column) = value
            End Set
        End Property

        Public Property AplicarDtoDelArticulo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionFastFood.AplicarDtoDelArticuloColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AplicarDtoDelArticulo' in table 'DefinicionFastFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionFastFood.AplicarDtoDelArticuloColumn) = value
            End Set
        End Property

        Public Property Codigo_Perfil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionFastFood.Codigo_PerfilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Perfil' in table 'DefinicionFastFood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionFastFood.Codigo_PerfilColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDefinicionFastFood.DescripcionColumn)
        End Function
    End Class

    Public Class DefinicionFastFoodRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DefinicionFastFoodRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DefinicionFastFoodRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DefinicionFastFoodRow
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

    Partial Public Class DefinicionFastFood_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of DefinicionFastFood_LineasRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnNlinea As Global.System.Data.DataColumn

        Private columnCod_articulo As Global.System.Data.DataColumn

        Private columnEs_fijo As Global.System.Data.DataColumn

        Private columnValor_unitario As Global.System.Data.DataColumn

        Private columnImporte_base As Global.System.Data.DataColumn

        Private columnImporte_adicional As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DefinicionFastFood_Lineas"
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

        Public ReadOnly Property NlineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNlinea
            End Get
        End Property

        Public ReadOnly Property Cod_articuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_articulo
            End Get
        End Property

        Public ReadOnly Property Es_fijoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEs_fijo
            End Get
        End Property

        Public ReadOnly Property Valor_unitarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValor_unitario
            End Get
        End Property

        Public ReadOnly Property Importe_baseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_base
            End Get
        End Property

        Public ReadOnly Property Importe_adicionalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_adicional
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DefinicionFastFood_LineasRow
            Get
                Return CType(Me.Rows(index),DefinicionFastFood_LineasRow)
            End Get
        End Property

        Public Event DefinicionFastFood_LineasRowChanging As DefinicionFastFood_LineasRowChangeEventHandler

        Public Event DefinicionFastFood_LineasRowChanged As DefinicionFastFood_LineasRowChangeEventHandler

        Public Event DefinicionFastFood_LineasRowDeleting As DefinicionFastFood_LineasRowChangeEventHandler

        Public Event DefinicionFastFood_LineasRowDeleted As DefinicionFastFood_LineasRowChangeEventHandler

        Public Overloads Sub AddDefinicionFastFood_LineasRow(ByVal row As DefinicionFastFood_LineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDefinicionFastFood_LineasRow(ByVal Codigo As Decimal, ByVal Nlinea As Decimal, ByVal Cod_articulo As Decimal, ByVal Es_fijo As Boolean, ByVal Valor_unitario As Decimal, ByVal Importe_base As Decimal, ByVal Importe_adicional As Decimal) As DefinicionFastFood_LineasRow
            Dim rowDefinicionFastFood_LineasRow As DefinicionFastFood_LineasRow = CType(Me.NewRow,DefinicionFastFood_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Nlinea, Cod_articulo, Es_fijo, Valor_unitario, Importe_base, Importe_adicional}
            rowDefinicionFastFood_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDefinicionFastFood_LineasRow)
            Return rowDefinicionFastFood_LineasRow
        End Function

        Public Function FindByCodigoNlinea(ByVal Codigo As Decimal, ByVal Nlinea As Decimal) As DefinicionFastFood_LineasRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Nlinea}),DefinicionFastFood_LineasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DefinicionFastFood_LineasDataTable = CType(MyBase.Clone,DefinicionFastFood_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DefinicionFastFood_LineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnNlinea = MyBase.Columns("Nlinea")
            Me.columnCod_articulo = MyBase.Columns("Cod_articulo")
            Me.columnEs_fijo = MyBase.Columns("Es_fijo")
            Me.columnValor_unitario = MyBase.Columns("Valor_unitario")
            Me.columnImporte_base = MyBase.Columns("Importe_base")
            Me.columnImporte_adicional = MyBase.Columns("Importe_adicional")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnNlinea = New Global.System.Data.DataColumn("Nlinea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNlinea)
            Me.columnCod_articulo = New Global.System.Data.DataColumn("Cod_articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_articulo)
            Me.columnEs_fijo = New Global.System.Data.DataColumn("Es_fijo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_fijo)
            Me.columnValor_unitario = New Global.System.Data.DataColumn("Valor_unitario", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor_unitario)
            Me.columnImporte_base = New Global.System.Data.DataColumn("Importe_base", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_base)
            Me.columnImporte_adicional = New Global.System.Data.DataColumn("Importe_adicional", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_adicional)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnNlinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnNlinea.AllowDBNull = false
        End Sub

        Public Function NewDefinicionFastFood_LineasRow() As DefinicionFastFood_LineasRow
            Return CType(Me.NewRow,DefinicionFastFood_LineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DefinicionFastFood_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DefinicionFastFood_LineasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DefinicionFastFood_LineasRowChanged(Me, New DefinicionFastFood_LineasRowChangeEvent(CType(e.Row,DefinicionFastFood_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DefinicionFastFood_LineasRowChanging(Me, New DefinicionFastFood_LineasRowChangeEvent(CType(e.Row,DefinicionFastFood_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DefinicionFastFood_LineasRowDeleted(Me, New DefinicionFastFood_LineasRowChangeEvent(CType(e.Row,DefinicionFastFood_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DefinicionFastFood_LineasRowDeleting(Me, New DefinicionFastFood_LineasRowChangeEvent(CType(e.Row,DefinicionFastFood_LineasRow), e.Action))
        End Sub

        Public Sub RemoveDefinicionFastFood_LineasRow(ByVal row As DefinicionFastFood_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DefinicionFastFood_LineasRow
        Inherits Global.System.Data.DataRow

        Private tableDefinicionFastFood_Lineas As DefinicionFastFood_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDefinicionFastFood_Lineas = CType(Me.Table,DefinicionFastFood_LineasDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionFastFood_Lineas.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'DefinicionFastFood_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionFastFood_Lineas.CodigoColumn) = value
            End Set
        End Property

        Public Property Nlinea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionFastFood_Lineas.NlineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nlinea' in table 'DefinicionFastFood_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionFastFood_Lineas.NlineaColumn) = value
            End Set
        End Property

        Public Property Cod_articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionFastFood_Lineas.Cod_articuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_articulo' in table 'DefinicionFastFood_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionFastFood_Lineas.Cod_articuloColumn) = value
            End Set
        End Property

        Public Property Es_fijo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionFastFood_Lineas.Es_fijoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Es_fijo' in table 'DefinicionFastFood_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionFastFood_Lineas.Es_fijoColumn) = value
            End Set
        End Property

        Public Property Valor_unitario() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionFastFood_Lineas.Valor_unitarioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Valor_unitario' in table 'DefinicionFastFood_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionFastFood_Lineas.Valor_unitarioColumn) = value
            End Set
        End Property

        Public Property Importe_base() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionFastFood_Lineas.Importe_baseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_base' in table 'DefinicionFastFood_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionFastFood_Lineas.Importe_baseColumn) = value
            End Set
        End Property

        Public Property Importe_adicional() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDefinicionFastFood_Lineas.Importe_adicionalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_adicional' in table 'DefinicionFastFood_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDefinicionFastFood_Lineas.Importe_adicionalColumn) = value
            End Set
        End Property

        Public Function IsCod_articuloNull() As Boolean
            Return Me.IsNull(Me.tableDefinicionFastFood_Lineas.Cod_articuloColumn)
        End Function
    End Class

    Public Class DefinicionFastFood_LineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DefinicionFastFood_LineasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DefinicionFastFood_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DefinicionFastFood_LineasRow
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
