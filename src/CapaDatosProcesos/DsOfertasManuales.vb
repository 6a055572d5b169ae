Option Strict Off
Option Explicit On

' DsOfertasManuales: a typed DataSet, written in the designer's own shape
' (in memory). DTOfertasManuales: the articles of a manual offer (FormsBasicos ManualOffersForm) with their price and
' discount before and during the offer and its dates.


Partial Public Class DsOfertasManuales
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Cached reference to the one table this DataSet holds. InitClass sets it at construction, and
    ''' InitVars reads it again by name after a clone, so the typed property always returns a table
    ''' found in this instance's own Tables collection.
    ''' </summary>
    Private tableDTOfertasManuales As DTOfertasManualesDataTable

    ''' <summary>
    ''' Builds the schema between BeginInit and EndInit, so the table is added while the DataSet is
    ''' still initializing. Afterwards DTOfertasManuales returns that table, which holds no rows
    ''' until some are added.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Returns the cached field and does no lookup. It is Nothing only if InitVars ran while no
    ''' table named DTOfertasManuales was in Tables. The attributes hide it from property grids, and
    ''' the designer writes out its contents rather than the reference.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTOfertasManuales() As DTOfertasManualesDataTable
        Get
            Return Me.tableDTOfertasManuales
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema, not this class's cached fields. InitVars then rebinds the
    ''' table field and every column field to the table found by name in the copy.
    ''' SchemaSerializationMode is copied across explicitly afterwards.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsOfertasManuales = CType(MyBase.Clone,DsOfertasManuales)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Convenience overload that rebinds the table field and also the table's column fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' If a table with this name exists but is not of the typed class, CType throws
    ''' InvalidCastException. If none exists, the field becomes Nothing and the column step is
    ''' skipped. With initTable False only the table field is refreshed, and the column fields keep
    ''' whatever they held.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDTOfertasManuales = CType(MyBase.Tables("DTOfertasManuales"),DTOfertasManualesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTOfertasManuales) Is Nothing) Then
                Me.tableDTOfertasManuales.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the DataSet name, an empty XML prefix and the namespace written with XML. It turns
    ''' constraint checking on and keeps the schema inside serialized output. The order matters: the
    ''' table is created and added last, after these settings.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsOfertasManuales"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsOfertasManuales.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' This is the only place the table is created. It must be added before anything reads
        ' DTOfertasManuales, because that property only hands back this field.
        Me.tableDTOfertasManuales = New DTOfertasManualesDataTable()
        MyBase.Tables.Add(Me.tableDTOfertasManuales)
    End Sub

    ''' <summary>
    ''' Signature shared by the four typed row events. The argument carries the typed row and the
    ''' DataRowAction the base table reported.
    ''' </summary>
    Public Delegate Sub DTOfertasManualesRowChangeEventHandler(ByVal sender As Object, ByVal e As DTOfertasManualesRowChangeEvent)

    Partial Public Class DTOfertasManualesDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTOfertasManualesRow)
        ''' <summary>
        ''' Cached column objects. InitClass fills them for a new table, and InitVars reads them
        ''' again by name after a clone. The row accessors index by these objects, so the objects
        ''' must belong to this table's own Columns collection.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnFechaInicial As Global.System.Data.DataColumn
        Private columnFechaFinal As Global.System.Data.DataColumn
        Private columnPrecioAnterior As Global.System.Data.DataColumn
        Private columnDtoAnterior As Global.System.Data.DataColumn
        Private columnPrecio As Global.System.Data.DataColumn
        Private columnDto As Global.System.Data.DataColumn
        Private columnDescOferta As Global.System.Data.DataColumn

        ''' <summary>
        ''' Names the table before InitClass so the DataSet can find it by that name. Then it
        ''' creates the nine columns inside BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "DTOfertasManuales"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies table-level settings from another table but creates no columns. CaseSensitive,
        ''' Locale and Namespace are copied only when they differ from the source DataSet's values,
        ''' so a value the source merely inherits is not fixed here. Locale is compared through its
        ''' ToString culture name. The source table must belong to a DataSet, because table.DataSet
        ''' is read without a check.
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

        ''' <summary>
        ''' Each column property returns its cached DataColumn. If InitVars ran on a table lacking
        ''' that column name, it returns Nothing.
        ''' </summary>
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

        Public ReadOnly Property FechaInicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaInicial
            End Get
        End Property

        Public ReadOnly Property FechaFinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaFinal
            End Get
        End Property

        Public ReadOnly Property PrecioAnteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioAnterior
            End Get
        End Property

        Public ReadOnly Property DtoAnteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDtoAnterior
            End Get
        End Property

        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property

        Public ReadOnly Property DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto
            End Get
        End Property

        Public ReadOnly Property DescOfertaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescOferta
            End Get
        End Property

        ''' <summary>
        ''' Returns Rows.Count, so rows marked Deleted but not yet accepted are still counted. The
        ''' attribute hides it from property grids.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Access by position in Rows order, cast to the typed row. An index outside 0 to Count-1
        ''' makes the Rows indexer throw.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As DTOfertasManualesRow
            Get
                Return CType(Me.Rows(index),DTOfertasManualesRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised from OnRowChanging, after the base class has raised its own untyped RowChanging
        ''' event.
        ''' </summary>
        Public Event DTOfertasManualesRowChanging As DTOfertasManualesRowChangeEventHandler

        Public Event DTOfertasManualesRowChanged As DTOfertasManualesRowChangeEventHandler

        Public Event DTOfertasManualesRowDeleting As DTOfertasManualesRowChangeEventHandler

        Public Event DTOfertasManualesRowDeleted As DTOfertasManualesRowChangeEventHandler

        ''' <summary>
        ''' Adds a row made by NewDTOfertasManualesRow. Rows.Add throws if the row already belongs
        ''' to this table or to another one.
        ''' </summary>
        Public Overloads Sub AddDTOfertasManualesRow(ByVal row As DTOfertasManualesRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The arguments go into ItemArray in the exact order InitClass created the columns.
        ''' Reordering either the parameters or the columns would put values into the wrong fields.
        ''' For example, Codigo 1001, Precio 12.50 and Dto 10 land in columns 0, 6 and 7. Every
        ''' column receives a value, so use NewDTOfertasManualesRow with the Set...Null methods when
        ''' a column must stay null.
        ''' </summary>
        Public Overloads Function AddDTOfertasManualesRow(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal FechaInicial As Date, ByVal FechaFinal As Date, ByVal PrecioAnterior As Decimal, ByVal DtoAnterior As Decimal, ByVal Precio As Decimal, ByVal Dto As Decimal, ByVal DescOferta As String) As DTOfertasManualesRow
            Dim rowDTOfertasManualesRow As DTOfertasManualesRow = CType(Me.NewRow,DTOfertasManualesRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, FechaInicial, FechaFinal, PrecioAnterior, DtoAnterior, Precio, Dto, DescOferta}
            ' Setting ItemArray on the detached row only fills in its values. The row enters the
            ' table only at Rows.Add below, which raises RowChanging and RowChanged with the Add
            ' action.
            rowDTOfertasManualesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDTOfertasManualesRow)
            Return rowDTOfertasManualesRow
        End Function

        ''' <summary>
        ''' Same step as the DataSet's Clone. The copy's column fields are rebound by name to the
        ''' copy's own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTOfertasManualesDataTable = CType(MyBase.Clone,DTOfertasManualesDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base class create an empty table of the typed class whenever it clones or
        ''' copies this one.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTOfertasManualesDataTable()
        End Function

        ''' <summary>
        ''' Rebinds each field by name. Any name missing from Columns leaves that field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnFechaInicial = MyBase.Columns("FechaInicial")
            Me.columnFechaFinal = MyBase.Columns("FechaFinal")
            Me.columnPrecioAnterior = MyBase.Columns("PrecioAnterior")
            Me.columnDtoAnterior = MyBase.Columns("DtoAnterior")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnDto = MyBase.Columns("Dto")
            Me.columnDescOferta = MyBase.Columns("DescOferta")
        End Sub

        ''' <summary>
        ''' Builds the nine columns in the fixed order that AddDTOfertasManualesRow relies on. Each
        ''' is a plain element column with no default value, so an unset value stays DBNull. None of
        ''' them is made a key or given a unique constraint.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnFechaInicial = New Global.System.Data.DataColumn("FechaInicial", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaInicial)
            Me.columnFechaFinal = New Global.System.Data.DataColumn("FechaFinal", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaFinal)
            Me.columnPrecioAnterior = New Global.System.Data.DataColumn("PrecioAnterior", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioAnterior)
            Me.columnDtoAnterior = New Global.System.Data.DataColumn("DtoAnterior", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDtoAnterior)
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.columnDto = New Global.System.Data.DataColumn("Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto)
            Me.columnDescOferta = New Global.System.Data.DataColumn("DescOferta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescOferta)
        End Sub

        ''' <summary>
        ''' Returns a detached row with this table's shape, every column DBNull. The row is not in
        ''' Rows until it is passed to AddDTOfertasManualesRow.
        ''' </summary>
        Public Function NewDTOfertasManualesRow() As DTOfertasManualesRow
            Return CType(Me.NewRow,DTOfertasManualesRow)
        End Function

        ''' <summary>
        ''' The base calls this for every new row, so NewRow, clones and loaded data all yield
        ''' DTOfertasManualesRow instances rather than plain DataRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTOfertasManualesRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base which row type to use when it needs typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTOfertasManualesRow)
        End Function

        ''' <summary>
        ''' Each override calls the base first, so handlers of the untyped DataTable event run
        ''' before handlers of the typed event. The cast of e.Row is unchecked; it holds because
        ''' NewRowFromBuilder builds DTOfertasManualesRow.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTOfertasManualesRowChanged(Me, New DTOfertasManualesRowChangeEvent(CType(e.Row,DTOfertasManualesRow), e.Action))
        End Sub

        ''' <summary>
        ''' Runs before a change is applied, in the same base-first order as OnRowChanged.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTOfertasManualesRowChanging(Me, New DTOfertasManualesRowChangeEvent(CType(e.Row,DTOfertasManualesRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after a deletion, once the base has raised its own RowDeleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTOfertasManualesRowDeleted(Me, New DTOfertasManualesRowChangeEvent(CType(e.Row,DTOfertasManualesRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before a deletion, once the base has raised its own RowDeleting.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTOfertasManualesRowDeleting(Me, New DTOfertasManualesRowChangeEvent(CType(e.Row,DTOfertasManualesRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once instead of marking it Deleted. It
        ''' throws for a row that is not in this table.
        ''' </summary>
        Public Sub RemoveDTOfertasManualesRow(ByVal row As DTOfertasManualesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTOfertasManualesRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' The owning table in typed form, cached when the row is built so each accessor can reach
        ''' the column objects directly.
        ''' </summary>
        Private tableDTOfertasManuales As DTOfertasManualesDataTable

        ''' <summary>
        ''' Reached from NewRowFromBuilder, where the builder's table is this typed table, so the
        ''' cast below holds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTOfertasManuales = CType(Me.Table,DTOfertasManualesDataTable)
        End Sub

        ''' <summary>
        ''' DBNull cannot be converted to Decimal, so reading a null Codigo throws a
        ''' StrongTypingException wrapping the InvalidCastException. A row made by
        ''' NewDTOfertasManualesRow starts with every column null, so call IsCodigoNull first when
        ''' the value may be missing.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTOfertasManuales.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'DTOfertasManuales' is DBNull.", e)
                End Try
            End Get
            Set
                ' Because the property is Decimal, assigning Nothing stores 0, not null. Only
                ' SetCodigoNull empties the column.
                Me(Me.tableDTOfertasManuales.CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when the column holds DBNull, the state of every column in a newly made row.
        ''' </summary>
        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableDTOfertasManuales.CodigoColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull. This is the only way through this class to empty a Decimal or Date
        ''' column.
        ''' </summary>
        Public Sub SetCodigoNull()
            Me(Me.tableDTOfertasManuales.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Same guard as Codigo: a null Descripcion throws StrongTypingException instead of
        ''' returning Nothing or an empty string.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTOfertasManuales.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DTOfertasManuales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTOfertasManuales.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDTOfertasManuales.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDTOfertasManuales.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Same rule for dates: reading an unset FechaInicial throws rather than returning a
        ''' default Date.
        ''' </summary>
        Public Property FechaInicial() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDTOfertasManuales.FechaInicialColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FechaInicial' in table 'DTOfertasManuales' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing to a Date property stores the default Date value, not null;
                ' use SetFechaInicialNull to empty it.
                Me(Me.tableDTOfertasManuales.FechaInicialColumn) = value
            End Set
        End Property

        Public Function IsFechaInicialNull() As Boolean
            Return Me.IsNull(Me.tableDTOfertasManuales.FechaInicialColumn)
        End Function

        Public Sub SetFechaInicialNull()
            Me(Me.tableDTOfertasManuales.FechaInicialColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Nothing in this class checks that FechaFinal is not earlier than FechaInicial; the two
        ''' are stored independently.
        ''' </summary>
        Public Property FechaFinal() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDTOfertasManuales.FechaFinalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FechaFinal' in table 'DTOfertasManuales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTOfertasManuales.FechaFinalColumn) = value
            End Set
        End Property

        Public Function IsFechaFinalNull() As Boolean
            Return Me.IsNull(Me.tableDTOfertasManuales.FechaFinalColumn)
        End Function

        Public Sub SetFechaFinalNull()
            Me(Me.tableDTOfertasManuales.FechaFinalColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' PrecioAnterior and Precio are separate columns, and nothing here derives one from the
        ''' other. Each is set on its own and each throws on read when null.
        ''' </summary>
        Public Property PrecioAnterior() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTOfertasManuales.PrecioAnteriorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrecioAnterior' in table 'DTOfertasManuales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTOfertasManuales.PrecioAnteriorColumn) = value
            End Set
        End Property

        Public Function IsPrecioAnteriorNull() As Boolean
            Return Me.IsNull(Me.tableDTOfertasManuales.PrecioAnteriorColumn)
        End Function

        Public Sub SetPrecioAnteriorNull()
            Me(Me.tableDTOfertasManuales.PrecioAnteriorColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Same read rule as the other Decimal columns; check IsDtoAnteriorNull before reading a
        ''' row that may not carry it.
        ''' </summary>
        Public Property DtoAnterior() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTOfertasManuales.DtoAnteriorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DtoAnterior' in table 'DTOfertasManuales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTOfertasManuales.DtoAnteriorColumn) = value
            End Set
        End Property

        Public Function IsDtoAnteriorNull() As Boolean
            Return Me.IsNull(Me.tableDTOfertasManuales.DtoAnteriorColumn)
        End Function

        Public Sub SetDtoAnteriorNull()
            Me(Me.tableDTOfertasManuales.DtoAnteriorColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Independent of PrecioAnterior; both must be set explicitly when the row is filled column
        ''' by column.
        ''' </summary>
        Public Property Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTOfertasManuales.PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio' in table 'DTOfertasManuales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTOfertasManuales.PrecioColumn) = value
            End Set
        End Property

        Public Function IsPrecioNull() As Boolean
            Return Me.IsNull(Me.tableDTOfertasManuales.PrecioColumn)
        End Function

        Public Sub SetPrecioNull()
            Me(Me.tableDTOfertasManuales.PrecioColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Same read rule as the other Decimal columns; check IsDtoNull first when the value may be
        ''' missing.
        ''' </summary>
        Public Property Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTOfertasManuales.DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto' in table 'DTOfertasManuales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTOfertasManuales.DtoColumn) = value
            End Set
        End Property

        Public Function IsDtoNull() As Boolean
            Return Me.IsNull(Me.tableDTOfertasManuales.DtoColumn)
        End Function

        Public Sub SetDtoNull()
            Me(Me.tableDTOfertasManuales.DtoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Same guard as Descripcion: a null DescOferta throws on read.
        ''' </summary>
        Public Property DescOferta() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTOfertasManuales.DescOfertaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescOferta' in table 'DTOfertasManuales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTOfertasManuales.DescOfertaColumn) = value
            End Set
        End Property

        Public Function IsDescOfertaNull() As Boolean
            Return Me.IsNull(Me.tableDTOfertasManuales.DescOfertaColumn)
        End Function

        Public Sub SetDescOfertaNull()
            Me(Me.tableDTOfertasManuales.DescOfertaColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event argument built once per raised event by the table's On... overrides. It holds the
    ''' typed row and the action unchanged.
    ''' </summary>
    Public Class DTOfertasManualesRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As DTOfertasManualesRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DTOfertasManualesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DTOfertasManualesRow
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
