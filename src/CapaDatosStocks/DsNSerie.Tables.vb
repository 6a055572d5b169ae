Option Strict Off
Option Explicit On

'Members of the typed DataSet DsNSerie that its designer files lack: its constructor, tables, rows and
'row events, written from the columns its pieces and table adapters name.
Partial Public Class DsNSerie
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Cached reference to the line table, set by InitClass and re-read by name in InitVars.
    ''' </summary>
    Private tableNSerie_Lineas As NSerie_LineasDataTable

    ''' <summary>
    ''' Cached header table, kept the same way as the line table.
    ''' </summary>
    Private tableNSerie_Cabecera As NSerie_CabeceraDataTable

    ''' <summary>
    ''' Relation from header to lines over the pair Articulo and N_Serie. It is re-read by name in
    ''' InitVars.
    ''' </summary>
    Private relationFK_NSerie_Lineas_NSerie_Cabecera As Global.System.Data.DataRelation

    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket the building of both tables and the relation. No handler
        ' is attached to Tables or Relations here, so the cached fields follow those collections
        ' only when InitVars runs.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NSerie_Lineas() As NSerie_LineasDataTable
        Get
            ' Returns the cached field, which reflects Tables as of the last InitVars.
            Return Me.tableNSerie_Lineas
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NSerie_Cabecera() As NSerie_CabeceraDataTable
        Get
            Return Me.tableNSerie_Cabecera
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' InitVars re-reads all three fields by name so that the clone's typed properties refer to
        ' the tables and relation it holds. The serialization mode is then copied explicitly.
        Dim cln As DsNSerie = CType(MyBase.Clone,DsNSerie)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        ' Shorthand that also refreshes each table's column fields.
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Each table is looked up by name. A missing table gives Nothing, and its column refresh
        ' is skipped.
        Me.tableNSerie_Lineas = CType(MyBase.Tables("NSerie_Lineas"),NSerie_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNSerie_Lineas) Is Nothing) Then
                Me.tableNSerie_Lineas.InitVars
            End If
        End If
        Me.tableNSerie_Cabecera = CType(MyBase.Tables("NSerie_Cabecera"),NSerie_CabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNSerie_Cabecera) Is Nothing) Then
                Me.tableNSerie_Cabecera.InitVars
            End If
        End If
        ' Relations(name) returns Nothing when the relation is absent, which leaves the field
        ' Nothing.
        Me.relationFK_NSerie_Lineas_NSerie_Cabecera = Me.Relations("FK_NSerie_Lineas_NSerie_Cabecera")
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsNSerie"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsNSerie.xsd"
        ' Constraints are enforced, so the header's unique key on Articulo and N_Serie is checked
        ' on each add or edit.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Both tables must be in Tables before the relation below is added, since it joins columns
        ' of the two.
        Me.tableNSerie_Lineas = New NSerie_LineasDataTable()
        MyBase.Tables.Add(Me.tableNSerie_Lineas)
        Me.tableNSerie_Cabecera = New NSerie_CabeceraDataTable()
        MyBase.Tables.Add(Me.tableNSerie_Cabecera)
        ' Parent columns are the header's Articulo and N_Serie, and child columns are the lines'
        ' same pair, matched by position. The final false creates no constraints, so a line may
        ' name a pair that no header holds, and deleting a header leaves its lines. For example,
        ' header (12, "A1") has as children every line with Articulo 12 and N_Serie "A1".
        Me.relationFK_NSerie_Lineas_NSerie_Cabecera = New Global.System.Data.DataRelation("FK_NSerie_Lineas_NSerie_Cabecera", New Global.System.Data.DataColumn() {Me.tableNSerie_Cabecera.ArticuloColumn, Me.tableNSerie_Cabecera.N_SerieColumn}, New Global.System.Data.DataColumn() {Me.tableNSerie_Lineas.ArticuloColumn, Me.tableNSerie_Lineas.N_SerieColumn}, false)
        Me.Relations.Add(Me.relationFK_NSerie_Lineas_NSerie_Cabecera)
    End Sub

    ''' <summary>
    ''' Signature of the four typed events of the line table.
    ''' </summary>
    Public Delegate Sub NSerie_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As NSerie_LineasRowChangeEvent)

    Partial Public Class NSerie_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of NSerie_LineasRow)
        ''' <summary>
        ''' Column fields are listed in the order that InitClass adds them, and AddNSerie_LineasRow
        ''' relies on that order. None of these columns refuses DBNull, and the table has no primary
        ''' key.
        ''' </summary>
        Private columnArticulo As Global.System.Data.DataColumn
        Private columnN_Serie As Global.System.Data.DataColumn
        Private columnId As Global.System.Data.DataColumn
        Private columnTipo_Movimiento As Global.System.Data.DataColumn
        Private columnN_Serie_Alba As Global.System.Data.DataColumn
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnN_Linea As Global.System.Data.DataColumn
        Private columnFecha As Global.System.Data.DataColumn
        Private columnAlma_Ent As Global.System.Data.DataColumn
        Private columnAlma_Sal As Global.System.Data.DataColumn
        Private columnSigno As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "NSerie_Lineas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies settings from an existing table but adds no columns. CaseSensitive, Locale and
        ''' Namespace are kept only where they differ from that table's DataSet, so the table must
        ''' belong to a DataSet.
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
        ''' The DataSet's InitClass uses this as the first child column of the relation.
        ''' </summary>
        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property

        ''' <summary>
        ''' Second child column of the relation, paired with the header's N_SerieColumn.
        ''' </summary>
        Public ReadOnly Property N_SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_Serie
            End Get
        End Property

        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property

        Public ReadOnly Property Tipo_MovimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Movimiento
            End Get
        End Property

        Public ReadOnly Property N_Serie_AlbaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_Serie_Alba
            End Get
        End Property

        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property N_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_Linea
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property Alma_EntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlma_Ent
            End Get
        End Property

        Public ReadOnly Property Alma_SalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlma_Sal
            End Get
        End Property

        Public ReadOnly Property SignoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSigno
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted that have not been accepted yet.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the base row to the typed row. An index outside 0 to Count - 1 fails in Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As NSerie_LineasRow
            Get
                Return CType(Me.Rows(index),NSerie_LineasRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised by the OnRowChanging override after the base handling, with the row and action of
        ''' the base event.
        ''' </summary>
        Public Event NSerie_LineasRowChanging As NSerie_LineasRowChangeEventHandler

        Public Event NSerie_LineasRowChanged As NSerie_LineasRowChangeEventHandler

        Public Event NSerie_LineasRowDeleting As NSerie_LineasRowChangeEventHandler

        Public Event NSerie_LineasRowDeleted As NSerie_LineasRowChangeEventHandler

        ''' <summary>
        ''' Adds a row made by NewNSerie_LineasRow. This table has no key, so duplicate rows are
        ''' accepted.
        ''' </summary>
        Public Overloads Sub AddNSerie_LineasRow(ByVal row As NSerie_LineasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Parameters follow the column order of InitClass and fill ItemArray by position. Signo
        ''' alone is Integer and Fecha is a Date, N_Serie and N_Serie_Alba are strings, and the rest
        ''' are Decimal. Reordering the columns in InitClass would put these values into the wrong
        ''' columns.
        ''' </summary>
        Public Overloads Function AddNSerie_LineasRow( _
                    ByVal Articulo As Decimal,  _
                    ByVal N_Serie As String,  _
                    ByVal Id As Decimal,  _
                    ByVal Tipo_Movimiento As Decimal,  _
                    ByVal N_Serie_Alba As String,  _
                    ByVal Codigo As Decimal,  _
                    ByVal N_Linea As Decimal,  _
                    ByVal Fecha As Date,  _
                    ByVal Alma_Ent As Decimal,  _
                    ByVal Alma_Sal As Decimal,  _
                    ByVal Signo As Integer) As NSerie_LineasRow
            Dim rowNSerie_LineasRow As NSerie_LineasRow = CType(Me.NewRow,NSerie_LineasRow)
            ' Eleven values fill eleven columns. A row whose Articulo and N_Serie match a header
            ' becomes one of its children through the relation, but nothing checks that such a
            ' header exists.
            Dim columnValuesArray() As Object = New Object() {Articulo, N_Serie, Id, Tipo_Movimiento, N_Serie_Alba, Codigo, N_Linea, Fecha, Alma_Ent, Alma_Sal, Signo}
            rowNSerie_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNSerie_LineasRow)
            Return rowNSerie_LineasRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base copy rebuilds the columns, so InitVars re-binds all eleven fields to the
            ' clone's columns.
            Dim cln As NSerie_LineasDataTable = CType(MyBase.Clone,NSerie_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets base operations create this typed table instead of a plain DataTable.
            Return New NSerie_LineasDataTable()
        End Function

        Friend Sub InitVars()
            ' These names must match the names in InitClass exactly. A name that is not found
            ' leaves its field Nothing, and the matching accessor then fails.
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnN_Serie = MyBase.Columns("N_Serie")
            Me.columnId = MyBase.Columns("Id")
            Me.columnTipo_Movimiento = MyBase.Columns("Tipo_Movimiento")
            Me.columnN_Serie_Alba = MyBase.Columns("N_Serie_Alba")
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnN_Linea = MyBase.Columns("N_Linea")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnAlma_Ent = MyBase.Columns("Alma_Ent")
            Me.columnAlma_Sal = MyBase.Columns("Alma_Sal")
            Me.columnSigno = MyBase.Columns("Signo")
        End Sub

        Private Sub InitClass()
            ' Each column is created and added immediately, so the order here fixes the ItemArray
            ' positions.
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnN_Serie = New Global.System.Data.DataColumn("N_Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_Serie)
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnTipo_Movimiento = New Global.System.Data.DataColumn("Tipo_Movimiento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Movimiento)
            Me.columnN_Serie_Alba = New Global.System.Data.DataColumn("N_Serie_Alba", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_Serie_Alba)
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnN_Linea = New Global.System.Data.DataColumn("N_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_Linea)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnAlma_Ent = New Global.System.Data.DataColumn("Alma_Ent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlma_Ent)
            Me.columnAlma_Sal = New Global.System.Data.DataColumn("Alma_Sal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlma_Sal)
            ' Signo is typed Integer, while the other numeric columns are Decimal, and its
            ' property reads and writes an Integer.
            Me.columnSigno = New Global.System.Data.DataColumn("Signo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSigno)
        End Sub

        ''' <summary>
        ''' A new row starts detached with every column DBNull. It joins the table only through
        ''' AddNSerie_LineasRow.
        ''' </summary>
        Public Function NewNSerie_LineasRow() As NSerie_LineasRow
            Return CType(Me.NewRow,NSerie_LineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every new row of this table is built as the typed row through this override.
            Return New NSerie_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NSerie_LineasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, then the typed event carries the same row and action.
            ' The other three overrides keep this order.
            MyBase.OnRowChanged(e)
            RaiseEvent NSerie_LineasRowChanged(Me, New NSerie_LineasRowChangeEvent(CType(e.Row,NSerie_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent NSerie_LineasRowChanging(Me, New NSerie_LineasRowChangeEvent(CType(e.Row,NSerie_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent NSerie_LineasRowDeleted(Me, New NSerie_LineasRowChangeEvent(CType(e.Row,NSerie_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent NSerie_LineasRowDeleting(Me, New NSerie_LineasRowChangeEvent(CType(e.Row,NSerie_LineasRow), e.Action))
        End Sub

        Public Sub RemoveNSerie_LineasRow(ByVal row As NSerie_LineasRow)
            ' Rows.Remove takes the row out at once instead of marking it Deleted, so a later
            ' update to the database does not delete it.
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class NSerie_LineasRow
        Inherits Global.System.Data.DataRow
        Private tableNSerie_Lineas As NSerie_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning typed table so that each property reaches its column object
            ' directly.
            Me.tableNSerie_Lineas = CType(Me.Table,NSerie_LineasDataTable)
        End Sub

        Public Property Articulo() As Decimal
            Get
                Try 
                    ' Every column of this table allows DBNull, and a DBNull cannot be cast to
                    ' Decimal. The InvalidCastException is rethrown as StrongTypingException, so
                    ' check IsArticuloNull first.
                    Return CType(Me(Me.tableNSerie_Lineas.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'NSerie_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSerie_Lineas.ArticuloColumn) = value
            End Set
        End Property

        Public Property N_Serie() As String
            Get
                Try 
                    ' A DBNull N_Serie ends in StrongTypingException rather than Nothing.
                    ' IsN_SerieNull tells the two cases apart.
                    Return CType(Me(Me.tableNSerie_Lineas.N_SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_Serie' in table 'NSerie_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSerie_Lineas.N_SerieColumn) = value
            End Set
        End Property

        Public Property Id() As Decimal
            Get
                Try 
                    ' Same rule as for Articulo: read Id only when IsIdNull returns False.
                    Return CType(Me(Me.tableNSerie_Lineas.IdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Id' in table 'NSerie_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSerie_Lineas.IdColumn) = value
            End Set
        End Property

        Public Property Tipo_Movimiento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNSerie_Lineas.Tipo_MovimientoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Movimiento' in table 'NSerie_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSerie_Lineas.Tipo_MovimientoColumn) = value
            End Set
        End Property

        Public Property N_Serie_Alba() As String
            Get
                Try 
                    Return CType(Me(Me.tableNSerie_Lineas.N_Serie_AlbaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_Serie_Alba' in table 'NSerie_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSerie_Lineas.N_Serie_AlbaColumn) = value
            End Set
        End Property

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNSerie_Lineas.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'NSerie_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSerie_Lineas.CodigoColumn) = value
            End Set
        End Property

        Public Property N_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNSerie_Lineas.N_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_Linea' in table 'NSerie_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSerie_Lineas.N_LineaColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    ' A DBNull Fecha cannot become a Date, so reading it throws
                    ' StrongTypingException. No default date is returned.
                    Return CType(Me(Me.tableNSerie_Lineas.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'NSerie_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSerie_Lineas.FechaColumn) = value
            End Set
        End Property

        Public Property Alma_Ent() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNSerie_Lineas.Alma_EntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Alma_Ent' in table 'NSerie_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSerie_Lineas.Alma_EntColumn) = value
            End Set
        End Property

        Public Property Alma_Sal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNSerie_Lineas.Alma_SalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Alma_Sal' in table 'NSerie_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSerie_Lineas.Alma_SalColumn) = value
            End Set
        End Property

        Public Property Signo() As Integer
            Get
                Try 
                    ' A DBNull Signo throws here. A value that has been set comes back as an
                    ' Integer.
                    Return CType(Me(Me.tableNSerie_Lineas.SignoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Signo' in table 'NSerie_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSerie_Lineas.SignoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Each Is...Null and Set...Null pair works on the same column field as its property. Set
        ''' writes DBNull, which Is then reports as True.
        ''' </summary>
        Public Function IsArticuloNull() As Boolean
            Return Me.IsNull(Me.tableNSerie_Lineas.ArticuloColumn)
        End Function

        Public Sub SetArticuloNull()
            ' Storing DBNull is accepted on every column of this table, since none of them sets
            ' AllowDBNull to false.
            Me(Me.tableNSerie_Lineas.ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsN_SerieNull() As Boolean
            Return Me.IsNull(Me.tableNSerie_Lineas.N_SerieColumn)
        End Function

        Public Sub SetN_SerieNull()
            Me(Me.tableNSerie_Lineas.N_SerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIdNull() As Boolean
            Return Me.IsNull(Me.tableNSerie_Lineas.IdColumn)
        End Function

        Public Sub SetIdNull()
            Me(Me.tableNSerie_Lineas.IdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipo_MovimientoNull() As Boolean
            Return Me.IsNull(Me.tableNSerie_Lineas.Tipo_MovimientoColumn)
        End Function

        Public Sub SetTipo_MovimientoNull()
            Me(Me.tableNSerie_Lineas.Tipo_MovimientoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsN_Serie_AlbaNull() As Boolean
            Return Me.IsNull(Me.tableNSerie_Lineas.N_Serie_AlbaColumn)
        End Function

        Public Sub SetN_Serie_AlbaNull()
            Me(Me.tableNSerie_Lineas.N_Serie_AlbaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableNSerie_Lineas.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableNSerie_Lineas.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsN_LineaNull() As Boolean
            Return Me.IsNull(Me.tableNSerie_Lineas.N_LineaColumn)
        End Function

        Public Sub SetN_LineaNull()
            Me(Me.tableNSerie_Lineas.N_LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableNSerie_Lineas.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableNSerie_Lineas.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAlma_EntNull() As Boolean
            Return Me.IsNull(Me.tableNSerie_Lineas.Alma_EntColumn)
        End Function

        Public Sub SetAlma_EntNull()
            Me(Me.tableNSerie_Lineas.Alma_EntColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAlma_SalNull() As Boolean
            Return Me.IsNull(Me.tableNSerie_Lineas.Alma_SalColumn)
        End Function

        Public Sub SetAlma_SalNull()
            Me(Me.tableNSerie_Lineas.Alma_SalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSignoNull() As Boolean
            Return Me.IsNull(Me.tableNSerie_Lineas.SignoColumn)
        End Function

        Public Sub SetSignoNull()
            ' Last of the pairs. After this call, reading Signo throws until a value is set again.
            Me(Me.tableNSerie_Lineas.SignoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class NSerie_LineasRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Set once by the constructor and exposed read-only, together with eventAction.
        ''' </summary>
        Private eventRow As NSerie_LineasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As NSerie_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As NSerie_LineasRow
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

    ''' <summary>
    ''' Signature of the four typed events of the header table.
    ''' </summary>
    Public Delegate Sub NSerie_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As NSerie_CabeceraRowChangeEvent)

    Partial Public Class NSerie_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of NSerie_CabeceraRow)
        ''' <summary>
        ''' Articulo and N_Serie form the header's primary key and the parent side of the relation.
        ''' Activo and Almacen are plain values.
        ''' </summary>
        Private columnArticulo As Global.System.Data.DataColumn
        Private columnN_Serie As Global.System.Data.DataColumn
        Private columnActivo As Global.System.Data.DataColumn
        Private columnAlmacen As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "NSerie_Cabecera"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies settings as the other tables do: only CaseSensitive, Locale and Namespace that
        ''' differ from the DataSet's are kept. No columns are added, and the table must belong to a
        ''' DataSet.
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
        ''' Parent column of the relation, paired by position with the line table's ArticuloColumn.
        ''' </summary>
        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property

        Public ReadOnly Property N_SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_Serie
            End Get
        End Property

        Public ReadOnly Property ActivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivo
            End Get
        End Property

        Public ReadOnly Property AlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacen
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As NSerie_CabeceraRow
            Get
                Return CType(Me.Rows(index),NSerie_CabeceraRow)
            End Get
        End Property

        Public Event NSerie_CabeceraRowChanging As NSerie_CabeceraRowChangeEventHandler

        Public Event NSerie_CabeceraRowChanged As NSerie_CabeceraRowChangeEventHandler

        Public Event NSerie_CabeceraRowDeleting As NSerie_CabeceraRowChangeEventHandler

        Public Event NSerie_CabeceraRowDeleted As NSerie_CabeceraRowChangeEventHandler

        Public Overloads Sub AddNSerie_CabeceraRow(ByVal row As NSerie_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Values fill ItemArray in the column order Articulo, N_Serie, Activo, Almacen. Both key
        ''' parts must be set and the pair must be new: with (12, "A1") present, (12, "A2") is
        ''' added, while a second (12, "A1") raises an exception and is not added.
        ''' </summary>
        Public Overloads Function AddNSerie_CabeceraRow(ByVal Articulo As Decimal, ByVal N_Serie As String, ByVal Activo As Boolean, ByVal Almacen As Decimal) As NSerie_CabeceraRow
            Dim rowNSerie_CabeceraRow As NSerie_CabeceraRow = CType(Me.NewRow,NSerie_CabeceraRow)
            Dim columnValuesArray() As Object = New Object() {Articulo, N_Serie, Activo, Almacen}
            rowNSerie_CabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNSerie_CabeceraRow)
            Return rowNSerie_CabeceraRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base copy rebuilds the columns, so InitVars re-binds the four fields to the
            ' clone's columns.
            Dim cln As NSerie_CabeceraDataTable = CType(MyBase.Clone,NSerie_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NSerie_CabeceraDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnN_Serie = MyBase.Columns("N_Serie")
            Me.columnActivo = MyBase.Columns("Activo")
            Me.columnAlmacen = MyBase.Columns("Almacen")
        End Sub

        Private Sub InitClass()
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnN_Serie = New Global.System.Data.DataColumn("N_Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_Serie)
            Me.columnActivo = New Global.System.Data.DataColumn("Activo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivo)
            Me.columnAlmacen = New Global.System.Data.DataColumn("Almacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacen)
            ' The final true makes this two-column unique constraint the primary key. Rows.Find on
            ' this table therefore takes an Articulo and an N_Serie, in that order.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnArticulo, Me.columnN_Serie}, true))
            ' Both key columns refuse DBNull, so a row missing either part is refused when added.
            Me.columnArticulo.AllowDBNull = false
            Me.columnN_Serie.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' The new header starts detached with both key parts DBNull. Set them before calling
        ''' AddNSerie_CabeceraRow, or the add is refused.
        ''' </summary>
        Public Function NewNSerie_CabeceraRow() As NSerie_CabeceraRow
            Return CType(Me.NewRow,NSerie_CabeceraRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every new header row is built as the typed row through this override.
            Return New NSerie_CabeceraRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NSerie_CabeceraRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handling runs first, then the typed event is raised with the same row and
            ' action. The other overrides keep this order.
            MyBase.OnRowChanged(e)
            RaiseEvent NSerie_CabeceraRowChanged(Me, New NSerie_CabeceraRowChangeEvent(CType(e.Row,NSerie_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent NSerie_CabeceraRowChanging(Me, New NSerie_CabeceraRowChangeEvent(CType(e.Row,NSerie_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent NSerie_CabeceraRowDeleted(Me, New NSerie_CabeceraRowChangeEvent(CType(e.Row,NSerie_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent NSerie_CabeceraRowDeleting(Me, New NSerie_CabeceraRowChangeEvent(CType(e.Row,NSerie_CabeceraRow), e.Action))
        End Sub

        Public Sub RemoveNSerie_CabeceraRow(ByVal row As NSerie_CabeceraRow)
            ' Rows.Remove takes the header out at once instead of marking it Deleted. Its lines
            ' stay, since the relation has no constraint to cascade.
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class NSerie_CabeceraRow
        Inherits Global.System.Data.DataRow
        Private tableNSerie_Cabecera As NSerie_CabeceraDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning typed table so that the properties use its column objects.
            Me.tableNSerie_Cabecera = CType(Me.Table,NSerie_CabeceraDataTable)
        End Sub

        Public Property Articulo() As Decimal
            Get
                Try 
                    ' Articulo refuses DBNull once the row is in the table, so this mostly throws
                    ' for new rows whose Articulo is still unset.
                    Return CType(Me(Me.tableNSerie_Cabecera.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'NSerie_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSerie_Cabecera.ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Articulo refuses DBNull in the table, so True mostly occurs for a row that has not been
        ''' added yet.
        ''' </summary>
        Public Function IsArticuloNull() As Boolean
            Return Me.IsNull(Me.tableNSerie_Cabecera.ArticuloColumn)
        End Function

        Public Sub SetArticuloNull()
            ' On a row that is in the table, this assignment raises an exception by the end of the
            ' edit, since Articulo refuses DBNull.
            Me(Me.tableNSerie_Cabecera.ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property N_Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableNSerie_Cabecera.N_SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_Serie' in table 'NSerie_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSerie_Cabecera.N_SerieColumn) = value
            End Set
        End Property

        Public Function IsN_SerieNull() As Boolean
            Return Me.IsNull(Me.tableNSerie_Cabecera.N_SerieColumn)
        End Function

        Public Sub SetN_SerieNull()
            ' Same as SetArticuloNull: N_Serie is a key part and refuses DBNull in a row that is
            ' in the table.
            Me(Me.tableNSerie_Cabecera.N_SerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Activo() As Boolean
            Get
                Try 
                    ' Activo allows DBNull, so read it only after IsActivoNull returns False, or a
                    ' StrongTypingException follows.
                    Return CType(Me(Me.tableNSerie_Cabecera.ActivoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activo' in table 'NSerie_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSerie_Cabecera.ActivoColumn) = value
            End Set
        End Property

        Public Function IsActivoNull() As Boolean
            Return Me.IsNull(Me.tableNSerie_Cabecera.ActivoColumn)
        End Function

        Public Sub SetActivoNull()
            Me(Me.tableNSerie_Cabecera.ActivoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Almacen() As Decimal
            Get
                Try 
                    ' Almacen also allows DBNull, and a null value throws here instead of
                    ' returning zero.
                    Return CType(Me(Me.tableNSerie_Cabecera.AlmacenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Almacen' in table 'NSerie_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNSerie_Cabecera.AlmacenColumn) = value
            End Set
        End Property

        Public Function IsAlmacenNull() As Boolean
            Return Me.IsNull(Me.tableNSerie_Cabecera.AlmacenColumn)
        End Function

        Public Sub SetAlmacenNull()
            Me(Me.tableNSerie_Cabecera.AlmacenColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class NSerie_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs
        ''' <summary>
        ''' Both are set once by the constructor and exposed read-only.
        ''' </summary>
        Private eventRow As NSerie_CabeceraRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As NSerie_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As NSerie_CabeceraRow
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
