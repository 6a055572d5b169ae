Option Strict Off
Option Explicit On

' Views of DsAlbaranesGestion that its designer files name nowhere but the listings of CapaDatosProcesos fill and read: their
' table and row classes, in the designer's own shape, with the columns those listings use.

Partial Public Class DsAlbaranesGestion

    ''' <summary>
    ''' Handler shape for the four typed row events of VistaAlbaranesDataTable. The sender is the
    ''' table itself, and the argument carries the row already cast to VistaAlbaranesRow, so
    ''' handlers need no cast of their own.
    ''' </summary>
    Public Delegate Sub VistaAlbaranesRowChangeEventHandler(ByVal sender As Object, ByVal e As VistaAlbaranesRowChangeEvent)

    ''' <summary>
    ''' Same handler shape for VistaVentasalbaranesTyCDataTable. It is a separate delegate because
    ''' its argument carries a VistaVentasalbaranesTyCRow, so the two delegates cannot be swapped
    ''' for each other.
    ''' </summary>
    Public Delegate Sub VistaVentasalbaranesTyCRowChangeEventHandler(ByVal sender As Object, ByVal e As VistaVentasalbaranesTyCRowChangeEvent)

    Partial Public Class VistaAlbaranesDataTable
        Inherits Global.System.Data.TypedTableBase(Of VistaAlbaranesRow)

        ''' <summary>
        ''' Each column field in this block is filled in one of two ways: InitClass creates the
        ''' column, or InitVars looks it up by name. Until one of them has run, the field is
        ''' Nothing, and every row property, IsXNull and SetXNull for that column fails.
        ''' </summary>
        Private columnSerie As Global.System.Data.DataColumn

        Private columnNum_Albaran As Global.System.Data.DataColumn

        Private columnCodigo_Cliente As Global.System.Data.DataColumn

        Private columnArticulo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnCodFamilia As Global.System.Data.DataColumn

        ''' <summary>
        ''' Total is a Decimal column, so amounts keep their exact decimal digits when read back
        ''' through the row property; 125.50 stays 125.50 with no binary rounding.
        ''' </summary>
        Private columnTotal As Global.System.Data.DataColumn

        Private columnRepresentante As Global.System.Data.DataColumn

        Private columnNombre_Representante As Global.System.Data.DataColumn

        ''' <summary>
        ''' Serie_Factura and Numero_Factura are independent columns with no constraint tying them
        ''' together. A row may have one DBNull and the other set, so readers check each with its
        ''' own IsXNull.
        ''' </summary>
        Private columnSerie_Factura As Global.System.Data.DataColumn

        Private columnNumero_Factura As Global.System.Data.DataColumn

        ''' <summary>
        ''' Names the table "VistaAlbaranes" and builds its eleven columns. BeginInit and EndInit
        ''' bracket InitClass so the column additions count as one initialisation. The table name is
        ''' the key DataSet.Tables lookups and XML serialisation use, so it must match the name the
        ''' data is loaded under.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "VistaAlbaranes"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Takes schema-level settings from an existing untyped table. The table must belong to a
        ''' DataSet, because table.DataSet is dereferenced for every comparison below. No columns
        ''' are created and InitVars is not called, so the column fields stay Nothing until InitVars
        ''' runs against columns that already exist.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Only settings that differ from the owning DataSet are copied. Setting CaseSensitive
            ' explicitly would stop this table from following its DataSet, so equal values are
            ' left unset and stay inherited.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name rather than by object identity. Two
            ' separate CultureInfo objects for "es-ES" therefore count as equal, and nothing is
            ' copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without any comparison against the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' The column accessors return the cached fields. These are what every row property and
        ''' IsXNull/SetXNull method indexes by, so they return Nothing until InitClass or InitVars
        ''' has run.
        ''' </summary>
        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property

        Public ReadOnly Property Num_AlbaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Albaran
            End Get
        End Property

        Public ReadOnly Property Codigo_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Cliente
            End Get
        End Property

        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property CodFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodFamilia
            End Get
        End Property

        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property

        Public ReadOnly Property RepresentanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepresentante
            End Get
        End Property

        Public ReadOnly Property Nombre_RepresentanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Representante
            End Get
        End Property

        Public ReadOnly Property Serie_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_Factura
            End Get
        End Property

        Public ReadOnly Property Numero_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Factura
            End Get
        End Property

        ''' <summary>
        ''' Browsable(false) hides Count from designers and property grids. It equals Rows.Count,
        ''' which also counts rows marked Deleted until AcceptChanges removes them.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Zero-based positional access over Rows; an index outside 0 to Count-1 throws from the
        ''' Rows collection. The cast holds for every row this table creates, because
        ''' NewRowFromBuilder builds only VistaAlbaranesRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As VistaAlbaranesRow
            Get
                Return CType(Me.Rows(index),VistaAlbaranesRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed events raised from the OnRow overrides further down. Each one fires after the base
        ''' DataTable has raised its own untyped event of the same kind.
        ''' </summary>
        Public Event VistaAlbaranesRowChanging As VistaAlbaranesRowChangeEventHandler

        Public Event VistaAlbaranesRowChanged As VistaAlbaranesRowChangeEventHandler

        Public Event VistaAlbaranesRowDeleting As VistaAlbaranesRowChangeEventHandler

        Public Event VistaAlbaranesRowDeleted As VistaAlbaranesRowChangeEventHandler

        ''' <summary>
        ''' Adds a row that was built earlier with NewVistaAlbaranesRow. Rows.Add throws if the row
        ''' belongs to another table or is already attached here.
        ''' </summary>
        Public Overloads Sub AddVistaAlbaranesRow(ByVal row As VistaAlbaranesRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds, fills and adds a row in one call. Values go into ItemArray by position, so the
        ''' parameter order must match the column order in InitClass. For example, Serie "A",
        ''' Num_Albaran 1021 and Codigo_Cliente 40 land in columns 0, 1 and 2. The Decimal
        ''' parameters cannot carry DBNull, so a row with a missing number must be built with
        ''' NewVistaAlbaranesRow and the SetXNull methods instead.
        ''' </summary>
        Public Overloads Function AddVistaAlbaranesRow(ByVal Serie As String, ByVal Num_Albaran As Decimal, ByVal Codigo_Cliente As Decimal, ByVal Articulo As Decimal, ByVal Descripcion As String, ByVal CodFamilia As String, ByVal Total As Decimal, ByVal Representante As Decimal, ByVal Nombre_Representante As String, ByVal Serie_Factura As String, ByVal Numero_Factura As Decimal) As VistaAlbaranesRow
            Dim rowVistaAlbaranesRow As VistaAlbaranesRow = CType(Me.NewRow,VistaAlbaranesRow)
            Dim columnValuesArray() As Object = New Object() {Serie, Num_Albaran, Codigo_Cliente, Articulo, Descripcion, CodFamilia, Total, Representante, Nombre_Representante, Serie_Factura, Numero_Factura}
            ' ItemArray is set while the row is still detached. A value that does not convert to
            ' its column's type throws here, before anything has been added to the table.
            rowVistaAlbaranesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVistaAlbaranesRow)
            Return rowVistaAlbaranesRow
        End Function

        ''' <summary>
        ''' The base Clone copies the schema without rows and obtains the new instance through
        ''' CreateInstance. InitVars then rebinds every column field by name to the clone's own
        ''' Columns, so the clone's row properties read the clone's columns rather than column
        ''' objects that are not in its collection.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VistaAlbaranesDataTable = CType(MyBase.Clone,VistaAlbaranesDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Makes the base Clone and Copy produce a VistaAlbaranesDataTable rather than a plain
        ''' DataTable. The cast in Clone depends on this.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VistaAlbaranesDataTable()
        End Function

        ''' <summary>
        ''' Rebinds the column fields by name from the current Columns collection. A missing name
        ''' leaves its field Nothing without any error, and the failure only appears when a row
        ''' property or IsXNull for that column is used. A column renamed in InitClass must be
        ''' renamed here too.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNum_Albaran = MyBase.Columns("Num_Albaran")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnCodFamilia = MyBase.Columns("CodFamilia")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnRepresentante = MyBase.Columns("Representante")
            Me.columnNombre_Representante = MyBase.Columns("Nombre_Representante")
            Me.columnSerie_Factura = MyBase.Columns("Serie_Factura")
            Me.columnNumero_Factura = MyBase.Columns("Numero_Factura")
        End Sub

        ''' <summary>
        ''' Creates the eleven columns in the order AddVistaAlbaranesRow relies on. Each column
        ''' allows DBNull, has no default value and no expression (the Nothing argument), and maps
        ''' to an XML element. No primary key or unique constraint is set, so duplicate rows are
        ''' accepted.
        ''' </summary>
        Private Sub InitClass()
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNum_Albaran = New Global.System.Data.DataColumn("Num_Albaran", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Albaran)
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnCodFamilia = New Global.System.Data.DataColumn("CodFamilia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodFamilia)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnRepresentante = New Global.System.Data.DataColumn("Representante", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepresentante)
            Me.columnNombre_Representante = New Global.System.Data.DataColumn("Nombre_Representante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Representante)
            Me.columnSerie_Factura = New Global.System.Data.DataColumn("Serie_Factura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_Factura)
            Me.columnNumero_Factura = New Global.System.Data.DataColumn("Numero_Factura", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Factura)
        End Sub

        ''' <summary>
        ''' Returns a detached row with this table's schema. Every column starts as DBNull because
        ''' none has a default, so reading any typed property before setting it throws
        ''' StrongTypingException. The row must still be added with AddVistaAlbaranesRow.
        ''' </summary>
        Public Function NewVistaAlbaranesRow() As VistaAlbaranesRow
            Return CType(Me.NewRow,VistaAlbaranesRow)
        End Function

        ''' <summary>
        ''' Called by the base NewRow, and the only place rows of this table are built. This is why
        ''' the casts to VistaAlbaranesRow in Item and the event overrides hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VistaAlbaranesRow(builder)
        End Function

        ''' <summary>
        ''' Reports VistaAlbaranesRow to the base DataTable as the row type, which it uses when it
        ''' allocates arrays of this table's rows.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VistaAlbaranesRow)
        End Function

        ''' <summary>
        ''' The base call comes first, so subscribers to the untyped RowChanged see each change
        ''' before subscribers to VistaAlbaranesRowChanged. Both receive the same row and
        ''' DataRowAction.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VistaAlbaranesRowChanged(Me, New VistaAlbaranesRowChangeEvent(CType(e.Row,VistaAlbaranesRow), e.Action))
        End Sub

        ''' <summary>
        ''' Changing fires before the edit is committed. An exception thrown by a handler of either
        ''' the untyped or the typed event propagates out of the assignment or Add that caused it.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VistaAlbaranesRowChanging(Me, New VistaAlbaranesRowChangeEvent(CType(e.Row,VistaAlbaranesRow), e.Action))
        End Sub

        ''' <summary>
        ''' Deleted fires after the row's state has become Deleted. Reading current values through
        ''' the typed properties then throws DeletedRowInaccessibleException, so handlers must read
        ''' the Original version through the base indexer.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VistaAlbaranesRowDeleted(Me, New VistaAlbaranesRowChangeEvent(CType(e.Row,VistaAlbaranesRow), e.Action))
        End Sub

        ''' <summary>
        ''' Deleting fires while the row's current values are still readable. This is the point
        ''' where handlers can inspect a row before it is gone.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VistaAlbaranesRowDeleting(Me, New VistaAlbaranesRowChangeEvent(CType(e.Row,VistaAlbaranesRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove deletes the row and accepts the deletion in one step, so RejectChanges
        ''' cannot bring it back and no pending deletion is left to persist. Call row.Delete instead
        ''' when the removal must stay pending.
        ''' </summary>
        Public Sub RemoveVistaAlbaranesRow(ByVal row As VistaAlbaranesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class VistaAlbaranesRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed reference to the owning table, taken once at construction. Each property reaches
        ''' the column fields through it without casting Me.Table again.
        ''' </summary>
        Private tableVistaAlbaranes As VistaAlbaranesDataTable

        ''' <summary>
        ''' Reached only through NewRowFromBuilder. The builder ties the row to its table before
        ''' this body runs, which is what makes Me.Table valid for the cast.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVistaAlbaranes = CType(Me.Table,VistaAlbaranesDataTable)
        End Sub

        ''' <summary>
        ''' Getter pattern shared by every column property of this row. A DBNull value fails the
        ''' CType conversion with InvalidCastException, which is rethrown as StrongTypingException
        ''' naming the column and keeping the original as inner exception. Call IsSerieNull first
        ''' whenever the column may be empty. The setter writes through the row indexer, so on an
        ''' attached row it raises the table's change events.
        ''' </summary>
        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaAlbaranes.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'VistaAlbaranes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaAlbaranes.SerieColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal has no null value to return, so a DBNull Num_Albaran always ends in
        ''' StrongTypingException. Callers reading possibly empty numbers must test
        ''' IsNum_AlbaranNull first.
        ''' </summary>
        Public Property Num_Albaran() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaAlbaranes.Num_AlbaranColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Albaran' in table 'VistaAlbaranes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaAlbaranes.Num_AlbaranColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Codigo_Cliente is stored as Decimal. A value set here from an Integer widens without
        ''' loss, for example 40 becomes 40D.
        ''' </summary>
        Public Property Codigo_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaAlbaranes.Codigo_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Cliente' in table 'VistaAlbaranes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaAlbaranes.Codigo_ClienteColumn) = value
            End Set
        End Property

        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaAlbaranes.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'VistaAlbaranes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaAlbaranes.ArticuloColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaAlbaranes.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'VistaAlbaranes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaAlbaranes.DescripcionColumn) = value
            End Set
        End Property

        Public Property CodFamilia() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaAlbaranes.CodFamiliaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodFamilia' in table 'VistaAlbaranes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaAlbaranes.CodFamiliaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A Total column that comes back DBNull throws here, so summing Total over rows must skip
        ''' those rows where IsTotalNull returns True.
        ''' </summary>
        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaAlbaranes.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'VistaAlbaranes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaAlbaranes.TotalColumn) = value
            End Set
        End Property

        Public Property Representante() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaAlbaranes.RepresentanteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Representante' in table 'VistaAlbaranes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaAlbaranes.RepresentanteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Nombre_Representante is a separate String column beside the numeric Representante.
        ''' Setting one never changes the other, so the two can disagree if only one is updated.
        ''' </summary>
        Public Property Nombre_Representante() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaAlbaranes.Nombre_RepresentanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Representante' in table 'VistaAlbaranes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaAlbaranes.Nombre_RepresentanteColumn) = value
            End Set
        End Property

        Public Property Serie_Factura() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaAlbaranes.Serie_FacturaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie_Factura' in table 'VistaAlbaranes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaAlbaranes.Serie_FacturaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Numero_Factura follows the same DBNull rule as the other Decimal properties. An albarán
        ''' row with no invoice holds DBNull here rather than zero, unless whatever filled it stored
        ''' zero.
        ''' </summary>
        Public Property Numero_Factura() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaAlbaranes.Numero_FacturaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Factura' in table 'VistaAlbaranes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaAlbaranes.Numero_FacturaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Guard for the Serie getter. IsNull reads the row's current version, so on a row marked
        ''' Deleted it throws rather than returning a value.
        ''' </summary>
        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableVistaAlbaranes.SerieColumn)
        End Function

        ''' <summary>
        ''' Writing Convert.DBNull goes through the same indexer as the setters. An Unchanged
        ''' attached row therefore becomes Modified and the change events fire.
        ''' </summary>
        Public Sub SetSerieNull()
            Me(Me.tableVistaAlbaranes.SerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum_AlbaranNull() As Boolean
            Return Me.IsNull(Me.tableVistaAlbaranes.Num_AlbaranColumn)
        End Function

        ''' <summary>
        ''' The Decimal setter cannot carry DBNull, so this method is the only way in this class to
        ''' empty Num_Albaran. The same holds for every Decimal column's SetXNull below.
        ''' </summary>
        Public Sub SetNum_AlbaranNull()
            Me(Me.tableVistaAlbaranes.Num_AlbaranColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodigo_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableVistaAlbaranes.Codigo_ClienteColumn)
        End Function

        ''' <summary>
        ''' Clears Codigo_Cliente. After this, the Codigo_Cliente getter throws until a value is set
        ''' again.
        ''' </summary>
        Public Sub SetCodigo_ClienteNull()
            Me(Me.tableVistaAlbaranes.Codigo_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsArticuloNull() As Boolean
            Return Me.IsNull(Me.tableVistaAlbaranes.ArticuloColumn)
        End Function

        Public Sub SetArticuloNull()
            Me(Me.tableVistaAlbaranes.ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableVistaAlbaranes.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableVistaAlbaranes.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodFamiliaNull() As Boolean
            Return Me.IsNull(Me.tableVistaAlbaranes.CodFamiliaColumn)
        End Function

        Public Sub SetCodFamiliaNull()
            Me(Me.tableVistaAlbaranes.CodFamiliaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableVistaAlbaranes.TotalColumn)
        End Function

        ''' <summary>
        ''' Clears Total. Totals computed over the table must then treat this row as having no
        ''' amount rather than zero.
        ''' </summary>
        Public Sub SetTotalNull()
            Me(Me.tableVistaAlbaranes.TotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRepresentanteNull() As Boolean
            Return Me.IsNull(Me.tableVistaAlbaranes.RepresentanteColumn)
        End Function

        Public Sub SetRepresentanteNull()
            Me(Me.tableVistaAlbaranes.RepresentanteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNombre_RepresentanteNull() As Boolean
            Return Me.IsNull(Me.tableVistaAlbaranes.Nombre_RepresentanteColumn)
        End Function

        Public Sub SetNombre_RepresentanteNull()
            Me(Me.tableVistaAlbaranes.Nombre_RepresentanteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSerie_FacturaNull() As Boolean
            Return Me.IsNull(Me.tableVistaAlbaranes.Serie_FacturaColumn)
        End Function

        ''' <summary>
        ''' Emptying Serie_Factura leaves Numero_Factura as it was. Clearing an invoice reference
        ''' fully takes both SetSerie_FacturaNull and SetNumero_FacturaNull.
        ''' </summary>
        Public Sub SetSerie_FacturaNull()
            Me(Me.tableVistaAlbaranes.Serie_FacturaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumero_FacturaNull() As Boolean
            Return Me.IsNull(Me.tableVistaAlbaranes.Numero_FacturaColumn)
        End Function

        ''' <summary>
        ''' Clears Numero_Factura. It is independent of SetSerie_FacturaNull, as the two columns
        ''' have no constraint between them.
        ''' </summary>
        Public Sub SetNumero_FacturaNull()
            Me(Me.tableVistaAlbaranes.Numero_FacturaColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Argument for the typed VistaAlbaranes events. It captures the row and action when the event
    ''' is raised and does not follow later changes to the row's state.
    ''' </summary>
    Public Class VistaAlbaranesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As VistaAlbaranesRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' The row comes from the cast of e.Row in the OnRow overrides. The action is whatever the
        ''' base event reported, for example Add when a row is inserted, Change for an edit, Delete
        ''' for a deletion.
        ''' </summary>
        Public Sub New(ByVal row As VistaAlbaranesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As VistaAlbaranesRow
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

    Partial Public Class VistaVentasalbaranesTyCDataTable
        Inherits Global.System.Data.TypedTableBase(Of VistaVentasalbaranesTyCRow)

        ''' <summary>
        ''' Column fields of the second view, with the same lifecycle as in VistaAlbaranesDataTable.
        ''' Fecha is the only Date column in this file; the other ten columns are Decimal or String.
        ''' </summary>
        Private columnFecha As Global.System.Data.DataColumn

        Private columnArticulo As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnTotal As Global.System.Data.DataColumn

        Private columnTemporada As Global.System.Data.DataColumn

        Private columnCodFamilia As Global.System.Data.DataColumn

        Private columnCodSubfamilia As Global.System.Data.DataColumn

        Private columnProveedor_Por_Defecto As Global.System.Data.DataColumn

        Private columnNombre As Global.System.Data.DataColumn

        ''' <summary>
        ''' Expr1 and Expr2 are ordinary String columns here. InitClass gives them no expression, so
        ''' their values come only from whatever fills the rows.
        ''' </summary>
        Private columnExpr1 As Global.System.Data.DataColumn

        Private columnExpr2 As Global.System.Data.DataColumn

        ''' <summary>
        ''' Names the table "VistaVentasalbaranesTyC" and builds its eleven columns inside
        ''' BeginInit/EndInit, as the other table does.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "VistaVentasalbaranesTyC"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Same rules as the other copy constructor. table.DataSet must not be Nothing, only
        ''' settings that differ from the DataSet are copied, and the column fields stay Nothing
        ''' until InitVars runs.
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

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property

        Public ReadOnly Property TemporadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemporada
            End Get
        End Property

        Public ReadOnly Property CodFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodFamilia
            End Get
        End Property

        Public ReadOnly Property CodSubfamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodSubfamilia
            End Get
        End Property

        Public ReadOnly Property Proveedor_Por_DefectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProveedor_Por_Defecto
            End Get
        End Property

        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property

        Public ReadOnly Property Expr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr1
            End Get
        End Property

        Public ReadOnly Property Expr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr2
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted until AcceptChanges, and is
        ''' hidden from property grids.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast holds because NewRowFromBuilder builds only VistaVentasalbaranesTyCRow; an
        ''' index outside 0 to Count-1 throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As VistaVentasalbaranesTyCRow
            Get
                Return CType(Me.Rows(index),VistaVentasalbaranesTyCRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised from the OnRow overrides below, each one after the base table's matching untyped
        ''' event.
        ''' </summary>
        Public Event VistaVentasalbaranesTyCRowChanging As VistaVentasalbaranesTyCRowChangeEventHandler

        Public Event VistaVentasalbaranesTyCRowChanged As VistaVentasalbaranesTyCRowChangeEventHandler

        Public Event VistaVentasalbaranesTyCRowDeleting As VistaVentasalbaranesTyCRowChangeEventHandler

        Public Event VistaVentasalbaranesTyCRowDeleted As VistaVentasalbaranesTyCRowChangeEventHandler

        ''' <summary>
        ''' The row must come from NewVistaVentasalbaranesTyCRow and must not already be attached,
        ''' or Rows.Add throws.
        ''' </summary>
        Public Overloads Sub AddVistaVentasalbaranesTyCRow(ByVal row As VistaVentasalbaranesTyCRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Parameter order equals the column order in InitClass: Fecha, Articulo, Unidades, Total,
        ''' then the seven strings ending with Expr1 and Expr2. Fecha is a Date and the numbers are
        ''' Decimal, so none of them can be left DBNull through this overload; use
        ''' NewVistaVentasalbaranesTyCRow with SetXNull for that.
        ''' </summary>
        Public Overloads Function AddVistaVentasalbaranesTyCRow(ByVal Fecha As Date, ByVal Articulo As Decimal, ByVal Unidades As Decimal, ByVal Total As Decimal, ByVal Temporada As String, ByVal CodFamilia As String, ByVal CodSubfamilia As String, ByVal Proveedor_Por_Defecto As String, ByVal Nombre As String, ByVal Expr1 As String, ByVal Expr2 As String) As VistaVentasalbaranesTyCRow
            Dim rowVistaVentasalbaranesTyCRow As VistaVentasalbaranesTyCRow = CType(Me.NewRow,VistaVentasalbaranesTyCRow)
            Dim columnValuesArray() As Object = New Object() {Fecha, Articulo, Unidades, Total, Temporada, CodFamilia, CodSubfamilia, Proveedor_Por_Defecto, Nombre, Expr1, Expr2}
            rowVistaVentasalbaranesTyCRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVistaVentasalbaranesTyCRow)
            Return rowVistaVentasalbaranesTyCRow
        End Function

        ''' <summary>
        ''' InitVars rebinds the clone's column fields by name after the base Clone, so the clone's
        ''' row properties read its own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VistaVentasalbaranesTyCDataTable = CType(MyBase.Clone,VistaVentasalbaranesTyCDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Makes the base Clone and Copy create this typed table, which the cast in Clone depends
        ''' on.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VistaVentasalbaranesTyCDataTable()
        End Function

        ''' <summary>
        ''' Articulo, Total and CodFamilia share names with VistaAlbaranes columns but are separate
        ''' column objects. These fields only ever refer to this table's own Columns, and a missing
        ''' name leaves a field Nothing silently.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnTemporada = MyBase.Columns("Temporada")
            Me.columnCodFamilia = MyBase.Columns("CodFamilia")
            Me.columnCodSubfamilia = MyBase.Columns("CodSubfamilia")
            Me.columnProveedor_Por_Defecto = MyBase.Columns("Proveedor_Por_Defecto")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnExpr1 = MyBase.Columns("Expr1")
            Me.columnExpr2 = MyBase.Columns("Expr2")
        End Sub

        ''' <summary>
        ''' Creates the columns in the order the Add overload relies on. Each column allows DBNull,
        ''' has no default and no expression, and there is no key, so duplicates are accepted.
        ''' </summary>
        Private Sub InitClass()
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnTemporada = New Global.System.Data.DataColumn("Temporada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemporada)
            Me.columnCodFamilia = New Global.System.Data.DataColumn("CodFamilia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodFamilia)
            Me.columnCodSubfamilia = New Global.System.Data.DataColumn("CodSubfamilia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodSubfamilia)
            Me.columnProveedor_Por_Defecto = New Global.System.Data.DataColumn("Proveedor_Por_Defecto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProveedor_Por_Defecto)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnExpr1 = New Global.System.Data.DataColumn("Expr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr1)
            Me.columnExpr2 = New Global.System.Data.DataColumn("Expr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr2)
        End Sub

        ''' <summary>
        ''' Returns a detached row whose columns are all DBNull until set. It must be added through
        ''' AddVistaVentasalbaranesTyCRow.
        ''' </summary>
        Public Function NewVistaVentasalbaranesTyCRow() As VistaVentasalbaranesTyCRow
            Return CType(Me.NewRow,VistaVentasalbaranesTyCRow)
        End Function

        ''' <summary>
        ''' The only place rows of this table are built, which keeps the casts in Item and the event
        ''' overrides valid.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VistaVentasalbaranesTyCRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VistaVentasalbaranesTyCRow)
        End Function

        ''' <summary>
        ''' Base RowChanged subscribers run before VistaVentasalbaranesTyCRowChanged subscribers,
        ''' and both see the same row and action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VistaVentasalbaranesTyCRowChanged(Me, New VistaVentasalbaranesTyCRowChangeEvent(CType(e.Row,VistaVentasalbaranesTyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VistaVentasalbaranesTyCRowChanging(Me, New VistaVentasalbaranesTyCRowChangeEvent(CType(e.Row,VistaVentasalbaranesTyCRow), e.Action))
        End Sub

        ''' <summary>
        ''' When this fires the row is already Deleted, so its current values, and with them every
        ''' typed property, throw if read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VistaVentasalbaranesTyCRowDeleted(Me, New VistaVentasalbaranesTyCRowChangeEvent(CType(e.Row,VistaVentasalbaranesTyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VistaVentasalbaranesTyCRowDeleting(Me, New VistaVentasalbaranesTyCRowChangeEvent(CType(e.Row,VistaVentasalbaranesTyCRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row and accepts the removal at once, leaving nothing pending. Use row.Delete
        ''' when the deletion must be kept as a change.
        ''' </summary>
        Public Sub RemoveVistaVentasalbaranesTyCRow(ByVal row As VistaVentasalbaranesTyCRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class VistaVentasalbaranesTyCRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Cached typed owner table, set once in the constructor so each property avoids recasting
        ''' Me.Table.
        ''' </summary>
        Private tableVistaVentasalbaranesTyC As VistaVentasalbaranesTyCDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVistaVentasalbaranesTyC = CType(Me.Table,VistaVentasalbaranesTyCDataTable)
        End Sub

        ''' <summary>
        ''' Date has no null value, so a DBNull Fecha fails the conversion and is rethrown as
        ''' StrongTypingException naming the column. Check IsFechaNull first when the date may be
        ''' missing.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVistaVentasalbaranesTyC.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'VistaVentasalbaranesTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVentasalbaranesTyC.FechaColumn) = value
            End Set
        End Property

        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVentasalbaranesTyC.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'VistaVentasalbaranesTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVentasalbaranesTyC.ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unidades is Decimal, so fractional quantities such as 2.5 are kept exactly. DBNull
        ''' throws as with every value-type column.
        ''' </summary>
        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVentasalbaranesTyC.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'VistaVentasalbaranesTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVentasalbaranesTyC.UnidadesColumn) = value
            End Set
        End Property

        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVentasalbaranesTyC.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'VistaVentasalbaranesTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVentasalbaranesTyC.TotalColumn) = value
            End Set
        End Property

        Public Property Temporada() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaVentasalbaranesTyC.TemporadaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Temporada' in table 'VistaVentasalbaranesTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVentasalbaranesTyC.TemporadaColumn) = value
            End Set
        End Property

        Public Property CodFamilia() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaVentasalbaranesTyC.CodFamiliaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodFamilia' in table 'VistaVentasalbaranesTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVentasalbaranesTyC.CodFamiliaColumn) = value
            End Set
        End Property

        Public Property CodSubfamilia() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaVentasalbaranesTyC.CodSubfamiliaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodSubfamilia' in table 'VistaVentasalbaranesTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVentasalbaranesTyC.CodSubfamiliaColumn) = value
            End Set
        End Property

        Public Property Proveedor_Por_Defecto() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaVentasalbaranesTyC.Proveedor_Por_DefectoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Proveedor_Por_Defecto' in table 'VistaVentasalbaranesTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVentasalbaranesTyC.Proveedor_Por_DefectoColumn) = value
            End Set
        End Property

        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaVentasalbaranesTyC.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre' in table 'VistaVentasalbaranesTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVentasalbaranesTyC.NombreColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Expr1 follows the String pattern: DBNull throws StrongTypingException. Test IsExpr1Null
        ''' before reading it.
        ''' </summary>
        Public Property Expr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaVentasalbaranesTyC.Expr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr1' in table 'VistaVentasalbaranesTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVentasalbaranesTyC.Expr1Column) = value
            End Set
        End Property

        Public Property Expr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaVentasalbaranesTyC.Expr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr2' in table 'VistaVentasalbaranesTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVentasalbaranesTyC.Expr2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Guard for the Fecha getter. Filters on dates must skip rows where this returns True, or
        ''' reading Fecha will throw.
        ''' </summary>
        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableVistaVentasalbaranesTyC.FechaColumn)
        End Function

        ''' <summary>
        ''' The Date setter cannot carry DBNull, so this is the only way in this class to empty
        ''' Fecha. The same holds for the Decimal columns below.
        ''' </summary>
        Public Sub SetFechaNull()
            Me(Me.tableVistaVentasalbaranesTyC.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsArticuloNull() As Boolean
            Return Me.IsNull(Me.tableVistaVentasalbaranesTyC.ArticuloColumn)
        End Function

        Public Sub SetArticuloNull()
            Me(Me.tableVistaVentasalbaranesTyC.ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableVistaVentasalbaranesTyC.UnidadesColumn)
        End Function

        ''' <summary>
        ''' Clears Unidades. Sums of quantities over the table must then skip this row, since its
        ''' getter throws.
        ''' </summary>
        Public Sub SetUnidadesNull()
            Me(Me.tableVistaVentasalbaranesTyC.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableVistaVentasalbaranesTyC.TotalColumn)
        End Function

        ''' <summary>
        ''' Clears Total. Reading the Total property afterwards throws until a new value is set.
        ''' </summary>
        Public Sub SetTotalNull()
            Me(Me.tableVistaVentasalbaranesTyC.TotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTemporadaNull() As Boolean
            Return Me.IsNull(Me.tableVistaVentasalbaranesTyC.TemporadaColumn)
        End Function

        Public Sub SetTemporadaNull()
            Me(Me.tableVistaVentasalbaranesTyC.TemporadaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodFamiliaNull() As Boolean
            Return Me.IsNull(Me.tableVistaVentasalbaranesTyC.CodFamiliaColumn)
        End Function

        Public Sub SetCodFamiliaNull()
            Me(Me.tableVistaVentasalbaranesTyC.CodFamiliaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodSubfamiliaNull() As Boolean
            Return Me.IsNull(Me.tableVistaVentasalbaranesTyC.CodSubfamiliaColumn)
        End Function

        Public Sub SetCodSubfamiliaNull()
            Me(Me.tableVistaVentasalbaranesTyC.CodSubfamiliaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsProveedor_Por_DefectoNull() As Boolean
            Return Me.IsNull(Me.tableVistaVentasalbaranesTyC.Proveedor_Por_DefectoColumn)
        End Function

        Public Sub SetProveedor_Por_DefectoNull()
            Me(Me.tableVistaVentasalbaranesTyC.Proveedor_Por_DefectoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tableVistaVentasalbaranesTyC.NombreColumn)
        End Function

        Public Sub SetNombreNull()
            Me(Me.tableVistaVentasalbaranesTyC.NombreColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsExpr1Null() As Boolean
            Return Me.IsNull(Me.tableVistaVentasalbaranesTyC.Expr1Column)
        End Function

        Public Sub SetExpr1Null()
            Me(Me.tableVistaVentasalbaranesTyC.Expr1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsExpr2Null() As Boolean
            Return Me.IsNull(Me.tableVistaVentasalbaranesTyC.Expr2Column)
        End Function

        ''' <summary>
        ''' Writing DBNull goes through the row indexer, so on an attached row it marks the row
        ''' Modified and raises the change events like any setter.
        ''' </summary>
        Public Sub SetExpr2Null()
            Me(Me.tableVistaVentasalbaranesTyC.Expr2Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Argument for the typed VistaVentasalbaranesTyC events, holding the row and action as they
    ''' were when the event was raised.
    ''' </summary>
    Public Class VistaVentasalbaranesTyCRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As VistaVentasalbaranesTyCRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Receives the cast of e.Row and the base event's DataRowAction, for example Change for an
        ''' edit or Delete for a deletion.
        ''' </summary>
        Public Sub New(ByVal row As VistaVentasalbaranesTyCRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As VistaVentasalbaranesTyCRow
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
