Option Strict Off
Option Explicit On

' Typed DataSet DsParametrosHandyTPV: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsParametrosHandyTPV

    ''' <summary>
    ''' Typed reference to the GruposTrabajo table in MyBase.Tables. InitClass sets it on
    ''' construction, and InitVars sets it again by looking up the table name after a clone or a
    ''' removal from Tables.
    ''' </summary>
    Private tableGruposTrabajo As GruposTrabajoDataTable

    ''' <summary>
    ''' Typed reference to the ListaConUnidades table. It is set by InitClass and refreshed by name
    ''' in InitVars, like the other three table fields.
    ''' </summary>
    Private tableListaConUnidades As ListaConUnidadesDataTable

    ''' <summary>
    ''' Typed reference to the MenusDePerfil table. It is kept in step with MyBase.Tables by
    ''' InitVars.
    ''' </summary>
    Private tableMenusDePerfil As MenusDePerfilDataTable

    ''' <summary>
    ''' Typed reference to the PlatosMenuDelPerfil table. It is kept in step with MyBase.Tables by
    ''' InitVars.
    ''' </summary>
    Private tablePlatosMenuDelPerfil As PlatosMenuDelPerfilDataTable

    ''' <summary>
    ''' Backing field for the overridden SchemaSerializationMode. It starts as IncludeSchema and
    ''' InitClass assigns the same value again, so a new instance writes its schema with its data
    ''' unless a caller changes the mode.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' Constructor. BeginInit and EndInit bracket InitClass so the four tables are built as one
    ''' initialization step. The handler is attached after InitClass, so the Tables.Add calls made
    ''' there never reach SchemaChanged.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' A single handler instance is shared by both collections. SchemaChanged acts on removals
        ' and ignores adds and refreshes.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Browsable(false) hides the property from property grids. Content visibility lets a designer
    ''' serialize the table's contents rather than the reference. The getter returns the cached
    ''' field, which becomes Nothing once SchemaChanged has run after the GruposTrabajo table was
    ''' removed from Tables.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GruposTrabajo() As GruposTrabajoDataTable
        Get
            Return Me.tableGruposTrabajo
        End Get
    End Property

    ''' <summary>
    ''' Returns the cached ListaConUnidades table. After that table is removed from Tables,
    ''' InitVars's lookup by name finds nothing, so this returns Nothing.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ListaConUnidades() As ListaConUnidadesDataTable
        Get
            Return Me.tableListaConUnidades
        End Get
    End Property

    ''' <summary>
    ''' Returns the cached MenusDePerfil table, refreshed by InitVars after removals and clones.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MenusDePerfil() As MenusDePerfilDataTable
        Get
            Return Me.tableMenusDePerfil
        End Get
    End Property

    ''' <summary>
    ''' Returns the cached PlatosMenuDelPerfil table, refreshed by InitVars after removals and
    ''' clones.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PlatosMenuDelPerfil() As PlatosMenuDelPerfilDataTable
        Get
            Return Me.tablePlatosMenuDelPerfil
        End Get
    End Property

    ''' <summary>
    ''' The mode is held in a field of this class rather than in the base. For that reason Clone
    ''' copies it to the new instance by hand.
    ''' </summary>
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            ' No validation happens here. Any SchemaSerializationMode value is stored as given and
            ' read back by the getter.
            Me._schemaSerializationMode = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the same collection object as MyBase.Tables. Adding or removing through it therefore
    ''' raises the CollectionChanged event hooked in New, which keeps the typed table fields in
    ''' step.
    ''' </summary>
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    ''' <summary>
    ''' Returns the base relation collection. Removing a relation through it also reaches
    ''' SchemaChanged, which then reruns InitVars.
    ''' </summary>
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    ''' <summary>
    ''' The base DataSet calls this to set up a derived instance. It rebuilds the four typed tables
    ''' with InitClass inside BeginInit/EndInit, the same way the public constructor does, but it
    ''' attaches no SchemaChanged handler.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' MyBase.Clone produces a new DsParametrosHandyTPV with the same schema and no rows. The cast
    ''' cannot fail for this type.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsParametrosHandyTPV = CType(MyBase.Clone,DsParametrosHandyTPV)
        ' Re-reads every typed table field, and each table's column fields, from the clone's own
        ' Tables collection by name. This way the clone's properties return the tables the clone
        ' actually holds.
        cln.InitVars
        ' Copied by hand because the value lives in this class's own field, not in state the base
        ' clone carries over.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Convenience overload that refreshes both the table fields and every table's column fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Re-reads each typed table field from MyBase.Tables by name. A name not present yields
    ''' Nothing, and the Nothing checks then skip that table's column refresh. With initTable False,
    ''' the table fields are updated but each table's column fields are left as they were.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' CType throws InvalidCastException if a table named GruposTrabajo exists but is a plain
        ' DataTable or another type. That can happen after such a table is added under this name.
        Me.tableGruposTrabajo = CType(MyBase.Tables("GruposTrabajo"),GruposTrabajoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGruposTrabajo) Is Nothing) Then
                Me.tableGruposTrabajo.InitVars
            End If
        End If
        ' Same lookup for ListaConUnidades. Its InitVars rebinds idLinea, CodPLU, Unidades and
        ' Descripcion by column name.
        Me.tableListaConUnidades = CType(MyBase.Tables("ListaConUnidades"),ListaConUnidadesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListaConUnidades) Is Nothing) Then
                Me.tableListaConUnidades.InitVars
            End If
        End If
        ' Same lookup for MenusDePerfil. The table's own InitVars then refreshes its column
        ' fields.
        Me.tableMenusDePerfil = CType(MyBase.Tables("MenusDePerfil"),MenusDePerfilDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMenusDePerfil) Is Nothing) Then
                Me.tableMenusDePerfil.InitVars
            End If
        End If
        ' Same lookup for PlatosMenuDelPerfil. Its InitVars rebinds all six column fields by name.
        Me.tablePlatosMenuDelPerfil = CType(MyBase.Tables("PlatosMenuDelPerfil"),PlatosMenuDelPerfilDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlatosMenuDelPerfil) Is Nothing) Then
                Me.tablePlatosMenuDelPerfil.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the DataSet identity and creates the four typed tables. The Add order fixes their
    ''' positions in Tables: GruposTrabajo at 0, ListaConUnidades at 1, MenusDePerfil at 2 and
    ''' PlatosMenuDelPerfil at 3. Code that indexes Tables by number depends on this order.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsParametrosHandyTPV"
        Me.Prefix = ""
        ' XML namespace for the DataSet. The table constructors that copy an existing table
        ' compare their source's namespace against its DataSet's namespace to decide whether to
        ' set their own.
        Me.Namespace = "http://tempuri.org/DsParametrosHandyTPV.xsd"
        ' With constraints enforced, unique and foreign-key constraints are checked on each
        ' change. Loading rows that break one throws ConstraintException instead of leaving
        ' inconsistent data.
        Me.EnforceConstraints = true
        ' Matches the field's initial value. Cloned instances get the source's mode afterwards, in
        ' Clone.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableGruposTrabajo = New GruposTrabajoDataTable()
        MyBase.Tables.Add(Me.tableGruposTrabajo)
        Me.tableListaConUnidades = New ListaConUnidadesDataTable()
        MyBase.Tables.Add(Me.tableListaConUnidades)
        Me.tableMenusDePerfil = New MenusDePerfilDataTable()
        MyBase.Tables.Add(Me.tableMenusDePerfil)
        Me.tablePlatosMenuDelPerfil = New PlatosMenuDelPerfilDataTable()
        MyBase.Tables.Add(Me.tablePlatosMenuDelPerfil)
    End Sub

    ''' <summary>
    ''' On a Remove from Tables or Relations, InitVars re-reads every field by name. A removed
    ''' table's field then becomes Nothing instead of still pointing at a table this DataSet no
    ''' longer holds. Additions are not handled here.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Signature of the typed GruposTrabajo row events. The table is passed as sender, and the
    ''' event arguments carry the typed row and its DataRowAction.
    ''' </summary>
    Public Delegate Sub GruposTrabajoRowChangeEventHandler(ByVal sender As Object, ByVal e As GruposTrabajoRowChangeEvent)

    ''' <summary>
    ''' Signature of the four ListaConUnidades row events raised by that table's OnRow overrides.
    ''' </summary>
    Public Delegate Sub ListaConUnidadesRowChangeEventHandler(ByVal sender As Object, ByVal e As ListaConUnidadesRowChangeEvent)

    ''' <summary>
    ''' Signature for MenusDePerfil row change events, taking a MenusDePerfilRowChangeEvent.
    ''' </summary>
    Public Delegate Sub MenusDePerfilRowChangeEventHandler(ByVal sender As Object, ByVal e As MenusDePerfilRowChangeEvent)

    ''' <summary>
    ''' Signature of the four PlatosMenuDelPerfil row events raised by that table's OnRow overrides.
    ''' </summary>
    Public Delegate Sub PlatosMenuDelPerfilRowChangeEventHandler(ByVal sender As Object, ByVal e As PlatosMenuDelPerfilRowChangeEvent)

    Partial Public Class GruposTrabajoDataTable

        ''' <summary>
        ''' The name is set before InitClass, so columns are added to a table already named
        ''' GruposTrabajo. That is the name DsParametrosHandyTPV.InitVars later uses to find it.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "GruposTrabajo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Builds an empty table shaped after another table's settings, adding no columns.
        ''' CaseSensitive, Locale and Namespace are copied only when the source differs from its own
        ''' DataSet, so values it merely inherited stay inherited here. The source must belong to a
        ''' DataSet, or reading table.DataSet throws NullReferenceException.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString name. For example, two separate CultureInfo
            ' objects for the same culture give equal strings and are treated as equal, so Locale
            ' is not copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, unlike the three inherited
            ' settings above.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' The column accessors return the DataColumn fields. Every typed row property passes these
        ''' to the DataRow indexer, so a field that is Nothing or belongs to another table makes
        ''' that property throw.
        ''' </summary>
        Public ReadOnly Property CodGrupoTrabajoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodGrupoTrabajo
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property Num_PlantillaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Plantilla
            End Get
        End Property

        Public ReadOnly Property Num_Perfil_DepArtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Perfil_DepArt
            End Get
        End Property

        Public ReadOnly Property UsarSerieDeBarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsarSerieDeBarra
            End Get
        End Property

        Public ReadOnly Property Impresora_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpresora_Documento
            End Get
        End Property

        Public ReadOnly Property Diseno_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiseno_Documento
            End Get
        End Property

        Public ReadOnly Property Impresora_ComprobanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpresora_Comprobante
            End Get
        End Property

        Public ReadOnly Property Diseno_ComprobanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiseno_Comprobante
            End Get
        End Property

        ''' <summary>
        ''' Salon1Column through Salon5Column are five separate numbered columns, each read by its
        ''' own row property.
        ''' </summary>
        Public ReadOnly Property Salon1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon1
            End Get
        End Property

        Public ReadOnly Property Salon2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon2
            End Get
        End Property

        Public ReadOnly Property Salon3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon3
            End Get
        End Property

        Public ReadOnly Property Salon4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon4
            End Get
        End Property

        Public ReadOnly Property Salon5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon5
            End Get
        End Property

        Public ReadOnly Property Peticion_ComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeticion_Comensales
            End Get
        End Property

        Public ReadOnly Property Aplicar_Hora_FelizColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAplicar_Hora_Feliz
            End Get
        End Property

        Public ReadOnly Property Edicion_Aut_MenuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEdicion_Aut_Menu
            End Get
        End Property

        Public ReadOnly Property Edicion_Aut_FastFoodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEdicion_Aut_FastFood
            End Get
        End Property

        Public ReadOnly Property Peticion_CambioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeticion_Cambio
            End Get
        End Property

        Public ReadOnly Property Modo_Nombres_LargosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModo_Nombres_Largos
            End Get
        End Property

        Public ReadOnly Property Visualizar_Nivel_ComandasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisualizar_Nivel_Comandas
            End Get
        End Property

        Public ReadOnly Property Tipo_Visualizacion_ComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Visualizacion_Comanda
            End Get
        End Property

        Public ReadOnly Property Tipo_PagoDirectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_PagoDirecto
            End Get
        End Property

        Public ReadOnly Property No_Permitir_Cambio_Empleado_Por_OperacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo_Permitir_Cambio_Empleado_Por_Operacion
            End Get
        End Property

        Public ReadOnly Property Obligatorio_EntrarComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObligatorio_EntrarComensales
            End Get
        End Property

        Public ReadOnly Property Utilizar_FormasDePago_DelTpvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilizar_FormasDePago_DelTpv
            End Get
        End Property

        Public ReadOnly Property Permitir_CobrarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPermitir_Cobrar
            End Get
        End Property

        ''' <summary>
        ''' Equals Rows.Count. That count includes rows marked Deleted until AcceptChanges removes
        ''' them, so it can exceed the number of live rows.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional indexer. Rows(index) throws IndexOutOfRangeException outside 0 to Count-1,
        ''' and the cast throws InvalidCastException if the stored row is not a GruposTrabajoRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As GruposTrabajoRow
            Get
                Return CType(Me.Rows(index),GruposTrabajoRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed event whose arguments are a GruposTrabajoRowChangeEvent built from the row and
        ''' action of a change.
        ''' </summary>
        Public Event GruposTrabajoRowChanging As GruposTrabajoRowChangeEventHandler
    End Class

    Partial Public Class GruposTrabajoRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table, cast once in the constructor so every property reaches its column without
        ''' repeating the cast.
        ''' </summary>
        Private tableGruposTrabajo As GruposTrabajoDataTable

        ''' <summary>
        ''' Rows are made by the table through a DataRowBuilder, as NewRow does, not constructed
        ''' directly. The cast fails if the builder belongs to a table of another type.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGruposTrabajo = CType(Me.Table,GruposTrabajoDataTable)
        End Sub

        ''' <summary>
        ''' The getter reads through the cached column. If the value is DBNull, the cast throws
        ''' InvalidCastException, which is rethrown as StrongTypingException naming column and
        ''' table, with the original as inner exception. The setter stores through the DataRow
        ''' indexer, which checks the value against the column.
        ''' </summary>
        Public Property CodGrupoTrabajo() As Short
            Get
                Try 
                    Return CType(Me(Me.tableGruposTrabajo.CodGrupoTrabajoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodGrupoTrabajo' in table 'GruposTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning outside BeginEdit/EndEdit raises the table's RowChanging and
                ' RowChanged events once for each assignment. Setting several fields inside an
                ' edit block raises them once at EndEdit.
                Me(Me.tableGruposTrabajo.CodGrupoTrabajoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull description throws StrongTypingException here rather than returning Nothing.
        ''' Callers expecting missing text can first test IsNull with the table's DescripcionColumn.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableGruposTrabajo.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'GruposTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGruposTrabajo.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Numeric setting read as Decimal. Because Option Strict is Off, CType uses the Visual
        ''' Basic runtime conversions. A boxed value of another numeric type is converted, and
        ''' DBNull still throws InvalidCastException, which is turned into StrongTypingException.
        ''' </summary>
        Public Property Num_Plantilla() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGruposTrabajo.Num_PlantillaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Plantilla' in table 'GruposTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGruposTrabajo.Num_PlantillaColumn) = value
            End Set
        End Property

        Public Property Num_Perfil_DepArt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGruposTrabajo.Num_Perfil_DepArtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Perfil_DepArt' in table 'GruposTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGruposTrabajo.Num_Perfil_DepArtColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean flag read with the same DBNull check. A row loaded with this column empty throws
        ''' on read instead of returning False.
        ''' </summary>
        Public Property UsarSerieDeBarra() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGruposTrabajo.UsarSerieDeBarraColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UsarSerieDeBarra' in table 'GruposTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGruposTrabajo.UsarSerieDeBarraColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal value read with the same DBNull-to-StrongTypingException handling as the other
        ''' numeric properties.
        ''' </summary>
        Public Property Impresora_Documento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGruposTrabajo.Impresora_DocumentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impresora_Documento' in table 'GruposTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGruposTrabajo.Impresora_DocumentoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Text value. Reading DBNull throws, because converting DBNull to String is not allowed
        ''' under the Visual Basic conversion rules.
        ''' </summary>
        Public Property Diseno_Documento() As String
            Get
                Try 
                    Return CType(Me(Me.tableGruposTrabajo.Diseno_DocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diseno_Documento' in table 'GruposTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGruposTrabajo.Diseno_DocumentoColumn) = value
            End Set
        End Property

        Public Property Impresora_Comprobante() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGruposTrabajo.Impresora_ComprobanteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impresora_Comprobante' in table 'GruposTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGruposTrabajo.Impresora_ComprobanteColumn) = value
            End Set
        End Property

        Public Property Diseno_Comprobante() As String
            Get
                Try 
                    Return CType(Me(Me.tableGruposTrabajo.Diseno_ComprobanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diseno_Comprobante' in table 'GruposTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGruposTrabajo.Diseno_ComprobanteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Salon1 to Salon5 are separate Decimal columns. For example, a row loaded with Salon1 set
        ''' and Salon3 DBNull returns Salon1 normally, while reading Salon3 throws
        ''' StrongTypingException naming 'Salon3' and 'GruposTrabajo'.
        ''' </summary>
        Public Property Salon1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGruposTrabajo.Salon1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon1' in table 'GruposTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGruposTrabajo.Salon1Column) = value
            End Set
        End Property

        Public Property Salon2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGruposTrabajo.Salon2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon2' in table 'GruposTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGruposTrabajo.Salon2Column) = value
            End Set
        End Property

        Public Property Salon3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGruposTrabajo.Salon3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon3' in table 'GruposTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGruposTrabajo.Salon3Column) = value
            End Set
        End Property

        Public Property Salon4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGruposTrabajo.Salon4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon4' in table 'GruposTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGruposTrabajo.Salon4Column) = value
            End Set
        End Property

        Public Property Salon5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGruposTrabajo.Salon5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon5' in table 'GruposTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGruposTrabajo.Salon5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean flag. Its setter, like every setter here, stores the value as given; the Boolean
        ''' parameter type means Nothing arrives as False, not DBNull.
        ''' </summary>
        Public Property Peticion_Comensales() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGruposTrabajo.Peticion_ComensalesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Peticion_Comensales' in table 'GruposTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGruposTrabajo.Peticion_ComensalesColumn) = value
            End Set
        End Property

        Public Property Aplicar_Hora_Feliz() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGruposTrabajo.Aplicar_Hora_FelizColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aplicar_Hora_Feliz' in table 'GruposTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGruposTrabajo.Aplicar_Hora_FelizColumn) = value
            End Set
        End Property

        Public Property Edicion_Aut_Menu() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGruposTrabajo.Edicion_Aut_MenuColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Edicion_Aut_Menu' in table 'GruposTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGruposTrabajo.Edicion_Aut_MenuColumn) = value
            End Set
        End Property

        Public Property Edicion_Aut_FastFood() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGruposTrabajo.Edicion_Aut_FastFoodColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Edicion_Aut_FastFood' in table 'GruposTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGruposTrabajo.Edicion_Aut_FastFoodColumn) = value
            End Set
        End Property

        Public Property Peticion_Cambio() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGruposTrabajo.Peticion_CambioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Peticion_Cambio' in table 'GruposTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGruposTrabajo.Peticion_CambioColumn) = value
            End Set
        End Property

        Public Property Modo_Nombres_Largos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGruposTrabajo.Modo_Nombres_LargosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Modo_Nombres_Largos' in table 'GruposTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGruposTrabajo.Modo_Nombres_LargosColumn) = value
            End Set
        End Property

        Public Property Visualizar_Nivel_Comandas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGruposTrabajo.Visualizar_Nivel_ComandasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Visualizar_Nivel_Comandas' in table 'GruposTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGruposTrabajo.Visualizar_Nivel_ComandasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Read as Short. Under Option Strict Off, a boxed Decimal or Integer stored in the column
        ''' is converted by the runtime. A value outside -32768 to 32767 throws OverflowException,
        ''' which this Try does not catch.
        ''' </summary>
        Public Property Tipo_Visualizacion_Comanda() As Short
            Get
                Try 
                    Return CType(Me(Me.tableGruposTrabajo.Tipo_Visualizacion_ComandaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Visualizacion_Comanda' in table 'GruposTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGruposTrabajo.Tipo_Visualizacion_ComandaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Read as Integer. As with Tipo_Visualizacion_Comanda, only InvalidCastException is turned
        ''' into StrongTypingException, and other conversion failures pass through unchanged.
        ''' </summary>
        Public Property Tipo_PagoDirecto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGruposTrabajo.Tipo_PagoDirectoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_PagoDirecto' in table 'GruposTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGruposTrabajo.Tipo_PagoDirectoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean flag read with the same DBNull check as the other flags.
        ''' </summary>
        Public Property No_Permitir_Cambio_Empleado_Por_Operacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGruposTrabajo.No_Permitir_Cambio_Empleado_Por_OperacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'No_Permitir_Cambio_Empleado_Por_Operacion' in table 'GruposTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGruposTrabajo.No_Permitir_Cambio_Empleado_Por_OperacionColumn) = value
            End Set
        End Property

        Public Property Obligatorio_EntrarComensales() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGruposTrabajo.Obligatorio_EntrarComensalesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Obligatorio_EntrarComensales' in table 'GruposTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGruposTrabajo.Obligatorio_EntrarComensalesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean flag read through its cached column.
        ''' </summary>
        Public Property Utilizar_FormasDePago_DelTpv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGruposTrabajo.Utilizar_FormasDePago_DelTpvColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilizar_FormasDePago_DelTpv' in table 'GruposTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGruposTrabajo.Utilizar_FormasDePago_DelTpvColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event arguments pairing a typed row with the DataRowAction of the change. Both are set in
    ''' the constructor and exposed read-only.
    ''' </summary>
    Public Class GruposTrabajoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As GruposTrabajoRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the row and action as given. Nothing is checked, so a Nothing row is passed on to
        ''' handlers unchanged.
        ''' </summary>
        Public Sub New(ByVal row As GruposTrabajoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As GruposTrabajoRow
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

    Partial Public Class ListaConUnidadesDataTable

        ''' <summary>
        ''' Builds an empty table from another table's settings without adding columns. Inherited
        ''' CaseSensitive, Locale and Namespace stay inherited unless the source overrides its
        ''' DataSet's values. The source must belong to a DataSet.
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
        ''' The column accessors return fields set by InitClass and refreshed by InitVars.
        ''' ListaConUnidadesRow passes them to the DataRow indexer.
        ''' </summary>
        Public ReadOnly Property idLineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidLinea
            End Get
        End Property

        Public ReadOnly Property CodPLUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodPLU
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        ''' <summary>
        ''' Rows.Count, including rows marked Deleted but not yet accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional typed indexer. It throws IndexOutOfRangeException for a bad index and
        ''' InvalidCastException if the row is not a ListaConUnidadesRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As ListaConUnidadesRow
            Get
                Return CType(Me.Rows(index),ListaConUnidadesRow)
            End Get
        End Property

        ''' <summary>
        ''' The four typed events are raised by the OnRow overrides below, each after the base
        ''' DataTable handling of the same change.
        ''' </summary>
        Public Event ListaConUnidadesRowChanging As ListaConUnidadesRowChangeEventHandler

        Public Event ListaConUnidadesRowChanged As ListaConUnidadesRowChangeEventHandler

        Public Event ListaConUnidadesRowDeleting As ListaConUnidadesRowChangeEventHandler

        Public Event ListaConUnidadesRowDeleted As ListaConUnidadesRowChangeEventHandler

        ''' <summary>
        ''' Adds a row normally made by NewListaConUnidadesRow. Rows.Add throws if the row already
        ''' belongs to a table, and constraints are checked as it is added.
        ''' </summary>
        Public Overloads Sub AddListaConUnidadesRow(ByVal row As ListaConUnidadesRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and adds a row in one call. ItemArray assigns by position, so the array order
        ''' must match InitClass's column order. For example, passing 1, 1001, 2.5 and a description
        ''' sets idLinea 1, CodPLU 1001 and Unidades 2.5, then adds the row. A Nothing description
        ''' is stored as the column default, DBNull.
        ''' </summary>
        Public Overloads Function AddListaConUnidadesRow(ByVal idLinea As Integer, ByVal CodPLU As Decimal, ByVal Unidades As Decimal, ByVal Descripcion As String) As ListaConUnidadesRow
            Dim rowListaConUnidadesRow As ListaConUnidadesRow = CType(Me.NewRow,ListaConUnidadesRow)
            Dim columnValuesArray() As Object = New Object() {idLinea, CodPLU, Unidades, Descripcion}
            ' ItemArray is set before Rows.Add, so the row enters the table already filled and the
            ' add raises one change.
            rowListaConUnidadesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListaConUnidadesRow)
            Return rowListaConUnidadesRow
        End Function

        ''' <summary>
        ''' The base clone builds the new table through CreateInstance and copies the columns.
        ''' InitVars then rebinds the column fields by name, because the clone's columns are
        ''' different objects from this table's.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ListaConUnidadesDataTable = CType(MyBase.Clone,ListaConUnidadesDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Makes base Clone and Copy produce a ListaConUnidadesDataTable, which the cast in Clone
        ''' depends on.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ListaConUnidadesDataTable()
        End Function

        ''' <summary>
        ''' Re-reads each column field by name. A name not found yields Nothing, and the matching
        ''' row property then fails when used.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnidLinea = MyBase.Columns("idLinea")
            Me.columnCodPLU = MyBase.Columns("CodPLU")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        ''' <summary>
        ''' Defines the four columns in the order AddListaConUnidadesRow relies on. No key,
        ''' AllowDBNull setting or unique constraint is set, so duplicate idLinea values and DBNull
        ''' in any column are accepted.
        ''' </summary>
        Private Sub InitClass()
            Me.columnidLinea = New Global.System.Data.DataColumn("idLinea", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidLinea)
            Me.columnCodPLU = New Global.System.Data.DataColumn("CodPLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodPLU)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
        End Sub

        ''' <summary>
        ''' Returns a detached typed row with the table's schema. It is not in Rows until passed to
        ''' AddListaConUnidadesRow.
        ''' </summary>
        Public Function NewListaConUnidadesRow() As ListaConUnidadesRow
            Return CType(Me.NewRow,ListaConUnidadesRow)
        End Function

        ''' <summary>
        ''' Makes NewRow and data loading create ListaConUnidadesRow instances. The typed casts in
        ''' the indexer and event overrides rely on this.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListaConUnidadesRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base DataTable which row type to use when it builds row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListaConUnidadesRow)
        End Function

        ''' <summary>
        ''' The base handler runs first, so handlers of the untyped RowChanged event run before the
        ''' typed one. The new event arguments carry the same row and action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ListaConUnidadesRowChanged(Me, New ListaConUnidadesRowChangeEvent(CType(e.Row,ListaConUnidadesRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before a change is committed. An exception thrown by a handler of either the
        ''' untyped or the typed event stops the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ListaConUnidadesRowChanging(Me, New ListaConUnidadesRowChangeEvent(CType(e.Row,ListaConUnidadesRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after a row is marked Deleted. Its column values can then be read only through
        ''' the Original version.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ListaConUnidadesRowDeleted(Me, New ListaConUnidadesRowChangeEvent(CType(e.Row,ListaConUnidadesRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before a deletion. The row is still readable normally at this point.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ListaConUnidadesRowDeleting(Me, New ListaConUnidadesRowChangeEvent(CType(e.Row,ListaConUnidadesRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out immediately, unlike Delete, which only marks it. A removed
        ''' row leaves nothing for GetChanges or a later update to see.
        ''' </summary>
        Public Sub RemoveListaConUnidadesRow(ByVal row As ListaConUnidadesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ListaConUnidadesRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table, cast once when the row is built.
        ''' </summary>
        Private tableListaConUnidades As ListaConUnidadesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableListaConUnidades = CType(Me.Table,ListaConUnidadesDataTable)
        End Sub

        ''' <summary>
        ''' Integer line identifier. When this column holds DBNull, reading it throws
        ''' StrongTypingException naming 'idLinea' and 'ListaConUnidades'.
        ''' </summary>
        Public Property idLinea() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableListaConUnidades.idLineaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idLinea' in table 'ListaConUnidades' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListaConUnidades.idLineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal code read with the same DBNull handling. The Decimal parameter type means the
        ''' setter can never store DBNull.
        ''' </summary>
        Public Property CodPLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableListaConUnidades.CodPLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodPLU' in table 'ListaConUnidades' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListaConUnidades.CodPLUColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal quantity. A row built by AddListaConUnidadesRow with 2.5 returns 2.5 here, and
        ''' an empty value throws StrongTypingException.
        ''' </summary>
        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableListaConUnidades.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'ListaConUnidades' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListaConUnidades.UnidadesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reading DBNull throws. Callers check IsDescripcionNull first when a description may be
        ''' missing.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableListaConUnidades.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'ListaConUnidades' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListaConUnidades.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when Descripcion holds DBNull, for example after AddListaConUnidadesRow was called
        ''' with Nothing, in which case ItemArray stored the default DBNull. This is the safe test
        ''' before reading Descripcion.
        ''' </summary>
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableListaConUnidades.DescripcionColumn)
        End Function
    End Class

    ''' <summary>
    ''' Event arguments for ListaConUnidades row events. The OnRow overrides create a new instance
    ''' for each raise.
    ''' </summary>
    Public Class ListaConUnidadesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ListaConUnidadesRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Keeps the row and action as passed. The overrides pass e.Row cast to ListaConUnidadesRow
        ''' and e.Action unchanged.
        ''' </summary>
        Public Sub New(ByVal row As ListaConUnidadesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ListaConUnidadesRow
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

    Partial Public Class MenusDePerfilDataTable

        ''' <summary>
        ''' The name is set before InitClass so the columns join a table already called
        ''' MenusDePerfil. The DataSet's InitVars finds it by that name.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "MenusDePerfil"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Same copy-of-settings constructor as the other tables. It requires the source table to
        ''' belong to a DataSet and adds no columns.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales compare by culture name, so equal names count as the same locale.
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
        ''' The column accessors return cached DataColumn fields. MenusDePerfilRow uses them for
        ''' every read and write.
        ''' </summary>
        Public ReadOnly Property PerfilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfil
            End Get
        End Property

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

        ''' <summary>
        ''' Descripcion1Column to Descripcion9Column are separate numbered text columns alongside
        ''' DescripcionColumn.
        ''' </summary>
        Public ReadOnly Property Descripcion1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion1
            End Get
        End Property

        Public ReadOnly Property Descripcion2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion2
            End Get
        End Property

        Public ReadOnly Property Descripcion3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion3
            End Get
        End Property

        Public ReadOnly Property Descripcion4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion4
            End Get
        End Property

        Public ReadOnly Property Descripcion5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion5
            End Get
        End Property

        Public ReadOnly Property Descripcion6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion6
            End Get
        End Property

        Public ReadOnly Property Descripcion7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion7
            End Get
        End Property

        Public ReadOnly Property Descripcion8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion8
            End Get
        End Property

        Public ReadOnly Property Descripcion9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion9
            End Get
        End Property

        ''' <summary>
        ''' CodGrupo accessors expose the numbered group code columns read by MenusDePerfilRow's
        ''' CodGrupo properties.
        ''' </summary>
        Public ReadOnly Property CodGrupo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodGrupo1
            End Get
        End Property

        Public ReadOnly Property CodGrupo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodGrupo2
            End Get
        End Property

        Public ReadOnly Property CodGrupo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodGrupo3
            End Get
        End Property

        Public ReadOnly Property CodGrupo4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodGrupo4
            End Get
        End Property

        Public ReadOnly Property CodGrupo5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodGrupo5
            End Get
        End Property
    End Class

    Partial Public Class MenusDePerfilRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table cached for column lookups.
        ''' </summary>
        Private tableMenusDePerfil As MenusDePerfilDataTable

        ''' <summary>
        ''' Built by the table through a DataRowBuilder. The cast requires that table to be a
        ''' MenusDePerfilDataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMenusDePerfil = CType(Me.Table,MenusDePerfilDataTable)
        End Sub

        ''' <summary>
        ''' Decimal read. A DBNull value turns the cast's InvalidCastException into
        ''' StrongTypingException naming 'Perfil' and 'MenusDePerfil'.
        ''' </summary>
        Public Property Perfil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMenusDePerfil.PerfilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil' in table 'MenusDePerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenusDePerfil.PerfilColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal code with the same DBNull handling. The setter stores through the indexer and
        ''' raises the row change events.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMenusDePerfil.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'MenusDePerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenusDePerfil.CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Text read. DBNull throws StrongTypingException, so callers that allow empty values test
        ''' IsNull with DescripcionColumn first.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableMenusDePerfil.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'MenusDePerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenusDePerfil.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Descripcion1 to Descripcion9 follow one pattern each, reading their own numbered column
        ''' and throwing StrongTypingException with the matching column name when it is empty.
        ''' </summary>
        Public Property Descripcion1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMenusDePerfil.Descripcion1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion1' in table 'MenusDePerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenusDePerfil.Descripcion1Column) = value
            End Set
        End Property

        Public Property Descripcion2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMenusDePerfil.Descripcion2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion2' in table 'MenusDePerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenusDePerfil.Descripcion2Column) = value
            End Set
        End Property

        Public Property Descripcion3() As String
            Get
                Try 
                    Return CType(Me(Me.tableMenusDePerfil.Descripcion3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion3' in table 'MenusDePerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenusDePerfil.Descripcion3Column) = value
            End Set
        End Property

        Public Property Descripcion4() As String
            Get
                Try 
                    Return CType(Me(Me.tableMenusDePerfil.Descripcion4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion4' in table 'MenusDePerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenusDePerfil.Descripcion4Column) = value
            End Set
        End Property

        Public Property Descripcion5() As String
            Get
                Try 
                    Return CType(Me(Me.tableMenusDePerfil.Descripcion5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion5' in table 'MenusDePerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenusDePerfil.Descripcion5Column) = value
            End Set
        End Property

        Public Property Descripcion6() As String
            Get
                Try 
                    Return CType(Me(Me.tableMenusDePerfil.Descripcion6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion6' in table 'MenusDePerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenusDePerfil.Descripcion6Column) = value
            End Set
        End Property

        Public Property Descripcion7() As String
            Get
                Try 
                    Return CType(Me(Me.tableMenusDePerfil.Descripcion7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion7' in table 'MenusDePerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenusDePerfil.Descripcion7Column) = value
            End Set
        End Property

        Public Property Descripcion8() As String
            Get
                Try 
                    Return CType(Me(Me.tableMenusDePerfil.Descripcion8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion8' in table 'MenusDePerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenusDePerfil.Descripcion8Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Last of the numbered description properties. It reads Descripcion9Column with the same
        ''' DBNull check.
        ''' </summary>
        Public Property Descripcion9() As String
            Get
                Try 
                    Return CType(Me(Me.tableMenusDePerfil.Descripcion9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion9' in table 'MenusDePerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenusDePerfil.Descripcion9Column) = value
            End Set
        End Property

        ''' <summary>
        ''' CodGrupo1 to CodGrupo9 each read their own numbered Decimal column. For example, a row
        ''' with CodGrupo2 set and CodGrupo4 DBNull returns the first and throws on the second.
        ''' </summary>
        Public Property CodGrupo1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMenusDePerfil.CodGrupo1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodGrupo1' in table 'MenusDePerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenusDePerfil.CodGrupo1Column) = value
            End Set
        End Property

        Public Property CodGrupo2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMenusDePerfil.CodGrupo2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodGrupo2' in table 'MenusDePerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenusDePerfil.CodGrupo2Column) = value
            End Set
        End Property

        Public Property CodGrupo3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMenusDePerfil.CodGrupo3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodGrupo3' in table 'MenusDePerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenusDePerfil.CodGrupo3Column) = value
            End Set
        End Property

        Public Property CodGrupo4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMenusDePerfil.CodGrupo4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodGrupo4' in table 'MenusDePerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenusDePerfil.CodGrupo4Column) = value
            End Set
        End Property

        Public Property CodGrupo5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMenusDePerfil.CodGrupo5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodGrupo5' in table 'MenusDePerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenusDePerfil.CodGrupo5Column) = value
            End Set
        End Property

        Public Property CodGrupo6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMenusDePerfil.CodGrupo6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodGrupo6' in table 'MenusDePerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenusDePerfil.CodGrupo6Column) = value
            End Set
        End Property

        Public Property CodGrupo7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMenusDePerfil.CodGrupo7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodGrupo7' in table 'MenusDePerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenusDePerfil.CodGrupo7Column) = value
            End Set
        End Property

        Public Property CodGrupo8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMenusDePerfil.CodGrupo8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodGrupo8' in table 'MenusDePerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenusDePerfil.CodGrupo8Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Last numbered group code, read as Decimal with the same StrongTypingException on DBNull.
        ''' </summary>
        Public Property CodGrupo9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMenusDePerfil.CodGrupo9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodGrupo9' in table 'MenusDePerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMenusDePerfil.CodGrupo9Column) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event arguments for MenusDePerfil row events, holding the typed row and the action.
    ''' </summary>
    Public Class MenusDePerfilRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As MenusDePerfilRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As MenusDePerfilRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As MenusDePerfilRow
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

    Partial Public Class PlatosMenuDelPerfilDataTable

        ''' <summary>
        ''' The column accessors return the fields that InitClass creates and InitVars rebinds by
        ''' name.
        ''' </summary>
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property IndexGrupoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndexGrupo
            End Get
        End Property

        Public ReadOnly Property CodPLUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodPLU
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        ''' <summary>
        ''' Rows.Count, including rows marked Deleted and not yet accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional typed indexer. It throws for an index outside 0 to Count-1 or a row of
        ''' another type.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As PlatosMenuDelPerfilRow
            Get
                Return CType(Me.Rows(index),PlatosMenuDelPerfilRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed events raised by the OnRow overrides below after the base handling.
        ''' </summary>
        Public Event PlatosMenuDelPerfilRowChanging As PlatosMenuDelPerfilRowChangeEventHandler

        Public Event PlatosMenuDelPerfilRowChanged As PlatosMenuDelPerfilRowChangeEventHandler

        Public Event PlatosMenuDelPerfilRowDeleting As PlatosMenuDelPerfilRowChangeEventHandler

        Public Event PlatosMenuDelPerfilRowDeleted As PlatosMenuDelPerfilRowChangeEventHandler

        ''' <summary>
        ''' Adds a row made by NewPlatosMenuDelPerfilRow. A row already in a table makes Rows.Add
        ''' throw.
        ''' </summary>
        Public Overloads Sub AddPlatosMenuDelPerfilRow(ByVal row As PlatosMenuDelPerfilRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' ItemArray assigns by position, so the six values must follow InitClass order: Perfil,
        ''' Codigo, Linea, IndexGrupo, CodPLU, Descripcion. For example, passing 1, 10, 2, 0, 1001
        ''' and a text gives Perfil 1, Codigo 10, Linea 2, IndexGrupo 0 and CodPLU 1001.
        ''' </summary>
        Public Overloads Function AddPlatosMenuDelPerfilRow(ByVal Perfil As Decimal, ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal IndexGrupo As Decimal, ByVal CodPLU As Decimal, ByVal Descripcion As String) As PlatosMenuDelPerfilRow
            Dim rowPlatosMenuDelPerfilRow As PlatosMenuDelPerfilRow = CType(Me.NewRow,PlatosMenuDelPerfilRow)
            Dim columnValuesArray() As Object = New Object() {Perfil, Codigo, Linea, IndexGrupo, CodPLU, Descripcion}
            rowPlatosMenuDelPerfilRow.ItemArray = columnValuesArray
            ' The row enters the table already filled, so constraint checks and change events see
            ' the full values at once.
            Me.Rows.Add(rowPlatosMenuDelPerfilRow)
            Return rowPlatosMenuDelPerfilRow
        End Function

        ''' <summary>
        ''' The base clone creates the copy through CreateInstance. InitVars then points the column
        ''' fields at the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PlatosMenuDelPerfilDataTable = CType(MyBase.Clone,PlatosMenuDelPerfilDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Returns this typed class so the cast in Clone succeeds.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PlatosMenuDelPerfilDataTable()
        End Function

        ''' <summary>
        ''' Rebinds all six fields by column name. A missing name leaves that field Nothing, and the
        ''' matching row property fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnPerfil = MyBase.Columns("Perfil")
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnIndexGrupo = MyBase.Columns("IndexGrupo")
            Me.columnCodPLU = MyBase.Columns("CodPLU")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        ''' <summary>
        ''' Five Decimal columns and one String column, with no key or AllowDBNull change. Duplicate
        ''' rows and DBNull values are accepted. This order is the ItemArray order that
        ''' AddPlatosMenuDelPerfilRow uses.
        ''' </summary>
        Private Sub InitClass()
            Me.columnPerfil = New Global.System.Data.DataColumn("Perfil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil)
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnIndexGrupo = New Global.System.Data.DataColumn("IndexGrupo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndexGrupo)
            Me.columnCodPLU = New Global.System.Data.DataColumn("CodPLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodPLU)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
        End Sub

        ''' <summary>
        ''' Returns a detached typed row. It is not counted or visible in Rows until it is added.
        ''' </summary>
        Public Function NewPlatosMenuDelPerfilRow() As PlatosMenuDelPerfilRow
            Return CType(Me.NewRow,PlatosMenuDelPerfilRow)
        End Function

        ''' <summary>
        ''' Makes NewRow and loading create PlatosMenuDelPerfilRow, which every typed cast in this
        ''' table depends on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PlatosMenuDelPerfilRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base the row type to use for the row arrays it creates.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PlatosMenuDelPerfilRow)
        End Function

        ''' <summary>
        ''' Untyped RowChanged handlers run first, then the typed event gets the same row and
        ''' action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PlatosMenuDelPerfilRowChanged(Me, New PlatosMenuDelPerfilRowChangeEvent(CType(e.Row,PlatosMenuDelPerfilRow), e.Action))
        End Sub

        ''' <summary>
        ''' A handler that throws, on either the untyped or the typed event, stops the pending
        ''' change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PlatosMenuDelPerfilRowChanging(Me, New PlatosMenuDelPerfilRowChangeEvent(CType(e.Row,PlatosMenuDelPerfilRow), e.Action))
        End Sub

        ''' <summary>
        ''' After deletion the row's current values are unavailable, so handlers read the Original
        ''' version.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PlatosMenuDelPerfilRowDeleted(Me, New PlatosMenuDelPerfilRowChangeEvent(CType(e.Row,PlatosMenuDelPerfilRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the row is marked Deleted, while its values can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PlatosMenuDelPerfilRowDeleting(Me, New PlatosMenuDelPerfilRowChangeEvent(CType(e.Row,PlatosMenuDelPerfilRow), e.Action))
        End Sub

        ''' <summary>
        ''' Takes the row out at once instead of marking it Deleted, so no deletion is left to send
        ''' by a later update.
        ''' </summary>
        Public Sub RemovePlatosMenuDelPerfilRow(ByVal row As PlatosMenuDelPerfilRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class PlatosMenuDelPerfilRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table, cast once so the properties reach its columns directly.
        ''' </summary>
        Private tablePlatosMenuDelPerfil As PlatosMenuDelPerfilDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePlatosMenuDelPerfil = CType(Me.Table,PlatosMenuDelPerfilDataTable)
        End Sub

        ''' <summary>
        ''' Decimal read. When Perfil is DBNull, the getter throws StrongTypingException naming
        ''' 'Perfil' and 'PlatosMenuDelPerfil'.
        ''' </summary>
        Public Property Perfil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatosMenuDelPerfil.PerfilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil' in table 'PlatosMenuDelPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatosMenuDelPerfil.PerfilColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal code with the same DBNull handling. The setter stores through the indexer and
        ''' raises the row change events.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatosMenuDelPerfil.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'PlatosMenuDelPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatosMenuDelPerfil.CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal line value. The setter cannot store DBNull because its parameter is Decimal.
        ''' </summary>
        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatosMenuDelPerfil.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'PlatosMenuDelPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatosMenuDelPerfil.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal group index read with the StrongTypingException wrapping used throughout.
        ''' </summary>
        Public Property IndexGrupo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatosMenuDelPerfil.IndexGrupoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IndexGrupo' in table 'PlatosMenuDelPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatosMenuDelPerfil.IndexGrupoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal code read from CodPLUColumn. It throws StrongTypingException when the value is
        ''' empty.
        ''' </summary>
        Public Property CodPLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatosMenuDelPerfil.CodPLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodPLU' in table 'PlatosMenuDelPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatosMenuDelPerfil.CodPLUColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Text read. Test IsDescripcionNull first, because DBNull throws here.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlatosMenuDelPerfil.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'PlatosMenuDelPerfil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatosMenuDelPerfil.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when Descripcion is DBNull, for example after AddPlatosMenuDelPerfilRow received
        ''' Nothing for the description.
        ''' </summary>
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tablePlatosMenuDelPerfil.DescripcionColumn)
        End Function
    End Class

    ''' <summary>
    ''' Event arguments for PlatosMenuDelPerfil row events, created fresh by each OnRow override.
    ''' </summary>
    Public Class PlatosMenuDelPerfilRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As PlatosMenuDelPerfilRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the row and action unchanged for handlers to read through Row and Action.
        ''' </summary>
        Public Sub New(ByVal row As PlatosMenuDelPerfilRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As PlatosMenuDelPerfilRow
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
