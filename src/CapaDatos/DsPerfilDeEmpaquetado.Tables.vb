Option Strict Off
Option Explicit On

' Typed DataSet DsPerfilDeEmpaquetado: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsPerfilDeEmpaquetado

    ''' <summary>
    ''' Holds the same Empaquetado table object that sits in MyBase.Tables, so the typed property
    ''' needs no lookup by name. InitClass sets it when it adds the table, and InitVars resets it
    ''' from the collection after a clone or a removal.
    ''' </summary>
    Private tableEmpaquetado As EmpaquetadoDataTable

    ''' <summary>
    ''' Follows the same rule as the Empaquetado field, for the Perfil_DeEmpaquetado table. It
    ''' becomes Nothing if that table is removed from the collection, because SchemaChanged then
    ''' re-runs InitVars and the lookup by name finds nothing.
    ''' </summary>
    Private tablePerfil_DeEmpaquetado As Perfil_DeEmpaquetadoDataTable

    ''' <summary>
    ''' Holds the Historico_BalanzasEmpaquetado table. InitClass and InitVars keep it in step with
    ''' the collection, like the other two table fields.
    ''' </summary>
    Private tableHistorico_BalanzasEmpaquetado As Historico_BalanzasEmpaquetadoDataTable

    ''' <summary>
    ''' Backs the SchemaSerializationMode override. It starts as IncludeSchema and InitClass sets
    ''' the same value again. Clone copies it by hand, because the base clone cannot see a private
    ''' field of this class.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' Builds an empty DataSet holding the three typed tables. The tables are created inside the
    ''' BeginInit/EndInit bracket, and the schema handler is attached only after they exist.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One delegate instance serves both collections, because SchemaChanged looks only at the
        ' kind of change and not at which collection raised it. It is attached after InitClass has
        ' added the three tables, so adding them never reaches the handler.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Browsable(false) hides the table from property grids.
    ''' DesignerSerializationVisibility.Content makes designer serialization write the table's
    ''' contents instead of assigning the property, which this read-only property could not accept.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Empaquetado() As EmpaquetadoDataTable
        Get
            Return Me.tableEmpaquetado
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Perfil_DeEmpaquetado() As Perfil_DeEmpaquetadoDataTable
        Get
            Return Me.tablePerfil_DeEmpaquetado
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Historico_BalanzasEmpaquetado() As Historico_BalanzasEmpaquetadoDataTable
        Get
            Return Me.tableHistorico_BalanzasEmpaquetado
        End Get
    End Property

    ''' <summary>
    ''' Overridden so the chosen mode is kept in this class's own field. IncludeSchema, the starting
    ''' value, keeps the schema in serialized output, and Clone carries the value over to the copy.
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
    ''' Declared Shadows because DataSet.Tables cannot be overridden. It returns the very same
    ''' collection as MyBase.Tables, so a table added or removed through either one is seen by the
    ''' SchemaChanged handler.
    ''' </summary>
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    ''' <summary>
    ''' Passes the base relations collection through unchanged. InitClass creates no relations, so
    ''' the collection starts empty.
    ''' </summary>
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    ''' <summary>
    ''' The DataSet base calls this when it must rebuild the derived schema itself, for example when
    ''' deserializing data that was written without its schema. It repeats the constructor's table
    ''' setup, but this method does not attach the SchemaChanged handler.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Returns a copy with the same schema. MyBase.Clone builds the new instance and fills its
    ''' table collection, so the copy's cached table and column fields must be rebound before any
    ''' typed property is used.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsPerfilDeEmpaquetado = CType(MyBase.Clone,DsPerfilDeEmpaquetado)
        ' Rebinds the clone's three table fields, and the column fields inside each table, to the
        ' objects now held in the clone's collection. This way the typed properties return exactly
        ' the clone's tables, whatever objects the base clone placed there.
        cln.InitVars
        ' The mode is kept in this class's private field, which the base clone does not carry, so
        ' it is copied across explicitly.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Short form used by Clone and SchemaChanged. It always refreshes both the table fields and
    ''' each table's column fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Rebinds each cached table field by looking its table name up in the collection. A name that
    ''' is not found leaves the field Nothing. A table of that name that is not the typed class
    ''' makes the CType cast throw InvalidCastException. With initTable False, only the table fields
    ''' change and the column fields inside each table stay as they are.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableEmpaquetado = CType(MyBase.Tables("Empaquetado"),EmpaquetadoDataTable)
        If (initTable = true) Then
            ' The Nothing check skips a table that is not in the collection, so a removed table is
            ' never dereferenced when its column fields are refreshed.
            If (Not (Me.tableEmpaquetado) Is Nothing) Then
                Me.tableEmpaquetado.InitVars
            End If
        End If
        ' These lookup strings must match the TableName each typed table sets in its own
        ' constructor. Renaming a table in one place but not the other would leave the field
        ' Nothing after the next InitVars.
        Me.tablePerfil_DeEmpaquetado = CType(MyBase.Tables("Perfil_DeEmpaquetado"),Perfil_DeEmpaquetadoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePerfil_DeEmpaquetado) Is Nothing) Then
                Me.tablePerfil_DeEmpaquetado.InitVars
            End If
        End If
        Me.tableHistorico_BalanzasEmpaquetado = CType(MyBase.Tables("Historico_BalanzasEmpaquetado"),Historico_BalanzasEmpaquetadoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHistorico_BalanzasEmpaquetado) Is Nothing) Then
                Me.tableHistorico_BalanzasEmpaquetado.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the DataSet's identity and adds one new instance of each typed table. The constructor
    ''' and InitializeDerivedDataSet both call it, each time between BeginInit and EndInit.
    ''' </summary>
    Private Sub InitClass()
        ' DataSetName and Namespace are written into serialized XML and expected when reading it
        ' back. Changing them stops data serialized under the old values from loading into this
        ' schema.
        Me.DataSetName = "DsPerfilDeEmpaquetado"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsPerfilDeEmpaquetado.xsd"
        ' With EnforceConstraints on, the unique primary key on Num_Movimiento in the history
        ' table is checked on every add or edit. A duplicate raises ConstraintException instead of
        ' being stored.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The tables are added in this order, which fixes their positions in the collection:
        ' Empaquetado at index 0, Perfil_DeEmpaquetado at 1 and Historico_BalanzasEmpaquetado at
        ' 2.
        Me.tableEmpaquetado = New EmpaquetadoDataTable()
        MyBase.Tables.Add(Me.tableEmpaquetado)
        Me.tablePerfil_DeEmpaquetado = New Perfil_DeEmpaquetadoDataTable()
        MyBase.Tables.Add(Me.tablePerfil_DeEmpaquetado)
        Me.tableHistorico_BalanzasEmpaquetado = New Historico_BalanzasEmpaquetadoDataTable()
        MyBase.Tables.Add(Me.tableHistorico_BalanzasEmpaquetado)
    End Sub

    ''' <summary>
    ''' Keeps the cached table fields consistent after a table or relation is removed, by re-running
    ''' InitVars; its lookups by name then return Nothing for the removed table. Add and Refresh
    ''' actions are ignored, so a table added later under one of the three names is not picked up
    ''' until InitVars runs again.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Handler signature for the typed Empaquetado row events. The second argument carries the row
    ''' already cast to EmpaquetadoRow together with the DataRowAction. The two delegates below
    ''' follow the same shape for the other two row classes.
    ''' </summary>
    Public Delegate Sub EmpaquetadoRowChangeEventHandler(ByVal sender As Object, ByVal e As EmpaquetadoRowChangeEvent)

    Public Delegate Sub Perfil_DeEmpaquetadoRowChangeEventHandler(ByVal sender As Object, ByVal e As Perfil_DeEmpaquetadoRowChangeEvent)

    Public Delegate Sub Historico_BalanzasEmpaquetadoRowChangeEventHandler(ByVal sender As Object, ByVal e As Historico_BalanzasEmpaquetadoRowChangeEvent)

    Partial Public Class EmpaquetadoDataTable

        ''' <summary>
        ''' Each column field holds the DataColumn of the same name. The matching Column properties
        ''' return it, and row properties use it to index their cells. The fields are filled by the
        ''' table's InitClass and refreshed by its InitVars, and they are Nothing before either has
        ''' run.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn

        Private columnFecha_Caducidad As Global.System.Data.DataColumn

        Private columnCaducidad As Global.System.Data.DataColumn

        Private columnFecha_Consumo_Pref As Global.System.Data.DataColumn

        Private columnConsumo_Pref As Global.System.Data.DataColumn

        Private columnFecha_Envasado As Global.System.Data.DataColumn

        Private columnFecha_Produccion As Global.System.Data.DataColumn

        Private columnLugar_Despiece As Global.System.Data.DataColumn

        Private columnRuta As Global.System.Data.DataColumn

        Private columnLote As Global.System.Data.DataColumn

        Private columnRespuesta1 As Global.System.Data.DataColumn

        Private columnRespuesta2 As Global.System.Data.DataColumn

        Private columnRespuesta3 As Global.System.Data.DataColumn

        Private columnRespuesta4 As Global.System.Data.DataColumn

        Private columnRespuesta5 As Global.System.Data.DataColumn

        ''' <summary>
        ''' EmpaquetadoRow exposes the Pregunta values as String, while Perfil_DeEmpaquetadoRow
        ''' exposes its Pregunta columns of the same names as Boolean. Values therefore cannot be
        ''' copied between the two tables without a conversion.
        ''' </summary>
        Private columnPregunta1 As Global.System.Data.DataColumn

        Private columnPregunta2 As Global.System.Data.DataColumn

        Private columnPregunta3 As Global.System.Data.DataColumn

        Private columnPregunta4 As Global.System.Data.DataColumn

        Private columnPregunta5 As Global.System.Data.DataColumn

        Private columnCodigo_Articulo As Global.System.Data.DataColumn

        Private columnDescripcion_Articulo As Global.System.Data.DataColumn

        Private columnPrecio_Kilo As Global.System.Data.DataColumn

        Private columnPeso As Global.System.Data.DataColumn

        Private columnPrecio_Total As Global.System.Data.DataColumn

        ''' <summary>
        ''' Six label-string columns in all: CadenaEti without a suffix, then CadenaEti2 to
        ''' CadenaEti6.
        ''' </summary>
        Private columnCadenaEti As Global.System.Data.DataColumn

        Private columnCadenaEti2 As Global.System.Data.DataColumn

        Private columnCadenaEti3 As Global.System.Data.DataColumn

        Private columnCadenaEti4 As Global.System.Data.DataColumn

        Private columnCadenaEti5 As Global.System.Data.DataColumn

        Private columnCadenaEti6 As Global.System.Data.DataColumn

        Private columnTipoEnvase As Global.System.Data.DataColumn

        Private columnPropUdSup As Global.System.Data.DataColumn

        Private columnPrecioUdSup As Global.System.Data.DataColumn

        Private columnNum_Transaccion As Global.System.Data.DataColumn

        Private columnTara As Global.System.Data.DataColumn

        Private columnCodigo_Barras As Global.System.Data.DataColumn

        Private columnNumeroEtiquetas As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets the table name first, then creates the columns inside BeginInit/EndInit. The name
        ''' must stay Empaquetado, because the DataSet's InitVars finds this table by that exact
        ''' string.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Empaquetado"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies table-level settings from an existing table but no columns or rows. The source
        ''' table must belong to a DataSet, since its DataSet property is read; a table with no
        ''' DataSet raises NullReferenceException.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' DataSet's values. A table that simply inherits them therefore keeps inheriting from
            ' whatever DataSet this copy joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by name through ToString. For example, en-US against es-ES
            ' differs and is copied, while two culture objects both named es-ES count as equal and
            ' nothing is set.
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
        ''' These accessors return the cached column fields. The row class reads and writes every
        ''' cell through them, so a field left Nothing would make each row property using that
        ''' column fail.
        ''' </summary>
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property Fecha_CaducidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Caducidad
            End Get
        End Property

        Public ReadOnly Property CaducidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaducidad
            End Get
        End Property

        Public ReadOnly Property Fecha_Consumo_PrefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Consumo_Pref
            End Get
        End Property

        Public ReadOnly Property Consumo_PrefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsumo_Pref
            End Get
        End Property

        Public ReadOnly Property Fecha_EnvasadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Envasado
            End Get
        End Property

        Public ReadOnly Property Fecha_ProduccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Produccion
            End Get
        End Property

        Public ReadOnly Property Lugar_DespieceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLugar_Despiece
            End Get
        End Property

        Public ReadOnly Property RutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta
            End Get
        End Property

        Public ReadOnly Property LoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLote
            End Get
        End Property

        Public ReadOnly Property Respuesta1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta1
            End Get
        End Property

        Public ReadOnly Property Respuesta2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta2
            End Get
        End Property

        Public ReadOnly Property Respuesta3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta3
            End Get
        End Property

        Public ReadOnly Property Respuesta4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta4
            End Get
        End Property

        Public ReadOnly Property Respuesta5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta5
            End Get
        End Property

        Public ReadOnly Property Pregunta1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPregunta1
            End Get
        End Property

        Public ReadOnly Property Pregunta2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPregunta2
            End Get
        End Property

        Public ReadOnly Property Pregunta3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPregunta3
            End Get
        End Property

        Public ReadOnly Property Pregunta4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPregunta4
            End Get
        End Property

        Public ReadOnly Property Pregunta5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPregunta5
            End Get
        End Property

        Public ReadOnly Property Codigo_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Articulo
            End Get
        End Property

        Public ReadOnly Property Descripcion_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Articulo
            End Get
        End Property

        Public ReadOnly Property Precio_KiloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Kilo
            End Get
        End Property

        Public ReadOnly Property PesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeso
            End Get
        End Property

        Public ReadOnly Property Precio_TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Total
            End Get
        End Property

        Public ReadOnly Property CadenaEtiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadenaEti
            End Get
        End Property

        Public ReadOnly Property CadenaEti2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadenaEti2
            End Get
        End Property

        Public ReadOnly Property CadenaEti3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadenaEti3
            End Get
        End Property

        Public ReadOnly Property CadenaEti4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadenaEti4
            End Get
        End Property

        Public ReadOnly Property CadenaEti5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadenaEti5
            End Get
        End Property

        Public ReadOnly Property CadenaEti6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadenaEti6
            End Get
        End Property

        Public ReadOnly Property TipoEnvaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoEnvase
            End Get
        End Property

        Public ReadOnly Property PropUdSupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPropUdSup
            End Get
        End Property

        Public ReadOnly Property PrecioUdSupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioUdSup
            End Get
        End Property

        Public ReadOnly Property Num_TransaccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Transaccion
            End Get
        End Property

        Public ReadOnly Property TaraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTara
            End Get
        End Property

        Public ReadOnly Property Codigo_BarrasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Barras
            End Get
        End Property

        Public ReadOnly Property NumeroEtiquetasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroEtiquetas
            End Get
        End Property

        ''' <summary>
        ''' Hidden from property grids. It equals Rows.Count, which still includes rows marked
        ''' Deleted until their changes are accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' As the default property, table(i) returns the row at position i already cast to
        ''' EmpaquetadoRow. An index outside 0 to Count - 1 makes Rows(index) throw.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As EmpaquetadoRow
            Get
                Return CType(Me.Rows(index),EmpaquetadoRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed counterparts of the base RowChanging, RowChanged and RowDeleting events. Handlers
        ''' receive an EmpaquetadoRowChangeEvent instead of the untyped DataRowChangeEventArgs.
        ''' </summary>
        Public Event EmpaquetadoRowChanging As EmpaquetadoRowChangeEventHandler

        Public Event EmpaquetadoRowChanged As EmpaquetadoRowChangeEventHandler

        Public Event EmpaquetadoRowDeleting As EmpaquetadoRowChangeEventHandler
    End Class

    Partial Public Class EmpaquetadoRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Holds the owning table, cast once at construction. Every property can then reach the
        ''' typed column objects without recasting Me.Table.
        ''' </summary>
        Private tableEmpaquetado As EmpaquetadoDataTable

        ''' <summary>
        ''' Takes the DataRowBuilder supplied while the base table creates a row. The cast throws
        ''' InvalidCastException if the builder's table is not an EmpaquetadoDataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEmpaquetado = CType(Me.Table,EmpaquetadoDataTable)
        End Sub

        ''' <summary>
        ''' Reads the cell through the cached column and converts it with VB's CType. A DBNull cell
        ''' cannot be converted to Decimal, so the InvalidCastException is rethrown as
        ''' StrongTypingException, keeping the original as the inner exception. For example, a row
        ''' whose Codigo cell holds DBNull throws on read instead of returning 0.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEmpaquetado.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Empaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the boxed Decimal. Conversion to the column's DataType, constraint checks
                ' and, outside an edit, the table's row-change events all happen inside the
                ' DataRow indexer.
                Me(Me.tableEmpaquetado.CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Date getters follow the same rule: a DBNull cell surfaces as StrongTypingException,
        ''' never as a default date such as Date.MinValue.
        ''' </summary>
        Public Property Fecha_Caducidad() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEmpaquetado.Fecha_CaducidadColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Caducidad' in table 'Empaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmpaquetado.Fecha_CaducidadColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The rule also holds for String properties. VB's CType from DBNull to String throws
        ''' InvalidCastException, so a DBNull cell is reported as StrongTypingException rather than
        ''' read as Nothing.
        ''' </summary>
        Public Property Caducidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmpaquetado.CaducidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Caducidad' in table 'Empaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmpaquetado.CaducidadColumn) = value
            End Set
        End Property

        Public Property Fecha_Consumo_Pref() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEmpaquetado.Fecha_Consumo_PrefColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Consumo_Pref' in table 'Empaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmpaquetado.Fecha_Consumo_PrefColumn) = value
            End Set
        End Property

        Public Property Consumo_Pref() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmpaquetado.Consumo_PrefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Consumo_Pref' in table 'Empaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmpaquetado.Consumo_PrefColumn) = value
            End Set
        End Property

        Public Property Fecha_Envasado() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEmpaquetado.Fecha_EnvasadoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Envasado' in table 'Empaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmpaquetado.Fecha_EnvasadoColumn) = value
            End Set
        End Property

        Public Property Fecha_Produccion() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEmpaquetado.Fecha_ProduccionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Produccion' in table 'Empaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmpaquetado.Fecha_ProduccionColumn) = value
            End Set
        End Property

        Public Property Lugar_Despiece() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmpaquetado.Lugar_DespieceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lugar_Despiece' in table 'Empaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmpaquetado.Lugar_DespieceColumn) = value
            End Set
        End Property

        Public Property Ruta() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmpaquetado.RutaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta' in table 'Empaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmpaquetado.RutaColumn) = value
            End Set
        End Property

        Public Property Lote() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmpaquetado.LoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lote' in table 'Empaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmpaquetado.LoteColumn) = value
            End Set
        End Property

        Public Property Pregunta1() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmpaquetado.Pregunta1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pregunta1' in table 'Empaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmpaquetado.Pregunta1Column) = value
            End Set
        End Property

        Public Property Pregunta2() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmpaquetado.Pregunta2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pregunta2' in table 'Empaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmpaquetado.Pregunta2Column) = value
            End Set
        End Property

        Public Property Pregunta3() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmpaquetado.Pregunta3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pregunta3' in table 'Empaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmpaquetado.Pregunta3Column) = value
            End Set
        End Property

        Public Property Pregunta4() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmpaquetado.Pregunta4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pregunta4' in table 'Empaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmpaquetado.Pregunta4Column) = value
            End Set
        End Property

        Public Property Pregunta5() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmpaquetado.Pregunta5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pregunta5' in table 'Empaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmpaquetado.Pregunta5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Codigo_Articulo is Decimal here, as it is in the history table's Codigo_Articulo column,
        ''' so a value can be copied between the two rows without conversion.
        ''' </summary>
        Public Property Codigo_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEmpaquetado.Codigo_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Articulo' in table 'Empaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmpaquetado.Codigo_ArticuloColumn) = value
            End Set
        End Property

        Public Property Descripcion_Articulo() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmpaquetado.Descripcion_ArticuloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Articulo' in table 'Empaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmpaquetado.Descripcion_ArticuloColumn) = value
            End Set
        End Property

        Public Property Peso() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEmpaquetado.PesoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Peso' in table 'Empaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmpaquetado.PesoColumn) = value
            End Set
        End Property

        Public Property Precio_Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEmpaquetado.Precio_TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Total' in table 'Empaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmpaquetado.Precio_TotalColumn) = value
            End Set
        End Property

        Public Property CadenaEti() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmpaquetado.CadenaEtiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CadenaEti' in table 'Empaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmpaquetado.CadenaEtiColumn) = value
            End Set
        End Property

        Public Property Tara() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEmpaquetado.TaraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tara' in table 'Empaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmpaquetado.TaraColumn) = value
            End Set
        End Property

        Public Property Codigo_Barras() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmpaquetado.Codigo_BarrasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Barras' in table 'Empaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmpaquetado.Codigo_BarrasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' NumeroEtiquetas is an Integer here but a Decimal in Historico_BalanzasEmpaquetadoRow.
        ''' Assigning from there to here narrows with VB rounding to even: 2.5 becomes 2 and 3.5
        ''' becomes 4. A value beyond the Integer range throws OverflowException.
        ''' </summary>
        Public Property NumeroEtiquetas() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEmpaquetado.NumeroEtiquetasColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumeroEtiquetas' in table 'Empaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmpaquetado.NumeroEtiquetasColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event argument for the typed Empaquetado events. It pairs the affected row with the
    ''' DataRowAction, such as Add, Change or Delete, and neither value can be changed after
    ''' construction.
    ''' </summary>
    Public Class EmpaquetadoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As EmpaquetadoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As EmpaquetadoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As EmpaquetadoRow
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

    Partial Public Class Perfil_DeEmpaquetadoDataTable

        ''' <summary>
        ''' Column fields for the Perfil_DeEmpaquetado table, following the Empaquetado pattern:
        ''' InitClass fills them, InitVars refreshes them and the Column properties return them.
        ''' </summary>
        Private columnPerfil As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnFecha_Caducidad As Global.System.Data.DataColumn

        Private columnCaducidad As Global.System.Data.DataColumn

        Private columnFecha_Consumo_Pref As Global.System.Data.DataColumn

        Private columnConsumo_Pref As Global.System.Data.DataColumn

        Private columnFecha_Envasado As Global.System.Data.DataColumn

        Private columnFecha_Produccion As Global.System.Data.DataColumn

        Private columnLugar_Despiece As Global.System.Data.DataColumn

        Private columnRuta As Global.System.Data.DataColumn

        Private columnLote As Global.System.Data.DataColumn

        Private columnPregunta1 As Global.System.Data.DataColumn

        ''' <summary>
        ''' Each Pregunta column is paired with a Descripcion_Pregunta column of the same number.
        ''' The row class reads the Pregunta column as Boolean and the Descripcion_Pregunta column
        ''' as String.
        ''' </summary>
        Private columnDescripcion_Pregunta1 As Global.System.Data.DataColumn

        Private columnPregunta2 As Global.System.Data.DataColumn

        Private columnDescripcion_Pregunta2 As Global.System.Data.DataColumn

        Private columnPregunta3 As Global.System.Data.DataColumn

        Private columnDescripcion_Pregunta3 As Global.System.Data.DataColumn

        Private columnPregunta4 As Global.System.Data.DataColumn

        Private columnDescripcion_Pregunta4 As Global.System.Data.DataColumn

        Private columnPregunta5 As Global.System.Data.DataColumn

        Private columnDescripcion_Pregunta5 As Global.System.Data.DataColumn

        Private columnDiseno_Etiquetas As Global.System.Data.DataColumn

        Private columnTipoPrecio As Global.System.Data.DataColumn

        ''' <summary>
        ''' The Digito_Inicial and Digito_Final columns come in pairs for Activacion, Unidades,
        ''' Articulo and Importe, and the row class reads all eight as Decimal. The final column of
        ''' the Articulo pair is spelled Digito_Final_Articulos, with a trailing s, and its property
        ''' and accessor use that exact spelling.
        ''' </summary>
        Private columnDigito_Inicial_Activacion As Global.System.Data.DataColumn

        Private columnDigito_Final_Activacion As Global.System.Data.DataColumn

        Private columnCadena_Activacion As Global.System.Data.DataColumn

        Private columnDigito_Inicial_Unidades As Global.System.Data.DataColumn

        Private columnDigito_Final_Unidades As Global.System.Data.DataColumn

        Private columnDigito_Inicial_Articulo As Global.System.Data.DataColumn

        Private columnDigito_Final_Articulos As Global.System.Data.DataColumn

        Private columnDigito_Inicial_Importe As Global.System.Data.DataColumn

        Private columnDigito_Final_Importe As Global.System.Data.DataColumn

        Private columnImpresora As Global.System.Data.DataColumn

        Private columnEAN_13 As Global.System.Data.DataColumn

        Private columnUsarImporteUnitarioEnTotal As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets the table name before building the columns. The string must stay
        ''' Perfil_DeEmpaquetado to match the lookup in the DataSet's InitVars.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Perfil_DeEmpaquetado"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Follows the same copy rule as the Empaquetado copy constructor: settings that differ
        ''' from the DataSet are copied, no columns or rows are, and the source table must belong to
        ''' a DataSet.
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
        ''' Like the Empaquetado accessors, these return the cached column fields that the row
        ''' properties index with.
        ''' </summary>
        Public ReadOnly Property PerfilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfil
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property Fecha_CaducidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Caducidad
            End Get
        End Property

        Public ReadOnly Property CaducidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaducidad
            End Get
        End Property

        Public ReadOnly Property Fecha_Consumo_PrefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Consumo_Pref
            End Get
        End Property

        Public ReadOnly Property Consumo_PrefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsumo_Pref
            End Get
        End Property

        Public ReadOnly Property Fecha_EnvasadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Envasado
            End Get
        End Property

        Public ReadOnly Property Fecha_ProduccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Produccion
            End Get
        End Property

        Public ReadOnly Property Lugar_DespieceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLugar_Despiece
            End Get
        End Property

        Public ReadOnly Property RutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta
            End Get
        End Property

        Public ReadOnly Property LoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLote
            End Get
        End Property

        Public ReadOnly Property Pregunta1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPregunta1
            End Get
        End Property

        Public ReadOnly Property Descripcion_Pregunta1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Pregunta1
            End Get
        End Property

        Public ReadOnly Property Pregunta2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPregunta2
            End Get
        End Property

        Public ReadOnly Property Descripcion_Pregunta2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Pregunta2
            End Get
        End Property

        Public ReadOnly Property Pregunta3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPregunta3
            End Get
        End Property

        Public ReadOnly Property Descripcion_Pregunta3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Pregunta3
            End Get
        End Property

        Public ReadOnly Property Pregunta4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPregunta4
            End Get
        End Property

        Public ReadOnly Property Descripcion_Pregunta4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Pregunta4
            End Get
        End Property

        Public ReadOnly Property Pregunta5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPregunta5
            End Get
        End Property

        Public ReadOnly Property Descripcion_Pregunta5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Pregunta5
            End Get
        End Property

        Public ReadOnly Property Diseno_EtiquetasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiseno_Etiquetas
            End Get
        End Property

        Public ReadOnly Property TipoPrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoPrecio
            End Get
        End Property

        Public ReadOnly Property Digito_Inicial_ActivacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigito_Inicial_Activacion
            End Get
        End Property

        Public ReadOnly Property Digito_Final_ActivacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigito_Final_Activacion
            End Get
        End Property

        Public ReadOnly Property Cadena_ActivacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadena_Activacion
            End Get
        End Property

        Public ReadOnly Property Digito_Inicial_UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigito_Inicial_Unidades
            End Get
        End Property

        Public ReadOnly Property Digito_Final_UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigito_Final_Unidades
            End Get
        End Property

        Public ReadOnly Property Digito_Inicial_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigito_Inicial_Articulo
            End Get
        End Property

        Public ReadOnly Property Digito_Final_ArticulosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigito_Final_Articulos
            End Get
        End Property

        Public ReadOnly Property Digito_Inicial_ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigito_Inicial_Importe
            End Get
        End Property

        Public ReadOnly Property Digito_Final_ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigito_Final_Importe
            End Get
        End Property

        ''' <summary>
        ''' Runs the base handler first, which raises the untyped RowDeleting event, and only then
        ''' raises Perfil_DeEmpaquetadoRowDeleting with the row cast to its typed class. Untyped
        ''' subscribers are therefore notified before typed ones.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Perfil_DeEmpaquetadoRowDeleting(Me, New Perfil_DeEmpaquetadoRowChangeEvent(CType(e.Row,Perfil_DeEmpaquetadoRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row from the collection outright. Unlike calling Delete on the row, a row
        ''' removed this way is gone from the table, and a data adapter no longer sees it as a
        ''' pending deletion.
        ''' </summary>
        Public Sub RemovePerfil_DeEmpaquetadoRow(ByVal row As Perfil_DeEmpaquetadoRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Perfil_DeEmpaquetadoRow

        ''' <summary>
        ''' Pregunta1 is a Boolean in this table. A DBNull cell throws StrongTypingException like
        ''' every other getter, so rows that may hold nulls should be tested with IsNull before this
        ''' is read.
        ''' </summary>
        Public Property Pregunta1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_DeEmpaquetado.Pregunta1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pregunta1' in table 'Perfil_DeEmpaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_DeEmpaquetado.Pregunta1Column) = value
            End Set
        End Property

        Public Property Descripcion_Pregunta1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_DeEmpaquetado.Descripcion_Pregunta1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Pregunta1' in table 'Perfil_DeEmpaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_DeEmpaquetado.Descripcion_Pregunta1Column) = value
            End Set
        End Property

        Public Property Pregunta2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_DeEmpaquetado.Pregunta2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pregunta2' in table 'Perfil_DeEmpaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_DeEmpaquetado.Pregunta2Column) = value
            End Set
        End Property

        Public Property Descripcion_Pregunta2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_DeEmpaquetado.Descripcion_Pregunta2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Pregunta2' in table 'Perfil_DeEmpaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_DeEmpaquetado.Descripcion_Pregunta2Column) = value
            End Set
        End Property

        Public Property Pregunta3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_DeEmpaquetado.Pregunta3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pregunta3' in table 'Perfil_DeEmpaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_DeEmpaquetado.Pregunta3Column) = value
            End Set
        End Property

        Public Property Descripcion_Pregunta3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_DeEmpaquetado.Descripcion_Pregunta3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Pregunta3' in table 'Perfil_DeEmpaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_DeEmpaquetado.Descripcion_Pregunta3Column) = value
            End Set
        End Property

        Public Property Pregunta4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_DeEmpaquetado.Pregunta4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pregunta4' in table 'Perfil_DeEmpaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_DeEmpaquetado.Pregunta4Column) = value
            End Set
        End Property

        Public Property Descripcion_Pregunta4() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_DeEmpaquetado.Descripcion_Pregunta4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Pregunta4' in table 'Perfil_DeEmpaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_DeEmpaquetado.Descripcion_Pregunta4Column) = value
            End Set
        End Property

        Public Property Pregunta5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_DeEmpaquetado.Pregunta5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pregunta5' in table 'Perfil_DeEmpaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_DeEmpaquetado.Pregunta5Column) = value
            End Set
        End Property

        Public Property Descripcion_Pregunta5() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_DeEmpaquetado.Descripcion_Pregunta5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Pregunta5' in table 'Perfil_DeEmpaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_DeEmpaquetado.Descripcion_Pregunta5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Diseno_Etiquetas is read as a String; DBNull is reported as StrongTypingException, not
        ''' as Nothing.
        ''' </summary>
        Public Property Diseno_Etiquetas() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_DeEmpaquetado.Diseno_EtiquetasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diseno_Etiquetas' in table 'Perfil_DeEmpaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_DeEmpaquetado.Diseno_EtiquetasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' TipoPrecio is read as a Decimal through CType, so the stored value is converted rather
        ''' than only unboxed, and DBNull throws StrongTypingException.
        ''' </summary>
        Public Property TipoPrecio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_DeEmpaquetado.TipoPrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoPrecio' in table 'Perfil_DeEmpaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_DeEmpaquetado.TipoPrecioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' This starts the four Decimal Inicial/Final pairs. Each getter converts on its own, so
        ''' reading a pair where only one cell is DBNull returns the first value and throws on the
        ''' second.
        ''' </summary>
        Public Property Digito_Inicial_Activacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_DeEmpaquetado.Digito_Inicial_ActivacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digito_Inicial_Activacion' in table 'Perfil_DeEmpaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_DeEmpaquetado.Digito_Inicial_ActivacionColumn) = value
            End Set
        End Property

        Public Property Digito_Final_Activacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_DeEmpaquetado.Digito_Final_ActivacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digito_Final_Activacion' in table 'Perfil_DeEmpaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_DeEmpaquetado.Digito_Final_ActivacionColumn) = value
            End Set
        End Property

        Public Property Cadena_Activacion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_DeEmpaquetado.Cadena_ActivacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cadena_Activacion' in table 'Perfil_DeEmpaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_DeEmpaquetado.Cadena_ActivacionColumn) = value
            End Set
        End Property

        Public Property Digito_Inicial_Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_DeEmpaquetado.Digito_Inicial_UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digito_Inicial_Unidades' in table 'Perfil_DeEmpaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_DeEmpaquetado.Digito_Inicial_UnidadesColumn) = value
            End Set
        End Property

        Public Property Digito_Final_Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_DeEmpaquetado.Digito_Final_UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digito_Final_Unidades' in table 'Perfil_DeEmpaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_DeEmpaquetado.Digito_Final_UnidadesColumn) = value
            End Set
        End Property

        Public Property Digito_Inicial_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_DeEmpaquetado.Digito_Inicial_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digito_Inicial_Articulo' in table 'Perfil_DeEmpaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_DeEmpaquetado.Digito_Inicial_ArticuloColumn) = value
            End Set
        End Property

        Public Property Digito_Final_Articulos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_DeEmpaquetado.Digito_Final_ArticulosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digito_Final_Articulos' in table 'Perfil_DeEmpaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_DeEmpaquetado.Digito_Final_ArticulosColumn) = value
            End Set
        End Property

        Public Property Digito_Inicial_Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_DeEmpaquetado.Digito_Inicial_ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digito_Inicial_Importe' in table 'Perfil_DeEmpaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_DeEmpaquetado.Digito_Inicial_ImporteColumn) = value
            End Set
        End Property

        Public Property Digito_Final_Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_DeEmpaquetado.Digito_Final_ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digito_Final_Importe' in table 'Perfil_DeEmpaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_DeEmpaquetado.Digito_Final_ImporteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Impresora is read as a Decimal value; DBNull throws as elsewhere.
        ''' </summary>
        Public Property Impresora() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_DeEmpaquetado.ImpresoraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impresora' in table 'Perfil_DeEmpaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_DeEmpaquetado.ImpresoraColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' EAN_13 is a Boolean cell. DBNull is reported as StrongTypingException, not read as
        ''' False.
        ''' </summary>
        Public Property EAN_13() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_DeEmpaquetado.EAN_13Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EAN_13' in table 'Perfil_DeEmpaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_DeEmpaquetado.EAN_13Column) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event argument for the Perfil_DeEmpaquetado events. It pairs the typed row with the
    ''' DataRowAction, fixed at construction.
    ''' </summary>
    Public Class Perfil_DeEmpaquetadoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Perfil_DeEmpaquetadoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Perfil_DeEmpaquetadoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Perfil_DeEmpaquetadoRow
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

    Partial Public Class Historico_BalanzasEmpaquetadoDataTable
        Inherits Global.System.Data.TypedTableBase(Of Historico_BalanzasEmpaquetadoRow)

        ''' <summary>
        ''' Column fields for the history table, filled by InitClass and rebound by InitVars. The
        ''' class derives from TypedTableBase(Of Historico_BalanzasEmpaquetadoRow), so enumerating
        ''' the table, for instance in a LINQ query, yields typed rows without casting.
        ''' </summary>
        Private columnNum_Movimiento As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnHora As Global.System.Data.DataColumn

        Private columnCodigo_Articulo As Global.System.Data.DataColumn

        Private columnDesc_Articulo As Global.System.Data.DataColumn

        Private columnPeso As Global.System.Data.DataColumn

        Private columnPrecio_Kilo As Global.System.Data.DataColumn

        Private columnImporte_Total As Global.System.Data.DataColumn

        Private columnTara As Global.System.Data.DataColumn

        Private columnNum_Transaccion As Global.System.Data.DataColumn

        ''' <summary>
        ''' Declared Decimal in InitClass, unlike the Integer NumeroEtiquetas property of
        ''' EmpaquetadoRow.
        ''' </summary>
        Private columnEmpaquetado_Autoventa As Global.System.Data.DataColumn

        Private columnNumeroEtiquetas As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets the name the DataSet's InitVars looks for, then builds the columns, the key
        ''' constraint and the non-null rule inside BeginInit/EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Historico_BalanzasEmpaquetado"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Follows the same copy rule as the other typed tables: settings that differ from the
        ''' DataSet are copied, columns and rows are not, and the source must belong to a DataSet.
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
        ''' The key column. Its values are unique and never DBNull, and FindByNum_Movimiento
        ''' searches on it.
        ''' </summary>
        Public ReadOnly Property Num_MovimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Movimiento
            End Get
        End Property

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

        Public ReadOnly Property HoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHora
            End Get
        End Property

        Public ReadOnly Property Codigo_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Articulo
            End Get
        End Property

        Public ReadOnly Property Desc_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Articulo
            End Get
        End Property

        Public ReadOnly Property PesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeso
            End Get
        End Property

        Public ReadOnly Property Precio_KiloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Kilo
            End Get
        End Property

        Public ReadOnly Property Importe_TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Total
            End Get
        End Property

        Public ReadOnly Property TaraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTara
            End Get
        End Property

        Public ReadOnly Property Num_TransaccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Transaccion
            End Get
        End Property

        Public ReadOnly Property Empaquetado_AutoventaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpaquetado_Autoventa
            End Get
        End Property

        Public ReadOnly Property NumeroEtiquetasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroEtiquetas
            End Get
        End Property

        ''' <summary>
        ''' Hidden from property grids. It equals Rows.Count, which counts rows marked Deleted until
        ''' their changes are accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Returns the row at a position, already typed. An index outside 0 to Count - 1 makes
        ''' Rows(index) throw.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Historico_BalanzasEmpaquetadoRow
            Get
                Return CType(Me.Rows(index),Historico_BalanzasEmpaquetadoRow)
            End Get
        End Property

        ''' <summary>
        ''' Changing is raised before a row change is applied and Changed after it. Both carry the
        ''' typed row and the DataRowAction.
        ''' </summary>
        Public Event Historico_BalanzasEmpaquetadoRowChanging As Historico_BalanzasEmpaquetadoRowChangeEventHandler

        Public Event Historico_BalanzasEmpaquetadoRowChanged As Historico_BalanzasEmpaquetadoRowChangeEventHandler

        Public Event Historico_BalanzasEmpaquetadoRowDeleting As Historico_BalanzasEmpaquetadoRowChangeEventHandler

        ''' <summary>
        ''' Raised after a row has been marked Deleted. The row's current values can no longer be
        ''' read through its properties at that point.
        ''' </summary>
        Public Event Historico_BalanzasEmpaquetadoRowDeleted As Historico_BalanzasEmpaquetadoRowChangeEventHandler

        ''' <summary>
        ''' Adds a row built beforehand with NewHistorico_BalanzasEmpaquetadoRow. Rows.Add throws
        ''' ConstraintException if Num_Movimiento duplicates an existing row, and
        ''' NoNullAllowedException if Num_Movimiento was never set.
        ''' </summary>
        Public Overloads Sub AddHistorico_BalanzasEmpaquetadoRow(ByVal row As Historico_BalanzasEmpaquetadoRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and adds a row in one call, returning the added row. Values are placed by
        ''' position, so their order must match the column order set up in InitClass.
        ''' </summary>
        Public Overloads Function AddHistorico_BalanzasEmpaquetadoRow(ByVal Num_Movimiento As Decimal, ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Hora As Date, ByVal Codigo_Articulo As Decimal, ByVal Desc_Articulo As String, ByVal Peso As Decimal, ByVal Precio_Kilo As Decimal, ByVal Importe_Total As Decimal, ByVal Tara As Decimal, ByVal Num_Transaccion As String, ByVal Empaquetado_Autoventa As String, ByVal NumeroEtiquetas As Decimal) As Historico_BalanzasEmpaquetadoRow
            ' NewRow goes through NewRowFromBuilder, so the detached row is already of the typed
            ' class; the cast only changes the static type.
            Dim rowHistorico_BalanzasEmpaquetadoRow As Historico_BalanzasEmpaquetadoRow = CType(Me.NewRow,Historico_BalanzasEmpaquetadoRow)
            ' There are thirteen values in column order: Num_Movimiento at index 0, Terminal at 1,
            ' and so on through NumeroEtiquetas at 12. Reordering the columns in InitClass without
            ' reordering this array would silently put values into the wrong columns wherever the
            ' types allow it.
            Dim columnValuesArray() As Object = New Object() {Num_Movimiento, Terminal, Fecha, Hora, Codigo_Articulo, Desc_Articulo, Peso, Precio_Kilo, Importe_Total, Tara, Num_Transaccion, Empaquetado_Autoventa, NumeroEtiquetas}
            rowHistorico_BalanzasEmpaquetadoRow.ItemArray = columnValuesArray
            ' Adding enforces the primary key. For example, if a row with Num_Movimiento 5 already
            ' exists, adding another with 5 throws ConstraintException, the new row is not added
            ' and the method returns nothing.
            Me.Rows.Add(rowHistorico_BalanzasEmpaquetadoRow)
            Return rowHistorico_BalanzasEmpaquetadoRow
        End Function

        ''' <summary>
        ''' Looks a row up by its primary-key value through Rows.Find, which works because InitClass
        ''' makes Num_Movimiento the primary key. With no match the result is Nothing, not an
        ''' exception; FindByNum_Movimiento(5D) returns the row whose key is 5.
        ''' </summary>
        Public Function FindByNum_Movimiento(ByVal Num_Movimiento As Decimal) As Historico_BalanzasEmpaquetadoRow
            Return CType(Me.Rows.Find(New Object() {Num_Movimiento}),Historico_BalanzasEmpaquetadoRow)
        End Function

        ''' <summary>
        ''' Copies the schema but not the rows. The base Clone works on an instance from
        ''' CreateInstance, and InitVars then rebinds the column fields to that instance's own
        ''' columns so the typed accessors point into the copy.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Historico_BalanzasEmpaquetadoDataTable = CType(MyBase.Clone,Historico_BalanzasEmpaquetadoDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Makes base methods that create a table, such as Clone, produce this typed class instead
        ''' of a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Historico_BalanzasEmpaquetadoDataTable()
        End Function

        ''' <summary>
        ''' Rebinds each column field by looking its name up in Columns. A name that is not present
        ''' leaves the field Nothing, so a column renamed in InitClass must be renamed here as well.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnNum_Movimiento = MyBase.Columns("Num_Movimiento")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnHora = MyBase.Columns("Hora")
            Me.columnCodigo_Articulo = MyBase.Columns("Codigo_Articulo")
            Me.columnDesc_Articulo = MyBase.Columns("Desc_Articulo")
            Me.columnPeso = MyBase.Columns("Peso")
            Me.columnPrecio_Kilo = MyBase.Columns("Precio_Kilo")
            Me.columnImporte_Total = MyBase.Columns("Importe_Total")
            Me.columnTara = MyBase.Columns("Tara")
            Me.columnNum_Transaccion = MyBase.Columns("Num_Transaccion")
            Me.columnEmpaquetado_Autoventa = MyBase.Columns("Empaquetado_Autoventa")
            Me.columnNumeroEtiquetas = MyBase.Columns("NumeroEtiquetas")
        End Sub

        ''' <summary>
        ''' Defines the thirteen columns. The order in which they are added is each column's
        ''' ordinal, which is the order AddHistorico_BalanzasEmpaquetadoRow expects its values in.
        ''' </summary>
        Private Sub InitClass()
            ' MappingType.Element writes each column as a child XML element, rather than an
            ' attribute, when the DataSet is serialized to XML.
            Me.columnNum_Movimiento = New Global.System.Data.DataColumn("Num_Movimiento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Movimiento)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnHora = New Global.System.Data.DataColumn("Hora", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora)
            Me.columnCodigo_Articulo = New Global.System.Data.DataColumn("Codigo_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Articulo)
            Me.columnDesc_Articulo = New Global.System.Data.DataColumn("Desc_Articulo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Articulo)
            Me.columnPeso = New Global.System.Data.DataColumn("Peso", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeso)
            Me.columnPrecio_Kilo = New Global.System.Data.DataColumn("Precio_Kilo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Kilo)
            Me.columnImporte_Total = New Global.System.Data.DataColumn("Importe_Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Total)
            Me.columnTara = New Global.System.Data.DataColumn("Tara", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTara)
            Me.columnNum_Transaccion = New Global.System.Data.DataColumn("Num_Transaccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Transaccion)
            Me.columnEmpaquetado_Autoventa = New Global.System.Data.DataColumn("Empaquetado_Autoventa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpaquetado_Autoventa)
            Me.columnNumeroEtiquetas = New Global.System.Data.DataColumn("NumeroEtiquetas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroEtiquetas)
            ' The unique constraint on Num_Movimiento is created with isPrimaryKey True, which
            ' also makes it the table's PrimaryKey. That is what lets Rows.Find in
            ' FindByNum_Movimiento search by key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNum_Movimiento}, true))
            ' Num_Movimiento may not be DBNull. A row added or edited without it raises
            ' NoNullAllowedException.
            Me.columnNum_Movimiento.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Returns a detached typed row holding column defaults. It is not in the table until
        ''' added, and Num_Movimiento has to be set first because that column rejects DBNull.
        ''' </summary>
        Public Function NewHistorico_BalanzasEmpaquetadoRow() As Historico_BalanzasEmpaquetadoRow
            Return CType(Me.NewRow,Historico_BalanzasEmpaquetadoRow)
        End Function

        ''' <summary>
        ''' The base NewRow calls this method. Returning the typed row class here is what makes
        ''' every row created for this table a Historico_BalanzasEmpaquetadoRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Historico_BalanzasEmpaquetadoRow(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to the base table, which uses it when it allocates row
        ''' arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Historico_BalanzasEmpaquetadoRow)
        End Function

        ''' <summary>
        ''' Each of these four overrides calls the base first, so the untyped DataTable event fires
        ''' before the typed one. Each also casts e.Row to the typed class to build the typed event
        ''' argument.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Historico_BalanzasEmpaquetadoRowChanged(Me, New Historico_BalanzasEmpaquetadoRowChangeEvent(CType(e.Row,Historico_BalanzasEmpaquetadoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Historico_BalanzasEmpaquetadoRowChanging(Me, New Historico_BalanzasEmpaquetadoRowChangeEvent(CType(e.Row,Historico_BalanzasEmpaquetadoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Historico_BalanzasEmpaquetadoRowDeleted(Me, New Historico_BalanzasEmpaquetadoRowChangeEvent(CType(e.Row,Historico_BalanzasEmpaquetadoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Historico_BalanzasEmpaquetadoRowDeleting(Me, New Historico_BalanzasEmpaquetadoRowChangeEvent(CType(e.Row,Historico_BalanzasEmpaquetadoRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row from the collection outright instead of marking it Deleted, so a data
        ''' adapter does not see it as a pending deletion.
        ''' </summary>
        Public Sub RemoveHistorico_BalanzasEmpaquetadoRow(ByVal row As Historico_BalanzasEmpaquetadoRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Historico_BalanzasEmpaquetadoRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Holds the owning table, cast once at construction so the properties can use its typed
        ''' column objects directly.
        ''' </summary>
        Private tableHistorico_BalanzasEmpaquetado As Historico_BalanzasEmpaquetadoDataTable

        ''' <summary>
        ''' Takes the DataRowBuilder passed down from NewRowFromBuilder. The cast throws
        ''' InvalidCastException if the builder's table is not a
        ''' Historico_BalanzasEmpaquetadoDataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableHistorico_BalanzasEmpaquetado = CType(Me.Table,Historico_BalanzasEmpaquetadoDataTable)
        End Sub

        ''' <summary>
        ''' Terminal is read as a Decimal. A DBNull cell throws StrongTypingException, so callers
        ''' that may meet nulls should check IsTerminalNull first.
        ''' </summary>
        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableHistorico_BalanzasEmpaquetado.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Historico_BalanzasEmpaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistorico_BalanzasEmpaquetado.TerminalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Fecha is read as a Date and may be DBNull; IsFechaNull tests for that without raising
        ''' StrongTypingException.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableHistorico_BalanzasEmpaquetado.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'Historico_BalanzasEmpaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistorico_BalanzasEmpaquetado.FechaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Hora is a separate Date column from Fecha. Each holds a full date and time value, and
        ''' this getter throws StrongTypingException on DBNull.
        ''' </summary>
        Public Property Hora() As Date
            Get
                Try 
                    Return CType(Me(Me.tableHistorico_BalanzasEmpaquetado.HoraColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hora' in table 'Historico_BalanzasEmpaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistorico_BalanzasEmpaquetado.HoraColumn) = value
            End Set
        End Property

        Public Property Codigo_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableHistorico_BalanzasEmpaquetado.Codigo_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Articulo' in table 'Historico_BalanzasEmpaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistorico_BalanzasEmpaquetado.Codigo_ArticuloColumn) = value
            End Set
        End Property

        Public Property Peso() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableHistorico_BalanzasEmpaquetado.PesoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Peso' in table 'Historico_BalanzasEmpaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistorico_BalanzasEmpaquetado.PesoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Importe_Total is read as a Decimal, and DBNull throws as in the other getters.
        ''' </summary>
        Public Property Importe_Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableHistorico_BalanzasEmpaquetado.Importe_TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_Total' in table 'Historico_BalanzasEmpaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistorico_BalanzasEmpaquetado.Importe_TotalColumn) = value
            End Set
        End Property

        Public Property Tara() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableHistorico_BalanzasEmpaquetado.TaraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tara' in table 'Historico_BalanzasEmpaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistorico_BalanzasEmpaquetado.TaraColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' NumeroEtiquetas is a Decimal here, matching its column in InitClass, unlike the Integer
        ''' property of the same name in EmpaquetadoRow.
        ''' </summary>
        Public Property NumeroEtiquetas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableHistorico_BalanzasEmpaquetado.NumeroEtiquetasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumeroEtiquetas' in table 'Historico_BalanzasEmpaquetado' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistorico_BalanzasEmpaquetado.NumeroEtiquetasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Lets callers test for DBNull before reading Terminal, whose getter would otherwise throw
        ''' StrongTypingException. For example, a row added with only Num_Movimiento set returns
        ''' True here.
        ''' </summary>
        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableHistorico_BalanzasEmpaquetado.TerminalColumn)
        End Function

        ''' <summary>
        ''' Applies the same test to Fecha: True means the Fecha getter would throw, so a caller can
        ''' choose a fallback first.
        ''' </summary>
        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableHistorico_BalanzasEmpaquetado.FechaColumn)
        End Function
    End Class

    ''' <summary>
    ''' Event argument for the history-table events. It pairs the typed row with the DataRowAction,
    ''' and both are fixed at construction.
    ''' </summary>
    Public Class Historico_BalanzasEmpaquetadoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Historico_BalanzasEmpaquetadoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Historico_BalanzasEmpaquetadoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Historico_BalanzasEmpaquetadoRow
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
