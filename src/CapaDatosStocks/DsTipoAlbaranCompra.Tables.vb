Option Strict Off
Option Explicit On

' Typed DataSet DsTipoAlbaranCompra (purchase delivery note types, table TipoAlbaranCompra), which FormsBackOffice's
' TipoAlbaranCompraForm binds and CapaDatosProcesos's DeliveryNoteImporter fills, and no file holds, written in the
' designer's shape from the columns they use.

Partial Public Class DsTipoAlbaranCompra
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Cached reference to the TipoAlbaranCompra table; InitVars re-reads it by name, and it
    ''' becomes Nothing if no such table is present.
    ''' </summary>
    Private tableTipoAlbaranCompra As TipoAlbaranCompraDataTable

    ''' <summary>
    ''' Builds the schema between BeginInit and EndInit; no collection handler is attached, so the
    ''' cached table field changes only through InitClass and InitVars.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TipoAlbaranCompra() As TipoAlbaranCompraDataTable
        Get
            Return Me.tableTipoAlbaranCompra
        End Get
    End Property

    ''' <summary>
    ''' The base copy brings the schema; InitVars then points the clone's table and column fields at
    ''' the clone's own table, and the base SchemaSerializationMode is copied explicitly.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsTipoAlbaranCompra = CType(MyBase.Clone,DsTipoAlbaranCompra)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shorthand that refreshes the table field and that table's cached columns.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' A missing table casts to Nothing and the null check skips the column refresh; passing False
    ''' refreshes only the DataSet's own field.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTipoAlbaranCompra = CType(MyBase.Tables("TipoAlbaranCompra"),TipoAlbaranCompraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTipoAlbaranCompra) Is Nothing) Then
                Me.tableTipoAlbaranCompra.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' EnforceConstraints set to True makes the key on Codigo apply at once, and IncludeSchema
    ''' keeps the table definition in serialized output.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsTipoAlbaranCompra"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsTipoAlbaranCompra.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTipoAlbaranCompra = New TipoAlbaranCompraDataTable()
        MyBase.Tables.Add(Me.tableTipoAlbaranCompra)
    End Sub

    ''' <summary>
    ''' Signature shared by the four typed row events of TipoAlbaranCompraDataTable.
    ''' </summary>
    Public Delegate Sub TipoAlbaranCompraRowChangeEventHandler(ByVal sender As Object, ByVal e As TipoAlbaranCompraRowChangeEvent)

    Partial Public Class TipoAlbaranCompraDataTable
        Inherits Global.System.Data.TypedTableBase(Of TipoAlbaranCompraRow)
        ''' <summary>
        ''' Column references set by InitClass and re-read by name in InitVars after a clone.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "TipoAlbaranCompra"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies only the table-level settings that differ from those of the source table's
        ''' DataSet, plus prefix and capacity; no columns are copied, and the source must belong to
        ''' a DataSet.
        ''' </summary>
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given position; an index outside 0 to Count minus 1 throws from
        ''' Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As TipoAlbaranCompraRow
            Get
                Return CType(Me.Rows(index),TipoAlbaranCompraRow)
            End Get
        End Property

        Public Event TipoAlbaranCompraRowChanging As TipoAlbaranCompraRowChangeEventHandler

        Public Event TipoAlbaranCompraRowChanged As TipoAlbaranCompraRowChangeEventHandler

        Public Event TipoAlbaranCompraRowDeleting As TipoAlbaranCompraRowChangeEventHandler

        Public Event TipoAlbaranCompraRowDeleted As TipoAlbaranCompraRowChangeEventHandler

        ''' <summary>
        ''' The row must come from NewTipoAlbaranCompraRow on this table, and its Codigo must not
        ''' already be present.
        ''' </summary>
        Public Overloads Sub AddTipoAlbaranCompraRow(ByVal row As TipoAlbaranCompraRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Values go into ItemArray in column order, Codigo first and then Descripcion; e.g.
        ''' passing 4D and a description gives a row with Codigo 4, while a code already in the
        ''' table makes Rows.Add throw ConstraintException, so no row is added or returned.
        ''' </summary>
        Public Overloads Function AddTipoAlbaranCompraRow(ByVal Codigo As Decimal, ByVal Descripcion As String) As TipoAlbaranCompraRow
            Dim rowTipoAlbaranCompraRow As TipoAlbaranCompraRow = CType(Me.NewRow,TipoAlbaranCompraRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion}
            rowTipoAlbaranCompraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTipoAlbaranCompraRow)
            Return rowTipoAlbaranCompraRow
        End Function

        ''' <summary>
        ''' The cloned table's column fields must be re-read from its own Columns collection.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TipoAlbaranCompraDataTable = CType(MyBase.Clone,TipoAlbaranCompraDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets base operations such as Clone create a TipoAlbaranCompraDataTable rather than a
        ''' plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TipoAlbaranCompraDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        ''' <summary>
        ''' The True argument makes Constraint1 the primary key on Codigo, so duplicate codes are
        ''' rejected; Codigo is also non-null, and Descripcion stays nullable.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Returns a detached typed row; it joins the table only through AddTipoAlbaranCompraRow or
        ''' Rows.Add.
        ''' </summary>
        Public Function NewTipoAlbaranCompraRow() As TipoAlbaranCompraRow
            Return CType(Me.NewRow,TipoAlbaranCompraRow)
        End Function

        ''' <summary>
        ''' Every row the table builds is a TipoAlbaranCompraRow, so the casts in Item and in the
        ''' event overrides hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TipoAlbaranCompraRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TipoAlbaranCompraRow)
        End Function

        ''' <summary>
        ''' The base handler runs first, then the typed event is raised with the same row and
        ''' action; the three overrides below follow the same order.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TipoAlbaranCompraRowChanged(Me, New TipoAlbaranCompraRowChangeEvent(CType(e.Row,TipoAlbaranCompraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TipoAlbaranCompraRowChanging(Me, New TipoAlbaranCompraRowChangeEvent(CType(e.Row,TipoAlbaranCompraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TipoAlbaranCompraRowDeleted(Me, New TipoAlbaranCompraRowChangeEvent(CType(e.Row,TipoAlbaranCompraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TipoAlbaranCompraRowDeleting(Me, New TipoAlbaranCompraRowChangeEvent(CType(e.Row,TipoAlbaranCompraRow), e.Action))
        End Sub

        Public Sub RemoveTipoAlbaranCompraRow(ByVal row As TipoAlbaranCompraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class TipoAlbaranCompraRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' The owning table, captured at construction so the properties can reach its cached column
        ''' objects.
        ''' </summary>
        Private tableTipoAlbaranCompra As TipoAlbaranCompraDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTipoAlbaranCompra = CType(Me.Table,TipoAlbaranCompraDataTable)
        End Sub

        ''' <summary>
        ''' A DBNull value makes the Decimal cast throw InvalidCastException, which is rethrown as
        ''' StrongTypingException naming the column.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTipoAlbaranCompra.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'TipoAlbaranCompra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipoAlbaranCompra.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableTipoAlbaranCompra.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableTipoAlbaranCompra.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Check IsDescripcionNull before reading, because a DBNull description throws
        ''' StrongTypingException.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTipoAlbaranCompra.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'TipoAlbaranCompra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipoAlbaranCompra.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableTipoAlbaranCompra.DescripcionColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull; after that, IsDescripcionNull returns True and the getter throws.
        ''' </summary>
        Public Sub SetDescripcionNull()
            Me(Me.tableTipoAlbaranCompra.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event data for the typed row events: the row involved and the DataRowAction the table
    ''' reported.
    ''' </summary>
    Public Class TipoAlbaranCompraRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As TipoAlbaranCompraRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As TipoAlbaranCompraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As TipoAlbaranCompraRow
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
