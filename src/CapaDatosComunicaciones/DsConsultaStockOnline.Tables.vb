Option Strict Off
Option Explicit On

'Members of the typed DataSet DsConsultaStockOnline that its designer files lack: its constructor, tables, rows and
'row events, written from the columns its pieces and table adapters name.
Partial Public Class DsConsultaStockOnline
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' The dataset's single typed table, created by InitClass in the constructor. InitVars
    ''' re-points it to the table of the same name after a Clone, and the
    ''' Config_ConsultaStock_Lineas property returns it.
    ''' </summary>
    Private tableConfig_ConsultaStock_Lineas As Config_ConsultaStock_LineasDataTable

    ''' <summary>
    ''' The constructor builds the schema between BeginInit and EndInit, so the table exists as soon
    ''' as the constructor returns. Code that reads Config_ConsultaStock_Lineas right after New
    ''' relies on that.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Browsable(false) hides the table from property grids. Content visibility makes the designer
    ''' serializer write out the table's contents rather than replace the table reference.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config_ConsultaStock_Lineas() As Config_ConsultaStock_LineasDataTable
        Get
            Return Me.tableConfig_ConsultaStock_Lineas
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema into a new dataset of this type, but the copy's table field
    ''' must still point at its own table. InitVars finds that table by name in the copy's Tables,
    ''' and the copy also keeps this dataset's schema serialization mode.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsConsultaStockOnline = CType(MyBase.Clone,DsConsultaStockOnline)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Refreshes both the dataset's table field and that table's cached column fields. It is the
    ''' overload Clone calls.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' With initTable False, only the dataset field is re-pointed and the table's column fields
    ''' stay as they are. A missing table leaves the field Nothing and skips the column refresh. A
    ''' table with that name that is not of the typed class makes the CType throw
    ''' InvalidCastException.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_ConsultaStock_Lineas = CType(MyBase.Tables("Config_ConsultaStock_Lineas"),Config_ConsultaStock_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_ConsultaStock_Lineas) Is Nothing) Then
                Me.tableConfig_ConsultaStock_Lineas.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the dataset's name, namespace and serialization settings, then creates the table and
    ''' adds it to Tables. Once added, this dataset owns the table, and the same table instance
    ''' cannot be added to another DataSet.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsConsultaStockOnline"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConsultaStockOnline.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_ConsultaStock_Lineas = New Config_ConsultaStock_LineasDataTable()
        MyBase.Tables.Add(Me.tableConfig_ConsultaStock_Lineas)
    End Sub

    ''' <summary>
    ''' The one handler signature shared by the table's four row events. Handlers receive the typed
    ''' row and the DataRowAction, not the untyped DataRowChangeEventArgs.
    ''' </summary>
    Public Delegate Sub Config_ConsultaStock_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_ConsultaStock_LineasRowChangeEvent)

    Partial Public Class Config_ConsultaStock_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_ConsultaStock_LineasRow)
        ''' <summary>
        ''' The column fields are cached so that the row properties and the Is/Set...Null methods
        ''' can reach a column without a name lookup. InitClass fills them on a new table, and
        ''' InitVars fills them after a Clone.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnNlinea As Global.System.Data.DataColumn
        Private columnLocal As Global.System.Data.DataColumn
        Private columnPrioridad As Global.System.Data.DataColumn
        Private columnIp As Global.System.Data.DataColumn
        Private columnInstanciaSQL As Global.System.Data.DataColumn
        Private columnUsuario As Global.System.Data.DataColumn
        Private columnPassword As Global.System.Data.DataColumn
        Private columnMultiempresa As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets TableName before InitClass adds the nine columns. CreateInstance also uses this
        ''' constructor, so every instance the base class creates starts with the full column set.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Config_ConsultaStock_Lineas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies CaseSensitive, Locale and Namespace only where the source table differs from its
        ''' own DataSet, so settings that match keep following whatever DataSet this table joins.
        ''' The source table must belong to a DataSet, or table.DataSet.CaseSensitive throws
        ''' NullReferenceException. No columns are created and InitVars is not called, so the column
        ''' fields stay Nothing until it is.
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

        Public ReadOnly Property NlineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNlinea
            End Get
        End Property

        Public ReadOnly Property LocalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocal
            End Get
        End Property

        Public ReadOnly Property PrioridadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrioridad
            End Get
        End Property

        Public ReadOnly Property IpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIp
            End Get
        End Property

        Public ReadOnly Property InstanciaSQLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstanciaSQL
            End Get
        End Property

        Public ReadOnly Property UsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsuario
            End Get
        End Property

        Public ReadOnly Property PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassword
            End Get
        End Property

        Public ReadOnly Property MultiempresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMultiempresa
            End Get
        End Property

        ''' <summary>
        ''' Mirrors Rows.Count, so deleted rows still present in the collection are counted. It is
        ''' hidden from property grids.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index is zero-based, and an index outside 0 to Count-1 throws from the Rows indexer.
        ''' The cast holds because NewRowFromBuilder makes every row this table creates a
        ''' Config_ConsultaStock_LineasRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_ConsultaStock_LineasRow
            Get
                Return CType(Me.Rows(index),Config_ConsultaStock_LineasRow)
            End Get
        End Property

        ''' <summary>
        ''' Each of these four events is raised by the matching On... override below, after the base
        ''' DataTable event for the same change has fired.
        ''' </summary>
        Public Event Config_ConsultaStock_LineasRowChanging As Config_ConsultaStock_LineasRowChangeEventHandler

        Public Event Config_ConsultaStock_LineasRowChanged As Config_ConsultaStock_LineasRowChangeEventHandler

        Public Event Config_ConsultaStock_LineasRowDeleting As Config_ConsultaStock_LineasRowChangeEventHandler

        Public Event Config_ConsultaStock_LineasRowDeleted As Config_ConsultaStock_LineasRowChangeEventHandler

        ''' <summary>
        ''' The row must come from this table's NewRow or NewConfig_ConsultaStock_LineasRow and must
        ''' not already be in a table. Otherwise Rows.Add throws.
        ''' </summary>
        Public Overloads Sub AddConfig_ConsultaStock_LineasRow(ByVal row As Config_ConsultaStock_LineasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates the row, fills all nine columns in one assignment and adds it. For example,
        ''' arguments (1, 2, "L1", 0, ...) give Codigo 1, Nlinea 2, Local "L1" and Prioridad 0.
        ''' Because every Decimal parameter is non-nullable, a column can only be made DBNull
        ''' afterwards through its Set...Null method.
        ''' </summary>
        Public Overloads Function AddConfig_ConsultaStock_LineasRow( _
                    ByVal Codigo As Decimal,  _
                    ByVal Nlinea As Decimal,  _
                    ByVal Local As String,  _
                    ByVal Prioridad As Decimal,  _
                    ByVal Ip As String,  _
                    ByVal InstanciaSQL As String,  _
                    ByVal Usuario As String,  _
                    ByVal Password As String,  _
                    ByVal Multiempresa As Decimal) As Config_ConsultaStock_LineasRow
            Dim rowConfig_ConsultaStock_LineasRow As Config_ConsultaStock_LineasRow = CType(Me.NewRow,Config_ConsultaStock_LineasRow)
            ' The array's order must match the column order in InitClass: Codigo, Nlinea, Local,
            ' Prioridad, Ip, InstanciaSQL, Usuario, Password, Multiempresa. ItemArray assigns by
            ' position, so reordering either list would put values in the wrong columns.
            Dim columnValuesArray() As Object = New Object() {Codigo, Nlinea, Local, Prioridad, Ip, InstanciaSQL, Usuario, Password, Multiempresa}
            rowConfig_ConsultaStock_LineasRow.ItemArray = columnValuesArray
            ' Until this Add the row is detached, so the RowChanging and RowChanged events fire
            ' here, with all nine values already set.
            Me.Rows.Add(rowConfig_ConsultaStock_LineasRow)
            Return rowConfig_ConsultaStock_LineasRow
        End Function

        ''' <summary>
        ''' The base Clone builds the copy through CreateInstance, so the cast to the typed class
        ''' succeeds. InitVars then binds the copy's column fields to the copy's own columns by
        ''' name.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_ConsultaStock_LineasDataTable = CType(MyBase.Clone,Config_ConsultaStock_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' The base DataTable calls this whenever it needs a fresh instance, such as in Clone.
        ''' Returning the typed class keeps copies typed.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_ConsultaStock_LineasDataTable()
        End Function

        ''' <summary>
        ''' Looks each column up by name. A column missing from the table leaves its field Nothing,
        ''' and the row property or Is...Null method for that column then fails when used.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnNlinea = MyBase.Columns("Nlinea")
            Me.columnLocal = MyBase.Columns("Local")
            Me.columnPrioridad = MyBase.Columns("Prioridad")
            Me.columnIp = MyBase.Columns("Ip")
            Me.columnInstanciaSQL = MyBase.Columns("InstanciaSQL")
            Me.columnUsuario = MyBase.Columns("Usuario")
            Me.columnPassword = MyBase.Columns("Password")
            Me.columnMultiempresa = MyBase.Columns("Multiempresa")
        End Sub

        ''' <summary>
        ''' The order of these Columns.Add calls fixes the ordinals 0 to 8 that
        ''' AddConfig_ConsultaStock_LineasRow relies on. No column sets AllowDBNull, a default value
        ''' or a key, so every column starts as DBNull on a new row.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnNlinea = New Global.System.Data.DataColumn("Nlinea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNlinea)
            Me.columnLocal = New Global.System.Data.DataColumn("Local", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocal)
            Me.columnPrioridad = New Global.System.Data.DataColumn("Prioridad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrioridad)
            Me.columnIp = New Global.System.Data.DataColumn("Ip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIp)
            Me.columnInstanciaSQL = New Global.System.Data.DataColumn("InstanciaSQL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstanciaSQL)
            Me.columnUsuario = New Global.System.Data.DataColumn("Usuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsuario)
            Me.columnPassword = New Global.System.Data.DataColumn("Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
            Me.columnMultiempresa = New Global.System.Data.DataColumn("Multiempresa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMultiempresa)
        End Sub

        ''' <summary>
        ''' Returns a detached row with every column DBNull. It joins the table only through
        ''' AddConfig_ConsultaStock_LineasRow(row) or Rows.Add.
        ''' </summary>
        Public Function NewConfig_ConsultaStock_LineasRow() As Config_ConsultaStock_LineasRow
            Return CType(Me.NewRow,Config_ConsultaStock_LineasRow)
        End Function

        ''' <summary>
        ''' NewRow calls this override, which is what makes every row of this table a
        ''' Config_ConsultaStock_LineasRow. The casts in Item, NewConfig_ConsultaStock_LineasRow and
        ''' the event overrides depend on it.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_ConsultaStock_LineasRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base DataTable which row class to use when it creates typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_ConsultaStock_LineasRow)
        End Function

        ''' <summary>
        ''' The base handler runs first, so subscribers to the plain RowChanged event see the change
        ''' before subscribers to the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_ConsultaStock_LineasRowChanged(Me, New Config_ConsultaStock_LineasRowChangeEvent(CType(e.Row,Config_ConsultaStock_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the change is committed. An exception thrown by a handler propagates out
        ''' of the call that made the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_ConsultaStock_LineasRowChanging(Me, New Config_ConsultaStock_LineasRowChangeEvent(CType(e.Row,Config_ConsultaStock_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after a row is deleted. The row may then be in the Deleted state, where reading
        ''' its current column values throws.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_ConsultaStock_LineasRowDeleted(Me, New Config_ConsultaStock_LineasRowChangeEvent(CType(e.Row,Config_ConsultaStock_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before deletion, while the row's values can still be read through the typed
        ''' properties.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_ConsultaStock_LineasRowDeleting(Me, New Config_ConsultaStock_LineasRowChangeEvent(CType(e.Row,Config_ConsultaStock_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely instead of marking it Deleted.
        ''' An adapter update therefore sees no delete for it, unlike calling row.Delete.
        ''' </summary>
        Public Sub RemoveConfig_ConsultaStock_LineasRow(ByVal row As Config_ConsultaStock_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_ConsultaStock_LineasRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' The owning table, cached in the constructor so each property can reach its column fields
        ''' without casting Me.Table every time.
        ''' </summary>
        Private tableConfig_ConsultaStock_Lineas As Config_ConsultaStock_LineasDataTable

        ''' <summary>
        ''' Only NewRowFromBuilder creates rows, so a row is always bound to a
        ''' Config_ConsultaStock_LineasDataTable and the cast here holds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_ConsultaStock_Lineas = CType(Me.Table,Config_ConsultaStock_LineasDataTable)
        End Sub

        ''' <summary>
        ''' If Codigo holds DBNull, the CType fails and the getter rethrows the error as
        ''' StrongTypingException, so callers should check IsCodigoNull first. Writing through the
        ''' indexer raises the table's row events when the row is attached.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ConsultaStock_Lineas.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Config_ConsultaStock_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing to this Decimal property stores 0, not DBNull. Only
                ' SetCodigoNull clears the column.
                Me(Me.tableConfig_ConsultaStock_Lineas.CodigoColumn) = value
            End Set
        End Property

        Public Property Nlinea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ConsultaStock_Lineas.NlineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nlinea' in table 'Config_ConsultaStock_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ConsultaStock_Lineas.NlineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String columns follow the same rule: DBNull throws on read. An empty string is a stored
        ''' value, so IsLocalNull returns False for it.
        ''' </summary>
        Public Property Local() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ConsultaStock_Lineas.LocalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Local' in table 'Config_ConsultaStock_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ConsultaStock_Lineas.LocalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Prioridad is stored as Decimal, so fractional values are kept as given; nothing here
        ''' rounds or limits the range.
        ''' </summary>
        Public Property Prioridad() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ConsultaStock_Lineas.PrioridadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prioridad' in table 'Config_ConsultaStock_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ConsultaStock_Lineas.PrioridadColumn) = value
            End Set
        End Property

        Public Property Ip() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ConsultaStock_Lineas.IpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ip' in table 'Config_ConsultaStock_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ConsultaStock_Lineas.IpColumn) = value
            End Set
        End Property

        Public Property InstanciaSQL() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ConsultaStock_Lineas.InstanciaSQLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InstanciaSQL' in table 'Config_ConsultaStock_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ConsultaStock_Lineas.InstanciaSQLColumn) = value
            End Set
        End Property

        Public Property Usuario() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ConsultaStock_Lineas.UsuarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Usuario' in table 'Config_ConsultaStock_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ConsultaStock_Lineas.UsuarioColumn) = value
            End Set
        End Property

        Public Property Password() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ConsultaStock_Lineas.PasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Password' in table 'Config_ConsultaStock_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ConsultaStock_Lineas.PasswordColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Like the other Decimal columns, Multiempresa reads back only after a value has been set.
        ''' A new row holds DBNull, so this getter throws until then.
        ''' </summary>
        Public Property Multiempresa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_ConsultaStock_Lineas.MultiempresaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Multiempresa' in table 'Config_ConsultaStock_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_ConsultaStock_Lineas.MultiempresaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns True only for DBNull, which is the value every column holds on a freshly created
        ''' row.
        ''' </summary>
        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableConfig_ConsultaStock_Lineas.CodigoColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull through the row indexer, so the row's change events fire just as for a
        ''' normal assignment when the row is attached.
        ''' </summary>
        Public Sub SetCodigoNull()
            Me(Me.tableConfig_ConsultaStock_Lineas.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNlineaNull() As Boolean
            Return Me.IsNull(Me.tableConfig_ConsultaStock_Lineas.NlineaColumn)
        End Function

        Public Sub SetNlineaNull()
            Me(Me.tableConfig_ConsultaStock_Lineas.NlineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLocalNull() As Boolean
            Return Me.IsNull(Me.tableConfig_ConsultaStock_Lineas.LocalColumn)
        End Function

        Public Sub SetLocalNull()
            Me(Me.tableConfig_ConsultaStock_Lineas.LocalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPrioridadNull() As Boolean
            Return Me.IsNull(Me.tableConfig_ConsultaStock_Lineas.PrioridadColumn)
        End Function

        Public Sub SetPrioridadNull()
            Me(Me.tableConfig_ConsultaStock_Lineas.PrioridadColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIpNull() As Boolean
            Return Me.IsNull(Me.tableConfig_ConsultaStock_Lineas.IpColumn)
        End Function

        Public Sub SetIpNull()
            Me(Me.tableConfig_ConsultaStock_Lineas.IpColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsInstanciaSQLNull() As Boolean
            Return Me.IsNull(Me.tableConfig_ConsultaStock_Lineas.InstanciaSQLColumn)
        End Function

        Public Sub SetInstanciaSQLNull()
            Me(Me.tableConfig_ConsultaStock_Lineas.InstanciaSQLColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUsuarioNull() As Boolean
            Return Me.IsNull(Me.tableConfig_ConsultaStock_Lineas.UsuarioColumn)
        End Function

        Public Sub SetUsuarioNull()
            Me(Me.tableConfig_ConsultaStock_Lineas.UsuarioColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Checking IsPasswordNull before reading Password avoids the StrongTypingException on rows
        ''' where the column was never set.
        ''' </summary>
        Public Function IsPasswordNull() As Boolean
            Return Me.IsNull(Me.tableConfig_ConsultaStock_Lineas.PasswordColumn)
        End Function

        Public Sub SetPasswordNull()
            Me(Me.tableConfig_ConsultaStock_Lineas.PasswordColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMultiempresaNull() As Boolean
            Return Me.IsNull(Me.tableConfig_ConsultaStock_Lineas.MultiempresaColumn)
        End Function

        ''' <summary>
        ''' After this call, IsMultiempresaNull returns True and the Multiempresa getter throws
        ''' until a value is assigned again.
        ''' </summary>
        Public Sub SetMultiempresaNull()
            Me(Me.tableConfig_ConsultaStock_Lineas.MultiempresaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Carries the typed row and its action to the four table events. Both values are set only in
    ''' the constructor, so a handler cannot change what later handlers see.
    ''' </summary>
    Public Class Config_ConsultaStock_LineasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Config_ConsultaStock_LineasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Config_ConsultaStock_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Config_ConsultaStock_LineasRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The DataRowAction passed on unchanged from the base event. For example, it is Add when
        ''' AddConfig_ConsultaStock_LineasRow inserts a row and Delete in the deleting and deleted
        ''' events.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
