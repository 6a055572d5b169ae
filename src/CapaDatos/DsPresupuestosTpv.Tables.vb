Option Strict Off
Option Explicit On

' Typed DataSet DsPresupuestosTpv: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsPresupuestosTpv

    ''' <summary>
    ''' Typed reference to the header table. InitClass sets it when it creates the table. InitVars
    ''' sets it again by looking up the name "PresupuestosTpv_Cabecera" in the Tables collection, so
    ''' after a clone or a removal it points at whatever that lookup finds, or Nothing.
    ''' </summary>
    Private tablePresupuestosTpv_Cabecera As PresupuestosTpv_CabeceraDataTable

    ''' <summary>
    ''' Typed reference to the lines table. It is kept in step with the Tables collection in the
    ''' same way as the header field: InitClass creates it, and InitVars resolves it again by the
    ''' name "PresupuestosTpv_Lineas".
    ''' </summary>
    Private tablePresupuestosTpv_Lineas As PresupuestosTpv_LineasDataTable

    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode. It starts as IncludeSchema, and
    ''' InitClass sets that value again. Because the value lives in this private field, Clone has to
    ''' copy it across by hand.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' Builds the dataset inside a BeginInit/EndInit bracket. InitClass creates and adds both typed
    ''' tables. The collection handlers are attached only after that, so the two Tables.Add calls
    ''' made during construction never reach SchemaChanged.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' A single handler instance serves both the table and relation collections. Any later
        ' removal from either collection makes the typed fields resolve their tables again.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    ''' <summary>
    ''' The attributes hide the table from the property grid and make designer serialization write
    ''' out the table's contents rather than a reference.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PresupuestosTpv_Cabecera() As PresupuestosTpv_CabeceraDataTable
        Get
            ' Returns the cached field, not a fresh lookup. After the table is removed from
            ' Tables, SchemaChanged runs InitVars, and this property then returns Nothing.
            Return Me.tablePresupuestosTpv_Cabecera
        End Get
    End Property

    ''' <summary>
    ''' Same pattern as the header property: hidden from browsing, serialized by content, and backed
    ''' by the field that InitVars resets.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PresupuestosTpv_Lineas() As PresupuestosTpv_LineasDataTable
        Get
            ' Returns Nothing once a table named "PresupuestosTpv_Lineas" is no longer in Tables
            ' and SchemaChanged has run.
            Return Me.tablePresupuestosTpv_Lineas
        End Get
    End Property

    ''' <summary>
    ''' The getter and setter work only on the private field. Clone and InitClass both go through
    ''' this property, so the mode survives a clone.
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
    ''' Shadows the base property but returns the same underlying collection. Tables added or
    ''' removed through it still raise CollectionChanged, which the constructor wired to
    ''' SchemaChanged.
    ''' </summary>
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    ''' <summary>
    ''' Returns the base relation collection unchanged. InitClass adds no relations here, but
    ''' removing any relation still raises CollectionChanged with Remove, and that runs InitVars.
    ''' </summary>
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    ''' <summary>
    ''' Rebuilds the schema through InitClass inside BeginInit/EndInit, like the constructor. Unlike
    ''' the constructor, it attaches no CollectionChanged handlers.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' The base Clone copies the schema into a new instance of this type without its rows.
    ''' cln.InitVars then points the clone's typed table fields, and each table's column fields, at
    ''' the objects actually held in the clone's Tables collection.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsPresupuestosTpv = CType(MyBase.Clone,DsPresupuestosTpv)
        cln.InitVars
        ' Copied explicitly because the mode is kept in a private field that the base Clone does
        ' not carry over.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shorthand for InitVars(true): it resolves the table fields and also has each table refresh
    ''' its column fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Looks up each table by its fixed name. The name indexer returns Nothing for a missing table,
    ''' and the field becomes Nothing. When initTable is True, each table that was found also calls
    ''' its own InitVars to rebind its columns. When initTable is False, only the table fields
    ''' change.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' If a table with this name exists but is a plain DataTable rather than the typed class,
        ' CType throws InvalidCastException.
        Me.tablePresupuestosTpv_Cabecera = CType(MyBase.Tables("PresupuestosTpv_Cabecera"),PresupuestosTpv_CabeceraDataTable)
        If (initTable = true) Then
            ' The null check skips the column refresh for a table that is not present, so a
            ' missing header table does not stop the lines table from being resolved.
            If (Not (Me.tablePresupuestosTpv_Cabecera) Is Nothing) Then
                Me.tablePresupuestosTpv_Cabecera.InitVars
            End If
        End If
        Me.tablePresupuestosTpv_Lineas = CType(MyBase.Tables("PresupuestosTpv_Lineas"),PresupuestosTpv_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePresupuestosTpv_Lineas) Is Nothing) Then
                Me.tablePresupuestosTpv_Lineas.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the dataset-level identity, namespace and serialization mode, then creates the two
    ''' typed tables and adds them, header first and lines second. Callers that index Tables by
    ''' position see that order.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsPresupuestosTpv"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsPresupuestosTpv.xsd"
        ' With EnforceConstraints True, the lines table's primary key and its non-null key columns
        ' are checked as soon as a row is added or changed. For example, a second row with the
        ' same Linea and Numero throws ConstraintException.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePresupuestosTpv_Cabecera = New PresupuestosTpv_CabeceraDataTable()
        MyBase.Tables.Add(Me.tablePresupuestosTpv_Cabecera)
        Me.tablePresupuestosTpv_Lineas = New PresupuestosTpv_LineasDataTable()
        MyBase.Tables.Add(Me.tablePresupuestosTpv_Lineas)
    End Sub

    ''' <summary>
    ''' Acts only on Remove. Add and Refresh actions pass through untouched. For example,
    ''' Tables.Remove("PresupuestosTpv_Lineas") leads here, InitVars finds no such table, and the
    ''' PresupuestosTpv_Lineas property then returns Nothing.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Handler signature for the typed header row events. The argument carries the row already cast
    ''' to PresupuestosTpv_CabeceraRow.
    ''' </summary>
    Public Delegate Sub PresupuestosTpv_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As PresupuestosTpv_CabeceraRowChangeEvent)

    ''' <summary>
    ''' Handler signature for the typed line row events raised by the overrides in
    ''' PresupuestosTpv_LineasDataTable.
    ''' </summary>
    Public Delegate Sub PresupuestosTpv_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As PresupuestosTpv_LineasRowChangeEvent)

    Partial Public Class PresupuestosTpv_CabeceraDataTable

        ''' <summary>
        ''' Sets TableName before InitClass, so the table already has the name that the dataset's
        ''' InitVars looks up. BeginInit/EndInit bracket the schema construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "PresupuestosTpv_Cabecera"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies table-level settings from an existing DataTable, but only the ones that differ
        ''' from that table's DataSet, so matching settings keep following whichever dataset the new
        ''' table joins. The source table must belong to a DataSet: table.DataSet is read without a
        ''' null check. Columns and rows are not copied here.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names. For example, a table with Locale es-ES
            ' inside a dataset with en-US gets es-ES copied, while two en-US locales leave Locale
            ' unset.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied every time, whether or not they match the
            ' dataset.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' The column accessors return cached DataColumn fields, and the row properties index
        ''' through them. If a field has not been bound, the row indexer receives Nothing.
        ''' </summary>
        Public ReadOnly Property NumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property Codigo_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Cliente
            End Get
        End Property

        Public ReadOnly Property Nombre_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Cliente
            End Get
        End Property

        Public ReadOnly Property Telefono_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono_Cliente
            End Get
        End Property

        Public ReadOnly Property ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte
            End Get
        End Property

        Public ReadOnly Property EmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado
            End Get
        End Property

        Public ReadOnly Property Dto_PctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Pct
            End Get
        End Property

        Public ReadOnly Property Nota_Cabecera1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNota_Cabecera1
            End Get
        End Property

        Public ReadOnly Property Nota_Cabecera2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNota_Cabecera2
            End Get
        End Property

        Public ReadOnly Property Nota_Cabecera3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNota_Cabecera3
            End Get
        End Property

        Public ReadOnly Property PasadoA_ComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPasadoA_Comanda
            End Get
        End Property

        Public ReadOnly Property NombreFiscal_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreFiscal_Cliente
            End Get
        End Property

        Public ReadOnly Property Pais_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPais_Cliente
            End Get
        End Property

        Public ReadOnly Property CP_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP_Cliente
            End Get
        End Property

        Public ReadOnly Property Direccion_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion_Cliente
            End Get
        End Property

        Public ReadOnly Property NIF_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIF_Cliente
            End Get
        End Property

        Public ReadOnly Property Poblacion_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion_Cliente
            End Get
        End Property

        Public ReadOnly Property Provincia_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvincia_Cliente
            End Get
        End Property

        Public ReadOnly Property CodigoPais_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoPais_Cliente
            End Get
        End Property

        Public ReadOnly Property Email_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail_Cliente
            End Get
        End Property

        Public ReadOnly Property TipoDocumento_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDocumento_Cliente
            End Get
        End Property

        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
        ''' accepted, so it can be larger than the number of live rows.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
    End Class

    Partial Public Class PresupuestosTpv_CabeceraRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning table, cast once at construction, so each property can reach its column
        ''' object without casting Me.Table again.
        ''' </summary>
        Private tablePresupuestosTpv_Cabecera As PresupuestosTpv_CabeceraDataTable

        ''' <summary>
        ''' Only the DataRowBuilder passed in by the table's row factory can create a row. Me.Table
        ''' is already set by the base constructor, which is why the cast right after it succeeds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePresupuestosTpv_Cabecera = CType(Me.Table,PresupuestosTpv_CabeceraDataTable)
        End Sub

        ''' <summary>
        ''' The getter casts the stored object to Decimal. A DBNull value makes CType throw
        ''' InvalidCastException, which is rethrown as StrongTypingException with that exception as
        ''' the inner one. The setter stores the value through the column indexer, and the column
        ''' does any type conversion.
        ''' </summary>
        Public Property Numero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePresupuestosTpv_Cabecera.NumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'PresupuestosTpv_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePresupuestosTpv_Cabecera.NumeroColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same DBNull handling as the other getters, with a Date cast. Reading Fecha from a row
        ''' whose Fecha was never set throws StrongTypingException.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePresupuestosTpv_Cabecera.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'PresupuestosTpv_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePresupuestosTpv_Cabecera.FechaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A Decimal column. As with Numero, callers that may meet DBNull should test IsNull on
        ''' Codigo_ClienteColumn before reading.
        ''' </summary>
        Public Property Codigo_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePresupuestosTpv_Cabecera.Codigo_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Cliente' in table 'PresupuestosTpv_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePresupuestosTpv_Cabecera.Codigo_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The cast to String also fails on DBNull, so a missing name surfaces as
        ''' StrongTypingException rather than as Nothing or an empty string.
        ''' </summary>
        Public Property Nombre_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tablePresupuestosTpv_Cabecera.Nombre_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Cliente' in table 'PresupuestosTpv_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePresupuestosTpv_Cabecera.Nombre_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A Decimal getter with the same DBNull-to-StrongTypingException path.
        ''' </summary>
        Public Property Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePresupuestosTpv_Cabecera.ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe' in table 'PresupuestosTpv_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePresupuestosTpv_Cabecera.ImporteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A Decimal getter. Assigning through the setter replaces the column value and raises the
        ''' table's row change events.
        ''' </summary>
        Public Property Empleado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePresupuestosTpv_Cabecera.EmpleadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empleado' in table 'PresupuestosTpv_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePresupuestosTpv_Cabecera.EmpleadoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Name kept as the column defines it. A Decimal read and written through the header
        ''' table's column of that name.
        ''' </summary>
        Public Property Dto_Pct() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePresupuestosTpv_Cabecera.Dto_PctColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto_Pct' in table 'PresupuestosTpv_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePresupuestosTpv_Cabecera.Dto_PctColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The three note properties each map to their own column and fail in the same way on
        ''' DBNull.
        ''' </summary>
        Public Property Nota_Cabecera1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePresupuestosTpv_Cabecera.Nota_Cabecera1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nota_Cabecera1' in table 'PresupuestosTpv_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePresupuestosTpv_Cabecera.Nota_Cabecera1Column) = value
            End Set
        End Property

        Public Property Nota_Cabecera2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePresupuestosTpv_Cabecera.Nota_Cabecera2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nota_Cabecera2' in table 'PresupuestosTpv_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePresupuestosTpv_Cabecera.Nota_Cabecera2Column) = value
            End Set
        End Property

        Public Property Nota_Cabecera3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePresupuestosTpv_Cabecera.Nota_Cabecera3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nota_Cabecera3' in table 'PresupuestosTpv_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePresupuestosTpv_Cabecera.Nota_Cabecera3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' A String read through the Pais_Cliente column. DBNull gives StrongTypingException.
        ''' </summary>
        Public Property Pais_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tablePresupuestosTpv_Cabecera.Pais_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pais_Cliente' in table 'PresupuestosTpv_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePresupuestosTpv_Cabecera.Pais_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A String getter. A postcode stored as text keeps any leading zeros, which a numeric
        ''' column would drop.
        ''' </summary>
        Public Property CP_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tablePresupuestosTpv_Cabecera.CP_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP_Cliente' in table 'PresupuestosTpv_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePresupuestosTpv_Cabecera.CP_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A String getter, with the usual DBNull handling.
        ''' </summary>
        Public Property Direccion_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tablePresupuestosTpv_Cabecera.Direccion_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion_Cliente' in table 'PresupuestosTpv_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePresupuestosTpv_Cabecera.Direccion_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A String getter, with the usual DBNull handling.
        ''' </summary>
        Public Property NIF_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tablePresupuestosTpv_Cabecera.NIF_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NIF_Cliente' in table 'PresupuestosTpv_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePresupuestosTpv_Cabecera.NIF_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A String getter, with the usual DBNull handling.
        ''' </summary>
        Public Property Poblacion_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tablePresupuestosTpv_Cabecera.Poblacion_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poblacion_Cliente' in table 'PresupuestosTpv_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePresupuestosTpv_Cabecera.Poblacion_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A String getter, with the usual DBNull handling.
        ''' </summary>
        Public Property Provincia_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tablePresupuestosTpv_Cabecera.Provincia_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Provincia_Cliente' in table 'PresupuestosTpv_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePresupuestosTpv_Cabecera.Provincia_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A String getter, with the usual DBNull handling.
        ''' </summary>
        Public Property Email_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tablePresupuestosTpv_Cabecera.Email_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email_Cliente' in table 'PresupuestosTpv_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePresupuestosTpv_Cabecera.Email_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Stored and read as Decimal. The getter converts DBNull into StrongTypingException like
        ''' the others.
        ''' </summary>
        Public Property TipoDocumento_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePresupuestosTpv_Cabecera.TipoDocumento_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoDocumento_Cliente' in table 'PresupuestosTpv_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePresupuestosTpv_Cabecera.TipoDocumento_ClienteColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event data for header row events. It pairs the typed row with the DataRowAction that
    ''' triggered the event, such as Add, Change or Delete.
    ''' </summary>
    Public Class PresupuestosTpv_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As PresupuestosTpv_CabeceraRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the row and action as given, and the read-only properties return them.
        ''' </summary>
        Public Sub New(ByVal row As PresupuestosTpv_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As PresupuestosTpv_CabeceraRow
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

    Partial Public Class PresupuestosTpv_LineasDataTable

        ''' <summary>
        ''' The lines table's copy constructor. It applies the same rules as the header one:
        ''' CaseSensitive, Locale and Namespace are copied only when they differ from the source's
        ''' DataSet, Prefix and MinimumCapacity always. The source must belong to a DataSet.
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
        ''' Bound by InitClass at creation and again by InitVars after a clone. It is one of the two
        ''' primary key columns.
        ''' </summary>
        Public ReadOnly Property NumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero
            End Get
        End Property

        ''' <summary>
        ''' The second primary key column, listed first in the key. FindByLineaNumero passes its
        ''' value first.
        ''' </summary>
        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property PLUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property

        Public ReadOnly Property Numero_ProporcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Proporcion
            End Get
        End Property

        Public ReadOnly Property Dto_PctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Pct
            End Get
        End Property

        Public ReadOnly Property Total_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Linea
            End Get
        End Property

        Public ReadOnly Property Empleado_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado_Linea
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed positional access. An index outside 0 to Count-1 makes the underlying Rows lookup
        ''' throw IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As PresupuestosTpv_LineasRow
            Get
                Return CType(Me.Rows(index),PresupuestosTpv_LineasRow)
            End Get
        End Property

        ''' <summary>
        ''' Adds a row that already exists. It must have been created by this table, for example
        ''' with NewPresupuestosTpv_LineasRow, and must not already be attached, or Rows.Add rejects
        ''' it.
        ''' </summary>
        Public Overloads Sub AddPresupuestosTpv_LineasRow(ByVal row As PresupuestosTpv_LineasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Parameters map to columns by position in the order InitClass adds them. For example, (5,
        ''' 1, ...) gives Numero 5 and Linea 1. Calling it again with the same two values throws
        ''' ConstraintException from the primary key, and in that case no row is added.
        ''' </summary>
        Public Overloads Function AddPresupuestosTpv_LineasRow(ByVal Numero As Decimal, ByVal Linea As Decimal, ByVal PLU As Decimal, ByVal Descripcion As String, ByVal Unidades As Decimal, ByVal Precio As Decimal, ByVal Numero_Proporcion As Decimal, ByVal Dto_Pct As Decimal, ByVal Total_Linea As Decimal, ByVal Empleado_Linea As Decimal) As PresupuestosTpv_LineasRow
            Dim rowPresupuestosTpv_LineasRow As PresupuestosTpv_LineasRow = CType(Me.NewRow,PresupuestosTpv_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Numero, Linea, PLU, Descripcion, Unidades, Precio, Numero_Proporcion, Dto_Pct, Total_Linea, Empleado_Linea}
            ' ItemArray fills the detached row in one step, before the row joins the table, so the
            ' constraint checks and change events run once, at Rows.Add.
            rowPresupuestosTpv_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPresupuestosTpv_LineasRow)
            Return rowPresupuestosTpv_LineasRow
        End Function

        Public Function FindByLineaNumero(ByVal Linea As Decimal, ByVal Numero As Decimal) As PresupuestosTpv_LineasRow
            Return CType(Me.Rows.Find(New Object() {Linea, Numero}),PresupuestosTpv_LineasRow)
        End Function

        ''' <summary>
        ''' The base Clone copies the schema into a new instance produced by CreateInstance.
        ''' InitVars then rebinds the typed column fields to the clone's own columns by name, so the
        ''' accessors do not point at this table's columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PresupuestosTpv_LineasDataTable = CType(MyBase.Clone,PresupuestosTpv_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' The base Clone and Copy call this, so the copies they produce are
        ''' PresupuestosTpv_LineasDataTable instances rather than plain DataTables.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PresupuestosTpv_LineasDataTable()
        End Function

        ''' <summary>
        ''' Looks up each column by name. A name that is not present yields Nothing for that field,
        ''' and row properties using it then fail when they index with Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnNumero_Proporcion = MyBase.Columns("Numero_Proporcion")
            Me.columnDto_Pct = MyBase.Columns("Dto_Pct")
            Me.columnTotal_Linea = MyBase.Columns("Total_Linea")
            Me.columnEmpleado_Linea = MyBase.Columns("Empleado_Linea")
        End Sub

        ''' <summary>
        ''' Column order here fixes the positional layout that AddPresupuestosTpv_LineasRow and
        ''' ItemArray use. Every column is an element-mapped Decimal except Descripcion, which is a
        ''' String.
        ''' </summary>
        Private Sub InitClass()
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.columnNumero_Proporcion = New Global.System.Data.DataColumn("Numero_Proporcion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Proporcion)
            Me.columnDto_Pct = New Global.System.Data.DataColumn("Dto_Pct", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto_Pct)
            Me.columnTotal_Linea = New Global.System.Data.DataColumn("Total_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Linea)
            Me.columnEmpleado_Linea = New Global.System.Data.DataColumn("Empleado_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado_Linea)
            ' The final True makes this unique constraint the table's primary key over Linea and
            ' Numero. Rows.Find depends on it, and a duplicate pair is rejected.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLinea, Me.columnNumero}, true))
            ' Both key columns reject DBNull, so a row added without a Numero or Linea fails at
            ' Rows.Add.
            Me.columnLinea.AllowDBNull = false
            Me.columnNumero.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Returns a detached typed row whose columns hold their defaults, which is DBNull here. It
        ''' becomes part of the table only when passed to AddPresupuestosTpv_LineasRow.
        ''' </summary>
        Public Function NewPresupuestosTpv_LineasRow() As PresupuestosTpv_LineasRow
            Return CType(Me.NewRow,PresupuestosTpv_LineasRow)
        End Function

        ''' <summary>
        ''' The base NewRow calls this, and that is how every row in the table becomes a
        ''' PresupuestosTpv_LineasRow. GetRowType reports the same type to the base class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PresupuestosTpv_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PresupuestosTpv_LineasRow)
        End Function

        ''' <summary>
        ''' The base handling runs first, then the typed event is raised with the row cast to the
        ''' line type and the original action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PresupuestosTpv_LineasRowChanged(Me, New PresupuestosTpv_LineasRowChangeEvent(CType(e.Row,PresupuestosTpv_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before a change is committed. Since it reuses the base pipeline, an exception
        ''' thrown from a handler stops the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PresupuestosTpv_LineasRowChanging(Me, New PresupuestosTpv_LineasRowChangeEvent(CType(e.Row,PresupuestosTpv_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after a row is marked deleted. Its column values can then be read only in their
        ''' Original version.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PresupuestosTpv_LineasRowDeleted(Me, New PresupuestosTpv_LineasRowChangeEvent(CType(e.Row,PresupuestosTpv_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before deletion, while the row's current values are still readable through the
        ''' typed properties.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PresupuestosTpv_LineasRowDeleting(Me, New PresupuestosTpv_LineasRowChangeEvent(CType(e.Row,PresupuestosTpv_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once, as Delete followed by
        ''' AcceptChanges. It leaves no Deleted row behind for a later update to act on.
        ''' </summary>
        Public Sub RemovePresupuestosTpv_LineasRow(ByVal row As PresupuestosTpv_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class PresupuestosTpv_LineasRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning lines table, cast once when the row is built, and used by every property to
        ''' find its column.
        ''' </summary>
        Private tablePresupuestosTpv_Lineas As PresupuestosTpv_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePresupuestosTpv_Lineas = CType(Me.Table,PresupuestosTpv_LineasDataTable)
        End Sub

        ''' <summary>
        ''' Numero is a required key column, but a new detached row still holds DBNull until it is
        ''' set. Reading Numero before assigning it throws StrongTypingException.
        ''' </summary>
        Public Property Numero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePresupuestosTpv_Lineas.NumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'PresupuestosTpv_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePresupuestosTpv_Lineas.NumeroColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Key column, with the same rule as Numero. Changing it on an attached row is checked
        ''' against the primary key, so it fails if another row already has this Linea with the same
        ''' Numero.
        ''' </summary>
        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePresupuestosTpv_Lineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'PresupuestosTpv_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePresupuestosTpv_Lineas.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A Decimal getter. Reading it while the value is DBNull throws StrongTypingException, as
        ''' with the other non-key columns.
        ''' </summary>
        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePresupuestosTpv_Lineas.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'PresupuestosTpv_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePresupuestosTpv_Lineas.PLUColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Descripcion may be DBNull. Calling IsDescripcionNull first avoids the
        ''' StrongTypingException this getter throws in that case.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePresupuestosTpv_Lineas.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'PresupuestosTpv_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePresupuestosTpv_Lineas.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A Decimal getter. DBNull causes StrongTypingException.
        ''' </summary>
        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePresupuestosTpv_Lineas.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'PresupuestosTpv_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePresupuestosTpv_Lineas.UnidadesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Precio may be DBNull. Test with IsPrecioNull before reading.
        ''' </summary>
        Public Property Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePresupuestosTpv_Lineas.PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio' in table 'PresupuestosTpv_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePresupuestosTpv_Lineas.PrecioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A Decimal getter, with the same DBNull handling as the rest.
        ''' </summary>
        Public Property Numero_Proporcion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePresupuestosTpv_Lineas.Numero_ProporcionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Proporcion' in table 'PresupuestosTpv_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePresupuestosTpv_Lineas.Numero_ProporcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A Decimal read through this table's own Dto_Pct column, separate from the header table's
        ''' column of the same name.
        ''' </summary>
        Public Property Dto_Pct() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePresupuestosTpv_Lineas.Dto_PctColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto_Pct' in table 'PresupuestosTpv_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePresupuestosTpv_Lineas.Dto_PctColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A Decimal getter. The stored value is returned as it is, and nothing here derives it
        ''' from Unidades, Precio or Dto_Pct.
        ''' </summary>
        Public Property Total_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePresupuestosTpv_Lineas.Total_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Linea' in table 'PresupuestosTpv_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePresupuestosTpv_Lineas.Total_LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tests the stored value for DBNull without casting, so it never throws, unlike the
        ''' Descripcion getter.
        ''' </summary>
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tablePresupuestosTpv_Lineas.DescripcionColumn)
        End Function

        ''' <summary>
        ''' Returns True when Precio holds DBNull, so the caller can skip reading Precio and avoid a
        ''' StrongTypingException.
        ''' </summary>
        Public Function IsPrecioNull() As Boolean
            Return Me.IsNull(Me.tablePresupuestosTpv_Lineas.PrecioColumn)
        End Function
    End Class

    ''' <summary>
    ''' Event data for line row events. The lines table's overrides build one for each changing,
    ''' changed, deleting and deleted notification.
    ''' </summary>
    Public Class PresupuestosTpv_LineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As PresupuestosTpv_LineasRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Keeps the typed row and action exactly as passed, and the two read-only properties
        ''' expose them to handlers.
        ''' </summary>
        Public Sub New(ByVal row As PresupuestosTpv_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As PresupuestosTpv_LineasRow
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
