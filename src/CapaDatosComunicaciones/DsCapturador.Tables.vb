Option Strict Off
Option Explicit On

' Typed DataSet DsCapturador, written in the designer's own shape;
' its tables and columns are those the POS's CaptureConfigForm and RemoteViewerForm bind and read.

Partial Public Class DsCapturador
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Cached reference to the only table InitClass creates. The Capturador_Configuracion property
    ''' returns it directly. InitVars re-reads it by name after Clone or a removal, so it becomes
    ''' Nothing once no table of that name is in Tables.
    ''' </summary>
    Private tableCapturador_Configuracion As Capturador_ConfiguracionDataTable

    ''' <summary>
    ''' Backing store for the SchemaSerializationMode override. It starts at IncludeSchema, and
    ''' Clone copies it onto the copy by hand because it lives in this field.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' The schema is built inside BeginInit/EndInit. The SchemaChanged handler is attached only
    ''' after InitClass, and one handler serves both the table and the relation collections, so a
    ''' removal from either runs the same InitVars refresh.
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
    ''' Returns the cached field rather than searching Tables, so it is only as current as the last
    ''' InitVars. SchemaChanged keeps it in step with removals.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Capturador_Configuracion() As Capturador_ConfiguracionDataTable
        Get
            Return Me.tableCapturador_Configuracion
        End Get
    End Property

    ''' <summary>
    ''' Reads and writes _schemaSerializationMode only; the base class's own storage is not
    ''' consulted.
    ''' </summary>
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

    ''' <summary>
    ''' Base DataSet hook for building a derived set's schema. It runs the same InitClass as New
    ''' inside BeginInit/EndInit but attaches no SchemaChanged handler.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' The base Clone yields a new DsCapturador whose Tables hold cloned tables, not the ones its
    ''' constructor cached. InitVars therefore re-reads the table and its columns by name before the
    ''' copy is used.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsCapturador = CType(MyBase.Clone,DsCapturador)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' CType of a missing table gives Nothing, so the field becomes Nothing and the Nothing check
    ''' skips the column rebind. With initTable False only the set-level field is refreshed, and the
    ''' table's column fields are left as they are.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCapturador_Configuracion = CType(MyBase.Tables("Capturador_Configuracion"),Capturador_ConfiguracionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCapturador_Configuracion) Is Nothing) Then
                Me.tableCapturador_Configuracion.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Because EnforceConstraints is True, Constraint1 on Codigo is checked on every add or edit of
    ''' a row.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsCapturador"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsCapturador.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCapturador_Configuracion = New Capturador_ConfiguracionDataTable()
        MyBase.Tables.Add(Me.tableCapturador_Configuracion)
    End Sub

    ''' <summary>
    ''' Only Remove triggers a rebind. Adding a table, even one named "Capturador_Configuracion"
    ''' after the first was removed, leaves the cached field as it was until the next removal or
    ''' Clone.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Shared signature of the four typed row events of Capturador_ConfiguracionDataTable. e
    ''' carries the row already cast to the typed class, plus the DataRowAction.
    ''' </summary>
    Public Delegate Sub Capturador_ConfiguracionRowChangeEventHandler(ByVal sender As Object, ByVal e As Capturador_ConfiguracionRowChangeEvent)

    Partial Public Class Capturador_ConfiguracionDataTable
        Inherits Global.System.Data.TypedTableBase(Of Capturador_ConfiguracionRow)

        ''' <summary>
        ''' Column fields are set by InitClass when the table is built, and again by InitVars after
        ''' a clone, whose DataColumn objects are new and must be found by name.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnIP As Global.System.Data.DataColumn

        Private columnPuerto As Global.System.Data.DataColumn

        Private columnPassword As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Capturador_Configuracion"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies an existing table's settings but creates no columns, so the column fields stay
        ''' Nothing until InitVars runs. CaseSensitive, Locale and Namespace are set only when they
        ''' differ from the owning set's, because setting them explicitly stops the table from
        ''' following the set. table.DataSet is read in each test and must not be Nothing.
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
        ''' The column properties hand out the DataColumn objects the row properties index with, so
        ''' callers can bind or filter without repeating the name strings.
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

        Public ReadOnly Property IPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIP
            End Get
        End Property

        Public ReadOnly Property PuertoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuerto
            End Get
        End Property

        Public ReadOnly Property PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassword
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast holds because NewRowFromBuilder creates every row as a
        ''' Capturador_ConfiguracionRow. An index outside 0 to Count - 1 makes Rows throw
        ''' IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Capturador_ConfiguracionRow
            Get
                Return CType(Me.Rows(index),Capturador_ConfiguracionRow)
            End Get
        End Property

        ''' <summary>
        ''' Each typed event fires from the matching On* override below, after the base event, with
        ''' the row cast to Capturador_ConfiguracionRow.
        ''' </summary>
        Public Event Capturador_ConfiguracionRowChanging As Capturador_ConfiguracionRowChangeEventHandler

        Public Event Capturador_ConfiguracionRowChanged As Capturador_ConfiguracionRowChangeEventHandler

        Public Event Capturador_ConfiguracionRowDeleting As Capturador_ConfiguracionRowChangeEventHandler

        Public Event Capturador_ConfiguracionRowDeleted As Capturador_ConfiguracionRowChangeEventHandler

        ''' <summary>
        ''' The row must be detached and made by this table's NewRow. Rows.Add checks the Codigo
        ''' rules, so a row whose Codigo is already present or left DBNull is rejected.
        ''' </summary>
        Public Overloads Sub AddCapturador_ConfiguracionRow(ByVal row As Capturador_ConfiguracionRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Values go into ItemArray by position, so their order must match InitClass: Codigo,
        ''' Descripcion, IP, Puerto, Password. Example: after adding (7D, "Caja 1", ip, 5900D, pwd),
        ''' a second row with Codigo 7 throws ConstraintException and stays out. A String passed as
        ''' Nothing is skipped by ItemArray and stays DBNull.
        ''' </summary>
        Public Overloads Function AddCapturador_ConfiguracionRow(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal IP As String, ByVal Puerto As Decimal, ByVal Password As String) As Capturador_ConfiguracionRow
            Dim rowCapturador_ConfiguracionRow As Capturador_ConfiguracionRow = CType(Me.NewRow,Capturador_ConfiguracionRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, IP, Puerto, Password}
            rowCapturador_ConfiguracionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCapturador_ConfiguracionRow)
            Return rowCapturador_ConfiguracionRow
        End Function

        ''' <summary>
        ''' Rows.Find uses the primary key that Constraint1 sets on Codigo. With only Codigo 7
        ''' stored, FindByCodigo(3) returns Nothing rather than throwing.
        ''' </summary>
        Public Function FindByCodigo(ByVal Codigo As Decimal) As Capturador_ConfiguracionRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Capturador_ConfiguracionRow)
        End Function

        ''' <summary>
        ''' The base clone builds a fresh table through CreateInstance and gives it copied columns,
        ''' so the column fields are re-read by name before the clone is returned.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Capturador_ConfiguracionDataTable = CType(MyBase.Clone,Capturador_ConfiguracionDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Capturador_ConfiguracionDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnIP = MyBase.Columns("IP")
            Me.columnPuerto = MyBase.Columns("Puerto")
            Me.columnPassword = MyBase.Columns("Password")
        End Sub

        ''' <summary>
        ''' Column order here fixes the ItemArray order the typed Add overload relies on.
        ''' Constraint1 is created with isPrimaryKey True, which makes Codigo the table's primary
        ''' key and the key FindByCodigo searches.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnIP = New Global.System.Data.DataColumn("IP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIP)
            Me.columnPuerto = New Global.System.Data.DataColumn("Puerto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuerto)
            Me.columnPassword = New Global.System.Data.DataColumn("Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            ' AllowDBNull False is why Codigo has no IsCodigoNull/SetCodigoNull pair and why its
            ' getter has no DBNull translation. Unique True agrees with Constraint1 rather than
            ' adding a second rule.
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.Unique = true
        End Sub

        ''' <summary>
        ''' Returns a detached row with every column DBNull. Codigo must be set before the row is
        ''' added, since the column refuses nulls.
        ''' </summary>
        Public Function NewCapturador_ConfiguracionRow() As Capturador_ConfiguracionRow
            Return CType(Me.NewRow,Capturador_ConfiguracionRow)
        End Function

        ''' <summary>
        ''' Called by NewRow and when rows are loaded, which is what makes every row here the typed
        ''' class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Capturador_ConfiguracionRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Capturador_ConfiguracionRow)
        End Function

        ''' <summary>
        ''' The base handler runs first, so subscribers to the untyped RowChanged see the change
        ''' before the typed event fires with the same row and action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Capturador_ConfiguracionRowChanged(Me, New Capturador_ConfiguracionRowChangeEvent(CType(e.Row,Capturador_ConfiguracionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Capturador_ConfiguracionRowChanging(Me, New Capturador_ConfiguracionRowChangeEvent(CType(e.Row,Capturador_ConfiguracionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Capturador_ConfiguracionRowDeleted(Me, New Capturador_ConfiguracionRowChangeEvent(CType(e.Row,Capturador_ConfiguracionRow), e.Action))
        End Sub

        ''' <summary>
        ''' Deleting fires while the row still holds its values, so handlers that need them should
        ''' read them here rather than in Deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Capturador_ConfiguracionRowDeleting(Me, New Capturador_ConfiguracionRowChangeEvent(CType(e.Row,Capturador_ConfiguracionRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove detaches the row instead of marking it Deleted, so no pending deletion is
        ''' left for a later update.
        ''' </summary>
        Public Sub RemoveCapturador_ConfiguracionRow(ByVal row As Capturador_ConfiguracionRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Capturador_ConfiguracionRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Cached once in the constructor. A row stays with the table that created it, so the typed
        ''' column lookups below can rely on this field.
        ''' </summary>
        Private tableCapturador_Configuracion As Capturador_ConfiguracionDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCapturador_Configuracion = CType(Me.Table,Capturador_ConfiguracionDataTable)
        End Sub

        ''' <summary>
        ''' No DBNull guard: the column refuses nulls, so a stored row holds a Decimal here.
        ''' Assigning a Codigo that another row already has throws ConstraintException.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Return CType(Me(Me.tableCapturador_Configuracion.CodigoColumn),Decimal)
            End Get
            Set
                Me(Me.tableCapturador_Configuracion.CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Casting DBNull to String throws InvalidCastException, which is rethrown as
        ''' StrongTypingException naming the column. Call IsDescripcionNull first when the value may
        ''' be missing.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableCapturador_Configuracion.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Capturador_Configuracion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCapturador_Configuracion.DescripcionColumn) = value
            End Set
        End Property

        Public Property IP() As String
            Get
                Try 
                    Return CType(Me(Me.tableCapturador_Configuracion.IPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IP' in table 'Capturador_Configuracion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCapturador_Configuracion.IPColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Example: after Puerto = 5900 the getter returns 5900D. After SetPuertoNull, IsPuertoNull
        ''' returns True and the getter throws StrongTypingException.
        ''' </summary>
        Public Property Puerto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCapturador_Configuracion.PuertoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Puerto' in table 'Capturador_Configuracion' is DBNull.", e)
                End Try
            End Get
            Set
                ' Each setter goes through the row indexer, so RowChanging and RowChanged fire
                ' unless the row is inside a BeginEdit.
                Me(Me.tableCapturador_Configuracion.PuertoColumn) = value
            End Set
        End Property

        Public Property Password() As String
            Get
                Try 
                    Return CType(Me(Me.tableCapturador_Configuracion.PasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Password' in table 'Capturador_Configuracion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCapturador_Configuracion.PasswordColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' IsNull reads the row's default version, so during an edit it sees the proposed value.
        ''' </summary>
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableCapturador_Configuracion.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableCapturador_Configuracion.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIPNull() As Boolean
            Return Me.IsNull(Me.tableCapturador_Configuracion.IPColumn)
        End Function

        Public Sub SetIPNull()
            Me(Me.tableCapturador_Configuracion.IPColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPuertoNull() As Boolean
            Return Me.IsNull(Me.tableCapturador_Configuracion.PuertoColumn)
        End Function

        Public Sub SetPuertoNull()
            Me(Me.tableCapturador_Configuracion.PuertoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPasswordNull() As Boolean
            Return Me.IsNull(Me.tableCapturador_Configuracion.PasswordColumn)
        End Function

        Public Sub SetPasswordNull()
            Me(Me.tableCapturador_Configuracion.PasswordColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Immutable carrier for the typed events: the row and action are fixed in the constructor and
    ''' can only be read afterwards.
    ''' </summary>
    Public Class Capturador_ConfiguracionRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Capturador_ConfiguracionRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Capturador_ConfiguracionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Capturador_ConfiguracionRow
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
