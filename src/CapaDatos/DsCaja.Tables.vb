Option Strict Off
Option Explicit On

' Typed DataSet DsCaja: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsCaja

    ''' <summary>
    ''' Backing field for the Caja_DesgloseMoneda property. InitClass creates the table and stores
    ''' it here. InitVars later re-reads it from the base Tables collection by the name
    ''' "Caja_DesgloseMoneda". If that table has been removed from the set, the lookup yields
    ''' Nothing and this field becomes Nothing too.
    ''' </summary>
    Private tableCaja_DesgloseMoneda As Caja_DesgloseMonedaDataTable

    ''' <summary>
    ''' Holds the Caja_Arqueo table, following the same rule as the other four table fields.
    ''' InitClass assigns it once and every InitVars call reassigns it. It therefore reflects
    ''' whatever table named "Caja_Arqueo" the base collection held at the last rebinding, not the
    ''' live collection.
    ''' </summary>
    Private tableCaja_Arqueo As Caja_ArqueoDataTable

    ''' <summary>
    ''' Cached reference to the Caja_Lineas table. Typed code reaches the table through this field
    ''' instead of looking it up by name. That is why SchemaChanged must call InitVars whenever a
    ''' table is removed; without it the field would keep pointing at a table no longer in the set.
    ''' </summary>
    Private tableCaja_Lineas As Caja_LineasDataTable

    ''' <summary>
    ''' Cached Caja_SubLineas table. It becomes Nothing once the table named Caja_SubLineas is
    ''' removed from Tables and SchemaChanged has rebound the fields.
    ''' </summary>
    Private tableCaja_SubLineas As Caja_SubLineasDataTable

    ''' <summary>
    ''' Cached Caja_LineasArqueo table. InitClass adds this table fifth, so in a freshly built set
    ''' Tables(4) returns the same object as this field.
    ''' </summary>
    Private tableCaja_LineasArqueo As Caja_LineasArqueoDataTable

    ''' <summary>
    ''' Backing store for the SchemaSerializationMode override, starting at IncludeSchema so the
    ''' schema travels with serialized data unless a caller changes it. InitClass assigns the same
    ''' value again. Clone copies the current value onto the copy so both sets serialize alike.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' Builds an empty set holding the five typed tables. BeginInit and EndInit bracket the setup
    ''' so the table additions are applied as one initialization. The removal handler is attached
    ''' after InitClass but before EndInit, so the tables already exist when it is first able to
    ''' fire.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' InitClass has already run, so its five additions never reach this handler. Later
        ' additions do reach it but are ignored, because SchemaChanged acts only on Remove. One
        ' delegate instance serves both collections.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        ' Removing a relation also triggers a full InitVars. Because InitVars only re-reads tables
        ' by name, such a call leaves every table field pointing at the same objects as before.
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Typed access to the Caja_DesgloseMoneda table. Browsable(false) hides the property from
    ''' property grids. DesignerSerializationVisibility.Content makes component serializers persist
    ''' the table's contents rather than assign a new reference. The getter returns the cached
    ''' field, which is Nothing after the table is removed and SchemaChanged has run.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Caja_DesgloseMoneda() As Caja_DesgloseMonedaDataTable
        Get
            Return Me.tableCaja_DesgloseMoneda
        End Get
    End Property

    ''' <summary>
    ''' Returns the cached Caja_Arqueo field with no name lookup. The result is only as current as
    ''' the last InitVars call.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Caja_Arqueo() As Caja_ArqueoDataTable
        Get
            Return Me.tableCaja_Arqueo
        End Get
    End Property

    ''' <summary>
    ''' Returns the cached Caja_Lineas field. A caller that kept the returned object still holds it
    ''' after the table is removed from the set, even though this property then returns Nothing.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Caja_Lineas() As Caja_LineasDataTable
        Get
            Return Me.tableCaja_Lineas
        End Get
    End Property

    ''' <summary>
    ''' Returns the cached Caja_SubLineas field. Reading it costs no collection search, so callers
    ''' can use it freely inside loops.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Caja_SubLineas() As Caja_SubLineasDataTable
        Get
            Return Me.tableCaja_SubLineas
        End Get
    End Property

    ''' <summary>
    ''' Returns the cached Caja_LineasArqueo field under the same caching rule as the other four
    ''' table properties.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Caja_LineasArqueo() As Caja_LineasArqueoDataTable
        Get
            Return Me.tableCaja_LineasArqueo
        End Get
    End Property

    ''' <summary>
    ''' Replaces the base storage with the field above. Reads return IncludeSchema until someone
    ''' assigns another value. Clone copies this value so a copy serializes in the same mode as its
    ''' source.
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
    ''' Shadows the base Tables with a read-only property over the same collection. Code holding a
    ''' DsCaja and code holding a plain DataSet reference see identical contents. The typed table
    ''' properties stay in step with this collection only through SchemaChanged.
    ''' </summary>
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    ''' <summary>
    ''' Exposes the base relation collection unchanged, just as Tables does. InitClass adds no
    ''' relations, so in a freshly built set this collection is empty and the tables are not linked
    ''' to each other.
    ''' </summary>
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    ''' <summary>
    ''' Rebuilds the five tables inside BeginInit and EndInit, repeating the constructor's steps
    ''' without the handler hookup. A set initialised through this path gets no SchemaChanged wiring
    ''' from this method, so its table fields are refreshed only by explicit InitVars calls.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Copies the set's structure through the base Clone, then rebinds the copy's table fields and
    ''' each table's column fields. After that, every typed property on the copy reaches the copy's
    ''' own tables and columns instead of objects belonging to this set.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsCaja = CType(MyBase.Clone,DsCaja)
        ' InitVars looks each table up by name in the copy's own collection. This replaces
        ' whatever the copy's fields held with the tables the copy actually contains.
        cln.InitVars
        ' Copied explicitly so that a source set to ExcludeSchema yields a clone that also
        ' excludes the schema, whatever value the copy's own initialization assigned.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Convenience overload for SchemaChanged and Clone. It rebinds the table fields and also asks
    ''' each existing table to refresh its cached column fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Re-reads each table from the base collection by a fixed name. A missing name yields Nothing,
    ''' which is stored as is. Each table's own InitVars runs only when initTable is True and the
    ''' table exists. Passing False therefore refreshes only the set-level fields and leaves cached
    ''' column references as they were.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Example: after Tables.Remove("Caja_DesgloseMoneda"), this lookup returns Nothing and the
        ' field becomes Nothing. The guarded call below is then skipped instead of failing with a
        ' null reference.
        Me.tableCaja_DesgloseMoneda = CType(MyBase.Tables("Caja_DesgloseMoneda"),Caja_DesgloseMonedaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCaja_DesgloseMoneda) Is Nothing) Then
                Me.tableCaja_DesgloseMoneda.InitVars
            End If
        End If
        ' The lookup name matches the TableName the Caja_Arqueo constructor assigns. Renaming only
        ' one side would leave the Caja_Arqueo property Nothing after the next rebinding.
        Me.tableCaja_Arqueo = CType(MyBase.Tables("Caja_Arqueo"),Caja_ArqueoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCaja_Arqueo) Is Nothing) Then
                Me.tableCaja_Arqueo.InitVars
            End If
        End If
        ' The null check below matters after a removal: when Caja_Lineas is gone, the field is
        ' Nothing and the table-level InitVars must not run.
        Me.tableCaja_Lineas = CType(MyBase.Tables("Caja_Lineas"),Caja_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCaja_Lineas) Is Nothing) Then
                Me.tableCaja_Lineas.InitVars
            End If
        End If
        ' The name used here must match the TableName set in the Caja_SubLineas constructor.
        ' Otherwise the typed property loses its table at the first removal anywhere in the set.
        Me.tableCaja_SubLineas = CType(MyBase.Tables("Caja_SubLineas"),Caja_SubLineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCaja_SubLineas) Is Nothing) Then
                Me.tableCaja_SubLineas.InitVars
            End If
        End If
        ' Last of the five lookups, done in the same way as the others. The order of lookups does
        ' not matter because none depends on another.
        Me.tableCaja_LineasArqueo = CType(MyBase.Tables("Caja_LineasArqueo"),Caja_LineasArqueoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCaja_LineasArqueo) Is Nothing) Then
                Me.tableCaja_LineasArqueo.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the set-level XML name, namespace and constraint mode, then creates and adds the five
    ''' tables. With EnforceConstraints True, each table's unique key and non-null rules are checked
    ''' as rows are added or changed rather than deferred.
    ''' </summary>
    Private Sub InitClass()
        ' DataSetName becomes the root element name when the set is written as XML or read back
        ' from it.
        Me.DataSetName = "DsCaja"
        Me.Prefix = ""
        ' The namespace applies to XML output. A table copied through a table's Friend New(table)
        ' takes its own namespace only when it differs from this one.
        Me.Namespace = "http://tempuri.org/DsCaja.xsd"
        ' Example: adding a second Caja_Lineas row with the same Terminal, Fecha and Linea as an
        ' existing row throws ConstraintException at Rows.Add. Turning this off would let such
        ' duplicates in until it is switched back on.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each table's constructor sets its TableName before the table is added. Tables.Add throws
        ' DuplicateNameException for a name already present, so the five names must stay distinct.
        Me.tableCaja_DesgloseMoneda = New Caja_DesgloseMonedaDataTable()
        ' Insertion order fixes the indexes: Caja_DesgloseMoneda is Tables(0), Caja_Arqueo
        ' Tables(1), Caja_Lineas Tables(2), Caja_SubLineas Tables(3) and Caja_LineasArqueo
        ' Tables(4).
        MyBase.Tables.Add(Me.tableCaja_DesgloseMoneda)
        Me.tableCaja_Arqueo = New Caja_ArqueoDataTable()
        MyBase.Tables.Add(Me.tableCaja_Arqueo)
        Me.tableCaja_Lineas = New Caja_LineasDataTable()
        MyBase.Tables.Add(Me.tableCaja_Lineas)
        Me.tableCaja_SubLineas = New Caja_SubLineasDataTable()
        MyBase.Tables.Add(Me.tableCaja_SubLineas)
        Me.tableCaja_LineasArqueo = New Caja_LineasArqueoDataTable()
        MyBase.Tables.Add(Me.tableCaja_LineasArqueo)
    End Sub

    ''' <summary>
    ''' Keeps the cached table fields in step with the collections. Add and Refresh actions pass
    ''' through untouched. On Remove, the parameterless InitVars re-reads every table by name, so
    ''' the field and property of a removed table become Nothing while the others are simply
    ''' reassigned.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Handler signature for the four typed Caja_DesgloseMoneda row events. The argument carries
    ''' the row already cast to Caja_DesgloseMonedaRow, so handlers need no cast of their own.
    ''' </summary>
    Public Delegate Sub Caja_DesgloseMonedaRowChangeEventHandler(ByVal sender As Object, ByVal e As Caja_DesgloseMonedaRowChangeEvent)

    ''' <summary>
    ''' Handler signature for the Caja_Arqueo row events, whose argument exposes a Caja_ArqueoRow
    ''' and its DataRowAction.
    ''' </summary>
    Public Delegate Sub Caja_ArqueoRowChangeEventHandler(ByVal sender As Object, ByVal e As Caja_ArqueoRowChangeEvent)

    ''' <summary>
    ''' Handler signature shared by the Caja_Lineas changing, changed, deleting and deleted events.
    ''' </summary>
    Public Delegate Sub Caja_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As Caja_LineasRowChangeEvent)

    ''' <summary>
    ''' Handler signature for Caja_SubLineas row events. The argument's Row is typed as
    ''' Caja_SubLineasRow.
    ''' </summary>
    Public Delegate Sub Caja_SubLineasRowChangeEventHandler(ByVal sender As Object, ByVal e As Caja_SubLineasRowChangeEvent)

    ''' <summary>
    ''' Handler signature for Caja_LineasArqueo row events, built like the other four delegates.
    ''' </summary>
    Public Delegate Sub Caja_LineasArqueoRowChangeEventHandler(ByVal sender As Object, ByVal e As Caja_LineasArqueoRowChangeEvent)

    Partial Public Class Caja_DesgloseMonedaDataTable

        ''' <summary>
        ''' Creates the table with the fixed name "Caja_DesgloseMoneda", which DsCaja.InitVars uses
        ''' to find it again. InitClass runs between BeginInit and EndInit so its column setup is
        ''' applied as one initialization.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Caja_DesgloseMoneda"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies only table-level settings from an existing table, not its columns, rows or
        ''' constraints. The table argument must belong to a DataSet, because every comparison below
        ''' reads table.DataSet; a table outside any set makes this constructor throw
        ''' NullReferenceException.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' set's value, so matching settings keep being inherited from the set. Example: a
            ' source table with CaseSensitive True inside a set with False gets True; if both are
            ' False, nothing is assigned.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through ToString, that is by culture name, so two CultureInfo
            ' objects for the same culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without any comparison against the owning set.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Column accessors hand back cached DataColumn fields. Row properties use them instead of
        ''' looking columns up by name. They return Nothing until InitClass or InitVars has filled
        ''' the fields, and any typed row access before that fails.
        ''' </summary>
        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        ''' <summary>
        ''' Returns the Fecha column object. Code that needs the column itself, such as a sort or
        ''' filter built in code, can use this instead of the name string.
        ''' </summary>
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        ''' <summary>
        ''' Returns the Linea column object, which the Caja_DesgloseMonedaRow.Linea property reads
        ''' and writes through.
        ''' </summary>
        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached Turno column, used by the row's Turno property.
        ''' </summary>
        Public ReadOnly Property TurnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTurno
            End Get
        End Property

        ''' <summary>
        ''' First of thirteen numbered accessors, Unidades1Column through Unidades13Column, each
        ''' returning its own cached column with no lookup.
        ''' </summary>
        Public ReadOnly Property Unidades1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades1
            End Get
        End Property

        Public ReadOnly Property Unidades2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades2
            End Get
        End Property

        Public ReadOnly Property Unidades3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades3
            End Get
        End Property

        Public ReadOnly Property Unidades4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades4
            End Get
        End Property

        Public ReadOnly Property Unidades5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades5
            End Get
        End Property

        Public ReadOnly Property Unidades6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades6
            End Get
        End Property

        Public ReadOnly Property Unidades7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades7
            End Get
        End Property

        Public ReadOnly Property Unidades8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades8
            End Get
        End Property

        Public ReadOnly Property Unidades9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades9
            End Get
        End Property

        ''' <summary>
        ''' Unidades10Column to Unidades13Column continue the numbered series. Each field is
        ''' independent, so a column missing from the table leaves only its own accessor returning
        ''' Nothing.
        ''' </summary>
        Public ReadOnly Property Unidades10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades10
            End Get
        End Property

        Public ReadOnly Property Unidades11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades11
            End Get
        End Property

        Public ReadOnly Property Unidades12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades12
            End Get
        End Property

        Public ReadOnly Property Unidades13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades13
            End Get
        End Property

        ''' <summary>
        ''' Calls the base first so the DataTable's own RowChanged event fires before the typed one.
        ''' It then raises Caja_DesgloseMonedaRowChanged with e.Row cast to the typed row and the
        ''' same action. With no handler attached, RaiseEvent does nothing.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Caja_DesgloseMonedaRowChanged(Me, New Caja_DesgloseMonedaRowChangeEvent(CType(e.Row,Caja_DesgloseMonedaRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires before a change is applied. An exception thrown by a handler of the base or typed
        ''' event propagates out of the edit, and the change is not applied.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Caja_DesgloseMonedaRowChanging(Me, New Caja_DesgloseMonedaRowChangeEvent(CType(e.Row,Caja_DesgloseMonedaRow), e.Action))
        End Sub

        ''' <summary>
        ''' Reached after Delete. For a row that existed before the edit, its current values are
        ''' gone, so handlers reading them get DeletedRowInaccessibleException and must ask for
        ''' DataRowVersion.Original.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Caja_DesgloseMonedaRowDeleted(Me, New Caja_DesgloseMonedaRowChangeEvent(CType(e.Row,Caja_DesgloseMonedaRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the row state changes, so handlers can still read the row's current values
        ''' here.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Caja_DesgloseMonedaRowDeleting(Me, New Caja_DesgloseMonedaRowChangeEvent(CType(e.Row,Caja_DesgloseMonedaRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once, which amounts to Delete followed by
        ''' AcceptChanges for that row. No pending deletion is left for a table adapter to send to
        ''' the database; callers who need one must call Delete on the row instead.
        ''' </summary>
        Public Sub RemoveCaja_DesgloseMonedaRow(ByVal row As Caja_DesgloseMonedaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Caja_DesgloseMonedaRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning table, cached once with its concrete type, so each property fetches its
        ''' column object without casting Me.Table on every call.
        ''' </summary>
        Private tableCaja_DesgloseMoneda As Caja_DesgloseMonedaDataTable

        ''' <summary>
        ''' Rows are built only from the DataRowBuilder that the table supplies during NewRow.
        ''' Friend keeps code outside the assembly from creating rows directly.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCaja_DesgloseMoneda = CType(Me.Table,Caja_DesgloseMonedaDataTable)
        End Sub

        ''' <summary>
        ''' The getter casts the stored object to Decimal. A DBNull value fails that cast and is
        ''' rethrown as StrongTypingException, keeping the InvalidCastException as inner exception.
        ''' The setter writes through the row indexer, which raises the table's change events.
        ''' </summary>
        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_DesgloseMoneda.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Caja_DesgloseMoneda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_DesgloseMoneda.TerminalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads the Fecha value as Date. An empty value surfaces as StrongTypingException, so
        ''' callers expecting blanks must test for DBNull before reading.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCaja_DesgloseMoneda.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'Caja_DesgloseMoneda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_DesgloseMoneda.FechaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Linea accessor, built like Terminal: a Decimal read with the DBNull check and a write
        ''' through the indexer.
        ''' </summary>
        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_DesgloseMoneda.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Caja_DesgloseMoneda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_DesgloseMoneda.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Turno accessor. Writing it on a row already in the table fires RowChanging and
        ''' RowChanged with action Change.
        ''' </summary>
        Public Property Turno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_DesgloseMoneda.TurnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Turno' in table 'Caja_DesgloseMoneda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_DesgloseMoneda.TurnoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unidades1 accessor, typed as Decimal. The setter only accepts a Decimal, so no DBNull
        ''' can be stored through this property.
        ''' </summary>
        Public Property Unidades1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_DesgloseMoneda.Unidades1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades1' in table 'Caja_DesgloseMoneda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_DesgloseMoneda.Unidades1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Importe1 accessor, reading and writing through Importe1Column with the same DBNull rule
        ''' as the other properties.
        ''' </summary>
        Public Property Importe1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_DesgloseMoneda.Importe1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe1' in table 'Caja_DesgloseMoneda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_DesgloseMoneda.Importe1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Importe2 accessor, typed as Decimal and guarded the same way.
        ''' </summary>
        Public Property Importe2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_DesgloseMoneda.Importe2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe2' in table 'Caja_DesgloseMoneda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_DesgloseMoneda.Importe2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Importe3 accessor. A DBNull stored in the column makes the getter throw
        ''' StrongTypingException rather than return zero.
        ''' </summary>
        Public Property Importe3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_DesgloseMoneda.Importe3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe3' in table 'Caja_DesgloseMoneda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_DesgloseMoneda.Importe3Column) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event argument carrying one Caja_DesgloseMonedaRow and the DataRowAction applied to it. Both
    ''' are fixed in the constructor and exposed read-only, so every handler of one raise sees the
    ''' same pair.
    ''' </summary>
    Public Class Caja_DesgloseMonedaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Caja_DesgloseMonedaRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the pair exactly as given; a Nothing row is kept as Nothing.
        ''' </summary>
        Public Sub New(ByVal row As Caja_DesgloseMonedaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' The row the event refers to, already cast by the raising table, so handlers use its
        ''' typed properties directly.
        ''' </summary>
        Public ReadOnly Property Row() As Caja_DesgloseMonedaRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' What happened to the row, for example Add for a newly added row, Change for an edited
        ''' value, Delete for a deletion, Commit on AcceptChanges and Rollback on RejectChanges.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class Caja_ArqueoDataTable

        ''' <summary>
        ''' Column fields for Caja_Arqueo. Terminal and Fecha are the two values FindByTerminalFecha
        ''' passes to Rows.Find. Each field is filled by the table's setup and refreshed by
        ''' InitVars.
        ''' </summary>
        Private columnTerminal As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnTotal_Entradas As Global.System.Data.DataColumn

        Private columnTotal_Salidas As Global.System.Data.DataColumn

        Private columnTotal_Caja As Global.System.Data.DataColumn

        Private columnDeposito_Continuo As Global.System.Data.DataColumn

        ''' <summary>
        ''' Deposito_T1 to Deposito_T5 form one of six groups with a column for each suffix T1 to
        ''' T5. The other groups are Total_Efectivo, Estado, Fecha_Apertura, Fecha_Cierre and
        ''' Empleado_Cierre.
        ''' </summary>
        Private columnDeposito_T1 As Global.System.Data.DataColumn

        Private columnDeposito_T2 As Global.System.Data.DataColumn

        Private columnDeposito_T3 As Global.System.Data.DataColumn

        Private columnDeposito_T4 As Global.System.Data.DataColumn

        Private columnDeposito_T5 As Global.System.Data.DataColumn

        ''' <summary>
        ''' The Total_Efectivo group, one column per suffix from T1 to T5, declared in the same
        ''' order as the Deposito group.
        ''' </summary>
        Private columnTotal_Efectivo_T1 As Global.System.Data.DataColumn

        Private columnTotal_Efectivo_T2 As Global.System.Data.DataColumn

        Private columnTotal_Efectivo_T3 As Global.System.Data.DataColumn

        Private columnTotal_Efectivo_T4 As Global.System.Data.DataColumn

        Private columnTotal_Efectivo_T5 As Global.System.Data.DataColumn

        ''' <summary>
        ''' Fecha_Ult_Actualizacion and Hora_Ult_Actualizacion are both Date parameters in
        ''' AddCaja_ArqueoRow, so each holds a full Date value.
        ''' </summary>
        Private columnFecha_Ult_Actualizacion As Global.System.Data.DataColumn

        Private columnHora_Ult_Actualizacion As Global.System.Data.DataColumn

        ''' <summary>
        ''' Estado_Caja and its five suffixed siblings are Decimal in the typed row properties and
        ''' in AddCaja_ArqueoRow.
        ''' </summary>
        Private columnEstado_Caja As Global.System.Data.DataColumn

        Private columnEstado_T1 As Global.System.Data.DataColumn

        Private columnEstado_T2 As Global.System.Data.DataColumn

        Private columnEstado_T3 As Global.System.Data.DataColumn

        Private columnEstado_T4 As Global.System.Data.DataColumn

        Private columnEstado_T5 As Global.System.Data.DataColumn

        Private columnTurno_Activo As Global.System.Data.DataColumn

        ''' <summary>
        ''' Fecha_Apertura_Caja plus its five suffixed columns; each is a Date in the full-row Add
        ''' overload.
        ''' </summary>
        Private columnFecha_Apertura_Caja As Global.System.Data.DataColumn

        Private columnFecha_Apertura_T1 As Global.System.Data.DataColumn

        Private columnFecha_Apertura_T2 As Global.System.Data.DataColumn

        Private columnFecha_Apertura_T3 As Global.System.Data.DataColumn

        Private columnFecha_Apertura_T4 As Global.System.Data.DataColumn

        Private columnFecha_Apertura_T5 As Global.System.Data.DataColumn

        ''' <summary>
        ''' Fecha_Cierre_Caja and its five suffixed siblings. Of this group, the row class exposes
        ''' Fecha_Cierre_Caja as a typed property.
        ''' </summary>
        Private columnFecha_Cierre_Caja As Global.System.Data.DataColumn

        Private columnFecha_Cierre_T1 As Global.System.Data.DataColumn

        Private columnFecha_Cierre_T2 As Global.System.Data.DataColumn

        Private columnFecha_Cierre_T3 As Global.System.Data.DataColumn

        Private columnFecha_Cierre_T4 As Global.System.Data.DataColumn

        Private columnFecha_Cierre_T5 As Global.System.Data.DataColumn

        ''' <summary>
        ''' Empleado_Cierre_Caja and the five suffixed columns, all Decimal. The row class exposes
        ''' the T1 to T5 members of this group.
        ''' </summary>
        Private columnEmpleado_Cierre_Caja As Global.System.Data.DataColumn

        Private columnEmpleado_Cierre_T1 As Global.System.Data.DataColumn

        Private columnEmpleado_Cierre_T2 As Global.System.Data.DataColumn

        Private columnEmpleado_Cierre_T3 As Global.System.Data.DataColumn

        Private columnEmpleado_Cierre_T4 As Global.System.Data.DataColumn

        Private columnEmpleado_Cierre_T5 As Global.System.Data.DataColumn

        ''' <summary>
        ''' ActualizadoBI and ActualizadoGstock are the only Boolean parameters of AddCaja_ArqueoRow
        ''' and its last two values.
        ''' </summary>
        Private columnActualizadoBI As Global.System.Data.DataColumn

        Private columnActualizadoGstock As Global.System.Data.DataColumn

        ''' <summary>
        ''' Creates the table as "Caja_Arqueo", the name DsCaja.InitVars searches for. Setup runs
        ''' between BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Caja_Arqueo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies table-level settings from an existing table that belongs to a DataSet, with the
        ''' same rules as the Caja_DesgloseMoneda copy constructor. Columns, rows and constraints
        ''' are not copied.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Settings equal to the owning set's are left unassigned so this table keeps
            ' inheriting them from its own set.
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
        ''' Column accessors for Caja_Arqueo. Each returns the cached field, so renaming a column in
        ''' the table leaves its accessor Nothing after InitVars.
        ''' </summary>
        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property Total_EntradasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Entradas
            End Get
        End Property

        Public ReadOnly Property Total_SalidasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Salidas
            End Get
        End Property

        Public ReadOnly Property Total_CajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Caja
            End Get
        End Property

        ''' <summary>
        ''' Deposito_Continuo is the sixth value in AddCaja_ArqueoRow, ahead of the five suffixed
        ''' Deposito columns.
        ''' </summary>
        Public ReadOnly Property Deposito_ContinuoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeposito_Continuo
            End Get
        End Property

        Public ReadOnly Property Deposito_T1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeposito_T1
            End Get
        End Property

        Public ReadOnly Property Deposito_T2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeposito_T2
            End Get
        End Property

        Public ReadOnly Property Deposito_T3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeposito_T3
            End Get
        End Property

        Public ReadOnly Property Deposito_T4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeposito_T4
            End Get
        End Property

        Public ReadOnly Property Deposito_T5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeposito_T5
            End Get
        End Property

        Public ReadOnly Property Total_Efectivo_T1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Efectivo_T1
            End Get
        End Property

        Public ReadOnly Property Total_Efectivo_T2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Efectivo_T2
            End Get
        End Property

        Public ReadOnly Property Total_Efectivo_T3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Efectivo_T3
            End Get
        End Property

        Public ReadOnly Property Total_Efectivo_T4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Efectivo_T4
            End Get
        End Property

        Public ReadOnly Property Total_Efectivo_T5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Efectivo_T5
            End Get
        End Property

        ''' <summary>
        ''' Returns the Fecha_Ult_Actualizacion column. The paired Hora column has its own separate
        ''' accessor below.
        ''' </summary>
        Public ReadOnly Property Fecha_Ult_ActualizacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Ult_Actualizacion
            End Get
        End Property

        Public ReadOnly Property Hora_Ult_ActualizacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHora_Ult_Actualizacion
            End Get
        End Property

        Public ReadOnly Property Estado_CajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstado_Caja
            End Get
        End Property

        Public ReadOnly Property Estado_T1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstado_T1
            End Get
        End Property

        Public ReadOnly Property Estado_T2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstado_T2
            End Get
        End Property

        Public ReadOnly Property Estado_T3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstado_T3
            End Get
        End Property

        Public ReadOnly Property Estado_T4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstado_T4
            End Get
        End Property

        Public ReadOnly Property Estado_T5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstado_T5
            End Get
        End Property

        ''' <summary>
        ''' Returns Turno_Activo, the one Caja_Arqueo column with IsNull and SetNull helpers on the
        ''' row class.
        ''' </summary>
        Public ReadOnly Property Turno_ActivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTurno_Activo
            End Get
        End Property

        Public ReadOnly Property Fecha_Apertura_CajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Apertura_Caja
            End Get
        End Property

        Public ReadOnly Property Fecha_Apertura_T1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Apertura_T1
            End Get
        End Property

        Public ReadOnly Property Fecha_Apertura_T2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Apertura_T2
            End Get
        End Property

        Public ReadOnly Property Fecha_Apertura_T3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Apertura_T3
            End Get
        End Property

        Public ReadOnly Property Fecha_Apertura_T4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Apertura_T4
            End Get
        End Property

        Public ReadOnly Property Fecha_Apertura_T5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Apertura_T5
            End Get
        End Property

        Public ReadOnly Property Fecha_Cierre_CajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Cierre_Caja
            End Get
        End Property

        Public ReadOnly Property Fecha_Cierre_T1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Cierre_T1
            End Get
        End Property

        Public ReadOnly Property Fecha_Cierre_T2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Cierre_T2
            End Get
        End Property

        Public ReadOnly Property Fecha_Cierre_T3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Cierre_T3
            End Get
        End Property

        Public ReadOnly Property Fecha_Cierre_T4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Cierre_T4
            End Get
        End Property

        Public ReadOnly Property Fecha_Cierre_T5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Cierre_T5
            End Get
        End Property

        Public ReadOnly Property Empleado_Cierre_CajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado_Cierre_Caja
            End Get
        End Property

        Public ReadOnly Property Empleado_Cierre_T1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado_Cierre_T1
            End Get
        End Property

        Public ReadOnly Property Empleado_Cierre_T2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado_Cierre_T2
            End Get
        End Property

        Public ReadOnly Property Empleado_Cierre_T3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado_Cierre_T3
            End Get
        End Property

        Public ReadOnly Property Empleado_Cierre_T4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado_Cierre_T4
            End Get
        End Property

        Public ReadOnly Property Empleado_Cierre_T5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado_Cierre_T5
            End Get
        End Property

        ''' <summary>
        ''' The two Boolean columns come last in AddCaja_ArqueoRow's values.
        ''' </summary>
        Public ReadOnly Property ActualizadoBIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActualizadoBI
            End Get
        End Property

        Public ReadOnly Property ActualizadoGstockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActualizadoGstock
            End Get
        End Property

        ''' <summary>
        ''' Shortcut for Rows.Count. Browsable(false) keeps it out of property grids.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Default indexer: table(i) returns row i already cast to Caja_ArqueoRow. An index outside
        ''' 0 to Count minus 1 throws IndexOutOfRangeException from the row collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Caja_ArqueoRow
            Get
                Return CType(Me.Rows(index),Caja_ArqueoRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed events raised alongside the base DataTable row events. Handlers receive a
        ''' Caja_ArqueoRowChangeEvent instead of plain DataRowChangeEventArgs.
        ''' </summary>
        Public Event Caja_ArqueoRowChanging As Caja_ArqueoRowChangeEventHandler

        Public Event Caja_ArqueoRowChanged As Caja_ArqueoRowChangeEventHandler

        Public Event Caja_ArqueoRowDeleting As Caja_ArqueoRowChangeEventHandler

        Public Event Caja_ArqueoRowDeleted As Caja_ArqueoRowChangeEventHandler

        ''' <summary>
        ''' Adds a row obtained from this table's NewRow. Rows.Add rejects a row that belongs to
        ''' another table, or is already in this one, with ArgumentException, and checks constraints
        ''' before the row joins the table.
        ''' </summary>
        Public Overloads Sub AddCaja_ArqueoRow(ByVal row As Caja_ArqueoRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates a row, fills all 45 columns at once and adds it, returning the attached row. If
        ''' a constraint fails the method throws and nothing is added. Every argument is a value
        ''' type, so this overload cannot store DBNull in any column.
        ''' </summary>
        Public Overloads Function AddCaja_ArqueoRow(ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Total_Entradas As Decimal, ByVal Total_Salidas As Decimal, ByVal Total_Caja As Decimal, ByVal Deposito_Continuo As Decimal, ByVal Deposito_T1 As Decimal, ByVal Deposito_T2 As Decimal, ByVal Deposito_T3 As Decimal, ByVal Deposito_T4 As Decimal, ByVal Deposito_T5 As Decimal, ByVal Total_Efectivo_T1 As Decimal, ByVal Total_Efectivo_T2 As Decimal, ByVal Total_Efectivo_T3 As Decimal, ByVal Total_Efectivo_T4 As Decimal, ByVal Total_Efectivo_T5 As Decimal, ByVal Fecha_Ult_Actualizacion As Date, ByVal Hora_Ult_Actualizacion As Date, ByVal Estado_Caja As Decimal, ByVal Estado_T1 As Decimal, ByVal Estado_T2 As Decimal, ByVal Estado_T3 As Decimal, ByVal Estado_T4 As Decimal, ByVal Estado_T5 As Decimal, ByVal Turno_Activo As Decimal, ByVal Fecha_Apertura_Caja As Date, ByVal Fecha_Apertura_T1 As Date, ByVal Fecha_Apertura_T2 As Date, ByVal Fecha_Apertura_T3 As Date, ByVal Fecha_Apertura_T4 As Date, ByVal Fecha_Apertura_T5 As Date, ByVal Fecha_Cierre_Caja As Date, ByVal Fecha_Cierre_T1 As Date, ByVal Fecha_Cierre_T2 As Date, ByVal Fecha_Cierre_T3 As Date, ByVal Fecha_Cierre_T4 As Date, ByVal Fecha_Cierre_T5 As Date, ByVal Empleado_Cierre_Caja As Decimal, ByVal Empleado_Cierre_T1 As Decimal, ByVal Empleado_Cierre_T2 As Decimal, ByVal Empleado_Cierre_T3 As Decimal, ByVal Empleado_Cierre_T4 As Decimal, ByVal Empleado_Cierre_T5 As Decimal, ByVal ActualizadoBI As Boolean, ByVal ActualizadoGstock As Boolean) As Caja_ArqueoRow
            ' The cast succeeds only when this table builds Caja_ArqueoRow instances from NewRow.
            Dim rowCaja_ArqueoRow As Caja_ArqueoRow = CType(Me.NewRow,Caja_ArqueoRow)
            ' ItemArray assigns by column ordinal, so the order of these 45 values must follow the
            ' table's column order. Example: Terminal goes to ordinal 0, Fecha to 1, Total_Caja to
            ' 4, Turno_Activo to 24 and ActualizadoGstock to 44.
            Dim columnValuesArray() As Object = New Object() {Terminal, Fecha, Total_Entradas, Total_Salidas, Total_Caja, Deposito_Continuo, Deposito_T1, Deposito_T2, Deposito_T3, Deposito_T4, Deposito_T5, Total_Efectivo_T1, Total_Efectivo_T2, Total_Efectivo_T3, Total_Efectivo_T4, Total_Efectivo_T5, Fecha_Ult_Actualizacion, Hora_Ult_Actualizacion, Estado_Caja, Estado_T1, Estado_T2, Estado_T3, Estado_T4, Estado_T5, Turno_Activo, Fecha_Apertura_Caja, Fecha_Apertura_T1, Fecha_Apertura_T2, Fecha_Apertura_T3, Fecha_Apertura_T4, Fecha_Apertura_T5, Fecha_Cierre_Caja, Fecha_Cierre_T1, Fecha_Cierre_T2, Fecha_Cierre_T3, Fecha_Cierre_T4, Fecha_Cierre_T5, Empleado_Cierre_Caja, Empleado_Cierre_T1, Empleado_Cierre_T2, Empleado_Cierre_T3, Empleado_Cierre_T4, Empleado_Cierre_T5, ActualizadoBI, ActualizadoGstock}
            ' On a detached row this only stores values; key and non-null checks wait for Rows.Add
            ' below.
            rowCaja_ArqueoRow.ItemArray = columnValuesArray
            ' Constraint checks happen here. On failure the row stays detached and the exception
            ' leaves the method before Return.
            Me.Rows.Add(rowCaja_ArqueoRow)
            Return rowCaja_ArqueoRow
        End Function

        ''' <summary>
        ''' Looks a row up by primary key through Rows.Find. It returns Nothing when no row matches
        ''' and throws MissingPrimaryKeyException if the table has no primary key. Example:
        ''' FindByTerminalFecha(3, f) returns the row whose key values equal 3 and f, or Nothing.
        ''' </summary>
        Public Function FindByTerminalFecha(ByVal Terminal As Decimal, ByVal Fecha As Date) As Caja_ArqueoRow
            Return CType(Me.Rows.Find(New Object() {Terminal, Fecha}),Caja_ArqueoRow)
        End Function

        ''' <summary>
        ''' The base clone builds the copy through CreateInstance and copies the schema without
        ''' rows. InitVars then points the copy's column fields at its own columns, so typed rows of
        ''' the copy never use this table's columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Caja_ArqueoDataTable = CType(MyBase.Clone,Caja_ArqueoDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Called by the base DataTable whenever it needs a fresh instance, as in Clone, so the
        ''' result is a Caja_ArqueoDataTable rather than a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Caja_ArqueoDataTable()
        End Function

        ''' <summary>
        ''' Refreshes all 45 column fields by name from the base collection. A missing name stores
        ''' Nothing, and later typed access to that column then fails with a null reference.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnTotal_Entradas = MyBase.Columns("Total_Entradas")
            Me.columnTotal_Salidas = MyBase.Columns("Total_Salidas")
            Me.columnTotal_Caja = MyBase.Columns("Total_Caja")
            Me.columnDeposito_Continuo = MyBase.Columns("Deposito_Continuo")
            Me.columnDeposito_T1 = MyBase.Columns("Deposito_T1")
            Me.columnDeposito_T2 = MyBase.Columns("Deposito_T2")
            Me.columnDeposito_T3 = MyBase.Columns("Deposito_T3")
            Me.columnDeposito_T4 = MyBase.Columns("Deposito_T4")
            Me.columnDeposito_T5 = MyBase.Columns("Deposito_T5")
            Me.columnTotal_Efectivo_T1 = MyBase.Columns("Total_Efectivo_T1")
            Me.columnTotal_Efectivo_T2 = MyBase.Columns("Total_Efectivo_T2")
            Me.columnTotal_Efectivo_T3 = MyBase.Columns("Total_Efectivo_T3")
            Me.columnTotal_Efectivo_T4 = MyBase.Columns("Total_Efectivo_T4")
            Me.columnTotal_Efectivo_T5 = MyBase.Columns("Total_Efectivo_T5")
            Me.columnFecha_Ult_Actualizacion = MyBase.Columns("Fecha_Ult_Actualizacion")
            Me.columnHora_Ult_Actualizacion = MyBase.Columns("Hora_Ult_Actualizacion")
            Me.columnEstado_Caja = MyBase.Columns("Estado_Caja")
            Me.columnEstado_T1 = MyBase.Columns("Estado_T1")
            Me.columnEstado_T2 = MyBase.Columns("Estado_T2")
            Me.columnEstado_T3 = MyBase.Columns("Estado_T3")
            Me.columnEstado_T4 = MyBase.Columns("Estado_T4")
            Me.columnEstado_T5 = MyBase.Columns("Estado_T5")
            Me.columnTurno_Activo = MyBase.Columns("Turno_Activo")
            Me.columnFecha_Apertura_Caja = MyBase.Columns("Fecha_Apertura_Caja")
            Me.columnFecha_Apertura_T1 = MyBase.Columns("Fecha_Apertura_T1")
            Me.columnFecha_Apertura_T2 = MyBase.Columns("Fecha_Apertura_T2")
            Me.columnFecha_Apertura_T3 = MyBase.Columns("Fecha_Apertura_T3")
            Me.columnFecha_Apertura_T4 = MyBase.Columns("Fecha_Apertura_T4")
            Me.columnFecha_Apertura_T5 = MyBase.Columns("Fecha_Apertura_T5")
            Me.columnFecha_Cierre_Caja = MyBase.Columns("Fecha_Cierre_Caja")
            Me.columnFecha_Cierre_T1 = MyBase.Columns("Fecha_Cierre_T1")
            Me.columnFecha_Cierre_T2 = MyBase.Columns("Fecha_Cierre_T2")
            Me.columnFecha_Cierre_T3 = MyBase.Columns("Fecha_Cierre_T3")
            Me.columnFecha_Cierre_T4 = MyBase.Columns("Fecha_Cierre_T4")
            Me.columnFecha_Cierre_T5 = MyBase.Columns("Fecha_Cierre_T5")
            Me.columnEmpleado_Cierre_Caja = MyBase.Columns("Empleado_Cierre_Caja")
            Me.columnEmpleado_Cierre_T1 = MyBase.Columns("Empleado_Cierre_T1")
            Me.columnEmpleado_Cierre_T2 = MyBase.Columns("Empleado_Cierre_T2")
            Me.columnEmpleado_Cierre_T3 = MyBase.Columns("Empleado_Cierre_T3")
            Me.columnEmpleado_Cierre_T4 = MyBase.Columns("Empleado_Cierre_T4")
            Me.columnEmpleado_Cierre_T5 = MyBase.Columns("Empleado_Cierre_T5")
            Me.columnActualizadoBI = MyBase.Columns("ActualizadoBI")
            Me.columnActualizadoGstock = MyBase.Columns("ActualizadoGstock")
        End Sub
    End Class

    Partial Public Class Caja_ArqueoRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning table, cached with its concrete type, through which every property below
        ''' reaches its column.
        ''' </summary>
        Private tableCaja_Arqueo As Caja_ArqueoDataTable

        ''' <summary>
        ''' Called only through the DataRowBuilder passed in by the table. The cast is valid because
        ''' such a row always belongs to the table that built it.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCaja_Arqueo = CType(Me.Table,Caja_ArqueoDataTable)
        End Sub

        ''' <summary>
        ''' Terminal as Decimal. DBNull fails the cast and becomes StrongTypingException. Writing it
        ''' on an attached row may collide with another row's key and throw ConstraintException.
        ''' </summary>
        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_Arqueo.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Caja_Arqueo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_Arqueo.TerminalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Fecha as Date, the second value FindByTerminalFecha searches on. Changing it on an
        ''' attached row changes which key finds the row.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCaja_Arqueo.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'Caja_Arqueo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_Arqueo.FechaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Deposito_T1 as Decimal. It has no IsNull helper, so a caller that may meet DBNull must
        ''' catch StrongTypingException or test the column through IsNull(table.Deposito_T1Column).
        ''' </summary>
        Public Property Deposito_T1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_Arqueo.Deposito_T1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Deposito_T1' in table 'Caja_Arqueo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_Arqueo.Deposito_T1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Deposito_T2, built like Deposito_T1. Each write raises RowChanging and RowChanged on the
        ''' table.
        ''' </summary>
        Public Property Deposito_T2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_Arqueo.Deposito_T2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Deposito_T2' in table 'Caja_Arqueo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_Arqueo.Deposito_T2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Deposito_T3 accessor, Decimal, with the same DBNull rule.
        ''' </summary>
        Public Property Deposito_T3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_Arqueo.Deposito_T3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Deposito_T3' in table 'Caja_Arqueo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_Arqueo.Deposito_T3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Deposito_T4 accessor. The setter stores the Decimal unchanged; no rounding is applied
        ''' here.
        ''' </summary>
        Public Property Deposito_T4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_Arqueo.Deposito_T4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Deposito_T4' in table 'Caja_Arqueo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_Arqueo.Deposito_T4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Deposito_T5, last of the Deposito group exposed on the row.
        ''' </summary>
        Public Property Deposito_T5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_Arqueo.Deposito_T5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Deposito_T5' in table 'Caja_Arqueo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_Arqueo.Deposito_T5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Total_Efectivo_T1 as Decimal. It reads through the cached column object, not by name.
        ''' </summary>
        Public Property Total_Efectivo_T1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_Arqueo.Total_Efectivo_T1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Efectivo_T1' in table 'Caja_Arqueo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_Arqueo.Total_Efectivo_T1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Total_Efectivo_T2 accessor, same pattern.
        ''' </summary>
        Public Property Total_Efectivo_T2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_Arqueo.Total_Efectivo_T2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Efectivo_T2' in table 'Caja_Arqueo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_Arqueo.Total_Efectivo_T2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Total_Efectivo_T3 accessor, same pattern.
        ''' </summary>
        Public Property Total_Efectivo_T3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_Arqueo.Total_Efectivo_T3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Efectivo_T3' in table 'Caja_Arqueo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_Arqueo.Total_Efectivo_T3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Total_Efectivo_T4 accessor. An empty value surfaces as StrongTypingException rather than
        ''' zero.
        ''' </summary>
        Public Property Total_Efectivo_T4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_Arqueo.Total_Efectivo_T4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Efectivo_T4' in table 'Caja_Arqueo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_Arqueo.Total_Efectivo_T4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Total_Efectivo_T5, last of this group exposed on the row.
        ''' </summary>
        Public Property Total_Efectivo_T5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_Arqueo.Total_Efectivo_T5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Efectivo_T5' in table 'Caja_Arqueo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_Arqueo.Total_Efectivo_T5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Estado_Caja as Decimal. The property maps no number to a meaning; callers compare the
        ''' raw value themselves.
        ''' </summary>
        Public Property Estado_Caja() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_Arqueo.Estado_CajaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Estado_Caja' in table 'Caja_Arqueo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_Arqueo.Estado_CajaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Estado_T1 accessor, Decimal, following the same DBNull rule.
        ''' </summary>
        Public Property Estado_T1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_Arqueo.Estado_T1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Estado_T1' in table 'Caja_Arqueo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_Arqueo.Estado_T1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Estado_T2 accessor.
        ''' </summary>
        Public Property Estado_T2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_Arqueo.Estado_T2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Estado_T2' in table 'Caja_Arqueo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_Arqueo.Estado_T2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Estado_T3 accessor.
        ''' </summary>
        Public Property Estado_T3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_Arqueo.Estado_T3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Estado_T3' in table 'Caja_Arqueo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_Arqueo.Estado_T3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Estado_T4 accessor.
        ''' </summary>
        Public Property Estado_T4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_Arqueo.Estado_T4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Estado_T4' in table 'Caja_Arqueo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_Arqueo.Estado_T4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Estado_T5 accessor. Writing it fires the table's change events for this row.
        ''' </summary>
        Public Property Estado_T5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_Arqueo.Estado_T5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Estado_T5' in table 'Caja_Arqueo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_Arqueo.Estado_T5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Fecha_Cierre_Caja as Date. A Date cannot be Nothing in this setter, so clearing the
        ''' column takes a direct DBNull write through the indexer.
        ''' </summary>
        Public Property Fecha_Cierre_Caja() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCaja_Arqueo.Fecha_Cierre_CajaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Cierre_Caja' in table 'Caja_Arqueo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_Arqueo.Fecha_Cierre_CajaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Empleado_Cierre_T1 as Decimal, read and written through the cached column.
        ''' </summary>
        Public Property Empleado_Cierre_T1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_Arqueo.Empleado_Cierre_T1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empleado_Cierre_T1' in table 'Caja_Arqueo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_Arqueo.Empleado_Cierre_T1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Empleado_Cierre_T2 accessor.
        ''' </summary>
        Public Property Empleado_Cierre_T2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_Arqueo.Empleado_Cierre_T2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empleado_Cierre_T2' in table 'Caja_Arqueo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_Arqueo.Empleado_Cierre_T2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Empleado_Cierre_T3 accessor.
        ''' </summary>
        Public Property Empleado_Cierre_T3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_Arqueo.Empleado_Cierre_T3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empleado_Cierre_T3' in table 'Caja_Arqueo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_Arqueo.Empleado_Cierre_T3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Empleado_Cierre_T4 accessor.
        ''' </summary>
        Public Property Empleado_Cierre_T4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_Arqueo.Empleado_Cierre_T4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empleado_Cierre_T4' in table 'Caja_Arqueo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_Arqueo.Empleado_Cierre_T4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Empleado_Cierre_T5 accessor, last of the group on the row.
        ''' </summary>
        Public Property Empleado_Cierre_T5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_Arqueo.Empleado_Cierre_T5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empleado_Cierre_T5' in table 'Caja_Arqueo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_Arqueo.Empleado_Cierre_T5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Turno_Activo as Decimal. Call IsTurno_ActivoNull first when the column may be empty,
        ''' because reading DBNull here throws StrongTypingException.
        ''' </summary>
        Public Property Turno_Activo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_Arqueo.Turno_ActivoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Turno_Activo' in table 'Caja_Arqueo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_Arqueo.Turno_ActivoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when Turno_Activo holds DBNull. Checking this before reading Turno_Activo avoids
        ''' the exception path.
        ''' </summary>
        Public Function IsTurno_ActivoNull() As Boolean
            Return Me.IsNull(Me.tableCaja_Arqueo.Turno_ActivoColumn)
        End Function

        Public Sub SetTurno_ActivoNull()
            ' Stores DBNull in Turno_Activo, which the Decimal setter cannot do. On an attached
            ' row this raises the usual change events and is accepted only if the column allows
            ' DBNull.
            Me(Me.tableCaja_Arqueo.Turno_ActivoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event argument pairing a Caja_ArqueoRow with its DataRowAction, created by the table's OnRow
    ''' overrides and read-only afterwards.
    ''' </summary>
    Public Class Caja_ArqueoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Caja_ArqueoRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Keeps both values as given; nothing is copied or validated.
        ''' </summary>
        Public Sub New(ByVal row As Caja_ArqueoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' The affected row, typed, so handlers can read Terminal or Fecha directly.
        ''' </summary>
        Public ReadOnly Property Row() As Caja_ArqueoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' The action performed on the row, for example Add, Change or Delete.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class Caja_LineasDataTable

        ''' <summary>
        ''' Typed row events for Caja_Lineas, raised from the OnRow overrides below after the base
        ''' events.
        ''' </summary>
        Public Event Caja_LineasRowChanged As Caja_LineasRowChangeEventHandler

        Public Event Caja_LineasRowDeleting As Caja_LineasRowChangeEventHandler

        Public Event Caja_LineasRowDeleted As Caja_LineasRowChangeEventHandler

        ''' <summary>
        ''' Adds an already built row. A row from another table, or one already present, is rejected
        ''' with ArgumentException.
        ''' </summary>
        Public Overloads Sub AddCaja_LineasRow(ByVal row As Caja_LineasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates a row, fills all 15 columns in one step, adds it and returns it. Terminal, Fecha
        ''' and Linea are checked against the table's unique key at Rows.Add.
        ''' </summary>
        Public Overloads Function AddCaja_LineasRow(ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Linea As Decimal, ByVal Turno As Decimal, ByVal FormaPago As Decimal, ByVal Desc_FormaPago As String, ByVal Num_Concepto As Decimal, ByVal Concepto As String, ByVal Entrada_Salida As Decimal, ByVal Importe_Entrada As Decimal, ByVal Importe_Salida As Decimal, ByVal Desglose As Boolean, ByVal Num_Impresiones As Decimal, ByVal Empleado As Decimal, ByVal CRC As Integer) As Caja_LineasRow
            Dim rowCaja_LineasRow As Caja_LineasRow = CType(Me.NewRow,Caja_LineasRow)
            ' Ordinals follow InitClass: Terminal 0, Fecha 1, Linea 2, Turno 3, FormaPago 4 and so
            ' on up to CRC at 14. Example: passing Linea 7 and Importe_Entrada 12.50 stores them
            ' at ordinals 2 and 9.
            Dim columnValuesArray() As Object = New Object() {Terminal, Fecha, Linea, Turno, FormaPago, Desc_FormaPago, Num_Concepto, Concepto, Entrada_Salida, Importe_Entrada, Importe_Salida, Desglose, Num_Impresiones, Empleado, CRC}
            rowCaja_LineasRow.ItemArray = columnValuesArray
            ' With EnforceConstraints on, a second call with Terminal 3, the same Fecha and Linea
            ' 7 throws ConstraintException here and the new row is not added.
            Me.Rows.Add(rowCaja_LineasRow)
            Return rowCaja_LineasRow
        End Function

        ''' <summary>
        ''' Wraps Rows.Find with the three values in the order shown and casts the result. It
        ''' returns Nothing when no row matches.
        ''' </summary>
        Public Function FindByFechaLineaTerminal(ByVal Fecha As Date, ByVal Linea As Decimal, ByVal Terminal As Decimal) As Caja_LineasRow
            Return CType(Me.Rows.Find(New Object() {Fecha, Linea, Terminal}),Caja_LineasRow)
        End Function

        ''' <summary>
        ''' Clones the schema without rows through CreateInstance, then rebinds the copy's column
        ''' fields so its typed rows read the copy's own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Caja_LineasDataTable = CType(MyBase.Clone,Caja_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base DataTable create a Caja_LineasDataTable whenever it needs a new instance
        ''' of this table.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Caja_LineasDataTable()
        End Function

        ''' <summary>
        ''' Re-reads all 15 column fields by name. A column missing from the table leaves its field
        ''' Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnTurno = MyBase.Columns("Turno")
            Me.columnFormaPago = MyBase.Columns("FormaPago")
            Me.columnDesc_FormaPago = MyBase.Columns("Desc_FormaPago")
            Me.columnNum_Concepto = MyBase.Columns("Num_Concepto")
            Me.columnConcepto = MyBase.Columns("Concepto")
            Me.columnEntrada_Salida = MyBase.Columns("Entrada_Salida")
            Me.columnImporte_Entrada = MyBase.Columns("Importe_Entrada")
            Me.columnImporte_Salida = MyBase.Columns("Importe_Salida")
            Me.columnDesglose = MyBase.Columns("Desglose")
            Me.columnNum_Impresiones = MyBase.Columns("Num_Impresiones")
            Me.columnEmpleado = MyBase.Columns("Empleado")
            Me.columnCRC = MyBase.Columns("CRC")
        End Sub

        ''' <summary>
        ''' Creates the 15 columns in a fixed order, then declares the primary key and the non-null
        ''' columns. That order is what the ItemArray in AddCaja_LineasRow depends on.
        ''' </summary>
        Private Sub InitClass()
            ' Each column is an element-mapped DataColumn without an expression, so its value is
            ' stored and written as a child element in XML, never computed.
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnTurno = New Global.System.Data.DataColumn("Turno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTurno)
            Me.columnFormaPago = New Global.System.Data.DataColumn("FormaPago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaPago)
            Me.columnDesc_FormaPago = New Global.System.Data.DataColumn("Desc_FormaPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_FormaPago)
            Me.columnNum_Concepto = New Global.System.Data.DataColumn("Num_Concepto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Concepto)
            Me.columnConcepto = New Global.System.Data.DataColumn("Concepto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConcepto)
            Me.columnEntrada_Salida = New Global.System.Data.DataColumn("Entrada_Salida", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntrada_Salida)
            Me.columnImporte_Entrada = New Global.System.Data.DataColumn("Importe_Entrada", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Entrada)
            Me.columnImporte_Salida = New Global.System.Data.DataColumn("Importe_Salida", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Salida)
            ' Desglose is the only Boolean column; the getter below turns DBNull into
            ' StrongTypingException like the Decimal columns.
            Me.columnDesglose = New Global.System.Data.DataColumn("Desglose", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesglose)
            Me.columnNum_Impresiones = New Global.System.Data.DataColumn("Num_Impresiones", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Impresiones)
            Me.columnEmpleado = New Global.System.Data.DataColumn("Empleado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado)
            ' CRC is an Integer column, unlike the Decimal numeric columns, so values passed to it
            ' must fit Integer.
            Me.columnCRC = New Global.System.Data.DataColumn("CRC", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRC)
            ' The third argument True makes this unique constraint the primary key over Terminal,
            ' Fecha and Linea in that order. Duplicate combinations are rejected.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTerminal, Me.columnFecha, Me.columnLinea}, true))
            ' Fecha, Linea and Terminal reject DBNull, so a row missing any of them fails at
            ' Rows.Add with NoNullAllowedException.
            Me.columnFecha.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
            Me.columnTerminal.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Returns a new detached row with this table's columns. It joins the table only when
        ''' passed to AddCaja_LineasRow or Rows.Add.
        ''' </summary>
        Public Function NewCaja_LineasRow() As Caja_LineasRow
            Return CType(Me.NewRow,Caja_LineasRow)
        End Function

        ''' <summary>
        ''' The base NewRow calls this override, which is why the casts to Caja_LineasRow elsewhere
        ''' succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Caja_LineasRow(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to the base DataTable so row arrays it creates use that
        ''' type.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Caja_LineasRow)
        End Function

        ''' <summary>
        ''' Base event first, then the typed event with the cast row and the same action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Caja_LineasRowChanged(Me, New Caja_LineasRowChangeEvent(CType(e.Row,Caja_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before a change is applied; an exception from any handler cancels the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Caja_LineasRowChanging(Me, New Caja_LineasRowChangeEvent(CType(e.Row,Caja_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' For a row that existed before the deletion, its current values are no longer readable;
        ''' handlers must use the Original version.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Caja_LineasRowDeleted(Me, New Caja_LineasRowChangeEvent(CType(e.Row,Caja_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised while the row's values are still readable, before its state becomes Deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Caja_LineasRowDeleting(Me, New Caja_LineasRowChangeEvent(CType(e.Row,Caja_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright, as Delete plus AcceptChanges, so no deletion remains pending
        ''' for an adapter to send.
        ''' </summary>
        Public Sub RemoveCaja_LineasRow(ByVal row As Caja_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Caja_LineasRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed owner table, cached at construction for column access.
        ''' </summary>
        Private tableCaja_Lineas As Caja_LineasDataTable

        ''' <summary>
        ''' Built only from the DataRowBuilder supplied by Caja_LineasDataTable.NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCaja_Lineas = CType(Me.Table,Caja_LineasDataTable)
        End Sub

        ''' <summary>
        ''' Terminal as Decimal. The column rejects DBNull inside the table, so the exception path
        ''' is reached only on a detached row never assigned a Terminal.
        ''' </summary>
        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_Lineas.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Caja_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_Lineas.TerminalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Fecha as Date, part of the primary key. Changing it on an attached row may throw
        ''' ConstraintException if it collides with another row's key.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCaja_Lineas.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'Caja_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_Lineas.FechaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Linea as Decimal, the third key column, under the same collision rule as Fecha.
        ''' </summary>
        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_Lineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Caja_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_Lineas.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Turno as Decimal. This column allows DBNull, so reading it may raise
        ''' StrongTypingException.
        ''' </summary>
        Public Property Turno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_Lineas.TurnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Turno' in table 'Caja_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_Lineas.TurnoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FormaPago as Decimal, at ordinal 4 of the table.
        ''' </summary>
        Public Property FormaPago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_Lineas.FormaPagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FormaPago' in table 'Caja_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_Lineas.FormaPagoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Desc_FormaPago as String. DBNull cannot be converted to String here, so an empty column
        ''' raises StrongTypingException rather than returning Nothing.
        ''' </summary>
        Public Property Desc_FormaPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableCaja_Lineas.Desc_FormaPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_FormaPago' in table 'Caja_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_Lineas.Desc_FormaPagoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Num_Concepto as Decimal with the same DBNull rule.
        ''' </summary>
        Public Property Num_Concepto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_Lineas.Num_ConceptoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Concepto' in table 'Caja_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_Lineas.Num_ConceptoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Concepto as String. Like Desc_FormaPago, an empty column throws rather than returning
        ''' Nothing.
        ''' </summary>
        Public Property Concepto() As String
            Get
                Try 
                    Return CType(Me(Me.tableCaja_Lineas.ConceptoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Concepto' in table 'Caja_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_Lineas.ConceptoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Entrada_Salida as Decimal; the property applies no meaning to its value.
        ''' </summary>
        Public Property Entrada_Salida() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_Lineas.Entrada_SalidaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Entrada_Salida' in table 'Caja_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_Lineas.Entrada_SalidaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Importe_Entrada as Decimal. The value is stored unchanged, without rounding.
        ''' </summary>
        Public Property Importe_Entrada() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_Lineas.Importe_EntradaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_Entrada' in table 'Caja_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_Lineas.Importe_EntradaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Importe_Salida as Decimal, kept apart from Importe_Entrada with no total computed here.
        ''' </summary>
        Public Property Importe_Salida() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_Lineas.Importe_SalidaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_Salida' in table 'Caja_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_Lineas.Importe_SalidaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Desglose as Boolean. An empty column throws StrongTypingException instead of reading as
        ''' False.
        ''' </summary>
        Public Property Desglose() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCaja_Lineas.DesgloseColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desglose' in table 'Caja_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_Lineas.DesgloseColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Num_Impresiones as Decimal; the setter does not increment it, it simply stores what it
        ''' is given.
        ''' </summary>
        Public Property Num_Impresiones() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_Lineas.Num_ImpresionesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Impresiones' in table 'Caja_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_Lineas.Num_ImpresionesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Empleado as Decimal with the same DBNull rule.
        ''' </summary>
        Public Property Empleado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_Lineas.EmpleadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empleado' in table 'Caja_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_Lineas.EmpleadoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CRC as Integer. The property only stores and returns it; nothing in this class computes
        ''' or checks it.
        ''' </summary>
        Public Property CRC() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCaja_Lineas.CRCColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CRC' in table 'Caja_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_Lineas.CRCColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' On a row inside the table this is False, because Terminal rejects DBNull there. It can
        ''' be True on a row from NewCaja_LineasRow before Terminal is assigned.
        ''' </summary>
        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableCaja_Lineas.TerminalColumn)
        End Function

        ''' <summary>
        ''' Same rule as IsTerminalNull: Fecha is non-null once the row has been added, so True
        ''' means a detached row without a Fecha yet.
        ''' </summary>
        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableCaja_Lineas.FechaColumn)
        End Function
    End Class

    ''' <summary>
    ''' Event argument pairing a Caja_LineasRow with its DataRowAction, read-only after
    ''' construction.
    ''' </summary>
    Public Class Caja_LineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Caja_LineasRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the row and action exactly as passed by the table's OnRow overrides.
        ''' </summary>
        Public Sub New(ByVal row As Caja_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' The affected row, typed as Caja_LineasRow.
        ''' </summary>
        Public ReadOnly Property Row() As Caja_LineasRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' The action applied, such as Add, Change, Delete, Commit or Rollback.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class Caja_SubLineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Caja_SubLineasRow)

        ''' <summary>
        ''' Column fields for Caja_SubLineas. Because the table derives from TypedTableBase(Of
        ''' Caja_SubLineasRow), For Each over it yields typed rows directly. Terminal, Fecha, Linea
        ''' and SubLinea form the primary key.
        ''' </summary>
        Private columnTerminal As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnSubLinea As Global.System.Data.DataColumn

        Private columnTurno As Global.System.Data.DataColumn

        ''' <summary>
        ''' DescripcionFP and Descripcion are separate String columns; only Descripcion has an
        ''' IsNull helper on the row.
        ''' </summary>
        Private columnDescripcionFP As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnImporte As Global.System.Data.DataColumn

        Private columnCod_Cliente As Global.System.Data.DataColumn

        Private columnTipo_Documento As Global.System.Data.DataColumn

        ''' <summary>
        ''' Two Boolean flags follow, FechaDocumento_Igual_FechaApunte and EnviadoXfusion. Both
        ''' allow DBNull and have IsNull and SetNull helpers.
        ''' </summary>
        Private columnFechaDocumento_Igual_FechaApunte As Global.System.Data.DataColumn

        Private columnEnviadoXfusion As Global.System.Data.DataColumn

        Private columnCRC As Global.System.Data.DataColumn

        Private columnEmpleado As Global.System.Data.DataColumn

        Private columnFormaPago As Global.System.Data.DataColumn

        ''' <summary>
        ''' SerieTpv and Num_Documento are String columns, while NumeroDoc between them is Decimal.
        ''' </summary>
        Private columnSerieTpv As Global.System.Data.DataColumn

        Private columnNumeroDoc As Global.System.Data.DataColumn

        Private columnNum_Documento As Global.System.Data.DataColumn

        ''' <summary>
        ''' Creates the table as "Caja_SubLineas", the name DsCaja.InitVars uses. Setup runs inside
        ''' BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Caja_SubLineas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies table-level settings from a table that belongs to a DataSet, skipping those equal
        ''' to the owning set's. It copies no columns, rows or constraints.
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
        ''' Column accessors for Caja_SubLineas, each returning its cached field, which stays
        ''' Nothing until InitClass or InitVars runs.
        ''' </summary>
        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        ''' <summary>
        ''' SubLinea is the fourth key column, the one that lets several rows share one Terminal,
        ''' Fecha and Linea.
        ''' </summary>
        Public ReadOnly Property SubLineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubLinea
            End Get
        End Property

        Public ReadOnly Property TurnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTurno
            End Get
        End Property

        Public ReadOnly Property DescripcionFPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcionFP
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte
            End Get
        End Property

        Public ReadOnly Property Cod_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Cliente
            End Get
        End Property

        Public ReadOnly Property Tipo_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Documento
            End Get
        End Property

        Public ReadOnly Property FechaDocumento_Igual_FechaApunteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaDocumento_Igual_FechaApunte
            End Get
        End Property

        Public ReadOnly Property EnviadoXfusionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnviadoXfusion
            End Get
        End Property

        Public ReadOnly Property CRCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCRC
            End Get
        End Property

        Public ReadOnly Property EmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado
            End Get
        End Property

        Public ReadOnly Property FormaPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaPago
            End Get
        End Property

        Public ReadOnly Property SerieTpvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerieTpv
            End Get
        End Property

        Public ReadOnly Property NumeroDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroDoc
            End Get
        End Property

        Public ReadOnly Property Num_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Documento
            End Get
        End Property

        ''' <summary>
        ''' Shortcut for Rows.Count, hidden from property grids.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Returns row i as Caja_SubLineasRow. An out-of-range index throws
        ''' IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Caja_SubLineasRow
            Get
                Return CType(Me.Rows(index),Caja_SubLineasRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed row events for Caja_SubLineas, raised after the matching base DataTable events.
        ''' </summary>
        Public Event Caja_SubLineasRowChanging As Caja_SubLineasRowChangeEventHandler

        Public Event Caja_SubLineasRowChanged As Caja_SubLineasRowChangeEventHandler

        Public Event Caja_SubLineasRowDeleting As Caja_SubLineasRowChangeEventHandler

        Public Event Caja_SubLineasRowDeleted As Caja_SubLineasRowChangeEventHandler

        ''' <summary>
        ''' Adds an existing row. Rows from other tables or duplicates are rejected with
        ''' ArgumentException, and the key is checked at this point.
        ''' </summary>
        Public Overloads Sub AddCaja_SubLineasRow(ByVal row As Caja_SubLineasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and adds a row with all 18 values, returning it once attached. A
        ''' duplicate of Terminal, Fecha, Linea and SubLinea throws and adds nothing.
        ''' </summary>
        Public Overloads Function AddCaja_SubLineasRow(ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Linea As Decimal, ByVal SubLinea As Decimal, ByVal Turno As Decimal, ByVal DescripcionFP As String, ByVal Descripcion As String, ByVal Importe As Decimal, ByVal Cod_Cliente As Decimal, ByVal Tipo_Documento As Decimal, ByVal FechaDocumento_Igual_FechaApunte As Boolean, ByVal EnviadoXfusion As Boolean, ByVal CRC As Integer, ByVal Empleado As Decimal, ByVal FormaPago As Decimal, ByVal SerieTpv As String, ByVal NumeroDoc As Decimal, ByVal Num_Documento As String) As Caja_SubLineasRow
            Dim rowCaja_SubLineasRow As Caja_SubLineasRow = CType(Me.NewRow,Caja_SubLineasRow)
            ' Values go to ordinals 0 to 17 in InitClass order. Example: SubLinea at ordinal 3,
            ' Importe at 7, EnviadoXfusion at 11 and Num_Documento at 17.
            Dim columnValuesArray() As Object = New Object() {Terminal, Fecha, Linea, SubLinea, Turno, DescripcionFP, Descripcion, Importe, Cod_Cliente, Tipo_Documento, FechaDocumento_Igual_FechaApunte, EnviadoXfusion, CRC, Empleado, FormaPago, SerieTpv, NumeroDoc, Num_Documento}
            rowCaja_SubLineasRow.ItemArray = columnValuesArray
            ' Constraints are checked here. Two rows that differ only in SubLinea, such as 1 and
            ' 2, are both accepted.
            Me.Rows.Add(rowCaja_SubLineasRow)
            Return rowCaja_SubLineasRow
        End Function

        ''' <summary>
        ''' Wraps Rows.Find with the four values in the order shown and returns Nothing when no row
        ''' matches.
        ''' </summary>
        Public Function FindByFechaLineaSubLineaTerminal(ByVal Fecha As Date, ByVal Linea As Decimal, ByVal SubLinea As Decimal, ByVal Terminal As Decimal) As Caja_SubLineasRow
            Return CType(Me.Rows.Find(New Object() {Fecha, Linea, SubLinea, Terminal}),Caja_SubLineasRow)
        End Function

        ''' <summary>
        ''' Clones the schema without rows, then rebinds the copy's column fields to its own
        ''' columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Caja_SubLineasDataTable = CType(MyBase.Clone,Caja_SubLineasDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base DataTable create a Caja_SubLineasDataTable whenever it needs a new
        ''' instance.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Caja_SubLineasDataTable()
        End Function

        ''' <summary>
        ''' Re-reads all 18 column fields by name; a missing column leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnSubLinea = MyBase.Columns("SubLinea")
            Me.columnTurno = MyBase.Columns("Turno")
            Me.columnDescripcionFP = MyBase.Columns("DescripcionFP")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnImporte = MyBase.Columns("Importe")
            Me.columnCod_Cliente = MyBase.Columns("Cod_Cliente")
            Me.columnTipo_Documento = MyBase.Columns("Tipo_Documento")
            Me.columnFechaDocumento_Igual_FechaApunte = MyBase.Columns("FechaDocumento_Igual_FechaApunte")
            Me.columnEnviadoXfusion = MyBase.Columns("EnviadoXfusion")
            Me.columnCRC = MyBase.Columns("CRC")
            Me.columnEmpleado = MyBase.Columns("Empleado")
            Me.columnFormaPago = MyBase.Columns("FormaPago")
            Me.columnSerieTpv = MyBase.Columns("SerieTpv")
            Me.columnNumeroDoc = MyBase.Columns("NumeroDoc")
            Me.columnNum_Documento = MyBase.Columns("Num_Documento")
        End Sub

        ''' <summary>
        ''' Creates the 18 columns in the order the ItemArray in AddCaja_SubLineasRow relies on,
        ''' then the four-column primary key and the non-null rules.
        ''' </summary>
        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnSubLinea = New Global.System.Data.DataColumn("SubLinea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubLinea)
            Me.columnTurno = New Global.System.Data.DataColumn("Turno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTurno)
            Me.columnDescripcionFP = New Global.System.Data.DataColumn("DescripcionFP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcionFP)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnImporte = New Global.System.Data.DataColumn("Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte)
            Me.columnCod_Cliente = New Global.System.Data.DataColumn("Cod_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Cliente)
            Me.columnTipo_Documento = New Global.System.Data.DataColumn("Tipo_Documento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Documento)
            Me.columnFechaDocumento_Igual_FechaApunte = New Global.System.Data.DataColumn("FechaDocumento_Igual_FechaApunte", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaDocumento_Igual_FechaApunte)
            Me.columnEnviadoXfusion = New Global.System.Data.DataColumn("EnviadoXfusion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnviadoXfusion)
            Me.columnCRC = New Global.System.Data.DataColumn("CRC", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCRC)
            Me.columnEmpleado = New Global.System.Data.DataColumn("Empleado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado)
            Me.columnFormaPago = New Global.System.Data.DataColumn("FormaPago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaPago)
            Me.columnSerieTpv = New Global.System.Data.DataColumn("SerieTpv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerieTpv)
            Me.columnNumeroDoc = New Global.System.Data.DataColumn("NumeroDoc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroDoc)
            Me.columnNum_Documento = New Global.System.Data.DataColumn("Num_Documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Documento)
            ' The True argument makes this the primary key over Terminal, Fecha, Linea and
            ' SubLinea in that order.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTerminal, Me.columnFecha, Me.columnLinea, Me.columnSubLinea}, true))
            ' The four key columns reject DBNull. Every other column accepts it, which is why
            ' several row properties have IsNull helpers.
            Me.columnFecha.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
            Me.columnSubLinea.AllowDBNull = false
            Me.columnTerminal.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Returns a detached typed row; it joins the table only when added.
        ''' </summary>
        Public Function NewCaja_SubLineasRow() As Caja_SubLineasRow
            Return CType(Me.NewRow,Caja_SubLineasRow)
        End Function

        ''' <summary>
        ''' Called by the base NewRow; it guarantees the casts to Caja_SubLineasRow succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Caja_SubLineasRow(builder)
        End Function

        ''' <summary>
        ''' Reports the row class to the base DataTable for typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Caja_SubLineasRow)
        End Function

        ''' <summary>
        ''' Base event first, then the typed event with the cast row and action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Caja_SubLineasRowChanged(Me, New Caja_SubLineasRowChangeEvent(CType(e.Row,Caja_SubLineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before a change; an exception from a handler stops the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Caja_SubLineasRowChanging(Me, New Caja_SubLineasRowChangeEvent(CType(e.Row,Caja_SubLineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' For a row that existed before the deletion, handlers must read the Original version,
        ''' because current values are gone.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Caja_SubLineasRowDeleted(Me, New Caja_SubLineasRowChangeEvent(CType(e.Row,Caja_SubLineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised while the row's values are still readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Caja_SubLineasRowDeleting(Me, New Caja_SubLineasRowChangeEvent(CType(e.Row,Caja_SubLineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright, without leaving a pending deletion for an adapter.
        ''' </summary>
        Public Sub RemoveCaja_SubLineasRow(ByVal row As Caja_SubLineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Caja_SubLineasRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed owner table, cached for column access.
        ''' </summary>
        Private tableCaja_SubLineas As Caja_SubLineasDataTable

        ''' <summary>
        ''' Built only from the DataRowBuilder supplied by the table's NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCaja_SubLineas = CType(Me.Table,Caja_SubLineasDataTable)
        End Sub

        ''' <summary>
        ''' Terminal as Decimal, a key column, so writes on an attached row can collide with another
        ''' row's key.
        ''' </summary>
        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_SubLineas.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Caja_SubLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_SubLineas.TerminalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Fecha as Date, also a key column.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCaja_SubLineas.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'Caja_SubLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_SubLineas.FechaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Linea as Decimal, third key column.
        ''' </summary>
        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_SubLineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Caja_SubLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_SubLineas.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' SubLinea as Decimal, fourth key column. Changing it on an attached row to a value
        ''' already used under the same Terminal, Fecha and Linea throws ConstraintException.
        ''' </summary>
        Public Property SubLinea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_SubLineas.SubLineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubLinea' in table 'Caja_SubLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_SubLineas.SubLineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Turno as Decimal; this column accepts DBNull, which the getter turns into
        ''' StrongTypingException.
        ''' </summary>
        Public Property Turno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_SubLineas.TurnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Turno' in table 'Caja_SubLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_SubLineas.TurnoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' DescripcionFP as String. An empty column throws rather than returning Nothing, and there
        ''' is no IsNull helper for it.
        ''' </summary>
        Public Property DescripcionFP() As String
            Get
                Try 
                    Return CType(Me(Me.tableCaja_SubLineas.DescripcionFPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescripcionFP' in table 'Caja_SubLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_SubLineas.DescripcionFPColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Descripcion as String. Test IsDescripcionNull first, because a DBNull value throws
        ''' StrongTypingException.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableCaja_SubLineas.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Caja_SubLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_SubLineas.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Importe as Decimal, stored unchanged.
        ''' </summary>
        Public Property Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_SubLineas.ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe' in table 'Caja_SubLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_SubLineas.ImporteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Cod_Cliente as Decimal with the same DBNull rule.
        ''' </summary>
        Public Property Cod_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_SubLineas.Cod_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Cliente' in table 'Caja_SubLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_SubLineas.Cod_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tipo_Documento as Decimal; no meaning is given to its values here.
        ''' </summary>
        Public Property Tipo_Documento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_SubLineas.Tipo_DocumentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Documento' in table 'Caja_SubLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_SubLineas.Tipo_DocumentoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CRC as Integer; only stored and returned, never computed in this class.
        ''' </summary>
        Public Property CRC() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCaja_SubLineas.CRCColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CRC' in table 'Caja_SubLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_SubLineas.CRCColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Empleado as Decimal.
        ''' </summary>
        Public Property Empleado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_SubLineas.EmpleadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empleado' in table 'Caja_SubLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_SubLineas.EmpleadoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FormaPago as Decimal.
        ''' </summary>
        Public Property FormaPago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_SubLineas.FormaPagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FormaPago' in table 'Caja_SubLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_SubLineas.FormaPagoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' SerieTpv as String; an empty column throws instead of returning Nothing.
        ''' </summary>
        Public Property SerieTpv() As String
            Get
                Try 
                    Return CType(Me(Me.tableCaja_SubLineas.SerieTpvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerieTpv' in table 'Caja_SubLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_SubLineas.SerieTpvColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' NumeroDoc as Decimal, a separate column from the String Num_Documento.
        ''' </summary>
        Public Property NumeroDoc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_SubLineas.NumeroDocColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumeroDoc' in table 'Caja_SubLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_SubLineas.NumeroDocColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Num_Documento as String, the last column at ordinal 17.
        ''' </summary>
        Public Property Num_Documento() As String
            Get
                Try 
                    Return CType(Me(Me.tableCaja_SubLineas.Num_DocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Documento' in table 'Caja_SubLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_SubLineas.Num_DocumentoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' False for any row inside the table, since Terminal rejects DBNull there. It can be True
        ''' on a detached row before Terminal is assigned.
        ''' </summary>
        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableCaja_SubLineas.TerminalColumn)
        End Function

        ''' <summary>
        ''' Same rule as IsTerminalNull, applied to the non-null Fecha key column.
        ''' </summary>
        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableCaja_SubLineas.FechaColumn)
        End Function

        ''' <summary>
        ''' Descripcion accepts DBNull, so this is the check to make before reading Descripcion.
        ''' </summary>
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableCaja_SubLineas.DescripcionColumn)
        End Function

        ''' <summary>
        ''' Boolean flag. An empty column throws StrongTypingException rather than reading as False,
        ''' so test IsFechaDocumento_Igual_FechaApunteNull first.
        ''' </summary>
        Public Property FechaDocumento_Igual_FechaApunte() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCaja_SubLineas.FechaDocumento_Igual_FechaApunteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FechaDocumento_Igual_FechaApunte' in table 'Caja_SubLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_SubLineas.FechaDocumento_Igual_FechaApunteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean flag with the same DBNull rule; the paired IsNull and SetNull helpers follow
        ''' below.
        ''' </summary>
        Public Property EnviadoXfusion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCaja_SubLineas.EnviadoXfusionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnviadoXfusion' in table 'Caja_SubLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_SubLineas.EnviadoXfusionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when the flag holds DBNull, meaning neither True nor False is stored.
        ''' </summary>
        Public Function IsFechaDocumento_Igual_FechaApunteNull() As Boolean
            Return Me.IsNull(Me.tableCaja_SubLineas.FechaDocumento_Igual_FechaApunteColumn)
        End Function

        Public Sub SetFechaDocumento_Igual_FechaApunteNull()
            ' Writes DBNull, which the Boolean setter cannot do. The column allows it, so this
            ' succeeds on attached rows and raises change events.
            Me(Me.tableCaja_SubLineas.FechaDocumento_Igual_FechaApunteColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when EnviadoXfusion holds DBNull.
        ''' </summary>
        Public Function IsEnviadoXfusionNull() As Boolean
            Return Me.IsNull(Me.tableCaja_SubLineas.EnviadoXfusionColumn)
        End Function

        Public Sub SetEnviadoXfusionNull()
            ' Clears EnviadoXfusion to DBNull, allowed because the column was never made non-null.
            Me(Me.tableCaja_SubLineas.EnviadoXfusionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event argument pairing a Caja_SubLineasRow with its action, read-only after construction.
    ''' </summary>
    Public Class Caja_SubLineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Caja_SubLineasRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the pair as given by the table's OnRow overrides.
        ''' </summary>
        Public Sub New(ByVal row As Caja_SubLineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' The affected row, typed as Caja_SubLineasRow.
        ''' </summary>
        Public ReadOnly Property Row() As Caja_SubLineasRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' The action applied to the row, such as Add, Change or Delete.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class Caja_LineasArqueoDataTable
        Inherits Global.System.Data.TypedTableBase(Of Caja_LineasArqueoRow)

        ''' <summary>
        ''' Column fields for Caja_LineasArqueo. The table derives from TypedTableBase(Of
        ''' Caja_LineasArqueoRow), so iterating it yields typed rows.
        ''' </summary>
        Private columnTerminal As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnTurno As Global.System.Data.DataColumn

        Private columnFormaPago As Global.System.Data.DataColumn

        ''' <summary>
        ''' Importe is the sixth and last column and the only one holding an amount.
        ''' </summary>
        Private columnImporte As Global.System.Data.DataColumn

        ''' <summary>
        ''' Creates the table as "Caja_LineasArqueo", the name DsCaja.InitVars searches for. Setup
        ''' runs inside BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Caja_LineasArqueo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Column accessors returning the cached fields, valid once InitClass or InitVars has run.
        ''' </summary>
        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property TurnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTurno
            End Get
        End Property

        Public ReadOnly Property FormaPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaPago
            End Get
        End Property

        Public ReadOnly Property ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte
            End Get
        End Property

        ''' <summary>
        ''' Shortcut for Rows.Count, hidden from property grids.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Returns row i as Caja_LineasArqueoRow. An out-of-range index throws
        ''' IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Caja_LineasArqueoRow
            Get
                Return CType(Me.Rows(index),Caja_LineasArqueoRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed row events, raised after the matching base DataTable events.
        ''' </summary>
        Public Event Caja_LineasArqueoRowChanging As Caja_LineasArqueoRowChangeEventHandler

        Public Event Caja_LineasArqueoRowChanged As Caja_LineasArqueoRowChangeEventHandler

        Public Event Caja_LineasArqueoRowDeleting As Caja_LineasArqueoRowChangeEventHandler

        Public Event Caja_LineasArqueoRowDeleted As Caja_LineasArqueoRowChangeEventHandler

        ''' <summary>
        ''' Adds an existing row. Rows from other tables or duplicates are rejected with
        ''' ArgumentException.
        ''' </summary>
        Public Overloads Sub AddCaja_LineasArqueoRow(ByVal row As Caja_LineasArqueoRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and adds a row from six values and returns it. Example: (3, f, 7, 1, 2,
        ''' 12.50) stores Terminal 3, Linea 7, Turno 1, FormaPago 2 and Importe 12.50.
        ''' </summary>
        Public Overloads Function AddCaja_LineasArqueoRow(ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Linea As Decimal, ByVal Turno As Decimal, ByVal FormaPago As Decimal, ByVal Importe As Decimal) As Caja_LineasArqueoRow
            Dim rowCaja_LineasArqueoRow As Caja_LineasArqueoRow = CType(Me.NewRow,Caja_LineasArqueoRow)
            ' Values are applied by ordinal, matching InitClass: Terminal 0, Fecha 1, Linea 2,
            ' Turno 3, FormaPago 4, Importe 5.
            Dim columnValuesArray() As Object = New Object() {Terminal, Fecha, Linea, Turno, FormaPago, Importe}
            rowCaja_LineasArqueoRow.ItemArray = columnValuesArray
            ' A second row with the same Terminal, Fecha and Linea throws ConstraintException here
            ' and is not added.
            Me.Rows.Add(rowCaja_LineasArqueoRow)
            Return rowCaja_LineasArqueoRow
        End Function

        ''' <summary>
        ''' Clones the schema without rows, then rebinds the copy's column fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Caja_LineasArqueoDataTable = CType(MyBase.Clone,Caja_LineasArqueoDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base DataTable create a Caja_LineasArqueoDataTable when it needs a new
        ''' instance.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Caja_LineasArqueoDataTable()
        End Function

        ''' <summary>
        ''' Re-reads the six column fields by name; a missing column leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnTurno = MyBase.Columns("Turno")
            Me.columnFormaPago = MyBase.Columns("FormaPago")
            Me.columnImporte = MyBase.Columns("Importe")
        End Sub

        ''' <summary>
        ''' Creates the six columns in ItemArray order, then the primary key over Terminal, Fecha
        ''' and Linea and their non-null rules.
        ''' </summary>
        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnTurno = New Global.System.Data.DataColumn("Turno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTurno)
            Me.columnFormaPago = New Global.System.Data.DataColumn("FormaPago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaPago)
            Me.columnImporte = New Global.System.Data.DataColumn("Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte)
            ' The True argument makes this the primary key. Rows may repeat Turno or FormaPago but
            ' not the key combination.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTerminal, Me.columnFecha, Me.columnLinea}, true))
            ' The three key columns reject DBNull, so a row added without any of them throws
            ' NoNullAllowedException.
            Me.columnTerminal.AllowDBNull = false
            Me.columnFecha.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Returns a detached typed row that joins the table only when added.
        ''' </summary>
        Public Function NewCaja_LineasArqueoRow() As Caja_LineasArqueoRow
            Return CType(Me.NewRow,Caja_LineasArqueoRow)
        End Function

        ''' <summary>
        ''' Called by the base NewRow; this is why the typed casts in this table succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Caja_LineasArqueoRow(builder)
        End Function

        ''' <summary>
        ''' Reports the row class to the base DataTable for typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Caja_LineasArqueoRow)
        End Function

        ''' <summary>
        ''' Base event first, then the typed event with the cast row and the same action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Caja_LineasArqueoRowChanged(Me, New Caja_LineasArqueoRowChangeEvent(CType(e.Row,Caja_LineasArqueoRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before a change; an exception from a handler stops it.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Caja_LineasArqueoRowChanging(Me, New Caja_LineasArqueoRowChangeEvent(CType(e.Row,Caja_LineasArqueoRow), e.Action))
        End Sub

        ''' <summary>
        ''' For a row that existed before the deletion, current values are gone; handlers must read
        ''' the Original version.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Caja_LineasArqueoRowDeleted(Me, New Caja_LineasArqueoRowChangeEvent(CType(e.Row,Caja_LineasArqueoRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised while the row's values are still readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Caja_LineasArqueoRowDeleting(Me, New Caja_LineasArqueoRowChangeEvent(CType(e.Row,Caja_LineasArqueoRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright, as Delete plus AcceptChanges, so no deletion stays pending for
        ''' an adapter.
        ''' </summary>
        Public Sub RemoveCaja_LineasArqueoRow(ByVal row As Caja_LineasArqueoRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Caja_LineasArqueoRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed owner table, cached for column access.
        ''' </summary>
        Private tableCaja_LineasArqueo As Caja_LineasArqueoDataTable

        ''' <summary>
        ''' Built only from the DataRowBuilder supplied by the table's NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCaja_LineasArqueo = CType(Me.Table,Caja_LineasArqueoDataTable)
        End Sub

        ''' <summary>
        ''' Terminal as Decimal, a key column. Inside the table it is never DBNull, so the exception
        ''' path concerns detached rows only.
        ''' </summary>
        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_LineasArqueo.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Caja_LineasArqueo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_LineasArqueo.TerminalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Fecha as Date, second key column; writes on an attached row can collide with another
        ''' row's key.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCaja_LineasArqueo.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'Caja_LineasArqueo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_LineasArqueo.FechaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Linea as Decimal, third key column.
        ''' </summary>
        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_LineasArqueo.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Caja_LineasArqueo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_LineasArqueo.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Turno as Decimal; this column accepts DBNull, which the getter reports as
        ''' StrongTypingException.
        ''' </summary>
        Public Property Turno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_LineasArqueo.TurnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Turno' in table 'Caja_LineasArqueo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_LineasArqueo.TurnoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' FormaPago as Decimal, under the same DBNull rule as Turno.
        ''' </summary>
        Public Property FormaPago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_LineasArqueo.FormaPagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FormaPago' in table 'Caja_LineasArqueo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_LineasArqueo.FormaPagoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Importe as Decimal. An empty value throws rather than reading as zero, so sums over rows
        ''' must handle rows without an amount.
        ''' </summary>
        Public Property Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCaja_LineasArqueo.ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe' in table 'Caja_LineasArqueo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCaja_LineasArqueo.ImporteColumn) = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Event argument pairing a Caja_LineasArqueoRow with its action, read-only after construction.
    ''' </summary>
    Public Class Caja_LineasArqueoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Caja_LineasArqueoRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the row and action exactly as passed by the table's OnRow overrides.
        ''' </summary>
        Public Sub New(ByVal row As Caja_LineasArqueoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' The affected row, typed as Caja_LineasArqueoRow.
        ''' </summary>
        Public ReadOnly Property Row() As Caja_LineasArqueoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' The action applied to the row, such as Add, Change, Delete, Commit or Rollback.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
