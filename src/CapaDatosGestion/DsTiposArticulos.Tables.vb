Option Strict Off
Option Explicit On

' The typed DataSet DsTiposArticulos: the tables and columns its callers (CapaDatosProcesos's exporters and importers, the forms that
' bind it) name, in the designer's shape.
Partial Public Class DsTiposArticulos
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Typed reference to the set's single table. InitVars rebinds it by name when the set is
    ''' cloned.
    ''' </summary>
    Private tableTipos_Articulos As Tipos_ArticulosDataTable

    ''' <summary>
    ''' Builds the one-table schema between BeginInit and EndInit, so the set is complete when the
    ''' constructor returns.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Returns the cached field rather than searching Tables, so it keeps the same table object
    ''' until InitVars runs again.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tipos_Articulos() As Tipos_ArticulosDataTable
        Get
            Return Me.tableTipos_Articulos
        End Get
    End Property

    ''' <summary>
    ''' InitVars rebinds the base copy's table and column fields to its own collection, and the copy
    ''' keeps this set's SchemaSerializationMode.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsTiposArticulos = CType(MyBase.Clone,DsTiposArticulos)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Rebinds both the table reference and its column fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Finds the table by the name "Tipos_Articulos". A missing table leaves the field Nothing and
    ''' skips the column rebinding. A table of that name but another type makes CType throw
    ''' InvalidCastException.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTipos_Articulos = CType(MyBase.Tables("Tipos_Articulos"),Tipos_ArticulosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTipos_Articulos) Is Nothing) Then
                Me.tableTipos_Articulos.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Names the set and gives it its XML namespace, enables constraint checking so the unique code
    ''' is enforced on add, and adds the table.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsTiposArticulos"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsTiposArticulos.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTipos_Articulos = New Tipos_ArticulosDataTable()
        MyBase.Tables.Add(Me.tableTipos_Articulos)
    End Sub

    ''' <summary>
    ''' Delegate used by the four typed row events that the table raises.
    ''' </summary>
    Public Delegate Sub Tipos_ArticulosRowChangeEventHandler(ByVal sender As Object, ByVal e As Tipos_ArticulosRowChangeEvent)

    Partial Public Class Tipos_ArticulosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Tipos_ArticulosRow)
        ''' <summary>
        ''' Set by InitClass at construction and re-read by name in InitVars; the row properties
        ''' reach their values through these.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        ''' <summary>
        ''' The name is set before InitClass because the DataSet's lookups use "Tipos_Articulos".
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Tipos_Articulos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies settings from a source table, taking CaseSensitive, Locale and Namespace only
        ''' where they differ from its DataSet's. The source must sit in a DataSet, and its columns
        ''' are not copied.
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
        ''' Casts the row at the index; an out-of-range index throws from Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Tipos_ArticulosRow
            Get
                Return CType(Me.Rows(index),Tipos_ArticulosRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised from OnRowChanging after the base handlers, with the row cast to
        ''' Tipos_ArticulosRow.
        ''' </summary>
        Public Event Tipos_ArticulosRowChanging As Tipos_ArticulosRowChangeEventHandler

        Public Event Tipos_ArticulosRowChanged As Tipos_ArticulosRowChangeEventHandler

        Public Event Tipos_ArticulosRowDeleting As Tipos_ArticulosRowChangeEventHandler

        Public Event Tipos_ArticulosRowDeleted As Tipos_ArticulosRowChangeEventHandler

        ''' <summary>
        ''' Rows.Add applies the table's rules: a repeated Codigo throws ConstraintException, and a
        ''' DBNull Codigo is refused.
        ''' </summary>
        Public Overloads Sub AddTipos_ArticulosRow(ByVal row As Tipos_ArticulosRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Values are assigned by column position, so the array order must match InitClass.
        ''' AddTipos_ArticulosRow(3, "A") gives Codigo 3 and Descripcion "A". A second call with 3
        ''' throws ConstraintException, and that row is not added.
        ''' </summary>
        Public Overloads Function AddTipos_ArticulosRow(ByVal Codigo As Decimal, ByVal Descripcion As String) As Tipos_ArticulosRow
            Dim rowTipos_ArticulosRow As Tipos_ArticulosRow = CType(Me.NewRow,Tipos_ArticulosRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion}
            rowTipos_ArticulosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTipos_ArticulosRow)
            Return rowTipos_ArticulosRow
        End Function

        ''' <summary>
        ''' Relies on Codigo being the primary key set in InitClass; a code that has no row returns
        ''' Nothing.
        ''' </summary>
        Public Function FindByCodigo(ByVal Codigo As Decimal) As Tipos_ArticulosRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Tipos_ArticulosRow)
        End Function

        ''' <summary>
        ''' Rebinds the copy's column fields by name to its own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Tipos_ArticulosDataTable = CType(MyBase.Clone,Tipos_ArticulosDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base table create further instances of this typed class.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Tipos_ArticulosDataTable()
        End Function

        ''' <summary>
        ''' A column name that is not found leaves the matching field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        ''' <summary>
        ''' Codigo comes first and Descripcion second, the order ItemArray follows. Passing True to
        ''' UniqueConstraint makes Codigo the PrimaryKey that FindByCodigo uses, and nulls are then
        ''' forbidden on it.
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
        ''' Returns a detached row with all values DBNull until it is passed to
        ''' AddTipos_ArticulosRow.
        ''' </summary>
        Public Function NewTipos_ArticulosRow() As Tipos_ArticulosRow
            Return CType(Me.NewRow,Tipos_ArticulosRow)
        End Function

        ''' <summary>
        ''' Makes every row the table builds a Tipos_ArticulosRow, so the casts in Item and the
        ''' events succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Tipos_ArticulosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Tipos_ArticulosRow)
        End Function

        ''' <summary>
        ''' The base handlers run before the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Tipos_ArticulosRowChanged(Me, New Tipos_ArticulosRowChangeEvent(CType(e.Row,Tipos_ArticulosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Tipos_ArticulosRowChanging(Me, New Tipos_ArticulosRowChangeEvent(CType(e.Row,Tipos_ArticulosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Tipos_ArticulosRowDeleted(Me, New Tipos_ArticulosRowChangeEvent(CType(e.Row,Tipos_ArticulosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Tipos_ArticulosRowDeleting(Me, New Tipos_ArticulosRowChangeEvent(CType(e.Row,Tipos_ArticulosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row without leaving it in Deleted state, the same as Delete followed by
        ''' AcceptChanges.
        ''' </summary>
        Public Sub RemoveTipos_ArticulosRow(ByVal row As Tipos_ArticulosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Tipos_ArticulosRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached typed table through which each property reaches its column.
        ''' </summary>
        Private tableTipos_Articulos As Tipos_ArticulosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTipos_Articulos = CType(Me.Table,Tipos_ArticulosDataTable)
        End Sub

        ''' <summary>
        ''' DBNull cannot convert to Decimal, so the InvalidCastException is rethrown as
        ''' StrongTypingException. New rows read this way until Codigo is assigned.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTipos_Articulos.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Tipos_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipos_Articulos.CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Mainly meaningful for detached rows, because a row inside the table cannot keep a null
        ''' Codigo.
        ''' </summary>
        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableTipos_Articulos.CodigoColumn)
        End Function

        ''' <summary>
        ''' Codigo disallows nulls, so this DBNull is refused once the row belongs to the table.
        ''' </summary>
        Public Sub SetCodigoNull()
            Me(Me.tableTipos_Articulos.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A null description throws StrongTypingException, so test IsDescripcionNull first.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTipos_Articulos.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Tipos_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipos_Articulos.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableTipos_Articulos.DescripcionColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull.Value, which this column accepts.
        ''' </summary>
        Public Sub SetDescripcionNull()
            Me(Me.tableTipos_Articulos.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Carries the affected row and its DataRowAction to handlers of the typed events.
    ''' </summary>
    Public Class Tipos_ArticulosRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Tipos_ArticulosRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Tipos_ArticulosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Tipos_ArticulosRow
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
