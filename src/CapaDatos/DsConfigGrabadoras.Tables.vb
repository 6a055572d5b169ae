Option Strict Off
Option Explicit On

' Typed DataSet DsConfigGrabadoras, written in the designer's own shape;
' its tables and columns are those the POS's RecorderConfigForm bind and read.

Partial Public Class DsConfigGrabadoras
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Typed reference to the only table. InitClass sets it when the table is created. InitVars
    ''' sets it again by looking the table up by name, so it becomes Nothing once that table is
    ''' removed from Tables.
    ''' </summary>
    Private tableConfig_GrabadorasTarjetas As Config_GrabadorasTarjetasDataTable

    ''' <summary>
    ''' Holds the value behind the SchemaSerializationMode override. Clone copies it across to the
    ''' new set.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' InitClass runs between BeginInit and EndInit so the table and its constraint are built as
    ''' one initialisation. SchemaChanged is attached only after InitClass has added the table, so
    ''' that Add never reaches the handler.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Returns the cached field rather than searching Tables by name. After the table has been
    ''' removed from the set, this returns Nothing.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config_GrabadorasTarjetas() As Config_GrabadorasTarjetasDataTable
        Get
            Return Me.tableConfig_GrabadorasTarjetas
        End Get
    End Property

    ''' <summary>
    ''' Overridden so the mode is kept in a field of this class. Clone can then carry it over
    ''' explicitly.
    ''' </summary>
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property

    ''' <summary>
    ''' Shadows the base property but returns the same collection, so code that goes through the
    ''' typed set sees the same tables as code that goes through DataSet.
    ''' </summary>
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    ''' <summary>
    ''' The same pass-through applies to relations; this set defines none of its own.
    ''' </summary>
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    ''' <summary>
    ''' The base DataSet calls this hook to build the schema of a derived set. It rebuilds the table
    ''' through InitClass like the constructor does, but it does not attach SchemaChanged.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' The base clone copies the schema into a new DsConfigGrabadoras. InitVars then re-reads the
    ''' table and its columns by name from the clone's own collections. Without that step, the typed
    ''' fields would not match the objects the clone really holds.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsConfigGrabadoras = CType(MyBase.Clone,DsConfigGrabadoras)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shorthand that refreshes the table reference and also its column references.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Looks the table up by name, so a removed table leaves the field as Nothing. With initTable
    ''' False, only the table reference is refreshed. With True, the column fields are refreshed as
    ''' well, unless the table is missing.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_GrabadorasTarjetas = CType(MyBase.Tables("Config_GrabadorasTarjetas"),Config_GrabadorasTarjetasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_GrabadorasTarjetas) Is Nothing) Then
                Me.tableConfig_GrabadorasTarjetas.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the set's names and flags first, then creates the single table and adds it. With
    ''' EnforceConstraints True, the table's unique key is checked on every row add or change.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsConfigGrabadoras"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigGrabadoras.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_GrabadorasTarjetas = New Config_GrabadorasTarjetasDataTable()
        MyBase.Tables.Add(Me.tableConfig_GrabadorasTarjetas)
    End Sub

    ''' <summary>
    ''' Reacts only to Remove actions on Tables or Relations; adds are ignored. For example,
    ''' removing Config_GrabadorasTarjetas from Tables calls InitVars, which sets the field to
    ''' Nothing, and the typed property then returns Nothing.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Signature shared by the four typed row events of the table below.
    ''' </summary>
    Public Delegate Sub Config_GrabadorasTarjetasRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_GrabadorasTarjetasRowChangeEvent)

    Partial Public Class Config_GrabadorasTarjetasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_GrabadorasTarjetasRow)

        ''' <summary>
        ''' Column references cached so that row accessors need no name lookup. InitClass fills them
        ''' on construction, and InitVars fills them after a clone.
        ''' </summary>
        Private columnTerminal As Global.System.Data.DataColumn

        Private columnNum_Grabadora As Global.System.Data.DataColumn

        Private columnNum_Puerto As Global.System.Data.DataColumn

        Private columnCodigo_Impresora As Global.System.Data.DataColumn

        Private columnDisenyo As Global.System.Data.DataColumn

        ''' <summary>
        ''' The name must be set before InitClass so that the table carries
        ''' Config_GrabadorasTarjetas when the set adds it and InitVars later finds it by name.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Config_GrabadorasTarjetas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies only table-level settings and adds no columns, so the column fields stay Nothing
        ''' here. The source table must belong to a DataSet, because its DataSet is read for the
        ''' comparisons below.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when the source table differs
            ' from its set. Otherwise the new table keeps inheriting them.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names, not as objects.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property Num_GrabadoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Grabadora
            End Get
        End Property

        Public ReadOnly Property Num_PuertoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Puerto
            End Get
        End Property

        Public ReadOnly Property Codigo_ImpresoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Impresora
            End Get
        End Property

        Public ReadOnly Property DisenyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisenyo
            End Get
        End Property

        ''' <summary>
        ''' Mirrors Rows.Count. It is hidden from property browsers.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at that position to the typed row. An index outside 0 to Count-1 fails
        ''' inside the Rows indexer.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_GrabadorasTarjetasRow
            Get
                Return CType(Me.Rows(index),Config_GrabadorasTarjetasRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised from OnRowChanging, after the base DataTable has handled the same change.
        ''' </summary>
        Public Event Config_GrabadorasTarjetasRowChanging As Config_GrabadorasTarjetasRowChangeEventHandler

        Public Event Config_GrabadorasTarjetasRowChanged As Config_GrabadorasTarjetasRowChangeEventHandler

        Public Event Config_GrabadorasTarjetasRowDeleting As Config_GrabadorasTarjetasRowChangeEventHandler

        Public Event Config_GrabadorasTarjetasRowDeleted As Config_GrabadorasTarjetasRowChangeEventHandler

        ''' <summary>
        ''' The row must come from NewConfig_GrabadorasTarjetasRow on this table. A row already in a
        ''' table, or from another table, is refused by Rows.Add.
        ''' </summary>
        Public Overloads Sub AddConfig_GrabadorasTarjetasRow(ByVal row As Config_GrabadorasTarjetasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Values go into ItemArray in column order, which must match the order in InitClass.
        ''' Terminal and Num_Grabadora form the key: adding (1, 2, ...) a second time throws a
        ''' constraint error, and the row is not added.
        ''' </summary>
        Public Overloads Function AddConfig_GrabadorasTarjetasRow(ByVal Terminal As Decimal, ByVal Num_Grabadora As Decimal, ByVal Num_Puerto As Decimal, ByVal Codigo_Impresora As Decimal, ByVal Disenyo As String) As Config_GrabadorasTarjetasRow
            Dim rowConfig_GrabadorasTarjetasRow As Config_GrabadorasTarjetasRow = CType(Me.NewRow,Config_GrabadorasTarjetasRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, Num_Grabadora, Num_Puerto, Codigo_Impresora, Disenyo}
            rowConfig_GrabadorasTarjetasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_GrabadorasTarjetasRow)
            Return rowConfig_GrabadorasTarjetasRow
        End Function

        ''' <summary>
        ''' Uses the primary key that InitClass sets up, so the values must be given as Terminal
        ''' first, then Num_Grabadora. It returns Nothing when no row matches.
        ''' </summary>
        Public Function FindByTerminalNum_Grabadora(ByVal Terminal As Decimal, ByVal Num_Grabadora As Decimal) As Config_GrabadorasTarjetasRow
            Return CType(Me.Rows.Find(New Object() {Terminal, Num_Grabadora}),Config_GrabadorasTarjetasRow)
        End Function

        ''' <summary>
        ''' As for the set, the cloned table's column fields are re-read by name from its own
        ''' Columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_GrabadorasTarjetasDataTable = CType(MyBase.Clone,Config_GrabadorasTarjetasDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets base cloning and copying create this typed table instead of a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_GrabadorasTarjetasDataTable()
        End Function

        ''' <summary>
        ''' Each lookup is by column name. A column that is absent leaves its field Nothing, and any
        ''' row accessor that uses that field would then fail.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnNum_Grabadora = MyBase.Columns("Num_Grabadora")
            Me.columnNum_Puerto = MyBase.Columns("Num_Puerto")
            Me.columnCodigo_Impresora = MyBase.Columns("Codigo_Impresora")
            Me.columnDisenyo = MyBase.Columns("Disenyo")
        End Sub

        ''' <summary>
        ''' Columns are added in the order that AddConfig_GrabadorasTarjetasRow assumes for
        ''' ItemArray. All numeric columns are Decimal, and Disenyo is the only String.
        ''' </summary>
        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnNum_Grabadora = New Global.System.Data.DataColumn("Num_Grabadora", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Grabadora)
            Me.columnNum_Puerto = New Global.System.Data.DataColumn("Num_Puerto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Puerto)
            Me.columnCodigo_Impresora = New Global.System.Data.DataColumn("Codigo_Impresora", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Impresora)
            Me.columnDisenyo = New Global.System.Data.DataColumn("Disenyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisenyo)
            ' The last argument True makes this unique constraint the table's primary key, which
            ' is what Rows.Find and FindByTerminalNum_Grabadora depend on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTerminal, Me.columnNum_Grabadora}, true))
            ' The key columns refuse DBNull, so a row must have both Terminal and Num_Grabadora
            ' set before it can be added.
            Me.columnTerminal.AllowDBNull = false
            Me.columnNum_Grabadora.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Returns a detached typed row. It joins the table only through
        ''' AddConfig_GrabadorasTarjetasRow or Rows.Add.
        ''' </summary>
        Public Function NewConfig_GrabadorasTarjetasRow() As Config_GrabadorasTarjetasRow
            Return CType(Me.NewRow,Config_GrabadorasTarjetasRow)
        End Function

        ''' <summary>
        ''' Every row the table creates goes through here, which makes the casts to
        ''' Config_GrabadorasTarjetasRow elsewhere valid.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_GrabadorasTarjetasRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row type this table holds.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_GrabadorasTarjetasRow)
        End Function

        ''' <summary>
        ''' The base method runs first, so handlers on the plain DataTable events see the change
        ''' before the typed event is raised.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_GrabadorasTarjetasRowChanged(Me, New Config_GrabadorasTarjetasRowChangeEvent(CType(e.Row,Config_GrabadorasTarjetasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_GrabadorasTarjetasRowChanging(Me, New Config_GrabadorasTarjetasRowChangeEvent(CType(e.Row,Config_GrabadorasTarjetasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_GrabadorasTarjetasRowDeleted(Me, New Config_GrabadorasTarjetasRowChangeEvent(CType(e.Row,Config_GrabadorasTarjetasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_GrabadorasTarjetasRowDeleting(Me, New Config_GrabadorasTarjetasRowChangeEvent(CType(e.Row,Config_GrabadorasTarjetasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Takes the row out of the collection at once rather than marking it Deleted, so
        ''' afterwards it is no longer in the table's rows as a pending deletion.
        ''' </summary>
        Public Sub RemoveConfig_GrabadorasTarjetasRow(ByVal row As Config_GrabadorasTarjetasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_GrabadorasTarjetasRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed owner table, captured when the row is built, that gives every accessor its column
        ''' references.
        ''' </summary>
        Private tableConfig_GrabadorasTarjetas As Config_GrabadorasTarjetasDataTable

        ''' <summary>
        ''' The builder ties the row to the table that is creating it. That table is the only place
        ''' this row comes from.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_GrabadorasTarjetas = CType(Me.Table,Config_GrabadorasTarjetasDataTable)
        End Sub

        ''' <summary>
        ''' Not wrapped like the nullable columns, because the key refuses DBNull once the row is in
        ''' the table. On a fresh detached row where Terminal is still unset, the cast fails with a
        ''' plain InvalidCastException.
        ''' </summary>
        Public Property Terminal() As Decimal
            Get
                Return CType(Me(Me.tableConfig_GrabadorasTarjetas.TerminalColumn),Decimal)
            End Get
            Set
                Me(Me.tableConfig_GrabadorasTarjetas.TerminalColumn) = value
            End Set
        End Property

        Public Property Num_Grabadora() As Decimal
            Get
                Return CType(Me(Me.tableConfig_GrabadorasTarjetas.Num_GrabadoraColumn),Decimal)
            End Get
            Set
                Me(Me.tableConfig_GrabadorasTarjetas.Num_GrabadoraColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull value makes the cast throw InvalidCastException, which is rethrown as
        ''' StrongTypingException. Callers should check IsNum_PuertoNull before reading.
        ''' </summary>
        Public Property Num_Puerto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_GrabadorasTarjetas.Num_PuertoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Puerto' in table 'Config_GrabadorasTarjetas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_GrabadorasTarjetas.Num_PuertoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Nullable like Num_Puerto. Check IsCodigo_ImpresoraNull first, or the getter throws
        ''' StrongTypingException on DBNull.
        ''' </summary>
        Public Property Codigo_Impresora() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_GrabadorasTarjetas.Codigo_ImpresoraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Impresora' in table 'Config_GrabadorasTarjetas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_GrabadorasTarjetas.Codigo_ImpresoraColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Nullable. DBNull cannot be cast to String here, so an unset Disenyo throws
        ''' StrongTypingException rather than returning Nothing.
        ''' </summary>
        Public Property Disenyo() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_GrabadorasTarjetas.DisenyoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Disenyo' in table 'Config_GrabadorasTarjetas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_GrabadorasTarjetas.DisenyoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' This is the test to run before reading Num_Puerto.
        ''' </summary>
        Public Function IsNum_PuertoNull() As Boolean
            Return Me.IsNull(Me.tableConfig_GrabadorasTarjetas.Num_PuertoColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull; the Decimal setter cannot express an empty value.
        ''' </summary>
        Public Sub SetNum_PuertoNull()
            Me(Me.tableConfig_GrabadorasTarjetas.Num_PuertoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodigo_ImpresoraNull() As Boolean
            Return Me.IsNull(Me.tableConfig_GrabadorasTarjetas.Codigo_ImpresoraColumn)
        End Function

        Public Sub SetCodigo_ImpresoraNull()
            Me(Me.tableConfig_GrabadorasTarjetas.Codigo_ImpresoraColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDisenyoNull() As Boolean
            Return Me.IsNull(Me.tableConfig_GrabadorasTarjetas.DisenyoColumn)
        End Function

        Public Sub SetDisenyoNull()
            Me(Me.tableConfig_GrabadorasTarjetas.DisenyoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event data for the typed row events, carrying the typed row and the action reported by the
    ''' base DataTable.
    ''' </summary>
    Public Class Config_GrabadorasTarjetasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_GrabadorasTarjetasRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the row and action as given, without checking either.
        ''' </summary>
        Public Sub New(ByVal row As Config_GrabadorasTarjetasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_GrabadorasTarjetasRow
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
