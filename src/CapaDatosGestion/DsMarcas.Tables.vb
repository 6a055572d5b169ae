Option Strict Off
Option Explicit On

' The typed DataSet DsMarcas: the tables and columns its callers (CapaDatosProcesos's exporters and importers, the forms that
' bind it) name, in the designer's shape.
Partial Public Class DsMarcas
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Points at the Marcas table held in the set's Tables collection; InitClass creates it and
    ''' InitVars re-reads it by name, so the Marcas property and Tables("Marcas") return the same
    ''' object.
    ''' </summary>
    Private tableMarcas As MarcasDataTable

    ''' <summary>
    ''' BeginInit and EndInit bracket InitClass so the table and its constraint are added as one
    ''' initialization step.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Marcas() As MarcasDataTable
        Get
            Return Me.tableMarcas
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema into a new DsMarcas; InitVars then points tableMarcas and
    ''' its column fields at the clone's own table and columns, and the schema serialization mode is
    ''' carried over explicitly.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsMarcas = CType(MyBase.Clone,DsMarcas)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Looks the table up by the name "Marcas": if it is absent the field becomes Nothing and the
    ''' column refresh is skipped; with initTable False only the table field is refreshed, not the
    ''' column fields.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableMarcas = CType(MyBase.Tables("Marcas"),MarcasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMarcas) Is Nothing) Then
                Me.tableMarcas.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' EnforceConstraints True makes the unique key on Codigo apply to rows in Marcas;
    ''' IncludeSchema writes the schema along with the data when the set is serialized.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsMarcas"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsMarcas.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMarcas = New MarcasDataTable()
        MyBase.Tables.Add(Me.tableMarcas)
    End Sub

    ''' <summary>
    ''' Signature shared by the four typed row events of MarcasDataTable.
    ''' </summary>
    Public Delegate Sub MarcasRowChangeEventHandler(ByVal sender As Object, ByVal e As MarcasRowChangeEvent)

    Partial Public Class MarcasDataTable
        Inherits Global.System.Data.TypedTableBase(Of MarcasRow)
        ''' <summary>
        ''' Typed table for Marcas: these fields cache its two columns, set by InitClass for a new
        ''' table and by InitVars after a clone, and read by the properties of MarcasRow.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Marcas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Builds a typed table from an existing one without creating columns: only name, prefix,
        ''' capacity and the case, locale and namespace settings are copied, the last three only
        ''' when they differ from the owning set's, so equal values keep following the set. The
        ''' table passed in must belong to a DataSet, since table.DataSet is read.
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
        ''' Casts the row at index to MarcasRow; an index outside 0 to Count - 1 throws from Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As MarcasRow
            Get
                Return CType(Me.Rows(index),MarcasRow)
            End Get
        End Property

        Public Event MarcasRowChanging As MarcasRowChangeEventHandler

        Public Event MarcasRowChanged As MarcasRowChangeEventHandler

        Public Event MarcasRowDeleting As MarcasRowChangeEventHandler

        Public Event MarcasRowDeleted As MarcasRowChangeEventHandler

        Public Overloads Sub AddMarcasRow(ByVal row As MarcasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Values go into ItemArray in column order, Codigo then Descripcion, matching InitClass.
        ''' Adding a Codigo already in the table raises a constraint error from Rows.Add, and the
        ''' row is not added.
        ''' </summary>
        Public Overloads Function AddMarcasRow(ByVal Codigo As Decimal, ByVal Descripcion As String) As MarcasRow
            Dim rowMarcasRow As MarcasRow = CType(Me.NewRow,MarcasRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion}
            rowMarcasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMarcasRow)
            Return rowMarcasRow
        End Function

        ''' <summary>
        ''' Rows.Find works because the unique constraint on Codigo is the primary key; it returns
        ''' Nothing when no row matches, e.g. FindByCodigo(7) on rows with Codigo 3 and 5 gives
        ''' Nothing.
        ''' </summary>
        Public Function FindByCodigo(ByVal Codigo As Decimal) As MarcasRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),MarcasRow)
        End Function

        ''' <summary>
        ''' The base Clone builds the copy through CreateInstance, so InitVars is needed to point
        ''' the column fields at the copy's own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MarcasDataTable = CType(MyBase.Clone,MarcasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MarcasDataTable()
        End Function

        ''' <summary>
        ''' Columns are found by name, so a column missing under that name leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        ''' <summary>
        ''' The third argument True makes the unique constraint on Codigo the table's primary key,
        ''' which FindByCodigo relies on; Codigo also rejects DBNull, while Descripcion accepts it.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewMarcasRow() As MarcasRow
            Return CType(Me.NewRow,MarcasRow)
        End Function

        ''' <summary>
        ''' Makes NewRow create MarcasRow instances, which the casts in Item, NewMarcasRow and the
        ''' row event overrides depend on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MarcasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MarcasRow)
        End Function

        ''' <summary>
        ''' Each override lets the base class raise its untyped event first, then raises the typed
        ''' event with the same row and action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MarcasRowChanged(Me, New MarcasRowChangeEvent(CType(e.Row,MarcasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MarcasRowChanging(Me, New MarcasRowChangeEvent(CType(e.Row,MarcasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MarcasRowDeleted(Me, New MarcasRowChangeEvent(CType(e.Row,MarcasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MarcasRowDeleting(Me, New MarcasRowChangeEvent(CType(e.Row,MarcasRow), e.Action))
        End Sub

        Public Sub RemoveMarcasRow(ByVal row As MarcasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class MarcasRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Row of Marcas; caches its owning table so each property reads the matching column field.
        ''' </summary>
        Private tableMarcas As MarcasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMarcas = CType(Me.Table,MarcasDataTable)
        End Sub

        ''' <summary>
        ''' A DBNull value makes the cast throw InvalidCastException, rethrown as
        ''' StrongTypingException; check IsCodigoNull first when the value may be missing.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMarcas.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Marcas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMarcas.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableMarcas.CodigoColumn)
        End Function

        ''' <summary>
        ''' Codigo has AllowDBNull False, so the table refuses a row whose Codigo is DBNull.
        ''' </summary>
        Public Sub SetCodigoNull()
            Me(Me.tableMarcas.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Descripcion allows DBNull, so reading it throws StrongTypingException for a row that
        ''' never got a value; IsDescripcionNull tells the cases apart.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableMarcas.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Marcas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMarcas.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableMarcas.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableMarcas.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event data for the typed row events: the changed MarcasRow and the DataRowAction reported by
    ''' the base event, both fixed at construction.
    ''' </summary>
    Public Class MarcasRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As MarcasRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As MarcasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As MarcasRow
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
