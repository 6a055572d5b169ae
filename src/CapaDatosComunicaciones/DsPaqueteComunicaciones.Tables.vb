Option Strict Off
Option Explicit On

'The typed DataSet of a communications package (CapaDatosProcesos's PackageImporter, ComponentBase, ExternalFileImport):
'the typed tables its callers name; the other tables a package file carries are read as it holds them.

Partial Public Class DsPaqueteComunicaciones
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Typed reference to the ParametrosPaquete table held in the base Tables collection. InitClass
    ''' sets it on construction and InitVars reads it again by name, so it is Nothing whenever the
    ''' current schema has no table of that name.
    ''' </summary>
    Private tableParametrosPaquete As ParametrosPaqueteDataTable
    ''' <summary>
    ''' Typed reference to the FicherosExternos table, kept the same way as the ParametrosPaquete
    ''' field. Both fields must point at members of MyBase.Tables, or the typed properties and the
    ''' collection would disagree.
    ''' </summary>
    Private tableFicherosExternos As FicherosExternosDataTable

    ''' <summary>
    ''' Builds the empty two-table schema. InitClass runs between BeginInit and EndInit, so adding
    ''' the tables and settings counts as one initialization.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Returns the stored field, not a lookup. If the base Tables collection changes, InitVars must
    ''' run first, or this keeps returning the table it found before.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ParametrosPaquete() As ParametrosPaqueteDataTable
        Get
            Return Me.tableParametrosPaquete
        End Get
    End Property

    ''' <summary>
    ''' Returns whatever InitClass or InitVars last stored, so it can be Nothing when the schema
    ''' lacks a FicherosExternos table.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FicherosExternos() As FicherosExternosDataTable
        Get
            Return Me.tableFicherosExternos
        End Get
    End Property

    ''' <summary>
    ''' MyBase.Clone gives a new instance with the structure but not the data. InitVars then points
    ''' the clone's typed fields at the clone's own tables, found by name. The schema serialization
    ''' mode is copied so the clone writes its schema the same way this instance does.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsPaqueteComunicaciones = CType(MyBase.Clone,DsPaqueteComunicaciones)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shorthand for InitVars(True): binds the table fields again and, for each table found, that
    ''' table's column fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Looks up both tables by name. A missing table leaves its field Nothing and skips its column
    ''' binding. A table with the right name that is not of the typed class makes the CType fail
    ''' with InvalidCastException. With initTable False only the table fields are set, and each
    ''' table keeps its earlier column fields.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableParametrosPaquete = CType(MyBase.Tables("ParametrosPaquete"),ParametrosPaqueteDataTable)
        If (initTable = true) Then
            ' The Nothing check covers a schema with no ParametrosPaquete table, for example after
            ' that table was removed from Tables.
            If (Not (Me.tableParametrosPaquete) Is Nothing) Then
                Me.tableParametrosPaquete.InitVars
            End If
        End If
        ' FicherosExternos is handled on its own, so one table can be bound while the other field
        ' is Nothing.
        Me.tableFicherosExternos = CType(MyBase.Tables("FicherosExternos"),FicherosExternosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFicherosExternos) Is Nothing) Then
                Me.tableFicherosExternos.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Applies the DataSet-wide settings before the tables are added, so tables that leave
    ''' namespace and prefix unset take them from this DataSet.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsPaqueteComunicaciones"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsPaqueteComunicaciones.xsd"
        ' Constraint checking is on for this DataSet, so loads and edits that break any constraint
        ' on its tables throw instead of being accepted.
        Me.EnforceConstraints = true
        ' With IncludeSchema, serializing this DataSet writes the schema along with the data.
        ' Clone copies this mode to its result.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The order of the Add calls sets the positions in Tables: ParametrosPaquete is index 0
        ' and FicherosExternos is index 1.
        Me.tableParametrosPaquete = New ParametrosPaqueteDataTable()
        MyBase.Tables.Add(Me.tableParametrosPaquete)
        Me.tableFicherosExternos = New FicherosExternosDataTable()
        MyBase.Tables.Add(Me.tableFicherosExternos)
    End Sub

    ''' <summary>
    ''' Handler signature for the four typed row events of ParametrosPaqueteDataTable. The argument
    ''' carries the row already cast to ParametrosPaqueteRow.
    ''' </summary>
    Public Delegate Sub ParametrosPaqueteRowChangeEventHandler(ByVal sender As Object, ByVal e As ParametrosPaqueteRowChangeEvent)

    ''' <summary>
    ''' Handler signature for the four typed row events of FicherosExternosDataTable, with the row
    ''' already cast to FicherosExternosRow.
    ''' </summary>
    Public Delegate Sub FicherosExternosRowChangeEventHandler(ByVal sender As Object, ByVal e As FicherosExternosRowChangeEvent)

    Partial Public Class ParametrosPaqueteDataTable
        Inherits Global.System.Data.TypedTableBase(Of ParametrosPaqueteRow)
        ''' <summary>
        ''' The column fields are declared in a different order from the one InitClass adds them in.
        ''' Only the InitClass order decides positions in ItemArray.
        ''' </summary>
        Private columnBorrar As Global.System.Data.DataColumn
        Private columnFechaini As Global.System.Data.DataColumn
        Private columnFechafin As Global.System.Data.DataColumn
        Private columnTermini As Global.System.Data.DataColumn
        Private columnTermfin As Global.System.Data.DataColumn
        Private columnVentas As Global.System.Data.DataColumn
        Private columnFacturacion As Global.System.Data.DataColumn
        Private columnFusion As Global.System.Data.DataColumn
        Private columnOtrosDatos As Global.System.Data.DataColumn
        Private columnComentario As Global.System.Data.DataColumn
        Private columnPaqueteConGestion As Global.System.Data.DataColumn
        Private columnOffline As Global.System.Data.DataColumn

        ''' <summary>
        ''' Public constructor: names the table ParametrosPaquete and builds its twelve columns
        ''' inside BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "ParametrosPaquete"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies the settings of a table that must belong to a DataSet, because that DataSet's
        ''' settings are read for the comparisons. CaseSensitive, Locale and Namespace are copied
        ''' only where they differ from the DataSet's, so values the source only inherited stay
        ''' inherited here. Neither InitClass nor InitVars runs, so the column fields stay Nothing
        ''' until InitVars is called.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, so two separate culture objects for
            ' the same culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whether or not they differ.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Each column accessor returns the field set by InitClass or InitVars. It is Nothing when
        ''' InitVars found no column of that name, and the matching row property then fails.
        ''' </summary>
        Public ReadOnly Property OfflineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOffline
            End Get
        End Property

        ''' <summary>
        ''' Column that holds Date values for Fechaini.
        ''' </summary>
        Public ReadOnly Property FechainiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaini
            End Get
        End Property

        Public ReadOnly Property FechafinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechafin
            End Get
        End Property

        Public ReadOnly Property TerminiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTermini
            End Get
        End Property

        Public ReadOnly Property TermfinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTermfin
            End Get
        End Property

        Public ReadOnly Property VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVentas
            End Get
        End Property

        ''' <summary>
        ''' Boolean column for Facturacion; like the other flag columns, it can hold True, False or
        ''' DBNull.
        ''' </summary>
        Public ReadOnly Property FacturacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFacturacion
            End Get
        End Property

        Public ReadOnly Property FusionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFusion
            End Get
        End Property

        Public ReadOnly Property OtrosDatosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtrosDatos
            End Get
        End Property

        ''' <summary>
        ''' The only String column of this table.
        ''' </summary>
        Public ReadOnly Property ComentarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComentario
            End Get
        End Property

        Public ReadOnly Property PaqueteConGestionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaqueteConGestion
            End Get
        End Property

        Public ReadOnly Property BorrarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBorrar
            End Get
        End Property

        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted, which stay until
        ''' AcceptChanges. For example, with three rows of which one is deleted but not yet
        ''' accepted, it returns 3.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer. It casts the row at a zero-based position, and an index outside 0 to
        ''' Count - 1 throws from the underlying Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As ParametrosPaqueteRow
            Get
                Return CType(Me.Rows(index),ParametrosPaqueteRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised from OnRowChanging, after the base DataTable has raised its own RowChanging.
        ''' </summary>
        Public Event ParametrosPaqueteRowChanging As ParametrosPaqueteRowChangeEventHandler

        Public Event ParametrosPaqueteRowChanged As ParametrosPaqueteRowChangeEventHandler

        Public Event ParametrosPaqueteRowDeleting As ParametrosPaqueteRowChangeEventHandler

        Public Event ParametrosPaqueteRowDeleted As ParametrosPaqueteRowChangeEventHandler

        ''' <summary>
        ''' Adds a row built by NewParametrosPaqueteRow. Rows.Add rejects a row that belongs to
        ''' another table or is already in this one.
        ''' </summary>
        Public Overloads Sub AddParametrosPaqueteRow(ByVal row As ParametrosPaqueteRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates and adds a row in one step with only Offline filled. The one-element ItemArray
        ''' fills column 0, which is Offline because InitClass adds it first, and the other eleven
        ''' columns keep DBNull. For example, AddParametrosPaqueteRow(True) gives a row where
        ''' Offline returns True and IsFechainiNull returns True.
        ''' </summary>
        Public Overloads Function AddParametrosPaqueteRow(ByVal Offline As Boolean) As ParametrosPaqueteRow
            Dim rowParametrosPaqueteRow As ParametrosPaqueteRow = CType(Me.NewRow,ParametrosPaqueteRow)
            Dim columnValuesArray() As Object = New Object() {Offline}
            rowParametrosPaqueteRow.ItemArray = columnValuesArray
            ' The row joins the table only at this step. If Add throws, the new row stays detached
            ' and is not in Rows.
            Me.Rows.Add(rowParametrosPaqueteRow)
            Return rowParametrosPaqueteRow
        End Function

        ''' <summary>
        ''' The base clone copies the column structure through CreateInstance. InitVars then points
        ''' the column fields at the clone's own columns instead of this table's.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ParametrosPaqueteDataTable = CType(MyBase.Clone,ParametrosPaqueteDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets base cloning build a ParametrosPaqueteDataTable rather than a plain DataTable,
        ''' which the CType in Clone depends on.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ParametrosPaqueteDataTable()
        End Function

        ''' <summary>
        ''' Binds each column field again by name; a name missing from Columns leaves that field
        ''' Nothing. Clone here and the DataSet's InitVars call it.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnOffline = MyBase.Columns("Offline")
            Me.columnFechaini = MyBase.Columns("Fechaini")
            Me.columnFechafin = MyBase.Columns("Fechafin")
            Me.columnTermini = MyBase.Columns("Termini")
            Me.columnTermfin = MyBase.Columns("Termfin")
            Me.columnVentas = MyBase.Columns("Ventas")
            Me.columnFacturacion = MyBase.Columns("Facturacion")
            Me.columnFusion = MyBase.Columns("Fusion")
            Me.columnOtrosDatos = MyBase.Columns("OtrosDatos")
            Me.columnComentario = MyBase.Columns("Comentario")
            Me.columnPaqueteConGestion = MyBase.Columns("PaqueteConGestion")
            Me.columnBorrar = MyBase.Columns("Borrar")
        End Sub

        ''' <summary>
        ''' Adds the twelve columns in order: Offline first, Borrar last. This order sets the
        ''' ItemArray positions that the single-value Add overload relies on. No column gets a
        ''' default value, so every column of a new row starts as DBNull.
        ''' </summary>
        Private Sub InitClass()
            Me.columnOffline = New Global.System.Data.DataColumn("Offline", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOffline)
            Me.columnFechaini = New Global.System.Data.DataColumn("Fechaini", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaini)
            Me.columnFechafin = New Global.System.Data.DataColumn("Fechafin", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechafin)
            Me.columnTermini = New Global.System.Data.DataColumn("Termini", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTermini)
            Me.columnTermfin = New Global.System.Data.DataColumn("Termfin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTermfin)
            Me.columnVentas = New Global.System.Data.DataColumn("Ventas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVentas)
            Me.columnFacturacion = New Global.System.Data.DataColumn("Facturacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacturacion)
            Me.columnFusion = New Global.System.Data.DataColumn("Fusion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFusion)
            Me.columnOtrosDatos = New Global.System.Data.DataColumn("OtrosDatos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtrosDatos)
            Me.columnComentario = New Global.System.Data.DataColumn("Comentario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentario)
            Me.columnPaqueteConGestion = New Global.System.Data.DataColumn("PaqueteConGestion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaqueteConGestion)
            Me.columnBorrar = New Global.System.Data.DataColumn("Borrar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBorrar)
        End Sub

        ''' <summary>
        ''' Returns a detached row with this table's schema. It is not in Rows until
        ''' AddParametrosPaqueteRow or Rows.Add is called, and every column starts as DBNull.
        ''' </summary>
        Public Function NewParametrosPaqueteRow() As ParametrosPaqueteRow
            Return CType(Me.NewRow,ParametrosPaqueteRow)
        End Function

        ''' <summary>
        ''' NewRow calls this, so NewRow returns a ParametrosPaqueteRow, which the CType casts in
        ''' this class rely on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ParametrosPaqueteRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row type it holds.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ParametrosPaqueteRow)
        End Function

        ''' <summary>
        ''' Base handlers run first, then the typed event with the same row and action. An exception
        ''' thrown by a typed handler reaches the code that made the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ParametrosPaqueteRowChanged(Me, New ParametrosPaqueteRowChangeEvent(CType(e.Row,ParametrosPaqueteRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the change takes effect, after the base RowChanging handlers.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ParametrosPaqueteRowChanging(Me, New ParametrosPaqueteRowChangeEvent(CType(e.Row,ParametrosPaqueteRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed form of RowDeleted, raised after the base RowDeleted handlers.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ParametrosPaqueteRowDeleted(Me, New ParametrosPaqueteRowChangeEvent(CType(e.Row,ParametrosPaqueteRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed form of RowDeleting, raised after the base RowDeleting handlers.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ParametrosPaqueteRowDeleting(Me, New ParametrosPaqueteRowChangeEvent(CType(e.Row,ParametrosPaqueteRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row from Rows at once. Remove acts like Delete followed by AcceptChanges, so
        ''' the deleting and deleted events fire and no row in the Deleted state is left behind.
        ''' </summary>
        Public Sub RemoveParametrosPaqueteRow(ByVal row As ParametrosPaqueteRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ParametrosPaqueteRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Owning table, cached once in the constructor so that each accessor reaches its column
        ''' without a lookup.
        ''' </summary>
        Private tableParametrosPaquete As ParametrosPaqueteDataTable

        ''' <summary>
        ''' NewRowFromBuilder of ParametrosPaqueteDataTable calls this, so Me.Table is that typed
        ''' table and the cast succeeds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableParametrosPaquete = CType(Me.Table,ParametrosPaqueteDataTable)
        End Sub

        ''' <summary>
        ''' Reading Offline while it holds DBNull fails the Boolean conversion, and that failure
        ''' becomes a StrongTypingException naming the column. Rows from NewParametrosPaqueteRow
        ''' start with every column null, so call IsOfflineNull first.
        ''' </summary>
        Public Property Offline() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosPaquete.OfflineColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Offline' in table 'ParametrosPaquete' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter goes through the DataRow indexer, which raises the table's
                ' RowChanging and RowChanged events when the row is in the table.
                Me(Me.tableParametrosPaquete.OfflineColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True while Offline holds DBNull. It lets callers test before reading, without catching
        ''' StrongTypingException.
        ''' </summary>
        Public Function IsOfflineNull() As Boolean
            Return Me.IsNull(Me.tableParametrosPaquete.OfflineColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull, after which the Offline getter throws until a value is set again.
        ''' </summary>
        Public Sub SetOfflineNull()
            Me(Me.tableParametrosPaquete.OfflineColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Fechaini returns a Date; DBNull is not turned into a default date but raises
        ''' StrongTypingException.
        ''' </summary>
        Public Property Fechaini() As Date
            Get
                Try 
                    Return CType(Me(Me.tableParametrosPaquete.FechainiColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fechaini' in table 'ParametrosPaquete' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosPaquete.FechainiColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Test this before reading Fechaini on rows that may never have had a start value set.
        ''' </summary>
        Public Function IsFechainiNull() As Boolean
            Return Me.IsNull(Me.tableParametrosPaquete.FechainiColumn)
        End Function

        Public Sub SetFechainiNull()
            Me(Me.tableParametrosPaquete.FechainiColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Fechafin returns a Date, and DBNull raises StrongTypingException just as it does for
        ''' Fechaini.
        ''' </summary>
        Public Property Fechafin() As Date
            Get
                Try 
                    Return CType(Me(Me.tableParametrosPaquete.FechafinColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fechafin' in table 'ParametrosPaquete' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosPaquete.FechafinColumn) = value
            End Set
        End Property

        Public Function IsFechafinNull() As Boolean
            Return Me.IsNull(Me.tableParametrosPaquete.FechafinColumn)
        End Function

        Public Sub SetFechafinNull()
            Me(Me.tableParametrosPaquete.FechafinColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Termini returns the stored Decimal as it is, with no range check in this class; DBNull
        ''' raises StrongTypingException.
        ''' </summary>
        Public Property Termini() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosPaquete.TerminiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Termini' in table 'ParametrosPaquete' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosPaquete.TerminiColumn) = value
            End Set
        End Property

        Public Function IsTerminiNull() As Boolean
            Return Me.IsNull(Me.tableParametrosPaquete.TerminiColumn)
        End Function

        Public Sub SetTerminiNull()
            Me(Me.tableParametrosPaquete.TerminiColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Termfin returns the stored Decimal as it is; DBNull raises StrongTypingException.
        ''' </summary>
        Public Property Termfin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosPaquete.TermfinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Termfin' in table 'ParametrosPaquete' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosPaquete.TermfinColumn) = value
            End Set
        End Property

        Public Function IsTermfinNull() As Boolean
            Return Me.IsNull(Me.tableParametrosPaquete.TermfinColumn)
        End Function

        Public Sub SetTermfinNull()
            Me(Me.tableParametrosPaquete.TermfinColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Ventas is a flag, and DBNull differs from False: a stored False returns False, while
        ''' DBNull throws.
        ''' </summary>
        Public Property Ventas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosPaquete.VentasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ventas' in table 'ParametrosPaquete' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosPaquete.VentasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tells an unset Ventas apart from a stored False.
        ''' </summary>
        Public Function IsVentasNull() As Boolean
            Return Me.IsNull(Me.tableParametrosPaquete.VentasColumn)
        End Function

        Public Sub SetVentasNull()
            Me(Me.tableParametrosPaquete.VentasColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Facturacion follows the same three-state rule: True, False or DBNull, and the last one
        ''' throws when read.
        ''' </summary>
        Public Property Facturacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosPaquete.FacturacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Facturacion' in table 'ParametrosPaquete' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosPaquete.FacturacionColumn) = value
            End Set
        End Property

        Public Function IsFacturacionNull() As Boolean
            Return Me.IsNull(Me.tableParametrosPaquete.FacturacionColumn)
        End Function

        Public Sub SetFacturacionNull()
            Me(Me.tableParametrosPaquete.FacturacionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Fusion holds True, False or DBNull; the getter throws only for DBNull.
        ''' </summary>
        Public Property Fusion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosPaquete.FusionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fusion' in table 'ParametrosPaquete' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosPaquete.FusionColumn) = value
            End Set
        End Property

        Public Function IsFusionNull() As Boolean
            Return Me.IsNull(Me.tableParametrosPaquete.FusionColumn)
        End Function

        Public Sub SetFusionNull()
            Me(Me.tableParametrosPaquete.FusionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' OtrosDatos holds True, False or DBNull; the getter throws only for DBNull.
        ''' </summary>
        Public Property OtrosDatos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosPaquete.OtrosDatosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtrosDatos' in table 'ParametrosPaquete' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosPaquete.OtrosDatosColumn) = value
            End Set
        End Property

        Public Function IsOtrosDatosNull() As Boolean
            Return Me.IsNull(Me.tableParametrosPaquete.OtrosDatosColumn)
        End Function

        Public Sub SetOtrosDatosNull()
            Me(Me.tableParametrosPaquete.OtrosDatosColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Comentario is a String. An empty string is a stored value, so IsComentarioNull returns
        ''' False for it, while DBNull makes this getter throw.
        ''' </summary>
        Public Property Comentario() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametrosPaquete.ComentarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comentario' in table 'ParametrosPaquete' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosPaquete.ComentarioColumn) = value
            End Set
        End Property

        Public Function IsComentarioNull() As Boolean
            Return Me.IsNull(Me.tableParametrosPaquete.ComentarioColumn)
        End Function

        Public Sub SetComentarioNull()
            Me(Me.tableParametrosPaquete.ComentarioColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' PaqueteConGestion holds True, False or DBNull; the getter throws only for DBNull.
        ''' </summary>
        Public Property PaqueteConGestion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosPaquete.PaqueteConGestionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaqueteConGestion' in table 'ParametrosPaquete' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosPaquete.PaqueteConGestionColumn) = value
            End Set
        End Property

        Public Function IsPaqueteConGestionNull() As Boolean
            Return Me.IsNull(Me.tableParametrosPaquete.PaqueteConGestionColumn)
        End Function

        Public Sub SetPaqueteConGestionNull()
            Me(Me.tableParametrosPaquete.PaqueteConGestionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Borrar holds True, False or DBNull; the getter throws only for DBNull, so test
        ''' IsBorrarNull first on rows that may lack it.
        ''' </summary>
        Public Property Borrar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosPaquete.BorrarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Borrar' in table 'ParametrosPaquete' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosPaquete.BorrarColumn) = value
            End Set
        End Property

        Public Function IsBorrarNull() As Boolean
            Return Me.IsNull(Me.tableParametrosPaquete.BorrarColumn)
        End Function

        Public Sub SetBorrarNull()
            Me(Me.tableParametrosPaquete.BorrarColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event data for the typed ParametrosPaquete events. It pairs the cast row with the
    ''' DataRowAction taken from the base event, for example Add when a new row joins the table or
    ''' Delete for a deletion.
    ''' </summary>
    Public Class ParametrosPaqueteRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As ParametrosPaqueteRow
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores both values as they are given; nothing in this class checks them.
        ''' </summary>
        Public Sub New(ByVal row As ParametrosPaqueteRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ParametrosPaqueteRow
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

    Partial Public Class FicherosExternosDataTable
        Inherits Global.System.Data.TypedTableBase(Of FicherosExternosRow)
        ''' <summary>
        ''' Typed references to the two columns. InitClass sets them, and InitVars sets them again
        ''' by name.
        ''' </summary>
        Private columnNombreFichero As Global.System.Data.DataColumn
        Private columnContenido As Global.System.Data.DataColumn

        ''' <summary>
        ''' Public constructor: names the table FicherosExternos and builds its two columns inside
        ''' BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "FicherosExternos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Same copying rules as the ParametrosPaquete constructor: only CaseSensitive, Locale and
        ''' Namespace that differ from the owning DataSet are copied, and the column fields stay
        ''' Nothing until InitVars.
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

        Public ReadOnly Property NombreFicheroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreFichero
            End Get
        End Property

        Public ReadOnly Property ContenidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContenido
            End Get
        End Property

        ''' <summary>
        ''' Includes rows marked Deleted that have not yet been accepted, so it can be higher than
        ''' the number of live files.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Zero-based typed indexer; an index outside 0 to Count - 1 throws from Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As FicherosExternosRow
            Get
                Return CType(Me.Rows(index),FicherosExternosRow)
            End Get
        End Property

        Public Event FicherosExternosRowChanging As FicherosExternosRowChangeEventHandler

        Public Event FicherosExternosRowChanged As FicherosExternosRowChangeEventHandler

        Public Event FicherosExternosRowDeleting As FicherosExternosRowChangeEventHandler

        Public Event FicherosExternosRowDeleted As FicherosExternosRowChangeEventHandler

        ''' <summary>
        ''' The only Add overload for this table, and it takes a finished row. Build it with
        ''' NewFicherosExternosRow, set NombreFichero and Contenido, then pass it here.
        ''' </summary>
        Public Overloads Sub AddFicherosExternosRow(ByVal row As FicherosExternosRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Binds the clone's column fields to the clone's own columns, so its accessors do not
        ''' point at this table.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FicherosExternosDataTable = CType(MyBase.Clone,FicherosExternosDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Makes base cloning produce the typed table that Clone casts to.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FicherosExternosDataTable()
        End Function

        ''' <summary>
        ''' A missing NombreFichero or Contenido column leaves its field Nothing, and the matching
        ''' row property then fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnNombreFichero = MyBase.Columns("NombreFichero")
            Me.columnContenido = MyBase.Columns("Contenido")
        End Sub

        ''' <summary>
        ''' Column 0 is NombreFichero, a String, and column 1 is Contenido, a byte array. Neither
        ''' has a default, so new rows hold DBNull in both.
        ''' </summary>
        Private Sub InitClass()
            Me.columnNombreFichero = New Global.System.Data.DataColumn("NombreFichero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreFichero)
            Me.columnContenido = New Global.System.Data.DataColumn("Contenido", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContenido)
        End Sub

        ''' <summary>
        ''' Returns a detached row with both columns DBNull; it joins the table only through
        ''' AddFicherosExternosRow or Rows.Add.
        ''' </summary>
        Public Function NewFicherosExternosRow() As FicherosExternosRow
            Return CType(Me.NewRow,FicherosExternosRow)
        End Function

        ''' <summary>
        ''' Makes NewRow return FicherosExternosRow, which the casts in the indexer and event
        ''' methods rely on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FicherosExternosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FicherosExternosRow)
        End Function

        ''' <summary>
        ''' Base handlers run first, then the typed FicherosExternosRowChanged with the same row and
        ''' action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FicherosExternosRowChanged(Me, New FicherosExternosRowChangeEvent(CType(e.Row,FicherosExternosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the change takes effect, after the base RowChanging handlers.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FicherosExternosRowChanging(Me, New FicherosExternosRowChangeEvent(CType(e.Row,FicherosExternosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed form of RowDeleted, raised after the base handlers.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FicherosExternosRowDeleted(Me, New FicherosExternosRowChangeEvent(CType(e.Row,FicherosExternosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed form of RowDeleting, raised after the base handlers.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FicherosExternosRowDeleting(Me, New FicherosExternosRowChangeEvent(CType(e.Row,FicherosExternosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Acts like Delete followed by AcceptChanges, so the row leaves Rows at once and the
        ''' deleting and deleted events fire.
        ''' </summary>
        Public Sub RemoveFicherosExternosRow(ByVal row As FicherosExternosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class FicherosExternosRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Owning table, cached from Me.Table when the row is built.
        ''' </summary>
        Private tableFicherosExternos As FicherosExternosDataTable

        ''' <summary>
        ''' FicherosExternosDataTable.NewRowFromBuilder calls this, so the cast to the typed table
        ''' succeeds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFicherosExternos = CType(Me.Table,FicherosExternosDataTable)
        End Sub

        ''' <summary>
        ''' An empty NombreFichero is a stored value, while DBNull makes this getter throw
        ''' StrongTypingException.
        ''' </summary>
        Public Property NombreFichero() As String
            Get
                Try 
                    Return CType(Me(Me.tableFicherosExternos.NombreFicheroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NombreFichero' in table 'FicherosExternos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFicherosExternos.NombreFicheroColumn) = value
            End Set
        End Property

        Public Function IsNombreFicheroNull() As Boolean
            Return Me.IsNull(Me.tableFicherosExternos.NombreFicheroColumn)
        End Function

        Public Sub SetNombreFicheroNull()
            Me(Me.tableFicherosExternos.NombreFicheroColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns the stored byte array. An empty array counts as a value, so IsContenidoNull
        ''' returns False for it, while DBNull makes this getter throw.
        ''' </summary>
        Public Property Contenido() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableFicherosExternos.ContenidoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contenido' in table 'FicherosExternos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFicherosExternos.ContenidoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Test this before reading Contenido on rows whose content was never set.
        ''' </summary>
        Public Function IsContenidoNull() As Boolean
            Return Me.IsNull(Me.tableFicherosExternos.ContenidoColumn)
        End Function

        ''' <summary>
        ''' After this call, Contenido throws until a new array is assigned.
        ''' </summary>
        Public Sub SetContenidoNull()
            Me(Me.tableFicherosExternos.ContenidoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event data for the typed FicherosExternos events. It pairs the cast row with the
    ''' DataRowAction that the base event reported.
    ''' </summary>
    Public Class FicherosExternosRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As FicherosExternosRow
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the row and action as given; nothing in this class checks them.
        ''' </summary>
        Public Sub New(ByVal row As FicherosExternosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As FicherosExternosRow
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
